Partial Class Print_DRADEREX_Nmbrs
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_DRADEREX_Nmbrs))
        Me.Foundatn = New System.Windows.Forms.Button()
        Me.Prnt_DRADEREX_NmbrsClose = New System.Windows.Forms.Button()
        Me.LblUserInfo = New System.Windows.Forms.Label()
        Me.PersonlKey = New System.Windows.Forms.Button()
        Me.PastLife = New System.Windows.Forms.Button()
        Me.Subconscious = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DRADEREX_WebMain = New System.Windows.Forms.Button()
        Me.UserNameOut = New System.Windows.Forms.Label()
        Me.BirthPath = New System.Windows.Forms.Button()
        Me.Destny = New System.Windows.Forms.Button()
        Me.HeartDesire = New System.Windows.Forms.Button()
        Me.Persnlty = New System.Windows.Forms.Button()
        Me.Realizatn = New System.Windows.Forms.Button()
        Me.HabtChallnge = New System.Windows.Forms.Button()
        Me.PhysicalPlne = New System.Windows.Forms.Button()
        Me.MentalPlne = New System.Windows.Forms.Button()
        Me.EmotnlPlne = New System.Windows.Forms.Button()
        Me.Intuitn = New System.Windows.Forms.Button()
        Me.KarmicLessns = New System.Windows.Forms.Button()
        Me.KarmcAccumultn = New System.Windows.Forms.Button()
        Me.Pinncles = New System.Windows.Forms.Button()
        Me.Challnge = New System.Windows.Forms.Button()
        Me.TransitnAges = New System.Windows.Forms.Button()
        Me.PinOneNmbr = New System.Windows.Forms.Button()
        Me.PinTwoNmbr = New System.Windows.Forms.Button()
        Me.PinThrNmbr = New System.Windows.Forms.Button()
        Me.PinFourNmbr = New System.Windows.Forms.Button()
        Me.ChalOneNmbr = New System.Windows.Forms.Button()
        Me.ChalTwoNmbr = New System.Windows.Forms.Button()
        Me.ChalThrNmbr = New System.Windows.Forms.Button()
        Me.ChalFourNmbr = New System.Windows.Forms.Button()
        Me.DOB1_Label = New System.Windows.Forms.Label()
        Me.DOB1Date = New System.Windows.Forms.Label()
        Me.PstLfeNmbr = New System.Windows.Forms.Button()
        Me.SubCnscuosNmbr = New System.Windows.Forms.Button()
        Me.PrsnlKeyNmbr = New System.Windows.Forms.Button()
        Me.FndtnNmbr = New System.Windows.Forms.Button()
        Me.BrthPthNmbr = New System.Windows.Forms.Button()
        Me.DestnyNmbr = New System.Windows.Forms.Button()
        Me.HrtDesreNmbr = New System.Windows.Forms.Button()
        Me.PersnltyNmbr = New System.Windows.Forms.Button()
        Me.RealizatnNmbr = New System.Windows.Forms.Button()
        Me.HabtChallngeNmbr = New System.Windows.Forms.Button()
        Me.PhysicalPlneNmbr = New System.Windows.Forms.Button()
        Me.MentalPlneNmbr = New System.Windows.Forms.Button()
        Me.EmotnlPlneNmbr = New System.Windows.Forms.Button()
        Me.IntuitnNmbr = New System.Windows.Forms.Button()
        Me.KarmicLessnsNmbrs = New System.Windows.Forms.Button()
        Me.KarmcAccumultnNmbr = New System.Windows.Forms.Button()
        Me.LifeAge1 = New System.Windows.Forms.Label()
        Me.LifeAge2 = New System.Windows.Forms.Label()
        Me.LifeAge3 = New System.Windows.Forms.Label()
        Me.LifeAge4 = New System.Windows.Forms.Label()
        Me.PrintAgeLabel = New System.Windows.Forms.Label()
        Me.PrintAgeLabel2 = New System.Windows.Forms.Label()
        Me.UserNameOut2 = New System.Windows.Forms.TextBox()
        Me.OnDateLabel = New System.Windows.Forms.Label()
        Me.OnThisDate = New System.Windows.Forms.TextBox()
        Me.SolarIDButton = New System.Windows.Forms.Button()
        Me.NickNmeBtn = New System.Windows.Forms.Button()
        Me.Prnt_DRADEREX_NmbrsChoices = New System.Windows.Forms.Button()
        Dim NatalNmrHeadr As System.Windows.Forms.Label
        Dim DRADEREX_Title As System.Windows.Forms.Label
        Dim FirstLifeCycle As System.Windows.Forms.Label
        Dim SecndLifeCycle As System.Windows.Forms.Label
        Dim ThrdLifeCycle As System.Windows.Forms.Label
        Dim FourthLifeCycle As System.Windows.Forms.Label
        NatalNmrHeadr = New System.Windows.Forms.Label()
        DRADEREX_Title = New System.Windows.Forms.Label()
        FirstLifeCycle = New System.Windows.Forms.Label()
        SecndLifeCycle = New System.Windows.Forms.Label()
        ThrdLifeCycle = New System.Windows.Forms.Label()
        FourthLifeCycle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'NatalNmrHeadr
        '
        resources.ApplyResources(NatalNmrHeadr, "NatalNmrHeadr")
        NatalNmrHeadr.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        NatalNmrHeadr.CausesValidation = False
        NatalNmrHeadr.ForeColor = System.Drawing.Color.RoyalBlue
        NatalNmrHeadr.Name = "NatalNmrHeadr"
        NatalNmrHeadr.UseMnemonic = False
        '
        'DRADEREX_Title
        '
        resources.ApplyResources(DRADEREX_Title, "DRADEREX_Title")
        DRADEREX_Title.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        DRADEREX_Title.ForeColor = System.Drawing.Color.Firebrick
        DRADEREX_Title.Name = "DRADEREX_Title"
        '
        'FirstLifeCycle
        '
        resources.ApplyResources(FirstLifeCycle, "FirstLifeCycle")
        FirstLifeCycle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        FirstLifeCycle.Name = "FirstLifeCycle"
        FirstLifeCycle.UseMnemonic = False
        '
        'SecndLifeCycle
        '
        resources.ApplyResources(SecndLifeCycle, "SecndLifeCycle")
        SecndLifeCycle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        SecndLifeCycle.Name = "SecndLifeCycle"
        '
        'ThrdLifeCycle
        '
        resources.ApplyResources(ThrdLifeCycle, "ThrdLifeCycle")
        ThrdLifeCycle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        ThrdLifeCycle.Name = "ThrdLifeCycle"
        '
        'FourthLifeCycle
        '
        resources.ApplyResources(FourthLifeCycle, "FourthLifeCycle")
        FourthLifeCycle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        FourthLifeCycle.Name = "FourthLifeCycle"
        '
        'Foundatn
        '
        resources.ApplyResources(Me.Foundatn, "Foundatn")
        Me.Foundatn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Foundatn.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Foundatn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Foundatn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Foundatn.FlatAppearance.BorderSize = 2
        Me.Foundatn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Foundatn.ForeColor = System.Drawing.Color.Blue
        Me.Foundatn.Name = "Foundatn"
        Me.Foundatn.UseCompatibleTextRendering = True
        Me.Foundatn.UseVisualStyleBackColor = False
        '
        'Prnt_DRADEREX_NmbrsClose
        '
        resources.ApplyResources(Me.Prnt_DRADEREX_NmbrsClose, "Prnt_DRADEREX_NmbrsClose")
        Me.Prnt_DRADEREX_NmbrsClose.BackColor = System.Drawing.Color.White
        Me.Prnt_DRADEREX_NmbrsClose.CausesValidation = False
        Me.Prnt_DRADEREX_NmbrsClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Prnt_DRADEREX_NmbrsClose.FlatAppearance.BorderSize = 2
        Me.Prnt_DRADEREX_NmbrsClose.ForeColor = System.Drawing.Color.Red
        Me.Prnt_DRADEREX_NmbrsClose.Name = "Prnt_DRADEREX_NmbrsClose"
        Me.Prnt_DRADEREX_NmbrsClose.UseCompatibleTextRendering = True
        Me.Prnt_DRADEREX_NmbrsClose.UseVisualStyleBackColor = False
        '
        'LblUserInfo
        '
        resources.ApplyResources(Me.LblUserInfo, "LblUserInfo")
        Me.LblUserInfo.Name = "LblUserInfo"
        Me.LblUserInfo.Tag = "UserName"
        '
        'PersonlKey
        '
        resources.ApplyResources(Me.PersonlKey, "PersonlKey")
        Me.PersonlKey.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PersonlKey.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PersonlKey.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PersonlKey.ForeColor = System.Drawing.Color.Blue
        Me.PersonlKey.Name = "PersonlKey"
        Me.PersonlKey.UseMnemonic = False
        Me.PersonlKey.UseVisualStyleBackColor = False
        '
        'PastLife
        '
        resources.ApplyResources(Me.PastLife, "PastLife")
        Me.PastLife.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PastLife.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.PastLife.CausesValidation = False
        Me.PastLife.ForeColor = System.Drawing.Color.Blue
        Me.PastLife.Name = "PastLife"
        Me.PastLife.UseMnemonic = False
        Me.PastLife.UseVisualStyleBackColor = False
        '
        'Subconscious
        '
        resources.ApplyResources(Me.Subconscious, "Subconscious")
        Me.Subconscious.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Subconscious.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.Subconscious.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Subconscious.ForeColor = System.Drawing.Color.Blue
        Me.Subconscious.Name = "Subconscious"
        Me.Subconscious.UseMnemonic = False
        Me.Subconscious.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.Label1.Tag = "UserName"
        '
        'DRADEREX_WebMain
        '
        resources.ApplyResources(Me.DRADEREX_WebMain, "DRADEREX_WebMain")
        Me.DRADEREX_WebMain.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.DRADEREX_WebMain.BackColor = System.Drawing.Color.White
        Me.DRADEREX_WebMain.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_WebMain.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_WebMain.Name = "DRADEREX_WebMain"
        Me.DRADEREX_WebMain.UseVisualStyleBackColor = False
        '
        'UserNameOut
        '
        resources.ApplyResources(Me.UserNameOut, "UserNameOut")
        Me.UserNameOut.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.UserNameOut.AllowDrop = True
        Me.UserNameOut.Name = "UserNameOut"
        Me.UserNameOut.Tag = "UserName"
        Me.UserNameOut.UseMnemonic = False
        '
        'BirthPath
        '
        resources.ApplyResources(Me.BirthPath, "BirthPath")
        Me.BirthPath.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BirthPath.BackColor = System.Drawing.Color.AntiqueWhite
        Me.BirthPath.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BirthPath.ForeColor = System.Drawing.Color.Blue
        Me.BirthPath.Name = "BirthPath"
        Me.BirthPath.UseMnemonic = False
        Me.BirthPath.UseVisualStyleBackColor = False
        '
        'Destny
        '
        resources.ApplyResources(Me.Destny, "Destny")
        Me.Destny.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Destny.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Destny.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Destny.ForeColor = System.Drawing.Color.Blue
        Me.Destny.Name = "Destny"
        Me.Destny.UseMnemonic = False
        Me.Destny.UseVisualStyleBackColor = False
        '
        'HeartDesire
        '
        resources.ApplyResources(Me.HeartDesire, "HeartDesire")
        Me.HeartDesire.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.HeartDesire.BackColor = System.Drawing.Color.AntiqueWhite
        Me.HeartDesire.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.HeartDesire.ForeColor = System.Drawing.Color.Blue
        Me.HeartDesire.Name = "HeartDesire"
        Me.HeartDesire.UseMnemonic = False
        Me.HeartDesire.UseVisualStyleBackColor = False
        '
        'Persnlty
        '
        resources.ApplyResources(Me.Persnlty, "Persnlty")
        Me.Persnlty.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Persnlty.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Persnlty.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Persnlty.ForeColor = System.Drawing.Color.Blue
        Me.Persnlty.Name = "Persnlty"
        Me.Persnlty.UseMnemonic = False
        Me.Persnlty.UseVisualStyleBackColor = False
        '
        'Realizatn
        '
        resources.ApplyResources(Me.Realizatn, "Realizatn")
        Me.Realizatn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Realizatn.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Realizatn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Realizatn.ForeColor = System.Drawing.Color.Blue
        Me.Realizatn.Name = "Realizatn"
        Me.Realizatn.UseMnemonic = False
        Me.Realizatn.UseVisualStyleBackColor = False
        '
        'HabtChallnge
        '
        resources.ApplyResources(Me.HabtChallnge, "HabtChallnge")
        Me.HabtChallnge.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.HabtChallnge.BackColor = System.Drawing.Color.AntiqueWhite
        Me.HabtChallnge.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.HabtChallnge.ForeColor = System.Drawing.Color.Blue
        Me.HabtChallnge.Name = "HabtChallnge"
        Me.HabtChallnge.UseMnemonic = False
        Me.HabtChallnge.UseVisualStyleBackColor = False
        '
        'PhysicalPlne
        '
        resources.ApplyResources(Me.PhysicalPlne, "PhysicalPlne")
        Me.PhysicalPlne.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PhysicalPlne.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PhysicalPlne.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PhysicalPlne.ForeColor = System.Drawing.Color.Blue
        Me.PhysicalPlne.Name = "PhysicalPlne"
        Me.PhysicalPlne.UseMnemonic = False
        Me.PhysicalPlne.UseVisualStyleBackColor = False
        '
        'MentalPlne
        '
        resources.ApplyResources(Me.MentalPlne, "MentalPlne")
        Me.MentalPlne.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.MentalPlne.BackColor = System.Drawing.Color.AntiqueWhite
        Me.MentalPlne.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.MentalPlne.ForeColor = System.Drawing.Color.Blue
        Me.MentalPlne.Name = "MentalPlne"
        Me.MentalPlne.UseMnemonic = False
        Me.MentalPlne.UseVisualStyleBackColor = False
        '
        'EmotnlPlne
        '
        resources.ApplyResources(Me.EmotnlPlne, "EmotnlPlne")
        Me.EmotnlPlne.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EmotnlPlne.BackColor = System.Drawing.Color.AntiqueWhite
        Me.EmotnlPlne.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.EmotnlPlne.ForeColor = System.Drawing.Color.Blue
        Me.EmotnlPlne.Name = "EmotnlPlne"
        Me.EmotnlPlne.UseMnemonic = False
        Me.EmotnlPlne.UseVisualStyleBackColor = False
        '
        'Intuitn
        '
        resources.ApplyResources(Me.Intuitn, "Intuitn")
        Me.Intuitn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Intuitn.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Intuitn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Intuitn.ForeColor = System.Drawing.Color.Blue
        Me.Intuitn.Name = "Intuitn"
        Me.Intuitn.UseMnemonic = False
        Me.Intuitn.UseVisualStyleBackColor = False
        '
        'KarmicLessns
        '
        resources.ApplyResources(Me.KarmicLessns, "KarmicLessns")
        Me.KarmicLessns.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KarmicLessns.BackColor = System.Drawing.Color.AntiqueWhite
        Me.KarmicLessns.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.KarmicLessns.ForeColor = System.Drawing.Color.Blue
        Me.KarmicLessns.Name = "KarmicLessns"
        Me.KarmicLessns.UseMnemonic = False
        Me.KarmicLessns.UseVisualStyleBackColor = False
        '
        'KarmcAccumultn
        '
        resources.ApplyResources(Me.KarmcAccumultn, "KarmcAccumultn")
        Me.KarmcAccumultn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KarmcAccumultn.BackColor = System.Drawing.Color.AntiqueWhite
        Me.KarmcAccumultn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.KarmcAccumultn.ForeColor = System.Drawing.Color.Blue
        Me.KarmcAccumultn.Name = "KarmcAccumultn"
        Me.KarmcAccumultn.UseMnemonic = False
        Me.KarmcAccumultn.UseVisualStyleBackColor = False
        '
        'Pinncles
        '
        resources.ApplyResources(Me.Pinncles, "Pinncles")
        Me.Pinncles.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Pinncles.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Pinncles.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Pinncles.ForeColor = System.Drawing.Color.Blue
        Me.Pinncles.Name = "Pinncles"
        Me.Pinncles.UseMnemonic = False
        Me.Pinncles.UseVisualStyleBackColor = False
        '
        'Challnge
        '
        resources.ApplyResources(Me.Challnge, "Challnge")
        Me.Challnge.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Challnge.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Challnge.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Challnge.ForeColor = System.Drawing.Color.Blue
        Me.Challnge.Name = "Challnge"
        Me.Challnge.UseMnemonic = False
        Me.Challnge.UseVisualStyleBackColor = False
        '
        'TransitnAges
        '
        resources.ApplyResources(Me.TransitnAges, "TransitnAges")
        Me.TransitnAges.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.TransitnAges.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TransitnAges.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.TransitnAges.ForeColor = System.Drawing.Color.Blue
        Me.TransitnAges.Name = "TransitnAges"
        Me.TransitnAges.UseMnemonic = False
        Me.TransitnAges.UseVisualStyleBackColor = False
        '
        'PinOneNmbr
        '
        resources.ApplyResources(Me.PinOneNmbr, "PinOneNmbr")
        Me.PinOneNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PinOneNmbr.BackColor = System.Drawing.Color.White
        Me.PinOneNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PinOneNmbr.Name = "PinOneNmbr"
        Me.PinOneNmbr.UseVisualStyleBackColor = False
        '
        'PinTwoNmbr
        '
        resources.ApplyResources(Me.PinTwoNmbr, "PinTwoNmbr")
        Me.PinTwoNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PinTwoNmbr.BackColor = System.Drawing.Color.White
        Me.PinTwoNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PinTwoNmbr.Name = "PinTwoNmbr"
        Me.PinTwoNmbr.UseVisualStyleBackColor = False
        '
        'PinThrNmbr
        '
        resources.ApplyResources(Me.PinThrNmbr, "PinThrNmbr")
        Me.PinThrNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PinThrNmbr.BackColor = System.Drawing.Color.White
        Me.PinThrNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PinThrNmbr.Name = "PinThrNmbr"
        Me.PinThrNmbr.UseVisualStyleBackColor = False
        '
        'PinFourNmbr
        '
        resources.ApplyResources(Me.PinFourNmbr, "PinFourNmbr")
        Me.PinFourNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PinFourNmbr.BackColor = System.Drawing.Color.White
        Me.PinFourNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PinFourNmbr.Name = "PinFourNmbr"
        Me.PinFourNmbr.UseVisualStyleBackColor = False
        '
        'ChalOneNmbr
        '
        resources.ApplyResources(Me.ChalOneNmbr, "ChalOneNmbr")
        Me.ChalOneNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ChalOneNmbr.BackColor = System.Drawing.Color.White
        Me.ChalOneNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ChalOneNmbr.Name = "ChalOneNmbr"
        Me.ChalOneNmbr.UseVisualStyleBackColor = False
        '
        'ChalTwoNmbr
        '
        resources.ApplyResources(Me.ChalTwoNmbr, "ChalTwoNmbr")
        Me.ChalTwoNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ChalTwoNmbr.BackColor = System.Drawing.Color.White
        Me.ChalTwoNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ChalTwoNmbr.Name = "ChalTwoNmbr"
        Me.ChalTwoNmbr.UseVisualStyleBackColor = False
        '
        'ChalThrNmbr
        '
        resources.ApplyResources(Me.ChalThrNmbr, "ChalThrNmbr")
        Me.ChalThrNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ChalThrNmbr.BackColor = System.Drawing.Color.White
        Me.ChalThrNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ChalThrNmbr.Name = "ChalThrNmbr"
        Me.ChalThrNmbr.UseVisualStyleBackColor = False
        '
        'ChalFourNmbr
        '
        resources.ApplyResources(Me.ChalFourNmbr, "ChalFourNmbr")
        Me.ChalFourNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ChalFourNmbr.BackColor = System.Drawing.Color.White
        Me.ChalFourNmbr.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ChalFourNmbr.Name = "ChalFourNmbr"
        Me.ChalFourNmbr.UseVisualStyleBackColor = False
        '
        'DOB1_Label
        '
        resources.ApplyResources(Me.DOB1_Label, "DOB1_Label")
        Me.DOB1_Label.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB1_Label.Name = "DOB1_Label"
        '
        'DOB1Date
        '
        resources.ApplyResources(Me.DOB1Date, "DOB1Date")
        Me.DOB1Date.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB1Date.Name = "DOB1Date"
        '
        'PstLfeNmbr
        '
        resources.ApplyResources(Me.PstLfeNmbr, "PstLfeNmbr")
        Me.PstLfeNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PstLfeNmbr.BackColor = System.Drawing.Color.White
        Me.PstLfeNmbr.Name = "PstLfeNmbr"
        Me.PstLfeNmbr.UseVisualStyleBackColor = False
        '
        'SubCnscuosNmbr
        '
        resources.ApplyResources(Me.SubCnscuosNmbr, "SubCnscuosNmbr")
        Me.SubCnscuosNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SubCnscuosNmbr.BackColor = System.Drawing.Color.White
        Me.SubCnscuosNmbr.Name = "SubCnscuosNmbr"
        Me.SubCnscuosNmbr.UseVisualStyleBackColor = False
        '
        'PrsnlKeyNmbr
        '
        resources.ApplyResources(Me.PrsnlKeyNmbr, "PrsnlKeyNmbr")
        Me.PrsnlKeyNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PrsnlKeyNmbr.BackColor = System.Drawing.Color.White
        Me.PrsnlKeyNmbr.Name = "PrsnlKeyNmbr"
        Me.PrsnlKeyNmbr.UseVisualStyleBackColor = False
        '
        'FndtnNmbr
        '
        resources.ApplyResources(Me.FndtnNmbr, "FndtnNmbr")
        Me.FndtnNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FndtnNmbr.BackColor = System.Drawing.Color.White
        Me.FndtnNmbr.Name = "FndtnNmbr"
        Me.FndtnNmbr.UseVisualStyleBackColor = False
        '
        'BrthPthNmbr
        '
        resources.ApplyResources(Me.BrthPthNmbr, "BrthPthNmbr")
        Me.BrthPthNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BrthPthNmbr.BackColor = System.Drawing.Color.White
        Me.BrthPthNmbr.Name = "BrthPthNmbr"
        Me.BrthPthNmbr.UseVisualStyleBackColor = False
        '
        'DestnyNmbr
        '
        resources.ApplyResources(Me.DestnyNmbr, "DestnyNmbr")
        Me.DestnyNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DestnyNmbr.BackColor = System.Drawing.Color.White
        Me.DestnyNmbr.Name = "DestnyNmbr"
        Me.DestnyNmbr.UseVisualStyleBackColor = False
        '
        'HrtDesreNmbr
        '
        resources.ApplyResources(Me.HrtDesreNmbr, "HrtDesreNmbr")
        Me.HrtDesreNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.HrtDesreNmbr.BackColor = System.Drawing.Color.White
        Me.HrtDesreNmbr.Name = "HrtDesreNmbr"
        Me.HrtDesreNmbr.UseVisualStyleBackColor = False
        '
        'PersnltyNmbr
        '
        resources.ApplyResources(Me.PersnltyNmbr, "PersnltyNmbr")
        Me.PersnltyNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PersnltyNmbr.BackColor = System.Drawing.Color.White
        Me.PersnltyNmbr.Name = "PersnltyNmbr"
        Me.PersnltyNmbr.UseVisualStyleBackColor = False
        '
        'RealizatnNmbr
        '
        resources.ApplyResources(Me.RealizatnNmbr, "RealizatnNmbr")
        Me.RealizatnNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.RealizatnNmbr.BackColor = System.Drawing.Color.White
        Me.RealizatnNmbr.Name = "RealizatnNmbr"
        Me.RealizatnNmbr.UseVisualStyleBackColor = False
        '
        'HabtChallngeNmbr
        '
        resources.ApplyResources(Me.HabtChallngeNmbr, "HabtChallngeNmbr")
        Me.HabtChallngeNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.HabtChallngeNmbr.BackColor = System.Drawing.Color.White
        Me.HabtChallngeNmbr.Name = "HabtChallngeNmbr"
        Me.HabtChallngeNmbr.UseVisualStyleBackColor = False
        '
        'PhysicalPlneNmbr
        '
        resources.ApplyResources(Me.PhysicalPlneNmbr, "PhysicalPlneNmbr")
        Me.PhysicalPlneNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.PhysicalPlneNmbr.BackColor = System.Drawing.Color.White
        Me.PhysicalPlneNmbr.Name = "PhysicalPlneNmbr"
        Me.PhysicalPlneNmbr.UseVisualStyleBackColor = False
        '
        'MentalPlneNmbr
        '
        resources.ApplyResources(Me.MentalPlneNmbr, "MentalPlneNmbr")
        Me.MentalPlneNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.MentalPlneNmbr.BackColor = System.Drawing.Color.White
        Me.MentalPlneNmbr.Name = "MentalPlneNmbr"
        Me.MentalPlneNmbr.UseVisualStyleBackColor = False
        '
        'EmotnlPlneNmbr
        '
        resources.ApplyResources(Me.EmotnlPlneNmbr, "EmotnlPlneNmbr")
        Me.EmotnlPlneNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.EmotnlPlneNmbr.BackColor = System.Drawing.Color.White
        Me.EmotnlPlneNmbr.Name = "EmotnlPlneNmbr"
        Me.EmotnlPlneNmbr.UseVisualStyleBackColor = False
        '
        'IntuitnNmbr
        '
        resources.ApplyResources(Me.IntuitnNmbr, "IntuitnNmbr")
        Me.IntuitnNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.IntuitnNmbr.BackColor = System.Drawing.Color.White
        Me.IntuitnNmbr.Name = "IntuitnNmbr"
        Me.IntuitnNmbr.UseVisualStyleBackColor = False
        '
        'KarmicLessnsNmbrs
        '
        resources.ApplyResources(Me.KarmicLessnsNmbrs, "KarmicLessnsNmbrs")
        Me.KarmicLessnsNmbrs.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KarmicLessnsNmbrs.BackColor = System.Drawing.Color.White
        Me.KarmicLessnsNmbrs.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.KarmicLessnsNmbrs.Name = "KarmicLessnsNmbrs"
        Me.KarmicLessnsNmbrs.UseVisualStyleBackColor = False
        '
        'KarmcAccumultnNmbr
        '
        resources.ApplyResources(Me.KarmcAccumultnNmbr, "KarmcAccumultnNmbr")
        Me.KarmcAccumultnNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.KarmcAccumultnNmbr.BackColor = System.Drawing.Color.White
        Me.KarmcAccumultnNmbr.Name = "KarmcAccumultnNmbr"
        Me.KarmcAccumultnNmbr.UseVisualStyleBackColor = False
        '
        'LifeAge1
        '
        resources.ApplyResources(Me.LifeAge1, "LifeAge1")
        Me.LifeAge1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.LifeAge1.Name = "LifeAge1"
        '
        'LifeAge2
        '
        resources.ApplyResources(Me.LifeAge2, "LifeAge2")
        Me.LifeAge2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.LifeAge2.Name = "LifeAge2"
        '
        'LifeAge3
        '
        resources.ApplyResources(Me.LifeAge3, "LifeAge3")
        Me.LifeAge3.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.LifeAge3.Name = "LifeAge3"
        '
        'LifeAge4
        '
        resources.ApplyResources(Me.LifeAge4, "LifeAge4")
        Me.LifeAge4.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.LifeAge4.Name = "LifeAge4"
        '
        'PrintAgeLabel
        '
        resources.ApplyResources(Me.PrintAgeLabel, "PrintAgeLabel")
        Me.PrintAgeLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.PrintAgeLabel.Name = "PrintAgeLabel"
        '
        'PrintAgeLabel2
        '
        resources.ApplyResources(Me.PrintAgeLabel2, "PrintAgeLabel2")
        Me.PrintAgeLabel2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.PrintAgeLabel2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.PrintAgeLabel2.Name = "PrintAgeLabel2"
        '
        'UserNameOut2
        '
        resources.ApplyResources(Me.UserNameOut2, "UserNameOut2")
        Me.UserNameOut2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.UserNameOut2.BackColor = System.Drawing.Color.NavajoWhite
        Me.UserNameOut2.Name = "UserNameOut2"
        Me.UserNameOut2.ReadOnly = True
        '
        'OnDateLabel
        '
        resources.ApplyResources(Me.OnDateLabel, "OnDateLabel")
        Me.OnDateLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.OnDateLabel.Name = "OnDateLabel"
        '
        'OnThisDate
        '
        resources.ApplyResources(Me.OnThisDate, "OnThisDate")
        Me.OnThisDate.Name = "OnThisDate"
        '
        'SolarIDButton
        '
        resources.ApplyResources(Me.SolarIDButton, "SolarIDButton")
        Me.SolarIDButton.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SolarIDButton.BackColor = System.Drawing.Color.White
        Me.SolarIDButton.ForeColor = System.Drawing.Color.DarkRed
        Me.SolarIDButton.Name = "SolarIDButton"
        Me.SolarIDButton.UseVisualStyleBackColor = False
        '
        'NickNmeBtn
        '
        resources.ApplyResources(Me.NickNmeBtn, "NickNmeBtn")
        Me.NickNmeBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NickNmeBtn.BackColor = System.Drawing.Color.White
        Me.NickNmeBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.NickNmeBtn.ForeColor = System.Drawing.Color.Blue
        Me.NickNmeBtn.Name = "NickNmeBtn"
        Me.NickNmeBtn.UseCompatibleTextRendering = True
        Me.NickNmeBtn.UseVisualStyleBackColor = False
        '
        'Prnt_DRADEREX_NmbrsChoices
        '
        resources.ApplyResources(Me.Prnt_DRADEREX_NmbrsChoices, "Prnt_DRADEREX_NmbrsChoices")
        Me.Prnt_DRADEREX_NmbrsChoices.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Prnt_DRADEREX_NmbrsChoices.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Prnt_DRADEREX_NmbrsChoices.ForeColor = System.Drawing.Color.DarkRed
        Me.Prnt_DRADEREX_NmbrsChoices.Name = "Prnt_DRADEREX_NmbrsChoices"
        Me.Prnt_DRADEREX_NmbrsChoices.UseVisualStyleBackColor = False
        '
        'Print_DRADEREX_Nmbrs
        '
        resources.ApplyResources(Me, "$this")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.Prnt_DRADEREX_NmbrsClose
        Me.Controls.Add(Me.Prnt_DRADEREX_NmbrsChoices)
        Me.Controls.Add(Me.NickNmeBtn)
        Me.Controls.Add(Me.SolarIDButton)
        Me.Controls.Add(Me.OnThisDate)
        Me.Controls.Add(Me.OnDateLabel)
        Me.Controls.Add(Me.UserNameOut2)
        Me.Controls.Add(Me.PrintAgeLabel2)
        Me.Controls.Add(Me.PrintAgeLabel)
        Me.Controls.Add(Me.LifeAge4)
        Me.Controls.Add(Me.LifeAge3)
        Me.Controls.Add(Me.LifeAge2)
        Me.Controls.Add(Me.LifeAge1)
        Me.Controls.Add(Me.KarmcAccumultnNmbr)
        Me.Controls.Add(Me.KarmicLessnsNmbrs)
        Me.Controls.Add(Me.IntuitnNmbr)
        Me.Controls.Add(Me.EmotnlPlneNmbr)
        Me.Controls.Add(Me.MentalPlneNmbr)
        Me.Controls.Add(Me.PhysicalPlneNmbr)
        Me.Controls.Add(Me.HabtChallngeNmbr)
        Me.Controls.Add(Me.RealizatnNmbr)
        Me.Controls.Add(Me.PersnltyNmbr)
        Me.Controls.Add(Me.HrtDesreNmbr)
        Me.Controls.Add(Me.DestnyNmbr)
        Me.Controls.Add(Me.BrthPthNmbr)
        Me.Controls.Add(Me.FndtnNmbr)
        Me.Controls.Add(Me.PrsnlKeyNmbr)
        Me.Controls.Add(Me.SubCnscuosNmbr)
        Me.Controls.Add(Me.PstLfeNmbr)
        Me.Controls.Add(Me.DOB1Date)
        Me.Controls.Add(Me.DOB1_Label)
        Me.Controls.Add(Me.ChalFourNmbr)
        Me.Controls.Add(Me.ChalThrNmbr)
        Me.Controls.Add(Me.ChalTwoNmbr)
        Me.Controls.Add(Me.ChalOneNmbr)
        Me.Controls.Add(Me.PinFourNmbr)
        Me.Controls.Add(Me.PinThrNmbr)
        Me.Controls.Add(Me.PinTwoNmbr)
        Me.Controls.Add(Me.PinOneNmbr)
        Me.Controls.Add(FourthLifeCycle)
        Me.Controls.Add(ThrdLifeCycle)
        Me.Controls.Add(SecndLifeCycle)
        Me.Controls.Add(FirstLifeCycle)
        Me.Controls.Add(Me.TransitnAges)
        Me.Controls.Add(Me.Challnge)
        Me.Controls.Add(Me.Pinncles)
        Me.Controls.Add(Me.KarmcAccumultn)
        Me.Controls.Add(Me.KarmicLessns)
        Me.Controls.Add(Me.Intuitn)
        Me.Controls.Add(Me.EmotnlPlne)
        Me.Controls.Add(Me.MentalPlne)
        Me.Controls.Add(Me.PhysicalPlne)
        Me.Controls.Add(Me.HabtChallnge)
        Me.Controls.Add(Me.Realizatn)
        Me.Controls.Add(Me.Persnlty)
        Me.Controls.Add(Me.HeartDesire)
        Me.Controls.Add(Me.Destny)
        Me.Controls.Add(Me.BirthPath)
        Me.Controls.Add(DRADEREX_Title)
        Me.Controls.Add(Me.UserNameOut)
        Me.Controls.Add(NatalNmrHeadr)
        Me.Controls.Add(Me.DRADEREX_WebMain)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Subconscious)
        Me.Controls.Add(Me.PastLife)
        Me.Controls.Add(Me.PersonlKey)
        Me.Controls.Add(Me.LblUserInfo)
        Me.Controls.Add(Me.Prnt_DRADEREX_NmbrsClose)
        Me.Controls.Add(Me.Foundatn)
        Me.MaximizeBox = False
        Me.Name = "Print_DRADEREX_Nmbrs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
