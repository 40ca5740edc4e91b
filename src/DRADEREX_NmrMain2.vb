''' <summary>
''' Serves as a COM-visible start form: Start leads into chart entry, Info shows two notices and
''' Quit closes the form. Start calls DRADEREX_NmrWINMain, which resets a set of counters and text
''' through ZEROBASEVARS, shows DRADEREX_NmrEntr and then closes this form. Values that must outlive
''' the form, such as UserName and Re_Entr, are kept in Shared fields. Several fields here share
''' names with fields of DRADEREX_NmrWINMod1, and inside this class the class fields win.
''' </summary>
<ComClass()> _
Public Class DRADEREX_NmrMain2

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        ' InitializeComponent must run after the base constructor so the designer controls, and
        ' the Handles bindings on them, exist before any event fires.
        MyBase.New()
        InitializeComponent()


    End Sub

    ''' <summary>
    ''' Shared fields hold one value for the whole program and keep it after this form closes and a
    ''' new instance is made.
    ''' </summary>
    Public Shared UserName As String
    Public Shared LIVEDAYS As Integer

    Public Shared DAYA As Integer
    Public Shared MONTHA As Integer
    Public Shared MNTHPTH As Integer
    Public Shared DAYPTH As Integer
    Public Shared YEARA As Integer
    Public Shared YRPTH As Integer
    Public Shared RE_EAT As Integer
    ''' <summary>
    ''' Re_Entr picks the branch taken in DRADEREX_NmrStart_Click and is set back to 0 by
    ''' ZEROBASEVARS.
    ''' </summary>
    Public Shared Re_Entr As Integer
    Public Shared IntrpName As String
    Public Shared UserNameInput As String
    Public FRSTLTR As Double = 1
    ''' <summary>
    ''' With no As clause these fields are typed Object, so each starts as a boxed Integer 0.
    ''' </summary>
    Public KYNMBR = 0
    Public NMENMBR = 0
    Public FONDATN = 0
    Public ADDAYSA = 0
    Public HRTDSR1 = 0
    Public PRSNLTY1 = 0
    Public FRSTNMESUM = 0
    Public SCNDNMESUM = 0
    ''' <summary>
    ''' Dim at class level makes these three fields Private, unlike the Public ones above.
    ''' </summary>
    Dim THRDNMESUM = 0
    Dim FRTHNMESUM = 0
    Dim FFTHNMESUM = 0

    Public FULLNME As String
    Public FRSTNME As String
    Public SCNDNME As String
    Public THRDNME As String
    Public FRTHNME As String
    Public FFTHNME As String
    Public SUBNAME As String
    Public MONTH1 As Integer
    Public DAY1 As Integer
    Public YEAR1 As Integer

    ''' <summary>
    ''' A single As clause after a comma list types every name in the list, so all four of these are
    ''' Long.
    ''' </summary>
    Dim BDate1, MONTHB, DAYB, YEARB As Long
    Dim I, YPOS, XPOS, BGNPNT1, ENDPNT1, BGNPNT2, ENDPNT2, NUMBER, LNGLNE, AGE, ADDAYS1, ADDAYS2, LIVEYEAR, YRNMBR As Long
    Dim LEAPYEAR1, X2, LEAPDATE, LEAPYEAR, I2, LASTLPYR, FRSTLEAPYR, MNTHNMBR, YRINCR, YPOSINCR, STEPSTOP As Long
    Dim MONTHEND, Y2, ONOFFW, ONOFFP, ONOFFC, X, Y, YBACK, XW, XWBEGN, XWEND, MNTHNM As Long
    Dim MONTHNM As String
    Dim MONTH2, DAY2, YEAR2 As Long
    Dim ONOFF1027, XPOSINCR, REENTRNMBR, OKNMBR, ONOFF1023 As Long
    Dim ONOFF1029, ONOFF1030, ONOFF1022, ONOFF1026, ONOFFN, ONOFFY, BRTHPTH As Long
    Dim INDATEA, INDATEB, INCOUNT, INP, CHSETYPE, RETYPE, INTRPMNTH1 As Long
    Public PERSMNTH, PERSDAY, ONOFFSPCE, ONOFF301 As Long
    Dim TMONTHA, TYEARA, BYDAY, REDO, RERUN As Long
    Dim ONOFF1031, REINTRP, INDATE As Long
    Dim DATA2, NAME1, CONTINON, DATA1, LEAPYRYN, RENAME, DATEIN, DATETYPE As String
    Dim INFOIN, DATEINTRP1, INNAME, NMEOK, INLTTR As String
    ''' <summary>
    ''' DAYPICK(1) gives an array of two elements, at indexes 0 and 1.
    ''' </summary>
    Dim DAYPICK(1) As Long

    ''' <summary>
    ''' Re_Entr 1 closes DRADEREX_NmrEntr before chart entry opens again. Any value other than 0 or 1
    ''' leaves this button doing nothing.
    ''' </summary>
    Public Sub DRADEREX_NmrStart_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_NmrStart.Click
        Select Case Re_Entr
            Case 0
                DRADEREX_NmrWINMain()
            Case 1
                ' Closing disposes the entry form, so the Show in DRADEREX_NmrWINMain gets a new
                ' default instance instead of the closed one.
                DRADEREX_NmrEntr.Close()
                DRADEREX_NmrWINMain()
        End Select
    End Sub

    Public Sub DRADEREX_NmrInfo_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_NmrInfo.Click

        MsgBox("This program works in three parts: " & vbCr &
                  "1) One page produces your basic numrology chart with a couple simpler interpretations." & vbCr &
                  "2) One page produces a number for each of the month, day and year. Clicking on a resulting number produces an interpretation for the period." & vbCr &
                 "3) Another page produces the proper letter of influence for each of the month, day and year. Click a letter to see how the letter influences you/your life for each day, month and/or year." & vbCr &
                 "4) Another page will point to more important specific years of various age ranges throughout your life for which an interpretation can be produced. " & vbCr &
                  "This program is accurate from Jan. 01, 1753 to Dec. 31, 3510 AD." & vbCr &
                  "Learn more at http://www.stellarinsight.example")

        ' This box appears only after the first is dismissed. UserName is joined with no
        ' separator, and a Nothing value adds empty text.
        MsgBox(UserName & "You can purchase a copy of the full version of this program to run on a Microsoft Windows system compatable computer/laptop." & ControlChars.Cr &
                  "This program is also being programmed to run on Apple and Android systems!" & vbCr &
                  "The price for business use will vary depending upon the extent/purpose of use!" & vbCr &
              "Find more information on ordering one or more copies of this program or other services of Stellar Insight Studio at http://www.stellarinsight.example ." & vbCr &
                  "Please include the full Birthname, as it appears on the birth certificate, and the birthdate of each individual to be included in the program." & vbCr &
                  "Include your email address for quick delivery directly to your inbox.")
    End Sub

    Public Sub DRADEREX_NmrQuit_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_NmrQuit.Click
        Me.Close()
    End Sub

    Public Sub DRADEREX_NmrWINMain()
        ' The reset runs before DRADEREX_NmrEntr is shown, so DIETDAYS, FOODS, FOODS2 and Re_Entr
        ' are already cleared when the entry form loads.
        ZEROBASEVARS()
        DRADEREX_NmrEntr.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Inside this class, AGE and MONTHNM mean the class fields, which hide the module fields of
    ''' the same name. DIETDAYS, FOODS and FOODS2 exist only in DRADEREX_NmrWINMod1, so those resets
    ''' reach the module.
    ''' </summary>
    Public Sub ZEROBASEVARS()
        AGE = 0
        ADDAYSA = 0
        ADDAYS1 = 0
        ADDAYS2 = 0
        DIETDAYS = 0
        LIVEYEAR = 0
        MNTHNMBR = 0
        ' With Re_Entr at 0 the next Start click takes the Case 0 path and does not close
        ' DRADEREX_NmrEntr first.
        Re_Entr = 0

        MONTHNM = ""
        FOODS = ""
        FOODS2 = ""
    End Sub

    Public Sub ZEROEATVARS()
    End Sub

    Private Sub DRADEREX_NmrMain2_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub DRADEREX_From_Click(sender As Object, e As EventArgs) Handles DRADEREX_From.Click

    End Sub
End Class
