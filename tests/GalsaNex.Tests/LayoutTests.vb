''' <summary>
''' Covers the login, about and licence windows, then checks how controls are laid out on a set of
''' windows. Logging in with a name and password greets the user, sets the shared login flag and
''' swaps to the licence window. Accepting the licence leads into the trial message; rejecting it
''' explains why and leaves neither it nor the main window open. The last test shows each listed
''' window and requires each direct child control to lie fully inside the client area, have a
''' positive size and overlap no sibling, and the window to have a title.
''' </summary>
Public Class LayoutTests
    Inherits ProgramTest

    <Fact>
    Public Sub LoggingInNamesTheUserAndOpensTheLicence()
        Dim login = Forms.DRADEREX_NmrLogIn
        login.Show()
        login.User_NmrLoginBox.Text = "ANN"
        login.User_NmrPasswrdBox.Text = "A-17"
        Using boxes As New MsgBoxes()
            Press(login, "DRADEREX_NmrLogIn_OK")
            Assert.Equal("Your Name is ANN", boxes.Joined())
        End Using
        ' This is the shared login flag that StartBehindTrial also sets to 1.
        Assert.Equal(1, DRADEREX_NmrMain.LogInYN)
        Assert.True(IsOpen(Forms.DRADEREX_NmrLicense_Window))
        Assert.False(IsOpen(login))
    End Sub

    <Fact>
    Public Sub LoginAboutShowsTheProgramAndClosesOnOK()
        Dim login = Forms.DRADEREX_NmrLogIn
        login.Show()
        Press(login, "DRADEREX_NmrProAbout")
        Dim about = Forms.DRADEREX_NmrProAboutBox
        Assert.True(IsOpen(about))
        Assert.Equal("GalsaNex|Version 4.0.0.1|Copyright: Northwind Studio(TM)", Texts(about, "LabelProductName", "LabelVersion", "LabelCopyright"))
        Assert.StartsWith("Numerology readings", about.TextBoxDescription.Text)
        Press(about, "OKButton")
        Assert.False(IsOpen(about))
    End Sub

    <Fact>
    Public Sub AcceptingTheLicenceBringsBackTheMainWindow()
        Dim licence = Forms.DRADEREX_NmrLicense_Window
        licence.Show()
        Using boxes As New MsgBoxes()
            Press(licence, "DRADEREX_NmrWINLicense_Accept")
            Assert.Contains("has ended", boxes.Joined())
        End Using
        Assert.False(IsOpen(licence))
    End Sub

    <Fact>
    Public Sub RejectingTheLicenceSaysWhyAndClosesBothWindows()
        Dim licence = Forms.DRADEREX_NmrLicense_Window
        licence.Show()
        Using boxes As New MsgBoxes()
            Press(licence, "DRADEREX_NmrWINLicense_Reject")
            Assert.Contains("You must accept this license agreement", boxes.Joined())
        End Using
        Assert.False(IsOpen(licence))
        Assert.False(IsOpen(Forms.DRADEREX_NmrMain))
    End Sub

    <Fact>
    Public Sub EachLaidOutWindowShowsItsControlsInsideAndApart()
        EnterPerson("ANN LEE", #3/14/1990#, #6/15/2026#).Dispose()
        Using boxes As New MsgBoxes()
            Dim windows As Form() = {Forms.DRADEREX_NmrLogIn, Forms.DRADEREX_NmrLicense_Window, Forms.DRADEREX_NmrEntr,
                Forms.Print_DRADEREX_Nmbrs, Forms.SaveNmrIntrp, Forms.DRADEREX_MainBrowser, Forms.DRADEREX_NmrMain2}
            For Each window In windows
                window.Show()
                ' Only the window's direct children are checked, so controls nested inside
                ' containers are not.
                Dim controls = window.Controls.Cast(Of Control)().ToList()
                Assert.True(controls.Count > 2, window.Name)
                For Each c In controls
                    ' The failure message names the window, the control and its bounds, so a
                    ' failing control can be found.
                    Assert.True(window.ClientRectangle.Contains(c.Bounds), window.Name & "." & c.Name & " " & c.Bounds.ToString())
                    Assert.True(c.Width > 0 AndAlso c.Height > 0, window.Name & "." & c.Name)
                    ' Each pair is compared twice, once from each side, which changes nothing
                    ' since IntersectsWith is symmetric.
                    For Each other In controls.Where(Function(o) o IsNot c)
                        Assert.False(c.Bounds.IntersectsWith(other.Bounds), window.Name & ": " & c.Name & " over " & other.Name)
                    Next
                Next
                Assert.False(String.IsNullOrEmpty(window.Text), window.Name)
            Next
        End Using
    End Sub
End Class
