''' <summary>
''' Lets the user pick a base language at startup, hands the choice to frmLiftCom, and on confirmed
''' close saves its index to LiftCom.ini.
''' </summary>
Public Class frmNyelvInit
    ''' <summary>
    ''' Stays 0 unless Button1 confirms a choice; FormClosed reads it to decide whether to quit.
    ''' </summary>
    Dim Ok As Byte

    Private Sub frmNyelvInit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cmbAlapnyelv.Text <> "" Then
            Ok = 1
            frmLiftCom.NYELV = cmbAlapnyelv.SelectedIndex
            frmLiftCom.cmbNyelv.Text = cmbAlapnyelv.Text
            Me.Close()
        End If

    End Sub

 
    Private Sub cmbAlapnyelv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlapnyelv.SelectedIndexChanged
        If cmbAlapnyelv.SelectedIndex <> -1 Then
            Button1.Enabled = True
        End If
    End Sub

    Private Sub frmNyelvInit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing without confirming ends the whole application, so nothing is saved.
        If Ok = 0 Then
            End
        End If
        frmLiftCom.NYELV = cmbAlapnyelv.SelectedIndex
        ' Overwrites the file each time, leaving only the index and a newline.
        Dim sw As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "LiftCom.ini")
        sw.Write(cmbAlapnyelv.SelectedIndex & vbNewLine)
        sw.Close()
        sw.Dispose()
        Me.Dispose()
    End Sub
End Class
