' Stand-in for the MicroFour.StrataFrame library's BusinessBindingSource: only what TestGridView calls.
Namespace Business

   ''' <summary>
   ''' Feeds a business object's rows to bound controls, and keeps their current row and the business object's the same.
   ''' </summary>
   Public Class BusinessBindingSource
      Inherits BindingSource

      Private WithEvents _businessObject As BusinessLayer

      Public Sub New(ByVal container As IContainer)
         MyBase.New(container)
      End Sub

      Public Property ParentForm As Form

      Public Property BusinessObject As BusinessLayer
         Get
            Return _businessObject
         End Get
         Set(ByVal value As BusinessLayer)
            _businessObject = value
            DataSource = value.CurrentDataTable
         End Set
      End Property

      Private Sub BusinessObject_Navigated(ByVal e As NavigatedEventArgs) Handles _businessObject.Navigated
         Position = _businessObject.CurrentRowIndex
      End Sub

      Protected Overrides Sub OnPositionChanged(ByVal e As EventArgs)
         MyBase.OnPositionChanged(e)
         If _businessObject IsNot Nothing Then _businessObject.MoveAbsolute(Position)
      End Sub
   End Class

End Namespace
