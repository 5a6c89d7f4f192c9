' Extends the main form with several tasks: reading back call restrictions, printing the event
' log, filtering input, handling the password box, switching language and checking fields before
' upload. Híváskorlát_Kiolvasás sets four checkboxes from RecParaméter replies. Printing spans
' several PrintPage events that share the form fields oldalszam and listaindex. ButNomtatás_Click
' resets both fields, and each page draws rows through Sornyomtatás until the log ends or the page
' fills. Changing the language reloads texts through Mondatbetöltő and Feliratok, then saves the
' chosen index to LiftCom.ini. Hibavizsgálat stops at the first problem it finds, focuses that
' field and returns True.
Imports System.IO


Partial Public Class frmLiftCom
    Inherits System.Windows.Forms.Form


#Region "Híváskorlátozás"

    ''' <summary>
    ''' Each localized keyword plus "?" is passed to RecParaméter. A box is ticked only when the
    ''' reply equals keyword 93 of the current language, so any other reply, including an empty one,
    ''' unticks it.
    ''' </summary>
    Private Sub Híváskorlát_Kiolvasás()

        If RecParaméter(Nyelvek.Kulcsszavak(NYELV, 58) & "?") = Nyelvek.Kulcsszavak(NYELV, 93) Then
            Me.chkHíváskorlátozás_E.Checked = True
        Else
            Me.chkHíváskorlátozás_E.Checked = False
        End If

        If RecParaméter(Nyelvek.Kulcsszavak(NYELV, 17) & "?") = Nyelvek.Kulcsszavak(NYELV, 93) Then
            Me.chkHíváskorlátozás_T.Checked = True
        Else
            Me.chkHíváskorlátozás_T.Checked = False
        End If

        If RecParaméter(Nyelvek.Kulcsszavak(NYELV, 18) & "?") = Nyelvek.Kulcsszavak(NYELV, 93) Then
            Me.chkHíváskorlátozás_S.Checked = True
        Else
            Me.chkHíváskorlátozás_S.Checked = False
        End If

        If RecParaméter(Nyelvek.Kulcsszavak(NYELV, 57) & "?") = Nyelvek.Kulcsszavak(NYELV, 93) Then
            Me.chkHíváskorlátozás_B.Checked = True
        Else
            Me.chkHíváskorlátozás_B.Checked = False
        End If

    End Sub

#End Region

#Region "Nyomtatás"

    ''' <summary>
    ''' An empty log is refused with a message. Otherwise the page counter and row cursor are reset,
    ''' so each job starts at the first log row on page one.
    ''' </summary>
    Private Sub ButNomtatás_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButNomtatás.Click

        If lsvEseménynapló.Items.Count = 0 Then
            MessageBox.Show(Nyelvek.Mondatok(NYELV, 124), Nyelvek.Mondatok(NYELV, 125), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            oldalszam = 0
            listaindex = 0

            Dim Eredmény As DialogResult = Me.PrintDialog1.ShowDialog()

            If Eredmény = Windows.Forms.DialogResult.OK Then
                ' Print raises PrintPage once per page, for as long as the handler sets
                ' HasMorePages to True.
                Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
                Me.PrintDocument1.Print()  'ha ez debug módban van akkor "System.Drawing.Printing.Invalid Printer Exeption" hibaüzenetet okoz
            End If
        End If

    End Sub

    ''' <summary>
    ''' Page 1 draws a title at x 300, which pushes the headings down by 30 units. Every page
    ''' repeats the column headings at the same x positions that Sornyomtatás uses.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0) ' Mono prints in points, not in hundredths of an inch, and keeps the transform from page to page
        Dim balmargó As Integer = 40
        Dim X_Catégoria As Integer = 150
        Dim X_Megjegyzés As Integer = 590
        Dim X_Dátum As Integer = 690
        Dim Y_pozíció As Integer = 60
        Dim Növekmény As Integer

        oldalszam += 1

        If oldalszam = 1 Then
            e.Graphics.DrawString(Nyelvek.Mondatok(NYELV, 184), New Font("Microsoft Sans Serif", 12, FontStyle.Underline Or FontStyle.Bold), Brushes.Black, 300, Y_pozíció)
            Növekmény = 30
            Y_pozíció = Y_pozíció + Növekmény
        End If


        e.Graphics.DrawString(Nyelvek.Mondatok(NYELV, 185), New Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, balmargó, Y_pozíció)
        e.Graphics.DrawString(Nyelvek.Mondatok(NYELV, 186), New Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, X_Catégoria, Y_pozíció)
        e.Graphics.DrawString(Nyelvek.Mondatok(NYELV, 187), New Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, X_Megjegyzés, Y_pozíció)
        e.Graphics.DrawString(Nyelvek.Mondatok(NYELV, 188), New Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, X_Dátum, Y_pozíció)

        Növekmény = 8
        Y_pozíció = Y_pozíció + Növekmény

        ' A line of underscores drawn 8 units below the headings serves as the rule under them.
        e.Graphics.DrawString("____________________________________________________________________________________________________________________", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, balmargó, Y_pozíció)

        Növekmény = 15

        ' Each row moves y down by 15 before drawing, and the loop stops once all rows are printed
        ' or y passes 1000. On page 1 y starts at 98 (60+30+8), so the first row lands at 113 and
        ' the last at 1013, giving 61 rows. Later pages start at 68 and hold 63 rows. The
        ' post-test loop draws at least one row, which holds because printing only begins with a
        ' non-empty log.
        Do
            Y_pozíció = Y_pozíció + Növekmény

            Sornyomtatás(Y_pozíció, e)
            listaindex += 1
        Loop Until listaindex = Me.lsvEseménynapló.Items.Count OrElse Y_pozíció > 1000

        ' Language 0 puts the page number before text 189 and language 1 puts it after. Any other
        ' NYELV value prints no page number.
        Select Case NYELV
            Case 0
                e.Graphics.DrawString(oldalszam & Nyelvek.Mondatok(NYELV, 189), New Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, 400, 1100)
            Case 1
                e.Graphics.DrawString(Nyelvek.Mondatok(NYELV, 189) & oldalszam, New Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, 400, 1100)
        End Select


        ' When the loop stopped because y passed 1000, the next PrintPage call resumes at the
        ' current listaindex.
        If listaindex = Me.lsvEseménynapló.Items.Count Then  ' Miután a lista összes rekordját kiírtam akkor vége
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

    End Sub

    ''' <summary>
    ''' Draws the first four subitems of the row at listaindex. The caller advances listaindex, and
    ''' each row must have at least four subitems.
    ''' </summary>
    Private Sub Sornyomtatás(ByVal Y_pozíció As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim balmargó As Integer = 40
        Dim X_Catégoria As Integer = 150
        Dim X_Megjegyzés As Integer = 590
        Dim X_Dátum As Integer = 690
        Dim Szöveg As String = ""
        Dim Betű As New Font("Microsoft Sans Serif", 8, FontStyle.Regular)

        '1. 
        Szöveg = lsvEseménynapló.Items.Item(listaindex).SubItems(0).Text ' 1.mező: Dátum/idő     
        e.Graphics.DrawString(Szöveg, Betű, Brushes.Black, balmargó, Y_pozíció)

        '2.
        Szöveg = lsvEseménynapló.Items.Item(listaindex).SubItems(1).Text ' 2.mező: Esemény kategória       
        e.Graphics.DrawString(Szöveg, Betű, Brushes.Black, X_Catégoria, Y_pozíció)

        '3
        Szöveg = lsvEseménynapló.Items.Item(listaindex).SubItems(2).Text ' 3.mező: Esemény megjegyzés      
        e.Graphics.DrawString(Szöveg, Betű, Brushes.Black, X_Megjegyzés, Y_pozíció)

        '4.
        Szöveg = lsvEseménynapló.Items.Item(listaindex).SubItems(3).Text ' 4.mező: Idő
        e.Graphics.DrawString(Szöveg, Betű, Brushes.Black, X_Dátum, Y_pozíció)
        Betű.Dispose()

    End Sub

#End Region

#Region "Kaliberezési változók teszt"

    ''' <summary>
    ''' Shows the sender's own text as its tooltip, read through late binding on Object.
    ''' </summary>
    Private Sub txbSmsválaszZárt_0_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

        ToolTip2.SetToolTip(sender, sender.Text)

    End Sub


    ''' <summary>
    ''' Marks every key except digits and Backspace as handled, so typed input stays numeric.
    ''' </summary>
    Private Sub txbCiklusidő_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txbCiklusidő.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

#End Region

#Region "Jelszővédelem"

    ''' <summary>
    ''' JELSZÓ_RENDBEN is cleared before the modal frmJelszó opens, so afterwards it is True only if
    ''' the typed password matched.
    ''' </summary>
    Private Sub Jelszovedelem()
        ' Ablak felugrik, amiben be kell írni a terminál jelszavát.

        JELSZÓ_RENDBEN = False
        frmJelszó.ShowDialog()

    End Sub

    ''' <summary>
    ''' Saves the box content on entry so that the special-text branches in txbJelszó_TextChanged
    ''' can restore it.
    ''' </summary>
    Private Sub txbJelszó_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbJelszó.Enter

        Utolsó_Jelszó = Me.txbJelszó.Text

    End Sub

    ''' <summary>
    ''' Two reserved texts, compared case-insensitively, act as commands: the first hides GrbÁlca
    ''' and shows four other group boxes, and the second shows sim900_firmware. Both then put back
    ''' the text saved on entry.
    ''' </summary>
    Private Sub txbJelszó_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbJelszó.TextChanged

        If LCase(Me.txbJelszó.Text) = "orchidea443322" Then
            Me.GrbÁlca.Visible = False
            Me.GrbOtelszam.Visible = True
            Me.GrbOm.Visible = True
            Me.GrbQuit.Visible = True
            Me.GrbFix.Visible = True

            Me.txbJelszó.Text = Utolsó_Jelszó
        ElseIf LCase(Me.txbJelszó.Text) = "sim900443322" Then
            Dim Üzenet As String

            Üzenet = sim900_firmware

            ' The empty check comes first, so Substring is never called on an empty string.
            If Üzenet = "" Then
                Üzenet = "Csak miután a LiftCom felállt a hálóratra akkor lehet kiolvasni!"
            ElseIf Üzenet.Substring(0, 1) = "-" Then
                Üzenet = "Nem támogatott"
            End If

            MessageBox.Show(Üzenet, "Sim900 Firmware", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.txbJelszó.Text = Utolsó_Jelszó
        End If
    End Sub

#End Region

#Region "Feliratok és üzenetek nyelvi probléma"

    Private Sub cmbNyelv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNyelv.SelectedIndexChanged

        ' Nothing happens while FormLoad_lezajlott is False.
        If FormLoad_lezajlott Then
            NYELV = cmbNyelv.SelectedIndex

            'Az orchidea számokat is reinicializálom, mert érték módosulásakor esemény hatására új pop-up üzenet üríti ki, ami által elveszhetne az adat.
            If NYELV <> 0 Then
                Dim Sorszámláló As Integer
                For Sorszámláló = 0 To 4
                    Orchideaszámok(Sorszámláló) = ""
                    Orchideaszamok_txb(Sorszámláló).Text = ""
                Next
            End If


            'Itt lekérdezem, hogy melyik nyelv van kiválasztva, hogy felül tudjam írni az összes kezeléshez kellő dolog konstans tartalmát, függően attól, hogy melyik nyelv van bekapcsolva.

            Mondatbetöltő(NYELV, 1)   'Stringek konstans feltöltése.

            Feliratok() 'Ebben az eljárásban kapja meg minden felirat és üzenet a megfelelő értéket.

            ' The ini file is overwritten with only the selected index and a CRLF, so any earlier
            ' content is lost.
            Dim sw As StreamWriter
            sw = New StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "LiftCom.ini")
            sw.Write(Me.cmbNyelv.SelectedIndex & vbCrLf)
            sw.Close()
            sw.Dispose()
        End If


    End Sub

#End Region

#Region "Baj van az üzemmódokkal (teszthívás megjelenítése külön-külön bekapcsolási módoknál)"

    Private Sub radBemenetEletjel_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenetEletjel_5.CheckedChanged
        Me.chkTeszthívásKétCsengetéssel.Visible = False
    End Sub

    Private Sub radBemenet_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenet_0.CheckedChanged
        Me.chkTeszthívásKétCsengetéssel.Visible = False
    End Sub

    Private Sub radBemenet_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenet_1.CheckedChanged
        Me.chkTeszthívásKétCsengetéssel.Visible = False
    End Sub

    Private Sub radBemenet_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenet_2.CheckedChanged
        Me.chkTeszthívásKétCsengetéssel.Visible = False
    End Sub

    Private Sub radBemenet_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenet_3.CheckedChanged
        Me.chkTeszthívásKétCsengetéssel.Visible = False
    End Sub

    Private Sub radBemenetLeállító_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBemenetLeállító_4.CheckedChanged
        Me.chkTeszthívásKétCsengetéssel.Visible = False
    End Sub

#End Region

#Region "Túl nagy késleltetés okozta rést a terminál és képernyő között"

    Private Sub txbReleidozites_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbReleidozites.TextChanged
        ' Hogy túl nagy ne legyen a résidő beállítási lehetőség, mely miatt a képernyő és a valós állapot eltér!
        If Me.txbReleidozites.Text <> "" Then
            ' Values above 65000 are capped. For example, typing 70000 leaves 65000, and that
            ' assignment raises TextChanged again, which then finds nothing to change.
            If Me.txbReleidozites.Text > 65000 Then
                Me.txbReleidozites.Text = 65000
            End If
        End If
    End Sub

#End Region

#Region "Hibavizsgálat feltöltéskor"

    ''' <summary>
    ''' The checks run in order: empty password, then empty own number if the user chooses to fill
    ''' it in, then a customer ID that is not exactly four characters long while any
    ''' Felugyeletszamok_txb box has text.
    ''' </summary>
    Private Function Hibavizsgálat() As Boolean
        'Ha valamilyen hibát talál akkor képernyőkűldéssel értesíti a kezelőt és true értékkel tér vissza.
        'Ha minden rendben visszatérés False lesz.

        Dim Sorszáml As Integer
        Dim ValamelyikeNemURES As Boolean

        'Ha vanjelszó, akkor van értelme egyéb dolgot vizsgálni
        If Me.txbJelszó.Text = "" Then
            MessageBox.Show(Nyelvek.Mondatok(NYELV, 120), Nyelvek.Mondatok(NYELV, 121), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.tabAlap.SelectTab(3)
            Me.txbJelszó.Focus()
            Return (True)
        End If

        If Me.txbSajatszam.Text = "" Then
            ' Answering No accepts the empty number and lets the remaining checks run.
            If MessageBox.Show(Nyelvek.Mondatok(NYELV, 122), Nyelvek.Mondatok(NYELV, 59), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                Me.tabAlap.SelectTab(3)
                Me.txbSajatszam.Focus()
                Return (True)
            End If
        End If


        'Retrofit-nál kötelező kitölteni az üfgyfélazonosítót
        For Sorszáml = 0 To 4   'Felügyeleti számok végigtekintése és ha valamelyik nem üres, akkor elkerthetélen vizsgálódom
            If Me.Felugyeletszamok_txb(Sorszáml).Text <> "" Then
                ValamelyikeNemURES = True
            End If
        Next

        ' For example, one filled Felugyeletszamok_txb box with a three-character ID fails and
        ' selects tab 0. With all five boxes empty, any ID passes.
        If ValamelyikeNemURES And Me.txbÜgyfélazonosító.Text.Length <> 4 Then
            MessageBox.Show(Nyelvek.Mondatok(NYELV, 123), Nyelvek.Mondatok(NYELV, 121), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.tabAlap.SelectTab(0)
            Me.txbÜgyfélazonosító.Focus()
            Return (True)
        Else
            Return (False)
        End If


    End Function

#End Region


End Class
