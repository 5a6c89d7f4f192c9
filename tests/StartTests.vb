Imports System.IO

''' <summary>
''' The "UI" collection shares one UI thread through UiCollection's fixture, so these tests run one
''' at a time and the thread ends after the last.
''' </summary>
<Collection("UI")>
Public Class StartTests
    Private Shared Function Ini() As String
        ' Trim drops the vbCrLf that Ui.Start writes after the language, so a file written as "1"
        ' and a line break compares equal to "1".
        Return File.ReadAllText(Ui.Ini).Trim()
    End Function

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub J1_Start_with_ini_shows_its_language(language As Integer)
        Ui.Start(language)
        Ui.Run(Sub()
                   Assert.Equal(Programnév(language), Ui.Main.Text)
                   Assert.Equal(Mondatok(language, 3), Ui.Main.ButLetoltes.Text)
                   Assert.Equal(Mondatok(language, 8), Ui.Main.tabAlap.TabPages(0).Text)
                   Assert.Equal(language, Ui.Main.cmbNyelv.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub J1_First_start_asks_the_language_and_writes_the_ini()
        ' This answer is queued before Start so the poll finds it when the dialog opens for the
        ' missing ini: it picks index 1, then clicks Button1.
        Ui.Answer("Button1", Sub(f) DirectCast(f, frmNyelvInit).cmbAlapnyelv.SelectedIndex = 1)
        Ui.Start(Nothing)
        Ui.Run(Sub() Assert.Equal(Mondatok(1, 4), Ui.Main.ButFeltoltes.Text))
        Assert.Equal("1", Ini())
    End Sub

    <Fact>
    Public Sub J2_Switching_language_reloads_captions_and_rewrites_the_ini()
        Ui.Start(0)
        Ui.Run(Sub()
                   Ui.Main.txbOtszam_0.Text = "+36301112233"
                   Ui.Main.cmbNyelv.SelectedIndex = 1
                   Assert.Equal(Mondatok(1, 2), Ui.Main.ButAlapbeállítás.Text)
                   Assert.Equal(Mondatok(1, 112), MyProject.Forms.frmJelszó.Text)
                   Assert.Equal(Mondatok(1, 203), Ui.Main.ToolTip2.GetToolTip(Ui.Main.ButLetoltes))
                   ' The language switch is expected to empty the number typed above.
                   Assert.Equal("", Ui.Main.txbOtszam_0.Text)
               End Sub)
        Assert.Equal("1", Ini())
    End Sub
End Class
