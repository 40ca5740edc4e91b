<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_DayIntrp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_DayIntrp))
        Me.DayIntrpMnthLbl = New System.Windows.Forms.Label()
        Me.DayIntrpDayLbl = New System.Windows.Forms.Label()
        Me.DayIntrpYRLbl = New System.Windows.Forms.Label()
        Me.MnthIntrpNmbr = New System.Windows.Forms.Button()
        Me.DayIntrpNmbr = New System.Windows.Forms.Button()
        Me.YearIntrpNmbr = New System.Windows.Forms.Button()
        Me.DRADEREX_DayIntrp_Close = New System.Windows.Forms.Button()
        Me.UserFNmeBox = New System.Windows.Forms.TextBox()
        Me.NewDateBtn = New System.Windows.Forms.Button()
        Me.NmbrsLabl = New System.Windows.Forms.Label()
        Me.IntrpDate1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'DayIntrpMnthLbl
        '
        Me.DayIntrpMnthLbl.AccessibleName = "DayIntrpMnthLbl.Text"
        Me.DayIntrpMnthLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DayIntrpMnthLbl.AutoSize = True
        Me.DayIntrpMnthLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayIntrpMnthLbl.Location = New System.Drawing.Point(12, 47)
        Me.DayIntrpMnthLbl.Name = "DayIntrpMnthLbl"
        Me.DayIntrpMnthLbl.Size = New System.Drawing.Size(42, 13)
        Me.DayIntrpMnthLbl.TabIndex = 30
        Me.DayIntrpMnthLbl.Text = "Month"
        '
        'DayIntrpDayLbl
        '
        Me.DayIntrpDayLbl.AccessibleName = "DayIntrpDayLbl.Text"
        Me.DayIntrpDayLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DayIntrpDayLbl.AutoSize = True
        Me.DayIntrpDayLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayIntrpDayLbl.Location = New System.Drawing.Point(12, 71)
        Me.DayIntrpDayLbl.Name = "DayIntrpDayLbl"
        Me.DayIntrpDayLbl.Size = New System.Drawing.Size(29, 13)
        Me.DayIntrpDayLbl.TabIndex = 31
        Me.DayIntrpDayLbl.Text = "Day"
        Me.DayIntrpDayLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DayIntrpYRLbl
        '
        Me.DayIntrpYRLbl.AccessibleName = "DayIntrpYRLbl.Text"
        Me.DayIntrpYRLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DayIntrpYRLbl.AutoSize = True
        Me.DayIntrpYRLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayIntrpYRLbl.Location = New System.Drawing.Point(12, 97)
        Me.DayIntrpYRLbl.Name = "DayIntrpYRLbl"
        Me.DayIntrpYRLbl.Size = New System.Drawing.Size(33, 13)
        Me.DayIntrpYRLbl.TabIndex = 2
        Me.DayIntrpYRLbl.Text = "Year"
        '
        'MnthIntrpNmbr
        '
        Me.MnthIntrpNmbr.AccessibleName = "MnthIntrpNmbr.Text"
        Me.MnthIntrpNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.MnthIntrpNmbr.BackColor = System.Drawing.Color.White
        Me.MnthIntrpNmbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnthIntrpNmbr.Location = New System.Drawing.Point(68, 42)
        Me.MnthIntrpNmbr.Name = "MnthIntrpNmbr"
        Me.MnthIntrpNmbr.Size = New System.Drawing.Size(47, 23)
        Me.MnthIntrpNmbr.TabIndex = 1
        Me.MnthIntrpNmbr.UseVisualStyleBackColor = False
        '
        'DayIntrpNmbr
        '
        Me.DayIntrpNmbr.AccessibleName = "DayIntrpNmbr.Text"
        Me.DayIntrpNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DayIntrpNmbr.BackColor = System.Drawing.Color.White
        Me.DayIntrpNmbr.Location = New System.Drawing.Point(68, 66)
        Me.DayIntrpNmbr.Name = "DayIntrpNmbr"
        Me.DayIntrpNmbr.Size = New System.Drawing.Size(47, 23)
        Me.DayIntrpNmbr.TabIndex = 2
        Me.DayIntrpNmbr.UseVisualStyleBackColor = False
        '
        'YearIntrpNmbr
        '
        Me.YearIntrpNmbr.AccessibleName = "YearIntrpNmbr.Text"
        Me.YearIntrpNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.YearIntrpNmbr.BackColor = System.Drawing.Color.White
        Me.YearIntrpNmbr.Location = New System.Drawing.Point(68, 92)
        Me.YearIntrpNmbr.Name = "YearIntrpNmbr"
        Me.YearIntrpNmbr.Size = New System.Drawing.Size(47, 23)
        Me.YearIntrpNmbr.TabIndex = 3
        Me.YearIntrpNmbr.UseVisualStyleBackColor = False
        '
        'DRADEREX_DayIntrp_Close
        '
        Me.DRADEREX_DayIntrp_Close.AccessibleName = "DRADEREX_DayIntrp_Close"
        Me.DRADEREX_DayIntrp_Close.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DayIntrp_Close.BackColor = System.Drawing.Color.White
        Me.DRADEREX_DayIntrp_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_DayIntrp_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DayIntrp_Close.ForeColor = System.Drawing.Color.Firebrick
        Me.DRADEREX_DayIntrp_Close.Location = New System.Drawing.Point(132, 92)
        Me.DRADEREX_DayIntrp_Close.Name = "DRADEREX_DayIntrp_Close"
        Me.DRADEREX_DayIntrp_Close.Size = New System.Drawing.Size(71, 23)
        Me.DRADEREX_DayIntrp_Close.TabIndex = 5
        Me.DRADEREX_DayIntrp_Close.Text = "Close"
        Me.DRADEREX_DayIntrp_Close.UseVisualStyleBackColor = False
        '
        'UserFNmeBox
        '
        Me.UserFNmeBox.AccessibleName = "UserFNmeBox.Text=DRADEREX_NmrEntr.FRSTNME"
        Me.UserFNmeBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.UserFNmeBox.BackColor = System.Drawing.Color.White
        Me.UserFNmeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UserFNmeBox.ForeColor = System.Drawing.Color.Black
        Me.UserFNmeBox.Location = New System.Drawing.Point(18, 6)
        Me.UserFNmeBox.MaxLength = 25
        Me.UserFNmeBox.Name = "UserFNmeBox"
        Me.UserFNmeBox.ReadOnly = True
        Me.UserFNmeBox.ShortcutsEnabled = False
        Me.UserFNmeBox.Size = New System.Drawing.Size(176, 20)
        Me.UserFNmeBox.TabIndex = 0
        Me.UserFNmeBox.TabStop = False
        Me.UserFNmeBox.Tag = "DRADEREX_NmrEnter.FRSTNME"
        Me.UserFNmeBox.WordWrap = False
        '
        'NewDateBtn
        '
        Me.NewDateBtn.AccessibleName = "NewDateBtn.Txt=DRADEREX_NmrMain.Intrpdate.ToString"
        Me.NewDateBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NewDateBtn.BackColor = System.Drawing.Color.White
        Me.NewDateBtn.Location = New System.Drawing.Point(128, 43)
        Me.NewDateBtn.Name = "NewDateBtn"
        Me.NewDateBtn.Size = New System.Drawing.Size(75, 23)
        Me.NewDateBtn.TabIndex = 4
        Me.NewDateBtn.Text = "New Date?"
        Me.NewDateBtn.UseVisualStyleBackColor = False
        '
        'NmbrsLabl
        '
        Me.NmbrsLabl.AccessibleName = "NmbrsLabl"
        Me.NmbrsLabl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.NmbrsLabl.AutoSize = True
        Me.NmbrsLabl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NmbrsLabl.Location = New System.Drawing.Point(12, 29)
        Me.NmbrsLabl.Name = "NmbrsLabl"
        Me.NmbrsLabl.Size = New System.Drawing.Size(111, 13)
        Me.NmbrsLabl.TabIndex = 33
        Me.NmbrsLabl.Text = "Your numbers for: "
        '
        'IntrpDate1
        '
        Me.IntrpDate1.AccessibleName = "IntrpDate1.Text=DRADEREX_NmrMain.IntrpDate.ToString"
        Me.IntrpDate1.AutoSize = True
        Me.IntrpDate1.Location = New System.Drawing.Point(129, 27)
        Me.IntrpDate1.Name = "IntrpDate1"
        Me.IntrpDate1.Size = New System.Drawing.Size(65, 13)
        Me.IntrpDate1.TabIndex = 34
        Me.IntrpDate1.Text = "IntrpDateLbl"
        '
        'DRADEREX_DayIntrp
        '
        Me.AccessibleName = "DRADEREX_DayIntrp"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_DayIntrp_Close
        Me.ClientSize = New System.Drawing.Size(210, 118)
        Me.ControlBox = False
        Me.Controls.Add(Me.IntrpDate1)
        Me.Controls.Add(Me.NmbrsLabl)
        Me.Controls.Add(Me.NewDateBtn)
        Me.Controls.Add(Me.UserFNmeBox)
        Me.Controls.Add(Me.DRADEREX_DayIntrp_Close)
        Me.Controls.Add(Me.YearIntrpNmbr)
        Me.Controls.Add(Me.DayIntrpNmbr)
        Me.Controls.Add(Me.MnthIntrpNmbr)
        Me.Controls.Add(Me.DayIntrpYRLbl)
        Me.Controls.Add(Me.DayIntrpDayLbl)
        Me.Controls.Add(Me.DayIntrpMnthLbl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_DayIntrp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Your  Month_Day_Year"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DayIntrpMnthLbl As System.Windows.Forms.Label
    Protected WithEvents DayIntrpDayLbl As System.Windows.Forms.Label
    Protected WithEvents DayIntrpYRLbl As System.Windows.Forms.Label
    Protected WithEvents MnthIntrpNmbr As System.Windows.Forms.Button
    Protected WithEvents DayIntrpNmbr As System.Windows.Forms.Button
    Protected WithEvents YearIntrpNmbr As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_DayIntrp_Close As System.Windows.Forms.Button
    Protected WithEvents NmbrsLabl As System.Windows.Forms.Label
    Protected Friend WithEvents NewDateBtn As System.Windows.Forms.Button
    Protected WithEvents IntrpDate1 As System.Windows.Forms.Label
    Protected WithEvents UserFNmeBox As System.Windows.Forms.TextBox
End Class
