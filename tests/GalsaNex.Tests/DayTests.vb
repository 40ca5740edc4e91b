''' <summary>
''' Drives the day, personal-cycle, important-years and life-cycle screens reached from the choice
''' window, and checks the numbers, labels and message texts each one shows. Each test starts the
''' program behind its trial check and enters one person. Buttons are then pressed while a MsgBoxes
''' instance records and answers the boxes. OpenScreen does that setup and returns the screen the
''' chosen button opened. NewDate drives the shared date form: its OK replaces the screen's date and
''' its Cancel leaves it unchanged. Closing a screen is expected to bring the choice window back.
''' </summary>
Public Class DayTests
    Inherits ProgramTest

    ''' <summary>
    ''' The MsgBoxes scope answers every box with OK, else No, so any yes/no prompt on the way is
    ''' declined. Last works because the screen that just opened is the newest entry in
    ''' Application.OpenForms.
    ''' </summary>
    Private Shared Function OpenScreen(choice As String, reading As Date, Optional birth As Date = #3/14/1990#) As Form
        StartBehindTrial()
        ' Disposing the returned MsgBoxes only stops its timer; the choice window it leaves open
        ' is all that is needed here.
        EnterPerson("ANN LEE", birth, reading).Dispose()
        Using New MsgBoxes()
            Press(Forms.DRADEREX_NmrChoice, choice)
        End Using
        Return Application.OpenForms.Cast(Of Form)().Last()
    End Function

    ''' <summary>
    ''' Opens the date form from the given screen button, sets its picker and presses the given
    ''' answer, either OK or Cancel; the caller then rereads the screen.
    ''' </summary>
    Private Shared Sub NewDate(screen As Form, button As String, answer As String, picked As Date)
        Press(screen, button)
        Dim dateForm = Forms.DRADEREX_NewDateFrm
        Assert.True(IsOpen(dateForm))
        dateForm.IntrpDatePicker2.Value = picked
        Press(dateForm, answer)
    End Sub

    <Fact>
    Public Sub CalendarCycleShowsTheDaysNumbersReadingsAndANewDate()
        Dim day = OpenScreen("DRADEREX_DailyNmrs", #2/20/2024#)
        Assert.Equal("FEB.|20|2024|7|9|11", Texts(day, "DayIntrpMnthLbl", "DayIntrpDayLbl", "DayIntrpYRLbl", "YearIntrpNmbr", "MnthIntrpNmbr", "DayIntrpNmbr"))
        Using boxes As New MsgBoxes()
            ' Each number button raises one reading box, so three presses give exactly three
            ' texts, in year, month, day order.
            For Each number In {"YearIntrpNmbr", "MnthIntrpNmbr", "DayIntrpNmbr"}
                Press(day, number)
            Next
            Assert.Equal(3, boxes.Texts.Count)
            Assert.Contains("For the year of 2024 ---- will be a good time for walks by the sea.", boxes.Texts(0))
            Assert.Contains("The month of FEB., 2024 ---- is a wonderful time to spend with friends", boxes.Texts(1))
            Assert.Contains("For FEB. 20, 2024 ---- is a good time for quiet pursuits", boxes.Texts(2))
            NewDate(day, "NewDateBtn", "NewDateOK", #11/15/2026#)
        End Using
        day = Forms.DRADEREX_DayIntrp
        Assert.True(IsOpen(day))
        Assert.Equal("NOV.|15|2026|9|2|8", Texts(day, "DayIntrpMnthLbl", "DayIntrpDayLbl", "DayIntrpYRLbl", "YearIntrpNmbr", "MnthIntrpNmbr", "DayIntrpNmbr"))
        Press(day, "DRADEREX_DayIntrp_Close")
        Assert.True(IsOpen(Forms.DRADEREX_NmrChoice))
    End Sub

    <Fact>
    Public Sub PersonalCycleShowsTheLettersTheirKeywordsAndANewDate()
        Dim letters = OpenScreen("DRADEREX_Name_Daily", #6/15/2026#, #1/1/1990#)
        ' The short date, the month, day and year labels, the first name, and the year, month and
        ' day letter buttons, in that order.
        Dim shown = {"LtrIntrpDate", "MnthLtrLabl", "DayLtrLabl", "YrLtrLabel", "DRADEREX_IntrpNmeTxt", "DRADEREX_NmrYrLtrBtn", "DRADEREX_NmrMnthLtrBtn", "DRADEREX_NmrDayLtrBtn"}
        Assert.Equal(#6/15/2026#.ToShortDateString & "|JUNE|15|2026|ANN|L|N|E", Texts(letters, shown))
        Using boxes As New MsgBoxes()
            For Each letter In {"DRADEREX_NmrYrLtrBtn", "DRADEREX_NmrMnthLtrBtn", "DRADEREX_NmrDayLtrBtn"}
                Press(letters, letter)
            Next
            Assert.Equal(3, boxes.Texts.Count)
            Assert.Contains("Keywords for you during your 36th year are ---- Action.", boxes.Texts(0))
            Assert.Contains("Keywords for you during JUNE, 2026 --- are ---- Confidence.", boxes.Texts(1))
            Assert.Contains("Keywords for you on JUNE 15, 2026 --- are ---- Amusement.", boxes.Texts(2))
            Assert.StartsWith("Keywords for you on JUNE 15, 2026", Forms.IntrpWindow.IntrpBoxText.Text)
            ' Cancel on the date form must leave the dates and letters unchanged; the next assert
            ' reads them through the default NmrApplyNme instance.
            NewDate(letters, "NewDateNmeBtn", "NewDateCancel", #2/29/2024#)
            Assert.Equal(#6/15/2026#.ToShortDateString & "|JUNE|15|2026|ANN|L|N|E", Texts(Forms.DRADEREX_NmrApplyNme, shown))
            NewDate(Forms.DRADEREX_NmrApplyNme, "NewDateNmeBtn", "NewDateOK", #2/29/2024#)
        End Using
        letters = Forms.DRADEREX_NmrApplyNme
        Assert.True(IsOpen(letters))
        Assert.Equal(#2/29/2024#.ToShortDateString & "|FEB.|29|2024|ANN|N|A|E", Texts(letters, shown))
        Press(letters, "ApplyNme_Close")
        Assert.True(IsOpen(Forms.DRADEREX_NmrChoice))
    End Sub

    <Fact>
    Public Sub ImportantYearsOpenTheirAgesAndTheirChaldeanPages()
        Dim bands = OpenScreen("ImprtntYears", #6/15/2026#)
        Assert.Equal("Birth thru 9 years", Texts(bands, "YrsNmrYouthBtnA"))
        Press(bands, "YrsNmrYouthBtnA")
        Dim years = Forms.DRADEREX_ImprtntNmrYrs
        Assert.True(IsOpen(years))
        ' The person's name, the five year-pair buttons and the five numbers under them, in that
        ' order.
        Assert.Equal("ANN LEE|1 and 10|4 and 7|5 and 6|2|9|9|3|14|14|3", Texts(years, "NmeLabel", "ImprtntYrsBtnA", "ImprtntYrsBtnB", "ImprtntYrsBtnC", "ImprtntYrsBtnD", "ImprtntYrsBtnE",
            "ImprtntYrsNmbrA", "ImprtntYrsNmbrB", "ImprtntYrsNmrC", "ImprtntYrsNmbrD", "ImprtntYrsNmbrE"))
        ' Each number opens the browser on that number's CHALDN page, padded to two digits (9
        ' becomes 09). The browser is closed before the next press.
        For Each number In {("ImprtntYrsNmbrA", "09"), ("ImprtntYrsNmbrB", "03"), ("ImprtntYrsNmrC", "14"), ("ImprtntYrsNmbrD", "14"), ("ImprtntYrsNmbrE", "03")}
            Press(years, number.Item1)
            Assert.Equal("https://www.numerology-data.example/ProgramData/Numrolgy/CHALDEAN\CHALDN" & number.Item2 & ".DAT", Find(Of TextBox)(Forms.DRADEREX_MainBrowser, "TxtURL").Text)
            Forms.DRADEREX_MainBrowser.Close()
        Next
        Press(years, "CloseYrsBtn")
        Assert.True(IsOpen(bands))
        ' Each band works out the years its button names, smaller first, from its own numbers.
        Press(bands, "YrsNmrYouthBtnB")
        Assert.Equal("9 thru 18 years|9 and 18|13|14", Texts(bands, "YrsNmrYouthBtnB") & "|" & Texts(Forms.DRADEREX_ImprtntNmrYrs, "ImprtntYrsBtnA", "ImprtntYrsBtnD", "ImprtntYrsBtnE"))
        ' The title bar's close box brings the bands back too.
        Forms.DRADEREX_ImprtntNmrYrs.Close()
        Assert.True(IsOpen(bands))
        Press(bands, "YrsNmrMidBtnB")
        Assert.Equal("36 and 45|40 and 41", Texts(Forms.DRADEREX_ImprtntNmrYrs, "ImprtntYrsBtnA", "ImprtntYrsBtnB"))
        Press(Forms.DRADEREX_ImprtntNmrYrs, "CloseYrsBtn")
        Press(bands, "YrsNmrEldrBtnB")
        Assert.Equal("19|19", Texts(Forms.DRADEREX_ImprtntNmrYrs, "ImprtntYrsNmbrB", "ImprtntYrsNmbrE"))
        Press(Forms.DRADEREX_ImprtntNmrYrs, "CloseYrsBtn")
        Press(bands, "DRADEREXImprtntYrSlctClose")
        Assert.True(IsOpen(Forms.DRADEREX_NmrChoice))
    End Sub

    <Fact>
    Public Sub LifeCycleDatesListTheMidCycleDatesFromBirthOn()
        ' The reading date is Today, so the end of the list moves with the current year.
        StartBehindTrial()
        EnterPerson("ANN LEE", #3/14/1990#, Today).Dispose()
        Using boxes As New MsgBoxes()
            Press(Forms.DRADEREX_NmrChoice, "CalcPersnlCycleDatesBtn")
            ' Day 73 is the birth date's day of the year: January's 31 plus February's 28 plus 14
            ' gives 73. The list then steps by two years from birth.
            Assert.StartsWith("     ANN LEE's lifetime mid-cycle dates are DOB 3/14/1990; day 73, 1992; day 73, 1994; day 73, 1996;", boxes.Joined())
            ' Stepping by two from 1990 yields only even years. The list therefore ends at
            ' Today.Year + 20 or + 21, whichever is even, and the pattern accepts either.
            Assert.Matches("day 73, (" & (Today.Year + 20).ToString & "|" & (Today.Year + 21).ToString & ")\.$", boxes.Joined())
            ' A second click gives the same list again.
            Press(Forms.DRADEREX_NmrChoice, "CalcPersnlCycleDatesBtn")
            Assert.Equal(boxes.Texts(0), boxes.Texts(1))
        End Using
        ' A February birth day counts January's 31 days before it.
        Forms.DRADEREX_NmrChoice.Close()
        ' The choice window was closed above, so entering again reopens it for the new birth date;
        ' 31 + 20 gives day 51.
        EnterPerson("ANN LEE", #2/20/1990#, Today).Dispose()
        Using boxes As New MsgBoxes()
            Press(Forms.DRADEREX_NmrChoice, "CalcPersnlCycleDatesBtn")
            Assert.StartsWith("     ANN LEE's lifetime mid-cycle dates are DOB 2/20/1990; day 51, 1992;", boxes.Joined())
        End Using
    End Sub
End Class
