''' <summary>
''' Fills the address box from DRADEREX_NmrMain.NmrFileLookUpNme on load and navigates the embedded
''' browser there, then reports the user's choice through OK or Quit.
''' </summary>
<Microsoft.VisualBasic.ComClass()> Public Class DRADEREX_MainBrowser

    Sub DRADEREX_MainBrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtURL.Text = DRADEREX_NmrMain.NmrFileLookUpNme
        ' Navigates to the text box's contents rather than the shared value, so both always start
        ' out the same.
        WebBrowser1.Navigate(TxtURL.Text)
    End Sub

    <System.Runtime.InteropServices.ComVisible(False)> _
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub


    Private Sub TxtURL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtURL.TextChanged


    End Sub

    Public Sub DRADEREX_BrowserOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_BrowserOK.Click

        ' When the form was opened with ShowDialog, setting DialogResult closes it and returns OK
        ' to the caller.
        DialogResult = DialogResult.OK

    End Sub

    Private Sub DRADEREX_BrowserQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_BrowserQuit.Click
        ' Closing a form opened with ShowDialog returns Cancel, which callers can tell apart from
        ' OK.
        Me.Close()
    End Sub
End Class
