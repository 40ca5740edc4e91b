' Main numerology window: on load it runs a demo-period check, sets the folder for written
' interpretations, takes today as the interpretation date, and then either opens the login window
' or, for a logged-in user, prepares folders and files. Nearly all program state lives in Shared
' fields here, which the other windows read and write directly. The buttons start a new name entry
' or open the saved-names list, and each first resets per-person fields with ZEROBASEVARS. Helpers
' turn a birth date into a decimal year, count saved names, and close or re-show the
' interpretation window whose form name is held in WhichIntrp.
Option Explicit On

Imports System.IO
Imports System.Linq

Public Class DRADEREX_NmrMain

    ''' <summary>
    ''' Instance field, unlike the rest; ZEROBASEVARS sets it back to 0 before each new person.
    ''' </summary>
    Public DRADEREX_NmrFileHdrYN As Integer
    Public Shared FRSTLTR As Double = 1
    ''' <summary>
    ''' Fields declared with an initializer but no As clause are typed Object, so these hold boxed
    ''' integer zeros rather than Integer values.
    ''' </summary>
    Public Shared KYNMBR = 0, IntrpNMENMBR = 0, NMENMBR = 0, FONDATN = 0, ADDAYSA = 0, HRTDSR1 = 0, PRSNLTY1 = 0, FRSTNMESUM = 0, SCNDNMESUM = 0
    Private THRDNMESUM = 0, FRTHNMESUM = 0, FFTHNMESUM = 0
    ''' <summary>
    ''' In a VB declaration list, every name before an As clause takes that type, so FrstNmeLtr
    ''' through FFTHNME are all String and LIVEDAYS, DAYA and MONTHA are Integer.
    ''' </summary>
    Public Shared FrstNmeLtr, FULLNME, FRSTNME, SCNDNME, THRDNME, FRTHNME, FFTHNME As String, IntrpName1, NmeCycleLtrs As String, SUBNAME As String, LIVEDAYS, DAYA, MONTHA As Integer, DAY1 As Integer, YEAR1 As Integer, NowAge As Integer, NOWLPYR As Integer, YRPTH As Integer
    Public Shared NmrDataFull, IntLocatn, ReadNme, SURNAME As String
    Public Shared MONTHEND, MNTHPTH, DAYPTH, YEARA As Integer
    Public Shared IntrpYear As Integer, IntrpNameInput As String, IntrpFileDrvFldrFileName As String, MONTH1 As Integer, MONTH1Sub As Integer, DAY1Sub As Integer, YEAR1Sub As Integer, AddEOFYN As Integer, MDYHdrYN As Integer, NatlNmbrHdrYN As Integer, IntrpDoneYN As Integer, DAYPICK(1) As Long, WriteNmrData As String, UserLogNme As String, User_NmrPsswrd As String
    Public Shared NmeLength As Integer, ReadNmrData As Integer, YthLtr1 As Integer, YthLtr2 As Integer, YthLtr3 As Integer, MidLtr1 As Integer, MidLtr2 As Integer, MidLtr3 As Integer, EldrLtr1 As Integer, EldrLtr2 As Integer, EldrLtr3 As Integer, OvrEldrLtr1 As Integer, OvrEldrLtr2 As Integer, OvrEldrLtr3 As Integer, ImprtntYr1 As Integer, ImprtntYr2 As Integer, BaseTrnsfr4 As Integer, BaseTrnsfr5 As Integer, DRADEREX_YouthBase As Integer, DRADEREX_MidBase As Integer, DRADEREX_EldrBase As Integer, DRADEREX_OvrEldrBase As Integer, DRADEREX_SpiritBase As Integer, IntrpDateYN As Integer, FullMnthIntrpYN As Integer
    Public Shared ELtra, ELtraA, ELtraB, ELtraC, ELtraD, ELtraE, ELtraF, ELtraG, ELtraH, ELtraI, ELtraj, ELtrak, ELtral, MDYDate, MDYFileHdr, MDYWriteFileNme, MssgeFileHdr, NatlFileHdr, NatlWriteFileNme, DriveInfo, VolumeInfo, MnthIntrp, FULLMnthIntrp, FullMnthIntrpB, FullNatlIntrpYN, NatlNmbrIntrp, IntrpBoxText, SIGNNme, SolarID, Sunsign1 As String, WhichIntrp As String, DRADEREXNmrFileData As String, DRADEREXNmrFileIntrpNme As String, NmrFileLookUpNme As String, NmrIntrpStrngAssmble As String, DOBPrsnlCycleYrStrng As String, NmeCycleSumMssge As String
    ''' <summary>
    ''' The bound is evaluated when the shared fields initialize, while IntrpName1 is still Nothing;
    ''' Len(Nothing) is 0, so FullNmeLtr starts as a one-element array.
    ''' </summary>
    Public Shared FullNmeLtr(Len(IntrpName1)) As String, DRADEREX_Day1Choppd, DRADEREX_Mnth1Choppd, DRADEREX_Yr1Choppd As Integer
    Public Shared EndTempUseDate, IntrpDate, NowDate As Date, NmrDOB1 As Date, PrsnlCycleStopYrStrng As String
    Public Shared DOBDayDecml, DOB1MnthDays As Decimal, NmeCycleSumYMDs, NmeCycleSumYMDsMnths, NmeCycleSumYrs, ShrtndDecml, ShrtndDecmlB, YrDecml As Decimal
    Public Shared BDate1, MONTHB, DAYB, YEARB, I, LeapYrYNDays, NmeCycleSumMDs, DOBDayNmbrSum, BRTHPTH1, NmbrYrDaysIn, NmbrYrDaysOut, SrchMnthNmbr, YrNmbrDays, EndProgUseNow As Integer
    Public Shared YPOS, XPOS, BGNPNT1, ENDPNT1, BGNPNT2, ENDPNT2, NUMBER, LNGLNE, AGE, LIVEYEAR, MDY_AGE, YRNMBR, _
        ImprtntYrsBaseAge, NmeCycleSum, StrtLtrNmbr, ADDAYS1, ADDAYS2, PERSDAY, PERSMNTH, PERSYEAR, IntLocatnEntr, _
        SetParts, INTPDAY, INTPMNTH, WhichMDY As Integer
    Public Shared RE_EAT, Re_Entr, LogInYN, ReadInitial As Integer
    Public Shared LEAPYEAR1, X2, LEAPDATE, LEAPYEAR, I2, LASTLPYR, FRSTLEAPYR, MNTHNMBR, YRINCR, YPOSINCR, STEPSTOP, Y2, ONOFFW, ONOFFP, ONOFFC, X As Int64
    Public Shared Y, YBACK, XW, XWBEGN, XWEND, MNTHNM, INTRPMNTH1, TMONTHA, TYEARA As Int64
    Public Shared MONTHNM, NAtlOrMDY, PROGSUBLTRDay, PROGSUBLTRMnth, PROGSUBLTRYr As String
    Public Shared MONTH2, DAY2, YEAR2, ONOFF1027, XPOSINCR, REENTRNMBR, OKNMBR, ONOFF1023, ONOFF1029, ONOFF1030, _
        ONOFF1022, ONOFF1026, ONOFFN, ONOFFY, BRTHPTH, INDATEA, INDATEB, INCOUNT, INP, CHSETYPE, RETYPE, ONOFFSPCE, ONOFF301, BYDAY, REDO, RERUN As Int64
    Public Shared DATA2, NAME1, CONTINON, DATA1, LEAPYRYN, RENAME, DATEIN, DATETYPE, INFOIN, DATEINTRP1, INNAME As String
    Public Shared NMEOK, INLTTR, WriteDRADEREXNmrData, SaveNmrToFileName As String
    Public Shared ONOFF1031, REINTRP, INDATE As Int64

    ''' <summary>
    ''' The demo check runs first so that an ended period closes the window before any folder, file
    ''' or login work starts.
    ''' </summary>
    Private Sub DRADEREX_NmrMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StopProgUse()
        IntrpFileDrvFldrFileName = "C:\Health\DRADEREX_NmrologyFiles\"
        SaveNmrToFileName = ""
        ' The short date string converts back to a Date at midnight today, and IntrpDate copies it
        ' as the default interpretation date.
        NowDate = Today.ToShortDateString
        IntrpDate = NowDate
        IsLoggedInYN()
    End Sub

    ''' <summary>
    ''' LogInYN = 1 marks a logged-in user, who gets the folders and names file, passes the user
    ''' name on and has the important-year letters reset; anyone else gets the login window while
    ''' this one hides.
    ''' </summary>
    Public Sub IsLoggedInYN()
        If LogInYN = 1 Then
            DRADEREXNmrFileCreate()
            DRADEREX_NmrWINMod1.UserName = UserLogNme
            ZeroImprtntYrs()
        Else
            DRADEREX_NmrLogIn.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub DRADEREX_NmrNewNmeBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrNewNmeBtn.Click
        IsLoggedInYN()
        ' LogInYN is checked again because IsLoggedInYN may have shown the login window instead,
        ' and no entry window should open then.
        If LogInYN = 1 Then
            ZEROBASEVARS()
            DRADEREX_NmrEntr.Show()
        End If
    End Sub

    Private Sub DRADEREX_NmrFileNmesBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrFileNmesBtn.Click
        If LogInYN = 1 Then
            ' Counts the saved names into ReadNmrData before the names list is shown.
            ReadAstroNmrFile()
            ZEROBASEVARS()
            ' The names window's Load closes the screen WhichIntrp names, which may be that window.
            WhichIntrp = Me.Name
            DRADEREX_NmrFileData.Show()
        End If
    End Sub

    ''' <summary>
    ''' Builds the birth date as a decimal year: the day of the month is added to NmbrYrDaysIn, and
    ''' the total is divided by LeapYrYNDays. IntrpYear holds the birth year during these calls and
    ''' goes back to the current year at the end.
    ''' </summary>
    Public Sub CalcDOB1YrNmrDays()
        DOB1MnthDays = NmrDOB1.Day
        DOBDayNmbrSum = NmrDOB1.Day
        IntrpYear = NmrDOB1.Year
        DRADEREX_NewDateFrm.IsLeapYear()
        SrchMnthNmbr = 0
        ' Counts SrchMnthNmbr up from 0 until it equals the birth month, so it always ends between
        ' 1 and 12.
        Do Until SrchMnthNmbr = NmrDOB1.Month
            SrchMnthNmbr = SrchMnthNmbr + 1
            If SrchMnthNmbr = NmrDOB1.Month Then Exit Do
        Loop
        DRADEREX_NmrChoice.GetYrNmbrDaysIn()
        NmbrYrDaysIn = NmbrYrDaysIn + DOBDayNmbrSum
        DRADEREX_NewDateFrm.IsLeapYear()
        ' Example: if NmbrYrDaysIn reaches 45 and LeapYrYNDays is 365, the fraction is 0.12328...,
        ' giving YrDecml 1990.12328... for a 1990 birth.
        DOBDayDecml = NmbrYrDaysIn / LeapYrYNDays
        YrDecml = NmrDOB1.Year + DOBDayDecml
        ToShortDecml()
        ' Fix keeps only the whole year, so a 14 February birth gives the string "2/14/1990".
        DOBPrsnlCycleYrStrng = SrchMnthNmbr.ToString & "/" & NmrDOB1.Day.ToString & "/" & Fix(ShrtndDecml).ToString
        PrsnlCycleStopYrStrng = DOBPrsnlCycleYrStrng
        IntrpYear = NowDate.Year
    End Sub

    ''' <summary>
    ''' Truncates YrDecml toward zero to three decimals: 1990.12328 × 1000 = 1990123.28, the .28 is
    ''' removed, and dividing by 1000 gives 1990.123. That value is then in both ShrtndDecml and
    ''' YrDecml.
    ''' </summary>
    Public Sub ToShortDecml()
        ShrtndDecml = YrDecml
        ShrtndDecml = ShrtndDecml * 1000
        ShrtndDecmlB = ShrtndDecml - Fix(ShrtndDecml)
        ShrtndDecml = ShrtndDecml - ShrtndDecmlB
        ShrtndDecml = ShrtndDecml / 1000
        YrDecml = ShrtndDecml
    End Sub

    ''' <summary>
    ''' The leap-year step runs before the age calculation, as GETAGE follows it here.
    ''' </summary>
    Public Sub MainGETAGE()
        DRADEREX_NewDateFrm.IsLeapYear()
        DRADEREX_NmrEntr.GETAGE()
    End Sub

    Public Sub ZeroImprtntYrs()
        YthLtr1 = 0
        YthLtr2 = 0
        YthLtr3 = 0
        MidLtr1 = 0
        MidLtr2 = 0
        MidLtr3 = 0
        EldrLtr1 = 0
        EldrLtr2 = 0
        EldrLtr3 = 0
        DRADEREX_YouthBase = 0
        DRADEREX_MidBase = 0
        DRADEREX_EldrBase = 0
        DRADEREX_SpiritBase = 0
    End Sub


    ''' <summary>
    ''' Clears per-person fields so that a new name or date entry starts empty.
    ''' </summary>
    Public Sub ZEROBASEVARS()
        AGE = 0
        ADDAYSA = 0
        ADDAYS1 = 0
        ADDAYS2 = 0
        DRADEREX_NmrWINMod1.DIETDAYS = 0
        LIVEYEAR = 0
        MNTHNMBR = 0
        MONTH1 = 0
        DAY1 = 0
        YEAR1 = 0
        DRADEREX_Mnth1Choppd = 0
        DRADEREX_Day1Choppd = 0
        DRADEREX_Yr1Choppd = 0
        Re_Entr = 0
        NmeCycleSum = 0
        DRADEREX_NmrFileHdrYN = 0
        ' AddEOFYN is reset to 11, not 0.
        AddEOFYN = 11
        IntrpDateYN = 0
        FullMnthIntrpYN = 0
        FRSTNME = ""
        FULLNME = ""
        IntrpName1 = ""
        SURNAME = ""
        NAtlOrMDY = ""
        NmeCycleLtrs = ""
    End Sub

    ''' <summary>
    ''' Closes the form whose name is stored in WhichIntrp; a name that matches no case does
    ''' nothing.
    ''' </summary>
    Public Sub HideWhichIntrp()
        Select Case WhichIntrp
            Case "DRADEREX_NmrApplyNme"
                DRADEREX_NmrApplyNme.Close()
            Case "DRADEREX_DayIntrp"
                DRADEREX_DayIntrp.Close()
            Case "DRADEREX_NmrFileData"
                DRADEREX_NmrFileData.Close()
            Case "Print_DRADEREX_Nmbrs"
                Print_DRADEREX_Nmbrs.Close()
            Case "SaveNmrIntrp"
                SaveNmrIntrp.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Re-shows only three of the five form names handled by HideWhichIntrp; any other value does
    ''' nothing.
    ''' </summary>
    Public Sub ReturnWhichIntrp()
        Select Case WhichIntrp
            Case "DRADEREX_NmrApplyNme"
                DRADEREX_NmrApplyNme.Show()
            Case "DRADEREX_DayIntrp"
                DRADEREX_DayIntrp.Show()
            Case "Print_DRADEREX_Nmbrs"
                Print_DRADEREX_Nmbrs.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Leaves ReadNmrData at the index of the first space in the names-list text, or at the text
    ''' length if there is none. For example, "ANNA MARIE" gives 4, the length of the first word.
    ''' OrElse stops Chars from reading past the end.
    ''' </summary>
    Public Sub ReadDRADEREXNmrCmboList()
        ReadNmrData = 0
        Do Until ReadNmrData >= DRADEREX_NmrFileData.DRADEREX_NmrNamesList.Text.Length OrElse DRADEREX_NmrFileData.DRADEREX_NmrNamesList.Text.Chars(ReadNmrData) = " "c
            ReadNmrData = ReadNmrData + 1
        Loop
    End Sub

    ''' <summary>
    ''' Uses a relative path, so the file is looked for in the current directory.
    ''' </summary>
    Public Sub ReadDRADEREXNmrFile()
        ReadNmrData = 0
        Dim DRADEREXNmrDataFile As New StreamReader("DRADEREXNmrDataFile.Txt")
        ' The first ReadLine reads and drops line one; an empty file ends here with no message.
        If DRADEREXNmrDataFile.ReadLine Is Nothing Then
            DRADEREXNmrDataFile.Close()
            Exit Sub
        Else
            Do While DRADEREXNmrDataFile.ReadLine IsNot Nothing
                ReadNmrData = ReadNmrData + 1
            Loop
            DRADEREXNmrDataFile.Close()
            ' The + binds tighter than &, so one is added to the count before it is joined. With
            ' three lines, the loop counts 2 and the message says 3.
            MsgBox(" There are " & ReadNmrData + 1 & " names in the numerology file!", MsgBoxStyle.OkOnly, "Numerology data file")
        End If
    End Sub
    ''' <summary>
    ''' Skips the first line and counts the rest, so ReadNmrData is the number of lines minus one,
    ''' or 0 for an empty or one-line file.
    ''' </summary>
    Public Sub ReadAstroNmrFile()
        ReadNmrData = 0
        Dim ReadNmrFile As New StreamReader("C:\Health\GalsaNex\VelraLinNmrDataFile.Txt")
        ReadNmrFile.ReadLine()
        Do While ReadNmrFile.ReadLine() IsNot Nothing
            ReadNmrData = ReadNmrData + 1
        Loop
        ReadNmrFile.Close()
    End Sub

    ''' <summary>
    ''' Creates what is missing: the folders, the empty names file, and the folder that
    ''' IntrpFileDrvFldrFileName names for the written interpretations.
    ''' </summary>
    Private Sub DRADEREXNmrFileCreate()
        ' CreateDirectory makes any missing parent folder and leaves an existing one as it is.
        Directory.CreateDirectory("C:\Health\GalsaNex")
        If File.Exists("C:\Health\GalsaNex\VelraLinNmrDataFile.Txt") = False Then
            ' File.Create returns an open stream; closing it at once releases the file so later
            ' readers can open it.
            File.Create("C:\Health\GalsaNex\VelraLinNmrDataFile.Txt").Close()
        End If
        Directory.CreateDirectory("C:\Health\DRADEREX_NmrologyFiles")
    End Sub

    ''' <summary>
    ''' Shows two message boxes one after the other.
    ''' </summary>
    Private Sub DRADEREX_NmrAbout_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrAbout.Click
        MsgBox("This program works in four parts: " & vbCr &
               "     1) One page produces your basic numrology chart with a few simpler interpretations." & vbCr &
               "     2) One page produces a number for each of the month, day and year. Clicking on a number produces a simple interpretation for the period." & vbCr &
               "     3) Another page produces the proper influence for each of the month, day and year based upon the name entered. Click a letter to see how the letter influences you/your life for each period." & vbCr &
               "     4) Another page will point to more important specific years of various age ranges throughout your life for which an interpretation can be produced. " & vbCr &
               "     This program is accurate from Jan. 01, 1753 to Dec. 31, 3510 AD." & vbCr &
               "Learn more at http://www.northwindnumbers.example")
        ' The second message starts with the logged-in user name.
        MsgBox(UserLogNme &
               "     You can purchase a copy of the full version of this program to run on a Microsoft Windows system compatable computer/laptop." & vbCr &
               "     This program is also being programmed to run on Apple and Android systems!" & vbCr &
               "Find more information on ordering one or more copies of this program or other services of Northwind Numbers at http://www.northwindnumbers.example ." & vbCr &
               "Please include the full Birthname, as it appears on the birth certificate, and the birthdate of each of up to four individuals to be included in the program." & vbCr &
               "Include your email address for quick delivery directly to your inbox." & vbCr &
               "     Please include the full Birthname, as it appears on the birth certificate, and the birthdate of each individual to be included in the program." & vbCr &
               "     Include your email address for quick delivery directly to your inbox." & vbCr &
               "     All information submitted by you, the user of this program, will be held in confidence and WILL REMAIN SOLELY WITH NORTHWIND NUMBERS NOT TO BE SOLD!" & vbCr &
               "     For use in numerology business, or in company use for company employees the price will vary depending upon the extent/purpose of use!" & vbCr &
               "     You do not need a credit or debit card to order. You can pay direct from your bank to Northwind Numbers via direct deposit. Go to " +
               " http://www.northwindnumbers.example to learn more.")
    End Sub

    ''' <summary>
    ''' DateDiff counts whole days from today to the end date: 10 days before it gives 10 and a
    ''' countdown message. On the end date it gives 0, which falls into the ended branch.
    ''' </summary>
    Public Sub StopProgUse()
        NowDate = Today.ToShortDateString
        ' The string is converted to a Date by implicit conversion using the current culture.
        EndTempUseDate = "04/01/2025"
        EndProgUseNow = DateDiff(DateInterval.Day, Today, EndTempUseDate)
        If EndProgUseNow > 0 Then
            MessageBox.Show(" You have " & EndProgUseNow.ToString & " days left for demonstration use of this GalsaNexDemo program! You can go to --- > " +
                            "northwindnumbers.example for more information.", "The last day for Demo Use date is " & EndTempUseDate.ToShortDateString)
        ElseIf EndProgUseNow <= 0 Then
            MessageBox.Show(" The demonstartion use of the GalsaNexDemo program has ended on " & EndTempUseDate.ToString & ". Please got to --- > northwindnumbers.example" +
                            " for more information.")
            ' Closes this window once the demonstration period is over.
            Me.Close()
        End If
    End Sub

    Private Sub DRADEREX_NmrStartCancel_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrStartCancel.Click
        Close()
    End Sub
End Class
