' Stand-in for the lift communicator unit at the far end of the serial line, a device that these
' machines lack. Written from the program's callers in Rs232.vb and frmLiftCom: it answers each
' message that the program writes in one piece (a short silence ends it) and keeps the unit's
' state in a plain text file, saved after each change. Values are kept as they arrive, in the
' unit's own text coding; nothing is decoded.
'
' Usage: mono LiftComUnit.exe <unit end of the serial line> <state file>
' State file lines (a missing file starts a fresh unit):
'   language=0|1  password=  firmware=  sim900=  signal=0..31  voltage=tenths of a volt
'   clock=yyMMddHHmmss08 as command 7 set it  simwipe=True|False
'   XX=value for each setting as last received (XX is the two letters of its keyword)
'   preferred=number, one line a number   event=date,type,field,field,field,field, one line a record
Imports System.IO
Imports System.Text
Imports System.Threading

Module Unit
    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Private ReadOnly Received As New StringBuilder()
    Private LastByte As DateTime
    Private Output As FileStream
    Private StatePath As String

    Private Language As Integer = 0
    Private Password As String = "LiftCom"
    Private Firmware As String = "LiftCom stand-in 1.0"
    Private Sim900 As String = "SIM900 stand-in"
    Private Signal As Integer = 20
    Private Voltage As Integer = 125
    Private Clock As String = ""
    Private SimWipe As Boolean
    Private ReadOnly Settings As New SortedDictionary(Of String, String)
    Private ReadOnly Preferred As New List(Of String)
    Private ReadOnly Events As New List(Of String)

    Sub Main(args As String())
        StatePath = args(1)
        If File.Exists(StatePath) Then
            Load()
        Else
            For Each pair In {"EC=0", "RI=120", "HI=1", "HA=9", "MI=8", "QT=1", "BI=3", "E1=1,101", "E2=3,101", "E3=1,101", "E4=1,101", "EE=6,602"}
                Settings(pair.Substring(0, 2)) = pair.Substring(3)
            Next
            Save()
        End If
        Dim input As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Output = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim reader As New Thread(Sub() ReadPort(input)) With {.IsBackground = True}
        reader.Start()
        Do
            Answer(NextMessage(Timeout.Infinite))
        Loop
    End Sub

    Private Sub ReadPort(input As FileStream)
        Dim buffer(255) As Byte
        Do
            Dim count As Integer = input.Read(buffer, 0, buffer.Length)
            If count <= 0 Then
                Thread.Sleep(10)
                Continue Do
            End If
            SyncLock Received
                Received.Append(Latin1.GetString(buffer, 0, count))
                LastByte = DateTime.Now
            End SyncLock
        Loop
    End Sub

    ''' <summary>The next message: what arrived before 50 ms of silence; Nothing when none starts within milliseconds.</summary>
    Private Function NextMessage(milliseconds As Integer) As String
        Dim started As DateTime = DateTime.Now
        Do
            SyncLock Received
                If Received.Length > 0 AndAlso (DateTime.Now - LastByte).TotalMilliseconds > 50 Then
                    Dim message As String = Received.ToString()
                    Received.Clear()
                    Return message
                End If
                If Received.Length = 0 AndAlso milliseconds <> Timeout.Infinite AndAlso (DateTime.Now - started).TotalMilliseconds > milliseconds Then Return Nothing
            End SyncLock
            Thread.Sleep(5)
        Loop
    End Function

    Private Sub Send(text As String)
        Dim bytes As Byte() = Latin1.GetBytes(text)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

    Private Sub Answer(message As String)
        If message.StartsWith(";") Then
            Dim colon As Integer = message.IndexOf(":")
            If colon < 0 Then
                Send("-Ok. ")
                Return
            End If
            Dim key As String = message.Substring(1, colon - 1)
            Dim value As String = message.Substring(colon + 1)
            If key = "Jelszo" Then
                Send("Jelszo:" & Password & "; ")
            ElseIf value = "?" Then
                Send("-Ok. " & key & ":" & Query(key) & ";")
            Else
                If key = "JE" OrElse key = "PW" Then Password = value Else Settings(key) = value
                Save()
                Send("-Ok. ")
            End If
            Return
        End If
        Select Case message
            Case "1"
                Send(Signal & "," & Voltage & vbCr)
            Case "2"
                SimWipe = True
                Save()
                Send(vbCr)
            Case "3"
                Send(String.Concat(Preferred.Select(Function(n) n & vbCrLf)))
            Case "4"
                Preferred.Clear()
                Do
                    Send(">")
                    Dim number As String = NextMessage(1000)
                    If number Is Nothing Then Exit Do
                    Preferred.Add(number)
                Loop
                Save()
                Send(vbCr)
            Case "5"
                Send(String.Concat(Events.Select(Function(r) r & vbCrLf)))
            Case "6"
                Events.Clear()
                Save()
                Send(vbCr)
            Case "7"
                Send(vbCr)
                Dim time As String = NextMessage(1000)
                If time IsNot Nothing Then
                    Clock = time
                    Save()
                End If
                Send(vbCr)
        End Select
    End Sub

    ''' <summary>A setting's value; the none word of the unit's language when never set. Cycle time and relay timing carry their unit.</summary>
    Private Function Query(key As String) As String
        Select Case key
            Case "LG" : Return CStr(Language)
            Case "FW" : Return Firmware
            Case "S9" : Return Sim900
        End Select
        Dim value As String = Nothing
        If Not Settings.TryGetValue(key, value) Then value = If(Language = 0, "Nincs", "Not")
        If key = If(Language = 0, "EC", "CP") Then value &= If(Language = 0, " ora", " hour")
        If key = If(Language = 0, "RI", "RC") Then value &= If(Language = 0, " mp", " sec")
        Return value
    End Function

    Private Sub Load()
        For Each line As String In File.ReadAllLines(StatePath, Latin1)
            Dim equals As Integer = line.IndexOf("=")
            If equals < 0 Then Continue For
            Dim name As String = line.Substring(0, equals)
            Dim value As String = line.Substring(equals + 1)
            Select Case name
                Case "language" : Language = CInt(value)
                Case "password" : Password = value
                Case "firmware" : Firmware = value
                Case "sim900" : Sim900 = value
                Case "signal" : Signal = CInt(value)
                Case "voltage" : Voltage = CInt(value)
                Case "clock" : Clock = value
                Case "simwipe" : SimWipe = CBool(value)
                Case "preferred" : Preferred.Add(value)
                Case "event" : Events.Add(value)
                Case Else : Settings(name) = value
            End Select
        Next
    End Sub

    Private Sub Save()
        Dim lines As New List(Of String) From {
            "language=" & Language, "password=" & Password, "firmware=" & Firmware, "sim900=" & Sim900,
            "signal=" & Signal, "voltage=" & Voltage, "clock=" & Clock, "simwipe=" & SimWipe}
        lines.AddRange(Settings.Select(Function(s) s.Key & "=" & s.Value))
        lines.AddRange(Preferred.Select(Function(n) "preferred=" & n))
        lines.AddRange(Events.Select(Function(r) "event=" & r))
        File.WriteAllLines(StatePath, lines, Latin1)
    End Sub
End Module
