' Picks one letter from the name's cycle letters for a chosen year, month and day, then turns that
' letter into a block of keyword text that is shown in IntrpWindow and written through
' DRADEREX_NmrChoice. For each period, an Interp...Ltr method measures the years, months or days
' from NmrDOB1 to IntrpDate into DRADEREX_NmrMain.MDY_AGE. SetMDY_Ltrs folds that count into a
' target position within NmeCycleSum, and READLTRS2 walks NmeCycleLtrs, summing reduced letter
' values until it reaches that target. The form load computes all three letters in turn, and each
' button rebuilds and outputs the text for one period. Results pass between steps through shared
' public fields, chiefly PROGSUBLTR, PROGINTRP and MDY_AGE, so the steps must run in the order
' shown.
Public Partial Class DRADEREX_NmrApplyNme

    Public IntrpDayLtr As String
    Public IntrpMnthLtr As String
    Public IntrpYrLtr As String
    ''' <summary>
    ''' Holds the letter chosen for the current period. READLTRS2 sets it, ALPHINTRP picks its text
    ''' by it, and each Get...Intrp method uses whatever it holds when ALPHINTRP is called.
    ''' </summary>
    Public PROGSUBLTR As String
    ''' <summary>
    ''' Holds interpretation text built in pieces: a header first, then " are" and the letter's text
    ''' from ALPHINTRP. The result is shown in IntrpWindow and appended to WriteDRADEREXNmrData.
    ''' </summary>
    Public PROGINTRP As String
    Public IntrpELtr1 As String
    Public IntrpDecml As Decimal
    ''' <summary>
    ''' Holds the quotient of MDY_AGE over NmeCycleSum in SetMDY_Ltrs. It is a Decimal so the
    ''' fraction of a cycle survives the division.
    ''' </summary>
    Public IntrpNMENMBRa As Decimal
    ''' <summary>
    ''' Running total of reduced letter values in READLTRS2, compared against IntrpNMENMBR to decide
    ''' where the walk stops.
    ''' </summary>
    Public IntrpNmbrSum As Integer
    ''' <summary>
    ''' Letter count of NmeCycleLtrs, used as the upper bound of the READLTRS2 loop.
    ''' </summary>
    Public Read2L1 As Integer
    ''' <summary>
    ''' Reset to 0 at the start of READLTRS2 and not changed anywhere in this class, so the second
    ''' stop test there compares against 0 minus the current letter value.
    ''' </summary>
    Public TimesNmeNmbr As Integer
    ''' <summary>
    ''' Holds the whole cycles completed, which is the integer part of IntrpNMENMBRa.
    ''' </summary>
    Public IntrpNMENMBRb As Integer
    Public L2 As Integer
    ''' <summary>
    ''' Loads the month letter saved by InterpMNTHLtr. DRADEREX_GetNmrMnthLtrIntrp then recomputes
    ''' the letter from IntrpDate before it builds the text.
    ''' </summary>
    Public Sub DRADEREX_NmrMnthLtrBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_NmrMnthLtrBtn.Click
        PROGSUBLTR = DRADEREX_NmrMain.PROGSUBLTRMnth
        Call DRADEREX_GetNmrMnthLtrIntrp()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Loads the day letter saved by InterpDAYLtr. The called method recomputes it before building
    ''' the text.
    ''' </summary>
    Public Sub DRADEREX_NmrDayLtrBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_NmrDayLtrBtn.Click
        PROGSUBLTR = DRADEREX_NmrMain.PROGSUBLTRDay
        Call DRADEREX_GetNmrDayLtrIntrp()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Loads the year letter saved by InterpYRLtr. The called method recomputes it through
    ''' InterpYRLtr.
    ''' </summary>
    Public Sub DRADEREX_NmrYrLtrBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_NmrYrLtrBtn.Click
        PROGSUBLTR = DRADEREX_NmrMain.PROGSUBLTRYr
        Call DRADEREX_GetNmrYrLtrIntrp() 'YR INTERPRETATION WORK
        Exit Sub
    End Sub
    ''' <summary>
    ''' Builds and outputs the year interpretation. WriteDRADEREXNmrData is emptied first so the
    ''' file write receives only this period's entry. InterpYRLtr must run before ALPHINTRP because
    ''' it sets PROGSUBLTR. It also leaves MDY_AGE equal to AGE, so the header (AGE) and IntrpPriod
    ''' (MDY_AGE) show the same number.
    ''' </summary>
    Public Sub DRADEREX_GetNmrYrLtrIntrp() 'YR INTERPRETATION WORK
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
        InterpYRLtr()
        PROGINTRP = ""
        PROGINTRP = "Keywords for you during your " & DRADEREX_NmrMain.AGE.ToString & "th year"
        ' ALPHINTRP appends to PROGINTRP rather than replacing it, so the header set just above
        ' must be in place first.
        Call ALPHINTRP()
        IntrpWindow.IntrpBoxText.Text = PROGINTRP
        ' IntrpPriod holds text only while GoWriteDRADEREX_NmrIntrpFile runs. It is cleared right
        ' after the call, so code outside that call sees it empty.
        DRADEREX_DayIntrp.IntrpPriod = " throughout your " & DRADEREX_NmrMain.MDY_AGE.ToString & "th year -- "
        ' Chr(13) is a carriage return, so the entry is the first name followed by the indented
        ' interpretation on its own line.
        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.WriteDRADEREXNmrData & Chr(13) & DRADEREX_NmrMain.FRSTNME & Chr(13) & "     " & PROGINTRP
        DRADEREX_NmrChoice.GoWriteDRADEREX_NmrIntrpFile()
        DRADEREX_DayIntrp.IntrpPriod = ""
    End Sub
    ''' <summary>
    ''' Runs the same steps as the year method, this time on the month count from InterpMNTHLtr.
    ''' </summary>
    Public Sub DRADEREX_GetNmrMnthLtrIntrp() 'MNTH INTERPRETATION WORK
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""
        InterpMNTHLtr()
        ' InterpMNTHLtr has just copied PROGSUBLTR into PROGSUBLTRMnth, so this reads back the
        ' same letter.
        PROGSUBLTR = DRADEREX_NmrMain.PROGSUBLTRMnth
        PROGINTRP = ""
        ' The header names the calendar month and year from DRADEREX_NmrMain, not the month count
        ' that picked the letter.
        PROGINTRP = "Keywords for you during " & DRADEREX_NmrMain.MONTHNM & ", " & DRADEREX_NmrMain.YEARA.ToString & " ---"
        Call ALPHINTRP()
        IntrpWindow.IntrpBoxText.Text = PROGINTRP
        ' The age shown is NowAge rather than MDY_AGE, because at this point MDY_AGE holds a month
        ' count, for example 400 for someone a little over 33 years old.
        DRADEREX_DayIntrp.IntrpPriod = " throughout your age of " & DRADEREX_NmrMain.NowAge.ToString & " Yrs during " & DRADEREX_NmrWINMod1.YEARA.ToString
        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.WriteDRADEREXNmrData & Chr(13) & DRADEREX_NmrMain.FRSTNME & Chr(13) & "     " & PROGINTRP
        DRADEREX_NmrChoice.GoWriteDRADEREX_NmrIntrpFile()
        DRADEREX_DayIntrp.IntrpPriod = ""
    End Sub
    ''' <summary>
    ''' Runs the same steps for the day count. SetIntrpDateInfo runs before the day letter is
    ''' computed and before MONTHNM, DAYA and YEARA are read for the header.
    ''' </summary>
    Public Sub DRADEREX_GetNmrDayLtrIntrp() 'DAY INTERPRETATION WORK
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

        DRADEREX_DayIntrp.SetIntrpDateInfo()
        Call InterpDAYLtr()
        PROGSUBLTR = DRADEREX_NmrMain.PROGSUBLTRDay
        PROGINTRP = ""
        ' The header reads MONTHNM, DAYA and YEARA as they stand after SetIntrpDateInfo.
        PROGINTRP = "Keywords for you on " & DRADEREX_NmrMain.MONTHNM & " " & DRADEREX_NmrMain.DAYA.ToString & ", " & DRADEREX_NmrMain.YEARA.ToString & " ---"
        Call ALPHINTRP()
        IntrpWindow.IntrpBoxText.Text = PROGINTRP
        ' IntrpPriod names the calendar date rather than an age, since MDY_AGE holds a day count
        ' here.
        DRADEREX_DayIntrp.IntrpPriod = " the day of " & DRADEREX_NmrMain.MONTHNM & " " & DRADEREX_NmrMain.DAYA.ToString & ", " & DRADEREX_NmrMain.YEARA.ToString
        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.WriteDRADEREXNmrData & Chr(13) & DRADEREX_NmrMain.FRSTNME & Chr(13) & "     " & PROGINTRP
        DRADEREX_NmrChoice.GoWriteDRADEREX_NmrIntrpFile()
        DRADEREX_DayIntrp.IntrpPriod = ""
    End Sub

    ''' <summary>
    ''' Opens the new-date form and closes this one. When this form loads again, its Load handler
    ''' recomputes all three letters.
    ''' </summary>
    Private Sub NewDateNmeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewDateNmeBtn.Click
        DRADEREX_NewDateFrm.Show()
        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns to the choice form and closes this one.
    ''' </summary>
    Private Sub ApplyNmeClose(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyNme_Close.Click
        DRADEREX_NmrChoice.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Chooses the letter for the current period. It walks NmeCycleLtrs from the first letter,
    ''' reduces each letter's value and adds it to IntrpNmbrSum. The loop stops at the first letter
    ''' where the sum reaches IntrpNMENMBR (tested from the second letter on) or where the position
    ''' equals IntrpNMENMBR. That letter is returned and left in PROGSUBLTR.
    ''' </summary>
    Public Function READLTRS2()
        DRADEREX_NmrMain.IntrpName1 = DRADEREX_NmrMain.FULLNME
        ' This local is Object, and it hides the Integer field L2, so the loop never reads or
        ' writes the field.
        Dim L2 As Object
        L2 = 0
        IntrpNmbrSum = 0
        TimesNmeNmbr = 0
        IntrpELtr1 = ""
        ' All outputs are cleared before the walk, so a name with no letters yields an empty
        ' letter rather than one left over from the previous period.
        DRADEREX_NmrMain.ELtra = ""
        Print_DRADEREX_Nmbrs.E1a = 0
        PROGSUBLTR = ""
        ' Len of an empty string is 0, so the loop body never runs for an empty NmeCycleLtrs and
        ' the function returns an empty string.
        Read2L1 = Len(DRADEREX_NmrMain.NmeCycleLtrs)
        For L2 = 1 To Read2L1
            ' The first letter only seeds the running sum, and no sum test runs for it. The first
            ' letter can therefore be chosen only when IntrpNMENMBR is 1.
            If L2 = 1 Then
                DRADEREX_NmrMain.ELtra = Microsoft.VisualBasic.Left(DRADEREX_NmrMain.NmeCycleLtrs, L2)
                PROGSUBLTR = DRADEREX_NmrMain.ELtra
                IntrpELtr1 = DRADEREX_NmrMain.ELtra
                ' ALPHADATA is called while ELtra holds the letter, and the code then reads that
                ' letter's value from E1a.
                Print_DRADEREX_Nmbrs.ALPHADATA()
                Call E1aTooLrg()
                ' These lines repeat the reduction on the value E1aTooLrg has just stored in E1a.
                ' A value of 9 or less passes through unchanged.
                Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.E1a
                Select Case Print_DRADEREX_Nmbrs.NMBRIN
                    Case Is > 9
                        Print_DRADEREX_Nmbrs.RESHRNK()
                        Print_DRADEREX_Nmbrs.YR12 = Print_DRADEREX_Nmbrs.NMBRIN
                        Print_DRADEREX_Nmbrs.YR8 = Print_DRADEREX_Nmbrs.NMBRIN
                End Select
                Print_DRADEREX_Nmbrs.E1a = Print_DRADEREX_Nmbrs.NMBRIN
                ' This runs after the reduction, so K and V enter the sum as 11 and 22.
                Call SetK_VValues()
                IntrpNmbrSum = Print_DRADEREX_Nmbrs.E1a
                Select Case L2
                    Case DRADEREX_NmrMain.IntrpNMENMBR
                        Exit For
                End Select
            ElseIf L2 > 1 Then
                ' Mid takes the single character at position L2, matching what Left returned for
                ' position 1.
                DRADEREX_NmrMain.ELtra = Mid(DRADEREX_NmrMain.NmeCycleLtrs, L2, 1)
                PROGSUBLTR = DRADEREX_NmrMain.ELtra
                IntrpELtr1 = DRADEREX_NmrMain.ELtra
                Print_DRADEREX_Nmbrs.ALPHADATA()
                Call E1aTooLrg()
                Call SetK_VValues()
                ' Example: reduced values 5, 5 and 5 with a target of 12 give sums 5, 10 and 15.
                ' With MDY_AGE at 1 or more, the walk stops at the third letter.
                IntrpNmbrSum = IntrpNmbrSum + Print_DRADEREX_Nmbrs.E1a
                Select Case IntrpNmbrSum
                    ' The first letter whose running sum meets or passes the target is chosen. A
                    ' large value such as V's 22 can jump well past the target and still stop
                    ' here.
                    Case Is >= DRADEREX_NmrMain.IntrpNMENMBR
                        PROGSUBLTR = DRADEREX_NmrMain.ELtra
                        Exit For
                    ' With TimesNmeNmbr at 0, this test reads IntrpNmbrSum > -E1a, and the inner
                    ' test needs MDY_AGE below 1. This stop therefore applies only to a zero or
                    ' negative period count.
                    Case Is > (TimesNmeNmbr - Print_DRADEREX_Nmbrs.E1a)
                        Select Case DRADEREX_NmrMain.MDY_AGE
                            Case Is < (TimesNmeNmbr + 1)
                                PROGSUBLTR = DRADEREX_NmrMain.ELtra
                                Exit For
                        End Select
                End Select
            End If
            ' This is the position stop. When the loop index equals IntrpNMENMBR, the current
            ' letter is chosen even if the sum has not reached the target. Otherwise the loop
            ' moves to the next letter.
            Select Case L2
                Case DRADEREX_NmrMain.IntrpNMENMBR
                    PROGSUBLTR = DRADEREX_NmrMain.ELtra
                    Exit For
                Case Else
                    Continue For
            End Select
        Next
        ' If no stop fired, PROGSUBLTR still holds the last letter read.
        Return PROGSUBLTR
    End Function
    ''' <summary>
    ''' Reduces E1a when it exceeds 9. The value is copied into NMBRIN, RESHRNK works on NMBRIN, and
    ''' the result is copied back to E1a and also to YR12 and YR8. A value of 9 or less returns
    ''' unchanged and leaves YR12 and YR8 as they were.
    ''' </summary>
    Public Function E1aTooLrg()
        Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.E1a
        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 9
                Print_DRADEREX_Nmbrs.RESHRNK()
                Print_DRADEREX_Nmbrs.YR12 = Print_DRADEREX_Nmbrs.NMBRIN
                Print_DRADEREX_Nmbrs.YR8 = Print_DRADEREX_Nmbrs.NMBRIN
        End Select
        Print_DRADEREX_Nmbrs.E1a = Print_DRADEREX_Nmbrs.NMBRIN
        Return Print_DRADEREX_Nmbrs.E1a
    End Function
    ''' <summary>
    ''' Turns the period count in MDY_AGE into a target position within one pass of NmeCycleSum. A
    ''' count up to NmeCycleSum is used as is, so 25 with a sum of 30 stays 25. A larger count keeps
    ''' only its fraction of a cycle, scaled back up by NmeCycleSum. An exact multiple, such as 60
    ''' over 30, leaves a fraction of 0, so the target becomes 0.
    ''' </summary>
    Public Function SetMDY_Ltrs()
        IntrpNMENMBRa = 0
        IntrpNMENMBRb = 0
        DRADEREX_NmrMain.IntrpNMENMBR = 0

        Select Case DRADEREX_NmrMain.MDY_AGE
            Case Is <= DRADEREX_NmrMain.NmeCycleSum
                DRADEREX_NmrMain.IntrpNMENMBR = DRADEREX_NmrMain.MDY_AGE
            Case Is > DRADEREX_NmrMain.NmeCycleSum
                ' Decimal division keeps the fraction. Example: MDY_AGE 80 and NmeCycleSum 30 give
                ' a = 2.666..., Fix keeps the 2 whole cycles in b, and the target becomes
                ' 30 * 0.666..., or 20 after rounding.
                IntrpNMENMBRa = DRADEREX_NmrMain.MDY_AGE / DRADEREX_NmrMain.NmeCycleSum
                IntrpNMENMBRb = Fix(IntrpNMENMBRa)
                DRADEREX_NmrMain.IntrpNMENMBR = DRADEREX_NmrMain.NmeCycleSum * (IntrpNMENMBRa - IntrpNMENMBRb)
        End Select
        ' Decimal.Round with no mode rounds halves to the even whole number, so 12.5 becomes 12
        ' and 13.5 becomes 14.
        DRADEREX_NmrMain.IntrpNMENMBR = Decimal.Round(DRADEREX_NmrMain.IntrpNMENMBR)
        Return DRADEREX_NmrMain.IntrpNMENMBR
    End Function
    ''' <summary>
    ''' Sets MDY_AGE to the number of days from NmrDOB1 to IntrpDate. SetMDY_Ltrs must run before
    ''' READLTRS2, which reads the target it stores. The letter goes to the day button and to
    ''' PROGSUBLTRDay, where the day click handler reads it.
    ''' </summary>
    Public Sub InterpDAYLtr()
        DRADEREX_NmrMain.MDY_AGE = DateDiff(DateInterval.Day, DRADEREX_NmrMain.NmrDOB1, DRADEREX_NmrMain.IntrpDate)
        Call SetMDY_Ltrs()
        Call READLTRS2()
        DRADEREX_NmrDayLtrBtn.Text = PROGSUBLTR
        DRADEREX_NmrMain.PROGSUBLTRDay = PROGSUBLTR
    End Sub
    ''' <summary>
    ''' DateDiff with DateInterval.Month counts month boundaries crossed and ignores the day of the
    ''' month, so January 31 to February 1 counts as 1.
    ''' </summary>
    Public Sub InterpMNTHLtr()
        DRADEREX_NmrMain.MDY_AGE = DateDiff(DateInterval.Month, DRADEREX_NmrMain.NmrDOB1, DRADEREX_NmrMain.IntrpDate)
        Call SetMDY_Ltrs()
        Call READLTRS2()
        DRADEREX_NmrMnthLtrBtn.Text = PROGSUBLTR
        DRADEREX_NmrMain.PROGSUBLTRMnth = PROGSUBLTR
    End Sub
    ''' <summary>
    ''' The DateDiff year count is replaced by AGE, read after IsLeapYear and GETAGE have run. The
    ''' year letter therefore follows AGE rather than the number of calendar year boundaries
    ''' crossed.
    ''' </summary>
    Public Sub InterpYRLtr()
        DRADEREX_NmrMain.MDY_AGE = DateDiff(DateInterval.Year, DRADEREX_NmrMain.NmrDOB1, DRADEREX_NmrMain.IntrpDate)
        DRADEREX_NewDateFrm.IsLeapYear()
        DRADEREX_NmrEntr.GETAGE()
        DRADEREX_NmrMain.MDY_AGE = DRADEREX_NmrMain.AGE
        Call SetMDY_Ltrs()
        Call READLTRS2()
        DRADEREX_NmrYrLtrBtn.Text = PROGSUBLTR
        DRADEREX_NmrMain.PROGSUBLTRYr = PROGSUBLTR
    End Sub
    ''' <summary>
    ''' Forces the values of K and V to 11 and 22. Every other letter keeps the value already in
    ''' E1a.
    ''' </summary>
    Public Sub SetK_VValues()
        Select Case DRADEREX_NmrMain.ELtra
            Case "K"
                Print_DRADEREX_Nmbrs.E1a = 11
            Case "V"
                Print_DRADEREX_Nmbrs.E1a = 22
        End Select
    End Sub
    ''' <summary>
    ''' Appends " are" and the fixed text for PROGSUBLTR to PROGINTRP. Callers ignore the return
    ''' value and read PROGINTRP instead. A PROGSUBLTR that matches none of the 26 single-letter
    ''' cases, such as the empty string READLTRS2 returns for a name with no letters, adds only "
    ''' are".
    ''' </summary>
    Function ALPHINTRP()
        PROGINTRP = PROGINTRP & " are"
        Select Case PROGSUBLTR
            Case "A"
                ' Each Chr(13) inside these texts starts a new line wherever the text is shown or
                ' written.
                PROGINTRP = PROGINTRP & "-> Creativity, Courage, Determination, Enterprise, Independence, Original." & Chr(13) & " ---- You will likely experience BREAKTHROUGHS in CONSCIOUSNESS and SPIRITUAL ILLUMINATION at this time. NEW UNDERTAKINGS can bring about a PROMOTION resulting in a CHANGE in in your JOB or RESIDENCE. This, in turn, can bring NEW FRIENDS and/or OPPORTUNITIES. If you act/react in a NEGATIVE manner at this time, SETBACKS or REVERSALS are indicated."
            Case "B"
                PROGINTRP = PROGINTRP & " ---- You will experience fixed views. Other aspects can easily influence your emotions. It is important that you do not become overly sensitive. "
            Case "C"
                PROGINTRP = PROGINTRP & " ---- Energized, extravagant, impulsive. Skillful. Speaking. Versatility." & Chr(13) & " ---- This will be a TIME TO ENJOY LIFE as NEW ADVENTURES and FRIENDS will come your way. " & Chr(13) & "    Also, look for the opportunity of NEW BUSINESS ENDEAVORS. MARITAL DIFFICULTIES are likely to SURFACE at this time." & Chr(13) & "    You will likely experience INSPIRED CREATIVE THINKING with HEIGHTENED INTUITION AND PSYCHIC EXPERIENCES." & Chr(13) & "    You should STUDY WAYS to IMPROVE yourself. This will be a good period to FOLLOW your own GUIDANCE rather than the guidance of others."
            Case "D"
                PROGINTRP = PROGINTRP & " ---- Authority. Balance. Business acumen. Perseverance. Organization." & Chr(13) & " ---- Your health will be STRESSED at this time, especially in being CAREFULL with your NUTRITION and DIET. With STRAINED LOVE RELATIONS as part of your life at this time, this would be a good time to FERRET OUT LOCKED-UP EMOTIONS that are likely to be binding you. This would be a good time to BUILD a SOLID FOUNDATION in your HOME, CAREER, LOVE, or PERSONAL CONSCIOUSNESS.    At this time, you might want to PAY more ATTENTION to ORGANIZATION in your life. There may be some ACTIVITY with your RESIDENCE or PROPERTY, either buying/selling property or through a change of residence. BUSINESS TRIPS of one type or another are likely to be a major focus at this time."
            Case "E"
                PROGINTRP = PROGINTRP & " ---- Amusement. Change, and Communication. Intellect, Intuition, Opportunity, and Skill." & Chr(13) & " ---- At this time you will likely experience ACCELERATED ACTIVITIES that bring CHAOTIC HAPPENINGS WITH UNEXPECTED TWISTS." & Chr(13) & "    A strong DESIRE FOR FREEDOM can cause TENSION in the HOME. This tension and FLUCTUATIONS IN JOB AND BUSINESS, are likely to bring about a POSSIBLE CHANGE IN RESIDENCE OR JOB, and even a NEW JOB DIRECTION. MANY SHORT TRAVELS are in store for you at this time. An ACTIVE LOVE LIFE is also likely in store for you, although this may only be on the platonic level. Strong INTERESTS IN RELIGION, PHILOSOPHY, AND OCCULTISM can be developed through NEW (AND SOMETIMES ECCENTRIC) AQUAINTANCES."
            Case "F"
                PROGINTRP = PROGINTRP & " ---- You may be a comforter during this time. Domestic situations will be prominent. " & Chr(13) & "    You will likely be more friendly and helpful. You may experience more Love and loyalty. " & Chr(13) & "    You can be the planner at this time. " & Chr(13) & "DISCORD OR HARMONY IN THE HOME is accentuated for you as HOME and PERSONAL RESPONSIBILITIES will come more into focus at this time. Personal EMOTIONAL ADJUSTMENTS on your part are needed now. FULFILLING PERSONAL BURDENS can bring you SPIRITUAL PEACE. In this period it will be very important for you to SEEK QUIET OF MIND and LEARN to RELEASE STRESS. You must also ACCEPT DUTIES with a WILLING ATTITUDE and COMPLETE them EFFICIENTLY.     You must be careful that you don't take on a MARTYR COMPLEX at this time. COMMUNITY SERVICE should be a big part of your life at this time."
            Case "G"
                PROGINTRP = PROGINTRP & " ---- Disciplined. Instinct. Inventive. Mysticism and Religion. Purposeful." & Chr(13) & " ---- You should GUARD your HEALTH at this time. You must learn to curb your EMOTIONAL IMPULSIVENESS as it is likely to affect your HEALTH. You must OVERCOME INWARD BROODING and DIRECT your ABILITIES OUTWARD." & Chr(13) & "    In your SEARCH for DEEPER HAPPINESS, at this time, you should SCRUTINIZE possible CHANGES THOROUGHLY and EXAMINE possibilities for FINANCIAL GAIN. This can ultimately bring ADVANCEMENT through EXPANSION in BUSINESS or WORK."
            Case "H"
                PROGINTRP = PROGINTRP & " ---- Creativity and Power. Independence. Money-maker. Victory. " & Chr(13) & " ---- As this period will be a GOOD TIME to FIND and ESTABLISH your personal SELF-IDENTITY, you should SEEK OPPORTUNITY for PROMOTION and ADVANCEMENT, using your CREATIVE IDEAS for GAINS and SUCCESS. However, any SELFISH and GREEDY GOALS you may be harboring can UNDERMINE your  ENLIGHTENED JUDGEMENT at this time. Seeking LOVE and ATTENTION in a more positive manner can be especially BENEFICIAL to you at this time in your life. This is a time to DISCIPLINE and UNDERSTAND your FEELINGS and PERSONAL NEEDS in order to get a better handle on your life. You should WORK OUT any INTERNAL CONFLICTS that are bothering you, and any MISUNDERSTANDINGS you may have with OTHERS, at this time."
            Case "I"
                PROGINTRP = PROGINTRP & " ---- Gentle. Helpful and loving. Impulsive. In style. The Law. Sensitive." & Chr(13) & " ---- This will be a time for SELF-INVESTIGATION and CLEANSING. You should expect ABRUPT and UNEXPECTED CHANGES in your job, family, and relationships. It is important that you strive to UNDERSTAND others NEEDS. Your VOLATILE EMOTIONAL MOODS need to be CONTROLLED and CONSTRUCTIVELY DIRECTED. If they are not controlled WORRY and increased NERVOUSNESS can cause NERVOUS STRAIN and HEALTH PROBLEMS. You will experience INCREASED INTUITION and PSYCHIC INSPIRATION at this time."
            Case "J"
                PROGINTRP = PROGINTRP & " ---- Aspirations. Be clever, creative and helpful.  Don't be lazy." & Chr(13) & "    You will experience CREATIVE INITIATIVE at this time. ADDED RESPONSIBILITY and OPPORTUNITY will be attached to INCREASED EARNINGS. You should AVOID SHORTCUTS and IRRESPONSIBLE PROJECTS at this time. You will take a NEW DIRECTION in BUSINESS or PERSONAL AFFAIRS. STRAIN and ALTERATIONS in PERSONAL RELATIONS are likely to result in a CHANGE IN RESIDENCE. At this time you will be allowed to establish a FOUNDATION for EXPANDING your AWARENESS."
            Case "K"
                PROGINTRP = PROGINTRP & " ---- Extremes of Authority, creativity, sensitivity and vigor. You should be versatile." & Chr(13) & "     Getting caught up in TRIVIAL MATTERS in this period may cause you to miss the GREATER OPPORTUNITY that you are looking for. UNUSUAL and STRANGE EXPERIENCES will likely come your way at this time." & Chr(13) & "     STRONG EMOTIONS are likely to lead you in the wrong direction. This will be a time when you can effectively deal with SELF-DOUBT and LACK OF SELF-IMAGE. You will likely experience PSYCHIC and SPIRITUAL BREAKTHROUGHS in your life. FINANCIAL GAINS may come your way at this time." & Chr(13) & "     You should be on the lookout for DISHONESTY and EXAGGERATION."
            Case "L"
                PROGINTRP = PROGINTRP & " ---- Action. Accidents. Change of place. Generosity. Leadership. " & Chr(13) & "    You could be more well-adjusted during this period. " & Chr(13) & "    This period in your life will be a GOOD TIME for MEETING NEW FRIENDS and GAINING LOVE. The ARTS and ENTERTAINMENT will be STIMULATED. TRAVELS can bring HAPPINESS and POPULARITY to you. This period will be FAVORABLE for MARRIAGE and HOME. RELAXATION and STUDY can bring SPIRITUAL GAIN. A word of caution should be given here as you must take extra care that you do not LOSE FRIENDS or RESOURCES through THOUGHTLESS or CARELESS ACTION on your part."
            Case "M"
                PROGINTRP = PROGINTRP & " ---- Impatient. Inner Communication, Psychic powers. Security. Spirituality. " & Chr(13) & "    At this time you should give SERIOUS THOUGHT and PLANNING to the FUTURE, since FINANCIAL ASPECTS can be tight. Be CAREFUL with CONTRACTS and BUSINESS and don't allow your tight FINANCIAL situation to force you into unwarranted business situations. You will have to learn to deal with ADDED DEMANDS from WORK and CAREER. All this is likely to cause a STRAIN on your HEALTH. Some form of TRAVEL is in store for you at this time. You should try to AVOID NEEDLESS QUARRELS and OVERCOME OPPOSITION by FACING SOLUTIONS to your problems SQUARELY. SECRET AFFAIRS are likely to be a part if this period for you." & Chr(13) & "    This would be a good time to REVIEW SPIRITUAL VALUES and life GOALS."
            Case "N"
                PROGINTRP = PROGINTRP & " ---- Confidence. Imagination. Pleasure. Do not be envious/jealous. Write." & Chr(13) & " ---- At this time in your life you should EXERCISE your TALENTS and EXPAND your HORIZONS. UNIQUE and ADVENTUROUS EXPERIENCES will be yours. NEW FRIENDS and IMPORTANT SOCIAL CONTACTS can help you move ahead with your life at this time. PHYSICAL EXERCISE should be an IMPORTANT part of your life during this period. You should expect FLUCTUATIONS in CAREER and FINANCES at this time." & Chr(13) & "    SENSUAL INTRIGUE will likely be a part of your life in your RESTLESS SEARCH for LOVE and FULFILLMENT." & Chr(13) & "    You may become CONFUSED in trying to FIND the PROPER SPIRITUAL PATH you should be on." & Chr(13) & "    You should WORK on UNDERLYING FRICTION in the FAMILY."
            Case "O"
                ' This case spreads one string over several source lines joined with &. The result
                ' is a single string like the other cases.
                PROGINTRP = PROGINTRP & " ---- Be aware. Be moral. Control your emotions. Don't be jealous. Be patient. " &
                        Chr(13) &
                        "---- FINANCIAL MATTERS in the HOME and BUSINESS will be ACTIVATED at this time in your life. You will likely be given OPPORTUNITY to ASSUME RESPONSIBILITY and LEADERSHIP." &
                        Chr(13) &
                        "    MARRIAGE will be EMPHASIZED for you at this time, with its PROBLEMS and JOYS. " &
                       Chr(13) &
                        "    A NEED to UNDERSTAND your own MOTIVES will be DEEPENED at this time. This will be a time to RESOLVE CONFLICTS in your HOME and FAMILY RELATIONS as DISCORD can easily UPSET your HEALTH." &
                      Chr(13) &
                        "    Your INTEREST in the OCCULT or RELIGIOUS STUDIES will be ACTIVATED."
            Case "P"
                PROGINTRP = PROGINTRP & " ---- Be aware.  You may become impatient. Impressive. Power. Don't be possessive. " & Chr(13) & "Your talent shows." & Chr(13) & " ---- As you gain RECOGNITION for SPECIFIC SKILLS, you will probably experience DISSAPPOINTMENT through LOVE and AFFECTION by CONFUSING SEXUAL NEED with LOVE. You should AVOID PROLONGED WITHDRAWAL and DEPRESSION brought about through your EMOTIONAL REPRESSION and CONFUSION about life experiences brought your way at this time. A closer STUDY of the MENTAL SCIENCES, like PSYCHOLOGY, SOCIOLOGY, and PHILOSOPHY, and DEEPER METAPHYSICAL STUDIES can help resolve inner EMOTIONAL situations. This would be a good time to make it a point to OPEN UP and ENJOY OTHERS. Using INWARD WISDOM WISELY in the OUTER WORLD can bring you more PEACE of MIND. DISGRETION in MAJOR DECISIONS can be very helpful to your MENTAL HEALTH and SPIRITUAL EVOLUTION at this time."
            Case "Q"
                PROGINTRP = PROGINTRP & " ---- You can be more clever, determined and intense. Leadership. " & Chr(13) & "    You can experience more originality and be more outspoken while appearing more puzzling to others"
            Case "R"
                PROGINTRP = PROGINTRP & " ---- Compassionate. Enthusiastic. Patient. Possibilities. Easily aggravated." & Chr(13) & " ---- This will be a time to EXERCISE CAUTION in all MAJOR DECISIONS, PLANNING things more carefully and NOT PLUNGING in without that more careful planning. Since this is a TIME for SELF-GROWTH, it will BRING DELAYS, DISAPPOINTMENT and EMOTIONAL TRIALS that can result in GREATER SPIRITUAL GROWTH as you transition through these TRIALS AND TRIBULATIONS." & Chr(13) & "    You should CONSIDER any possible MOTIVES for MARRIAGE CAREFULLY. You will be EXPANDING your COMPASSION and UNDERSTANDING of OTHER'S VIEWPOINTS. " & Chr(13) & "    USING your CREATIVE MIND can be of great benefit to you at this time. Remember, DEEDS WITHOUT WORK MAY cause COLLAPSE of important life structures, whether physical or otherwise."
            Case "S"
                PROGINTRP = PROGINTRP & " ---- Beginnings. Love. Money. Strong feelings. Upheaval/failure." & Chr(13) & " ---- You will likely experience SUDDEN CHANGES in FAMILY, JOB, and/or PERSONAL CONSCIOUSNESS " & Chr(13) & "at this time. UNEXPECTED EVENTS can have very BENEFICIAL end results. One of these end " & Chr(13) & "results is likely to be a CHANGE OF LOCATION." & Chr(13) & "---- EXTRAORDINARY EVENTS in LOVE AFFAIRS are likely to be a part of your life at this time." & Chr(13) & "---- UNNECESSARY ARGUMENTS and EMOTIONAL BICKERING may become a part of your life as you experience CONFRONTATION with STRONG-WILLED ADVERSARIES. You will experience strong urges to do much CREATIVE THINKING. Used wisely, this period can bring SPIRITUAL AND MYSTICAL REVELATION to you, bringing special knowledge and understanding."
            Case "T"
                PROGINTRP = PROGINTRP & " ---- Creativity. Growth. Leadership. Spiritual/moral growth." & Chr(13) & " ---- IMPORTANT LESSONS in GROWTH through TRIALS, and a DESIRE to TRAVEL and SEE THE WORLD are in store for you at this time. These lessons will EMPHASIZE PARTNERSHIPS and BUSINESS, as a NEED for SECURITY can bring SIGNIFICANT RELATIONSHIPS and ENHANCED EARNINGS your way. You may also find that OTHERS tend to INTERFERE in your WORK more often. Stressing SELF-DISCIPLINE at this time can help you CORRECT IMPULSIVENESS and OVEREMOTIONALISM. This will, in turn, bring you BETTER HEALTH." & Chr(13) & "     You will BENEFIT greatly from periods of SOLITUDE and MEDITATION at this time."
            Case "U"
                PROGINTRP = PROGINTRP & " ---- Accumulation. You may be the recipient of more luck. You may become more possessive. Talented. " & Chr(13) & "    You will likely be more well informed. Don't be selfish" &
                   Chr(13) &
                   "--- This will be a time MIXED with OPPORTUNITY and INNER FEARS. UNDERLYING EMOTIONAL TROUBLES may be brought to the surface as RELATIVES and FAMILY can become DIFFICULT. This will be a time to RELEASE EMOTIONAL BLOCKS in order to AWAKEN the INNER QUALITIES of your SOUL. You may have to FORCE YOURSELF in order to AWAKEN your CREATIVE TALENTS. You should EVALUATE EACH SITUATION thoroughly before making any MAJOR MOVES. You should take ADVANTAGE of GOOD OPPORTUNITIES in BUSINESS and WORK. This period is likely to bring UNCONVENTIONAL and BROKEN LOVE AFFAIRS."
            Case "V"
                PROGINTRP = PROGINTRP & " ---- Fixed views. Honesty. Putting things together. Work hard. Be sensitive." & Chr(13) & " ---- This will be a favorable period to TERMINATE OLD DEBTS. At this time in your life it would be a good idea for you to DISCIPLINE YOURSELF more and get the PROJECT AT HAND UNDER CONTROL." & Chr(13) & "    You should APPLY RELIGIOUS/METAPHYSICAL PRINCIPLES to your DAILY ENDEAVORS so that you can experience MORE RAPID PROGRESS in SOUL DEVELOPEMENT. WISE INVESTMENTS you make in this period can bring you PROSPEROUS RETURNS. You will find that PRODUCTIVE HARD WORK will play a hand in  bringing GREAT REWARDS. SPIRITUALLY GUIDED IDEAS that come your way at this time will BEAR the FRUIT you desire.COMPATIBLE RELATIONSHIPS you become involved in at this tine can bring you the SPECIAL PERSONAL SATISFACTION you've been looking for."
            Case "W"
                PROGINTRP = PROGINTRP & " ---- Attractive.  Resolute. Self-expression. Sociable. Don't be greedy." &
                   Chr(13) &
                   " ---- You will experience a major step in SPIRITUAL GROWTH as you experience INTENSIFIED LIFE EVENTS that are brought about by SUDDEN CHANGES in your life. This is a time when you must LET GO of the PAST and MOVE ON with your life. You will experience FLUCTUATIONS and INSTABILITY that will end in POSITIVE RESULTS. Some of these POSITIVE RESULTS will likely come in the area of LEGAL SETTLEMENTS. Your EMOTIONAL RELATIONSHIPS will be VARIED and probably CONFUSING to you." &
                    "    You must be careful not to OVERDO and STRAIN your PHYSICAL HEALTH. TRAVEL is EMPHASIZED " &
                    Chr(13) &
                    "for you at this time."
            Case "X"
                PROGINTRP = PROGINTRP & " ---- You will be easily led, excessive, more promiscuous, more sexual, and sensual Unfaithfulness. " & Chr(13) & " ---- PUBLIC ATTENTION and GAINS in FINANCE may come your way in this period. Quick, decisive moves will be required as various activities can place STRAIN on your NERVES. TRAVEL is accentuated at this time. " & Chr(13) & "    There may be SECRET LIAISONS for you to add excitement to your life. UNUSUAL FAMILY STRAINS may bring a NEED of SACRIFICE for OTHERS. UPLIFTING THINKING should be a key factor at this time for you for PURGE and PURIFICATION. Seeking SOUL GUIDANCE can be of great benefit in this process."
            Case "Y"
                PROGINTRP = PROGINTRP & " ---- You may dislike restrictions. Indecisive. Independence. Inner freedom." & Chr(13) & " ---- You may begin to feel a DEEPER SENSE of SPIRITUAL REALITY slowly emerging from within. This could bring PSYCHIC OCCURENCES that may throw you for a loop if you are not ready for them and do not accept them for what they are. SELF-EXAMINATION through MEDITATION and SOUL EVALUATION can bring you GREAT INSIGHTS. You should NOT NEGLECT PHYSICAL REALITIES in pursuit of knowledge, as MINOR HEALTH PROBLEMS may occur at this time. A NEW CIRCLE of FRIENDS and PROFESSIONAL COMPATRIOTS is likely to become part of your life. -------You should be CAUTIOUS TOWARD STIMULANTS at this time."
            Case "Z"
                PROGINTRP = PROGINTRP & " ---- Common sense. Be considerate. Hope. Sensitive relationships. Impatient." & Chr(13) & " ---- Using WISE JUDGEMENT at this time can bring GAINS in WEALTH and/or PRESTIGE. INVESTIGATION and TRUTH are of prime importance to your wellbeing at this time. You should endeavor to EARN your way HONESTLY avoiding any schemes that may be detrimental to your progress." &
                    Chr(13) &
                    " You should learn to be more EFFICIENT in your OCCULT DIVINE STUDIES. You must work to put UNIVERSAL LAW into the practice of your life. These can help you OVERCOME LIMITATIONS which will in turn bring TREMENDOUS STRIDES in your PERSONAL DEVELOPEMENT. MISGUIDED EMOTIONS should not be allowed to STRAIN your HEALTH. An UNUSUAL MATE and FRIENDS may come your way at this time."
        End Select
        ' Returns the whole accumulated text, including the header the caller put in PROGINTRP
        ' first.
        Return PROGINTRP
    End Function

    ''' <summary>
    ''' Prepares the form and computes all three letters. NAtlOrMDY is set to "MDY" and WhichIntrp
    ''' to "NmeIntrp" before any output runs.
    ''' </summary>
    Private Sub DRADEREX_NmrApplyNme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DRADEREX_NmrMain.NAtlOrMDY = "MDY"
        DRADEREX_NmrMain.ReadNme = DRADEREX_NmrMain.NmeCycleLtrs
        DRADEREX_NmrMain.HideWhichIntrp()
        IntrpWindow.WhichIntrp = "NmeIntrp"
        ' IntrpDate is split here, before its short date goes to the label and before MNTHNAME
        ' runs, and MONTHNM is read only after MNTHNAME.
        DRADEREX_DayIntrp.SeparateIntrpDate()
        LtrIntrpDate.Text = DRADEREX_NmrMain.IntrpDate.ToShortDateString

        DRADEREX_DayIntrp.MNTHNAME()
        MnthLtrLabl.Text = DRADEREX_NmrMain.MONTHNM.ToString
        DayLtrLabl.Text = DRADEREX_NmrMain.IntrpDate.Day.ToString
        YrLtrLabel.Text = DRADEREX_NmrMain.IntrpDate.Year.ToString
        ' IsLeapYear and GETAGE run before NowAge is shown. InterpYRLtr calls them again for its
        ' own count.
        DRADEREX_NewDateFrm.IsLeapYear()
        DRADEREX_NmrEntr.GETAGE()
        ApplyNmeAgeLabel.Text = DRADEREX_NmrMain.NowAge
        DRADEREX_IntrpNmeTxt.Text = DRADEREX_NmrMain.FRSTNME
        ' The letters are computed year, then month, then day. Each call overwrites MDY_AGE,
        ' IntrpNMENMBR and PROGSUBLTR, so these shared fields end up holding the day results. Each
        ' letter stays saved on its own button and in its own PROGSUBLTR field.
        Call InterpYRLtr()
        Call InterpMNTHLtr()
        Call InterpDAYLtr()
        ' A MDYHdrYN of 0 has the choice form write its header. Any other value skips that step.
        Select Case DRADEREX_NmrMain.MDYHdrYN
            Case 0
                DRADEREX_NmrChoice.NAtlOrMDYHdr()
        End Select
        ' Likewise, a FullMnthIntrpYN of 0 calls DoFileOrScreen after all three letters are set.
        ' Any other value skips it.
        Select Case DRADEREX_NmrMain.FullMnthIntrpYN
            Case 0
                DRADEREX_NmrChoice.DoFileOrScreen()
        End Select
    End Sub

End Class
