''' <summary>
''' Drives the main form's controls directly and asserts the state that results: help tooltips,
''' per-input storage of numbers and texts, captions, key filters, relay timing, input polarity, the
''' Contact ID editor, relay modes with the preferred-number list, factory defaults, service codes
''' and the print button. Each test starts the program with a language index, lists the answers its
''' prompts need, and then runs its steps inside a single lambda. Afterwards, the messages that were
''' seen are compared against message texts looked up by language and index. Sharing the "UI"
''' collection with the other test classes keeps xUnit from running these tests in parallel.
''' </summary>
<Collection("UI")>
Public Class FormTests
    ''' <summary>
    ''' Reads Ui.Main on every access, so each test works on the form created by its own start.
    ''' </summary>
    Private Shared ReadOnly Property F As frmLiftCom
        Get
            Return Ui.Main
        End Get
    End Property

    <Fact>
    Public Sub J3_Help_toggles_tooltips_and_says_the_next_action()
        Ui.Start(1)
        Ui.Run(Sub()
                   ' The help button toggles: the first click turns tooltips on and changes its
                   ' caption, and the second click restores both.
                   F.ButSegitseg.PerformClick()
                   Assert.True(F.ToolTip1.Active)
                   Assert.Equal(Mondatok(1, 7), F.ButSegitseg.Text)
                   F.ButSegitseg.PerformClick()
                   Assert.False(F.ToolTip1.Active)
                   Assert.Equal(Mondatok(1, 6), F.ButSegitseg.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub J4_Each_input_keeps_its_numbers_and_text_and_inputs_4_and_5_share_a_slot()
        Ui.Start(0)
        Ui.Run(Sub()
                   F.txbTelefonszám_0.Text = "+3611"
                   F.txbFelügyeletszám_1.Text = "+3612"
                   F.txbSmsSzöveg.Text = "első"
                   ' Switching to input 1 shows that input's empty fields. Input 0's values are
                   ' stored, not lost, as the check after returning to input 0 shows.
                   F.radBemenet_1.PerformClick()
                   Assert.Equal({"", "", ""}, {F.txbTelefonszám_0.Text, F.txbFelügyeletszám_1.Text, F.txbSmsSzöveg.Text})
                   F.txbTelefonszám_0.Text = "+3621"
                   F.radBemenetEletjel_5.PerformClick()
                   F.txbTelefonszám_0.Text = "+3651"
                   ' Input 4 disables the phone group yet still shows the number typed on input 5,
                   ' because inputs 4 and 5 share one slot.
                   F.radBemenetLeállító_4.PerformClick()
                   Assert.False(F.GrpTelefonszámok.Enabled)
                   Assert.Equal("+3651", F.txbTelefonszám_0.Text)
                   ' This number is typed while input 4 is selected but still shows after
                   ' returning to input 0. Unlike the phone numbers and text, it is not swapped
                   ' per input.
                   F.txbSmsÜzenetszám_0.Text = "+3641"
                   F.radBemenet_0.PerformClick()
                   Assert.Equal({"+3611", "+3612", "első", "+3641"}, {F.txbTelefonszám_0.Text, F.txbFelügyeletszám_1.Text, F.txbSmsSzöveg.Text, F.txbSmsÜzenetszám_0.Text})
                   F.radBemenet_1.PerformClick()
                   Assert.Equal("+3621", F.txbTelefonszám_0.Text)
                   F.radBemenetEletjel_5.PerformClick()
                   ' Selecting input 4 in between did not overwrite input 5's number.
                   Assert.Equal("+3651", F.txbTelefonszám_0.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub J4_Captions_follow_the_input_and_the_cycle_time()
        Ui.Start(1)
        Ui.Run(Sub()
                   Assert.Equal(Mondatok(1, 23), F.GroupBox2.Text)
                   F.radBemenet_2.PerformClick()
                   Assert.Equal(Mondatok(1, 31), F.GroupBox2.Text)
                   F.radBemenetEletjel_5.PerformClick()
                   ' The cycle time box is enabled once input 5 is selected.
                   Assert.True(F.txbCiklusidő.Enabled)
                   Assert.Equal(Mondatok(1, 39), F.GroupBox2.Text)
                   F.txbCiklusidő.Text = "24"
                   ' With a cycle time, the caption becomes text 43, then the value, then text 44.
                   ' The supervision group's caption is built the same way from texts 136 and 197.
                   Assert.Equal(Mondatok(1, 43) & "24" & Mondatok(1, 44), F.GroupBox2.Text)
                   Assert.Equal(Mondatok(1, 136) & "24" & Mondatok(1, 197), F.GrpFelügyelet1.Text)
                   ' A value of 0 is cleared to empty, and the caption falls back to the version
                   ' without a time.
                   F.txbCiklusidő.Text = "0"
                   Assert.Equal("", F.txbCiklusidő.Text)
                   Assert.Equal(Mondatok(1, 39), F.GroupBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub J4_Key_filters_of_numbers_codes_and_digits()
        Ui.Start(0)
        Ui.Run(Sub()
                   ' From "36+30a1+" only the digits stay, in order, with a single plus in front.
                   ' The letter and the second plus are dropped.
                   Ui.Type(F.txbTelefonszám_0, "36+30a1+")
                   Assert.Equal("+36301", F.txbTelefonszám_0.Text)
                   ' The minus is rejected and the 2 is accepted. Backspace passes the filter and
                   ' removes the 2, leaving "+".
                   Ui.Type(F.txbSmsszám_0, "+-2" & ControlChars.Back)
                   Assert.Equal("+", F.txbSmsszám_0.Text)
                   ' Hex digits are kept and upper-cased, while "g" and the colon are dropped, so
                   ' "1a2g:F" becomes "1A2F".
                   Ui.Type(F.txbÜgyfélazonosító, "1a2g:F")
                   Assert.Equal("1A2F", F.txbÜgyfélazonosító.Text)
                   F.radBemenetEletjel_5.PerformClick()
                   Ui.Type(F.txbCiklusidő, "2x4")
                   Assert.Equal("24", F.txbCiklusidő.Text)
                   ' The relay box is emptied first because it starts with a value, and typed keys
                   ' add to that value.
                   F.txbReleidozites.Text = ""
                   Ui.Type(F.txbReleidozites, "9z")
                   Assert.Equal("9", F.txbReleidozites.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub J4_Relay_timing_is_capped_and_never_empty_or_zero()
        Ui.Start(0)
        Ui.Run(Sub()
                   ' Setting the text above the cap clamps it at once, so 70000 becomes 65000.
                   F.txbReleidozites.Text = "70000"
                   Assert.Equal("65000", F.txbReleidozites.Text)
                   ' On leaving the box, an empty value or "0" becomes "1". Leading zeros are
                   ' removed, so "007" becomes "7".
                   For Each typed In {"", "0", "007"}
                       F.txbReleidozites.Text = typed
                       Ui.Raise(F.txbReleidozites, "OnLeave", EventArgs.Empty)
                       Assert.Equal(If(typed = "007", "7", "1"), F.txbReleidozites.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub J5_Polarity_toggles_the_current_input_only()
        Ui.Start(0)
        Ui.Run(Sub()
                   ' Reads the private polarity array by reflection. The same array object is
                   ' kept, so later checks see the changes the clicks make, starting from all
                   ' True.
                   Dim polarity = DirectCast(GetType(frmLiftCom).GetField("Bemenetpolaritasok", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F), Boolean())
                   Dim picture As Image = F.butPolaritás_0.Image
                   F.butPolaritás_0.PerformClick()
                   Assert.False(polarity(0))
                   Assert.NotSame(picture, F.butPolaritás_0.Image)
                   ' Only the selected input's polarity button is enabled, so input 1's button is
                   ' off while input 0 is selected.
                   Assert.False(F.butPolaritás_1.Enabled)
                   F.butPolaritás_0.PerformClick()
                   Assert.True(polarity(0))
                   F.radBemenetLeállító_4.PerformClick()
                   F.butPolaritásLeállító_4.PerformClick()
                   ' The input 4 button flips only the fifth element. The first element is back to
                   ' True after the two clicks on input 0.
                   Assert.Equal({True, True, True, True, False}, polarity)
               End Sub)
    End Sub

    <Fact>
    Public Sub J6_New_Contact_ID_entry_needs_a_name_and_a_3_character_code_and_goes_first()
        Ui.Start(0)
        Ui.Answer("OK")
        Ui.Run(Sub()
                   ' The new entry is created while input 5 is selected, to show that existing
                   ' selections survive the insertion.
                   F.radBemenetEletjel_5.PerformClick()
                   F.butUjBejegyzes.PerformClick()
                   ' Recording stays disabled until the code has three characters and the name is
                   ' not empty.
                   Assert.False(F.butRogzites.Enabled)
                   F.txbUzenetkod.Text = "12"
                   Assert.False(F.butRogzites.Enabled)
                   F.txbUzenetkod.Text = "123"
                   Assert.True(F.butRogzites.Enabled)
                   F.txbContactId.Text = ""
                   Assert.False(F.butRogzites.Enabled)
                   F.txbContactId.Text = "Saját (123)"
                   F.butRogzites.PerformClick()
                   ' A recorded entry is inserted at index 0 of both the name list and the code
                   ' list, so later indexes shift by one.
                   Assert.Equal("Saját (123)", F.cmbContactId.Items(0))
                   Assert.Equal("123", F.lstContactId.Items(0))
                   ' Input 5 still shows its earlier entry after the shift, so the stored choice
                   ' follows the entry rather than the old index.
                   Assert.Equal("Periódikus teszt (602)", F.cmbContactId.Text)
                   F.radBemenet_0.PerformClick()
                   Assert.Equal("Vészhelyzet (101)", F.cmbContactId.Text)
                   Assert.True(F.cmbContactId.Enabled)
               End Sub)
        Assert.Equal({Mondatok(0, 61)}, Ui.Seen)
    End Sub

    <Fact>
    Public Sub J6_Cancel_drops_the_half_typed_entry()
        Ui.Start(0)
        Ui.Run(Sub()
                   F.butUjBejegyzes.PerformClick()
                   F.txbUzenetkod.Text = "999"
                   F.butMegse.PerformClick()
                   ' Cancelling leaves the 11 starting entries and shows the first entry's code,
                   ' 101, in the read-only box again.
                   Assert.Equal(11, F.cmbContactId.Items.Count)
                   Assert.Equal("101", F.txbUzenetkod.Text)
                   Assert.True(F.txbUzenetkod.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub J6_Delete_confirms_keeps_indexes_and_never_removes_the_last_entry()
        Ui.Start(0)
        Ui.Answer("No")
        Ui.Answer("Yes")
        For i As Integer = 1 To 9
            Ui.Answer("Yes")
        Next
        Ui.Answer("OK")
        Ui.Run(Sub()
                   F.cmbContactId.SelectedIndex = 2
                   F.butBejegyzesTorlese.PerformClick()
                   ' The first answer is No, so the list keeps all 11 entries. The second attempt
                   ' is answered Yes and removes the entry whose code is 111.
                   Assert.Equal(11, F.cmbContactId.Items.Count)
                   F.cmbContactId.SelectedIndex = 2
                   F.butBejegyzesTorlese.PerformClick()
                   Assert.Equal(10, F.lstContactId.Items.Count)
                   Assert.DoesNotContain("111", F.lstContactId.Items.Cast(Of String)())
                   F.radBemenetEletjel_5.PerformClick()
                   ' Input 5 still shows its entry with code 602 after the deletion above moved
                   ' the indexes.
                   Assert.Equal("602", F.txbUzenetkod.Text)
                   ' Nine confirmed deletions bring 10 entries down to 1. The next attempt leaves
                   ' that last entry in place and ends with message 59.
                   For i As Integer = 1 To 9
                       F.butBejegyzesTorlese.PerformClick()
                   Next
                   Assert.Equal(1, F.cmbContactId.Items.Count)
                   F.butBejegyzesTorlese.PerformClick()
                   Assert.Equal(1, F.cmbContactId.Items.Count)
               End Sub)
        Assert.Equal(Mondatok(0, 59), Ui.Seen.Last())
    End Sub

    <Fact>
    Public Sub J7_Relay_mode_enables_its_groups()
        Ui.Start(0)
        Ui.Run(Sub()
                   ' The alarm mode enables only the timing group, the preferred mode enables both
                   ' groups, and on/off mode enables neither.
                   F.radReléRiasztó.Checked = True
                   Assert.Equal({False, True}, {F.grpPreferalt.Enabled, F.grpIdozites.Enabled})
                   F.radReléPreferált.Checked = True
                   Assert.Equal({True, True}, {F.grpPreferalt.Enabled, F.grpIdozites.Enabled})
                   F.radReléBeKi.Checked = True
                   Assert.Equal({False, False}, {F.grpPreferalt.Enabled, F.grpIdozites.Enabled})
               End Sub)
    End Sub

    <Fact>
    Public Sub J7_Preferred_numbers_add_delete_and_search()
        Ui.Start(1)
        Ui.Answer("OK")
        Ui.Answer("No")
        Ui.Answer("Yes")
        Ui.Answer("OK")
        Ui.Run(Sub()
                   Ui.Reveal(F.lstPreferalt)
                   F.radReléPreferált.Checked = True
                   ' Each number is typed and confirmed by Enter on key-up. New numbers go to the
                   ' top, so the list ends newest first.
                   For Each number In {"+3611", "+3622", "+3633"}
                       F.butTelBeir.PerformClick()
                       Ui.Type(F.txbPreferalt, number)
                       Ui.Raise(F.txbPreferalt, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                   Next
                   ' An add that is started and then cancelled leaves the list unchanged.
                   F.butTelBeir.PerformClick()
                   F.butPrefMegse.PerformClick()
                   Assert.Equal({"+3633", "+3622", "+3611"}, F.lstPreferalt.Items.Cast(Of String)())
                   ' Deleting with nothing selected shows message 59. After that, the first
                   ' confirmation is answered No, keeping 3 entries, and the second is answered
                   ' Yes, removing +3622.
                   F.lstPreferalt.SelectedIndex = -1
                   F.butTelTorol.PerformClick()
                   F.lstPreferalt.SelectedIndex = 1
                   F.butTelTorol.PerformClick()
                   Assert.Equal(3, F.lstPreferalt.Items.Count)
                   F.butTelTorol.PerformClick()
                   Assert.Equal({"+3633", "+3611"}, F.lstPreferalt.Items.Cast(Of String)())
                   F.butTelKeres.PerformClick()
                   F.txbPreferalt.Text = "11"
                   ' The search for "11" selects index 1, the entry +3611. A search for "99" finds
                   ' nothing, clears the selection to -1, and shows message 87.
                   F.butKeres.PerformClick()
                   Assert.Equal(1, F.lstPreferalt.SelectedIndex)
                   F.butTelKeres.PerformClick()
                   F.txbPreferalt.Text = "99"
                   F.butKeres.PerformClick()
                   Assert.Equal(-1, F.lstPreferalt.SelectedIndex)
               End Sub)
        Assert.Equal({Mondatok(1, 59), Mondatok(1, 57), Mondatok(1, 57), Mondatok(1, 87)}, Ui.Seen)
    End Sub

    <Fact>
    Public Sub J8_Factory_defaults_after_Yes()
        Ui.Start(0)
        Ui.Answer("Yes")
        Ui.Run(Sub()
                   ' Each change below differs from the defaults, so every assert after the button
                   ' proves that a field was reset. The list entries added here prove that the
                   ' lists are rebuilt.
                   F.txbJelszó.Text = "x"
                   F.txbTelefonszám_0.Text = "+3611"
                   F.txbReleidozites.Text = "5"
                   F.radReléPreferált.Checked = True
                   F.NumHangszoro.Value = 1
                   F.NumMikrofon.Value = 1
                   F.numBeszélgetés.Value = 9
                   F.cmbContactId.Items.Insert(0, "x")
                   F.lstContactId.Items.Insert(0, "x")
                   F.lsvEseménynapló.Items.Add("2023.05.01 10:00").SubItems.AddRange({"x", "", ""})
                   F.ButAlapbeállítás.PerformClick()
                   Assert.Equal({"LiftCom", "", "120"}, {F.txbJelszó.Text, F.txbTelefonszám_0.Text, F.txbReleidozites.Text})
                   Assert.True(F.radReléBeKi.Checked)
                   ' After Yes, the defaults are volumes 9 and 8 and a conversation value of 3,
                   ' with 11 Contact ID entries and an empty event log.
                   Assert.Equal({9D, 8D, 3D}, {F.NumHangszoro.Value, F.NumMikrofon.Value, F.numBeszélgetés.Value})
                   Assert.Equal(11, F.cmbContactId.Items.Count)
                   Assert.Equal(Mondatok(0, 128), F.txbSmsSzöveg.Text)
                   Assert.Equal(Mondatok(0, 133), F.txbOm.Text)
                   Assert.Equal(0, F.lsvEseménynapló.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub J16_Service_codes_show_the_hidden_groups_and_the_SIM900_firmware()
        Ui.Start(0)
        Ui.Answer("OK")
        Ui.Run(Sub()
                   Ui.Reveal(F.txbJelszó)
                   ' The password in place on entering the box is the value restored after a
                   ' service code is typed.
                   F.txbJelszó.Text = "LiftCom"
                   Ui.Raise(F.txbJelszó, "OnEnter", EventArgs.Empty)
                   F.txbJelszó.Text = "Orchidea443322"
                   Assert.Equal("LiftCom", F.txbJelszó.Text)
                   ' The capitalized service code makes four groups visible but not GrbÁlca, and
                   ' the password box returns to "LiftCom".
                   Assert.Equal({True, True, True, True, False}, {F.GrbOtelszam.Visible, F.GrbOm.Visible, F.GrbQuit.Visible, F.GrbFix.Visible, F.GrbÁlca.Visible})
                   F.txbJelszó.Text = "sim900443322"
                   Assert.Equal("LiftCom", F.txbJelszó.Text)
               End Sub)
        Assert.Equal({"Sim900 Firmware"}, Ui.Seen)
    End Sub

    <Fact>
    Public Sub J17_Print_button_only_on_the_event_log_tab_and_hidden_groups_hidden_again()
        Ui.Start(0)
        Ui.Run(Sub()
                   Assert.False(F.ButNomtatás.Visible)
                   F.tabAlap.SelectedTab = F.tabEsemény
                   Assert.True(F.ButNomtatás.Visible)
                   ' The lower-case form of the code leaves GrbOm hidden and makes GrbÁlca
                   ' visible, the reverse of the capitalized code.
                   F.txbJelszó.Text = "orchidea443322"
                   F.tabAlap.SelectedTab = F.TabPage2
                   Assert.False(F.ButNomtatás.Visible)
                   Ui.Reveal(F.GrbOm)
                   Assert.False(F.GrbOm.Visible)
                   Assert.True(F.GrbÁlca.Visible)
               End Sub)
    End Sub
End Class
