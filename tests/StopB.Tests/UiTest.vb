Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: the program is run as a user runs it, in a working folder of its own
''' (C:\StopB\… are plain names there), from the menu. Modal dialogs are met by a timer as they
''' open: a message box is read and closed, a form with an answer registered by the test is
''' handed to it, any other form is closed. Timers are driven by hand through Pass.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected Const LogFile As String = "C:\StopB\Log.txt"
    ''' <summary>What 削除 and 更新 say when the data file holds no row.</summary>
    Protected Const NoRecords As String = "レコードが１件もありません。追加ボタンをクリックして下さい。"

    Private ReadOnly OldDir As String = Environment.CurrentDirectory
    Private ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "StopB-" & Guid.NewGuid().ToString("N"))
    Private WithEvents Watch As New Timer With {.Interval = 20}
    Private ReadOnly Answers As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly Met As New HashSet(Of Form)
    Private ReadOnly Timers As New Dictionary(Of Timer, Held)
    Private Failure As Exception

    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Protected ReadOnly Messages As New List(Of String)
    ''' <summary>Called while each message box is still open, as a time-out box is.</summary>
    Protected AtMessage As Action
    ''' <summary>Every modal form met, in order.</summary>
    Protected ReadOnly Shown As New List(Of Form)
    Protected Menu As StopB.menu
    ''' <summary>Seconds let pass by Pass so far.</summary>
    Protected Seconds As Double

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        Environment.CurrentDirectory = Dir
        AddHandler Application.ThreadException, AddressOf Failed
        Watch.Start()
    End Sub

    ''' <summary>Opens the menu; full makes C:\StopB first, as a matching password would.</summary>
    Protected Sub Start(Optional full As Boolean = True)
        If full Then Directory.CreateDirectory("C:\StopB")
        Menu = New StopB.menu
        Menu.Show()
    End Sub

    ''' <summary>Every form of type T that opens is handed to answer, from its own message loop.</summary>
    Protected Sub OnOpen(Of T As Form)(answer As Action(Of T))
        Answers(GetType(T)) = Sub(f) answer(DirectCast(f, T))
    End Sub

    ''' <summary>Presses a button and rethrows what failed meanwhile, in a dialog or its answer.</summary>
    Protected Sub Press(button As Button)
        button.PerformClick()
        If Failure IsNot Nothing Then
            Dim ex = Failure
            Failure = Nothing
            Throw New Exception("failed inside the program or a dialog's answer", ex)
        End If
    End Sub

    Protected Function Last(Of T As Form)() As T
        Return Shown.OfType(Of T)().Last()
    End Function

    ''' <summary>A form's control by its name, for the steps that several forms share.</summary>
    Protected Shared Function Ctl(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Whether any of a form's timers runs.</summary>
    Protected Shared Function Running(f As Form) As Boolean
        Return TimerFields(f).Any(Function(x) DirectCast(x.GetValue(f), Timer).Enabled)
    End Function

    ''' <summary>The fields that hold a form's timers.</summary>
    Private Shared Function TimerFields(f As Form) As IEnumerable(Of FieldInfo)
        Return f.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(Timer))
    End Function

    Protected Shared Sub Click(f As Form, name As String)
        DirectCast(Ctl(f, name), Button).PerformClick()
    End Sub

    ''' <summary>What a grid lists, a line a row, the placeholder row left out.</summary>
    Protected Shared Function Listed(g As DataGridView) As String()
        Return Enumerable.Range(0, g.RowCount - 1).Select(
            Function(i) String.Join(",", g.Rows(i).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value.ToString()))).ToArray()
    End Function

    ''' <summary>Raises a control's Leave event, as moving the focus away does.</summary>
    Protected Shared Sub LeaveField(c As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Protected Shared Sub WriteData(file As String, ParamArray lines As String())
        IO.File.WriteAllLines(file, lines, Text.Encoding.Default)
    End Sub

    Protected Shared Function ReadData(file As String) As String()
        Return IO.File.ReadAllLines(file, Text.Encoding.Default)
    End Function

    ''' <summary>
    ''' Lets seconds pass on a form's timers, 100 ms a step: each running timer's Tick handler is
    ''' called once per its Interval, counted from its start.
    ''' </summary>
    Protected Sub Pass(f As Form, seconds As Double)
        Hold(f)
        Me.Seconds += seconds
        For s = 1 To CInt(seconds * 10)
            For Each h In Timers.Where(Function(x) x.Value.Form Is f).ToList()
                If Not h.Key.Enabled Then
                    h.Value.Due = h.Value.Every
                    Continue For
                End If
                h.Value.Due -= 100
                If h.Value.Due > 0 Then Continue For
                h.Value.Due = h.Value.Every
                h.Value.Tick.Invoke(f, {h.Key, EventArgs.Empty})
            Next
        Next
    End Sub

    Private Class Held
        Public Form As Form, Tick As MethodInfo, Every As Integer, Due As Integer
    End Class

    ''' <summary>Notes each timer's Interval and sets it far off, so that no real tick comes.</summary>
    Private Sub Hold(f As Form)
        Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance
        For Each fi In TimerFields(f)
            Dim t = DirectCast(fi.GetValue(f), Timer)
            If t Is Nothing OrElse Timers.ContainsKey(t) Then Continue For
            Timers(t) = New Held With {.Form = f, .Every = t.Interval, .Due = t.Interval,
                                       .Tick = f.GetType().GetMethod(fi.Name.TrimStart("_"c) & "_Tick", Hidden)}
            t.Interval = 3600000
        Next
    End Sub

    Private Sub Watch_Tick(sender As Object, e As EventArgs) Handles Watch.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Met.Contains(f) Then Continue For
            Met.Add(f)
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
                If AtMessage IsNot Nothing Then AtMessage()
                f.Close()
                Continue For
            End If
            Shown.Add(f)
            Dim answer As Action(Of Form) = Nothing
            If Answers.TryGetValue(f.GetType(), answer) Then
                Hold(f)
                f.BeginInvoke(Sub() Run(f, answer))
            Else
                f.Close()
            End If
        Next
    End Sub

    Private Sub Run(f As Form, answer As Action(Of Form))
        Try
            answer(f)
        Catch ex As Exception
            If Failure Is Nothing Then Failure = ex
        End Try
        If Not f.IsDisposed AndAlso f.Visible Then f.Close()
    End Sub

    Private Sub Failed(sender As Object, e As Threading.ThreadExceptionEventArgs)
        If Failure Is Nothing Then Failure = e.Exception
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watch.Stop()
        RemoveHandler Application.ThreadException, AddressOf Failed
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Environment.CurrentDirectory = OldDir
        Directory.Delete(Dir, True)
        Dim never = Answers.Keys.Where(Function(t) Not Shown.Any(Function(f) f.GetType() Is t)).Select(Function(t) t.Name)
        Assert.True(Not never.Any(), "never opened: " & String.Join(", ", never))
        Dim kept = Shown.Where(Function(f) Not f.IsDisposed).Select(Function(f) f.GetType().Name)
        Assert.True(Not kept.Any(), "never disposed: " & String.Join(", ", kept))
    End Sub
End Class
