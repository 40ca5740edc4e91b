' Shows a name and three pairs of ages for the numbers held in BaseTrnsfr1 to BaseTrnsfr3, and
' opens a number's data file when its label is clicked. On load, each SetBtn routine puts its
' number into the shared Print_DRADEREX_Nmbrs.NMBRIN, reduces it with ResrnkSnglDigit, builds text
' with AgeLrgst and copies that text onto its button. The number clicks store the label text in
' NmrFileLookUpNmbr and then call GetImprtntYrsNmbrFile. Closing the form in either way shows
' DRADEREXImprtntYrSelect again.
Option Explicit On
Public Class DRADEREX_ImprtntNmrYrs
    ''' <summary>
    ''' Holds the text AgeLrgst builds last. Each SetBtn call overwrites it before copying it, so
    ''' the three calls must run one at a time.
    ''' </summary>
    Public AgesBtnText As String 'public daughterform access for mainform
    Public Shared FrstImprtntYrs As String
    Public Shared SecndImprtntYrs As String
    Public Shared ThrdImprtntYrs As String
    Public Shared NMBRIN2 As String
    Public Shared NmrFileLookUpNmbr As String
    ''' <summary>
    ''' BaseTrnsfr1 to BaseTrnsfr3 feed buttons A to C. They must be set before the form loads,
    ''' because Load reads them.
    ''' </summary>
    Public Shared BaseTrnsfr1 As Integer
    Public Shared BaseTrnsfr2 As Integer
    Public Shared BaseTrnsfr3 As Integer
    Public Shared BaseTrnsfr4 As Integer
    Public Shared BaseTrnsfr5 As Integer
    Public Shared ELtra As Integer
    Public Sub SetBtnAYrs()
        Print_DRADEREX_Nmbrs.NMBRIN = BaseTrnsfr1
        ResrnkSnglDigit()
        AgeLrgst()
        ImprtntYrsBtnA.Text = AgesBtnText

    End Sub
    Public Sub SetBtnBYrs()
        Print_DRADEREX_Nmbrs.NMBRIN = BaseTrnsfr2
        ResrnkSnglDigit()
        AgeLrgst()
        ImprtntYrsBtnB.Text = AgesBtnText
    End Sub
    Public Sub SetBtnCYrs()

        Print_DRADEREX_Nmbrs.NMBRIN = BaseTrnsfr3
        ResrnkSnglDigit()
        AgeLrgst()
        ImprtntYrsBtnC.Text = AgesBtnText

    End Sub
    Public Sub ImprtntYrsNmbrA_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ImprtntYrsNmbrA.Click
        NmrFileLookUpNmbr = ImprtntYrsNmbrA.Text
        GetImprtntYrsNmbrFile()
    End Sub
    Public Sub ImprtntYrsNmbrB_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ImprtntYrsNmbrB.Click
        NmrFileLookUpNmbr = ImprtntYrsNmbrB.Text
        GetImprtntYrsNmbrFile()
    End Sub
    ''' <summary>
    ''' The C number is shown on ImprtntYrsNmrC, which lies over ImprtntYrsNmbrC, so both come here.
    ''' </summary>
    Public Sub ImprtntYrsNmbrC_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ImprtntYrsNmbrC.Click, ImprtntYrsNmrC.Click
        NmrFileLookUpNmbr = ImprtntYrsNmrC.Text
        GetImprtntYrsNmbrFile()
    End Sub
    Public Sub ImprtntYrsNmbrD_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ImprtntYrsNmbrD.Click
        NmrFileLookUpNmbr = ImprtntYrsNmbrD.Text
        GetImprtntYrsNmbrFile()
    End Sub
    Public Sub ImprtntYrsNmbrE_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ImprtntYrsNmbrE.Click
        NmrFileLookUpNmbr = ImprtntYrsNmbrE.Text
        GetImprtntYrsNmbrFile()
    End Sub
    Public Sub GetImprtntYrsNmbrFile()
        ' The base is reset before the name is appended, because the name is built with &= onto
        ' its current value.
        Print_DRADEREX_Nmbrs.ResetFileAssmbleBase()
        ' Numbers 1 to 9 get a leading zero: "7" gives CHALDEAN\CHALDN07.DAT, while "11" gives
        ' CHALDEAN\CHALDN11.DAT.
        Select Case NmrFileLookUpNmbr 'Check for Zero Key
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9
                DRADEREX_NmrMain.NmrFileLookUpNme &= "CHALDEAN\" & "CHALDN0" & NmrFileLookUpNmbr & ".DAT" 'Add required file 
            Case Else
                DRADEREX_NmrMain.NmrFileLookUpNme &= "CHALDEAN\" & "CHALDN" & NmrFileLookUpNmbr & ".DAT" 'Add required file 
        End Select
        Print_DRADEREX_Nmbrs.ReInitFileLookUp()
    End Sub
    Function ResrnkSnglDigit()
        ' Values below 10 come back unchanged. Only 10 and above go through CHPSIZR, with CNVRTY
        ' set to 1 first.
        If Print_DRADEREX_Nmbrs.NMBRIN < 10 Then
            Return Print_DRADEREX_Nmbrs.NMBRIN
        End If
        Print_DRADEREX_Nmbrs.CNVRTY = 1
        Print_DRADEREX_Nmbrs.CHPSIZR()
        Return Print_DRADEREX_Nmbrs.NMBRIN
    End Function
    Function AgeLrgst()
        ' Whichever age is smaller is put first. For example, with ImprtntYr1 40, ImprtntYr2 45
        ' and number 7, 47 is greater than 38, so the text is "38 and 47". With 20 and 50 it is
        ' "27 and 43".
        If DRADEREX_NmrMain.ImprtntYr1 + Print_DRADEREX_Nmbrs.NMBRIN > DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN Then
            AgesBtnText = (DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN).ToString & " and " & (DRADEREX_NmrMain.ImprtntYr1 + Print_DRADEREX_Nmbrs.NMBRIN).ToString
        Else
            AgesBtnText = (DRADEREX_NmrMain.ImprtntYr1 + Print_DRADEREX_Nmbrs.NMBRIN).ToString & " and " & (DRADEREX_NmrMain.ImprtntYr2 - Print_DRADEREX_Nmbrs.NMBRIN).ToString
        End If
        Return AgesBtnText
    End Function
    Private Sub CloseYrsBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseYrsBtn.Click
        DRADEREXImprtntYrSelect.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The title bar's close box brings the selection window back too.
    ''' </summary>
    Private Sub DRADEREX_ImprtntNmrYrs_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        DRADEREXImprtntYrSelect.Show()
    End Sub
    Private Sub DRADEREX_ImprtntNmrYrs_Load(ByVal sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The selection window is hidden here and shown again by both close handlers.
        DRADEREX_NmrChoice.Close()
        DRADEREXImprtntYrSelect.Hide()
        NmeLabel.Text = DRADEREX_NmrMain.IntrpName1
        SetBtnAYrs() 'Set The Ages Button to ImprtntYrsBtn1 
        SetBtnBYrs()
        SetBtnCYrs()
    End Sub

End Class
