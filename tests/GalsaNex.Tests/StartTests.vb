<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub MainWindowSaysDemonstrationUseHasEnded()
        Using boxes As New MsgBoxes()
            Forms.DRADEREX_NmrMain.Show()
            Assert.Contains("has ended on 04/01/2025", boxes.Joined())
        End Using
    End Sub
End Class
