' Stand-in for the MicroFour.StrataFrame library's MaintenanceFormToolStrip: only what TestGridView calls.
Namespace UI.Windows.Forms

   ''' <summary>
   ''' A tool strip whose buttons move the primary business object of the form that is its ParentContainer.
   ''' </summary>
   Public Class MaintenanceFormToolStrip
      Inherits ToolStrip

      Public Sub New()
         MyBase.New()
         AddButton("First", Sub(bo) bo.MoveFirst())
         AddButton("Previous", Sub(bo) bo.MovePrevious())
         AddButton("Next", Sub(bo) bo.MoveNext())
         AddButton("Last", Sub(bo) bo.MoveLast())
      End Sub

      Public Property ParentContainer As ContainerControl
      Public Property UseAlternateThemeColors As Boolean

      Private Sub AddButton(ByVal text As String, ByVal move As Action(Of BusinessLayer))
         Items.Add(text, Nothing, Sub() move(CType(ParentContainer, StandardForm).PrimaryBusinessObject)).Name = text
      End Sub
   End Class

End Namespace
