' Stand-in for the MicroFour.StrataFrame library's Label: only what TestGridView calls.
Namespace UI.Windows.Forms

   ''' <summary>
   ''' A plain Windows Forms label.
   ''' </summary>
   Public Class Label
      Inherits System.Windows.Forms.Label

      Public Property IgnoreManageReadOnlyState As Boolean
      Public Property ParentContainer As ContainerControl
   End Class

End Namespace
