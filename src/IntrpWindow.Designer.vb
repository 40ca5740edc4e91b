<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IntrpWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IntrpWindow))
        Me.IntrpBoxText = New System.Windows.Forms.TextBox()
        Me.FrstNameBox = New System.Windows.Forms.TextBox()
        Me.IntrpWindowClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'IntrpBoxText
        '
        Me.IntrpBoxText.AcceptsReturn = True
        Me.IntrpBoxText.AccessibleName = "IntrpBoxTextDRADEREX_NmrMain.IntrpBoxText.Text"
        Me.IntrpBoxText.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IntrpBoxText.BackColor = System.Drawing.Color.SeaShell
        Me.IntrpBoxText.CausesValidation = False
        Me.IntrpBoxText.Location = New System.Drawing.Point(9, 33)
        Me.IntrpBoxText.MaxLength = 1767
        Me.IntrpBoxText.Multiline = True
        Me.IntrpBoxText.Name = "IntrpBoxText"
        Me.IntrpBoxText.ReadOnly = True
        Me.IntrpBoxText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.IntrpBoxText.ShortcutsEnabled = False
        Me.IntrpBoxText.Size = New System.Drawing.Size(435, 179)
        Me.IntrpBoxText.TabIndex = 1
        Me.IntrpBoxText.TabStop = False
        Me.IntrpBoxText.Text = "Intrp Box Text"
        '
        'FrstNameBox
        '
        Me.FrstNameBox.AccessibleName = "FrstNameBox.Text"
        Me.FrstNameBox.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.FrstNameBox.BackColor = System.Drawing.Color.White
        Me.FrstNameBox.HideSelection = False
        Me.FrstNameBox.Location = New System.Drawing.Point(12, 7)
        Me.FrstNameBox.MaxLength = 15
        Me.FrstNameBox.Name = "FrstNameBox"
        Me.FrstNameBox.ReadOnly = True
        Me.FrstNameBox.Size = New System.Drawing.Size(323, 20)
        Me.FrstNameBox.TabIndex = 0
        Me.FrstNameBox.TabStop = False
        '
        'IntrpWindowClose
        '
        Me.IntrpWindowClose.AccessibleName = "IntrpWindowClose"
        Me.IntrpWindowClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.IntrpWindowClose.BackColor = System.Drawing.Color.White
        Me.IntrpWindowClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.IntrpWindowClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntrpWindowClose.ForeColor = System.Drawing.Color.Red
        Me.IntrpWindowClose.Location = New System.Drawing.Point(369, 218)
        Me.IntrpWindowClose.Name = "IntrpWindowClose"
        Me.IntrpWindowClose.Size = New System.Drawing.Size(75, 23)
        Me.IntrpWindowClose.TabIndex = 2
        Me.IntrpWindowClose.Text = "Close"
        Me.IntrpWindowClose.UseVisualStyleBackColor = False
        '
        'IntrpWindow
        '
        Me.AcceptButton = Me.IntrpWindowClose
        Me.AccessibleName = "IntrpWindow"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.CancelButton = Me.IntrpWindowClose
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(455, 244)
        Me.Controls.Add(Me.IntrpWindowClose)
        Me.Controls.Add(Me.FrstNameBox)
        Me.Controls.Add(Me.IntrpBoxText)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IntrpWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Interpretation Window for:"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected WithEvents IntrpWindowClose As Button
    Protected Friend WithEvents FrstNameBox As TextBox
    Protected Friend WithEvents IntrpBoxText As TextBox
End Class
