' Builds device configuration lines and sends each one through SendParaméter, assembling them from
' the language-indexed keyword table Kulcsszavak(NYELV, n) and the current form state. The button
' handlers first disable the form, show the frmKommunikacio progress window and call Csatlakozas;
' they stop early when it returns 0, and otherwise run numbered Parancsküldés commands. The event
' log reader splits the reply to command "5" into records and the fields of each record into
' Eseménytömb. Esemény_Leírás_Bejegyzése then turns those fields into rows of lsvEseménynapló. The
' rows are written through the shared objListview, which always points at the newest row, and
' coloured with the shared szín.
Imports LiftCom_900.Nyelvek

Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form


#Region "Utasításkiküldések"
    ''' <summary>
    ''' Sends one line made of a prefix chosen by cél and the non-empty numbers from the five slots,
    ''' joined by commas; for example, slots "A", "", "B" give prefix &amp; "A,B".
    ''' </summary>
    Private Sub ÜzenetszámokKiküldése(ByVal cél As String)

        Dim Üzenet As String = ""
        ' cél is a String compared with a number, so VB converts it to a number for the test; only
        ' "0" and "1" select a prefix.
        If cél = 0 Then
            Üzenet = Kulcsszavak(NYELV, 16)
        ElseIf cél = 1 Then
            Üzenet = Kulcsszavak(NYELV, 66)
        End If
        For telj As Integer = 0 To 4
            If cél = 0 Then
                ' Empty slots are skipped, so no empty fields appear between commas.
                If Not SmsÜzenetszámok(telj) = "" Then Üzenet &= SmsÜzenetszámok(telj) & ","
            ElseIf cél = 1 Then
                If Orchideaszámok(telj) <> "" Then Üzenet &= Orchideaszámok(telj) & ","
            End If
        Next
        ' Drops the trailing comma left after the last appended number: prefix & "A,B," becomes
        ' prefix & "A,B"; with every slot empty only the prefix is sent.
        If Üzenet.Substring(Üzenet.Length - 1, 1) = "," Then Üzenet = Üzenet.Substring(0, Üzenet.Length - 1)
        SendParaméter(Üzenet)
    End Sub


    ''' <summary>
    ''' PC bemenetei résznél rendel esemény- és kódtábla sorokat a bemenetekhez.
    ''' </summary>
    Private Sub EseménykódokKiküldése()
        Dim Üzenet As String
        For telj As Integer = 0 To 4
            Üzenet = Kulcsszavak(NYELV, 39).Substring(0, 2) & (telj + 1) & ":"
            ' Slots 0..3 get the first two characters of keyword 39 plus the 1-based number and a
            ' colon (telj = 2 gives prefix & "3:"); the fifth slot replaces the whole prefix with
            ' keyword 43.
            If telj = 4 Then Üzenet = Kulcsszavak(NYELV, 43)
            Üzenet &= Uzenettipus(telj) & "," & lstContactId.Items(Uzenetindex(telj))
            ' Each line carries Uzenettipus(telj), a comma and the lstContactId item at
            ' Uzenetindex(telj), which must be a valid index into that list.
            SendParaméter(Üzenet)
        Next
    End Sub

    ''' <summary>
    ''' Ebben a rutinban történik az olyan számformátumú értékek kiküldése, amelynek bevitele a
    ''' felhasználó számára szövegdobozon keresztül történik.
    ''' </summary>
    ''' <param name="objTxb">a szövegdoboz megadása, amelyik tartalmazza az értéket</param>
    ''' <param name="Kulcsszó">a küldendő kulcsszó a dobozbeli érték előtt</param>
    Private Sub Számkiküldés(ByVal objTxb As TextBox, ByVal Kulcsszó As String)
        Dim objTxt As String = objTxb.Text
        ' An empty box is sent as "0", so the keyword is never sent without a value.
        If objTxt = "" Then objTxt = "0"
        SendParaméter(Kulcsszó & objTxt)
    End Sub

    ''' <summary>
    ''' Az SMS számok és szövegek kiküldése általános üzenetként és vagy orchideaként az erre a célra
    ''' fenntartott mezőbe írva.
    ''' </summary>
    ''' <param name="cél">0=általános üzenetküldésnél, 1= Orchidea üzenet küldésnél</param>
    Private Sub SmsKiküldő(ByVal cél As String)


        If cél = 0 Then

            ' Five lines, keyed by the first two characters of keyword 1 plus 1..4, or keyword 91
            ' for the fifth slot; each text goes through Szövegkódoló before sending.
            For telj As Integer = 0 To 4
                ' Az ELÖLSŐ"!" biztosítja az egyértelmű visszakódolást -- _127 = _(
                Dim Sorszam As String
                If Not telj = 4 Then
                    Sorszam = CStr(telj + 1)
                Else
                    Sorszam = Kulcsszavak(NYELV, 91)
                End If
                SendParaméter(Kulcsszavak(NYELV, 1).Substring(0, 2) & Sorszam & ":" & Szövegkódoló(Smsszövegek(telj)))
            Next
        ElseIf cél = 1 Then

            ' With cél = 1 only one line is sent: keyword 70 followed by the encoded txbOm text.
            SendParaméter(Kulcsszavak(NYELV, 70) & Szövegkódoló(txbOm.Text))

        End If
    End Sub

    Private Sub I_O_szöveg_kiküldő()

        ' For each of the three rows two lines go out, the closed-state text under keyword 63 and
        ' the open-state text under keyword 67, both numbered 1..3.
        For telj As Integer = 0 To 2


            Dim eredmény As String = SendParaméter(Kulcsszavak(NYELV, 63).Substring(0, 2) & CStr(telj + 1) & ":" &
               Szövegkódoló(SmsválaszZártTxb(telj).Text))
            eredmény = SendParaméter(Kulcsszavak(NYELV, 67).Substring(0, 2) & CStr(telj + 1) & ":" &
               Szövegkódoló(SmsválaszNyitottTxb(telj).Text))
        Next telj


    End Sub

    Private Sub PolaritásKiküldő()

        Dim Üzenet As String
        ' Slots 0..3 use the first two characters of keyword 52 plus 1..4; the fifth uses the
        ' first three characters of keyword 56 instead, e.g. slot 0 set to True gives prefix &
        ' "1:NO".
        For telj As Integer = 0 To 4
            Üzenet = Kulcsszavak(NYELV, 52).Substring(0, 2)
            If Not telj = 4 Then
                Üzenet &= telj + 1
            Else
                Üzenet = Kulcsszavak(NYELV, 56).Substring(0, 3)
            End If
            Üzenet &= ":"
            ' False is sent as "NC" and True as "NO".
            If Bemenetpolaritasok(telj) = False Then
                Üzenet &= "NC"
            Else
                Üzenet &= "NO"
            End If
            SendParaméter(Üzenet)
        Next telj
    End Sub


    Private Sub Életjel_Hívás_Kiküldő()

        ' Uses only the first three characters of keyword 47 and a colon, then keyword 97 or 98
        ' depending on the checkbox.
        Dim Üzenet As String = Kulcsszavak(NYELV, 47).Substring(0, 3) & ":"
        If chkTeszthívásKétCsengetéssel.Checked Then
            Üzenet &= Kulcsszavak(NYELV, 97)
        Else
            Üzenet &= Kulcsszavak(NYELV, 98)
        End If
        SendParaméter(Üzenet)

    End Sub

    Private Sub ReléfunkcióKiküldő()

        ' If none of the three radio buttons is checked, keyword 19 is sent with nothing after it.
        Dim Üzenet As String = Kulcsszavak(NYELV, 19)
        If radReléBeKi.Checked Then
            Üzenet &= Kulcsszavak(NYELV, 94)
        ElseIf radReléRiasztó.Checked Then
            Üzenet &= Kulcsszavak(NYELV, 99)
        ElseIf radReléPreferált.Checked Then
            Üzenet &= Kulcsszavak(NYELV, 100)
        End If

        SendParaméter(Üzenet)

    End Sub

#End Region


    Private Sub butTérerőMérés_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTérerőMérés.Click

        ' The main form stays disabled while the connection is being made, so the user cannot
        ' start a second exchange.
        Me.Enabled = False
        frmKommunikacio.Visible = True
        frmKommunikacio.Text = Mondatok(NYELV, 89)
        frmKommunikacio.labCsatlakozas.Text = Mondatok(NYELV, 90)
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 91)

        ' When the connection fails, the fields are reset to "?" placeholders and the progress
        ' window is closed without sending anything.
        If Csatlakozas(NYELV) = 0 Then
            Me.Enabled = True
            txbTérerő.Text = "?"
            labTérerő.Text = "%"
            txbFeszültség.Text = "?"
            labFeszültség.Text = "Volt"
            frmKommunikacio.Dispose()

            Exit Sub
        End If

        ' The firmware is read with a query line made of keyword 31 followed by "?".
        frmKommunikacio.labFirmware.Text = "Firmware: " & RecParaméter(Kulcsszavak(NYELV, 31) & "?")

        Parancsküldés("1")

        ' A sms ek számait állapítom meg..
        Me.Enabled = True
        ' The status label changes before and after command "7", so the progress window shows
        ' which stage is running.
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 144)
        Parancsküldés("7")
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 146)

        frmKommunikacio.Dispose()

    End Sub


    Private Sub Hibajelzés()
        ' Resetre vagyunk kíváncsiak 
        frmKommunikacio.labLetoltesFolyamatban.BackColor = Color.Red
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 148)
        Hiba = True
        frmKommunikacio.butOkGomb.Visible = True

        ' Busy-waits while pumping window messages; it ends only when Gombnyomas becomes True, so
        ' that flag must be set by another handler, and it ends at once if it is already True on
        ' entry.
        Do Until Gombnyomas = True
            Application.DoEvents()
        Loop

    End Sub

    ''' <summary>
    ''' Alapértelmezett beállítások
    ''' </summary>
    Private Sub ButAlapbeállítás_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAlapbeállítás.Click

        Dim indic As Windows.Forms.DialogResult
        Dim i, j As Integer


        ' Answering No jumps to KILÉP, leaving every value unchanged.
        indic = MessageBox.Show(Mondatok(NYELV, 126), Mondatok(NYELV, 127), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Mit szólnál ahhoz, hogy alapértelmezet beállítások ?
        If indic = Windows.Forms.DialogResult.No Then GoTo KILÉP

        txbJelszó.Text = "LiftCom"

        txbSajatszam.Text = ""

        ' A polaritások kezelése
        For i = 0 To 3
            ' All five input polarities are set to True, which PolaritásKiküldő later sends as
            ' "NO".
            Bemenetpolaritasok(i) = True
        Next
        Bemenetpolaritasok(4) = True

        ' ------------------- főképernyő belépés........
        For i = 0 To 4
            ' Clears all 5×5 entries of the three number tables, one row per input.
            For j = 0 To 4
                Telefonszámok(i, j) = ""
                Smsszámok(i, j) = ""
                Felügyeletszámok(i, j) = ""
            Next j

            SmsÜzenetszámok(i) = ""

            Telefonszamok_txb(i).Text = ""
            Smsszamok_txb(i).Text = ""
            Felugyeletszamok_txb(i).Text = ""
            Uzenetszamok_txb(i).Text = ""
            Orchideaszamok_txb(i).Text = ""
            Orchideaszámok(i) = ""
        Next

        ' Only language 0 gets a default first number; other languages keep all five slots empty,
        ' as cleared above.
        If NYELV = 0 Then
            Orchideaszámok(0) = "+36301234567"
        Else
            For i = 0 To 4
                Orchideaszámok(i) = ""
            Next
        End If
        '-----------------------------------------------
        txbCiklusidő.Text = ""
        NumSzövegIsmétlésszám.Value = 1

        txbÜgyfélazonosító.Text = ""
        lstContactId.Items.Clear()
        cmbContactId.Items.Clear()
        ' Üres sor utáni feltöltés...

        Contact_Id_Alapfeltoltes()
        ' Index 0 requires that Contact_Id_Alapfeltoltes has put at least one item into
        ' cmbContactId.
        cmbContactId.SelectedIndex = 0
        radEsemeny.Checked = True
        radReléBeKi.Checked = True
        txbReleidozites.Text = "120"


        lstPreferalt.Items.Clear()

        ' Smsszöveg feltöltése.....
        Smsszövegek(0) = Mondatok(NYELV, 128)
        Smsszövegek(1) = Mondatok(NYELV, 129)
        Smsszövegek(2) = Mondatok(NYELV, 130)
        Smsszövegek(3) = Mondatok(NYELV, 131)
        Smsszövegek(4) = Mondatok(NYELV, 132)
        ' Shows the text of the input currently selected by LogikaiBemenet, which must lie in
        ' 0..4.
        txbSmsSzöveg.Text = Smsszövegek(LogikaiBemenet)

        '----------------------------
        ' Tempóbeállítási fülön.....
        ' Hívásblokkoló beállítások.....

        chkHíváskorlátozás_T.Checked = True
        chkHíváskorlátozás_S.Checked = False
        chkHíváskorlátozás_E.Checked = True
        chkHíváskorlátozás_B.Checked = False


        chkTeszthívásKétCsengetéssel.Checked = False
        txbOm.Text = Mondatok(NYELV, 133)
        NumQuit.Value = 1

        ' Speaker, microphone and conversation-time values return to their constant defaults.
        NumHangszoro.Value = HANGSZORO_HANGERO
        NumMikrofon.Value = MIKROFON_ERZEKENYSEG
        numBeszélgetés.Value = BESZELGETES_IDO

        ' The flag is set before the log is cleared, and Adatkijelzes runs last, after every array
        ' and control holds its default.
        Eseménynaplótörlés = True
        Eseménynapló_Törlése()
        Adatkijelzes()


KILÉP:

    End Sub


    ''' <summary>
    ''' Sim törlésének kezdeményezése.....
    ''' </summary>
    Private Sub SIMtörlés_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIMtörlés.Click

        ' Ha SIM -et szeretnél törölni -- tiltás--  lemondás
        Dim indicator As Windows.Forms.DialogResult


        ' Button2 (No) is the default, so pressing Enter does not start the erase.
        indicator = MessageBox.Show(Mondatok(NYELV, 101),
                Mondatok(NYELV, 102), MessageBoxButtons.YesNo,
                MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If indicator = Windows.Forms.DialogResult.No Then GoTo KILÉP
        Me.Enabled = False
        frmKommunikacio.Visible = True
        frmKommunikacio.Text = Mondatok(NYELV, 102)
        frmKommunikacio.labCsatlakozas.Text = Mondatok(NYELV, 90)
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 103)

        ' On a failed connection the form is re-enabled and nothing is sent.
        If Csatlakozas(NYELV) = 0 Then
            Me.Enabled = True
            frmKommunikacio.Dispose()

            Exit Sub
        End If


        frmKommunikacio.labFirmware.Text = "Firmware: " & RecParaméter(Kulcsszavak(NYELV, 31) & "?")
        ' Command "2" is sent, and the confirmation box appears before the refresh with command
        ' "7".
        Parancsküldés("2")

        MessageBox.Show(Mondatok(NYELV, 104), Mondatok(NYELV, 102), MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' A sms ek számait állapítom meg..
        Me.Enabled = True
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 144)
        Parancsküldés("7")
        frmKommunikacio.labLetoltesFolyamatban.Text = Mondatok(NYELV, 146)
        frmKommunikacio.Dispose()

KILÉP:
    End Sub

    Private Sub Eseménynapló_Kiolvasó()

        Dim Esemény As String
        Dim Start As Int32
        Dim Stop2 As Int32
        Dim eredmény As String = ""

        ' Elvileg az eseménynaplót mindenekelőtt érdemes törölni...

        Eseménynapló_Törlése()


        ' The whole log arrives as one string from command "5"; the list was emptied first, so
        ' rows are not duplicated.
        eredmény = Parancsküldés("5")


        ' Az eredmény esemény rekordjait út végponttal meghagyva
        ' soronként darabolom.
        Start = 0
        Do
            ' When no further line feed is found the method returns, so text after the last line
            ' feed is ignored and an empty reply adds no rows.
            Stop2 = eredmény.IndexOf(vbLf, Start)
            If Stop2 = -1 Then Exit Sub
            ' Epointer is advanced ByRef by Eseményboncoló, so it must restart at 0 for every
            ' record.
            Epointer = 0
            ' The length Stop2 - Start - 1 leaves out the line feed and the one character before
            ' it; for "0,1,2X" followed by a line feed at index 6, this takes "0,1,2".
            Esemény = eredmény.Substring(Start, Stop2 - Start - 1)

            ' Six fields are read in order; fields missing at the end of the record come back as
            ' empty strings.
            For Dbszám As Integer = 0 To 5
                Eseménytömb(Dbszám) = Eseményboncoló(Esemény, Epointer)
            Next

            Esemény_Leírás_Bejegyzése()

            Start = Stop2 + 1
        Loop


    End Sub

    Private Sub tabAlap_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles tabAlap.Selecting

        ' Csak testresre, eseménynaplóra jelenjen meg
        If tabAlap.SelectedTab.Name = "tabEsemény" Then
            ButNomtatás.Visible = True
        Else
            ButNomtatás.Visible = False
        End If

        ' Whichever tab is chosen, these four group boxes are hidden and GrbÁlca is shown.
        GrbOtelszam.Visible = False
        GrbOm.Visible = False
        GrbQuit.Visible = False
        GrbFix.Visible = False
        GrbÁlca.Visible = True


    End Sub

    ''' <summary>
    ''' Returns the field from StartIndex up to the next comma and moves StartIndex past that comma;
    ''' for "7,12,3" successive calls give "7", "12" and "3", and StartIndex moves 0 → 2 → 5 → 6.
    ''' </summary>
    Private Function Eseményboncoló(ByVal Esemény As String, ByRef StartIndex As Byte) As String

        ' Akkor van vége az esemény értelmezésének, ha már egész végig kifejtettem....
        If StartIndex = Esemény.Length Then Eseményboncoló = Nothing

        ' For the last field the rest of the string is returned and StartIndex is set to the
        ' length; once at the end, Substring gives "".
        If Esemény.IndexOf(",", StartIndex) = -1 Then
            Eseményboncoló = Esemény.Substring(StartIndex)
            StartIndex = Esemény.Length
            Exit Function
        End If

        Dim hossz As Integer = Esemény.IndexOf(",", StartIndex) - StartIndex
        Dim eredmény As String = Esemény.Substring(StartIndex, hossz)
        StartIndex += hossz + 1
        Return eredmény

    End Function


    Private Sub Esemény_Leírás_Bejegyzése()

        ' Az ADC érték kiíratása és a bejegyzése. 1 mV alatti értékek!!!

        Dim MSG As String = ""
        Dim I As Byte
        Dim Teszt As Byte
        Dim E1 As Byte

        ' Field 1 selects the event kind; a value outside 0..7 adds no row.
        Select Case Eseménytömb(1)

            Case 0
                ' Ha feszültség vált a Véderendszer
                I = 1
                Teszt = Eseménytömb(2)

                For telj As Integer = 0 To 4
                    Select Case I And Teszt
                        Case 1
                            MSG = Mondatok(NYELV, 149)
                        Case 2
                            MSG = Mondatok(NYELV, 150)
                        Case 4
                            MSG = Mondatok(NYELV, 151)
                        Case 8
                            MSG = Mondatok(NYELV, 152)
                        Case 16
                            MSG = Mondatok(NYELV, 153)
                        Case 3

                        Case 0
                            GoTo KILÉP

                    End Select
                    Dátum_Esemény_Bejegyzés(MSG)
                    ' Under each input row, the SMS numbers assigned to that input are listed.
                    Telefon_SMSszám_bejegyzés(0, telj)

KILÉP:

                    I *= 2

                Next

            Case 1

                Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 154))
                Telefon_SMSszám_bejegyzés(1, 0)

            Case 2
                ' Field 2 values "0" to "3" pick the message; any other value adds no new row, but
                ' the number listing below still runs.
                If Eseménytömb(2) = "1" Then
                    Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 155))
                ElseIf Eseménytömb(2) = "0" Then
                    Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 156))
                ElseIf Eseménytömb(2) = "2" Then
                    Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 300))
                ElseIf Eseménytömb(2) = "3" Then
                    Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 301))
                End If
                Telefon_SMSszám_bejegyzés(2, 4)

            Case 3

                Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 157))
                If Eseménytömb(2) = "0" Then
                    ' A "0" in field 2 is shown as message 158; any other value is shown as it is.
                    objListview.SubItems(2).Text = Mondatok(NYELV, 158)
                Else
                    objListview.SubItems(2).Text = Eseménytömb(2)
                End If


            Case 4

                ' Bemenetek változása pontosan.....
                I = 1
                E1 = Eseménytömb(2)
                Teszt = Eseménytömb(3)

                For telj As Integer = 0 To 4
                    ' Only bits that differ between field 2 and field 3 produce a row; the message
                    ' then depends on that bit's value in field 3. For E1 = 3 and Teszt = 1, only
                    ' I = 2 qualifies, giving message 161.
                    If (E1 Xor Teszt) And I Then
                        Select Case I
                            Case 1
                                If (Teszt And 1) = 0 Then
                                    MSG = Mondatok(NYELV, 159)
                                Else
                                    MSG = Mondatok(NYELV, 160)
                                End If
                            Case 2
                                If (Teszt And 2) = 0 Then
                                    MSG = Mondatok(NYELV, 161)
                                Else
                                    MSG = Mondatok(NYELV, 162)
                                End If
                            Case 4
                                If (Teszt And 4) = 0 Then
                                    MSG = Mondatok(NYELV, 163)
                                Else
                                    MSG = Mondatok(NYELV, 164)
                                End If
                            Case 8
                                If (Teszt And 8) = 0 Then
                                    MSG = Mondatok(NYELV, 165)
                                Else
                                    MSG = Mondatok(NYELV, 166)
                                End If
                            Case 16
                                If (Teszt And 16) = 0 Then
                                    MSG = Mondatok(NYELV, 167)
                                Else
                                    MSG = Mondatok(NYELV, 168)
                                End If
                            Case 3

                        End Select
                        Dátum_Esemény_Bejegyzés(MSG)
                        ' Column 2 shows field 4 with a "+" in front.
                        objListview.SubItems(2).Text = "+" & Eseménytömb(4)
                    End If
                    I *= 2
                Next

            Case 5

                Dátum_Esemény_Bejegyzés(Mondatok(NYELV, 169))
                If Eseménytömb(2) = "0" Then
                    objListview.SubItems(2).Text = Mondatok(NYELV, 158)
                Else
                    objListview.SubItems(2).Text = Eseménytömb(2)
                End If

            Case 6

                I = 1
                Teszt = Eseménytömb(2)

                For telj As Integer = 0 To 4

                    ' The low five bits select the input rows as in case 0, and bit 32 chooses
                    ' between each input's two messages; Teszt = 34 gives one row with message
                    ' 172.
                    Select Case I And Teszt
                        Case 1
                            If Teszt And 32 Then
                                MSG = Mondatok(NYELV, 170)
                            Else
                                MSG = Mondatok(NYELV, 171)
                            End If
                        Case 2
                            If Teszt And 32 Then
                                MSG = Mondatok(NYELV, 172)
                            Else
                                MSG = Mondatok(NYELV, 173)
                            End If
                        Case 4
                            If Teszt And 32 Then
                                MSG = Mondatok(NYELV, 174)
                            Else
                                MSG = Mondatok(NYELV, 175)
                            End If
                        Case 8
                            If Teszt And 32 Then
                                MSG = Mondatok(NYELV, 176)
                            Else
                                MSG = Mondatok(NYELV, 177)
                            End If
                        Case 16
                            If Teszt And 32 Then
                                MSG = Mondatok(NYELV, 178)
                            Else
                                MSG = Mondatok(NYELV, 179)
                            End If
                        Case 3

                        Case 0
                            GoTo KILÉP1
                    End Select

                    Dátum_Esemény_Bejegyzés(MSG)
                    Telefon_SMSszám_bejegyzés(3, telj)
KILÉP1:


                    I *= 2

                Next

                ' Whole-byte comparisons: 224, 96, 160 and 32 each contain bit 32, and any set low
                ' bit stops a match, so Teszt = 33 adds no extra row.
                If Teszt = 224 Then
                    MSG = Mondatok(NYELV, 180)
                    Dátum_Esemény_Bejegyzés(MSG)
                    Telefon_SMSszám_bejegyzés(3, 4)

                ElseIf Teszt = 96 Then
                    MSG = Mondatok(NYELV, 181)
                    Dátum_Esemény_Bejegyzés(MSG)
                    Telefon_SMSszám_bejegyzés(3, 4)
                ElseIf Teszt = 160 Then
                    MSG = Mondatok(NYELV, 302)
                    Dátum_Esemény_Bejegyzés(MSG)
                    Telefon_SMSszám_bejegyzés(3, 4)
                ElseIf Teszt = 32 Then
                    MSG = Mondatok(NYELV, 303)
                    Dátum_Esemény_Bejegyzés(MSG)
                    Telefon_SMSszám_bejegyzés(3, 4)
                End If

            Case 7

                Teszt = Eseménytömb(2)
                ' MSG starts as "" and is set only here, so any value other than 1 or 2 writes a
                ' row with an empty description.
                If Teszt = 1 Then
                    MSG = Mondatok(NYELV, 182)

                ElseIf Teszt = 2 Then
                    MSG = Mondatok(NYELV, 183)

                End If

                Dátum_Esemény_Bejegyzés(MSG)
                Telefon_SMSszám_bejegyzés(3, 0)


        End Select


    End Sub

    Private Sub Eseménynapló_Törlése()

        ' A teljes eseménynapló törlése...
        If lsvEseménynapló.Items.Count = 0 Then Exit Sub
        ' The count is read once, and each pass removes the current first item, so the list ends
        ' up empty.
        For telj As Integer = 0 To lsvEseménynapló.Items.Count - 1
            lsvEseménynapló.Items(0).Remove()

        Next

    End Sub

    Private Sub Telefon_SMSszám_bejegyzés(ByVal típus As Byte, ByVal bemenetszám As Byte)
        '- 1: Bemenethez rendelt SMS küldése
        '- 2: Üzenet küldése
        '- 3: Orchidea üzenet küldése
        ' 4. ébresztés  Bemeneteihez rendelt helytartó telefonszámok lekérdezése. 
        '-- A bemeneteinek sorszámail kell megadni,
        '- 1, ha van üzenet
        '- 2, ha az üzenet nincs feltöltve telefonszámokkal

        Dim Sorszám As Integer

        For Sorszám = 0 To 4
            If típus = 0 Then
                ' Üres_Sor(3) opens a new row only when column 3 of the current row is already
                ' filled, so the first number shares the event's row and later numbers get their
                ' own rows.
                If Not Smsszámok(bemenetszám, Sorszám) = "" Then
                    Üres_Sor(3)
                    objListview.SubItems(3).Text = Smsszámok(bemenetszám, Sorszám)
                End If
            ElseIf típus = 1 Then
                If Not SmsÜzenetszámok(Sorszám) = "" Then
                    Üres_Sor(3)
                    objListview.SubItems(3).Text = SmsÜzenetszámok(Sorszám)
                End If
            ElseIf típus = 2 Then
                If Not Smsszámok(bemenetszám, Sorszám) = "" Then
                    Üres_Sor(3)
                    objListview.SubItems(3).Text = Smsszámok(bemenetszám, Sorszám)
                End If
            ElseIf típus = 3 Then
                Üres_Sor(3)
                ' Type 3 ignores bemenetszám and writes field 3 into column 2; after the first
                ' pass the field already starts with "+", so the prefix is added only once over
                ' the five passes.
                If Eseménytömb(3).Length > 1 Then

                    If Eseménytömb(3).Substring(0, 2) = "36" Then Eseménytömb(3) = "+" & Eseménytömb(3)

                End If
                objListview.SubItems(2).Text = (Eseménytömb(3))
            End If
        Next

    End Sub


    ''' <summary>
    ''' Színváltás runs first, so this event's row and the continuation rows added after it share
    ''' one colour.
    ''' </summary>
    Private Sub Dátum_Esemény_Bejegyzés(ByVal Esemény As String)
        ' A dátum és az esemény bejegyzése a naplóba.
        Színváltás()
        Üres_Sor(-1)
        objListview.SubItems(0).Text = Eseménytömb(0)
        objListview.SubItems(1).Text = Esemény


    End Sub

    Private Sub Színváltás()

        ' The colour alternates with each new event between Aquamarine and Turquoise.
        Páros = Not Páros
        If Páros = True Then
            szín = Color.Aquamarine
        Else
            szín = Color.Turquoise
        End If

    End Sub


    Private Sub Üres_Sor(ByVal oszlop As Integer)

        ' Új sor kell, ha az adott oszlop már foglalt....
        If oszlop = -1 Then
            Üres_Sor_Létrehozása()

        Else
            ' A non-negative column asks for a new row only when that column is already occupied;
            ' -1 always creates one.
            If Not objListview.SubItems(oszlop).Text = "" Then
                Üres_Sor_Létrehozása()

            End If
        End If

        ' The last row is coloured even when no new row was made, so continuation rows keep the
        ' event's colour.
        lsvEseménynapló.Items(lsvEseménynapló.Items.Count - 1).BackColor = szín

    End Sub

    Private Sub Üres_Sor_Létrehozása()

        ' objListview now points at this row; later writes to SubItems(0..3) depend on the three
        ' extra subitems added here.
        objListview = lsvEseménynapló.Items.Add("")
        objListview.SubItems.Add("")
        objListview.SubItems.Add("")
        objListview.SubItems.Add("")

    End Sub

    Private Sub Híváskorlát_Kiküldés()

        '"Karbantartók"
        If chkHíváskorlátozás_E.Checked Then
            ' Each of the five settings sends its keyword followed by keyword 93 when checked and
            ' keyword 94 otherwise, in this fixed order.
            SendParaméter(Kulcsszavak(NYELV, 58) & Kulcsszavak(NYELV, 93))

        Else
            SendParaméter(Kulcsszavak(NYELV, 58) & Kulcsszavak(NYELV, 94))

        End If


        '"Tulajdonos"
        If chkHíváskorlátozás_T.Checked Then
            SendParaméter(Kulcsszavak(NYELV, 17) & Kulcsszavak(NYELV, 93))

        Else
            SendParaméter(Kulcsszavak(NYELV, 17) & Kulcsszavak(NYELV, 94))

        End If

        ' "Segély"
        If chkHíváskorlátozás_S.Checked Then
            SendParaméter(Kulcsszavak(NYELV, 18) & Kulcsszavak(NYELV, 93))

        Else
            SendParaméter(Kulcsszavak(NYELV, 18) & Kulcsszavak(NYELV, 94))

        End If
        ' "Biztonság"
        If chkHíváskorlátozás_B.Checked Then
            SendParaméter(Kulcsszavak(NYELV, 57) & Kulcsszavak(NYELV, 93))

        Else
            SendParaméter(Kulcsszavak(NYELV, 57) & Kulcsszavak(NYELV, 94))

        End If
        If chkTeszthívásKétCsengetéssel.Checked Then
            ' Here keyword 47 is sent whole, whereas Életjel_Hívás_Kiküldő uses only its first
            ' three characters.
            SendParaméter(Kulcsszavak(NYELV, 47) & Kulcsszavak(NYELV, 93))

        Else
            SendParaméter(Kulcsszavak(NYELV, 47) & Kulcsszavak(NYELV, 94))


        End If

    End Sub

End Class
