' Derives numeric values from the letters of a name and from a month, day and year, using the
' field NMBRIN as a shared scratch value: each routine loads NMBRIN, calls CHPSIZR, RESHRNK or
' YEARINT, then reads NMBRIN back out. AssmbleDstnyNmbrNmeCycleLtrsNMENMBR runs once for each
' value of I1 and accumulates running sums, digit tallies, per-word totals and the PASTLFE row,
' which KARMNUMB, SETPLAINS and SETPSTLIFE then read. The date routines also depend on call order:
' BDateIntrp fills the month, day and year fields that BRTHPATH, PININTEG and CHALINTEG read, and
' LIFEAGES reads BRTHPTHCHP from BRTHPATH. Many reductions stop early at values in the set 10, 11,
' 13, 14, 16, 17, 19, 22, 33, while some routines use a shorter set or no stop set.
Imports System.Drawing.Printing
Partial Public Class Print_DRADEREX_Nmbrs
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values above 11 leave E1a untouched. Otherwise E1(I1), not E1a, is passed through RESHRNK,
    ''' and the result replaces E1a, YR12 and YR8 together.
    ''' </summary>
    Sub ResizeE1a()
        Select Case E1a
            Case Is > 11, 22
                Exit Sub
        End Select

        NMBRIN = E1(I1)
        RESHRNK()
        YR12 = NMBRIN
        YR8 = NMBRIN
        E1a = NMBRIN

    End Sub

    ''' <summary>
    ''' Handles the entry at I1. The order of steps matters because several of them rewrite E1a:
    ''' CollectIntrpNme can set it to 11 or 22, and DFNEKRMNMBRS later sets it to 2 or 4, for K and
    ''' V.
    ''' </summary>
    Sub AssmbleDstnyNmbrNmeCycleLtrsNMENMBR()

        DRADEREX_NmrMain.ELtra = ELtr1(I1)
        SUBNAME = SUBNAME & ELtr1(I1)
        ALPHADATA()
        ' Stores E1a into E1(I1) before ResizeE1a, which reads E1(I1) back. E1(I1) therefore keeps
        ' this unreduced value while E1a may change.
        E1(I1) = E1a
        ResizeE1a()
        CollectIntrpNme()
        If DRADEREX_NmrMain.ReadInitial = 1 Then
            DRADEREX_NmrMain.FrstNmeLtr = DRADEREX_NmrMain.ELtra
            If I1 = 1 Then
                GETFONDATN()
            End If
            ' DESTINY takes E1a after CollectIntrpNme, so a K adds 11 and a V adds 22 here. The
            ' heart and personality sums below use E1(I1) instead.
            DESTINY = DESTINY + E1a
            ' The match is case sensitive, so a lowercase vowel is added to PRSNLTY1.
            Select Case ELtr1(I1)
                Case "A", "E", "I", "O", "U"
                    HRTDSR1 = HRTDSR1 + E1(I1)
                Case Else
                    PRSNLTY1 = PRSNLTY1 + E1(I1)
            End Select
            DFNEKRMNMBRS()
            ' PRSNALTY reduces PRSNLTY1 in place on every call, so each later letter is added to
            ' an already reduced running total.
            PRSNALTY()
            KyNmbrSet()
            BlanksCount()
            ' These adjustments run only on the last entry. Each counted Y moves 7 and each
            ' counted W moves 5 from PRSNLTY1 to HRTDSR1; for example, COUNTY = 2 raises HRTDSR1
            ' by 14 and lowers PRSNLTY1 by 14.
            If I1 = L1 Then
                REALIZE = DESTINY.ToString & DRADEREX_NmrMain.BRTHPTH1.ToString
                If COUNTY > 0 Then
                    HRTDSR1 = HRTDSR1 + COUNTY * 7
                    PRSNLTY1 = PRSNLTY1 - COUNTY * 7
                End If
                If COUNTW > 0 Then
                    HRTDSR1 = HRTDSR1 + COUNTW * 5
                    PRSNLTY1 = PRSNLTY1 - COUNTW * 5
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' BLANKS rises each time DFNEKRMNMBRS sees an E1a of 0, which also clears SUBNAME. As a
    ''' result, BLANKS chooses which word total takes E1(I1), and SUBNAME holds the letters since
    ''' the last zero. A BLANKS value above 5 matches no case and adds to no word total.
    ''' </summary>
    Sub BlanksCount()

        Select Case BLANKS
            Case 0
                ' KyNmbrSet has already run for this entry, so KYNMBR is replaced here by the raw
                ' first-word sum and is only reduced on the next call.
                FRSTNMESUM += E1(I1)
                FRSTKRMNMBR(FRSTLTR) = E1(I1)
                FRSTLTR += 1
                COLLECTPSTLIFE()
                KYNMBR = FRSTNMESUM
            Case 1
                Select Case DRADEREX_NmrMain.FRSTNME
                    Case "", " "

                    Case Else
                End Select
                SCNDNMESUM = SCNDNMESUM + E1(I1)
                SCNDNME = SUBNAME
                DRADEREX_NmrMain.SURNAME = SUBNAME
            Case 2
                Select Case SCNDNME
                    Case "", " "
                        SCNDNME = SUBNAME
                        DRADEREX_NmrMain.SURNAME = SUBNAME
                    Case Else
                End Select
                THRDNMESUM = THRDNMESUM + E1(I1)
                THRDNME = SUBNAME
                DRADEREX_NmrMain.SURNAME = SUBNAME
                ' On the last entry, SUBNAME is cleared after being copied into THRDNME and
                ' SURNAME.
                If I1 = L1 Then
                    SUBNAME = ""
                End If
            Case 3
                Select Case THRDNME
                    Case "", " "
                        THRDNME = SUBNAME
                        DRADEREX_NmrMain.SURNAME = SUBNAME
                    Case Else
                End Select
                FRTHNMESUM = FRTHNMESUM + E1(I1)
                FRTHNME = SUBNAME
                ' For the fourth and fifth words, SURNAME and the final name are taken only when
                ' I1 reaches L1 + 1, one step past the test used for the third word.
                If I1 = L1 + 1 Then
                    DRADEREX_NmrMain.SURNAME = SUBNAME
                    SUBNAME = ""
                End If
            Case 4
                Select Case FRTHNME
                    Case "", " "
                        FRTHNME = SUBNAME
                        DRADEREX_NmrMain.SURNAME = SUBNAME
                    Case Else
                End Select
                FFTHNMESUM = FFTHNMESUM + E1(I1)
                If I1 = L1 + 1 Then
                    FFTHNME = SUBNAME
                    SUBNAME = ""
                End If
            ' The sixth word only records its letters in FFTHNME and has no sum.
            Case 5
                FFTHNME = SUBNAME
                Select Case FFTHNME
                    Case "", " "
                        FFTHNME = SUBNAME
                    Case Else
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Zero-valued entries are skipped. For any other entry, the letter is appended to NmeCycleLtrs
    ''' and E1a is added to NmeCycleSum after the K and V substitution. Because E1a is left changed,
    ''' the caller's DESTINY sum also sees 11 or 22.
    ''' </summary>
    Sub CollectIntrpNme()

        If E1a > 0 Then
            DRADEREX_NmrMain.NmeCycleLtrs = DRADEREX_NmrMain.NmeCycleLtrs & ELtr1(I1)
            ' K's letter value number is 11 and V's is 22; these two letters are the exceptions.
            Select Case ELtr1(I1)
                Case "K"
                    E1a = 11
                Case "V"
                    E1a = 22
            End Select
            DRADEREX_NmrMain.NmeCycleSum += E1a
            ELtr1B = ELtr1(I1)

        End If

    End Sub
    ''' <summary>
    ''' Reduces a copy of E1a, already mapped by DFNEKRMNMBRS, until CHPSIZR leaves it at 9 or
    ''' below, with no stop set. The result is stored in PASTLFE at index I1, which is the row that
    ''' SETPSTLIFE folds.
    ''' </summary>
    Sub COLLECTPSTLIFE()

        NMBRIN = E1a
        Do While NMBRIN > 9
            CNVRTY = 1
            CHPSIZR()
        Loop
        P1 = I1
        PASTLFE(P1) = NMBRIN

    End Sub
    ''' <summary>
    ''' Folds the PASTLFE row, whose length is set by Len(FRSTNME), by replacing slot P1 with the
    ''' reduced sum of slots P1 and P1A. TOTLP1 shrinks each time P1A reaches it, and P1 and P1A
    ''' restart at 1 and 2. With a length of 4, slot 1 becomes the reduced sum of slots 1 and 2,
    ''' slot 2 becomes that of slots 2 and 3, and PSTLFE becomes the reduced sum of the new slots 1
    ''' and 2.
    ''' </summary>
    Sub SETPSTLIFE()

        'POSITIVE PAST LIFE NUMBER
        TOTLP1 = Len(DRADEREX_NmrMain.FRSTNME) - 1
        PstLifeRun = TOTLP1
        P1 = 1
        P1A = 2
        PSTLFE = 0
        If PstLifeRun < Len(DRADEREX_NmrMain.FRSTNME) + 1 Then
            If P1A > 0 Then
                NMBRIN = PASTLFE(P1) + PASTLFE(P1A)
            End If
        End If
        ShrnkPstLife()
        PASTLFE(P1) = NMBRIN
        P1 += 1
        PASTLFE(P1) = PASTLFE(P1A)
        P1A += 1
        Do While PstLifeRun > 1
            If P1A = TOTLP1 Then
                TOTLP1 -= 1
                PstLifeRun -= 1
                If PstLifeRun = 1 Then
                    NMBRIN = PASTLFE(1) + PASTLFE(2)
                    ShrnkPstLife()
                    PSTLFE = NMBRIN
                    Exit Sub
                Else
                    CalcPstLifeNmbr()
                    P1 = 1
                    P1A = 2
                End If
            ElseIf P1A < TOTLP1 Then
                CalcPstLifeNmbr()
            Else
                ' A two-letter first name has only the one pair, already summed in slot 1 above.
                PSTLFE = PASTLFE(1)
                Exit Sub
            End If
        Loop

    End Sub
    ''' <summary>
    ''' P1A is always P1 + 1 on entry, so after P1 is incremented the second assignment copies a
    ''' slot onto itself. The visible effect is one pair sum written into slot P1 and both indices
    ''' moved one step.
    ''' </summary>
    Sub CalcPstLifeNmbr()

        NMBRIN = PASTLFE(P1) + PASTLFE(P1A)
        ShrnkPstLife()
        PASTLFE(P1) = NMBRIN
        P1 += 1
        PASTLFE(P1) = PASTLFE(P1A)
        P1A += 1

    End Sub
    ''' <summary>
    ''' Callers ignore the return value and read NMBRIN, which this function changes in place.
    ''' </summary>
    Function ShrnkPstLife()

        If NMBRIN > 9 Then
            Do While NMBRIN > 9
                CNVRTY = 1
                CHPSIZR()
            Loop
        End If
        Return NMBRIN

    End Function
    ''' <summary>
    ''' Keeps KYNMBR if it is in its own stop set, which has no 13 or 17. Any other value, including
    ''' one of 9 or less, gets a single CHPSIZR call with no loop, after TRCKSTRNG is set to
    ''' "KYNMBR".
    ''' </summary>
    Function KyNmbrSet()

        NMBRIN = KYNMBR
        Select Case NMBRIN
            Case 10, 11, 14, 16, 19, 22, 33
                KYNMBR = NMBRIN

            Case Else
                TRCKSTRNG = "KYNMBR"
                CHPSIZR()
                KYNMBR = NMBRIN
        End Select
        Return KYNMBR

    End Function
    ''' <summary>
    ''' Reads E1(I1); the caller invokes it only when I1 is 1. It uses the same short stop set as
    ''' KyNmbrSet and makes one CHPSIZR call, with CNVRTY set first.
    ''' </summary>
    Function GETFONDATN()
        NMBRIN = E1(I1)

        Select Case NMBRIN
            Case 10, 11, 14, 16, 19, 22, 33
                FONDATN = NMBRIN

            Case Else
                CNVRTY = 1
                CHPSIZR()
                FONDATN = NMBRIN
        End Select
        Return FONDATN

    End Function
    ''' <summary>
    ''' A value of 9 or less skips the loop and stays as it is, and a stop-set value such as 13 is
    ''' kept. Any other value is reduced until CHPSIZR yields 9 or less or a stop-set value.
    ''' HARTDSIR applies the same rule to HRTDSR1.
    ''' </summary>
    Function SETDSTNY()

        NMBRIN = DESTINY
        Do While NMBRIN > 9
            Select Case NMBRIN
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    DESTINY = NMBRIN
                    Exit Do
                Case Else
                    CHPSIZR()
                    DESTINY = NMBRIN
            End Select
        Loop
        Return DESTINY

    End Function
    Function HARTDSIR()

        NMBRIN = HRTDSR1
        Do While NMBRIN > 9
            Select Case NMBRIN
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    HRTDSR1 = NMBRIN
                    Exit Do
                Case Else
                    CHPSIZR()
                    HRTDSR1 = NMBRIN
            End Select
        Loop
        Return HRTDSR1

    End Function
    ''' <summary>
    ''' Unlike HARTDSIR, this calls CHPSIZR once before the loop regardless of the value, so even a
    ''' stop-set or single-digit PRSNLTY1 passes through CHPSIZR at least once.
    ''' </summary>
    Function PRSNALTY()

        NMBRIN = PRSNLTY1
        CHPSIZR()
        PRSNLTY1 = NMBRIN
        Do While NMBRIN > 9
            Select Case NMBRIN
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    PRSNLTY1 = NMBRIN
                    Exit Do
                Case Else
                    CHPSIZR()
                    PRSNLTY1 = NMBRIN
            End Select
        Loop
        Return PRSNLTY1

    End Function
    ''' <summary>
    ''' Adds BRTHPTH1 to DESTINY and makes one unconditional CHPSIZR call, then applies the looped
    ''' stop-set reduction, leaving the result in REALIZE.
    ''' </summary>
    Function REALZE()

        NMBRIN = DESTINY + DRADEREX_NmrMain.BRTHPTH1
        CHPSIZR()
        REALIZE = NMBRIN
        Do While NMBRIN > 9
            Select Case NMBRIN
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    REALIZE = NMBRIN
                    Exit Do
                Case Else
                    CHPSIZR()
                    REALIZE = NMBRIN
            End Select
        Loop
        Return REALIZE

    End Function
    ''' <summary>
    ''' Starts from L1 minus BLANKS, so each zero-valued entry lowers it by one. For example, L1 =
    ''' 12 with BLANKS = 2 gives 10, which is in the stop set, so the loop exits at once with
    ''' HABCHALL = 10.
    ''' </summary>
    Function HBTCHLNG()

        NMBRIN = L1 - BLANKS
        HABCHALL = NMBRIN
        Do While NMBRIN > 9
            Select Case NMBRIN
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    HABCHALL = NMBRIN
                    Exit Do
                Case Else
                    CHPSIZR()
                    HABCHALL = NMBRIN
            End Select
        Loop
        Return HABCHALL

    End Function
    ''' <summary>
    ''' K and V are mapped to 2 and 4 here, replacing the 11 and 22 from CollectIntrpNme, so the
    ''' tallies count them as 2 and 4. Values outside 0 to 9 increase no tally.
    ''' </summary>
    Sub DFNEKRMNMBRS()

        Select Case ELtr1(I1)
            Case "K"
                E1a = 2
            Case "V"
                E1a = 4
        End Select

        Select Case E1a
            Case 0
                BLANKS = BLANKS + 1
                SUBNAME = ""
            Case 1
                ONES = ONES + 1
            Case 2
                TWOS = TWOS + 1
            Case 3
                THREES = THREES + 1
            Case 4
                FOURS = FOURS + 1
            Case 5
                FIVES = FIVES + 1
            Case 6
                SIXES = SIXES + 1
            Case 7
                SEVNS = SEVNS + 1
            Case 8
                EIGHTS = EIGHTS + 1
            Case 9
                NINES = NINES + 1
        End Select

    End Sub
    ''' <summary>
    ''' Each digit whose tally is 0 is added to KRMCACCM and appended to KARMC. For example, if only
    ''' 2 and 7 are absent, KRMCACCM grows by 9 and KARMC gains ", 2, 7".
    ''' </summary>
    Sub KARMNUMB()

        If ONES = 0 Then
            KRMCACCM = KRMCACCM + 1
            ' Only the 1 is appended without a leading ", ", so KARMC starts with a comma whenever
            ' ONES is not 0.
            KARMC = KARMC + "1"
        End If
        If TWOS = 0 Then
            KRMCACCM = KRMCACCM + 2
            KARMC = KARMC + ", " + "2"
        End If
        If THREES = 0 Then
            KRMCACCM = KRMCACCM + 3
            KARMC = KARMC + ", " + "3"
        End If
        If FOURS = 0 Then
            KRMCACCM = KRMCACCM + 4
            KARMC = KARMC + ", " + "4"
        End If
        If FIVES = 0 Then
            KRMCACCM = KRMCACCM + 5
            KARMC = KARMC + ", " + "5"
        End If
        If SIXES = 0 Then
            KRMCACCM = KRMCACCM + 6
            KARMC = KARMC & ", " & "6"
        End If
        If SEVNS = 0 Then
            KRMCACCM = KRMCACCM + 7
            KARMC = KARMC + ", " + "7"
        End If
        If EIGHTS = 0 Then
            KRMCACCM = KRMCACCM + 8
            KARMC = KARMC & ", " & "8"
        End If
        If NINES = 0 Then
            KRMCACCM = KRMCACCM + 9
            KARMC = KARMC & ", " & "9"
        End If

        ' The first stage calls CHPSIZR before checking, then stops at stop-set values and stores
        ' the result in KRMCACCM.
        NMBRIN = KRMCACCM
        If NMBRIN > 9 Then
            Do While NMBRIN > 9
                CHPSIZR()
                Select Case NMBRIN
                    Case 10 To 11, 13 To 14, 16 To 17, 19, 22, 33
                        Exit Do
                End Select
            Loop
            KRMCACCM = NMBRIN
        End If

        ' The second stage reduces a copy with no stop set, so SUBCSELF is based on a value of 9
        ' or less even when KRMCACCM holds a stop-set value.
        NMBRIN = KRMCACCM
        Do While NMBRIN > 9
            CNVRTY = 1
            CHPSIZR()
        Loop
        ' Takes the complement to 9; a reduced value of 4 gives SUBCSELF = 5. If the difference is
        ' negative, ABS flips the sign of NMBRIN, and SUBCSELF becomes 9 minus that positive
        ' value.
        SUBCSELF = 9 - NMBRIN
        NMBRIN = SUBCSELF
        If NMBRIN < 0 Then
            ABS()
            SUBCSELF = 9 - NMBRIN
        End If
        CNVRTY = 0

    End Sub
    ''' <summary>
    ''' Groups the digit tallies from DFNEKRMNMBRS into four totals: 4 and 5, 1 and 8, 2, 3 and 6,
    ''' and 7 and 9. The zero assignments are overwritten right after.
    ''' </summary>
    Sub SETPLAINS()

        PHYSICAL = 0
        MENTAL = 0
        EMOTNAL = 0
        INTUITVE = 0
        PHYSICAL = FOURS + FIVES
        MENTAL = ONES + EIGHTS
        EMOTNAL = TWOS + THREES + SIXES
        INTUITVE = SEVNS + NINES

    End Sub
    ''' <summary>
    ''' For a month above 9, the first Select records a stop-set value in MNTHPTH, but the second
    ''' Select still reduces it while it stays above 9. All three month fields therefore end at the
    ''' reduced value.
    ''' </summary>
    Sub BDateIntrp()

        NMBRIN = DRADEREX_NmrMain.MONTH1
        Select Case NMBRIN
            Case Is > 9
                Do While NMBRIN > 9
                    Select Case NMBRIN
                        Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                            MNTHPTH = NMBRIN
                    End Select
                    Select Case NMBRIN
                        Case Is > 9
                            CNVRTY = 1
                            CHPSIZR()
                            MNTHCHP = NMBRIN
                            MNTHPTH = NMBRIN
                            MNTHPTH2 = NMBRIN
                    End Select
                Loop
            Case Else
                MNTHPTH = NMBRIN
                MNTHCHP = DRADEREX_NmrMain.MONTH1
                MNTHPTH2 = DRADEREX_NmrMain.MONTH1
        End Select

        ' For the day, a stop-set value stays in DAYPTH, while DAYPTH2 and DAYCHP keep being
        ' reduced while above 9. A day of 22 leaves DAYPTH at 22, with DAYPTH2 and DAYCHP holding
        ' the reduced value.
        NMBRIN = DRADEREX_NmrMain.DAY1
        Select Case NMBRIN
            Case Is > 9
                Do While NMBRIN > 9
                    Select Case NMBRIN
                        Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                            DAYPTH = NMBRIN
                        Case Else
                            CHPSIZR()
                            DAYPTH = NMBRIN
                            DAYPTH2 = NMBRIN
                            DAYCHP = NMBRIN
                    End Select
                    Select Case NMBRIN
                        Case Is > 9
                            CNVRTY = 1
                            CHPSIZR()
                            DAYPTH2 = NMBRIN
                            DAYCHP = NMBRIN
                    End Select
                Loop
            Case Else
                DAYPTH = NMBRIN
                DAYPTH2 = DRADEREX_NmrMain.DAY1
                DAYCHP = DRADEREX_NmrMain.DAY1
        End Select

        NMBRIN = DRADEREX_NmrMain.YEAR1
        ' YRPTH2 and YEARCHP take the first reduction, and the inner loop reduces them further.
        Select Case NMBRIN
            Case Is > 9
                CHPSIZR()
                YRPTH = NMBRIN
                YRPTH2 = NMBRIN
                YEARCHP = NMBRIN
                ' If the first reduction of the year lands in the stop set, all three year fields
                ' keep it. Unlike the day fields, YRPTH2 and YEARCHP are not carried further in
                ' that case.
                Select Case NMBRIN
                    Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                        YRPTH = NMBRIN
                    Case Else
                        Do While NMBRIN > 9
                            Select Case NMBRIN
                                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                                    YRPTH = NMBRIN
                                    Exit Do
                                Case Else
                                    CNVRTY = 1
                                    CHPSIZR()
                                    YRPTH = NMBRIN
                                    YRPTH2 = NMBRIN
                                    YEARCHP = NMBRIN
                            End Select
                        Loop
                End Select
        End Select

        ' The prompt uses the raw sum of MONTH1, DAY1 and YEAR1. It blocks until closed, and its
        ' result is not used.
        MsgBox("Is " & (DRADEREX_NmrMain.MONTH1 + DRADEREX_NmrMain.DAY1 + DRADEREX_NmrMain.YEAR1).ToString & " an important year for " & vbCr & DRADEREX_NmrMain.FRSTNME & " in some manner? ")

    End Sub
    ''' <summary>
    ''' Must follow BDateIntrp because it reads MNTHCHP, DAYCHP and YEARCHP. The raw date sum put in
    ''' BRTHPTH1 is overwritten by the sum of those three, which is kept if it is in a stop set that
    ''' has no 17, and otherwise gets one CHPSIZR call.
    ''' </summary>
    Sub BRTHPATH()

        DRADEREX_NmrMain.BRTHPTH1 = 0
        DRADEREX_NmrMain.BRTHPTH1 = DRADEREX_NmrMain.MONTH1 + DRADEREX_NmrMain.DAY1 + DRADEREX_NmrMain.YEAR1
        NMBRIN = MNTHCHP + DAYCHP + YEARCHP
        Select Case NMBRIN
            Case 10, 11, 13, 14, 16, 19, 22, 33
                DRADEREX_NmrMain.BRTHPTH1 = NMBRIN
            Case Else
                CHPSIZR()
                DRADEREX_NmrMain.BRTHPTH1 = NMBRIN
        End Select
        BRTHPTHCHP = DRADEREX_NmrMain.BRTHPTH1

    End Sub
    ''' <summary>
    ''' With BRTHPTHCHP = 7, the ages are 29, 38 and 47, giving "BIRTH TO 29", "30 TO 38", "39 TO
    ''' 47" and "48 TO DEATH". A kept value of 22 would end the first span at 14.
    ''' </summary>
    Sub LIFEAGES()

        'OK, Parthian Shot, Life Ages 1-4 explanation.
        EO1STAGE = 36 - BRTHPTHCHP
        EO2NDAGE = EO1STAGE + 9
        EO3RDAGE = EO2NDAGE + 9
        BE4THAGE = EO3RDAGE + 1

        LIFEAGEONE = "BIRTH TO " & EO1STAGE.ToString
        LIFEAGETWO = (EO1STAGE + 1).ToString & " TO " & EO2NDAGE.ToString
        LIFEAGETHRE = (EO2NDAGE + 1).ToString & " TO " & EO3RDAGE.ToString
        LIFEAGEFOUR = (EO3RDAGE + 1).ToString & " TO DEATH"

    End Sub
    ''' <summary>
    ''' Uses the second set of month, day and year fields from BDateIntrp. Each sum above 9 gets one
    ''' CHPSIZR call unless it is in the stop set; for example, MNTHPTH2 = 3 and DAYPTH2 = 8 give
    ''' PINONE = 11, which is kept.
    ''' </summary>
    Sub PININTEG()

        NMBRIN = MNTHPTH2 + DAYPTH2
        PINONE = NMBRIN
        Select Case NMBRIN
            Case Is > 9
                Select Case NMBRIN
                    Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    Case Else
                        CHPSIZR()
                End Select
        End Select
        PINONE = NMBRIN

        NMBRIN = DAYPTH2 + YRPTH2
        PINTWO = NMBRIN
        Select Case NMBRIN
            Case Is > 9
                Select Case NMBRIN
                    Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    Case Else
                        CHPSIZR()
                End Select
        End Select
        PINTWO = NMBRIN

        NMBRIN = PINONE + PINTWO
        PINTHRE = NMBRIN
        Select Case NMBRIN
            Case Is > 9
                Select Case NMBRIN
                    Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    Case Else
                        CHPSIZR()
                End Select
        End Select
        PINTHRE = NMBRIN

        NMBRIN = MNTHPTH2 + YRPTH2
        Select Case NMBRIN
            Case Is > 9
                Select Case NMBRIN
                    Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    Case Else
                        CHPSIZR()
                End Select
        End Select
        PINFOUR = NMBRIN

    End Sub
    ''' <summary>
    ''' Each value is an absolute difference, reduced once if above 9. For example, DAYPTH2 = 3 and
    ''' MNTHPTH2 = 7 give -4, which ABS turns into 4. The third value uses the first two after any
    ''' reduction.
    ''' </summary>
    Sub CHALINTEG()

        NMBRIN = DAYPTH2 - MNTHPTH2
        If NMBRIN < 0 Then
            ABS()
        End If
        CHALONE = NMBRIN
        If NMBRIN > 9 Then
            CNVRTY = 1
            CHPSIZR()
            CHALONE = NMBRIN
        End If

        NMBRIN = DAYPTH2 - YRPTH2
        If NMBRIN < 0 Then
            ABS()
        End If
        CHALTWO = NMBRIN
        If NMBRIN > 9 Then
            CNVRTY = 1
            CHPSIZR()
            CHALTWO = NMBRIN
        End If

        NMBRIN = CHALONE - CHALTWO
        If NMBRIN < 0 Then
            ABS()
        End If
        CHALTHR = NMBRIN
        If NMBRIN > 9 Then
            CNVRTY = 1
            CHPSIZR()
            CHALTHR = NMBRIN
        End If

        NMBRIN = MNTHPTH2 - YRPTH2
        If NMBRIN < 0 Then
            ABS()
        End If
        CHALFOUR = NMBRIN
        If NMBRIN > 9 Then
            CNVRTY = 1
            CHPSIZR()
            CHALFOUR = NMBRIN
        End If

    End Sub
    ''' <summary>
    ''' Negates NMBRIN without checking its sign, so callers test for a negative value first.
    ''' </summary>
    Sub ABS()

        ABSSub2 = NMBRIN
        ABSSub2 = 0 - ABSSub2
        NMBRIN = ABSSub2

    End Sub
    ''' <summary>
    ''' YR8 is lowered through YEARINT until it is 9 or below or in the stop set. The loop depends
    ''' on YEARINT changing YR8, and NMBRIN takes YR8 on either exit.
    ''' </summary>
    Sub SHRNKNMBR()

        Dim OrTotal2
        Dim YearReduce
        OrTotal2 = 0
        YearReduce = 0

        YR12 = NMBRIN
        YR8 = NMBRIN

        Do While YR8 > 9
            Select Case YR8
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    NMBRIN = YR8
                    Exit Do
                Case Else
                    If YearReduce = 1 Then
                        Select Case YR8
                            Case Is <= (33 And OrTotal2 = 1), 11, 13, 14, 16, 17, 19, 22, 33
                                Exit Do
                            Case Else
                        End Select
                    End If
                    YEARINT()
            End Select

        Loop
        NMBRIN = YR8
        YearReduce = 1
        OrTotal2 = 0

    End Sub
    ''' <summary>
    ''' Accepts both cases, unlike CollectIntrpNme. Any other letter leaves NMBRIN unchanged, and
    ''' that unchanged value is returned.
    ''' </summary>
    Function IfLtrK_V()

        Select Case ELtr1(I1)
            Case "K", "k"
                NMBRIN = 11
            Case "V", "v"
                NMBRIN = 22
        End Select
        Return NMBRIN

    End Function
    ''' <summary>
    ''' The loop condition reads BRTHPTH1 while calling CHPSIZR, and the value returned is NMBRIN,
    ''' not BRTHPTH1.
    ''' </summary>
    Function ReduceOver33()

        Do While DRADEREX_NmrMain.BRTHPTH1 > 33
            CHPSIZR()
        Loop
        Return NMBRIN

    End Function

End Class
