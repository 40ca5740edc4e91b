<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrLogIn
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrLogIn))
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.User_NmrLoginBox = New System.Windows.Forms.TextBox()
        Me.User_NmrPasswrdBox = New System.Windows.Forms.TextBox()
        Me.DRADEREX_NmrLogIn_OK = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrLogIn_Cancel = New System.Windows.Forms.Button()
        Me.buttrfly21 = New System.Windows.Forms.PictureBox()
        Me.DRADEREX_NmrProAbout = New System.Windows.Forms.Button()
        CType(Me.buttrfly21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UsernameLabel
        '
        resources.ApplyResources(Me.UsernameLabel, "UsernameLabel")
        Me.UsernameLabel.Name = "UsernameLabel"
        '
        'PasswordLabel
        '
        resources.ApplyResources(Me.PasswordLabel, "PasswordLabel")
        Me.PasswordLabel.Name = "PasswordLabel"
        '
        'User_NmrLoginBox
        '
        Me.User_NmrLoginBox.AcceptsReturn = True
        Me.User_NmrLoginBox.AcceptsTab = True
        resources.ApplyResources(Me.User_NmrLoginBox, "User_NmrLoginBox")
        Me.User_NmrLoginBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.User_NmrLoginBox.BackColor = System.Drawing.Color.White
        Me.User_NmrLoginBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.User_NmrLoginBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.User_NmrLoginBox.Name = "User_NmrLoginBox"
        '
        'User_NmrPasswrdBox
        '
        Me.User_NmrPasswrdBox.AcceptsReturn = True
        Me.User_NmrPasswrdBox.AcceptsTab = True
        resources.ApplyResources(Me.User_NmrPasswrdBox, "User_NmrPasswrdBox")
        Me.User_NmrPasswrdBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.User_NmrPasswrdBox.BackColor = System.Drawing.Color.White
        Me.User_NmrPasswrdBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.User_NmrPasswrdBox.Name = "User_NmrPasswrdBox"
        Me.User_NmrPasswrdBox.ShortcutsEnabled = False
        '
        'DRADEREX_NmrLogIn_OK
        '
        resources.ApplyResources(Me.DRADEREX_NmrLogIn_OK, "DRADEREX_NmrLogIn_OK")
        Me.DRADEREX_NmrLogIn_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrLogIn_OK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrLogIn_OK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrLogIn_OK.Name = "DRADEREX_NmrLogIn_OK"
        Me.DRADEREX_NmrLogIn_OK.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrLogIn_Cancel
        '
        resources.ApplyResources(Me.DRADEREX_NmrLogIn_Cancel, "DRADEREX_NmrLogIn_Cancel")
        Me.DRADEREX_NmrLogIn_Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrLogIn_Cancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrLogIn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_NmrLogIn_Cancel.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_NmrLogIn_Cancel.Name = "DRADEREX_NmrLogIn_Cancel"
        Me.DRADEREX_NmrLogIn_Cancel.UseVisualStyleBackColor = False
        '
        'buttrfly21
        '
        resources.ApplyResources(Me.buttrfly21, "buttrfly21")
        Me.buttrfly21.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.buttrfly21.Image = My.Resources.Resources.butrfly21
        Me.buttrfly21.InitialImage = My.Resources.Resources.butrfly21
        Me.buttrfly21.Name = "buttrfly21"
        Me.buttrfly21.TabStop = False
        '
        'DRADEREX_NmrProAbout
        '
        resources.ApplyResources(Me.DRADEREX_NmrProAbout, "DRADEREX_NmrProAbout")
        Me.DRADEREX_NmrProAbout.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrProAbout.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrProAbout.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_NmrProAbout.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrProAbout.Name = "DRADEREX_NmrProAbout"
        Me.DRADEREX_NmrProAbout.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrLogIn
        '
        Me.AcceptButton = Me.DRADEREX_NmrLogIn_OK
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_NmrLogIn_Cancel
        Me.Controls.Add(Me.DRADEREX_NmrProAbout)
        Me.Controls.Add(Me.DRADEREX_NmrLogIn_Cancel)
        Me.Controls.Add(Me.DRADEREX_NmrLogIn_OK)
        Me.Controls.Add(Me.User_NmrPasswrdBox)
        Me.Controls.Add(Me.User_NmrLoginBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.buttrfly21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NmrLogIn"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.TopMost = True
        CType(Me.buttrfly21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected WithEvents DRADEREX_NmrLogIn_OK As System.Windows.Forms.Button

    Protected WithEvents DRADEREX_NmrLogIn_Cancel As System.Windows.Forms.Button

    Protected WithEvents UsernameLabel As System.Windows.Forms.Label

    Public WithEvents User_NmrPasswrdBox As System.Windows.Forms.TextBox
    Protected WithEvents buttrfly21 As System.Windows.Forms.PictureBox
    Public WithEvents User_NmrLoginBox As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_NmrProAbout As System.Windows.Forms.Button
End Class
