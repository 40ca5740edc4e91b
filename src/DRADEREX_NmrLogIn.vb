''' <summary>
''' Runs the sign-in step. On load it clears DRADEREX_NmrMain's LogInYN flag and hides that form; OK
''' copies the typed name and password into DRADEREX_NmrMain's fields, sets the flag, opens the
''' license window and closes; Cancel closes both forms.
''' </summary>
Public Class DRADEREX_NmrLogIn

    'Get the user name and password from input boxes
    Private Sub OK_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles DRADEREX_NmrLogIn_OK.Click

        DRADEREX_NmrMain.UserLogNme = User_NmrLoginBox.Text
        DRADEREX_NmrMain.User_NmrPsswrd = User_NmrPasswrdBox.Text
        MsgBox("Your Name is " + DRADEREX_NmrMain.UserLogNme)
        ' Load resets this flag to 0, so 1 marks that OK ran after this form opened.
        DRADEREX_NmrMain.LogInYN = 1
        DRADEREX_NmrLicense_Window.Show()
        Me.Close()
    End Sub

    Private Sub DRADEREX_NmrProAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_NmrProAbout.Click
        DRADEREX_NmrProAboutBox.Show()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles DRADEREX_NmrLogIn_Cancel.Click

        ' The main form was hidden at load, so it is closed here rather than left hidden.
        DRADEREX_NmrMain.Close()
        Me.Close()
    End Sub

    Private Sub DRADEREX_NmrLogIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DRADEREX_NmrMain.LogInYN = 0
        DRADEREX_NmrMain.Hide()
    End Sub


End Class
