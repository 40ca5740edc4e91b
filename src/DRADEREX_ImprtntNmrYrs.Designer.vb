<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_ImprtntNmrYrs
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
        Me.ImprtntYrsBtnA = New System.Windows.Forms.Button()
        Me.ImprtntYrsBtnB = New System.Windows.Forms.Button()
        Me.ImprtntYrsBtnC = New System.Windows.Forms.Button()
        Me.ImprtntYrsBtnD = New System.Windows.Forms.Button()
        Me.ImprtntYrsBtnE = New System.Windows.Forms.Button()
        Me.CloseYrsBtn = New System.Windows.Forms.Button()
        Me.YearsLabel = New System.Windows.Forms.Label()
        Me.YearsNumbers = New System.Windows.Forms.Label()
        Me.YrsForLbl = New System.Windows.Forms.Label()
        Me.NmeLabel = New System.Windows.Forms.Label()
        Me.ImprtntYrsNmbrA = New System.Windows.Forms.Button()
        Me.ImprtntYrsNmbrB = New System.Windows.Forms.Button()
        Me.ImprtntYrsNmbrC = New System.Windows.Forms.Button()
        Me.ImprtntYrsNmrC = New System.Windows.Forms.Button()
        Me.ImprtntYrsNmbrD = New System.Windows.Forms.Button()
        Me.ImprtntYrsNmbrE = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ImprtntYrsBtnA
        '
        Me.ImprtntYrsBtnA.AccessibleName = "ImprtntYrsBtnA.Text"
        Me.ImprtntYrsBtnA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsBtnA.BackColor = System.Drawing.Color.White
        Me.ImprtntYrsBtnA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImprtntYrsBtnA.Location = New System.Drawing.Point(12, 47)
        Me.ImprtntYrsBtnA.Name = "ImprtntYrsBtnA"
        Me.ImprtntYrsBtnA.Size = New System.Drawing.Size(75, 23)
        Me.ImprtntYrsBtnA.TabIndex = 16
        Me.ImprtntYrsBtnA.UseVisualStyleBackColor = False
        '
        'ImprtntYrsBtnB
        '
        Me.ImprtntYrsBtnB.AccessibleName = "ImprtntYrsBtnB"
        Me.ImprtntYrsBtnB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsBtnB.BackColor = System.Drawing.Color.White
        Me.ImprtntYrsBtnB.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImprtntYrsBtnB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImprtntYrsBtnB.Location = New System.Drawing.Point(12, 76)
        Me.ImprtntYrsBtnB.Name = "ImprtntYrsBtnB"
        Me.ImprtntYrsBtnB.Size = New System.Drawing.Size(75, 23)
        Me.ImprtntYrsBtnB.TabIndex = 17
        Me.ImprtntYrsBtnB.Text = "Button2"
        Me.ImprtntYrsBtnB.UseVisualStyleBackColor = False
        '
        'ImprtntYrsBtnC
        '
        Me.ImprtntYrsBtnC.AccessibleName = "ImprtntYrsBtnC"
        Me.ImprtntYrsBtnC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsBtnC.BackColor = System.Drawing.Color.White
        Me.ImprtntYrsBtnC.Location = New System.Drawing.Point(12, 105)
        Me.ImprtntYrsBtnC.Name = "ImprtntYrsBtnC"
        Me.ImprtntYrsBtnC.Size = New System.Drawing.Size(75, 23)
        Me.ImprtntYrsBtnC.TabIndex = 18
        Me.ImprtntYrsBtnC.Text = "Button3"
        Me.ImprtntYrsBtnC.UseVisualStyleBackColor = False
        '
        'ImprtntYrsBtnD
        '
        Me.ImprtntYrsBtnD.AccessibleName = "ImprtntYrsBtnD.Text"
        Me.ImprtntYrsBtnD.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsBtnD.BackColor = System.Drawing.Color.White
        Me.ImprtntYrsBtnD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImprtntYrsBtnD.Location = New System.Drawing.Point(12, 132)
        Me.ImprtntYrsBtnD.Name = "ImprtntYrsBtnD"
        Me.ImprtntYrsBtnD.Size = New System.Drawing.Size(75, 23)
        Me.ImprtntYrsBtnD.TabIndex = 19
        Me.ImprtntYrsBtnD.Text = "Button4"
        Me.ImprtntYrsBtnD.UseVisualStyleBackColor = False
        '
        'ImprtntYrsBtnE
        '
        Me.ImprtntYrsBtnE.AccessibleName = "ImprtntYrsBtnE"
        Me.ImprtntYrsBtnE.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsBtnE.AutoSize = True
        Me.ImprtntYrsBtnE.BackColor = System.Drawing.Color.White
        Me.ImprtntYrsBtnE.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImprtntYrsBtnE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ImprtntYrsBtnE.Location = New System.Drawing.Point(12, 161)
        Me.ImprtntYrsBtnE.Name = "ImprtntYrsBtnE"
        Me.ImprtntYrsBtnE.Size = New System.Drawing.Size(75, 23)
        Me.ImprtntYrsBtnE.TabIndex = 20
        Me.ImprtntYrsBtnE.Text = "Button5"
        Me.ImprtntYrsBtnE.UseVisualStyleBackColor = False
        '
        'CloseYrsBtn
        '
        Me.CloseYrsBtn.AccessibleName = "CloseYrsBtn"
        Me.CloseYrsBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CloseYrsBtn.BackColor = System.Drawing.Color.White
        Me.CloseYrsBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseYrsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseYrsBtn.ForeColor = System.Drawing.Color.Red
        Me.CloseYrsBtn.Location = New System.Drawing.Point(87, 190)
        Me.CloseYrsBtn.Name = "CloseYrsBtn"
        Me.CloseYrsBtn.Size = New System.Drawing.Size(75, 23)
        Me.CloseYrsBtn.TabIndex = 5
        Me.CloseYrsBtn.Text = "Close"
        Me.CloseYrsBtn.UseVisualStyleBackColor = False
        '
        'YearsLabel
        '
        Me.YearsLabel.AccessibleName = "YearsLabel"
        Me.YearsLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.YearsLabel.AutoSize = True
        Me.YearsLabel.Location = New System.Drawing.Point(30, 31)
        Me.YearsLabel.Name = "YearsLabel"
        Me.YearsLabel.Size = New System.Drawing.Size(34, 13)
        Me.YearsLabel.TabIndex = 11
        Me.YearsLabel.Text = "Years"
        '
        'YearsNumbers
        '
        Me.YearsNumbers.AccessibleName = "YearsNumbers"
        Me.YearsNumbers.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.YearsNumbers.AutoSize = True
        Me.YearsNumbers.Location = New System.Drawing.Point(93, 31)
        Me.YearsNumbers.Name = "YearsNumbers"
        Me.YearsNumbers.Size = New System.Drawing.Size(79, 13)
        Me.YearsNumbers.TabIndex = 12
        Me.YearsNumbers.Text = "Years Numbers"
        '
        'YrsForLbl
        '
        Me.YrsForLbl.AccessibleName = "YrsForLbl"
        Me.YrsForLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.YrsForLbl.AutoSize = True
        Me.YrsForLbl.Location = New System.Drawing.Point(15, 9)
        Me.YrsForLbl.Name = "YrsForLbl"
        Me.YrsForLbl.Size = New System.Drawing.Size(25, 13)
        Me.YrsForLbl.TabIndex = 13
        Me.YrsForLbl.Text = "For:"
        '
        'NmeLabel
        '
        Me.NmeLabel.AccessibleName = "NmeLabel.Text"
        Me.NmeLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.NmeLabel.AutoSize = True
        Me.NmeLabel.BackColor = System.Drawing.Color.White
        Me.NmeLabel.Location = New System.Drawing.Point(48, 9)
        Me.NmeLabel.Name = "NmeLabel"
        Me.NmeLabel.Size = New System.Drawing.Size(39, 13)
        Me.NmeLabel.TabIndex = 14
        Me.NmeLabel.Text = "Label8"
        '
        'ImprtntYrsNmbrA
        '
        Me.ImprtntYrsNmbrA.AccessibleName = "ImprtntYrsNmbrA.Text"
        Me.ImprtntYrsNmbrA.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsNmbrA.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ImprtntYrsNmbrA.Location = New System.Drawing.Point(96, 47)
        Me.ImprtntYrsNmbrA.Name = "ImprtntYrsNmbrA"
        Me.ImprtntYrsNmbrA.Size = New System.Drawing.Size(39, 23)
        Me.ImprtntYrsNmbrA.TabIndex = 0
        Me.ImprtntYrsNmbrA.Text = "YrsNmbrA"
        Me.ImprtntYrsNmbrA.UseVisualStyleBackColor = False
        '
        'ImprtntYrsNmbrB
        '
        Me.ImprtntYrsNmbrB.AccessibleName = "ImprtntYrsNmbrB.Text"
        Me.ImprtntYrsNmbrB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsNmbrB.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ImprtntYrsNmbrB.Location = New System.Drawing.Point(96, 76)
        Me.ImprtntYrsNmbrB.Name = "ImprtntYrsNmbrB"
        Me.ImprtntYrsNmbrB.Size = New System.Drawing.Size(39, 23)
        Me.ImprtntYrsNmbrB.TabIndex = 1
        Me.ImprtntYrsNmbrB.Text = "YrsNmbrB"
        Me.ImprtntYrsNmbrB.UseVisualStyleBackColor = False
        '
        'ImprtntYrsNmbrC
        '
        Me.ImprtntYrsNmbrC.AccessibleName = "ImprtntYrsNmbrC.Text"
        Me.ImprtntYrsNmbrC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsNmbrC.Location = New System.Drawing.Point(96, 105)
        Me.ImprtntYrsNmbrC.Name = "ImprtntYrsNmbrC"
        Me.ImprtntYrsNmbrC.Size = New System.Drawing.Size(39, 23)
        Me.ImprtntYrsNmbrC.TabIndex = 17
        Me.ImprtntYrsNmbrC.Text = "YrsNmbrC"
        Me.ImprtntYrsNmbrC.UseVisualStyleBackColor = True
        '
        'ImprtntYrsNmrC
        '
        Me.ImprtntYrsNmrC.AccessibleName = "ImprtntYrsNmbrC.Text"
        Me.ImprtntYrsNmrC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsNmrC.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ImprtntYrsNmrC.Location = New System.Drawing.Point(96, 105)
        Me.ImprtntYrsNmrC.Name = "ImprtntYrsNmrC"
        Me.ImprtntYrsNmrC.Size = New System.Drawing.Size(39, 23)
        Me.ImprtntYrsNmrC.TabIndex = 2
        Me.ImprtntYrsNmrC.Text = "YrsNmbrC"
        Me.ImprtntYrsNmrC.UseVisualStyleBackColor = False
        '
        'ImprtntYrsNmbrD
        '
        Me.ImprtntYrsNmbrD.AccessibleName = "ImprtntYrsNmbrD.Text"
        Me.ImprtntYrsNmbrD.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsNmbrD.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ImprtntYrsNmbrD.Location = New System.Drawing.Point(96, 134)
        Me.ImprtntYrsNmbrD.Name = "ImprtntYrsNmbrD"
        Me.ImprtntYrsNmbrD.Size = New System.Drawing.Size(39, 23)
        Me.ImprtntYrsNmbrD.TabIndex = 3
        Me.ImprtntYrsNmbrD.Text = "YrsNmbrD"
        Me.ImprtntYrsNmbrD.UseVisualStyleBackColor = False
        '
        'ImprtntYrsNmbrE
        '
        Me.ImprtntYrsNmbrE.AccessibleName = "ImprtntYrsNmbrE.Text"
        Me.ImprtntYrsNmbrE.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ImprtntYrsNmbrE.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ImprtntYrsNmbrE.Location = New System.Drawing.Point(96, 161)
        Me.ImprtntYrsNmbrE.Name = "ImprtntYrsNmbrE"
        Me.ImprtntYrsNmbrE.Size = New System.Drawing.Size(39, 23)
        Me.ImprtntYrsNmbrE.TabIndex = 4
        Me.ImprtntYrsNmbrE.Text = "YrsNmbrE"
        Me.ImprtntYrsNmbrE.UseVisualStyleBackColor = False
        '
        'DRADEREX_ImprtntNmrYrs
        '
        Me.AccessibleName = "DRADEREX_ImprtntNmrYrs"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.CloseYrsBtn
        Me.ClientSize = New System.Drawing.Size(226, 217)
        Me.Controls.Add(Me.ImprtntYrsNmbrE)
        Me.Controls.Add(Me.ImprtntYrsNmbrD)
        Me.Controls.Add(Me.ImprtntYrsNmrC)
        Me.Controls.Add(Me.ImprtntYrsNmbrC)
        Me.Controls.Add(Me.ImprtntYrsNmbrB)
        Me.Controls.Add(Me.ImprtntYrsNmbrA)
        Me.Controls.Add(Me.NmeLabel)
        Me.Controls.Add(Me.YrsForLbl)
        Me.Controls.Add(Me.YearsNumbers)
        Me.Controls.Add(Me.YearsLabel)
        Me.Controls.Add(Me.CloseYrsBtn)
        Me.Controls.Add(Me.ImprtntYrsBtnE)
        Me.Controls.Add(Me.ImprtntYrsBtnD)
        Me.Controls.Add(Me.ImprtntYrsBtnC)
        Me.Controls.Add(Me.ImprtntYrsBtnB)
        Me.Controls.Add(Me.ImprtntYrsBtnA)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_ImprtntNmrYrs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Important years"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents YrsForLbl As System.Windows.Forms.Label
    Protected Friend WithEvents NmeLabel As System.Windows.Forms.Label
    Protected Friend WithEvents ImprtntYrsBtnA As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsBtnB As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsBtnD As System.Windows.Forms.Button
    Protected WithEvents CloseYrsBtn As System.Windows.Forms.Button
    Protected WithEvents YearsLabel As System.Windows.Forms.Label
    Protected WithEvents YearsNumbers As System.Windows.Forms.Label
    Protected Friend WithEvents ImprtntYrsBtnC As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsBtnE As System.Windows.Forms.Button
    Protected WithEvents ImprtntYrsNmbrC As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsNmbrA As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsNmbrB As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsNmbrD As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsNmbrE As System.Windows.Forms.Button
    Protected Friend WithEvents ImprtntYrsNmrC As System.Windows.Forms.Button
End Class
