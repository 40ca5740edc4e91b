Public Class DRADEREX_NewDateFrm

    ''' <summary>
    ''' The picker starts at the reading date of the screen that opened this form.
    ''' </summary>
    Private Sub DRADEREX_NewDateFrm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        IntrpDatePicker2.Value = DRADEREX_NmrMain.IntrpDate
    End Sub

    ''' <summary>
    ''' The picked date becomes the reading date, and the screen that opened this form comes back
    ''' and works out that date's numbers when it loads.
    ''' </summary>
    Private Sub NewDateOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewDateOK.Click
        DRADEREX_NmrMain.IntrpDate = IntrpDatePicker2.Value.ToShortDateString
        EvalIntrpDate()
        ReturnIntrpScreen()
        Me.Close()
    End Sub

    Private Sub NewDateCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewDateCancel.Click
        ReturnIntrpScreen()
        Me.Close()
    End Sub

    ''' <summary>
    ''' "NmeIntrp" is the name-letter screen, which ReturnWhichIntrp has no case for. The day screen
    ''' closed itself to open this form, and its Load closes the screen WhichIntrp names, so the name
    ''' is cleared before it is shown again; its Load sets it back.
    ''' </summary>
    Private Sub ReturnIntrpScreen()
        Select Case DRADEREX_NmrMain.WhichIntrp
            Case "NmeIntrp"
                DRADEREX_NmrApplyNme.Show()
            Case "DRADEREX_DayIntrp"
                DRADEREX_NmrMain.WhichIntrp = ""
                DRADEREX_DayIntrp.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Sets NOWLPYR to 1 and LeapYrYNDays to 366 when IntrpYear is a leap year, and to 0 and 365
    ''' otherwise. A year divisible by 100 is a leap year only when it is also divisible by 400.
    ''' </summary>
    Public Sub IsLeapYear()
        If (DRADEREX_NmrMain.IntrpYear Mod 4 = 0 And DRADEREX_NmrMain.IntrpYear Mod 100 <> 0) Or DRADEREX_NmrMain.IntrpYear Mod 400 = 0 Then
            DRADEREX_NmrMain.NOWLPYR = 1
            DRADEREX_NmrMain.LeapYrYNDays = 366
        Else
            DRADEREX_NmrMain.NOWLPYR = 0
            DRADEREX_NmrMain.LeapYrYNDays = 365
        End If
    End Sub

    ''' <summary>
    ''' Brings the month, day and year parts, the personal numbers, the leap year and the month's
    ''' name and last day up to the current IntrpDate.
    ''' </summary>
    Public Sub EvalIntrpDate()
        DRADEREX_DayIntrp.SetIntrpDateInfo()
        IsLeapYear()
        DRADEREX_DayIntrp.MNTHNAME()
    End Sub
End Class
