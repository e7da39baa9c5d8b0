Imports MicroFour.StrataFrame.Business
Imports MicroFour.StrataFrame.UI.Windows.Forms

Public Class Form2


   ''' <summary>
   ''' FillTop100 must follow InitializeComponent, which creates Customers.
   ''' </summary>
   Public Sub New()

      ' This call is required by the Windows Form Designer.
      InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.
      Customers.FillTop100()
   End Sub

   Private Sub Customers_Navigated(ByVal e As MicroFour.StrataFrame.Business.NavigatedEventArgs) Handles Customers.Navigated
      ' lblRow shows "Label1" until the first navigation.
      lblRow.Text = Customers.CurrentRowIndex.ToString()
   End Sub
End Class
