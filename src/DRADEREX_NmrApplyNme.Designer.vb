<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrApplyNme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrApplyNme))
        Me.MnthLtrLabl = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrMnthLtrBtn = New System.Windows.Forms.Button()
        Me.DayLtrLabl = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrDayLtrBtn = New System.Windows.Forms.Button()
        Me.YrLtrLabel = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrYrLtrBtn = New System.Windows.Forms.Button()
        Me.NewDateNmeBtn = New System.Windows.Forms.Button()
        Me.ApplyNme_Close = New System.Windows.Forms.Button()
        Me.LtrIntrpDate = New System.Windows.Forms.Label()
        Me.ApplyNmeAgeLabel = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrLtrsAreLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_IntrpNmeTxt = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'MnthLtrLabl
        '
        Me.MnthLtrLabl.AccessibleName = "MnthLtrLabl.Text"
        Me.MnthLtrLabl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.MnthLtrLabl.AutoSize = True
        Me.MnthLtrLabl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MnthLtrLabl.Location = New System.Drawing.Point(12, 30)
        Me.MnthLtrLabl.Name = "MnthLtrLabl"
        Me.MnthLtrLabl.Size = New System.Drawing.Size(49, 15)
        Me.MnthLtrLabl.TabIndex = 10
        Me.MnthLtrLabl.Text = "MnthLtr"
        Me.MnthLtrLabl.UseMnemonic = False
        '
        'DRADEREX_NmrMnthLtrBtn
        '
        Me.DRADEREX_NmrMnthLtrBtn.AccessibleDescription = "DRADEREX_NmrMnthLtrBtn.Text"
        Me.DRADEREX_NmrMnthLtrBtn.AccessibleName = "DRADEREX_NmrMnthLtrBtn.Text"
        Me.DRADEREX_NmrMnthLtrBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrMnthLtrBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrMnthLtrBtn.Location = New System.Drawing.Point(75, 25)
        Me.DRADEREX_NmrMnthLtrBtn.Name = "DRADEREX_NmrMnthLtrBtn"
        Me.DRADEREX_NmrMnthLtrBtn.Size = New System.Drawing.Size(32, 22)
        Me.DRADEREX_NmrMnthLtrBtn.TabIndex = 0
        Me.DRADEREX_NmrMnthLtrBtn.Text = "NmrMnthLtrBtn"
        Me.DRADEREX_NmrMnthLtrBtn.UseMnemonic = False
        Me.DRADEREX_NmrMnthLtrBtn.UseVisualStyleBackColor = False
        '
        'DayLtrLabl
        '
        Me.DayLtrLabl.AccessibleName = "DayLtrLabl.Text"
        Me.DayLtrLabl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DayLtrLabl.AutoSize = True
        Me.DayLtrLabl.Location = New System.Drawing.Point(14, 56)
        Me.DayLtrLabl.Name = "DayLtrLabl"
        Me.DayLtrLabl.Size = New System.Drawing.Size(42, 15)
        Me.DayLtrLabl.TabIndex = 11
        Me.DayLtrLabl.Text = "DayLtr"
        Me.DayLtrLabl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DayLtrLabl.UseMnemonic = False
        '
        'DRADEREX_NmrDayLtrBtn
        '
        Me.DRADEREX_NmrDayLtrBtn.AccessibleDescription = "DRADEREX_NmrDayLtrBtn.Text"
        Me.DRADEREX_NmrDayLtrBtn.AccessibleName = "DRADEREX_NmrDayLtrBtn.Text"
        Me.DRADEREX_NmrDayLtrBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrDayLtrBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrDayLtrBtn.Location = New System.Drawing.Point(71, 53)
        Me.DRADEREX_NmrDayLtrBtn.Name = "DRADEREX_NmrDayLtrBtn"
        Me.DRADEREX_NmrDayLtrBtn.Size = New System.Drawing.Size(32, 23)
        Me.DRADEREX_NmrDayLtrBtn.TabIndex = 1
        Me.DRADEREX_NmrDayLtrBtn.Text = "NmrDayLtrBtn"
        Me.DRADEREX_NmrDayLtrBtn.UseMnemonic = False
        Me.DRADEREX_NmrDayLtrBtn.UseVisualStyleBackColor = False
        '
        'YrLtrLabel
        '
        Me.YrLtrLabel.AccessibleName = "YrLtrLabel.Text"
        Me.YrLtrLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.YrLtrLabel.AutoSize = True
        Me.YrLtrLabel.Location = New System.Drawing.Point(14, 85)
        Me.YrLtrLabel.Name = "YrLtrLabel"
        Me.YrLtrLabel.Size = New System.Drawing.Size(46, 15)
        Me.YrLtrLabel.TabIndex = 12
        Me.YrLtrLabel.Text = "YearLtr"
        Me.YrLtrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrLtrLabel.UseMnemonic = False
        '
        'DRADEREX_NmrYrLtrBtn
        '
        Me.DRADEREX_NmrYrLtrBtn.AccessibleDescription = "DRADEREX_NmrYrLtrBtn.Text"
        Me.DRADEREX_NmrYrLtrBtn.AccessibleName = "DRADEREX_NmrYrLtrBtn.Text"
        Me.DRADEREX_NmrYrLtrBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrYrLtrBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrYrLtrBtn.Location = New System.Drawing.Point(75, 80)
        Me.DRADEREX_NmrYrLtrBtn.Name = "DRADEREX_NmrYrLtrBtn"
        Me.DRADEREX_NmrYrLtrBtn.Size = New System.Drawing.Size(32, 23)
        Me.DRADEREX_NmrYrLtrBtn.TabIndex = 2
        Me.DRADEREX_NmrYrLtrBtn.Text = "NmrYrLtrBtn"
        Me.DRADEREX_NmrYrLtrBtn.UseMnemonic = False
        Me.DRADEREX_NmrYrLtrBtn.UseVisualStyleBackColor = False
        '
        'NewDateNmeBtn
        '
        Me.NewDateNmeBtn.AccessibleName = "NewDateNmeBtn.Text=DRADEREX_NmrMain.IntrpDate.ToString"
        Me.NewDateNmeBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NewDateNmeBtn.BackColor = System.Drawing.Color.White
        Me.NewDateNmeBtn.Location = New System.Drawing.Point(113, 51)
        Me.NewDateNmeBtn.Name = "NewDateNmeBtn"
        Me.NewDateNmeBtn.Size = New System.Drawing.Size(75, 23)
        Me.NewDateNmeBtn.TabIndex = 3
        Me.NewDateNmeBtn.Text = "New Date"
        Me.NewDateNmeBtn.UseMnemonic = False
        Me.NewDateNmeBtn.UseVisualStyleBackColor = False
        '
        'ApplyNme_Close
        '
        Me.ApplyNme_Close.AccessibleName = "ApplyNme_Close"
        Me.ApplyNme_Close.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ApplyNme_Close.BackColor = System.Drawing.Color.White
        Me.ApplyNme_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ApplyNme_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyNme_Close.ForeColor = System.Drawing.Color.Red
        Me.ApplyNme_Close.Location = New System.Drawing.Point(113, 80)
        Me.ApplyNme_Close.Name = "ApplyNme_Close"
        Me.ApplyNme_Close.Size = New System.Drawing.Size(75, 23)
        Me.ApplyNme_Close.TabIndex = 5
        Me.ApplyNme_Close.Text = "Cancel"
        Me.ApplyNme_Close.UseVisualStyleBackColor = False
        '
        'LtrIntrpDate
        '
        Me.LtrIntrpDate.AccessibleName = "LtrIntrpDate.Text"
        Me.LtrIntrpDate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.LtrIntrpDate.AutoSize = True
        Me.LtrIntrpDate.Location = New System.Drawing.Point(123, 30)
        Me.LtrIntrpDate.Name = "LtrIntrpDate"
        Me.LtrIntrpDate.Size = New System.Drawing.Size(74, 15)
        Me.LtrIntrpDate.TabIndex = 13
        Me.LtrIntrpDate.Text = "IntrpDateLbl"
        Me.LtrIntrpDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ApplyNmeAgeLabel
        '
        Me.ApplyNmeAgeLabel.AccessibleDescription = "ApplyNmeAgeLabel.Text"
        Me.ApplyNmeAgeLabel.AccessibleName = "ApplyNmeAgeLabel.Text"
        Me.ApplyNmeAgeLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ApplyNmeAgeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ApplyNmeAgeLabel.AutoSize = True
        Me.ApplyNmeAgeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyNmeAgeLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ApplyNmeAgeLabel.Location = New System.Drawing.Point(175, 9)
        Me.ApplyNmeAgeLabel.Name = "ApplyNmeAgeLabel"
        Me.ApplyNmeAgeLabel.Size = New System.Drawing.Size(36, 16)
        Me.ApplyNmeAgeLabel.TabIndex = 15
        Me.ApplyNmeAgeLabel.Text = "Age"
        Me.ApplyNmeAgeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DRADEREX_NmrLtrsAreLbl
        '
        Me.DRADEREX_NmrLtrsAreLbl.AccessibleName = "DRADEREX_NmrLtrsAreLbl"
        Me.DRADEREX_NmrLtrsAreLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_NmrLtrsAreLbl.AutoSize = True
        Me.DRADEREX_NmrLtrsAreLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrLtrsAreLbl.Location = New System.Drawing.Point(104, 9)
        Me.DRADEREX_NmrLtrsAreLbl.Name = "DRADEREX_NmrLtrsAreLbl"
        Me.DRADEREX_NmrLtrsAreLbl.Size = New System.Drawing.Size(88, 16)
        Me.DRADEREX_NmrLtrsAreLbl.TabIndex = 16
        Me.DRADEREX_NmrLtrsAreLbl.Text = "'s letters at "
        Me.DRADEREX_NmrLtrsAreLbl.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DRADEREX_IntrpNmeTxt
        '
        Me.DRADEREX_IntrpNmeTxt.AccessibleName = "DRADEREX_IntrpNmeTxt.Text"
        Me.DRADEREX_IntrpNmeTxt.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_IntrpNmeTxt.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_IntrpNmeTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_IntrpNmeTxt.HideSelection = False
        Me.DRADEREX_IntrpNmeTxt.Location = New System.Drawing.Point(-2, 9)
        Me.DRADEREX_IntrpNmeTxt.Name = "DRADEREX_IntrpNmeTxt"
        Me.DRADEREX_IntrpNmeTxt.ReadOnly = True
        Me.DRADEREX_IntrpNmeTxt.ShortcutsEnabled = False
        Me.DRADEREX_IntrpNmeTxt.Size = New System.Drawing.Size(105, 13)
        Me.DRADEREX_IntrpNmeTxt.TabIndex = 17
        Me.DRADEREX_IntrpNmeTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DRADEREX_NmrApplyNme
        '
        Me.AccessibleName = "ApplyNme"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.ApplyNme_Close
        Me.ClientSize = New System.Drawing.Size(243, 128)
        Me.Controls.Add(Me.DRADEREX_IntrpNmeTxt)
        Me.Controls.Add(Me.DRADEREX_NmrLtrsAreLbl)
        Me.Controls.Add(Me.ApplyNmeAgeLabel)
        Me.Controls.Add(Me.LtrIntrpDate)
        Me.Controls.Add(Me.ApplyNme_Close)
        Me.Controls.Add(Me.NewDateNmeBtn)
        Me.Controls.Add(Me.DRADEREX_NmrYrLtrBtn)
        Me.Controls.Add(Me.YrLtrLabel)
        Me.Controls.Add(Me.DRADEREX_NmrDayLtrBtn)
        Me.Controls.Add(Me.DayLtrLabl)
        Me.Controls.Add(Me.DRADEREX_NmrMnthLtrBtn)
        Me.Controls.Add(Me.MnthLtrLabl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NmrApplyNme"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Name letter interpretations"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents MnthLtrLabl As System.Windows.Forms.Label
    Protected WithEvents DayLtrLabl As System.Windows.Forms.Label
    Protected WithEvents YrLtrLabel As System.Windows.Forms.Label
    Protected WithEvents ApplyNme_Close As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_NmrDayLtrBtn As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_NmrMnthLtrBtn As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_NmrYrLtrBtn As System.Windows.Forms.Button
    Protected WithEvents LtrIntrpDate As System.Windows.Forms.Label
    Protected Friend WithEvents ApplyNmeAgeLabel As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_NmrLtrsAreLbl As System.Windows.Forms.Label
    Protected WithEvents NewDateNmeBtn As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_IntrpNmeTxt As System.Windows.Forms.TextBox
End Class
