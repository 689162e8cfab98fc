' The main window builds itself in two stages. The constructor loads shared drawing brushes and
' section and material tables, then gathers the input tabs (several borrowed from child forms)
' into one indexed set with tool buttons and menu items. It also deletes leftover work files and
' creates the license objects. The Load handler then switches to NORNELOR_PATH, reads user and
' license values from the registry, runs the protection check, opens a new empty sheet and
' refreshes the recent-file list. Tab_gm, ToolBt, ToolBL and ToolSt share one index, so slot n of
' each belongs to the same input step, and only slot 0 starts enabled and visible.
Imports AECLicense2

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private dmye As New System.EventArgs()
    Private AUTO_SW As Boolean = False


    ''' <summary>
    ''' The order of steps matters here. Designer controls exist only after InitializeComponent. The
    ''' Draw_Gmn brushes are set before Set_Control, which draws the basic diagram through
    ''' Draw_Gmn.Draw_Khn. Set_Control itself finishes before the Load handler runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '共有リソース初期化
        Call Draw_Dan.Set_Brush()
        Call Draw_Gmn.Set_Jbk_And_Dos_Brush()
        Call NORNELOR.Init()
        Call CDY.Init()

        '港研矢板ノーマルデータ呼出
        Call Include_NYaita.Get_KoYaita_Data()

        'ホロック断面性能用データを読み込む
        Call Include_Hroks.Get_Hroks_Data()

        '耐震性能用データを読み込む
        Call Include_TaiZai.Get_Taizai_Data()

        '共通断面性能用データを読み込む
        ReDim Include_KokanY.Ktg(1)
        ' The file names are relative, so they resolve against the process's current folder here.
        ' ChDir(NORNELOR_PATH) runs only later, in the Load handler. Ktg was sized to (1), giving slots
        ' 0 and 1; a third table needs a larger ReDim first.
        Call Include_KokanY.Read_KokanYit_Data("kky_s_jpn.kui", 0)
        Call Include_KokanY.Read_KokanYit_Data("kky_s_jfe.kui", 1)

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        '自由設定
        Call Set_Control()

        ' SelPtnB is set to -1 before any form event can run; as an index it matches no 0-based
        ' slot.
        SelPtnB = -1
        'カレントフォルダ直下のcsvファイルを消去
        If Dir("*.csv") <> "" Then
            ' Kill raises an error when its wildcard matches no file, so each pattern is first
            ' tested with Dir, which returns an empty string when nothing matches. Every .csv,
            ' .pfm, .pdt and .pzk file in the current folder at startup is deleted.
            Kill("*.csv")
        End If
        If Dir("*.pfm") <> "" Then
            Kill("*.pfm")
        End If
        If Dir("*.pdt") <> "" Then
            Kill("*.pdt")
        End If
        If Dir("*.pzk") <> "" Then
            Kill("*.pzk")
        End If

        ' These objects are stored in module-level fields during construction, so they already
        ' exist when the Load handler calls Chk_Protect_Attest.
        basProtectValues.g_WebLicense = New AECLicense2.Class1()
        basSentinelCheck.oSuperPro = New Superpro()
        ' The default browser path is looked up once at startup and kept in a shared field.
        BrowserExePath.browserPath = BrowserExePath.GetDefaultBrowserExePath()

    End Sub

    ''' <summary>
    ''' Fills the shared control arrays, reparents the child forms' tab controls into this window,
    ''' creates the drawing bitmap and runs each child form's own setup. It then hides and disables
    ''' every tab except slot 0.
    ''' </summary>
    Private Sub Set_Control()

        Dim cnt As Integer
        '画面サイズの設定
        Dim frmSize = New System.Drawing.Size(960, 720)
        ' Every tab control is later placed at this point (x = 1, just below ToolStrip2), so all
        ' twelve overlap and only the visible one shows.
        Dim pLoc = New System.Drawing.Point(1, ToolStrip2.Bottom())
        '
        '大きさの設定（Ｗ下準位の為　少し大きくする）
        Me.Size = frmSize
        '位置の設定
        Me.Left = CInt(System.Windows.Forms.Screen.GetBounds(Me).Width / 2 - 400)
        ' The window is offset from the screen midpoint by fixed amounts. On a 1920 x 1080 screen,
        ' Left = 960 - 400 = 560 and Top = 540 - 300 = 240.
        Me.Top = CInt(System.Windows.Forms.Screen.GetBounds(Me).Height / 2 - 300)


        'OS情報
        SW_OS = WindowsOS_Check()

        ' ReDim (11) gives 12 slots, 0 to 11, one per input step. ToolBL gets the same length and
        ' is filled in the loop near the end of this method.
        ReDim Tab_gm(11)
        ReDim ToolBt(11)
        ReDim ToolBL(11)
        ReDim ToolSt(11)
        '追加
        '各子Formのタブ覗き
        Me.Controls.Add(FrmM_JbkSgn.Tab_C001)
        ' Adding a child form's tab control to this form's Controls moves it into this window. The
        ' control is still reached through the child form's fields. Tabs 0, 9 and 10 are this
        ' form's own and need no move.
        Me.Controls.Add(FrmM_YitSgn.Tab_C002)
        Me.Controls.Add(FrmM_TziSgn.Tab_C003)
        Me.Controls.Add(FrmM_DosJkn.Tab_C004)
        Me.Controls.Add(FrmM_WavSgn.Tab_C005)
        Me.Controls.Add(FrmM_FskSgn.Tab_C006)
        Me.Controls.Add(FrmM_MskDat.Tab_C007)
        Me.Controls.Add(FrmM_CalJkn.Tab_C008)
        Me.Controls.Add(FrmM_OthGyk.Tab_C011)


        '個別Formのラベルとの関連付け
        FrmM_JbkSgn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        ' Every child form except FrmM_MskDat now writes to this form's status label, so their
        ' messages appear in the main window's status bar.
        FrmM_YitSgn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        FrmM_TziSgn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        FrmM_DosJkn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        FrmM_WavSgn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        FrmM_FskSgn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        FrmM_CalJkn.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1
        FrmM_OthGyk.ToolStripStatusLabel1 = Me.ToolStripStatusLabel1

        'タブ、ツールボタンの各コンポーネントの番号は入力順
        cnt = 0
        ' The slot number is the input order. Slots 0, 9 and 10 hold this form's own tab controls;
        ' every other slot holds a child form's tab.
        Tab_gm(cnt) = Tab_C000
        ToolBt(cnt) = Tool_Bt00
        ToolSt(cnt) = MenuItem_Input000
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_JbkSgn.Tab_C001
        ToolBt(cnt) = Tool_Bt01
        ToolSt(cnt) = MenuItem_Input001
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_YitSgn.Tab_C002
        ToolBt(cnt) = Tool_Bt02
        ToolSt(cnt) = MenuItem_Input002
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_TziSgn.Tab_C003
        ToolBt(cnt) = Tool_Bt03
        ToolSt(cnt) = MenuItem_Input003
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_DosJkn.Tab_C004
        ToolBt(cnt) = Tool_Bt04
        ToolSt(cnt) = MenuItem_Input004
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_WavSgn.Tab_C005
        ToolBt(cnt) = Tool_Bt05
        ToolSt(cnt) = MenuItem_Input005
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_FskSgn.Tab_C006
        ToolBt(cnt) = Tool_Bt06
        ToolSt(cnt) = MenuItem_Input006
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_MskDat.Tab_C007
        ToolBt(cnt) = Tool_Bt07
        ToolSt(cnt) = MenuItem_Input007
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_CalJkn.Tab_C008
        ToolBt(cnt) = Tool_Bt08
        ToolSt(cnt) = MenuItem_Input008
        cnt = cnt + 1
        Tab_gm(cnt) = Tab_C009
        ToolBt(cnt) = Tool_Bt09
        ToolSt(cnt) = MenuItem_Input009
        cnt = cnt + 1
        Tab_gm(cnt) = Tab_C010
        ToolBt(cnt) = Tool_Bt10
        ToolSt(cnt) = MenuItem_Input010
        cnt = cnt + 1
        Tab_gm(cnt) = FrmM_OthGyk.Tab_C011
        ToolBt(cnt) = Tool_Bt11
        ToolSt(cnt) = MenuItem_Input011
        cnt = cnt + 1


        '最終タブ、ツールボタンを不可視
        Tool_Bt09.Visible = False
        ' Steps 9 and 10 keep their slots, tabs and menu items, but their buttons and menu entries
        ' are hidden. Their tabs are still set up by the loop below.
        Tool_Bt10.Visible = False
        '矢板配列
        MenuItem_Input009.Visible = False
        MenuItem_Input010.Visible = False

        '図面領域に表示
        Pic_gm = Pic_gm0000

        'pic_gmにImageを貼り付けた後でGraphicsを取得する。
        'Image作成
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        'Graphics作成
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        'メニューの取得
        ReDim RecentFile(4)
        ' Five recent-file menu entries. They stay hidden and blank until GetRecentFile fills them
        ' in the Load handler.
        RecentFile(0) = MenuItem_RecentFile00
        RecentFile(1) = MenuItem_RecentFile01
        RecentFile(2) = MenuItem_RecentFile02
        RecentFile(3) = MenuItem_RecentFile03
        RecentFile(4) = MenuItem_RecentFile04
        For cnt = 0 To RecentFile.Length - 1
            RecentFile(cnt).Visible = False
            RecentFile(cnt).Text = ""
        Next
        '----2019/01/15追加-----
        'ファイルオープン時に使うフォント
        moFnt = New Font("ＭＳ ゴシック", 11)
        '----追加した-----

        '初期計算書シート設定
        Open_NORNELOR_SW()

        ' Pic_bm was made from Pic_gm.Image just above and moFnt was created before this call.
        ' Set_Control_Khn draws on that bitmap and assigns that font, so neither line may move
        ' below this call.
        Call Set_Control_Khn(SW_OS, Color.SkyBlue)

        ' Each child form sets up its own controls only after its tab control has been moved here
        ' and stored in Tab_gm.
        Call FrmM_JbkSgn.Set_Control_Jbk()  '自動設定
        Call FrmM_YitSgn.Set_Control_Yit()  '自動設定
        Call FrmM_TziSgn.Set_Control_Tzi()  '自動設定
        Call FrmM_FskSgn.Set_Control_Fsk()  '自動設定
        Call FrmM_DosJkn.Set_Control_Dos()  '自動設定
        Call FrmM_OthGyk.Set_Control_Gyk()  '自動設定
        Call FrmM_WavSgn.Set_Control_Wav(BackColor)  '自動設定
        Call FrmM_MskDat.Set_Control_Msk() '自動設定
        Call FrmM_CalJkn.Set_Control_Cal(SW_OS, Color.SkyBlue) '自動設定
        Call Set_Control_Gnk()  '自動設定

        '2013/04/22追加
        Bt_Help0000.Visible = True
        ' Help buttons are made visible only here; the trailing comments name the input topic of
        ' each button.
        FrmM_JbkSgn.Bt_Help0100.Visible = True          '入力
        FrmM_YitSgn.Bt_Help0200.Visible = True          '標準矢板
        FrmM_YitSgn.Bt_Help0201.Visible = True          '標準矢板ーノーマル
        FrmM_YitSgn.Bt_Help0202.Visible = True          '矢板ー打継矢板
        FrmM_TziSgn.Bt_Help0300.Visible = True          '控杭
        FrmM_TziSgn.Bt_Help0301.Visible = True          'タイロッド
        FrmM_DosJkn.Bt_Help0400.Visible = True          '胴込め
        FrmM_DosJkn.Bt_Help0401.Visible = True          '胴込め石材
        FrmM_DosJkn.Bt_Help0402.Visible = True          'ブロック天端幅
        FrmM_FskSgn.Bt_Help0600.Visible = True          '波圧
        FrmM_FskSgn.Bt_Help0601.Visible = True          '震度
        FrmM_MskDat.Bt_Help0700.Visible = True          '計算方法
        FrmM_CalJkn.Bt_Help0800.Visible = True          '控　え
        FrmM_CalJkn.Bt_Help0801.Visible = True          '控　杭
        FrmM_CalJkn.Bt_Help0802.Visible = True          '根入れ長
        FrmM_CalJkn.Bt_Help0803.Visible = True          '働くモーメント掘込長
        FrmM_OthGyk.Bt_Help1100.Visible = True          '施工方法

        '--------------------------------
        '2020/02/19追加＞＞＞
        Call NORNELOR.Nya.Init(100)                          '強制初期化
        Call NORNELOR.Nya.Copy(KNy)                          '複写
        Call NORNELOR.Hrs.Init()                             '強制初期化
        Call NORNELOR.Hrs.Copy(KHS)                          '複写
        '<<＜＜2020/02/19追加

        For cnt = 0 To Tab_gm.Length - 1
            ' The tab is anchored on all four sides so it resizes with the window. It starts
            ' disabled and hidden; only slot 0 is switched on after the loop.
            Tab_gm(cnt).Location = pLoc
            Tab_gm(cnt).Enabled = False
            Tab_gm(cnt).Visible = False
            Tab_gm(cnt).Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ' CheckOnClick lets each tool button toggle its checked state. ToolBL starts False for
            ' every slot.
            ToolBt(cnt).CheckOnClick = True  'ToolBtn
            ToolBL(cnt) = False

            ' UseVisualStyleBackColor must be False, otherwise the visual style paints over
            ' BackColor and the pages would not take the form's colour.
            For cnt2 As Integer = 0 To Tab_gm(cnt).TabCount - 1
                Tab_gm(cnt).TabPages(cnt2).UseVisualStyleBackColor = False
                Tab_gm(cnt).TabPages(cnt2).BackColor = Me.BackColor
            Next
        Next
        ' After the loop, tab 0 is the only enabled and visible tab, matching the Load handler
        ' checking ToolBt(0).
        Tab_gm(0).Enabled = True
        Tab_gm(0).Visible = True
        Call Set_HelpName()             '2013/05/27 '2013/04/23
        '実行プログラムの名前を取得　2013/06/14
        HlpEXE = FindExecutableFile("index.html")
        Call Save_HTML_EXEPATH_FILE(HlpEXE, NORNELOR_PATH) '2013/06/19

    End Sub

    '自由設定
    Private Sub Set_Control_Khn(ByVal sw As Integer, ByVal Grid_On_BkColor As Color)
        ' Grid_On_BkColor is applied only when sw is nonzero; with sw = 0 the grid keeps its own
        ' check colour.
        Dim cnt As Integer
        Dim findex As Integer


        '図面領域の値付け

        Pnl_gm0011.Left = 25
        Pnl_gm0011.Top = 301

        'Grid 入力領域
        If sw <> 0 Then
            GridofJoken.AEC_CellColorCheckOn = Grid_On_BkColor
        End If
        Call Set_Grid_Joken(GridofJoken)  '項目名称（列見出し）、列幅、ロック設定
        ' Draws into Pic_bm, the Graphics that Set_Control created from Pic_gm.Image. Opt_gm0002's
        ' checked state is passed in as the third argument.
        Call Draw_Gmn.Draw_Khn(Pic_bm, Pic_gm, Opt_gm0002.Checked, 0)

        '各種1
        ReDim Txt_gm000(9)
        ' Txt_gm000 has 10 slots and Opt_gm000 has 8, so text boxes 8 and 9 have no paired option
        ' control.
        ReDim Opt_gm000(7)
        cnt = 0
        Txt_gm000(cnt) = Txt_gm0000
        Opt_gm000(cnt) = Opt_gm0000
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0001
        Opt_gm000(cnt) = Opt_gm0001
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0002
        Opt_gm000(cnt) = Opt_gm0002
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0003
        Opt_gm000(cnt) = Opt_gm0003
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0004
        Opt_gm000(cnt) = Opt_gm0004
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0005
        Opt_gm000(cnt) = Opt_gm0005
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0006
        Opt_gm000(cnt) = Opt_gm0006
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0007
        Opt_gm000(cnt) = Opt_gm0007
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0008
        cnt = cnt + 1
        Txt_gm000(cnt) = Txt_gm0009
        cnt = cnt + 1

        Opt_gm0000.Enabled = True
        For cnt = 0 To Txt_gm000.Length - 1
            Txt_gm000(cnt).Font = moFnt
        Next

        'Ｗ矢板入力項目　番号
        ReDim Txt_gmBKS(99)     'Ｗ矢板
        ' The array is sized for 100 slots, but only Txt_BKS000 to Txt_BKS083 are stored.
        cnt = 0                 'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS000     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS001     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS002     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS003     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS004     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS005     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS006     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS007     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS008     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS009     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS010     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS011     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS012     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS013     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS014     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS015     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS016     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS017     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS018     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS019     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS020     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS021     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS022     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS023     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS024     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS025     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS026     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS027     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS028     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS029     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS030     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS031     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS032     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS033     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS034     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS035     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS036     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS037     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS038     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS039     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS040     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS041     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS042     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS043     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS044     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS045     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS046     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS047     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS048     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS049     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS050     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS051     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS052     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS053     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS054     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS055     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS056     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS057     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS058     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS059     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS060     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS061     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS062     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS063     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS064     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS065     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS066     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS067     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS068     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS069     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS070     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS071     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS072     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS073     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS074     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS075     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS076     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS077     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS078     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS079     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS080     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS081     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS082     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        Txt_gmBKS(cnt) = Txt_BKS083     'Ｗ矢板
        cnt = cnt + 1                   'Ｗ矢板
        ' cnt ends at 84 after the last box, so the array is trimmed to 0 to 83 and the font loop
        ' below covers only filled slots.
        ReDim Preserve Txt_gmBKS(cnt - 1)  'Ｗ矢板
        For cnt = 0 To Txt_gmBKS.Length - 1     'Ｗ矢板
            Txt_gmBKS(cnt).Font = moFnt
        Next

        'ケーソン入力項目　番号
        ReDim Txt_gmSAF(11)
        cnt = 0
        Txt_gmSAF(cnt) = Txt_SAF000                    'ｍ＝１～１１．サイズ
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF001                    'ｍ＝１～１１．長さＢ１
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF002                    'ｍ＝１～１１．長さＢ２
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF003                    'ｍ＝１～１１．長さＢ１‘
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF004                    'ｍ＝１～１１．手前水－距離
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF005                    'ｍ＝１～１１．距離
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF006                    'ｍ＝１～１１．端から仮想壁位置（距離）
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF007              'ｍ＝１～１１．大吊り位置（距離）
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF008            'ｍ＝１～１１．中吊り位置（距離）
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF009            'ｍ＝１～１１．小吊り位置（距離）
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF010            'ｍ＝１～１１．中仕切幅（mm）
        cnt = cnt + 1
        Txt_gmSAF(cnt) = Txt_SAF011            'ｍ＝１～１１．吊り孔幅（mm）
        cnt = cnt + 1

        For cnt = 0 To Txt_gmSAF.Length - 1
            Txt_gmSAF(cnt).Font = moFnt
        Next

        'Ｗ矢板
        Label3.Visible = False
        Label4.Visible = False

        Label225.Visible = False
        Label146.Visible = False
        Label121.Visible = False
        Label132.Visible = False
        Label138.Visible = False

        Label301.Visible = False
        Label438.Visible = False

        ' Each of these group boxes loses 71 px of width, and Opt_BKS001 is shifted left by the
        ' same 71 px.
        Gpb_gmBKS000.Width = Gpb_gmBKS000.Width - 71
        Gpb_gmBKS001.Width = Gpb_gmBKS001.Width - 71
        Gpb_gmBKS002.Width = Gpb_gmBKS002.Width - 71
        Gpb_gmBKS003.Width = Gpb_gmBKS003.Width - 71
        Gpb_gmBKS004.Width = Gpb_gmBKS004.Width - 71
        Gpb_gmBKS005.Width = Gpb_gmBKS005.Width - 71
        Gpb_gmBKS010.Width = Gpb_gmBKS010.Width - 71
        Gpb_gmBKS011.Width = Gpb_gmBKS011.Width - 71
        Gpb_gmBKS012.Width = Gpb_gmBKS012.Width - 71
        Gpb_gmBKS013.Width = Gpb_gmBKS013.Width - 71
        Gpb_gmBKS014.Width = Gpb_gmBKS014.Width - 71
        Gpb_gmBKS015.Width = Gpb_gmBKS015.Width - 71
        Opt_BKS001.Left = Opt_BKS001.Left - 71

        ' This hides 27 boxes. The first expression hides slots 3, 7 and 11. Each other line hides
        ' three slots 3 apart: 14, 17, 20 through 77, 80, 83. Slot 83 is the last slot left after
        ' the trim above, so all nine expressions stay in range.
        For findex = 0 To 2
            Txt_gmBKS(findex * 4 + 3).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 14).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 23).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 32).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 41).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 50).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 59).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 68).Visible = False   'Ｗ矢板
            Txt_gmBKS(findex * 3 + 77).Visible = False   'Ｗ矢板
        Next
    End Sub

    Private Sub Set_Control_Gnk()

    End Sub


    ''' <summary>
    ''' Runs after the constructor, so every control array and tab is already in place. From here on
    ''' relative paths use NORNELOR_PATH.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SysPath As String = ""
        ' Adds the drag-and-drop handlers to this form.
        Call Custom_DragEvent.AddHandlerToDragEvent(Me) 'ドラッグイベントの追加

        'ローカル変数初期化
        FState.CAL = 0
        FState.Dirty = 0
        Dirty_state = 0

        '2013/02/23
        ChDrive(NORNELOR_PATH)
        ' From here on, relative paths resolve against NORNELOR_PATH rather than the folder used by the
        ' constructor.
        ChDir(NORNELOR_PATH)

        'ユーザー名取得
        g_UserName = GetRegValue("Software\AEC Applications\AECLicense2", "NAME")
        ' User, ID, code, key and PC number are all read before Chk_Protect_Attest, which receives
        ' this form.
        g_UserID = GetRegValue("Software\AEC Applications\AECLicense2\W2Y_BX", "UID")
        g_PDC = GetRegWORD("Software\AEC Applications\AECLicense2\W2Y_BX", "PDC")
        g_UserPass = GetRegValue("Software\AEC Applications\AECLicense2\W2Y_BX", "PKEY")
        g_UserPcno = GetRegValue("Software\AEC Applications\AECLicense2", "PCNO")
        Chk_Protect_Attest(Me)

        '最大化ボタン無効
        Me.MaximizeBox = Not (Me.MaximizeBox)

        'タイトル名 2012/12/14
        frmMainName = "二重矢板式防波堤 Ver" & SYSTEM_VER & " - "
        nornelor_newName = frmMainName & "無題"

        'バージョン確認チェック
        MenuItem_NewVer.Checked = g_VerCheckFlag

        '最近使ったファイル
        Call GetRecentFile()

        '初期計算書シート設定
        Call File_Open_New()

        '国土交通省
        FrmM_TziSgn.Set_Lst_Tzi()

        '最後に開いていたファイル
        'ファイル名再取得
        Call GetRecentFile()
        ' An empty text means no such entry, and NORNELOR_FPath is then left unchanged.
        ' GetFilePath writes the folder into NORNELOR_FPath; SysPath receives its second output
        ' and is not used afterwards.
        If RecentFile(1).Text <> "" Then
            Call GetFilePath(RecentFile(1).Text, NORNELOR_FPath, SysPath)
        End If
        ' Checks the first step's tool button to match tab 0, the only tab left visible by
        ' Set_Control.
        ToolBt(0).Checked = True

    End Sub

End Class
