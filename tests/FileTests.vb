Imports System.Text.RegularExpressions
Imports System.IO

<Collection("UI")>
Public Class FileTests
    ''' <summary>
    ''' Sample is read from a data folder beside the test binaries. The open test checks the form
    ''' against it, the save test compares a fresh save with it line by line, and the print test
    ''' builds a longer log file from it.
    ''' </summary>
    Private Shared ReadOnly Sample As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "settings.evt")

    Private Shared ReadOnly Property F As frmLiftCom
        Get
            Return Ui.Main
        End Get
    End Property

    ''' <summary>
    ''' Builds a new random name on each call, so runs never reuse a file. Each caller deletes the
    ''' file it creates.
    ''' </summary>
    Private Shared Function Temp() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".evt")
    End Function

    <Fact>
    Public Sub J10_Open_reads_every_field_the_lists_and_the_event_log()
        Ui.Start(0)
        Ui.AnswerFile(Sample, "Open")
        Ui.Run(Sub()
                   F.ButMegnyitas.PerformClick()
                   ' After opening, the window title is the program name followed by the opened
                   ' path in square brackets.
                   Assert.Equal(Programnév(0) & " - [" & Sample & "]", F.Text)
                   ' The fields shown belong to input 0, the input selected at start, so the
                   ' phone, SMS and supervision fields hold that input's values from the file.
                   Assert.Equal({"Titok1", "+36301111111", "+36301234567", "+36209876543", "+36307777777", "+36308888888", "+36309999999", "+36301212121"},
                                {F.txbJelszó.Text, F.txbSajatszam.Text, F.txbTelefonszám_0.Text, F.txbTelefonszám_1.Text, F.txbSmsszám_0.Text, F.txbFelügyeletszám_0.Text, F.txbSmsÜzenetszám_0.Text, F.txbOtszam_0.Text})
                   Assert.Equal({"Vészhelyzet", "Saját (123)", "1A2B", "Működik", "24", "300"},
                                {F.txbSmsSzöveg.Text, F.cmbContactId.Text, F.txbÜgyfélazonosító.Text, F.txbOm.Text, F.txbCiklusidő.Text, F.txbReleidozites.Text})
                   Assert.Equal(12, F.lstContactId.Items.Count)
                   Assert.True(F.radReléPreferált.Checked)
                   Assert.Equal({"+36301313131", "+36301414141"}, F.lstPreferalt.Items.Cast(Of String)())
                   Assert.Equal({True, False, True, False, True}, {F.chkHíváskorlátozás_E.Checked, F.chkHíváskorlátozás_T.Checked, F.chkHíváskorlátozás_S.Checked, F.chkHíváskorlátozás_B.Checked, F.chkTeszthívásKétCsengetéssel.Checked})
                   Assert.Equal({7D, 5D, 4D, 0D, 3D}, {F.NumHangszoro.Value, F.NumMikrofon.Value, F.numBeszélgetés.Value, F.NumQuit.Value, F.NumSzövegIsmétlésszám.Value})
                   Assert.Equal(3, F.lsvEseménynapló.Items.Count)
                   Assert.Equal("Ismertlen telefonszám", F.lsvEseménynapló.Items(2).SubItems(2).Text)
                   ' Selecting input 5 loads that input's own stored number, text, contact entry
                   ' and event type, so these values differ from input 0's above.
                   F.radBemenetEletjel_5.PerformClick()
                   Assert.Equal({"+36305555555", "Élet", "Periódikus teszt (602)"}, {F.txbTelefonszám_0.Text, F.txbSmsSzöveg.Text, F.cmbContactId.Text})
                   Assert.True(F.radStatus.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub J9_Save_writes_every_field_and_the_event_log()
        Dim saved As String = Temp()
        Ui.Start(0)
        Ui.AnswerFile(Sample, "Open")
        Ui.AnswerFile(saved, "Save")
        Ui.Run(Sub()
                   F.ButMegnyitas.PerformClick()
                   ' Input 4 shows no fields of its own: they still hold input 1's, which must not reach slot 4.
                   F.radBemenet_1.PerformClick()
                   F.radBemenetLeállító_4.PerformClick()
                   F.ButMentes.PerformClick()
               End Sub)
        ' The save must reproduce the sample exactly. A field written in another order or format,
        ' or into the wrong slot, makes the line arrays differ.
        Assert.Equal(File.ReadAllLines(Sample), File.ReadAllLines(saved))
        File.Delete(saved)
    End Sub

    <Fact>
    Public Sub J9_Hibavizsgalat_stops_a_save_without_password_or_with_a_bad_customer_ID()
        Ui.Start(0)
        Ui.Answer("OK")
        Ui.Answer("OK")
        Ui.Answer("Yes")
        Ui.Answer("No")
        Ui.Answer("Cancel")
        Ui.Run(Sub()
                   ' With an empty password the save stops and the form switches to the tab
                   ' holding the password.
                   F.txbJelszó.Text = ""
                   F.ButMentes.PerformClick()
                   Assert.Same(F.tbpEgyéb, F.tabAlap.SelectedTab)
                   F.txbJelszó.Text = "LiftCom"
                   F.txbSajatszam.Text = "+3611"
                   F.tabAlap.SelectedTab = F.TapPage0
                   F.txbFelügyeletszám_2.Text = "+3612"
                   ' A customer ID of two characters is rejected. The save stops on TapPage0 even
                   ' though the event log tab was selected.
                   F.txbÜgyfélazonosító.Text = "12"
                   F.tabAlap.SelectedTab = F.tabEsemény
                   F.ButMentes.PerformClick()
                   Assert.Same(F.TapPage0, F.tabAlap.SelectedTab)
                   F.txbÜgyfélazonosító.Text = "1234"
                   F.txbSajatszam.Text = ""
                   F.ButMentes.PerformClick()
                   Assert.Same(F.tbpEgyéb, F.tabAlap.SelectedTab)
                   ' This save is repeated with the same state, so the prompt it raises is
                   ' answered a second time.
                   F.ButMentes.PerformClick()
               End Sub)
        ' The five messages must appear in exactly this order, so any missing or extra prompt from
        ' the four saves fails the test.
        Assert.Equal({Mondatok(0, 121), Mondatok(0, 121), Mondatok(0, 59), Mondatok(0, 59), Mondatok(0, 194)}, Ui.Seen)
    End Sub

    <Fact>
    Public Sub J15_Print_refuses_an_empty_log_and_prints_a_long_one_on_several_pages()
        Dim lines As String() = File.ReadAllLines(Sample)
        ' Searching from 18 lines before the end finds the line holding "3", the event count of
        ' the sample's three-entry log. Each entry takes 4 lines, so that count line plus 12 entry
        ' lines are the 13 lines skipped.
        Dim count As Integer = Array.IndexOf(lines, "3", lines.Length - 18)
        ' Each of the 130 events takes four lines: time, text, an empty column and a number. The
        ' minutes run from 10:1 to 10:130, so each time stamp is unique.
        Dim rows = Enumerable.Range(1, 130).SelectMany(Function(i) {"2023.05.01 10:" & i, "Esemény " & i, "", "+3630" & i})
        Dim longLog As String = Temp()
        ' Keeps the file up to the count line, writes 130 in place of 3, appends the 520 new
        ' lines, and then keeps everything after the old log.
        File.WriteAllLines(longLog, lines.Take(count).Concat({"130"}).Concat(rows).Concat(lines.Skip(count + 13)))
        Dim pdfs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(pdfs)
        ' The listing taken before printing lets the loop below pick out only the file this test
        ' produces.
        Dim before As String() = Directory.GetFiles(pdfs)
        Ui.Start(1)
        Ui.Answer("OK")
        Ui.AnswerFile(longLog, "Open")
        Ui.Answer("OK")
        Ui.Run(Sub()
                   F.tabAlap.SelectedTab = F.tabEsemény
                   ' The log is still empty at this point, so this first print is refused with the
                   ' message checked at the end.
                   F.ButNomtatás.PerformClick()
                   F.ButMegnyitas.PerformClick()
                   Assert.Equal(130, F.lsvEseménynapló.Items.Count)
                   F.ButNomtatás.PerformClick()
               End Sub)
        Assert.Equal(Mondatok(1, 125), Ui.Seen(0))
        File.Delete(longLog)
        ' The PDF queue writes its file a moment after the job; pdftotext -bbox gives each word and its box.
        Dim words As String = ""
        ' Tries at most 120 times with 500 ms between tries, about one minute. A result counts
        ' only if pdftotext exits with 0 and its output includes the closing doc tag.
        For i As Integer = 1 To 120
            Dim pdf As String = Directory.GetFiles(pdfs).Except(before).FirstOrDefault()
            If pdf IsNot Nothing Then
                Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-bbox """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                words = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode = 0 AndAlso words.Contains("</doc>") Then Exit For
            End If
            Threading.Thread.Sleep(500)
        Next
        ' Splitting on the page tag leaves the header text as element 0, which is skipped. The 130
        ' rows must fill exactly three pages.
        Dim pages = Regex.Split(words, "<page ").Skip(1).ToArray()
        Assert.Equal(3, pages.Length)
        ' Each page has its page-number line, and at the same height: the scale must not grow from page to page.
        Dim numbers = pages.Select(Function(p, n) Regex.Match(p, "yMin=""([0-9.]+)""[^>]*>Page</word>\s*<word [^>]*>" & (n + 1) & "</word>")).ToArray()
        Assert.All(numbers, Sub(m) Assert.True(m.Success))
        ' CInt(Val(...)) rounds each coordinate, so tiny float differences are ignored. A single
        ' distinct value means the number sits at the same height on all three pages.
        Assert.Single(numbers.Select(Function(m) CInt(Val(m.Groups(1).Value))).Distinct())
        Dim width As Double = Val(Regex.Match(pages(2), "width=""([0-9.]+)""").Groups(1).Value)
        ' Each of the 130 time stamps must appear exactly once, so no row is lost or repeated
        ' across a page break.
        Assert.Equal(130, Regex.Matches(words, ">10:[0-9]+</word>").Count)
        Assert.Matches(">10:130</word>", pages(2))
        ' The number of the last row must end inside the width of page 3, so the rightmost column
        ' is not cut off.
        Dim last As Match = Regex.Match(pages(2), "xMax=""([0-9.]+)""[^>]*>\+3630130</word>")
        Assert.True(last.Success AndAlso Val(last.Groups(1).Value) <= width)
    End Sub
End Class
