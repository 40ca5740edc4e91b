''' <summary>
''' Lets the user pick one of ten age-range buttons for a name and shows two important years for
''' that range on the DRADEREX_ImprtntNmrYrs form, together with the numbers behind them. On load it
''' labels the buttons from the current age and reduces the birth month, day and year. It then reads
''' twelve letter values from the name, starting at a position set by the base age. From these it
''' builds youth, middle, elder and over-elder bases, each from one date part plus three letters,
''' and a spirit base from all three date parts. Each button click copies one letter value and its
''' base to the other form, orders the two years with WhichLrgr and shows that form. All reduction
''' goes through the shared Print_DRADEREX_Nmbrs.NMBRIN slot, so each value must be loaded, reduced
''' and read back before anything else writes to that slot.
''' </summary>
Public Class DRADEREXImprtntYrSelect

    Public Shared DRADEREX_EldrBaseA As Integer
    Public Shared DRADEREX_MidBaseA As Integer
    Public Shared DRADEREX_YouthBaseA As Integer
    Public Shared DRADEREX_CalcYMEBaseA As Integer
    ''' <summary>
    ''' ShrnkToBaseNmbr stores the value to look up here before calling ChaldnSubs, which replaces
    ''' this field rather than NMBRIN.
    ''' </summary>
    Public Shared ChaldnSubNmbr As Integer
    ''' <summary>
    ''' Slot counter for DRADEREX_CalcYMEBaseAs: the values 1 to 12 choose which letter field gets
    ''' the next value, and reaching 13 ends its loop.
    ''' </summary>
    Public Shared DoStop As Integer
    Public Shared YMEBaseACnt As Integer
    Public Shared YMEBaseSub As Integer
    ''' <summary>
    ''' 1-based position of the current character of IntrpName1 while DRADEREX_CalcYMEBaseAs walks
    ''' the name.
    ''' </summary>
    Public Shared YrsI1 As Integer

    ''' <summary>
    ''' First youth range, base age to base age + 9. With base 1 it sets years 1 and 10, while
    ''' SetImprtntYrs labels this button Birth thru 9. Every range handler follows the same order:
    ''' it sets the two years, then copies the spirit base, a date part and the range base to
    ''' BaseTrnsfr1 to 3. Next it loads the range's letter value into NMBRIN for ResrnkSnglDigit,
    ''' and WhichLrgr then uses whatever that call leaves in NMBRIN.
    ''' </summary>
    Public Sub YrsNmrYouthBtnA_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrYouthBtnA.Click

        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 0
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 9
        ' BaseTrnsfr2 gets the raw MONTH1 here, while the youth base itself was built from the
        ' reduced MONTH1Sub.
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.MONTH1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_YouthBase
        ' ResrnkSnglDigit on the other form works from NMBRIN, so the letter value has to be
        ' loaded before the call.
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YthLtr1
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        ' These two lines use the raw letter value, not the NMBRIN result. For example, years 1
        ' and 10 with letter 3 give 4 and 7. WhichLrgr replaces both texts unless its two sums are
        ' equal.
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.YthLtr1
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.YthLtr1
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_YouthBase.ToString
        ' NmbrD and NmbrE repeat NmbrC and NmbrB in reverse order.
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_YouthBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub
    ''' <summary>
    ''' Same steps as the first youth button for base + 8 to + 17 with YthLtr2; base 1 gives years 9
    ''' and 18.
    ''' </summary>
    Public Sub YrsNmrYouthBtnB_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrYouthBtnB.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 8
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 17
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.MONTH1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_YouthBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YthLtr2
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.YthLtr2
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.YthLtr2
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_YouthBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_YouthBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub

    ''' <summary>
    ''' Third youth range, base + 17 to + 26 with YthLtr3; base 1 gives 18 and 27.
    ''' </summary>
    Public Sub YrsNmrYouthBtnC_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrYouthBtnC.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 17
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 26
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.MONTH1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_YouthBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YthLtr3
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.YthLtr3
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.YthLtr3
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_YouthBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_YouthBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub

    ''' <summary>
    ''' Middle ranges use DAY1Sub, already reduced at load, as the date part and DRADEREX_MidBase as
    ''' the base; base 1 gives years 27 and 36 here, with MidLtr1.
    ''' </summary>
    Public Sub YrsNmrMidBtnA_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrMidBtnA.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 26
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 35
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.DAY1Sub
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_MidBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.MidLtr1
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.MidLtr1
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.MidLtr1
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.DAY1Sub.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_MidBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_MidBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.DAY1Sub.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub
    ''' <summary>
    ''' Base + 35 to + 44 with MidLtr2; base 1 gives 36 and 45.
    ''' </summary>
    Public Sub YrsNmrMidBtnB_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrMidBtnB.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 35
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 44
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.DAY1Sub
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_MidBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.MidLtr2
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.MidLtr2
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.MidLtr2
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.DAY1Sub.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_MidBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_MidBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.DAY1Sub.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub

    ''' <summary>
    ''' Base + 44 to + 53 with MidLtr3; base 1 gives 45 and 54.
    ''' </summary>
    Public Sub YrsNmrMidBtnC_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrMidBtnC.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 44
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 53
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.DAY1Sub
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_MidBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.MidLtr3
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.MidLtr3
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.MidLtr3
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.DAY1Sub.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_MidBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_MidBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.DAY1Sub.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub
    ''' <summary>
    ''' Elder ranges copy the raw YEAR1 to BaseTrnsfr2 but show it reduced, and they use
    ''' DRADEREX_EldrBase; base 1 gives years 54 and 63 here, with EldrLtr1.
    ''' </summary>
    Public Sub YrsNmrEldrBtnA_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrEldrBtnA.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 53
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 62
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.YEAR1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_EldrBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.EldrLtr1
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.EldrLtr1
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.EldrLtr1
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        ' Reloading NMBRIN here discards the letter result that WhichLrgr has already used.
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YEAR1
        ShrnkToBaseNmbr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = Print_DRADEREX_Nmbrs.NMBRIN.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_EldrBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_EldrBase.ToString
        ' NMBRIN still holds the reduced year shown in NmbrB, so this call reduces it a second
        ' time. The two texts can differ only when the first pass ended in a ChaldnSubs result
        ' such as 24, which is above 9 and not a stop value.
        ShrnkToBaseNmbr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = Print_DRADEREX_Nmbrs.NMBRIN.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub
    ''' <summary>
    ''' Base + 62 to + 71 with EldrLtr2; base 1 gives 63 and 72.
    ''' </summary>
    Public Sub YrsNmrEldrBtnB_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrEldrBtnB.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 62
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 71
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.YEAR1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_EldrBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.EldrLtr2
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.EldrLtr2
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.EldrLtr2
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        ' As in the other elder handlers, NmbrB shows the reduced birth year.
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YEAR1
        ShrnkToBaseNmbr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = Print_DRADEREX_Nmbrs.NMBRIN.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_EldrBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_EldrBase.ToString
        ' Unlike the other two elder handlers, this one reloads NMBRIN from YEAR1 before the
        ' second reduction, so NmbrE gets the same one-pass result as NmbrB.
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YEAR1
        ShrnkToBaseNmbr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = Print_DRADEREX_Nmbrs.NMBRIN.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub

    ''' <summary>
    ''' Base + 71 to + 80 with EldrLtr3; base 1 gives 72 and 81.
    ''' </summary>
    Public Sub YrsNmrEldrBtnC_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrEldrBtnC.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 71
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 80
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.YEAR1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_EldrBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.EldrLtr3
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.EldrLtr3
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.EldrLtr3
        WhichLrgr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YEAR1
        ShrnkToBaseNmbr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = Print_DRADEREX_Nmbrs.NMBRIN.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_EldrBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_EldrBase.ToString
        ' Second pass on the already reduced year, as in the first elder handler.
        ShrnkToBaseNmbr()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = Print_DRADEREX_Nmbrs.NMBRIN.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub
    ''' <summary>
    ''' Last range, base + 80 to + 89 (81 and 90 with base 1), using DRADEREX_OvrEldrBase and
    ''' OvrEldrLtr1. No WhichLrgr call follows, so BtnD keeps the sum and BtnE the difference, both
    ''' built from the raw letter value, whichever is larger.
    ''' </summary>
    Public Sub YrsNmrOvrEldrA_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles YrsNmrOvrEldrA.Click
        DRADEREX_NmrMain.ImprtntYr1 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 80
        DRADEREX_NmrMain.ImprtntYr2 = DRADEREX_NmrMain.ImprtntYrsBaseAge + 89
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr1 = DRADEREX_NmrMain.DRADEREX_SpiritBase
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr2 = DRADEREX_NmrMain.YEAR1
        DRADEREX_ImprtntNmrYrs.BaseTrnsfr3 = DRADEREX_NmrMain.DRADEREX_OvrEldrBase
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.OvrEldrLtr1
        DRADEREX_ImprtntNmrYrs.ResrnkSnglDigit()
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + DRADEREX_NmrMain.OvrEldrLtr1
        DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - DRADEREX_NmrMain.OvrEldrLtr1
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrA.Text = DRADEREX_NmrMain.DRADEREX_SpiritBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrB.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmrC.Text = DRADEREX_NmrMain.DRADEREX_OvrEldrBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrD.Text = DRADEREX_NmrMain.DRADEREX_OvrEldrBase.ToString
        DRADEREX_ImprtntNmrYrs.ImprtntYrsNmbrE.Text = DRADEREX_NmrMain.MONTH1.ToString
        DRADEREX_ImprtntNmrYrs.Show()
    End Sub

    ''' <summary>
    ''' Youth base: the reduced month plus the three youth letter values, passed through
    ''' ShrnkToBaseNmbr and stored back in DRADEREX_YouthBase. For example, MONTH1Sub 3 with letters
    ''' 1, 5 and 7 sums to 16, a stop value, so the base stays 16. It needs GetMONTH1Sub and
    ''' DRADEREX_CalcYMEBaseAs to have run first.
    ''' </summary>
    Public Sub DRADEREX_CalcYouthBase()
        DRADEREX_NmrMain.DRADEREX_YouthBase = DRADEREX_NmrMain.MONTH1Sub + DRADEREX_NmrMain.YthLtr1 + DRADEREX_NmrMain.YthLtr2 + DRADEREX_NmrMain.YthLtr3
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.DRADEREX_YouthBase
        ShrnkToBaseNmbr()
        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 99
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_YouthBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 10, Is < 100
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_YouthBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                DRADEREX_NmrMain.DRADEREX_YouthBase = Print_DRADEREX_Nmbrs.NMBRIN
        End Select
    End Sub
    ''' <summary>
    ''' Middle base: DAY1Sub plus MidLtr1 to 3, reduced the same way as the youth base; GetDAY1Sub
    ''' and DRADEREX_CalcYMEBaseAs must have run first.
    ''' </summary>
    Public Sub DRADEREX_CalcMidBase()
        DRADEREX_NmrMain.DRADEREX_MidBase = DRADEREX_NmrMain.DAY1Sub + DRADEREX_NmrMain.MidLtr1 + DRADEREX_NmrMain.MidLtr2 + DRADEREX_NmrMain.MidLtr3
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.DRADEREX_MidBase
        ShrnkToBaseNmbr()
        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 99
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_MidBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 10, Is < 100
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_MidBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                DRADEREX_NmrMain.DRADEREX_MidBase = Print_DRADEREX_Nmbrs.NMBRIN
        End Select
    End Sub
    ''' <summary>
    ''' Elder base: YEAR1Sub plus the three elder letters. Unlike the other bases, the sum is not
    ''' reduced before the Select, so it gets one ShrnkToBaseNmbr pass where the others get two.
    ''' </summary>
    Public Sub DRADEREX_CalcEldrBase()
        DRADEREX_NmrMain.DRADEREX_EldrBase = DRADEREX_NmrMain.YEAR1Sub + DRADEREX_NmrMain.EldrLtr1 + DRADEREX_NmrMain.EldrLtr2 + DRADEREX_NmrMain.EldrLtr3
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.DRADEREX_EldrBase
        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 99
                ShrnkToBaseNmbr()
                YMEBaseSub = Print_DRADEREX_Nmbrs.NMBRIN
                DRADEREX_NmrMain.DRADEREX_EldrBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 10, Is < 100
                YMEBaseSub = Print_DRADEREX_Nmbrs.NMBRIN
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_EldrBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                DRADEREX_NmrMain.DRADEREX_EldrBase = Print_DRADEREX_Nmbrs.NMBRIN
        End Select

    End Sub
    ''' <summary>
    ''' Over-elder base: the reduced month, not the year, plus OvrEldrLtr1 to 3, reduced like the
    ''' youth base.
    ''' </summary>
    Public Sub DRADEREX_CalcOvrEldrBase()
        DRADEREX_NmrMain.DRADEREX_OvrEldrBase = DRADEREX_NmrMain.MONTH1Sub + DRADEREX_NmrMain.OvrEldrLtr1 + DRADEREX_NmrMain.OvrEldrLtr2 + DRADEREX_NmrMain.OvrEldrLtr3
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.DRADEREX_OvrEldrBase
        ShrnkToBaseNmbr()
        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 99
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_OvrEldrBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 10, Is < 100
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_OvrEldrBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                DRADEREX_NmrMain.DRADEREX_OvrEldrBase = Print_DRADEREX_Nmbrs.NMBRIN
        End Select
    End Sub
    ''' <summary>
    ''' Spirit base: the three reduced date parts summed and reduced. For example, 3 + 5 + 8 = 16, a
    ''' stop value, so both reductions keep it and SpiritBase becomes 16. Every range handler copies
    ''' this to BaseTrnsfr1 and NmbrA.
    ''' </summary>
    Public Sub DRADEREX_CalcSpiritBase()
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.MONTH1Sub + DRADEREX_NmrMain.DAY1Sub + DRADEREX_NmrMain.YEAR1Sub
        ShrnkToBaseNmbr()

        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > 99
                Do While Print_DRADEREX_Nmbrs.NMBRIN > 99
                    ShrnkToBaseNmbr()
                    DRADEREX_NmrMain.DRADEREX_SpiritBase = ChaldnSubNmbr
                Loop
            Case Is > 10, Is < 100
                ShrnkToBaseNmbr()
                DRADEREX_NmrMain.DRADEREX_SpiritBase = Print_DRADEREX_Nmbrs.NMBRIN
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                DRADEREX_NmrMain.DRADEREX_SpiritBase = Print_DRADEREX_Nmbrs.NMBRIN
        End Select
    End Sub
    ''' <summary>
    ''' Reads twelve letter values from IntrpName1 into the youth, middle, elder and over-elder
    ''' letter fields, in that order, and keeps each character in ELtraA to ELtral. It starts at
    ''' GetStrtLtrNmbr's position and wraps to the first character after the last. ALPHADATA is
    ''' called with the character in ELtra, and E1a is read after it. With a five-letter name, start
    ''' 2 and no skips, the slots take positions 2, 3, 4, 5, 1, 2, 3, 4, 5, 1, 2, 3.
    ''' </summary>
    Public Sub DRADEREX_CalcYMEBaseAs()
        DRADEREX_NmrMain.ELtra = ""
        Print_DRADEREX_Nmbrs.E1a = 0
        GetStrtLtrNmbr()
        YrsI1 = DRADEREX_NmrMain.StrtLtrNmbr
        DRADEREX_NmrMain.ELtra = Mid(DRADEREX_NmrMain.IntrpName1, YrsI1, 1)
        ' Reset because the field is shared: if it were left at 13 from an earlier run, the loop
        ' would exit at once through the Case Is > 12 branch without filling any slot.
        DoStop = 1

        Do

            Print_DRADEREX_Nmbrs.ALPHADATA()
            ' An E1a of 0 moves one character on and calls ALPHADATA once more, and a second 0 is
            ' stored as it is. The skipped character uses up a position, so later slots shift by
            ' one.
            If Print_DRADEREX_Nmbrs.E1a = 0 Then
                YrsI1 = YrsI1 + 1
                DRADEREX_NmrMain.ELtra = Mid(DRADEREX_NmrMain.IntrpName1, YrsI1, 1)
                Print_DRADEREX_Nmbrs.ALPHADATA()
            End If
            Select Case DoStop
                Case 1
                    DRADEREX_NmrMain.YthLtr1 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraA = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 2
                    DRADEREX_NmrMain.YthLtr2 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraB = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 3
                    DRADEREX_NmrMain.YthLtr3 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraC = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 4
                    DRADEREX_NmrMain.MidLtr1 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraD = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 5
                    DRADEREX_NmrMain.MidLtr2 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraE = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 6
                    DRADEREX_NmrMain.MidLtr3 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraF = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 7
                    DRADEREX_NmrMain.EldrLtr1 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraG = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 8
                    DRADEREX_NmrMain.EldrLtr2 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraH = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 9
                    DRADEREX_NmrMain.EldrLtr3 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraI = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 10
                    DRADEREX_NmrMain.OvrEldrLtr1 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtraj = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 11
                    DRADEREX_NmrMain.OvrEldrLtr2 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtrak = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case 12
                    DRADEREX_NmrMain.OvrEldrLtr3 = Print_DRADEREX_Nmbrs.E1a
                    DRADEREX_NmrMain.ELtral = DRADEREX_NmrMain.ELtra
                    DoStop = DoStop + 1
                Case Is > 12
                    Exit Do
            End Select

            ' Going back to position 1 after the last character lets names shorter than twelve
            ' letters be reused.
            YrsI1 = YrsI1 + 1
            Select Case YrsI1
                Case Is > Len(DRADEREX_NmrMain.IntrpName1)
                    YrsI1 = 1
                    DRADEREX_NmrMain.ELtra = Mid(DRADEREX_NmrMain.IntrpName1, YrsI1, 1)
                Case Else
                    DRADEREX_NmrMain.ELtra = Mid(DRADEREX_NmrMain.IntrpName1, YrsI1, 1)
            End Select
        Loop Until DoStop = 13

    End Sub
    ''' <summary>
    ''' Looks up and replaces ChaldnSubNmbr, not NMBRIN, through the table below, then copies the
    ''' result into NMBRIN, so the caller must set ChaldnSubNmbr first, as ShrnkToBaseNmbr does. For
    ''' example, 42 becomes 24, and a value missing from the table is copied over unchanged.
    ''' </summary>
    Function ChaldnSubs()
        Select Case Print_DRADEREX_Nmbrs.NMBRIN
            ' Above 52 the table is skipped: NMBRIN is reduced repeatedly and returned early once
            ' it drops below 10.
            Case Is > 52
                Do While Print_DRADEREX_Nmbrs.NMBRIN > 52
                    ShrnkToBaseNmbr()
                    If Print_DRADEREX_Nmbrs.NMBRIN < 10 Then Return Print_DRADEREX_Nmbrs.NMBRIN
                Loop
            Case Else
                Select Case ChaldnSubNmbr
                    Case 34
                        ChaldnSubNmbr = 25
                    Case 35
                        ChaldnSubNmbr = 26
                    Case 36
                        ChaldnSubNmbr = 27
                    Case 38
                        ChaldnSubNmbr = 29
                    Case 39
                        ChaldnSubNmbr = 30
                    Case 40
                        ChaldnSubNmbr = 31
                    Case 41
                        ChaldnSubNmbr = 32
                    Case 42
                        ChaldnSubNmbr = 24
                    Case 44
                        ChaldnSubNmbr = 26
                    Case 45
                        ChaldnSubNmbr = 27
                    Case 46
                        ChaldnSubNmbr = 37
                    Case 47
                        ChaldnSubNmbr = 29
                    Case 48
                        ChaldnSubNmbr = 30
                    Case 49
                        ChaldnSubNmbr = 31
                    Case 50
                        ChaldnSubNmbr = 32
                    Case 52
                        ChaldnSubNmbr = 43
                End Select
                Print_DRADEREX_Nmbrs.NMBRIN = ChaldnSubNmbr
        End Select
        Return Print_DRADEREX_Nmbrs.NMBRIN
    End Function
    ''' <summary>
    ''' A NowAge below 81 uses base age 1, which matches the designer labels. From 81 on, the base
    ''' is (YEAR1 + whole 81s in NowAge) × 81, with YEAR1 read from DRADEREX_NmrWINMod1 rather than
    ''' DRADEREX_NmrMain. NowAge 85 gives (YEAR1 + 1) × 81.
    ''' </summary>
    Public Sub SetImprtntYrs()
        ' Only the first youth button is labelled here; SetImprtntYrsB labels the rest.
        Select Case DRADEREX_NmrMain.NowAge
            Case Is < 81
                DRADEREX_NmrMain.ImprtntYrsBaseAge = 1
                YrsNmrYouthBtnA.Text = "Birth thru 9 years"
            Case Is >= 81
                DRADEREX_NmrMain.ImprtntYrsBaseAge = (DRADEREX_NmrWINMod1.YEAR1 + Int(DRADEREX_NmrMain.NowAge / 81)) * 81
                YrsNmrYouthBtnA.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 9 & " years"
        End Select
        ' For a base of 81 or more, SetImprtntYrsB raises the base by one after the first youth
        ' button is labelled, so that label and that button's click differ by one year.
        SetImprtntYrsB()
    End Sub
    ''' <summary>
    ''' Labels the other nine buttons from the base age, each range ending where the next begins:
    ''' base 1 gives 9 thru 18, 18 thru 27, and so on up to 81 thru 90. It must run after
    ''' ImprtntYrsBaseAge is set.
    ''' </summary>
    Public Sub SetImprtntYrsB()
        Select Case DRADEREX_NmrMain.ImprtntYrsBaseAge
            Case Is < 81
            Case Else
                ' The increment is written back to ImprtntYrsBaseAge, so the click handlers and
                ' GetStrtLtrNmbr also see the raised value.
                DRADEREX_NmrMain.ImprtntYrsBaseAge = DRADEREX_NmrMain.ImprtntYrsBaseAge + 1
        End Select
        YrsNmrYouthBtnB.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 8 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 17 & " years"
        YrsNmrYouthBtnC.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 17 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 26 & " years"
        YrsNmrMidBtnA.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 26 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 35 & " years"
        YrsNmrMidBtnB.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 35 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 44 & " years"
        YrsNmrMidBtnC.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 44 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 53 & " years"
        YrsNmrEldrBtnA.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 53 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 62 & " years"
        YrsNmrEldrBtnB.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 62 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 71 & " years"
        YrsNmrEldrBtnC.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 71 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 80 & " years"
        YrsNmrOvrEldrA.Text = DRADEREX_NmrMain.ImprtntYrsBaseAge + 80 & " thru " & DRADEREX_NmrMain.ImprtntYrsBaseAge + 89 & " years"

    End Sub

    ''' <summary>
    ''' Brings the choice form back before closing this one.
    ''' </summary>
    Private Sub DRADEREXImprtntYrSelectClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DRADEREXImprtntYrSlctClose.Click

        DRADEREX_NmrChoice.Show()
        Close()

    End Sub
    ''' <summary>
    ''' Reduces MONTH1 through the shared NMBRIN and stores the result in MONTH1Sub, which the
    ''' youth, over-elder and spirit bases read. A month of 10 or 11 is a stop value and stays as it
    ''' is.
    ''' </summary>
    Function GetMONTH1Sub()
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.MONTH1
        ShrnkToBaseNmbr()
        DRADEREX_NmrMain.MONTH1Sub = Print_DRADEREX_Nmbrs.NMBRIN
        Return DRADEREX_NmrMain.MONTH1Sub
    End Function
    ''' <summary>
    ''' Same for the day: a day of 22 stays 22. DAY1Sub feeds the middle and spirit bases and the
    ''' middle range handlers.
    ''' </summary>
    Function GetDAY1Sub()
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.DAY1
        ShrnkToBaseNmbr()
        DRADEREX_NmrMain.DAY1Sub = Print_DRADEREX_Nmbrs.NMBRIN
        Return DRADEREX_NmrMain.DAY1Sub
    End Function
    ''' <summary>
    ''' Same for the year; YEAR1Sub feeds the elder and spirit bases.
    ''' </summary>
    Function GetYEAR1Sub()
        Print_DRADEREX_Nmbrs.NMBRIN = DRADEREX_NmrMain.YEAR1
        ShrnkToBaseNmbr()
        DRADEREX_NmrMain.YEAR1Sub = Print_DRADEREX_Nmbrs.NMBRIN
        Return DRADEREX_NmrMain.YEAR1Sub
    End Function
    ''' <summary>
    ''' Works in place on the shared Print_DRADEREX_Nmbrs.NMBRIN. The caller loads it, calls this,
    ''' then reads it back, so any other call in between overwrites the result. Values of 9 or less,
    ''' including zero and negatives, come back unchanged.
    ''' </summary>
    Function ShrnkToBaseNmbr()
        Do While Print_DRADEREX_Nmbrs.NMBRIN > 9
            Select Case Print_DRADEREX_Nmbrs.NMBRIN
                ' Stop values end the loop unchanged; for example, 22 is returned as 22.
                Case 10, 11, 13, 14, 16, 17, 19, 22, 33
                    Exit Do
                ' These values go through the ChaldnSubs table, and the loop ends with its result
                ' even when that result is above 9; for example, 46 comes back as 37.
                Case 34, 35, 36, 38, 39, 40, 41, 42, 44, 45, 46, 47, 48, 49, 50, 52
                    ChaldnSubNmbr = Print_DRADEREX_Nmbrs.NMBRIN
                    ChaldnSubs()
                    Exit Do
                ' Every other value above 9 goes through Print_DRADEREX_Nmbrs.YEARINT, and its YR8
                ' result is tested again.
                Case Else
                    Print_DRADEREX_Nmbrs.YR12 = Print_DRADEREX_Nmbrs.NMBRIN
                    Print_DRADEREX_Nmbrs.YEARINT()
                    Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.YR8
            End Select
        Loop
        Return Print_DRADEREX_Nmbrs.NMBRIN
    End Function
    ''' <summary>
    ''' The start position is the base age modulo the name length, computed in floating point. A
    ''' result of 0 becomes 1. For example, base age 82 and a five-letter name give about
    ''' 5 × (16.4 − 16) = 2.
    ''' </summary>
    Function GetStrtLtrNmbr()
        DRADEREX_NmrMain.StrtLtrNmbr = Len(DRADEREX_NmrMain.IntrpName1) * (DRADEREX_NmrMain.ImprtntYrsBaseAge / Len(DRADEREX_NmrMain.IntrpName1) - Int(DRADEREX_NmrMain.ImprtntYrsBaseAge / Len(DRADEREX_NmrMain.IntrpName1)))
        Select Case DRADEREX_NmrMain.StrtLtrNmbr
            Case Is < 1
                DRADEREX_NmrMain.StrtLtrNmbr = 1
            Case Is > Len(DRADEREX_NmrMain.IntrpName1)
                DRADEREX_NmrMain.StrtLtrNmbr = DRADEREX_NmrMain.StrtLtrNmbr - DRADEREX_NmrMain.NmeLength
        End Select
        Return DRADEREX_NmrMain.StrtLtrNmbr
    End Function
    ''' <summary>
    ''' Orders the two year buttons so BtnD holds the smaller of Yr1 + n and Yr2 − n, where n is
    ''' whatever ResrnkSnglDigit left in NMBRIN. With Yr1 9, Yr2 18 and n 7, the values 16 and 11 go
    ''' to BtnE and BtnD. If the two are equal, neither case matches and the texts set by the caller
    ''' stay.
    ''' </summary>
    Sub WhichLrgr()
        Select Case DRADEREX_NmrMain.ImprtntYr1 + Print_DRADEREX_Nmbrs.NMBRIN
            Case Is > DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN
                DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN
                DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr1 + Print_DRADEREX_Nmbrs.NMBRIN
            Case Is < DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN
                DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnD.Text = DRADEREX_NmrMain.ImprtntYr1 + Print_DRADEREX_Nmbrs.NMBRIN
                DRADEREX_ImprtntNmrYrs.ImprtntYrsBtnE.Text = DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN
        End Select
    End Sub
    ''' <summary>
    ''' Load order matters: the base age must exist before the buttons are labelled and the start
    ''' letter is computed. The reduced date parts and the twelve letter values must exist before
    ''' the five bases are summed. DRADEREX_CalcYMEBaseAs calls GetStrtLtrNmbr again itself.
    ''' </summary>
    Private Sub DRADEREXImprtntYrSelect_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        SelectYrsName.Text = DRADEREX_NmrMain.IntrpName1
        ' Both years stay at 0 until a range button is clicked.
        DRADEREX_NmrMain.ImprtntYr1 = 0
        DRADEREX_NmrMain.ImprtntYr2 = 0
        SetImprtntYrs()
        GetStrtLtrNmbr()
        GetMONTH1Sub()
        GetDAY1Sub()
        GetYEAR1Sub()
        DRADEREX_CalcYMEBaseAs()
        DRADEREX_CalcYouthBase()
        DRADEREX_CalcMidBase()
        DRADEREX_CalcEldrBase()
        DRADEREX_CalcOvrEldrBase()
        DRADEREX_CalcSpiritBase()

    End Sub
End Class
