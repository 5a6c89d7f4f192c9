Module Rs232
    Public Gombnyomas As Boolean = False
    Public JELSZÓ_RENDBEN As Boolean
    Public Hiba As Boolean
    Public Kiolvasott_Natur_Jelszó As String
    Public Kiolvasott_Jelszó As String

    Public intPortszám As Integer
    Public intIdo As Integer

    Public Function Csatlakozas(ByVal Nyelv As Byte) As Integer
        ' This local shadows the module-level intPortszám, so the found port is stored and
        ' returned through Rs232.intPortszám.
        Dim intPortszám As Integer
        Dim st As String

        Hiba = False

        ''' Itt megnézzük, hogy melyik COM porton van a lift.
        frmLiftCom.sptSorosPort.WriteTimeout = 1000
        frmLiftCom.sptSorosPort.ReadTimeout = 1000

        For intPortszám = 1 To 256
            Try
                ' SerialPort does not allow PortName to change while the port is open, so the
                ' previous port is closed first. This also closes a port that replied without
                ' "-Ok. ".
                frmLiftCom.sptSorosPort.Close()

                ''' Ki kell törölnünk a COM1-et, mert az mindig aktív lesz és kihatással lesz a 
                ''' következő tesztre.
                frmLiftCom.sptSorosPort.PortName = "COM" & intPortszám

                ''' Bekapcsoljuk a kiválasztott Port-ot
                frmLiftCom.sptSorosPort.Open()
                ' Discards bytes already waiting, so only a reply to the ";" query is judged.
                st = frmLiftCom.sptSorosPort.ReadExisting()

                ''' Tesztkérdés küldése.
                frmLiftCom.sptSorosPort.Write(";")
                intIdo = 40
                frmLiftCom.Timer1.Enabled = True
                frmLiftCom.Timer1.Start()

                ''' Várunk a válaszra.
                Do
                    ' The wait ends only when intIdo reaches 0 from outside this loop; DoEvents
                    ' lets the form's timer event run meanwhile.
                    Application.DoEvents()
                Loop While intIdo <> 0
                frmLiftCom.Timer1.Stop()

                st = frmLiftCom.sptSorosPort.ReadExisting()

                ' A silent port is closed and the search goes on; a port that replied without
                ' "-Ok. " is closed at the next pass.
                If Len(st) = 0 Then
                    frmLiftCom.sptSorosPort.Close()
                Else
                    ''' Van egy lehetőségünk.
                    If InStr(st, "-Ok. ") Then Exit For
                End If

            Catch ex As System.Exception
                ''' Hibakezelés;    
            End Try
        Next intPortszám
        ''' Leállítjuk az Időzítőt.
        frmLiftCom.Timer1.Enabled = False

        ' The For loop leaves the counter at 257 only when all 256 ports were tried without an
        ' Exit For; otherwise it holds the port that answered.
        If intPortszám = 257 Then
            ''' AZ eszköz nim találjuk.
            frmKommunikacio.labCsatlakozas.Text = Mondatok(Nyelv, 92)
            ' Returns 0 when no port answered, so callers can treat 0 as "not connected".
            Rs232.intPortszám = 0
            frmKommunikacio.labCsatlakozas.BackColor = Color.Red
            frmKommunikacio.butOkGomb.Visible = True
            ' Blocks here until Gombnyomas becomes True, so the function does not return until the
            ' user acknowledges the failure message.
            Do
                Application.DoEvents()
            Loop While Gombnyomas = False
            Hiba = True
        Else
            ''' Kijelezzük a Com port számát.
            frmKommunikacio.labCsatlakozas.Text = Mondatok(Nyelv, 93) & intPortszám
            Rs232.intPortszám = intPortszám
            frmKommunikacio.labCsatlakozas.BackColor = Color.GreenYellow
            ''' Itt csak sármware letöltésben tartunk.
            frmKommunikacio.labFirmware.Visible = True
            frmKommunikacio.labLetoltesFolyamatban.Visible = True
        End If

        Return Rs232.intPortszám
    End Function

    Public Function RecParaméter(ByVal st As String) As String
        Dim sszöveg As String
        Dim sParaméter As String
        Dim intÜzenethossz As Integer

        ''' Minden Ok. válasz után ellenőrizni kell a bejövő stringet Hiba jelentés után.
        sParaméter = ""
        sszöveg = ""
        ''' A vezérlő címének és az egyéb adatok megadására szolgáló, vezérlő modul és
        ''' ellenőrzést végző függvény.
        frmLiftCom.sptSorosPort.Write(st)
        intIdo = 30
        frmLiftCom.Timer1.Enabled = True
        frmLiftCom.Timer1.Start()

        Do
            Application.DoEvents()

            If intIdo = 0 Then
                Rs232.Hiba = True
                ' On timeout this returns an empty string with Hiba set.
                Return sParaméter
            End If

            sszöveg = sszöveg & frmLiftCom.sptSorosPort.ReadExisting()
        Loop While InStr(sszöveg, ";") = 0

        ' Keeps the text from 8 characters after the start of "-Ok". If "-Ok" starts at 1, it
        ' keeps text from character 9. If "-Ok" is absent, InStr gives 0 and only the first 7
        ' characters are dropped.
        intÜzenethossz = InStr(sszöveg, "-Ok") + 8
        sszöveg = Mid(sszöveg, intÜzenethossz)
        intÜzenethossz = InStr(sszöveg, ";")
        ' The value ends before the first ";" that is left. If no ";" remains, Left gets a length
        ' of -1 and raises ArgumentException.
        sParaméter = Left(sszöveg, intÜzenethossz - 1)

        RecParaméter = sParaméter
    End Function

    Public Function Jelszokiolvaso()
        Dim sszöveg As String
        Dim intÜzenethossz As Integer

        sszöveg = ""
        ''' A vezérlő címének és az egyéb adatok megadására szolgáló, vezérlő modul és
        ''' ellenőrzést végző függvény.
        frmLiftCom.sptSorosPort.Write(";Jelszo:?")
        intIdo = 30
        frmLiftCom.Timer1.Enabled = True
        frmLiftCom.Timer1.Start()

        Do
            Application.DoEvents()

            If intIdo = 0 Then
                Rs232.Hiba = True
                ' On timeout the function returns the number 0, not a string.
                Return 0
            End If

            sszöveg = sszöveg & frmLiftCom.sptSorosPort.ReadExisting()
        Loop While InStr(sszöveg, "; ") = 0

        intÜzenethossz = InStr(sszöveg, ":")
        ' InStr is 1-based and Substring is 0-based, so the text starts right after the first ":".
        ' The last 2 characters, the "; " terminator, are dropped. For "Jelszo:1234; ", ":" is at
        ' 7 and the length is 13, so Substring(7, 4) gives "1234". Anything received after "; "
        ' stays in the result.
        sszöveg = sszöveg.Substring(intÜzenethossz, sszöveg.Length - intÜzenethossz - 2)

        Return sszöveg

    End Function

    Public Function SendParaméter(ByVal st As String) As String
        Dim sszöveg As String

        sszöveg = ""
        ''' A vezérlő címének és az egyéb adatok megadására szolgáló, vezérlő modul és
        ''' ellenőrzést végző függvény.
        frmLiftCom.sptSorosPort.Write(st)
        intIdo = 100
        frmLiftCom.Timer1.Enabled = True
        frmLiftCom.Timer1.Start()

        Do
            Application.DoEvents()

            If intIdo = 0 Then
                Rs232.Hiba = True
                ' On timeout the partial text received so far is returned with Hiba set.
                Return sszöveg
            End If

            sszöveg = sszöveg & frmLiftCom.sptSorosPort.ReadExisting()
        Loop While InStr(sszöveg, "-Ok. ") = 0

        Return sszöveg
    End Function

    Public Function Parancsküldés(ByVal Parancs As String)
        ' 1-es érték beolvasása és a string feldolgozása.
        ' 2-es érték beolvasása és a string feldolgozása.
        ' 3-as érték beolvasása és a string feldolgozása.
        ' 4-es érték beolvasása és a string feldolgozása.
        ' 5-es érték beolvasása és a string feldolgozása.
        ' 6-os érték beolvasása és a string feldolgozása.
        ' 7-es érték küldése.

        Dim Kiolvasott As String = ""
        Dim i As Integer
        Dim intFelkialtójel As Integer
        Dim Érték As String = ""

        Parancsküldés = ""

        If Parancs = "1" Then
            ' Hiba továbbadása.
            For i = 1 To 5 '''' eredetileg 5  13.09.2013.

                Parancsküldés = ""
                Kiolvasott = ""
                Érték = ""

                frmLiftCom.sptSorosPort.Write(Parancs)
                intIdo = 1000
                ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
                ''' Ide kellene egy olvasó ciklust betenni.               
                '' Eredelti:  300 - frmLiftCom.Timer1 volt.
                frmLiftCom.Timer1.Enabled = True
                frmLiftCom.Timer1.Start()
                '' A 100-500 msec alatti érték tűnik jónak, 1000-nél jó.

                Do
                    Application.DoEvents()

                    ' On timeout this returns "" with Hiba set, because the function value was
                    ' cleared at the start of the attempt.
                    If intIdo = 0 Then
                        Rs232.Hiba = True
                        Parancs = Kiolvasott
                        Exit Function
                    End If

                    Kiolvasott = Kiolvasott & frmLiftCom.sptSorosPort.ReadExisting()
                Loop While InStr(Kiolvasott, Chr(13)) = 0
                ''' Itt likacsos az ellenőrzési rendszer.

                Parancsküldés = Kiolvasott

                ' Értéket olvasunk ki.
                intFelkialtójel = InStr(Kiolvasott, ",")

                Érték = Left(Kiolvasott, intFelkialtójel - 1)

                ' Ez rossz.
                Érték = CInt((CDbl(Érték) / 31) * 100)
                ' 10.02.28. - Ez nem jó, mert a 12-14V-os tartományt 0% 100% körére hoztuk.
                If CDbl(Érték) <= 100 Then

                    Exit For
                End If

            Next

            '' Akkor lépünk ki, ha egy érték beolvasása jó volt. 100% alatty.
            If CDbl(Érték) <= 100 Then
                ''' Térerő konvertálása és ellenőrzése.
                frmLiftCom.txbTérerő.Text = Érték

                ''' Helyes lett az átalakítás.
                If CDbl(Érték) < 20 Then
                    Érték = Mondatok(frmLiftCom.NYELV, 96)
                Else
                    Érték = Mondatok(frmLiftCom.NYELV, 97)
                End If


                frmLiftCom.labTérerő.Text = Érték
            End If

            ' Feszültség átalakítása.
            Érték = Mid(Kiolvasott, intFelkialtójel + 1)
            Érték = CDbl(Left(Érték, Len(Érték) - 1)) / 10
            ''' Itt ellenőrizni kell az értéket.
            frmLiftCom.txbFeszültség.Text = Érték

            ''' Kiírás jelzés szerint.
            If CDbl(Érték) < 12 Then
                ' Feszültség Kicsíy(11,75, 11,80) + 1. kiolvasás
                Érték = Mondatok(frmLiftCom.NYELV, 98)
            Else
                ''' Feszültség Magas(12,30) + 2. kiolvasás
                Érték = Mondatok(frmLiftCom.NYELV, 99)
            End If
            frmLiftCom.labFeszültség.Text = Érték
            ''' Eltűnt egy elemi probló - igény szerint. 10.02.27.

        ElseIf Parancs = "2" Then
            Parancsküldés = ""
            Kiolvasott = ""
            Érték = ""

            frmLiftCom.sptSorosPort.Write(Parancs)
            intIdo = 1000
            ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
            ''' Ide kellene egy olvasó ciklust betenni.               
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()
            '' A 100-500 msec alatti érték tűnik jónak, 1000-nél jó.

            Do
                Application.DoEvents()

                If intIdo = 0 Then
                    Rs232.Hiba = True
                    Parancs = Kiolvasott
                    Exit Function

                End If

                Kiolvasott = Kiolvasott & frmLiftCom.sptSorosPort.ReadExisting()
            Loop While InStr(Kiolvasott, Chr(13)) = 0
            ''' Itt likacsos az ellenőrzési rendszer.

            Parancsküldés = Kiolvasott
        ElseIf Parancs = "3" Then
            ' Command 3 reads until 300 ticks pass with no new bytes. Each received chunk restarts
            ' the count, and Hiba is not set.
            Parancsküldés = ""
            Kiolvasott = ""

            frmLiftCom.sptSorosPort.Write(Parancs)
            intIdo = 300
            ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
            ''' Ide kellene egy olvasó ciklust betenni.               
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()
            '' A 100-500 msec alatti érték tűnik jónak, 1000-nél jó.

            Do
                Application.DoEvents()

                If intIdo = 0 Then
                    ''10.04.30.
                    Parancsküldés = Kiolvasott

                    Exit Do

                End If

                If frmLiftCom.sptSorosPort.BytesToRead Then
                    intIdo = 300
                    Kiolvasott = Kiolvasott & frmLiftCom.sptSorosPort.ReadExisting()
                End If


            Loop

        ElseIf Parancs = "4" Then

            frmLiftCom.sptSorosPort.Write(Parancs)
            intIdo = 2000
            ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
            ''' Ide kellene egy olvasó ciklust betenni.               
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()
            '' A 100-500 msec alatti érték tűnik jónak, 1000-nél jó.

            For i = 0 To frmLiftCom.lstPreferalt.Items.Count - 1

                Do
                    Application.DoEvents()
                    If intIdo = 0 Then
                        ' A missing prompt returns "" without setting Hiba. Only the first prompt
                        ' gets the 2000 wait; later ones get 100.
                        Exit Function
                    End If

                Loop While frmLiftCom.sptSorosPort.BytesToRead = 0

                Kiolvasott = frmLiftCom.sptSorosPort.ReadExisting()
                frmLiftCom.sptSorosPort.Write(frmLiftCom.lstPreferalt.Items.Item(i))
                intIdo = 100

            Next i

            intIdo = 500

            Do
                Application.DoEvents()

                If intIdo = 0 Then
                    Rs232.Hiba = True
                    Parancsküldés = ""
                    Exit Do
                End If

                If frmLiftCom.sptSorosPort.BytesToRead Then
                    Kiolvasott = frmLiftCom.sptSorosPort.ReadExisting()

                    ' Only a read that returns exactly one CR ends the wait. A CR arriving
                    ' together with other bytes does not match.
                    If Kiolvasott = Chr(13) Then
                        Exit Do
                    End If
                End If

            Loop

        ElseIf Parancs = "5" Then
            ''10.04.29.
            frmLiftCom.sptSorosPort.Write(Parancs)
            intIdo = 100
            ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
            ''' Ide kellene egy olvasó ciklust betenni.               
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()
            Kiolvasott = ""

            Do
                Application.DoEvents()

                If intIdo = 0 Then
                    ' For command 5 a timeout is the normal end: Hiba is cleared and all collected
                    ' text is returned.
                    Hiba = False
                    Parancsküldés = Kiolvasott
                    Exit Do
                End If

                If frmLiftCom.sptSorosPort.BytesToRead Then
                    Kiolvasott = Kiolvasott & frmLiftCom.sptSorosPort.ReadExisting()
                    intIdo = 100
                End If

            Loop

        ElseIf Parancs = "6" Then

            frmLiftCom.sptSorosPort.Write(Parancs)
            intIdo = 2000
            ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
            ''' Ide kellene egy olvasó ciklust betenni.               
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()
            '' A 100-500 msec alatti érték tűnik jónak, 1000-nél jó.

            Do
                Application.DoEvents()

                If intIdo = 0 Then
                    ''' Ez akkor kéne, ha már
                    ''' egyszer kiolvastuk volna az értéket és nem határoznánk meg az értéket.
                    Rs232.Hiba = True
                    ' Command 6 returns "" whether the CR arrives or not, so only Hiba tells the
                    ' two cases apart.
                    Parancsküldés = ""
                    Exit Do
                End If

                If frmLiftCom.sptSorosPort.BytesToRead Then
                    Kiolvasott = frmLiftCom.sptSorosPort.ReadExisting()

                    If Kiolvasott = Chr(13) Then
                        Exit Do
                    End If
                End If

            Loop
        ElseIf Parancs = "7" Then
            Parancsküldés = ""
            Kiolvasott = ""

            frmLiftCom.sptSorosPort.Write(Parancs)
            intIdo = 100
            ''' 10.36.09.24. - Hyperterminálos mérés, Tektronix oszcilloszkóppal.
            ''' Ide kellene egy olvasó ciklust betenni.               
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()
            '' A 100-500 msec alatti érték tűnik jónak, 1000-nél jó.

            Do
                Application.DoEvents()

                ' If the device does not answer with a lone CR, the date and time are not sent and
                ' "Hiba." becomes the result unless a later CR replaces it.
                If intIdo = 0 Then
                    Kiolvasott = "Hiba."
                    GoTo feltétel
                End If

                If frmLiftCom.sptSorosPort.BytesToRead Then
                    Kiolvasott = frmLiftCom.sptSorosPort.ReadExisting()

                    If Kiolvasott = Chr(13) Then
                        Exit Do
                    End If
                End If

            Loop

            ''' Ha itt vagyunk, akkor át kell küldenünk a Dátum-Idő információt.

            Érték = Format(Date.Now, "yyMMddHHmmss") & "08"
            frmLiftCom.sptSorosPort.Write(Érték)

            Kiolvasott = "Datum-Ido kikuldve."

feltétel:
            Rs232.intIdo = 600
            frmLiftCom.Timer1.Enabled = True
            frmLiftCom.Timer1.Start()


            Do
                Application.DoEvents()

                If intIdo = 0 Then
                    Exit Do
                End If

                If frmLiftCom.sptSorosPort.BytesToRead Then
                    Kiolvasott = frmLiftCom.sptSorosPort.ReadExisting()

                    If Kiolvasott = Chr(13) Then
                        ' Returns "Ok." only when a lone CR confirms. Otherwise the last text set
                        ' or read is returned.
                        Kiolvasott = "Ok."
                        Exit Do
                    End If
                End If

            Loop

            Parancsküldés = Kiolvasott

        End If

    End Function

    ''' <summary>
    ''' Converts device codes back to accented letters. Several codes give the same letter.
    ''' Characters not listed pass through unchanged.
    ''' </summary>
    Public Function Szövegdekódoló(ByVal szöveg As String) As String
        Dim szöveg_fo As String
        Dim karakter As String
        Dim i As Integer

        szöveg_fo = ""

        For i = 1 To szöveg.Length
            ''' Alpha csatornájú fájlok átkonvertálása.
            karakter = Mid(szöveg, i, 1)

            Select Case karakter
                ' "[" and "{" are read as Á and á, so these brackets cannot appear as themselves
                ' in decoded text.
                Case Chr(14), "["
                    karakter = "Á"
                Case Chr(15), "{", Chr(127)
                    karakter = "á"
                Case Chr(31)
                    karakter = "É"
                Case Chr(4), Chr(5)
                    karakter = "é"
                Case Chr(7)
                    karakter = "í"
                Case Chr(8)
                    karakter = "ó"
                Case "\"
                    karakter = "Ö"
                Case "|"
                    karakter = "ö"
                Case Chr(6)
                    karakter = "ú"
                Case "^"
                    karakter = "Ü"
                Case "~"
                    karakter = "ü"
            End Select

            szöveg_fo = szöveg_fo & karakter
        Next i

        Return szöveg_fo
    End Function

    ''' <summary>
    ''' Not the exact inverse of the decoder: Á, Í, Ó and Ú become plain letters, and Ő/ő and Ű/ű
    ''' share the codes of Ö/ö and Ü/ü. After a round trip they come back as Ö/ö and Ü/ü.
    ''' </summary>
    Public Function Szövegkódoló(ByVal szöveg As String) As String
        Dim szöveg_fo As String
        Dim karakter As String
        Dim i As Integer

        szöveg_fo = ""

        For i = 1 To Len(szöveg)

            ''' Alpha csatornájú fájlok átkonvertálása.
            karakter = Mid(szöveg, i, 1)

            Select Case karakter
                Case "Á"
                    karakter = "A"
                Case "á"
                    karakter = Chr(127)
                Case "É"
                    karakter = Chr(31)
                Case "é"
                    karakter = Chr(5)
                Case "Í"
                    karakter = "I"
                Case "í"
                    karakter = Chr(7)
                Case "Ó"
                    karakter = "O"
                Case "ó"
                    karakter = Chr(8)
                Case "Ö"
                    karakter = "\"
                Case "ö"
                    karakter = "|"
                Case "Ő"
                    karakter = "\"
                Case "ő"
                    karakter = "|"
                Case "Ú"
                    karakter = "U"
                Case "ú"
                    karakter = Chr(6)
                Case "Ü"
                    karakter = "^"
                Case "ü"
                    karakter = "~"
                Case "Ű"
                    karakter = "^"
                Case "ű"
                    karakter = "~"
                Case Else
            End Select

            szöveg_fo = szöveg_fo & karakter
        Next i

        Return szöveg_fo

    End Function

    ''' <summary>
    ''' Folds accented letters and device codes to plain capitals, so lower-case accented letters
    ''' become upper case. A literal "\", "|", "^" or "~" also becomes O or U.
    ''' </summary>
    Public Function Szövegkódoló_Angolra(ByVal szöveg As String) As String
        Dim szöveg_fo As String
        Dim karakter As String
        Dim i As Integer

        szöveg_fo = ""

        For i = 0 To szöveg.Length - 1

            ''' Alpha csatornájú fájlok átkonvertálása.
            karakter = szöveg.Substring(i, 1)

            Select Case karakter
                Case "Á", "á", Chr(127)
                    karakter = "A"
                Case "É", "é", Chr(31), Chr(5)
                    karakter = "E"
                Case "Í", "í", Chr(7)
                    karakter = "I"
                Case "Ó", "ó", "Ö", "ö", "Ő", "ő", Chr(8), "\", "|"
                    karakter = "O"
                Case "Ú", "ú", "Ü", "ü", "Ű", "ű", Chr(6), "^", "~"
                    karakter = "U"
                Case Else
            End Select

            szöveg_fo = szöveg_fo & karakter
        Next i

        Return szöveg_fo

    End Function

End Module
