Public Class SaveNmrIntrp
    Private Sub IntrpFileDrveNameOK_Click( _
            ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles IntrpFileDrveNameOK.Click

        ' ProcessFileSaveName runs before ReturnWhichIntrp so that the flags and file name it sets
        ' are already in place.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ProcessFileSaveName()
        DRADEREX_NmrMain.ReturnWhichIntrp()
        Me.Close()
    End Sub

#Region "ProcessFileSaveName"
    Public Sub ProcessFileSaveName()
        ' What type of writing to file?

        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl"
                ' Marks the header as handled, so the print form's Load stops calling
                ' NAtlOrMDYHdr.
                DRADEREX_NmrMain.NatlNmbrHdrYN = 1
            Case "MDY"
                DRADEREX_NmrMain.MDYHdrYN = 1 ' for file header onlly
        End Select

        DRADEREX_NmrMain.SaveNmrToFileName = NatlMDYWriteFileNme.Text
        DRADEREX_NmrMain.IntrpDateYN = 1
        WriteMonthToFile()

    End Sub
#End Region

#Region "WriteMonthToFile used in ProcessFileSaveName"
    Public Sub WriteMonthToFile()
        ' For any other NAtlOrMDY value, neither flag is set, yet the write below still runs.
        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl"
                DRADEREX_NmrMain.FullNatlIntrpYN = 3 ' go to the write section for full

            Case "MDY"  ' ???.txt
                DRADEREX_NmrMain.FullMnthIntrpYN = 3 ' go to the write section for full MDY
                DRADEREX_NmrMain.WhichMDY = DRADEREX_NmrMain.IntrpDate.Day

                ' Month and day take two digits each, so month 1, day 15 and year 2024 give
                ' MDY01152024.txt.
                DRADEREX_NmrMain.MDYDate =
                    "MDY" & DRADEREX_NmrMain.MONTHA.ToString("00") & DRADEREX_NmrMain.DAYA.ToString("00") & DRADEREX_NmrMain.YEARA.ToString & ".txt"
        End Select
        DRADEREX_NmrChoice.DRADEREX_NmrToEndOfMnth() '  This will write MDY.txt

    End Sub
#End Region

#Region "Save Not Run Must Cancel already in Intrp"
    Private Sub IntrpFileDrveNameCancel_Click( _
            ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles IntrpFileDrveNameCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Cancel skips ProcessFileSaveName, so no header flag or file name changes. Only this flag
        ' is set before returning.
        DRADEREX_NmrMain.DRADEREX_NmrFileHdrYN = 3
        DRADEREX_NmrMain.ReturnWhichIntrp()
        Me.Close()
    End Sub
#End Region

#Region "Save Nmbr To File chk"
    Private Sub SaveNmrIntrp_Load( _
            ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load

        DRADEREX_NmrChoice.NAtlOrMDYHdr() ' This will ready the fileheader
        NatlMDYWriteFileNme.Text = DRADEREX_NmrMain.SaveNmrToFileName
    End Sub
#End Region

End Class
