Imports System.Reflection

''' <summary>
''' Answers the program's message boxes while a test runs. A timer finds Mono's message box among
''' the open forms, keeps its text and presses a button: the next queued answer where the box has it, else OK, else No.
''' </summary>
Public NotInheritable Class MsgBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 30}

    Public Sub New(ParamArray answers() As String)
        For Each a In answers
            Me.Answers.Enqueue(a)
        Next
        Ticker.Start()
    End Sub

    Public Function Joined() As String
        Return String.Join(vbLf, Texts)
    End Function

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name <> "MessageBoxForm" OrElse Not box.Visible OrElse Answered.Contains(box) Then Continue For
            Answered.Add(box)
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            Dim buttons = CType(box.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box), Button()).Where(Function(b) b IsNot Nothing).ToList()
            Dim labels = buttons.Select(Function(b) b.Text.Replace("&", "")).ToList()
            Dim wanted = If(labels.Contains("OK"), "OK", "No")
            If Answers.Count > 0 AndAlso labels.Contains(Answers.Peek()) Then wanted = Answers.Dequeue()
            buttons(labels.IndexOf(wanted)).PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class
