Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.F_ToolStripMenuItem00 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_SaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_RecentFile00 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RecentFile04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_End = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input008 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input001 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input002 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input003 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input006 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input004 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input005 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input011 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input009 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Input010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem04 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_APD00 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_APD01 = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem02 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RunCal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RunDsp = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_ToolStripMenuItem03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_HelpM = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_HelpN = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_FAQ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_HelpV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItem_User_Page = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_RevRec = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_Update = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem_NewVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.Tool_Bt00 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt08 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt01 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt02 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt03 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt06 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt04 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt05 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt11 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt07 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt09 = New System.Windows.Forms.ToolStripButton()
        Me.Tool_Bt10 = New System.Windows.Forms.ToolStripButton()
        Me.Tab_P000 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0007 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Txt_gm0009 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0014 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0005 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0004 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0013 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0007 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0006 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0001 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0001 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0000 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0004 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0006 = New System.Windows.Forms.TextBox()
        Me.Label611 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Txt_gm0002 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Txt_gm0005 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0004 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_gm0003 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0001 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gpb_gm0012 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0012 = New System.Windows.Forms.Panel()
        Me.Txt_gm0007 = New System.Windows.Forms.TextBox()
        Me.Label591 = New System.Windows.Forms.Label()
        Me.Txt_gm0008 = New System.Windows.Forms.TextBox()
        Me.Label592 = New System.Windows.Forms.Label()
        Me.Pnl_gm0011 = New System.Windows.Forms.Panel()
        Me.Gpb_gm0011 = New System.Windows.Forms.GroupBox()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0019 = New System.Windows.Forms.Label()
        Me.Lbl_gm0018 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Lbl_gm0014 = New System.Windows.Forms.Label()
        Me.Lbl_gm0020 = New System.Windows.Forms.Label()
        Me.Lbl_gm0012 = New System.Windows.Forms.Label()
        Me.Lbl_gm0013 = New System.Windows.Forms.Label()
        Me.Lbl_gm0011 = New System.Windows.Forms.Label()
        Me.Lbl_gm0010 = New System.Windows.Forms.Label()
        Me.Panel112 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label406 = New System.Windows.Forms.Label()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.GridofJoken = New AEC_GRID()
        Me.Label684 = New System.Windows.Forms.Label()
        Me.Gpb_gm0002 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0003 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0002 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0000 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0000 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0000 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0000 = New System.Windows.Forms.Button()
        Me.Pnl_gm0001 = New System.Windows.Forms.Panel()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Tab_C000 = New System.Windows.Forms.TabControl()
        Me.Tab_P001 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0001 = New System.Windows.Forms.Button()
        Me.Gpb_gmBKS000 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gmBKS012 = New System.Windows.Forms.GroupBox()
        Me.Txt_BKS020 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS018 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS019 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_BKS014 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS017 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Txt_BKS012 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS013 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS015 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS016 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS011 = New System.Windows.Forms.GroupBox()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Gpb_gmBKS010 = New System.Windows.Forms.GroupBox()
        Me.Opt_BKS001 = New System.Windows.Forms.RadioButton()
        Me.Opt_BKS000 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_BKS011 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS002 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS005 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS008 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Txt_BKS010 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS001 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS009 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS000 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS003 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS004 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS006 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS007 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS001 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gmBKS015 = New System.Windows.Forms.GroupBox()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.Txt_BKS077 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS080 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS083 = New System.Windows.Forms.TextBox()
        Me.Label440 = New System.Windows.Forms.Label()
        Me.Label448 = New System.Windows.Forms.Label()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Label471 = New System.Windows.Forms.Label()
        Me.Txt_BKS076 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS075 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS078 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS079 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS081 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS082 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS014 = New System.Windows.Forms.GroupBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Txt_BKS032 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS035 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS038 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Txt_BKS031 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS030 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS033 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS034 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS036 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS037 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS013 = New System.Windows.Forms.GroupBox()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Txt_BKS023 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS026 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS029 = New System.Windows.Forms.TextBox()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Txt_BKS022 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS021 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS024 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS025 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS027 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS028 = New System.Windows.Forms.TextBox()
        Me.Tab_P002 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0002 = New System.Windows.Forms.Button()
        Me.Gpb_gmBKS005 = New System.Windows.Forms.GroupBox()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Txt_BKS068 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS071 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS074 = New System.Windows.Forms.TextBox()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Txt_BKS067 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS066 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS069 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS070 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS072 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS073 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS004 = New System.Windows.Forms.GroupBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Txt_BKS059 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS062 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS065 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Txt_BKS058 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS057 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS060 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS061 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS063 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS064 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS003 = New System.Windows.Forms.GroupBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Txt_BKS050 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS053 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS056 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Txt_BKS049 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS048 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS051 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS052 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS054 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS055 = New System.Windows.Forms.TextBox()
        Me.Gpb_gmBKS002 = New System.Windows.Forms.GroupBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Txt_BKS041 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS044 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS047 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Txt_BKS040 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS039 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS042 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS043 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS045 = New System.Windows.Forms.TextBox()
        Me.Txt_BKS046 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Tab_P003 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0003 = New System.Windows.Forms.Button()
        Me.GroupBox98 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0801 = New System.Windows.Forms.Panel()
        Me.Label586 = New System.Windows.Forms.Label()
        Me.Txt_SAF009 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF010 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF011 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0800 = New System.Windows.Forms.Panel()
        Me.Label582 = New System.Windows.Forms.Label()
        Me.Txt_SAF006 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF007 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF008 = New System.Windows.Forms.TextBox()
        Me.Label580 = New System.Windows.Forms.Label()
        Me.Label579 = New System.Windows.Forms.Label()
        Me.Label577 = New System.Windows.Forms.Label()
        Me.Gpb_gm0801 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0811 = New System.Windows.Forms.GroupBox()
        Me.Panel192 = New System.Windows.Forms.Panel()
        Me.Opt_SAF000 = New System.Windows.Forms.RadioButton()
        Me.Opt_SAF001 = New System.Windows.Forms.RadioButton()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Label725 = New System.Windows.Forms.Label()
        Me.Label724 = New System.Windows.Forms.Label()
        Me.Label723 = New System.Windows.Forms.Label()
        Me.Label628 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Txt_SAF002 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF000 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF001 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0812 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0807 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0806 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0813 = New System.Windows.Forms.GroupBox()
        Me.Label697 = New System.Windows.Forms.Label()
        Me.Label696 = New System.Windows.Forms.Label()
        Me.Label726 = New System.Windows.Forms.Label()
        Me.Label629 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Txt_SAF004 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Txt_SAF003 = New System.Windows.Forms.TextBox()
        Me.Txt_SAF005 = New System.Windows.Forms.TextBox()
        Me.Label733 = New System.Windows.Forms.Label()
        Me.Label722 = New System.Windows.Forms.Label()
        Me.Tab_C010 = New System.Windows.Forms.TabControl()
        Me.Tab_P100 = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Tab_C009 = New System.Windows.Forms.TabControl()
        Me.Tab_P090 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Tab_P000.SuspendLayout()
        Me.Gpb_gm0007.SuspendLayout()
        Me.Gpb_gm0014.SuspendLayout()
        Me.Gpb_gm0013.SuspendLayout()
        Me.Gpb_gm0001.SuspendLayout()
        Me.Gpb_gm0004.SuspendLayout()
        Me.Gpb_gm0012.SuspendLayout()
        Me.Pnl_gm0012.SuspendLayout()
        Me.Pnl_gm0011.SuspendLayout()
        Me.Gpb_gm0011.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel112.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel75.SuspendLayout()
        CType(Me.GridofJoken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0002.SuspendLayout()
        CType(Me.Pic_gm0000, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0000.SuspendLayout()
        Me.Pnl_gm0001.SuspendLayout()
        Me.Tab_C000.SuspendLayout()
        Me.Tab_P001.SuspendLayout()
        Me.Gpb_gmBKS000.SuspendLayout()
        Me.Gpb_gmBKS012.SuspendLayout()
        Me.Gpb_gmBKS011.SuspendLayout()
        Me.Gpb_gmBKS010.SuspendLayout()
        Me.Gpb_gmBKS001.SuspendLayout()
        Me.Gpb_gmBKS015.SuspendLayout()
        Me.Gpb_gmBKS014.SuspendLayout()
        Me.Gpb_gmBKS013.SuspendLayout()
        Me.Tab_P002.SuspendLayout()
        Me.Gpb_gmBKS005.SuspendLayout()
        Me.Gpb_gmBKS004.SuspendLayout()
        Me.Gpb_gmBKS003.SuspendLayout()
        Me.Gpb_gmBKS002.SuspendLayout()
        Me.Tab_P003.SuspendLayout()
        Me.GroupBox98.SuspendLayout()
        Me.Pnl_gm0801.SuspendLayout()
        Me.Pnl_gm0800.SuspendLayout()
        Me.Gpb_gm0801.SuspendLayout()
        Me.Gpb_gm0811.SuspendLayout()
        Me.Panel192.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.Gpb_gm0812.SuspendLayout()
        Me.Gpb_gm0813.SuspendLayout()
        Me.Tab_C010.SuspendLayout()
        Me.Tab_P100.SuspendLayout()
        Me.Tab_C009.SuspendLayout()
        Me.Tab_P090.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("游明朝", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 1894)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(2944, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("游明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(134, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.F_ToolStripMenuItem00, Me.F_ToolStripMenuItem01, Me.F_ToolStripMenuItem04, Me.F_ToolStripMenuItem02, Me.F_ToolStripMenuItem03})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1761, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'F_ToolStripMenuItem00
        '
        Me.F_ToolStripMenuItem00.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_New, Me.MenuItem_Open, Me.MenuItem_Save, Me.MenuItem_SaveAs, Me.ToolStripSeparator3, Me.MenuItem_Print, Me.ToolStripSeparator4, Me.MenuItem_RecentFile00, Me.MenuItem_RecentFile01, Me.MenuItem_RecentFile02, Me.MenuItem_RecentFile03, Me.MenuItem_RecentFile04, Me.ToolStripSeparator5, Me.MenuItem_End})
        Me.F_ToolStripMenuItem00.Name = "F_ToolStripMenuItem00"
        Me.F_ToolStripMenuItem00.Size = New System.Drawing.Size(67, 20)
        Me.F_ToolStripMenuItem00.Text = "ファイル(&F)"
        '
        'MenuItem_New
        '
        Me.MenuItem_New.Name = "MenuItem_New"
        Me.MenuItem_New.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_New.Text = "新規(&N)"
        '
        'MenuItem_Open
        '
        Me.MenuItem_Open.Name = "MenuItem_Open"
        Me.MenuItem_Open.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_Open.Text = "開く(&O)"
        '
        'MenuItem_Save
        '
        Me.MenuItem_Save.Name = "MenuItem_Save"
        Me.MenuItem_Save.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_Save.Text = "上書き保存(&S)"
        '
        'MenuItem_SaveAs
        '
        Me.MenuItem_SaveAs.Name = "MenuItem_SaveAs"
        Me.MenuItem_SaveAs.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_SaveAs.Text = "名前を付けて保存(&A)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(174, 6)
        '
        'MenuItem_Print
        '
        Me.MenuItem_Print.Name = "MenuItem_Print"
        Me.MenuItem_Print.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_Print.Text = "帳票印刷(&P)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(174, 6)
        '
        'MenuItem_RecentFile00
        '
        Me.MenuItem_RecentFile00.Name = "MenuItem_RecentFile00"
        Me.MenuItem_RecentFile00.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile00.Text = "RecentFile"
        '
        'MenuItem_RecentFile01
        '
        Me.MenuItem_RecentFile01.Name = "MenuItem_RecentFile01"
        Me.MenuItem_RecentFile01.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile01.Text = "RecentFile"
        '
        'MenuItem_RecentFile02
        '
        Me.MenuItem_RecentFile02.Name = "MenuItem_RecentFile02"
        Me.MenuItem_RecentFile02.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile02.Text = "RecentFile"
        '
        'MenuItem_RecentFile03
        '
        Me.MenuItem_RecentFile03.Name = "MenuItem_RecentFile03"
        Me.MenuItem_RecentFile03.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile03.Text = "RecentFile"
        '
        'MenuItem_RecentFile04
        '
        Me.MenuItem_RecentFile04.Name = "MenuItem_RecentFile04"
        Me.MenuItem_RecentFile04.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_RecentFile04.Text = "RecentFile"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(174, 6)
        '
        'MenuItem_End
        '
        Me.MenuItem_End.Name = "MenuItem_End"
        Me.MenuItem_End.Size = New System.Drawing.Size(177, 22)
        Me.MenuItem_End.Text = "終了(&F)"
        '
        'F_ToolStripMenuItem01
        '
        Me.F_ToolStripMenuItem01.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_Input000, Me.MenuItem_Input008, Me.MenuItem_Input001, Me.MenuItem_Input002, Me.MenuItem_Input003, Me.MenuItem_Input006, Me.MenuItem_Input004, Me.MenuItem_Input005, Me.MenuItem_Input011, Me.MenuItem_Input007, Me.MenuItem_Input009, Me.MenuItem_Input010})
        Me.F_ToolStripMenuItem01.Name = "F_ToolStripMenuItem01"
        Me.F_ToolStripMenuItem01.Size = New System.Drawing.Size(80, 20)
        Me.F_ToolStripMenuItem01.Text = "データ入力(&I)"
        '
        'MenuItem_Input000
        '
        Me.MenuItem_Input000.Name = "MenuItem_Input000"
        Me.MenuItem_Input000.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input000.Text = "基本条件(&A)"
        '
        'MenuItem_Input008
        '
        Me.MenuItem_Input008.Name = "MenuItem_Input008"
        Me.MenuItem_Input008.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input008.Text = "計算条件(&B)"
        '
        'MenuItem_Input001
        '
        Me.MenuItem_Input001.Name = "MenuItem_Input001"
        Me.MenuItem_Input001.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input001.Text = "上部工(&C)"
        '
        'MenuItem_Input002
        '
        Me.MenuItem_Input002.Name = "MenuItem_Input002"
        Me.MenuItem_Input002.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input002.Text = "矢板(&D)"
        '
        'MenuItem_Input003
        '
        Me.MenuItem_Input003.Name = "MenuItem_Input003"
        Me.MenuItem_Input003.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input003.Text = "タイ材(&E)"
        '
        'MenuItem_Input006
        '
        Me.MenuItem_Input006.Name = "MenuItem_Input006"
        Me.MenuItem_Input006.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input006.Text = "腐食(&F)"
        '
        'MenuItem_Input004
        '
        Me.MenuItem_Input004.Name = "MenuItem_Input004"
        Me.MenuItem_Input004.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input004.Text = "土質条件(&G)"
        '
        'MenuItem_Input005
        '
        Me.MenuItem_Input005.Name = "MenuItem_Input005"
        Me.MenuItem_Input005.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input005.Text = "波条件(&H)"
        '
        'MenuItem_Input011
        '
        Me.MenuItem_Input011.Name = "MenuItem_Input011"
        Me.MenuItem_Input011.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input011.Text = "他外力(&I)"
        '
        'MenuItem_Input007
        '
        Me.MenuItem_Input007.Name = "MenuItem_Input007"
        Me.MenuItem_Input007.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input007.Text = "模式図(&J)"
        '
        'MenuItem_Input009
        '
        Me.MenuItem_Input009.Name = "MenuItem_Input009"
        Me.MenuItem_Input009.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input009.Text = "限界状態(&K)"
        '
        'MenuItem_Input010
        '
        Me.MenuItem_Input010.Name = "MenuItem_Input010"
        Me.MenuItem_Input010.Size = New System.Drawing.Size(142, 22)
        Me.MenuItem_Input010.Text = "補強・補修(&L)"
        '
        'F_ToolStripMenuItem04
        '
        Me.F_ToolStripMenuItem04.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_APD00, Me.MenuItem_APD01})
        Me.F_ToolStripMenuItem04.Name = "F_ToolStripMenuItem04"
        Me.F_ToolStripMenuItem04.Size = New System.Drawing.Size(57, 20)
        Me.F_ToolStripMenuItem04.Text = "設定(&E)"
        '
        'MenuItem_APD00
        '
        Me.MenuItem_APD00.Name = "MenuItem_APD00"
        Me.MenuItem_APD00.Size = New System.Drawing.Size(201, 22)
        Me.MenuItem_APD00.Text = "任意矢板の追加(&A)"
        '
        'MenuItem_APD01
        '
        Me.MenuItem_APD01.Name = "MenuItem_APD01"
        Me.MenuItem_APD01.Size = New System.Drawing.Size(201, 22)
        Me.MenuItem_APD01.Text = "任意腹起こし材の追加(&H)"
        '
        'F_ToolStripMenuItem02
        '
        Me.F_ToolStripMenuItem02.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_RunCal, Me.MenuItem_RunDsp})
        Me.F_ToolStripMenuItem02.Name = "F_ToolStripMenuItem02"
        Me.F_ToolStripMenuItem02.Size = New System.Drawing.Size(58, 20)
        Me.F_ToolStripMenuItem02.Text = "計算(&C)"
        '
        'MenuItem_RunCal
        '
        Me.MenuItem_RunCal.Name = "MenuItem_RunCal"
        Me.MenuItem_RunCal.Size = New System.Drawing.Size(138, 22)
        Me.MenuItem_RunCal.Text = "実行(&S)"
        '
        'MenuItem_RunDsp
        '
        Me.MenuItem_RunDsp.Name = "MenuItem_RunDsp"
        Me.MenuItem_RunDsp.Size = New System.Drawing.Size(138, 22)
        Me.MenuItem_RunDsp.Text = "結果表示(&D)"
        '
        'F_ToolStripMenuItem03
        '
        Me.F_ToolStripMenuItem03.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem_HelpM, Me.MenuItem_HelpN, Me.MenuItem_FAQ, Me.ToolStripSeparator6, Me.MenuItem_HelpV, Me.ToolStripSeparator7, Me.MenuItem_User_Page, Me.MenuItem_RevRec, Me.MenuItem_Update, Me.MenuItem_NewVer})
        Me.F_ToolStripMenuItem03.Name = "F_ToolStripMenuItem03"
        Me.F_ToolStripMenuItem03.Size = New System.Drawing.Size(65, 20)
        Me.F_ToolStripMenuItem03.Text = "ヘルプ(&H)"
        '
        'MenuItem_HelpM
        '
        Me.MenuItem_HelpM.Name = "MenuItem_HelpM"
        Me.MenuItem_HelpM.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_HelpM.Text = "操作説明(&M)"
        '
        'MenuItem_HelpN
        '
        Me.MenuItem_HelpN.Name = "MenuItem_HelpN"
        Me.MenuItem_HelpN.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_HelpN.Text = "商品概説(&N)"
        '
        'MenuItem_FAQ
        '
        Me.MenuItem_FAQ.Name = "MenuItem_FAQ"
        Me.MenuItem_FAQ.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_FAQ.Text = "よくあるご質問(&Q)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(241, 6)
        '
        'MenuItem_HelpV
        '
        Me.MenuItem_HelpV.Name = "MenuItem_HelpV"
        Me.MenuItem_HelpV.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_HelpV.Text = "バージョン情報(&A)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(241, 6)
        '
        'MenuItem_User_Page
        '
        Me.MenuItem_User_Page.Name = "MenuItem_User_Page"
        Me.MenuItem_User_Page.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_User_Page.Text = "ライセンス認証ユーザーページ(&W)"
        '
        'MenuItem_RevRec
        '
        Me.MenuItem_RevRec.Name = "MenuItem_RevRec"
        Me.MenuItem_RevRec.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_RevRec.Text = "更新履歴の確認(&R)"
        '
        'MenuItem_Update
        '
        Me.MenuItem_Update.Name = "MenuItem_Update"
        Me.MenuItem_Update.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_Update.Text = "最新バージョンの確認(&U)"
        '
        'MenuItem_NewVer
        '
        Me.MenuItem_NewVer.Name = "MenuItem_NewVer"
        Me.MenuItem_NewVer.Size = New System.Drawing.Size(244, 22)
        Me.MenuItem_NewVer.Text = "起動時に最新バージョンをチェック(&V)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator2, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1761, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "新規"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "開く"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "上書き保存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "計算実行"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "帳票印刷"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ヘルプ"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Bt00, Me.Tool_Bt08, Me.Tool_Bt01, Me.Tool_Bt02, Me.Tool_Bt03, Me.Tool_Bt06, Me.Tool_Bt04, Me.Tool_Bt05, Me.Tool_Bt11, Me.Tool_Bt07, Me.Tool_Bt09, Me.Tool_Bt10})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1761, 43)
        Me.ToolStrip2.TabIndex = 24
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'Tool_Bt00
        '
        Me.Tool_Bt00.AutoSize = False
        Me.Tool_Bt00.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt00.Image = CType(resources.GetObject("Tool_Bt00.Image"), System.Drawing.Image)
        Me.Tool_Bt00.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt00.Name = "Tool_Bt00"
        Me.Tool_Bt00.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt00.Text = "基本条件"
        Me.Tool_Bt00.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt08
        '
        Me.Tool_Bt08.AutoSize = False
        Me.Tool_Bt08.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt08.Image = CType(resources.GetObject("Tool_Bt08.Image"), System.Drawing.Image)
        Me.Tool_Bt08.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt08.Name = "Tool_Bt08"
        Me.Tool_Bt08.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt08.Text = "計算条件"
        Me.Tool_Bt08.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt01
        '
        Me.Tool_Bt01.AutoSize = False
        Me.Tool_Bt01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt01.Image = CType(resources.GetObject("Tool_Bt01.Image"), System.Drawing.Image)
        Me.Tool_Bt01.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt01.Name = "Tool_Bt01"
        Me.Tool_Bt01.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt01.Text = "上部工"
        Me.Tool_Bt01.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt02
        '
        Me.Tool_Bt02.AutoSize = False
        Me.Tool_Bt02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt02.Image = CType(resources.GetObject("Tool_Bt02.Image"), System.Drawing.Image)
        Me.Tool_Bt02.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt02.Name = "Tool_Bt02"
        Me.Tool_Bt02.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt02.Text = "矢板"
        Me.Tool_Bt02.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt03
        '
        Me.Tool_Bt03.AutoSize = False
        Me.Tool_Bt03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt03.Image = CType(resources.GetObject("Tool_Bt03.Image"), System.Drawing.Image)
        Me.Tool_Bt03.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt03.Name = "Tool_Bt03"
        Me.Tool_Bt03.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt03.Text = "タイ材"
        Me.Tool_Bt03.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt06
        '
        Me.Tool_Bt06.AutoSize = False
        Me.Tool_Bt06.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt06.Image = CType(resources.GetObject("Tool_Bt06.Image"), System.Drawing.Image)
        Me.Tool_Bt06.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt06.Name = "Tool_Bt06"
        Me.Tool_Bt06.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt06.Text = "腐食"
        Me.Tool_Bt06.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt04
        '
        Me.Tool_Bt04.AutoSize = False
        Me.Tool_Bt04.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt04.Image = CType(resources.GetObject("Tool_Bt04.Image"), System.Drawing.Image)
        Me.Tool_Bt04.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt04.Name = "Tool_Bt04"
        Me.Tool_Bt04.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt04.Text = "土質条件"
        Me.Tool_Bt04.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt05
        '
        Me.Tool_Bt05.AutoSize = False
        Me.Tool_Bt05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt05.Image = CType(resources.GetObject("Tool_Bt05.Image"), System.Drawing.Image)
        Me.Tool_Bt05.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt05.Name = "Tool_Bt05"
        Me.Tool_Bt05.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt05.Text = "波条件"
        Me.Tool_Bt05.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt11
        '
        Me.Tool_Bt11.AutoSize = False
        Me.Tool_Bt11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt11.Image = CType(resources.GetObject("Tool_Bt11.Image"), System.Drawing.Image)
        Me.Tool_Bt11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt11.Name = "Tool_Bt11"
        Me.Tool_Bt11.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt11.Text = "他外力"
        Me.Tool_Bt11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt07
        '
        Me.Tool_Bt07.AutoSize = False
        Me.Tool_Bt07.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt07.Image = CType(resources.GetObject("Tool_Bt07.Image"), System.Drawing.Image)
        Me.Tool_Bt07.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt07.Name = "Tool_Bt07"
        Me.Tool_Bt07.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt07.Text = "模式図"
        Me.Tool_Bt07.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt09
        '
        Me.Tool_Bt09.AutoSize = False
        Me.Tool_Bt09.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt09.Image = CType(resources.GetObject("Tool_Bt09.Image"), System.Drawing.Image)
        Me.Tool_Bt09.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt09.Name = "Tool_Bt09"
        Me.Tool_Bt09.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt09.Text = "限界状態"
        Me.Tool_Bt09.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tool_Bt10
        '
        Me.Tool_Bt10.AutoSize = False
        Me.Tool_Bt10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tool_Bt10.Image = CType(resources.GetObject("Tool_Bt10.Image"), System.Drawing.Image)
        Me.Tool_Bt10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Tool_Bt10.Name = "Tool_Bt10"
        Me.Tool_Bt10.Size = New System.Drawing.Size(70, 40)
        Me.Tool_Bt10.Text = "補強･補修"
        Me.Tool_Bt10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Tab_P000
        '
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0007)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0014)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0013)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0001)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0004)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0012)
        Me.Tab_P000.Controls.Add(Me.Pnl_gm0011)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0002)
        Me.Tab_P000.Controls.Add(Me.Pic_gm0000)
        Me.Tab_P000.Controls.Add(Me.Gpb_gm0000)
        Me.Tab_P000.Controls.Add(Me.Bt_Help0000)
        Me.Tab_P000.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Name = "Tab_P000"
        Me.Tab_P000.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P000.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P000.TabIndex = 0
        Me.Tab_P000.Text = "条件その１"
        Me.Tab_P000.UseVisualStyleBackColor = True
        '
        'Gpb_gm0007
        '
        Me.Gpb_gm0007.Controls.Add(Me.Label73)
        Me.Gpb_gm0007.Controls.Add(Me.Label74)
        Me.Gpb_gm0007.Controls.Add(Me.Txt_gm0009)
        Me.Gpb_gm0007.Location = New System.Drawing.Point(624, 8)
        Me.Gpb_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0007.Name = "Gpb_gm0007"
        Me.Gpb_gm0007.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0007.Size = New System.Drawing.Size(231, 52)
        Me.Gpb_gm0007.TabIndex = 4
        Me.Gpb_gm0007.TabStop = False
        Me.Gpb_gm0007.Text = "コンクリート基準強度"
        Me.Gpb_gm0007.Visible = False
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(99, 25)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(8, 10)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "2"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(49, 28)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(67, 15)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "(N/mm  )"
        '
        'Txt_gm0009
        '
        Me.Txt_gm0009.Location = New System.Drawing.Point(128, 24)
        Me.Txt_gm0009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0009.Name = "Txt_gm0009"
        Me.Txt_gm0009.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0009.TabIndex = 0
        Me.Txt_gm0009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0014
        '
        Me.Gpb_gm0014.Controls.Add(Me.Opt_gm0005)
        Me.Gpb_gm0014.Controls.Add(Me.Opt_gm0004)
        Me.Gpb_gm0014.Location = New System.Drawing.Point(275, 56)
        Me.Gpb_gm0014.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0014.Name = "Gpb_gm0014"
        Me.Gpb_gm0014.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0014.Size = New System.Drawing.Size(280, 76)
        Me.Gpb_gm0014.TabIndex = 36
        Me.Gpb_gm0014.TabStop = False
        Me.Gpb_gm0014.Text = "部分係数を考慮した検討"
        '
        'Opt_gm0005
        '
        Me.Opt_gm0005.AutoSize = True
        Me.Opt_gm0005.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0005.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0005.Name = "Opt_gm0005"
        Me.Opt_gm0005.Size = New System.Drawing.Size(91, 19)
        Me.Opt_gm0005.TabIndex = 1
        Me.Opt_gm0005.TabStop = True
        Me.Opt_gm0005.Text = "検討しない"
        Me.Opt_gm0005.UseVisualStyleBackColor = True
        '
        'Opt_gm0004
        '
        Me.Opt_gm0004.AutoSize = True
        Me.Opt_gm0004.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0004.Name = "Opt_gm0004"
        Me.Opt_gm0004.Size = New System.Drawing.Size(79, 19)
        Me.Opt_gm0004.TabIndex = 0
        Me.Opt_gm0004.TabStop = True
        Me.Opt_gm0004.Text = "検討する"
        Me.Opt_gm0004.UseVisualStyleBackColor = True
        '
        'Gpb_gm0013
        '
        Me.Gpb_gm0013.Controls.Add(Me.Opt_gm0007)
        Me.Gpb_gm0013.Controls.Add(Me.Opt_gm0006)
        Me.Gpb_gm0013.Location = New System.Drawing.Point(351, 136)
        Me.Gpb_gm0013.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0013.Name = "Gpb_gm0013"
        Me.Gpb_gm0013.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0013.Size = New System.Drawing.Size(205, 76)
        Me.Gpb_gm0013.TabIndex = 3
        Me.Gpb_gm0013.TabStop = False
        Me.Gpb_gm0013.Text = "地震時・津波時"
        '
        'Opt_gm0007
        '
        Me.Opt_gm0007.AutoSize = True
        Me.Opt_gm0007.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0007.Name = "Opt_gm0007"
        Me.Opt_gm0007.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0007.TabIndex = 1
        Me.Opt_gm0007.TabStop = True
        Me.Opt_gm0007.Text = "二方向を考慮"
        Me.Opt_gm0007.UseVisualStyleBackColor = True
        '
        'Opt_gm0006
        '
        Me.Opt_gm0006.AutoSize = True
        Me.Opt_gm0006.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0006.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0006.Name = "Opt_gm0006"
        Me.Opt_gm0006.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0006.TabIndex = 0
        Me.Opt_gm0006.TabStop = True
        Me.Opt_gm0006.Text = "一方向を考慮"
        Me.Opt_gm0006.UseVisualStyleBackColor = True
        '
        'Gpb_gm0001
        '
        Me.Gpb_gm0001.Controls.Add(Me.Opt_gm0001)
        Me.Gpb_gm0001.Controls.Add(Me.Opt_gm0000)
        Me.Gpb_gm0001.Location = New System.Drawing.Point(33, 57)
        Me.Gpb_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0001.Name = "Gpb_gm0001"
        Me.Gpb_gm0001.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0001.Size = New System.Drawing.Size(231, 76)
        Me.Gpb_gm0001.TabIndex = 1
        Me.Gpb_gm0001.TabStop = False
        Me.Gpb_gm0001.Text = "設計法"
        '
        'Opt_gm0001
        '
        Me.Opt_gm0001.AutoSize = True
        Me.Opt_gm0001.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0001.Name = "Opt_gm0001"
        Me.Opt_gm0001.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0001.TabIndex = 1
        Me.Opt_gm0001.TabStop = True
        Me.Opt_gm0001.Text = "漁港基準"
        Me.Opt_gm0001.UseVisualStyleBackColor = True
        '
        'Opt_gm0000
        '
        Me.Opt_gm0000.AutoSize = True
        Me.Opt_gm0000.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0000.Name = "Opt_gm0000"
        Me.Opt_gm0000.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0000.TabIndex = 0
        Me.Opt_gm0000.TabStop = True
        Me.Opt_gm0000.Text = "港湾基準"
        Me.Opt_gm0000.UseVisualStyleBackColor = True
        '
        'Gpb_gm0004
        '
        Me.Gpb_gm0004.Controls.Add(Me.Txt_gm0006)
        Me.Gpb_gm0004.Controls.Add(Me.Label611)
        Me.Gpb_gm0004.Controls.Add(Me.Label115)
        Me.Gpb_gm0004.Controls.Add(Me.Txt_gm0002)
        Me.Gpb_gm0004.Controls.Add(Me.Label102)
        Me.Gpb_gm0004.Controls.Add(Me.Txt_gm0005)
        Me.Gpb_gm0004.Controls.Add(Me.Txt_gm0004)
        Me.Gpb_gm0004.Controls.Add(Me.Label5)
        Me.Gpb_gm0004.Controls.Add(Me.Txt_gm0003)
        Me.Gpb_gm0004.Controls.Add(Me.Txt_gm0001)
        Me.Gpb_gm0004.Controls.Add(Me.Label2)
        Me.Gpb_gm0004.Controls.Add(Me.Label1)
        Me.Gpb_gm0004.Location = New System.Drawing.Point(33, 136)
        Me.Gpb_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0004.Name = "Gpb_gm0004"
        Me.Gpb_gm0004.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0004.Size = New System.Drawing.Size(308, 164)
        Me.Gpb_gm0004.TabIndex = 2
        Me.Gpb_gm0004.TabStop = False
        Me.Gpb_gm0004.Text = "形状寸法(m)"
        '
        'Txt_gm0006
        '
        Me.Txt_gm0006.Location = New System.Drawing.Point(210, 134)
        Me.Txt_gm0006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0006.Name = "Txt_gm0006"
        Me.Txt_gm0006.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0006.TabIndex = 5
        Me.Txt_gm0006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label611
        '
        Me.Label611.AutoSize = True
        Me.Label611.Location = New System.Drawing.Point(13, 40)
        Me.Label611.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(118, 15)
        Me.Label611.TabIndex = 15
        Me.Label611.Text = "b. タイ材取付点高"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(16, 137)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(95, 15)
        Me.Label115.TabIndex = 14
        Me.Label115.Text = "f. 矢板下端高"
        '
        'Txt_gm0002
        '
        Me.Txt_gm0002.Location = New System.Drawing.Point(210, 38)
        Me.Txt_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0002.Name = "Txt_gm0002"
        Me.Txt_gm0002.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0002.TabIndex = 1
        Me.Txt_gm0002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(13, 66)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(113, 15)
        Me.Label102.TabIndex = 12
        Me.Label102.Text = "c. 上部工底面高"
        '
        'Txt_gm0005
        '
        Me.Txt_gm0005.Location = New System.Drawing.Point(210, 110)
        Me.Txt_gm0005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0005.Name = "Txt_gm0005"
        Me.Txt_gm0005.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0005.TabIndex = 4
        Me.Txt_gm0005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0004
        '
        Me.Txt_gm0004.Location = New System.Drawing.Point(210, 86)
        Me.Txt_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0004.Name = "Txt_gm0004"
        Me.Txt_gm0004.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0004.TabIndex = 3
        Me.Txt_gm0004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 114)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "e. 矢板設置幅"
        '
        'Txt_gm0003
        '
        Me.Txt_gm0003.Location = New System.Drawing.Point(210, 62)
        Me.Txt_gm0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0003.Name = "Txt_gm0003"
        Me.Txt_gm0003.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0003.TabIndex = 2
        Me.Txt_gm0003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0001
        '
        Me.Txt_gm0001.Location = New System.Drawing.Point(210, 14)
        Me.Txt_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0001.Name = "Txt_gm0001"
        Me.Txt_gm0001.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0001.TabIndex = 0
        Me.Txt_gm0001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 89)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "d. 設計海底面高"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "a. 上部工天端高"
        '
        'Gpb_gm0012
        '
        Me.Gpb_gm0012.Controls.Add(Me.Pnl_gm0012)
        Me.Gpb_gm0012.Location = New System.Drawing.Point(351, 223)
        Me.Gpb_gm0012.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0012.Name = "Gpb_gm0012"
        Me.Gpb_gm0012.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0012.Size = New System.Drawing.Size(205, 76)
        Me.Gpb_gm0012.TabIndex = 5
        Me.Gpb_gm0012.TabStop = False
        Me.Gpb_gm0012.Text = "根固めブロック－厚さ(m)"
        '
        'Pnl_gm0012
        '
        Me.Pnl_gm0012.Controls.Add(Me.Txt_gm0007)
        Me.Pnl_gm0012.Controls.Add(Me.Label591)
        Me.Pnl_gm0012.Controls.Add(Me.Txt_gm0008)
        Me.Pnl_gm0012.Controls.Add(Me.Label592)
        Me.Pnl_gm0012.Location = New System.Drawing.Point(10, 19)
        Me.Pnl_gm0012.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0012.Name = "Pnl_gm0012"
        Me.Pnl_gm0012.Size = New System.Drawing.Size(191, 50)
        Me.Pnl_gm0012.TabIndex = 6
        '
        'Txt_gm0007
        '
        Me.Txt_gm0007.Location = New System.Drawing.Point(106, 1)
        Me.Txt_gm0007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0007.Name = "Txt_gm0007"
        Me.Txt_gm0007.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0007.TabIndex = 0
        Me.Txt_gm0007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Location = New System.Drawing.Point(4, 30)
        Me.Label591.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(53, 15)
        Me.Label591.TabIndex = 9
        Me.Label591.Text = "h. 港内"
        '
        'Txt_gm0008
        '
        Me.Txt_gm0008.Location = New System.Drawing.Point(106, 26)
        Me.Txt_gm0008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0008.Name = "Txt_gm0008"
        Me.Txt_gm0008.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0008.TabIndex = 1
        Me.Txt_gm0008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label592
        '
        Me.Label592.AutoSize = True
        Me.Label592.Location = New System.Drawing.Point(3, 4)
        Me.Label592.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(52, 15)
        Me.Label592.TabIndex = 5
        Me.Label592.Text = "g. 港外"
        '
        'Pnl_gm0011
        '
        Me.Pnl_gm0011.Controls.Add(Me.Gpb_gm0011)
        Me.Pnl_gm0011.Controls.Add(Me.Label684)
        Me.Pnl_gm0011.Location = New System.Drawing.Point(25, 301)
        Me.Pnl_gm0011.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0011.Name = "Pnl_gm0011"
        Me.Pnl_gm0011.Size = New System.Drawing.Size(535, 231)
        Me.Pnl_gm0011.TabIndex = 6
        '
        'Gpb_gm0011
        '
        Me.Gpb_gm0011.Controls.Add(Me.Panel78)
        Me.Gpb_gm0011.Location = New System.Drawing.Point(9, 3)
        Me.Gpb_gm0011.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0011.Name = "Gpb_gm0011"
        Me.Gpb_gm0011.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0011.Size = New System.Drawing.Size(522, 213)
        Me.Gpb_gm0011.TabIndex = 5
        Me.Gpb_gm0011.TabStop = False
        Me.Gpb_gm0011.Text = "検討条件"
        '
        'Panel78
        '
        Me.Panel78.Controls.Add(Me.Lbl_gm0019)
        Me.Panel78.Controls.Add(Me.Lbl_gm0018)
        Me.Panel78.Controls.Add(Me.Label75)
        Me.Panel78.Controls.Add(Me.Label265)
        Me.Panel78.Controls.Add(Me.Label9)
        Me.Panel78.Controls.Add(Me.Lbl_gm0014)
        Me.Panel78.Controls.Add(Me.Lbl_gm0020)
        Me.Panel78.Controls.Add(Me.Lbl_gm0012)
        Me.Panel78.Controls.Add(Me.Lbl_gm0013)
        Me.Panel78.Controls.Add(Me.Lbl_gm0011)
        Me.Panel78.Controls.Add(Me.Lbl_gm0010)
        Me.Panel78.Controls.Add(Me.Panel112)
        Me.Panel78.Controls.Add(Me.Panel76)
        Me.Panel78.Controls.Add(Me.Panel75)
        Me.Panel78.Controls.Add(Me.GridofJoken)
        Me.Panel78.Location = New System.Drawing.Point(8, 14)
        Me.Panel78.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(507, 196)
        Me.Panel78.TabIndex = 0
        '
        'Lbl_gm0019
        '
        Me.Lbl_gm0019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0019.Location = New System.Drawing.Point(464, 28)
        Me.Lbl_gm0019.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0019.Name = "Lbl_gm0019"
        Me.Lbl_gm0019.Size = New System.Drawing.Size(40, 60)
        Me.Lbl_gm0019.TabIndex = 74
        Me.Lbl_gm0019.Text = "引" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時"
        Me.Lbl_gm0019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0018
        '
        Me.Lbl_gm0018.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0018.Location = New System.Drawing.Point(425, 28)
        Me.Lbl_gm0018.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0018.Name = "Lbl_gm0018"
        Me.Lbl_gm0018.Size = New System.Drawing.Size(40, 60)
        Me.Lbl_gm0018.TabIndex = 73
        Me.Lbl_gm0018.Text = "押" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時"
        Me.Lbl_gm0018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(386, 28)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 60)
        Me.Label75.TabIndex = 72
        Me.Label75.Text = "港" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "側"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label265.Location = New System.Drawing.Point(347, 28)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(40, 60)
        Me.Label265.TabIndex = 71
        Me.Label265.Text = "港" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "側"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(308, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 60)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "谷"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0014
        '
        Me.Lbl_gm0014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0014.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gm0014.Location = New System.Drawing.Point(269, 28)
        Me.Lbl_gm0014.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0014.Name = "Lbl_gm0014"
        Me.Lbl_gm0014.Size = New System.Drawing.Size(40, 60)
        Me.Lbl_gm0014.TabIndex = 69
        Me.Lbl_gm0014.Text = "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "山"
        Me.Lbl_gm0014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0020
        '
        Me.Lbl_gm0020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0020.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gm0020.Location = New System.Drawing.Point(509, 49)
        Me.Lbl_gm0020.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0020.Name = "Lbl_gm0020"
        Me.Lbl_gm0020.Size = New System.Drawing.Size(40, 42)
        Me.Lbl_gm0020.TabIndex = 38
        Me.Lbl_gm0020.Text = "押波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時"
        Me.Lbl_gm0020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0012
        '
        Me.Lbl_gm0012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0012.Location = New System.Drawing.Point(425, 5)
        Me.Lbl_gm0012.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0012.Name = "Lbl_gm0012"
        Me.Lbl_gm0012.Size = New System.Drawing.Size(79, 24)
        Me.Lbl_gm0012.TabIndex = 68
        Me.Lbl_gm0012.Text = "津波時"
        Me.Lbl_gm0012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0013
        '
        Me.Lbl_gm0013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0013.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gm0013.Location = New System.Drawing.Point(509, 5)
        Me.Lbl_gm0013.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0013.Name = "Lbl_gm0013"
        Me.Lbl_gm0013.Size = New System.Drawing.Size(40, 42)
        Me.Lbl_gm0013.TabIndex = 37
        Me.Lbl_gm0013.Text = "津波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時"
        Me.Lbl_gm0013.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0011
        '
        Me.Lbl_gm0011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0011.Location = New System.Drawing.Point(347, 5)
        Me.Lbl_gm0011.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0011.Name = "Lbl_gm0011"
        Me.Lbl_gm0011.Size = New System.Drawing.Size(79, 24)
        Me.Lbl_gm0011.TabIndex = 67
        Me.Lbl_gm0011.Text = "地震時"
        Me.Lbl_gm0011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0010
        '
        Me.Lbl_gm0010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0010.Location = New System.Drawing.Point(269, 5)
        Me.Lbl_gm0010.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0010.Name = "Lbl_gm0010"
        Me.Lbl_gm0010.Size = New System.Drawing.Size(79, 24)
        Me.Lbl_gm0010.TabIndex = 38
        Me.Lbl_gm0010.Text = "常時"
        Me.Lbl_gm0010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel112
        '
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel112.Controls.Add(Me.Label60)
        Me.Panel112.Controls.Add(Me.Label406)
        Me.Panel112.Location = New System.Drawing.Point(202, 5)
        Me.Panel112.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(68, 83)
        Me.Panel112.TabIndex = 45
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(23, 50)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 15)
        Me.Label60.TabIndex = 38
        Me.Label60.Text = "(m)"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(-1, 18)
        Me.Label406.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(67, 15)
        Me.Label406.TabIndex = 37
        Me.Label406.Text = "中詰水位"
        '
        'Panel76
        '
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.Label305)
        Me.Panel76.Controls.Add(Me.Label300)
        Me.Panel76.Location = New System.Drawing.Point(4, 5)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(132, 83)
        Me.Panel76.TabIndex = 38
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(27, 50)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(75, 15)
        Me.Label305.TabIndex = 38
        Me.Label305.Text = "半角8文字"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(20, 18)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(97, 15)
        Me.Label300.TabIndex = 37
        Me.Label300.Text = "検討潮位名称"
        '
        'Panel75
        '
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.Label304)
        Me.Panel75.Controls.Add(Me.Label294)
        Me.Panel75.Location = New System.Drawing.Point(135, 5)
        Me.Panel75.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(68, 83)
        Me.Panel75.TabIndex = 39
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(21, 50)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(28, 15)
        Me.Label304.TabIndex = 38
        Me.Label304.Text = "(m)"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(-1, 18)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(67, 15)
        Me.Label294.TabIndex = 37
        Me.Label294.Text = "検討潮位"
        '
        'GridofJoken
        '
        Me.GridofJoken.AEC_Cell_Col_Flg = True
        Me.GridofJoken.AEC_Cell_EditFlg = True
        Me.GridofJoken.AEC_Cell_MAX_Value = 0
        Me.GridofJoken.AEC_Cell_MIN_Value = 0
        Me.GridofJoken.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofJoken.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofJoken.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofJoken.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofJoken.AEC_EnterFlg = False
        Me.GridofJoken.AEC_GridName = ""
        Me.GridofJoken.AEC_Gyo_CFlg = False
        Me.GridofJoken.AEC_Gyo_Nmax = 0
        Me.GridofJoken.AEC_HelpMsgCtl = Nothing
        Me.GridofJoken.AEC_HelpMsgFlag = False
        Me.GridofJoken.Aec_Img_Click_Flg = True
        Me.GridofJoken.AEC_Img_Enb_Change = 0
        Me.GridofJoken.AEC_KeyCmdDelFlg = False
        Me.GridofJoken.AEC_LeaveEv_Flg = 0
        Me.GridofJoken.AEC_LineMenuFlag = False
        Me.GridofJoken.AEC_LineNoFlag = False
        Me.GridofJoken.AEC_ReadOnly_Flg = False
        Me.GridofJoken.AEC_RowCount = 0
        Me.GridofJoken.AEC_SelectCellColor_Flg = False
        Me.GridofJoken.AEC_Txt_Enb_Change = 0
        Me.GridofJoken.AllowUserToAddRows = False
        Me.GridofJoken.AllowUserToDeleteRows = False
        Me.GridofJoken.AllowUserToResizeColumns = False
        Me.GridofJoken.AllowUserToResizeRows = False
        Me.GridofJoken.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofJoken.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.GridofJoken.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofJoken.DefaultCellStyle = DataGridViewCellStyle10
        Me.GridofJoken.Location = New System.Drawing.Point(4, 87)
        Me.GridofJoken.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofJoken.Name = "GridofJoken"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofJoken.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.GridofJoken.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofJoken.RowTemplate.Height = 18
        Me.GridofJoken.ShowCellToolTips = False
        Me.GridofJoken.Size = New System.Drawing.Size(500, 105)
        Me.GridofJoken.TabIndex = 0
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label684.ForeColor = System.Drawing.Color.Red
        Me.Label684.Location = New System.Drawing.Point(13, 217)
        Me.Label684.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(515, 12)
        Me.Label684.TabIndex = 6
        Me.Label684.Text = "地震時・津波時では、「二方向を考慮」かつ「ラーメン式構造物としての設計法」の組み合わせは推奨しません"
        '
        'Gpb_gm0002
        '
        Me.Gpb_gm0002.Controls.Add(Me.Opt_gm0003)
        Me.Gpb_gm0002.Controls.Add(Me.Opt_gm0002)
        Me.Gpb_gm0002.Location = New System.Drawing.Point(681, 304)
        Me.Gpb_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0002.Name = "Gpb_gm0002"
        Me.Gpb_gm0002.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0002.Size = New System.Drawing.Size(231, 76)
        Me.Gpb_gm0002.TabIndex = 26
        Me.Gpb_gm0002.TabStop = False
        Me.Gpb_gm0002.Text = "構造形式"
        Me.Gpb_gm0002.Visible = False
        '
        'Opt_gm0003
        '
        Me.Opt_gm0003.AutoSize = True
        Me.Opt_gm0003.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0003.Name = "Opt_gm0003"
        Me.Opt_gm0003.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0003.TabIndex = 1
        Me.Opt_gm0003.TabStop = True
        Me.Opt_gm0003.Text = "防波堤"
        Me.Opt_gm0003.UseVisualStyleBackColor = True
        '
        'Opt_gm0002
        '
        Me.Opt_gm0002.AutoSize = True
        Me.Opt_gm0002.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0002.Name = "Opt_gm0002"
        Me.Opt_gm0002.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0002.TabIndex = 0
        Me.Opt_gm0002.TabStop = True
        Me.Opt_gm0002.Text = "係船岸"
        Me.Opt_gm0002.UseVisualStyleBackColor = True
        '
        'Pic_gm0000
        '
        Me.Pic_gm0000.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0000.Location = New System.Drawing.Point(571, 29)
        Me.Pic_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0000.Name = "Pic_gm0000"
        Me.Pic_gm0000.Size = New System.Drawing.Size(328, 486)
        Me.Pic_gm0000.TabIndex = 25
        Me.Pic_gm0000.TabStop = False
        '
        'Gpb_gm0000
        '
        Me.Gpb_gm0000.Controls.Add(Me.Txt_gm0000)
        Me.Gpb_gm0000.Location = New System.Drawing.Point(33, 5)
        Me.Gpb_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0000.Name = "Gpb_gm0000"
        Me.Gpb_gm0000.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0000.Size = New System.Drawing.Size(522, 49)
        Me.Gpb_gm0000.TabIndex = 0
        Me.Gpb_gm0000.TabStop = False
        Me.Gpb_gm0000.Text = "業務名称（半角６０文字まで）"
        '
        'Txt_gm0000
        '
        Me.Txt_gm0000.Location = New System.Drawing.Point(12, 19)
        Me.Txt_gm0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0000.Name = "Txt_gm0000"
        Me.Txt_gm0000.Size = New System.Drawing.Size(501, 22)
        Me.Txt_gm0000.TabIndex = 0
        '
        'Bt_Help0000
        '
        Me.Bt_Help0000.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0000.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0000.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0000.Name = "Bt_Help0000"
        Me.Bt_Help0000.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0000.TabIndex = 20
        Me.Bt_Help0000.Text = "ヘルプ"
        Me.Bt_Help0000.UseVisualStyleBackColor = True
        '
        'Pnl_gm0001
        '
        Me.Pnl_gm0001.Controls.Add(Me.TextBox128)
        Me.Pnl_gm0001.Controls.Add(Me.Label219)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox129)
        Me.Pnl_gm0001.Controls.Add(Me.Label241)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox130)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox131)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox132)
        Me.Pnl_gm0001.Controls.Add(Me.TextBox133)
        Me.Pnl_gm0001.Controls.Add(Me.Label246)
        Me.Pnl_gm0001.Controls.Add(Me.Label247)
        Me.Pnl_gm0001.Location = New System.Drawing.Point(37, 1788)
        Me.Pnl_gm0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0001.Name = "Pnl_gm0001"
        Me.Pnl_gm0001.Size = New System.Drawing.Size(555, 50)
        Me.Pnl_gm0001.TabIndex = 24
        Me.Pnl_gm0001.Visible = False
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(264, 0)
        Me.TextBox128.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(91, 22)
        Me.TextBox128.TabIndex = 6
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(3, 4)
        Me.Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(44, 15)
        Me.Label219.TabIndex = 5
        Me.Label219.Text = "S.W.L."
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(359, 0)
        Me.TextBox129.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(91, 22)
        Me.TextBox129.TabIndex = 6
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(3, 30)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(67, 15)
        Me.Label241.TabIndex = 7
        Me.Label241.Text = "背面水位"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(453, 26)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(91, 22)
        Me.TextBox130.TabIndex = 13
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(264, 26)
        Me.TextBox131.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(91, 22)
        Me.TextBox131.TabIndex = 8
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(453, 0)
        Me.TextBox132.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(91, 22)
        Me.TextBox132.TabIndex = 12
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(359, 26)
        Me.TextBox133.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(91, 22)
        Me.TextBox133.TabIndex = 8
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(216, 9)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(28, 15)
        Me.Label246.TabIndex = 11
        Me.Label246.Text = "(m)"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(216, 35)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(28, 15)
        Me.Label247.TabIndex = 10
        Me.Label247.Text = "(m)"
        '
        'Tab_C000
        '
        Me.Tab_C000.Controls.Add(Me.Tab_P000)
        Me.Tab_C000.Controls.Add(Me.Tab_P001)
        Me.Tab_C000.Controls.Add(Me.Tab_P002)
        Me.Tab_C000.Controls.Add(Me.Tab_P003)
        Me.Tab_C000.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C000.Location = New System.Drawing.Point(43, 170)
        Me.Tab_C000.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C000.Name = "Tab_C000"
        Me.Tab_C000.SelectedIndex = 0
        Me.Tab_C000.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C000.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C000.TabIndex = 20
        '
        'Tab_P001
        '
        Me.Tab_P001.Controls.Add(Me.Bt_Help0001)
        Me.Tab_P001.Controls.Add(Me.Gpb_gmBKS000)
        Me.Tab_P001.Controls.Add(Me.Gpb_gmBKS001)
        Me.Tab_P001.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P001.Name = "Tab_P001"
        Me.Tab_P001.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P001.TabIndex = 4
        Me.Tab_P001.Text = "部分係数１"
        Me.Tab_P001.UseVisualStyleBackColor = True
        '
        'Bt_Help0001
        '
        Me.Bt_Help0001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0001.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0001.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0001.Name = "Bt_Help0001"
        Me.Bt_Help0001.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0001.TabIndex = 21
        Me.Bt_Help0001.Text = "ヘルプ"
        Me.Bt_Help0001.UseVisualStyleBackColor = True
        '
        'Gpb_gmBKS000
        '
        Me.Gpb_gmBKS000.Controls.Add(Me.Gpb_gmBKS012)
        Me.Gpb_gmBKS000.Controls.Add(Me.Gpb_gmBKS011)
        Me.Gpb_gmBKS000.Location = New System.Drawing.Point(50, 43)
        Me.Gpb_gmBKS000.Name = "Gpb_gmBKS000"
        Me.Gpb_gmBKS000.Size = New System.Drawing.Size(395, 328)
        Me.Gpb_gmBKS000.TabIndex = 0
        Me.Gpb_gmBKS000.TabStop = False
        Me.Gpb_gmBKS000.Text = "矢板壁の根入れ長"
        '
        'Gpb_gmBKS012
        '
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS020)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS018)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS019)
        Me.Gpb_gmBKS012.Controls.Add(Me.Label4)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS014)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS017)
        Me.Gpb_gmBKS012.Controls.Add(Me.Label116)
        Me.Gpb_gmBKS012.Controls.Add(Me.Label117)
        Me.Gpb_gmBKS012.Controls.Add(Me.Label118)
        Me.Gpb_gmBKS012.Controls.Add(Me.Label119)
        Me.Gpb_gmBKS012.Controls.Add(Me.Label120)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS012)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS013)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS015)
        Me.Gpb_gmBKS012.Controls.Add(Me.Txt_BKS016)
        Me.Gpb_gmBKS012.Location = New System.Drawing.Point(5, 207)
        Me.Gpb_gmBKS012.Name = "Gpb_gmBKS012"
        Me.Gpb_gmBKS012.Size = New System.Drawing.Size(385, 116)
        Me.Gpb_gmBKS012.TabIndex = 1
        Me.Gpb_gmBKS012.TabStop = False
        Me.Gpb_gmBKS012.Text = "たわみ曲線法"
        '
        'Txt_BKS020
        '
        Me.Txt_BKS020.Location = New System.Drawing.Point(301, 84)
        Me.Txt_BKS020.Name = "Txt_BKS020"
        Me.Txt_BKS020.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS020.TabIndex = 66
        Me.Txt_BKS020.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS018
        '
        Me.Txt_BKS018.Location = New System.Drawing.Point(155, 84)
        Me.Txt_BKS018.Name = "Txt_BKS018"
        Me.Txt_BKS018.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS018.TabIndex = 64
        Me.Txt_BKS018.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS019
        '
        Me.Txt_BKS019.Location = New System.Drawing.Point(228, 84)
        Me.Txt_BKS019.Name = "Txt_BKS019"
        Me.Txt_BKS019.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS019.TabIndex = 65
        Me.Txt_BKS019.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(303, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "偶発状態"
        '
        'Txt_BKS014
        '
        Me.Txt_BKS014.Location = New System.Drawing.Point(301, 36)
        Me.Txt_BKS014.Name = "Txt_BKS014"
        Me.Txt_BKS014.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS014.TabIndex = 61
        Me.Txt_BKS014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS017
        '
        Me.Txt_BKS017.Location = New System.Drawing.Point(301, 60)
        Me.Txt_BKS017.Name = "Txt_BKS017"
        Me.Txt_BKS017.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS017.TabIndex = 62
        Me.Txt_BKS017.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(5, 36)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(52, 15)
        Me.Label116.TabIndex = 57
        Me.Label116.Text = "抵抗項"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(5, 62)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(52, 15)
        Me.Label117.TabIndex = 58
        Me.Label117.Text = "荷重項"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(5, 88)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(67, 15)
        Me.Label118.TabIndex = 59
        Me.Label118.Text = "調整係数"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(230, 18)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(67, 15)
        Me.Label119.TabIndex = 39
        Me.Label119.Text = "変動状態"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(157, 18)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(67, 15)
        Me.Label120.TabIndex = 38
        Me.Label120.Text = "永続状態"
        '
        'Txt_BKS012
        '
        Me.Txt_BKS012.Location = New System.Drawing.Point(155, 36)
        Me.Txt_BKS012.Name = "Txt_BKS012"
        Me.Txt_BKS012.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS012.TabIndex = 2
        Me.Txt_BKS012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS013
        '
        Me.Txt_BKS013.Location = New System.Drawing.Point(228, 36)
        Me.Txt_BKS013.Name = "Txt_BKS013"
        Me.Txt_BKS013.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS013.TabIndex = 3
        Me.Txt_BKS013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS015
        '
        Me.Txt_BKS015.Location = New System.Drawing.Point(155, 60)
        Me.Txt_BKS015.Name = "Txt_BKS015"
        Me.Txt_BKS015.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS015.TabIndex = 4
        Me.Txt_BKS015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS016
        '
        Me.Txt_BKS016.Location = New System.Drawing.Point(228, 60)
        Me.Txt_BKS016.Name = "Txt_BKS016"
        Me.Txt_BKS016.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS016.TabIndex = 5
        Me.Txt_BKS016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS011
        '
        Me.Gpb_gmBKS011.Controls.Add(Me.Label269)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label268)
        Me.Gpb_gmBKS011.Controls.Add(Me.Gpb_gmBKS010)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label3)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS011)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS002)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS005)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS008)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label124)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label125)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label126)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label127)
        Me.Gpb_gmBKS011.Controls.Add(Me.Label128)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS010)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS001)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS009)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS000)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS003)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS004)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS006)
        Me.Gpb_gmBKS011.Controls.Add(Me.Txt_BKS007)
        Me.Gpb_gmBKS011.Location = New System.Drawing.Point(5, 19)
        Me.Gpb_gmBKS011.Name = "Gpb_gmBKS011"
        Me.Gpb_gmBKS011.Size = New System.Drawing.Size(385, 181)
        Me.Gpb_gmBKS011.TabIndex = 0
        Me.Gpb_gmBKS011.TabStop = False
        Me.Gpb_gmBKS011.Text = "フリーアースサポート法"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(122, 64)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(67, 15)
        Me.Label269.TabIndex = 66
        Me.Label269.Text = "永続状態"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(164, 82)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(52, 15)
        Me.Label268.TabIndex = 65
        Me.Label268.Text = "粘性土"
        '
        'Gpb_gmBKS010
        '
        Me.Gpb_gmBKS010.Controls.Add(Me.Opt_BKS001)
        Me.Gpb_gmBKS010.Controls.Add(Me.Opt_BKS000)
        Me.Gpb_gmBKS010.Location = New System.Drawing.Point(8, 19)
        Me.Gpb_gmBKS010.Name = "Gpb_gmBKS010"
        Me.Gpb_gmBKS010.Size = New System.Drawing.Size(364, 40)
        Me.Gpb_gmBKS010.TabIndex = 64
        Me.Gpb_gmBKS010.TabStop = False
        Me.Gpb_gmBKS010.Text = "支配土層"
        '
        'Opt_BKS001
        '
        Me.Opt_BKS001.AutoSize = True
        Me.Opt_BKS001.Location = New System.Drawing.Point(254, 14)
        Me.Opt_BKS001.Name = "Opt_BKS001"
        Me.Opt_BKS001.Size = New System.Drawing.Size(70, 19)
        Me.Opt_BKS001.TabIndex = 1
        Me.Opt_BKS001.TabStop = True
        Me.Opt_BKS001.Text = "粘性土"
        Me.Opt_BKS001.UseVisualStyleBackColor = True
        '
        'Opt_BKS000
        '
        Me.Opt_BKS000.AutoSize = True
        Me.Opt_BKS000.Location = New System.Drawing.Point(87, 14)
        Me.Opt_BKS000.Name = "Opt_BKS000"
        Me.Opt_BKS000.Size = New System.Drawing.Size(70, 19)
        Me.Opt_BKS000.TabIndex = 0
        Me.Opt_BKS000.TabStop = True
        Me.Opt_BKS000.Text = "砂質土"
        Me.Opt_BKS000.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(303, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "偶発状態"
        '
        'Txt_BKS011
        '
        Me.Txt_BKS011.Location = New System.Drawing.Point(301, 148)
        Me.Txt_BKS011.Name = "Txt_BKS011"
        Me.Txt_BKS011.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS011.TabIndex = 60
        Me.Txt_BKS011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS002
        '
        Me.Txt_BKS002.Location = New System.Drawing.Point(228, 100)
        Me.Txt_BKS002.Name = "Txt_BKS002"
        Me.Txt_BKS002.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS002.TabIndex = 60
        Me.Txt_BKS002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS005
        '
        Me.Txt_BKS005.Location = New System.Drawing.Point(155, 124)
        Me.Txt_BKS005.Name = "Txt_BKS005"
        Me.Txt_BKS005.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS005.TabIndex = 61
        Me.Txt_BKS005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS008
        '
        Me.Txt_BKS008.Location = New System.Drawing.Point(82, 148)
        Me.Txt_BKS008.Name = "Txt_BKS008"
        Me.Txt_BKS008.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS008.TabIndex = 62
        Me.Txt_BKS008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(5, 100)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(52, 15)
        Me.Label124.TabIndex = 57
        Me.Label124.Text = "抵抗項"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(5, 126)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(52, 15)
        Me.Label125.TabIndex = 58
        Me.Label125.Text = "荷重項"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(5, 152)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(67, 15)
        Me.Label126.TabIndex = 59
        Me.Label126.Text = "調整係数"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(230, 82)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(67, 15)
        Me.Label127.TabIndex = 39
        Me.Label127.Text = "変動状態"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(89, 82)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(52, 15)
        Me.Label128.TabIndex = 38
        Me.Label128.Text = "砂質土"
        '
        'Txt_BKS010
        '
        Me.Txt_BKS010.Location = New System.Drawing.Point(228, 148)
        Me.Txt_BKS010.Name = "Txt_BKS010"
        Me.Txt_BKS010.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS010.TabIndex = 1
        Me.Txt_BKS010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS001
        '
        Me.Txt_BKS001.Location = New System.Drawing.Point(155, 100)
        Me.Txt_BKS001.Name = "Txt_BKS001"
        Me.Txt_BKS001.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS001.TabIndex = 1
        Me.Txt_BKS001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS009
        '
        Me.Txt_BKS009.Location = New System.Drawing.Point(155, 148)
        Me.Txt_BKS009.Name = "Txt_BKS009"
        Me.Txt_BKS009.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS009.TabIndex = 0
        Me.Txt_BKS009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS000
        '
        Me.Txt_BKS000.Location = New System.Drawing.Point(82, 100)
        Me.Txt_BKS000.Name = "Txt_BKS000"
        Me.Txt_BKS000.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS000.TabIndex = 0
        Me.Txt_BKS000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS003
        '
        Me.Txt_BKS003.Location = New System.Drawing.Point(301, 100)
        Me.Txt_BKS003.Name = "Txt_BKS003"
        Me.Txt_BKS003.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS003.TabIndex = 2
        Me.Txt_BKS003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS004
        '
        Me.Txt_BKS004.Location = New System.Drawing.Point(82, 124)
        Me.Txt_BKS004.Name = "Txt_BKS004"
        Me.Txt_BKS004.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS004.TabIndex = 3
        Me.Txt_BKS004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS006
        '
        Me.Txt_BKS006.Location = New System.Drawing.Point(228, 124)
        Me.Txt_BKS006.Name = "Txt_BKS006"
        Me.Txt_BKS006.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS006.TabIndex = 4
        Me.Txt_BKS006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS007
        '
        Me.Txt_BKS007.Location = New System.Drawing.Point(301, 124)
        Me.Txt_BKS007.Name = "Txt_BKS007"
        Me.Txt_BKS007.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS007.TabIndex = 5
        Me.Txt_BKS007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS001
        '
        Me.Gpb_gmBKS001.Controls.Add(Me.Gpb_gmBKS015)
        Me.Gpb_gmBKS001.Controls.Add(Me.Gpb_gmBKS014)
        Me.Gpb_gmBKS001.Controls.Add(Me.Gpb_gmBKS013)
        Me.Gpb_gmBKS001.Location = New System.Drawing.Point(468, 43)
        Me.Gpb_gmBKS001.Name = "Gpb_gmBKS001"
        Me.Gpb_gmBKS001.Size = New System.Drawing.Size(395, 386)
        Me.Gpb_gmBKS001.TabIndex = 1
        Me.Gpb_gmBKS001.TabStop = False
        Me.Gpb_gmBKS001.Text = "矢板壁の応力度"
        '
        'Gpb_gmBKS015
        '
        Me.Gpb_gmBKS015.Controls.Add(Me.Label438)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS077)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS080)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS083)
        Me.Gpb_gmBKS015.Controls.Add(Me.Label440)
        Me.Gpb_gmBKS015.Controls.Add(Me.Label448)
        Me.Gpb_gmBKS015.Controls.Add(Me.Label449)
        Me.Gpb_gmBKS015.Controls.Add(Me.Label450)
        Me.Gpb_gmBKS015.Controls.Add(Me.Label471)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS076)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS075)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS078)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS079)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS081)
        Me.Gpb_gmBKS015.Controls.Add(Me.Txt_BKS082)
        Me.Gpb_gmBKS015.Location = New System.Drawing.Point(5, 19)
        Me.Gpb_gmBKS015.Name = "Gpb_gmBKS015"
        Me.Gpb_gmBKS015.Size = New System.Drawing.Size(385, 116)
        Me.Gpb_gmBKS015.TabIndex = 2
        Me.Gpb_gmBKS015.TabStop = False
        Me.Gpb_gmBKS015.Text = "ラーメン式構造物での検討・大堀らの方法"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(303, 18)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(67, 15)
        Me.Label438.TabIndex = 63
        Me.Label438.Text = "偶発状態"
        '
        'Txt_BKS077
        '
        Me.Txt_BKS077.Location = New System.Drawing.Point(301, 36)
        Me.Txt_BKS077.Name = "Txt_BKS077"
        Me.Txt_BKS077.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS077.TabIndex = 60
        Me.Txt_BKS077.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS080
        '
        Me.Txt_BKS080.Location = New System.Drawing.Point(301, 60)
        Me.Txt_BKS080.Name = "Txt_BKS080"
        Me.Txt_BKS080.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS080.TabIndex = 61
        Me.Txt_BKS080.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS083
        '
        Me.Txt_BKS083.Location = New System.Drawing.Point(301, 84)
        Me.Txt_BKS083.Name = "Txt_BKS083"
        Me.Txt_BKS083.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS083.TabIndex = 62
        Me.Txt_BKS083.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(5, 36)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(52, 15)
        Me.Label440.TabIndex = 57
        Me.Label440.Text = "抵抗項"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(5, 62)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(52, 15)
        Me.Label448.TabIndex = 58
        Me.Label448.Text = "荷重項"
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(5, 88)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(67, 15)
        Me.Label449.TabIndex = 59
        Me.Label449.Text = "調整係数"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(230, 18)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(67, 15)
        Me.Label450.TabIndex = 39
        Me.Label450.Text = "変動状態"
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Location = New System.Drawing.Point(157, 18)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(67, 15)
        Me.Label471.TabIndex = 38
        Me.Label471.Text = "永続状態"
        '
        'Txt_BKS076
        '
        Me.Txt_BKS076.Location = New System.Drawing.Point(228, 36)
        Me.Txt_BKS076.Name = "Txt_BKS076"
        Me.Txt_BKS076.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS076.TabIndex = 1
        Me.Txt_BKS076.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS075
        '
        Me.Txt_BKS075.Location = New System.Drawing.Point(155, 36)
        Me.Txt_BKS075.Name = "Txt_BKS075"
        Me.Txt_BKS075.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS075.TabIndex = 0
        Me.Txt_BKS075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS078
        '
        Me.Txt_BKS078.Location = New System.Drawing.Point(155, 60)
        Me.Txt_BKS078.Name = "Txt_BKS078"
        Me.Txt_BKS078.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS078.TabIndex = 2
        Me.Txt_BKS078.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS079
        '
        Me.Txt_BKS079.Location = New System.Drawing.Point(228, 60)
        Me.Txt_BKS079.Name = "Txt_BKS079"
        Me.Txt_BKS079.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS079.TabIndex = 3
        Me.Txt_BKS079.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS081
        '
        Me.Txt_BKS081.Location = New System.Drawing.Point(155, 84)
        Me.Txt_BKS081.Name = "Txt_BKS081"
        Me.Txt_BKS081.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS081.TabIndex = 4
        Me.Txt_BKS081.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS082
        '
        Me.Txt_BKS082.Location = New System.Drawing.Point(228, 84)
        Me.Txt_BKS082.Name = "Txt_BKS082"
        Me.Txt_BKS082.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS082.TabIndex = 5
        Me.Txt_BKS082.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS014
        '
        Me.Gpb_gmBKS014.Controls.Add(Me.Label146)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS032)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS035)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS038)
        Me.Gpb_gmBKS014.Controls.Add(Me.Label147)
        Me.Gpb_gmBKS014.Controls.Add(Me.Label148)
        Me.Gpb_gmBKS014.Controls.Add(Me.Label149)
        Me.Gpb_gmBKS014.Controls.Add(Me.Label150)
        Me.Gpb_gmBKS014.Controls.Add(Me.Label186)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS031)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS030)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS033)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS034)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS036)
        Me.Gpb_gmBKS014.Controls.Add(Me.Txt_BKS037)
        Me.Gpb_gmBKS014.Location = New System.Drawing.Point(5, 265)
        Me.Gpb_gmBKS014.Name = "Gpb_gmBKS014"
        Me.Gpb_gmBKS014.Size = New System.Drawing.Size(385, 116)
        Me.Gpb_gmBKS014.TabIndex = 1
        Me.Gpb_gmBKS014.TabStop = False
        Me.Gpb_gmBKS014.Text = "たわみ曲線法"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(303, 18)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(67, 15)
        Me.Label146.TabIndex = 63
        Me.Label146.Text = "偶発状態"
        '
        'Txt_BKS032
        '
        Me.Txt_BKS032.Location = New System.Drawing.Point(301, 36)
        Me.Txt_BKS032.Name = "Txt_BKS032"
        Me.Txt_BKS032.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS032.TabIndex = 60
        Me.Txt_BKS032.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS035
        '
        Me.Txt_BKS035.Location = New System.Drawing.Point(301, 60)
        Me.Txt_BKS035.Name = "Txt_BKS035"
        Me.Txt_BKS035.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS035.TabIndex = 61
        Me.Txt_BKS035.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS038
        '
        Me.Txt_BKS038.Location = New System.Drawing.Point(301, 84)
        Me.Txt_BKS038.Name = "Txt_BKS038"
        Me.Txt_BKS038.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS038.TabIndex = 62
        Me.Txt_BKS038.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(5, 36)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(52, 15)
        Me.Label147.TabIndex = 57
        Me.Label147.Text = "抵抗項"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(5, 62)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(52, 15)
        Me.Label148.TabIndex = 58
        Me.Label148.Text = "荷重項"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(5, 88)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(67, 15)
        Me.Label149.TabIndex = 59
        Me.Label149.Text = "調整係数"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(230, 18)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(67, 15)
        Me.Label150.TabIndex = 39
        Me.Label150.Text = "変動状態"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(157, 18)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(67, 15)
        Me.Label186.TabIndex = 38
        Me.Label186.Text = "永続状態"
        '
        'Txt_BKS031
        '
        Me.Txt_BKS031.Location = New System.Drawing.Point(228, 36)
        Me.Txt_BKS031.Name = "Txt_BKS031"
        Me.Txt_BKS031.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS031.TabIndex = 1
        Me.Txt_BKS031.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS030
        '
        Me.Txt_BKS030.Location = New System.Drawing.Point(155, 36)
        Me.Txt_BKS030.Name = "Txt_BKS030"
        Me.Txt_BKS030.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS030.TabIndex = 0
        Me.Txt_BKS030.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS033
        '
        Me.Txt_BKS033.Location = New System.Drawing.Point(155, 60)
        Me.Txt_BKS033.Name = "Txt_BKS033"
        Me.Txt_BKS033.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS033.TabIndex = 2
        Me.Txt_BKS033.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS034
        '
        Me.Txt_BKS034.Location = New System.Drawing.Point(228, 60)
        Me.Txt_BKS034.Name = "Txt_BKS034"
        Me.Txt_BKS034.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS034.TabIndex = 3
        Me.Txt_BKS034.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS036
        '
        Me.Txt_BKS036.Location = New System.Drawing.Point(155, 84)
        Me.Txt_BKS036.Name = "Txt_BKS036"
        Me.Txt_BKS036.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS036.TabIndex = 4
        Me.Txt_BKS036.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS037
        '
        Me.Txt_BKS037.Location = New System.Drawing.Point(228, 84)
        Me.Txt_BKS037.Name = "Txt_BKS037"
        Me.Txt_BKS037.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS037.TabIndex = 5
        Me.Txt_BKS037.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS013
        '
        Me.Gpb_gmBKS013.Controls.Add(Me.Label225)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS023)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS026)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS029)
        Me.Gpb_gmBKS013.Controls.Add(Me.Label239)
        Me.Gpb_gmBKS013.Controls.Add(Me.Label242)
        Me.Gpb_gmBKS013.Controls.Add(Me.Label243)
        Me.Gpb_gmBKS013.Controls.Add(Me.Label266)
        Me.Gpb_gmBKS013.Controls.Add(Me.Label267)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS022)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS021)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS024)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS025)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS027)
        Me.Gpb_gmBKS013.Controls.Add(Me.Txt_BKS028)
        Me.Gpb_gmBKS013.Location = New System.Drawing.Point(5, 142)
        Me.Gpb_gmBKS013.Name = "Gpb_gmBKS013"
        Me.Gpb_gmBKS013.Size = New System.Drawing.Size(385, 116)
        Me.Gpb_gmBKS013.TabIndex = 0
        Me.Gpb_gmBKS013.TabStop = False
        Me.Gpb_gmBKS013.Text = "仮想ばり法"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(303, 18)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(67, 15)
        Me.Label225.TabIndex = 63
        Me.Label225.Text = "偶発状態"
        '
        'Txt_BKS023
        '
        Me.Txt_BKS023.Location = New System.Drawing.Point(301, 36)
        Me.Txt_BKS023.Name = "Txt_BKS023"
        Me.Txt_BKS023.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS023.TabIndex = 60
        Me.Txt_BKS023.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS026
        '
        Me.Txt_BKS026.Location = New System.Drawing.Point(301, 60)
        Me.Txt_BKS026.Name = "Txt_BKS026"
        Me.Txt_BKS026.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS026.TabIndex = 61
        Me.Txt_BKS026.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS029
        '
        Me.Txt_BKS029.Location = New System.Drawing.Point(301, 84)
        Me.Txt_BKS029.Name = "Txt_BKS029"
        Me.Txt_BKS029.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS029.TabIndex = 62
        Me.Txt_BKS029.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(5, 36)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(52, 15)
        Me.Label239.TabIndex = 57
        Me.Label239.Text = "抵抗項"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(5, 62)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(52, 15)
        Me.Label242.TabIndex = 58
        Me.Label242.Text = "荷重項"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(5, 88)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(67, 15)
        Me.Label243.TabIndex = 59
        Me.Label243.Text = "調整係数"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(230, 18)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(67, 15)
        Me.Label266.TabIndex = 39
        Me.Label266.Text = "変動状態"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(157, 18)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(67, 15)
        Me.Label267.TabIndex = 38
        Me.Label267.Text = "永続状態"
        '
        'Txt_BKS022
        '
        Me.Txt_BKS022.Location = New System.Drawing.Point(228, 36)
        Me.Txt_BKS022.Name = "Txt_BKS022"
        Me.Txt_BKS022.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS022.TabIndex = 1
        Me.Txt_BKS022.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS021
        '
        Me.Txt_BKS021.Location = New System.Drawing.Point(155, 36)
        Me.Txt_BKS021.Name = "Txt_BKS021"
        Me.Txt_BKS021.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS021.TabIndex = 0
        Me.Txt_BKS021.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS024
        '
        Me.Txt_BKS024.Location = New System.Drawing.Point(155, 60)
        Me.Txt_BKS024.Name = "Txt_BKS024"
        Me.Txt_BKS024.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS024.TabIndex = 2
        Me.Txt_BKS024.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS025
        '
        Me.Txt_BKS025.Location = New System.Drawing.Point(228, 60)
        Me.Txt_BKS025.Name = "Txt_BKS025"
        Me.Txt_BKS025.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS025.TabIndex = 3
        Me.Txt_BKS025.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS027
        '
        Me.Txt_BKS027.Location = New System.Drawing.Point(155, 84)
        Me.Txt_BKS027.Name = "Txt_BKS027"
        Me.Txt_BKS027.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS027.TabIndex = 4
        Me.Txt_BKS027.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS028
        '
        Me.Txt_BKS028.Location = New System.Drawing.Point(228, 84)
        Me.Txt_BKS028.Name = "Txt_BKS028"
        Me.Txt_BKS028.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS028.TabIndex = 5
        Me.Txt_BKS028.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tab_P002
        '
        Me.Tab_P002.Controls.Add(Me.Bt_Help0002)
        Me.Tab_P002.Controls.Add(Me.Gpb_gmBKS005)
        Me.Tab_P002.Controls.Add(Me.Gpb_gmBKS004)
        Me.Tab_P002.Controls.Add(Me.Gpb_gmBKS003)
        Me.Tab_P002.Controls.Add(Me.Gpb_gmBKS002)
        Me.Tab_P002.Controls.Add(Me.Button13)
        Me.Tab_P002.Controls.Add(Me.Button12)
        Me.Tab_P002.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P002.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P002.Name = "Tab_P002"
        Me.Tab_P002.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P002.TabIndex = 2
        Me.Tab_P002.Text = "部分係数２"
        Me.Tab_P002.UseVisualStyleBackColor = True
        '
        'Bt_Help0002
        '
        Me.Bt_Help0002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0002.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0002.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0002.Name = "Bt_Help0002"
        Me.Bt_Help0002.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0002.TabIndex = 29
        Me.Bt_Help0002.Text = "ヘルプ"
        Me.Bt_Help0002.UseVisualStyleBackColor = True
        '
        'Gpb_gmBKS005
        '
        Me.Gpb_gmBKS005.Controls.Add(Me.Label301)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS068)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS071)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS074)
        Me.Gpb_gmBKS005.Controls.Add(Me.Label302)
        Me.Gpb_gmBKS005.Controls.Add(Me.Label303)
        Me.Gpb_gmBKS005.Controls.Add(Me.Label311)
        Me.Gpb_gmBKS005.Controls.Add(Me.Label312)
        Me.Gpb_gmBKS005.Controls.Add(Me.Label313)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS067)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS066)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS069)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS070)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS072)
        Me.Gpb_gmBKS005.Controls.Add(Me.Txt_BKS073)
        Me.Gpb_gmBKS005.Location = New System.Drawing.Point(49, 170)
        Me.Gpb_gmBKS005.Name = "Gpb_gmBKS005"
        Me.Gpb_gmBKS005.Size = New System.Drawing.Size(396, 116)
        Me.Gpb_gmBKS005.TabIndex = 4
        Me.Gpb_gmBKS005.TabStop = False
        Me.Gpb_gmBKS005.Text = "地盤支持力　支持層：粘性土"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(308, 18)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(67, 15)
        Me.Label301.TabIndex = 63
        Me.Label301.Text = "偶発状態"
        '
        'Txt_BKS068
        '
        Me.Txt_BKS068.Location = New System.Drawing.Point(306, 36)
        Me.Txt_BKS068.Name = "Txt_BKS068"
        Me.Txt_BKS068.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS068.TabIndex = 60
        Me.Txt_BKS068.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS071
        '
        Me.Txt_BKS071.Location = New System.Drawing.Point(306, 60)
        Me.Txt_BKS071.Name = "Txt_BKS071"
        Me.Txt_BKS071.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS071.TabIndex = 61
        Me.Txt_BKS071.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS074
        '
        Me.Txt_BKS074.Location = New System.Drawing.Point(306, 84)
        Me.Txt_BKS074.Name = "Txt_BKS074"
        Me.Txt_BKS074.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS074.TabIndex = 62
        Me.Txt_BKS074.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(10, 36)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(52, 15)
        Me.Label302.TabIndex = 57
        Me.Label302.Text = "抵抗項"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(10, 62)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(52, 15)
        Me.Label303.TabIndex = 58
        Me.Label303.Text = "荷重項"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(10, 88)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(67, 15)
        Me.Label311.TabIndex = 59
        Me.Label311.Text = "調整係数"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(235, 18)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(67, 15)
        Me.Label312.TabIndex = 39
        Me.Label312.Text = "変動状態"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(162, 18)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(67, 15)
        Me.Label313.TabIndex = 38
        Me.Label313.Text = "永続状態"
        '
        'Txt_BKS067
        '
        Me.Txt_BKS067.Location = New System.Drawing.Point(233, 36)
        Me.Txt_BKS067.Name = "Txt_BKS067"
        Me.Txt_BKS067.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS067.TabIndex = 1
        Me.Txt_BKS067.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS066
        '
        Me.Txt_BKS066.Location = New System.Drawing.Point(160, 36)
        Me.Txt_BKS066.Name = "Txt_BKS066"
        Me.Txt_BKS066.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS066.TabIndex = 0
        Me.Txt_BKS066.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS069
        '
        Me.Txt_BKS069.Location = New System.Drawing.Point(160, 60)
        Me.Txt_BKS069.Name = "Txt_BKS069"
        Me.Txt_BKS069.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS069.TabIndex = 2
        Me.Txt_BKS069.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS070
        '
        Me.Txt_BKS070.Location = New System.Drawing.Point(233, 60)
        Me.Txt_BKS070.Name = "Txt_BKS070"
        Me.Txt_BKS070.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS070.TabIndex = 3
        Me.Txt_BKS070.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS072
        '
        Me.Txt_BKS072.Location = New System.Drawing.Point(160, 84)
        Me.Txt_BKS072.Name = "Txt_BKS072"
        Me.Txt_BKS072.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS072.TabIndex = 4
        Me.Txt_BKS072.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS073
        '
        Me.Txt_BKS073.Location = New System.Drawing.Point(233, 84)
        Me.Txt_BKS073.Name = "Txt_BKS073"
        Me.Txt_BKS073.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS073.TabIndex = 5
        Me.Txt_BKS073.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS004
        '
        Me.Gpb_gmBKS004.Controls.Add(Me.Label138)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS059)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS062)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS065)
        Me.Gpb_gmBKS004.Controls.Add(Me.Label139)
        Me.Gpb_gmBKS004.Controls.Add(Me.Label140)
        Me.Gpb_gmBKS004.Controls.Add(Me.Label141)
        Me.Gpb_gmBKS004.Controls.Add(Me.Label144)
        Me.Gpb_gmBKS004.Controls.Add(Me.Label145)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS058)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS057)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS060)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS061)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS063)
        Me.Gpb_gmBKS004.Controls.Add(Me.Txt_BKS064)
        Me.Gpb_gmBKS004.Location = New System.Drawing.Point(50, 43)
        Me.Gpb_gmBKS004.Name = "Gpb_gmBKS004"
        Me.Gpb_gmBKS004.Size = New System.Drawing.Size(396, 116)
        Me.Gpb_gmBKS004.TabIndex = 5
        Me.Gpb_gmBKS004.TabStop = False
        Me.Gpb_gmBKS004.Text = "地盤支持力　支持層：砂質土"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(308, 18)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(67, 15)
        Me.Label138.TabIndex = 63
        Me.Label138.Text = "偶発状態"
        '
        'Txt_BKS059
        '
        Me.Txt_BKS059.Location = New System.Drawing.Point(306, 36)
        Me.Txt_BKS059.Name = "Txt_BKS059"
        Me.Txt_BKS059.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS059.TabIndex = 60
        Me.Txt_BKS059.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS062
        '
        Me.Txt_BKS062.Location = New System.Drawing.Point(306, 60)
        Me.Txt_BKS062.Name = "Txt_BKS062"
        Me.Txt_BKS062.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS062.TabIndex = 61
        Me.Txt_BKS062.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS065
        '
        Me.Txt_BKS065.Location = New System.Drawing.Point(306, 84)
        Me.Txt_BKS065.Name = "Txt_BKS065"
        Me.Txt_BKS065.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS065.TabIndex = 62
        Me.Txt_BKS065.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(10, 36)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(52, 15)
        Me.Label139.TabIndex = 57
        Me.Label139.Text = "抵抗項"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(10, 62)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(52, 15)
        Me.Label140.TabIndex = 58
        Me.Label140.Text = "荷重項"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(10, 88)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(67, 15)
        Me.Label141.TabIndex = 59
        Me.Label141.Text = "調整係数"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(235, 18)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(67, 15)
        Me.Label144.TabIndex = 39
        Me.Label144.Text = "変動状態"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(162, 18)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(67, 15)
        Me.Label145.TabIndex = 38
        Me.Label145.Text = "永続状態"
        '
        'Txt_BKS058
        '
        Me.Txt_BKS058.Location = New System.Drawing.Point(233, 36)
        Me.Txt_BKS058.Name = "Txt_BKS058"
        Me.Txt_BKS058.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS058.TabIndex = 1
        Me.Txt_BKS058.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS057
        '
        Me.Txt_BKS057.Location = New System.Drawing.Point(160, 36)
        Me.Txt_BKS057.Name = "Txt_BKS057"
        Me.Txt_BKS057.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS057.TabIndex = 0
        Me.Txt_BKS057.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS060
        '
        Me.Txt_BKS060.Location = New System.Drawing.Point(160, 60)
        Me.Txt_BKS060.Name = "Txt_BKS060"
        Me.Txt_BKS060.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS060.TabIndex = 2
        Me.Txt_BKS060.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS061
        '
        Me.Txt_BKS061.Location = New System.Drawing.Point(233, 60)
        Me.Txt_BKS061.Name = "Txt_BKS061"
        Me.Txt_BKS061.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS061.TabIndex = 3
        Me.Txt_BKS061.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS063
        '
        Me.Txt_BKS063.Location = New System.Drawing.Point(160, 84)
        Me.Txt_BKS063.Name = "Txt_BKS063"
        Me.Txt_BKS063.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS063.TabIndex = 4
        Me.Txt_BKS063.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS064
        '
        Me.Txt_BKS064.Location = New System.Drawing.Point(233, 84)
        Me.Txt_BKS064.Name = "Txt_BKS064"
        Me.Txt_BKS064.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS064.TabIndex = 5
        Me.Txt_BKS064.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS003
        '
        Me.Gpb_gmBKS003.Controls.Add(Me.Label132)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS050)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS053)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS056)
        Me.Gpb_gmBKS003.Controls.Add(Me.Label133)
        Me.Gpb_gmBKS003.Controls.Add(Me.Label134)
        Me.Gpb_gmBKS003.Controls.Add(Me.Label135)
        Me.Gpb_gmBKS003.Controls.Add(Me.Label136)
        Me.Gpb_gmBKS003.Controls.Add(Me.Label137)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS049)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS048)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS051)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS052)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS054)
        Me.Gpb_gmBKS003.Controls.Add(Me.Txt_BKS055)
        Me.Gpb_gmBKS003.Location = New System.Drawing.Point(463, 170)
        Me.Gpb_gmBKS003.Name = "Gpb_gmBKS003"
        Me.Gpb_gmBKS003.Size = New System.Drawing.Size(396, 116)
        Me.Gpb_gmBKS003.TabIndex = 3
        Me.Gpb_gmBKS003.TabStop = False
        Me.Gpb_gmBKS003.Text = "腹起こし材"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(308, 18)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(67, 15)
        Me.Label132.TabIndex = 63
        Me.Label132.Text = "偶発状態"
        '
        'Txt_BKS050
        '
        Me.Txt_BKS050.Location = New System.Drawing.Point(306, 36)
        Me.Txt_BKS050.Name = "Txt_BKS050"
        Me.Txt_BKS050.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS050.TabIndex = 60
        Me.Txt_BKS050.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS053
        '
        Me.Txt_BKS053.Location = New System.Drawing.Point(306, 60)
        Me.Txt_BKS053.Name = "Txt_BKS053"
        Me.Txt_BKS053.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS053.TabIndex = 61
        Me.Txt_BKS053.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS056
        '
        Me.Txt_BKS056.Location = New System.Drawing.Point(306, 84)
        Me.Txt_BKS056.Name = "Txt_BKS056"
        Me.Txt_BKS056.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS056.TabIndex = 62
        Me.Txt_BKS056.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(10, 36)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(52, 15)
        Me.Label133.TabIndex = 57
        Me.Label133.Text = "抵抗項"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(10, 62)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(52, 15)
        Me.Label134.TabIndex = 58
        Me.Label134.Text = "荷重項"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(10, 88)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(67, 15)
        Me.Label135.TabIndex = 59
        Me.Label135.Text = "調整係数"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(235, 18)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(67, 15)
        Me.Label136.TabIndex = 39
        Me.Label136.Text = "変動状態"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(162, 18)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(67, 15)
        Me.Label137.TabIndex = 38
        Me.Label137.Text = "永続状態"
        '
        'Txt_BKS049
        '
        Me.Txt_BKS049.Location = New System.Drawing.Point(233, 36)
        Me.Txt_BKS049.Name = "Txt_BKS049"
        Me.Txt_BKS049.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS049.TabIndex = 1
        Me.Txt_BKS049.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS048
        '
        Me.Txt_BKS048.Location = New System.Drawing.Point(160, 36)
        Me.Txt_BKS048.Name = "Txt_BKS048"
        Me.Txt_BKS048.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS048.TabIndex = 0
        Me.Txt_BKS048.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS051
        '
        Me.Txt_BKS051.Location = New System.Drawing.Point(160, 60)
        Me.Txt_BKS051.Name = "Txt_BKS051"
        Me.Txt_BKS051.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS051.TabIndex = 2
        Me.Txt_BKS051.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS052
        '
        Me.Txt_BKS052.Location = New System.Drawing.Point(233, 60)
        Me.Txt_BKS052.Name = "Txt_BKS052"
        Me.Txt_BKS052.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS052.TabIndex = 3
        Me.Txt_BKS052.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS054
        '
        Me.Txt_BKS054.Location = New System.Drawing.Point(160, 84)
        Me.Txt_BKS054.Name = "Txt_BKS054"
        Me.Txt_BKS054.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS054.TabIndex = 4
        Me.Txt_BKS054.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS055
        '
        Me.Txt_BKS055.Location = New System.Drawing.Point(233, 84)
        Me.Txt_BKS055.Name = "Txt_BKS055"
        Me.Txt_BKS055.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS055.TabIndex = 5
        Me.Txt_BKS055.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gmBKS002
        '
        Me.Gpb_gmBKS002.Controls.Add(Me.Label121)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS041)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS044)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS047)
        Me.Gpb_gmBKS002.Controls.Add(Me.Label122)
        Me.Gpb_gmBKS002.Controls.Add(Me.Label123)
        Me.Gpb_gmBKS002.Controls.Add(Me.Label129)
        Me.Gpb_gmBKS002.Controls.Add(Me.Label130)
        Me.Gpb_gmBKS002.Controls.Add(Me.Label131)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS040)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS039)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS042)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS043)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS045)
        Me.Gpb_gmBKS002.Controls.Add(Me.Txt_BKS046)
        Me.Gpb_gmBKS002.Location = New System.Drawing.Point(463, 43)
        Me.Gpb_gmBKS002.Name = "Gpb_gmBKS002"
        Me.Gpb_gmBKS002.Size = New System.Drawing.Size(396, 116)
        Me.Gpb_gmBKS002.TabIndex = 2
        Me.Gpb_gmBKS002.TabStop = False
        Me.Gpb_gmBKS002.Text = "タイ材"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(308, 18)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(67, 15)
        Me.Label121.TabIndex = 63
        Me.Label121.Text = "偶発状態"
        '
        'Txt_BKS041
        '
        Me.Txt_BKS041.Location = New System.Drawing.Point(306, 36)
        Me.Txt_BKS041.Name = "Txt_BKS041"
        Me.Txt_BKS041.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS041.TabIndex = 60
        Me.Txt_BKS041.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS044
        '
        Me.Txt_BKS044.Location = New System.Drawing.Point(306, 60)
        Me.Txt_BKS044.Name = "Txt_BKS044"
        Me.Txt_BKS044.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS044.TabIndex = 61
        Me.Txt_BKS044.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS047
        '
        Me.Txt_BKS047.Location = New System.Drawing.Point(306, 84)
        Me.Txt_BKS047.Name = "Txt_BKS047"
        Me.Txt_BKS047.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS047.TabIndex = 62
        Me.Txt_BKS047.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(10, 36)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 15)
        Me.Label122.TabIndex = 57
        Me.Label122.Text = "抵抗項"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(10, 62)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(52, 15)
        Me.Label123.TabIndex = 58
        Me.Label123.Text = "荷重項"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(10, 88)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(67, 15)
        Me.Label129.TabIndex = 59
        Me.Label129.Text = "調整係数"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(235, 18)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(67, 15)
        Me.Label130.TabIndex = 39
        Me.Label130.Text = "変動状態"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(162, 18)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(67, 15)
        Me.Label131.TabIndex = 38
        Me.Label131.Text = "永続状態"
        '
        'Txt_BKS040
        '
        Me.Txt_BKS040.Location = New System.Drawing.Point(233, 36)
        Me.Txt_BKS040.Name = "Txt_BKS040"
        Me.Txt_BKS040.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS040.TabIndex = 1
        Me.Txt_BKS040.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS039
        '
        Me.Txt_BKS039.Location = New System.Drawing.Point(160, 36)
        Me.Txt_BKS039.Name = "Txt_BKS039"
        Me.Txt_BKS039.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS039.TabIndex = 0
        Me.Txt_BKS039.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS042
        '
        Me.Txt_BKS042.Location = New System.Drawing.Point(160, 60)
        Me.Txt_BKS042.Name = "Txt_BKS042"
        Me.Txt_BKS042.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS042.TabIndex = 2
        Me.Txt_BKS042.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS043
        '
        Me.Txt_BKS043.Location = New System.Drawing.Point(233, 60)
        Me.Txt_BKS043.Name = "Txt_BKS043"
        Me.Txt_BKS043.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS043.TabIndex = 3
        Me.Txt_BKS043.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS045
        '
        Me.Txt_BKS045.Location = New System.Drawing.Point(160, 84)
        Me.Txt_BKS045.Name = "Txt_BKS045"
        Me.Txt_BKS045.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS045.TabIndex = 4
        Me.Txt_BKS045.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_BKS046
        '
        Me.Txt_BKS046.Location = New System.Drawing.Point(233, 84)
        Me.Txt_BKS046.Name = "Txt_BKS046"
        Me.Txt_BKS046.Size = New System.Drawing.Size(71, 22)
        Me.Txt_BKS046.TabIndex = 5
        Me.Txt_BKS046.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(761, 488)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 29)
        Me.Button13.TabIndex = 28
        Me.Button13.Text = "エクスポート"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(661, 488)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 29)
        Me.Button12.TabIndex = 27
        Me.Button12.Text = "インポート"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'Tab_P003
        '
        Me.Tab_P003.Controls.Add(Me.Bt_Help0003)
        Me.Tab_P003.Controls.Add(Me.GroupBox98)
        Me.Tab_P003.Controls.Add(Me.Gpb_gm0801)
        Me.Tab_P003.Controls.Add(Me.Label733)
        Me.Tab_P003.Controls.Add(Me.Label722)
        Me.Tab_P003.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P003.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P003.Name = "Tab_P003"
        Me.Tab_P003.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P003.TabIndex = 3
        Me.Tab_P003.Text = "安全率"
        Me.Tab_P003.UseVisualStyleBackColor = True
        '
        'Bt_Help0003
        '
        Me.Bt_Help0003.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0003.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0003.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0003.Name = "Bt_Help0003"
        Me.Bt_Help0003.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0003.TabIndex = 26
        Me.Bt_Help0003.Text = "ヘルプ"
        Me.Bt_Help0003.UseVisualStyleBackColor = True
        '
        'GroupBox98
        '
        Me.GroupBox98.Controls.Add(Me.Pnl_gm0801)
        Me.GroupBox98.Controls.Add(Me.Pnl_gm0800)
        Me.GroupBox98.Controls.Add(Me.Label580)
        Me.GroupBox98.Controls.Add(Me.Label579)
        Me.GroupBox98.Controls.Add(Me.Label577)
        Me.GroupBox98.Location = New System.Drawing.Point(463, 43)
        Me.GroupBox98.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox98.Size = New System.Drawing.Size(351, 94)
        Me.GroupBox98.TabIndex = 1
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "地盤支持力"
        '
        'Pnl_gm0801
        '
        Me.Pnl_gm0801.Controls.Add(Me.Label586)
        Me.Pnl_gm0801.Controls.Add(Me.Txt_SAF009)
        Me.Pnl_gm0801.Controls.Add(Me.Txt_SAF010)
        Me.Pnl_gm0801.Controls.Add(Me.Txt_SAF011)
        Me.Pnl_gm0801.Location = New System.Drawing.Point(20, 60)
        Me.Pnl_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0801.Name = "Pnl_gm0801"
        Me.Pnl_gm0801.Size = New System.Drawing.Size(319, 26)
        Me.Pnl_gm0801.TabIndex = 1
        '
        'Label586
        '
        Me.Label586.AutoSize = True
        Me.Label586.Location = New System.Drawing.Point(5, 6)
        Me.Label586.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(52, 15)
        Me.Label586.TabIndex = 10
        Me.Label586.Text = "粘性土"
        '
        'Txt_SAF009
        '
        Me.Txt_SAF009.Location = New System.Drawing.Point(67, 1)
        Me.Txt_SAF009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF009.Name = "Txt_SAF009"
        Me.Txt_SAF009.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF009.TabIndex = 0
        Me.Txt_SAF009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF010
        '
        Me.Txt_SAF010.Location = New System.Drawing.Point(151, 1)
        Me.Txt_SAF010.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF010.Name = "Txt_SAF010"
        Me.Txt_SAF010.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF010.TabIndex = 1
        Me.Txt_SAF010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF011
        '
        Me.Txt_SAF011.Location = New System.Drawing.Point(235, 1)
        Me.Txt_SAF011.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF011.Name = "Txt_SAF011"
        Me.Txt_SAF011.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF011.TabIndex = 2
        Me.Txt_SAF011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0800
        '
        Me.Pnl_gm0800.Controls.Add(Me.Label582)
        Me.Pnl_gm0800.Controls.Add(Me.Txt_SAF006)
        Me.Pnl_gm0800.Controls.Add(Me.Txt_SAF007)
        Me.Pnl_gm0800.Controls.Add(Me.Txt_SAF008)
        Me.Pnl_gm0800.Location = New System.Drawing.Point(20, 34)
        Me.Pnl_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0800.Name = "Pnl_gm0800"
        Me.Pnl_gm0800.Size = New System.Drawing.Size(319, 26)
        Me.Pnl_gm0800.TabIndex = 0
        '
        'Label582
        '
        Me.Label582.AutoSize = True
        Me.Label582.Location = New System.Drawing.Point(5, 6)
        Me.Label582.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(52, 15)
        Me.Label582.TabIndex = 10
        Me.Label582.Text = "砂質土"
        '
        'Txt_SAF006
        '
        Me.Txt_SAF006.Location = New System.Drawing.Point(67, 1)
        Me.Txt_SAF006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF006.Name = "Txt_SAF006"
        Me.Txt_SAF006.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF006.TabIndex = 0
        Me.Txt_SAF006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF007
        '
        Me.Txt_SAF007.Location = New System.Drawing.Point(151, 1)
        Me.Txt_SAF007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF007.Name = "Txt_SAF007"
        Me.Txt_SAF007.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF007.TabIndex = 1
        Me.Txt_SAF007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF008
        '
        Me.Txt_SAF008.Location = New System.Drawing.Point(235, 1)
        Me.Txt_SAF008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF008.Name = "Txt_SAF008"
        Me.Txt_SAF008.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF008.TabIndex = 2
        Me.Txt_SAF008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label580
        '
        Me.Label580.AutoSize = True
        Me.Label580.Location = New System.Drawing.Point(272, 16)
        Me.Label580.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(52, 15)
        Me.Label580.TabIndex = 19
        Me.Label580.Text = "津波時"
        '
        'Label579
        '
        Me.Label579.AutoSize = True
        Me.Label579.Location = New System.Drawing.Point(185, 16)
        Me.Label579.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(52, 15)
        Me.Label579.TabIndex = 18
        Me.Label579.Text = "地震時"
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.Location = New System.Drawing.Point(110, 16)
        Me.Label577.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(37, 15)
        Me.Label577.TabIndex = 17
        Me.Label577.Text = "常時"
        '
        'Gpb_gm0801
        '
        Me.Gpb_gm0801.Controls.Add(Me.Gpb_gm0811)
        Me.Gpb_gm0801.Controls.Add(Me.Gpb_gm0812)
        Me.Gpb_gm0801.Controls.Add(Me.Gpb_gm0813)
        Me.Gpb_gm0801.Location = New System.Drawing.Point(50, 43)
        Me.Gpb_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0801.Name = "Gpb_gm0801"
        Me.Gpb_gm0801.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0801.Size = New System.Drawing.Size(305, 286)
        Me.Gpb_gm0801.TabIndex = 2
        Me.Gpb_gm0801.TabStop = False
        Me.Gpb_gm0801.Text = "根入れ安全率"
        '
        'Gpb_gm0811
        '
        Me.Gpb_gm0811.Controls.Add(Me.Panel192)
        Me.Gpb_gm0811.Controls.Add(Me.GroupBox43)
        Me.Gpb_gm0811.Location = New System.Drawing.Point(8, 20)
        Me.Gpb_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0811.Name = "Gpb_gm0811"
        Me.Gpb_gm0811.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0811.Size = New System.Drawing.Size(289, 152)
        Me.Gpb_gm0811.TabIndex = 0
        Me.Gpb_gm0811.TabStop = False
        Me.Gpb_gm0811.Text = "フリーアースサポート法"
        '
        'Panel192
        '
        Me.Panel192.Controls.Add(Me.Opt_SAF000)
        Me.Panel192.Controls.Add(Me.Opt_SAF001)
        Me.Panel192.Location = New System.Drawing.Point(8, 19)
        Me.Panel192.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(259, 26)
        Me.Panel192.TabIndex = 0
        '
        'Opt_SAF000
        '
        Me.Opt_SAF000.AutoSize = True
        Me.Opt_SAF000.Location = New System.Drawing.Point(4, 4)
        Me.Opt_SAF000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_SAF000.Name = "Opt_SAF000"
        Me.Opt_SAF000.Size = New System.Drawing.Size(110, 19)
        Me.Opt_SAF000.TabIndex = 0
        Me.Opt_SAF000.TabStop = True
        Me.Opt_SAF000.Text = "砂質土 F=1.5"
        Me.Opt_SAF000.UseVisualStyleBackColor = True
        '
        'Opt_SAF001
        '
        Me.Opt_SAF001.AutoSize = True
        Me.Opt_SAF001.Location = New System.Drawing.Point(148, 4)
        Me.Opt_SAF001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_SAF001.Name = "Opt_SAF001"
        Me.Opt_SAF001.Size = New System.Drawing.Size(110, 19)
        Me.Opt_SAF001.TabIndex = 1
        Me.Opt_SAF001.TabStop = True
        Me.Opt_SAF001.Text = "粘性土 F=1.2"
        Me.Opt_SAF001.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Label725)
        Me.GroupBox43.Controls.Add(Me.Label724)
        Me.GroupBox43.Controls.Add(Me.Label723)
        Me.GroupBox43.Controls.Add(Me.Label628)
        Me.GroupBox43.Controls.Add(Me.Label95)
        Me.GroupBox43.Controls.Add(Me.Label96)
        Me.GroupBox43.Controls.Add(Me.Txt_SAF002)
        Me.GroupBox43.Controls.Add(Me.Txt_SAF000)
        Me.GroupBox43.Controls.Add(Me.Txt_SAF001)
        Me.GroupBox43.Location = New System.Drawing.Point(8, 46)
        Me.GroupBox43.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox43.Size = New System.Drawing.Size(275, 101)
        Me.GroupBox43.TabIndex = 1
        Me.GroupBox43.TabStop = False
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.ForeColor = System.Drawing.Color.Red
        Me.Label725.Location = New System.Drawing.Point(245, 48)
        Me.Label725.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(30, 15)
        Me.Label725.TabIndex = 38
        Me.Label725.Text = "※2"
        '
        'Label724
        '
        Me.Label724.AutoSize = True
        Me.Label724.ForeColor = System.Drawing.Color.Red
        Me.Label724.Location = New System.Drawing.Point(245, 74)
        Me.Label724.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(30, 15)
        Me.Label724.TabIndex = 37
        Me.Label724.Text = "※1"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.ForeColor = System.Drawing.Color.Red
        Me.Label723.Location = New System.Drawing.Point(245, 21)
        Me.Label723.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(30, 15)
        Me.Label723.TabIndex = 36
        Me.Label723.Text = "※1"
        '
        'Label628
        '
        Me.Label628.AutoSize = True
        Me.Label628.Location = New System.Drawing.Point(14, 70)
        Me.Label628.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(82, 15)
        Me.Label628.TabIndex = 35
        Me.Label628.Text = "津波作用時"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(14, 45)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(52, 15)
        Me.Label95.TabIndex = 33
        Me.Label95.Text = "地震時"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(14, 20)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(37, 15)
        Me.Label96.TabIndex = 30
        Me.Label96.Text = "常時"
        '
        'Txt_SAF002
        '
        Me.Txt_SAF002.Location = New System.Drawing.Point(160, 69)
        Me.Txt_SAF002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF002.Name = "Txt_SAF002"
        Me.Txt_SAF002.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF002.TabIndex = 2
        Me.Txt_SAF002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF000
        '
        Me.Txt_SAF000.Location = New System.Drawing.Point(160, 16)
        Me.Txt_SAF000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF000.Name = "Txt_SAF000"
        Me.Txt_SAF000.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF000.TabIndex = 0
        Me.Txt_SAF000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF001
        '
        Me.Txt_SAF001.Location = New System.Drawing.Point(160, 42)
        Me.Txt_SAF001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF001.Name = "Txt_SAF001"
        Me.Txt_SAF001.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF001.TabIndex = 1
        Me.Txt_SAF001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0812
        '
        Me.Gpb_gm0812.Controls.Add(Me.Opt_gm0807)
        Me.Gpb_gm0812.Controls.Add(Me.Opt_gm0806)
        Me.Gpb_gm0812.Location = New System.Drawing.Point(371, 228)
        Me.Gpb_gm0812.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0812.Name = "Gpb_gm0812"
        Me.Gpb_gm0812.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0812.Size = New System.Drawing.Size(303, 74)
        Me.Gpb_gm0812.TabIndex = 0
        Me.Gpb_gm0812.TabStop = False
        Me.Gpb_gm0812.Text = "部分係数"
        Me.Gpb_gm0812.Visible = False
        '
        'Opt_gm0807
        '
        Me.Opt_gm0807.AutoSize = True
        Me.Opt_gm0807.Location = New System.Drawing.Point(15, 45)
        Me.Opt_gm0807.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0807.Name = "Opt_gm0807"
        Me.Opt_gm0807.Size = New System.Drawing.Size(213, 19)
        Me.Opt_gm0807.TabIndex = 25
        Me.Opt_gm0807.TabStop = True
        Me.Opt_gm0807.Text = "応力照査用の部分係数を使用"
        Me.Opt_gm0807.UseVisualStyleBackColor = True
        '
        'Opt_gm0806
        '
        Me.Opt_gm0806.AutoSize = True
        Me.Opt_gm0806.Location = New System.Drawing.Point(15, 19)
        Me.Opt_gm0806.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0806.Name = "Opt_gm0806"
        Me.Opt_gm0806.Size = New System.Drawing.Size(196, 19)
        Me.Opt_gm0806.TabIndex = 24
        Me.Opt_gm0806.TabStop = True
        Me.Opt_gm0806.Text = "根入れ用の部分係数を使用"
        Me.Opt_gm0806.UseVisualStyleBackColor = True
        '
        'Gpb_gm0813
        '
        Me.Gpb_gm0813.Controls.Add(Me.Label697)
        Me.Gpb_gm0813.Controls.Add(Me.Label696)
        Me.Gpb_gm0813.Controls.Add(Me.Label726)
        Me.Gpb_gm0813.Controls.Add(Me.Label629)
        Me.Gpb_gm0813.Controls.Add(Me.Label93)
        Me.Gpb_gm0813.Controls.Add(Me.Txt_SAF004)
        Me.Gpb_gm0813.Controls.Add(Me.Label94)
        Me.Gpb_gm0813.Controls.Add(Me.Txt_SAF003)
        Me.Gpb_gm0813.Controls.Add(Me.Txt_SAF005)
        Me.Gpb_gm0813.Location = New System.Drawing.Point(8, 177)
        Me.Gpb_gm0813.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0813.Name = "Gpb_gm0813"
        Me.Gpb_gm0813.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0813.Size = New System.Drawing.Size(289, 101)
        Me.Gpb_gm0813.TabIndex = 1
        Me.Gpb_gm0813.TabStop = False
        Me.Gpb_gm0813.Text = "たわみ曲線法"
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.ForeColor = System.Drawing.Color.Red
        Me.Label697.Location = New System.Drawing.Point(252, 74)
        Me.Label697.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(30, 15)
        Me.Label697.TabIndex = 37
        Me.Label697.Text = "※2"
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.ForeColor = System.Drawing.Color.Red
        Me.Label696.Location = New System.Drawing.Point(252, 48)
        Me.Label696.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(30, 15)
        Me.Label696.TabIndex = 36
        Me.Label696.Text = "※2"
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.ForeColor = System.Drawing.Color.Red
        Me.Label726.Location = New System.Drawing.Point(252, 21)
        Me.Label726.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(30, 15)
        Me.Label726.TabIndex = 35
        Me.Label726.Text = "※2"
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Location = New System.Drawing.Point(19, 70)
        Me.Label629.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(82, 15)
        Me.Label629.TabIndex = 34
        Me.Label629.Text = "津波作用時"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(19, 45)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(52, 15)
        Me.Label93.TabIndex = 33
        Me.Label93.Text = "地震時"
        '
        'Txt_SAF004
        '
        Me.Txt_SAF004.Location = New System.Drawing.Point(168, 42)
        Me.Txt_SAF004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF004.Name = "Txt_SAF004"
        Me.Txt_SAF004.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF004.TabIndex = 1
        Me.Txt_SAF004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(22, 20)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(37, 15)
        Me.Label94.TabIndex = 30
        Me.Label94.Text = "常時"
        '
        'Txt_SAF003
        '
        Me.Txt_SAF003.Location = New System.Drawing.Point(168, 16)
        Me.Txt_SAF003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF003.Name = "Txt_SAF003"
        Me.Txt_SAF003.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF003.TabIndex = 0
        Me.Txt_SAF003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_SAF005
        '
        Me.Txt_SAF005.Location = New System.Drawing.Point(168, 69)
        Me.Txt_SAF005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_SAF005.Name = "Txt_SAF005"
        Me.Txt_SAF005.Size = New System.Drawing.Size(81, 22)
        Me.Txt_SAF005.TabIndex = 2
        Me.Txt_SAF005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.ForeColor = System.Drawing.Color.Red
        Me.Label733.Location = New System.Drawing.Point(47, 353)
        Me.Label733.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(287, 15)
        Me.Label733.TabIndex = 25
        Me.Label733.Text = "※2．「0.0」を設定した場合、1.2が設定されます"
        '
        'Label722
        '
        Me.Label722.AutoSize = True
        Me.Label722.ForeColor = System.Drawing.Color.Red
        Me.Label722.Location = New System.Drawing.Point(47, 334)
        Me.Label722.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(355, 15)
        Me.Label722.TabIndex = 24
        Me.Label722.Text = "※1．「0.0」を設定した場合、選択項目の値が設定されます"
        '
        'Tab_C010
        '
        Me.Tab_C010.Controls.Add(Me.Tab_P100)
        Me.Tab_C010.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C010.Location = New System.Drawing.Point(1737, 1044)
        Me.Tab_C010.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C010.Name = "Tab_C010"
        Me.Tab_C010.SelectedIndex = 0
        Me.Tab_C010.Size = New System.Drawing.Size(1041, 566)
        Me.Tab_C010.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C010.TabIndex = 33
        '
        'Tab_P100
        '
        Me.Tab_P100.Controls.Add(Me.Button10)
        Me.Tab_P100.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P100.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P100.Name = "Tab_P100"
        Me.Tab_P100.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P100.Size = New System.Drawing.Size(1033, 534)
        Me.Tab_P100.TabIndex = 0
        Me.Tab_P100.Text = "補強・補修"
        Me.Tab_P100.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(863, 4)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(60, 22)
        Me.Button10.TabIndex = 20
        Me.Button10.Text = "ヘルプ"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Tab_C009
        '
        Me.Tab_C009.Controls.Add(Me.Tab_P090)
        Me.Tab_C009.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C009.Location = New System.Drawing.Point(1511, 1032)
        Me.Tab_C009.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C009.Name = "Tab_C009"
        Me.Tab_C009.SelectedIndex = 0
        Me.Tab_C009.Size = New System.Drawing.Size(1041, 566)
        Me.Tab_C009.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C009.TabIndex = 34
        '
        'Tab_P090
        '
        Me.Tab_P090.Controls.Add(Me.Button11)
        Me.Tab_P090.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P090.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P090.Name = "Tab_P090"
        Me.Tab_P090.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P090.Size = New System.Drawing.Size(1033, 534)
        Me.Tab_P090.TabIndex = 0
        Me.Tab_P090.Text = "限界状態"
        Me.Tab_P090.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(863, 4)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(60, 22)
        Me.Button11.TabIndex = 20
        Me.Button11.Text = "ヘルプ"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check_off.png")
        Me.ImageList1.Images.SetKeyName(1, "check_onn.png")
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1761, 1061)
        Me.Controls.Add(Me.Tab_C000)
        Me.Controls.Add(Me.Tab_C009)
        Me.Controls.Add(Me.Tab_C010)
        Me.Controls.Add(Me.Pnl_gm0001)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(960, 678)
        Me.Name = "FrmMain"
        Me.Text = "Form1"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Tab_P000.ResumeLayout(False)
        Me.Gpb_gm0007.ResumeLayout(False)
        Me.Gpb_gm0007.PerformLayout()
        Me.Gpb_gm0014.ResumeLayout(False)
        Me.Gpb_gm0014.PerformLayout()
        Me.Gpb_gm0013.ResumeLayout(False)
        Me.Gpb_gm0013.PerformLayout()
        Me.Gpb_gm0001.ResumeLayout(False)
        Me.Gpb_gm0001.PerformLayout()
        Me.Gpb_gm0004.ResumeLayout(False)
        Me.Gpb_gm0004.PerformLayout()
        Me.Gpb_gm0012.ResumeLayout(False)
        Me.Pnl_gm0012.ResumeLayout(False)
        Me.Pnl_gm0012.PerformLayout()
        Me.Pnl_gm0011.ResumeLayout(False)
        Me.Pnl_gm0011.PerformLayout()
        Me.Gpb_gm0011.ResumeLayout(False)
        Me.Panel78.ResumeLayout(False)
        Me.Panel112.ResumeLayout(False)
        Me.Panel112.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        CType(Me.GridofJoken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0002.ResumeLayout(False)
        Me.Gpb_gm0002.PerformLayout()
        CType(Me.Pic_gm0000, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0000.ResumeLayout(False)
        Me.Gpb_gm0000.PerformLayout()
        Me.Pnl_gm0001.ResumeLayout(False)
        Me.Pnl_gm0001.PerformLayout()
        Me.Tab_C000.ResumeLayout(False)
        Me.Tab_P001.ResumeLayout(False)
        Me.Gpb_gmBKS000.ResumeLayout(False)
        Me.Gpb_gmBKS012.ResumeLayout(False)
        Me.Gpb_gmBKS012.PerformLayout()
        Me.Gpb_gmBKS011.ResumeLayout(False)
        Me.Gpb_gmBKS011.PerformLayout()
        Me.Gpb_gmBKS010.ResumeLayout(False)
        Me.Gpb_gmBKS010.PerformLayout()
        Me.Gpb_gmBKS001.ResumeLayout(False)
        Me.Gpb_gmBKS015.ResumeLayout(False)
        Me.Gpb_gmBKS015.PerformLayout()
        Me.Gpb_gmBKS014.ResumeLayout(False)
        Me.Gpb_gmBKS014.PerformLayout()
        Me.Gpb_gmBKS013.ResumeLayout(False)
        Me.Gpb_gmBKS013.PerformLayout()
        Me.Tab_P002.ResumeLayout(False)
        Me.Gpb_gmBKS005.ResumeLayout(False)
        Me.Gpb_gmBKS005.PerformLayout()
        Me.Gpb_gmBKS004.ResumeLayout(False)
        Me.Gpb_gmBKS004.PerformLayout()
        Me.Gpb_gmBKS003.ResumeLayout(False)
        Me.Gpb_gmBKS003.PerformLayout()
        Me.Gpb_gmBKS002.ResumeLayout(False)
        Me.Gpb_gmBKS002.PerformLayout()
        Me.Tab_P003.ResumeLayout(False)
        Me.Tab_P003.PerformLayout()
        Me.GroupBox98.ResumeLayout(False)
        Me.GroupBox98.PerformLayout()
        Me.Pnl_gm0801.ResumeLayout(False)
        Me.Pnl_gm0801.PerformLayout()
        Me.Pnl_gm0800.ResumeLayout(False)
        Me.Pnl_gm0800.PerformLayout()
        Me.Gpb_gm0801.ResumeLayout(False)
        Me.Gpb_gm0811.ResumeLayout(False)
        Me.Panel192.ResumeLayout(False)
        Me.Panel192.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.Gpb_gm0812.ResumeLayout(False)
        Me.Gpb_gm0812.PerformLayout()
        Me.Gpb_gm0813.ResumeLayout(False)
        Me.Gpb_gm0813.PerformLayout()
        Me.Tab_C010.ResumeLayout(False)
        Me.Tab_P100.ResumeLayout(False)
        Me.Tab_C009.ResumeLayout(False)
        Me.Tab_P090.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
