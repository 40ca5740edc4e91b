' Declares the designer-side half of a Windows Forms form: a label and a button declared
' WithEvents so event handlers can attach through Handles clauses, plus many integer, string and
' decimal working fields. Fields marked Shared exist once for the whole application and keep their
' values across every instance of the form. The rest start fresh on each new form. Several arrays
' are sized from DRADEREX_NmrMain name strings when an instance is built, so those strings must be
' set before construction.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Print_DRADEREX_Nmbrs
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OnDateLabel As System.Windows.Forms.Label
    Friend WithEvents SolarIDButton As System.Windows.Forms.Button

    ''' <summary>
    ''' Shared fields like this are readable as Print_DRADEREX_Nmbrs.BRTHPTH without an instance and
    ''' are not reset when another form is created.
    ''' </summary>
    Public Shared BRTHPTH As Integer
    Public Shared DESTINY As Integer
    Public Shared EMOTNAL As Integer
    Public Shared FONDATN As Integer
    Public Shared HABCHALL As Integer
    Public Shared HRTDSR1 As Integer
    Public Shared INTUITVE As Integer
    Public Shared KYNMBR As Integer
    Public Shared KYNMBR1 As Integer
    Public Shared MENTAL As Integer
    Public Shared KRMCACCM As Integer
    Public Shared PRSNLTY1 As Integer
    Public Shared PSTLFE As Integer
    Public Shared PSTSUB1 As Integer
    Public Shared EO1STAGE As Integer
    Public Shared EO2NDAGE As Integer
    Public Shared EO3RDAGE As Integer
    Public Shared BE4THAGE As Integer
    Public Shared PHYSICAL As Integer
    Public Shared REALIZE As Integer
    Public Shared RealizeNmbr As Integer
    Public Shared SUBCSELF As Integer
    Public Shared PINONE As Integer
    Public Shared PINONE1 As Integer
    Public Shared PINTWO As Integer
    Public Shared PINTWO1 As Integer
    Public Shared PINTHRE As Integer
    Public Shared PIN31 As Integer
    Public Shared PINFOUR As Integer
    Public Shared PINFOUR1 As Integer
    Public Shared CHALONE As Integer
    Public Shared CHALTWO As Integer
    Public Shared CHALTHR As Integer
    Public Shared CHALFOUR As Integer
    ''' <summary>
    ''' Instance fields from here on start at zero on every new form.
    ''' </summary>
    Public BLANKS As Integer
    Public COUNTY As Integer
    Public COUNTW As Integer
    Public FRSTNMESUM As Integer
    Public SCNDNMESUM As Integer
    Public THRDNMESUM As Integer
    Public FRTHNMESUM As Integer
    Public FFTHNMESUM As Integer
    Public DAYPTH As Integer
    Public DAYPTH2 As Integer
    Public ONES As Integer
    Public TWOS As Integer
    Public THREES As Integer
    Public FOURS As Integer
    Public FIVES As Integer
    Public SIXES As Integer
    Public SEVNS As Integer
    Public EIGHTS As Integer
    Public NINES As Integer
    Public NXTCHP As Integer
    Public L1 As Integer
    Public M1 As Integer
    Public MNTHPTH As Integer
    Public MNTHPTH2 As Integer
    Public SHRUNKNMB As Integer
    Public YR8 As Integer
    Public YR12 As Integer
    Public Shared BRTHPTHCHP As Integer
    Public Shared FrstNmeLngth As Integer
    Public Shared P1 As Integer
    Public Shared P1A As Integer
    Public Shared TOTLP1 As Integer
    Public Shared YRPTH As Integer
    Public Shared YRPTH2 As Integer

    Public Shared DAYBRTHSumStrng As String
    Public Shared KARMC As String
    Public Shared NmeCycleSumYMDsMnths As Decimal

    Public KRMCYN As Integer
    Public NowAge As Integer
    Public ABSSub1 As Integer
    Public ABSSub2 As Integer
    Public CHPCNTR As Integer
    Public CHPNMBR As Integer
    Public CHPNMBR2 As Integer
    Public CNVRTY As Integer
    Public NMBRIN As Integer
    Public MNTHCHP As Integer
    Public DAYCHP As Integer
    Public YEARCHP As Integer

    ''' <summary>
    ''' Sized when the field initializers run, before InitializeComponent. A VB bound n gives n+1
    ''' slots, so a 12-character FULLNME yields indices 0 to 12. An empty or Nothing FULLNME yields
    ''' one slot, because Len returns 0.
    ''' </summary>
    Public A1(Len(DRADEREX_NmrMain.FULLNME)) As Integer
    Public E1(Len(DRADEREX_NmrMain.FULLNME)) As Integer
    Public E1a As Integer
    Public FRSTKRMNMBR(Len(DRADEREX_NmrMain.FRSTNME)) As Integer
    ''' <summary>
    ''' The bound is whatever Shared TOTLP1 holds when the form is built, so a value of 0 gives a
    ''' single slot. Later changes to TOTLP1 do not resize this array.
    ''' </summary>
    Public PASTLFE(TOTLP1) As Integer

    Public I1 As Integer

    ''' <summary>
    ''' One slot longer than E1 and ALtr1, so 12 characters give indices 0 to 13.
    ''' </summary>
    Public ELtr1(Len(DRADEREX_NmrMain.FULLNME) + 1) As String
    Public ALtr1(Len(DRADEREX_NmrMain.FULLNME)) As String
    Public MONTHStr As String
    Public DAYStr As String
    Public YEARStr As String
    Public KRMCNMBRS As String

    Public SUBNAME As String
    Public SCNDNME As String
    Public THRDNME As String
    Public FRTHNME As String
    Public FFTHNME As String

    Public LIFEAGEONE As String
    Public LIFEAGETWO As String
    Public LIFEAGETHRE As String
    Public LIFEAGEFOUR As String

    Public CHPNMBRStr As String
    Public IntrpWhat As String
    Public Shared PstLifeRun As Integer
    Public PstLifeMsg As String
    Public TRCKSTRNG As String
    Public Shared ELtr1B As String
    Private FRSTLTR = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer added no container-owned parts. A false
        ' disposing value, as in finalizer-time calls, skips touching other managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, after the components, so the base form releases its handle and
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
