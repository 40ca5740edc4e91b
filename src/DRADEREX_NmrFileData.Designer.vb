<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrFileData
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
        Dim ClientNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrFileData))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.VelraLinLink = New System.Windows.Forms.LinkLabel()
        Me.DRADEREX_NmrNamesList = New System.Windows.Forms.ComboBox()
        Me.AstroMailTo = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrFileData_Cncl = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrFileData_OK = New System.Windows.Forms.Button()
        ClientNameLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ClientNameLabel
        '
        ClientNameLabel.AutoSize = True
        ClientNameLabel.CausesValidation = False
        ClientNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClientNameLabel.ForeColor = System.Drawing.Color.Blue
        ClientNameLabel.Location = New System.Drawing.Point(57, -1)
        ClientNameLabel.Name = "ClientNameLabel"
        ClientNameLabel.Size = New System.Drawing.Size(111, 13)
        ClientNameLabel.TabIndex = 34
        ClientNameLabel.Text = "Choose name from file"
        ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox1.Location = New System.Drawing.Point(71, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(139, 20)
        Me.TextBox1.TabIndex = 35
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "comments@sample-readings.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VelraLinLink
        '
        Me.VelraLinLink.AccessibleName = "VelraLinLink"
        Me.VelraLinLink.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.VelraLinLink.AutoEllipsis = True
        Me.VelraLinLink.AutoSize = True
        Me.VelraLinLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelraLinLink.Location = New System.Drawing.Point(15, 59)
        Me.VelraLinLink.Name = "VelraLinLink"
        Me.VelraLinLink.Size = New System.Drawing.Size(204, 13)
        Me.VelraLinLink.TabIndex = 32
        Me.VelraLinLink.TabStop = True
        Me.VelraLinLink.Text = "http://www.sample-readings.example"
        Me.VelraLinLink.UseMnemonic = False
        '
        'DRADEREX_NmrNamesList
        '
        Me.DRADEREX_NmrNamesList.AccessibleName = "DRADEREX_NmrNamesList.Text=BiosNamesList.SelectedItem"
        Me.DRADEREX_NmrNamesList.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.DRADEREX_NmrNamesList.AllowDrop = True
        Me.DRADEREX_NmrNamesList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_NmrNamesList.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrNamesList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DRADEREX_NmrNamesList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_NmrNamesList.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_NmrNamesList.Location = New System.Drawing.Point(7, 15)
        Me.DRADEREX_NmrNamesList.MaxDropDownItems = 10
        Me.DRADEREX_NmrNamesList.MaxLength = 50
        Me.DRADEREX_NmrNamesList.Name = "DRADEREX_NmrNamesList"
        Me.DRADEREX_NmrNamesList.Size = New System.Drawing.Size(212, 21)
        Me.DRADEREX_NmrNamesList.Sorted = True
        Me.DRADEREX_NmrNamesList.TabIndex = 1
        '
        'AstroMailTo
        '
        Me.AstroMailTo.AutoSize = True
        Me.AstroMailTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AstroMailTo.Location = New System.Drawing.Point(8, 39)
        Me.AstroMailTo.Name = "AstroMailTo"
        Me.AstroMailTo.Size = New System.Drawing.Size(77, 13)
        Me.AstroMailTo.TabIndex = 33
        Me.AstroMailTo.Text = "Comments to:  "
        '
        'DRADEREX_NmrFileData_Cncl
        '
        Me.DRADEREX_NmrFileData_Cncl.AccessibleName = "DRADEREX_NmrFileData_Cncl"
        Me.DRADEREX_NmrFileData_Cncl.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrFileData_Cncl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_NmrFileData_Cncl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrFileData_Cncl.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrFileData_Cncl.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_NmrFileData_Cncl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrFileData_Cncl.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_NmrFileData_Cncl.Location = New System.Drawing.Point(143, 75)
        Me.DRADEREX_NmrFileData_Cncl.Name = "DRADEREX_NmrFileData_Cncl"
        Me.DRADEREX_NmrFileData_Cncl.Size = New System.Drawing.Size(67, 23)
        Me.DRADEREX_NmrFileData_Cncl.TabIndex = 31
        Me.DRADEREX_NmrFileData_Cncl.Text = "Cancel"
        Me.DRADEREX_NmrFileData_Cncl.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrFileData_OK
        '
        Me.DRADEREX_NmrFileData_OK.AccessibleName = "DRADEREX_NmrFileData_OK"
        Me.DRADEREX_NmrFileData_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrFileData_OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_NmrFileData_OK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NmrFileData_OK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrFileData_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NmrFileData_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NmrFileData_OK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrFileData_OK.Location = New System.Drawing.Point(11, 75)
        Me.DRADEREX_NmrFileData_OK.Name = "DRADEREX_NmrFileData_OK"
        Me.DRADEREX_NmrFileData_OK.Size = New System.Drawing.Size(67, 23)
        Me.DRADEREX_NmrFileData_OK.TabIndex = 30
        Me.DRADEREX_NmrFileData_OK.Text = "OK"
        Me.DRADEREX_NmrFileData_OK.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrFileData
        '
        Me.AccessibleDescription = "DRADEREX_NmrFileData"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_NmrFileData_Cncl
        Me.ClientSize = New System.Drawing.Size(223, 98)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.VelraLinLink)
        Me.Controls.Add(Me.DRADEREX_NmrNamesList)
        Me.Controls.Add(Me.AstroMailTo)
        Me.Controls.Add(Me.DRADEREX_NmrFileData_Cncl)
        Me.Controls.Add(Me.DRADEREX_NmrFileData_OK)
        Me.Controls.Add(ClientNameLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DRADEREX_NmrFileData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected WithEvents VelraLinLink As System.Windows.Forms.LinkLabel
    Protected Friend WithEvents DRADEREX_NmrNamesList As System.Windows.Forms.ComboBox
    Protected WithEvents AstroMailTo As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_NmrFileData_Cncl As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_NmrFileData_OK As System.Windows.Forms.Button

End Class
