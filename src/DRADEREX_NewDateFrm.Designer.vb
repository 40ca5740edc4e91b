<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NewDateFrm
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
        Me.NewDateLabel = New System.Windows.Forms.Label()
        Me.IntrpDatePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.NewDateOK = New System.Windows.Forms.Button()
        Me.NewDateCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'NewDateLabel
        '
        Me.NewDateLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.NewDateLabel.Location = New System.Drawing.Point(12, 9)
        Me.NewDateLabel.Name = "NewDateLabel"
        Me.NewDateLabel.Size = New System.Drawing.Size(200, 20)
        Me.NewDateLabel.TabIndex = 0
        Me.NewDateLabel.Text = "New interpretation date:"
        '
        'IntrpDatePicker2
        '
        Me.IntrpDatePicker2.AccessibleRole = System.Windows.Forms.AccessibleRole.Indicator
        Me.IntrpDatePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.IntrpDatePicker2.Location = New System.Drawing.Point(12, 32)
        Me.IntrpDatePicker2.Name = "IntrpDatePicker2"
        Me.IntrpDatePicker2.Size = New System.Drawing.Size(200, 20)
        Me.IntrpDatePicker2.TabIndex = 1
        '
        'NewDateOK
        '
        Me.NewDateOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NewDateOK.BackColor = System.Drawing.Color.White
        Me.NewDateOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.NewDateOK.ForeColor = System.Drawing.Color.Blue
        Me.NewDateOK.Location = New System.Drawing.Point(12, 64)
        Me.NewDateOK.Name = "NewDateOK"
        Me.NewDateOK.Size = New System.Drawing.Size(75, 23)
        Me.NewDateOK.TabIndex = 2
        Me.NewDateOK.Text = "OK"
        Me.NewDateOK.UseVisualStyleBackColor = False
        '
        'NewDateCancel
        '
        Me.NewDateCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NewDateCancel.BackColor = System.Drawing.Color.White
        Me.NewDateCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.NewDateCancel.ForeColor = System.Drawing.Color.Red
        Me.NewDateCancel.Location = New System.Drawing.Point(137, 64)
        Me.NewDateCancel.Name = "NewDateCancel"
        Me.NewDateCancel.Size = New System.Drawing.Size(75, 23)
        Me.NewDateCancel.TabIndex = 3
        Me.NewDateCancel.Text = "Cancel"
        Me.NewDateCancel.UseVisualStyleBackColor = False
        '
        'DRADEREX_NewDateFrm
        '
        Me.AcceptButton = Me.NewDateOK
        Me.AccessibleName = "DRADEREX_NewDateFrm"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.NewDateCancel
        Me.ClientSize = New System.Drawing.Size(224, 99)
        Me.Controls.Add(Me.NewDateCancel)
        Me.Controls.Add(Me.NewDateOK)
        Me.Controls.Add(Me.IntrpDatePicker2)
        Me.Controls.Add(Me.NewDateLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NewDateFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Date?"
        Me.ResumeLayout(False)

    End Sub

    Protected WithEvents NewDateLabel As System.Windows.Forms.Label
    Protected Friend WithEvents IntrpDatePicker2 As System.Windows.Forms.DateTimePicker
    Protected WithEvents NewDateOK As System.Windows.Forms.Button
    Protected WithEvents NewDateCancel As System.Windows.Forms.Button

End Class
