<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrMain))
        Me.BiosNameFrom = New System.Windows.Forms.TextBox()
        Me.DRADEREX_NmrChooseTitle = New System.Windows.Forms.TextBox()
        Me.DRADEREX_NmrFileNmesBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrStartCancel = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrAbout = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrNewNmeBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BiosNameFrom
        '
        Me.BiosNameFrom.AccessibleName = "BiosNameFrom.Text"
        Me.BiosNameFrom.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.BiosNameFrom.BackColor = System.Drawing.Color.NavajoWhite
        Me.BiosNameFrom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BiosNameFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosNameFrom.Location = New System.Drawing.Point(35, 20)
        Me.BiosNameFrom.Name = "BiosNameFrom"
        Me.BiosNameFrom.ReadOnly = True
        Me.BiosNameFrom.Size = New System.Drawing.Size(118, 13)
        Me.BiosNameFrom.TabIndex = 28
        Me.BiosNameFrom.TabStop = False
        Me.BiosNameFrom.Text = "Enter a birthname"
        Me.BiosNameFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_NmrChooseTitle
        '
        Me.DRADEREX_NmrChooseTitle.AccessibleName = "DRADEREX_NmrChooseTitle"
        Me.DRADEREX_NmrChooseTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_NmrChooseTitle.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_NmrChooseTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_NmrChooseTitle.CausesValidation = False
        Me.DRADEREX_NmrChooseTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrChooseTitle.ForeColor = System.Drawing.Color.Purple
        Me.DRADEREX_NmrChooseTitle.Location = New System.Drawing.Point(25, 1)
        Me.DRADEREX_NmrChooseTitle.MaxLength = 14
        Me.DRADEREX_NmrChooseTitle.Name = "DRADEREX_NmrChooseTitle"
        Me.DRADEREX_NmrChooseTitle.Size = New System.Drawing.Size(137, 13)
        Me.DRADEREX_NmrChooseTitle.TabIndex = 27
        Me.DRADEREX_NmrChooseTitle.TabStop = False
        Me.DRADEREX_NmrChooseTitle.Text = "GalsaNex"
        Me.DRADEREX_NmrChooseTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_NmrChooseTitle.WordWrap = False
        '
        'DRADEREX_NmrFileNmesBtn
        '
        Me.DRADEREX_NmrFileNmesBtn.AccessibleDescription = "DRADEREX_NmrFileNmesBtn"
        Me.DRADEREX_NmrFileNmesBtn.AccessibleName = "DRADEREX_NmrFileNmesBtn"
        Me.DRADEREX_NmrFileNmesBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrFileNmesBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrFileNmesBtn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NmrFileNmesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_NmrFileNmesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_NmrFileNmesBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrFileNmesBtn.Location = New System.Drawing.Point(94, 39)
        Me.DRADEREX_NmrFileNmesBtn.Name = "DRADEREX_NmrFileNmesBtn"
        Me.DRADEREX_NmrFileNmesBtn.Size = New System.Drawing.Size(68, 20)
        Me.DRADEREX_NmrFileNmesBtn.TabIndex = 24
        Me.DRADEREX_NmrFileNmesBtn.Text = "File names"
        Me.DRADEREX_NmrFileNmesBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrStartCancel
        '
        Me.DRADEREX_NmrStartCancel.AccessibleName = "DRADEREX_NmrStartCancel"
        Me.DRADEREX_NmrStartCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrStartCancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrStartCancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrStartCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_NmrStartCancel.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrStartCancel.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_NmrStartCancel.Location = New System.Drawing.Point(94, 65)
        Me.DRADEREX_NmrStartCancel.Name = "DRADEREX_NmrStartCancel"
        Me.DRADEREX_NmrStartCancel.Size = New System.Drawing.Size(68, 23)
        Me.DRADEREX_NmrStartCancel.TabIndex = 26
        Me.DRADEREX_NmrStartCancel.Text = "Quit"
        Me.DRADEREX_NmrStartCancel.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrAbout
        '
        Me.DRADEREX_NmrAbout.AccessibleName = "DRADEREX_NmrAbout"
        Me.DRADEREX_NmrAbout.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrAbout.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrAbout.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrAbout.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrAbout.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrAbout.Location = New System.Drawing.Point(12, 65)
        Me.DRADEREX_NmrAbout.Name = "DRADEREX_NmrAbout"
        Me.DRADEREX_NmrAbout.Size = New System.Drawing.Size(65, 23)
        Me.DRADEREX_NmrAbout.TabIndex = 25
        Me.DRADEREX_NmrAbout.Text = "About"
        Me.DRADEREX_NmrAbout.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrNewNmeBtn
        '
        Me.DRADEREX_NmrNewNmeBtn.AccessibleName = "DRADEREX_NmrNewNmeBtn"
        Me.DRADEREX_NmrNewNmeBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrNewNmeBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrNewNmeBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrNewNmeBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_NmrNewNmeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DRADEREX_NmrNewNmeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_NmrNewNmeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_NmrNewNmeBtn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrNewNmeBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrNewNmeBtn.Location = New System.Drawing.Point(12, 39)
        Me.DRADEREX_NmrNewNmeBtn.Name = "DRADEREX_NmrNewNmeBtn"
        Me.DRADEREX_NmrNewNmeBtn.Size = New System.Drawing.Size(65, 20)
        Me.DRADEREX_NmrNewNmeBtn.TabIndex = 23
        Me.DRADEREX_NmrNewNmeBtn.Text = "Enter name"
        Me.DRADEREX_NmrNewNmeBtn.UseCompatibleTextRendering = True
        Me.DRADEREX_NmrNewNmeBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrMain
        '
        Me.AcceptButton = Me.DRADEREX_NmrNewNmeBtn
        Me.AccessibleName = "DRADEREX_NmrMain"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(176, 97)
        Me.Controls.Add(Me.BiosNameFrom)
        Me.Controls.Add(Me.DRADEREX_NmrChooseTitle)
        Me.Controls.Add(Me.DRADEREX_NmrFileNmesBtn)
        Me.Controls.Add(Me.DRADEREX_NmrStartCancel)
        Me.Controls.Add(Me.DRADEREX_NmrAbout)
        Me.Controls.Add(Me.DRADEREX_NmrNewNmeBtn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DRADEREX_NmrMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected Friend WithEvents BiosNameFrom As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_NmrChooseTitle As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_NmrStartCancel As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_NmrAbout As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_NmrNewNmeBtn As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_NmrFileNmesBtn As System.Windows.Forms.Button

End Class
