<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmM_DosJkn
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle222 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle223 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle224 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle225 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle226 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle227 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle228 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle229 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle230 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle231 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle232 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle233 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tab_C004 = New System.Windows.Forms.TabControl()
        Me.Tab_P041 = New System.Windows.Forms.TabPage()
        Me.GroupBox69 = New System.Windows.Forms.GroupBox()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Pic_gm0400 = New System.Windows.Forms.PictureBox()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_gm0400 = New System.Windows.Forms.Button()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label713 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Bt_Help0400 = New System.Windows.Forms.Button()
        Me.GridofDoso00 = New AEC_GRID()
        Me.Tab_P042 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Btn_gm0401 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Bt_Help0401 = New System.Windows.Forms.Button()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Panel126 = New System.Windows.Forms.Panel()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel94 = New System.Windows.Forms.Panel()
        Me.Panel114 = New System.Windows.Forms.Panel()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Panel116 = New System.Windows.Forms.Panel()
        Me.Label484 = New System.Windows.Forms.Label()
        Me.Panel117 = New System.Windows.Forms.Panel()
        Me.Label505 = New System.Windows.Forms.Label()
        Me.Panel119 = New System.Windows.Forms.Panel()
        Me.Label506 = New System.Windows.Forms.Label()
        Me.Panel120 = New System.Windows.Forms.Panel()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.Panel121 = New System.Windows.Forms.Panel()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Panel122 = New System.Windows.Forms.Panel()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.Panel123 = New System.Windows.Forms.Panel()
        Me.Label539 = New System.Windows.Forms.Label()
        Me.Panel124 = New System.Windows.Forms.Panel()
        Me.Label540 = New System.Windows.Forms.Label()
        Me.Panel127 = New System.Windows.Forms.Panel()
        Me.Label542 = New System.Windows.Forms.Label()
        Me.GridofDosoNk = New AEC_GRID()
        Me.Label543 = New System.Windows.Forms.Label()
        Me.Pic_gm0401 = New System.Windows.Forms.PictureBox()
        Me.GridofDoso01 = New AEC_GRID()
        Me.Tab_P043 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Btn_gm0402 = New System.Windows.Forms.Button()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Bt_Help0402 = New System.Windows.Forms.Button()
        Me.Label544 = New System.Windows.Forms.Label()
        Me.Pic_gm0402 = New System.Windows.Forms.PictureBox()
        Me.GridofDoso02 = New AEC_GRID()
        Me.Tab_C004.SuspendLayout()
        Me.Tab_P041.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        CType(Me.Pic_gm0400, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.GridofDoso00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P042.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel126.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel114.SuspendLayout()
        Me.Panel116.SuspendLayout()
        Me.Panel117.SuspendLayout()
        Me.Panel119.SuspendLayout()
        Me.Panel120.SuspendLayout()
        Me.Panel121.SuspendLayout()
        Me.Panel122.SuspendLayout()
        Me.Panel123.SuspendLayout()
        Me.Panel124.SuspendLayout()
        Me.Panel127.SuspendLayout()
        CType(Me.GridofDosoNk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_gm0401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofDoso01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P043.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.Pic_gm0402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofDoso02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C004
        '
        Me.Tab_C004.Controls.Add(Me.Tab_P041)
        Me.Tab_C004.Controls.Add(Me.Tab_P042)
        Me.Tab_C004.Controls.Add(Me.Tab_P043)
        Me.Tab_C004.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C004.Location = New System.Drawing.Point(23, 68)
        Me.Tab_C004.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C004.Name = "Tab_C004"
        Me.Tab_C004.SelectedIndex = 0
        Me.Tab_C004.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C004.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C004.TabIndex = 29
        '
        'Tab_P041
        '
        Me.Tab_P041.Controls.Add(Me.GroupBox69)
        Me.Tab_P041.Controls.Add(Me.Pic_gm0400)
        Me.Tab_P041.Controls.Add(Me.Label541)
        Me.Tab_P041.Controls.Add(Me.Panel15)
        Me.Tab_P041.Controls.Add(Me.Bt_Help0400)
        Me.Tab_P041.Controls.Add(Me.GridofDoso00)
        Me.Tab_P041.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P041.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P041.Name = "Tab_P041"
        Me.Tab_P041.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P041.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P041.TabIndex = 0
        Me.Tab_P041.Text = "港外"
        Me.Tab_P041.UseVisualStyleBackColor = True
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.Label264)
        Me.GroupBox69.Controls.Add(Me.Label259)
        Me.GroupBox69.Controls.Add(Me.Label263)
        Me.GroupBox69.Controls.Add(Me.Label159)
        Me.GroupBox69.Controls.Add(Me.Label160)
        Me.GroupBox69.Controls.Add(Me.Label161)
        Me.GroupBox69.Controls.Add(Me.Label162)
        Me.GroupBox69.Controls.Add(Me.Label163)
        Me.GroupBox69.Controls.Add(Me.Label164)
        Me.GroupBox69.Controls.Add(Me.Label165)
        Me.GroupBox69.Controls.Add(Me.Label166)
        Me.GroupBox69.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox69.Location = New System.Drawing.Point(665, 31)
        Me.GroupBox69.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox69.Size = New System.Drawing.Size(246, 159)
        Me.GroupBox69.TabIndex = 73
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "Kh値の計算方法"
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(191, 127)
        Me.Label264.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(33, 12)
        Me.Label264.TabIndex = 10
        Me.Label264.Text = "0.733"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(111, 131)
        Me.Label259.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(84, 15)
        Me.Label259.TabIndex = 9
        Me.Label259.Text = "Kh = 3910N"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(9, 130)
        Me.Label263.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(68, 15)
        Me.Label263.TabIndex = 8
        Me.Label263.Text = "6：相関式"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(105, 107)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(113, 15)
        Me.Label159.TabIndex = 7
        Me.Label159.Text = "（道路橋示方書）"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(9, 107)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(101, 15)
        Me.Label160.TabIndex = 6
        Me.Label160.Text = "5：E0値→Kh値"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(105, 86)
        Me.Label161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(113, 15)
        Me.Label161.TabIndex = 5
        Me.Label161.Text = "（道路橋示方書）"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(8, 86)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(95, 15)
        Me.Label162.TabIndex = 4
        Me.Label162.Text = "4：N値→Kh値"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(105, 63)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(80, 15)
        Me.Label163.TabIndex = 3
        Me.Label163.Text = "（横山の図）"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(8, 63)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(95, 15)
        Me.Label164.TabIndex = 2
        Me.Label164.Text = "3：N値→Kh値"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(8, 41)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(108, 15)
        Me.Label165.TabIndex = 1
        Me.Label165.Text = "2：Kh = 1500・N"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(8, 20)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(115, 15)
        Me.Label166.TabIndex = 0
        Me.Label166.Text = "1：Kh値直接入力"
        '
        'Pic_gm0400
        '
        Me.Pic_gm0400.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0400.Location = New System.Drawing.Point(23, 8)
        Me.Pic_gm0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0400.Name = "Pic_gm0400"
        Me.Pic_gm0400.Size = New System.Drawing.Size(633, 226)
        Me.Pic_gm0400.TabIndex = 35
        Me.Pic_gm0400.TabStop = False
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.ForeColor = System.Drawing.Color.Blue
        Me.Label541.Location = New System.Drawing.Point(48, 238)
        Me.Label541.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(230, 15)
        Me.Label541.TabIndex = 76
        Me.Label541.Text = "設計海底面以降の土層を設定します"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Panel1)
        Me.Panel15.Controls.Add(Me.Panel14)
        Me.Panel15.Controls.Add(Me.Panel2)
        Me.Panel15.Controls.Add(Me.Panel13)
        Me.Panel15.Controls.Add(Me.Panel3)
        Me.Panel15.Controls.Add(Me.Panel12)
        Me.Panel15.Controls.Add(Me.Panel4)
        Me.Panel15.Controls.Add(Me.Panel11)
        Me.Panel15.Controls.Add(Me.Panel5)
        Me.Panel15.Controls.Add(Me.Panel6)
        Me.Panel15.Controls.Add(Me.Panel8)
        Me.Panel15.Controls.Add(Me.Panel9)
        Me.Panel15.Controls.Add(Me.Panel7)
        Me.Panel15.Location = New System.Drawing.Point(28, 256)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(880, 58)
        Me.Panel15.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Btn_gm0400)
        Me.Panel1.Location = New System.Drawing.Point(4, 6)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(49, 51)
        Me.Panel1.TabIndex = 30
        '
        'Btn_gm0400
        '
        Me.Btn_gm0400.Location = New System.Drawing.Point(-1, 0)
        Me.Btn_gm0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0400.Name = "Btn_gm0400"
        Me.Btn_gm0400.Size = New System.Drawing.Size(49, 50)
        Me.Btn_gm0400.TabIndex = 0
        Me.Btn_gm0400.Text = "一括" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コピー"
        Me.Btn_gm0400.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label26)
        Me.Panel14.Location = New System.Drawing.Point(798, 6)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(77, 51)
        Me.Panel14.TabIndex = 38
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(3, 7)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 39)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Location = New System.Drawing.Point(52, 6)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(77, 51)
        Me.Panel2.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 11)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 39)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "層上限の標高(m)"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label713)
        Me.Panel13.Location = New System.Drawing.Point(722, 6)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(77, 51)
        Me.Panel13.TabIndex = 37
        '
        'Label713
        '
        Me.Label713.Location = New System.Drawing.Point(5, 0)
        Me.Label713.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(72, 50)
        Me.Label713.TabIndex = 29
        Me.Label713.Text = "地盤反力係数 kh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m³)"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(128, 6)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(63, 51)
        Me.Panel3.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 18)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "土質"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Location = New System.Drawing.Point(646, 6)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(77, 51)
        Me.Panel12.TabIndex = 36
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(4, 7)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 39)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Ｎ値(回)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Location = New System.Drawing.Point(190, 6)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(153, 26)
        Me.Panel4.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(-1, 5)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(147, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "単位体積重量(kN/m³)"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label23)
        Me.Panel11.Location = New System.Drawing.Point(570, 6)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(77, 51)
        Me.Panel11.TabIndex = 35
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(2, 7)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 39)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Location = New System.Drawing.Point(342, 6)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(77, 51)
        Me.Panel5.TabIndex = 27
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(-1, 9)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 39)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Location = New System.Drawing.Point(190, 31)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(77, 26)
        Me.Panel6.TabIndex = 28
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 5)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "湿潤"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Location = New System.Drawing.Point(494, 6)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(77, 51)
        Me.Panel8.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(2, 9)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 39)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "粘着勾配" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Location = New System.Drawing.Point(266, 31)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(77, 26)
        Me.Panel9.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 5)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "飽和"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Location = New System.Drawing.Point(418, 6)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(77, 51)
        Me.Panel7.TabIndex = 32
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(-2, 3)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(79, 44)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "基準面での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "粘着力Co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m" & ChrW(178) & ")"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bt_Help0400
        '
        Me.Bt_Help0400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0400.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0400.Name = "Bt_Help0400"
        Me.Bt_Help0400.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0400.TabIndex = 20
        Me.Bt_Help0400.Text = "ヘルプ"
        Me.Bt_Help0400.UseVisualStyleBackColor = True
        '
        'GridofDoso00
        '
        Me.GridofDoso00.AEC_Cell_Col_Flg = True
        Me.GridofDoso00.AEC_Cell_EditFlg = True
        Me.GridofDoso00.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofDoso00.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofDoso00.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso00.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso00.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso00.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso00.AEC_EnterFlg = False
        Me.GridofDoso00.AEC_GridName = ""
        Me.GridofDoso00.AEC_Gyo_CFlg = False
        Me.GridofDoso00.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofDoso00.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso00.AEC_HelpMsgFlag = False
        Me.GridofDoso00.Aec_Img_Click_Flg = True
        Me.GridofDoso00.AEC_Img_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDoso00.AEC_KeyCmdDelFlg = False
        Me.GridofDoso00.AEC_LeaveEv_Flg = 0
        Me.GridofDoso00.AEC_LineMenuFlag = False
        Me.GridofDoso00.AEC_LineNoFlag = False
        Me.GridofDoso00.AEC_ReadOnly_Flg = False
        Me.GridofDoso00.AEC_RowCount = 0
        Me.GridofDoso00.AEC_SelectCellColor_Flg = False
        Me.GridofDoso00.AEC_Txt_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDoso00.AllowUserToAddRows = False
        Me.GridofDoso00.AllowUserToDeleteRows = False
        Me.GridofDoso00.AllowUserToResizeColumns = False
        Me.GridofDoso00.AllowUserToResizeRows = False
        Me.GridofDoso00.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle222.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle222.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle222.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle222.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle222.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle222.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle222.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso00.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle222
        Me.GridofDoso00.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle223.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle223.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle223.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle223.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle223.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle223.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle223.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso00.DefaultCellStyle = DataGridViewCellStyle223
        Me.GridofDoso00.Location = New System.Drawing.Point(32, 313)
        Me.GridofDoso00.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso00.Name = "GridofDoso00"
        DataGridViewCellStyle224.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle224.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle224.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle224.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle224.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle224.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle224.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso00.RowHeadersDefaultCellStyle = DataGridViewCellStyle224
        Me.GridofDoso00.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso00.RowTemplate.Height = 18
        Me.GridofDoso00.ShowCellToolTips = False
        Me.GridofDoso00.Size = New System.Drawing.Size(871, 214)
        Me.GridofDoso00.StandardTab = True
        Me.GridofDoso00.TabIndex = 2
        '
        'Tab_P042
        '
        Me.Tab_P042.Controls.Add(Me.GroupBox1)
        Me.Tab_P042.Controls.Add(Me.Panel16)
        Me.Tab_P042.Controls.Add(Me.Bt_Help0401)
        Me.Tab_P042.Controls.Add(Me.Label272)
        Me.Tab_P042.Controls.Add(Me.Panel126)
        Me.Tab_P042.Controls.Add(Me.Label543)
        Me.Tab_P042.Controls.Add(Me.Pic_gm0401)
        Me.Tab_P042.Controls.Add(Me.GridofDoso01)
        Me.Tab_P042.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P042.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P042.Name = "Tab_P042"
        Me.Tab_P042.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P042.TabIndex = 2
        Me.Tab_P042.Text = "中詰"
        Me.Tab_P042.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Label217)
        Me.GroupBox1.Controls.Add(Me.Label218)
        Me.GroupBox1.Controls.Add(Me.Label248)
        Me.GroupBox1.Controls.Add(Me.Label249)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(665, 31)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(246, 159)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kh値の計算方法"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(191, 127)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(33, 12)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "0.733"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(111, 131)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(84, 15)
        Me.Label68.TabIndex = 9
        Me.Label68.Text = "Kh = 3910N"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(9, 130)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(68, 15)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "6：相関式"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(105, 107)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(113, 15)
        Me.Label70.TabIndex = 7
        Me.Label70.Text = "（道路橋示方書）"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(9, 107)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(101, 15)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "5：E0値→Kh値"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(105, 86)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(113, 15)
        Me.Label72.TabIndex = 5
        Me.Label72.Text = "（道路橋示方書）"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(8, 86)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(95, 15)
        Me.Label86.TabIndex = 4
        Me.Label86.Text = "4：N値→Kh値"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(105, 63)
        Me.Label217.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(80, 15)
        Me.Label217.TabIndex = 3
        Me.Label217.Text = "（横山の図）"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(8, 63)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(95, 15)
        Me.Label218.TabIndex = 2
        Me.Label218.Text = "3：N値→Kh値"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(8, 41)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(108, 15)
        Me.Label248.TabIndex = 1
        Me.Label248.Text = "2：Kh = 1500・N"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(8, 20)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(115, 15)
        Me.Label249.TabIndex = 0
        Me.Label249.Text = "1：Kh値直接入力"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.Panel18)
        Me.Panel16.Controls.Add(Me.Panel19)
        Me.Panel16.Controls.Add(Me.Panel20)
        Me.Panel16.Controls.Add(Me.Panel21)
        Me.Panel16.Controls.Add(Me.Panel22)
        Me.Panel16.Controls.Add(Me.Panel23)
        Me.Panel16.Controls.Add(Me.Panel24)
        Me.Panel16.Controls.Add(Me.Panel25)
        Me.Panel16.Controls.Add(Me.Panel27)
        Me.Panel16.Controls.Add(Me.Panel28)
        Me.Panel16.Controls.Add(Me.Panel29)
        Me.Panel16.Controls.Add(Me.Panel30)
        Me.Panel16.Location = New System.Drawing.Point(28, 256)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(880, 58)
        Me.Panel16.TabIndex = 85
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Btn_gm0401)
        Me.Panel17.Location = New System.Drawing.Point(4, 6)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(49, 51)
        Me.Panel17.TabIndex = 30
        '
        'Btn_gm0401
        '
        Me.Btn_gm0401.Location = New System.Drawing.Point(-1, 0)
        Me.Btn_gm0401.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0401.Name = "Btn_gm0401"
        Me.Btn_gm0401.Size = New System.Drawing.Size(49, 50)
        Me.Btn_gm0401.TabIndex = 0
        Me.Btn_gm0401.Text = "一括" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コピー"
        Me.Btn_gm0401.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label27)
        Me.Panel18.Location = New System.Drawing.Point(798, 6)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(77, 51)
        Me.Panel18.TabIndex = 38
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(3, 7)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 39)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label28)
        Me.Panel19.Location = New System.Drawing.Point(52, 6)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(77, 51)
        Me.Panel19.TabIndex = 24
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(6, 11)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 39)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "層上限の標高(m)"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label29)
        Me.Panel20.Controls.Add(Me.Label30)
        Me.Panel20.Location = New System.Drawing.Point(722, 6)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(77, 51)
        Me.Panel20.TabIndex = 37
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(51, 30)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 10)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "3"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(5, 0)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 50)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "地盤反力係数 kh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m  )"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label31)
        Me.Panel21.Location = New System.Drawing.Point(128, 6)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(63, 51)
        Me.Panel21.TabIndex = 25
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 18)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "土質"
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label32)
        Me.Panel22.Location = New System.Drawing.Point(646, 6)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(77, 51)
        Me.Panel22.TabIndex = 36
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(4, 7)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 39)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Ｎ値(回)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label34)
        Me.Panel23.Location = New System.Drawing.Point(190, 6)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(153, 26)
        Me.Panel23.TabIndex = 26
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(-1, 5)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "単位体積重量(kN/m³ )"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label35)
        Me.Panel24.Location = New System.Drawing.Point(570, 6)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(77, 51)
        Me.Panel24.TabIndex = 35
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(2, 7)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 39)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label37)
        Me.Panel25.Location = New System.Drawing.Point(342, 6)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(77, 51)
        Me.Panel25.TabIndex = 27
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(-1, 9)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 39)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label38)
        Me.Panel27.Location = New System.Drawing.Point(190, 31)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(77, 26)
        Me.Panel27.TabIndex = 28
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(21, 5)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 15)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "湿潤"
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label39)
        Me.Panel28.Location = New System.Drawing.Point(494, 6)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(77, 51)
        Me.Panel28.TabIndex = 33
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(2, 9)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 39)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "粘着勾配" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label40)
        Me.Panel29.Location = New System.Drawing.Point(266, 31)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(77, 26)
        Me.Panel29.TabIndex = 31
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(21, 5)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(37, 15)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "飽和"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label42)
        Me.Panel30.Location = New System.Drawing.Point(418, 6)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(77, 51)
        Me.Panel30.TabIndex = 32
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(-2, 3)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(79, 44)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "基準面での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "粘着力Co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m" & ChrW(178) & ")"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bt_Help0401
        '
        Me.Bt_Help0401.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0401.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0401.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0401.Name = "Bt_Help0401"
        Me.Bt_Help0401.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0401.TabIndex = 84
        Me.Bt_Help0401.Text = "ヘルプ"
        Me.Bt_Help0401.UseVisualStyleBackColor = True
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.ForeColor = System.Drawing.Color.Blue
        Me.Label272.Location = New System.Drawing.Point(836, 205)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(230, 15)
        Me.Label272.TabIndex = 83
        Me.Label272.Text = "設計海底面以降の土層を設定します"
        Me.Label272.Visible = False
        '
        'Panel126
        '
        Me.Panel126.Controls.Add(Me.Panel67)
        Me.Panel126.Controls.Add(Me.GridofDosoNk)
        Me.Panel126.Location = New System.Drawing.Point(263, 76)
        Me.Panel126.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(829, 88)
        Me.Panel126.TabIndex = 1
        Me.Panel126.Visible = False
        '
        'Panel67
        '
        Me.Panel67.Controls.Add(Me.Panel94)
        Me.Panel67.Controls.Add(Me.Panel114)
        Me.Panel67.Controls.Add(Me.Panel116)
        Me.Panel67.Controls.Add(Me.Panel117)
        Me.Panel67.Controls.Add(Me.Panel119)
        Me.Panel67.Controls.Add(Me.Panel120)
        Me.Panel67.Controls.Add(Me.Panel121)
        Me.Panel67.Controls.Add(Me.Panel122)
        Me.Panel67.Controls.Add(Me.Panel123)
        Me.Panel67.Controls.Add(Me.Panel124)
        Me.Panel67.Controls.Add(Me.Panel127)
        Me.Panel67.Location = New System.Drawing.Point(4, 0)
        Me.Panel67.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(821, 58)
        Me.Panel67.TabIndex = 75
        '
        'Panel94
        '
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.Location = New System.Drawing.Point(4, 6)
        Me.Panel94.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(49, 51)
        Me.Panel94.TabIndex = 30
        '
        'Panel114
        '
        Me.Panel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel114.Controls.Add(Me.Label191)
        Me.Panel114.Location = New System.Drawing.Point(701, 6)
        Me.Panel114.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(83, 51)
        Me.Panel114.TabIndex = 38
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(5, 6)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(72, 39)
        Me.Label191.TabIndex = 0
        Me.Label191.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel116
        '
        Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel116.Controls.Add(Me.Label484)
        Me.Panel116.Location = New System.Drawing.Point(59, 6)
        Me.Panel116.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(83, 51)
        Me.Panel116.TabIndex = 24
        '
        'Label484
        '
        Me.Label484.Location = New System.Drawing.Point(8, 12)
        Me.Label484.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(68, 39)
        Me.Label484.TabIndex = 0
        Me.Label484.Text = "層上限の標高(m)"
        '
        'Panel117
        '
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Controls.Add(Me.Label505)
        Me.Panel117.Location = New System.Drawing.Point(619, 6)
        Me.Panel117.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(83, 51)
        Me.Panel117.TabIndex = 37
        '
        'Label505
        '
        Me.Label505.Location = New System.Drawing.Point(5, 6)
        Me.Label505.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(72, 39)
        Me.Label505.TabIndex = 0
        Me.Label505.Text = "地盤反力係数 kh"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel119
        '
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Controls.Add(Me.Label506)
        Me.Panel119.Location = New System.Drawing.Point(141, 6)
        Me.Panel119.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(65, 51)
        Me.Panel119.TabIndex = 25
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Location = New System.Drawing.Point(11, 18)
        Me.Label506.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(37, 15)
        Me.Label506.TabIndex = 0
        Me.Label506.Text = "土質"
        '
        'Panel120
        '
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel120.Controls.Add(Me.Label508)
        Me.Panel120.Location = New System.Drawing.Point(536, 6)
        Me.Panel120.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(83, 51)
        Me.Panel120.TabIndex = 36
        '
        'Label508
        '
        Me.Label508.Location = New System.Drawing.Point(5, 6)
        Me.Label508.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(72, 39)
        Me.Label508.TabIndex = 0
        Me.Label508.Text = "Ｎ値(回)"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel121
        '
        Me.Panel121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel121.Controls.Add(Me.Label516)
        Me.Panel121.Controls.Add(Me.Label517)
        Me.Panel121.Location = New System.Drawing.Point(205, 6)
        Me.Panel121.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(166, 26)
        Me.Panel121.TabIndex = 26
        '
        'Label516
        '
        Me.Label516.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.Location = New System.Drawing.Point(136, 2)
        Me.Label516.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(8, 10)
        Me.Label516.TabIndex = 27
        Me.Label516.Text = "3"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(1, 5)
        Me.Label517.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(153, 15)
        Me.Label517.TabIndex = 0
        Me.Label517.Text = "単位体積重量(kN/m  )"
        '
        'Panel122
        '
        Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel122.Controls.Add(Me.Label518)
        Me.Panel122.Location = New System.Drawing.Point(453, 6)
        Me.Panel122.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(83, 51)
        Me.Panel122.TabIndex = 35
        '
        'Label518
        '
        Me.Label518.Location = New System.Drawing.Point(5, 6)
        Me.Label518.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(72, 39)
        Me.Label518.TabIndex = 0
        Me.Label518.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel123
        '
        Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel123.Controls.Add(Me.Label539)
        Me.Panel123.Location = New System.Drawing.Point(371, 6)
        Me.Panel123.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(83, 51)
        Me.Panel123.TabIndex = 27
        '
        'Label539
        '
        Me.Label539.Location = New System.Drawing.Point(1, 9)
        Me.Label539.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(81, 39)
        Me.Label539.TabIndex = 0
        Me.Label539.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Panel124
        '
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel124.Controls.Add(Me.Label540)
        Me.Panel124.Location = New System.Drawing.Point(205, 31)
        Me.Panel124.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(83, 26)
        Me.Panel124.TabIndex = 28
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(21, 5)
        Me.Label540.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(37, 15)
        Me.Label540.TabIndex = 0
        Me.Label540.Text = "湿潤"
        '
        'Panel127
        '
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Controls.Add(Me.Label542)
        Me.Panel127.Location = New System.Drawing.Point(288, 31)
        Me.Panel127.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(83, 26)
        Me.Panel127.TabIndex = 31
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(21, 5)
        Me.Label542.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(37, 15)
        Me.Label542.TabIndex = 0
        Me.Label542.Text = "飽和"
        '
        'GridofDosoNk
        '
        Me.GridofDosoNk.AEC_Cell_Col_Flg = True
        Me.GridofDosoNk.AEC_Cell_EditFlg = True
        Me.GridofDosoNk.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofDosoNk.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofDosoNk.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDosoNk.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDosoNk.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDosoNk.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDosoNk.AEC_EnterFlg = False
        Me.GridofDosoNk.AEC_GridName = ""
        Me.GridofDosoNk.AEC_Gyo_CFlg = False
        Me.GridofDosoNk.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofDosoNk.AEC_HelpMsgCtl = Nothing
        Me.GridofDosoNk.AEC_HelpMsgFlag = False
        Me.GridofDosoNk.Aec_Img_Click_Flg = True
        Me.GridofDosoNk.AEC_Img_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDosoNk.AEC_KeyCmdDelFlg = False
        Me.GridofDosoNk.AEC_LeaveEv_Flg = 0
        Me.GridofDosoNk.AEC_LineMenuFlag = False
        Me.GridofDosoNk.AEC_LineNoFlag = False
        Me.GridofDosoNk.AEC_ReadOnly_Flg = False
        Me.GridofDosoNk.AEC_RowCount = 0
        Me.GridofDosoNk.AEC_SelectCellColor_Flg = False
        Me.GridofDosoNk.AEC_Txt_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDosoNk.AllowUserToAddRows = False
        Me.GridofDosoNk.AllowUserToDeleteRows = False
        Me.GridofDosoNk.AllowUserToResizeColumns = False
        Me.GridofDosoNk.AllowUserToResizeRows = False
        Me.GridofDosoNk.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle225.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle225.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle225.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle225.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle225.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle225.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle225.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDosoNk.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle225
        Me.GridofDosoNk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle226.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle226.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle226.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle226.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle226.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle226.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle226.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDosoNk.DefaultCellStyle = DataGridViewCellStyle226
        Me.GridofDosoNk.Location = New System.Drawing.Point(8, 56)
        Me.GridofDosoNk.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDosoNk.Name = "GridofDosoNk"
        DataGridViewCellStyle227.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle227.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle227.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle227.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle227.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle227.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle227.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDosoNk.RowHeadersDefaultCellStyle = DataGridViewCellStyle227
        Me.GridofDosoNk.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDosoNk.RowTemplate.Height = 18
        Me.GridofDosoNk.ShowCellToolTips = False
        Me.GridofDosoNk.Size = New System.Drawing.Size(781, 28)
        Me.GridofDosoNk.TabIndex = 76
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.ForeColor = System.Drawing.Color.Blue
        Me.Label543.Location = New System.Drawing.Point(48, 238)
        Me.Label543.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(245, 15)
        Me.Label543.TabIndex = 79
        Me.Label543.Text = "上部工底面高以降の土層を設定します"
        '
        'Pic_gm0401
        '
        Me.Pic_gm0401.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0401.Location = New System.Drawing.Point(23, 8)
        Me.Pic_gm0401.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0401.Name = "Pic_gm0401"
        Me.Pic_gm0401.Size = New System.Drawing.Size(633, 226)
        Me.Pic_gm0401.TabIndex = 80
        Me.Pic_gm0401.TabStop = False
        '
        'GridofDoso01
        '
        Me.GridofDoso01.AEC_Cell_Col_Flg = True
        Me.GridofDoso01.AEC_Cell_EditFlg = True
        Me.GridofDoso01.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofDoso01.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofDoso01.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso01.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso01.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso01.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso01.AEC_EnterFlg = False
        Me.GridofDoso01.AEC_GridName = ""
        Me.GridofDoso01.AEC_Gyo_CFlg = False
        Me.GridofDoso01.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofDoso01.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso01.AEC_HelpMsgFlag = False
        Me.GridofDoso01.Aec_Img_Click_Flg = True
        Me.GridofDoso01.AEC_Img_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDoso01.AEC_KeyCmdDelFlg = False
        Me.GridofDoso01.AEC_LeaveEv_Flg = 0
        Me.GridofDoso01.AEC_LineMenuFlag = False
        Me.GridofDoso01.AEC_LineNoFlag = False
        Me.GridofDoso01.AEC_ReadOnly_Flg = False
        Me.GridofDoso01.AEC_RowCount = 0
        Me.GridofDoso01.AEC_SelectCellColor_Flg = False
        Me.GridofDoso01.AEC_Txt_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDoso01.AllowUserToAddRows = False
        Me.GridofDoso01.AllowUserToDeleteRows = False
        Me.GridofDoso01.AllowUserToResizeColumns = False
        Me.GridofDoso01.AllowUserToResizeRows = False
        Me.GridofDoso01.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle228.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle228.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle228.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle228.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle228.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle228.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle228.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle228
        Me.GridofDoso01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle229.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle229.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle229.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle229.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle229.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle229.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle229.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso01.DefaultCellStyle = DataGridViewCellStyle229
        Me.GridofDoso01.Location = New System.Drawing.Point(32, 313)
        Me.GridofDoso01.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso01.Name = "GridofDoso01"
        DataGridViewCellStyle230.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle230.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle230.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle230.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle230.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle230.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle230.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso01.RowHeadersDefaultCellStyle = DataGridViewCellStyle230
        Me.GridofDoso01.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso01.RowTemplate.Height = 18
        Me.GridofDoso01.ShowCellToolTips = False
        Me.GridofDoso01.Size = New System.Drawing.Size(871, 214)
        Me.GridofDoso01.StandardTab = True
        Me.GridofDoso01.TabIndex = 3
        '
        'Tab_P043
        '
        Me.Tab_P043.Controls.Add(Me.GroupBox5)
        Me.Tab_P043.Controls.Add(Me.Panel31)
        Me.Tab_P043.Controls.Add(Me.Bt_Help0402)
        Me.Tab_P043.Controls.Add(Me.Label544)
        Me.Tab_P043.Controls.Add(Me.Pic_gm0402)
        Me.Tab_P043.Controls.Add(Me.GridofDoso02)
        Me.Tab_P043.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P043.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P043.Name = "Tab_P043"
        Me.Tab_P043.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P043.TabIndex = 3
        Me.Tab_P043.Text = "港内"
        Me.Tab_P043.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label250)
        Me.GroupBox5.Controls.Add(Me.Label251)
        Me.GroupBox5.Controls.Add(Me.Label252)
        Me.GroupBox5.Controls.Add(Me.Label253)
        Me.GroupBox5.Controls.Add(Me.Label254)
        Me.GroupBox5.Controls.Add(Me.Label255)
        Me.GroupBox5.Controls.Add(Me.Label257)
        Me.GroupBox5.Controls.Add(Me.Label258)
        Me.GroupBox5.Controls.Add(Me.Label260)
        Me.GroupBox5.Controls.Add(Me.Label261)
        Me.GroupBox5.Controls.Add(Me.Label262)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(665, 31)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(246, 159)
        Me.GroupBox5.TabIndex = 84
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Kh値の計算方法"
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.Location = New System.Drawing.Point(191, 127)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(33, 12)
        Me.Label250.TabIndex = 10
        Me.Label250.Text = "0.733"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(111, 131)
        Me.Label251.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(84, 15)
        Me.Label251.TabIndex = 9
        Me.Label251.Text = "Kh = 3910N"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(9, 130)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(68, 15)
        Me.Label252.TabIndex = 8
        Me.Label252.Text = "6：相関式"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(105, 107)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(113, 15)
        Me.Label253.TabIndex = 7
        Me.Label253.Text = "（道路橋示方書）"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(9, 107)
        Me.Label254.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(101, 15)
        Me.Label254.TabIndex = 6
        Me.Label254.Text = "5：E0値→Kh値"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(105, 86)
        Me.Label255.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(113, 15)
        Me.Label255.TabIndex = 5
        Me.Label255.Text = "（道路橋示方書）"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(8, 86)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(95, 15)
        Me.Label257.TabIndex = 4
        Me.Label257.Text = "4：N値→Kh値"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(105, 63)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(80, 15)
        Me.Label258.TabIndex = 3
        Me.Label258.Text = "（横山の図）"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(8, 63)
        Me.Label260.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(95, 15)
        Me.Label260.TabIndex = 2
        Me.Label260.Text = "3：N値→Kh値"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(8, 41)
        Me.Label261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(108, 15)
        Me.Label261.TabIndex = 1
        Me.Label261.Text = "2：Kh = 1500・N"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(8, 20)
        Me.Label262.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(115, 15)
        Me.Label262.TabIndex = 0
        Me.Label262.Text = "1：Kh値直接入力"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.Panel33)
        Me.Panel31.Controls.Add(Me.Panel34)
        Me.Panel31.Controls.Add(Me.Panel35)
        Me.Panel31.Controls.Add(Me.Panel36)
        Me.Panel31.Controls.Add(Me.Panel37)
        Me.Panel31.Controls.Add(Me.Panel38)
        Me.Panel31.Controls.Add(Me.Panel39)
        Me.Panel31.Controls.Add(Me.Panel40)
        Me.Panel31.Controls.Add(Me.Panel42)
        Me.Panel31.Controls.Add(Me.Panel43)
        Me.Panel31.Controls.Add(Me.Panel44)
        Me.Panel31.Controls.Add(Me.Panel45)
        Me.Panel31.Location = New System.Drawing.Point(28, 256)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(880, 58)
        Me.Panel31.TabIndex = 83
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Btn_gm0402)
        Me.Panel32.Location = New System.Drawing.Point(4, 6)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(49, 51)
        Me.Panel32.TabIndex = 30
        '
        'Btn_gm0402
        '
        Me.Btn_gm0402.Location = New System.Drawing.Point(-1, 0)
        Me.Btn_gm0402.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0402.Name = "Btn_gm0402"
        Me.Btn_gm0402.Size = New System.Drawing.Size(49, 50)
        Me.Btn_gm0402.TabIndex = 0
        Me.Btn_gm0402.Text = "一括" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "コピー"
        Me.Btn_gm0402.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label43)
        Me.Panel33.Location = New System.Drawing.Point(798, 6)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(77, 51)
        Me.Panel33.TabIndex = 38
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(3, 7)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(72, 39)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "変形係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Label44)
        Me.Panel34.Location = New System.Drawing.Point(52, 6)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(77, 51)
        Me.Panel34.TabIndex = 24
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(6, 11)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(68, 39)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "層上限の標高(m)"
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Label46)
        Me.Panel35.Location = New System.Drawing.Point(722, 6)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(77, 51)
        Me.Panel35.TabIndex = 37
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(5, 0)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(72, 50)
        Me.Label46.TabIndex = 29
        Me.Label46.Text = "地盤反力係数 kh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m³)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label47)
        Me.Panel36.Location = New System.Drawing.Point(128, 6)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(63, 51)
        Me.Panel36.TabIndex = 25
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 18)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 15)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "土質"
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label48)
        Me.Panel37.Location = New System.Drawing.Point(646, 6)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(77, 51)
        Me.Panel37.TabIndex = 36
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(4, 7)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(72, 39)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Ｎ値(回)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label51)
        Me.Panel38.Location = New System.Drawing.Point(190, 6)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(153, 26)
        Me.Panel38.TabIndex = 26
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(-1, 5)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(147, 15)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "単位体積重量(kN/m³)"
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.Label52)
        Me.Panel39.Location = New System.Drawing.Point(570, 6)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(77, 51)
        Me.Panel39.TabIndex = 35
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(2, 7)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(72, 39)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "kh値の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算方法"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Label53)
        Me.Panel40.Location = New System.Drawing.Point(342, 6)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(77, 51)
        Me.Panel40.TabIndex = 27
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(-1, 9)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 39)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "内部" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摩擦角(度)"
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label54)
        Me.Panel42.Location = New System.Drawing.Point(190, 31)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(77, 26)
        Me.Panel42.TabIndex = 28
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(21, 5)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(37, 15)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "湿潤"
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label63)
        Me.Panel43.Location = New System.Drawing.Point(494, 6)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(77, 51)
        Me.Panel43.TabIndex = 33
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(2, 9)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(71, 39)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "粘着勾配" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.Label64)
        Me.Panel44.Location = New System.Drawing.Point(266, 31)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(77, 26)
        Me.Panel44.TabIndex = 31
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(21, 5)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(37, 15)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "飽和"
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label66)
        Me.Panel45.Location = New System.Drawing.Point(418, 6)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(77, 51)
        Me.Panel45.TabIndex = 32
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(-2, 3)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 44)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "基準面での" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "粘着力Co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(kN/m" & ChrW(178) & ")"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Bt_Help0402
        '
        Me.Bt_Help0402.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0402.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0402.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0402.Name = "Bt_Help0402"
        Me.Bt_Help0402.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0402.TabIndex = 82
        Me.Bt_Help0402.Text = "ヘルプ"
        Me.Bt_Help0402.UseVisualStyleBackColor = True
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.ForeColor = System.Drawing.Color.Blue
        Me.Label544.Location = New System.Drawing.Point(48, 238)
        Me.Label544.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(230, 15)
        Me.Label544.TabIndex = 79
        Me.Label544.Text = "設計海底面以降の土層を設定します"
        '
        'Pic_gm0402
        '
        Me.Pic_gm0402.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0402.Location = New System.Drawing.Point(23, 8)
        Me.Pic_gm0402.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0402.Name = "Pic_gm0402"
        Me.Pic_gm0402.Size = New System.Drawing.Size(633, 226)
        Me.Pic_gm0402.TabIndex = 80
        Me.Pic_gm0402.TabStop = False
        '
        'GridofDoso02
        '
        Me.GridofDoso02.AEC_Cell_Col_Flg = True
        Me.GridofDoso02.AEC_Cell_EditFlg = True
        Me.GridofDoso02.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofDoso02.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofDoso02.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofDoso02.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofDoso02.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofDoso02.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofDoso02.AEC_EnterFlg = False
        Me.GridofDoso02.AEC_GridName = ""
        Me.GridofDoso02.AEC_Gyo_CFlg = False
        Me.GridofDoso02.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofDoso02.AEC_HelpMsgCtl = Nothing
        Me.GridofDoso02.AEC_HelpMsgFlag = False
        Me.GridofDoso02.Aec_Img_Click_Flg = True
        Me.GridofDoso02.AEC_Img_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDoso02.AEC_KeyCmdDelFlg = False
        Me.GridofDoso02.AEC_LeaveEv_Flg = 0
        Me.GridofDoso02.AEC_LineMenuFlag = False
        Me.GridofDoso02.AEC_LineNoFlag = False
        Me.GridofDoso02.AEC_ReadOnly_Flg = False
        Me.GridofDoso02.AEC_RowCount = 0
        Me.GridofDoso02.AEC_SelectCellColor_Flg = False
        Me.GridofDoso02.AEC_Txt_Enb_Change = AEC_EnableChange.BackColorChange
        Me.GridofDoso02.AllowUserToAddRows = False
        Me.GridofDoso02.AllowUserToDeleteRows = False
        Me.GridofDoso02.AllowUserToResizeColumns = False
        Me.GridofDoso02.AllowUserToResizeRows = False
        Me.GridofDoso02.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle231.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle231.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle231.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle231.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle231.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle231.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle231.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle231
        Me.GridofDoso02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle232.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle232.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle232.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle232.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle232.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle232.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle232.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofDoso02.DefaultCellStyle = DataGridViewCellStyle232
        Me.GridofDoso02.Location = New System.Drawing.Point(32, 313)
        Me.GridofDoso02.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofDoso02.Name = "GridofDoso02"
        DataGridViewCellStyle233.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle233.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle233.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle233.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle233.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle233.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle233.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofDoso02.RowHeadersDefaultCellStyle = DataGridViewCellStyle233
        Me.GridofDoso02.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofDoso02.RowTemplate.Height = 18
        Me.GridofDoso02.ShowCellToolTips = False
        Me.GridofDoso02.Size = New System.Drawing.Size(871, 214)
        Me.GridofDoso02.StandardTab = True
        Me.GridofDoso02.TabIndex = 2
        '
        'FrmM_DosJkn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 779)
        Me.Controls.Add(Me.Tab_C004)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_DosJkn"
        Me.Text = "FrmM_DosJkn"
        Me.Tab_C004.ResumeLayout(False)
        Me.Tab_P041.ResumeLayout(False)
        Me.Tab_P041.PerformLayout()
        Me.GroupBox69.ResumeLayout(False)
        Me.GroupBox69.PerformLayout()
        CType(Me.Pic_gm0400, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.GridofDoso00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P042.ResumeLayout(False)
        Me.Tab_P042.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel126.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.Panel114.ResumeLayout(False)
        Me.Panel116.ResumeLayout(False)
        Me.Panel117.ResumeLayout(False)
        Me.Panel119.ResumeLayout(False)
        Me.Panel119.PerformLayout()
        Me.Panel120.ResumeLayout(False)
        Me.Panel121.ResumeLayout(False)
        Me.Panel121.PerformLayout()
        Me.Panel122.ResumeLayout(False)
        Me.Panel123.ResumeLayout(False)
        Me.Panel124.ResumeLayout(False)
        Me.Panel124.PerformLayout()
        Me.Panel127.ResumeLayout(False)
        Me.Panel127.PerformLayout()
        CType(Me.GridofDosoNk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_gm0401, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofDoso01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P043.ResumeLayout(False)
        Me.Tab_P043.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        CType(Me.Pic_gm0402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofDoso02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tab_C004 As TabControl
    Friend WithEvents Tab_P041 As TabPage
    Friend WithEvents GroupBox69 As GroupBox
    Friend WithEvents Label264 As Label
    Friend WithEvents Label259 As Label
    Friend WithEvents Label263 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Pic_gm0400 As PictureBox
    Friend WithEvents Label541 As Label
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Btn_gm0400 As Button
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label26 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label713 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Label24 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Bt_Help0400 As Button
    Friend WithEvents GridofDoso00 As AEC_GRID
    Friend WithEvents Tab_P042 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label217 As Label
    Friend WithEvents Label218 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents Label249 As Label
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Btn_gm0401 As Button
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Label28 As Label
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Label31 As Label
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label32 As Label
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Label34 As Label
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Label35 As Label
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Label37 As Label
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Label38 As Label
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Label39 As Label
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label40 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Label42 As Label
    Friend WithEvents Bt_Help0401 As Button
    Friend WithEvents Label272 As Label
    Friend WithEvents Panel126 As Panel
    Friend WithEvents Panel67 As Panel
    Friend WithEvents Panel94 As Panel
    Friend WithEvents Panel114 As Panel
    Friend WithEvents Label191 As Label
    Friend WithEvents Panel116 As Panel
    Friend WithEvents Label484 As Label
    Friend WithEvents Panel117 As Panel
    Friend WithEvents Label505 As Label
    Friend WithEvents Panel119 As Panel
    Friend WithEvents Label506 As Label
    Friend WithEvents Panel120 As Panel
    Friend WithEvents Label508 As Label
    Friend WithEvents Panel121 As Panel
    Friend WithEvents Label516 As Label
    Friend WithEvents Label517 As Label
    Friend WithEvents Panel122 As Panel
    Friend WithEvents Label518 As Label
    Friend WithEvents Panel123 As Panel
    Friend WithEvents Label539 As Label
    Friend WithEvents Panel124 As Panel
    Friend WithEvents Label540 As Label
    Friend WithEvents Panel127 As Panel
    Friend WithEvents Label542 As Label
    Friend WithEvents GridofDosoNk As AEC_GRID
    Friend WithEvents Label543 As Label
    Friend WithEvents Pic_gm0401 As PictureBox
    Friend WithEvents GridofDoso01 As AEC_GRID
    Friend WithEvents Tab_P043 As TabPage
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label250 As Label
    Friend WithEvents Label251 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents Label255 As Label
    Friend WithEvents Label257 As Label
    Friend WithEvents Label258 As Label
    Friend WithEvents Label260 As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents Label262 As Label
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Btn_gm0402 As Button
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Label43 As Label
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label44 As Label
    Friend WithEvents Panel35 As Panel
    Friend WithEvents Label46 As Label
    Friend WithEvents Panel36 As Panel
    Friend WithEvents Label47 As Label
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Label48 As Label
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Label51 As Label
    Friend WithEvents Panel39 As Panel
    Friend WithEvents Label52 As Label
    Friend WithEvents Panel40 As Panel
    Friend WithEvents Label53 As Label
    Friend WithEvents Panel42 As Panel
    Friend WithEvents Label54 As Label
    Friend WithEvents Panel43 As Panel
    Friend WithEvents Label63 As Label
    Friend WithEvents Panel44 As Panel
    Friend WithEvents Label64 As Label
    Friend WithEvents Panel45 As Panel
    Friend WithEvents Label66 As Label
    Friend WithEvents Bt_Help0402 As Button
    Friend WithEvents Label544 As Label
    Friend WithEvents Pic_gm0402 As PictureBox
    Friend WithEvents GridofDoso02 As AEC_GRID

End Class
