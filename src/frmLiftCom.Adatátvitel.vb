' Moves the lift communicator's settings between this form and the device in both directions over
' a serial connection. A download asks the user to confirm, connects, checks the device password
' and language, then queries each parameter with RecParaméter and parses the replies into controls
' and shared arrays. An upload validates and stores the form data, goes through the same connect,
' password and language steps, sends each parameter with SendParaméter and ends the session with
' command "4". The helper readers fill the Telefonszámok, Smsszámok, Felügyeletszámok, Uzenetindex
' and Uzenettipus arrays that the sending helpers later read, and every query is built from the
' current NYELV keyword table, so changing NYELV changes the wire format.
Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form


#Region " Adatfeltöltés "


    ''' <summary>
    ''' Steps run in a fixed order: connect, read and decode the password, check it, compare
    ''' languages, send command "7", then the parameter queries. Every early exit re-enables the
    ''' main form and disposes the communication window, so the form is never left disabled. Any
    ''' exception thrown inside the Try, such as a failed CDec on a non-numeric reply, ends in
    ''' Hibajelzés.
    ''' </summary>
    Private Sub ButLetoltes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButLetoltes.Click

        'Kérdés feltevése hogy szeretnéd e letölteni az adatokat
        If MessageBox.Show(Nyelvek.Mondatok(NYELV, 137), Nyelvek.Mondatok(NYELV, 138), MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
        MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.No Then Exit Sub
        'Fő ablak letiltása
        Me.Enabled = False
        'Kommunikáció ablak aktiválása
        frmKommunikacio.Visible = True
        ' The status label is set before Csatlakozas runs, so it is visible while the port search
        ' is in progress.
        frmKommunikacio.labCsatlakozas.Text = Nyelvek.Mondatok(NYELV, 90)
        'Csatlakozási eljárás soros portot keres
        If Csatlakozas(NYELV) = 0 Then
            'Ha nem talált csatlakozási pontot kilép a letöltés
            Me.Enabled = True
            ' A zero result from Csatlakozas means no connection was made, so nothing further is
            ' sent.
            frmKommunikacio.Dispose()
            Exit Sub
        End If
        Try
            'Jelszó kiolvasása és dekódolása
            Kiolvasott_Natur_Jelszó = Jelszokiolvaso()
            Kiolvasott_Jelszó = Szövegdekódoló(Kiolvasott_Natur_Jelszó)
            'Jelszó ellenőrzése
            Jelszovedelem()
            'Ha nem jó a jelszó kilép a letöltés eljárása
            If JELSZÓ_RENDBEN = False Then
                Me.Enabled = True
                frmKommunikacio.Dispose()
                ' The password window is disposed as well, because Jelszovedelem may have opened
                ' it.
                frmJelszó.Dispose()
                Me.Focus()
                Exit Sub
            End If
            'Fő ablak újra aktiválása
            Me.Enabled = True
            ' Enabling the form for a moment lets it take focus; it is disabled again straight
            ' away for the rest of the transfer.
            Me.Focus()
            Me.Enabled = False
            'Kommunikáció ablak fókuszálása
            frmKommunikacio.Focus()

            'Jelszó mező feltöltése az aktuális karakterrel
            txbJelszó.Text = Kiolvasott_Jelszó

            Dim Üzenet As String

            'Nyelv hasonlóság vizsgálat
            Üzenet = RecParaméter(";LG:" & "?")
            ' NYELV is compared with the device's language reply. The No button is the default, so
            ' a plain Enter cancels the transfer.
            If Üzenet <> NYELV Then
                If MessageBox.Show(Nyelvek.Mondatok(NYELV, 196), Nyelvek.Mondatok(NYELV, 57), MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                   MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    Me.Enabled = True
                    frmKommunikacio.Dispose()
                    frmJelszó.Dispose()
                    Me.Focus()
                    Exit Sub
                Else
                    ' When the user accepts, the program switches to the device's language rather
                    ' than the reverse, so the keyword tables used for every later query match the
                    ' device.
                    NYELV = CByte(Üzenet)
                    'Ini fájl átírása
                    Dim writer As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory + "LiftCom.ini")
                    writer.Write(NYELV & vbNewLine)
                    writer.Close()
                    ' The sentences are reloaded for the new language before any further text is
                    ' shown, so the messages that follow appear in that language.
                    Nyelvek.Mondatbetöltő(NYELV, 0)
                    NYELV = CByte(Üzenet)
                    cmbNyelv.Text = cmbNyelv.Items(NYELV)
                End If
            End If

            'Kommunikáció tájékoztató sorok feltöltése
            frmKommunikacio.Text = Nyelvek.Mondatok(NYELV, 138)
            'Firmware változó feltöltése
            frmKommunikacio.labFirmware.Text = "Firmware: " & RecParaméter(Nyelvek.Kulcsszavak(NYELV, 31) & "?")
            Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 73) & "?")
            ' The reply to keyword 73 is kept in sim900_firmware and is not shown on the form.
            sim900_firmware = Üzenet

            'Adatletöltés
            frmKommunikacio.labLetoltesFolyamatban.Text = Nyelvek.Mondatok(NYELV, 144)
            'A készülék kap egy parancsot amivel az adatátvitel alatt várakozik
            Parancsküldés("7")
            ' Command "7" must come before the parameter queries; the label changes only once that
            ' command has returned.
            frmKommunikacio.labLetoltesFolyamatban.Text = Nyelvek.Mondatok(NYELV, 146)

            'Saját szám kiolvasása
            Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 44) & "?")
            'Ha nincs saját szám akkor üres stringet adok neki
            If Üzenet = Nyelvek.Kulcsszavak(NYELV, 90) Then Üzenet = ""
            ' A reply equal to keyword 90 becomes an empty text box, so that keyword never appears
            ' as a phone number.
            txbSajatszam.Text = Üzenet
            'Telefonszámok kiolvasása
            TelefonszámSzétszedő(Nyelvek.Kulcsszavak(NYELV, 6).Substring(1, 1), 0)
            ' The second character of each keyword is the group letter, and the second argument
            ' picks the target array: 0 for Telefonszámok, 1 for Smsszámok, 2 for
            ' Felügyeletszámok.
            TelefonszámSzétszedő(Nyelvek.Kulcsszavak(NYELV, 11).Substring(1, 1), 1)
            TelefonszámSzétszedő(Nyelvek.Kulcsszavak(NYELV, 34).Substring(1, 1), 2)
            'Smsnél az üzenetszámok kiolvasása
            SmsTelefonszámSzétszedő("0")
            ' "0" reads the SMS message numbers and "1" reads the Orchideaszámok set.
            SmsTelefonszámSzétszedő("1")
            'Szöveg ismétlésszám adat feltöltése
            NumSzövegIsmétlésszám.Value = CDec(RecParaméter(Nyelvek.Kulcsszavak(NYELV, 33) & "?"))
            'Ügyfélazonosító kiolvasása
            txbÜgyfélazonosító.Text = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 51) & "?")
            'Eseménykódok kiolvasása
            EseménykódKiolvasó()

            'Ugyseggyakori híváscilusidő kiolvasása
            Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 30) & "?")
            Dim poz As Integer
            poz = InStr(Üzenet, " ")
            ' Only the text before the first space is kept; for example, a reply of "30 min" gives
            ' "30". A reply with no space makes InStr return 0, the Substring length becomes -1,
            ' and the exception is caught below.
            txbCiklusidő.Text = Üzenet.Substring(0, poz - 1)

            'Sms szövegek kiolvasása
            Smskiolvasó(0)
            Smskiolvasó(1)

            'Bemenetpolaritások kiolvasás
            Polaritáskiolvasó()

            'Életjelnél hívás kijelzése bekapcsolása
            Életjel_Hívással_Kiolvasó()
            'Reléfunkció kiolvasása
            ReléfunkcióKiolvasó()
            'Reléidőzítés kiolvasása
            Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 61) & "?")
            poz = InStr(Üzenet, " ")
            ' The same rule as the cycle time applies here: the number ends at the first space.
            txbReleidozites.Text = Üzenet.Substring(0, poz - 1)
            'Preferált objektumok kiolvasása
            Üzenet = Parancsküldés("3")
            lstPreferalt.Items.Clear()
            Dim Kezd As Integer = 0
            Do
                poz = Üzenet.IndexOf(vbLf, Kezd)
                If poz = -1 Then Exit Do
                ' Each item stops one character before the line feed, which drops the preceding
                ' carriage return of a CR LF pair. For "A\r\nB\r\n" the list gets "A" and "B".
                ' Text after the last line feed is ignored.
                lstPreferalt.Items.Add(Üzenet.Substring(Kezd, poz - Kezd - 1))
                Kezd = poz + 1
            Loop
            'Híváskorlát információk kiolvasása
            Híváskorlát_Kiolvasás()
            'Eseménynapló adatok letöltése
            Eseménynapló_Kiolvasó()



            'Hangszoró erősítés beállítása
            NumHangszoro.Value = CDec(RecParaméter(Nyelvek.Kulcsszavak(NYELV, 23).Substring(0, 3) & ":?"))
            'Mikrofon erősítés beállítása
            NumMikrofon.Value = CDec(RecParaméter(Nyelvek.Kulcsszavak(NYELV, 46).Substring(0, 3) & ":?"))
            'Beszélgetésnél kommunikáció ellenőrzés beállítása(%)
            Üzenet = RecParaméter(";QT:" & "?")
            ' CInt throws on a non-numeric reply, and the Catch turns that into Hibajelzés.
            NumQuit.Value = CInt(Üzenet)
            'Beszélgetés időkorlát beállítása
            Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 71) & "?")
            numBeszélgetés.Value = CInt(Üzenet)


            'Hibajelzés küldése
            If Hiba = True Then Hibajelzés()
        Catch ex As Exception
            ' Errors from any of the read steps end up here, so a partly filled form may remain.
            Hibajelzés()
        End Try
        'Ha nem volt hibajelzés akkor a letöltési művelet elvégezve
        If Hiba = False Then MessageBox.Show(Nyelvek.Mondatok(NYELV, 138) & " " & Nyelvek.Mondatok(NYELV, 198), Nyelvek.Mondatok(NYELV, 3), _
                              MessageBoxButtons.OK, MessageBoxIcon.Information)
        'Kommunikációs ablak eldobása
        frmKommunikacio.Dispose()
        ' Adatkijelzes and the title refresh run after the transfer, because the language may have
        ' changed during the language check.
        Me.Enabled = True
        Adatkijelzes()
        Me.Text = Nyelvek.Programnév(NYELV)
        Me.Focus()

    End Sub


    ''' <summary>
    ''' Hibavizsgálat runs before any connection, so invalid form data never reaches the device. The
    ''' event-log question is asked before connecting, and its answer is kept in Eseménynaplótörlés
    ''' until the clear step.
    ''' </summary>
    Private Sub ButFeltoltes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButFeltoltes.Click

        'Kérdés feltevése hogy szeretnéd e feltölteni az adatokat
        If MessageBox.Show(Nyelvek.Mondatok(NYELV, 139), Nyelvek.Mondatok(NYELV, 140), MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
        MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.No Then Exit Sub
        'Hibavizsgálat
        If Hibavizsgálat() = True Then Exit Sub
        'Üríttetjük e az eseménynaplót?
        Eseménynaplótörlés = MessageBox.Show(Nyelvek.Mondatok(NYELV, 141), Nyelvek.Mondatok(NYELV, 142), MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes
        'Adatok rögzítése
        Adatrogzites()
        'Fő ablak letiltása
        Me.Enabled = False
        'Kommunikáció ablak aktiválása
        frmKommunikacio.Visible = True
        ' From here until the sends, the flow matches the download: connect, check the password,
        ' reconcile the language.
        frmKommunikacio.labCsatlakozas.Text = Nyelvek.Mondatok(NYELV, 90)
        'Csatlakozási eljárás soros portot keres
        If Csatlakozas(NYELV) = 0 Then
            'Ha nem talált csatlakozási pontot kilép a feltöltés
            Me.Enabled = True
            frmKommunikacio.Dispose()
            Exit Sub
        End If
        Try
            'Jelszó kiolvasása és dekódolása
            Kiolvasott_Natur_Jelszó = Jelszokiolvaso()
            Kiolvasott_Jelszó = Szövegdekódoló(Kiolvasott_Natur_Jelszó)
            'Jelszó ellenőrzése
            Jelszovedelem()
            'Ha nem jó a jelszó kilép a feltöltés eljárása
            If JELSZÓ_RENDBEN = False Then
                Me.Enabled = True
                frmKommunikacio.Dispose()
                frmJelszó.Dispose()
                Me.Focus()
                Exit Sub
            End If
            'Fő ablak újra aktiválása
            Me.Enabled = True
            Me.Focus()
            Me.Enabled = False
            'Kommunikáció ablak fókuszálása
            frmKommunikacio.Focus()

            Dim Üzenet As String

            'Nyelv hasonlóság vizsgálat
            Üzenet = RecParaméter(";LG:" & "?")
            If Üzenet <> NYELV Then
                If MessageBox.Show(Nyelvek.Mondatok(NYELV, 196), Nyelvek.Mondatok(NYELV, 57), MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                   MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                    Me.Enabled = True
                    frmKommunikacio.Dispose()
                    frmJelszó.Dispose()
                    Me.Focus()
                    Exit Sub
                Else
                    NYELV = CByte(Üzenet)
                    'Ini fájl átírása
                    Dim writer As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory + "LiftCom.ini")
                    writer.Write(NYELV & vbNewLine)
                    writer.Close()
                    Nyelvek.Mondatbetöltő(NYELV, 0)
                    NYELV = CByte(Üzenet)
                    cmbNyelv.Text = cmbNyelv.Items(NYELV)
                End If
            End If

            'Kommunikáció tájékoztató sorok feltöltése
            frmKommunikacio.Text = Nyelvek.Mondatok(NYELV, 143)
            'Firmware változó feltöltése
            frmKommunikacio.labFirmware.Text = "Firmware: " & RecParaméter(Nyelvek.Kulcsszavak(NYELV, 31) & "?")

            'Adatfeltöltés
            frmKommunikacio.labLetoltesFolyamatban.Text = Nyelvek.Mondatok(NYELV, 144)
            'A készülék kap egy parancsot amivel az új adatokat várhatja az adatfeltöltés alatt
            Parancsküldés("7")
            ' The values are sent in the same order in which the download reads them. The last
            ' step is command "4".
            frmKommunikacio.labLetoltesFolyamatban.Text = Nyelvek.Mondatok(NYELV, 145)

            'Jelszó kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 0) & Szövegkódoló(txbJelszó.Text))
            'Saját szám kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 44) & txbSajatszam.Text)
            'Telefonszámok kiküldése
            TelefonszámokKiküldése(Nyelvek.Kulcsszavak(NYELV, 6).Substring(1, 1))
            ' The letter passed in must match one of the Select Case letters in
            ' TelefonszámokKiküldése, otherwise only an empty prefix is sent for each group.
            TelefonszámokKiküldése(Nyelvek.Kulcsszavak(NYELV, 11).Substring(1, 1))
            TelefonszámokKiküldése(Nyelvek.Kulcsszavak(NYELV, 34).Substring(1, 1))
            'Üzenetszámok kiküldése
            ÜzenetszámokKiküldése(0)
            ' While ChkFix is checked, the second message-number set and the second SMS text are
            ' not sent.
            If Not ChkFix.Checked Then ÜzenetszámokKiküldése(1)
            'Szöveg ismétlésszám kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 33) & NumSzövegIsmétlésszám.Value)
            'Ügyfélazonosító kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 51) & txbÜgyfélazonosító.Text)
            'Eseménykódok kiküldése
            EseménykódokKiküldése()
            'Ciklusidő kiküldése
            Számkiküldés(txbCiklusidő, Nyelvek.Kulcsszavak(NYELV, 30))
            'Sms szövegek kiküldése
            SmsKiküldő(0)
            If Not ChkFix.Checked Then SmsKiküldő(1)
            'Bemenetpolaritások kiküldése
            PolaritásKiküldő()
            'Életjel hívással kiküldése
            Életjel_Hívás_Kiküldő()
            'Reléfunkció és reléidőzítés kiküldése
            ReléfunkcióKiküldő()
            ' Számkiküldés takes the text box itself together with the keyword to prefix.
            Számkiküldés(txbReleidozites, Nyelvek.Kulcsszavak(NYELV, 61))
            'Híváskorlát információk kiküldése
            Híváskorlát_Kiküldés()
            'Eseménynapló törlése
            If Eseménynaplótörlés Then
                ' Command "6" goes to the device first, then Eseménynapló_Törlése runs. The flag
                ' is cleared so a later upload does not repeat the clear unless asked again.
                Parancsküldés("6")
                Eseménynapló_Törlése()
                Eseménynaplótörlés = False
            End If

            'Hangszoró erősítés kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 23) & NumHangszoro.Value)
            'Mikrofon erősítés kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 46) & NumMikrofon.Value)
            'Beszélgetésnél kommunikáció ellenőrzés kiküldése(%)
            SendParaméter(";QT:" & NumQuit.Value)
            'Beszélgetés időkorlát kiküldése
            SendParaméter(Nyelvek.Kulcsszavak(NYELV, 71) & numBeszélgetés.Value)
            'Adatfeltöltés lezárása
            Parancsküldés("4")

            'Hibajelzés küldése
            If Hiba = True Then Hibajelzés()
        Catch ex As Exception
            ' The success message below appears only while Hiba is False.
            Hibajelzés()
        End Try
        'Ha nem volt hibajelzés akkor a kiírási művelet elvégezve
        If Hiba = False Then MessageBox.Show(Nyelvek.Mondatok(NYELV, 143) & " " & Nyelvek.Mondatok(NYELV, 198), Nyelvek.Mondatok(NYELV, 4), _
                              MessageBoxButtons.OK, MessageBoxIcon.Information)
        'Kommunikációs ablak eldobása
        frmKommunikacio.Dispose()
        Me.Enabled = True
        Me.Focus()

    End Sub

    ''' <summary>
    ''' intIdo is decremented once per tick and stops at zero, never going negative.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Időzítő számláló csökkentése
        If intIdo > 0 Then intIdo -= 1
    End Sub


    ''' <summary>
    ''' Reads five groups for one letter. Group index 4 is queried with keyword 91 instead of "5".
    ''' Each reply is split on commas into five slots.
    ''' </summary>
    Private Sub TelefonszámSzétszedő(ByVal Hely As String, ByVal Helysorszám As Integer)
        'Ez részegység a ";L0:123456789,000000002,.....,;L1.....;L2....;L3...;L4...."

        Dim Lekérdez As String
        Dim I As String
        For I1 As Integer = 0 To 4
            I = CStr(I1 + 1)
            If I1 = 4 Then I = Nyelvek.Kulcsszavak(NYELV, 91)
            Lekérdez = RecParaméter(";" & Hely & I & ":?")
            If Lekérdez = Nyelvek.Kulcsszavak(NYELV, 90) Then Lekérdez = ""
            ' The five extra commas guarantee that InStr finds a comma on each of the five passes.
            ' For example, "123,456" becomes "123,456,,,,,", which gives "123", "456", "", "", "".
            ' Fields beyond the fifth are dropped.
            Lekérdez = Lekérdez & ",,,,,"
            For I2 As Integer = 0 To 4
                Dim Poz As Integer
                Poz = InStr(Lekérdez, ",")
                Select Case Helysorszám
                    Case 0 : Telefonszámok(I1, I2) = Mid(Lekérdez, 1, Poz - 1) 'Telefonszámok
                    Case 1 : Smsszámok(I1, I2) = Mid(Lekérdez, 1, Poz - 1) 'Smsszámok
                    Case 2 : Felügyeletszámok(I1, I2) = Mid(Lekérdez, 1, Poz - 1) 'Felügyeletszámok
                End Select
                ' The consumed field and its comma are removed, so the next pass starts at the
                ' following field.
                Lekérdez = Mid(Lekérdez, Poz + 1)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Uses the same five-slot comma split as TelefonszámSzétszedő. "0" reads keyword 16 into
    ''' SmsÜzenetszámok, "1" reads keyword 66 into Orchideaszámok, and any other value does nothing.
    ''' </summary>
    Private Sub SmsTelefonszámSzétszedő(ByVal cél As String)
        '";16:1,2,....;66:1,2,...." SMS és oru üzenetszámok
        Dim Lekérdez As String
        Dim Poz As Integer
        Select Case cél
            Case "0"
                Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 16) & "?")
                If Lekérdez = Nyelvek.Kulcsszavak(NYELV, 90) Then Lekérdez = ""
                Lekérdez = Lekérdez & ",,,,,"
                For I2 As Integer = 0 To 4
                    Poz = InStr(Lekérdez, ",")
                    SmsÜzenetszámok(I2) = Mid(Lekérdez, 1, Poz - 1) 'Smsszámok
                    Lekérdez = Mid(Lekérdez, Poz + 1)
                Next
            Case "1"
                Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 66) & "?")
                If Lekérdez = Nyelvek.Kulcsszavak(NYELV, 90) Then Lekérdez = ""
                Lekérdez = Lekérdez & ",,,,,"
                For I2 As Integer = 0 To 4
                    Poz = InStr(Lekérdez, ",")
                    Orchideaszámok(I2) = Mid(Lekérdez, 1, Poz - 1) 'Oru számok
                    Lekérdez = Mid(Lekérdez, Poz + 1)
                Next

        End Select
    End Sub
    ''' <summary>
    ''' For each of the five codes, finds the first lstContactId entry contained in the reply and
    ''' records its index and the message type.
    ''' </summary>
    Private Sub EseménykódKiolvasó()
        Dim Lekérdez As String
        Dim Uzenetkod As Byte
        Dim I2 As Integer

        '";38:1234;39:1234;40:1234;41:1234;42:1234" 5 db event kód érkezik a liftkommunikátortól
        For I1 As Integer = 0 To 4
            'Üzenet lekérdezése a liftkommunikátortól
            If I1 < 4 Then
                ' Codes 1 to 4 use the keyword's first two characters plus the number; the fifth
                ' code uses keyword 43 whole.
                Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 39).Substring(0, 2) & (I1 + 1) & ":?")
            Else '5. eseménykód lekérdezése
                Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 43) & "?")
            End If
            'Üzenet index meghatározáshoz majd Üzenettípus értékadás
            For I2 = 0 To (lstContactId.Items.Count - 1)
                If Lekérdez.IndexOf(lstContactId.Items(I2), 0) >= 0 Then
                    Uzenetindex(I1) = I2
                    ' The first character of the reply is converted to Byte. This step is outside
                    ' the Try, so a non-digit first character raises an exception that reaches the
                    ' caller's Catch.
                    Uzenetkod = Lekérdez.Substring(0, 1)
                    Select Case Uzenetkod
                        ' Only types 3, 1 and 6 are kept; any other digit is stored as 1.
                        Case 3, 1, 6 : Uzenettipus(I1) = Uzenetkod
                        Case Else : Uzenettipus(I1) = 1
                    End Select
                    Exit For
                End If
            Next
            Try
                'Ha az eseménykód nem volt a lstContactId-ban akkor beírja oda
                If I2 = lstContactId.Items.Count Then
                    ' The unknown code, the three characters starting at the third character of
                    ' the reply, is inserted at position 0 of both lists so the two lists stay
                    ' aligned.
                    lstContactId.Items.Insert(0, Lekérdez.Substring(2, 3))
                    cmbContactId.Items.Insert(0, Nyelvek.Mondatok(NYELV, 147))
                    Uzenetindex(I1) = 0
                    Uzenetkod = Lekérdez.Substring(0, 1)
                    Select Case Uzenetkod
                        Case 3, 1, 6 : Uzenettipus(I1) = Uzenetkod
                        Case Else : Uzenettipus(I1) = 1
                    End Select
                    'Üzenetindexek beállítása ha beleilleszkedett az üzenetek közé
                    For i As Byte = 0 To (I1 - 1) : Uzenetindex(i) += 1 : Next
                End If
            Catch
            End Try

        Next


    End Sub
    ''' <summary>
    ''' cél 0 reads the five SMS texts, with index 4 queried through keyword 91. cél 1 reads the
    ''' single OM identifier. Each reply passes through Szövegdekódoló before it is stored.
    ''' </summary>
    Private Sub Smskiolvasó(ByVal cél As String)
        '";16:Aaaaaaa1;17:Aaaaaa2;18:Aaaa3;19:Aaa4;20:Aaa5" smsek szövege egylépésben kiolvasva
        'vagy oru azonosító ";21:txtOM"
        Dim Lekérdez As String
        Dim I As String = ""

        If cél = 0 Then
            For I1 As Integer = 0 To 4
                If I1 < 4 Then
                    I = CStr(I1 + 1)
                Else
                    I = Nyelvek.Kulcsszavak(NYELV, 91)
                End If
                '1-5.sms szövegének az olvasása
                '";6:Aaaaaaa1,12345678,87654321;7:Aaaaaa2,87654321,12345678...";
                Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 1).Substring(0, 2) & I & ":?")
                Smsszövegek(I1) = Szövegdekódoló(Lekérdez)
            Next

        ElseIf cél = 1 Then
            'Oru üzenetazonosító lekérdezése
            Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 70).Substring(0, 3) & ":?")
            txbOm.Text = Szövegdekódoló(Lekérdez)
        End If
    End Sub
    ''' <summary>
    ''' For each of the three inputs, reads the closed-state and open-state reply texts, decodes
    ''' them, and places them in the matching text-box arrays.
    ''' </summary>
    Private Sub I_O_szöveg_kiolvasó()
        Dim Lekérdez As String
        For I As Integer = 0 To 2
            'Bekapcsoló sms szövegé kiolvasása
            Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 63).Substring(0, 2) & (I + 1) & ":?")
            SmsválaszZártTxb(I).Text = Szövegdekódoló(Lekérdez)
            Lekérdez = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 67).Substring(0, 2) & (I + 1) & ":?")
            SmsválaszNyitottTxb(I).Text = Szövegdekódoló(Lekérdez)
        Next
    End Sub
    ''' <summary>
    ''' A reply of exactly "NO" stores 1 and any other reply stores 0. Slots 0 to 3 hold the four
    ''' inputs and slot 4 holds the fast input.
    ''' </summary>
    Private Sub Polaritáskiolvasó()
        'Bemenet polaritás kiolvasása
        'Minden bemenet normally open négy ha valamelyik normally close akkor van csak jelentőség
        For I As Integer = 0 To 3
            Dim Üzenet As String
            Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 52).Substring(0, 2) & (I + 1) & ":?")
            If Üzenet = "NO" Then Bemenetpolaritasok(I) = 1 Else Bemenetpolaritasok(I) = 0
        Next
        'Gyorsbemenet adatok kiolvasása
        If RecParaméter(Nyelvek.Kulcsszavak(NYELV, 56) & "?") = "NO" Then Bemenetpolaritasok(4) = 1 Else Bemenetpolaritasok(4) = 0
    End Sub
    ''' <summary>
    ''' The box is checked only when the reply equals keyword 97 exactly; any other reply clears it.
    ''' </summary>
    Private Sub Életjel_Hívással_Kiolvasó()
        'Életjel hívással kiolvasása
        If RecParaméter(Nyelvek.Kulcsszavak(NYELV, 47).Substring(0, 3) & ":?") = Nyelvek.Kulcsszavak(NYELV, 97) Then
            chkTeszthívásKétCsengetéssel.Checked = True
        Else
            chkTeszthívásKétCsengetéssel.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Keywords are tested in the order 95, 93, 94, 96, and the first one found in the reply wins.
    ''' 93 and 94 select the same button. If no keyword matches, all three radio buttons keep their
    ''' previous state.
    ''' </summary>
    Private Sub ReléfunkcióKiolvasó()
        'Reléműködés kiolvasása
        Dim Üzenet As String
        Üzenet = RecParaméter(Nyelvek.Kulcsszavak(NYELV, 19) & "?")
        If Üzenet.IndexOf(Nyelvek.Kulcsszavak(NYELV, 95), 0) >= 0 Then
            radReléBeKi.Checked = False : radReléRiasztó.Checked = True : radReléPreferált.Checked = False
        ElseIf Üzenet.IndexOf(Nyelvek.Kulcsszavak(NYELV, 93), 0) >= 0 Then
            radReléBeKi.Checked = True : radReléRiasztó.Checked = False : radReléPreferált.Checked = False
        ElseIf Üzenet.IndexOf(Nyelvek.Kulcsszavak(NYELV, 94), 0) >= 0 Then
            radReléBeKi.Checked = True : radReléRiasztó.Checked = False : radReléPreferált.Checked = False
        ElseIf Üzenet.IndexOf(Nyelvek.Kulcsszavak(NYELV, 96), 0) >= 0 Then
            radReléBeKi.Checked = False : radReléRiasztó.Checked = False : radReléPreferált.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' Builds one line per group in the form prefix plus non-empty numbers joined by commas. For
    ''' example, with Hely "R" and numbers "123", "", "456", group 1 sends ";R1:123,456".
    ''' </summary>
    Private Sub TelefonszámokKiküldése(ByVal Hely As String)
        '      R csop 1.          r csop 2.  B csop tel. szam 1.               3.                  4.                   5.
        ';R1:1,R2:1,R3:1,R4:1,R5:1;L1:1,L2:1,L3:1,L4:1,L5:1;B1:1,B2:1,B3:1,B4:1,B5:1,Bcsop=1;F1:1,F2:1,F3:1,F4:1,F5:1;Fcsop=1
        'Felépíti a telefonszámokat küldésre
        Dim Eredmény As String
        Dim I As String
        'Ciklus az 5 beállítási csoportra 1-5 ig
        For I1 As Integer = 0 To 4
            If I1 < 4 Then
                I = CStr(I1 + 1)
            Else
                I = Nyelvek.Kulcsszavak(NYELV, 91)
            End If
            Eredmény = ";" & Hely & I & ":"
            For I2 As Integer = 0 To 4
                ' Once Hiba is set, the whole routine stops and the remaining groups are not sent.
                If Hiba = True Then Exit Sub
                Select Case Hely
                    Case Nyelvek.Kulcsszavak(NYELV, 6).Substring(1, 1)
                        If Telefonszámok(I1, I2) <> "" Then Eredmény = Eredmény & Telefonszámok(I1, I2) & ","
                    Case Nyelvek.Kulcsszavak(NYELV, 11).Substring(1, 1)
                        If Smsszámok(I1, I2) <> "" Then Eredmény = Eredmény & Smsszámok(I1, I2) & ","
                    Case Nyelvek.Kulcsszavak(NYELV, 34).Substring(1, 1)
                        If Felügyeletszámok(I1, I2) <> "" Then Eredmény = Eredmény & Felügyeletszámok(I1, I2) & ","
                End Select
            Next
            ' Only the trailing comma is removed. When every number is empty, the line ends in ":"
            ' and is sent as the bare prefix.
            If Eredmény.Substring(Eredmény.Length - 1, 1) = "," Then Eredmény = Eredmény.Substring(0, Eredmény.Length - 1)
            SendParaméter(Eredmény)
        Next
    End Sub

#End Region

End Class
