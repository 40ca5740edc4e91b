<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_MainBrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_MainBrowser))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TxtURL = New System.Windows.Forms.TextBox()
        Me.DRADEREX_BrowserOK = New System.Windows.Forms.Button()
        Me.DRADEREX_BrowserQuit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Url = New System.Uri("http://www.sample-host.example/pages/diet01.htm", System.UriKind.Absolute)
        '
        'TxtURL
        '
        Me.TxtURL.AcceptsReturn = True
        resources.ApplyResources(Me.TxtURL, "TxtURL")
        Me.TxtURL.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.TxtURL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllUrl
        Me.TxtURL.HideSelection = False
        Me.TxtURL.Name = "TxtURL"
        Me.TxtURL.ReadOnly = True
        '
        'DRADEREX_BrowserOK
        '
        resources.ApplyResources(Me.DRADEREX_BrowserOK, "DRADEREX_BrowserOK")
        Me.DRADEREX_BrowserOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BrowserOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_BrowserOK.Name = "DRADEREX_BrowserOK"
        Me.DRADEREX_BrowserOK.UseVisualStyleBackColor = true
        '
        'DRADEREX_BrowserQuit
        '
        resources.ApplyResources(Me.DRADEREX_BrowserQuit, "DRADEREX_BrowserQuit")
        Me.DRADEREX_BrowserQuit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BrowserQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_BrowserQuit.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_BrowserQuit.Name = "DRADEREX_BrowserQuit"
        Me.DRADEREX_BrowserQuit.UseVisualStyleBackColor = true
        '
        'DRADEREX_MainBrowser
        '
        Me.AcceptButton = Me.DRADEREX_BrowserOK
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AllowDrop = true
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CancelButton = Me.DRADEREX_BrowserQuit
        Me.Controls.Add(Me.DRADEREX_BrowserQuit)
        Me.Controls.Add(Me.DRADEREX_BrowserOK)
        Me.Controls.Add(Me.TxtURL)
        Me.Controls.Add(Me.WebBrowser1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = true
        Me.MaximizeBox = false
        Me.Name = "DRADEREX_MainBrowser"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Protected WithEvents TxtURL As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents DRADEREX_BrowserQuit As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BrowserOK As System.Windows.Forms.Button
End Class
