''' <summary>
''' Windows form whose constructor sets its background to the embedded bg bitmap resource.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.BackgroundImage = My.Resources.bg
    End Sub
End Class
