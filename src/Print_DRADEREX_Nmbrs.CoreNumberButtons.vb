' Handles the clicks of a form's numerology buttons. Each name button only shows a MsgBox
' addressed with FRSTNME, and each number button loads interpretation text for one number. Number
' handlers set IntrpWhat and IntrpWindow.WhichIntrp to "BaseNmr", then take one of two paths: past
' life, personality key and foundation call IntrpWindow.GetIntrpWhat and pass WriteDRADEREXNmrData
' to DRADEREX_NmrChoice.DoFileOrScreen, while the rest call ResetFileAssmbleBase, append a
' relative .DAT name to NmrFileLookUpNme and call ReInitFileLookUp. Values of 10 or more go
' through NMBRIN to ReduceOver33 or RESHRNK, and several handlers write the reduced value back
' into the shared number fields, so RealizatnNmbr_Click depends on which handlers ran before it.
Option Explicit On
Imports System.Drawing.Printing
Imports System.ComponentModel
Partial Public Class Print_DRADEREX_Nmbrs
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class attach to these controls, for
    ''' example HabtChallngeNmbr_Click and PrsnlKeyNmbr_Click below.
    ''' </summary>
    Protected WithEvents HabtChallngeNmbr As System.Windows.Forms.Button
    Protected WithEvents MentalPlneNmbr As System.Windows.Forms.Button
    Protected WithEvents IntuitnNmbr As System.Windows.Forms.Button
    Protected WithEvents KarmcAccumultnNmbr As System.Windows.Forms.Button
    Protected Friend WithEvents OnThisDate As System.Windows.Forms.TextBox
   Protected WithEvents NickNmeBtn As System.Windows.Forms.Button
   Protected Friend WithEvents PrsnlKeyNmbr As System.Windows.Forms.Button
   Protected WithEvents Prnt_DRADEREX_NmbrsChoices As System.Windows.Forms.Button

#Region "1.01 Personality Number"
   ''' <summary>
   ''' Each name button handler in this class does nothing but show a MsgBox that begins with
   ''' FRSTNME; the loading of text is left to the matching ...Nmbr handler.
   ''' </summary>
   Public Sub PastLife_Click(Sender As Object, e As EventArgs) Handles PastLife.Click
      MsgBox(FRSTNME + ", your PAST LIFE number speaks to the influences and experiences you bring into this present life time.")
   End Sub

   ''' <summary>
   ''' IntrpWhat and WhichIntrp are both assigned before GetIntrpWhat runs on the same line, and the
   ''' text then leaves through DRADEREX_NmrChoice.DoFileOrScreen.
   ''' </summary>
   Public Sub PstLfeNmbr_Click(Sender As Object, e As EventArgs) Handles PstLfeNmbr.Click
      ' += appends the past life text to WriteDRADEREXNmrData, while the personality key and
      ' foundation handlers replace it with =.
      IntrpWhat = "PSTLFE" : IntrpWindow.WhichIntrp = "BaseNmr" : IntrpWindow.GetIntrpWhat() : WriteDRADEREXNmrData += PstLifeMsg : DRADEREX_NmrChoice.DoFileOrScreen()
   End Sub

   Public Sub Subconscious_Click(Sender As Object, e As EventArgs) Handles Subconscious.Click
      MsgBox(FRSTNME + ", your SUBCONSCIOUS SELF number speaks to the content of your underlying subconscious self that you bring with you into this present life time.")
   End Sub

   ''' <summary>
   ''' SUBCSELF is used as it stands, with no reduction: a value of 4 gives SUBCSELF\SUBSLF04.DAT.
   ''' Unlike the key and foundation handlers, this one never calls GetIntrpWhat or DoFileOrScreen.
   ''' </summary>
   Public Sub SubCnscuosNmbr_Click(Sender As Object, e As EventArgs) Handles SubCnscuosNmbr.Click
      IntrpWhat = "SUBCSELF" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase() : NmrFileLookUpNme &= "SUBCSELF\SUBSLF0" + SUBCSELF.ToString() + ".DAT" : ReInitFileLookUp()
   End Sub 'SubCnscuosNmbr_Click

   Public Sub PersonlKey_Click(Sender As Object, e As EventArgs) Handles PersonlKey.Click
      MsgBox(FRSTNME + ", your PERSONALITY KEY number represents the KEY to your PERSONALITY during this present life time.")
   End Sub 'Your Personality Key 

   ''' <summary>
   ''' The text taken is IntrpWindow.KyNmbrIntrp, read only after GetIntrpWhat has been called on
   ''' the same line.
   ''' </summary>
   Public Sub PrsnlKeyNmbr_Click(Sender As Object, e As EventArgs) Handles PrsnlKeyNmbr.Click
      IntrpWindow.WhichIntrp = "BaseNmr" : IntrpWhat = "KYNMBR" : IntrpWindow.GetIntrpWhat() : WriteDRADEREXNmrData = IntrpWindow.KyNmbrIntrp : DRADEREX_NmrChoice.DoFileOrScreen()
   End Sub 'NBR19

   Public Sub Foundatn_Click(Sender As Object, e As EventArgs) Handles Foundatn.Click
      ' Chr(13) puts a carriage return into the message, so the second sentence shows on its own
      ' line.
      MsgBox(FRSTNME + ", your FOUNDATION of CHARACTER number points to your BASIC FOUNDATION of CHARACTER during this present life time. " + Chr(13) + "This was especially true as you entered this present lifetime.")
   End Sub
   Public Sub FndtnNmbr_Click(Sender As Object, e As EventArgs) Handles FndtnNmbr.Click
      IntrpWindow.WhichIntrp = "BaseNmr" : IntrpWhat = "FONDATN" : IntrpWindow.GetIntrpWhat() : WriteDRADEREXNmrData = IntrpWindow.FondatnIntrp : DRADEREX_NmrChoice.DoFileOrScreen()
   End Sub

   Public Sub BirthPath_Click(Sender As Object, e As EventArgs) Handles BirthPath.Click
      MsgBox(FRSTNME + ", your BIRTH PATH number represents a more detialed description of you as you entered this present life time.")
   End Sub
   Public Sub BrthPthNmbr_Click(Sender As Object, e As EventArgs) Handles BrthPthNmbr.Click
      ' ResetFileAssmbleBase runs once, before any name is appended, because every branch below
      ' adds to NmrFileLookUpNme with &=.
      IntrpWhat = "BRTHPTH" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase()
      ' Any value below 10, including zero, goes straight into the name with a leading 0: 7 gives
      ' BRTHPATH\BRTHPA07.DAT.
      Select Case BRTHPTH1
         Case < 10 : NmrFileLookUpNme &= "BRTHPATH\BRTHPA0" + BRTHPTH1.ToString() + ".DAT" : ReInitFileLookUp()
         ' The reduced value is written back to BRTHPTH1, so a second click and
         ' RealizatnNmbr_Click both see the reduced number, not the original.
         Case > 9 : NMBRIN = BRTHPTH1 : ReduceOver33() : BRTHPTH1 = NMBRIN
            Select Case BRTHPTH1
               ' For 10, 11 and 22 two files are loaded in turn, the digit sum first and then the
               ' two-digit number: 11 gives BRTHPA02.DAT, then BRTHPA11.DAT. ReInitFileLookUp is
               ' called once for each appended name.
               Case 10 : NmrFileLookUpNme &= "BRTHPATH/BRTHPA01.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "BRTHPATH/BRTHPA10.DAT" : ReInitFileLookUp()
               Case 11 : NmrFileLookUpNme &= "BRTHPATH\BRTHPA02.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "BRTHPATH\BRTHPA11.DAT" : ReInitFileLookUp()
               Case 22 : NmrFileLookUpNme &= "BRTHPATH\BRTHPA04.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "BRTHPATH\BRTHPA22.DAT" : ReInitFileLookUp()
               ' Any other reduced value is passed again through RESHRNK, and NMBRIN, not
               ' BRTHPTH1, supplies the digit after the leading 0.
               Case Else : NMBRIN = BRTHPTH1 : RESHRNK() : NmrFileLookUpNme &= "BRTHPATH\BRTHPA0" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select : End Select
      ' Every birth path click also loads the day-of-birth text, after the birth path files. The
      ' birth day is the one SeparateDate sets in DRADEREX_NmrMain.
      Dim DAY1 As Integer = DRADEREX_NmrMain.DAY1
      ' SetNmrFileLookUpBase is called inside each branch before appending. A day of 5 gives
      ' DYOFBRTH\DYOBTH05.DAT, and NMBRIN is then set to 5 for DAYofBRTHSUM.
      Select Case DAY1
         Case < 10 : SetNmrFileLookUpBase() : NmrFileLookUpNme &= "DYOFBRTH\DYOBTH0" + DAY1.ToString() + ".DAT" : ReInitFileLookUp() : NMBRIN = DAY1 : DAYofBRTHSUM()
         ' For days of 10 or more the name uses DAY1 with no leading 0, so 23 gives DYOBTH23.DAT.
         ' RESHRNK runs first, so DAYofBRTHSUM receives NMBRIN as RESHRNK left it.
         Case > 9 : NMBRIN = DAY1 : RESHRNK() : SetNmrFileLookUpBase() : NmrFileLookUpNme &= "DYOFBRTH\DYOBTH" + DAY1.ToString() + ".DAT" : ReInitFileLookUp() : DAYofBRTHSUM()
      End Select
   End Sub 'BrthPthNmbr_Click
#Region "DAY of BIRTH BS"

#End Region 'DayofBrth 
   Private Sub Destny_Click(sender As System.Object, e As System.EventArgs) Handles Destny.Click
      MsgBox(FRSTNME + ", your DESTINY number represents the description of your MISSION/PURPOSE and what you have been born to accomplish during this present life time.")
   End Sub
   Public Sub DestnyNmbr_Click(Sender As Object, e As EventArgs) Handles DestnyNmbr.Click
      IntrpWhat = "DESTINY" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase()
      ' Same scheme as the birth path: below 10 one file, otherwise reduce, write back to DESTINY,
      ' and load the digit sum plus the two-digit file for 10, 11 and 22.
      Select Case DESTINY
         Case < 10 : NmrFileLookUpNme &= "DESTINY\DESTNY0" + DESTINY.ToString() + ".DAT" : ReInitFileLookUp()
         Case > 9 : NMBRIN = DESTINY : ReduceOver33() : DESTINY = NMBRIN
            Select Case DESTINY
               Case 10 : NmrFileLookUpNme &= "DESTINY\DESTNY01.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "DESTINY\DESTNY10.DAT" : ReInitFileLookUp()
               Case 11 : NmrFileLookUpNme &= "DESTINY\DESTNY02.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "DESTINY\DESTNY11.DAT" : ReInitFileLookUp()
               ' Destiny alone also treats 16 as special: it loads DESTNY07.DAT, then DESTNY16.DAT
               ' built from DESTINY.
               Case 16 : NmrFileLookUpNme &= "DESTINY\DESTNY07.DAT" : ReInitFileLookUp()
                  NmrFileLookUpNme &= "DESTINY\DESTNY" + DESTINY.ToString() + ".DAT" : ReInitFileLookUp()
               Case 22 : NmrFileLookUpNme &= "DESTINY\DESTNY04.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "DESTINY\DESTNY22.DAT" : ReInitFileLookUp()
               Case Else : NMBRIN = DESTINY : RESHRNK() : NmrFileLookUpNme &= "DESTINY\DESTNY0" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select
      End Select
   End Sub 'DestnyNmbr_Click
#End Region 'DESTINY Area

   Private Sub HeartDesire_Click(sender As System.Object, e As System.EventArgs) Handles HeartDesire.Click
      MsgBox(FRSTNME + ", your HEART's DESIRE number represents YOUR VALUES and HOW YOU SET YOUR PRIORITIES during this present life time.")
   End Sub
   Public Sub HrtDesreNmbr_Click(Sender As Object, e As EventArgs) Handles HrtDesreNmbr.Click
      IntrpWhat = "HARTDESR" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase()
      ' Same pattern again, with the reduced value written back to HRTDSR1.
      Select Case HRTDSR1
         Case < 10 : NmrFileLookUpNme &= "HARTDESR\HRTDSR0" + HRTDSR1.ToString() + ".DAT" : ReInitFileLookUp()
         Case > 9 : NMBRIN = HRTDSR1 : ReduceOver33() : HRTDSR1 = NMBRIN
            Select Case HRTDSR1
               Case 10 : NmrFileLookUpNme &= "HARTDESR\HRTDSR01.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "HARTDESR\HRTDSR10.DAT" : ReInitFileLookUp()
               Case 11 : NmrFileLookUpNme &= "HARTDESR\HRTDSR02.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "HARTDESR\HRTDSR11.DAT" : ReInitFileLookUp()
               Case 22 : NmrFileLookUpNme &= "HARTDESR\HRTDSR04.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "HARTDESR\HRTDSR22.DAT" : ReInitFileLookUp()
               Case Else : NMBRIN = HRTDSR1 : RESHRNK() : NmrFileLookUpNme &= "HARTDESR\HRTDSR0" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select
      End Select
   End Sub 'HrtDesreNmbr_Click

   Private Sub Persnlty_Click(sender As System.Object, e As System.EventArgs) Handles Persnlty.Click
      MsgBox(FRSTNME + ", your PERSONALITY number speaks to HOW YOU APPEAR TO OTHERS/HOW OTHERS TEND to VIEW YOU during this present life time.")
   End Sub
   Public Sub PersnltyNmbr_Click(Sender As Object, e As EventArgs) Handles PersnltyNmbr.Click
      IntrpWhat = "PERSNLTY" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase()
      ' The personality number follows the birth path pattern, writing the reduced value back to
      ' PRSNLTY1.
      Select Case PRSNLTY1
         Case < 10 : NmrFileLookUpNme &= "PERSNLTY\PRSNLT0" + PRSNLTY1.ToString() + ".DAT" : ReInitFileLookUp()
         Case > 9 : NMBRIN = PRSNLTY1 : ReduceOver33() : PRSNLTY1 = NMBRIN
            Select Case PRSNLTY1
               Case 10 : NmrFileLookUpNme &= "PERSNLTY\PRSNLT01.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "PERSNLTY\PRSNLT10.DAT" : ReInitFileLookUp()
               Case 11 : NmrFileLookUpNme &= "PERSNLTY\PRSNLT02.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "PERSNLTY\PRSNLT11.DAT" : ReInitFileLookUp()
               Case 22 : NmrFileLookUpNme &= "PERSNLTY\PRSNLT04.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "PERSNLTY\PRSNLT22.DAT" : ReInitFileLookUp()
               Case Else : NMBRIN = PRSNLTY1 : RESHRNK() : NmrFileLookUpNme &= "PERSNLTY\PRSNLT0" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select
      End Select
   End Sub 'PersnltyNmbr_Click

   Private Sub Realizatn_Click(sender As System.Object, e As System.EventArgs) Handles Realizatn.Click
      MsgBox(FRSTNME + ", your REALIZATION of GOALS number speaks to WHAT WILL BE YOUR MOST LIKELY ACCOMPLISHMENT/S during this present life time.")
   End Sub
   Public Sub RealizatnNmbr_Click(Sender As Object, e As EventArgs) Handles RealizatnNmbr.Click
      IntrpWhat = "REALIZE" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase()
      ' The sum is shown on the button and then read back from its text with CInt into REALIZE
      ' before REALZE runs. With destiny 3 and birth path 5 this gives 8.
      RealizeNmbr = DESTINY + BRTHPTH1 : RealizatnNmbr.Text = RealizeNmbr.ToString()
      REALIZE = CInt(RealizatnNmbr.Text) : REALZE()
      ' The file is picked from the pair of numbers: destiny 3 with birth path 5 gives
      ' REALIZE\RLZ3_5.DAT. A master 11 maps to 2 and 22 maps to 4 on either side of the
      ' underscore.
      Select Case DESTINY
         Case < 10 : Select Case BRTHPTH1
               Case < 10 : NmrFileLookUpNme &= "REALIZE\RLZ" + DESTINY.ToString() + "_" + BRTHPTH1.ToString() + ".DAT" : ReInitFileLookUp()
               Case > 9 : NMBRIN = BRTHPTH1 : ReduceOver33()
                  Select Case NMBRIN
                     Case 11 : NmrFileLookUpNme &= "REALIZE\RLZ" + DESTINY.ToString() + "_2.DAT" : ReInitFileLookUp()
                     Case 22 : NmrFileLookUpNme &= "REALIZE\RLZ" + DESTINY.ToString() + "_4.DAT" : ReInitFileLookUp()
                     ' NMBRIN is reset to the unreduced BRTHPTH1 here, so RESHRNK starts again
                     ' from the stored value, not from what ReduceOver33 returned.
                     Case Else : NMBRIN = BRTHPTH1 : RESHRNK() : NmrFileLookUpNme &= "REALIZE\RLZ" + DESTINY.ToString() + "_" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
                  End Select
            End Select
         ' Destiny 11 uses the prefix RLZ2_; a birth path of 10, or any other value of 12 or more
         ' except 22, falls to the last case and goes through RESHRNK.
         Case 11 : Select Case BRTHPTH1
               Case < 10 : NmrFileLookUpNme &= "REALIZE\RLZ2_" + BRTHPTH1.ToString() + ".DAT" : ReInitFileLookUp()
               Case 11 : NmrFileLookUpNme &= "REALIZE\RLZ2_2.DAT" : ReInitFileLookUp()
               Case 22 : NmrFileLookUpNme &= "REALIZE\RLZ2_4.DAT" : ReInitFileLookUp()
               Case Else : NMBRIN = BRTHPTH1 : RESHRNK() : NmrFileLookUpNme &= "REALIZE\RLZ2_" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select
         Case 22 : Select Case BRTHPTH1
               Case < 10 : NmrFileLookUpNme &= "REALIZE\RLZ4_" + BRTHPTH1.ToString() + ".DAT" : ReInitFileLookUp()
               Case 11 : NmrFileLookUpNme &= "REALIZE\RLZ4_2.DAT" : ReInitFileLookUp()
               Case 22 : NmrFileLookUpNme &= "REALIZE\RLZ4_4.DAT" : ReInitFileLookUp()
               Case Else : NMBRIN = BRTHPTH1 : RESHRNK() : NmrFileLookUpNme &= "REALIZE\RLZ4_" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select
         ' Any other destiny, such as 10 or 13, builds the name in two steps: first RLZ plus the
         ' shrunken destiny, then an underscore, the shrunken birth path and .DAT.
         ' ReInitFileLookUp is called only once, after the name is complete.
         Case Else : NMBRIN = DESTINY : RESHRNK() : NmrFileLookUpNme &= "REALIZE\RLZ" + NMBRIN.ToString() : NMBRIN = BRTHPTH1 : RESHRNK() : NmrFileLookUpNme = NmrFileLookUpNme + "_" & NMBRIN.ToString & ".DAT" : ReInitFileLookUp()
      End Select
   End Sub

   Private Sub HabtChallnge_Click(sender As System.Object, e As System.EventArgs) Handles HabtChallnge.Click
      MsgBox(FRSTNME + ", your HABIT CHALLENGE number speaks to AN AREA of YOUR PERSONALITY YOU MAY WISH to IMPROVE as you walk through this present life time.")
   End Sub
   Public Sub HabtChallngeNmbr_Click(Sender As Object, e As EventArgs) Handles HabtChallngeNmbr.Click
      IntrpWhat = "HBTCHLNG" : IntrpWindow.WhichIntrp = "BaseNmr" : ResetFileAssmbleBase()
      Select Case HABCHALL
         Case < 10 : NmrFileLookUpNme &= "HBTCHLNG\HBTCHL0" + HABCHALL.ToString() + ".DAT" : ReInitFileLookUp()
         Case > 9 : NMBRIN = HABCHALL : ReduceOver33() : HABCHALL = NMBRIN
            ' Only 10 gets the two-file treatment here; 11 and 22 are not special cases and go
            ' through RESHRNK in the last case.
            Select Case HABCHALL
               Case 10 : NmrFileLookUpNme &= "HBTCHLNG\HBTCHL01.DAT" : ReInitFileLookUp() : NmrFileLookUpNme &= "HBTCHLNG\HBTCHL10.DAT" : ReInitFileLookUp()
               Case Else : NMBRIN = HABCHALL : RESHRNK() : NmrFileLookUpNme &= "HBTCHLNG\HBTCHL0" + NMBRIN.ToString() + ".DAT" : ReInitFileLookUp()
            End Select
      End Select
   End Sub

   Private Sub PhysicalPlne_Click(sender As System.Object, e As System.EventArgs) Handles PhysicalPlne.Click
      MsgBox(FRSTNME + ", your PHYSICAL PLANE number speaks to THE MANNER THAT YOU OPERATE WITHIN YOUR PERSONAL PHYSICAL ENVIRIONMENT as you walk through this present life time.")
   End Sub
   ''' <summary>
   ''' The value is put after a leading 0 as it stands: PHYSICAL 7 gives PHYSICAL\PHYSCL07.DAT.
   ''' </summary>
   Public Sub PhysicalPlneNmbr_Click(Sender As Object, e As EventArgs) Handles PhysicalPlneNmbr.Click
      ' This is the only handler here that empties NmrIntrpStrngAssmble and DRADEREXNmrFileData
      ' before loading. The physical value is used unreduced, like the subconscious one.
      IntrpWhat = "PHYSICAL" : IntrpWindow.WhichIntrp = "BaseNmr" : NmrIntrpStrngAssmble = "" : DRADEREXNmrFileData = "" : ResetFileAssmbleBase() : NmrFileLookUpNme &= "PHYSICAL\PHYSCL0" + PHYSICAL.ToString() + ".DAT" : ReInitFileLookUp()
   End Sub ' PhysicalPlneNmbr_Click
End Class
