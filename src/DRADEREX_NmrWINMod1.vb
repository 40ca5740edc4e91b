''' <summary>
''' Holds program-wide fields that any code in the project can reach by plain name, while the Dim
''' fields stay private to this module. A class that declares a member with the same name, as
''' DRADEREX_NmrMain2 does for UserName, AGE and others, hides the module field inside that class.
''' </summary>
Module DRADEREX_NmrWINMod1
    Public IntrpDate1 As New DateTimePicker()
    Public MONTHA, DAYA, YEARA, BDate1, MONTHB, DAYB, YEARB As Long
    Public BrthDate1 As Date
    Public LIVEDAYS As Integer
    Public DIETDAYS As Integer
    Public MONTH1 As Integer
    Public DAY1 As Integer
    Public YEAR1 As Integer
    Public AGE As Integer
    Public I As Long
    Public TMONTHA As Integer
    Public TDAYA As Integer
    Public TYEARA As Integer
    Public BYDAY As Integer
    Dim MONTH2, DAY2, YEAR2, ONOFF1027, XPOSINCR As Long
    Public REDO As Integer
    Public RERUN As Integer
    Public RE_EAT, RE_EAT1, RE_EAT2, REINTRP, INDATE As Integer
    Public DIETFOOD, DIETFOOD2 As String
    Public SIGN, EATTME, AVOIDS, EMPHESIS As String
    Public UserName, TDAYDIET, DIETTYPE2, DIETTYPE, GETTDAYFOOD As String
    Dim FUNCTNNME As String
    Dim MONTHNM As String


    Public FOODS, FOODS2, PRNTTYPE As String

    Public BrthDatePicker1 As DateTime
    Private Value As Date

End Module
