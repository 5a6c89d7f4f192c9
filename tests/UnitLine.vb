' Test helper: the serial line to the unit's stand-in, made as the README's start command makes
' it: socat joins the link COM3 in the working directory to the unit's end, where
' stubs/LiftComUnit answers from its state file.
Imports System.IO
Imports System.Text
Imports System.Threading

Friend Class UnitLine
    Implements IDisposable
    Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "liftcom-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldDirectory As String = Environment.CurrentDirectory
    Private ReadOnly socat, unit As Process
    Public ReadOnly StatePath As String

    ''' <summary>Starts the line and a unit whose state file holds lines (language, password, settings...).</summary>
    Public Sub New(ParamArray lines As String())
        Directory.CreateDirectory(folder)
        StatePath = Path.Combine(folder, "unit.txt")
        File.WriteAllLines(StatePath, lines, Latin1)
        socat = Process.Start("socat", "pty,raw,echo=0,link=" & folder & "/COM3 pty,raw,echo=0,link=" & folder & "/unit")
        For i As Integer = 1 To 100
            If File.Exists(folder & "/COM3") AndAlso File.Exists(folder & "/unit") Then Exit For
            Thread.Sleep(50)
        Next
        unit = Process.Start("mono", """" & AppDomain.CurrentDomain.BaseDirectory & "/LiftComUnit.exe"" " & folder & "/unit " & StatePath)
        Thread.Sleep(1500)
        Environment.CurrentDirectory = folder
    End Sub

    ''' <summary>The lines of the state file named so, as the unit last saved them.</summary>
    Public Function Values(name As String) As String()
        Return File.ReadAllLines(StatePath, Latin1).Where(Function(l) l.StartsWith(name & "=")).Select(Function(l) l.Substring(name.Length + 1)).ToArray()
    End Function

    Public Function Value(name As String) As String
        Return Values(name).SingleOrDefault()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = oldDirectory
        For Each p As Process In {unit, socat}
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
        Directory.Delete(folder, True)
    End Sub
End Class
