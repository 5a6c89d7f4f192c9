' Test helper: runs the program's forms on one UI thread, as My.Application does, and answers
' the dialogs that a job opens as a user would, by filling fields and clicking a button.
Imports System.IO
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports LiftCom_900.My

Friend Module Ui
    Private marshal As Control
    Private ReadOnly answers As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private pending As Boolean
    ''' <summary>Captions of the dialogs answered, and of unexpected ones prefixed with "!".</summary>
    Public ReadOnly Seen As New List(Of String)

    Public ReadOnly Property Main As frmLiftCom
        Get
            Return MyProject.Forms.frmLiftCom
        End Get
    End Property

    ''' <summary>LiftCom.ini as the program names it: the base directory and the name, joined with no separator.</summary>
    Public ReadOnly Property Ini As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory & "LiftCom.ini"
        End Get
    End Property

    ''' <summary>Queues the answer to the next dialog: the button named or captioned so is clicked after fill.</summary>
    Public Sub Answer(button As String, Optional fill As Action(Of Form) = Nothing)
        SyncLock answers
            answers.Enqueue(New KeyValuePair(Of String, Action(Of Form))(button, fill))
        End SyncLock
    End Sub

    ''' <summary>Answers a file dialog with the path typed in as its file name.</summary>
    Public Sub AnswerFile(path As String, button As String)
        Answer(button, Sub(f) f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path)
    End Sub

    ''' <summary>Starts the program's main form anew, with LiftCom.ini holding language, or none when Nothing.</summary>
    Public Sub Start(language As Integer?)
        Run(Sub()
                MyProject.Forms.frmLiftCom = Nothing
                File.Delete(Ini)
                If language.HasValue Then File.WriteAllText(Ini, language & vbCrLf)
                Main.Show()
            End Sub)
    End Sub

    ''' <summary>Raises a control's own event handler, as its On... method does when the user acts.</summary>
    Public Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>Types keys into a box: each goes through KeyPress, and lands as the handler left it unless handled.</summary>
    Public Sub Type(box As TextBox, keys As String)
        For Each key As Char In keys
            Dim e As New KeyPressEventArgs(key)
            Raise(box, "OnKeyPress", e)
            If e.Handled Then Continue For
            If e.KeyChar = ControlChars.Back Then box.Text = box.Text.Substring(0, Math.Max(0, box.Text.Length - 1)) Else box.AppendText(e.KeyChar)
        Next
    End Sub

    ''' <summary>Selects the tab page that holds control, as a user does before using it.</summary>
    Public Sub Reveal(control As Control)
        Dim page As Control = control
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        Main.tabAlap.SelectedTab = DirectCast(page, TabPage)
    End Sub

    ''' <summary>Runs action on the UI thread; fails when it throws, or when a dialog was not answered as queued.</summary>
    Public Sub Run(action As Action, Optional seconds As Integer = 120)
        StartThread()
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Seen.Clear()
        marshal.BeginInvoke(New MethodInvoker(Sub()
                                                  Try
                                                      action()
                                                  Catch ex As Exception
                                                      failure = ex
                                                  End Try
                                                  done.Set()
                                              End Sub))
        Dim finished As Boolean = done.WaitOne(seconds * 1000)
        Dim left As Integer
        SyncLock answers
            left = answers.Count
            answers.Clear()
        End SyncLock
        If Not finished Then Throw New TimeoutException("UI action still running; dialogs: " & String.Join(", ", Seen))
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.True(left = 0 AndAlso Not Seen.Any(Function(s) s.StartsWith("!")), left & " answers unused; dialogs: " & String.Join(", ", Seen))
    End Sub

    ''' <summary>Closes the program's main form and ends the UI thread.</summary>
    Public Sub StopThread()
        If marshal Is Nothing Then Return
        marshal.Invoke(New MethodInvoker(Sub()
                                             MyProject.Forms.frmLiftCom = Nothing
                                             System.Windows.Forms.Application.ExitThread()
                                         End Sub))
        marshal = Nothing
    End Sub

    Private Sub StartThread()
        If marshal IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                marshal = New Control()
                                marshal.CreateControl()
                                Dim handle As IntPtr = marshal.Handle
                                Dim poll As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler poll.Tick, AddressOf Poll_Tick
                                poll.Start()
                                ready.Set()
                                System.Windows.Forms.Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
    End Sub

    Private Function FindButton(c As Control, key As String) As Button
        For Each child As Control In c.Controls
            Dim b As Button = TryCast(child, Button)
            If b IsNot Nothing AndAlso b.Visible AndAlso (b.Name = key OrElse b.Text = key) Then Return b
            b = FindButton(child, key)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>Answers the topmost modal dialog, or else a non-modal window whose awaited button shows.</summary>
    Private Sub Poll_Tick(sender As Object, e As EventArgs)
        If pending Then Return
        Dim forms As Form() = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso TypeOf f IsNot frmLiftCom).Reverse().ToArray()
        Dim target As Form = forms.FirstOrDefault(Function(f) f.Modal)
        Dim next1 As KeyValuePair(Of String, Action(Of Form))
        SyncLock answers
            If answers.Count = 0 Then
                If target Is Nothing Then Return
                Seen.Add("!" & target.Text)
                target.BeginInvoke(New MethodInvoker(AddressOf target.Close))
                Return
            End If
            next1 = answers.Peek()
        End SyncLock
        If target Is Nothing Then target = forms.FirstOrDefault(Function(f) FindButton(f, next1.Key) IsNot Nothing)
        If target Is Nothing Then Return
        Dim button As Button = FindButton(target, next1.Key)
        If button Is Nothing Then Return
        SyncLock answers
            answers.Dequeue()
        End SyncLock
        Seen.Add(target.Text)
        pending = True
        target.BeginInvoke(New MethodInvoker(Sub()
                                                 pending = False
                                                 If next1.Value IsNot Nothing Then next1.Value.Invoke(target)
                                                 button.PerformClick()
                                             End Sub))
    End Sub
End Module

''' <summary>Ends the UI thread after the last test, so that no form outlives the run.</summary>
Public Class UiThreadEnd
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.StopThread()
    End Sub
End Class

<CollectionDefinition("UI")>
Public Class UiCollection
    Implements ICollectionFixture(Of UiThreadEnd)
End Class
