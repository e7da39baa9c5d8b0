' Stand-in for the MicroFour.StrataFrame library's StandardForm: only what TestGridView calls.
Namespace UI.Windows.Forms

   ''' <summary>
   ''' A form that holds its primary business object.
   ''' </summary>
   Public Class StandardForm
      Inherits Form

      Public Property PrimaryBusinessObject As BusinessLayer
   End Class

End Namespace
