' Reduces numbers to a single digit and turns name letters into numbers, then fills the form's
' labels with a full set of numbers for one person on one date when the form loads. RESHRNK
' repeatedly adds the digits of the shared field YR12, storing each sum in YR8. After each pass it
' calls CHPSIZR, which records the digit count and then runs CHOPNMBRS or, when CNVRTY is 1,
' RESHRNK again. These routines hand values to each other through shared fields (NMBRIN, YR8,
' YR12, CHPCNTR, CNVRTY) rather than through parameters. The load handler splits out the first
' name, runs the calculation routines in a fixed sequence and copies their results into the
' labels.
Imports System.IO
Partial Public Class Print_DRADEREX_Nmbrs
    Inherits System.Windows.Forms.Form

#Region "ReductionToOneDigit"
    Public Function RESHRNK()
        ' Both fields start at the input. YEARINT reads YR12, and the loop stops once YR8 is a
        ' single digit. For example, 1987 gives 1+9+8+7 = 25, and YEARINT then stores 25 in YR12;
        ' the next pass gives 2+5 = 7 and the loop ends.
        YR12 = NMBRIN
        YR8 = NMBRIN
        While YR8 > 9
            YEARINT()
            NMBRIN = YR8
            CHPSIZR() ' new version of chopper
        End While
        ' The last lines clear CNVRTY and put the final digit back into NMBRIN, replacing any
        ' value CHOPNMBRS left there.
        CNVRTY = 0
        NMBRIN = YR8
        RESHRNK = NMBRIN
    End Function

    Public Function YEARINT()
        Dim SUML1 As Integer
        Dim SUML1A As Integer
        Dim SUML2 As Integer
        Dim SUML2A As Integer
        Dim SUML3 As Integer
        Dim SUML3A As Integer
        Dim SUML4 As Integer
        Dim RemdrL1 As Integer
        Dim RemdrL2 As Integer
        Dim RemdrL3 As Integer

        ' Int floors the quotient, so SUML1 is everything at or above the thousands place. For
        ' 42969 that is 42, which is why a five-digit input needs more than one pass.
        SUML1 = Int(YR12 / 1000)
        RemdrL1 = SUML1 * 1000
        SUML1A = YR12 - RemdrL1
        RemdrL1 = 0
        SUML2 = 0
        RemdrL2 = 0
        SUML2 = Int(SUML1A / 100)
        RemdrL2 = SUML2 * 100
        SUML2A = SUML1A - RemdrL2
        RemdrL2 = 0
        SUML3 = 0
        RemdrL3 = 0
        SUML3 = Int(SUML2A / 10)
        RemdrL3 = SUML3 * 10
        SUML3A = SUML2A - RemdrL3
        SUML4 = SUML3A

        ' YR12 changes only when the sum still has two digits, so on the last pass it keeps the
        ' previous multi-digit value.
        YR8 = SUML1 + SUML2 + SUML3 + SUML4
        If YR8 > 9 Then
            YR12 = YR8
        End If
        YEARINT = YR8
    End Function

    Public Sub CHPSIZR()
        Dim CPNMBR As Integer

        CPNMBR = NMBRIN

        ' CHPCNTR is the digit count for values from 1 to 99999. Zero, negative numbers and larger
        ' numbers leave it at whatever it held before.
        If 1 <= CPNMBR And CPNMBR <= 9 Then
            CHPCNTR = 1
        ElseIf 10 <= CPNMBR And CPNMBR <= 99 Then
            CHPCNTR = 2
        ElseIf 100 <= CPNMBR And CPNMBR <= 999 Then
            CHPCNTR = 3
        ElseIf 1000 <= CPNMBR And CPNMBR <= 9999 Then
            CHPCNTR = 4
        ElseIf 10000 <= CPNMBR And CPNMBR <= 99999 Then
            CHPCNTR = 5
        End If

        Select Case CNVRTY
            Case 0
                CHOPNMBRS()
            Case 1
                RESHRNK()
        End Select
    End Sub

    Public Sub CHOPNMBRS()

        DimChopper()
        ' CHOPPER CHECKS FOR RESIDUAL DIGITS THAT ARE SHOULD BE REDUCED -
        ' THIS WAS THE POSSIBLE REPEAT ISSUE  =   42969    =    42969
        '                                        =  33            =  33
        '                                        =   7            =   7(DONE)
        ' LINE 990         CHPNMBR = 10,11,13 ARE SKIPPED ALSO 9 FOR TWO DIGITS

        CHPNMBR = NMBRIN

        Do While CHPNMBR > 9

            ' These two-digit values end the chopping at once, so they stay unreduced in NMBRIN.
            Select Case CHPNMBR
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    Exit Sub
                Case Else
            End Select

            For NXTCHP = 0 To CHPCNTR
                ' This splits off the last digit and adds it to the rest. For 42969, CHPNMBR2 =
                ' 4296 and NMBRIN = 9, so CHPNMBR becomes 42960 and NMBRIN becomes 9 + 4296 =
                ' 4305.
                CHPNMBR2 = Fix(CHPNMBR / 10)
                NMBRIN = CHPNMBR - CHPNMBR2 * 10
                CHPNMBR = CHPNMBR - NMBRIN
                NMBRIN = NMBRIN + CHPNMBR2

                If NMBRIN = 10 Or 11 Or 13 Or 14 Or 16 Or 17 Or 19 Or 22 Or 33 Then
                    Exit Sub
                End If
            Next

        Loop
    End Sub
    Public Sub DimChopper()
        Dim CHPNMBR As String = ""
        Dim CHPSIZER = 0
    End Sub

#End Region

#Region "LetterToNmbrTransf"
    ''' <summary>
    ''' Maps the letter in DRADEREX_NmrMain.ELtra to its value on the 1 to 9 cycle. K and V give 11
    ''' and 22 instead of the 2 and 4 the cycle would give. A character that matches no case leaves
    ''' E1a, a field, at the previous letter's value. Only an empty string or a space resets it to
    ''' 0.
    ''' </summary>
    Public Function ALPHADATA()
        Select Case DRADEREX_NmrMain.ELtra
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
                E1a = 1 'J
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
                E1a = 1  'S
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
        ' The value is also returned, so a caller can use either the return value or E1a.
        ALPHADATA = E1a
    End Function
#End Region


#Region "Print_DRADEREX_Nmbrs Load Calc/Print all nmbrs"
    Public Sub Print_DRADEREX_Nmbrs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DRADEREX_NmrMain.FULLNME = DRADEREX_NmrMain.ReadNme ' full name out then pop in first only here
        DRADEREX_NmrMain.IntrpName1 = DRADEREX_NmrMain.ReadNme
        ' InStr gives the 1-based position of the first space, or 0 if there is none. "Ann Lee"
        ' gives 4, so FRSTNME becomes "Ann " with its trailing space. A name with no space gives
        ' Left(...,0), which is an empty first name.
        DRADEREX_NmrMain.IntLocatn = InStr(DRADEREX_NmrMain.IntrpName1, " ")
        DRADEREX_NmrMain.FRSTNME = " "
        DRADEREX_NmrMain.FRSTNME = Strings.Left(DRADEREX_NmrMain.IntrpName1, DRADEREX_NmrMain.IntLocatn)
        ' NOW I HAVE FRSTNME VALUE TO CALC NUMBERS

        ZeroReadltrsBase() ' Zero all values before calling anything
        ' else
        DRADEREX_NmrMain.MDYHdrYN = 0 ' reset to start next file build

        UserNameOut2.Text = DRADEREX_NmrMain.FULLNME
        DOB1Date.Text = DRADEREX_NmrMain.NmrDOB1

        'THIS SECTION DEALS WITH ONE DAY ENTERRED
        DRADEREX_NmrMain.NAtlOrMDY = "Natl" ' BRTHPATH & INTEGRNBRS need
        ' this to write the correct date
        OnThisDate.Text = DRADEREX_NmrMain.IntrpDate.ToShortDateString()
        DRADEREX_NewDateFrm.IsLeapYear()
        DRADEREX_NmrEntr.GETAGE() ' is in DRADEREX_NmrEntr
        PrintAgeLabel2.Text = DRADEREX_NmrMain.NowAge
        DRADEREX_NmrEntr.GetSolarID() ' is in DRADEREX_NmrEntr
        DRADEREX_NmrMain.Sunsign1 = DRADEREX_NmrMain.SIGNNme
        DRADEREX_NmrEntr.ReRead = 1
        BDateIntrp()
        BRTHPATH()
        LIFEAGES()
        PININTEG()
        CHALINTEG()
        HARTDSIR()
        PRSNALTY()
        SETDSTNY()
        HBTCHLNG()
        KARMNUMB()
        SETPLAINS()
        REALZE()
        SETPSTLIFE()

        SetNmrFileLookUpBase()
        ' Every value shown here comes from a field filled by the routines called above, so these
        ' assignments must stay after those calls.
        PstLfeNmbr.Text = PSTLFE.ToString()
        SubCnscuosNmbr.Text = SUBCSELF.ToString()
        PrsnlKeyNmbr.Text = KYNMBR.ToString()
        FndtnNmbr.Text = FONDATN.ToString()
        BrthPthNmbr.Text = DRADEREX_NmrMain.BRTHPTH1.ToString()
        DestnyNmbr.Text = DESTINY.ToString()
        HrtDesreNmbr.Text = HRTDSR1.ToString()
        PersnltyNmbr.Text = PRSNLTY1.ToString()
        RealizatnNmbr.Text = REALIZE.ToString()
        HabtChallngeNmbr.Text = HABCHALL.ToString()
        PhysicalPlneNmbr.Text = PHYSICAL.ToString()
        MentalPlneNmbr.Text = MENTAL.ToString()
        EmotnlPlneNmbr.Text = EMOTNAL.ToString()
        IntuitnNmbr.Text = INTUITVE.ToString()
        KarmicLessnsNmbrs.Text = KARMC.ToString()
        KarmcAccumultnNmbr.Text = KRMCACCM.ToString()

        PinOneNmbr.Text = PINONE.ToString()
        PinTwoNmbr.Text = PINTWO.ToString()
        PinThrNmbr.Text = PINTHRE.ToString()
        PinFourNmbr.Text = PINFOUR.ToString()
        ChalOneNmbr.Text = CHALONE.ToString()
        ChalTwoNmbr.Text = CHALTWO.ToString()
        ChalThrNmbr.Text = CHALTHR.ToString()
        ChalFourNmbr.Text = CHALFOUR.ToString()
        LifeAge1.Text = LIFEAGEONE
        LifeAge2.Text = LIFEAGETWO
        LifeAge3.Text = LIFEAGETHRE
        LifeAge4.Text = LIFEAGEFOUR

        ' SaveNmrIntrp sets NatlNmbrHdrYN to 1 on a Natl save, so the header is prepared only
        ' until the first save.
        If DRADEREX_NmrMain.NatlNmbrHdrYN = 0 Then
            DRADEREX_NmrChoice.NAtlOrMDYHdr()
        End If

        ' WriteMonthToFile sets this flag to 3, so after a Natl save a later load skips this file
        ' or screen output.
        If DRADEREX_NmrMain.FullNatlIntrpYN = "0" Then
            DRADEREX_NmrChoice.DoFileOrScreen()
            ' sub writes to file ... from here
        End If

    End Sub

#End Region

End Class
