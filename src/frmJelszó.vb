''' <summary>
''' Modal password prompt that compares the typed text with Kiolvasott_Natur_Jelszó and reports the
''' result through the shared JELSZÓ_RENDBEN flag.
''' </summary>
Public Class frmJelszó

    Private Sub butMehet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMehet.Click

        JELSZÓ_RENDBEN = False ' Alapból hamis értékű.

        ' Both sides go through Szövegkódoló_Angolra and LCase, so letter case is ignored. On a
        ' mismatch the form stays open for another try.
        If LCase(Szövegkódoló_Angolra(txbJelszó.Text)) = LCase(Szövegkódoló_Angolra(Kiolvasott_Natur_Jelszó)) Then
            JELSZÓ_RENDBEN = True
            Me.Dispose()
        Else
            MessageBox.Show(Nyelvek.Mondatok(frmLiftCom.NYELV, 192), Nyelvek.Mondatok(frmLiftCom.NYELV, 112), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    Private Sub frmJelszó_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mondatbetöltő(frmLiftCom.NYELV, 0)

        txbJelszó.Text = ""
    End Sub

    Private Sub txbJelszó_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbJelszó.KeyPress
        If e.KeyChar = ControlChars.Cr Then butMehet_Click(sender, e)
    End Sub

    Private Sub butMégse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMégse.Click
        ' JELSZÓ_RENDBEN is left as it is, so after a failed try or Jelszovedelem's reset it stays
        ' False.
        Me.Dispose()
    End Sub
End Class
