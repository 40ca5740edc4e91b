<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrEntr
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ClientNameLabel As System.Windows.Forms.Label
        Dim EntrBrth1 As System.Windows.Forms.TextBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrEntr))
        Me.DRADEREX_NmrEntr_Quit = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrEntr_OK = New System.Windows.Forms.Button()
        Me.IntrpNameInput = New System.Windows.Forms.TextBox()
        Me.BrthDatePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.EntrIntrpDate = New System.Windows.Forms.Label()
        Me.IntrpDatePicker1 = New System.Windows.Forms.DateTimePicker()
        ClientNameLabel = New System.Windows.Forms.Label()
        EntrBrth1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ClientNameLabel
        '
        resources.ApplyResources(ClientNameLabel, "ClientNameLabel")
        ClientNameLabel.CausesValidation = False
        ClientNameLabel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        ClientNameLabel.Name = "ClientNameLabel"
        '
        'EntrBrth1
        '
        resources.ApplyResources(EntrBrth1, "EntrBrth1")
        EntrBrth1.BackColor = System.Drawing.Color.LightYellow
        EntrBrth1.BorderStyle = System.Windows.Forms.BorderStyle.None
        EntrBrth1.CausesValidation = False
        EntrBrth1.ForeColor = System.Drawing.Color.Blue
        EntrBrth1.Name = "EntrBrth1"
        EntrBrth1.ReadOnly = True
        EntrBrth1.TabStop = False
        '
        'DRADEREX_NmrEntr_Quit
        '
        resources.ApplyResources(Me.DRADEREX_NmrEntr_Quit, "DRADEREX_NmrEntr_Quit")
        Me.DRADEREX_NmrEntr_Quit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrEntr_Quit.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrEntr_Quit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_NmrEntr_Quit.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_NmrEntr_Quit.Name = "DRADEREX_NmrEntr_Quit"
        Me.DRADEREX_NmrEntr_Quit.UseCompatibleTextRendering = True
        Me.DRADEREX_NmrEntr_Quit.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrEntr_OK
        '
        resources.ApplyResources(Me.DRADEREX_NmrEntr_OK, "DRADEREX_NmrEntr_OK")
        Me.DRADEREX_NmrEntr_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrEntr_OK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrEntr_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NmrEntr_OK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrEntr_OK.Name = "DRADEREX_NmrEntr_OK"
        Me.DRADEREX_NmrEntr_OK.UseVisualStyleBackColor = False
        '
        'IntrpNameInput
        '
        resources.ApplyResources(Me.IntrpNameInput, "IntrpNameInput")
        Me.IntrpNameInput.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IntrpNameInput.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.IntrpNameInput.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IntrpNameInput.HideSelection = False
        Me.IntrpNameInput.Name = "IntrpNameInput"
        Me.IntrpNameInput.ShortcutsEnabled = False
        '
        'BrthDatePicker1
        '
        resources.ApplyResources(Me.BrthDatePicker1, "BrthDatePicker1")
        Me.BrthDatePicker1.AccessibleRole = System.Windows.Forms.AccessibleRole.Indicator
        Me.BrthDatePicker1.Checked = False
        Me.BrthDatePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BrthDatePicker1.MaxDate = New Date(3510, 12, 31, 0, 0, 0, 0)
        Me.BrthDatePicker1.Name = "BrthDatePicker1"
        Me.BrthDatePicker1.ShowUpDown = True
        Me.BrthDatePicker1.Value = New Date(2017, 7, 31, 13, 13, 5, 0)
        '
        'EntrIntrpDate
        '
        resources.ApplyResources(Me.EntrIntrpDate, "EntrIntrpDate")
        Me.EntrIntrpDate.BackColor = System.Drawing.Color.LightYellow
        Me.EntrIntrpDate.ForeColor = System.Drawing.Color.Black
        Me.EntrIntrpDate.Name = "EntrIntrpDate"
        Me.EntrIntrpDate.UseCompatibleTextRendering = True
        '
        'IntrpDatePicker1
        '
        resources.ApplyResources(Me.IntrpDatePicker1, "IntrpDatePicker1")
        Me.IntrpDatePicker1.AccessibleRole = System.Windows.Forms.AccessibleRole.Indicator
        Me.IntrpDatePicker1.CalendarForeColor = System.Drawing.Color.Black
        Me.IntrpDatePicker1.CalendarTitleBackColor = System.Drawing.Color.White
        Me.IntrpDatePicker1.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.IntrpDatePicker1.Checked = False
        Me.IntrpDatePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.IntrpDatePicker1.MaxDate = New Date(3510, 12, 31, 0, 0, 0, 0)
        Me.IntrpDatePicker1.Name = "IntrpDatePicker1"
        Me.IntrpDatePicker1.ShowUpDown = True
        '
        'DRADEREX_NmrEntr
        '
        Me.AcceptButton = Me.DRADEREX_NmrEntr_OK
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_NmrEntr_Quit
        Me.Controls.Add(Me.DRADEREX_NmrEntr_OK)
        Me.Controls.Add(Me.DRADEREX_NmrEntr_Quit)
        Me.Controls.Add(Me.IntrpDatePicker1)
        Me.Controls.Add(Me.EntrIntrpDate)
        Me.Controls.Add(Me.BrthDatePicker1)
        Me.Controls.Add(EntrBrth1)
        Me.Controls.Add(Me.IntrpNameInput)
        Me.Controls.Add(ClientNameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NmrEntr"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents IntrpNameInput As System.Windows.Forms.TextBox
    Public WithEvents BrthDatePicker1 As System.Windows.Forms.DateTimePicker
    Protected WithEvents EntrIntrpDate As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_NmrEntr_Quit As Button
    Friend WithEvents DRADEREX_NmrEntr_OK As Button
    Public WithEvents IntrpDatePicker1 As DateTimePicker
End Class
