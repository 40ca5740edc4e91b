''' <summary>
''' A form that lets the user choose which numerology reading to run for a picked date. It sends the
''' output to message boxes, to an interpretation window or to text files. Nearly all state lives in
''' Shared fields of DRADEREX_NmrMain, so the methods pass data through that shared state rather
''' than through parameters. Text builds up in the buffer WriteDRADEREXNmrData: NAtlOrMDYHdr names
''' the file and header, WriteDRADEREX_NmrFileHdrA creates the file, and later writes append to it.
''' FullNatlIntrpYN or FullMnthIntrpYN (0 to 4) decides whether each section is shown, written or
''' both. A separate path lists personal cycle dates by stepping a decimal year by NmeCycleSum/12.
''' </summary>
Public Class DRADEREX_NmrChoice

    Public Shared DayIncr As Integer
    Public Shared MnthDateDay As Integer
    ''' <summary>
    ''' Decimal year reached by the latest cycle step. Its whole part, taken with Fix, is the
    ''' calendar year shown in the cycle list.
    ''' </summary>
    Public Shared PrsnlCycleStopYr As Decimal
    Public Shared PrsnlCycleStopMnth As Integer
    Public Shared PrsnlCycleStopDay As Integer
    ''' <summary>
    ''' Copied from FullNatlIntrpYN or FullMnthIntrpYN by DoFileOrScreen. It keeps its earlier value
    ''' when NAtlOrMDY is neither "Natl" nor "MDY".
    ''' </summary>
    Public Shared ToFileOrScreen As Integer
    Public Shared DayNmbrSum As Integer
    Public Shared FullMnthIntrpB As String
    ''' <summary>
    ''' Month number read by GetYrNmbrDaysOut. A value outside 1 to 12 matches no case there and
    ''' leaves YrNmbrDays as it was.
    ''' </summary>
    Public Shared SrchMnthNmbrOut As Integer
    Public Shared SrchMnthOut As Integer
    Public Shared YrNmbrDaysA As Integer
    Public Shared NmbrYrDaysIn As Integer
    Public Shared NmbrYrDaysOut As Integer

    Private Sub DRADEREX_NatalNmrs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DRADEREX_NatalNmrs.Click

        ' The short date string is converted back to a Date on assignment, so only the calendar
        ' day of the picker is kept.
        DRADEREX_NmrMain.IntrpDate = IntrpDatePicker3.Value.ToShortDateString
        Print_DRADEREX_Nmbrs.READLTRS()
        Print_DRADEREX_Nmbrs.Show()
        Me.Hide()
    End Sub

    Private Sub DRADEREX_DailyNmrs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DRADEREX_DailyNmrs.Click
        DRADEREX_NmrMain.WhichIntrp = "BaseNmr"
        DRADEREX_NmrMain.NatlNmbrHdrYN = 0
        DRADEREX_NmrMain.IntrpDate = IntrpDatePicker3.Value.ToShortDateString
        ' MainGETAGE runs after IntrpDate is set, so it works from the newly picked date before
        ' the daily form appears.
        DRADEREX_NmrMain.MainGETAGE()
        DRADEREX_DayIntrp.Show()
        Me.Hide()
    End Sub

    Private Sub DRADEREX_Name_Daily_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DRADEREX_Name_Daily.Click
        DRADEREX_NmrMain.WhichIntrp = "NmeIntrp"
        DRADEREX_NmrMain.NatlNmbrHdrYN = 0
        DRADEREX_NmrMain.IntrpDate = IntrpDatePicker3.Value.ToShortDateString
        ' Unlike the daily button, this one does not call MainGETAGE before showing the next form.
        DRADEREX_NmrApplyNme.Show()
        Me.Hide()
    End Sub

    Private Sub ImprtntYears_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImprtntYears.Click
        DRADEREX_NmrMain.WhichIntrp = "DRADEREXNmrChoice"
        ' Unlike the other buttons, this one leaves this form visible.
        DRADEREXImprtntYrSelect.Show()
    End Sub

    Private Sub CalcPersnlCycleDates_Click(sender As Object, e As EventArgs) Handles CalcPersnlCycleDatesBtn.Click
        ' The list starts again from the birth date on every click.
        DRADEREX_NmrMain.CalcDOB1YrNmrDays()
        GetPrsnlCycleStopYr()
        GetYrNmbrDaysOut()
        ' The first entry is appended before the Select, so it is in the string whichever case
        ' follows. Each entry reads "; day N, YYYY".
        DRADEREX_NmrMain.PrsnlCycleStopYrStrng = DRADEREX_NmrMain.PrsnlCycleStopYrStrng & "; day " & DRADEREX_NmrMain.NmbrYrDaysIn.ToString & ", " & Fix(PrsnlCycleStopYr).ToString

        ' The first matching case wins, so if NowDate.Year also equals birth year plus
        ' NmeCycleSum, the first case runs. A year matching none of the cases shows nothing.
        Select Case DRADEREX_NmrMain.IntrpDate.Year
            Case DRADEREX_NmrMain.NowDate.Year
                ' NmeCycleSum must be positive, or YrDecml never advances and this loop never
                ' ends. With NmeCycleSum 30 each pass adds 2.5 years, and for an interpretation
                ' year of 2024 the list runs to the first step landing in 2044 or later.
                Do Until Fix(PrsnlCycleStopYr) >= DRADEREX_NmrMain.IntrpDate.Year + 20
                    GetPrsnlCycleStopYr()
                    DRADEREX_NmrMain.PrsnlCycleStopYrStrng = DRADEREX_NmrMain.PrsnlCycleStopYrStrng & "; day " & DRADEREX_NmrMain.NmbrYrDaysIn.ToString & ", " & Fix(PrsnlCycleStopYr).ToString
                Loop
                MessageBox.Show("     " & DRADEREX_NmrMain.FRSTNME & " " & DRADEREX_NmrMain.SURNAME & "'s lifetime mid-cycle dates are DOB " & DRADEREX_NmrMain.PrsnlCycleStopYrStrng & ".", "    From Bright Path Readings -- personal mid-cycle dates for: ")
            ' Reached when the interpretation year is exactly birth year plus NmeCycleSum.
            ' Messages are shown, but the list is not extended.
            Case DRADEREX_NmrMain.NmrDOB1.Year + DRADEREX_NmrMain.NmeCycleSum
                MessageBox.Show("DRADEREX_NmrChoice.CalcPersnlCycleDates_Click #6 --- We are in DRADEREX_NmrChoice.CalcPersnlCycleDates_Click #2 ")
                MessageBox.Show("DRADEREX_NmrChoice.CalcPersnlCycleDates_Click #7 The years " & PrsnlCycleStopYr.ToString & " are the beginning dates of " & DRADEREX_NmrMain.FULLNME & " 's major lifetime cycles of " & DRADEREX_NmrMain.FULLNME & "'s life.")
            Case Is > DRADEREX_NmrMain.NmrDOB1.Year + DRADEREX_NmrMain.NmeCycleSum
                MessageBox.Show(" We are in DRADEREX_NmrChoice.CalcPersnlCycleDates_Click #8 ")
                Do Until PrsnlCycleStopYr >= DRADEREX_NmrMain.IntrpDate.Year
                    ' Adds the step straight to PrsnlCycleStopYr without calling
                    ' GetPrsnlCycleStopYr, so YrDecml and the date string stay unchanged. A
                    ' message appears on each pass.
                    DRADEREX_NmrChoice.PrsnlCycleStopYr = DRADEREX_NmrChoice.PrsnlCycleStopYr + (DRADEREX_NmrMain.NmeCycleSum / 12)
                    MessageBox.Show("DRADEREX_NmrChoice.CalcPersnlCycleDates_Click #9 --- PrsnlCycleStopYr  = " & PrsnlCycleStopYr.ToString & ", ")
                Loop
        End Select
    End Sub
    ''' <summary>
    ''' Advances the running decimal year by one cycle and works out the day within that year. The /
    ''' operator divides in floating point, so a NmeCycleSum of 30 adds 2.5 years, not 2.
    ''' </summary>
    Public Sub GetPrsnlCycleStopYr()

        DRADEREX_NmrMain.YrDecml = DRADEREX_NmrMain.YrDecml + (DRADEREX_NmrMain.NmeCycleSum / 12)
        DRADEREX_NmrMain.ShrtndDecml = DRADEREX_NmrMain.YrDecml
        DRADEREX_NmrMain.ToShortDecml()
        ' Read after ToShortDecml, so any change that call makes to YrDecml carries into the stop
        ' year.
        PrsnlCycleStopYr = DRADEREX_NmrMain.YrDecml
        ' The fraction of the year times the days in the year gives the day position. For example,
        ' 2026.5 with 365 days gives 182.5.
        DRADEREX_NmrMain.NmbrYrDaysIn = (DRADEREX_NmrMain.YrDecml - Fix(DRADEREX_NmrMain.YrDecml)) * DRADEREX_NmrMain.LeapYrYNDays
    End Sub

    Public Sub GetYrNmbrDaysIn()
        ' A month number outside 1 to 12 leaves YrNmbrDays as set by an earlier lookup.
        Select Case DRADEREX_NmrMain.SrchMnthNmbr
            Case 1 : DRADEREX_NmrMain.YrNmbrDays = 0 'January
            Case 2 : DRADEREX_NmrMain.YrNmbrDays = 31 'February
            Case 3 : DRADEREX_NmrMain.YrNmbrDays = 59 'March
            Case 4 : DRADEREX_NmrMain.YrNmbrDays = 90 'April
            Case 5 : DRADEREX_NmrMain.YrNmbrDays = 120 'May
            Case 6 : DRADEREX_NmrMain.YrNmbrDays = 151 'June
            Case 7 : DRADEREX_NmrMain.YrNmbrDays = 181 'July
            Case 8 : DRADEREX_NmrMain.YrNmbrDays = 212 'August
            Case 9 : DRADEREX_NmrMain.YrNmbrDays = 243 'September
            Case 10 : DRADEREX_NmrMain.YrNmbrDays = 273 'October
            Case 11 : DRADEREX_NmrMain.YrNmbrDays = 304 'November
            Case 12 : DRADEREX_NmrMain.YrNmbrDays = 334 'December
        End Select
        ' The offsets are the days before each month in a common year. The > 31 test skips January
        ' (0) and February (31), so the leap day is added only from March on; April in a leap year
        ' gives 91.
        If DRADEREX_NmrMain.YrNmbrDays > 31 Then
            DRADEREX_NewDateFrm.IsLeapYear()

            ' NOWLPYR is read right after IsLeapYear is called. Any value other than 0 or 1 leaves
            ' NmbrYrDaysIn unchanged.
            Select Case DRADEREX_NmrMain.NOWLPYR
                Case 1 : DRADEREX_NmrMain.NmbrYrDaysIn = DRADEREX_NmrMain.YrNmbrDays + 1
                Case 0 : DRADEREX_NmrMain.NmbrYrDaysIn = DRADEREX_NmrMain.YrNmbrDays
            End Select
        Else
            DRADEREX_NmrMain.NmbrYrDaysIn = DRADEREX_NmrMain.YrNmbrDays
        End If
    End Sub
    Public Sub GetYrNmbrDaysOut()
        ' Same table as GetYrNmbrDaysIn, but driven by this class's SrchMnthNmbrOut and stored in
        ' DRADEREX_NmrMain.NmbrYrDaysOut.
        Select Case SrchMnthNmbrOut
            Case 1 : DRADEREX_NmrMain.YrNmbrDays = 0 'January
            Case 2 : DRADEREX_NmrMain.YrNmbrDays = 31 'February
            Case 3 : DRADEREX_NmrMain.YrNmbrDays = 59 'March
            Case 4 : DRADEREX_NmrMain.YrNmbrDays = 90 'April
            Case 5 : DRADEREX_NmrMain.YrNmbrDays = 120 'May
            Case 6 : DRADEREX_NmrMain.YrNmbrDays = 151 'June
            Case 7 : DRADEREX_NmrMain.YrNmbrDays = 181 'July
            Case 8 : DRADEREX_NmrMain.YrNmbrDays = 212 'August
            Case 9 : DRADEREX_NmrMain.YrNmbrDays = 243 'September
            Case 10 : DRADEREX_NmrMain.YrNmbrDays = 273 'October
            Case 11 : DRADEREX_NmrMain.YrNmbrDays = 304 'November
            Case 12 : DRADEREX_NmrMain.YrNmbrDays = 334 'December
        End Select
        ' There is no Else branch here. January and February leave NmbrYrDaysOut as it was,
        ' whereas GetYrNmbrDaysIn sets 0 or 31.
        If DRADEREX_NmrMain.YrNmbrDays > 31 Then
            DRADEREX_NewDateFrm.IsLeapYear()

            Select Case DRADEREX_NmrMain.NOWLPYR
                Case 1 : DRADEREX_NmrMain.NmbrYrDaysOut = DRADEREX_NmrMain.YrNmbrDays + 1
                Case 0 : DRADEREX_NmrMain.NmbrYrDaysOut = DRADEREX_NmrMain.YrNmbrDays
            End Select
        End If
    End Sub
    Public Sub AddLeapYrDayYN()
        ' Tests and sets this class's own Shared NmbrYrDaysIn, not DRADEREX_NmrMain.NmbrYrDaysIn.
        If NmbrYrDaysIn > 31 Then
            DRADEREX_NewDateFrm.IsLeapYear()

            Select Case DRADEREX_NmrMain.NOWLPYR
                ' The result comes from DRADEREX_NmrMain.YrNmbrDays, the offset of the last table
                ' lookup, not from the value of NmbrYrDaysIn that was tested.
                Case 1 : NmbrYrDaysIn = DRADEREX_NmrMain.YrNmbrDays + 1
                Case 0 : NmbrYrDaysIn = DRADEREX_NmrMain.YrNmbrDays
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Chooses the output path from the current mode's flag. 0 asks the user, 1 shows a message,
    ''' and 2 goes through GoWriteDRADEREX_NmrIntrpFile, which checks the flag again. 3 writes the
    ''' whole natal set or the rest of the month.
    ''' </summary>
    Public Sub DoFileOrScreen()

        If DRADEREX_NmrMain.NAtlOrMDY = "Natl" Then
            ToFileOrScreen = DRADEREX_NmrMain.FullNatlIntrpYN
        ElseIf DRADEREX_NmrMain.NAtlOrMDY = "MDY" Then
            ToFileOrScreen = DRADEREX_NmrMain.FullMnthIntrpYN
        End If
        Select Case ToFileOrScreen
            Case 0 : ChooseNmrFile_Screen()
            Case 1 : MssgBoxWriteDRADEREXNmrData()
            Case 2 : GoWriteDRADEREX_NmrIntrpFile()
            Case 3
                Select Case DRADEREX_NmrMain.NAtlOrMDY
                    Case "Natl"
                        Print_DRADEREX_Nmbrs.WriteAllNatlToFile()
                    Case "MDY" : DRADEREX_NmrToEndOfMnth()
                End Select

        End Select
        ' Set on every path, including when no case matched.
        DRADEREX_NmrMain.RE_EAT = 1
    End Sub
    Public Sub ChooseNmrFile_Screen()
        ' For "MDY" MNTHNAME is called again after MONTHA is set, so MONTHNM in the question names
        ' the interpretation month.
        DRADEREX_DayIntrp.MNTHNAME()
        DRADEREX_NmrMain.MnthIntrp = "Write interpretations to file?"
        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl"
                DRADEREX_NmrMain.FullMnthIntrpB = "Write full natal interpretations to " & DRADEREX_NmrMain.FRSTNME & " " & DRADEREX_NmrMain.SURNAME & "'s natal File?"
            Case "MDY"
                DRADEREX_NmrMain.MONTHA = DRADEREX_NmrMain.IntrpDate.Month
                DRADEREX_DayIntrp.MNTHNAME()
                DRADEREX_NmrMain.FullMnthIntrpB = "Write interpretations for " & vbCr & DRADEREX_NmrMain.FRSTNME & " " & DRADEREX_NmrMain.SURNAME & "'s" & vbCr & "month, day and year interpretations " & vbCr & "for " & DRADEREX_NmrMain.MONTHNM & "," & DRADEREX_NmrMain.IntrpDate.Year.ToString & " to file?"
        End Select
        ' Flag 1 (show only) is set before asking, so it stays in force if the user declines both
        ' questions. Resetting the header flag makes the next DoNAtlOrMDY build the file name and
        ' header again.
        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl"
                DRADEREX_NmrMain.NatlNmbrHdrYN = 0
                DRADEREX_NmrMain.FullNatlIntrpYN = 1
            Case "MDY"
                DRADEREX_NmrMain.MDYHdrYN = 0
                DRADEREX_NmrMain.FullMnthIntrpYN = 1
        End Select
        ' Then the question is asked, whose answers may set the flag to 2 or 3 instead. At name
        ' entry NAtlOrMDY is still empty, and there is nothing to ask.
        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl", "MDY"
                InterpFullMonth()
        End Select
    End Sub
    Public Sub InterpFullMonth()
        ' Yes means chosen sections: SaveNmrIntrp opens and the flag becomes 2 (show and append).
        ' For natal, the current buffer is sent at once under that flag.
        If MessageBox.Show("You choose specific interpretations" & vbCr & " to write to the file?", DRADEREX_NmrMain.MnthIntrp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            SaveNmrIntrp.Show()
            Select Case DRADEREX_NmrMain.NAtlOrMDY
                Case "Natl"
                    DRADEREX_NmrMain.FullNatlIntrpYN = 2
                    GoWriteDRADEREX_NmrIntrpFile()
                Case "MDY"
                    DRADEREX_NmrMain.FullMnthIntrpYN = 2
            End Select

        Else
            ' Yes here means everything is appended without showing (flag 3). For "MDY" the day
            ' loop of DRADEREX_NmrToEndOfMnth starts from the interpretation day.
            If MessageBox.Show(DRADEREX_NmrMain.FullMnthIntrpB, DRADEREX_NmrMain.MnthIntrp, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Select Case DRADEREX_NmrMain.NAtlOrMDY
                    Case "Natl"
                        DRADEREX_NmrMain.FullNatlIntrpYN = 3

                    Case "MDY"
                        DRADEREX_NmrMain.FullMnthIntrpYN = 3
                        DRADEREX_NmrMain.WhichMDY = DRADEREX_NmrMain.IntrpDate.Day
                        ' Built from MONTHA, DAYA and YEARA, not from IntrpDate. MONTHA 3, DAYA 7
                        ' and YEARA 2024 give "MDY03072024.txt".
                        DRADEREX_NmrMain.MDYDate = "MDY" & DRADEREX_NmrMain.MONTHA.ToString("00") & DRADEREX_NmrMain.DAYA.ToString("00") & DRADEREX_NmrMain.YEARA.ToString & ".txt"

                        SaveNmrIntrp.Show()

                End Select
            End If
        End If

    End Sub
    Public Sub SetIntrpMnthStrng()
        ' Uses MONTHNM as last set by MNTHNAME.
        DRADEREX_NmrMain.FULLMnthIntrp = "Write interpretations to end of " & DRADEREX_NmrMain.MONTHNM & "?"
    End Sub
    Public Sub DRADEREX_NmrToEndOfMnth()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
        ' WriteDRADEREX_NmrFileHdrA writes whatever is in WriteDRADEREXNmrData, so the header text
        ' is placed in that buffer first.
        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.MssgeFileHdr
        ' The header must be written first, because WriteDRADEREX_NmrFileHdrA opens
        ' SaveNmrToFileName without append and replaces any existing file. Every later section is
        ' appended to it.
        WriteDRADEREX_NmrFileHdrA()

        DRADEREX_NewDateFrm.IsLeapYear()
        DRADEREX_NmrEntr.GETAGE()
        ' Each GoWriteDRADEREX_NmrIntrpFile below sends the buffer as it stands after the call
        ' before it, then empties it, so no section is written twice.
        DRADEREX_DayIntrp.DRADEREX_GetYearIntrpNmbr()
        GoWriteDRADEREX_NmrIntrpFile()

        DRADEREX_NmrApplyNme.DRADEREX_GetNmrYrLtrIntrp()
        GoWriteDRADEREX_NmrIntrpFile()

        DRADEREX_DayIntrp.DRADEREX_GetMnthIntrpNmbr()
        GoWriteDRADEREX_NmrIntrpFile()

        DRADEREX_NmrApplyNme.DRADEREX_GetNmrMnthLtrIntrp()
        GoWriteDRADEREX_NmrIntrpFile()

        ' Runs from WhichMDY to MONTHEND. With WhichMDY 28 and MONTHEND 30, days 28, 29 and 30 are
        ' written. If WhichMDY is already past MONTHEND, no day is written.
        Do Until DRADEREX_NmrMain.WhichMDY >= DRADEREX_NmrMain.MONTHEND + 1
            DRADEREX_DayIntrp.SetIntrpDateInfo()
            DRADEREX_DayIntrp.DRADEREX_GetDailyIntrp()
            GoWriteDRADEREX_NmrIntrpFile()

            DRADEREX_NmrApplyNme.InterpDAYLtr()
            DRADEREX_NmrApplyNme.DRADEREX_GetNmrDayLtrIntrp()
            GoWriteDRADEREX_NmrIntrpFile()

            ' DateAdd lets the Date roll over month ends. DAYA and WhichMDY are advanced
            ' separately, by plain addition.
            DRADEREX_NmrMain.IntrpDate = DateAdd(DateInterval.Day, 1, DRADEREX_NmrMain.IntrpDate)
            ' Tested after the date has moved on. For a birth date of 15 May, the year section for
            ' the new age is appended right after day 14's sections, before day 15's.
            If DRADEREX_NmrMain.IntrpDate.Month = DRADEREX_NmrMain.NmrDOB1.Month AndAlso DRADEREX_NmrMain.IntrpDate.Day = DRADEREX_NmrMain.NmrDOB1.Day Then
                DRADEREX_NewDateFrm.IsLeapYear()
                DRADEREX_NmrEntr.GETAGE()
                DRADEREX_NmrMain.NowAge = DRADEREX_NmrMain.NowAge + 1
                DRADEREX_NmrApplyNme.DRADEREX_GetNmrYrLtrIntrp()
                GoWriteDRADEREX_NmrIntrpFile()
            End If

            DRADEREX_NmrMain.DAYA = DRADEREX_NmrMain.DAYA + 1
            DRADEREX_NmrMain.WhichMDY = DRADEREX_NmrMain.WhichMDY + 1

            ' Emptied at the end of each day, so nothing from that day carries into the next one.
            DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
            If DRADEREX_NmrMain.WhichMDY = DRADEREX_NmrMain.MONTHEND + 1 Then
                Exit Do
            End If
        Loop

    End Sub
    Public Sub DoNAtlOrMDY()
        ' A natal read always rebuilds the file name and header. A month read rebuilds them only
        ' while MDYHdrYN is 0. Any other value keeps the last ones.
        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl" : NAtlOrMDYHdr()
            Case "MDY"
                Select Case DRADEREX_NmrMain.MDYHdrYN
                    Case 0 : NAtlOrMDYHdr()
                    Case 1
                End Select
        End Select
    End Sub
    Public Sub FullMnthIntrpYNis4()
        If DRADEREX_NmrMain.FullMnthIntrpYN = 4 Then
            ' Goes back Day - 1 days to the first of the month; 17 March goes back 16 days to 1
            ' March. WhichMDY is set to 1 to match.
            DRADEREX_NmrMain.IntrpDate = DateAdd(DateInterval.Day, -(DRADEREX_NmrMain.IntrpDate.Day - 1), DRADEREX_NmrMain.IntrpDate)
            DRADEREX_NmrMain.WhichMDY = 1
            DRADEREX_NewDateFrm.EvalIntrpDate()
            DRADEREX_NewDateFrm.IntrpDatePicker2.Value = DRADEREX_NmrMain.IntrpDate.ToShortDateString
        End If
    End Sub
    Public Sub GoWriteDRADEREX_NmrIntrpFile()

        ' 1 shows the text only, 2 shows it and appends it to the file, 3 and 4 append without
        ' showing. The flag is the one of the mode being read, natal or month, day and year.
        Dim WriteYN = DRADEREX_NmrMain.FullMnthIntrpYN
        If DRADEREX_NmrMain.NAtlOrMDY = "Natl" Then WriteYN = DRADEREX_NmrMain.FullNatlIntrpYN
        ' A flag of 0 or any value not listed shows and writes nothing.
        Select Case WriteYN
            Case 1 : MssgBoxWriteDRADEREXNmrData()
            Case 2 : MssgBoxWriteDRADEREXNmrData() : WriteDRADEREX_NmrFileHdrB()
            Case 3, 4 : WriteDRADEREX_NmrFileHdrB()
        End Select
        ' Cleared on every path, even when nothing was shown or written, so the next section
        ' starts empty.
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
    End Sub
    Public Sub WriteNmrFile_Screen()
        ' Branches on DRADEREX_NmrFileHdrYN, whereas GoWriteDRADEREX_NmrIntrpFile then branches on
        ' the mode flag.
        Select Case DRADEREX_NmrMain.DRADEREX_NmrFileHdrYN
            ' WriteDRADEREX_NmrFileHdrA writes the buffer and then clears it, so
            ' WriteDRADEREX_NmrFileHdrB after it appends only blank lines.
            Case 1 : MssgBoxWriteDRADEREXNmrData() : Me.Show() : WriteDRADEREX_NmrFileHdrA() : WriteDRADEREX_NmrFileHdrB()
            Case 2 : IntrpWindow.IntrpBoxText.Text = DRADEREX_NmrMain.WriteDRADEREXNmrData : GoWriteDRADEREX_NmrIntrpFile()
            Case 3, 4 : IntrpWindow.IntrpBoxText.Text = DRADEREX_NmrMain.WriteDRADEREXNmrData : GoWriteDRADEREX_NmrIntrpFile()
        End Select
    End Sub
    Public Sub NAtlOrMDYHdr()
        ' Cleared first, so a NAtlOrMDY other than the two modes leaves no file name.
        DRADEREX_NmrMain.SaveNmrToFileName = ""
        Select Case DRADEREX_NmrMain.NAtlOrMDY
            Case "Natl"
                ' One natal file per surname and first-name letter, so each later header write
                ' replaces it.
                DRADEREX_NmrMain.NatlWriteFileNme = DRADEREX_NmrMain.IntrpFileDrvFldrFileName & DRADEREX_NmrMain.SURNAME & DRADEREX_NmrMain.FrstNmeLtr & "NatlIntrp.txt"
                DRADEREX_NmrMain.SaveNmrToFileName = DRADEREX_NmrMain.NatlWriteFileNme
                ' Birth month and day are written without leading zeros, such as 5/7/1980. The
                ' month header below takes its parts from NmrDOB1 instead.
                DRADEREX_NmrMain.NatlFileHdr = "Natal Number interpretations for:" & vbCr & "     " & DRADEREX_NmrMain.FULLNME & " DOB: " & DRADEREX_NmrMain.MONTH1.ToString & "/" & DRADEREX_NmrMain.DAY1.ToString & "/" & DRADEREX_NmrMain.YEAR1.ToString & vbCr
                DRADEREX_NmrMain.MssgeFileHdr = ""
                ' MssgeFileHdr is the text that DRADEREX_NmrToEndOfMnth writes as the file header
                ' and that MssgBoxWriteDRADEREXNmrData puts before each message.
                DRADEREX_NmrMain.MssgeFileHdr = DRADEREX_NmrMain.NatlFileHdr
            Case "MDY"

                ' Month and day take two digits each, so 1/12/2024 and 11/2/2024 end in
                ' MDY01122024.txt and MDY11022024.txt.
                ' IntrpFileDrvFldrFileName is prefixed as it stands, so it must already end with a
                ' path separator to name a folder.
                DRADEREX_NmrMain.MDYWriteFileNme = DRADEREX_NmrMain.IntrpFileDrvFldrFileName & DRADEREX_NmrMain.SURNAME & DRADEREX_NmrMain.FrstNmeLtr & "MDY" & DRADEREX_NmrMain.IntrpDate.Month.ToString("00") & DRADEREX_NmrMain.IntrpDate.Day.ToString("00") & DRADEREX_NmrMain.IntrpDate.Year.ToString & ".txt"
                DRADEREX_NmrMain.SaveNmrToFileName = DRADEREX_NmrMain.MDYWriteFileNme
                DRADEREX_NmrMain.MDYFileHdr = "YEAR, MONTH and DAY Numerology interpretation by date and by name for: " & DRADEREX_NmrMain.FULLNME & " DOB: " & DRADEREX_NmrMain.NmrDOB1.Month.ToString & "/" & DRADEREX_NmrMain.NmrDOB1.Day.ToString & "/" & DRADEREX_NmrMain.NmrDOB1.Year.ToString & vbCr
                DRADEREX_NmrMain.MssgeFileHdr = ""
                DRADEREX_NmrMain.MssgeFileHdr = DRADEREX_NmrMain.MDYFileHdr
        End Select
    End Sub
    Public Sub WriteDRADEREX_NmrFileHdrA()

        ' StreamWriter with only a path creates the file or overwrites it, so this call starts the
        ' file afresh.
        Dim objWriter As New System.IO.StreamWriter(DRADEREX_NmrMain.SaveNmrToFileName)
        With objWriter
            .WriteLine(DRADEREX_NmrMain.WriteDRADEREXNmrData)
            DRADEREX_NmrMain.WriteDRADEREXNmrData = vbCr
            ' WriteLine adds a line ending after the carriage return, so a blank separator follows
            ' the header.
            .WriteLine(DRADEREX_NmrMain.WriteDRADEREXNmrData)
            .Close()
        End With
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
    End Sub
    Public Sub WriteDRADEREX_NmrFileHdrB()
        ' The True argument appends, and the file is created if it does not exist yet.
        Dim objWriter As New System.IO.StreamWriter(DRADEREX_NmrMain.SaveNmrToFileName, True)

        With objWriter
            .WriteLine(DRADEREX_NmrMain.WriteDRADEREXNmrData)
            DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
            DRADEREX_NmrMain.WriteDRADEREXNmrData = vbCr
            .WriteLine(DRADEREX_NmrMain.WriteDRADEREXNmrData)
            .Close()
        End With

        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
    End Sub
    Public Sub WriteDRADEREX_NmrDataFile()
        ' Appends the buffer without the blank separator line that WriteDRADEREX_NmrFileHdrB adds.
        Dim objWriter As New System.IO.StreamWriter(DRADEREX_NmrMain.SaveNmrToFileName, True)
        With objWriter
            .WriteLine(DRADEREX_NmrMain.WriteDRADEREXNmrData)
            .Close()
        End With
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
    End Sub
    Public Sub PersnlCycleNmbrsInfrmtn()
        ' Splits NmeCycleSum months into years, months and days. 30 gives 2.5, so 2 years, then
        ' 0.5 × 12 = 6 months, then 30 × (6 - 6) = 0 days.
        DRADEREX_NmrMain.NmeCycleSumYrs = Fix(DRADEREX_NmrMain.NmeCycleSum / 12)
        DRADEREX_NmrMain.NmeCycleSumYMDsMnths = (DRADEREX_NmrMain.NmeCycleSum / 12) - DRADEREX_NmrMain.NmeCycleSumYrs
        DRADEREX_NmrMain.NmeCycleSumYMDs = Fix(DRADEREX_NmrMain.NmeCycleSumYMDsMnths * 12)
        DRADEREX_NmrMain.NmeCycleSumMDs = CInt(30 * ((DRADEREX_NmrMain.NmeCycleSumYMDsMnths * 12) - (DRADEREX_NmrMain.NmeCycleSumYMDs)))
        ' The same NmeCycleSum is reported as a count of days for the daily cycle and a count of
        ' years for the yearly cycle.
        DRADEREX_NmrMain.NmeCycleSumMssge = DRADEREX_NmrMain.FRSTNME & " " & DRADEREX_NmrMain.SURNAME & "'s Personal Cycle numbers cover:" & vbCr & DRADEREX_NmrMain.NmeCycleSum.ToString & " days on your daily cycle." & vbCr & DRADEREX_NmrMain.NmeCycleSumYrs.ToString & " Years and " & DRADEREX_NmrMain.NmeCycleSumYMDs & " Month/s on your month cycle" & vbCr & DRADEREX_NmrMain.NmeCycleSum.ToString & " years on your yearly cycle! "

        MessageBox.Show(DRADEREX_NmrMain.NmeCycleSumMssge, "     Your Personal Cycle numbers from Bright Path Readings", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Public Sub MssgBoxWriteDRADEREXNmrData()
        ' Does not clear the buffer; GoWriteDRADEREX_NmrIntrpFile clears it after calling this.
        MessageBox.Show(" " & DRADEREX_NmrMain.MssgeFileHdr & DRADEREX_NmrMain.WriteDRADEREXNmrData & " ")
    End Sub

    Private Sub DRADEREX_ChoiceCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DRADEREX_ChoiceCancel.Click
        DRADEREX_NmrEntr.ReRead = 0
        DRADEREX_NmrWINMod1.RE_EAT = 0
        DRADEREX_NmrMain.DRADEREX_YouthBase = 0
        DRADEREX_NmrMain.DRADEREX_MidBase = 0
        DRADEREX_NmrMain.DRADEREX_EldrBase = 0
        DRADEREX_NmrMain.DRADEREX_SpiritBase = 0
        DRADEREX_NmrMain.DRADEREX_Mnth1Choppd = 0
        DRADEREX_NmrMain.DRADEREX_Day1Choppd = 0
        DRADEREX_NmrMain.DRADEREX_Yr1Choppd = 0
        DRADEREX_NmrMain.FullMnthIntrpYN = 0
        DRADEREX_NmrMain.MDYHdrYN = 0
        ' Set to 2, not 0, so natal output is again both shown and appended until another choice
        ' changes it.
        DRADEREX_NmrMain.FullNatlIntrpYN = 2
        DRADEREX_NmrMain.NatlNmbrHdrYN = 0

        DRADEREX_NmrMain.Show()
        ' Close disposes this default instance, and the next use of DRADEREX_NmrChoice builds a new
        ' form. The Shared fields keep their values.
        Me.Close()
    End Sub

    Private Sub DRADEREX_NmrChoice_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        DRADEREX_NmrMain.HideWhichIntrp()
        ' Load runs for each new instance, so after Cancel the rebuilt form opens on the last
        ' interpretation date.
        IntrpDatePicker3.Value = DRADEREX_NmrMain.IntrpDate.ToShortDateString
    End Sub
End Class
