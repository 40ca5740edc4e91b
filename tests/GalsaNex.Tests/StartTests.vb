<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Inherits ProgramTest

    ''' <summary>
    ''' Showing the main form has to raise the notice while the Using block still holds the boxes,
    ''' so the check runs on what was raised during Show.
    ''' </summary>
    <Fact>
    Public Sub MainWindowSaysDemonstrationUseHasEnded()
        Using boxes As New MsgBoxes()
            Forms.DRADEREX_NmrMain.Show()
            Assert.Contains("has ended on 04/01/2025", boxes.Joined())
        End Using
    End Sub

    <Fact>
    Public Sub SplashShowsTheProgramsTitleVersionAndCopyright()
        Dim splash = Forms.DRADEREX_NmrSplash
        splash.Show()
        ' The expected text has three bar-separated parts, in the same order as the three control
        ' names passed after the splash.
        Assert.Equal("GalsaNex|Version 4_0_0_1|Copyright: Northwind Studio(TM)", Texts(splash, "DRADEREX_AppTitle", "Version", "DRADEREX_CopyrightBox"))
    End Sub
End Class
