Imports System.ComponentModel
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ActionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomatischeUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PopupInstallerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OldHubFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDataFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NabeOffsetConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PairedSpokingToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickSpokeCalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbrimhole2 = New System.Windows.Forms.ComboBox()
        Me.lblrimhole = New System.Windows.Forms.Label()
        Me.lblerdaddcustom = New System.Windows.Forms.Label()
        Me.txterdaddcustom = New System.Windows.Forms.MaskedTextBox()
        Me.chkerdaddcustom = New System.Windows.Forms.CheckBox()
        Me.lblrimcomment2 = New System.Windows.Forms.Label()
        Me.chkerdestimate = New System.Windows.Forms.CheckBox()
        Me.grpestimateerd = New System.Windows.Forms.GroupBox()
        Me.lblerddifference = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.txterddiff = New System.Windows.Forms.MaskedTextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtrimthickness = New System.Windows.Forms.MaskedTextBox()
        Me.lblrimthick = New System.Windows.Forms.Label()
        Me.lblodrim = New System.Windows.Forms.Label()
        Me.txtrimod = New System.Windows.Forms.MaskedTextBox()
        Me.txtrimheight = New System.Windows.Forms.MaskedTextBox()
        Me.lblrimheight = New System.Windows.Forms.Label()
        Me.lblerdestimate = New System.Windows.Forms.Label()
        Me.txterdestimate = New System.Windows.Forms.MaskedTextBox()
        Me.lblrimcompression = New System.Windows.Forms.Label()
        Me.lbloffset = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblrimcomment = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblpairedrimdistance = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblpairedrim = New System.Windows.Forms.Label()
        Me.chkpairedrim = New System.Windows.Forms.CheckBox()
        Me.txtpairedrimdistance = New System.Windows.Forms.MaskedTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtrimcompression = New System.Windows.Forms.MaskedTextBox()
        Me.numrightoffset = New System.Windows.Forms.NumericUpDown()
        Me.chkcustomrim = New System.Windows.Forms.CheckBox()
        Me.numleftoffset = New System.Windows.Forms.NumericUpDown()
        Me.chk3mmerd = New System.Windows.Forms.CheckBox()
        Me.lblrimweight = New System.Windows.Forms.Label()
        Me.lblrimweightg = New System.Windows.Forms.Label()
        Me.txtrimweight = New System.Windows.Forms.MaskedTextBox()
        Me.txtrimerd = New System.Windows.Forms.MaskedTextBox()
        Me.lbloffsetmm2 = New System.Windows.Forms.Label()
        Me.lbloffsetmm1 = New System.Windows.Forms.Label()
        Me.lblerdmm1 = New System.Windows.Forms.Label()
        Me.lblerd = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtrimcomment = New System.Windows.Forms.TextBox()
        Me.cmbrimtype = New System.Windows.Forms.ComboBox()
        Me.cmbrimmodel = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkhubcustom = New System.Windows.Forms.CheckBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.cmbhubvrhr = New System.Windows.Forms.ComboBox()
        Me.cmdhubsize = New System.Windows.Forms.Button()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.txtrighthubhole = New System.Windows.Forms.MaskedTextBox()
        Me.txthubcomment = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txthubweight = New System.Windows.Forms.MaskedTextBox()
        Me.txtrighttk = New System.Windows.Forms.MaskedTextBox()
        Me.txtlefttk = New System.Windows.Forms.MaskedTextBox()
        Me.cmbhubmodel = New System.Windows.Forms.ComboBox()
        Me.txtrightwr1 = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftwl1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txtrightwr2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftwl2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtlefthubhole = New System.Windows.Forms.MaskedTextBox()
        Me.chkflange1 = New System.Windows.Forms.CheckBox()
        Me.chkflange2 = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblwl2wr2 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblwlwr = New System.Windows.Forms.Label()
        Me.lbltk = New System.Windows.Forms.Label()
        Me.lblhubhole = New System.Windows.Forms.Label()
        Me.cmbhubwidth = New System.Windows.Forms.ComboBox()
        Me.lblold = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblhubcor = New System.Windows.Forms.LinkLabel()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numflangewidth = New System.Windows.Forms.NumericUpDown()
        Me.lblflangewidth = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.numrightflangeext = New System.Windows.Forms.NumericUpDown()
        Me.numleftflangeext = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.txtoffset = New System.Windows.Forms.MaskedTextBox()
        Me.lblhubelongation = New System.Windows.Forms.Label()
        Me.lblhuboffset = New System.Windows.Forms.Label()
        Me.txtlefthubcor = New System.Windows.Forms.MaskedTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtrighthubcor = New System.Windows.Forms.MaskedTextBox()
        Me.lblstraightpull = New System.Windows.Forms.Label()
        Me.chkspokestraightpull = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chktwotoonespoking = New System.Windows.Forms.CheckBox()
        Me.cmbrightlace = New System.Windows.Forms.ComboBox()
        Me.cmbleftlace = New System.Windows.Forms.ComboBox()
        Me.chkspokecentral = New System.Windows.Forms.CheckBox()
        Me.cmbrightspokecount = New System.Windows.Forms.ComboBox()
        Me.cmbleftspokecount = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.txtrightspokevendortension = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokevendortension = New System.Windows.Forms.MaskedTextBox()
        Me.lblspokevendortension = New System.Windows.Forms.Label()
        Me.txtrightspokedistance = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokedistance = New System.Windows.Forms.MaskedTextBox()
        Me.lblspokehead = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtrightspokehead = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokehead = New System.Windows.Forms.MaskedTextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtrightspokeweight = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeweight = New System.Windows.Forms.MaskedTextBox()
        Me.lblspokeweight = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbllace = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.txtrightspokebreaktensionmeasured = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokebreaktensionmeasured = New System.Windows.Forms.MaskedTextBox()
        Me.lblbreaktensionmeasured = New System.Windows.Forms.Label()
        Me.lblanglea = New System.Windows.Forms.LinkLabel()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.txtrightspoketensionrelative = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspoketensionrelative = New System.Windows.Forms.MaskedTextBox()
        Me.lblstress = New System.Windows.Forms.LinkLabel()
        Me.txtresrightspokeanglebeta = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeanglebeta = New System.Windows.Forms.TextBox()
        Me.txtresrightspokeangledelta = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeangledelta = New System.Windows.Forms.TextBox()
        Me.txtstressspokenewton2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightelastspoke = New System.Windows.Forms.MaskedTextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txtstressspokecount2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtstressspokecount1 = New System.Windows.Forms.MaskedTextBox()
        Me.txtstressspokenewton1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.txtstresskg = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtleftelastspoke = New System.Windows.Forms.MaskedTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtrightspokebreaktensionvendor = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokebreaktensionvendor = New System.Windows.Forms.MaskedTextBox()
        Me.lblbreaktensionvendor = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtrightspokemaxtension = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokemaxtension = New System.Windows.Forms.MaskedTextBox()
        Me.lblmaxspoketension = New System.Windows.Forms.Label()
        Me.chkrightheadoutside = New System.Windows.Forms.CheckBox()
        Me.chkleftheadoutside = New System.Windows.Forms.CheckBox()
        Me.lblspokeheadoutside = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.chkleftheadinside = New System.Windows.Forms.CheckBox()
        Me.chkrightheadinside = New System.Windows.Forms.CheckBox()
        Me.lblspokeheadinside = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtrightspoketensionpercent = New System.Windows.Forms.TextBox()
        Me.txtleftspoketensionpercent = New System.Windows.Forms.TextBox()
        Me.lblspoketensionpercent = New System.Windows.Forms.Label()
        Me.txtresrightspokelat = New System.Windows.Forms.TextBox()
        Me.txtresleftspokelat = New System.Windows.Forms.TextBox()
        Me.txtresrightspokeangle = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeangle = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtleftspoketension = New System.Windows.Forms.MaskedTextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtrightspoketension = New System.Windows.Forms.MaskedTextBox()
        Me.lblspoketensioncalc = New System.Windows.Forms.Label()
        Me.chkspokeelongate = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.numrightnippleshims = New System.Windows.Forms.NumericUpDown()
        Me.numleftnippleshims = New System.Windows.Forms.NumericUpDown()
        Me.lblnippleshims = New System.Windows.Forms.Label()
        Me.cmbrightnipplemat = New System.Windows.Forms.ComboBox()
        Me.cmbleftnipplemat = New System.Windows.Forms.ComboBox()
        Me.lblnipplemat = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lblnipplevendor = New System.Windows.Forms.Label()
        Me.cmbrightnipple = New System.Windows.Forms.ComboBox()
        Me.cmbleftnipple = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtresleftnipplelength = New System.Windows.Forms.TextBox()
        Me.txtresrightnipplelength = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBoxLength = New System.Windows.Forms.GroupBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txtrightspokeendlength = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightspokeendsquare = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeendsquare = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeendlength = New System.Windows.Forms.MaskedTextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtleftspokewidth = New System.Windows.Forms.MaskedTextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.chkrightspokethickends = New System.Windows.Forms.CheckBox()
        Me.chkleftspokethickends = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtrightspokearea = New System.Windows.Forms.MaskedTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtleftspokearea = New System.Windows.Forms.MaskedTextBox()
        Me.chkrightspokeblade = New System.Windows.Forms.CheckBox()
        Me.chkleftspokeblade = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtrightspokethick = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokethick = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightspokewidth = New System.Windows.Forms.MaskedTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtrightspokeemod = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightspokeheadlength = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightspokeheadsquare = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeheadsquare = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightspokemidsquare = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokemidsquare = New System.Windows.Forms.MaskedTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtleftspokeheadlength = New System.Windows.Forms.MaskedTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtleftspokeemod = New System.Windows.Forms.MaskedTextBox()
        Me.lblemod = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.cmbtirewidth = New System.Windows.Forms.ComboBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.chktubeless = New System.Windows.Forms.CheckBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.txtrightspoketensionwtire = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspoketensionwtire = New System.Windows.Forms.MaskedTextBox()
        Me.lbltensionwtire = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txtrightspoketensionwotire = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspoketensionwotire = New System.Windows.Forms.MaskedTextBox()
        Me.lbltensionwotire = New System.Windows.Forms.Label()
        Me.numairpressure = New System.Windows.Forms.NumericUpDown()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.txtrightairreduce = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftairreduce = New System.Windows.Forms.MaskedTextBox()
        Me.chktirepress = New System.Windows.Forms.CheckBox()
        Me.lbltirepress = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.lblresspoke1 = New System.Windows.Forms.Label()
        Me.txtresrightspoke1 = New System.Windows.Forms.TextBox()
        Me.txtresleftspoke1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtresweight = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.txtresrightspoke3 = New System.Windows.Forms.TextBox()
        Me.txtresleftspoke3 = New System.Windows.Forms.TextBox()
        Me.lblresspoke3 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtresrighthubflangeext = New System.Windows.Forms.MaskedTextBox()
        Me.txtreslefthubflangeext = New System.Windows.Forms.MaskedTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtresrightspokeelongpercent = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeelongpercent = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtresrightspokeelongate = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeelongate = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtrightelastmid = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtleftelastmid = New System.Windows.Forms.TextBox()
        Me.txtresrightspoke2 = New System.Windows.Forms.TextBox()
        Me.txtresleftspoke2 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.lblresspoke2 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtresrightspokeelongateend = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeelongateend = New System.Windows.Forms.TextBox()
        Me.txtresrightspokeelongatemid = New System.Windows.Forms.TextBox()
        Me.txtresleftspokeelongatemid = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.cmdsoundtensiocopy = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.txtrightfreepitch = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftfreepitch = New System.Windows.Forms.MaskedTextBox()
        Me.txtrightspokepitch = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokepitch = New System.Windows.Forms.MaskedTextBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.txtrightspokeweightpitch2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeweightpitch2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.cmbrightspokemodelpitch = New System.Windows.Forms.ComboBox()
        Me.cmbleftspokemodelpitch = New System.Windows.Forms.ComboBox()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.txtrightspokelengthpitch = New System.Windows.Forms.MaskedTextBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.txtleftspokelengthpitch = New System.Windows.Forms.MaskedTextBox()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.txtrightspokeweightpitch = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeweightpitch = New System.Windows.Forms.MaskedTextBox()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.txtrightkgpitch = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftkgpitch = New System.Windows.Forms.MaskedTextBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.txtrightpitch2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtleftpitch2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.chkundercrossing = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.txtrightspokepitchlength = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokepitchlength = New System.Windows.Forms.MaskedTextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.txtrightspokeweight2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftspokeweight2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.txtrightspokefreelength = New System.Windows.Forms.TextBox()
        Me.txtleftspokefreelength = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.cmdplay2 = New System.Windows.Forms.Button()
        Me.cmdplay1 = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.txtrightpitchkg = New System.Windows.Forms.MaskedTextBox()
        Me.txtleftpitchkg = New System.Windows.Forms.MaskedTextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.txtrightpitch = New System.Windows.Forms.MaskedTextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.txtleftpitch = New System.Windows.Forms.MaskedTextBox()
        Me.lbltensio = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cmdreset = New System.Windows.Forms.Button()
        Me.cmdcalc = New System.Windows.Forms.Button()
        Me.cmdsave = New System.Windows.Forms.Button()
        Me.cmdload = New System.Windows.Forms.Button()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpestimateerd.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.numrightoffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numleftoffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.numflangewidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numrightflangeext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numleftflangeext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numrightnippleshims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numleftnippleshims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBoxLength.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.numairpressure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActionToolStripMenuItem, Me.SetupToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(549, 28)
        Me.MenuStrip1.TabIndex = 160
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ActionToolStripMenuItem
        '
        Me.ActionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalcToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ResetToolStripMenuItem, Me.SaveToolStripMenuItem})
        Me.ActionToolStripMenuItem.Name = "ActionToolStripMenuItem"
        Me.ActionToolStripMenuItem.Size = New System.Drawing.Size(66, 24)
        Me.ActionToolStripMenuItem.Text = "Action"
        '
        'CalcToolStripMenuItem
        '
        Me.CalcToolStripMenuItem.Name = "CalcToolStripMenuItem"
        Me.CalcToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.CalcToolStripMenuItem.Text = "Calc"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(128, 26)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedModeToolStripMenuItem, Me.AutomatischeUpdatesToolStripMenuItem, Me.PopupInstallerToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.OldHubFormatToolStripMenuItem, Me.OpenDataFolderToolStripMenuItem})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(61, 24)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'AdvancedModeToolStripMenuItem
        '
        Me.AdvancedModeToolStripMenuItem.Checked = True
        Me.AdvancedModeToolStripMenuItem.CheckOnClick = True
        Me.AdvancedModeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AdvancedModeToolStripMenuItem.Name = "AdvancedModeToolStripMenuItem"
        Me.AdvancedModeToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.AdvancedModeToolStripMenuItem.Text = "Advanced Mode"
        '
        'AutomatischeUpdatesToolStripMenuItem
        '
        Me.AutomatischeUpdatesToolStripMenuItem.Checked = True
        Me.AutomatischeUpdatesToolStripMenuItem.CheckOnClick = True
        Me.AutomatischeUpdatesToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutomatischeUpdatesToolStripMenuItem.Name = "AutomatischeUpdatesToolStripMenuItem"
        Me.AutomatischeUpdatesToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.AutomatischeUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'PopupInstallerToolStripMenuItem
        '
        Me.PopupInstallerToolStripMenuItem.Checked = True
        Me.PopupInstallerToolStripMenuItem.CheckOnClick = True
        Me.PopupInstallerToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PopupInstallerToolStripMenuItem.Name = "PopupInstallerToolStripMenuItem"
        Me.PopupInstallerToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.PopupInstallerToolStripMenuItem.Text = "Popup on Update"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeutschToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.LanguageToolStripMenuItem.Text = "Language"
        '
        'DeutschToolStripMenuItem
        '
        Me.DeutschToolStripMenuItem.Name = "DeutschToolStripMenuItem"
        Me.DeutschToolStripMenuItem.Size = New System.Drawing.Size(145, 26)
        Me.DeutschToolStripMenuItem.Text = "Deutsch"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(145, 26)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'OldHubFormatToolStripMenuItem
        '
        Me.OldHubFormatToolStripMenuItem.CheckOnClick = True
        Me.OldHubFormatToolStripMenuItem.Name = "OldHubFormatToolStripMenuItem"
        Me.OldHubFormatToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.OldHubFormatToolStripMenuItem.Text = "Old hub format"
        '
        'OpenDataFolderToolStripMenuItem
        '
        Me.OpenDataFolderToolStripMenuItem.Name = "OpenDataFolderToolStripMenuItem"
        Me.OpenDataFolderToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.OpenDataFolderToolStripMenuItem.Text = "Open Data Folder"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NabeOffsetConvertToolStripMenuItem, Me.PairedSpokingToolToolStripMenuItem, Me.QuickSpokeCalcToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(58, 24)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'NabeOffsetConvertToolStripMenuItem
        '
        Me.NabeOffsetConvertToolStripMenuItem.Name = "NabeOffsetConvertToolStripMenuItem"
        Me.NabeOffsetConvertToolStripMenuItem.Size = New System.Drawing.Size(227, 26)
        Me.NabeOffsetConvertToolStripMenuItem.Text = "Nabe Offset Convert"
        '
        'PairedSpokingToolToolStripMenuItem
        '
        Me.PairedSpokingToolToolStripMenuItem.Name = "PairedSpokingToolToolStripMenuItem"
        Me.PairedSpokingToolToolStripMenuItem.Size = New System.Drawing.Size(227, 26)
        Me.PairedSpokingToolToolStripMenuItem.Text = "Paired Spoking Tool"
        '
        'QuickSpokeCalcToolStripMenuItem
        '
        Me.QuickSpokeCalcToolStripMenuItem.Name = "QuickSpokeCalcToolStripMenuItem"
        Me.QuickSpokeCalcToolStripMenuItem.Size = New System.Drawing.Size(227, 26)
        Me.QuickSpokeCalcToolStripMenuItem.Text = "Quick Spoke Calc"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ReadmeToolStripMenuItem, Me.SpendenToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(55, 24)
        Me.HelpToolStripMenuItem.Text = "Hilfe"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 26)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ReadmeToolStripMenuItem
        '
        Me.ReadmeToolStripMenuItem.Name = "ReadmeToolStripMenuItem"
        Me.ReadmeToolStripMenuItem.Size = New System.Drawing.Size(193, 26)
        Me.ReadmeToolStripMenuItem.Text = "Readme"
        '
        'SpendenToolStripMenuItem
        '
        Me.SpendenToolStripMenuItem.Name = "SpendenToolStripMenuItem"
        Me.SpendenToolStripMenuItem.Size = New System.Drawing.Size(193, 26)
        Me.SpendenToolStripMenuItem.Text = "Spenden"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(193, 26)
        Me.UpdateToolStripMenuItem.Text = "Update Version"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(0, 33)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(544, 619)
        Me.TabControl1.TabIndex = 162
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(536, 590)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Felge"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.cmbrimhole2)
        Me.GroupBox3.Controls.Add(Me.lblrimhole)
        Me.GroupBox3.Controls.Add(Me.lblerdaddcustom)
        Me.GroupBox3.Controls.Add(Me.txterdaddcustom)
        Me.GroupBox3.Controls.Add(Me.chkerdaddcustom)
        Me.GroupBox3.Controls.Add(Me.lblrimcomment2)
        Me.GroupBox3.Controls.Add(Me.chkerdestimate)
        Me.GroupBox3.Controls.Add(Me.grpestimateerd)
        Me.GroupBox3.Controls.Add(Me.lblrimcompression)
        Me.GroupBox3.Controls.Add(Me.lbloffset)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.lblrimcomment)
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.txtrimcompression)
        Me.GroupBox3.Controls.Add(Me.numrightoffset)
        Me.GroupBox3.Controls.Add(Me.chkcustomrim)
        Me.GroupBox3.Controls.Add(Me.numleftoffset)
        Me.GroupBox3.Controls.Add(Me.chk3mmerd)
        Me.GroupBox3.Controls.Add(Me.lblrimweight)
        Me.GroupBox3.Controls.Add(Me.lblrimweightg)
        Me.GroupBox3.Controls.Add(Me.txtrimweight)
        Me.GroupBox3.Controls.Add(Me.txtrimerd)
        Me.GroupBox3.Controls.Add(Me.lbloffsetmm2)
        Me.GroupBox3.Controls.Add(Me.lbloffsetmm1)
        Me.GroupBox3.Controls.Add(Me.lblerdmm1)
        Me.GroupBox3.Controls.Add(Me.lblerd)
        Me.GroupBox3.Controls.Add(Me.GroupBox7)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(529, 572)
        Me.GroupBox3.TabIndex = 137
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Felge"
        '
        'cmbrimhole2
        '
        Me.cmbrimhole2.FormattingEnabled = True
        Me.cmbrimhole2.Items.AddRange(New Object() {"20", "21", "24", "27", "28", "32", "36"})
        Me.cmbrimhole2.Location = New System.Drawing.Point(447, 106)
        Me.cmbrimhole2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbrimhole2.Name = "cmbrimhole2"
        Me.cmbrimhole2.Size = New System.Drawing.Size(59, 25)
        Me.cmbrimhole2.TabIndex = 194
        '
        'lblrimhole
        '
        Me.lblrimhole.AutoSize = True
        Me.lblrimhole.Location = New System.Drawing.Point(379, 113)
        Me.lblrimhole.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimhole.Name = "lblrimhole"
        Me.lblrimhole.Size = New System.Drawing.Size(65, 17)
        Me.lblrimhole.TabIndex = 193
        Me.lblrimhole.Text = "Lochzahl"
        '
        'lblerdaddcustom
        '
        Me.lblerdaddcustom.AutoSize = True
        Me.lblerdaddcustom.Location = New System.Drawing.Point(229, 162)
        Me.lblerdaddcustom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblerdaddcustom.Name = "lblerdaddcustom"
        Me.lblerdaddcustom.Size = New System.Drawing.Size(66, 17)
        Me.lblerdaddcustom.TabIndex = 191
        Me.lblerdaddcustom.Text = "mm add?"
        '
        'txterdaddcustom
        '
        Me.txterdaddcustom.Location = New System.Drawing.Point(199, 160)
        Me.txterdaddcustom.Margin = New System.Windows.Forms.Padding(4)
        Me.txterdaddcustom.Name = "txterdaddcustom"
        Me.txterdaddcustom.Size = New System.Drawing.Size(28, 23)
        Me.txterdaddcustom.TabIndex = 190
        '
        'chkerdaddcustom
        '
        Me.chkerdaddcustom.AutoSize = True
        Me.chkerdaddcustom.Location = New System.Drawing.Point(171, 162)
        Me.chkerdaddcustom.Margin = New System.Windows.Forms.Padding(4)
        Me.chkerdaddcustom.Name = "chkerdaddcustom"
        Me.chkerdaddcustom.Size = New System.Drawing.Size(18, 17)
        Me.chkerdaddcustom.TabIndex = 189
        Me.chkerdaddcustom.TabStop = False
        Me.chkerdaddcustom.UseVisualStyleBackColor = True
        '
        'lblrimcomment2
        '
        Me.lblrimcomment2.AutoSize = True
        Me.lblrimcomment2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrimcomment2.Location = New System.Drawing.Point(8, 411)
        Me.lblrimcomment2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimcomment2.Name = "lblrimcomment2"
        Me.lblrimcomment2.Size = New System.Drawing.Size(31, 17)
        Me.lblrimcomment2.TabIndex = 186
        Me.lblrimcomment2.Text = "test"
        '
        'chkerdestimate
        '
        Me.chkerdestimate.AutoSize = True
        Me.chkerdestimate.Location = New System.Drawing.Point(301, 172)
        Me.chkerdestimate.Margin = New System.Windows.Forms.Padding(4)
        Me.chkerdestimate.Name = "chkerdestimate"
        Me.chkerdestimate.Size = New System.Drawing.Size(223, 21)
        Me.chkerdestimate.TabIndex = 108
        Me.chkerdestimate.TabStop = False
        Me.chkerdestimate.Text = "ERD nach Profilhöhe schätzen"
        Me.chkerdestimate.UseVisualStyleBackColor = True
        '
        'grpestimateerd
        '
        Me.grpestimateerd.Controls.Add(Me.lblerddifference)
        Me.grpestimateerd.Controls.Add(Me.Label162)
        Me.grpestimateerd.Controls.Add(Me.txterddiff)
        Me.grpestimateerd.Controls.Add(Me.Label160)
        Me.grpestimateerd.Controls.Add(Me.Label97)
        Me.grpestimateerd.Controls.Add(Me.Label3)
        Me.grpestimateerd.Controls.Add(Me.Label2)
        Me.grpestimateerd.Controls.Add(Me.txtrimthickness)
        Me.grpestimateerd.Controls.Add(Me.lblrimthick)
        Me.grpestimateerd.Controls.Add(Me.lblodrim)
        Me.grpestimateerd.Controls.Add(Me.txtrimod)
        Me.grpestimateerd.Controls.Add(Me.txtrimheight)
        Me.grpestimateerd.Controls.Add(Me.lblrimheight)
        Me.grpestimateerd.Controls.Add(Me.lblerdestimate)
        Me.grpestimateerd.Controls.Add(Me.txterdestimate)
        Me.grpestimateerd.Location = New System.Drawing.Point(200, 191)
        Me.grpestimateerd.Margin = New System.Windows.Forms.Padding(4)
        Me.grpestimateerd.Name = "grpestimateerd"
        Me.grpestimateerd.Padding = New System.Windows.Forms.Padding(4)
        Me.grpestimateerd.Size = New System.Drawing.Size(307, 174)
        Me.grpestimateerd.TabIndex = 185
        Me.grpestimateerd.TabStop = False
        Me.grpestimateerd.Text = "ERD geschätzt"
        Me.grpestimateerd.Visible = False
        '
        'lblerddifference
        '
        Me.lblerddifference.AutoSize = True
        Me.lblerddifference.Location = New System.Drawing.Point(8, 144)
        Me.lblerddifference.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblerddifference.Name = "lblerddifference"
        Me.lblerddifference.Size = New System.Drawing.Size(84, 17)
        Me.lblerddifference.TabIndex = 198
        Me.lblerddifference.Text = "Abweichung"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(265, 144)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(30, 17)
        Me.Label162.TabIndex = 197
        Me.Label162.Text = "mm"
        '
        'txterddiff
        '
        Me.txterddiff.Location = New System.Drawing.Point(205, 143)
        Me.txterddiff.Margin = New System.Windows.Forms.Padding(4)
        Me.txterddiff.Name = "txterddiff"
        Me.txterddiff.ReadOnly = True
        Me.txterddiff.Size = New System.Drawing.Size(56, 23)
        Me.txterddiff.TabIndex = 113
        Me.txterddiff.TabStop = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(265, 114)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(30, 17)
        Me.Label160.TabIndex = 194
        Me.Label160.Text = "mm"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(265, 86)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(30, 17)
        Me.Label97.TabIndex = 193
        Me.Label97.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(265, 52)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 17)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 22)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 17)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "mm"
        '
        'txtrimthickness
        '
        Me.txtrimthickness.Location = New System.Drawing.Point(205, 84)
        Me.txtrimthickness.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimthickness.Name = "txtrimthickness"
        Me.txtrimthickness.Size = New System.Drawing.Size(56, 23)
        Me.txtrimthickness.TabIndex = 111
        Me.txtrimthickness.Text = "3"
        '
        'lblrimthick
        '
        Me.lblrimthick.AutoSize = True
        Me.lblrimthick.Location = New System.Drawing.Point(8, 87)
        Me.lblrimthick.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimthick.Name = "lblrimthick"
        Me.lblrimthick.Size = New System.Drawing.Size(175, 17)
        Me.lblrimthick.TabIndex = 190
        Me.lblrimthick.Text = "Wandstärke Nippelbereich"
        '
        'lblodrim
        '
        Me.lblodrim.AutoSize = True
        Me.lblodrim.Location = New System.Drawing.Point(8, 53)
        Me.lblodrim.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblodrim.Name = "lblodrim"
        Me.lblodrim.Size = New System.Drawing.Size(176, 17)
        Me.lblodrim.TabIndex = 189
        Me.lblodrim.Text = "Aussendurchmesser Felge"
        '
        'txtrimod
        '
        Me.txtrimod.Location = New System.Drawing.Point(205, 53)
        Me.txtrimod.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimod.Name = "txtrimod"
        Me.txtrimod.Size = New System.Drawing.Size(56, 23)
        Me.txtrimod.TabIndex = 110
        '
        'txtrimheight
        '
        Me.txtrimheight.Location = New System.Drawing.Point(205, 22)
        Me.txtrimheight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimheight.Name = "txtrimheight"
        Me.txtrimheight.Size = New System.Drawing.Size(56, 23)
        Me.txtrimheight.TabIndex = 109
        '
        'lblrimheight
        '
        Me.lblrimheight.AutoSize = True
        Me.lblrimheight.Location = New System.Drawing.Point(8, 26)
        Me.lblrimheight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimheight.Name = "lblrimheight"
        Me.lblrimheight.Size = New System.Drawing.Size(148, 17)
        Me.lblrimheight.TabIndex = 186
        Me.lblrimheight.Text = "Profilhöhe (ohne Öse)"
        '
        'lblerdestimate
        '
        Me.lblerdestimate.AutoSize = True
        Me.lblerdestimate.Location = New System.Drawing.Point(8, 116)
        Me.lblerdestimate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblerdestimate.Name = "lblerdestimate"
        Me.lblerdestimate.Size = New System.Drawing.Size(192, 17)
        Me.lblerdestimate.TabIndex = 185
        Me.lblerdestimate.Text = "ERD geschätzt (nur Anzeige)"
        '
        'txterdestimate
        '
        Me.txterdestimate.Location = New System.Drawing.Point(205, 114)
        Me.txterdestimate.Margin = New System.Windows.Forms.Padding(4)
        Me.txterdestimate.Name = "txterdestimate"
        Me.txterdestimate.ReadOnly = True
        Me.txterdestimate.Size = New System.Drawing.Size(56, 23)
        Me.txterdestimate.TabIndex = 112
        Me.txterdestimate.TabStop = False
        '
        'lblrimcompression
        '
        Me.lblrimcompression.AutoSize = True
        Me.lblrimcompression.Location = New System.Drawing.Point(5, 368)
        Me.lblrimcompression.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimcompression.Name = "lblrimcompression"
        Me.lblrimcompression.Size = New System.Drawing.Size(355, 17)
        Me.lblrimcompression.TabIndex = 170
        Me.lblrimcompression.Text = "Belastung durch Vorspannung Speichen + Reifendruck"
        '
        'lbloffset
        '
        Me.lbloffset.AutoSize = True
        Me.lbloffset.Location = New System.Drawing.Point(3, 305)
        Me.lbloffset.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbloffset.Name = "lbloffset"
        Me.lbloffset.Size = New System.Drawing.Size(132, 17)
        Me.lbloffset.TabIndex = 15
        Me.lbloffset.Text = "Offset Felgenlöcher"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.erd
        Me.PictureBox1.Location = New System.Drawing.Point(3, 191)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(197, 111)
        Me.PictureBox1.TabIndex = 180
        Me.PictureBox1.TabStop = False
        '
        'lblrimcomment
        '
        Me.lblrimcomment.AutoSize = True
        Me.lblrimcomment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrimcomment.Location = New System.Drawing.Point(5, 395)
        Me.lblrimcomment.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimcomment.Name = "lblrimcomment"
        Me.lblrimcomment.Size = New System.Drawing.Size(35, 17)
        Me.lblrimcomment.TabIndex = 179
        Me.lblrimcomment.Text = "test"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblpairedrimdistance)
        Me.GroupBox11.Controls.Add(Me.Label12)
        Me.GroupBox11.Controls.Add(Me.lblpairedrim)
        Me.GroupBox11.Controls.Add(Me.chkpairedrim)
        Me.GroupBox11.Controls.Add(Me.txtpairedrimdistance)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 448)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(497, 53)
        Me.GroupBox11.TabIndex = 178
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Visible = False
        '
        'lblpairedrimdistance
        '
        Me.lblpairedrimdistance.AutoSize = True
        Me.lblpairedrimdistance.Location = New System.Drawing.Point(271, 20)
        Me.lblpairedrimdistance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblpairedrimdistance.Name = "lblpairedrimdistance"
        Me.lblpairedrimdistance.Size = New System.Drawing.Size(90, 17)
        Me.lblpairedrimdistance.TabIndex = 175
        Me.lblpairedrimdistance.Text = "Lochabstand"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(461, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 17)
        Me.Label12.TabIndex = 177
        Me.Label12.Text = "mm"
        '
        'lblpairedrim
        '
        Me.lblpairedrim.AutoSize = True
        Me.lblpairedrim.Location = New System.Drawing.Point(12, 18)
        Me.lblpairedrim.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblpairedrim.Name = "lblpairedrim"
        Me.lblpairedrim.Size = New System.Drawing.Size(178, 17)
        Me.lblpairedrim.TabIndex = 173
        Me.lblpairedrim.Text = "Paired Spoking (nur Felge)"
        '
        'chkpairedrim
        '
        Me.chkpairedrim.AutoSize = True
        Me.chkpairedrim.Location = New System.Drawing.Point(191, 17)
        Me.chkpairedrim.Margin = New System.Windows.Forms.Padding(4)
        Me.chkpairedrim.Name = "chkpairedrim"
        Me.chkpairedrim.Size = New System.Drawing.Size(72, 21)
        Me.chkpairedrim.TabIndex = 117
        Me.chkpairedrim.TabStop = False
        Me.chkpairedrim.Text = "ja/nein"
        Me.chkpairedrim.UseVisualStyleBackColor = True
        '
        'txtpairedrimdistance
        '
        Me.txtpairedrimdistance.Location = New System.Drawing.Point(373, 16)
        Me.txtpairedrimdistance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpairedrimdistance.Name = "txtpairedrimdistance"
        Me.txtpairedrimdistance.Size = New System.Drawing.Size(79, 23)
        Me.txtpairedrimdistance.TabIndex = 118
        Me.txtpairedrimdistance.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(477, 368)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 17)
        Me.Label31.TabIndex = 172
        Me.Label31.Text = "N"
        '
        'txtrimcompression
        '
        Me.txtrimcompression.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtrimcompression.Location = New System.Drawing.Point(389, 364)
        Me.txtrimcompression.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimcompression.Name = "txtrimcompression"
        Me.txtrimcompression.ReadOnly = True
        Me.txtrimcompression.Size = New System.Drawing.Size(76, 23)
        Me.txtrimcompression.TabIndex = 116
        Me.txtrimcompression.TabStop = False
        '
        'numrightoffset
        '
        Me.numrightoffset.DecimalPlaces = 1
        Me.numrightoffset.Location = New System.Drawing.Point(108, 325)
        Me.numrightoffset.Margin = New System.Windows.Forms.Padding(4)
        Me.numrightoffset.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numrightoffset.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.numrightoffset.Name = "numrightoffset"
        Me.numrightoffset.Size = New System.Drawing.Size(53, 23)
        Me.numrightoffset.TabIndex = 115
        Me.numrightoffset.TabStop = False
        '
        'chkcustomrim
        '
        Me.chkcustomrim.AutoSize = True
        Me.chkcustomrim.Location = New System.Drawing.Point(8, 108)
        Me.chkcustomrim.Margin = New System.Windows.Forms.Padding(4)
        Me.chkcustomrim.Name = "chkcustomrim"
        Me.chkcustomrim.Size = New System.Drawing.Size(127, 21)
        Me.chkcustomrim.TabIndex = 103
        Me.chkcustomrim.TabStop = False
        Me.chkcustomrim.Text = "Custom Manual"
        Me.chkcustomrim.UseVisualStyleBackColor = True
        '
        'numleftoffset
        '
        Me.numleftoffset.DecimalPlaces = 1
        Me.numleftoffset.Location = New System.Drawing.Point(8, 325)
        Me.numleftoffset.Margin = New System.Windows.Forms.Padding(4)
        Me.numleftoffset.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numleftoffset.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.numleftoffset.Name = "numleftoffset"
        Me.numleftoffset.Size = New System.Drawing.Size(53, 23)
        Me.numleftoffset.TabIndex = 114
        Me.numleftoffset.TabStop = False
        '
        'chk3mmerd
        '
        Me.chk3mmerd.AutoSize = True
        Me.chk3mmerd.Location = New System.Drawing.Point(5, 162)
        Me.chk3mmerd.Margin = New System.Windows.Forms.Padding(4)
        Me.chk3mmerd.Name = "chk3mmerd"
        Me.chk3mmerd.Size = New System.Drawing.Size(166, 21)
        Me.chk3mmerd.TabIndex = 107
        Me.chk3mmerd.TabStop = False
        Me.chk3mmerd.Text = "+3mm add? (SSD/++)"
        Me.chk3mmerd.UseVisualStyleBackColor = True
        '
        'lblrimweight
        '
        Me.lblrimweight.AutoSize = True
        Me.lblrimweight.Location = New System.Drawing.Point(385, 144)
        Me.lblrimweight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimweight.Name = "lblrimweight"
        Me.lblrimweight.Size = New System.Drawing.Size(58, 17)
        Me.lblrimweight.TabIndex = 161
        Me.lblrimweight.Text = "Gewicht"
        '
        'lblrimweightg
        '
        Me.lblrimweightg.AutoSize = True
        Me.lblrimweightg.Location = New System.Drawing.Point(507, 144)
        Me.lblrimweightg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblrimweightg.Name = "lblrimweightg"
        Me.lblrimweightg.Size = New System.Drawing.Size(16, 17)
        Me.lblrimweightg.TabIndex = 160
        Me.lblrimweightg.Text = "g"
        '
        'txtrimweight
        '
        Me.txtrimweight.Location = New System.Drawing.Point(447, 140)
        Me.txtrimweight.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimweight.Name = "txtrimweight"
        Me.txtrimweight.Size = New System.Drawing.Size(59, 23)
        Me.txtrimweight.TabIndex = 105
        '
        'txtrimerd
        '
        Me.txtrimerd.Location = New System.Drawing.Point(263, 140)
        Me.txtrimerd.Margin = New System.Windows.Forms.Padding(4)
        Me.txtrimerd.Name = "txtrimerd"
        Me.txtrimerd.Size = New System.Drawing.Size(79, 23)
        Me.txtrimerd.TabIndex = 106
        '
        'lbloffsetmm2
        '
        Me.lbloffsetmm2.AutoSize = True
        Me.lbloffsetmm2.Location = New System.Drawing.Point(171, 327)
        Me.lbloffsetmm2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbloffsetmm2.Name = "lbloffsetmm2"
        Me.lbloffsetmm2.Size = New System.Drawing.Size(30, 17)
        Me.lbloffsetmm2.TabIndex = 58
        Me.lbloffsetmm2.Text = "mm"
        '
        'lbloffsetmm1
        '
        Me.lbloffsetmm1.AutoSize = True
        Me.lbloffsetmm1.Location = New System.Drawing.Point(69, 327)
        Me.lbloffsetmm1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbloffsetmm1.Name = "lbloffsetmm1"
        Me.lbloffsetmm1.Size = New System.Drawing.Size(30, 17)
        Me.lbloffsetmm1.TabIndex = 50
        Me.lbloffsetmm1.Text = "mm"
        '
        'lblerdmm1
        '
        Me.lblerdmm1.AutoSize = True
        Me.lblerdmm1.Location = New System.Drawing.Point(352, 144)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
