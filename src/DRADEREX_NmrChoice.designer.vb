<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrChoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrChoice))
        Me.DRADEREX_NatalNmrs = New System.Windows.Forms.Button()
        Me.DRADEREX_DailyNmrs = New System.Windows.Forms.Button()
        Me.DRADEREX_Name_Daily = New System.Windows.Forms.Button()
        Me.DRADEREX_ChoiceCancel = New System.Windows.Forms.Button()
        Me.ImprtntYears = New System.Windows.Forms.Button()
        Me.SaveNmrIntrpFile = New System.Windows.Forms.SaveFileDialog()
        Me.IntrpDatePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.CalcPersnlCycleDatesBtn = New System.Windows.Forms.Button()
        Dim WhatToDo As System.Windows.Forms.Label
        WhatToDo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'WhatToDo
        '
        WhatToDo.AccessibleDescription = "WhatToDo"
        WhatToDo.AccessibleName = "WhatToDo"
        WhatToDo.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        WhatToDo.AutoSize = True
        WhatToDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WhatToDo.Location = New System.Drawing.Point(30, 9)
        WhatToDo.Name = "WhatToDo"
        WhatToDo.Size = New System.Drawing.Size(192, 16)
        WhatToDo.TabIndex = 30
        WhatToDo.Text = "What would you like to do?"
        '
        'DRADEREX_NatalNmrs
        '
        Me.DRADEREX_NatalNmrs.AccessibleName = "DRADEREX_NatalNmrs"
        Me.DRADEREX_NatalNmrs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NatalNmrs.AutoSize = True
        Me.DRADEREX_NatalNmrs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NatalNmrs.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NatalNmrs.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NatalNmrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NatalNmrs.Location = New System.Drawing.Point(12, 25)
        Me.DRADEREX_NatalNmrs.Name = "DRADEREX_NatalNmrs"
        Me.DRADEREX_NatalNmrs.Size = New System.Drawing.Size(203, 26)
        Me.DRADEREX_NatalNmrs.TabIndex = 1
        Me.DRADEREX_NatalNmrs.Text = "Natal numerology numbers"
        Me.DRADEREX_NatalNmrs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DRADEREX_NatalNmrs.UseVisualStyleBackColor = False
        '
        'DRADEREX_DailyNmrs
        '
        Me.DRADEREX_DailyNmrs.AccessibleDescription = "DRADEREX_DailyNmrs"
        Me.DRADEREX_DailyNmrs.AccessibleName = "DRADEREX_DailyNmrs"
        Me.DRADEREX_DailyNmrs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DailyNmrs.AutoSize = True
        Me.DRADEREX_DailyNmrs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_DailyNmrs.BackColor = System.Drawing.Color.White
        Me.DRADEREX_DailyNmrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DailyNmrs.Location = New System.Drawing.Point(12, 54)
        Me.DRADEREX_DailyNmrs.Name = "DRADEREX_DailyNmrs"
        Me.DRADEREX_DailyNmrs.Size = New System.Drawing.Size(122, 26)
        Me.DRADEREX_DailyNmrs.TabIndex = 2
        Me.DRADEREX_DailyNmrs.Text = "Calender cycle"
        Me.DRADEREX_DailyNmrs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DRADEREX_DailyNmrs.UseVisualStyleBackColor = False
        '
        'DRADEREX_Name_Daily
        '
        Me.DRADEREX_Name_Daily.AccessibleDescription = "DRADEREX_Name_Daily"
        Me.DRADEREX_Name_Daily.AccessibleName = "DRADEREX_Name_Daily"
        Me.DRADEREX_Name_Daily.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_Name_Daily.AutoSize = True
        Me.DRADEREX_Name_Daily.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_Name_Daily.BackColor = System.Drawing.Color.White
        Me.DRADEREX_Name_Daily.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_Name_Daily.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_Name_Daily.Location = New System.Drawing.Point(12, 83)
        Me.DRADEREX_Name_Daily.Name = "DRADEREX_Name_Daily"
        Me.DRADEREX_Name_Daily.Size = New System.Drawing.Size(156, 26)
        Me.DRADEREX_Name_Daily.TabIndex = 3
        Me.DRADEREX_Name_Daily.Text = "Your personal cycle"
        Me.DRADEREX_Name_Daily.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DRADEREX_Name_Daily.UseVisualStyleBackColor = False
        '
        'DRADEREX_ChoiceCancel
        '
        Me.DRADEREX_ChoiceCancel.AccessibleDescription = "DRADEREX_ChoiceCancel"
        Me.DRADEREX_ChoiceCancel.AccessibleName = "DRADEREX_ChoiceCancel"
        Me.DRADEREX_ChoiceCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_ChoiceCancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_ChoiceCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_ChoiceCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_ChoiceCancel.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_ChoiceCancel.Location = New System.Drawing.Point(149, 142)
        Me.DRADEREX_ChoiceCancel.Name = "DRADEREX_ChoiceCancel"
        Me.DRADEREX_ChoiceCancel.Size = New System.Drawing.Size(62, 23)
        Me.DRADEREX_ChoiceCancel.TabIndex = 6
        Me.DRADEREX_ChoiceCancel.Text = "Cancel"
        Me.DRADEREX_ChoiceCancel.UseVisualStyleBackColor = False
        '
        'ImprtntYears
        '
        Me.ImprtntYears.AccessibleDescription = "ImprtntYears"
        Me.ImprtntYears.AccessibleName = "ImprtntYears"
        Me.ImprtntYears.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYears.AutoSize = True
        Me.ImprtntYears.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ImprtntYears.BackColor = System.Drawing.Color.White
        Me.ImprtntYears.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImprtntYears.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImprtntYears.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImprtntYears.ForeColor = System.Drawing.Color.Black
        Me.ImprtntYears.Location = New System.Drawing.Point(12, 112)
        Me.ImprtntYears.Name = "ImprtntYears"
        Me.ImprtntYears.Size = New System.Drawing.Size(168, 26)
        Me.ImprtntYears.TabIndex = 4
        Me.ImprtntYears.Text = "Important years of your life"
        Me.ImprtntYears.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImprtntYears.UseCompatibleTextRendering = True
        Me.ImprtntYears.UseVisualStyleBackColor = False
        '
        'SaveNmrIntrpFile
        '
        Me.SaveNmrIntrpFile.InitialDirectory = "C:"
        Me.SaveNmrIntrpFile.Title = "SaveNmrIntrpFile"
        '
        'IntrpDatePicker3
        '
        Me.IntrpDatePicker3.AccessibleDescription = "IntrpDatePicker3.value"
        Me.IntrpDatePicker3.AccessibleName = "IntrpDatePicker3.value=DRADEREX_NmrMain.IntrpDate.ToShortDate"
        Me.IntrpDatePicker3.AccessibleRole = System.Windows.Forms.AccessibleRole.Dial
        Me.IntrpDatePicker3.CalendarMonthBackground = System.Drawing.Color.White
        Me.IntrpDatePicker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.IntrpDatePicker3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.IntrpDatePicker3.Location = New System.Drawing.Point(140, 59)
        Me.IntrpDatePicker3.MaxDate = New Date(9100, 1, 1, 0, 0, 0, 0)
        Me.IntrpDatePicker3.Name = "IntrpDatePicker3"
        Me.IntrpDatePicker3.ShowUpDown = True
        Me.IntrpDatePicker3.Size = New System.Drawing.Size(99, 21)
        Me.IntrpDatePicker3.TabIndex = 7
        '
        'CalcPersnlCycleDatesBtn
        '
        Me.CalcPersnlCycleDatesBtn.AccessibleDescription = "CalcPersnlCycleDates"
        Me.CalcPersnlCycleDatesBtn.AccessibleName = "CalcPersnlCycleDates"
        Me.CalcPersnlCycleDatesBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CalcPersnlCycleDatesBtn.BackColor = System.Drawing.Color.White
        Me.CalcPersnlCycleDatesBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.CalcPersnlCycleDatesBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalcPersnlCycleDatesBtn.ForeColor = System.Drawing.Color.MediumBlue
        Me.CalcPersnlCycleDatesBtn.Location = New System.Drawing.Point(10, 142)
        Me.CalcPersnlCycleDatesBtn.Name = "CalcPersnlCycleDatesBtn"
        Me.CalcPersnlCycleDatesBtn.Size = New System.Drawing.Size(145, 23)
        Me.CalcPersnlCycleDatesBtn.TabIndex = 5
        Me.CalcPersnlCycleDatesBtn.Text = "Your life cycle dates"
        Me.CalcPersnlCycleDatesBtn.UseCompatibleTextRendering = True
        Me.CalcPersnlCycleDatesBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrChoice
        '
        Me.AccessibleName = "DRADEREX_NmrChoice"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_ChoiceCancel
        Me.ClientSize = New System.Drawing.Size(243, 167)
        Me.Controls.Add(Me.CalcPersnlCycleDatesBtn)
        Me.Controls.Add(Me.IntrpDatePicker3)
        Me.Controls.Add(Me.ImprtntYears)
        Me.Controls.Add(Me.DRADEREX_ChoiceCancel)
        Me.Controls.Add(Me.DRADEREX_Name_Daily)
        Me.Controls.Add(Me.DRADEREX_DailyNmrs)
        Me.Controls.Add(Me.DRADEREX_NatalNmrs)
        Me.Controls.Add(WhatToDo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NmrChoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected WithEvents DRADEREX_NatalNmrs As Button
    Protected WithEvents DRADEREX_DailyNmrs As Button
    Protected WithEvents DRADEREX_ChoiceCancel As Button
    Protected WithEvents DRADEREX_Name_Daily As Button
    Protected WithEvents ImprtntYears As Button
    Protected WithEvents SaveNmrIntrpFile As SaveFileDialog
    Public WithEvents IntrpDatePicker3 As DateTimePicker
    Friend WithEvents CalcPersnlCycleDatesBtn As Button
End Class
