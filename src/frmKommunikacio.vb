''' <summary>
''' Connection window: its OK button only sets the shared Gombnyomas flag, and loading clears that
''' flag and hides the button and the download label.
''' </summary>
Public Class frmKommunikacio

    Private Sub butOkGomb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOkGomb.Click
        Gombnyomas = True
    End Sub

    Private Sub frmKommunikacio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        butOkGomb.Visible = False
        labCsatlakozas.BackColor = Color.White
        Gombnyomas = False

        labLetoltesFolyamatban.Visible = False
    End Sub
End Class
