<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrLicense_Window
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrLicense_Window))
        Me.DRADEREX_NmrWINLicense_Accept = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrWINLicense_Reject = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrLicenseTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'DRADEREX_NmrWINLicense_Accept
        '
        resources.ApplyResources(Me.DRADEREX_NmrWINLicense_Accept, "DRADEREX_NmrWINLicense_Accept")
        Me.DRADEREX_NmrWINLicense_Accept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrWINLicense_Accept.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrWINLicense_Accept.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_NmrWINLicense_Accept.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_NmrWINLicense_Accept.Name = "DRADEREX_NmrWINLicense_Accept"
        Me.DRADEREX_NmrWINLicense_Accept.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrWINLicense_Reject
        '
        resources.ApplyResources(Me.DRADEREX_NmrWINLicense_Reject, "DRADEREX_NmrWINLicense_Reject")
        Me.DRADEREX_NmrWINLicense_Reject.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrWINLicense_Reject.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrWINLicense_Reject.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.DRADEREX_NmrWINLicense_Reject.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_NmrWINLicense_Reject.Name = "DRADEREX_NmrWINLicense_Reject"
        Me.DRADEREX_NmrWINLicense_Reject.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrLicenseTextBox
        '
        resources.ApplyResources(Me.DRADEREX_NmrLicenseTextBox, "DRADEREX_NmrLicenseTextBox")
        Me.DRADEREX_NmrLicenseTextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_NmrLicenseTextBox.BackColor = System.Drawing.Color.SeaShell
        Me.DRADEREX_NmrLicenseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_NmrLicenseTextBox.Name = "DRADEREX_NmrLicenseTextBox"
        '
        'DRADEREX_NmrLicense_Window
        '
        Me.AcceptButton = Me.DRADEREX_NmrWINLicense_Accept
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.CancelButton = Me.DRADEREX_NmrWINLicense_Reject
        Me.Controls.Add(Me.DRADEREX_NmrLicenseTextBox)
        Me.Controls.Add(Me.DRADEREX_NmrWINLicense_Reject)
        Me.Controls.Add(Me.DRADEREX_NmrWINLicense_Accept)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NmrLicense_Window"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_NmrWINLicense_Accept As System.Windows.Forms.Button
    Friend WithEvents DRADEREX_NmrWINLicense_Reject As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_NmrLicenseTextBox As System.Windows.Forms.TextBox
End Class
