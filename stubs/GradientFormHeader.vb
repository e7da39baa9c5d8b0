' Stand-in for the MicroFour.StrataFrame library's GradientFormHeader: only what TestGridView calls.
Namespace UI.Windows.Forms

   ''' <summary>
   ''' A form header that paints a gradient.
   ''' </summary>
   Public Class GradientFormHeader
      Inherits Control

      Public Sub New(ByVal container As IContainer)
         container.Add(Me)
      End Sub

      Public Property ParentContainer As ContainerControl
      Public Property PropertyToLocalize As String

      Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
         Using brush As New LinearGradientBrush(ClientRectangle, Color.SteelBlue, Color.White, LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(brush, ClientRectangle)
         End Using
         MyBase.OnPaint(e)
      End Sub
   End Class

End Namespace
