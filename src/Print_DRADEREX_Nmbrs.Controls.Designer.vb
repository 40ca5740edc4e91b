Partial Class Print_DRADEREX_Nmbrs
    Inherits System.Windows.Forms.Form

    Protected WithEvents Foundatn As System.Windows.Forms.Button
    Protected WithEvents Prnt_DRADEREX_NmbrsClose As System.Windows.Forms.Button
    Public WithEvents LblUserInfo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_WebMain As System.Windows.Forms.Button
    Protected WithEvents Subconscious As System.Windows.Forms.Button
    Protected WithEvents PersonlKey As System.Windows.Forms.Button
    Protected WithEvents BirthPath As System.Windows.Forms.Button
    Protected WithEvents Destny As System.Windows.Forms.Button
    Protected WithEvents HeartDesire As System.Windows.Forms.Button
    Protected WithEvents Persnlty As System.Windows.Forms.Button
    Protected WithEvents Realizatn As System.Windows.Forms.Button
    Protected WithEvents HabtChallnge As System.Windows.Forms.Button
    Protected WithEvents PhysicalPlne As System.Windows.Forms.Button
    Protected WithEvents MentalPlne As System.Windows.Forms.Button
    Protected WithEvents EmotnlPlne As System.Windows.Forms.Button
    Protected WithEvents Intuitn As System.Windows.Forms.Button
    Protected WithEvents KarmicLessns As System.Windows.Forms.Button
    Protected WithEvents KarmcAccumultn As System.Windows.Forms.Button
    Protected WithEvents Pinncles As System.Windows.Forms.Button
    Protected WithEvents Challnge As System.Windows.Forms.Button
    Protected WithEvents TransitnAges As System.Windows.Forms.Button
    Friend WithEvents ChalTwoNmbr As System.Windows.Forms.Button
    Friend WithEvents UserNameOut As System.Windows.Forms.Label
    Protected WithEvents DOB1Date As System.Windows.Forms.Label
    Protected WithEvents DOB1_Label As System.Windows.Forms.Label
    Protected WithEvents PinOneNmbr As System.Windows.Forms.Button
    Protected Friend WithEvents PrintAgeLabel2 As System.Windows.Forms.Label
    Protected WithEvents PrintAgeLabel As System.Windows.Forms.Label
    Protected WithEvents UserNameOut2 As System.Windows.Forms.TextBox
    Protected WithEvents PinTwoNmbr As System.Windows.Forms.Button
    Protected WithEvents PinThrNmbr As System.Windows.Forms.Button
    Protected WithEvents ChalOneNmbr As System.Windows.Forms.Button
    Protected WithEvents ChalThrNmbr As System.Windows.Forms.Button
    Protected WithEvents ChalFourNmbr As System.Windows.Forms.Button
    Protected WithEvents LifeAge1 As System.Windows.Forms.Label
    Protected WithEvents LifeAge2 As System.Windows.Forms.Label
    Protected WithEvents LifeAge3 As System.Windows.Forms.Label
    Protected WithEvents LifeAge4 As System.Windows.Forms.Label
    Protected WithEvents PastLife As System.Windows.Forms.Button
    Protected WithEvents PinFourNmbr As System.Windows.Forms.Button
    Protected WithEvents PstLfeNmbr As System.Windows.Forms.Button
    Protected WithEvents SubCnscuosNmbr As System.Windows.Forms.Button
    Protected WithEvents FndtnNmbr As System.Windows.Forms.Button
    Protected WithEvents BrthPthNmbr As System.Windows.Forms.Button
    Protected WithEvents DestnyNmbr As System.Windows.Forms.Button
    Protected WithEvents HrtDesreNmbr As System.Windows.Forms.Button
    Protected WithEvents RealizatnNmbr As System.Windows.Forms.Button
    Protected WithEvents PhysicalPlneNmbr As System.Windows.Forms.Button
    Protected WithEvents EmotnlPlneNmbr As System.Windows.Forms.Button
    Protected WithEvents KarmicLessnsNmbrs As System.Windows.Forms.Button
    Protected WithEvents PersnltyNmbr As System.Windows.Forms.Button
End Class
