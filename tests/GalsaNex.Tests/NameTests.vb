''' <summary>
''' Exercises the main window, the name entry, the saved-names list, the choice window and the natal
''' chart. Most tests start behind the trial check and enter a person through EnterPerson. That
''' leaves the choice window open and puts the name, dates and cycle letters in shared fields of the
''' program's modules. OpenChart goes one step further and opens the natal chart; the chart tests
''' read its number labels, the messages its buttons raise and the page each number opens in the
''' browser. CloseAll resets the forms whenever a test opens the chart more than once.
''' </summary>
Public Class NameTests
    Inherits ProgramTest

    <Fact>
    Public Sub MainWindowOpensTheEntryTheNamesFileAndItsAbout()
        StartBehindTrial()
        Dim main = Forms.DRADEREX_NmrMain
        Using boxes As New MsgBoxes()
            Press(main, "DRADEREX_NmrAbout")
            ' The about button raises two boxes in turn: a description, then a purchase note.
            Assert.Equal(2, boxes.Texts.Count)
            Assert.StartsWith("This program works in four parts", boxes.Texts(0))
            Assert.Contains("You can purchase a copy", boxes.Texts(1))
            Press(main, "DRADEREX_NmrNewNmeBtn")
            Assert.True(IsOpen(Forms.DRADEREX_NmrEntr))
            Press(main, "DRADEREX_NmrFileNmesBtn")
            Assert.True(IsOpen(Forms.DRADEREX_NmrFileData))
        End Using
    End Sub

    <Fact>
    Public Sub EntryComputesTheNumbersShowsTheCycleAndOpensTheChoices()
        StartBehindTrial()
        Using boxes = EnterPerson("ANN LEE", #3/14/1990#, #6/15/2026#)
            Assert.Contains("ANN LEE's Personal Cycle numbers cover:" & vbCr & "24 days on your daily cycle.", boxes.Joined())
        End Using
        Assert.True(IsOpen(Forms.DRADEREX_NmrChoice))
        Assert.Equal(#6/15/2026#, Forms.DRADEREX_NmrChoice.IntrpDatePicker3.Value.Date)
        ' The cycle letters are the full name with its space dropped.
        Assert.Equal("ANNLEE", DRADEREX_NmrMain.NmeCycleLtrs)
        ' This is the count of whole days lived from birth to the reading date.
        Assert.Equal(CInt((#6/15/2026# - #3/14/1990#).TotalDays), DRADEREX_NmrWINMod1.LIVEDAYS)
    End Sub

    <Fact>
    Public Sub QuittingTheEntryThanksAndBringsBackTheMainWindow()
        StartBehindTrial()
        Dim entry = Forms.DRADEREX_NmrEntr
        Using boxes As New MsgBoxes()
            entry.Show()
            Press(entry, "DRADEREX_NmrEntr_Quit")
            Assert.Contains("You can email comments", boxes.Joined())
            Assert.Contains("has ended", boxes.Joined())
        End Using
        Assert.False(IsOpen(entry))
    End Sub

    <Fact>
    Public Sub EveryNameEnteredIsSavedAndCanBePickedAgain()
        StartBehindTrial()
        EnterPerson("ANN LEE", #3/14/1990#, #6/15/2026#).Dispose()
        ' The choice window is closed so the entry can be used again for a second person.
        Forms.DRADEREX_NmrChoice.Close()
        Using boxes = EnterPerson("BARTHOLOMEW KRISTOFFERSON VANDERBILT", #11/29/1975#, #6/15/2026#)
            Assert.Contains("189 days on your daily cycle." & vbCr & "15 Years and 9 Month/s on your month cycle", boxes.Joined())
        End Using
        Forms.DRADEREX_NmrChoice.Close()
        ' As ProgramTest sets up, this path is a plain file name inside the test's own folder.
        Dim lines = File.ReadAllLines("C:\Health\GalsaNex\VelraLinNmrDataFile.Txt")
        ' There is one line per entry, in entry order: the name, a fixed DOB1 marker, then the
        ' birth date in short-date form.
        Assert.Equal({"ANN LEE,  DOB1: =  " & #3/14/1990#.ToShortDateString, "BARTHOLOMEW KRISTOFFERSON VANDERBILT,  DOB1: =  " & #11/29/1975#.ToShortDateString}, lines)
        Using New MsgBoxes()
            Press(Forms.DRADEREX_NmrMain, "DRADEREX_NmrFileNmesBtn")
            ' Cancel closes the list, and pressing the names button again must reopen it.
            Press(Forms.DRADEREX_NmrFileData, "DRADEREX_NmrFileData_Cncl")
            Press(Forms.DRADEREX_NmrMain, "DRADEREX_NmrFileNmesBtn")
        End Using
        Dim names = Forms.DRADEREX_NmrFileData
        Assert.True(IsOpen(names))
        ' The list shows the file's lines unchanged and in the same order.
        Assert.Equal(lines, names.DRADEREX_NmrNamesList.Items.Cast(Of String)())
        ' OK with no name picked reads nothing and leaves the list open.
        Press(names, "DRADEREX_NmrFileData_OK")
        Assert.True(IsOpen(names))
        ' Picking the first line loads that person's name and birth date back into the shared
        ' fields.
        names.DRADEREX_NmrNamesList.SelectedIndex = 0
        Press(names, "DRADEREX_NmrFileData_OK")
        Assert.True(IsOpen(Forms.DRADEREX_NmrChoice))
        Assert.Equal("ANN LEE", DRADEREX_NmrMain.FULLNME)
        Assert.Equal(#3/14/1990#, DRADEREX_NmrMain.NmrDOB1)
    End Sub

    <Fact>
    Public Sub ChoiceWindowOpensEachScreenAndCancelBringsBackTheMainWindow()
        StartBehindTrial()
        EnterPerson("ANN LEE", #3/14/1990#, #6/15/2026#).Dispose()
        ' The CType makes the array's element type (String, Form) rather than the first form's own
        ' type.
        Dim screens = {("DRADEREX_NatalNmrs", CType(Forms.Print_DRADEREX_Nmbrs, Form)), ("DRADEREX_DailyNmrs", Forms.DRADEREX_DayIntrp),
            ("DRADEREX_Name_Daily", Forms.DRADEREX_NmrApplyNme), ("ImprtntYears", Forms.DRADEREXImprtntYrSelect)}
        Using boxes As New MsgBoxes()
            For Each screen In screens
                Press(Forms.DRADEREX_NmrChoice, screen.Item1)
                Assert.True(IsOpen(screen.Item2), screen.Item1)
                ' Each screen is closed and the choice window shown again, so every press starts
                ' from the same state.
                screen.Item2.Close()
                Forms.DRADEREX_NmrChoice.Show()
            Next
            Press(Forms.DRADEREX_NmrChoice, "DRADEREX_ChoiceCancel")
            Assert.Contains("has ended", boxes.Joined())
        End Using
        Assert.False(IsOpen(Forms.DRADEREX_NmrChoice))
    End Sub

    ''' <summary>
    ''' Starts the program, enters the person with fixed birth and reading dates, and opens the
    ''' natal chart; any box it raises is answered with OK, else No.
    ''' </summary>
    Private Shared Function OpenChart(Optional name As String = "ANN LEE") As Print_DRADEREX_Nmbrs
        StartBehindTrial()
        EnterPerson(name, #3/14/1990#, #6/15/2026#).Dispose()
        Using New MsgBoxes()
            Press(Forms.DRADEREX_NmrChoice, "DRADEREX_NatalNmrs")
        End Using
        Return Forms.Print_DRADEREX_Nmbrs
    End Function

    <Fact>
    Public Sub NatalChartShowsEveryNumberOfTheNameAndDates()
        Dim chart = OpenChart()
        ' The core numbers come in chart order. The next Equal covers the planes, karmic lessons
        ' and accumulation, and the one after covers the pinnacles and challenges.
        Assert.Equal("7|0|11|1|9|6|11|13|6|6", Texts(chart, "PstLfeNmbr", "SubCnscuosNmbr", "PrsnlKeyNmbr", "FndtnNmbr", "BrthPthNmbr", "DestnyNmbr", "HrtDesreNmbr", "PersnltyNmbr", "RealizatnNmbr", "HabtChallngeNmbr"))
        Assert.Equal("4|1|1|0|, 2, 4, 6, 7, 8, 9|9", Texts(chart, "PhysicalPlneNmbr", "MentalPlneNmbr", "EmotnlPlneNmbr", "IntuitnNmbr", "KarmicLessnsNmbrs", "KarmcAccumultnNmbr"))
        Assert.Equal("8|6|14|4|2|4|2|2", Texts(chart, "PinOneNmbr", "PinTwoNmbr", "PinThrNmbr", "PinFourNmbr", "ChalOneNmbr", "ChalTwoNmbr", "ChalThrNmbr", "ChalFourNmbr"))
        Assert.Equal("BIRTH TO 27|28 TO 36|37 TO 45|46 TO DEATH|" & #6/15/2026#.ToShortDateString, Texts(chart, "LifeAge1", "LifeAge2", "LifeAge3", "LifeAge4", "OnThisDate"))
        ' A personality of 12 is reduced, and a two-letter first name is its one pair.
        CloseAll()
        Assert.Equal("3", Texts(OpenChart("ANN BEE"), "PersnltyNmbr"))
        CloseAll()
        Assert.Equal("4", Texts(OpenChart("AL LEE"), "PstLfeNmbr"))
        ' A destiny of 22 stands as 4 in the name of its realization page.
        CloseAll()
        chart = OpenChart("ANN JEE")
        Assert.Equal("22|9", Texts(chart, "DestnyNmbr", "BrthPthNmbr"))
        Press(chart, "RealizatnNmbr")
        Assert.Equal("https://www.numerology-data.example/ProgramData/Numrolgy/REALIZE\RLZ4_9.DAT", Find(Of TextBox)(Forms.DRADEREX_MainBrowser, "TxtURL").Text)
    End Sub

    <Fact>
    Public Sub NatalChartButtonsExplainShowReadingsAndOpenTheirPages()
        Dim chart = OpenChart()
        ' Every explain button's message starts with the first name, a space and a comma.
        For Each explain In {"PastLife", "Subconscious", "PersonlKey", "Foundatn", "BirthPath", "Destny", "HeartDesire", "Persnlty", "Realizatn", "HabtChallnge",
                             "PhysicalPlne", "MentalPlne", "EmotnlPlne", "Intuitn", "KarmicLessns", "KarmcAccumultn", "Pinncles", "Challnge", "TransitnAges"}
            Using boxes As New MsgBoxes()
                Press(chart, explain)
                Assert.StartsWith("ANN , your ", boxes.Joined())
            End Using
        Next
        Using boxes As New MsgBoxes()
            ' Foundation is pressed twice. The loop below checks only that each reading text
            ' appears somewhere among the boxes.
            For Each reading In {"FndtnNmbr", "FndtnNmbr", "PrsnlKeyNmbr", "PstLfeNmbr", "SolarIDButton", "NickNmeBtn"}
                Press(chart, reading)
            Next
            For Each reading In {"Your Foundation of Character!", "The Key to your Personality!", "Your Past Life Influence!", "you are Guardian of powerfull visions!", "do not yet have interpretations"}
                Assert.Contains(reading, boxes.Joined())
            Next
        End Using
        Dim pages = {("SubCnscuosNmbr", "SUBCSELF\SUBSLF00.DAT"), ("BrthPthNmbr", "BRTHPATH\BRTHPA09.DAT"), ("DestnyNmbr", "DESTINY\DESTNY06.DAT"),
            ("HrtDesreNmbr", "HARTDESR\HRTDSR02.DAT"), ("PersnltyNmbr", "PERSNLTY\PRSNLT04.DAT"), ("RealizatnNmbr", "REALIZE\RLZ6_9.DAT"),
            ("HabtChallngeNmbr", "HBTCHLNG\HBTCHL06.DAT"), ("PhysicalPlneNmbr", "PHYSICAL\PHYSCL04.DAT"), ("MentalPlneNmbr", "MENTAL\MENTAL01.DAT"),
            ("EmotnlPlneNmbr", "EMOTIONL\EMOTNL01.DAT"), ("IntuitnNmbr", "INTUITIV\INTUTV00.DAT"), ("KarmcAccumultnNmbr", "KRMCACC/KRMC09.ACC"),
            ("PinOneNmbr", "PINNACLE\PINNCL08.DAT "), ("ChalTwoNmbr", "CHALLENG\CHLNG04.DAT")}
        ' This shared field is cleared so the final assert shows that pressing the number pages is
        ' what sets it.
        Print_DRADEREX_Nmbrs.DAYBRTHSumStrng = Nothing
        ' Each press opens the browser on that number's page, and the browser is closed before the
        ' next press.
        For Each page In pages
            Press(chart, page.Item1)
            Assert.Equal("https://www.numerology-data.example/ProgramData/Numrolgy/" & page.Item2, Find(Of TextBox)(Forms.DRADEREX_MainBrowser, "TxtURL").Text)
            Forms.DRADEREX_MainBrowser.Close()
        Next
        Assert.Equal("FIVES", Print_DRADEREX_Nmbrs.DAYBRTHSumStrng)
    End Sub

    <Fact>
    Public Sub NatalChartCloseAndChoicesSummariseTheCycleAndBringBackTheChoices()
        ' Each button is tried on a fresh chart; both must show the cycle summary, close the chart
        ' and reopen the choices.
        For Each closing In {"Prnt_DRADEREX_NmbrsClose", "Prnt_DRADEREX_NmbrsChoices"}
            Dim chart = OpenChart()
            Using boxes As New MsgBoxes()
                Press(chart, closing)
                Assert.Contains("LEE's Personal Cycle numbers cover:", boxes.Joined())
            End Using
            Assert.True(IsOpen(Forms.DRADEREX_NmrChoice))
            Assert.False(IsOpen(chart))
            CloseAll()
        Next
    End Sub

    <Fact>
    Public Sub StartWindowMadeFromOutsideStartsTheEntryInformsAndQuits()
        ' The start window is made with CreateObject instead of through Forms, so it is not a
        ' default instance that CloseAll would reach.
        Dim start As Form = CreateObject("GalsaNex.DRADEREX_NmrMain2")
        start.Show()
        Using boxes As New MsgBoxes()
            Press(start, "DRADEREX_NmrInfo")
            Assert.Equal(2, boxes.Texts.Count)
            Assert.StartsWith("This program works in three parts", boxes.Texts(0))
            Press(start, "DRADEREX_NmrStart")
            Assert.True(IsOpen(Forms.DRADEREX_NmrEntr))
            Assert.True(start.IsDisposed)
        End Using
        ' A second instance is needed because Start disposed the first one.
        start = CreateObject("GalsaNex.DRADEREX_NmrMain2")
        start.Show()
        Press(start, "DRADEREX_NmrQuit")
        Assert.True(start.IsDisposed)
    End Sub
End Class
