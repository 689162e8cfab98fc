Partial Class FrmM_WavSgn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C005 = New System.Windows.Forms.TabControl()
        Me.Tab_P050 = New System.Windows.Forms.TabPage()
        Me.Tab_htC00 = New System.Windows.Forms.TabControl()
        Me.Tab_htP00 = New System.Windows.Forms.TabPage()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.GridofWave0 = New BRARENIX.AEC_GRID()
        Me.Pnl_gm0505 = New System.Windows.Forms.Panel()
        Me.Pnl_gm5004 = New System.Windows.Forms.Panel()
        Me.Pnl_gm5013 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0113 = New System.Windows.Forms.Label()
        Me.Pnl_gm5014 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Pnl_gm5012 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0112 = New System.Windows.Forms.Label()
        Me.Pnl_gm5000 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0500 = New System.Windows.Forms.Label()
        Me.Pnl_gm5011 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0111 = New System.Windows.Forms.Label()
        Me.Pnl_gm5001 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0501 = New System.Windows.Forms.Label()
        Me.Pnl_gm5010 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0110 = New System.Windows.Forms.Label()
        Me.Pnl_gm5002 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0502 = New System.Windows.Forms.Label()
        Me.Pnl_gm5003 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0503 = New System.Windows.Forms.Label()
        Me.Tab_htP01 = New System.Windows.Forms.TabPage()
        Me.Panel95 = New System.Windows.Forms.Panel()
        Me.GridofWave1 = New BRARENIX.AEC_GRID()
        Me.Panel96 = New System.Windows.Forms.Panel()
        Me.Pnl_gm5024 = New System.Windows.Forms.Panel()
        Me.Pnl_gm5033 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0123 = New System.Windows.Forms.Label()
        Me.Pnl_gm5034 = New System.Windows.Forms.Panel()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Pnl_gm5032 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0122 = New System.Windows.Forms.Label()
        Me.Pnl_gm5020 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0510 = New System.Windows.Forms.Label()
        Me.Pnl_gm5031 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0121 = New System.Windows.Forms.Label()
        Me.Pnl_gm5021 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0511 = New System.Windows.Forms.Label()
        Me.Pnl_gm5030 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0120 = New System.Windows.Forms.Label()
        Me.Pnl_gm5022 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0512 = New System.Windows.Forms.Label()
        Me.Pnl_gm5023 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0513 = New System.Windows.Forms.Label()
        Me.Tab_htP02 = New System.Windows.Forms.TabPage()
        Me.Pnl_gm0504 = New System.Windows.Forms.Panel()
        Me.Label694 = New System.Windows.Forms.Label()
        Me.Btn_gm0503 = New System.Windows.Forms.Button()
        Me.Cmb_gm0500 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0502 = New System.Windows.Forms.Button()
        Me.Btn_gm0500 = New System.Windows.Forms.Button()
        Me.Btn_gm0501 = New System.Windows.Forms.Button()
        Me.GridofWave2 = New BRARENIX.AEC_GRID()
        Me.Gpb_gm0501 = New System.Windows.Forms.GroupBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.GroupBox91 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0503 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Txt_gm0503 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0517 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0516 = New System.Windows.Forms.RadioButton()
        Me.GroupBox92 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0515 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0502 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Txt_gm0502 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0514 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0504 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0506 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0505 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0500 = New System.Windows.Forms.PictureBox()
        Me.Pic_gm0502 = New System.Windows.Forms.PictureBox()
        Me.Gpb_gm0503 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0501 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0500 = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Gpb_gm0502 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0504 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0503 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0502 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0500 = New System.Windows.Forms.GroupBox()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.GroupBox95 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0513 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0512 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0501 = New System.Windows.Forms.Panel()
        Me.Label483 = New System.Windows.Forms.Label()
        Me.Txt_gm0501 = New System.Windows.Forms.TextBox()
        Me.GroupBox94 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0511 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0510 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0500 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Txt_gm0500 = New System.Windows.Forms.TextBox()
        Me.Bt_Help0500 = New System.Windows.Forms.Button()
        Me.Tab_P051 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0501 = New System.Windows.Forms.Button()
        Me.Pnl_gm0506 = New System.Windows.Forms.Panel()
        Me.Gpb_gm0511 = New System.Windows.Forms.GroupBox()
        Me.Panel115 = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0512 = New System.Windows.Forms.Panel()
        Me.Txt_gm0512 = New System.Windows.Forms.TextBox()
        Me.Label404 = New System.Windows.Forms.Label()
        Me.Opt_gm0525 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0524 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0513 = New System.Windows.Forms.Panel()
        Me.Txt_gm0513 = New System.Windows.Forms.TextBox()
        Me.Label482 = New System.Windows.Forms.Label()
        Me.Opt_gm0527 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0526 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0510 = New System.Windows.Forms.GroupBox()
        Me.Panel113 = New System.Windows.Forms.Panel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0510 = New System.Windows.Forms.Panel()
        Me.Txt_gm0510 = New System.Windows.Forms.TextBox()
        Me.Label382 = New System.Windows.Forms.Label()
        Me.Opt_gm0521 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0520 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0511 = New System.Windows.Forms.Panel()
        Me.Txt_gm0511 = New System.Windows.Forms.TextBox()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.Opt_gm0523 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0522 = New System.Windows.Forms.RadioButton()
        Me.Pic_gm0501 = New System.Windows.Forms.PictureBox()
        Me.Tab_C005.SuspendLayout()
        Me.Tab_P050.SuspendLayout()
        Me.Tab_htC00.SuspendLayout()
        Me.Tab_htP00.SuspendLayout()
        Me.Panel83.SuspendLayout()
        CType(Me.GridofWave0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0505.SuspendLayout()
        Me.Pnl_gm5013.SuspendLayout()
        Me.Pnl_gm5014.SuspendLayout()
        Me.Pnl_gm5012.SuspendLayout()
        Me.Pnl_gm5000.SuspendLayout()
        Me.Pnl_gm5011.SuspendLayout()
        Me.Pnl_gm5001.SuspendLayout()
        Me.Pnl_gm5010.SuspendLayout()
        Me.Pnl_gm5002.SuspendLayout()
        Me.Pnl_gm5003.SuspendLayout()
        Me.Tab_htP01.SuspendLayout()
        Me.Panel95.SuspendLayout()
        CType(Me.GridofWave1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel96.SuspendLayout()
        Me.Pnl_gm5033.SuspendLayout()
        Me.Pnl_gm5034.SuspendLayout()
        Me.Pnl_gm5032.SuspendLayout()
        Me.Pnl_gm5020.SuspendLayout()
        Me.Pnl_gm5031.SuspendLayout()
        Me.Pnl_gm5021.SuspendLayout()
        Me.Pnl_gm5030.SuspendLayout()
        Me.Pnl_gm5022.SuspendLayout()
        Me.Pnl_gm5023.SuspendLayout()
        Me.Tab_htP02.SuspendLayout()
        Me.Pnl_gm0504.SuspendLayout()
        CType(Me.GridofWave2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0501.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        Me.Pnl_gm0503.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.Pnl_gm0502.SuspendLayout()
        Me.Gpb_gm0504.SuspendLayout()
        CType(Me.Pic_gm0500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0502, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0503.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Gpb_gm0502.SuspendLayout()
        Me.Gpb_gm0500.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        Me.Pnl_gm0501.SuspendLayout()
        Me.GroupBox94.SuspendLayout()
        Me.Pnl_gm0500.SuspendLayout()
        Me.Tab_P051.SuspendLayout()
        Me.Pnl_gm0506.SuspendLayout()
        Me.Gpb_gm0511.SuspendLayout()
        Me.Panel115.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Pnl_gm0512.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Pnl_gm0513.SuspendLayout()
        Me.Gpb_gm0510.SuspendLayout()
        Me.Panel113.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Pnl_gm0510.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Pnl_gm0511.SuspendLayout()
        CType(Me.Pic_gm0501, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C005
        '
        Me.Tab_C005.Controls.Add(Me.Tab_P050)
        Me.Tab_C005.Controls.Add(Me.Tab_P051)
        Me.Tab_C005.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C005.Location = New System.Drawing.Point(41, 29)
        Me.Tab_C005.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C005.Name = "Tab_C005"
        Me.Tab_C005.SelectedIndex = 0
        Me.Tab_C005.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C005.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C005.TabIndex = 30
        '
        'Tab_P050
        '
        Me.Tab_P050.Controls.Add(Me.Tab_htC00)
        Me.Tab_P050.Controls.Add(Me.Gpb_gm0501)
        Me.Tab_P050.Controls.Add(Me.Gpb_gm0504)
        Me.Tab_P050.Controls.Add(Me.Pic_gm0500)
        Me.Tab_P050.Controls.Add(Me.Pic_gm0502)
        Me.Tab_P050.Controls.Add(Me.Gpb_gm0503)
        Me.Tab_P050.Controls.Add(Me.Panel10)
        Me.Tab_P050.Controls.Add(Me.Bt_Help0500)
        Me.Tab_P050.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P050.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Name = "Tab_P050"
        Me.Tab_P050.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P050.TabIndex = 0
        Me.Tab_P050.Text = "波圧"
        Me.Tab_P050.UseVisualStyleBackColor = True
        '
        'Tab_htC00
        '
        Me.Tab_htC00.Controls.Add(Me.Tab_htP00)
        Me.Tab_htC00.Controls.Add(Me.Tab_htP01)
        Me.Tab_htC00.Controls.Add(Me.Tab_htP02)
        Me.Tab_htC00.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_htC00.Location = New System.Drawing.Point(4, 322)
        Me.Tab_htC00.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_htC00.Name = "Tab_htC00"
        Me.Tab_htC00.SelectedIndex = 0
        Me.Tab_htC00.Size = New System.Drawing.Size(928, 204)
        Me.Tab_htC00.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_htC00.TabIndex = 30
        '
        'Tab_htP00
        '
        Me.Tab_htP00.Controls.Add(Me.Panel83)
        Me.Tab_htP00.Location = New System.Drawing.Point(4, 28)
        Me.Tab_htP00.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_htP00.Name = "Tab_htP00"
        Me.Tab_htP00.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_htP00.Size = New System.Drawing.Size(920, 172)
        Me.Tab_htP00.TabIndex = 0
        Me.Tab_htP00.Text = "合田式"
        Me.Tab_htP00.UseVisualStyleBackColor = True
        '
        'Panel83
        '
        Me.Panel83.Controls.Add(Me.GridofWave0)
        Me.Panel83.Controls.Add(Me.Pnl_gm0505)
        Me.Panel83.Location = New System.Drawing.Point(0, 4)
        Me.Panel83.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(916, 164)
        Me.Panel83.TabIndex = 34
        '
        'GridofWave0
        '
        Me.GridofWave0.AEC_Cell_Col_Flg = True
        Me.GridofWave0.AEC_Cell_EditFlg = True
        Me.GridofWave0.AEC_Cell_MAX_Value = 0
        Me.GridofWave0.AEC_Cell_MIN_Value = 0
        Me.GridofWave0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofWave0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofWave0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofWave0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofWave0.AEC_EnterFlg = False
        Me.GridofWave0.AEC_GridName = ""
        Me.GridofWave0.AEC_Gyo_CFlg = False
        Me.GridofWave0.AEC_Gyo_Nmax = 0
        Me.GridofWave0.AEC_HelpMsgCtl = Nothing
        Me.GridofWave0.AEC_HelpMsgFlag = False
        Me.GridofWave0.Aec_Img_Click_Flg = True
        Me.GridofWave0.AEC_Img_Enb_Change = 0
        Me.GridofWave0.AEC_KeyCmdDelFlg = False
        Me.GridofWave0.AEC_LeaveEv_Flg = 0
        Me.GridofWave0.AEC_LineMenuFlag = False
        Me.GridofWave0.AEC_LineNoFlag = False
        Me.GridofWave0.AEC_ReadOnly_Flg = False
        Me.GridofWave0.AEC_RowCount = 0
        Me.GridofWave0.AEC_SelectCellColor_Flg = False
        Me.GridofWave0.AEC_Txt_Enb_Change = 0
        Me.GridofWave0.AllowUserToAddRows = False
        Me.GridofWave0.AllowUserToDeleteRows = False
        Me.GridofWave0.AllowUserToResizeColumns = False
        Me.GridofWave0.AllowUserToResizeRows = False
        Me.GridofWave0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofWave0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridofWave0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofWave0.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridofWave0.Location = New System.Drawing.Point(88, 8)
        Me.GridofWave0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofWave0.Name = "GridofWave0"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofWave0.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridofWave0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofWave0.RowTemplate.Height = 18
        Me.GridofWave0.ShowCellToolTips = False
        Me.GridofWave0.Size = New System.Drawing.Size(549, 144)
        Me.GridofWave0.TabIndex = 23
        '
        'Pnl_gm0505
        '
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5004)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5013)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5014)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5012)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5000)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5011)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5001)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5010)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5002)
        Me.Pnl_gm0505.Controls.Add(Me.Pnl_gm5003)
        Me.Pnl_gm0505.Location = New System.Drawing.Point(4, 8)
        Me.Pnl_gm0505.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0505.Name = "Pnl_gm0505"
        Me.Pnl_gm0505.Size = New System.Drawing.Size(85, 150)
        Me.Pnl_gm0505.TabIndex = 22
        '
        'Pnl_gm5004
        '
        Me.Pnl_gm5004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5004.Location = New System.Drawing.Point(3, 0)
        Me.Pnl_gm5004.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5004.Name = "Pnl_gm5004"
        Me.Pnl_gm5004.Size = New System.Drawing.Size(82, 56)
        Me.Pnl_gm5004.TabIndex = 14
        '
        'Pnl_gm5013
        '
        Me.Pnl_gm5013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5013.Controls.Add(Me.Lbl_gm0113)
        Me.Pnl_gm5013.Location = New System.Drawing.Point(84, 118)
        Me.Pnl_gm5013.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5013.Name = "Pnl_gm5013"
        Me.Pnl_gm5013.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5013.TabIndex = 23
        '
        'Lbl_gm0113
        '
        Me.Lbl_gm0113.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0113.Name = "Lbl_gm0113"
        Me.Lbl_gm0113.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0113.TabIndex = 16
        Me.Lbl_gm0113.Text = "潮位(m)"
        Me.Lbl_gm0113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5014
        '
        Me.Pnl_gm5014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5014.Controls.Add(Me.Label55)
        Me.Pnl_gm5014.Location = New System.Drawing.Point(84, 0)
        Me.Pnl_gm5014.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5014.Name = "Pnl_gm5014"
        Me.Pnl_gm5014.Size = New System.Drawing.Size(75, 56)
        Me.Pnl_gm5014.TabIndex = 15
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 21)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(58, 15)
        Me.Label55.TabIndex = 16
        Me.Label55.Text = "潮位(m)"
        '
        'Pnl_gm5012
        '
        Me.Pnl_gm5012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5012.Controls.Add(Me.Lbl_gm0112)
        Me.Pnl_gm5012.Location = New System.Drawing.Point(84, 97)
        Me.Pnl_gm5012.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5012.Name = "Pnl_gm5012"
        Me.Pnl_gm5012.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5012.TabIndex = 22
        '
        'Lbl_gm0112
        '
        Me.Lbl_gm0112.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0112.Name = "Lbl_gm0112"
        Me.Lbl_gm0112.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0112.TabIndex = 16
        Me.Lbl_gm0112.Text = "潮位(m)"
        Me.Lbl_gm0112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5000
        '
        Me.Pnl_gm5000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5000.Controls.Add(Me.Lbl_gm0500)
        Me.Pnl_gm5000.Location = New System.Drawing.Point(3, 55)
        Me.Pnl_gm5000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5000.Name = "Pnl_gm5000"
        Me.Pnl_gm5000.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5000.TabIndex = 16
        '
        'Lbl_gm0500
        '
        Me.Lbl_gm0500.AutoSize = True
        Me.Lbl_gm0500.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0500.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0500.Name = "Lbl_gm0500"
        Me.Lbl_gm0500.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_gm0500.TabIndex = 16
        Me.Lbl_gm0500.Text = "H.H.W.L"
        '
        'Pnl_gm5011
        '
        Me.Pnl_gm5011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5011.Controls.Add(Me.Lbl_gm0111)
        Me.Pnl_gm5011.Location = New System.Drawing.Point(84, 76)
        Me.Pnl_gm5011.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5011.Name = "Pnl_gm5011"
        Me.Pnl_gm5011.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5011.TabIndex = 21
        '
        'Lbl_gm0111
        '
        Me.Lbl_gm0111.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0111.Name = "Lbl_gm0111"
        Me.Lbl_gm0111.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0111.TabIndex = 16
        Me.Lbl_gm0111.Text = "潮位(m)"
        Me.Lbl_gm0111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5001
        '
        Me.Pnl_gm5001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5001.Controls.Add(Me.Lbl_gm0501)
        Me.Pnl_gm5001.Location = New System.Drawing.Point(3, 76)
        Me.Pnl_gm5001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5001.Name = "Pnl_gm5001"
        Me.Pnl_gm5001.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5001.TabIndex = 17
        '
        'Lbl_gm0501
        '
        Me.Lbl_gm0501.AutoSize = True
        Me.Lbl_gm0501.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0501.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0501.Name = "Lbl_gm0501"
        Me.Lbl_gm0501.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_gm0501.TabIndex = 16
        Me.Lbl_gm0501.Text = "H.W.L"
        '
        'Pnl_gm5010
        '
        Me.Pnl_gm5010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5010.Controls.Add(Me.Lbl_gm0110)
        Me.Pnl_gm5010.Location = New System.Drawing.Point(84, 55)
        Me.Pnl_gm5010.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5010.Name = "Pnl_gm5010"
        Me.Pnl_gm5010.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5010.TabIndex = 20
        '
        'Lbl_gm0110
        '
        Me.Lbl_gm0110.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0110.Name = "Lbl_gm0110"
        Me.Lbl_gm0110.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0110.TabIndex = 16
        Me.Lbl_gm0110.Text = "潮位(m)"
        Me.Lbl_gm0110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5002
        '
        Me.Pnl_gm5002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5002.Controls.Add(Me.Lbl_gm0502)
        Me.Pnl_gm5002.Location = New System.Drawing.Point(3, 97)
        Me.Pnl_gm5002.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5002.Name = "Pnl_gm5002"
        Me.Pnl_gm5002.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5002.TabIndex = 18
        '
        'Lbl_gm0502
        '
        Me.Lbl_gm0502.AutoSize = True
        Me.Lbl_gm0502.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0502.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0502.Name = "Lbl_gm0502"
        Me.Lbl_gm0502.Size = New System.Drawing.Size(40, 15)
        Me.Lbl_gm0502.TabIndex = 16
        Me.Lbl_gm0502.Text = "L.W.L"
        '
        'Pnl_gm5003
        '
        Me.Pnl_gm5003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5003.Controls.Add(Me.Lbl_gm0503)
        Me.Pnl_gm5003.Location = New System.Drawing.Point(3, 118)
        Me.Pnl_gm5003.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5003.Name = "Pnl_gm5003"
        Me.Pnl_gm5003.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5003.TabIndex = 19
        '
        'Lbl_gm0503
        '
        Me.Lbl_gm0503.AutoSize = True
        Me.Lbl_gm0503.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0503.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0503.Name = "Lbl_gm0503"
        Me.Lbl_gm0503.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm0503.TabIndex = 16
        Me.Lbl_gm0503.Text = "任意潮位"
        '
        'Tab_htP01
        '
        Me.Tab_htP01.Controls.Add(Me.Panel95)
        Me.Tab_htP01.Location = New System.Drawing.Point(4, 28)
        Me.Tab_htP01.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_htP01.Name = "Tab_htP01"
        Me.Tab_htP01.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_htP01.Size = New System.Drawing.Size(920, 172)
        Me.Tab_htP01.TabIndex = 1
        Me.Tab_htP01.Text = "黒田／広井式"
        Me.Tab_htP01.UseVisualStyleBackColor = True
        '
        'Panel95
        '
        Me.Panel95.Controls.Add(Me.GridofWave1)
        Me.Panel95.Controls.Add(Me.Panel96)
        Me.Panel95.Location = New System.Drawing.Point(0, 4)
        Me.Panel95.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(916, 164)
        Me.Panel95.TabIndex = 35
        '
        'GridofWave1
        '
        Me.GridofWave1.AEC_Cell_Col_Flg = True
        Me.GridofWave1.AEC_Cell_EditFlg = True
        Me.GridofWave1.AEC_Cell_MAX_Value = 0
        Me.GridofWave1.AEC_Cell_MIN_Value = 0
        Me.GridofWave1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofWave1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofWave1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofWave1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofWave1.AEC_EnterFlg = False
        Me.GridofWave1.AEC_GridName = ""
        Me.GridofWave1.AEC_Gyo_CFlg = False
        Me.GridofWave1.AEC_Gyo_Nmax = 0
        Me.GridofWave1.AEC_HelpMsgCtl = Nothing
        Me.GridofWave1.AEC_HelpMsgFlag = False
        Me.GridofWave1.Aec_Img_Click_Flg = True
        Me.GridofWave1.AEC_Img_Enb_Change = 0
        Me.GridofWave1.AEC_KeyCmdDelFlg = False
        Me.GridofWave1.AEC_LeaveEv_Flg = 0
        Me.GridofWave1.AEC_LineMenuFlag = False
        Me.GridofWave1.AEC_LineNoFlag = False
        Me.GridofWave1.AEC_ReadOnly_Flg = False
        Me.GridofWave1.AEC_RowCount = 0
        Me.GridofWave1.AEC_SelectCellColor_Flg = False
        Me.GridofWave1.AEC_Txt_Enb_Change = 0
        Me.GridofWave1.AllowUserToAddRows = False
        Me.GridofWave1.AllowUserToDeleteRows = False
        Me.GridofWave1.AllowUserToResizeColumns = False
        Me.GridofWave1.AllowUserToResizeRows = False
        Me.GridofWave1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofWave1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofWave1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofWave1.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofWave1.Location = New System.Drawing.Point(88, 8)
        Me.GridofWave1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofWave1.Name = "GridofWave1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofWave1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofWave1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofWave1.RowTemplate.Height = 18
        Me.GridofWave1.ShowCellToolTips = False
        Me.GridofWave1.Size = New System.Drawing.Size(549, 144)
        Me.GridofWave1.TabIndex = 23
        '
        'Panel96
        '
        Me.Panel96.Controls.Add(Me.Pnl_gm5024)
        Me.Panel96.Controls.Add(Me.Pnl_gm5033)
        Me.Panel96.Controls.Add(Me.Pnl_gm5034)
        Me.Panel96.Controls.Add(Me.Pnl_gm5032)
        Me.Panel96.Controls.Add(Me.Pnl_gm5020)
        Me.Panel96.Controls.Add(Me.Pnl_gm5031)
        Me.Panel96.Controls.Add(Me.Pnl_gm5021)
        Me.Panel96.Controls.Add(Me.Pnl_gm5030)
        Me.Panel96.Controls.Add(Me.Pnl_gm5022)
        Me.Panel96.Controls.Add(Me.Pnl_gm5023)
        Me.Panel96.Location = New System.Drawing.Point(4, 8)
        Me.Panel96.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(85, 150)
        Me.Panel96.TabIndex = 22
        '
        'Pnl_gm5024
        '
        Me.Pnl_gm5024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5024.Location = New System.Drawing.Point(3, 0)
        Me.Pnl_gm5024.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5024.Name = "Pnl_gm5024"
        Me.Pnl_gm5024.Size = New System.Drawing.Size(82, 56)
        Me.Pnl_gm5024.TabIndex = 14
        '
        'Pnl_gm5033
        '
        Me.Pnl_gm5033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5033.Controls.Add(Me.Lbl_gm0123)
        Me.Pnl_gm5033.Location = New System.Drawing.Point(84, 118)
        Me.Pnl_gm5033.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5033.Name = "Pnl_gm5033"
        Me.Pnl_gm5033.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5033.TabIndex = 23
        '
        'Lbl_gm0123
        '
        Me.Lbl_gm0123.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0123.Name = "Lbl_gm0123"
        Me.Lbl_gm0123.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0123.TabIndex = 16
        Me.Lbl_gm0123.Text = "潮位(m)"
        Me.Lbl_gm0123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5034
        '
        Me.Pnl_gm5034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5034.Controls.Add(Me.Label346)
        Me.Pnl_gm5034.Location = New System.Drawing.Point(84, 0)
        Me.Pnl_gm5034.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5034.Name = "Pnl_gm5034"
        Me.Pnl_gm5034.Size = New System.Drawing.Size(75, 56)
        Me.Pnl_gm5034.TabIndex = 15
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(5, 21)
        Me.Label346.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(58, 15)
        Me.Label346.TabIndex = 16
        Me.Label346.Text = "潮位(m)"
        '
        'Pnl_gm5032
        '
        Me.Pnl_gm5032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5032.Controls.Add(Me.Lbl_gm0122)
        Me.Pnl_gm5032.Location = New System.Drawing.Point(84, 97)
        Me.Pnl_gm5032.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5032.Name = "Pnl_gm5032"
        Me.Pnl_gm5032.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5032.TabIndex = 22
        '
        'Lbl_gm0122
        '
        Me.Lbl_gm0122.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0122.Name = "Lbl_gm0122"
        Me.Lbl_gm0122.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0122.TabIndex = 16
        Me.Lbl_gm0122.Text = "潮位(m)"
        Me.Lbl_gm0122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5020
        '
        Me.Pnl_gm5020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5020.Controls.Add(Me.Lbl_gm0510)
        Me.Pnl_gm5020.Location = New System.Drawing.Point(3, 55)
        Me.Pnl_gm5020.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5020.Name = "Pnl_gm5020"
        Me.Pnl_gm5020.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5020.TabIndex = 16
        '
        'Lbl_gm0510
        '
        Me.Lbl_gm0510.AutoSize = True
        Me.Lbl_gm0510.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0510.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0510.Name = "Lbl_gm0510"
        Me.Lbl_gm0510.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_gm0510.TabIndex = 16
        Me.Lbl_gm0510.Text = "H.H.W.L"
        '
        'Pnl_gm5031
        '
        Me.Pnl_gm5031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5031.Controls.Add(Me.Lbl_gm0121)
        Me.Pnl_gm5031.Location = New System.Drawing.Point(84, 76)
        Me.Pnl_gm5031.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5031.Name = "Pnl_gm5031"
        Me.Pnl_gm5031.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5031.TabIndex = 21
        '
        'Lbl_gm0121
        '
        Me.Lbl_gm0121.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0121.Name = "Lbl_gm0121"
        Me.Lbl_gm0121.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0121.TabIndex = 16
        Me.Lbl_gm0121.Text = "潮位(m)"
        Me.Lbl_gm0121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5021
        '
        Me.Pnl_gm5021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5021.Controls.Add(Me.Lbl_gm0511)
        Me.Pnl_gm5021.Location = New System.Drawing.Point(3, 76)
        Me.Pnl_gm5021.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5021.Name = "Pnl_gm5021"
        Me.Pnl_gm5021.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5021.TabIndex = 17
        '
        'Lbl_gm0511
        '
        Me.Lbl_gm0511.AutoSize = True
        Me.Lbl_gm0511.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0511.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0511.Name = "Lbl_gm0511"
        Me.Lbl_gm0511.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_gm0511.TabIndex = 16
        Me.Lbl_gm0511.Text = "H.W.L"
        '
        'Pnl_gm5030
        '
        Me.Pnl_gm5030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5030.Controls.Add(Me.Lbl_gm0120)
        Me.Pnl_gm5030.Location = New System.Drawing.Point(84, 55)
        Me.Pnl_gm5030.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5030.Name = "Pnl_gm5030"
        Me.Pnl_gm5030.Size = New System.Drawing.Size(75, 22)
        Me.Pnl_gm5030.TabIndex = 20
        '
        'Lbl_gm0120
        '
        Me.Lbl_gm0120.Location = New System.Drawing.Point(5, 2)
        Me.Lbl_gm0120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0120.Name = "Lbl_gm0120"
        Me.Lbl_gm0120.Size = New System.Drawing.Size(61, 15)
        Me.Lbl_gm0120.TabIndex = 16
        Me.Lbl_gm0120.Text = "潮位(m)"
        Me.Lbl_gm0120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pnl_gm5022
        '
        Me.Pnl_gm5022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5022.Controls.Add(Me.Lbl_gm0512)
        Me.Pnl_gm5022.Location = New System.Drawing.Point(3, 97)
        Me.Pnl_gm5022.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5022.Name = "Pnl_gm5022"
        Me.Pnl_gm5022.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5022.TabIndex = 18
        '
        'Lbl_gm0512
        '
        Me.Lbl_gm0512.AutoSize = True
        Me.Lbl_gm0512.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0512.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0512.Name = "Lbl_gm0512"
        Me.Lbl_gm0512.Size = New System.Drawing.Size(40, 15)
        Me.Lbl_gm0512.TabIndex = 16
        Me.Lbl_gm0512.Text = "L.W.L"
        '
        'Pnl_gm5023
        '
        Me.Pnl_gm5023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm5023.Controls.Add(Me.Lbl_gm0513)
        Me.Pnl_gm5023.Location = New System.Drawing.Point(3, 118)
        Me.Pnl_gm5023.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5023.Name = "Pnl_gm5023"
        Me.Pnl_gm5023.Size = New System.Drawing.Size(82, 22)
        Me.Pnl_gm5023.TabIndex = 19
        '
        'Lbl_gm0513
        '
        Me.Lbl_gm0513.AutoSize = True
        Me.Lbl_gm0513.Location = New System.Drawing.Point(4, 2)
        Me.Lbl_gm0513.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0513.Name = "Lbl_gm0513"
        Me.Lbl_gm0513.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm0513.TabIndex = 16
        Me.Lbl_gm0513.Text = "任意潮位"
        '
        'Tab_htP02
        '
        Me.Tab_htP02.Controls.Add(Me.Pnl_gm0504)
        Me.Tab_htP02.Controls.Add(Me.GridofWave2)
        Me.Tab_htP02.Location = New System.Drawing.Point(4, 28)
        Me.Tab_htP02.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_htP02.Name = "Tab_htP02"
        Me.Tab_htP02.Size = New System.Drawing.Size(920, 172)
        Me.Tab_htP02.TabIndex = 2
        Me.Tab_htP02.Text = "直接入力"
        Me.Tab_htP02.UseVisualStyleBackColor = True
        '
        'Pnl_gm0504
        '
        Me.Pnl_gm0504.Controls.Add(Me.Label694)
        Me.Pnl_gm0504.Controls.Add(Me.Btn_gm0503)
        Me.Pnl_gm0504.Controls.Add(Me.Cmb_gm0500)
        Me.Pnl_gm0504.Controls.Add(Me.Btn_gm0502)
        Me.Pnl_gm0504.Controls.Add(Me.Btn_gm0500)
        Me.Pnl_gm0504.Controls.Add(Me.Btn_gm0501)
        Me.Pnl_gm0504.Location = New System.Drawing.Point(12, 14)
        Me.Pnl_gm0504.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0504.Name = "Pnl_gm0504"
        Me.Pnl_gm0504.Size = New System.Drawing.Size(303, 134)
        Me.Pnl_gm0504.TabIndex = 26
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.Location = New System.Drawing.Point(8, 8)
        Me.Label694.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(67, 15)
        Me.Label694.TabIndex = 5
        Me.Label694.Text = "検討条件"
        '
        'Btn_gm0503
        '
        Me.Btn_gm0503.Location = New System.Drawing.Point(224, 52)
        Me.Btn_gm0503.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0503.Name = "Btn_gm0503"
        Me.Btn_gm0503.Size = New System.Drawing.Size(75, 25)
        Me.Btn_gm0503.TabIndex = 4
        Me.Btn_gm0503.Text = ">>"
        Me.Btn_gm0503.UseVisualStyleBackColor = True
        '
        'Cmb_gm0500
        '
        Me.Cmb_gm0500.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0500.FormattingEnabled = True
        Me.Cmb_gm0500.Location = New System.Drawing.Point(5, 28)
        Me.Cmb_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0500.Name = "Cmb_gm0500"
        Me.Cmb_gm0500.Size = New System.Drawing.Size(291, 23)
        Me.Cmb_gm0500.TabIndex = 0
        '
        'Btn_gm0502
        '
        Me.Btn_gm0502.Location = New System.Drawing.Point(151, 52)
        Me.Btn_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0502.Name = "Btn_gm0502"
        Me.Btn_gm0502.Size = New System.Drawing.Size(75, 25)
        Me.Btn_gm0502.TabIndex = 3
        Me.Btn_gm0502.Text = ">"
        Me.Btn_gm0502.UseVisualStyleBackColor = True
        '
        'Btn_gm0500
        '
        Me.Btn_gm0500.Location = New System.Drawing.Point(4, 52)
        Me.Btn_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0500.Name = "Btn_gm0500"
        Me.Btn_gm0500.Size = New System.Drawing.Size(75, 25)
        Me.Btn_gm0500.TabIndex = 1
        Me.Btn_gm0500.Text = "<<"
        Me.Btn_gm0500.UseVisualStyleBackColor = True
        '
        'Btn_gm0501
        '
        Me.Btn_gm0501.Location = New System.Drawing.Point(77, 52)
        Me.Btn_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0501.Name = "Btn_gm0501"
        Me.Btn_gm0501.Size = New System.Drawing.Size(75, 25)
        Me.Btn_gm0501.TabIndex = 2
        Me.Btn_gm0501.Text = "<"
        Me.Btn_gm0501.UseVisualStyleBackColor = True
        '
        'GridofWave2
        '
        Me.GridofWave2.AEC_Cell_Col_Flg = True
        Me.GridofWave2.AEC_Cell_EditFlg = True
        Me.GridofWave2.AEC_Cell_MAX_Value = 0
        Me.GridofWave2.AEC_Cell_MIN_Value = 0
        Me.GridofWave2.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofWave2.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofWave2.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofWave2.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofWave2.AEC_EnterFlg = False
        Me.GridofWave2.AEC_GridName = ""
        Me.GridofWave2.AEC_Gyo_CFlg = False
        Me.GridofWave2.AEC_Gyo_Nmax = 0
        Me.GridofWave2.AEC_HelpMsgCtl = Nothing
        Me.GridofWave2.AEC_HelpMsgFlag = False
        Me.GridofWave2.Aec_Img_Click_Flg = True
        Me.GridofWave2.AEC_Img_Enb_Change = 0
        Me.GridofWave2.AEC_KeyCmdDelFlg = False
        Me.GridofWave2.AEC_LeaveEv_Flg = 0
        Me.GridofWave2.AEC_LineMenuFlag = False
        Me.GridofWave2.AEC_LineNoFlag = False
        Me.GridofWave2.AEC_ReadOnly_Flg = False
        Me.GridofWave2.AEC_RowCount = 0
        Me.GridofWave2.AEC_SelectCellColor_Flg = False
        Me.GridofWave2.AEC_Txt_Enb_Change = 0
        Me.GridofWave2.AllowUserToAddRows = False
        Me.GridofWave2.AllowUserToDeleteRows = False
        Me.GridofWave2.AllowUserToResizeColumns = False
        Me.GridofWave2.AllowUserToResizeRows = False
        Me.GridofWave2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofWave2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofWave2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofWave2.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofWave2.Location = New System.Drawing.Point(317, 12)
        Me.GridofWave2.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofWave2.Name = "GridofWave2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofWave2.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofWave2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofWave2.RowTemplate.Height = 18
        Me.GridofWave2.ShowCellToolTips = False
        Me.GridofWave2.Size = New System.Drawing.Size(421, 150)
        Me.GridofWave2.TabIndex = 24
        '
        'Gpb_gm0501
        '
        Me.Gpb_gm0501.Controls.Add(Me.Panel26)
        Me.Gpb_gm0501.Location = New System.Drawing.Point(868, 63)
        Me.Gpb_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0501.Name = "Gpb_gm0501"
        Me.Gpb_gm0501.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0501.Size = New System.Drawing.Size(189, 236)
        Me.Gpb_gm0501.TabIndex = 1
        Me.Gpb_gm0501.TabStop = False
        Me.Gpb_gm0501.Text = "波の谷"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.GroupBox91)
        Me.Panel26.Controls.Add(Me.GroupBox92)
        Me.Panel26.Location = New System.Drawing.Point(7, 18)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(179, 214)
        Me.Panel26.TabIndex = 0
        '
        'GroupBox91
        '
        Me.GroupBox91.Controls.Add(Me.Pnl_gm0503)
        Me.GroupBox91.Controls.Add(Me.Opt_gm0517)
        Me.GroupBox91.Controls.Add(Me.Opt_gm0516)
        Me.GroupBox91.Location = New System.Drawing.Point(4, 108)
        Me.GroupBox91.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox91.Size = New System.Drawing.Size(171, 101)
        Me.GroupBox91.TabIndex = 1
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "波圧作用下限高"
        '
        'Pnl_gm0503
        '
        Me.Pnl_gm0503.Controls.Add(Me.Label22)
        Me.Pnl_gm0503.Controls.Add(Me.Txt_gm0503)
        Me.Pnl_gm0503.Location = New System.Drawing.Point(20, 68)
        Me.Pnl_gm0503.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0503.Name = "Pnl_gm0503"
        Me.Pnl_gm0503.Size = New System.Drawing.Size(137, 26)
        Me.Pnl_gm0503.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 8)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 15)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "(m)"
        '
        'Txt_gm0503
        '
        Me.Txt_gm0503.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0503.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0503.Name = "Txt_gm0503"
        Me.Txt_gm0503.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0503.TabIndex = 2
        Me.Txt_gm0503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0517
        '
        Me.Opt_gm0517.AutoSize = True
        Me.Opt_gm0517.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0517.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0517.Name = "Opt_gm0517"
        Me.Opt_gm0517.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0517.TabIndex = 1
        Me.Opt_gm0517.TabStop = True
        Me.Opt_gm0517.Text = "入力値を使用"
        Me.Opt_gm0517.UseVisualStyleBackColor = True
        '
        'Opt_gm0516
        '
        Me.Opt_gm0516.AutoSize = True
        Me.Opt_gm0516.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0516.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0516.Name = "Opt_gm0516"
        Me.Opt_gm0516.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0516.TabIndex = 0
        Me.Opt_gm0516.TabStop = True
        Me.Opt_gm0516.Text = "自動設定"
        Me.Opt_gm0516.UseVisualStyleBackColor = True
        '
        'GroupBox92
        '
        Me.GroupBox92.Controls.Add(Me.Opt_gm0515)
        Me.GroupBox92.Controls.Add(Me.Pnl_gm0502)
        Me.GroupBox92.Controls.Add(Me.Opt_gm0514)
        Me.GroupBox92.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox92.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox92.Name = "GroupBox92"
        Me.GroupBox92.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox92.Size = New System.Drawing.Size(171, 101)
        Me.GroupBox92.TabIndex = 0
        Me.GroupBox92.TabStop = False
        Me.GroupBox92.Text = "波圧作用上限高"
        '
        'Opt_gm0515
        '
        Me.Opt_gm0515.AutoSize = True
        Me.Opt_gm0515.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0515.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0515.Name = "Opt_gm0515"
        Me.Opt_gm0515.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0515.TabIndex = 1
        Me.Opt_gm0515.TabStop = True
        Me.Opt_gm0515.Text = "入力値を使用"
        Me.Opt_gm0515.UseVisualStyleBackColor = True
        '
        'Pnl_gm0502
        '
        Me.Pnl_gm0502.Controls.Add(Me.Label36)
        Me.Pnl_gm0502.Controls.Add(Me.Txt_gm0502)
        Me.Pnl_gm0502.Location = New System.Drawing.Point(20, 68)
        Me.Pnl_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0502.Name = "Pnl_gm0502"
        Me.Pnl_gm0502.Size = New System.Drawing.Size(137, 26)
        Me.Pnl_gm0502.TabIndex = 2
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(4, 8)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 15)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "(m)"
        '
        'Txt_gm0502
        '
        Me.Txt_gm0502.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0502.Name = "Txt_gm0502"
        Me.Txt_gm0502.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0502.TabIndex = 2
        Me.Txt_gm0502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0514
        '
        Me.Opt_gm0514.AutoSize = True
        Me.Opt_gm0514.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0514.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0514.Name = "Opt_gm0514"
        Me.Opt_gm0514.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0514.TabIndex = 0
        Me.Opt_gm0514.TabStop = True
        Me.Opt_gm0514.Text = "自動設定"
        Me.Opt_gm0514.UseVisualStyleBackColor = True
        '
        'Gpb_gm0504
        '
        Me.Gpb_gm0504.Controls.Add(Me.Opt_gm0506)
        Me.Gpb_gm0504.Controls.Add(Me.Opt_gm0505)
        Me.Gpb_gm0504.Location = New System.Drawing.Point(430, 256)
        Me.Gpb_gm0504.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0504.Name = "Gpb_gm0504"
        Me.Gpb_gm0504.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0504.Size = New System.Drawing.Size(392, 48)
        Me.Gpb_gm0504.TabIndex = 29
        Me.Gpb_gm0504.TabStop = False
        Me.Gpb_gm0504.Text = "合田式－水深dの算定に用いる海底面"
        '
        'Opt_gm0506
        '
        Me.Opt_gm0506.AutoSize = True
        Me.Opt_gm0506.Location = New System.Drawing.Point(204, 19)
        Me.Opt_gm0506.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0506.Name = "Opt_gm0506"
        Me.Opt_gm0506.Size = New System.Drawing.Size(153, 19)
        Me.Opt_gm0506.TabIndex = 1
        Me.Opt_gm0506.TabStop = True
        Me.Opt_gm0506.Text = "根固めブロック天端高"
        Me.Opt_gm0506.UseVisualStyleBackColor = True
        '
        'Opt_gm0505
        '
        Me.Opt_gm0505.AutoSize = True
        Me.Opt_gm0505.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0505.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0505.Name = "Opt_gm0505"
        Me.Opt_gm0505.Size = New System.Drawing.Size(115, 19)
        Me.Opt_gm0505.TabIndex = 0
        Me.Opt_gm0505.TabStop = True
        Me.Opt_gm0505.Text = "設計海底面高"
        Me.Opt_gm0505.UseVisualStyleBackColor = True
        '
        'Pic_gm0500
        '
        Me.Pic_gm0500.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0500.Location = New System.Drawing.Point(356, 9)
        Me.Pic_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0500.Name = "Pic_gm0500"
        Me.Pic_gm0500.Size = New System.Drawing.Size(504, 244)
        Me.Pic_gm0500.TabIndex = 27
        Me.Pic_gm0500.TabStop = False
        '
        'Pic_gm0502
        '
        Me.Pic_gm0502.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0502.Location = New System.Drawing.Point(356, 9)
        Me.Pic_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0502.Name = "Pic_gm0502"
        Me.Pic_gm0502.Size = New System.Drawing.Size(504, 244)
        Me.Pic_gm0502.TabIndex = 28
        Me.Pic_gm0502.TabStop = False
        '
        'Gpb_gm0503
        '
        Me.Gpb_gm0503.Controls.Add(Me.Opt_gm0501)
        Me.Gpb_gm0503.Controls.Add(Me.Opt_gm0500)
        Me.Gpb_gm0503.Location = New System.Drawing.Point(24, 256)
        Me.Gpb_gm0503.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0503.Name = "Gpb_gm0503"
        Me.Gpb_gm0503.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0503.Size = New System.Drawing.Size(392, 48)
        Me.Gpb_gm0503.TabIndex = 1
        Me.Gpb_gm0503.TabStop = False
        '
        'Opt_gm0501
        '
        Me.Opt_gm0501.AutoSize = True
        Me.Opt_gm0501.Location = New System.Drawing.Point(204, 19)
        Me.Opt_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0501.Name = "Opt_gm0501"
        Me.Opt_gm0501.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0501.TabIndex = 1
        Me.Opt_gm0501.TabStop = True
        Me.Opt_gm0501.Text = "漁港方式"
        Me.Opt_gm0501.UseVisualStyleBackColor = True
        '
        'Opt_gm0500
        '
        Me.Opt_gm0500.AutoSize = True
        Me.Opt_gm0500.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0500.Name = "Opt_gm0500"
        Me.Opt_gm0500.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0500.TabIndex = 0
        Me.Opt_gm0500.TabStop = True
        Me.Opt_gm0500.Text = "港湾方式"
        Me.Opt_gm0500.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Gpb_gm0502)
        Me.Panel10.Controls.Add(Me.Gpb_gm0500)
        Me.Panel10.Location = New System.Drawing.Point(3, 10)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(351, 242)
        Me.Panel10.TabIndex = 0
        '
        'Gpb_gm0502
        '
        Me.Gpb_gm0502.Controls.Add(Me.Opt_gm0504)
        Me.Gpb_gm0502.Controls.Add(Me.Opt_gm0503)
        Me.Gpb_gm0502.Controls.Add(Me.Opt_gm0502)
        Me.Gpb_gm0502.Location = New System.Drawing.Point(178, 4)
        Me.Gpb_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0502.Name = "Gpb_gm0502"
        Me.Gpb_gm0502.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0502.Size = New System.Drawing.Size(170, 236)
        Me.Gpb_gm0502.TabIndex = 2
        Me.Gpb_gm0502.TabStop = False
        Me.Gpb_gm0502.Text = "波圧の算定方法"
        '
        'Opt_gm0504
        '
        Me.Opt_gm0504.AutoSize = True
        Me.Opt_gm0504.Location = New System.Drawing.Point(20, 75)
        Me.Opt_gm0504.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0504.Name = "Opt_gm0504"
        Me.Opt_gm0504.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0504.TabIndex = 2
        Me.Opt_gm0504.TabStop = True
        Me.Opt_gm0504.Text = "直接入力"
        Me.Opt_gm0504.UseVisualStyleBackColor = True
        '
        'Opt_gm0503
        '
        Me.Opt_gm0503.AutoSize = True
        Me.Opt_gm0503.Location = New System.Drawing.Point(20, 49)
        Me.Opt_gm0503.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0503.Name = "Opt_gm0503"
        Me.Opt_gm0503.Size = New System.Drawing.Size(115, 19)
        Me.Opt_gm0503.TabIndex = 1
        Me.Opt_gm0503.TabStop = True
        Me.Opt_gm0503.Text = "黒田／広井式"
        Me.Opt_gm0503.UseVisualStyleBackColor = True
        '
        'Opt_gm0502
        '
        Me.Opt_gm0502.AutoSize = True
        Me.Opt_gm0502.Location = New System.Drawing.Point(20, 22)
        Me.Opt_gm0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0502.Name = "Opt_gm0502"
        Me.Opt_gm0502.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0502.TabIndex = 0
        Me.Opt_gm0502.TabStop = True
        Me.Opt_gm0502.Text = "合田式"
        Me.Opt_gm0502.UseVisualStyleBackColor = True
        '
        'Gpb_gm0500
        '
        Me.Gpb_gm0500.Controls.Add(Me.Panel41)
        Me.Gpb_gm0500.Location = New System.Drawing.Point(4, 4)
        Me.Gpb_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0500.Name = "Gpb_gm0500"
        Me.Gpb_gm0500.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0500.Size = New System.Drawing.Size(170, 236)
        Me.Gpb_gm0500.TabIndex = 0
        Me.Gpb_gm0500.TabStop = False
        Me.Gpb_gm0500.Text = "波の山・波の谷"
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.GroupBox95)
        Me.Panel41.Controls.Add(Me.GroupBox94)
        Me.Panel41.Location = New System.Drawing.Point(7, 18)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(159, 214)
        Me.Panel41.TabIndex = 0
        '
        'GroupBox95
        '
        Me.GroupBox95.Controls.Add(Me.Opt_gm0513)
        Me.GroupBox95.Controls.Add(Me.Opt_gm0512)
        Me.GroupBox95.Controls.Add(Me.Pnl_gm0501)
        Me.GroupBox95.Location = New System.Drawing.Point(4, 108)
        Me.GroupBox95.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox95.Name = "GroupBox95"
        Me.GroupBox95.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox95.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox95.TabIndex = 1
        Me.GroupBox95.TabStop = False
        Me.GroupBox95.Text = "波圧作用下限高"
        '
        'Opt_gm0513
        '
        Me.Opt_gm0513.AutoSize = True
        Me.Opt_gm0513.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0513.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0513.Name = "Opt_gm0513"
        Me.Opt_gm0513.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0513.TabIndex = 1
        Me.Opt_gm0513.TabStop = True
        Me.Opt_gm0513.Text = "入力値を使用"
        Me.Opt_gm0513.UseVisualStyleBackColor = True
        '
        'Opt_gm0512
        '
        Me.Opt_gm0512.AutoSize = True
        Me.Opt_gm0512.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0512.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0512.Name = "Opt_gm0512"
        Me.Opt_gm0512.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0512.TabIndex = 0
        Me.Opt_gm0512.TabStop = True
        Me.Opt_gm0512.Text = "自動設定"
        Me.Opt_gm0512.UseVisualStyleBackColor = True
        '
        'Pnl_gm0501
        '
        Me.Pnl_gm0501.Controls.Add(Me.Label483)
        Me.Pnl_gm0501.Controls.Add(Me.Txt_gm0501)
        Me.Pnl_gm0501.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0501.Name = "Pnl_gm0501"
        Me.Pnl_gm0501.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0501.TabIndex = 2
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(4, 8)
        Me.Label483.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(28, 15)
        Me.Label483.TabIndex = 28
        Me.Label483.Text = "(m)"
        '
        'Txt_gm0501
        '
        Me.Txt_gm0501.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0501.Name = "Txt_gm0501"
        Me.Txt_gm0501.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0501.TabIndex = 2
        Me.Txt_gm0501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox94
        '
        Me.GroupBox94.Controls.Add(Me.Opt_gm0511)
        Me.GroupBox94.Controls.Add(Me.Opt_gm0510)
        Me.GroupBox94.Controls.Add(Me.Pnl_gm0500)
        Me.GroupBox94.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox94.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox94.Name = "GroupBox94"
        Me.GroupBox94.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox94.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox94.TabIndex = 0
        Me.GroupBox94.TabStop = False
        Me.GroupBox94.Text = "波圧作用上限高"
        '
        'Opt_gm0511
        '
        Me.Opt_gm0511.AutoSize = True
        Me.Opt_gm0511.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0511.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0511.Name = "Opt_gm0511"
        Me.Opt_gm0511.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0511.TabIndex = 1
        Me.Opt_gm0511.TabStop = True
        Me.Opt_gm0511.Text = "入力値を使用"
        Me.Opt_gm0511.UseVisualStyleBackColor = True
        '
        'Opt_gm0510
        '
        Me.Opt_gm0510.AutoSize = True
        Me.Opt_gm0510.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0510.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0510.Name = "Opt_gm0510"
        Me.Opt_gm0510.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0510.TabIndex = 0
        Me.Opt_gm0510.TabStop = True
        Me.Opt_gm0510.Text = "自動設定"
        Me.Opt_gm0510.UseVisualStyleBackColor = True
        '
        'Pnl_gm0500
        '
        Me.Pnl_gm0500.Controls.Add(Me.Label50)
        Me.Pnl_gm0500.Controls.Add(Me.Txt_gm0500)
        Me.Pnl_gm0500.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0500.Name = "Pnl_gm0500"
        Me.Pnl_gm0500.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0500.TabIndex = 2
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(4, 8)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 15)
        Me.Label50.TabIndex = 28
        Me.Label50.Text = "(m)"
        '
        'Txt_gm0500
        '
        Me.Txt_gm0500.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0500.Name = "Txt_gm0500"
        Me.Txt_gm0500.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0500.TabIndex = 2
        Me.Txt_gm0500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bt_Help0500
        '
        Me.Bt_Help0500.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0500.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0500.Name = "Bt_Help0500"
        Me.Bt_Help0500.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0500.TabIndex = 20
        Me.Bt_Help0500.Text = "ヘルプ"
        Me.Bt_Help0500.UseVisualStyleBackColor = True
        '
        'Tab_P051
        '
        Me.Tab_P051.Controls.Add(Me.Bt_Help0501)
        Me.Tab_P051.Controls.Add(Me.Pnl_gm0506)
        Me.Tab_P051.Controls.Add(Me.Pic_gm0501)
        Me.Tab_P051.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tab_P051.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P051.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P051.Name = "Tab_P051"
        Me.Tab_P051.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P051.TabIndex = 1
        Me.Tab_P051.Text = "動水圧"
        Me.Tab_P051.UseVisualStyleBackColor = True
        '
        'Bt_Help0501
        '
        Me.Bt_Help0501.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0501.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0501.Name = "Bt_Help0501"
        Me.Bt_Help0501.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0501.TabIndex = 33
        Me.Bt_Help0501.Text = "ヘルプ"
        Me.Bt_Help0501.UseVisualStyleBackColor = True
        '
        'Pnl_gm0506
        '
        Me.Pnl_gm0506.Controls.Add(Me.Gpb_gm0511)
        Me.Pnl_gm0506.Controls.Add(Me.Gpb_gm0510)
        Me.Pnl_gm0506.Location = New System.Drawing.Point(3, 10)
        Me.Pnl_gm0506.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0506.Name = "Pnl_gm0506"
        Me.Pnl_gm0506.Size = New System.Drawing.Size(351, 242)
        Me.Pnl_gm0506.TabIndex = 3
        '
        'Gpb_gm0511
        '
        Me.Gpb_gm0511.Controls.Add(Me.Panel115)
        Me.Gpb_gm0511.Location = New System.Drawing.Point(178, 4)
        Me.Gpb_gm0511.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0511.Name = "Gpb_gm0511"
        Me.Gpb_gm0511.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0511.Size = New System.Drawing.Size(170, 236)
        Me.Gpb_gm0511.TabIndex = 1
        Me.Gpb_gm0511.TabStop = False
        Me.Gpb_gm0511.Text = "港内"
        '
        'Panel115
        '
        Me.Panel115.Controls.Add(Me.GroupBox16)
        Me.Panel115.Controls.Add(Me.GroupBox18)
        Me.Panel115.Location = New System.Drawing.Point(7, 18)
        Me.Panel115.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(159, 214)
        Me.Panel115.TabIndex = 40
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Pnl_gm0512)
        Me.GroupBox16.Controls.Add(Me.Opt_gm0525)
        Me.GroupBox16.Controls.Add(Me.Opt_gm0524)
        Me.GroupBox16.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox16.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "動水圧作用上限高"
        '
        'Pnl_gm0512
        '
        Me.Pnl_gm0512.Controls.Add(Me.Txt_gm0512)
        Me.Pnl_gm0512.Controls.Add(Me.Label404)
        Me.Pnl_gm0512.Location = New System.Drawing.Point(20, 68)
        Me.Pnl_gm0512.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0512.Name = "Pnl_gm0512"
        Me.Pnl_gm0512.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0512.TabIndex = 2
        '
        'Txt_gm0512
        '
        Me.Txt_gm0512.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0512.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0512.Name = "Txt_gm0512"
        Me.Txt_gm0512.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0512.TabIndex = 2
        Me.Txt_gm0512.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(2, 8)
        Me.Label404.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(28, 15)
        Me.Label404.TabIndex = 28
        Me.Label404.Text = "(m)"
        '
        'Opt_gm0525
        '
        Me.Opt_gm0525.AutoSize = True
        Me.Opt_gm0525.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0525.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0525.Name = "Opt_gm0525"
        Me.Opt_gm0525.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0525.TabIndex = 1
        Me.Opt_gm0525.TabStop = True
        Me.Opt_gm0525.Text = "入力値を使用"
        Me.Opt_gm0525.UseVisualStyleBackColor = True
        '
        'Opt_gm0524
        '
        Me.Opt_gm0524.AutoSize = True
        Me.Opt_gm0524.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0524.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0524.Name = "Opt_gm0524"
        Me.Opt_gm0524.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0524.TabIndex = 0
        Me.Opt_gm0524.TabStop = True
        Me.Opt_gm0524.Text = "自動設定"
        Me.Opt_gm0524.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Pnl_gm0513)
        Me.GroupBox18.Controls.Add(Me.Opt_gm0527)
        Me.GroupBox18.Controls.Add(Me.Opt_gm0526)
        Me.GroupBox18.Location = New System.Drawing.Point(4, 108)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "動水圧作用下限高"
        '
        'Pnl_gm0513
        '
        Me.Pnl_gm0513.Controls.Add(Me.Txt_gm0513)
        Me.Pnl_gm0513.Controls.Add(Me.Label482)
        Me.Pnl_gm0513.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0513.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0513.Name = "Pnl_gm0513"
        Me.Pnl_gm0513.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0513.TabIndex = 2
        '
        'Txt_gm0513
        '
        Me.Txt_gm0513.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0513.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0513.Name = "Txt_gm0513"
        Me.Txt_gm0513.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0513.TabIndex = 2
        Me.Txt_gm0513.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(4, 8)
        Me.Label482.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(28, 15)
        Me.Label482.TabIndex = 28
        Me.Label482.Text = "(m)"
        '
        'Opt_gm0527
        '
        Me.Opt_gm0527.AutoSize = True
        Me.Opt_gm0527.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0527.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0527.Name = "Opt_gm0527"
        Me.Opt_gm0527.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0527.TabIndex = 1
        Me.Opt_gm0527.TabStop = True
        Me.Opt_gm0527.Text = "入力値を使用"
        Me.Opt_gm0527.UseVisualStyleBackColor = True
        '
        'Opt_gm0526
        '
        Me.Opt_gm0526.AutoSize = True
        Me.Opt_gm0526.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0526.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0526.Name = "Opt_gm0526"
        Me.Opt_gm0526.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0526.TabIndex = 0
        Me.Opt_gm0526.TabStop = True
        Me.Opt_gm0526.Text = "自動設定"
        Me.Opt_gm0526.UseVisualStyleBackColor = True
        '
        'Gpb_gm0510
        '
        Me.Gpb_gm0510.Controls.Add(Me.Panel113)
        Me.Gpb_gm0510.Location = New System.Drawing.Point(4, 4)
        Me.Gpb_gm0510.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0510.Name = "Gpb_gm0510"
        Me.Gpb_gm0510.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0510.Size = New System.Drawing.Size(170, 236)
        Me.Gpb_gm0510.TabIndex = 0
        Me.Gpb_gm0510.TabStop = False
        Me.Gpb_gm0510.Text = "港外"
        '
        'Panel113
        '
        Me.Panel113.Controls.Add(Me.GroupBox11)
        Me.Panel113.Controls.Add(Me.GroupBox13)
        Me.Panel113.Location = New System.Drawing.Point(7, 18)
        Me.Panel113.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(159, 214)
        Me.Panel113.TabIndex = 40
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Pnl_gm0510)
        Me.GroupBox11.Controls.Add(Me.Opt_gm0521)
        Me.GroupBox11.Controls.Add(Me.Opt_gm0520)
        Me.GroupBox11.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "動水圧作用上限高"
        '
        'Pnl_gm0510
        '
        Me.Pnl_gm0510.Controls.Add(Me.Txt_gm0510)
        Me.Pnl_gm0510.Controls.Add(Me.Label382)
        Me.Pnl_gm0510.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0510.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0510.Name = "Pnl_gm0510"
        Me.Pnl_gm0510.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0510.TabIndex = 2
        '
        'Txt_gm0510
        '
        Me.Txt_gm0510.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0510.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0510.Name = "Txt_gm0510"
        Me.Txt_gm0510.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0510.TabIndex = 2
        Me.Txt_gm0510.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(4, 8)
        Me.Label382.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(28, 15)
        Me.Label382.TabIndex = 28
        Me.Label382.Text = "(m)"
        '
        'Opt_gm0521
        '
        Me.Opt_gm0521.AutoSize = True
        Me.Opt_gm0521.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0521.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0521.Name = "Opt_gm0521"
        Me.Opt_gm0521.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0521.TabIndex = 1
        Me.Opt_gm0521.TabStop = True
        Me.Opt_gm0521.Text = "入力値を使用"
        Me.Opt_gm0521.UseVisualStyleBackColor = True
        '
        'Opt_gm0520
        '
        Me.Opt_gm0520.AutoSize = True
        Me.Opt_gm0520.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0520.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0520.Name = "Opt_gm0520"
        Me.Opt_gm0520.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0520.TabIndex = 0
        Me.Opt_gm0520.TabStop = True
        Me.Opt_gm0520.Text = "自動設定"
        Me.Opt_gm0520.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Pnl_gm0511)
        Me.GroupBox13.Controls.Add(Me.Opt_gm0523)
        Me.GroupBox13.Controls.Add(Me.Opt_gm0522)
        Me.GroupBox13.Location = New System.Drawing.Point(4, 108)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "動水圧作用下限高"
        '
        'Pnl_gm0511
        '
        Me.Pnl_gm0511.Controls.Add(Me.Txt_gm0511)
        Me.Pnl_gm0511.Controls.Add(Me.Label403)
        Me.Pnl_gm0511.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0511.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0511.Name = "Pnl_gm0511"
        Me.Pnl_gm0511.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0511.TabIndex = 2
        '
        'Txt_gm0511
        '
        Me.Txt_gm0511.Location = New System.Drawing.Point(37, 0)
        Me.Txt_gm0511.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0511.Name = "Txt_gm0511"
        Me.Txt_gm0511.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0511.TabIndex = 2
        Me.Txt_gm0511.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(4, 8)
        Me.Label403.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(28, 15)
        Me.Label403.TabIndex = 28
        Me.Label403.Text = "(m)"
        '
        'Opt_gm0523
        '
        Me.Opt_gm0523.AutoSize = True
        Me.Opt_gm0523.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0523.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0523.Name = "Opt_gm0523"
        Me.Opt_gm0523.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0523.TabIndex = 1
        Me.Opt_gm0523.TabStop = True
        Me.Opt_gm0523.Text = "入力値を使用"
        Me.Opt_gm0523.UseVisualStyleBackColor = True
        '
        'Opt_gm0522
        '
        Me.Opt_gm0522.AutoSize = True
        Me.Opt_gm0522.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0522.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0522.Name = "Opt_gm0522"
        Me.Opt_gm0522.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0522.TabIndex = 0
        Me.Opt_gm0522.TabStop = True
        Me.Opt_gm0522.Text = "自動設定"
        Me.Opt_gm0522.UseVisualStyleBackColor = True
        '
        'Pic_gm0501
        '
        Me.Pic_gm0501.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0501.Location = New System.Drawing.Point(356, 9)
        Me.Pic_gm0501.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0501.Name = "Pic_gm0501"
        Me.Pic_gm0501.Size = New System.Drawing.Size(504, 244)
        Me.Pic_gm0501.TabIndex = 32
        Me.Pic_gm0501.TabStop = False
        '
        'FrmM_WavSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 908)
        Me.Controls.Add(Me.Tab_C005)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_WavSgn"
        Me.Text = "FrmM_WavSgn"
        Me.Tab_C005.ResumeLayout(False)
        Me.Tab_P050.ResumeLayout(False)
        Me.Tab_htC00.ResumeLayout(False)
        Me.Tab_htP00.ResumeLayout(False)
        Me.Panel83.ResumeLayout(False)
        CType(Me.GridofWave0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0505.ResumeLayout(False)
        Me.Pnl_gm5013.ResumeLayout(False)
        Me.Pnl_gm5014.ResumeLayout(False)
        Me.Pnl_gm5014.PerformLayout()
        Me.Pnl_gm5012.ResumeLayout(False)
        Me.Pnl_gm5000.ResumeLayout(False)
        Me.Pnl_gm5000.PerformLayout()
        Me.Pnl_gm5011.ResumeLayout(False)
        Me.Pnl_gm5001.ResumeLayout(False)
        Me.Pnl_gm5001.PerformLayout()
        Me.Pnl_gm5010.ResumeLayout(False)
        Me.Pnl_gm5002.ResumeLayout(False)
        Me.Pnl_gm5002.PerformLayout()
        Me.Pnl_gm5003.ResumeLayout(False)
        Me.Pnl_gm5003.PerformLayout()
        Me.Tab_htP01.ResumeLayout(False)
        Me.Panel95.ResumeLayout(False)
        CType(Me.GridofWave1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel96.ResumeLayout(False)
        Me.Pnl_gm5033.ResumeLayout(False)
        Me.Pnl_gm5034.ResumeLayout(False)
        Me.Pnl_gm5034.PerformLayout()
        Me.Pnl_gm5032.ResumeLayout(False)
        Me.Pnl_gm5020.ResumeLayout(False)
        Me.Pnl_gm5020.PerformLayout()
        Me.Pnl_gm5031.ResumeLayout(False)
        Me.Pnl_gm5021.ResumeLayout(False)
        Me.Pnl_gm5021.PerformLayout()
        Me.Pnl_gm5030.ResumeLayout(False)
        Me.Pnl_gm5022.ResumeLayout(False)
        Me.Pnl_gm5022.PerformLayout()
        Me.Pnl_gm5023.ResumeLayout(False)
        Me.Pnl_gm5023.PerformLayout()
        Me.Tab_htP02.ResumeLayout(False)
        Me.Pnl_gm0504.ResumeLayout(False)
        Me.Pnl_gm0504.PerformLayout()
        CType(Me.GridofWave2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0501.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.GroupBox91.ResumeLayout(False)
        Me.GroupBox91.PerformLayout()
        Me.Pnl_gm0503.ResumeLayout(False)
        Me.Pnl_gm0503.PerformLayout()
        Me.GroupBox92.ResumeLayout(False)
        Me.GroupBox92.PerformLayout()
        Me.Pnl_gm0502.ResumeLayout(False)
        Me.Pnl_gm0502.PerformLayout()
        Me.Gpb_gm0504.ResumeLayout(False)
        Me.Gpb_gm0504.PerformLayout()
        CType(Me.Pic_gm0500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0502, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0503.ResumeLayout(False)
        Me.Gpb_gm0503.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Gpb_gm0502.ResumeLayout(False)
        Me.Gpb_gm0502.PerformLayout()
        Me.Gpb_gm0500.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.GroupBox95.ResumeLayout(False)
        Me.GroupBox95.PerformLayout()
        Me.Pnl_gm0501.ResumeLayout(False)
        Me.Pnl_gm0501.PerformLayout()
        Me.GroupBox94.ResumeLayout(False)
        Me.GroupBox94.PerformLayout()
        Me.Pnl_gm0500.ResumeLayout(False)
        Me.Pnl_gm0500.PerformLayout()
        Me.Tab_P051.ResumeLayout(False)
        Me.Pnl_gm0506.ResumeLayout(False)
        Me.Gpb_gm0511.ResumeLayout(False)
        Me.Panel115.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Pnl_gm0512.ResumeLayout(False)
        Me.Pnl_gm0512.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.Pnl_gm0513.ResumeLayout(False)
        Me.Pnl_gm0513.PerformLayout()
        Me.Gpb_gm0510.ResumeLayout(False)
        Me.Panel113.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Pnl_gm0510.ResumeLayout(False)
        Me.Pnl_gm0510.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Pnl_gm0511.ResumeLayout(False)
        Me.Pnl_gm0511.PerformLayout()
        CType(Me.Pic_gm0501, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
