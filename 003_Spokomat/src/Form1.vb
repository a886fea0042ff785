' Declares the state and the controls of a Windows Forms window. The state is left/right Double
' working values for geometry, tension, elasticity and sound, plus String slots for warning texts,
' the language and audio file names. The controls are Friend WithEvents fields spread across
' several tab pages, menus and result boxes. Nothing here runs on its own: Doubles start at 0.0,
' Strings and controls start at Nothing, and any code reading a control must run after that
' control has been created and assigned. The only external entry point is the winmm mciSendString
' function, which takes an MCI command string and returns an integer status.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These class-level Doubles are shared by every method of the form. Each one starts at 0.0 and
    ''' keeps its last assigned value between events. A calculation that reads one before assigning
    ''' it in the current run therefore sees the previous run's result, or 0.0 on the first run,
    ''' rather than an empty value.
    ''' </summary>
    Private airpressure As Double
    ''' <summary>
    ''' Most values from here on are declared as separate left and right fields rather than as a
    ''' two-element array. Nothing ties the two sides together, so any code that updates one side
    ''' has to update its partner explicitly to keep both consistent.
    ''' </summary>
    Private laceleftbuffer As Double
    Private lacerightbuffer As Double
    Private anglecachespokeleft As Double
    Private anglecachespokeright As Double
    Private betaspokeleft As Double
    Private betaspokeright As Double
    Private deltaspokeleft As Double
    Private deltaspokeright As Double
    Private tensioncheckleft As Double
    Private tensioncheckright As Double
    Private newwl As Double
    Private newwr As Double
    Private c1l As Double
    Private c2l As Double
    Private c1r As Double
    Private c2r As Double
    ''' <summary>
    ''' These fields keep their values across events because they are fields rather than locals.
    ''' After one calculation they still hold that run's numbers until something overwrites them.
    ''' </summary>
    Private erdcache As Double
    Private erdaddcache As Double
    Private usercache As Double
    Private aircache As Double
    Private stresscache As Double
    Private midl As Double
    Private midr As Double
    Private elastendsl As Double
    Private elastendsr As Double
    Private elastheadl As Double
    Private elastheadr As Double
    Private elastmidl As Double
    Private elastmidr As Double
    Private arcsinl As Double
    Private arcsinr As Double
    Private degl As Double
    Private degr As Double
    Private latanglel As Double
    Private latangler As Double
    Private nipplewl As Double
    Private nipplewr As Double
    Private leftspokewidth As Double
    Private leftspokethick As Double
    Private leftspokemidsquare As Double
    Private rightspokewidth As Double
    Private rightspokethick As Double
    Private rightspokemidsquare As Double
    Private mlleft As Double
    Private mlright As Double
    Private leftsound As Double
    Private rightsound As Double
    ''' <summary>
    ''' Six geometry values per side: rim and hub each have an angle, a distance and a radius. That
    ''' makes twelve fields in all, with the left and right sets declared independently of each
    ''' other.
    ''' </summary>
    Private leftrimanglealpha As Double
    Private leftrimdistancea As Double
    Private lefthubanglealpha As Double
    Private lefthubdistancea As Double
    Private leftrimradius As Double
    Private lefthubradius As Double
    Private rightrimanglealpha As Double
    Private rightrimdistancea As Double
    Private righthubanglealpha As Double
    Private righthubdistancea As Double
    Private rightrimradius As Double
    Private righthubradius As Double
    Private erdestimatediff As Double
    Private rimcompression As Double
    Private leftkglineardensity As Double
    Private rightkglineardensity As Double
    ''' <summary>
    ''' anglealphacorr exists both without a side suffix and as separate l/r variants. Code reading
    ''' the unsuffixed field gets one shared value, not either side's.
    ''' </summary>
    Private anglealphal As Double
    Private anglealphar As Double
    Private anglealphacorr As Double
    ''' <summary>
    ''' segmentrim and segmenthub likewise have unsuffixed forms beside their l/r variants. Each of
    ''' the six is an independent Double, so writing one never changes another.
    ''' </summary>
    Private segmentrim As Double
    Private segmenthub As Double
    Private segmenthubl As Double
    Private segmenthubr As Double
    Private segmentriml As Double
    Private segmentrimr As Double
    Private anglealphacorrl As Double
    Private anglealphacorrr As Double
    Private leftnippleoverspoke As Double
    Private rightnippleoverspoke As Double
    ''' <summary>
    ''' The String fields default to Nothing until assigned.
    ''' </summary>
    Private keycheck As String
    Private test As String
    ''' <summary>
    ''' VB's &amp; operator treats Nothing as an empty string, so concatenating an unassigned
    ''' warning text into a message adds nothing instead of throwing. Calling a String member such
    ''' as Length or Trim on an unassigned field throws NullReferenceException.
    ''' </summary>
    Private warnmessage As String
    Private language As String
    Private warnspokeanglel As String
    Private warnspokeangler As String
    Private warnspokedistl As String
    Private warnspokedistr As String
    Private warnhubchange As String
    Private warnmaxlefttension As String
    Private warnmaxlefttensiondrive As String
    Private warnmaxrighttension As String
    Private warnmaxrighttensiondrive As String
    Private warnpreheader As String
    Private warnmissspoketension As String
    Private warnmissleftemod As String
    Private warnmissrightemod As String
    Private warnmissleftspokearea As String
    Private warnmissrightspokearea As String
    Private warntire As String
    Private warnmisshubwidth As String
    Private warnmisserd As String
    Private warnmisstk As String
    Private warnmisswlwr As String
    Private warnmisshubhole As String
    Private warnmisslace As String
    Private warnmissspokecount As String
    Private warnestimateerd As String
    ''' <summary>
    ''' Audio file paths per side are kept as plain Strings. When a path is embedded in an MCI
    ''' command string, a path containing spaces has to be enclosed in double quotes inside the
    ''' command text, because MCI splits its command on spaces.
    ''' </summary>
    Private audiofileleft As String
    Private audiofileright As String
    Private warnnippleanglel As String
    Private warnnippleangler As String
    Private warnrimtension As String
    Private warnmissrimhole As String
    ''' <summary>
    ''' This IContainer owns the components added to it, and disposing the container disposes each
    ''' of them. It is Nothing until assigned, so any code disposing it has to test for Nothing
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to a control's events through Handles clauses. Assigning a
    ''' new instance to the field moves those handlers from the old object to the new one, and
    ''' assigning Nothing detaches them. Friend makes each control reachable from any code in the
    ''' same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ActionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each page is its own TabPage field. Controls on a page that is not currently shown still
    ''' exist and keep their values, so code can read inputs from any tab without switching to it.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal clamped to the range Minimum..Maximum. Storing it in the
    ''' Double fields above needs an explicit conversion, and a typed entry outside that range never
    ''' reaches code as Value.
    ''' </summary>
    Friend WithEvents numrightoffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents numleftoffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk3mmerd As System.Windows.Forms.CheckBox
    Friend WithEvents lblrimweight As System.Windows.Forms.Label
    Friend WithEvents lblrimweightg As System.Windows.Forms.Label
    ''' <summary>
    ''' MaskedTextBox.Text follows the control's TextMaskFormat setting. Depending on that setting,
    ''' the text may include prompt characters and mask literals, so number parsing must match the
    ''' configured mask. A partly filled box can yield empty or incomplete text.
    ''' </summary>
    Friend WithEvents txtrimweight As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrimerd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbloffsetmm2 As System.Windows.Forms.Label
    Friend WithEvents lbloffsetmm1 As System.Windows.Forms.Label
    Friend WithEvents lblerdmm1 As System.Windows.Forms.Label
    Friend WithEvents lbloffset As System.Windows.Forms.Label
    Friend WithEvents lblerd As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With nothing selected, a ComboBox has SelectedIndex -1 and SelectedItem Nothing. In an
    ''' editable drop-down style, Text can also hold a value that is not in the list.
    ''' </summary>
    Friend WithEvents cmbrimtype As System.Windows.Forms.ComboBox
    Friend WithEvents chkcustomrim As System.Windows.Forms.CheckBox
    Friend WithEvents cmbrimmodel As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbhubvrhr As System.Windows.Forms.ComboBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents txtrighthubhole As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' A plain TextBox has no mask, so its Text accepts any characters and needs its own validation
    ''' if it is ever parsed.
    ''' </summary>
    Friend WithEvents txthubcomment As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txthubweight As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrighttk As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtlefttk As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbhubmodel As System.Windows.Forms.ComboBox
    Friend WithEvents txtrightwr1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftwl1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents txtrightwr2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftwl2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtlefthubhole As System.Windows.Forms.MaskedTextBox
    Friend WithEvents chkflange1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkflange2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkspokestraightpull As System.Windows.Forms.CheckBox
    Friend WithEvents lblstraightpull As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblwl2wr2 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblwlwr As System.Windows.Forms.Label
    Friend WithEvents lbltk As System.Windows.Forms.Label
    Friend WithEvents lblhubhole As System.Windows.Forms.Label
    Friend WithEvents cmbhubwidth As System.Windows.Forms.ComboBox
    Friend WithEvents lblold As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numflangewidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblflangewidth As System.Windows.Forms.Label
    Friend WithEvents cmdhubsize As System.Windows.Forms.Button
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents numrightflangeext As System.Windows.Forms.NumericUpDown
    Friend WithEvents numleftflangeext As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents txtoffset As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblhubelongation As System.Windows.Forms.Label
    Friend WithEvents lblhuboffset As System.Windows.Forms.Label
    Friend WithEvents txtlefthubcor As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtrighthubcor As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokeweight As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeweight As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblspokeweight As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbllace As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtstressspokenewton2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightelastspoke As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents txtstressspokecount2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtstressspokecount1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtstressspokenewton1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents txtstresskg As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtleftelastspoke As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokebreaktensionvendor As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokebreaktensionvendor As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblbreaktensionvendor As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokemaxtension As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokemaxtension As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblmaxspoketension As System.Windows.Forms.Label
    ''' <summary>
    ''' The outside and inside head options are separate CheckBoxes, not radio buttons. The controls
    ''' themselves do not keep exactly one of them checked, so left and right can each have both,
    ''' one or neither set.
    ''' </summary>
    Friend WithEvents chkrightheadoutside As System.Windows.Forms.CheckBox
    Friend WithEvents chkleftheadoutside As System.Windows.Forms.CheckBox
    Friend WithEvents lblspokeheadoutside As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents chkleftheadinside As System.Windows.Forms.CheckBox
    Friend WithEvents chkrightheadinside As System.Windows.Forms.CheckBox
    Friend WithEvents lblspokeheadinside As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' The percent and result fields here are plain TextBox controls rather than MaskedTextBox.
    ''' Their Text carries no mask literals, and writing a formatted number into them shows it
    ''' exactly as written.
    ''' </summary>
    Friend WithEvents txtrightspoketensionpercent As System.Windows.Forms.TextBox
    Friend WithEvents txtleftspoketensionpercent As System.Windows.Forms.TextBox
    Friend WithEvents lblspoketensionpercent As System.Windows.Forms.Label
    Friend WithEvents txtresrightspokelat As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokelat As System.Windows.Forms.TextBox
    Friend WithEvents txtresrightspokeangle As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeangle As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtleftspoketension As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtrightspoketension As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblspoketensioncalc As System.Windows.Forms.Label
    Friend WithEvents chkspokeelongate As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents numrightnippleshims As System.Windows.Forms.NumericUpDown
    Friend WithEvents numleftnippleshims As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnippleshims As System.Windows.Forms.Label
    Friend WithEvents cmbrightnipplemat As System.Windows.Forms.ComboBox
    Friend WithEvents cmbleftnipplemat As System.Windows.Forms.ComboBox
    Friend WithEvents lblnipplemat As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblnipplevendor As System.Windows.Forms.Label
    Friend WithEvents cmbrightnipple As System.Windows.Forms.ComboBox
    Friend WithEvents cmbleftnipple As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtresleftnipplelength As System.Windows.Forms.TextBox
    Friend WithEvents txtresrightnipplelength As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxLength As System.Windows.Forms.GroupBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokeendlength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightspokeendsquare As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeendsquare As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeendlength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtleftspokewidth As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents chkrightspokethickends As System.Windows.Forms.CheckBox
    Friend WithEvents chkleftspokethickends As System.Windows.Forms.CheckBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokearea As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtleftspokearea As System.Windows.Forms.MaskedTextBox
    Friend WithEvents chkrightspokeblade As System.Windows.Forms.CheckBox
    Friend WithEvents chkleftspokeblade As System.Windows.Forms.CheckBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokethick As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokethick As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightspokewidth As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokeemod As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightspokeheadlength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightspokeheadsquare As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeheadsquare As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightspokemidsquare As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokemidsquare As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtleftspokeheadlength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtleftspokeemod As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblemod As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblresspoke1 As System.Windows.Forms.Label
    Friend WithEvents txtresrightspoke1 As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspoke1 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents txtresweight As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtresrightspokeelongpercent As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeelongpercent As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtresrightspokeelongate As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeelongate As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtrightelastmid As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtleftelastmid As System.Windows.Forms.TextBox
    Friend WithEvents txtresrightspoke2 As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspoke2 As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents lblresspoke2 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtresrightspokeelongateend As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeelongateend As System.Windows.Forms.TextBox
    Friend WithEvents txtresrightspokeelongatemid As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeelongatemid As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked, which is a separate event from
    ''' Click. Handlers for link behaviour attach to LinkClicked.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdreset As System.Windows.Forms.Button
    Friend WithEvents cmdcalc As System.Windows.Forms.Button
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    ''' <summary>
    ''' The language entries are independent ToolStripMenuItems. One item does not uncheck its
    ''' siblings by itself, so keeping a single language marked has to be done by the code that
    ''' handles their clicks.
    ''' </summary>
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeutschToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtresrightspokeangledelta As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeangledelta As System.Windows.Forms.TextBox
    Friend WithEvents txtrimcomment As System.Windows.Forms.TextBox
    Friend WithEvents txtresrightspokeanglebeta As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspokeanglebeta As System.Windows.Forms.TextBox
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokehead As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokehead As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblspokehead As System.Windows.Forms.Label
    Friend WithEvents txtrightspokedistance As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokedistance As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtrimcompression As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblrimcompression As System.Windows.Forms.Label
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtresrighthubflangeext As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtreslefthubflangeext As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cmdload As System.Windows.Forms.Button
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblstress As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents chktirepress As System.Windows.Forms.CheckBox
    Friend WithEvents lbltirepress As System.Windows.Forms.Label
    Friend WithEvents numairpressure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents txtrightairreduce As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftairreduce As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokevendortension As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokevendortension As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblspokevendortension As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents txtrightspoketensionrelative As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspoketensionrelative As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents txtrightspoketensionwtire As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspoketensionwtire As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbltensionwtire As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtrightspoketensionwotire As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspoketensionwotire As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbltensionwotire As System.Windows.Forms.Label
    Friend WithEvents lblpairedrim As System.Windows.Forms.Label
    Friend WithEvents chkpairedrim As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtpairedrimdistance As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblpairedrimdistance As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents lblrimcomment As System.Windows.Forms.Label
    Friend WithEvents OldHubFormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' Spoke counts come from ComboBoxes, so they arrive as an item or as text rather than as
    ''' numbers. Converting them needs a check for no selection, where SelectedItem is Nothing.
    ''' </summary>
    Friend WithEvents cmbleftspokecount As System.Windows.Forms.ComboBox
    Friend WithEvents cmbrightspokecount As System.Windows.Forms.ComboBox
    Friend WithEvents chkspokecentral As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lbltensio As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents txtleftpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents txtrightpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents txtrightpitchkg As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftpitchkg As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents cmdplay2 As System.Windows.Forms.Button
    Friend WithEvents cmdplay1 As System.Windows.Forms.Button
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents lblanglea As System.Windows.Forms.LinkLabel
    Friend WithEvents txtrightspokefreelength As System.Windows.Forms.TextBox
    Friend WithEvents txtleftspokefreelength As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokeweight2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeweight2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ReadmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutomatischeUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenDataFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' StatusBar is the older Windows Forms status control. Its Text property shows only while
    ''' ShowPanels is False; otherwise text must go into its Panels collection.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NabeOffsetConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickSpokeCalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkhubcustom As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every control placed inside it. Toggling
    ''' this group therefore switches all of its child inputs on or off together.
    ''' </summary>
    Friend WithEvents grpestimateerd As System.Windows.Forms.GroupBox
    Friend WithEvents txterdestimate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrimthickness As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblrimthick As System.Windows.Forms.Label
    Friend WithEvents lblodrim As System.Windows.Forms.Label
    Friend WithEvents txtrimod As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrimheight As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblrimheight As System.Windows.Forms.Label
    Friend WithEvents lblerdestimate As System.Windows.Forms.Label
    Friend WithEvents chkerdestimate As System.Windows.Forms.CheckBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents txterddiff As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbleftlace As System.Windows.Forms.ComboBox
    Friend WithEvents cmbrightlace As System.Windows.Forms.ComboBox
    Friend WithEvents lblerddifference As System.Windows.Forms.Label
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokepitchlength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokepitchlength As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents txtresrightspoke3 As System.Windows.Forms.TextBox
    Friend WithEvents txtresleftspoke3 As System.Windows.Forms.TextBox
    Friend WithEvents lblresspoke3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbrightspokemodelpitch As System.Windows.Forms.ComboBox
    Friend WithEvents cmbleftspokemodelpitch As System.Windows.Forms.ComboBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokelengthpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents txtleftspokelengthpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokeweightpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeweightpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents txtrightkgpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftkgpitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokeweightpitch2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokeweightpitch2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents txtrightfreepitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftfreepitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtrightspokepitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokepitch As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents cmdsoundtensiocopy As System.Windows.Forms.Button
    Friend WithEvents lblrimcomment2 As System.Windows.Forms.Label
    Friend WithEvents chktwotoonespoking As System.Windows.Forms.CheckBox
    Friend WithEvents chkerdaddcustom As System.Windows.Forms.CheckBox
    Friend WithEvents lblerdaddcustom As System.Windows.Forms.Label
    Friend WithEvents txterdaddcustom As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents PopupInstallerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblhubcor As System.Windows.Forms.LinkLabel
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents txtrightspokebreaktensionmeasured As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtleftspokebreaktensionmeasured As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblbreaktensionmeasured As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents cmbrimhole2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblrimhole As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PairedSpokingToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents chkundercrossing As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtrightpitch2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtleftpitch2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents chktubeless As System.Windows.Forms.CheckBox
    Friend WithEvents cmbtirewidth As System.Windows.Forms.ComboBox
    Friend WithEvents Label141 As System.Windows.Forms.Label

    ''' <summary>
    ''' Declares winmm's ANSI entry point mciSendStringA. lpszCommand is the MCI command line.
    ''' lpszReturnString receives any text reply into a buffer the caller sizes beforehand, with
    ''' cchReturnLength giving that size in characters. hwndCallback names a window for notify
    ''' messages. A Declare without Ansi, Unicode or Auto marshals Strings as ANSI, which matches
    ''' the A entry point. The function returns 0 on success and an MCI error code otherwise. Being
    ''' Private, it is callable only from Form1's own code.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpszCommand As String, ByVal lpszReturnString As String, ByVal cchReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
End Class
