<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveNmrIntrp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaveNmrIntrp))
        Me.NatlMDYWriteFileNme = New System.Windows.Forms.TextBox()
        Me.IntrpFileDrveNameOK = New System.Windows.Forms.Button()
        Me.IntrpFileDrveNameCancel = New System.Windows.Forms.Button()
        Dim WhatDrvFldrFileName As System.Windows.Forms.Label
        WhatDrvFldrFileName = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'WhatDrvFldrFileName
        '
        resources.ApplyResources(WhatDrvFldrFileName, "WhatDrvFldrFileName")
        WhatDrvFldrFileName.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        WhatDrvFldrFileName.CausesValidation = False
        WhatDrvFldrFileName.Name = "WhatDrvFldrFileName"
        WhatDrvFldrFileName.UseMnemonic = False
        '
        'NatlMDYWriteFileNme
        '
        resources.ApplyResources(Me.NatlMDYWriteFileNme, "NatlMDYWriteFileNme")
        Me.NatlMDYWriteFileNme.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.NatlMDYWriteFileNme.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.NatlMDYWriteFileNme.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NatlMDYWriteFileNme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NatlMDYWriteFileNme.HideSelection = False
        Me.NatlMDYWriteFileNme.Name = "NatlMDYWriteFileNme"
        Me.NatlMDYWriteFileNme.ShortcutsEnabled = False
        '
        'IntrpFileDrveNameOK
        '
        resources.ApplyResources(Me.IntrpFileDrveNameOK, "IntrpFileDrveNameOK")
        Me.IntrpFileDrveNameOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.IntrpFileDrveNameOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.IntrpFileDrveNameOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IntrpFileDrveNameOK.ForeColor = System.Drawing.Color.Blue
        Me.IntrpFileDrveNameOK.Name = "IntrpFileDrveNameOK"
        Me.IntrpFileDrveNameOK.UseCompatibleTextRendering = True
        Me.IntrpFileDrveNameOK.UseMnemonic = False
        Me.IntrpFileDrveNameOK.UseVisualStyleBackColor = True
        '
        'IntrpFileDrveNameCancel
        '
        resources.ApplyResources(Me.IntrpFileDrveNameCancel, "IntrpFileDrveNameCancel")
        Me.IntrpFileDrveNameCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.IntrpFileDrveNameCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.IntrpFileDrveNameCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IntrpFileDrveNameCancel.ForeColor = System.Drawing.Color.Red
        Me.IntrpFileDrveNameCancel.Name = "IntrpFileDrveNameCancel"
        Me.IntrpFileDrveNameCancel.UseVisualStyleBackColor = True
        '
        'SaveNmrIntrp
        '
        Me.AcceptButton = Me.IntrpFileDrveNameOK
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.IntrpFileDrveNameCancel
        Me.Controls.Add(Me.IntrpFileDrveNameCancel)
        Me.Controls.Add(Me.IntrpFileDrveNameOK)
        Me.Controls.Add(Me.NatlMDYWriteFileNme)
        Me.Controls.Add(WhatDrvFldrFileName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SaveNmrIntrp"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents NatlMDYWriteFileNme As System.Windows.Forms.TextBox
    Protected WithEvents IntrpFileDrveNameOK As System.Windows.Forms.Button
    Protected WithEvents IntrpFileDrveNameCancel As System.Windows.Forms.Button

End Class
