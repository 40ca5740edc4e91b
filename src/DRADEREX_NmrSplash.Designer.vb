<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_NmrSplash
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
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.DRADEREXCopyRightBox = New System.Windows.Forms.TableLayoutPanel()
        Me.Version = New System.Windows.Forms.Label()
        Me.DRADEREX_CopyrightBox = New System.Windows.Forms.Label()
        Me.ButterflyBox = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DRADEREX_AppTitle = New System.Windows.Forms.Label()
        Me.MainLayoutPanel.SuspendLayout()
        Me.DRADEREXCopyRightBox.SuspendLayout()
        CType(Me.ButterflyBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.ColumnCount = 2
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 441.0!))
        Me.MainLayoutPanel.Controls.Add(Me.DRADEREXCopyRightBox, 1, 1)
        Me.MainLayoutPanel.Controls.Add(Me.ButterflyBox, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.PictureBox1, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.DRADEREX_AppTitle, 1, 0)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(561, 239)
        Me.MainLayoutPanel.TabIndex = 0
        '
        'DRADEREXCopyRightBox
        '
        Me.DRADEREXCopyRightBox.AccessibleName = "DRADEREXCopyRightBox"
        Me.DRADEREXCopyRightBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Pane
        Me.DRADEREXCopyRightBox.AutoSize = True
        Me.DRADEREXCopyRightBox.BackColor = System.Drawing.Color.Transparent
        Me.DRADEREXCopyRightBox.ColumnCount = 1
        Me.DRADEREXCopyRightBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 329.0!))
        Me.DRADEREXCopyRightBox.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 189.0!))
        Me.DRADEREXCopyRightBox.Controls.Add(Me.Version, 0, 0)
        Me.DRADEREXCopyRightBox.Controls.Add(Me.DRADEREX_CopyrightBox, 0, 1)
        Me.DRADEREXCopyRightBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREXCopyRightBox.Location = New System.Drawing.Point(221, 136)
        Me.DRADEREXCopyRightBox.Margin = New System.Windows.Forms.Padding(1)
        Me.DRADEREXCopyRightBox.Name = "DRADEREXCopyRightBox"
        Me.DRADEREXCopyRightBox.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.DRADEREXCopyRightBox.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.DRADEREXCopyRightBox.Size = New System.Drawing.Size(329, 98)
        Me.DRADEREXCopyRightBox.TabIndex = 1
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Version.AutoSize = True
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(4, 15)
        Me.Version.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(118, 18)
        Me.Version.TabIndex = 1
        Me.Version.Text = "Version 4_0_0_1"
        '
        'DRADEREX_CopyrightBox
        '
        Me.DRADEREX_CopyrightBox.AccessibleName = "DRADEREX_CopyrightBox"
        Me.DRADEREX_CopyrightBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_CopyrightBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_CopyrightBox.BackColor = System.Drawing.Color.Transparent
        Me.DRADEREX_CopyrightBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_CopyrightBox.Location = New System.Drawing.Point(4, 49)
        Me.DRADEREX_CopyrightBox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DRADEREX_CopyrightBox.Name = "DRADEREX_CopyrightBox"
        Me.DRADEREX_CopyrightBox.Size = New System.Drawing.Size(321, 49)
        Me.DRADEREX_CopyrightBox.TabIndex = 2
        Me.DRADEREX_CopyrightBox.Text = "Copyright: Northwind Studio(TM)"
        '
        'ButterflyBox
        '
        Me.ButterflyBox.AccessibleName = "ButterflyBox"
        Me.ButterflyBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.ButterflyBox.Image = My.Resources.Resources.butrfly21
        Me.ButterflyBox.InitialImage = Nothing
        Me.ButterflyBox.Location = New System.Drawing.Point(4, 4)
        Me.ButterflyBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButterflyBox.Name = "ButterflyBox"
        Me.ButterflyBox.Size = New System.Drawing.Size(211, 127)
        Me.ButterflyBox.TabIndex = 2
        Me.ButterflyBox.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.DRADEREX_NmrImage
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(4, 139)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 85)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'DRADEREX_AppTitle
        '
        Me.DRADEREX_AppTitle.AccessibleDescription = "DRADEREX_AppTitle"
        Me.DRADEREX_AppTitle.AccessibleName = "DRADEREX_AppTitle"
        Me.DRADEREX_AppTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_AppTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DRADEREX_AppTitle.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_AppTitle.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_AppTitle.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_AppTitle.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DRADEREX_AppTitle.Location = New System.Drawing.Point(224, 11)
        Me.DRADEREX_AppTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DRADEREX_AppTitle.Name = "DRADEREX_AppTitle"
        Me.DRADEREX_AppTitle.Size = New System.Drawing.Size(337, 124)
        Me.DRADEREX_AppTitle.TabIndex = 0
        Me.DRADEREX_AppTitle.Text = "DRADEREX_NmrWIN"
        Me.DRADEREX_AppTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DRADEREX_NmrSplash
        '
        Me.AccessibleDescription = "DRADEREX_NmrSplash"
        Me.AccessibleName = "DRADEREX_NmrSplash"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.ClientSize = New System.Drawing.Size(561, 239)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DRADEREX_NmrSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.MainLayoutPanel.PerformLayout()
        Me.DRADEREXCopyRightBox.ResumeLayout(False)
        Me.DRADEREXCopyRightBox.PerformLayout()
        CType(Me.ButterflyBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents DRADEREX_AppTitle As System.Windows.Forms.Label
    Protected WithEvents ButterflyBox As System.Windows.Forms.PictureBox
    Protected Friend WithEvents Version As System.Windows.Forms.Label
    Protected WithEvents DRADEREXCopyRightBox As System.Windows.Forms.TableLayoutPanel
    Protected Friend WithEvents DRADEREX_CopyrightBox As System.Windows.Forms.Label
    Protected WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
