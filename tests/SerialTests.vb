Imports System.IO

<Collection("UI")>
Public Class SerialTests
    ''' <summary>
    ''' Gives the password form its answer named butMehet. The action casts that form to frmJelszó
    ''' and puts text into its password box.
    ''' </summary>
    Private Shared Sub Password(text As String)
        Ui.Answer("butMehet", Sub(f) DirectCast(f, frmJelszó).txbJelszó.Text = text)
    End Sub

    <Fact>
    Public Sub J11_Download_fills_the_form_and_the_event_log()
        ' Each argument is a key=value line. Repeated keys such as preferred and event give
        ' several values, which are read back later with Values.
        Using line As New UnitLine("language=0", "password=Titok1", "sim900=1137B02SIM900", "SS=+36301111111",
                                   "T1=+36301234567,+36209876543", "T2=+36302222222", "TE=+36305555555", "M1=+36307777777",
                                   "F1=+36308888888", "US=+36309999999,+36301010101", "OT=+36301212121", "HI=3", "UA=1A2B",
                                   "E1=1,110", "E2=3,101", "E3=6,602", "E4=1,616", "EE=6,602", "EC=24",
                                   "S1=" & Szövegkódoló("Vészhelyzet"), "S2=Hiba", "S3=", "S4=", "SE=Elet", "OM=" & Szövegkódoló("Működik"),
                                   "B1=NO", "B2=NC", "B3=NO", "B4=NO", "BL=NC", "EH=Be", "RE=Riaszto", "RI=300",
                                   "HE=Be", "HT=Ki", "HS=Be", "HB=Ki", "HA=7", "MI=5", "QT=0", "BI=4",
                                   "preferred=+36301313131", "preferred=+36301414141",
                                   "event=2023.05.01 10:00,1,0,0,0,0", "event=2023.05.02 11:00,3,0,0,0,0",
                                   "event=2023.05.03 12:00,4,3,1,36301234567,0")
            Ui.Start(0)
            Ui.Answer("Yes")
            ' The password is typed in lower case while the unit holds "Titok1", and the download
            ' still fills the form.
            Password("titok1")
            Ui.Answer("OK")
            Ui.Run(Sub()
                       Dim f As frmLiftCom = Ui.Main
                       f.ButLetoltes.PerformClick()
                       Assert.Equal("Titok1", f.txbJelszó.Text)
                       Assert.Equal("+36301111111", f.txbSajatszam.Text)
                       ' T1 carries two comma-separated numbers, which go to the first two phone
                       ' fields of input 0. The third field stays empty.
                       Assert.Equal({"+36301234567", "+36209876543", ""}, {f.txbTelefonszám_0.Text, f.txbTelefonszám_1.Text, f.txbTelefonszám_2.Text})
                       Assert.Equal("+36307777777", f.txbSmsszám_0.Text)
                       Assert.Equal("+36308888888", f.txbFelügyeletszám_0.Text)
                       Assert.Equal("+36301010101", f.txbSmsÜzenetszám_1.Text)
                       Assert.Equal("Vészhelyzet", f.txbSmsSzöveg.Text)
                       ' In E1=1,110 the second field selects the entry with code 110, and the
                       ' first field selects the event type. Following E2 and EE, 1 gives
                       ' radEsemeny, 3 gives radVisszaall and 6 gives radStatus.
                       Assert.Equal("Tűzjelzés (110)", f.cmbContactId.Text)
                       Assert.True(f.radEsemeny.Checked)
                       Assert.Equal("1A2B", f.txbÜgyfélazonosító.Text)
                       Assert.Equal("24", f.txbCiklusidő.Text)
                       Assert.Equal("300", f.txbReleidozites.Text)
                       Assert.True(f.radReléRiasztó.Checked)
                       Assert.Equal({"+36301313131", "+36301414141"}, f.lstPreferalt.Items.Cast(Of String)())
                       Assert.Equal({True, False, True, False}, {f.chkHíváskorlátozás_E.Checked, f.chkHíváskorlátozás_T.Checked, f.chkHíváskorlátozás_S.Checked, f.chkHíváskorlátozás_B.Checked})
                       Assert.True(f.chkTeszthívásKétCsengetéssel.Checked)
                       ' These values come from HA=7, MI=5, QT=0, BI=4 and HI=3 respectively.
                       Assert.Equal({7D, 5D, 0D, 4D, 3D}, {f.NumHangszoro.Value, f.NumMikrofon.Value, f.NumQuit.Value, f.numBeszélgetés.Value, f.NumSzövegIsmétlésszám.Value})
                       Assert.Equal("1137B02SIM900", f.sim900_firmware)

                       f.radBemenet_1.PerformClick()
                       Assert.Equal("+36302222222", f.txbTelefonszám_0.Text)
                       Assert.Equal("Hiba", f.txbSmsSzöveg.Text)
                       Assert.Equal("Vészhelyzet (101)", f.cmbContactId.Text)
                       Assert.True(f.radVisszaall.Checked)
                       f.radBemenetEletjel_5.PerformClick()
                       Assert.Equal("+36305555555", f.txbTelefonszám_0.Text)
                       Assert.True(f.radStatus.Checked)

                       ' Flattens each log row into its columns joined by "|", so one string per
                       ' row can be compared.
                       Dim rows = f.lsvEseménynapló.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
                       ' The code-1 event lists both US numbers, the second on its own row with
                       ' empty leading columns. The number in the third event's fourth field is
                       ' shown with a plus added.
                       Assert.Equal({"2023.05.01 10:00|" & Mondatok(0, 154) & "||+36309999999", "|||+36301010101",
                                     "2023.05.02 11:00|" & Mondatok(0, 157) & "|" & Mondatok(0, 158) & "|",
                                     "2023.05.03 12:00|" & Mondatok(0, 161) & "|+36301234567|"}, rows)
                   End Sub)
            ' The download also writes the unit's clock. The value must be twelve digits followed
            ' by 08.
            Assert.Matches("^[0-9]{12}08$", line.Value("clock"))
        End Using
    End Sub

    <Fact>
    Public Sub J12_Upload_sends_the_edited_settings_and_clears_the_log()
        Using line As New UnitLine("language=0", "password=LiftCom", "event=2023.05.01 10:00,1,0,0,0,0", "preferred=+36300000000")
            Ui.Start(0)
            Ui.Answer("Yes")
            Ui.Answer("Yes")
            Password("LiftCom")
            Ui.Answer("OK")
            Ui.Run(Sub()
                       Dim f As frmLiftCom = Ui.Main
                       f.txbJelszó.Text = "Új jelszó"
                       f.txbSajatszam.Text = "+36301111111"
                       f.txbTelefonszám_0.Text = "+36301234567"
                       f.txbTelefonszám_2.Text = "+36207654321"
                       f.txbSmsSzöveg.Text = "Vészhelyzet"
                       ' Index 1 together with the status event type is sent as E1=6,110, so the
                       ' first field 6 stands for status, as in the download test.
                       f.cmbContactId.SelectedIndex = 1
                       f.radStatus.Checked = True
                       f.txbCiklusidő.Text = "12"
                       f.tabAlap.SelectedTab = f.TabPage1
                       f.radReléPreferált.Checked = True
                       ' Numbers recorded through butPrefRogzites are also placed newest first, so
                       ' the upload sends +36301414141 before +36301313131.
                       For Each number In {"+36301313131", "+36301414141"}
                           f.butTelBeir.PerformClick()
                           f.txbPreferalt.Text = number
                           f.butPrefRogzites.PerformClick()
                       Next
                       f.txbReleidozites.Text = "600"
                       f.chkHíváskorlátozás_B.Checked = True
                       f.NumHangszoro.Value = 5
                       f.ButFeltoltes.PerformClick()
                   End Sub)
            Assert.Equal(Szövegkódoló("Új jelszó"), line.Value("password"))
            Assert.Equal("+36301111111", line.Value("SS"))
            ' Phone fields 0 and 2 are joined with a comma and the empty middle field is skipped.
            ' T2 stays empty because input 1 was never edited.
            Assert.Equal("+36301234567,+36207654321", line.Value("T1"))
            Assert.Equal("", line.Value("T2"))
            Assert.Equal(Szövegkódoló("Vészhelyzet"), line.Value("S1"))
            Assert.Equal("6,110", line.Value("E1"))
            Assert.Equal("12", line.Value("EC"))
            Assert.Equal("Preferalt", line.Value("RE"))
            Assert.Equal("600", line.Value("RI"))
            Assert.Equal("Be", line.Value("HB"))
            Assert.Equal("5", line.Value("HA"))
            Assert.Equal({"+36301414141", "+36301313131"}, line.Values("preferred"))
            ' The second Yes answers the question about clearing the log, so no events remain on
            ' the unit.
            Assert.Empty(line.Values("event"))
        End Using
    End Sub

    <Fact>
    Public Sub J12_An_upload_stopped_by_a_wrong_password_leaves_the_log_to_the_next_answer()
        Using line As New UnitLine("language=0", "password=LiftCom", "event=2023.05.01 10:00,1,0,0,0,0")
            Ui.Start(0)
            Ui.Answer("Yes")
            Ui.Answer("Yes")
            ' The first upload stops at the wrong password and its dialog is closed with butMégse.
            ' The second upload succeeds, but its log question is answered No, so the single event
            ' stays.
            Password("rossz")
            Ui.Answer("OK")
            Ui.Answer("butMégse")
            Ui.Answer("Yes")
            Ui.Answer("No")
            Password("LiftCom")
            Ui.Answer("OK")
            Ui.Run(Sub()
                       Ui.Main.txbSajatszam.Text = "+36301111111"
                       Ui.Main.ButFeltoltes.PerformClick()
                       Ui.Main.ButFeltoltes.PerformClick()
                   End Sub)
            Assert.Equal("+36301111111", line.Value("SS"))
            Assert.Single(line.Values("event"))
        End Using
    End Sub

    <Fact>
    Public Sub J13_GSM_test_shows_signal_and_voltage()
        Using line As New UnitLine("language=1", "signal=31", "voltage=118")
            Ui.Start(1)
            Ui.Run(Sub()
                       Ui.Main.tabAlap.SelectedTab = Ui.Main.TabPage2
                       Ui.Main.butTérerőMérés.PerformClick()
                       ' A signal value of 31 is shown as 100. The voltage 118 is shown as 11.8,
                       ' read back with CDbl in the current culture.
                       Assert.Equal("100", Ui.Main.txbTérerő.Text)
                       Assert.Equal(Mondatok(1, 97), Ui.Main.labTérerő.Text)
                       Assert.Equal(11.8, CDbl(Ui.Main.txbFeszültség.Text))
                       Assert.Equal(Mondatok(1, 98), Ui.Main.labFeszültség.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub J14_SIM_wipe_is_sent_after_Yes()
        Using line As New UnitLine("language=0")
            Ui.Start(0)
            Ui.Answer("Yes")
            Ui.Answer("OK")
            Ui.Run(Sub()
                       Ui.Main.tabAlap.SelectedTab = Ui.Main.TabPage2
                       Ui.Main.SIMtörlés.PerformClick()
                   End Sub)
            ' After Yes, the second message shown is 102, the wipe flag reaches the unit, and its
            ' clock is written too.
            Assert.Equal(Mondatok(0, 102), Ui.Seen(1))
            Assert.Equal("True", line.Value("simwipe"))
            Assert.NotEqual("", line.Value("clock"))
        End Using
    End Sub

    <Fact>
    Public Sub A_wrong_password_stops_the_download()
        Using line As New UnitLine("language=0", "password=Titok1", "SS=+36301111111")
            Ui.Start(0)
            Ui.Answer("Yes")
            Password("rossz")
            Ui.Answer("OK")
            Ui.Answer("butMégse")
            Ui.Run(Sub()
                       Ui.Main.ButLetoltes.PerformClick()
                       ' With the wrong password no field is filled, and the main form is enabled
                       ' again after the dialog closes.
                       Assert.Equal("", Ui.Main.txbSajatszam.Text)
                       Assert.True(Ui.Main.Enabled)
                   End Sub)
            Assert.Equal(Mondatok(0, 112), Ui.Seen(2))
        End Using
    End Sub

    <Fact>
    Public Sub No_unit_on_any_port_says_not_connected()
        Ui.Start(0)
        Ui.Answer("Yes")
        ' The communication form's label must show message 92 when its OK button is answered.
        Ui.Answer("butOkGomb", Sub(f) Assert.Equal(Mondatok(0, 92), DirectCast(f, frmKommunikacio).labCsatlakozas.Text))
        Ui.Run(Sub()
                   Ui.Main.ButLetoltes.PerformClick()
                   Assert.True(Ui.Main.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_unit_of_the_other_language_switches_the_program_on_Yes()
        ' The unit reports language 1 and uses keys such as PU, so after switching, PU must fill
        ' the own-number field.
        Using line As New UnitLine("language=1", "PU=+36301111111", "CP=0", "RC=120", "RR=1", "SV=9", "MV=8", "QT=1", "CT=3")
            Ui.Start(0)
            Ui.Answer("Yes")
            Password("LiftCom")
            Ui.Answer("Yes")
            Ui.Answer("OK")
            Ui.Run(Sub()
                       Ui.Main.ButLetoltes.PerformClick()
                       Assert.Equal(Mondatok(1, 3), Ui.Main.ButLetoltes.Text)
                       Assert.Equal("+36301111111", Ui.Main.txbSajatszam.Text)
                   End Sub)
            ' The switch is saved to the ini file as the bare language index.
            Assert.Equal("1", File.ReadAllText(Ui.Ini).Trim())
        End Using
    End Sub
End Class
