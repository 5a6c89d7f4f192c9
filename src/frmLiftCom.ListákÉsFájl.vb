' Event handlers that edit two on-form lists, switch the relay mode, and save or load the whole
' configuration as a plain text file. Beallitas_string_feltoltese does both directions: with
' forras = 0 it builds Beallitas_string from the form, and otherwise it reads the same fields back
' from a StreamReader in the same order. ButMentes_Click and ButMegnyitas_Click wrap it with file
' dialogs. The phone-entry buttons share one textbox, txbPreferalt, and tell recording apart from
' searching by which buttons are visible. Option Strict Off allows the late-bound sender.Name and
' Items(l).IndexOf calls and the implicit conversion of text lines to numbers and Booleans.
Option Strict Off
Imports System.IO.Ports
Imports System.IO

Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recording is enabled only when the message code is exactly 3 characters and a contact ID is
    ''' typed; this runs only when txbContactId changes, so editing txbUzenetkod alone does not
    ''' re-check it.
    ''' </summary>
    Private Sub txbContactId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbContactId.TextChanged
        If (txbUzenetkod.Text.Length = 3 And txbContactId.Text <> "") Then
            butRogzites.Enabled = True
        Else
            butRogzites.Enabled = False
        End If
    End Sub

    Private Sub butBejegyzesTorlese_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butBejegyzesTorlese.Click
        ' The last remaining entry cannot be deleted, so both lists always keep at least one item.
        If (cmbContactId.Items.Count = 1) Then
            MessageBox.Show(Mondatok(NYELV, 58), Mondatok(NYELV, 59), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If (MessageBox.Show(Mondatok(NYELV, 56), Mondatok(NYELV, 57), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then
            Dim i As Integer

            Adatrogzites()
            i = cmbContactId.SelectedIndex
            ' cmbContactId and lstContactId are parallel lists, so the same index is removed from
            ' both.
            cmbContactId.Items.RemoveAt(i)
            lstContactId.Items.RemoveAt(i)

            ' Shifts the stored positions in Uzenetindex down past the removed entry; removing
            ' index 2 turns values 2, 3 and 5 into 1, 2 and 4, while 0 and 1 stay as they are.
            For l As Integer = 0 To 4
                If (i <= Uzenetindex(l) And Uzenetindex(l) > 0) Then
                    Uzenetindex(l) -= 1
                End If
            Next
            butMegse_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all three radio buttons, and each call sets ReleUzemmod to 0, 1 or 2 from
    ''' whichever button is checked now; that value is saved and loaded with the settings file.
    ''' </summary>
    Private Sub radReléBeKi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radReléBeKi.CheckedChanged, radReléRiasztó.CheckedChanged, radReléPreferált.CheckedChanged
        If (radReléBeKi.Checked) Then
            ReleUzemmod = 0
            grpPreferalt.Enabled = False
            grpIdozites.Enabled = False
        ElseIf (radReléRiasztó.Checked) Then
            ReleUzemmod = 1
            grpPreferalt.Enabled = False
            grpIdozites.Enabled = True
        ElseIf (radReléPreferált.Checked) Then
            ReleUzemmod = 2
            grpPreferalt.Enabled = True
            grpIdozites.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Puts the preferred-number panel into entry mode: the textbox replaces the list, and the
    ''' other list buttons stay disabled until record or cancel restores them.
    ''' </summary>
    Private Sub butTelBeir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTelBeir.Click
        txbPreferalt.Visible = True
        txbPreferalt.Text = ""

        lstPreferalt.Visible = False
        butTelBeir.Enabled = False
        butTelTorol.Enabled = False
        butTelKeres.Enabled = False
        butPrefRogzites.Visible = True
        butPrefMegse.Visible = True
        txbPreferalt.Focus()
    End Sub

    Private Sub butPrefRogzites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butPrefRogzites.Click, butPrefMegse.Click

        ' butPrefMegse falls through to the restore steps without inserting; the txbPreferalt
        ' sender name covers the Enter key path from txbPreferalt_KeyUp.
        If (txbPreferalt.Text <> "" And (sender.Name = "butPrefRogzites" Or sender.Name = "txbPreferalt")) Then
            lstPreferalt.Items.Insert(0, txbPreferalt.Text)
            ' Clearing the selection first makes setting index 0 a real change even when item 0
            ' was already selected.
            lstPreferalt.SelectedIndex = -1
            lstPreferalt.SelectedIndex = 0
        End If

        txbPreferalt.Visible = False

        lstPreferalt.Visible = True
        butTelBeir.Enabled = True
        butTelTorol.Enabled = True
        butTelKeres.Enabled = True
        butPrefRogzites.Visible = False
        butPrefMegse.Visible = False
        lstPreferalt.Focus()
    End Sub

    Private Sub butTelTorol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTelTorol.Click
        ' Deleting needs a selected item; otherwise a message from Mondatok is shown.
        If (lstPreferalt.SelectedIndex < 0) Then
            MessageBox.Show(Mondatok(NYELV, 84), Mondatok(NYELV, 59), MessageBoxButtons.OK)
            Exit Sub
        End If
        If (MessageBox.Show(Mondatok(NYELV, 85), Mondatok(NYELV, 57), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes) Then
            For l As Integer = 0 To lstPreferalt.Items.Count
                If (lstPreferalt.SelectedIndex >= 0) Then
                    lstPreferalt.Items.RemoveAt(lstPreferalt.SelectedIndex)
                End If
            Next
        End If
    End Sub

    Private Sub txbPreferalt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txbPreferalt.KeyUp
        ' Enter triggers whichever action the current mode shows: record when butPrefRogzites is
        ' visible, search when butKeres is visible.
        If (e.KeyCode = Keys.Enter) Then
            If (butPrefRogzites.Visible) Then
                Call butPrefRogzites_Click(sender, e)
            ElseIf (butKeres.Visible) Then
                Call butKeres_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reuses the entry-mode layout, then swaps the record and cancel buttons for butKeres so that
    ''' the textbox works as a search field.
    ''' </summary>
    Private Sub butTelKeres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTelKeres.Click
        Call butTelBeir_Click(sender, e)
        butPrefRogzites.Visible = False
        butPrefMegse.Visible = False
        butKeres.Visible = True
    End Sub

    Private Sub butKeres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butKeres.Click
        Dim lelt As Boolean = False
        lstPreferalt.SelectedIndex = -1
        For l As Integer = 0 To lstPreferalt.Items.Count - 1
            ' Substring match that selects the first hit; with items "301234" and "305678", the
            ' text "5678" selects index 1, and an empty text matches item 0.
            If (lstPreferalt.Items(l).IndexOf(txbPreferalt.Text) >= 0) Then
                lelt = True
                lstPreferalt.SelectedIndex = l
                Exit For
            End If
        Next
        ' The not-found message is skipped for an empty search text.
        If (lelt = False And txbPreferalt.Text <> "") Then
            MessageBox.Show(Mondatok(NYELV, 86), Mondatok(NYELV, 87), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        txbPreferalt.Visible = False

        lstPreferalt.Visible = True
        butTelBeir.Enabled = True
        butTelTorol.Enabled = True
        butTelKeres.Enabled = True
        butPrefRogzites.Visible = False
        butPrefMegse.Visible = False
        butKeres.Visible = False
        lstPreferalt.Focus()
    End Sub

    Private Sub txbContactId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txbContactId.KeyPress
        ' Pressing Enter in the contact ID box with no message code warns the user and moves focus
        ' to txbUzenetkod.
        If (txbUzenetkod.Text = "" And e.KeyChar = ControlChars.Cr) Then
            MessageBox.Show("Adjon meg egy 3 karakteres üzenetkódot.", "Üzenetkódot kérek", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txbUzenetkod.Focus()
        End If
    End Sub

#Region " Fájl "

    Private Sub ButMentes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButMentes.Click
        ' Saving is abandoned when Hibavizsgálat returns True.
        If (Hibavizsgálat()) Then Exit Sub
        Adatrogzites()

        ' Mode 0 builds Beallitas_string from the current form state before the dialog opens.
        Beallitas_string_feltoltese(0, AcceptButton)

        SaveFileDialog1.Title = Mondatok(NYELV, 194)
        SaveFileDialog1.Filter = Mondatok(NYELV, 135)
        SaveFileDialog1.DefaultExt = "evt"

        If (SaveFileDialog1.ShowDialog() <> DialogResult.Cancel) Then
            ' The whole string is written in one WriteLine, so the file ends with one more line
            ' break after the last CRLF-terminated value.
            Dim fájl As New StreamWriter(SaveFileDialog1.FileName)
            fájl.WriteLine(Beallitas_string)
            fájl.Close()
        End If
    End Sub

    ''' <summary>
    ''' The file format is one value per line, with no keys, so the read branch must consume lines
    ''' in exactly the order the write branch emits them; variable-length lists are preceded by
    ''' their count. Adding or moving a field means changing both branches identically.
    ''' </summary>
    Private Sub Beallitas_string_feltoltese(ByVal forras As Byte, ByVal fajl As StreamReader)
        Beallitas_string = ""
        Dim db As Integer
        If (forras = 0) Then
            Beallitas_string &= txbJelszó.Text & vbCrLf
            Beallitas_string &= txbSajatszam.Text & vbCrLf

            For i As Byte = 0 To 4
                For m As Byte = 0 To 4
                    Beallitas_string &= Telefonszámok(i, m) & vbCrLf
                Next
            Next
            For i As Byte = 0 To 4
                For m As Byte = 0 To 4
                    Beallitas_string &= Smsszámok(i, m) & vbCrLf
                Next
            Next
            For i As Byte = 0 To 4
                For m As Byte = 0 To 4
                    Beallitas_string &= Felügyeletszámok(i, m) & vbCrLf
                Next
            Next
            For i As Byte = 0 To 4
                Beallitas_string &= SmsÜzenetszámok(i) & vbCrLf
            Next
            For i As Byte = 0 To 4
                Beallitas_string &= Orchideaszámok(i) & vbCrLf
            Next

            ' The count comes from lstContactId, but the first block is read from cmbContactId, so
            ' both lists must be the same length; three entries give "3", three combo lines, then
            ' three list lines.
            Beallitas_string &= lstContactId.Items.Count & vbCrLf
            For i As Integer = 0 To lstContactId.Items.Count - 1
                Beallitas_string &= cmbContactId.Items(i) & vbCrLf
            Next
            For i As Integer = 0 To lstContactId.Items.Count - 1
                Beallitas_string &= lstContactId.Items(i) & vbCrLf
            Next

            For i As Integer = 0 To 4
                Beallitas_string &= Uzenettipus(i) & vbCrLf
            Next
            For i As Integer = 0 To 4
                Beallitas_string &= Uzenetindex(i) & vbCrLf
            Next
            Beallitas_string &= txbÜgyfélazonosító.Text & vbCrLf
            Beallitas_string &= NumSzövegIsmétlésszám.Value & vbCrLf
            For i As Integer = 0 To 4
                Beallitas_string &= Smsszövegek(i) & vbCrLf
            Next
            Beallitas_string &= txbOm.Text & vbCrLf
            For i As Integer = 0 To 4
                Beallitas_string &= Bemenetpolaritasok(i) & vbCrLf
            Next

            Beallitas_string &= txbCiklusidő.Text & vbCrLf
            Beallitas_string &= ReleUzemmod & vbCrLf
            Beallitas_string &= txbReleidozites.Text & vbCrLf
            Beallitas_string &= lstPreferalt.Items.Count & vbCrLf
            For i As Integer = 0 To lstPreferalt.Items.Count - 1
                Beallitas_string &= lstPreferalt.Items(i) & vbCrLf
            Next

            ' Check box states are written as Boolean text and turned back into Booleans by
            ' implicit conversion on load.
            Beallitas_string &= chkHíváskorlátozás_E.Checked & vbCrLf
            Beallitas_string &= chkHíváskorlátozás_T.Checked & vbCrLf
            Beallitas_string &= chkHíváskorlátozás_S.Checked & vbCrLf
            Beallitas_string &= chkHíváskorlátozás_B.Checked & vbCrLf
            Beallitas_string &= chkTeszthívásKétCsengetéssel.Checked & vbCrLf

            ' Each event log row is stored as exactly four subitem lines after the row count.
            Beallitas_string &= lsvEseménynapló.Items.Count & vbCrLf
            For i As Integer = 0 To lsvEseménynapló.Items.Count - 1
                For m As Integer = 0 To 3
                    Beallitas_string &= lsvEseménynapló.Items(i).SubItems(m).Text & vbCrLf
                Next
            Next

            Beallitas_string &= NumHangszoro.Value & vbCrLf
            Beallitas_string &= NumMikrofon.Value & vbCrLf
            Beallitas_string &= numBeszélgetés.Value & vbCrLf
            Beallitas_string &= NumQuit.Value & vbCrLf

        Else

            'txbJelszó
            txbJelszó.Text = fajl.ReadLine()
            'txbSajatszam
            txbSajatszam.Text = fajl.ReadLine()
            'Telefonszámok
            For i As Byte = 0 To 4
                For m As Byte = 0 To 4
                    Telefonszámok(i, m) = fajl.ReadLine()
                Next
            Next
            'Smsszámok
            For i As Byte = 0 To 4
                For m As Byte = 0 To 4
                    Smsszámok(i, m) = fajl.ReadLine()
                Next
            Next
            'Felügyeletszámok
            For i As Byte = 0 To 4
                For m As Byte = 0 To 4
                    Felügyeletszámok(i, m) = fajl.ReadLine()
                Next
            Next
            'SmsÜzenetszámok
            For i As Byte = 0 To 4
                SmsÜzenetszámok(i) = fajl.ReadLine()
            Next
            'Orchideaszámok
            For i As Byte = 0 To 4
                Orchideaszámok(i) = fajl.ReadLine()
            Next
            'cmbContactId + lstContactId
            db = fajl.ReadLine()  'Contact ID-k száma
            Beallitas_string &= lstContactId.Items.Count & vbCrLf
            ' Both lists are cleared before loading, so the file replaces their contents rather
            ' than adding to them.
            cmbContactId.Items.Clear()
            For i As Integer = 0 To db - 1
                cmbContactId.Items.Add(fajl.ReadLine())
            Next
            lstContactId.Items.Clear()
            For i As Integer = 0 To db - 1
                lstContactId.Items.Add(fajl.ReadLine())
            Next
            'Uzenettipus()
            For i As Integer = 0 To 4
                Uzenettipus(i) = fajl.ReadLine()
            Next
            'Uzenetindex(4)
            For i As Integer = 0 To 4
                Uzenetindex(i) = fajl.ReadLine()
            Next
            'txbÜgyfélazonosító
            txbÜgyfélazonosító.Text = fajl.ReadLine()
            'NumSzövegIsmétlésszám
            NumSzövegIsmétlésszám.Value = fajl.ReadLine()
            'Smsszövegek
            For i As Integer = 0 To 4
                Smsszövegek(i) = fajl.ReadLine()
            Next
            'txbOm
            txbOm.Text = fajl.ReadLine()
            'Bemenetpolaritasok()
            For i As Integer = 0 To 4
                Bemenetpolaritasok(i) = fajl.ReadLine()
            Next
            'txbCiklusidő
            txbCiklusidő.Text = fajl.ReadLine()
            'ReleUzemmod
            ReleUzemmod = fajl.ReadLine()
            'txbReleidozites
            txbReleidozites.Text = fajl.ReadLine()
            'lstPreferalt
            db = fajl.ReadLine()  'Preferáltak száma
            lstPreferalt.Items.Clear()
            For i As Integer = 0 To db - 1
                lstPreferalt.Items.Add(fajl.ReadLine())
            Next
            'chkHíváskorlátozás_E
            chkHíváskorlátozás_E.Checked = fajl.ReadLine()
            'chkHíváskorlátozás_T
            chkHíváskorlátozás_T.Checked = fajl.ReadLine()
            'chkHíváskorlátozás_S
            chkHíváskorlátozás_S.Checked = fajl.ReadLine()
            'chkHíváskorlátozás_B
            chkHíváskorlátozás_B.Checked = fajl.ReadLine()
            'chkTeszthívásKétCsengetéssel
            chkTeszthívásKétCsengetéssel.Checked = fajl.ReadLine()

            'Eseménynapló
            db = fajl.ReadLine()  'Sorok száma
            ' For each stored row, a row is created by Üres_Sor_Létrehozása, four lines fill
            ' objListview's subitems, and the last row of lsvEseménynapló is painted with the
            ' current szín.
            For i As Integer = 0 To db - 1
                Üres_Sor_Létrehozása()
                For m As Integer = 0 To 3
                    objListview.SubItems(m).Text = fajl.ReadLine()
                    lsvEseménynapló.Items(lsvEseménynapló.Items.Count - 1).BackColor = szín
                Next
                ' Only rows whose first column has text advance the colour through Színváltás and
                ' get repainted.
                If (objListview.SubItems(0).Text <> "") Then
                    'Az üres sorok ne legyenek színezve.
                    Színváltás()
                    lsvEseménynapló.Items(lsvEseménynapló.Items.Count - 1).BackColor = szín
                End If
            Next

            'NumHangszoro
            NumHangszoro.Value = fajl.ReadLine()
            'NumMikrofon
            NumMikrofon.Value = fajl.ReadLine()
            'numBeszélgetés
            numBeszélgetés.Value = fajl.ReadLine()
            'NumQuit
            NumQuit.Value = fajl.ReadLine()
        End If
    End Sub

    Private Sub ButMegnyitas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButMegnyitas.Click
        OpenFileDialog1.Title = Mondatok(NYELV, 134)
        ' Clearing FileName makes the dialog open without a preselected name.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = Mondatok(NYELV, 135)

        If (OpenFileDialog1.ShowDialog() <> DialogResult.Cancel) Then
            Dim fájl As StreamReader
            ' The event log is emptied first because the load branch only appends rows.
            Eseménynapló_Törlése()
            Me.Text = Programnév(NYELV) & " - " & "[" & OpenFileDialog1.FileName & "]"
            fájl = New StreamReader(OpenFileDialog1.FileName)
            ' Finally closes the reader even when a line fails to convert; in that case
            ' Adatkijelzes is skipped, because the exception leaves the block.
            Try
                Beallitas_string_feltoltese(1, fájl)
            Finally
                fájl.Close()
            End Try
            Adatkijelzes()
        End If

    End Sub
#End Region

End Class
