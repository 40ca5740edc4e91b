Imports System.Reflection

''' <summary>
''' Base of the tests: each test runs in a folder of its own, where the program's C:\Health\...
''' files are plain file names, and ends with every form of the program closed and disposed.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "galsanex-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly StartFolder As String = Environment.CurrentDirectory

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>The program's default form instances, as its own code reaches them by name.</summary>
    Friend Shared ReadOnly Property Forms As Global.GalsaNex.My.MyProject.MyForms
        Get
            Return Global.GalsaNex.My.MyProject.Forms
        End Get
    End Property

    Protected Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The texts the named controls show, joined by "|".</summary>
    Protected Shared Function Texts(form As Form, ParamArray names() As String) As String
        Return String.Join("|", names.Select(Function(n) Find(Of Control)(form, n).Text))
    End Function

    ''' <summary>
    ''' Clicks a button as a user would. The click is raised directly, so it also reaches the
    ''' buttons of the main window, which its trial check has closed.
    ''' </summary>
    Protected Shared Sub Press(form As Form, name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(Of Button)(form, name), {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Starts the program behind its trial check: the main window, logged in, shows the trial
    ''' message and closes, and the rest of its Load sets today's dates and creates the files.
    ''' </summary>
    Protected Shared Sub StartBehindTrial()
        DRADEREX_NmrMain.LogInYN = 1
        Using boxes As New MsgBoxes()
            Forms.DRADEREX_NmrMain.Show()
            Assert.Contains("has ended", boxes.Joined())
        End Using
    End Sub

    Protected Shared Function IsOpen(form As Form) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Contains(form) AndAlso form.Visible
    End Function

    ''' <summary>
    ''' Types a birth name and dates into the entry form, answers its messages and presses OK.
    ''' </summary>
    Protected Shared Function EnterPerson(name As String, birth As Date, reading As Date) As MsgBoxes
        Dim boxes As New MsgBoxes()
        Dim entry = Forms.DRADEREX_NmrEntr
        entry.Show()
        entry.IntrpNameInput.Text = name
        entry.BrthDatePicker1.Value = birth
        entry.IntrpDatePicker1.Value = reading
        Press(entry, "DRADEREX_NmrEntr_OK")
        Return boxes
    End Function

    ''' <summary>Closes and disposes every form of the program, as a new start would find them.</summary>
    Protected Shared Sub CloseAll()
        For Each field In GetType(Global.GalsaNex.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim form = TryCast(field.GetValue(Forms), Form)
            If form IsNot Nothing Then
                form.Dispose()
                field.SetValue(Forms, Nothing)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        Environment.CurrentDirectory = StartFolder
        Directory.Delete(Folder, True)
    End Sub
End Class
