''' <summary>
''' A Windows form whose constructor sets its background from an embedded image resource.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        BackgroundImage = My.Resources.Kill_Exe_Background1
    End Sub
End Class
