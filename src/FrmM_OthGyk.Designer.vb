<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_OthGyk
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C011 = New System.Windows.Forms.TabControl()
        Me.Tab_P110 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm1101 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm1100 = New System.Windows.Forms.CheckBox()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Txt_gm1153 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1152 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1151 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1150 = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Txt_gm1106 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1103 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1100 = New System.Windows.Forms.TextBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Txt_gm1108 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1107 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm1112 = New System.Windows.Forms.Label()
        Me.Txt_gm1105 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1104 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm1111 = New System.Windows.Forms.Label()
        Me.Txt_gm1102 = New System.Windows.Forms.TextBox()
        Me.Txt_gm1101 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm1110 = New System.Windows.Forms.Label()
        Me.Pnl_gm1101 = New System.Windows.Forms.Panel()
        Me.Label564 = New System.Windows.Forms.Label()
        Me.Label563 = New System.Windows.Forms.Label()
        Me.Panel153 = New System.Windows.Forms.Panel()
        Me.Label567 = New System.Windows.Forms.Label()
        Me.Panel154 = New System.Windows.Forms.Panel()
        Me.Label568 = New System.Windows.Forms.Label()
        Me.Panel155 = New System.Windows.Forms.Panel()
        Me.Label569 = New System.Windows.Forms.Label()
        Me.Panel151 = New System.Windows.Forms.Panel()
        Me.Label565 = New System.Windows.Forms.Label()
        Me.Panel152 = New System.Windows.Forms.Panel()
        Me.Label566 = New System.Windows.Forms.Label()
        Me.Panel148 = New System.Windows.Forms.Panel()
        Me.Label562 = New System.Windows.Forms.Label()
        Me.Panel147 = New System.Windows.Forms.Panel()
        Me.Label560 = New System.Windows.Forms.Label()
        Me.Panel146 = New System.Windows.Forms.Panel()
        Me.Label561 = New System.Windows.Forms.Label()
        Me.Panel145 = New System.Windows.Forms.Panel()
        Me.Label631 = New System.Windows.Forms.Label()
        Me.Label630 = New System.Windows.Forms.Label()
        Me.Panel142 = New System.Windows.Forms.Panel()
        Me.Label621 = New System.Windows.Forms.Label()
        Me.Panel143 = New System.Windows.Forms.Panel()
        Me.Label559 = New System.Windows.Forms.Label()
        Me.Panel144 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1103 = New System.Windows.Forms.Label()
        Me.Panel139 = New System.Windows.Forms.Panel()
        Me.Label620 = New System.Windows.Forms.Label()
        Me.Panel140 = New System.Windows.Forms.Panel()
        Me.Label558 = New System.Windows.Forms.Label()
        Me.Panel141 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1102 = New System.Windows.Forms.Label()
        Me.Panel136 = New System.Windows.Forms.Panel()
        Me.Label619 = New System.Windows.Forms.Label()
        Me.Panel137 = New System.Windows.Forms.Panel()
        Me.Label557 = New System.Windows.Forms.Label()
        Me.Panel138 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1101 = New System.Windows.Forms.Label()
        Me.Panel135 = New System.Windows.Forms.Panel()
        Me.Label593 = New System.Windows.Forms.Label()
        Me.Panel134 = New System.Windows.Forms.Panel()
        Me.Label556 = New System.Windows.Forms.Label()
        Me.Panel133 = New System.Windows.Forms.Panel()
        Me.Lbl_gm1100 = New System.Windows.Forms.Label()
        Me.GridofGryk00 = New BRARENIX.AEC_GRID()
        Me.Pic_gm1100 = New System.Windows.Forms.PictureBox()
        Me.Bt_Help1100 = New System.Windows.Forms.Button()
        Me.Tab_C011.SuspendLayout()
        Me.Tab_P110.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.Pnl_gm1101.SuspendLayout()
        Me.Panel153.SuspendLayout()
        Me.Panel154.SuspendLayout()
        Me.Panel155.SuspendLayout()
        Me.Panel151.SuspendLayout()
        Me.Panel152.SuspendLayout()
        Me.Panel148.SuspendLayout()
        Me.Panel147.SuspendLayout()
        Me.Panel146.SuspendLayout()
        Me.Panel145.SuspendLayout()
        Me.Panel142.SuspendLayout()
        Me.Panel143.SuspendLayout()
        Me.Panel144.SuspendLayout()
        Me.Panel139.SuspendLayout()
        Me.Panel140.SuspendLayout()
        Me.Panel141.SuspendLayout()
        Me.Panel136.SuspendLayout()
        Me.Panel137.SuspendLayout()
        Me.Panel138.SuspendLayout()
        Me.Panel135.SuspendLayout()
        Me.Panel134.SuspendLayout()
        Me.Panel133.SuspendLayout()
        CType(Me.GridofGryk00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm1100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C011
        '
        Me.Tab_C011.Controls.Add(Me.Tab_P110)
        Me.Tab_C011.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C011.Location = New System.Drawing.Point(13, 63)
        Me.Tab_C011.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C011.Name = "Tab_C011"
        Me.Tab_C011.SelectedIndex = 0
        Me.Tab_C011.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C011.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C011.TabIndex = 27
        '
        'Tab_P110
        '
        Me.Tab_P110.Controls.Add(Me.GroupBox1)
        Me.Tab_P110.Controls.Add(Me.Panel51)
        Me.Tab_P110.Controls.Add(Me.GroupBox22)
        Me.Tab_P110.Controls.Add(Me.Pnl_gm1101)
        Me.Tab_P110.Controls.Add(Me.Pic_gm1100)
        Me.Tab_P110.Controls.Add(Me.Bt_Help1100)
        Me.Tab_P110.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P110.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P110.Name = "Tab_P110"
        Me.Tab_P110.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P110.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P110.TabIndex = 0
        Me.Tab_P110.Text = "他外力"
        Me.Tab_P110.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Chk_gm1101)
        Me.GroupBox1.Controls.Add(Me.Chk_gm1100)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 77)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "中詰土－上載荷重の作用"
        Me.GroupBox1.Visible = False
        '
        'Chk_gm1101
        '
        Me.Chk_gm1101.AutoSize = True
        Me.Chk_gm1101.Location = New System.Drawing.Point(18, 46)
        Me.Chk_gm1101.Name = "Chk_gm1101"
        Me.Chk_gm1101.Size = New System.Drawing.Size(143, 19)
        Me.Chk_gm1101.TabIndex = 30
        Me.Chk_gm1101.Text = "地盤支持力の計算"
        Me.Chk_gm1101.UseVisualStyleBackColor = True
        '
        'Chk_gm1100
        '
        Me.Chk_gm1100.AutoSize = True
        Me.Chk_gm1100.Location = New System.Drawing.Point(18, 21)
        Me.Chk_gm1100.Name = "Chk_gm1100"
        Me.Chk_gm1100.Size = New System.Drawing.Size(98, 19)
        Me.Chk_gm1100.TabIndex = 29
        Me.Chk_gm1100.Text = "土圧の計算"
        Me.Chk_gm1100.UseVisualStyleBackColor = True
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.Txt_gm1153)
        Me.Panel51.Controls.Add(Me.Txt_gm1152)
        Me.Panel51.Controls.Add(Me.Txt_gm1151)
        Me.Panel51.Controls.Add(Me.Txt_gm1150)
        Me.Panel51.Location = New System.Drawing.Point(742, 62)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(88, 116)
        Me.Panel51.TabIndex = 29
        Me.Panel51.Visible = False
        '
        'Txt_gm1153
        '
        Me.Txt_gm1153.Location = New System.Drawing.Point(4, 84)
        Me.Txt_gm1153.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1153.Name = "Txt_gm1153"
        Me.Txt_gm1153.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1153.TabIndex = 4
        Me.Txt_gm1153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1152
        '
        Me.Txt_gm1152.Location = New System.Drawing.Point(4, 58)
        Me.Txt_gm1152.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1152.Name = "Txt_gm1152"
        Me.Txt_gm1152.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1152.TabIndex = 3
        Me.Txt_gm1152.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1151
        '
        Me.Txt_gm1151.Location = New System.Drawing.Point(4, 32)
        Me.Txt_gm1151.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1151.Name = "Txt_gm1151"
        Me.Txt_gm1151.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1151.TabIndex = 2
        Me.Txt_gm1151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1150
        '
        Me.Txt_gm1150.Location = New System.Drawing.Point(4, 6)
        Me.Txt_gm1150.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1150.Name = "Txt_gm1150"
        Me.Txt_gm1150.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1150.TabIndex = 1
        Me.Txt_gm1150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label307)
        Me.GroupBox22.Controls.Add(Me.Label308)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1106)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1103)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1100)
        Me.GroupBox22.Controls.Add(Me.Label309)
        Me.GroupBox22.Controls.Add(Me.Label310)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1108)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1107)
        Me.GroupBox22.Controls.Add(Me.Lbl_gm1112)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1105)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1104)
        Me.GroupBox22.Controls.Add(Me.Lbl_gm1111)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1102)
        Me.GroupBox22.Controls.Add(Me.Txt_gm1101)
        Me.GroupBox22.Controls.Add(Me.Lbl_gm1110)
        Me.GroupBox22.Location = New System.Drawing.Point(23, 40)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox22.Size = New System.Drawing.Size(379, 132)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "上載荷重"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(15, 25)
        Me.Label307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(57, 15)
        Me.Label307.TabIndex = 20
        Me.Label307.Text = "(kN/m²)"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(143, 26)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(37, 15)
        Me.Label308.TabIndex = 19
        Me.Label308.Text = "港外"
        '
        'Txt_gm1106
        '
        Me.Txt_gm1106.Location = New System.Drawing.Point(120, 97)
        Me.Txt_gm1106.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1106.Name = "Txt_gm1106"
        Me.Txt_gm1106.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1106.TabIndex = 6
        Me.Txt_gm1106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1103
        '
        Me.Txt_gm1103.Location = New System.Drawing.Point(120, 71)
        Me.Txt_gm1103.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1103.Name = "Txt_gm1103"
        Me.Txt_gm1103.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1103.TabIndex = 3
        Me.Txt_gm1103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1100
        '
        Me.Txt_gm1100.Location = New System.Drawing.Point(120, 45)
        Me.Txt_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1100.Name = "Txt_gm1100"
        Me.Txt_gm1100.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1100.TabIndex = 0
        Me.Txt_gm1100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(309, 26)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(37, 15)
        Me.Label309.TabIndex = 15
        Me.Label309.Text = "港内"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(227, 26)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(37, 15)
        Me.Label310.TabIndex = 14
        Me.Label310.Text = "中詰"
        '
        'Txt_gm1108
        '
        Me.Txt_gm1108.Location = New System.Drawing.Point(288, 97)
        Me.Txt_gm1108.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1108.Name = "Txt_gm1108"
        Me.Txt_gm1108.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1108.TabIndex = 8
        Me.Txt_gm1108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1107
        '
        Me.Txt_gm1107.Location = New System.Drawing.Point(204, 97)
        Me.Txt_gm1107.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1107.Name = "Txt_gm1107"
        Me.Txt_gm1107.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1107.TabIndex = 7
        Me.Txt_gm1107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm1112
        '
        Me.Lbl_gm1112.AutoSize = True
        Me.Lbl_gm1112.Location = New System.Drawing.Point(15, 100)
        Me.Lbl_gm1112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1112.Name = "Lbl_gm1112"
        Me.Lbl_gm1112.Size = New System.Drawing.Size(82, 15)
        Me.Lbl_gm1112.TabIndex = 11
        Me.Lbl_gm1112.Text = "津波作用時"
        '
        'Txt_gm1105
        '
        Me.Txt_gm1105.Location = New System.Drawing.Point(288, 71)
        Me.Txt_gm1105.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1105.Name = "Txt_gm1105"
        Me.Txt_gm1105.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1105.TabIndex = 5
        Me.Txt_gm1105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1104
        '
        Me.Txt_gm1104.Location = New System.Drawing.Point(204, 71)
        Me.Txt_gm1104.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1104.Name = "Txt_gm1104"
        Me.Txt_gm1104.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1104.TabIndex = 4
        Me.Txt_gm1104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm1111
        '
        Me.Lbl_gm1111.AutoSize = True
        Me.Lbl_gm1111.Location = New System.Drawing.Point(15, 75)
        Me.Lbl_gm1111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1111.Name = "Lbl_gm1111"
        Me.Lbl_gm1111.Size = New System.Drawing.Size(52, 15)
        Me.Lbl_gm1111.TabIndex = 8
        Me.Lbl_gm1111.Text = "地震時"
        '
        'Txt_gm1102
        '
        Me.Txt_gm1102.Location = New System.Drawing.Point(288, 45)
        Me.Txt_gm1102.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1102.Name = "Txt_gm1102"
        Me.Txt_gm1102.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1102.TabIndex = 2
        Me.Txt_gm1102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm1101
        '
        Me.Txt_gm1101.Location = New System.Drawing.Point(204, 45)
        Me.Txt_gm1101.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm1101.Name = "Txt_gm1101"
        Me.Txt_gm1101.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm1101.TabIndex = 1
        Me.Txt_gm1101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm1110
        '
        Me.Lbl_gm1110.AutoSize = True
        Me.Lbl_gm1110.Location = New System.Drawing.Point(15, 49)
        Me.Lbl_gm1110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1110.Name = "Lbl_gm1110"
        Me.Lbl_gm1110.Size = New System.Drawing.Size(37, 15)
        Me.Lbl_gm1110.TabIndex = 5
        Me.Lbl_gm1110.Text = "常時"
        '
        'Pnl_gm1101
        '
        Me.Pnl_gm1101.Controls.Add(Me.Label564)
        Me.Pnl_gm1101.Controls.Add(Me.Label563)
        Me.Pnl_gm1101.Controls.Add(Me.Panel153)
        Me.Pnl_gm1101.Controls.Add(Me.Panel154)
        Me.Pnl_gm1101.Controls.Add(Me.Panel155)
        Me.Pnl_gm1101.Controls.Add(Me.Panel151)
        Me.Pnl_gm1101.Controls.Add(Me.Panel152)
        Me.Pnl_gm1101.Controls.Add(Me.Panel148)
        Me.Pnl_gm1101.Controls.Add(Me.Panel147)
        Me.Pnl_gm1101.Controls.Add(Me.Panel146)
        Me.Pnl_gm1101.Controls.Add(Me.Panel145)
        Me.Pnl_gm1101.Controls.Add(Me.Panel142)
        Me.Pnl_gm1101.Controls.Add(Me.Panel143)
        Me.Pnl_gm1101.Controls.Add(Me.Panel144)
        Me.Pnl_gm1101.Controls.Add(Me.Panel139)
        Me.Pnl_gm1101.Controls.Add(Me.Panel140)
        Me.Pnl_gm1101.Controls.Add(Me.Panel141)
        Me.Pnl_gm1101.Controls.Add(Me.Panel136)
        Me.Pnl_gm1101.Controls.Add(Me.Panel137)
        Me.Pnl_gm1101.Controls.Add(Me.Panel138)
        Me.Pnl_gm1101.Controls.Add(Me.Panel135)
        Me.Pnl_gm1101.Controls.Add(Me.Panel134)
        Me.Pnl_gm1101.Controls.Add(Me.Panel133)
        Me.Pnl_gm1101.Controls.Add(Me.GridofGryk00)
        Me.Pnl_gm1101.Location = New System.Drawing.Point(21, 281)
        Me.Pnl_gm1101.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm1101.Name = "Pnl_gm1101"
        Me.Pnl_gm1101.Size = New System.Drawing.Size(900, 244)
        Me.Pnl_gm1101.TabIndex = 2
        '
        'Label564
        '
        Me.Label564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label564.Location = New System.Drawing.Point(562, 0)
        Me.Label564.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(165, 24)
        Me.Label564.TabIndex = 24
        Me.Label564.Text = "地震時"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label563
        '
        Me.Label563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label563.Location = New System.Drawing.Point(398, 0)
        Me.Label563.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(165, 24)
        Me.Label563.TabIndex = 24
        Me.Label563.Text = "常時"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel153
        '
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Controls.Add(Me.Label567)
        Me.Panel153.Location = New System.Drawing.Point(726, 0)
        Me.Panel153.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(165, 24)
        Me.Panel153.TabIndex = 43
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Location = New System.Drawing.Point(55, 4)
        Me.Label567.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(52, 15)
        Me.Label567.TabIndex = 24
        Me.Label567.Text = "津波時"
        '
        'Panel154
        '
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Controls.Add(Me.Label568)
        Me.Panel154.Location = New System.Drawing.Point(808, 23)
        Me.Panel154.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(83, 43)
        Me.Panel154.TabIndex = 45
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Location = New System.Drawing.Point(5, 6)
        Me.Label568.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(67, 30)
        Me.Label568.TabIndex = 24
        Me.Label568.Text = "作用位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel155
        '
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Controls.Add(Me.Label569)
        Me.Panel155.Location = New System.Drawing.Point(726, 23)
        Me.Panel155.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(83, 43)
        Me.Panel155.TabIndex = 44
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Location = New System.Drawing.Point(12, 6)
        Me.Label569.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(52, 30)
        Me.Label569.TabIndex = 24
        Me.Label569.Text = "水平力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN)"
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel151
        '
        Me.Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel151.Controls.Add(Me.Label565)
        Me.Panel151.Location = New System.Drawing.Point(644, 23)
        Me.Panel151.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(83, 43)
        Me.Panel151.TabIndex = 42
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Location = New System.Drawing.Point(5, 6)
        Me.Label565.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(67, 30)
        Me.Label565.TabIndex = 24
        Me.Label565.Text = "作用位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel152
        '
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Controls.Add(Me.Label566)
        Me.Panel152.Location = New System.Drawing.Point(562, 23)
        Me.Panel152.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(83, 43)
        Me.Panel152.TabIndex = 41
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Location = New System.Drawing.Point(12, 6)
        Me.Label566.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(52, 30)
        Me.Label566.TabIndex = 24
        Me.Label566.Text = "水平力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN)"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel148
        '
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Controls.Add(Me.Label562)
        Me.Panel148.Location = New System.Drawing.Point(480, 23)
        Me.Panel148.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(83, 43)
        Me.Panel148.TabIndex = 39
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Location = New System.Drawing.Point(5, 6)
        Me.Label562.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(67, 30)
        Me.Label562.TabIndex = 24
        Me.Label562.Text = "作用位置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel147
        '
        Me.Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel147.Controls.Add(Me.Label560)
        Me.Panel147.Location = New System.Drawing.Point(398, 23)
        Me.Panel147.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(83, 43)
        Me.Panel147.TabIndex = 38
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Location = New System.Drawing.Point(12, 6)
        Me.Label560.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(52, 30)
        Me.Label560.TabIndex = 24
        Me.Label560.Text = "水平力" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN)"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel146
        '
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Controls.Add(Me.Label561)
        Me.Panel146.Location = New System.Drawing.Point(162, 0)
        Me.Panel146.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(237, 66)
        Me.Panel146.TabIndex = 37
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Location = New System.Drawing.Point(80, 18)
        Me.Label561.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(83, 30)
        Me.Label561.TabIndex = 24
        Me.Label561.Text = "名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "半角16文字"
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel145
        '
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Controls.Add(Me.Label631)
        Me.Panel145.Controls.Add(Me.Label630)
        Me.Panel145.Location = New System.Drawing.Point(4, 0)
        Me.Panel145.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(159, 66)
        Me.Panel145.TabIndex = 36
        '
        'Label631
        '
        Me.Label631.AutoSize = True
        Me.Label631.ForeColor = System.Drawing.Color.Blue
        Me.Label631.Location = New System.Drawing.Point(0, 38)
        Me.Label631.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(151, 15)
        Me.Label631.TabIndex = 26
        Me.Label631.Text = "※支持力の照査で使用"
        '
        'Label630
        '
        Me.Label630.AutoSize = True
        Me.Label630.Location = New System.Drawing.Point(43, 18)
        Me.Label630.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(67, 15)
        Me.Label630.TabIndex = 25
        Me.Label630.Text = "集中荷重"
        '
        'Panel142
        '
        Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel142.Controls.Add(Me.Label621)
        Me.Panel142.Location = New System.Drawing.Point(106, 212)
        Me.Panel142.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(57, 22)
        Me.Panel142.TabIndex = 35
        '
        'Label621
        '
        Me.Label621.AutoSize = True
        Me.Label621.Location = New System.Drawing.Point(16, 2)
        Me.Label621.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(22, 15)
        Me.Label621.TabIndex = 2
        Me.Label621.Text = "←"
        '
        'Panel143
        '
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Controls.Add(Me.Label559)
        Me.Panel143.Location = New System.Drawing.Point(106, 191)
        Me.Panel143.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(57, 22)
        Me.Panel143.TabIndex = 34
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Location = New System.Drawing.Point(16, 2)
        Me.Label559.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(22, 15)
        Me.Label559.TabIndex = 1
        Me.Label559.Text = "→"
        '
        'Panel144
        '
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel144.Controls.Add(Me.Lbl_gm1103)
        Me.Panel144.Location = New System.Drawing.Point(4, 191)
        Me.Panel144.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(103, 43)
        Me.Panel144.TabIndex = 33
        '
        'Lbl_gm1103
        '
        Me.Lbl_gm1103.AutoSize = True
        Me.Lbl_gm1103.Location = New System.Drawing.Point(9, 15)
        Me.Lbl_gm1103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1103.Name = "Lbl_gm1103"
        Me.Lbl_gm1103.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm1103.TabIndex = 24
        Me.Lbl_gm1103.Text = "任意潮位"
        '
        'Panel139
        '
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel139.Controls.Add(Me.Label620)
        Me.Panel139.Location = New System.Drawing.Point(106, 170)
        Me.Panel139.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(57, 22)
        Me.Panel139.TabIndex = 32
        '
        'Label620
        '
        Me.Label620.AutoSize = True
        Me.Label620.Location = New System.Drawing.Point(16, 2)
        Me.Label620.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(22, 15)
        Me.Label620.TabIndex = 2
        Me.Label620.Text = "←"
        '
        'Panel140
        '
        Me.Panel140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel140.Controls.Add(Me.Label558)
        Me.Panel140.Location = New System.Drawing.Point(106, 149)
        Me.Panel140.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel140.Name = "Panel140"
        Me.Panel140.Size = New System.Drawing.Size(57, 22)
        Me.Panel140.TabIndex = 31
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Location = New System.Drawing.Point(16, 2)
        Me.Label558.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(22, 15)
        Me.Label558.TabIndex = 1
        Me.Label558.Text = "→"
        '
        'Panel141
        '
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel141.Controls.Add(Me.Lbl_gm1102)
        Me.Panel141.Location = New System.Drawing.Point(4, 149)
        Me.Panel141.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(103, 43)
        Me.Panel141.TabIndex = 30
        '
        'Lbl_gm1102
        '
        Me.Lbl_gm1102.AutoSize = True
        Me.Lbl_gm1102.Location = New System.Drawing.Point(9, 15)
        Me.Lbl_gm1102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1102.Name = "Lbl_gm1102"
        Me.Lbl_gm1102.Size = New System.Drawing.Size(40, 15)
        Me.Lbl_gm1102.TabIndex = 24
        Me.Lbl_gm1102.Text = "L.W.L"
        '
        'Panel136
        '
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel136.Controls.Add(Me.Label619)
        Me.Panel136.Location = New System.Drawing.Point(106, 128)
        Me.Panel136.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(57, 22)
        Me.Panel136.TabIndex = 29
        '
        'Label619
        '
        Me.Label619.AutoSize = True
        Me.Label619.Location = New System.Drawing.Point(16, 2)
        Me.Label619.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(22, 15)
        Me.Label619.TabIndex = 2
        Me.Label619.Text = "←"
        '
        'Panel137
        '
        Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel137.Controls.Add(Me.Label557)
        Me.Panel137.Location = New System.Drawing.Point(106, 107)
        Me.Panel137.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(57, 22)
        Me.Panel137.TabIndex = 28
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Location = New System.Drawing.Point(16, 2)
        Me.Label557.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(22, 15)
        Me.Label557.TabIndex = 1
        Me.Label557.Text = "→"
        '
        'Panel138
        '
        Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel138.Controls.Add(Me.Lbl_gm1101)
        Me.Panel138.Location = New System.Drawing.Point(4, 107)
        Me.Panel138.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(103, 43)
        Me.Panel138.TabIndex = 27
        '
        'Lbl_gm1101
        '
        Me.Lbl_gm1101.AutoSize = True
        Me.Lbl_gm1101.Location = New System.Drawing.Point(9, 15)
        Me.Lbl_gm1101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1101.Name = "Lbl_gm1101"
        Me.Lbl_gm1101.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_gm1101.TabIndex = 24
        Me.Lbl_gm1101.Text = "H.W.L"
        '
        'Panel135
        '
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel135.Controls.Add(Me.Label593)
        Me.Panel135.Location = New System.Drawing.Point(106, 86)
        Me.Panel135.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(57, 22)
        Me.Panel135.TabIndex = 26
        '
        'Label593
        '
        Me.Label593.AutoSize = True
        Me.Label593.Location = New System.Drawing.Point(16, 2)
        Me.Label593.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(22, 15)
        Me.Label593.TabIndex = 2
        Me.Label593.Text = "←"
        '
        'Panel134
        '
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel134.Controls.Add(Me.Label556)
        Me.Panel134.Location = New System.Drawing.Point(106, 65)
        Me.Panel134.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(57, 22)
        Me.Panel134.TabIndex = 25
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Location = New System.Drawing.Point(16, 2)
        Me.Label556.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(22, 15)
        Me.Label556.TabIndex = 0
        Me.Label556.Text = "→"
        '
        'Panel133
        '
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Controls.Add(Me.Lbl_gm1100)
        Me.Panel133.Location = New System.Drawing.Point(4, 65)
        Me.Panel133.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(103, 43)
        Me.Panel133.TabIndex = 23
        '
        'Lbl_gm1100
        '
        Me.Lbl_gm1100.AutoSize = True
        Me.Lbl_gm1100.Location = New System.Drawing.Point(9, 15)
        Me.Lbl_gm1100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm1100.Name = "Lbl_gm1100"
        Me.Lbl_gm1100.Size = New System.Drawing.Size(55, 15)
        Me.Lbl_gm1100.TabIndex = 24
        Me.Lbl_gm1100.Text = "H.H.W.L"
        '
        'GridofGryk00
        '
        Me.GridofGryk00.AEC_Cell_Col_Flg = True
        Me.GridofGryk00.AEC_Cell_EditFlg = True
        Me.GridofGryk00.AEC_Cell_MAX_Value = 0
        Me.GridofGryk00.AEC_Cell_MIN_Value = 0
        Me.GridofGryk00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofGryk00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofGryk00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofGryk00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofGryk00.AEC_EnterFlg = False
        Me.GridofGryk00.AEC_GridName = ""
        Me.GridofGryk00.AEC_Gyo_CFlg = False
        Me.GridofGryk00.AEC_Gyo_Nmax = 0
        Me.GridofGryk00.AEC_HelpMsgCtl = Nothing
        Me.GridofGryk00.AEC_HelpMsgFlag = False
        Me.GridofGryk00.Aec_Img_Click_Flg = True
        Me.GridofGryk00.AEC_Img_Enb_Change = 0
        Me.GridofGryk00.AEC_KeyCmdDelFlg = False
        Me.GridofGryk00.AEC_LeaveEv_Flg = 0
        Me.GridofGryk00.AEC_LineMenuFlag = False
        Me.GridofGryk00.AEC_LineNoFlag = False
        Me.GridofGryk00.AEC_ReadOnly_Flg = False
        Me.GridofGryk00.AEC_RowCount = 0
        Me.GridofGryk00.AEC_SelectCellColor_Flg = False
        Me.GridofGryk00.AEC_Txt_Enb_Change = 0
        Me.GridofGryk00.AllowUserToAddRows = False
        Me.GridofGryk00.AllowUserToDeleteRows = False
        Me.GridofGryk00.AllowUserToResizeColumns = False
        Me.GridofGryk00.AllowUserToResizeRows = False
        Me.GridofGryk00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofGryk00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofGryk00.DefaultCellStyle = DataGridViewCellStyle1
        Me.GridofGryk00.Location = New System.Drawing.Point(162, 65)
        Me.GridofGryk00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofGryk00.Name = "GridofGryk00"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofGryk00.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridofGryk00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofGryk00.RowTemplate.Height = 18
        Me.GridofGryk00.ShowCellToolTips = False
        Me.GridofGryk00.Size = New System.Drawing.Size(729, 171)
        Me.GridofGryk00.TabIndex = 0
        '
        'Pic_gm1100
        '
        Me.Pic_gm1100.BackColor = System.Drawing.Color.Black
        Me.Pic_gm1100.Location = New System.Drawing.Point(410, 28)
        Me.Pic_gm1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm1100.Name = "Pic_gm1100"
        Me.Pic_gm1100.Size = New System.Drawing.Size(504, 244)
        Me.Pic_gm1100.TabIndex = 28
        Me.Pic_gm1100.TabStop = False
        '
        'Bt_Help1100
        '
        Me.Bt_Help1100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help1100.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help1100.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help1100.Name = "Bt_Help1100"
        Me.Bt_Help1100.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help1100.TabIndex = 20
        Me.Bt_Help1100.Text = "ヘルプ"
        Me.Bt_Help1100.UseVisualStyleBackColor = True
        '
        'FrmM_OthGyk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 850)
        Me.Controls.Add(Me.Tab_C011)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_OthGyk"
        Me.Text = "FrmM_OthGyk"
        Me.Tab_C011.ResumeLayout(False)
        Me.Tab_P110.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.Pnl_gm1101.ResumeLayout(False)
        Me.Panel153.ResumeLayout(False)
        Me.Panel153.PerformLayout()
        Me.Panel154.ResumeLayout(False)
        Me.Panel154.PerformLayout()
        Me.Panel155.ResumeLayout(False)
        Me.Panel155.PerformLayout()
        Me.Panel151.ResumeLayout(False)
        Me.Panel151.PerformLayout()
        Me.Panel152.ResumeLayout(False)
        Me.Panel152.PerformLayout()
        Me.Panel148.ResumeLayout(False)
        Me.Panel148.PerformLayout()
        Me.Panel147.ResumeLayout(False)
        Me.Panel147.PerformLayout()
        Me.Panel146.ResumeLayout(False)
        Me.Panel146.PerformLayout()
        Me.Panel145.ResumeLayout(False)
        Me.Panel145.PerformLayout()
        Me.Panel142.ResumeLayout(False)
        Me.Panel142.PerformLayout()
        Me.Panel143.ResumeLayout(False)
        Me.Panel143.PerformLayout()
        Me.Panel144.ResumeLayout(False)
        Me.Panel144.PerformLayout()
        Me.Panel139.ResumeLayout(False)
        Me.Panel139.PerformLayout()
        Me.Panel140.ResumeLayout(False)
        Me.Panel140.PerformLayout()
        Me.Panel141.ResumeLayout(False)
        Me.Panel141.PerformLayout()
        Me.Panel136.ResumeLayout(False)
        Me.Panel136.PerformLayout()
        Me.Panel137.ResumeLayout(False)
        Me.Panel137.PerformLayout()
        Me.Panel138.ResumeLayout(False)
        Me.Panel138.PerformLayout()
        Me.Panel135.ResumeLayout(False)
        Me.Panel135.PerformLayout()
        Me.Panel134.ResumeLayout(False)
        Me.Panel134.PerformLayout()
        Me.Panel133.ResumeLayout(False)
        Me.Panel133.PerformLayout()
        CType(Me.GridofGryk00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm1100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tab_C011 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P110 As System.Windows.Forms.TabPage
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Txt_gm1153 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1152 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1151 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1150 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1106 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1103 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1100 As System.Windows.Forms.TextBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1108 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1107 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm1112 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1105 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1104 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm1111 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm1102 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm1101 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_gm1110 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm1101 As System.Windows.Forms.Panel
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Panel155 As System.Windows.Forms.Panel
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Panel151 As System.Windows.Forms.Panel
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Panel148 As System.Windows.Forms.Panel
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Panel147 As System.Windows.Forms.Panel
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Panel146 As System.Windows.Forms.Panel
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Panel145 As System.Windows.Forms.Panel
    Friend WithEvents Label631 As System.Windows.Forms.Label
    Friend WithEvents Label630 As System.Windows.Forms.Label
    Friend WithEvents Panel142 As System.Windows.Forms.Panel
    Friend WithEvents Label621 As System.Windows.Forms.Label
    Friend WithEvents Panel143 As System.Windows.Forms.Panel
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Panel144 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1103 As System.Windows.Forms.Label
    Friend WithEvents Panel139 As System.Windows.Forms.Panel
    Friend WithEvents Label620 As System.Windows.Forms.Label
    Friend WithEvents Panel140 As System.Windows.Forms.Panel
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Panel141 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1102 As System.Windows.Forms.Label
    Friend WithEvents Panel136 As System.Windows.Forms.Panel
    Friend WithEvents Label619 As System.Windows.Forms.Label
    Friend WithEvents Panel137 As System.Windows.Forms.Panel
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Panel138 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1101 As System.Windows.Forms.Label
    Friend WithEvents Panel135 As System.Windows.Forms.Panel
    Friend WithEvents Label593 As System.Windows.Forms.Label
    Friend WithEvents Panel134 As System.Windows.Forms.Panel
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Panel133 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm1100 As System.Windows.Forms.Label
    Friend WithEvents GridofGryk00 As BRARENIX.AEC_GRID
    Friend WithEvents Pic_gm1100 As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_Help1100 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_gm1101 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_gm1100 As System.Windows.Forms.CheckBox
End Class
