' Computes reduced date numbers for DRADEREX_NmrMain.IntrpDate and builds a text paragraph for the
' year, month or day. On load the date is split into month, day and year, and the year is reduced
' by repeated digit sums. The results are chained: personal year = MONTH1 + DAY1 + reduced year;
' month = reduced month + personal year; day = reduced month + reduced day + personal year. Each
' sum is kept if it is 10 or less or one of 11, 13, 14, 16, 17, 19, 22, 33, and reduced otherwise.
' The three buttons show these numbers, and clicking one writes a heading plus the paragraph for
' that number, reduced to 1–9, into WriteDRADEREXNmrData for DRADEREX_NmrChoice to output. The
' reduction routines pass values through the shared NMBRIN, YR8, YR12 and CNVRTY fields, so they
' must run one after another on one instance.
Option Strict Off
Option Explicit On

Public Class DRADEREX_DayIntrp

    Public Shared IntrpDatePicker2 As Date
    ''' <summary>
    ''' Digit count of NMBRIN set by CHPSIZR, 1 to 5; it bounds the inner loop of CHOPNMBRS.
    ''' </summary>
    Public CHPCNTR As Integer
    Public CHPNMBR As Integer
    Public CHPNMBR2 As Integer
    ''' <summary>
    ''' Selects what CHPSIZR does next: 0 runs CHOPNMBRS and 1 runs RESHRNK. SetUNIVYEAR sets it to
    ''' 1 and RESHRNK sets it back to 0 when it finishes.
    ''' </summary>
    Public CNVRTY As Integer
    ''' <summary>
    ''' In/out value for CHPSIZR, CHOPNMBRS and RESHRNK: callers load it, make the call, then read
    ''' the reduced result back from it.
    ''' </summary>
    Public NMBRIN As Integer
    Public NXTCHP As Integer
    Public INTPMNTH As Integer
    Public PERSYEAR As Integer
    Public PERSDAY As Integer
    Public PERSDAY1 As Integer
    Public DAY10 As Integer
    Public M10 As Integer
    ''' <summary>
    ''' YR8 holds the latest digit sum from YEARINT and YR12 the number YEARINT sums next; RESHRNK
    ''' loops on YR8.
    ''' </summary>
    Public YR8 As Integer
    Public YR10 As Integer
    Public YR12 As Integer
    Public PERSMTH1 As Integer
    Public PERSMNTH As Integer
    Public PERSYR1 As Integer
    Public UNIVYEAR As Integer
    ''' <summary>
    ''' ThisDAYNmbr, ThisMNTHNmbr and ThisYRNmbr keep the raw day, month and year before any
    ''' reduction.
    ''' </summary>
    Public ThisDAYNmbr As Integer

    Public ThisMNTHNmbr As Integer
    Public ThisYRNmbr As Integer

    Public Shared ScreenMDYIntrp As String
    Public Shared ScreenMDYIntrp1 As String
    ''' <summary>
    ''' This field is Shared, so the bare DAYINTRP and DRADEREX_DayIntrp.DAYINTRP used below are the
    ''' same field. Its text outlives any one form instance.
    ''' </summary>
    Public Shared DAYINTRP As String
    Public Shared DAYINTRPText As String
    Public Shared FRSTNAMEBox As String
    Public Shared IntrpBoxText As String
    Public Shared IntrpPriod As String


    Private Sub NewDateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewDateBtn.Click

        DRADEREX_NewDateFrm.Show()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds the month paragraph and has DRADEREX_NmrChoice write it. It then clears IntrpPriod
    ''' and the output text so the next button starts empty; the clearing has to come after the
    ''' write. The day and year buttons follow the same sequence.
    ''' </summary>
    Public Sub DRADEREX_MnthIntrpNmbr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnthIntrpNmbr.Click

        DRADEREX_GetMnthIntrpNmbr()

        DRADEREX_NmrChoice.GoWriteDRADEREX_NmrIntrpFile()

        DRADEREX_DayIntrp.IntrpPriod = ""

        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

    End Sub

    Public Sub DRADEREX_DailyIntrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayIntrpNmbr.Click

        DRADEREX_GetDailyIntrp()

        DRADEREX_NmrChoice.GoWriteDRADEREX_NmrIntrpFile()

        DRADEREX_DayIntrp.IntrpPriod = ""

        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

    End Sub

    Public Sub YearIntrpNmbr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearIntrpNmbr.Click

        DRADEREX_GetYearIntrpNmbr()

        DRADEREX_NmrChoice.GoWriteDRADEREX_NmrIntrpFile()

        DRADEREX_DayIntrp.IntrpPriod = ""

        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

    End Sub


    Private Sub DRADEREX_DayIntrp_Cancel(ByVal sender As Object, ByVal e As EventArgs) Handles DRADEREX_DayIntrp_Close.Click

        DRADEREX_NmrChoice.Show()

        Me.Close()

    End Sub

    ''' <summary>
    ''' The heading is the first name plus month and year. The number passed on to GETDAYINTRP is
    ''' PERSMNTH, so PERSTIME must already have run.
    ''' </summary>
    Public Sub DRADEREX_GetMnthIntrpNmbr()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

        DRADEREX_NmrMain.INTPDAY = DRADEREX_NmrMain.MONTHA

        DRADEREX_DayIntrp.DAYINTRP = ""

        DRADEREX_DayIntrp.DAYINTRP = vbCr & DRADEREX_NmrMain.FRSTNME & vbCr & "The month of " & DRADEREX_NmrMain.MONTHNM & ", " & DRADEREX_NmrMain.YEARA

        DRADEREX_DayIntrp.IntrpPriod = " for " & DRADEREX_NmrMain.MONTHNM & ", " & DRADEREX_NmrMain.YEARA

        DRADEREX_NmrMain.INTPDAY = DRADEREX_NmrMain.PERSMNTH

        GETDAYINTRP()

        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.WriteDRADEREXNmrData & DRADEREX_DayIntrp.DAYINTRP

    End Sub

    ''' <summary>
    ''' The daily heading uses IntrpDate.Day, and the number interpreted is PERSDAY. Here IntrpPriod
    ''' also carries the name and line breaks, unlike the month version.
    ''' </summary>
    Public Sub DRADEREX_GetDailyIntrp()

        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

        DAYINTRP = ""

        DAYINTRP = vbCr & DRADEREX_NmrMain.FRSTNME & vbCr & "For " & DRADEREX_NmrMain.MONTHNM & " " & DRADEREX_NmrMain.IntrpDate.Day & ", " & DRADEREX_NmrMain.YEARA

        DRADEREX_NmrMain.INTPDAY = DRADEREX_NmrMain.PERSDAY

        GETDAYINTRP()

        DRADEREX_DayIntrp.IntrpPriod = vbCr & DRADEREX_NmrMain.FRSTNME & vbCr & " For " & DRADEREX_NmrMain.MONTHNM & " " & DRADEREX_NmrMain.IntrpDate.Day & ", " & DRADEREX_NmrMain.YEARA

        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.WriteDRADEREXNmrData & DAYINTRP

    End Sub

    ''' <summary>
    ''' The year version starts with two line breaks, interprets PERSYEAR and does not set
    ''' IntrpPriod.
    ''' </summary>
    Public Sub DRADEREX_GetYearIntrpNmbr()

        DRADEREX_NmrMain.WriteDRADEREXNmrData = ""

        DRADEREX_NmrMain.INTPDAY = DRADEREX_NmrMain.PERSYEAR

        DRADEREX_DayIntrp.DAYINTRP = ""

        DRADEREX_DayIntrp.DAYINTRP = vbCr & vbCr & DRADEREX_NmrMain.FRSTNME & vbCr & "For the year of " & DRADEREX_NmrMain.YEARA

        GETDAYINTRP()

        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.WriteDRADEREXNmrData & DRADEREX_DayIntrp.DAYINTRP

    End Sub

    ''' <summary>
    ''' Order matters: SeparateIntrpDate fills MONTHA, DAYA and YEARA, which PERSTIME and MNTHNAME
    ''' read.
    ''' </summary>
    Public Sub SetIntrpDateInfo()
        SeparateIntrpDate()
        PERSTIME()
        MNTHNAME()
        DRADEREX_NmrMain.IntrpYear = DRADEREX_NmrMain.YEARA
    End Sub

    Public Sub SeparateIntrpDate()
        DRADEREX_NmrMain.MONTHA = DRADEREX_NmrMain.IntrpDate.Month
        DRADEREX_NmrMain.DAYA = DRADEREX_NmrMain.IntrpDate.Day
        DRADEREX_NmrMain.YEARA = DRADEREX_NmrMain.IntrpDate.Year
    End Sub

    ''' <summary>
    ''' Each Set step reduces one raw date part into UNIVYEAR, INTPMNTH or INTPDAY. Each PRS step
    ''' combines that part with the personal year computed before it, so the six calls must stay in
    ''' this order. The three results become the button captions.
    ''' </summary>
    Public Sub PERSTIME()

        DRADEREX_NmrMain.INTPMNTH = DRADEREX_NmrMain.MONTHA

        ' INTPDAY is cleared here and refilled by SetINTPDAY; the click handlers later reuse it to
        ' carry the number to interpret.
        DRADEREX_NmrMain.INTPDAY = 0

        UNIVYEAR = 0

        SetUNIVYEAR()

        PRSYEAR()

        SetINTPMNTH()

        PRSMNTH()

        SetINTPDAY()

        PRSDAY()

        YearIntrpNmbr.Text = (DRADEREX_NmrMain.PERSYEAR).ToString

        MnthIntrpNmbr.Text = (DRADEREX_NmrMain.PERSMNTH).ToString

        DayIntrpNmbr.Text = (DRADEREX_NmrMain.PERSDAY).ToString

    End Sub

    ''' <summary>
    ''' With CNVRTY set to 1, CHPSIZR goes into RESHRNK, which reduces the year to 9 or less and
    ''' resets CNVRTY to 0. Example: 1999 sums to 28, then 10, then 1, so UNIVYEAR = 1; 2024 gives 8
    ''' in one pass.
    ''' </summary>
    Public Sub SetUNIVYEAR()

        NMBRIN = DRADEREX_NmrMain.YEARA

        ThisYRNmbr = NMBRIN

        If NMBRIN > 9 Then

            CNVRTY = 1

            CHPSIZR()

            UNIVYEAR = NMBRIN
        Else

            UNIVYEAR = NMBRIN
        End If

    End Sub

    Public Function PRSYEAR()
        PERSYR1 = 0
        DRADEREX_NmrMain.PERSYEAR = 0
        PERSYR1 = DRADEREX_NmrMain.MONTH1 + DRADEREX_NmrMain.DAY1 + UNIVYEAR

        ' The Case Is <= 10 clause passes any sum up to 10 through unchanged, and the listed
        ' values pass too; all other sums go to RESHRNK. Example: MONTH1 = 5, DAY1 = 9 and
        ' UNIVYEAR = 8 give 22, which is kept. A sum of 29 becomes 11 and then 2, since RESHRNK
        ' keeps none of the listed values.
        Select Case PERSYR1
            Case Is <= 10, 11, 13, 14, 16, 17, 19, 22, 33
                DRADEREX_NmrMain.PERSYEAR = PERSYR1
            Case Else
                NMBRIN = PERSYR1
                RESHRNK()
                DRADEREX_NmrMain.PERSYEAR = NMBRIN
        End Select

        Return DRADEREX_NmrMain.PERSYEAR
    End Function

    ''' <summary>
    ''' With CNVRTY at 0, as RESHRNK leaves it, CHPSIZR runs CHOPNMBRS. Months 10 and 11 come back
    ''' unchanged because they are in its list, and 12 becomes 1 + 2 = 3.
    ''' </summary>
    Public Sub SetINTPMNTH()

        NMBRIN = DRADEREX_NmrMain.MONTHA

        ThisMNTHNmbr = NMBRIN

        If NMBRIN > 9 Then

            CHPSIZR()

            DRADEREX_NmrMain.INTPMNTH = NMBRIN
        Else
            DRADEREX_NmrMain.INTPMNTH = NMBRIN
        End If

    End Sub

    Public Function PRSMNTH()
        PERSMTH1 = 0
        DRADEREX_NmrMain.PERSMNTH = 0
        ' Example: INTPMNTH = 3 and PERSYEAR = 8 give 11, which is kept; 3 + 9 = 12 goes to
        ' RESHRNK and becomes 3.
        PERSMTH1 = DRADEREX_NmrMain.INTPMNTH + DRADEREX_NmrMain.PERSYEAR

        Select Case PERSMTH1
            Case Is <= 10, 11, 13, 14, 16, 17, 19, 22, 33
                DRADEREX_NmrMain.PERSMNTH = PERSMTH1
            Case Else
                NMBRIN = PERSMTH1
                RESHRNK()
                DRADEREX_NmrMain.PERSMNTH = NMBRIN
        End Select

        Return DRADEREX_NmrMain.PERSMNTH

    End Function

    ''' <summary>
    ''' Days 10, 11, 13, 14, 16, 17, 19 and 22 are kept as they are. Other days split once into tens
    ''' plus units, so 28 gives 2 + 8 = 10 and 31 gives 4.
    ''' </summary>
    Public Sub SetINTPDAY()

        NMBRIN = DRADEREX_NmrMain.DAYA

        ThisDAYNmbr = NMBRIN

        If NMBRIN > 9 Then

            CHPSIZR()

            DRADEREX_NmrMain.INTPDAY = NMBRIN
        Else
            DRADEREX_NmrMain.INTPDAY = NMBRIN
        End If

    End Sub

    Public Function PRSDAY()
        PERSDAY1 = 0

        DRADEREX_NmrMain.PERSDAY = 0

        ' Adds the reduced month, not the personal month. Example: 3 + 10 + 8 = 21, which RESHRNK
        ' turns into 3.
        PERSDAY1 = DRADEREX_NmrMain.INTPMNTH + DRADEREX_NmrMain.INTPDAY + DRADEREX_NmrMain.PERSYEAR

        Select Case PERSDAY1
            Case Is <= 10, 11, 13, 14, 16, 17, 19, 22, 33
                DRADEREX_NmrMain.PERSDAY = PERSDAY1
            Case Else
                NMBRIN = PERSDAY1
                RESHRNK()
                DRADEREX_NmrMain.PERSDAY = NMBRIN
        End Select

        Return DRADEREX_NmrMain.PERSDAY
    End Function
    ''' <summary>
    ''' MONTHNM feeds the headings and the month label. February's MONTHEND depends on NOWLPYR being
    ''' 1 or 0; any other value leaves MONTHEND as it was.
    ''' </summary>
    Public Sub MNTHNAME()

        Select Case DRADEREX_NmrMain.MONTHA

            Case 1
                DRADEREX_NmrMain.MONTHNM = "JAN."
                DRADEREX_NmrMain.MONTHEND = 31
            Case 2
                DRADEREX_NmrMain.MONTHNM = "FEB."
                Select Case DRADEREX_NmrMain.NOWLPYR
                    Case 1
                        DRADEREX_NmrMain.MONTHEND = 29
                    Case 0
                        DRADEREX_NmrMain.MONTHEND = 28
                End Select
            Case 3
                DRADEREX_NmrMain.MONTHNM = "MARCH"
                DRADEREX_NmrMain.MONTHEND = 31
            Case 4
                DRADEREX_NmrMain.MONTHNM = "APRIL"
                DRADEREX_NmrMain.MONTHEND = 30
            Case 5
                DRADEREX_NmrMain.MONTHNM = "MAY"
                DRADEREX_NmrMain.MONTHEND = 31
            Case 6
                DRADEREX_NmrMain.MONTHNM = "JUNE"
                DRADEREX_NmrMain.MONTHEND = 30
            Case 7
                DRADEREX_NmrMain.MONTHNM = "JULY"
                DRADEREX_NmrMain.MONTHEND = 31
            Case 8
                DRADEREX_NmrMain.MONTHNM = "AUG."
                DRADEREX_NmrMain.MONTHEND = 31
            Case 9
                DRADEREX_NmrMain.MONTHNM = "SEPT."
                DRADEREX_NmrMain.MONTHEND = 30
            Case 10
                DRADEREX_NmrMain.MONTHNM = "OCT."
                DRADEREX_NmrMain.MONTHEND = 31
            Case 11
                DRADEREX_NmrMain.MONTHNM = "NOV."
                DRADEREX_NmrMain.MONTHEND = 30
            Case 12
                DRADEREX_NmrMain.MONTHNM = "DEC."
                DRADEREX_NmrMain.MONTHEND = 31
        End Select

    End Sub

    ''' <summary>
    ''' Reads the number from INTPDAY, which each caller sets first, and appends one paragraph to
    ''' the heading the caller already put in DAYINTRP. Values above 9 are reduced first, so 22
    ''' becomes 4. A value of 0 or a negative number matches no case, and the heading comes back
    ''' with no paragraph.
    ''' </summary>
    Public Function GETDAYINTRP()

        If DRADEREX_NmrMain.INTPDAY > 9 Then

            NMBRIN = DRADEREX_NmrMain.INTPDAY

            RESHRNK()

            DRADEREX_NmrMain.INTPDAY = NMBRIN

        End If

        Select Case DRADEREX_NmrMain.INTPDAY

            Case 1
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " is great for "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "major decisions, new moves and alliances, starting a job, "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "taking a trip with a purpose, be honest, assertive, and aim "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "for the top. This will be a good time for you to pay more "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "attention to your personal health."
            Case 2
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- is a good time for "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "quiet pursuits, friendships, dates, and meetings. Wait "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "patiently; study, be especially cooperative; focus on details "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- Do not push. ---- Good for a quiet marriage celebration."
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- Avoid  surgery."
            Case 3
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- should be a fun time: "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "good for asking favors. Throw a party. Take a short business "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "trip. Personal health treatments should have positive results. Speculate if you wish or even "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "try your luck at the race track. Watch extravagances!"
            Case 4
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- is a good time for "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "business planning, but not for travel. See your lawyer; "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "undertake money or investment transactions, but only if you "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "understand all contracts fully. Go ahead with marriage, but "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "expect some complications. Medical treatments and routine "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "medical treatments should be fine during this time."
            Case 5
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- is a great time for "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "public speaking, networking, partying and promotion. Good for a "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "spontaneous start to a trip. Be aware of possible changes or surprises. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- Not the best time for a wedding (better for an affair)."
            Case 6
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- has good relationshp "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "aspects; great for family reunions or to greet an adopted "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "child. Divorce proceedings are favored at this time. Avoid heated "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "arguments about petty issues. Not ideal for travel. You may inherit "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "money. Health checkups are a good idea during this time. Do not avoid "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "being alone at this time."
            Case 7
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- will be a good time for walks by the sea. Spend ten minutes "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "in the morning collecting your thoughts. Avoid surgery; "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "expect delays. ---- Do not take an assertive stance. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "Do not become frustrated or suicidal when things don't work out as you beleive they should."
            Case 8
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- is a good time to buy or sell property; in fact, "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "all financial matters are favored--as long as you know what "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "your contracts say. Travel on business, but don't start a vacation. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "Be particularly well-dressed, put on your most authoritative manner. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "  ---- Present your reasons for a raise."
            Case 9
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & " ---- is a wonderful time to spend with friends; great for working with "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "disadvantaged people or making hospital visits. It may be better that you postpone any major "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "surgery to a more positive day for you. Good for a long-awaited marriage or long distance flights. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "Be especially generous, tolerant, and loving today. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "Avoid dwelling on problems you can not do anything about. "
                DRADEREX_DayIntrp.DAYINTRP = DAYINTRP & "---- If depressed, realize tomorrow is another new beginning!"
        End Select

        Return DRADEREX_DayIntrp.DAYINTRP

    End Function

    Public Sub CHPSIZR()

        ' Only values from 1 to 99999 set CHPCNTR; any other value leaves the previous count in
        ' place.
        Select Case NMBRIN

            Case 1 To 9

                CHPCNTR = 1

            Case 10 To 99

                CHPCNTR = 2

            Case 100 To 999

                CHPCNTR = 3

            Case 1000 To 9999

                CHPCNTR = 4

            Case 10000 To 99999

                CHPCNTR = 5

        End Select

        ' Both branches work on NMBRIN. With CNVRTY = 1 this leads into RESHRNK, which calls
        ' CHPSIZR again, so the two recurse until the value is 9 or less and RESHRNK sets CNVRTY
        ' to 0.
        Select Case CNVRTY
            Case 0
                CHOPNMBRS()
            Case 1
                RESHRNK()
        End Select

    End Sub


    ''' <summary>
    ''' Values of 9 or less and the listed values leave NMBRIN as it came in. Otherwise one pass
    ''' splits CHPNMBR into the units digit and the rest over ten, stores their sum in NMBRIN and
    ''' returns; for 28 that is 8 + 2 = 10.
    ''' </summary>
    Public Sub CHOPNMBRS()

        Call DimChopper()

        CHPNMBR = NMBRIN

        Do While CHPNMBR > 9

            Select Case CHPNMBR

                Case 10, 11, 13, 14, 16, 17, 19, 22, 33

                    Exit Sub

                Case Else

                    NXTCHP = 0

                    Do While NXTCHP <= CHPCNTR

                        ' Fix truncates toward zero, so for 28 CHPNMBR2 is 2, and 28 - 20 leaves
                        ' the units digit 8.
                        CHPNMBR2 = Fix(CHPNMBR / 10)

                        NMBRIN = CHPNMBR - CHPNMBR2 * 10

                        CHPNMBR = CHPNMBR - NMBRIN

                        NMBRIN = NMBRIN + CHPNMBR2

                        If NMBRIN = 10 Or 11 Or 13 Or 14 Or 16 Or 17 Or 19 Or 22 Or 33 Then

                            Exit Sub

                        End If

                        NXTCHP = NXTCHP + 1

                    Loop

            End Select

        Loop

    End Sub

    Public Sub DimChopper()

        Dim SUBSTR As String

        Dim BLKTYP1

        SUBSTR = ""

        BLKTYP1 = 0

    End Sub

    ''' <summary>
    ''' Repeats YEARINT's digit sum until YR8 is 9 or less, then hands the result back in NMBRIN.
    ''' The listed values are not kept here, so 29 goes to 11 and then 2. CHPSIZR inside the loop
    ''' may recurse or run CHOPNMBRS, but the loop tests only YR8, and NMBRIN is overwritten from
    ''' YR8 at the end.
    ''' </summary>
    Public Function RESHRNK()

        YR12 = NMBRIN

        YR8 = NMBRIN

        Do While YR8 > 9

            Call YEARINT()

            NMBRIN = YR8

            CHPSIZR()

        Loop

        ' Resetting CNVRTY sends later CHPSIZR calls to CHOPNMBRS.
        CNVRTY = 0

        NMBRIN = YR8

        Return NMBRIN

    End Function

    ''' <summary>
    ''' Adds the thousands, hundreds, tens and units of YR12 into YR8; for 1999 that is 1 + 9 + 9 +
    ''' 9 = 28. Above 9999 the thousands part is added whole, so 12345 gives 12 + 3 + 4 + 5 = 24.
    ''' </summary>
    Public Function YEARINT()

        Dim YR1000 As Integer

        Dim Y1000 As Integer

        Dim YRREST As Integer

        Dim YR100 As Integer

        Dim Y100 As Integer

        Dim YRREST2 As Integer

        Dim YRTENS As Integer

        Dim Y10 As Integer

        Dim YRUNITS As Integer

        YR1000 = Int(YR12 / 1000)

        Y1000 = YR1000 * 1000

        YRREST = YR12 - Y1000

        Y1000 = 0

        YR100 = 0

        YRREST2 = 0

        YR100 = Int(YRREST / 100)

        Y100 = YR100 * 100

        YRREST2 = YRREST - Y100

        Y100 = 0

        YRTENS = 0

        Y10 = 0

        YRTENS = Int(YRREST2 / 10)

        Y10 = YRTENS * 10

        YRUNITS = YRREST2 - Y10

        YR8 = YR1000 + YR100 + YRTENS + YRUNITS

        ' YR12 advances only while the sum still has two or more digits, so the next call sums the
        ' new value.
        If YR8 > 9 Then YR12 = YR8

        Return YR8

    End Function

    ''' <summary>
    ''' Fills the name and date boxes and computes every number and label from
    ''' DRADEREX_NmrMain.IntrpDate, so that field must hold the wanted date when the form opens.
    ''' PERSTIME and MNTHNAME run a second time after SetIntrpDateInfo has already run them.
    ''' </summary>
    Private Sub DRADEREX_DayIntrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DRADEREX_NmrMain.HideWhichIntrp()

        DRADEREX_NmrMain.WhichIntrp = "DRADEREX_DayIntrp"

        Me.UserFNmeBox.Text = DRADEREX_NmrMain.IntrpName1

        Me.IntrpDate1.Text = DRADEREX_NmrMain.IntrpDate.ToShortDateString

        SetIntrpDateInfo()

        PERSTIME()

        MNTHNAME()

        DRADEREX_NmrMain.IntrpYear = DRADEREX_NmrMain.YEARA

        Me.DayIntrpMnthLbl.Text = DRADEREX_NmrMain.MONTHNM.ToString

        Me.DayIntrpDayLbl.Text = DRADEREX_NmrMain.DAYA.ToString

        Me.DayIntrpYRLbl.Text = DRADEREX_NmrMain.YEARA.ToString
        DRADEREX_NmrMain.NAtlOrMDY = "MDY"

        DRADEREX_NmrChoice.NAtlOrMDYHdr()

        ' NAtlOrMDYHdr runs once in every case and again when MDYHdrYN is 0; otherwise the stored
        ' MDYFileHdr becomes the message file header.
        If DRADEREX_NmrMain.MDYHdrYN = 0 Then

            DRADEREX_NmrChoice.NAtlOrMDYHdr()

        Else

            DRADEREX_NmrMain.MssgeFileHdr = DRADEREX_NmrMain.MDYFileHdr

        End If

        ' DoFileOrScreen is called only when FullMnthIntrpYN is 0.
        If DRADEREX_NmrMain.FullMnthIntrpYN = 0 Then

            DRADEREX_NmrChoice.DoFileOrScreen()

        End If

    End Sub

End Class
