' Fills a list with every line of a fixed text file and counts them. On OK, it splits the chosen
' entry into a full name, a first name and a birth date held on DRADEREX_NmrMain, then shows
' DRADEREX_NmrChoice. Cancel goes back to DRADEREX_NmrMain.
Option Explicit On
Imports System.IO


Public Class DRADEREX_NmrFileData

    Public Shared IntLocatn As String
    Public Shared NmrStrngData As String
    Public NmrNmbrAllow As Integer

    Private Sub DRADEREX_NmrFileData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        DRADEREX_NmrMain.HideWhichIntrp()

        DRADEREX_NmrMain.WhichIntrp = "DRADEREX_NmrFileData"

        DRADEREX_NmrMain.ZEROBASEVARS()

        ReadVelraLinNmrDataFile()

    End Sub

    Private Sub DRADEREX_NmrFileData_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DRADEREX_NmrFileData_OK.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK

        DRADEREX_NmrMain.IntrpName1 = ""

        ' Each entry has a comma after the name. Comma at 8 keeps "Ann Lee". With no entry picked,
        ' or one with no comma, nothing is read and the list stays open.
        DRADEREX_NmrFileData.IntLocatn = InStr(DRADEREX_NmrNamesList.Text, ",")
        If DRADEREX_NmrFileData.IntLocatn = 0 Then Exit Sub

        DRADEREX_NmrMain.IntrpName1 = Microsoft.VisualBasic.Left(DRADEREX_NmrNamesList.Text, DRADEREX_NmrFileData.IntLocatn - 1)

        DRADEREX_NmrMain.FULLNME = DRADEREX_NmrMain.IntrpName1

        DRADEREX_NmrMain.ReadNme = DRADEREX_NmrMain.IntrpName1

        ' The first space in the whole entry ends the first name. In "Ann Lee,..." it is at 4, so
        ' Left takes 3 characters, "Ann".
        DRADEREX_NmrFileData.IntLocatn = InStr(DRADEREX_NmrNamesList.Text, " ")

        DRADEREX_NmrMain.FRSTNME = " "

        DRADEREX_NmrMain.FRSTNME = Microsoft.VisualBasic.Left(DRADEREX_NmrMain.IntrpName1, DRADEREX_NmrFileData.IntLocatn - 1)

        ' Mid from Length - 9 takes the last ten characters. For a 30-character entry it reads
        ' characters 21 to 30 as the date.
        DRADEREX_NmrMain.NmrDOB1 = CDate(Mid(DRADEREX_NmrNamesList.Text, DRADEREX_NmrNamesList.Text.Length - 9))

        DRADEREX_NmrEntr.SeparateCount()

        DRADEREX_NmrMain.ReadInitial = 1

        DRADEREX_NmrChoice.Show()

    End Sub

    Private Sub DRADEREX_NmrFileData_Cncl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DRADEREX_NmrFileData_Cncl.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        DRADEREX_NmrMain.Show()

        Me.Close()

    End Sub

    Public Sub ReadVelraLinNmrDataFile()

        ' Reset so the count matches this file's lines only.
        NmrNmbrAllow = 0

        Dim fs As New StreamReader("C:\Health\GalsaNex\VelraLinNmrDataFile.Txt")

        NmrStrngData = fs.ReadLine()

        ' ReadLine gives Nothing only at end of file, so empty lines are still added and counted.
        Do Until NmrStrngData Is Nothing

            DRADEREX_NmrNamesList.Items.Add(NmrStrngData)

            NmrNmbrAllow = NmrNmbrAllow + 1

            NmrStrngData = fs.ReadLine()

        Loop

        fs.Close()

    End Sub
End Class
