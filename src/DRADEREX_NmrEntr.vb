''' <summary>
''' Collects a name, birth date and reading date on the entry form, stores them in shared fields of
''' DRADEREX_NmrMain and DRADEREX_NmrWINMod1, and runs the calculations that follow. On OK the name
''' is split at its first space and the dates are stored. SeparateCount then breaks the dates into
''' parts and derives the days lived, their last digit, the age and the sun sign. After that a
''' record line is appended to a text file and other windows and routines are called in a fixed
''' order. Other helpers build a three-part title from birth day, birth year and sign, or turn one
''' letter into a number. Most results are left in other classes' fields rather than returned, so
''' each routine depends on the ones run before it.
''' </summary>
Public Class DRADEREX_NmrEntr
    ''' <summary>
    ''' ELtra is the letter that ALPHADATA1 reads, and E1a holds its result. NotRun and DaysOff
    ''' carry CaseDates' decision from its first Select to its second.
    ''' </summary>
    Dim E1a, NotRun, DaysOff As Integer, ELtra As String
    Public L1, ReRead, SolarIDMidNmbr As Integer
    Public SIGNNme, DOB1_Date As String
    Public Shared FRSTNME As String
    ''' <summary>
    ''' Sized when the form instance is created, from the length of DRADEREX_NmrMain.FULLNME at that
    ''' moment. A VB array bound gives Len + 1 elements, so an empty name still yields one element.
    ''' </summary>
    Public ELtr1() As String = New String(Len(DRADEREX_NmrMain.FULLNME)) {}
    ''' <summary>
    ''' PASTLFE is sized from this class's shared FRSTNME, not from DRADEREX_NmrMain.FRSTNME, which
    ''' the OK handler sets.
    ''' </summary>
    Public ALtr1() As String, PASTLFE() As String = New String(Len(FRSTNME)) {}

    Public SUBNAME, SCNDNME, THRDNME, FRTHNME, FFTHNME As String

    ''' <summary>
    ''' Declared without a type, so it is an Object. ZEROBASEVARSEntr sets it back to 0.
    ''' </summary>
    Dim BLANKS = 0
    Dim CONTINON = 0
    Dim FRSTLTR = 1

    ''' <summary>
    ''' Sets the dialog result first, then copies the typed name into three shared name fields so
    ''' later routines can read whichever one they use.
    ''' </summary>
    Public Sub DRADEREX_NmrEntr_OK_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrEntr_OK.Click
        DialogResult = Windows.Forms.DialogResult.OK

        DRADEREX_NmrMain.FULLNME = IntrpNameInput.Text

        DRADEREX_NmrMain.IntrpName1 = IntrpNameInput.Text

        DRADEREX_NmrMain.ReadNme = DRADEREX_NmrMain.IntrpName1

        ' InStr is 1-based and returns 0 when there is no space. For "Ann Lee" it returns 4, Left
        ' takes 3 characters and the first name is "Ann". A single word, or empty input, becomes
        ' the whole text.
        DRADEREX_NmrMain.IntLocatnEntr = InStr(DRADEREX_NmrMain.IntrpName1, " ")
        DRADEREX_NmrMain.FRSTNME = " "
        If DRADEREX_NmrMain.IntLocatnEntr > 0 Then
            DRADEREX_NmrMain.FRSTNME = Microsoft.VisualBasic.Left(DRADEREX_NmrMain.IntrpName1, DRADEREX_NmrMain.IntLocatnEntr - 1)
        Else
            DRADEREX_NmrMain.FRSTNME = DRADEREX_NmrMain.IntrpName1
        End If

        ' Stored as a short date string in the shared field. SeparateDate and GETAGE later read
        ' Month, Day and Year back from it.
        DRADEREX_NmrMain.NmrDOB1 = BrthDatePicker1.Value.ToShortDateString

        ' The reading date is set before SeparateCount, which counts the days lived up to it and
        ' opens the choice window that starts at it.
        DRADEREX_NmrMain.IntrpDate = IntrpDatePicker1.Value.ToShortDateString

        ' Fills the date parts, days lived, diet days, age and sign, and shows the choice window.
        ' All of this must happen before the record line and the routines below, which read those
        ' shared values.
        SeparateCount()

        ' The record line is the full name followed by the birth date in short form.
        ' WriteAstroNmrFile appends exactly this value.
        DRADEREX_NmrMain.WriteNmrData = DRADEREX_NmrMain.FULLNME & ",  DOB1: =  " & DRADEREX_NmrMain.NmrDOB1.ToShortDateString
        WriteAstroNmrFile()
        ' DoFileOrScreen is called only when FullMnthIntrpYN is 0. Any other value skips straight
        ' to the letter reading.
        Select Case DRADEREX_NmrMain.FullMnthIntrpYN

            Case 0
                Call DRADEREX_NmrChoice.DoFileOrScreen()
        End Select
        ' ReadInitial is set to 1 just before READLTRS, so that routine sees the flag already set.
        DRADEREX_NmrMain.ReadInitial = 1
        Call Print_DRADEREX_Nmbrs.READLTRS()

        Call DRADEREX_NmrChoice.PersnlCycleNmbrsInfrmtn()
        Call DRADEREX_NmrMain.CalcDOB1YrNmrDays()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens the file in append mode, so each OK adds one line and earlier lines are kept. The
    ''' writer creates the file if it is missing, but the folder must already exist, or the
    ''' constructor throws.
    ''' </summary>
    Public Sub WriteAstroNmrFile()
        Dim AstroNmrFileWriter As New System.IO.StreamWriter("C:\Health\GalsaNex\VelraLinNmrDataFile.Txt", True)

        With AstroNmrFileWriter
            .WriteLine(DRADEREX_NmrMain.WriteNmrData)

            .Close()
        End With


    End Sub
    ''' <summary>
    ''' Leaves with a Cancel result and shows the main form again before closing this one.
    ''' </summary>
    Private Sub DRADEREX_NmrEntr_Quit_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrEntr_Quit.Click
        MsgBox(DRADEREX_NmrMain.UserLogNme & " -- You can email comments to: " _
                & vbCr & "or: comments@northwind-readings.example" & vbCr & "Thank you.")
        DialogResult = Windows.Forms.DialogResult.Cancel

        DRADEREX_NmrMain.Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Resets this form's blank counter, the birth and reading date parts, the diet-day count and
    ''' the month name to their empty values.
    ''' </summary>
    Public Sub ZEROBASEVARSEntr()

        BLANKS = 0

        DRADEREX_NmrMain.MONTH1 = 0
        DRADEREX_NmrMain.DAY1 = 0
        DRADEREX_NmrMain.YEAR1 = 0
        DRADEREX_NmrMain.MONTHA = 0
        DRADEREX_NmrMain.DAYA = 0
        DRADEREX_NmrMain.YEARA = 0
        DRADEREX_NmrWINMod1.DIETDAYS = 0
        DRADEREX_NmrMain.MONTHNM = ""


    End Sub
    ''' <summary>
    ''' Clears the month name and the six food and diet text fields in DRADEREX_NmrWINMod1.
    ''' </summary>
    Public Sub ZEROEATVARS()

        DRADEREX_NmrMain.MONTHNM = ""
        DRADEREX_NmrWINMod1.DIETFOOD = ""
        DRADEREX_NmrWINMod1.DIETFOOD2 = ""
        DRADEREX_NmrWINMod1.DIETTYPE = ""
        DRADEREX_NmrWINMod1.DIETTYPE2 = ""
        DRADEREX_NmrWINMod1.FOODS = ""
        DRADEREX_NmrWINMod1.FOODS2 = ""
    End Sub
    ''' <summary>
    ''' The birth parts come from the stored NmrDOB1, while the reading parts are read straight from
    ''' the picker. GETAGE later overwrites MONTHA and DAYA with values from IntrpDate.
    ''' </summary>
    Public Sub SeparateDate()
        DRADEREX_NmrMain.MONTH1 = DRADEREX_NmrMain.NmrDOB1.Month ' GETS MONTH FROM USER INPUT
        DRADEREX_NmrMain.DAY1 = DRADEREX_NmrMain.NmrDOB1.Day ' GETS DAY FROM USER INPUT
        DRADEREX_NmrMain.YEAR1 = DRADEREX_NmrMain.NmrDOB1.Year ' GETS YEAR FROM USER INPUT
        DRADEREX_NmrMain.MONTHA = IntrpDatePicker1.Value.Month
        DRADEREX_NmrMain.DAYA = IntrpDatePicker1.Value.Day
        DRADEREX_NmrMain.YEARA = IntrpDatePicker1.Value.Year
    End Sub
    ''' <summary>
    ''' Two stages. The first Select maps the day value TDAYA onto three blocked ranges and computes
    ''' how many days remain to the end of the block. For example, 10 gives 15 - 10 = 5, and 15
    ''' gives 0. Any other day sets NotRun to 1. In the second Select a 0 closes DRADEREX_NmrMain2,
    ''' shows the "tomorrow" message or the "after N day/s" message, then two more notices, and
    ''' closes this form. A 1 does nothing.
    ''' </summary>
    Private Sub CaseDates()

        Select Case DRADEREX_NmrWINMod1.TDAYA
            Case 1, 2 ' (DAYS 1 - 2)
                ' False converts to 0 in the Integer field, which is the value the second Select
                ' checks for.
                NotRun = False
                DaysOff = 2 - DRADEREX_NmrWINMod1.TDAYA

            Case 8, 9, 10, 11, 12, 13, 14, 15 ' (DAYS 8 - 15)
                NotRun = False
                DaysOff = 15 - DRADEREX_NmrWINMod1.TDAYA

            Case 21, 22, 23, 24, 25, 26 '(DAYS 21 - 26)
                NotRun = False
                DaysOff = 26 - DRADEREX_NmrWINMod1.TDAYA


            Case Else
                NotRun = 1
        End Select

        Select Case NotRun
            Case 0
                Call DRADEREX_NmrMain2.Close()
                Select Case DaysOff
                    Case 0
                        MsgBox("Sorry " & DRADEREX_NmrMain.IntrpName1 _
                               & ". The free use of this " _
                               & "program is presently offline, but will return tomorrow.")
                    Case Is > 0
                        MsgBox("Sorry " & DRADEREX_NmrMain.IntrpName1 _
                               & ". The free use of this  program is presently offline, but will return after " _
                               & DaysOff & " day/s")

                End Select

                MsgBox(DRADEREX_NmrMain.UserLogNme & ", this program is accurate to, at least, Dec. 31, 2200 AD.")
                MsgBox(DRADEREX_NmrMain.UserLogNme & ", you can purchase a copy of this program for full use on a Microsoft Windows system computer/laptop." _
                       & vbCr & "Find more information on ordering one or more copies of this program or other services of Northwind Readings at http://www.northwind-readings.example ." _
                       & vbCr & "Please include the full Birthname, as it appears on the birth certificate, and the birthdate of each individual to be included in the program." _
                       & vbCr & "Include your email address for quick delivery directly to your inbox." _
                       & vbCr & "You must include the full birth name, as it appears on the bith certificate, and the birthdate of each individual that you want to be using the program.")

                Me.Close()
                Exit Select
            Case 1 ' do nothing in this routine

                Exit Select

        End Select

    End Sub
    ''' <summary>
    ''' Builds a month/day/year text of the birth date, without leading zeros, in DOB1_Date. The
    ''' choice window is shown only after COUNTDAYS has filled the shared values it may read.
    ''' </summary>
    Public Sub SeparateCount()
        SeparateDate()
        DOB1_Date = DRADEREX_NmrMain.MONTH1.ToString & "/" & DRADEREX_NmrMain.DAY1.ToString & "/" & DRADEREX_NmrMain.YEAR1.ToString
        COUNTDAYS()

        DRADEREX_NmrChoice.Show()

    End Sub
    ''' <summary>
    ''' GETLIVEDAYS has to run before GETDIETDAYS, because the diet days are taken from LIVEDAYS.
    ''' GETAGE and GETSIGNNME rely on the date parts that SeparateDate has already set.
    ''' </summary>
    Public Sub COUNTDAYS()
        ' GET TOTAL NUMBER OF LIVED DAYS FOR USER
        GETLIVEDAYS()
        GETDIETDAYS()
        DRADEREX_NewDateFrm.IsLeapYear()

        GETAGE()
        DRADEREX_NmrMain.NowAge = DRADEREX_NmrMain.AGE

        GETSIGNNME()

    End Sub
    ''' <summary>
    ''' Counts the calendar days from the birth date to the reading date. Birth 1 Jan 2000 and
    ''' reading 11 Jan 2000 give 10. A reading date before the birth date gives a negative count.
    ''' </summary>
    Function GETLIVEDAYS() As Integer

        DRADEREX_NmrWINMod1.LIVEDAYS = 0
        DRADEREX_NmrWINMod1.LIVEDAYS = DateDiff(DateInterval.Day, DRADEREX_NmrMain.NmrDOB1, _
                                           DRADEREX_NmrMain.IntrpDate)
        Return DRADEREX_NmrWINMod1.LIVEDAYS

    End Function
    ''' <summary>
    ''' DateDiff by year counts year boundaries crossed, not full years, so one is taken off when
    ''' the birthday is still ahead in the reading year. Birth 15 Aug 1990 and reading 10 Aug 2020
    ''' give 30 boundaries. The months are equal and 10 &lt; 15, so the age is 29. A reading on 15
    ''' Aug keeps 30.
    ''' </summary>
    Public Sub GETAGE()
        DRADEREX_NmrMain.AGE = 0
        ' The birthday check takes the month and day of the reading date, as the year count does.
        DRADEREX_NmrMain.MONTHA = DRADEREX_NmrMain.IntrpDate.Month
        DRADEREX_NmrMain.DAYA = DRADEREX_NmrMain.IntrpDate.Day
        DRADEREX_NmrMain.AGE = DateDiff(DateInterval.Year, _
        DRADEREX_NmrMain.NmrDOB1, DRADEREX_NmrMain.IntrpDate)
        If DRADEREX_NmrMain.MONTHA < DRADEREX_NmrMain.MONTH1 Then
            DRADEREX_NmrMain.AGE = DRADEREX_NmrMain.AGE - 1
        Else
            If DRADEREX_NmrMain.MONTHA = DRADEREX_NmrMain.MONTH1 Then
                Select Case DRADEREX_NmrMain.DAYA

                    Case Is < DRADEREX_NmrMain.DAY1 ' BIRTHDAY HAS NOT BEEN REACHED/PASSED IN THIS YEAR
                        DRADEREX_NmrMain.AGE = DRADEREX_NmrMain.AGE - 1 ' DO NOT ADD 1 TO AGE, SINCE BIRTHDAY HAS NOT OCCURED YET
                        ' IN THIS CALENDAR YEAR

                    Case Is = DRADEREX_NmrMain.DAY1
                        DRADEREX_NmrMain.AGE = DRADEREX_NmrMain.AGE ' BIRTHDAY JUST OCCURED TODAY

                    Case Is > DRADEREX_NmrMain.DAY1 ' BIRTHDAY HAS ALREADY PASSED IN THIS YEAR
                        DRADEREX_NmrMain.AGE = DRADEREX_NmrMain.AGE

                End Select

            ElseIf DRADEREX_NmrMain.MONTHA > DRADEREX_NmrMain.MONTH1 Then
                DRADEREX_NmrMain.AGE = DRADEREX_NmrMain.AGE
            End If

        End If
        DRADEREX_NmrMain.NowAge = DRADEREX_NmrMain.AGE ' GETS AGE FROM USER INPUT CURRENTLY

    End Sub
    ''' <summary>
    ''' Keeps the last digit of LIVEDAYS by taking the fraction of LIVEDAYS / 10 and scaling it by
    ''' 10. 12345 gives 1234.5 - 1234 = 0.5, times 10 = 5. With the 10 from the GETLIVEDAYS example
    ''' the result is 0.
    ''' </summary>
    Function GETDIETDAYS() As Integer ' GETS THE NUMBER OF DIET DAYS FROM USER INPUT BIRTHDATE

        DRADEREX_NmrWINMod1.DIETDAYS = 0
        ' 248 MODULUS 10 = 8  (248/10 = 24.80) - 24 = .8 x 10 = 8
        DRADEREX_NmrWINMod1.DIETDAYS = 10 * (DRADEREX_NmrWINMod1.LIVEDAYS / 10 - Int(DRADEREX_NmrWINMod1.LIVEDAYS / 10))

        Return DRADEREX_NmrWINMod1.DIETDAYS
        '   316 DAYS /10 = 31.6 - 31 = .6 x 10 where Int value of 31.6 = 31 and decimal value = .6 which is
        '      - (31.6 -31) = .6, the decimal value, Int value 31.6 = 31 

    End Function
    ''' <summary>
    ''' Starts the title as a single space, then appends the day word, the year word and the sign
    ''' word in that order. GETSIGNNME runs before SolarIDLast because SolarIDLast reads the sign it
    ''' sets. DAY1 and YEAR1 must already be set by SeparateDate.
    ''' </summary>
    Public Sub GetSolarID()
        DRADEREX_NmrMain.SolarID = " "
        SolarIDFrst()
        SolarIDMid()
        GETSIGNNME()
        SolarIDLast()
    End Sub
    ''' <summary>
    ''' Splits birth days 1–31 into six blocks, the last block being six days long. A day outside
    ''' 1–31 matches no case and leaves the single space set by GetSolarID.
    ''' </summary>
    Public Sub SolarIDFrst()
        Select Case DRADEREX_NmrMain.DAY1
            Case 1, 2, 3, 4, 5
                DRADEREX_NmrMain.SolarID = "Creator "
            Case 6, 7, 8, 9, 10
                DRADEREX_NmrMain.SolarID = "Ruler "
            Case 11, 12, 13, 14, 15
                DRADEREX_NmrMain.SolarID = "Guardian "
            Case 16, 17, 18, 19, 20
                DRADEREX_NmrMain.SolarID = "Oracle "
            Case 21, 22, 23, 24, 25
                DRADEREX_NmrMain.SolarID = "Angel "
            Case 26, 27, 28, 29, 30, 31
                DRADEREX_NmrMain.SolarID = "Seeker "


        End Select
    End Sub
    Public Sub SolarIDMid()
        ' Takes the last digit of the birth year the same way GETDIETDAYS does. 1985 * 0.1 =
        ' 198.5, the fraction is 0.5, times 10 = 5, so " of radiant " is appended.
        SolarIDMidNmbr = Int((DRADEREX_NmrMain.YEAR1 * 0.1 - Int(DRADEREX_NmrMain.YEAR1 * 0.1)) * 10)

        Select Case SolarIDMidNmbr

            Case 0
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of powerfull "
            Case 1
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of cosmic "
            Case 2
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of divine "
            Case 3
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of limitless "
            Case 4
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of sacred "
            Case 5
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of radiant "
            Case 6
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of profound "
            Case 7
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of spiritual "
            Case 8
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of radical "
            Case 9
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "of magnificent "
        End Select
    End Sub
    ''' <summary>
    ''' Matches the exact capitalised sign names that GETSIGNNME writes. An empty sign appends
    ''' nothing, so the title ends after the year word.
    ''' </summary>
    Public Sub SolarIDLast()

        Select Case DRADEREX_NmrMain.SIGNNme

            Case "Aries"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "passion!"
            Case "Taurus"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "pleasure!"
            Case "Gemini"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "ideas!"
            Case "Cancer"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "compassion!"
            Case "Leo"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "strength!"
            Case "Virgo"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "excellence!"
            Case "Libra"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "peace!"
            Case "Scorpio"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "mysteries!"
            Case "Sagittarius"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "truth!"
            Case "Capricorn"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "wisdom!"
            Case "Aquarius"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "revolution!"
            Case "Pisces"
                DRADEREX_NmrMain.SolarID = DRADEREX_NmrMain.SolarID & "visions!"

        End Select

    End Sub
    ''' <summary>
    ''' Each month has one cut-off day. Days before it get the earlier sign and the rest get the
    ''' later one. For example, 19 January is Capricorn and 20 January is Aquarius. A month outside
    ''' 1–12 leaves the sign empty.
    ''' </summary>
    Public Sub GETSIGNNME()

        DRADEREX_NmrMain.SIGNNme = ""

        Select Case DRADEREX_NmrMain.MONTH1

            Case 1
                If DRADEREX_NmrMain.DAY1 < 20 Then
                    DRADEREX_NmrMain.SIGNNme = "Capricorn"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Aquarius"
                End If
            Case 2
                If DRADEREX_NmrMain.DAY1 < 19 Then
                    DRADEREX_NmrMain.SIGNNme = "Aquarius"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Pisces"
                End If
            Case 3
                If DRADEREX_NmrMain.DAY1 < 21 Then
                    DRADEREX_NmrMain.SIGNNme = "Pisces"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Aries"
                End If
            Case 4
                If DRADEREX_NmrMain.DAY1 < 21 Then
                    DRADEREX_NmrMain.SIGNNme = "Aries"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Taurus"
                End If
            Case 5
                If DRADEREX_NmrMain.DAY1 < 21 Then
                    DRADEREX_NmrMain.SIGNNme = "Taurus"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Gemini"
                End If
            Case 6
                If DRADEREX_NmrMain.DAY1 < 22 Then
                    DRADEREX_NmrMain.SIGNNme = "Gemini"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Cancer"
                End If
            Case 7
                If DRADEREX_NmrMain.DAY1 < 23 Then
                    DRADEREX_NmrMain.SIGNNme = "Cancer"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Leo"
                End If
            Case 8
                If DRADEREX_NmrMain.DAY1 < 24 Then
                    DRADEREX_NmrMain.SIGNNme = "Leo"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Virgo"
                End If
            Case 9
                If DRADEREX_NmrMain.DAY1 < 23 Then
                    DRADEREX_NmrMain.SIGNNme = "Virgo"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Libra"
                End If
            Case 10
                If DRADEREX_NmrMain.DAY1 < 24 Then
                    DRADEREX_NmrMain.SIGNNme = "Libra"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Scorpio"
                End If
            Case 11
                If DRADEREX_NmrMain.DAY1 < 23 Then
                    DRADEREX_NmrMain.SIGNNme = "Scorpio"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Sagittarius"
                End If
            Case 12
                If DRADEREX_NmrMain.DAY1 < 22 Then
                    DRADEREX_NmrMain.SIGNNme = "Sagittarius"
                Else
                    DRADEREX_NmrMain.SIGNNme = "Capricorn"
                End If


        End Select
    End Sub


    ''' <summary>
    ''' Returns the value for one uppercase letter held in ELtra, and has no declared return type.
    ''' Most letters follow position counted in a 1 to 9 cycle, but K gives 11 and V gives 22. Blank
    ''' and a single space give 0. Lowercase letters or other characters match no case, so the value
    ''' left from the previous call is returned.
    ''' </summary>
    Public Function ALPHADATA1() ' FINDS AND TRANSLATES ELTRA INTO E1a VALUE
        ' ALPHA DATA FOR ELTRA AND BUSINESS

        Select Case ELtra

            Case "A"
                E1a = 1
            Case "B"
                E1a = 2
            Case "C"
                E1a = 3
            Case "D"
                E1a = 4
            Case "E"
                E1a = 5
            Case "F"
                E1a = 6
            Case "G"
                E1a = 7
            Case "H"
                E1a = 8
            Case "I"
                E1a = 9
            Case "J"
                E1a = 1
            Case "K"
                E1a = 11
            Case "L"
                E1a = 3
            Case "M"
                E1a = 4
            Case "N"
                E1a = 5
            Case "O"
                E1a = 6
            Case "P"
                E1a = 7
            Case "Q"
                E1a = 8
            Case "R"
                E1a = 9
            Case "S"
                E1a = 1
            Case "T"
                E1a = 2
            Case "U"
                E1a = 3
            Case "V"
                E1a = 22
            Case "W"
                E1a = 5
            Case "X"
                E1a = 6
            Case "Y"
                E1a = 7
            Case "Z"
                E1a = 8
            Case "", " "
                E1a = 0
        End Select


        Return E1a
    End Function

    ''' <summary>
    ''' On every load, shows the notice to use the birth name and start date, then clears
    ''' DRADEREX_NmrMain's base values and the food and diet fields, so that values from an earlier
    ''' entry do not carry over.
    ''' </summary>
    Private Sub DRADEREX_NmrEntr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgBox("In order to get a proper interpretation, you must use the entity's birth name as it appears on the birth certificate, or the original business name, and the entity's date of birth/start date!")
        Call DRADEREX_NmrMain.ZEROBASEVARS()
        Call ZEROEATVARS()
    End Sub
End Class
