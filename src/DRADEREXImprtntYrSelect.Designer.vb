<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREXImprtntYrSelect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREXImprtntYrSelect))
        Dim SelctYrsLbl As System.Windows.Forms.Label
        Me.DRADEREXImprtntYrSlctClose = New System.Windows.Forms.Button()
        Me.YrsNmrYouthBtnA = New System.Windows.Forms.Button()
        Me.YrsNmrYouthBtnB = New System.Windows.Forms.Button()
        Me.YrsNmrYouthBtnC = New System.Windows.Forms.Button()
        Me.YrsNmrMidBtnA = New System.Windows.Forms.Button()
        Me.YrsNmrMidBtnB = New System.Windows.Forms.Button()
        Me.YrsNmrMidBtnC = New System.Windows.Forms.Button()
        Me.YrsNmrEldrBtnA = New System.Windows.Forms.Button()
        Me.YrsNmrEldrBtnB = New System.Windows.Forms.Button()
        Me.YrsNmrEldrBtnC = New System.Windows.Forms.Button()
        Me.YrsNmrOvrEldrA = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SelectYrsName = New System.Windows.Forms.Label()
        SelctYrsLbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SelctYrsLbl
        '
        SelctYrsLbl.AccessibleName = "SelctYrsLbl"
        SelctYrsLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        SelctYrsLbl.AutoSize = True
        SelctYrsLbl.CausesValidation = False
        SelctYrsLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        SelctYrsLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SelctYrsLbl.ForeColor = System.Drawing.Color.Firebrick
        SelctYrsLbl.Location = New System.Drawing.Point(46, 26)
        SelctYrsLbl.Name = "SelctYrsLbl"
        SelctYrsLbl.Size = New System.Drawing.Size(131, 15)
        SelctYrsLbl.TabIndex = 15
        SelctYrsLbl.Text = "Select a year group"
        SelctYrsLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DRADEREXImprtntYrSlctClose
        '
        Me.DRADEREXImprtntYrSlctClose.AccessibleName = "DRADEREXImprtntYrSlctClose"
        Me.DRADEREXImprtntYrSlctClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREXImprtntYrSlctClose.AutoSize = True
        Me.DRADEREXImprtntYrSlctClose.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREXImprtntYrSlctClose.BackColor = System.Drawing.Color.White
        Me.DRADEREXImprtntYrSlctClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREXImprtntYrSlctClose.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.DRADEREXImprtntYrSlctClose.FlatAppearance.BorderSize = 2
        Me.DRADEREXImprtntYrSlctClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREXImprtntYrSlctClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREXImprtntYrSlctClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREXImprtntYrSlctClose.ForeColor = System.Drawing.Color.Firebrick
        Me.DRADEREXImprtntYrSlctClose.Location = New System.Drawing.Point(93, 192)
        Me.DRADEREXImprtntYrSlctClose.Name = "DRADEREXImprtntYrSlctClose"
        Me.DRADEREXImprtntYrSlctClose.Size = New System.Drawing.Size(48, 23)
        Me.DRADEREXImprtntYrSlctClose.TabIndex = 10
        Me.DRADEREXImprtntYrSlctClose.Text = "Close"
        Me.DRADEREXImprtntYrSlctClose.UseVisualStyleBackColor = False
        '
        'YrsNmrYouthBtnA
        '
        Me.YrsNmrYouthBtnA.AccessibleName = "YrsNmrYouthBtnA.Text"
        Me.YrsNmrYouthBtnA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrYouthBtnA.AutoSize = True
        Me.YrsNmrYouthBtnA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrYouthBtnA.BackColor = System.Drawing.Color.White
        Me.YrsNmrYouthBtnA.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrYouthBtnA.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrYouthBtnA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrYouthBtnA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrYouthBtnA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrYouthBtnA.Location = New System.Drawing.Point(3, 44)
        Me.YrsNmrYouthBtnA.Name = "YrsNmrYouthBtnA"
        Me.YrsNmrYouthBtnA.Size = New System.Drawing.Size(103, 24)
        Me.YrsNmrYouthBtnA.TabIndex = 0
        Me.YrsNmrYouthBtnA.Text = "Birth thru 9 years"
        Me.YrsNmrYouthBtnA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrYouthBtnA.UseCompatibleTextRendering = True
        Me.YrsNmrYouthBtnA.UseVisualStyleBackColor = False
        '
        'YrsNmrYouthBtnB
        '
        Me.YrsNmrYouthBtnB.AccessibleName = "YrsNmrYouthBtnB"
        Me.YrsNmrYouthBtnB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrYouthBtnB.AutoSize = True
        Me.YrsNmrYouthBtnB.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrYouthBtnB.BackColor = System.Drawing.Color.White
        Me.YrsNmrYouthBtnB.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrYouthBtnB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrYouthBtnB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrYouthBtnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrYouthBtnB.Location = New System.Drawing.Point(132, 45)
        Me.YrsNmrYouthBtnB.Name = "YrsNmrYouthBtnB"
        Me.YrsNmrYouthBtnB.Size = New System.Drawing.Size(102, 23)
        Me.YrsNmrYouthBtnB.TabIndex = 1
        Me.YrsNmrYouthBtnB.Text = "9 thru 18 years"
        Me.YrsNmrYouthBtnB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrYouthBtnB.UseVisualStyleBackColor = False
        '
        'YrsNmrYouthBtnC
        '
        Me.YrsNmrYouthBtnC.AccessibleName = "YrsNmrYouthBtnC"
        Me.YrsNmrYouthBtnC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrYouthBtnC.AutoSize = True
        Me.YrsNmrYouthBtnC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrYouthBtnC.BackColor = System.Drawing.Color.White
        Me.YrsNmrYouthBtnC.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrYouthBtnC.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrYouthBtnC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrYouthBtnC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrYouthBtnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrYouthBtnC.Location = New System.Drawing.Point(3, 74)
        Me.YrsNmrYouthBtnC.Name = "YrsNmrYouthBtnC"
        Me.YrsNmrYouthBtnC.Size = New System.Drawing.Size(109, 23)
        Me.YrsNmrYouthBtnC.TabIndex = 2
        Me.YrsNmrYouthBtnC.Text = "18 thru 27 years"
        Me.YrsNmrYouthBtnC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrYouthBtnC.UseVisualStyleBackColor = False
        '
        'YrsNmrMidBtnA
        '
        Me.YrsNmrMidBtnA.AccessibleName = "YrsNmrMidBtnA"
        Me.YrsNmrMidBtnA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrMidBtnA.AutoSize = True
        Me.YrsNmrMidBtnA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrMidBtnA.BackColor = System.Drawing.Color.White
        Me.YrsNmrMidBtnA.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrMidBtnA.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrMidBtnA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrMidBtnA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrMidBtnA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrMidBtnA.Location = New System.Drawing.Point(132, 74)
        Me.YrsNmrMidBtnA.Name = "YrsNmrMidBtnA"
        Me.YrsNmrMidBtnA.Size = New System.Drawing.Size(109, 23)
        Me.YrsNmrMidBtnA.TabIndex = 3
        Me.YrsNmrMidBtnA.Text = "27 thru 36 years"
        Me.YrsNmrMidBtnA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrMidBtnA.UseVisualStyleBackColor = False
        '
        'YrsNmrMidBtnB
        '
        Me.YrsNmrMidBtnB.AccessibleName = "YrsNmrMidBtnB.Text"
        Me.YrsNmrMidBtnB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrMidBtnB.AutoSize = True
        Me.YrsNmrMidBtnB.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrMidBtnB.BackColor = System.Drawing.Color.White
        Me.YrsNmrMidBtnB.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrMidBtnB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrMidBtnB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrMidBtnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrMidBtnB.Location = New System.Drawing.Point(3, 104)
        Me.YrsNmrMidBtnB.Name = "YrsNmrMidBtnB"
        Me.YrsNmrMidBtnB.Size = New System.Drawing.Size(109, 23)
        Me.YrsNmrMidBtnB.TabIndex = 4
        Me.YrsNmrMidBtnB.Text = "36 thru 45 years"
        Me.YrsNmrMidBtnB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrMidBtnB.UseVisualStyleBackColor = False
        '
        'YrsNmrMidBtnC
        '
        Me.YrsNmrMidBtnC.AccessibleName = "YrsNmrMidBtnC.Text"
        Me.YrsNmrMidBtnC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrMidBtnC.AutoSize = True
        Me.YrsNmrMidBtnC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrMidBtnC.BackColor = System.Drawing.Color.White
        Me.YrsNmrMidBtnC.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrMidBtnC.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrMidBtnC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrMidBtnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrMidBtnC.Location = New System.Drawing.Point(132, 103)
        Me.YrsNmrMidBtnC.Name = "YrsNmrMidBtnC"
        Me.YrsNmrMidBtnC.Size = New System.Drawing.Size(99, 24)
        Me.YrsNmrMidBtnC.TabIndex = 5
        Me.YrsNmrMidBtnC.Text = "45 thru 54 years"
        Me.YrsNmrMidBtnC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrMidBtnC.UseCompatibleTextRendering = True
        Me.YrsNmrMidBtnC.UseVisualStyleBackColor = False
        '
        'YrsNmrEldrBtnA
        '
        Me.YrsNmrEldrBtnA.AccessibleName = "YrsNmrEldrBtnA.Text"
        Me.YrsNmrEldrBtnA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrEldrBtnA.AutoSize = True
        Me.YrsNmrEldrBtnA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrEldrBtnA.BackColor = System.Drawing.Color.White
        Me.YrsNmrEldrBtnA.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrEldrBtnA.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrEldrBtnA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrEldrBtnA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrEldrBtnA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrEldrBtnA.Location = New System.Drawing.Point(3, 133)
        Me.YrsNmrEldrBtnA.Name = "YrsNmrEldrBtnA"
        Me.YrsNmrEldrBtnA.Size = New System.Drawing.Size(109, 23)
        Me.YrsNmrEldrBtnA.TabIndex = 6
        Me.YrsNmrEldrBtnA.Text = "54 thru 63 years"
        Me.YrsNmrEldrBtnA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrEldrBtnA.UseVisualStyleBackColor = False
        '
        'YrsNmrEldrBtnB
        '
        Me.YrsNmrEldrBtnB.AccessibleName = "YrsNmrEldrBtnB.Text"
        Me.YrsNmrEldrBtnB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrEldrBtnB.AutoSize = True
        Me.YrsNmrEldrBtnB.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrEldrBtnB.BackColor = System.Drawing.Color.White
        Me.YrsNmrEldrBtnB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.YrsNmrEldrBtnB.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrEldrBtnB.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrEldrBtnB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrEldrBtnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrEldrBtnB.Location = New System.Drawing.Point(132, 133)
        Me.YrsNmrEldrBtnB.Name = "YrsNmrEldrBtnB"
        Me.YrsNmrEldrBtnB.Size = New System.Drawing.Size(99, 24)
        Me.YrsNmrEldrBtnB.TabIndex = 7
        Me.YrsNmrEldrBtnB.Text = "63 thru 72 years"
        Me.YrsNmrEldrBtnB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrEldrBtnB.UseCompatibleTextRendering = True
        Me.YrsNmrEldrBtnB.UseVisualStyleBackColor = False
        '
        'YrsNmrEldrBtnC
        '
        Me.YrsNmrEldrBtnC.AccessibleName = "YrsNmrEldrBtnC.Text"
        Me.YrsNmrEldrBtnC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrEldrBtnC.AutoSize = True
        Me.YrsNmrEldrBtnC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrEldrBtnC.BackColor = System.Drawing.Color.White
        Me.YrsNmrEldrBtnC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.YrsNmrEldrBtnC.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrEldrBtnC.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrEldrBtnC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrEldrBtnC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrEldrBtnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrEldrBtnC.Location = New System.Drawing.Point(3, 163)
        Me.YrsNmrEldrBtnC.Name = "YrsNmrEldrBtnC"
        Me.YrsNmrEldrBtnC.Size = New System.Drawing.Size(109, 23)
        Me.YrsNmrEldrBtnC.TabIndex = 8
        Me.YrsNmrEldrBtnC.Text = "72 thru 81 years"
        Me.YrsNmrEldrBtnC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrEldrBtnC.UseVisualStyleBackColor = False
        '
        'YrsNmrOvrEldrA
        '
        Me.YrsNmrOvrEldrA.AccessibleName = "YrsNmrOvrEldrA.Text"
        Me.YrsNmrOvrEldrA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.YrsNmrOvrEldrA.AutoSize = True
        Me.YrsNmrOvrEldrA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.YrsNmrOvrEldrA.BackColor = System.Drawing.Color.White
        Me.YrsNmrOvrEldrA.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YrsNmrOvrEldrA.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.YrsNmrOvrEldrA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsNmrOvrEldrA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.YrsNmrOvrEldrA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsNmrOvrEldrA.Location = New System.Drawing.Point(132, 163)
        Me.YrsNmrOvrEldrA.Name = "YrsNmrOvrEldrA"
        Me.YrsNmrOvrEldrA.Size = New System.Drawing.Size(109, 23)
        Me.YrsNmrOvrEldrA.TabIndex = 9
        Me.YrsNmrOvrEldrA.Text = "81 thru 90 years"
        Me.YrsNmrOvrEldrA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.YrsNmrOvrEldrA.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AccessibleName = "SelectYrsForText"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "For: "
        '
        'SelectYrsName
        '
        Me.SelectYrsName.AccessibleName = "SelectYrsName.Text"
        Me.SelectYrsName.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.SelectYrsName.AutoSize = True
        Me.SelectYrsName.Location = New System.Drawing.Point(46, 9)
        Me.SelectYrsName.Name = "SelectYrsName"
        Me.SelectYrsName.Size = New System.Drawing.Size(35, 13)
        Me.SelectYrsName.TabIndex = 17
        Me.SelectYrsName.Text = "Name"
        '
        'DRADEREXImprtntYrSelect
        '
        Me.AccessibleName = "DRADEREXImprtntYrSelect"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREXImprtntYrSlctClose
        Me.ClientSize = New System.Drawing.Size(264, 218)
        Me.Controls.Add(Me.SelectYrsName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DRADEREXImprtntYrSlctClose)
        Me.Controls.Add(SelctYrsLbl)
        Me.Controls.Add(Me.YrsNmrOvrEldrA)
        Me.Controls.Add(Me.YrsNmrEldrBtnC)
        Me.Controls.Add(Me.YrsNmrEldrBtnB)
        Me.Controls.Add(Me.YrsNmrEldrBtnA)
        Me.Controls.Add(Me.YrsNmrMidBtnC)
        Me.Controls.Add(Me.YrsNmrMidBtnB)
        Me.Controls.Add(Me.YrsNmrMidBtnA)
        Me.Controls.Add(Me.YrsNmrYouthBtnC)
        Me.Controls.Add(Me.YrsNmrYouthBtnB)
        Me.Controls.Add(Me.YrsNmrYouthBtnA)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MaximizeBox = False
        Me.Name = "DRADEREXImprtntYrSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select years"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents YrsNmrYouthBtnA As System.Windows.Forms.Button
    Protected WithEvents YrsNmrYouthBtnB As System.Windows.Forms.Button
    Protected WithEvents YrsNmrYouthBtnC As System.Windows.Forms.Button
    Protected WithEvents YrsNmrMidBtnA As System.Windows.Forms.Button
    Protected WithEvents YrsNmrMidBtnB As System.Windows.Forms.Button
    Protected WithEvents YrsNmrMidBtnC As System.Windows.Forms.Button
    Protected WithEvents YrsNmrEldrBtnA As System.Windows.Forms.Button
    Protected WithEvents YrsNmrEldrBtnB As System.Windows.Forms.Button
    Protected WithEvents YrsNmrEldrBtnC As System.Windows.Forms.Button
    Protected WithEvents YrsNmrOvrEldrA As System.Windows.Forms.Button
    Friend WithEvents DRADEREXImprtntYrSlctClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SelectYrsName As System.Windows.Forms.Label
End Class
