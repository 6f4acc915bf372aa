Namespace WinXMenuEditor
Public Class Form_Main
    Inherits Form

    Private Sub Form_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Gives the main window its caption from AppTitle when the form loads.
        Text = AppTitle
    End Sub
End Class
End Namespace
