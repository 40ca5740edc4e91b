Imports System.Text.RegularExpressions

Public Class FileTests
    Inherits ProgramTest

    <Fact>
    Public Sub DayScreenWritesEveryDayFromTheReadingDateToTheMonthsEnd()
        ' Each tuple is a reading date, the month label its day headings use, and how many days
        ' remain in the month counting that day. April 20 to 30 gives 11; February 20 gives 10 in
        ' leap 2024 but 9 in 2025.
        For Each reading In {(#4/20/2026#, "APRIL", 11), (#2/20/2024#, "FEB.", 10), (#2/20/2025#, "FEB.", 9), (#3/13/2026#, "MARCH", 19)}
            StartBehindTrial()
            EnterPerson("ANN LEE", #3/14/1990#, reading.Item1).Dispose()
            ' Queued answers are used in order on the first boxes that offer them; any other box
            ' gets OK, else No.
            Using boxes As New MsgBoxes("No", "Yes")
                Press(Forms.DRADEREX_NmrChoice, "DRADEREX_DailyNmrs")
                Assert.Contains("Write interpretations for " & vbCr & "ANN LEE's", boxes.Joined())
            End Using
            Dim save = Forms.SaveNmrIntrp
            Assert.True(IsOpen(save))
            ' The name is LEEEMDY, then the reading date as MMdd, then its year:
            ' LEEEMDY04202026.txt for 4/20/2026.
            Dim fileName = "C:\Health\DRADEREX_NmrologyFiles\LEEEMDY" & reading.Item1.ToString("MMdd") & reading.Item1.Year & ".txt"
            Assert.Equal(fileName, save.NatlMDYWriteFileNme.Text)
            Press(save, "IntrpFileDrveNameOK")
            Dim written = File.ReadAllText(fileName)
            Assert.StartsWith("YEAR, MONTH and DAY Numerology interpretation by date and by name for: ANN LEE DOB: 3/14/1990", written)
            Assert.Contains("For the year of " & reading.Item1.Year, written)
            ' Collects the day number of every heading for the reading's month and year, in file
            ' order.
            Dim days = Regex.Matches(written, "For " & Regex.Escape(reading.Item2) & " (\d+), " & reading.Item1.Year).Cast(Of Match)().Select(Function(m) CInt(m.Groups(1).Value))
            ' The days must run without gaps from the reading day to the month's end, for example
            ' 20 through 30 for April 2026.
            Assert.Equal(Enumerable.Range(reading.Item1.Day, reading.Item3), days)
            If reading.Item1 = #2/20/2024# Then
                ' The readings the day screen shows for 2/20/2024 (11) and for 2/21/2024 (3).
                Assert.Contains("For FEB. 20, 2024 ---- is a good time for quiet pursuits", written)
                Assert.Contains("For FEB. 21, 2024 ---- should be a fun time", written)
            End If
            If reading.Item1 = #3/13/2026# Then
                ' Born on March 14: the 35th year at the reading date, the 36th from the birthday on.
                Assert.Contains("Keywords for you during your 35th year", written)
                Assert.Contains("Keywords for you during your 36th year", written)
            End If
            ' Each round ends with every form disposed, so the next StartBehindTrial works on
            ' fresh instances.
            CloseAll()
        Next
    End Sub

    <Fact>
    Public Sub NatalChartInModeTwoShowsEachReadingOnceAndAppendsIt()
        ' The mode is a shared field, so it is cleared first; otherwise a value left by another
        ' test would skip the prompt.
        DRADEREX_NmrMain.FullNatlIntrpYN = Nothing
        StartBehindTrial()
        EnterPerson("ANN LEE", #3/14/1990#, #6/15/2026#).Dispose()
        ' Yes to the first prompt selects mode 2, as asserted below.
        Using New MsgBoxes("Yes")
            Press(Forms.DRADEREX_NmrChoice, "DRADEREX_NatalNmrs")
            Press(Forms.Print_DRADEREX_Nmbrs, "PstLfeNmbr")
        End Using
        Assert.Equal("2", DRADEREX_NmrMain.FullNatlIntrpYN)
        Using boxes As New MsgBoxes()
            ' In mode 2 a further reading raises just one box, and both readings end up in the
            ' file.
            Press(Forms.Print_DRADEREX_Nmbrs, "FndtnNmbr")
            Assert.Equal(1, boxes.Texts.Count)
        End Using
        Dim written = File.ReadAllText(DRADEREX_NmrMain.SaveNmrToFileName)
        Assert.Contains("Your Past Life Influence!", written)
        Assert.Contains("Your Foundation of Character!", written)
    End Sub

    <Fact>
    Public Sub NatalChartInModeThreeWritesTheHeaderAndItsThreeReadings()
        DRADEREX_NmrMain.FullNatlIntrpYN = Nothing
        StartBehindTrial()
        EnterPerson("ANN LEE", #3/14/1990#, #6/15/2026#).Dispose()
        ' No to the first prompt and Yes to the next lead to mode 3.
        Using boxes As New MsgBoxes("No", "Yes")
            Press(Forms.DRADEREX_NmrChoice, "DRADEREX_NatalNmrs")
            Dim chart = Forms.Print_DRADEREX_Nmbrs
            Press(chart, "PstLfeNmbr")
            Assert.Contains("Write full natal interpretations to ANN  LEE's natal File?", boxes.Joined())
            Assert.Equal("3", DRADEREX_NmrMain.FullNatlIntrpYN)
            Press(chart, "PstLfeNmbr")
        End Using
        Dim written = File.ReadAllText(DRADEREX_NmrMain.SaveNmrToFileName)
        Assert.StartsWith("Natal Number interpretations for:" & vbCr & "     ANN LEE DOB: 3/14/1990", written)
        Dim readings = {"Your Foundation of Character!" & vbCr & "     Your CHARACTER was built", "--The Key to your Personality!" & vbCr & "     You will find", "Your Past Life Influence! --- " & vbCr & "     As a LEARNED INDIVIDUAL"}
        ' The positions of the three readings in the file must already be ascending, so they were
        ' written in the listed order. The next line rules out a missing reading, whose -1 would
        ' otherwise sort first.
        Assert.Equal(readings.Select(Function(r) written.IndexOf(r)).OrderBy(Function(i) i), readings.Select(Function(r) written.IndexOf(r)))
        Assert.DoesNotContain(-1, readings.Select(Function(r) written.IndexOf(r)))
    End Sub
End Class
