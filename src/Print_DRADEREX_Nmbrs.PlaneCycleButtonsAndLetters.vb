Partial Public Class Print_DRADEREX_Nmbrs
    Inherits Form

#Region "Mental Nature Number / Button"

    'Button Click Event - provides quick description to User about the present select Personal Chart Number
    Private Sub MentalPlne_Click(sender As System.Object, e As System.EventArgs) Handles MentalPlne.Click
        MsgBox(FRSTNME & ", your MENTAL NATURE number speaks to YOUR MENTAL ATTITUDE as you progress through this present life time.")
    End Sub

    Sub MentalPlneNmbr_Click(Sender As Object, e As System.EventArgs) Handles MentalPlneNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "MENTAL"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        ' The zero is fixed, so the name assumes a one digit value. MENTAL 7 appends
        ' MENTAL\MENTAL07.DAT to the base address.
        NmrFileLookUpNme = NmrFileLookUpNme & "MENTAL\MENTAL0" & MENTAL.ToString & ".DAT"
        ReInitFileLookUp()
    End Sub

#End Region

#Region "Emotional Nature Number / Button"

    'Button Click Event - provides quick description to User about the present select Personal Chart Number
    Private Sub EmotnlPlne_Click(sender As System.Object, e As System.EventArgs) Handles EmotnlPlne.Click
        MsgBox(FRSTNME & ", your EMOTIONAL NATURE number speaks to the EMOTIONAL NATURE YOU EXPRESS TO THE WORLD as you progress through this present life time." & vbCr & "This is likely to have a strong effect on how other people see you!")
    End Sub

    Sub EmotnlPlneNmbr_Click(Sender As Object, e As System.EventArgs) Handles EmotnlPlneNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "EMOTNL"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        ' EMOTNAL 4 appends EMOTIONL\EMOTNL04.DAT. Here the folder and file prefixes differ from
        ' the tag put in IntrpWhat.
        NmrFileLookUpNme = NmrFileLookUpNme & "EMOTIONL\EMOTNL0" & EMOTNAL.ToString & ".DAT"

        ReInitFileLookUp()
    End Sub

#End Region

#Region "Intuitive Nature Number / Button"

    'Button Click Event - provides quick description to User about the present selected Personal Chart Number and
    Private Sub Intuitn_Click(sender As System.Object, e As System.EventArgs) Handles Intuitn.Click
        MsgBox(FRSTNME & ", your INTUITIVE NATURE number speaks to YOUR INTUITIVE NATURE and YOUR ABILITY to KNOW THINGS MORE INTUITIVELY as you progress through this present life time.")
    End Sub


    Sub IntuitnNmbr_Click(Sender As Object, e As System.EventArgs) Handles IntuitnNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "INTUITVE"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        ' INTUITVE 3 appends INTUITIV\INTUTV03.DAT. The fixed zero again assumes one digit.
        NmrFileLookUpNme = NmrFileLookUpNme & "INTUITIV\INTUTV0" & INTUITVE.ToString & ".DAT"
        ReInitFileLookUp()
    End Sub

#End Region

#Region "Karmic Lesson Numbers"


    ' ***************************************************************************************************************************************************************************************
    '                                                           KARMIC LESSON NUMBERS AND BUTTONS
    ' ***************************************************************************************************************************************************************************************

    Private Sub KarmicLessns_Click(sender As System.Object, e As System.EventArgs) Handles KarmicLessns.Click
        MsgBox(FRSTNME & ", your KARMIC LESSONS number speaks to the KARMIC LESSONS YOUR ARE TO WORK ON as you walk through this present life time!")
    End Sub

#End Region

#Region "Karmic Accumulation Numbers"

    Private Sub KarmcAccumultn_Click(sender As System.Object, e As System.EventArgs) Handles KarmcAccumultn.Click
        MsgBox(FRSTNME & ", your KARMIC ACCUMULATION number speaks to the KARMIC CREDITS/DEBITS YOUR SOUL HAS ACCUMULATED during your SOUL's progression BACK TO GOD's ARMS!")
    End Sub

    Sub KarmcAccumultnNmbr_Click(Sender As Object, e As System.EventArgs) Handles KarmcAccumultnNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "KRMCACC"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        'Display KarmicAccumultn Number And Its Interpretation
        Select Case KRMCACCM
            ' Values below 10 are used as they are, with no reducing step.
            Case Is < 10
                ' The literal zero pads the number to two digits, so 7 opens KRMC07.ACC.
                NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC0" & KRMCACCM.ToString & ".ACC"
                ReInitFileLookUp()
            Case Is > 9
                'Find and assign User KarmicAccumultn To NMBRIN And Reduce Over 33
                NMBRIN = KRMCACCM
                ' ReduceOver33 works on NMBRIN, so the value is copied in first and read back
                ' after. The reduced value overwrites KRMCACCM itself, so a later click starts
                ' from the already reduced number.
                ReduceOver33()
                'Resume Processing For A 2-digit KarmicAccumultnNmbr NMBRIN Value
                KRMCACCM = NMBRIN
                ' 10 and 11 each open two pages: the number's own page first, then its digit sum.
                ' 10 opens KRMC10 then KRMC01, and 11 opens KRMC11 then KRMC02.
                Select Case KRMCACCM
                    Case 10
                        NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC10.ACC"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC01.ACC"
                        ReInitFileLookUp()
                    Case 11
                        NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC11.ACC"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC02.ACC"
                        ReInitFileLookUp()
                    ' These values have a page of their own and open only that one, with no
                    ' further reducing.
                    Case 13, 14, 15, 17, 19
                        NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC" & KRMCACCM.ToString & ".ACC"
                        ReInitFileLookUp()
                    Case Else
                        'Reshrink NMBRIN To The 1-digit KarmicAccumultnNmbr Value In NMBRIN
                        NMBRIN = KRMCACCM
                        ' RESHRNK also works through NMBRIN. The file name is taken from NMBRIN,
                        ' not from KRMCACCM.
                        RESHRNK()
                        NmrFileLookUpNme = NmrFileLookUpNme & "KRMCACC/KRMC0" & NMBRIN.ToString & ".ACC"
                        ReInitFileLookUp()
                End Select
        End Select
    End Sub

#End Region

#Region "Pinnacles Numbers"

    'Button Click Event - provides quick description to User about the present selected Personal Chart Number
    Private Sub Pinncles_Click(sender As System.Object, e As System.EventArgs) Handles Pinncles.Click
        MsgBox(FRSTNME & ", your PINNACLES number speaks to YOUR MOST PROBABLE LIFE EXPERIENCES as you work through each of YOUR FOUR AGES OF TRANSITION of this lifetime.")
    End Sub

    Sub PinOneNmbr_Click(Sender As Object, e As System.EventArgs) Handles PinOneNmbr.Click
        ' The heading with this pinnacle's years is written out before any lookup. The file gets
        ' it on every click, whatever the number turns out to be.
        WriteDRADEREXNmrData = vbCr & vbCr & "For the years " & LifeAge1.ToString
        DRADEREX_NmrChoice.WriteNmrFile_Screen()

        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "PINNACLE"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        'Prepare 1Digit Nmber Interpretation File Location
        ResetFileAssmbleBase()
        Select Case PINONE
            Case Is < 10
                ' A single digit opens its page directly. 5 opens PINNCL05.
                NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & PINONE.ToString & ".DAT "
                ReInitFileLookUp()
            Case Is > 9
                'Find and assign User PinOneNmbr To NMBRIN
                NMBRIN = PINONE
                'Reduce Over 33 Numbers
                ReduceOver33()
                'Resume Processing For A 2-digit PinOneNmbr NMBRIN Value
                PINONE = NMBRIN
                ' The reduced value has already been written back into PINONE, so a later click
                ' starts from it. Pinnacles open the digit sum page first and the number's own
                ' page second, the reverse of the karmic order. 22 opens PINNCL04 then PINNCL22.
                Select Case PINONE
                    Case 10
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL01.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL10.DAT"
                        ReInitFileLookUp()
                    Case 11
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL02.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL11.DAT"
                        ReInitFileLookUp()
                    Case 22
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL04.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL22.DAT"
                        ReInitFileLookUp()
                    Case Else
                        'Reshrink NMBRIN To The 1-digit Life Path Value In NMBRIN
                        NMBRIN = PINONE
                        RESHRNK()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & NMBRIN.ToString & ".DAT"
                        ReInitFileLookUp()
                End Select
        End Select
    End Sub

    Sub PinTwoNmbr_Click(Sender As Object, e As System.EventArgs) Handles PinTwoNmbr.Click
        ' Same heading step as the first pinnacle, using LifeAge2.
        WriteDRADEREXNmrData = vbCr & vbCr & "For the years " & LifeAge2.ToString
        DRADEREX_NmrChoice.WriteNmrFile_Screen()

        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "PINNACLE"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        Select Case PINTWO
            Case Is < 10
                NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & PINTWO.ToString & ".DAT "
                ReInitFileLookUp()
            Case Is > 9
                'Find and assign User PinTwoNmbr To NMBRIN
                NMBRIN = PINTWO
                'Reduce Over 33 Numbers
                ReduceOver33()
                'Resume Processing For A 2-digit PinTwoNmbr NMBRIN Value
                PINTWO = NMBRIN
                Select Case PINTWO
                    Case 10
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL01.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL10.DAT"
                        ReInitFileLookUp()
                    Case Is = 22
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL04.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL22.DAT"
                        ReInitFileLookUp()
                    Case Is = 11
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL02.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL11.DAT"
                        ReInitFileLookUp()
                    Case Else
                        'Reshrink NMBRIN To The 1-digit Life Path Value In NMBRIN
                        NMBRIN = PINTWO
                        RESHRNK()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & NMBRIN.ToString & ".DAT"
                        ReInitFileLookUp()
                End Select
        End Select
    End Sub

    Sub PinThrNmbr_Click(Sender As Object, e As System.EventArgs) Handles PinThrNmbr.Click
        ' Same heading step as the first pinnacle, using LifeAge3.
        WriteDRADEREXNmrData = vbCr & vbCr & "For the years " & LifeAge3.ToString
        DRADEREX_NmrChoice.WriteNmrFile_Screen()


        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "PINNACLE"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        Select Case PINTHRE
            Case Is < 10
                NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & PINTHRE.ToString & ".DAT "
                ReInitFileLookUp()
            Case Is > 9
                'Find and assign User PinThrNmbr To NMBRIN
                NMBRIN = PINTHRE
                'Reduce Over 33 Numbers
                ReduceOver33()
                'Resume Processing For A 2-digit PinThrNmbr NMBRIN Value
                PINTHRE = NMBRIN
                Select Case PINTHRE
                    Case 10
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL01.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL10.DAT"
                        ReInitFileLookUp()
                    Case Is = 11
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL02.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL11.DAT"
                        ReInitFileLookUp()
                    Case Is = 22
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL04.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL22.DAT"
                        ReInitFileLookUp()
                    Case Else
                        'Reshrink NMBRIN To The 1-digit Life Path Value In NMBRIN
                        NMBRIN = PINTHRE
                        RESHRNK()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & NMBRIN.ToString & ".DAT"
                        ReInitFileLookUp()
                End Select
        End Select

    End Sub

    Sub PinFourNmbr_Click(Sender As Object, e As System.EventArgs) Handles PinFourNmbr.Click
        ' Same heading step as the first pinnacle, using LifeAge4.
        WriteDRADEREXNmrData = vbCr & vbCr & "For the years " & LifeAge4.ToString
        DRADEREX_NmrChoice.WriteNmrFile_Screen()

        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "PINNACLE"

        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        Select Case PINFOUR
            Case Is < 10
                NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & PINFOUR.ToString & ".DAT "
                ReInitFileLookUp()
            Case Is > 9
                'Find and assign User PinFourNmbr To NMBRIN
                NMBRIN = PINFOUR
                'Reduce Over 33 Numbers
                ReduceOver33()
                'Resume Processing For A 2-digit PinFourNmbr NMBRIN Value
                PINFOUR = NMBRIN
                Select Case PINFOUR
                    Case Is = 10
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL01.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL10.DAT"
                        ReInitFileLookUp()
                    Case Is = 11
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL02.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL11.DAT"
                        ReInitFileLookUp()
                    Case Is = 22
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL04.DAT"
                        ReInitFileLookUp()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL22.DAT"
                        ReInitFileLookUp()
                    Case Else
                        'Reshrink NMBRIN To The 1-digit Life Path Value In NMBRIN
                        NMBRIN = PINFOUR
                        RESHRNK()
                        NmrFileLookUpNme = NmrFileLookUpNme & "PINNACLE\PINNCL0" & NMBRIN.ToString & ".DAT"
                        ReInitFileLookUp()
                End Select
        End Select
    End Sub

#End Region

#Region "Challenges Numbers"

    'Button Click Event - provides quick description to User about the present selected Personal Chart Number
    Private Sub Challnge_Click(sender As System.Object, e As System.EventArgs) Handles Challnge.Click
        MsgBox(FRSTNME & ", your CHALLENGES number speaks to the CHALLENGES YOU WILL LIKELY FACE DURING EACH OF YOUR FOUR AGES OF TRANSITION of your present lifetime.")
    End Sub

    Sub ChalOneNmbr_Click(Sender As Object, e As System.EventArgs) Handles ChalOneNmbr.Click
        IntrpWhat = "CHALLENG"
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        ' Challenges open a single page with no reducing. CHALONE at 0, its value after
        ' ZeroChrtNmbrs, gives CHLNG00.DAT.
        NmrFileLookUpNme = NmrFileLookUpNme & "CHALLENG\CHLNG0" & CHALONE.ToString & ".DAT"
        ReInitFileLookUp()
    End Sub

    Sub ChalTwoNmbr_Click(Sender As Object, e As System.EventArgs) Handles ChalTwoNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "CHALLENG"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        NmrFileLookUpNme = NmrFileLookUpNme & "CHALLENG\CHLNG0" & CHALTWO.ToString & ".DAT"
        ReInitFileLookUp()
    End Sub

    Sub ChalThrNmbr_Click(Sender As Object, e As System.EventArgs) Handles ChalThrNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "CHALLENG"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        NmrFileLookUpNme = NmrFileLookUpNme & "CHALLENG\CHLNG0" & CHALTHR.ToString & ".DAT"
        ReInitFileLookUp()
    End Sub

    Sub ChalFourNmbr_Click(Sender As Object, e As System.EventArgs) Handles ChalFourNmbr.Click
        'Refer This User Selected Nmbr To Its Proper Interpretation Listing
        IntrpWhat = "CHALLENG"
        'Open and a Form and Load Its Associated Nmbr Interpretation
        IntrpWindow.WhichIntrp = "BaseNmr"
        ResetFileAssmbleBase()
        NmrFileLookUpNme = NmrFileLookUpNme & "CHALLENG\CHLNG0" & CHALFOUR.ToString & ".DAT"
        ReInitFileLookUp()
    End Sub

#End Region

#Region "Ages Numbers"

    'Button Click Event - provides quick description to User about the present selected Personal Chart Number
    Private Sub TransitnAges_Click(sender As System.Object, e As System.EventArgs) Handles TransitnAges.Click
        MsgBox(FRSTNME & ", your AGES numbers denote the SPECIFIC YEARS during which you will likely EXPERIENCE EACH of the DENOTED PINNACLE and CHALLENGE as you work through each of YOUR FOUR AGES OF TRANSITION of your present lifetime.")
    End Sub

#End Region

#Region "MAIN WEB PAGE ACCESS"

    ' ****************************************************************************************************************************************************************************************************************
    '                                                                       BUTTON ACCESS OBJECT TO MAIN WEBSITE
    ' ****************************************************************************************************************************************************************************************************************

    Private Sub DRADEREX_WebMain_Click(Sender As Object, e As System.EventArgs) Handles DRADEREX_WebMain.Click
        DRADEREX_MainBrowser.Show()
    End Sub

#End Region

#Region "Nick Name button"

    ' ****************************************************************************************************************************************************************************************************************
    '                                              BUTTON ACCESS OBJECT TO NICK NAME DESCRIPTION/INTERPRETATION
    ' ****************************************************************************************************************************************************************************************************************

    Private Sub NickNmeBtn_Click(sender As System.Object, e As System.EventArgs) Handles NickNmeBtn.Click
        MsgBox(FRSTNME & " The nicknames do not yet have interpretations here!")
    End Sub


#End Region

    Private Sub SolarIDButton_Click(sender As System.Object, e As System.EventArgs) Handles SolarIDButton.Click
        MsgBox(FRSTNME & ", as a " & Sunsign1 & " Sunsign with your birthdate " & vbCr & "you are " & SolarID)
    End Sub


#Region "Print Buttons"

    ' ****************************************************************************************************************************************************************************************************************
    '                                              BUTTON ACCESS OBJECT TO PRINTS FORM
    '    AND OBJECT TO CHOICE PAGE 
    ' ****************************************************************************************************************************************************************************************************************

    Private Sub Prnt_DRADEREX_NmbrsChoices_Click(sender As System.Object, e As System.EventArgs) Handles Prnt_DRADEREX_NmbrsChoices.Click

        '** PROGRAM WRITES FILES FOR FULL 4 CYCLES AND THE PERSONAL CYCLE  DURING SOME WRITES - WHEN ALLOWED.
        '** CALL REQUIRED SUBROUTINES TO ACCOMIDATE!!!

        FullNatlIntrpYN = 0
        ' The choices button clears both flags. The close button below clears only NatlNmbrHdrYN,
        ' so FullNatlIntrpYN keeps its value on that path.
        NatlNmbrHdrYN = 0

        'ADDED 30-JAN-2017 - BEG
        'MOVE FROM NmrChoice TO THIS SPECIFIC PLACE HERE!
        NmeCycleSumAppliesTo()
        'ADDED 30-JAN-2017 - END

        DRADEREX_NmrChoice.Show()
        ' The summary MessageBox is modal, so the user has dismissed it before the choices form is
        ' shown and this form closes.
        Me.Close()

    End Sub

    Private Sub Prnt_DRADEREX_NmbrsClose_Click(sender As System.Object, e As System.EventArgs) Handles Prnt_DRADEREX_NmbrsClose.Click

        'ADDED 30-JAN-2017 - BEG
        'MOVE FROM NmrChoice TO THIS SPECIFIC PLACE HERE!
        NatlNmbrHdrYN = 0
        NmeCycleSumAppliesTo()
        'ADDED 30-JAN-2017 - END

        DRADEREX_NmrChoice.Show()
        ' Same order as the choices button: the modal summary first, then the choices form, then
        ' this form closes.
        Me.Close()
    End Sub

    Public Sub NmeCycleSumAppliesTo()
        ' Fix truncates toward zero, so a NmeCycleSum of 30 gives 2 whole years.
        NmeCycleSumYrs = Fix(NmeCycleSum / 12)
        ' This keeps the part of a year left over after whole years. For 30 that is 0.5, which the
        ' next line turns into 6 months.
        NmeCycleSumYMDsMnths = NmeCycleSum / 12 - NmeCycleSumYrs
        NmeCycleSumYMDs = Fix(NmeCycleSumYMDsMnths * 12)
        NmeCycleSumMDs = CInt(30 * (NmeCycleSumYMDsMnths * 12 - NmeCycleSumYMDs))
        ' NmeCycleSum is shown unchanged both as the day count and as the year count. Only the
        ' month line uses the split values.
        NmeCycleSumMssge = FRSTNME & " " & SURNAME & "'s Personal Cycle numbers cover:" & vbCr & NmeCycleSum.ToString & " days on your daily cycle." & vbCr & NmeCycleSumYrs.ToString & " Years and " & NmeCycleSumYMDs & " Month/s on your month cycle" & vbCr & NmeCycleSum.ToString & " years on your year cycle!"
        MessageBox.Show(NmeCycleSumMssge, "About Your Personal Cycle", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Writes the natal file at once: the header, which replaces any file of that name, then each
    ''' reading the program holds as text for the chart's numbers, appended in turn.
    ''' </summary>
    Public Sub WriteAllNatlToFile()
        WriteDRADEREXNmrData = MssgeFileHdr
        DRADEREX_NmrChoice.WriteDRADEREX_NmrFileHdrA()
        IntrpWindow.GetFondatnIntrp()
        DRADEREX_NmrChoice.WriteDRADEREX_NmrFileHdrB()
        IntrpWindow.GetKeyNmbrIntrp()
        DRADEREX_NmrChoice.WriteDRADEREX_NmrFileHdrB()
        IntrpWindow.GetPastLifeIntrp()
        DRADEREX_NmrChoice.WriteDRADEREX_NmrFileHdrB()
    End Sub

#End Region

#Region "Day Of Birth Sum Number"


    ''' <summary>
    ''' NMBRIN must be from 1 to 9. NMBRIN 3 gives "THRES" and so DYOFBRTH\THETHRES.DAT. Any other
    ''' value leaves DAYBRTHSumStrng unchanged, so the previous word is reused. Only the base
    ''' address is reset here; the assembled text is kept.
    ''' </summary>
    Public Sub DAYofBRTHSUM()
        SetNmrFileLookUpBase()
        'Find User Nmbr Day of Birth Word From SumNmbr
        Select Case NMBRIN - 1
            Case 0
                DAYBRTHSumStrng = "ONES"
            Case 1
                DAYBRTHSumStrng = "TWOS"
            Case 2
                DAYBRTHSumStrng = "THRES"
            Case 3
                DAYBRTHSumStrng = "FOURS"
            Case 4
                DAYBRTHSumStrng = "FIVES"
            Case 5
                DAYBRTHSumStrng = "SIXS"
            Case 6
                DAYBRTHSumStrng = "SEVNS"
            Case 7
                DAYBRTHSumStrng = "EGHTS"
            Case 8
                DAYBRTHSumStrng = "NINES"
        End Select

        NmrFileLookUpNme = NmrFileLookUpNme & "DYOFBRTH\THE" & DAYBRTHSumStrng & ".DAT"
        ReInitFileLookUp()
    End Sub


#End Region

#Region "Reset,file assemble and Read Initial Methods"

    ''' <summary>
    ''' Both text buffers are cleared before the base address is set, so text from the previous page
    ''' cannot carry into the next one. Every lookup path on this form is appended after a call to
    ''' this.
    ''' </summary>
    Sub ResetFileAssmbleBase()
        'Need to reset String array before prep of next file to be loaded
        NmrIntrpStrngAssmble = ""
        DRADEREXNmrFileData = ""
        SetNmrFileLookUpBase()
    End Sub

    ''' <summary>
    ''' The assembled text is handed over as file data before IntrpWindow.GetFileLookUp runs. The
    ''' base address is reset afterwards.
    ''' </summary>
    Public Sub GetFileAssmblr()
        DRADEREXNmrFileData = NmrIntrpStrngAssmble
        IntrpWindow.GetFileLookUp()
        SetNmrFileLookUpBase()
    End Sub

    ''' <summary>
    ''' Shows the browser window, then resets the lookup name to the base address. A caller must
    ''' finish appending its path before this call. Each append after it starts from the base again,
    ''' which is what lets one click open two pages in a row without the second path landing on the
    ''' first.
    ''' </summary>
    Public Sub ReInitFileLookUp()
        DRADEREX_MainBrowser.Show()
        SetNmrFileLookUpBase()
    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns Object. It both sets the shared
    ''' NmrFileLookUpNme and returns it. The callers here rely only on the field being set.
    ''' </summary>
    Function SetNmrFileLookUpBase()
        ''DRADEREX_Main Website URL - COMMON TO INTRP AND NMR SECTIONS
        NmrFileLookUpNme = "https://www.numerology-data.example/ProgramData/Numrolgy/"
        Return NmrFileLookUpNme
    End Function

    ''' <summary>
    ''' The assembled text is cleared before the lookup, and the screen file is written only after
    ''' the lookup returns.
    ''' </summary>
    Sub GetWriteFileLookUp()
        NmrIntrpStrngAssmble = ""
        IntrpWindow.GetFileLookUp()
        'WRITE TO FILE!
        DRADEREX_NmrChoice.WriteNmrFile_Screen()
    End Sub

    ' ******************************************************************************************************************************************************************************************************************************
    '                                                     READLTRS SUBROUTINE
    ' ******************************************************************************************************************************************************************************************************************************
    Public Sub READLTRS()

        ' The E1 and A1 declared here are local and hide any wider arrays with those names. The
        ' ReDims below size only these locals, so the E1 that GETALPHANMB fills and
        ' ZeroReadltrsBase clears is a different array.
        Dim E1() As Integer
        Dim A1() As Integer

        ' *********************************************
        '            FROM READLTRS SUBROUTING SECTION
        ' *********************************************

        COUNTY = 0
        COUNTW = 0
        ' The digit counts of the name start again too, or a second reading of it doubles the planes.
        ONES = 0 : TWOS = 0 : THREES = 0 : FOURS = 0 : FIVES = 0 : SIXES = 0 : SEVNS = 0 : EIGHTS = 0 : NINES = 0
        FRSTNMESUM = 0
        SCNDNMESUM = 0
        THRDNMESUM = 0
        FRTHNMESUM = 0
        FFTHNMESUM = 0
        NmeCycleSum = 0
        NMENMBR = 0
        P1 = 0
        TOTLP1 = 0

        ' Every chart number is cleared before any letter is read, so numbers from an earlier name
        ' never mix with this one.
        ZeroChrtNmbrs()
        SCNDNME = ""
        THRDNME = ""
        FRTHNME = ""
        FFTHNME = ""
        NmeCycleLtrs = ""

        ' ********************************************* BEGIN READLTRS IDENTIFIES SECTION ***************************************************************************
        ' L1 WILL IDENTIFY THE VALUE AND LOCATION OF FULLNME VALUE IF [GETALPHANMB] WAS UTILIZED

        ' IT WILL IDENTIFY THE VALUE AND LOCATION OF { } IF THE NmeCycleLtrs STRING IS USED, AS
        ' OCCURS IN [NmeCycleSumAssembly] SUBROUTINE!

        ' CHANGES VALUE FOR L1 LENGTH CHARACTER SET DEPENDING ON WHETHER { GETALPHANMB } OR NmeCycleLtrs ON STRING ARE USED

        ' GETALPHANMB IS USED WITH THE READLTRS SUBROUTINE - ESPECIALLY IN BIRTHAUM.VB AS DEALT WITH IN SEVERAL SUBROUTINES!!!
        ' SELECT CASE STATEMENT DIFFERENTIATES THE TYPE OF SUBROUTINE IS BEGIN PROCESSED!!!
        ' ***********************************************************************************************************************************************************************
        Select Case ReadInitial
            ' ReadInitial 1 reads FULLNME and copies it into ReadNme. ReadInitial 0 takes only the
            ' length from NmeCycleLtrs while the letters are read from ReadNme, so ReadNme must
            ' already hold that same text. Any other value leaves L1 as it was.
            Case 1
                L1 = Len(FULLNME)
                ReadNme = FULLNME
            Case 0
                L1 = Len(NmeCycleLtrs)
        End Select

        ' *********************** ARRAY DIM FOR NORMAL OCCURANCE OF { GETALPHANMB IS UTILIZED IN READLTRS SUBROUTINE *******************************************
        ReDim FRSTKRMNMBR(Len(FULLNME))

        ' The upper bound is the text length, so letters fit at indexes 1 up to that length, with
        ' index 0 spare.
        ReDim A1(Len(FULLNME))

        ' ********************************** REDIM USED TO BYPASS CHARACTER SET ASSEMBLED BY FUNCTION { GETALPHANMB } **********************************
        ' REDIM USED TO BYPASS CHARACTER SET ASSEMBLED BY FUNCTION { GETALPHANMB }
        ' IT IS ALSO USED TO ASSEMBLE BOTH THE FULL Nme AS WELL AS THE CYCLE Nme SUPPLIED IN THE NmeCycleLtrs STRING SET!
        ' TERM (0) WITH E1 ARRAY BYPASSES THE GETALPHANMB FUNCTION
        ReDim E1(Len(ReadNme))

        ' *******************************************************************************************************************************************************

        ReDim PASTLFE(L1) 'Added For Inclusion To Test READLTRS SUBROUTINE

        ' *******************************************************************************************************************************************************
        ' *******************************************************************************************************************************************************

        ReDim E1(Len(ReadNme))
        ReDim A1(Len(ReadNme))
        ' The form's own letter arrays and first-name count were set for the name read before, so
        ' they start again for this one.
        ReDim Me.E1(Len(ReadNme))
        ReDim ELtr1(Len(ReadNme) + 1)
        FRSTLTR = 1
        BLANKS = 0

        ' ***** READLTRS - INITIALIZES VARIABLES AND SETS INITIAL VALUES FOR PROCESSING ********
        ' ********* NOTE THAT ALL INDIVIDUAL LETTERS ARE PASSED THROUGH ALPHADATA **************
        ' *************** TO GET THEIR NUMERIC EQUIVALENCES ************************************
        ' **************************************************************************************

        P1 = 1
        For I1 = 1 To L1 + 1
            ' The loop runs one step past the last letter and leaves the method there. An empty
            ' name (L1 of 0) leaves on the first pass with every total still at zero.
            If I1 = L1 + 1 Then Exit Sub

            ' FRSTNME AND SCNDNME IS WHAT IS BEING USED TO STORE THE NUMERIC EQUIVALENT OF EACH LETTER AFTER
            ' PROCESSING ALPHA DATA
            ' *******************************************************************************************
            ' *******************************************************************************************
            ' WHAT FRSTNME AND SCNDNME ARE GOING TO USED TO STORE
            ' SCNDNME - "SECOND NAME" WHICH IS GOING TO BE USED IN CONJUNCTION WITH THE LIFE ALPHABET
            '            CHART TO FIND SUB CONSCIOUS SELF KARMA EFFECT VALUES
            ' THRDNME - "THIRD NAME" WHICH IS DIRECTLY USED TO FIND THE TRUE KARMIC NUMBERS IN THE
            '            THE TRUE KARMA CHART
            ' *******************************************************************************************
            ' *******************************************************************************************

            If I1 = 1 Then
                ' CHECK FOR BLANKSPACES AND IF PRESENT SET TO ZERO FOR CALCULATING THRDNME
                ELtr1(I1) = Strings.Left(ReadNme, I1)
                ' A leading space is counted into BLANKS and also clears SUBNAME and SURNAME.
                If ELtr1(I1) = " " Then
                    'Begin Leading Space Skip Section (LSS) Section
                    ' I1 LSS
                    Do While ELtr1(I1) = " "
                        BLANKS = BLANKS + 1
                        I1 = I1 + 1
                        ELtr1(I1) = Mid(ReadNme, I1, 1)
                        SUBNAME = ""
                        SURNAME = ""
                    Loop

                End If
                ' Called once per letter, after ELtr1(I1) holds it. ELtr1 is not resized in this
                ' method, so it must already have room for index L1.
                AssmbleDstnyNmbrNmeCycleLtrsNMENMBR()
            ElseIf I1 > 1 Then
                ' Mid takes the one character at position I1. For position 1, Left with a length
                ' of 1 gives the same character.
                ELtr1(I1) = Mid(ReadNme, I1, 1)
                AssmbleDstnyNmbrNmeCycleLtrsNMENMBR()
            End If
        Next I1

        'I1 +1 below IS USED AS A TERMINATE/EXIT Sub FOR: FOR I1 = 1 TO L1 + 1 LOOP!!! 03-07-98
        NmeLength = L1 - BLANKS

        ' ********************************************************************************************************************************************
        ' Added Sequence As Part Of Initializing Readltrs So That Process Works More Smoothly and Directly
        ' ********************************************************************************************************************************************

        ReadInitial = 0

    End Sub

    ' ******************************************************************************************************************************************************************************************************************************
    '                                     ZEROCHRTNMBRS SUBROUTINE
    ' ******************************************************************************************************************************************************************************************************************************
    Public Sub ZeroChrtNmbrs()

        ' This writes index 0 of E1 and ELtr1 and sets I1 to 0. Both arrays must already exist
        ' when this runs, or the writes fail.
        ZeroReadltrsBase()

        CHALONE = 0
        CHALTWO = 0
        CHALTHR = 0
        CHALFOUR = 0
        DESTINY = 0
        EMOTNAL = 0
        FONDATN = 0
        HABCHALL = 0
        HRTDSR1 = 0
        INTUITVE = 0
        KARMC = ""
        KYNMBR = 0
        KRMCACCM = 0
        LIFEAGEONE = 0
        LIFEAGETWO = 0
        LIFEAGETHRE = 0
        LIFEAGEFOUR = 0
        MENTAL = 0
        PHYSICAL = 0
        PINONE = 0
        PINTWO = 0
        PINTHRE = 0
        PINFOUR = 0
        PRSNLTY1 = 0
        PSTLFE = 0
        REALIZE = 0
        SUBCSELF = 0

    End Sub

    ' ******************************************************************************************************************************************************************************************************************************
    '                                     ZEROREADLTRS SUBROUTINE
    ' ******************************************************************************************************************************************************************************************************************************
    Sub ZeroReadltrsBase()
        ' USED IN THE INITIALIZATION NUMBER CLEARING PROCESS BEFORE CYCLING INTO
        ' ZEROCHRTNMBRS LOOP PROCESSING
        '********************* READLTRS SUBROUTINE BASE ******************************************
        '*****************************************************************************************
        'INITILIZATON VARIABLE CLEARING SECTIONS
        'NOTE: INITIAL VALUES HAVE NOT BEEN ANALYSED
        '*****************************************************************************************
        '*****************************************************************************************
        I1 = 0
        E1(I1) = 0  'EQUATORIAL VALUE OF ALPHA CHARACTER ASSIGNMENT
        ELtr1(I1) = " "    'ALPHABETIC ELEMENTS

    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns Object. It reads the shared I1 set by the
    ''' caller, and I1 must be from 1 to Len(FULLNME) or the ELtr1 and E1 writes fall outside the
    ''' arrays. With I1 at 0 neither branch runs and the freshly cleared E1(0) is returned.
    ''' </summary>
    Function GETALPHANMB()
        ' ******************************************************************************************************************************************************************************************
        '                                         START OF FUNCTION GETALPHANMB - REDIM AND INSTRING ELTR1(I1) VALUES TO EVENTUAL E1(I1) NUMERIC VALUES
        ' ******************************************************************************************************************************************************************************************

        L1 = Len(FULLNME)

        ' *******************************************************************************************************************************************************
        ' Array Dim Arrange For Normal Occurance Of { GETALPHANMB } in READLTRS SUBROUTINE
        ' *******************************************************************************************************************************************************

        ReDim FRSTKRMNMBR(Len(FULLNME))

        ' *******************************************************************************************************************************************************

        ReDim A1(Len(FULLNME))
        ' ReDim without Preserve empties the array, so every call wipes the values of earlier
        ' letters. On return only E1(I1) holds a value.
        ReDim E1(Len(FULLNME))

        ' *******************************************************************************************************************************************************
        ' *******************************************************************************************************************************************************
        ReDim PASTLFE(Len(FRSTNME))

        ' *******************************************************************************************************************************************************
        ' *******************************************************************************************************************************************************

        ReDim E1(Len(FULLNME))
        ReDim A1(Len(FULLNME))
        ' Resizing ELtr1 here is what gives READLTRS room for index L1. That holds only while the
        ' text being read is no longer than FULLNME.
        ReDim ELtr1(Len(FULLNME))

        ' ******************************************************************************************************************************************************************************************

        If I1 = 1 Then

            ' *******************************************************************************************************************************************************************************
            ' ****************************** ALPHABETIC ELEMENT ASSIGN TO STRING [ELtr1(I1)], CHECK ELEMENT VALUE WITH CASE STATEMENT, ASSIGN NUMERIC VALUE TO ARRAY[E1] ********************
            ' USED IN CONJUNCTION WITH READLTRS SUBROUTINE

            ELtr1(I1) = Strings.Left(FULLNME, I1)

            ' ALPHADATA takes its input from ELtra and leaves its result in E1a. ELtra must be set
            ' before the call, and E1a must be read after it.
            ELtra = ELtr1(I1)       'This Is The Instring Routine Which Assigns The Numeric Corres. To Alpha Lttr
            ALPHADATA()         'Pass E1 To Process In Alphadata Subroutine
            ' The result comes back through E1a and is stored at the same index as the letter it
            ' came from.
            E1(I1) = E1a
            'GET NUMERIC EQUIVALENT PASSES E1(I1) BACK TO E1(I1)

            ' FRSTNME AND SCNDNME IS WHAT IS BEING USED TO STORE THE NUMERIC EQUIVALENT OF EACH LETTER AFTER
            ' PROCESSING ALPHA DATA
            ' *******************************************************************************************
            ' *******************************************************************************************
            ' WHAT FRSTNME AND SCNDNME ARE GOING TO USED TO STORE
            ' SCNDNME - "SECOND NAME" WHICH IS GOING TO BE USED IN CONJUNCTION WITH THE LIFE ALPHABET
            '            CHART TO FIND SUB CONSCIOUS SELF KARMA EFFECT VALUES
            ' THRDNME - "THIRD NAME" WHICH IS DIRECTLY USED TO FIND THE TRUE KARMIC NUMBERS IN THE
            '            THE TRUE KARMA CHART
            ' *******************************************************************************************
            ' *******************************************************************************************
        ElseIf I1 > 1 Then
            ' *******************************************************************************************************************************************************************************
            ' ****************************** ALPHABETIC ELEMENT ASSIGN TO STRING [ELtr1(I1)], CHECK ELEMENT VALUE WITH CASE STATEMENT, ASSIGN NUMERIC VALUE TO ARRAY[E1] ********************
            ' USED IN CONJUNCTION WITH READLTRS SUBROUTINE

            ELtr1(I1) = Mid(FULLNME, I1, 1)
            ELtra = ELtr1(I1)    'This Is The Instring Routine Which Assigns The Numeric Corres. To Alpha Lttr
            ALPHADATA()       'Pass E1 To Process In Alphadata Subroutine
            E1(I1) = E1a
            'PASSES E1(I1) BACK TO E1(I1) AFTER PASSING THROUGH ALPHADATA
        End If

        ' ******************************************************************************************************************************************************************************************

        GETALPHANMB = E1(I1)
    End Function
#End Region

End Class
