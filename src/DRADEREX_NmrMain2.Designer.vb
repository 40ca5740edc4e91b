<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrMain2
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
        Dim DRADEREX_Name As System.Windows.Forms.TextBox
        Dim DRADEREXDietWelcome As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_NmrMain2))
        Me.DRADEREX_NmrStart = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrInfo = New System.Windows.Forms.Button()
        Me.DRADEREX_NmrQuit = New System.Windows.Forms.Button()
        Me.DRADEREX_From = New System.Windows.Forms.Label()
        Me.DRADEREX_NmrImage = New System.Windows.Forms.PictureBox()
        DRADEREX_Name = New System.Windows.Forms.TextBox()
        DRADEREXDietWelcome = New System.Windows.Forms.Label()
        CType(Me.DRADEREX_NmrImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DRADEREX_Name
        '
        resources.ApplyResources(DRADEREX_Name, "DRADEREX_Name")
        DRADEREX_Name.BackColor = System.Drawing.Color.NavajoWhite
        DRADEREX_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        DRADEREX_Name.CausesValidation = False
        DRADEREX_Name.ForeColor = System.Drawing.Color.Blue
        DRADEREX_Name.HideSelection = False
        DRADEREX_Name.Name = "DRADEREX_Name"
        DRADEREX_Name.TabStop = False
        '
        'DRADEREXDietWelcome
        '
        resources.ApplyResources(DRADEREXDietWelcome, "DRADEREXDietWelcome")
        DRADEREXDietWelcome.CausesValidation = False
        DRADEREXDietWelcome.Name = "DRADEREXDietWelcome"
        '
        'DRADEREX_NmrStart
        '
        resources.ApplyResources(Me.DRADEREX_NmrStart, "DRADEREX_NmrStart")
        Me.DRADEREX_NmrStart.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrStart.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrStart.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NmrStart.ForeColor = System.Drawing.Color.DarkBlue
        Me.DRADEREX_NmrStart.Name = "DRADEREX_NmrStart"
        Me.DRADEREX_NmrStart.UseCompatibleTextRendering = True
        Me.DRADEREX_NmrStart.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrInfo
        '
        resources.ApplyResources(Me.DRADEREX_NmrInfo, "DRADEREX_NmrInfo")
        Me.DRADEREX_NmrInfo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrInfo.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrInfo.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_NmrInfo.ForeColor = System.Drawing.Color.DarkBlue
        Me.DRADEREX_NmrInfo.Name = "DRADEREX_NmrInfo"
        Me.DRADEREX_NmrInfo.UseCompatibleTextRendering = True
        Me.DRADEREX_NmrInfo.UseVisualStyleBackColor = False
        '
        'DRADEREX_NmrQuit
        '
        resources.ApplyResources(Me.DRADEREX_NmrQuit, "DRADEREX_NmrQuit")
        Me.DRADEREX_NmrQuit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NmrQuit.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NmrQuit.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.DRADEREX_NmrQuit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DRADEREX_NmrQuit.FlatAppearance.BorderSize = 4
        Me.DRADEREX_NmrQuit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Blue
        Me.DRADEREX_NmrQuit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cyan
        Me.DRADEREX_NmrQuit.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_NmrQuit.Name = "DRADEREX_NmrQuit"
        Me.DRADEREX_NmrQuit.UseCompatibleTextRendering = True
        Me.DRADEREX_NmrQuit.UseVisualStyleBackColor = False
        '
        'DRADEREX_From
        '
        resources.ApplyResources(Me.DRADEREX_From, "DRADEREX_From")
        Me.DRADEREX_From.AutoEllipsis = True
        Me.DRADEREX_From.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_From.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DRADEREX_From.Name = "DRADEREX_From"
        Me.DRADEREX_From.UseMnemonic = False
        '
        'DRADEREX_NmrImage
        '
        resources.ApplyResources(Me.DRADEREX_NmrImage, "DRADEREX_NmrImage")
        Me.DRADEREX_NmrImage.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.DRADEREX_NmrImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRADEREX_NmrImage.Image = My.Resources.Resources.DRADEREX_NmrImage
        Me.DRADEREX_NmrImage.Name = "DRADEREX_NmrImage"
        Me.DRADEREX_NmrImage.TabStop = False
        '
        'DRADEREX_NmrMain2
        '
        Me.AcceptButton = Me.DRADEREX_NmrInfo
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Application
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_NmrQuit
        Me.Controls.Add(Me.DRADEREX_NmrImage)
        Me.Controls.Add(Me.DRADEREX_From)
        Me.Controls.Add(DRADEREXDietWelcome)
        Me.Controls.Add(DRADEREX_Name)
        Me.Controls.Add(Me.DRADEREX_NmrQuit)
        Me.Controls.Add(Me.DRADEREX_NmrInfo)
        Me.Controls.Add(Me.DRADEREX_NmrStart)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_NmrMain2"
        Me.Tag = "Numerology"
        CType(Me.DRADEREX_NmrImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_NmrStart As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_NmrInfo As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_From As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_NmrImage As System.Windows.Forms.PictureBox
    Protected WithEvents DRADEREX_NmrQuit As System.Windows.Forms.Button

End Class
