Imports System.IO
Imports System.IO.Ports

Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form

    Private Sub frmLiftCom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Nyelvválasztás
        If System.IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "LiftCom.ini") Then 'az ini állomány beolvasása, nyelvfájl kiválasztása
            Dim Olvaso As System.IO.StreamReader 'Reader objektum
            Olvaso = New System.IO.StreamReader(AppDomain.CurrentDomain.BaseDirectory & "LiftCom.ini")
            Dim nyelvbeállítás As String
            nyelvbeállítás = Olvaso.ReadLine
            Olvaso.Close()
            Olvaso.Dispose()
            ' The first line of the ini must be a single digit. It is converted implicitly and
            ' used as an index into cmbNyelv.Items.
            NYELV = nyelvbeállítás 'a beolvasott sztring (1 jegyű!) számmá alakítása
            cmbNyelv.Text = cmbNyelv.Items(NYELV)
        Else
            ' Without the ini file the language comes from this dialog. NYELV is read only after
            ' the dialog closes.
            frmNyelvInit.ShowDialog() 'ablak megjelenítése
        End If

        Nyelvek.Alapbeállítások(NYELV) 'változók, egyéb beállítások
        TabPage1.BackgroundImage = TabPage2.BackgroundImage

        Contact_Id_Alapfeltoltes() 'ComboBox alapértékek feltöltése (csak nulláról való induláskor)

        Nyelvek.Mondatbetöltő(NYELV, 1) 'választott nyelvi elemek betöltése

        NumMikrofon.Value = MIKROFON_ERZEKENYSEG 'Mivel a hangerőszabályzók alapbeállításban 0 értéken hangosnak számítanak ezért az eredetihez képest eltolt skálát kell alkalmazni, ezt ellensúlyozza az, hogy inicializáláskor ezeken más értéket kell beállítani.
        NumHangszoro.Value = HANGSZORO_HANGERO

        Bemenetpolaritasok(0) = True 'csak feltölti értékkel
        Bemenetpolaritasok(1) = True
        Bemenetpolaritasok(2) = True
        Bemenetpolaritasok(3) = True
        Bemenetpolaritasok(4) = True

        'adatmezők feltöltése:
        Bemenetgombok(0) = radBemenet_0
        Bemenetgombok(1) = radBemenet_1
        Bemenetgombok(2) = radBemenet_2
        Bemenetgombok(3) = radBemenet_3
        Bemenetgombok(4) = radBemenetLeállító_4
        Bemenetgombok(5) = radBemenetEletjel_5

        Polaritasgombok(0) = butPolaritás_0 'polaritás változáskor a kép is tölthető ezért tömbben
        Polaritasgombok(1) = butPolaritás_1
        Polaritasgombok(2) = butPolaritás_2
        Polaritasgombok(3) = butPolaritás_3
        Polaritasgombok(4) = butPolaritásLeállító_4 'Új polaritásvezérlő gomb leállítóhívás és éleltjel jelzáshoz


        Telefonszamok_txb(0) = txbTelefonszám_0 'telefonszámok
        Telefonszamok_txb(1) = txbTelefonszám_1
        Telefonszamok_txb(2) = txbTelefonszám_2
        Telefonszamok_txb(3) = txbTelefonszám_3
        Telefonszamok_txb(4) = txbTelefonszám_4

        Smsszamok_txb(0) = txbSmsszám_0 'sms számok
        Smsszamok_txb(1) = txbSmsszám_1
        Smsszamok_txb(2) = txbSmsszám_2
        Smsszamok_txb(3) = txbSmsszám_3
        Smsszamok_txb(4) = txbSmsszám_4

        Uzenetszamok_txb(0) = txbSmsÜzenetszám_0 'automata riasztás üzenet visszaigazoló sms számok
        Uzenetszamok_txb(1) = txbSmsÜzenetszám_1
        Uzenetszamok_txb(2) = txbSmsÜzenetszám_2
        Uzenetszamok_txb(3) = txbSmsÜzenetszám_3
        Uzenetszamok_txb(4) = txbSmsÜzenetszám_4

        Felugyeletszamok_txb(0) = txbFelügyeletszám_0 'felügyelet számok
        Felugyeletszamok_txb(1) = txbFelügyeletszám_1
        Felugyeletszamok_txb(2) = txbFelügyeletszám_2
        Felugyeletszamok_txb(3) = txbFelügyeletszám_3
        Felugyeletszamok_txb(4) = txbFelügyeletszám_4

        ' Only language 0 gets this default, and only for slot 0.
        If NYELV = 0 Then 'Az első alapváltozat visszaigazolása
            Orchideaszámok(0) = "+36301112233"
        End If
        Orchideaszamok_txb(0) = txbOtszam_0 'Orchidea üzenet cél telefonszámai
        Orchideaszamok_txb(1) = txbOtszam_1
        Orchideaszamok_txb(2) = txbOtszam_2
        Orchideaszamok_txb(3) = txbOtszam_3
        Orchideaszamok_txb(4) = txbOtszam_4

        ' Must run after Contact_Id_Alapfeltoltes and the textbox arrays are filled, because it
        ' indexes lstContactId and the arrays. It must also run before Bemenetvaltas, whose
        ' Adatrogzites copies the textboxes back into the arrays and would otherwise store empty
        ' fields.
        Adatkijelzes() 'A változóban idáig beolvasott/tárolt adatok tábla elemeihez rendelése

        Bemenetvaltas(radBemenet_0, e) 'első bemenet alapállapot

        'Megszokott ablakméret minden elem megjelenési ablakán belül
        tabAlap.Visible = False    'ez egy hack mert így is előzőleg látszódik egy pillanatig a másik oldal, és enélküli ablakméretezés
        tabAlap.SelectTab(0)
        tabAlap.SelectTab(1)
        tabAlap.SelectTab(2)
        tabAlap.SelectTab(3)
        tabAlap.SelectTab(4)
        tabAlap.SelectTab(0)
        tabAlap.Visible = True

        ' Set last, after all arrays, lists and fields have been filled.
        FormLoad_lezajlott = True

    End Sub

    Private Sub ButSegitseg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSegitseg.Click
        If Segítség_Bekapcsolva Then
            ButSegitseg.Text = Mondatok(NYELV, 6)
            ToolTip1.Active = False
        Else
            ToolTip1.Active = True
            ButSegitseg.Text = Mondatok(NYELV, 7)
        End If
        ' The flag is flipped after the branch, so the branch tests the state from before the
        ' click.
        Segítség_Bekapcsolva = Not Segítség_Bekapcsolva
    End Sub

    Private Sub Bemenetvaltas(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenet_0.Click, radBemenetEletjel_5.Click, radBemenetLeállító_4.Click, radBemenet_3.Click, radBemenet_2.Click, radBemenet_1.Click
        Dim k As Integer

        ' Input 4 has no stored field data. Adatrogzites keeps only the shared lists when leaving it,
        ' and its fields are not shown when entering it; data slot 4 is displayed for input 5.
        Adatrogzites()

        ' The input number is the last character of the sender's name, so every radio button
        ' handled here must end in a digit equal to its index in Bemenetgombok:
        ' radBemenetLeállító_4 is 4 and radBemenetEletjel_5 is 5.
        Bemenetszam = CInt(sender.Name.Substring(sender.Name.Length - 1, 1)) 'Ud_Bemenetválasztó tulajdonságot kiszedni a nevéből (Ök vannak bekeretezve) csak azért hogy visszafejthető legyen hogy melyiket nyomtuk meg


        LogikaiBemenet = Bemenetszam
        ' Inputs 4 and 5 share data slot 4, so the per-input arrays use slots 0 to 4 while the
        ' buttons run from 0 to 5.
        If Bemenetszam = 5 Then LogikaiBemenet = 4 'az élőtelefon ugyanarra az adatcsoportra vonatkozik


        For k = 0 To 5
            Bemenetgombok(k).BackColor = Color.Azure
        Next
        Bemenetgombok(Bemenetszam).BackColor = Color.OrangeRed 'az aktuális bemenet kiemelése
        For k = 0 To 4
            Polaritasgombok(k).Enabled = False 'összes polaritásgomb inaktív
        Next

        If Bemenetszam <= 4 Then 'az 1. ... 4. bemenet kiválasztva
            'Ciklusidő letiltása
            txbCiklusidő.Enabled = False
            ' Input 4 keeps its own polarity button but has no phone numbers. Input 5 enables the
            ' cycle time instead and has no polarity button.
            Polaritasgombok(Bemenetszam).Enabled = True 'az adott polaritásgomb aktiválása
            If Bemenetszam = 4 Then
                GrpTelefonszámok.Enabled = False
            Else
                GrpTelefonszámok.Enabled = True
            End If

        Else 'a ciklusidős bemenet kiválasztva
            'Ciklusidő engedélyezése
            GrpTelefonszámok.Enabled = True
            txbCiklusidő.Enabled = True
        End If

        Feliratok() 'Csoportosítókeretek feliratainak képlékeny módosítása
        If Bemenetszam <> 4 Then
            Adatkijelzes() 'Az adatmezőben található változók értékének mutatása
        End If

    End Sub

    Private Sub txbCiklusidő_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbCiklusidő.TextChanged

        ' The empty check must come first, because CLng cannot convert an empty string. A zero is
        ' cleared to empty, and Feliratok shows both as "no cycle time".
        If sender.Text = "" Then
            'üres mező: nincs átalakítandó érték
        ElseIf CLng(sender.Text) = 0 Then
            sender.Text = ""
        End If

        Feliratok() 'Csoportosítókeretek feliratainak képlékeny módosítása


    End Sub

    Private Sub Feliratok()

        ' Input 4 has no case here, so the frame captions keep the text of the previously selected
        ' input.
        Select Case Bemenetszam

            Case 0, 1, 2, 3

        'Ha kiválasztjuk az 1-4, bemenetet, átírja a keretek szövegét.

                Select Case Bemenetszam

                    Case 0

                        grpÉlőszavasÜzenet.Text = Mondatok(NYELV, 20)
                        GroupBox2.Text = Mondatok(NYELV, 23)
                        GroupBox3.Text = Mondatok(NYELV, 24)
                        GroupBox5.Text = Mondatok(NYELV, 25)
                        GrpFelügyelet1.Text = Mondatok(NYELV, 26)

                    Case 1
                        grpÉlőszavasÜzenet.Text = Mondatok(NYELV, 0)
                        GroupBox2.Text = Mondatok(NYELV, 27)
                        GroupBox3.Text = Mondatok(NYELV, 28)
                        GroupBox5.Text = Mondatok(NYELV, 29)
                        GrpFelügyelet1.Text = Mondatok(NYELV, 30)

                    Case 2
                        grpÉlőszavasÜzenet.Text = Mondatok(NYELV, 0)
                        GroupBox2.Text = Mondatok(NYELV, 31)
                        GroupBox3.Text = Mondatok(NYELV, 32)
                        GroupBox5.Text = Mondatok(NYELV, 33)
                        GrpFelügyelet1.Text = Mondatok(NYELV, 34)

                    Case 3
                        grpÉlőszavasÜzenet.Text = Mondatok(NYELV, 0)
                        GroupBox2.Text = Mondatok(NYELV, 35)
                        GroupBox3.Text = Mondatok(NYELV, 36)
                        GroupBox5.Text = Mondatok(NYELV, 37)
                        GrpFelügyelet1.Text = Mondatok(NYELV, 38)

                End Select

        'Ha az 5-ös bemenetet választjuk, a ciklusidőtől függően itt jön létre a szöveg:
            Case 5
                grpÉlőszavasÜzenet.Text = Mondatok(NYELV, 0)
                If txbCiklusidő.Text = "" Or txbCiklusidő.Text = "0" Then 'vagy üres mező a ciklusidő, vagy nulla értéket írtak bele
                    GroupBox2.Text = Mondatok(NYELV, 39)
                    GroupBox3.Text = Mondatok(NYELV, 40)
                    GrpFelügyelet1.Text = Mondatok(NYELV, 41)
                    GroupBox5.Text = Mondatok(NYELV, 42)
                Else
                    ' The caption is prefix, cycle time and suffix. With a cycle time of "24" this
                    ' gives Mondatok(NYELV, 43) & "24" & Mondatok(NYELV, 44).
                    GroupBox2.Text = Mondatok(NYELV, 43) & txbCiklusidő.Text & Mondatok(NYELV, 44)
                    GroupBox3.Text = Mondatok(NYELV, 45) & txbCiklusidő.Text & Mondatok(NYELV, 46)
                    GrpFelügyelet1.Text = Mondatok(NYELV, 136) & txbCiklusidő.Text & Mondatok(NYELV, 197)
                    GroupBox5.Text = Mondatok(NYELV, 47) & txbCiklusidő.Text & Mondatok(NYELV, 48)
                End If

        End Select

    End Sub

    Private Sub txbReleidozites_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbReleidozites.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txbReleidozites_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbReleidozites.Leave
        Dim releidőz As Integer
        ' An empty field or zero becomes 1. The CInt/CStr round trip strips leading zeros, so
        ' "007" becomes "7".
        If txbReleidozites.Text = "" Then
            txbReleidozites.Text = "1"
        ElseIf CInt(txbReleidozites.Text) = 0 Then
            txbReleidozites.Text = "1"
        End If
        releidőz = CInt(txbReleidozites.Text)
        txbReleidozites.Text = CStr(releidőz)
    End Sub

    ''' <summary>
    ''' Only the current input's polarity button is enabled, so Bemenetszam here is the pressed
    ''' button's own index. No button is enabled for input 5. True means an open contact.
    ''' </summary>
    Private Sub butPolaritás_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPolaritás_0.Click, butPolaritás_1.Click, butPolaritás_2.Click, butPolaritás_3.Click, butPolaritásLeállító_4.Click
        'Polaritás váltása:
        If Bemenetpolaritasok(Bemenetszam) = False Then
            sender.Image = My.Resources.Nyitott_kontaktus
            Bemenetpolaritasok(Bemenetszam) = True
        Else
            sender.Image = My.Resources.Zart_kontaktus
            Bemenetpolaritasok(Bemenetszam) = False
        End If

    End Sub

    Private Sub txbTelefonszám0_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbTelefonszám_0.KeyPress, txbTelefonszám_1.KeyPress, txbTelefonszám_2.KeyPress, txbTelefonszám_3.KeyPress, txbTelefonszám_4.KeyPress, _
    txbSmsszám_0.KeyPress, txbSmsszám_1.KeyPress, txbSmsszám_2.KeyPress, txbSmsszám_3.KeyPress, txbSmsszám_4.KeyPress, _
    txbSmsÜzenetszám_0.KeyPress, txbSmsÜzenetszám_1.KeyPress, txbSmsÜzenetszám_2.KeyPress, txbSmsÜzenetszám_3.KeyPress, txbSmsÜzenetszám_4.KeyPress, _
    txbFelügyeletszám_0.KeyPress, txbFelügyeletszám_1.KeyPress, txbFelügyeletszám_2.KeyPress, txbFelügyeletszám_3.KeyPress, txbFelügyeletszám_4.KeyPress, _
    txbOtszam_0.KeyPress, txbOtszam_1.KeyPress, txbOtszam_2.KeyPress, txbOtszam_3.KeyPress, txbOtszam_4.KeyPress, _
    txbPreferalt.KeyPress, txbSajatszam.KeyPress
        ' A "+" is allowed only as the first character. Any other key except digits and backspace
        ' is dropped.
        If e.KeyChar = "+" Then
            If sender.Text = "" Then ' ha üres a mező
                e.Handled = False 'engedélyezzük a plusz írását
            ElseIf sender.Text.Substring(0, 1) = "+" Then 'ha van plusz
                e.Handled = True 'akkor nem engedjük még egy írását
            Else
                Dim txDe As String
                txDe = sender.Text
                sender.Text = "+"
                sender.AppendText(txDe)
                ' The typed "+" has already been placed at the front, so the key is cleared and
                ' handled to stop a second "+" being inserted. For example, "3630" followed by "+"
                ' gives "+3630".
                e.KeyChar = New Char
                e.Handled = True
            End If


        ElseIf (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub txbSmsSzöveg_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbSmsSzöveg.KeyPress, txbOm.KeyPress
        ' Enter (13) is swallowed so the message text stays on one line.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
        End If

    End Sub

    Private Sub txbSmsSzöveg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbSmsSzöveg.TextChanged
        ' Setting txbSmsSzöveg.Text in Adatkijelzes also fires this handler, which writes the same
        ' text back into the current slot.
        Smsszövegek(LogikaiBemenet) = txbSmsSzöveg.Text
    End Sub

    Private Sub Adatrogzites()

        'Bemenet-funkció adatelemeinek adatrögzítése
        ' With input 4 selected the fields still hold the previous input's data, so only the shared
        ' lists are taken and slot 4 keeps input 5's data.
        For k = 0 To 4
            If Bemenetszam <> 4 Then
                Telefonszámok(LogikaiBemenet, k) = Telefonszamok_txb(k).Text
                Smsszámok(LogikaiBemenet, k) = Smsszamok_txb(k).Text
                Felügyeletszámok(LogikaiBemenet, k) = Felugyeletszamok_txb(k).Text
            End If
            ' These two number lists are not per input. All inputs share the same five entries.
            SmsÜzenetszámok(k) = Uzenetszamok_txb(k).Text
            Orchideaszámok(k) = Orchideaszamok_txb(k).Text 'Orchidea üzenet cél számát beolvassa
        Next
        If Bemenetszam = 4 Then Exit Sub
        Smsszövegek(LogikaiBemenet) = txbSmsSzöveg.Text
        Uzenetindex(LogikaiBemenet) = cmbContactId.SelectedIndex
        ' The type codes are 1 for event, 3 for restore and 6 for status. If no radio button is
        ' checked, the stored type stays unchanged.
        If radEsemeny.Checked = True Then
            Uzenettipus(LogikaiBemenet) = 1
        ElseIf radVisszaall.Checked = True Then
            Uzenettipus(LogikaiBemenet) = 3
        ElseIf radStatus.Checked = True Then
            Uzenettipus(LogikaiBemenet) = 6
        End If
    End Sub

    Private Sub Adatkijelzes()
        'Bemenet-funkció adatelemeinek adatkijelzése

        For k = 0 To 4
            Telefonszamok_txb(k).Text = Telefonszámok(LogikaiBemenet, k)
            Smsszamok_txb(k).Text = Smsszámok(LogikaiBemenet, k)
            Uzenetszamok_txb(k).Text = SmsÜzenetszámok(k)
            Orchideaszamok_txb(k).Text = Orchideaszámok(k) 'Orchidea üzenet cél számának kiírása
            Felugyeletszamok_txb(k).Text = Felügyeletszámok(LogikaiBemenet, k)
        Next
        txbSmsSzöveg.Text = Smsszövegek(LogikaiBemenet)

        'Contact_ID minicomputer:
        cmbContactId.SelectedIndex = Uzenetindex(LogikaiBemenet)
        ' lstContactId runs parallel to cmbContactId and holds the bare 3-digit code at the same
        ' index. Both lists must always be inserted into at the same position.
        txbUzenetkod.Text = lstContactId.Items(Uzenetindex(LogikaiBemenet))
        If Uzenettipus(LogikaiBemenet) = 1 Then
            radEsemeny.Checked = True
        ElseIf Uzenettipus(LogikaiBemenet) = 3 Then
            radVisszaall.Checked = True
        ElseIf Uzenettipus(LogikaiBemenet) = 6 Then
            radStatus.Checked = True
        End If

        For k = 0 To 4
            If Bemenetpolaritasok(k) = True Then
                Polaritasgombok(k).Image = My.Resources.Nyitott_kontaktus
            Else
                Polaritasgombok(k).Image = My.Resources.Zart_kontaktus
            End If
        Next

        Select Case ReleUzemmod
            Case 0
                radReléBeKi.Checked = True
            Case 1
                radReléRiasztó.Checked = True
            Case 2
                radReléPreferált.Checked = True
        End Select

    End Sub

    Private Sub txbÜgyfélazonosító_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbÜgyfélazonosító.KeyPress, txbUzenetkod.KeyPress
        ' The key is uppercased before the range check, so a to f are accepted as A to F. Only the
        ' hex digits 0 to 9, A to F and backspace get through.
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar = ControlChars.Back Then
            e.Handled = False 'korrekciós taszító, ezt még engednénk (vagyis nem korlátozzuk)
        Else
            If e.KeyChar < "0" Or e.KeyChar > "F" Or (e.KeyChar > "9" And e.KeyChar < "A") Then
                e.Handled = True
            End If
        End If
    End Sub

#Region "Dialog kezelése"

    'feladata: a comboboxba az elemeket és az üzenetkódokat feltölteni

    Private Sub Contact_Id_Alapfeltoltes()
        'ContactId kód szerinti összefésülés
        Uzenettipus(0) = 1
        Uzenettipus(1) = 3
        Uzenettipus(2) = 1
        Uzenettipus(3) = 1
        Uzenettipus(4) = 6

        ' Only NYELV 0 and 1 fill the lists. The default indexes set below rely on this order:
        ' index 0 is 101 and index 9 is 602.
        If NYELV = 0 Then 'magyar fordítás
            cmbContactId.Items.Add("Vészhelyzet (101)")
            lstContactId.Items.Add("101")
            cmbContactId.Items.Add("Tűzjelzés (110)")
            lstContactId.Items.Add("110")
            cmbContactId.Items.Add("Füstjelzés (111)")
            lstContactId.Items.Add("111")
            cmbContactId.Items.Add("Szabotázs (137)")
            lstContactId.Items.Add("137")
            cmbContactId.Items.Add("Gázérzékelés (151)")
            lstContactId.Items.Add("151")
            cmbContactId.Items.Add("Túlmelegedés (158)")
            lstContactId.Items.Add("158")
            cmbContactId.Items.Add("Alacsony hőmérséklet (159)")
            lstContactId.Items.Add("159")
            cmbContactId.Items.Add("Rendszerhiba (300)")
            lstContactId.Items.Add("300")
            cmbContactId.Items.Add("Hálózat kimaradás (301)")
            lstContactId.Items.Add("301")
            cmbContactId.Items.Add("Periódikus teszt (602)")
            lstContactId.Items.Add("602")
            cmbContactId.Items.Add("Karbantartás kérés (616)")
            lstContactId.Items.Add("616")

        ElseIf NYELV = 1 Then 'Angol fordítás 
            cmbContactId.Items.Add("Personal Emergency (101)")
            lstContactId.Items.Add("101")
            cmbContactId.Items.Add("Fire (110)")
            lstContactId.Items.Add("110")
            cmbContactId.Items.Add("Smoke (111)")
            lstContactId.Items.Add("111")
            cmbContactId.Items.Add("Tamper (137)")
            lstContactId.Items.Add("137")
            cmbContactId.Items.Add("Gas detected (151)")
            lstContactId.Items.Add("151")
            cmbContactId.Items.Add("High temperature (158)")
            lstContactId.Items.Add("158")
            cmbContactId.Items.Add("Low temperature (159)")
            lstContactId.Items.Add("159")
            cmbContactId.Items.Add("System trouble (300)")
            lstContactId.Items.Add("300")
            cmbContactId.Items.Add("AC Loss (301)")
            lstContactId.Items.Add("301")
            cmbContactId.Items.Add("Periodic test report (602)")
            lstContactId.Items.Add("602")
            cmbContactId.Items.Add("Service Request (616)")
            lstContactId.Items.Add("616")
        End If

        'alapértelmezett beállításokhoz tartozó értékek (számunkra destruktív alapbeállítások visszaállításához is)
        Uzenetindex(0) = 0 'Vészhelyzet (101) ID:101
        Uzenetindex(1) = 0 'Vészhelyzet (101) ID:101
        Uzenetindex(2) = 0 'Vészhelyzet (101) ID:101
        Uzenetindex(3) = 0 'Vészhelyzet (101) ID:101
        Uzenetindex(4) = 9 'Periódikus teszt (602) ID:602

    End Sub

    Private Sub cmbContactId_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbContactId.SelectedIndexChanged
        If cmbContactId.SelectedIndex < 0 Then Exit Sub ' Mono raises this with -1 when the selected entry is removed
        txbUzenetkod.Text = lstContactId.Items(cmbContactId.SelectedIndex)

    End Sub

    Private Sub butUjBejegyzes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUjBejegyzes.Click

        ' Saves the current input first, because Mégse ends with Adatkijelzes, which reloads every
        ' field from the arrays and would drop unsaved edits.
        Adatrogzites()

        'Panelelemek élekésének mindből kiszedése:
        GrpÜgyfélazonosító.Enabled = False
        GrpFelügyelet1.Enabled = False 'Nem mindegy hogy elsötétíti, mivel a címek már ilyenek, meg zavaró?
        grbJelszó.Enabled = False
        grpSMS.Enabled = False
        grpÉlőszavasÜzenet.Enabled = False
        grbIndítóBemenet.Enabled = False
        radEsemeny.Enabled = False
        radVisszaall.Enabled = False
        radStatus.Enabled = False
        butUjBejegyzes.Visible = False
        butBejegyzesTorlese.Visible = False
        butRogzites.Visible = True
        ' Stays disabled until txbUzenetkod_TextChanged sees a name and exactly 3 code characters.
        ' The clearing of the code field below fires that check.
        butRogzites.Enabled = False
        butMegse.Visible = True
        cmbContactId.Enabled = False

        'Bejegyzés mező véleges formátumra állítása:
        txbContactId.Text = Mondatok(NYELV, 52)
        txbContactId.Visible = True

        'Üzenetkód mező előkészítése:
        txbUzenetkod.BackColor = Color.GreenYellow
        txbUzenetkod.ReadOnly = False
        txbUzenetkod.Text = ""
        txbContactId.Focus()

    End Sub

    ''' <summary>
    ''' Új bejegyzés felvételének megszakítása, a felület visszaállítása.
    ''' </summary>
    Private Sub butMegse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMegse.Click

        'Panel elemek élekésének visszaállítása:
        GrpÜgyfélazonosító.Enabled = True
        GrpFelügyelet1.Enabled = True
        grbJelszó.Enabled = True
        grpSMS.Enabled = True
        grpÉlőszavasÜzenet.Enabled = True
        grbIndítóBemenet.Enabled = True
        radEsemeny.Enabled = True
        radVisszaall.Enabled = True
        radStatus.Enabled = True
        butUjBejegyzes.Visible = True
        butBejegyzesTorlese.Visible = True
        butRogzites.Visible = False
        butMegse.Visible = False
        txbContactId.Visible = False
        cmbContactId.Enabled = True

        'Üzenetkód mező visszaállítása:
        txbUzenetkod.BackColor = Color.White
        txbUzenetkod.ReadOnly = True
        ' Refills the code field from the stored index, discarding any half-typed code.
        Adatkijelzes() 'A "Félbehagyott" adatbeírások kitörlése

    End Sub

    Private Sub txbUzenetkod_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbUzenetkod.TextChanged

        'Rögzítés csak kitöltött megnevezés és 3 jegyű üzenetkód esetén engedélyezett
        If txbContactId.Text <> "" And txbUzenetkod.Text.Length = 3 Then
            butRogzites.Enabled = True
        Else
            butRogzites.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Új Contact ID bejegyzés felvétele a lista elejére.
    ''' </summary>
    Private Sub butRogzites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRogzites.Click

        cmbContactId.Items.Insert(0, txbContactId.Text)
        lstContactId.Items.Insert(0, txbUzenetkod.Text)

        For i = 0 To 4
            ' Inserting at 0 shifts every existing entry down by one, so each stored index is
            ' raised to keep pointing at the same code. For example, index 9 (602) becomes 10, and
            ' 0 (101) becomes 1.
            Uzenetindex(i) += 1 'az előző elemek indexének növelése, hogy a legújabb 0 maradjon
        Next

        ' Must run after the index shift, because its Adatkijelzes call reselects cmbContactId
        ' from Uzenetindex.
        butMegse_Click(sender, e) 'bementi call a megsére, mert ugyanazt csinálják

        MessageBox.Show(Mondatok(NYELV, 60), Mondatok(NYELV, 61), MessageBoxButtons.OK) 'feliratok megjelenítése

    End Sub

#End Region


End Class
