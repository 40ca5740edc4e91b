''' <summary>
''' Form that shows one client's reading. Callers set the public fields, WhichIntrp above all, and
''' the numbers in Print_DRADEREX_Nmbrs before showing it, because Load acts on them at once. The
''' designer makes the form TopMost and centres it on the screen.
''' </summary>
Public Class IntrpWindow
    ''' <summary>
    ''' EmotnlIntrp through PhysiclMsg each hold the last text built by their own builder:
    ''' EmotnNatureIntrp, FndatnIntrp, IntelNatureIntrp, IntuitnIntrp, KeyNmbrIntrp, PastLifeIntrp
    ''' or PhysiclNatureIntrp. Every builder starts by assigning its field a fresh heading, so a
    ''' field never keeps text from an earlier build. The matching Get... wrapper then copies the
    ''' field into DRADEREX_NmrMain.WriteDRADEREXNmrData.
    ''' </summary>
    Public EmotnlIntrp As String
    Public FondatnIntrp As String
    Public IntellectMsg As String
    Public IntuitnMsg As String
    Public KyNmbrIntrp As String
    Public PstLifeMsg As String
    Public PhysiclMsg As String
    ''' <summary>
    ''' Full or relative path read by ReadDRADEREXNmrIntrpFile. GetFileLookUp fills it from
    ''' DRADEREX_NmrMain.NmrFileLookUpNme.
    ''' </summary>
    Public DRADEREX_FileLookUp As String
    ''' <summary>
    ''' Holds the line most recently read by ReadDRADEREXNmrIntrpFile and doubles as that loop's
    ''' test value. After a read it is left holding "EOF" or Nothing. When the file is missing it is
    ''' not touched, so it keeps whatever the previous read left.
    ''' </summary>
    Public NmrIntrpStrng As String
    Public BaseNmr As String
    ''' <summary>
    ''' Load reads only this field to decide what to run. "BaseNmr" leads to GetIntrpWhat.
    ''' "NmeIntrp", any other text and Nothing all leave the form showing just the first name.
    ''' </summary>
    Public WhichIntrp As String
    Public NmeIntrp As String

    ''' <summary>
    ''' Flag for ReadDRADEREXNmrIntrpFile. It is 1 once a "BOF" line has been seen and 0 before it
    ''' and after "EOF", and only lines read while it is 1 are appended. It is reset to 0 at the
    ''' start of every read, so a BOF seen in an earlier file never carries over into the next one.
    ''' </summary>
    Public BOFONYN As Integer

    ''' <summary>
    ''' Setting DialogResult to Cancel before closing means a caller that showed this form with
    ''' ShowDialog gets Cancel back. This handler sets no other result.
    ''' </summary>
    Private Sub IntrpWindowClose_Click(sender As Object, e As EventArgs) Handles IntrpWindowClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Dispatches on Print_DRADEREX_Nmbrs.IntrpWhat. Only "FONDATN", "KYNMBR" and "PSTLFE" build
    ''' text. Any other value, Nothing included, returns without changing anything.
    ''' </summary>
    Public Sub GetIntrpWhat()

        ' None of the branches assigns a return value; each hands its text on by having a Get...
        ' method overwrite DRADEREX_NmrMain.WriteDRADEREXNmrData and its own form field. So
        ' whoever calls this must read those fields afterwards, and must read them before any
        ' other Get... call replaces the shared one.
        Select Case Print_DRADEREX_Nmbrs.IntrpWhat
            Case Is = "FONDATN"

                ' For 11 and 22 the text is built twice, once before and once after KYNMBR is
                ' reduced into KYNMBR1. Every other value is built only once, after the reduction.
                ' FndatnIntrp picks its wording from FONDATN alone, not from KYNMBR1. Each call
                ' also replaces FondatnIntrp and WriteDRADEREXNmrData, so only the second call's
                ' result remains in them.
                Select Case Print_DRADEREX_Nmbrs.FONDATN
                    ' Example: FONDATN 22 and KYNMBR 33. KYNMBR1 first becomes 33 and the 22
                    ' wording is built. Then NMBRIN is loaded with 33, RESHRNK runs and KYNMBR1
                    ' takes whatever NMBRIN now holds. The same 22 wording is then built a second
                    ' time, and that second copy is what the shared field ends up with.
                    Case 11, 22
                        ' FndatnIntrp never reads KYNMBR1, so the text of the first build is
                        ' identical whatever value is stored here. The value only matters to code
                        ' that reads KYNMBR1 after this method.
                        Print_DRADEREX_Nmbrs.KYNMBR1 = Print_DRADEREX_Nmbrs.KYNMBR
                        Call GetFondatnIntrp()

                        ' NMBRIN is loaded from KYNMBR. KYNMBR itself is not changed by any
                        ' assignment in this branch, so after the method it still holds the
                        ' unreduced key number.
                        Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.KYNMBR

                        Print_DRADEREX_Nmbrs.CNVRTY = 1 'Way to reduce number to 0-9
                        ' CNVRTY and NMBRIN are both assigned before RESHRNK runs. NMBRIN is read
                        ' back into KYNMBR1 only after it returns, which is the order in which
                        ' RESHRNK's result is collected.
                        Print_DRADEREX_Nmbrs.RESHRNK()
                        Print_DRADEREX_Nmbrs.KYNMBR1 = Print_DRADEREX_Nmbrs.NMBRIN
                        Call GetFondatnIntrp()

                    ' Covers every FONDATN other than 11 and 22, including values FndatnIntrp has
                    ' no wording for, such as 0, 10 or 33. Those still run RESHRNK, but their text
                    ' holds only the heading. Example: FONDATN 7 builds the heading plus the Case
                    ' 7 wording exactly once.
                    Case Else
                        Print_DRADEREX_Nmbrs.CNVRTY = 1 'Way to reduce number to 0-9
                        Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.KYNMBR
                        Print_DRADEREX_Nmbrs.RESHRNK()
                        ' Here KYNMBR1 only ever receives the value read back from NMBRIN after
                        ' RESHRNK, never the raw KYNMBR as in the 11 and 22 branch.
                        Print_DRADEREX_Nmbrs.KYNMBR1 = Print_DRADEREX_Nmbrs.NMBRIN
                        Call GetFondatnIntrp()
                End Select
            Case Is = "KYNMBR"
                ' The branch is chosen on the text of the PrsnlKeyNmbr control, but every text it
                ' builds comes from KYNMBR, because KeyNmbrIntrp reads KYNMBR and never KYNMBR1.
                ' If the control and KYNMBR disagree, the control decides how many times the text
                ' is built and KYNMBR decides its wording.
                Select Case Print_DRADEREX_Nmbrs.PrsnlKeyNmbr.Text
                    ' Example: control text "33" with KYNMBR 33. The 33 wording is built with
                    ' KYNMBR1 at 33. Then NMBRIN gets 33, RESHRNK runs, KYNMBR1 takes NMBRIN, and
                    ' the 33 wording is built again. Only that second result stays in KyNmbrIntrp
                    ' and in the shared WriteDRADEREXNmrData field.
                    Case 10, 11, 22, 33
                        Print_DRADEREX_Nmbrs.KYNMBR1 = Print_DRADEREX_Nmbrs.KYNMBR
                        Call GetKeyNmbrIntrp()

                        ' KeyNmbrIntrp has already run at this point, so a KYNMBR of 0 has been
                        ' rewritten to 10 and NMBRIN receives 10, not 0. This makes the order of
                        ' the build and the load matter: swapping them would feed a 0 into
                        ' RESHRNK.
                        Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.KYNMBR

                        Print_DRADEREX_Nmbrs.CNVRTY = 1 'Way to reduce number to 0-9
                        Print_DRADEREX_Nmbrs.RESHRNK()
                        Print_DRADEREX_Nmbrs.KYNMBR1 = Print_DRADEREX_Nmbrs.NMBRIN
                        Call GetKeyNmbrIntrp()
                    ' In this branch KeyNmbrIntrp runs only after the reduction. A KYNMBR of 0
                    ' therefore reaches NMBRIN as 0 and becomes 10 only afterwards, inside
                    ' KeyNmbrIntrp.
                    Case Else
                        Print_DRADEREX_Nmbrs.CNVRTY = 1 'Way to reduce number to 0-9
                        Print_DRADEREX_Nmbrs.NMBRIN = Print_DRADEREX_Nmbrs.KYNMBR
                        Print_DRADEREX_Nmbrs.RESHRNK()
                        Print_DRADEREX_Nmbrs.KYNMBR1 = Print_DRADEREX_Nmbrs.NMBRIN
                        KyNmbrIntrp = " --- How others see you! --->"
                        Call GetKeyNmbrIntrp()
                End Select
            Case Is = "PSTLFE"
                ' Past-life text needs no reduction step. PastLifeIntrp reads PSTLFE directly, and
                ' KYNMBR1, NMBRIN and CNVRTY are left as they were.
                Call GetPastLifeIntrp()
            Case Is = "MENTAL"
        End Select
    End Sub

    ''' <summary>
    ''' The path is taken from DRADEREX_NmrMain.NmrFileLookUpNme at the moment of the call, so that
    ''' must be set first. The text read lands in DRADEREX_NmrMain fields, not in this form's
    ''' controls.
    ''' </summary>
    Public Sub GetFileLookUp()
        DRADEREX_FileLookUp = ""
        ' The name is not checked here. An empty or Nothing name still reaches
        ' ReadDRADEREXNmrIntrpFile, where File.Exists returns False and the no-file message is
        ' produced.
        DRADEREX_FileLookUp = DRADEREX_NmrMain.NmrFileLookUpNme
        ' The Object returned by ReadDRADEREXNmrIntrpFile is discarded here. A caller of
        ' GetFileLookUp has to take the text from DRADEREX_NmrMain afterwards.
        ReadDRADEREXNmrIntrpFile()
    End Sub

    ''' <summary>
    ''' Collects the lines between "BOF" and "EOF" of the file named in DRADEREX_FileLookUp into
    ''' DRADEREX_NmrMain.NmrIntrpStrngAssmble. The function is declared without a type, so it returns
    ''' Object holding the string built at the end. A relative path resolves against the current
    ''' working directory.
    ''' </summary>
    Public Function ReadDRADEREXNmrIntrpFile()
        ' Resetting the flag first means lines are collected only after this file's own BOF marker
        ' has been read.
        BOFONYN = 0
        ' The two carriage returns are what WriteDRADEREXNmrData holds while
        ' DRADEREX_NmrChoice.WriteNmrFile_Screen runs. The field is assigned again at the end of
        ' this method, so moving this line after that call would change what the call sees.
        DRADEREX_NmrMain.WriteDRADEREXNmrData = ControlChars.Cr + ControlChars.Cr
        DRADEREX_NmrChoice.WriteNmrFile_Screen()
        ' File.Exists returns False rather than throwing for an empty, malformed, missing or
        ' inaccessible path. All of those take the Else branch and produce the no-file message
        ' instead of an exception.
        If System.IO.File.Exists(DRADEREX_FileLookUp) Then
            Dim objReader As New System.IO.StreamReader(DRADEREX_FileLookUp)
            ' This first line serves only as the loop's first test: it is never appended and never
            ' checked for BOF. The BOF marker therefore has to be on the second line or later, or
            ' nothing is collected. A first line of exactly "EOF" skips the loop entirely.
            NmrIntrpStrng = objReader.ReadLine()
            Do While NmrIntrpStrng <> "EOF"
                NmrIntrpStrng = objReader.ReadLine()
                ' ReadLine returns Nothing at end of file. A file without an EOF line therefore
                ' ends the loop here and keeps whatever was collected after BOF.
                If NmrIntrpStrng Is Nothing Then
                    Exit Do
                End If
                ' The BOF line is turned into an empty string and, with the flag now 1, is
                ' appended below as a bare carriage return. Example: lines "title", "BOF", "Line
                ' A", "Line B", "EOF" add Cr, "Line A"+Cr and "Line B"+Cr; "title" is dropped and
                ' "EOF" ends the read.
                If NmrIntrpStrng = "BOF" Then
                    NmrIntrpStrng = ""
                    BOFONYN = 1
                End If
                ' An EOF line ends collection before it can be appended, and the flag is cleared
                ' on the way out.
                If NmrIntrpStrng = "EOF" Then
                    If NmrIntrpStrng = "" Then
                        DRADEREX_NmrMain.NmrIntrpStrngAssmble = "Presently No interpretatiion for this " + DRADEREX_FileLookUp + " number!!!"
                    End If
                    BOFONYN = 0
                    Exit Do
                End If
                ' Lines before the first BOF are skipped, as is every line when no BOF appears. A
                ' second BOF inside a block is kept as one more empty line.
                If BOFONYN = 1 Then
                    ' Text is appended to whatever NmrIntrpStrngAssmble already holds, and nothing
                    ' in this method clears it. A caller that wants only this file's block must
                    ' empty that field before calling.
                    DRADEREX_NmrMain.NmrIntrpStrngAssmble = DRADEREX_NmrMain.NmrIntrpStrngAssmble + NmrIntrpStrng + ControlChars.Cr
                End If
            Loop
            ' The reader is opened and closed only on this branch; the Else branch never opens
            ' one.
            objReader.Close()
        Else
            ' This is a plain assignment, not an append, so any earlier content of
            ' NmrIntrpStrngAssmble is replaced by the message. On this path the file's own text
            ' never appears in the result.
            DRADEREX_NmrMain.NmrIntrpStrngAssmble = "Presently there is no " + DRADEREX_FileLookUp + " File!!!"
        End If
        ' This replaces the two carriage returns set at the top of the method. The returned text
        ' is DRADEREXNmrFileData, then the assembled block or message, then one more carriage
        ' return.
        DRADEREX_NmrMain.WriteDRADEREXNmrData = DRADEREX_NmrMain.DRADEREXNmrFileData + DRADEREX_NmrMain.NmrIntrpStrngAssmble + ControlChars.Cr
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function
    ''' <summary>
    ''' Builds FondatnIntrp, copies it into the shared DRADEREX_NmrMain.WriteDRADEREXNmrData and
    ''' returns it. Every Get... method here and ReadDRADEREXNmrIntrpFile write that same field, so
    ''' it holds only the latest result and must be used before the next call. Declared without a
    ''' type, so the return is Object.
    ''' </summary>
    Function GetFondatnIntrp()
        Call FndatnIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = FondatnIntrp
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function
    ''' <summary>
    ''' Rebuilds FondatnIntrp from a carriage return, the heading and another carriage return, then
    ''' appends wording chosen by FONDATN. Values 1 to 5, 7 to 9, 11 and 22 get two paragraphs
    ''' joined by one carriage return, and 6 gets a one-line placeholder. Any other value, 0, 10 and
    ''' 33 included, leaves the heading only. The Sub returns nothing, so callers read FondatnIntrp.
    ''' </summary>
    Sub FndatnIntrp()
        FondatnIntrp = ControlChars.Cr + "     Your Foundation of Character!" + ControlChars.Cr
        Select Case Print_DRADEREX_Nmbrs.FONDATN
            Case 1
                ' The fragments are joined with no separator, so each fragment that continues a
                ' sentence carries its own trailing space. The text stays one paragraph until a
                ' ControlChars.Cr is appended.
                FondatnIntrp = FondatnIntrp + "     Your CHARACTER was built on the QUALITIES of INDIVIDUALITY, "
                FondatnIntrp = FondatnIntrp + "INDEPENDANCE, CREATIVENESS, PROGRESSIVENESS, LEADERSHIP, INVENTION, "
                FondatnIntrp = FondatnIntrp + "STIMULATION, MENTAL and PHYSICAL ACTIVITY, a STRONG WILL,"
                FondatnIntrp = FondatnIntrp + "DETERMINATION, ORIGINALITY, and COURAGE." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     Thus you may tend to be STUBBORN and EGOTISTICAL if not CAREFUL."
            Case 2
                FondatnIntrp = FondatnIntrp + "     Since yours is a LOVING and COOPERATIVE basic NATURE, you are a "
                FondatnIntrp = FondatnIntrp + "DIPLOMATIC, GENEROUS,  AGREEABLE, RECEPTIVE, and ANALYTICAL FOLLOWER "
                FondatnIntrp = FondatnIntrp + "that is very PATIENT, FRIENDLY, CONSIDERATE, SENSITIVE, STUDIOUS, and EMOTIONAL." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     At times you can be CARELESS, OVERSENITIVE, OVEREMOTIONAL, SHY, INCLINED "
                FondatnIntrp = FondatnIntrp + "to have a BAD TEMPER and POUT if you don't watch yourself."
            Case 3
                FondatnIntrp = FondatnIntrp + "     You have a FOUNDATION of HAPPINESS, LAUGHTER, IMAGINATION, "
                FondatnIntrp = FondatnIntrp + "ARTISTRY, CHARM, LOVE, FRIENDLINESS, TALKATIVENESS, INTELLECT, a "
                FondatnIntrp = FondatnIntrp + "CAREFREE NATURE, EMOTIONALISM, and SELF-EXPRESSION." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     You must GUARD AGAINST your STRONG INCLINATION to be CRITICAL, "
                FondatnIntrp = FondatnIntrp + "VAIN, WHINING, JEALOUS, and INTOLERANT."
            Case 4
                FondatnIntrp = FondatnIntrp + "     You are a WORKER that likes ROUTINE, SYSTEM, and BUILDING with a "
                FondatnIntrp = FondatnIntrp + "FOUNDATION of PATIENCE, PRACTICALITY, DEPENDABILITY, ENDURANCE, "
                FondatnIntrp = FondatnIntrp + "ORGANIZATION, LOGIC, DEVOTION, ABILITY to CONCENTRATE, and ENERGY." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     If you are not CAUTIOUS, you may be REPRESSED, DULL, UNFEELING, and NARROWMINDED."
            Case 5
                FondatnIntrp = FondatnIntrp + "     Your FOUNDATION is built on a DESIRE for CHANGE and VARIETY with "
                FondatnIntrp = FondatnIntrp + "STRONG MENTAL CURIOSITY, ADVENTUROUSNESS, FRIENDLINESS, ADAPTABILITY, UNDERSTANDING, PROGRESSIVENESS, "
                FondatnIntrp = FondatnIntrp + "GOOD JUDGEMENT, "
                FondatnIntrp = FondatnIntrp + "PERSUASIVENESS, and REJUVINATION." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     However, if you are not careful you can be IRRESPONSIBLE, "
                FondatnIntrp = FondatnIntrp + "SELF-INDULGENT, THOUGHTLESS, INCONSISTENT, and a PROCRASTINATOR."
            Case 6
                FondatnIntrp = FondatnIntrp + " --- This interpretation is not yet entered here! #6."
            Case 7
                FondatnIntrp = FondatnIntrp + "     You have a FOUNDATION built on MENTAL ANALYSIS, INTROSPECTION, "
                FondatnIntrp = FondatnIntrp + "PERSEVERANCE, POISE, SPIRITUALITY, a STRONG SENSE of QUALITY, "
                FondatnIntrp = FondatnIntrp + "INTUITION, PERFECTION, FAITH, SENSITIVITY, SECRETIVENESS, a STRONG "
                FondatnIntrp = FondatnIntrp + "NEED TO BE ALONE, and a DISLIKE of CONFUSION." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     If you are not CAUTIOUS you become MELANCHOLY, ALOOF, CRITICAL, "
                FondatnIntrp = FondatnIntrp + "SARCASTIC, and REPRESSED."
            Case 8
                FondatnIntrp = FondatnIntrp + "     Your FOUNDATION is one of EFFICIENCY, LEADERSHIP, PRACTICALITY, "
                FondatnIntrp = FondatnIntrp + "JUDGEMENT, SELF-RELIANCE, DEPENDABILITY, INTELLIGENCE, POWER, "
                FondatnIntrp = FondatnIntrp + "MANAGEMENT and CONTROL, DETERMINATION, and a BUSINESSLIKE ATTITUDE." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     If you are not CAREFUL, you may be MATERIALISTIC, SCHEMING, "
                FondatnIntrp = FondatnIntrp + "CARELESS, BULLYING, and TOO DEMANDING of ATTENTION."
            Case 9
                FondatnIntrp = FondatnIntrp + "     Yours is a FOUNDATION of LOVE, COMPASSION, SYMPATHY, GENEROSITY, "
                FondatnIntrp = FondatnIntrp + "UNDERSTANDING, ROMANCE, EMOTIONALISM, ARTISTIC TALENT, MAGNETISM, a "
                FondatnIntrp = FondatnIntrp + "BROAD VIEWPOINT, and CHARITY." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     If you don't watch yourself, you may become OVERLY EMOTIONAL, "
                FondatnIntrp = FondatnIntrp + "IMPRACTICAL, FICKLE, UNCARING, and an AIMLESS DREAMER."
            Case 11
                FondatnIntrp = FondatnIntrp + "     Yours is a FOUNDATION of SPIRITUALITY, IDEALISM, MYSTICISM, "
                FondatnIntrp = FondatnIntrp + "INTUITION, INVENTIVENESS, NERVOUS ENERGY, INSIGHT, and INSPIRATION, "
                FondatnIntrp = FondatnIntrp + "with a CAPACITY for LEADERSHIP, an APPRECIATION of BEAUTY, and a "
                FondatnIntrp = FondatnIntrp + "SENSE of POWER." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     If you are not CAUTIOUS, you may become IMPRACTICAL, SHIFTLESS, "
                FondatnIntrp = FondatnIntrp + "MISERLY, DISHONEST, and feel FALSELY SUPERIOR."
            Case 22
                FondatnIntrp = FondatnIntrp + "     You have a FOUNDATION of GREAT POWER, BIG IDEAS, HUMAN "
                FondatnIntrp = FondatnIntrp + "UNDERSTANDING, the ABILITY to UPLIFT others, ORGANIZATION, INTUITION, "
                FondatnIntrp = FondatnIntrp + "SKILL, TACT, FRIENDLINESS, COORDINATION, ACCOMPLISHMENT, DIPLOMACY, "
                FondatnIntrp = FondatnIntrp + "and PRACTICALITY." + ControlChars.Cr
                FondatnIntrp = FondatnIntrp + "     If you are not careful, you may become a SCHEMER, OVERLY "
                FondatnIntrp = FondatnIntrp + "SELF-PROMOTING, GREEDY, INDIFFERENT to the PROBLEMS of OTHERS, and "
                FondatnIntrp = FondatnIntrp + "SUFFER from an INFERIORITY COMPLEX."
        End Select
    End Sub

    ''' <summary>
    ''' Same copy-and-return pattern as GetFondatnIntrp, applied to KyNmbrIntrp. Calling it can also
    ''' change Print_DRADEREX_Nmbrs, because KeyNmbrIntrp rewrites a KYNMBR of 0 to 10.
    ''' </summary>
    Function GetKeyNmbrIntrp()
        Call KeyNmbrIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = KyNmbrIntrp
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function

    ''' <summary>
    ''' Builds KyNmbrIntrp from the heading plus wording for KYNMBR. Values 1 to 11, 22 and 33 have
    ''' wording; anything else leaves only the heading. It also returns the text as Object, because
    ''' no return type is declared.
    ''' </summary>
    Function KeyNmbrIntrp()
        KyNmbrIntrp = ControlChars.Cr + "     --The Key to your Personality!" + ControlChars.Cr
        ' A KYNMBR of 0 is rewritten to 10 in Print_DRADEREX_Nmbrs itself, not only for this
        ' lookup. The caller and every later call see 10 afterwards.
        If Print_DRADEREX_Nmbrs.KYNMBR = 0 Then
            Print_DRADEREX_Nmbrs.KYNMBR = 10
        End If
        ' The case labels mix quoted values ("1", "2", "11", "22", "33") and unquoted ones (3 to
        ' 10). The Select relies on these being compared by value after conversion, so a key
        ' number of 11 reaches the "11" case.
        Select Case Print_DRADEREX_Nmbrs.KYNMBR
            Case "1"
                KyNmbrIntrp = KyNmbrIntrp + "     You should allow your FORCE, INDEPENDENCE, ORIGINALITY, ACTIVITY, "
                KyNmbrIntrp = KyNmbrIntrp + "INTELLIGENCE, and POSITIVENESS to MEET LIFE'S EXPERIENCES." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     COURAGE, CREATIVITY, STRENGTH of WILL, DETERMINATION, "
                KyNmbrIntrp = KyNmbrIntrp + "PROGRESSIVENESS, and your FAITH in YOUR PIONEERING, INVENTIVE, and "
                KyNmbrIntrp = KyNmbrIntrp + "INDIVIDUALISTIC BEHAVIOR will bring forth the ACCOMPLISHMENTS of "
                KyNmbrIntrp = KyNmbrIntrp + "your life."
            Case "2"
                KyNmbrIntrp = KyNmbrIntrp + "     GIVING SERVICE, BEING RECEPTIVE, ADAPTABLE, AGREEABLE, CHARMING, "
                KyNmbrIntrp = KyNmbrIntrp + "FRIENDLY, and ANALYTICAL will bring forth your ACCOMPLISHMENTS through "
                KyNmbrIntrp = KyNmbrIntrp + "the use of your DETAIL ability and your RYHTHM and MUSIC PASSION." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     Your should meet your LIFE EXPERIENCES with COOPERATION, "
                KyNmbrIntrp = KyNmbrIntrp + "DIPLOMACY, PATIENCE, CONSIDERATION, and LOVE."
            Case 3
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come through the well rounded use of "
                KyNmbrIntrp = KyNmbrIntrp + "WORDS and being IMAGINATIVE, FRIENDLY, TALENTED, HAPPY, CLEVER, "
                KyNmbrIntrp = KyNmbrIntrp + "INTELLECTUAL, INTUITIVE, ARTISTIC, and INSPIRED." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your life experiences with OPTIMISM, KINDNESS, "
                KyNmbrIntrp = KyNmbrIntrp + "A SENSE OF HUMOR, and LOVE along with FREEDOM FROM WORRY and a JOY "
                KyNmbrIntrp = KyNmbrIntrp + "OF LIVING."
            Case 4
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come to you through WORK, PUNCTUALITY, "
                KyNmbrIntrp = KyNmbrIntrp + "and DEPENDABILITY on your part. You must also be ECONOMICAL, ORGANIZED, "
                KyNmbrIntrp = KyNmbrIntrp + "CONSERVATIVE, CONSCIENTIOUS, ENERGETIC, LOYAL, MENTALLY And PHYSICALLY "
                KyNmbrIntrp = KyNmbrIntrp + "ACTIVE, ACCURATE, PRECISE, and TRUSTWORTHY." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with PRACTICALITY, "
                KyNmbrIntrp = KyNmbrIntrp + "CONCENTRATION, DEVOTION, and PATIENCE in conjunction with PROPORTION "
                KyNmbrIntrp = KyNmbrIntrp + "and PERSPECTIVE."
            Case 5
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come through your MENTAL CURIOSITY, "
                KyNmbrIntrp = KyNmbrIntrp + "your ABILITY to ASSESS HUMANE NATURE PROPERLY, your CLEVERNESS, "
                KyNmbrIntrp = KyNmbrIntrp + "VERSATILITY, ADAPTABILITY, TRAVEL, your CAPACITY FOR CHANGE and "
                KyNmbrIntrp = KyNmbrIntrp + "PROGRESSION, and your EXPERIENCE of ALL ASPECTS of LIFE." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     Your LIFE EXPERIENCES should be met with UNDERSTSANDING, "
                KyNmbrIntrp = KyNmbrIntrp + "an ADVENTUROUS SPIRIT, FRIENDLINESS, INTEREST, your ABILITY TO "
                KyNmbrIntrp = KyNmbrIntrp + "DISCARD the OUTDATED for the NEW, along with the EXTENT of your "
                KyNmbrIntrp = KyNmbrIntrp + "PERCEPTION, ENERGY, and VITALITY."
            Case 6
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come to you through your ACCEPTANCE "
                KyNmbrIntrp = KyNmbrIntrp + "of RESPONSIBILITY and your being PROTECTIVE, HELPFUL, BALANCED, "
                KyNmbrIntrp = KyNmbrIntrp + "CONSCIENTIOUS, DEVOTED, and HARMONIOUS; especially through GIVING "
                KyNmbrIntrp = KyNmbrIntrp + "SERVICE and ADVICE." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with LOVE, SYMPATHY, "
                KyNmbrIntrp = KyNmbrIntrp + "UNDERSTANDING, PATIENCE, POISE, IDEALS, JUSTICE, DOMESTICITY, "
                KyNmbrIntrp = KyNmbrIntrp + "CONCERN, and a WILLINGNESS on your part to BEAR the BURDENS of OTHERS."
            Case 7
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come to you through your ABILITY "
                KyNmbrIntrp = KyNmbrIntrp + "to ANALYZE and RESEARCH, your INNER GUIDANCE, SPIRITUALITY, "
                KyNmbrIntrp = KyNmbrIntrp + "PERSEVERANCE, REFINEMENT, WISDOM, your STRONG DESIRE FOR PERFECTION "
                KyNmbrIntrp = KyNmbrIntrp + "and QUALITY, STUDY, MEDITATION, INTUITION, and KNOWLEDGE." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with INNER PEACE, "
                KyNmbrIntrp = KyNmbrIntrp + "SENSITIVITY, FAITH, POISE, and WISDOM."
            Case 8
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come to you through MANAGEMENT, "
                KyNmbrIntrp = KyNmbrIntrp + "ORGANIZATION, EFFICIENCY, EXECUTIVE ABILITY, your GOOD FINANCIAL "
                KyNmbrIntrp = KyNmbrIntrp + "JUDGEMENT, your LEADERSHIP ABILITIES, ACHEIVEMENT, your ABILITY "
                KyNmbrIntrp = KyNmbrIntrp + "to USE POWER CORRECTLY, your INTELLIGENCE, and ZEAL." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with PRACTICALITY, "
                KyNmbrIntrp = KyNmbrIntrp + "SELF-RELIANCE, CONTROL, GOOD JUDGEMENT, TACT, AUTHORITY, ABILITY, "
                KyNmbrIntrp = KyNmbrIntrp + "and DEPENDABILITY."
            Case 9
                KyNmbrIntrp = KyNmbrIntrp + "     Your ACCOMPLISHMENTS will come to you through you HELPING OTHERS, "
                KyNmbrIntrp = KyNmbrIntrp + "your ARTISTIC TALENT, your CAPACITY for LOVE and LEADERSHIP, along "
                KyNmbrIntrp = KyNmbrIntrp + "with your PERSONAL MAGNETISM, SELF-SUFFICIENCY, RELIABILITY, HONESTY, "
                KyNmbrIntrp = KyNmbrIntrp + "COOPERATION, SOCIABILITY, your USE of your INTUITION, and SPIRITUALITY." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with SELFLESS SERVICE, "
                KyNmbrIntrp = KyNmbrIntrp + "UNDERSTANDING, COMPASSION, GENEROSITY, SYMPATHY, a BROAD OUTLOOK, "
                KyNmbrIntrp = KyNmbrIntrp + "and with CONCERN."
            ' Case 10 puts a higher-level paragraph before the Case 1 wording, repeated word for
            ' word, and ends with the how-others-see-you marker without the arrow. Because of the
            ' rewrite above, this is also the text a KYNMBR of 0 gets.
            Case 10
                KyNmbrIntrp = KyNmbrIntrp + " At a higher spiritual level you have the ability to be very CREATIVE and INTUITIVE "
                KyNmbrIntrp = KyNmbrIntrp + "with a strong ability to be very creative and bringing forth new ideas, etc." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     On the more material level! ---- " + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should allow your FORCE, INDEPENDENCE, ORIGINALITY, ACTIVITY, "
                KyNmbrIntrp = KyNmbrIntrp + "INTELLIGENCE, and POSITIVENESS to MEET LIFE'S EXPERIENCES." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     COURAGE, CREATIVITY, STRENGTH of WILL, DETERMINATION, "
                KyNmbrIntrp = KyNmbrIntrp + "PROGRESSIVENESS, and your FAITH in YOUR PIONEERING, INVENTIVE, and "
                KyNmbrIntrp = KyNmbrIntrp + "INDIVIDUALISTIC BEHAVIOR will bring forth the ACCOMPLISHMENTS of "
                KyNmbrIntrp = KyNmbrIntrp + "your life." + ControlChars.Cr + " --- How others see you! "
            ' 11, 22 and 33 are matched as separate cases, and this method performs no reduction
            ' of its own. Any conversion of them to a single digit has to happen before the call,
            ' in KYNMBR itself.
            Case "11"
                KyNmbrIntrp = KyNmbrIntrp + "     You will find that your ACCOMPLISHMENTS will come through "
                KyNmbrIntrp = KyNmbrIntrp + "the proper use of your ENERGY, INVENTIVENESS, INTUITION, PENETRATING "
                KyNmbrIntrp = KyNmbrIntrp + "INSIGHT, INTELLECT, INSPIRATION, ILLUMINATION, SERVICE TO OTHERS, "
                KyNmbrIntrp = KyNmbrIntrp + "SPIRITUALITY, QUICK DECISIONS, and MENTAL ACTIVITY, and the "
                KyNmbrIntrp = KyNmbrIntrp + "amount of POWER, LEADERSHIP, and ZEAL you eminate." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with the use of your POWER "
                KyNmbrIntrp = KyNmbrIntrp + "and INTUITION and a disregard for MATERIALITY, showing a keen "
                KyNmbrIntrp = KyNmbrIntrp + "understanding of MYSTICISM and HUMAN UNDERSTANDING and CONCERN "
                KyNmbrIntrp = KyNmbrIntrp + "that will allow your LOVE of BEAUTY and your IDEALS to become "
                KyNmbrIntrp = KyNmbrIntrp + "more apparent."
            Case "22"
                KyNmbrIntrp = KyNmbrIntrp + "     You will find that your ACCOMPLISHMENTS will come through your "
                KyNmbrIntrp = KyNmbrIntrp + "CORRECT USE of ALL TYPES OF POWER; the proper DIRECTION of your SKILL "
                KyNmbrIntrp = KyNmbrIntrp + "and ORGANIZATION; the use of your ABILITIES to UPLIFT ANALYSE, and "
                KyNmbrIntrp = KyNmbrIntrp + "COORDINATE; APPLICATION of PRACTICALITIES; TRAVEL; the taking on of "
                KyNmbrIntrp = KyNmbrIntrp + "ENORMOUS DUTIES and PLANS; and SERVICE TO OTHERS."
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with INTUITION, TACT, "
                KyNmbrIntrp = KyNmbrIntrp + "DIPLOMACY, UNDERSTANDING, FRIENDLINESS, HELPFULNESS, and a DESIRE to "
                KyNmbrIntrp = KyNmbrIntrp + "IMPROVE YOURSELF."
            Case "33"
                KyNmbrIntrp = KyNmbrIntrp + "     You will find that your ACCOMPLISHMENTS will come through "
                KyNmbrIntrp = KyNmbrIntrp + "REVELATION; SPIRITUAL UNDERSTANDING; INSIGHT; PERCEPTION; ABILITY; "
                KyNmbrIntrp = KyNmbrIntrp + "LEADERSHIP; GIVING INSTRUCTION and GUIDANCE, and LOVING SERVICE; "
                KyNmbrIntrp = KyNmbrIntrp + "your DEMONSTRATION of KNOWLEDGE and TRUTH, WISDOM, and COUNSELING "
                KyNmbrIntrp = KyNmbrIntrp + "ABILITY; your PROPER USE of POWER; and your LOVE of NATURE and BEAUTY." + ControlChars.Cr
                KyNmbrIntrp = KyNmbrIntrp + "     You should meet your LIFE EXPERIENCES with SPIRITUALITY, LOVE, "
                KyNmbrIntrp = KyNmbrIntrp + "FAITH, PATIENCE, TOLERANCE, INNER PEACE, OPTIMISM, and an UNDERSTANDING "
                ' The 33 text is the only one here that ends with the arrow form of the marker;
                ' Case 10 ends with the form without the arrow.
                KyNmbrIntrp = KyNmbrIntrp + "of the UNIVERSAL LAWS GOVERNING LIFE." + " --- How others see you! --->"
        End Select

        Return KyNmbrIntrp
    End Function
    ''' <summary>
    ''' Same pattern as GetFondatnIntrp for PstLifeMsg. PastLifeIntrp fills the field from PSTLFE,
    ''' and this wrapper then copies it into the shared field, which the next Get... call will
    ''' replace.
    ''' </summary>
    Function GetPastLifeIntrp()
        Call PastLifeIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = PstLifeMsg
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function

    ''' <summary>
    ''' Rebuilds PstLifeMsg from the heading plus wording for PSTLFE 1 to 9. Any other value,
    ''' including 0, 11, 22 and 33, leaves only the heading. Paragraphs are separated by single
    ''' carriage returns and the final sentence has none, so the returned text ends on its last
    ''' word.
    ''' </summary>
    Public Sub PastLifeIntrp()
        PstLifeMsg = ControlChars.Cr + "     Your Past Life Influence! --- " + ControlChars.Cr
        Select Case Print_DRADEREX_Nmbrs.PSTLFE
            Case 1
                PstLifeMsg = PstLifeMsg + "     In your most recent past life, you were a LEADER, usually a"
                PstLifeMsg = PstLifeMsg + " LONER, with the courage to follow your convictions and able to find"
                PstLifeMsg = PstLifeMsg + " new solutions to old problems." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Your FINE CHARACTER and MENTAL DEXTERITY brought you much"
                PstLifeMsg = PstLifeMsg + " RESPECT." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Due to this strong past life carry-over during which time no"
                PstLifeMsg = PstLifeMsg + " one questioned you, those connected with your present life"
                PstLifeMsg = PstLifeMsg + " situations may view you as OBSTINATE."
            Case 2
                PstLifeMsg = PstLifeMsg + "     As the ULTIMATE DIPLOMAT in your most recent past life, you were "
                PstLifeMsg = PstLifeMsg + "often found using your PSYCHIC abilities in behind the scenes scenarios." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     With you peaceloving and supportive nature, you preferred the "
                PstLifeMsg = PstLifeMsg + "company of women over that of men." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     You were respected for TACT, SOPHISTICATION, and REFINED GOOD TASTE." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Those in your present life situations may interpret your WILLINGNESS "
                PstLifeMsg = PstLifeMsg + "TO COMPROMISE as an invitation to push you around."
            Case 3
                PstLifeMsg = PstLifeMsg + "     As the ROMANTIC CHARMER in your most recent past life, you were "
                PstLifeMsg = PstLifeMsg + "FORTUNATE in LOVE and MONEY, and able to ORCHESTRATE COMPLEX SOCIAL "
                PstLifeMsg = PstLifeMsg + "EVENTS, making life appear beautiful for everyone you touched. "
                PstLifeMsg = PstLifeMsg + "     This caused you to be respected for your social graces and "
                PstLifeMsg = PstLifeMsg + "creative abilities." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     In your present life situations, others may brand you as a "
                PstLifeMsg = PstLifeMsg + "GOSSIP due to your past delightful CHARM and READY WIT."
            Case 4
                PstLifeMsg = PstLifeMsg + "     As a BUILDER of impressive structures in your most recent past "
                PstLifeMsg = PstLifeMsg + "life, you were skilled in many crafts, manager of a large household, "
                PstLifeMsg = PstLifeMsg + "and thoroughly enjoyed working." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     You were respected for your wisdom and your ability to find "
                PstLifeMsg = PstLifeMsg + "practical solutions." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     The carry-over of your past physical strength may cause you to "
                PstLifeMsg = PstLifeMsg + "OVERESTIMATE your physical abilities in this life."
            Case 5
                PstLifeMsg = PstLifeMsg + "     As a TRAVELER, SOLDIER OF FORTUNE, and FREEDOM FIGHTER in your "
                PstLifeMsg = PstLifeMsg + "most recent past life, you probably spoke SEVERAL LANGUAGES. This "
                PstLifeMsg = PstLifeMsg + "brought much respect as an EXCELLENT COMMUNICATOR with an OPEN MIND." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Since you were always QUICK to LEARN and MOVE ON in this past "
                PstLifeMsg = PstLifeMsg + "life, others in your present life situations tend to view your haste "
                PstLifeMsg = PstLifeMsg + "to leave as an INABILITY, on your part, to MAKE A COMMITMENT."
            Case 6
                PstLifeMsg = PstLifeMsg + "     As a LOVING NUTURER and FAMILY PROVIDER, you had a strong ability "
                PstLifeMsg = PstLifeMsg + "to INSPIRE OTHERS to REACH their FULL POTENTIAL." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     You gained respect for your fine MUSICAL and other ARTISTIC talents."
                PstLifeMsg = PstLifeMsg + "     Since you gained all MEANINGFUL EXPERIENCES through your FAMILY "
                PstLifeMsg = PstLifeMsg + "in this past life, you must now work to go beyond any small circle of "
                PstLifeMsg = PstLifeMsg + "friends you may presently be involved with."
            Case 7
                PstLifeMsg = PstLifeMsg + "     As a LEARNED INDIVIDUAL in your most recent past life, you may "
                PstLifeMsg = PstLifeMsg + "have been a CLERIC, LAWYER, DOCTOR, TEACHER, or SCIENTIST with "
                PstLifeMsg = PstLifeMsg + "an analytical curiosity, who regarded KNOWLEDGE as a TRUSTED FRIEND, "
                PstLifeMsg = PstLifeMsg + "LOVER, and ALLY." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Your EXTENSIVE EDUCATION and SHARP PERCEPTION brought you a "
                PstLifeMsg = PstLifeMsg + "great respect from your contemporaries." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     This INTELLECTUAL RESERVE from the past may make you appear "
                PstLifeMsg = PstLifeMsg + "disinterested in people in this present life."
            Case 8
                PstLifeMsg = PstLifeMsg + "     As a POWERFUL PERSONAGE, in POLITICS, ROYALTY, THE MILITARY, or "
                PstLifeMsg = PstLifeMsg + "BUSINESS, you were financially successful and made researched decisions "
                PstLifeMsg = PstLifeMsg + "that affected many people." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     You gained respect as a FAIRMINDED ARBITRATOR in this past life experience." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Since others in your present life situations tend to see you as "
                PstLifeMsg = PstLifeMsg + "SELF-SUFFICIENT and WELL-TO-DO, you must learn to ask for help when "
                PstLifeMsg = PstLifeMsg + "you need it."
            Case 9
                PstLifeMsg = PstLifeMsg + "     As a RELIGIOUS LEADER, SUCCESSFUL ENTERTAINER, HUMANITARIAN, or "
                PstLifeMsg = PstLifeMsg + "PHILOSOPHER with EXCEPTIONAL CREATIVE talent and the ability to "
                PstLifeMsg = PstLifeMsg + "influence others, you were RESPECTED as a COMAPASSIONATE FRIEND and "
                PstLifeMsg = PstLifeMsg + "SPIRITUAL MASTER." + ControlChars.Cr
                PstLifeMsg = PstLifeMsg + "     Your innate ability to understand others in this life better than "
                PstLifeMsg = PstLifeMsg + "they understand themselves, may discourage close relationships."
        End Select
    End Sub
    ''' <summary>
    ''' Refills PhysiclMsg from PHYSICAL through PhysiclNatureIntrp, then copies it into the shared
    ''' field and returns it as Object.
    ''' </summary>
    Function GetPhysclIntrp()
        Call PhysiclNatureIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = PhysiclMsg
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function

    Function GetIntelNatureIntrp()
        ' IntelNatureIntrp refills IntellectMsg from MENTAL before anything is copied.
        IntelNatureIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = IntellectMsg
        DRADEREX_NmrMain.WriteDRADEREXNmrData = " "
        DRADEREX_NmrMain.WriteDRADEREXNmrData = "C:\Health\NUMROLGY\MENTAL\MENTAL01.DAT".ToString
        MsgBox("IntrpWindow.GetIntelIntrp() --- DRADEREX_NmrMain.WriteDRADEREXNmrData = " + DRADEREX_NmrMain.WriteDRADEREXNmrData)
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function

    ''' <summary>
    ''' Refills EmotnlIntrp from EMOTNAL through EmotnNatureIntrp, then copies it into the shared
    ''' field, which the next Get... call will replace.
    ''' </summary>
    Function GetEmotnlIntrp()
        EmotnNatureIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = EmotnlIntrp
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function

    ''' <summary>
    ''' Refills IntuitnMsg from INTUITVE through IntuitnIntrp and copies it into the shared field in
    ''' the same way.
    ''' </summary>
    Function GetIntuitveIntrp()
        IntuitnIntrp()
        DRADEREX_NmrMain.WriteDRADEREXNmrData = IntuitnMsg
        Return DRADEREX_NmrMain.WriteDRADEREXNmrData
    End Function
    ''' <summary>
    ''' Rebuilds PhysiclMsg from its heading plus wording for PHYSICAL 1 to 9, and returns it as
    ''' Object. Other values leave the heading only. Each += appends one paragraph, whose &amp;
    ''' pieces continue over several source lines, some by implicit continuation after &amp; and
    ''' some with an explicit underscore; both forms give the same string.
    ''' </summary>
    Public Function PhysiclNatureIntrp()
        PhysiclMsg = ControlChars.Cr + "Your Physical nature! --- " + ControlChars.Cr
        ' Example: PHYSICAL 8 yields the heading, then a paragraph made of three pieces with no
        ' break between them. A second paragraph follows, then a third ending in two carriage
        ' returns, which leaves an empty line. Last comes the labelled section of two lines.
        Select Case Print_DRADEREX_Nmbrs.PHYSICAL
            Case 1
                PhysiclMsg += "    You independently stand out of the crowd as an " &
                "INVENTIVE, ENTHUSIASTIC, and ACTIVE person " &
                "exhibiting strong male characteristics. " &
                "Innovative ideas and modern design will better suit your " &
                "style and flair. Being in the limelight is a strong passion " &
                "for you." & ControlChars.Cr
                PhysiclMsg += "    Your courage in emergencies and " &
                "acceptance of the challenge of obstacles allow the " &
                "spontaniety you prefer. Since you bore easily, any endeavor " &
                "you become involved in must be highly stimulating to keep " &
                "your interest." & ControlChars.Cr
                PhysiclMsg += "    Though you begin more projects than you " &
                "finish, deadlines allow you to show what you can do when " &
                "necessary." & ControlChars.Cr
                PhysiclMsg += "    You are rather opinionated about how " &
                "things 'should be' according to principles that you run " &
                "your life by. Owning your own business will help satisfy " &
                "your need to feel in control and help keep others from " &
                "telling you things 'for your own good'. "
            Case 2
                PhysiclMsg += "    As a quiet, sensitive, and task-oriented " &
                "individual, you persevere to stay at what society says you " &
                "should do rather than dare to take steps to do what you " &
                "feel you should be doing. Though you lack the necessary " &
                "confidence, you are a more reliable individual." & ControlChars.Cr
                PhysiclMsg += "    Becoming more self-conscious when attention " &
                "is focused on you, you prefer to work behind the scenes " &
                "rather than having others watch as you carry a lot of " &
                "responsibility." & ControlChars.Cr
                PhysiclMsg += "    You worry a lot about the future and " &
                "analyze the past." & ControlChars.Cr
                PhysiclMsg += "    You prefer familiar situations and like to " &
                "collect things that give you a sense of 'home'." & ControlChars.Cr
                PhysiclMsg += "    With strong emotional reactions to " &
                "people, you are constantly working to please others."
                'If you are not  Intuitionally gifted, you may be fickle, oversensitive, erratic, and bewildered.
            Case 3
                ' The apostrophe line that closes the case above is a source comment and never
                ' reaches PhysiclMsg. The same holds for the apostrophe line after every later
                ' case.
                PhysiclMsg += "    Not worrying about tomorrow you are " &
                "outgoing and gregarious. Happy, optimistic, loving, and " &
                "generous, you do not like to be criticized." & ControlChars.Cr
                PhysiclMsg += "    You love to talk about possibilities " &
                "rather than facts. This helps you come up with new ideas " &
                "quite often." & ControlChars.Cr
                PhysiclMsg += "    You can be very sarcastic or witty." & ControlChars.Cr
                PhysiclMsg += "    Your love of travel, throwing parties, and " &
                "giving presents, may cause others to see you as being " &
                "'scattered' or as a social butterfly gathering the nectar " &
                "of life first from one situtation then another." & ControlChars.Cr
                PhysiclMsg += "    You do not put yourself down for not " &
                "accomplishing as much as others." & ControlChars.Cr
                PhysiclMsg += "    You have strong recuperative powers, " &
                "dislike routine or manual work, and do not like to live alone."
                'If you are not intuituve or interpreting correctly, you can be fickle, erratic, over-sensitive, and bewildered.
            Case 4
                PhysiclMsg += "    You are a very practical, organized person " &
                "who does well with routine." & ControlChars.Cr
                PhysiclMsg += "    You work hard and may prefer to use your " &
                "hands." & ControlChars.Cr
                PhysiclMsg += "    You work well with others and are a great " &
                "implementer of plans; you love to reform and renovate." & ControlChars.Cr
                PhysiclMsg += "    Punctuality is a strong point, and you enjoy " &
                "making lists and saving money." & ControlChars.Cr
                PhysiclMsg += "    An exercise routine is helpful for your well " &
                "being." & ControlChars.Cr
                PhysiclMsg += "    UNLIKE THE THREE, You prefer to get unpleasant " &
                "chores out of the way before enjoying yourself." & ControlChars.Cr
                PhysiclMsg += "    Reliable (though stubborn), you don't like to " &
                "change once you have learned something, but you enjoy " &
                "teaching others how to increase efficiency." & ControlChars.Cr
                PhysiclMsg += "    You can be very self-righteous."
                'If you are not intuitive at interpreting times of change, you have a tendency to become irresponsible, self-indulgent, thoughtless, and inconsistent
            Case 5
                PhysiclMsg += "    As a VERY ACTIVE person, you are given " &
                "to IMPULSIVENESS and SPEED in everything  you do. " &
                "CURIOUS and ADVENTUROUS, you are UNCONVENTIONAL and DARING. " &
                "You tend to INDULGE yourself through the EXPERIENCE you " &
                "seek." & ControlChars.Cr
                PhysiclMsg += "    Without any creative outlet or the ability" &
                " make changes in your situation you will become " &
                "IMPATIENT. Sticking to a routine job or strict regimen is " &
                "not in your best interest. EXERCISE can help burn your " &
                "energy. You will prefer a competitive sport since you know " &
                "how to MANIPULATE OTHERS and like to have the edge." & ControlChars.Cr
                PhysiclMsg += "    Your various skills from assorted jobs will" &
                " assure your ability to always make ends meet."
                'If you are not intuitive and can not see any further than the present of what to expect, you tend to be GROSSLY CARELESS, IMPATIENT, FICKLE, UNCERTAIN, and IRRESPONSIBLE.
            Case 6
                PhysiclMsg += "    Your ability to NURTURE affects everything " &
                "you do. NATURALLY SYMPATHETIC, you have a strong urge to " &
                "SOLVE PROBLEMS. People turning to you for advice helps " &
                "satisfy this urge." & ControlChars.Cr
                PhysiclMsg += "    You may garden, paint, teach, or heal in an " &
                "effort to create a warm and cozy nest." & ControlChars.Cr
                PhysiclMsg += "    Feeling EXCEPTIONALLY RESPONSIBLE, you cannot " &
                "be happy without feeling useful. This may cause you to " &
                "UNCONSCIOUSLY CREATE SITUATIONS where OTHERS MUST DEPEND ON" &
                " YOU. It is best that the work you choose should involve " &
                "SERVING OTHERS." & ControlChars.Cr
                PhysiclMsg += "    You could DO WELL in FASHION, COSMETICS, " &
                "INTERIOR DESIGN, and  TEACHING." & ControlChars.Cr
                PhysiclMsg += "    A WEIGHT PROBLEM may arise, more likely in " &
                "later years."
                'If you are not INTUITIVE and "do unto others and yourself", you will become heartless, self-absorbed, selfish, ever complaining, IMPRACTICAL, AIMLESS, and TOO EMOTIONAL.
            Case 7
                PhysiclMsg += "    As a person of UNUSUAL TASTE and REFINEMENT you may expect to be treated like " &
                "royalty." & ControlChars.Cr
                PhysiclMsg += "    You love ANTIQUES, HISTORY, " &
                "SPECIALIZED FIELDS of KNOWLEDGE, and anything " &
                "EXTRAORDINARY or UNUSUAL." & ControlChars.Cr
                PhysiclMsg += "    You have a few GOOD FRIENDS and prefer " &
                "PEOPLE of SUBSTANCE and DEPTH." & ControlChars.Cr
                PhysiclMsg += "    Though you may be an UNDEMONSTRATIVE " &
                "PARENT, you will be interested in the education of your " &
                "children." & ControlChars.Cr
                PhysiclMsg += "    Being the ECCENTRIC individual you are, you" &
                " should WORK ALONE or in a SITUATION you CONTROL." & ControlChars.Cr
                PhysiclMsg += "    ANALYTICAL and PERCEPTIVE, you are at your" & _
                " BEST in TECHNICAL, SCIENTIFIC, and SPIRITUAL FIELDS." & ControlChars.Cr
                PhysiclMsg += "    You must take care that you do not make " & _
                "the mistake of trying to be 'one of the boys' or working " & _
                "for a large organization."
                'If you are not INTUITIVE, you may become cold, impractical, insensitive, detached and aloof.
            Case 8
                ' These three appends carry no carriage return between them, so the executive,
                ' money and spending sentences read as one paragraph.
                PhysiclMsg += _
                  "    Your ability to work well in groups and accomplish" &
                  " great things can bring you to an executive or" &
                  " professional position. "
                PhysiclMsg += _
                  "You also work well with money and know how to make it" &
                  " work for others. "
                PhysiclMsg += _
                  "Yet you are careful with your own money, always buying" &
                  " the best never settling for less." & ControlChars.Cr
                PhysiclMsg += _
                  "   You need to have competent, powerful friends to match" &
                  " your ambitious nature." &
                  " This lifestyle demands a big house, good quality" &
                  " clothes, status, and recognition." & ControlChars.Cr
                ' The doubled ControlChars.Cr ends this paragraph and leaves one empty line before
                ' the labelled section that follows.
                PhysiclMsg += _
                  "   Your great deal of physical strength allows you to" &
                  " work long hours." & ControlChars.Cr &
                  ControlChars.Cr
                PhysiclMsg += _
                  "IFYOUR ARE A FEMALE:" & ControlChars.Cr
                PhysiclMsg += _
                  "   You may have a traditionally male-dominated career." & ControlChars.Cr
                PhysiclMsg += _
                  "   As a young girl you were very likely a TOMBOY."
            'If you are are not INTUITIVE, you possess a tendency to be opinionated, impermanent, and a habitual fault finder.
            Case 9
                PhysiclMsg += _
                  "   Many opportunities for self-expression will come your" &
                    " way allowing you to use your unusual amount of" &
                    " PERSONAL POWER." &
                    " Inability to express your dramatic flair and universal" &
                    " appeal can cause you to be distant, 'spacey', and" &
                    " uncertain." & ControlChars.Cr
                PhysiclMsg += _
                  "   EXTRAVAGANT, ROMANTIC, a DREAMER, GENEROUS, and LOVING," &
                  " you like to be noticed for your good deeds." & ControlChars.Cr
                PhysiclMsg += _
                  "   Promising more than you can provide may cause you to" &
                  " act impulsively without regard to facts." &
                  " You must guard against  overindulgence or falling under" &
                  " the spell of cult leaders or movements." & ControlChars.Cr
                PhysiclMsg += _
                  "   If you learn to STAY GROUNDED and IN TOUCH WITH YOUR" &
                  " ENVIRONMENT aspects for success are very good." &
                  " Working for the benefit of the planet can be very" &
                  " beneficial for you." & ControlChars.Cr
                PhysiclMsg += _
                  "   You will do well in fields dealing with large groups" &
                    " of people, especially on a more international scale."
                'If you are not inuiitively and emotionally attuned you may find yourself rebellious, destructive, and angry.
        End Select
        Return PhysiclMsg
    End Function

    ''' <summary>
    ''' Rebuilds IntellectMsg from its heading and then, for MENTAL 1 to 9, appends the lines listed
    ''' under that value, joined by carriage returns. Other values leave the heading only. It also
    ''' returns IntellectMsg as Object for GetIntelNatureIntrp.
    ''' </summary>
    Public Function IntelNatureIntrp()
        IntellectMsg = ControlChars.Cr + "Your Intellectual nature is! --- " + ControlChars.Cr
        Select Case Print_DRADEREX_Nmbrs.MENTAL
            Case 1
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 2
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 3
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 4
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 5
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 6
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 7
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 8
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "
            Case 9
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " " + ControlChars.Cr
                IntellectMsg += " "

        End Select
        Return IntellectMsg
    End Function

    ''' <summary>
    ''' Rebuilds EmotnlIntrp from its heading plus the lines listed under EMOTNAL 1 to 9. Other
    ''' values leave the heading only, and the text is returned as Object for GetEmotnlIntrp.
    ''' </summary>
    Public Function EmotnNatureIntrp()
        EmotnlIntrp = ControlChars.Cr + "Your Emotional nature! --- " + ControlChars.Cr
        Select Case Print_DRADEREX_Nmbrs.EMOTNAL
            Case 1
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 2
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 3
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 4
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 5
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 6
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 7
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 8
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "
            Case 9
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " " + ControlChars.Cr
                EmotnlIntrp += " "

        End Select
        Return EmotnlIntrp
    End Function

    ''' <summary>
    ''' Rebuilds IntuitnMsg from its heading plus the lines listed under INTUITVE 1 to 9. Other
    ''' values leave the heading only, and the text is returned as Object for GetIntuitveIntrp.
    ''' </summary>
    Public Function IntuitnIntrp()
        IntuitnMsg = ControlChars.Cr + "Your Intuitive nature! --- " + ControlChars.Cr
        Select Case Print_DRADEREX_Nmbrs.INTUITVE
            Case 1
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 2
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 3
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 4
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 5
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 6
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 7
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 8
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
            Case 9
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " " + ControlChars.Cr
                IntuitnMsg += " "
        End Select
        Return IntuitnMsg
    End Function

    ''' <summary>
    ''' FrstNameBox is filled from DRADEREX_NmrMain.IntrpName1 before any interpretation runs. After
    ''' GetIntrpWhat the built text sits in this form's fields and in
    ''' DRADEREX_NmrMain.WriteDRADEREXNmrData; nothing in this handler copies it onto a control.
    ''' </summary>
    Private Sub IntrpWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FrstNameBox.Text = DRADEREX_NmrMain.IntrpName1
        Select Case WhichIntrp
            Case Is = "BaseNmr"
                Call GetIntrpWhat()
            Case Is = "NmeIntrp"
        End Select
    End Sub

    Private Sub FrstNameBox_TextChanged(sender As Object, e As EventArgs) Handles FrstNameBox.TextChanged

    End Sub
End Class
