<Collection("UI")>
Public Class SerialTests
    <Fact>
    Public Sub J13_GSM_test_shows_signal_and_voltage()
        Using line As New UnitLine("language=1", "signal=31", "voltage=118")
            Ui.Start(1)
            Ui.Run(Sub()
                       Ui.Main.tabAlap.SelectedTab = Ui.Main.TabPage2
                       Ui.Main.butTérerőMérés.PerformClick()
                       Assert.Equal("100", Ui.Main.txbTérerő.Text)
                       Assert.Equal(Mondatok(1, 97), Ui.Main.labTérerő.Text)
                       Assert.Equal(11.8, CDbl(Ui.Main.txbFeszültség.Text))
                       Assert.Equal(Mondatok(1, 98), Ui.Main.labFeszültség.Text)
                   End Sub)
        End Using
    End Sub
End Class
