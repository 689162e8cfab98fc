<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_YitSgn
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
        Me.Tab_C002 = New System.Windows.Forms.TabControl()
        Me.Tab_P020 = New System.Windows.Forms.TabPage()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Gpb_gm0208 = New System.Windows.Forms.GroupBox()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Txt_gm0203 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0207 = New System.Windows.Forms.GroupBox()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Txt_gm0202 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0206 = New System.Windows.Forms.GroupBox()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Txt_gm0201 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0200 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0202 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0205 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0222 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0221 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0220 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0204 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0226 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0225 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0203 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0224 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0223 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0201 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0212 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0211 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0210 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0200 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0204 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0203 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0202 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0201 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0200 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0200 = New System.Windows.Forms.Button()
        Me.Tab_P021 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0209 = New System.Windows.Forms.GroupBox()
        Me.ChkLst_gm01 = New System.Windows.Forms.CheckedListBox()
        Me.Bt_Help0201 = New System.Windows.Forms.Button()
        Me.Tab_P022 = New System.Windows.Forms.TabPage()
        Me.Gpb_gm0211 = New System.Windows.Forms.GroupBox()
        Me.GridofKky = New AEC_GRID()
        Me.Gpb_gm0210 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0232 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0231 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0230 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0202 = New System.Windows.Forms.Button()
        Me.Tab_C002.SuspendLayout()
        Me.Tab_P020.SuspendLayout()
        Me.Gpb_gm0208.SuspendLayout()
        Me.Gpb_gm0207.SuspendLayout()
        Me.Gpb_gm0206.SuspendLayout()
        Me.Gpb_gm0202.SuspendLayout()
        Me.Gpb_gm0205.SuspendLayout()
        Me.Gpb_gm0204.SuspendLayout()
        Me.Gpb_gm0203.SuspendLayout()
        Me.Gpb_gm0201.SuspendLayout()
        Me.Gpb_gm0200.SuspendLayout()
        Me.Tab_P021.SuspendLayout()
        Me.Gpb_gm0209.SuspendLayout()
        Me.Tab_P022.SuspendLayout()
        Me.Gpb_gm0211.SuspendLayout()
        CType(Me.GridofKky, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0210.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C002
        '
        Me.Tab_C002.Controls.Add(Me.Tab_P020)
        Me.Tab_C002.Controls.Add(Me.Tab_P021)
        Me.Tab_C002.Controls.Add(Me.Tab_P022)
        Me.Tab_C002.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C002.Location = New System.Drawing.Point(61, 154)
        Me.Tab_C002.Name = "Tab_C002"
        Me.Tab_C002.SelectedIndex = 0
        Me.Tab_C002.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C002.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C002.TabIndex = 27
        '
        'Tab_P020
        '
        Me.Tab_P020.Controls.Add(Me.Label207)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0208)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0207)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0206)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0202)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0201)
        Me.Tab_P020.Controls.Add(Me.Gpb_gm0200)
        Me.Tab_P020.Controls.Add(Me.Bt_Help0200)
        Me.Tab_P020.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P020.Name = "Tab_P020"
        Me.Tab_P020.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P020.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P020.TabIndex = 0
        Me.Tab_P020.Text = "矢板"
        Me.Tab_P020.UseVisualStyleBackColor = True
        '
        'Label207
        '
        Me.Label207.ForeColor = System.Drawing.Color.Red
        Me.Label207.Location = New System.Drawing.Point(560, 300)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(340, 66)
        Me.Label207.TabIndex = 7
        Me.Label207.Text = "※「0.0」を設定した場合、矢板の材質によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　値が設定されます" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　(ヤング係数は200が設定されます)"
        '
        'Gpb_gm0208
        '
        Me.Gpb_gm0208.Controls.Add(Me.Label206)
        Me.Gpb_gm0208.Controls.Add(Me.Txt_gm0203)
        Me.Gpb_gm0208.Location = New System.Drawing.Point(560, 230)
        Me.Gpb_gm0208.Name = "Gpb_gm0208"
        Me.Gpb_gm0208.Size = New System.Drawing.Size(300, 58)
        Me.Gpb_gm0208.TabIndex = 6
        Me.Gpb_gm0208.TabStop = False
        Me.Gpb_gm0208.Text = "ヤング係数"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(100, 26)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(68, 15)
        Me.Label206.TabIndex = 1
        Me.Label206.Text = "(kN/mm²)"
        '
        'Txt_gm0203
        '
        Me.Txt_gm0203.Location = New System.Drawing.Point(190, 22)
        Me.Txt_gm0203.Name = "Txt_gm0203"
        Me.Txt_gm0203.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0203.TabIndex = 0
        Me.Txt_gm0203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0207
        '
        Me.Gpb_gm0207.Controls.Add(Me.Label205)
        Me.Gpb_gm0207.Controls.Add(Me.Txt_gm0202)
        Me.Gpb_gm0207.Location = New System.Drawing.Point(560, 160)
        Me.Gpb_gm0207.Name = "Gpb_gm0207"
        Me.Gpb_gm0207.Size = New System.Drawing.Size(300, 58)
        Me.Gpb_gm0207.TabIndex = 5
        Me.Gpb_gm0207.TabStop = False
        Me.Gpb_gm0207.Text = "降伏応力度"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(100, 26)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(61, 15)
        Me.Label205.TabIndex = 1
        Me.Label205.Text = "(N/mm²)"
        '
        'Txt_gm0202
        '
        Me.Txt_gm0202.Location = New System.Drawing.Point(190, 22)
        Me.Txt_gm0202.Name = "Txt_gm0202"
        Me.Txt_gm0202.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0202.TabIndex = 0
        Me.Txt_gm0202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0206
        '
        Me.Gpb_gm0206.Controls.Add(Me.Label204)
        Me.Gpb_gm0206.Controls.Add(Me.Label203)
        Me.Gpb_gm0206.Controls.Add(Me.Label202)
        Me.Gpb_gm0206.Controls.Add(Me.Label201)
        Me.Gpb_gm0206.Controls.Add(Me.Txt_gm0201)
        Me.Gpb_gm0206.Controls.Add(Me.Txt_gm0200)
        Me.Gpb_gm0206.Location = New System.Drawing.Point(560, 40)
        Me.Gpb_gm0206.Name = "Gpb_gm0206"
        Me.Gpb_gm0206.Size = New System.Drawing.Size(300, 108)
        Me.Gpb_gm0206.TabIndex = 4
        Me.Gpb_gm0206.TabStop = False
        Me.Gpb_gm0206.Text = "許容応力度"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(100, 68)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(61, 15)
        Me.Label204.TabIndex = 5
        Me.Label204.Text = "(N/mm²)"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(100, 32)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(61, 15)
        Me.Label203.TabIndex = 4
        Me.Label203.Text = "(N/mm²)"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(16, 68)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(52, 15)
        Me.Label202.TabIndex = 3
        Me.Label202.Text = "地震時"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(16, 32)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(37, 15)
        Me.Label201.TabIndex = 2
        Me.Label201.Text = "常時"
        '
        'Txt_gm0201
        '
        Me.Txt_gm0201.Location = New System.Drawing.Point(190, 64)
        Me.Txt_gm0201.Name = "Txt_gm0201"
        Me.Txt_gm0201.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0201.TabIndex = 1
        Me.Txt_gm0201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0200
        '
        Me.Txt_gm0200.Location = New System.Drawing.Point(190, 28)
        Me.Txt_gm0200.Name = "Txt_gm0200"
        Me.Txt_gm0200.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0200.TabIndex = 0
        Me.Txt_gm0200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0202
        '
        Me.Gpb_gm0202.Controls.Add(Me.Gpb_gm0205)
        Me.Gpb_gm0202.Controls.Add(Me.Gpb_gm0204)
        Me.Gpb_gm0202.Controls.Add(Me.Gpb_gm0203)
        Me.Gpb_gm0202.Location = New System.Drawing.Point(270, 40)
        Me.Gpb_gm0202.Name = "Gpb_gm0202"
        Me.Gpb_gm0202.Size = New System.Drawing.Size(270, 300)
        Me.Gpb_gm0202.TabIndex = 3
        Me.Gpb_gm0202.TabStop = False
        Me.Gpb_gm0202.Text = "材質"
        '
        'Gpb_gm0205
        '
        Me.Gpb_gm0205.Controls.Add(Me.Opt_gm0222)
        Me.Gpb_gm0205.Controls.Add(Me.Opt_gm0221)
        Me.Gpb_gm0205.Controls.Add(Me.Opt_gm0220)
        Me.Gpb_gm0205.Location = New System.Drawing.Point(12, 190)
        Me.Gpb_gm0205.Name = "Gpb_gm0205"
        Me.Gpb_gm0205.Size = New System.Drawing.Size(246, 96)
        Me.Gpb_gm0205.TabIndex = 2
        Me.Gpb_gm0205.TabStop = False
        Me.Gpb_gm0205.Text = "ハット形"
        '
        'Opt_gm0222
        '
        Me.Opt_gm0222.AutoSize = True
        Me.Opt_gm0222.Location = New System.Drawing.Point(19, 60)
        Me.Opt_gm0222.Name = "Opt_gm0222"
        Me.Opt_gm0222.Size = New System.Drawing.Size(80, 19)
        Me.Opt_gm0222.TabIndex = 2
        Me.Opt_gm0222.TabStop = True
        Me.Opt_gm0222.Text = "SYW430"
        Me.Opt_gm0222.UseVisualStyleBackColor = True
        '
        'Opt_gm0221
        '
        Me.Opt_gm0221.AutoSize = True
        Me.Opt_gm0221.Location = New System.Drawing.Point(130, 28)
        Me.Opt_gm0221.Name = "Opt_gm0221"
        Me.Opt_gm0221.Size = New System.Drawing.Size(80, 19)
        Me.Opt_gm0221.TabIndex = 1
        Me.Opt_gm0221.TabStop = True
        Me.Opt_gm0221.Text = "SYW390"
        Me.Opt_gm0221.UseVisualStyleBackColor = True
        '
        'Opt_gm0220
        '
        Me.Opt_gm0220.AutoSize = True
        Me.Opt_gm0220.Location = New System.Drawing.Point(19, 28)
        Me.Opt_gm0220.Name = "Opt_gm0220"
        Me.Opt_gm0220.Size = New System.Drawing.Size(80, 19)
        Me.Opt_gm0220.TabIndex = 0
        Me.Opt_gm0220.TabStop = True
        Me.Opt_gm0220.Text = "SYW295"
        Me.Opt_gm0220.UseVisualStyleBackColor = True
        '
        'Gpb_gm0204
        '
        Me.Gpb_gm0204.Controls.Add(Me.Opt_gm0226)
        Me.Gpb_gm0204.Controls.Add(Me.Opt_gm0225)
        Me.Gpb_gm0204.Location = New System.Drawing.Point(12, 108)
        Me.Gpb_gm0204.Name = "Gpb_gm0204"
        Me.Gpb_gm0204.Size = New System.Drawing.Size(246, 66)
        Me.Gpb_gm0204.TabIndex = 1
        Me.Gpb_gm0204.TabStop = False
        Me.Gpb_gm0204.Text = "鋼管矢板"
        '
        'Opt_gm0226
        '
        Me.Opt_gm0226.AutoSize = True
        Me.Opt_gm0226.Location = New System.Drawing.Point(130, 28)
        Me.Opt_gm0226.Name = "Opt_gm0226"
        Me.Opt_gm0226.Size = New System.Drawing.Size(76, 19)
        Me.Opt_gm0226.TabIndex = 1
        Me.Opt_gm0226.TabStop = True
        Me.Opt_gm0226.Text = "SKY490"
        Me.Opt_gm0226.UseVisualStyleBackColor = True
        '
        'Opt_gm0225
        '
        Me.Opt_gm0225.AutoSize = True
        Me.Opt_gm0225.Location = New System.Drawing.Point(19, 28)
        Me.Opt_gm0225.Name = "Opt_gm0225"
        Me.Opt_gm0225.Size = New System.Drawing.Size(76, 19)
        Me.Opt_gm0225.TabIndex = 0
        Me.Opt_gm0225.TabStop = True
        Me.Opt_gm0225.Text = "SKY400"
        Me.Opt_gm0225.UseVisualStyleBackColor = True
        '
        'Gpb_gm0203
        '
        Me.Gpb_gm0203.Controls.Add(Me.Opt_gm0224)
        Me.Gpb_gm0203.Controls.Add(Me.Opt_gm0223)
        Me.Gpb_gm0203.Location = New System.Drawing.Point(12, 26)
        Me.Gpb_gm0203.Name = "Gpb_gm0203"
        Me.Gpb_gm0203.Size = New System.Drawing.Size(246, 66)
        Me.Gpb_gm0203.TabIndex = 0
        Me.Gpb_gm0203.TabStop = False
        Me.Gpb_gm0203.Text = "Ｕ形・Ｚ形・任意"
        '
        'Opt_gm0224
        '
        Me.Opt_gm0224.AutoSize = True
        Me.Opt_gm0224.Location = New System.Drawing.Point(130, 28)
        Me.Opt_gm0224.Name = "Opt_gm0224"
        Me.Opt_gm0224.Size = New System.Drawing.Size(68, 19)
        Me.Opt_gm0224.TabIndex = 1
        Me.Opt_gm0224.TabStop = True
        Me.Opt_gm0224.Text = "SY390"
        Me.Opt_gm0224.UseVisualStyleBackColor = True
        '
        'Opt_gm0223
        '
        Me.Opt_gm0223.AutoSize = True
        Me.Opt_gm0223.Location = New System.Drawing.Point(19, 28)
        Me.Opt_gm0223.Name = "Opt_gm0223"
        Me.Opt_gm0223.Size = New System.Drawing.Size(68, 19)
        Me.Opt_gm0223.TabIndex = 0
        Me.Opt_gm0223.TabStop = True
        Me.Opt_gm0223.Text = "SY295"
        Me.Opt_gm0223.UseVisualStyleBackColor = True
        '
        'Gpb_gm0201
        '
        Me.Gpb_gm0201.Controls.Add(Me.Opt_gm0212)
        Me.Gpb_gm0201.Controls.Add(Me.Opt_gm0211)
        Me.Gpb_gm0201.Controls.Add(Me.Opt_gm0210)
        Me.Gpb_gm0201.Location = New System.Drawing.Point(49, 230)
        Me.Gpb_gm0201.Name = "Gpb_gm0201"
        Me.Gpb_gm0201.Size = New System.Drawing.Size(200, 110)
        Me.Gpb_gm0201.TabIndex = 2
        Me.Gpb_gm0201.TabStop = False
        Me.Gpb_gm0201.Text = "Ｕ形矢板の型"
        '
        'Opt_gm0212
        '
        Me.Opt_gm0212.AutoSize = True
        Me.Opt_gm0212.Location = New System.Drawing.Point(19, 80)
        Me.Opt_gm0212.Name = "Opt_gm0212"
        Me.Opt_gm0212.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0212.TabIndex = 2
        Me.Opt_gm0212.TabStop = True
        Me.Opt_gm0212.Text = "広幅型"
        Me.Opt_gm0212.UseVisualStyleBackColor = True
        '
        'Opt_gm0211
        '
        Me.Opt_gm0211.AutoSize = True
        Me.Opt_gm0211.Location = New System.Drawing.Point(19, 52)
        Me.Opt_gm0211.Name = "Opt_gm0211"
        Me.Opt_gm0211.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0211.TabIndex = 1
        Me.Opt_gm0211.TabStop = True
        Me.Opt_gm0211.Text = "一般型"
        Me.Opt_gm0211.UseVisualStyleBackColor = True
        '
        'Opt_gm0210
        '
        Me.Opt_gm0210.AutoSize = True
        Me.Opt_gm0210.Location = New System.Drawing.Point(19, 24)
        Me.Opt_gm0210.Name = "Opt_gm0210"
        Me.Opt_gm0210.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0210.TabIndex = 0
        Me.Opt_gm0210.TabStop = True
        Me.Opt_gm0210.Text = "改良型"
        Me.Opt_gm0210.UseVisualStyleBackColor = True
        '
        'Gpb_gm0200
        '
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0204)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0203)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0202)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0201)
        Me.Gpb_gm0200.Controls.Add(Me.Opt_gm0200)
        Me.Gpb_gm0200.Location = New System.Drawing.Point(49, 40)
        Me.Gpb_gm0200.Name = "Gpb_gm0200"
        Me.Gpb_gm0200.Size = New System.Drawing.Size(200, 170)
        Me.Gpb_gm0200.TabIndex = 1
        Me.Gpb_gm0200.TabStop = False
        Me.Gpb_gm0200.Text = "矢板形式"
        '
        'Opt_gm0204
        '
        Me.Opt_gm0204.AutoSize = True
        Me.Opt_gm0204.Location = New System.Drawing.Point(19, 136)
        Me.Opt_gm0204.Name = "Opt_gm0204"
        Me.Opt_gm0204.Size = New System.Drawing.Size(82, 19)
        Me.Opt_gm0204.TabIndex = 4
        Me.Opt_gm0204.TabStop = True
        Me.Opt_gm0204.Text = "ハット形"
        Me.Opt_gm0204.UseVisualStyleBackColor = True
        '
        'Opt_gm0203
        '
        Me.Opt_gm0203.AutoSize = True
        Me.Opt_gm0203.Location = New System.Drawing.Point(19, 108)
        Me.Opt_gm0203.Name = "Opt_gm0203"
        Me.Opt_gm0203.Size = New System.Drawing.Size(82, 19)
        Me.Opt_gm0203.TabIndex = 3
        Me.Opt_gm0203.TabStop = True
        Me.Opt_gm0203.Text = "鋼管矢板"
        Me.Opt_gm0203.UseVisualStyleBackColor = True
        '
        'Opt_gm0202
        '
        Me.Opt_gm0202.AutoSize = True
        Me.Opt_gm0202.Location = New System.Drawing.Point(19, 80)
        Me.Opt_gm0202.Name = "Opt_gm0202"
        Me.Opt_gm0202.Size = New System.Drawing.Size(55, 19)
        Me.Opt_gm0202.TabIndex = 2
        Me.Opt_gm0202.TabStop = True
        Me.Opt_gm0202.Text = "任意"
        Me.Opt_gm0202.UseVisualStyleBackColor = True
        '
        'Opt_gm0201
        '
        Me.Opt_gm0201.AutoSize = True
        Me.Opt_gm0201.Location = New System.Drawing.Point(19, 52)
        Me.Opt_gm0201.Name = "Opt_gm0201"
        Me.Opt_gm0201.Size = New System.Drawing.Size(55, 19)
        Me.Opt_gm0201.TabIndex = 1
        Me.Opt_gm0201.TabStop = True
        Me.Opt_gm0201.Text = "Ｚ形"
        Me.Opt_gm0201.UseVisualStyleBackColor = True
        '
        'Opt_gm0200
        '
        Me.Opt_gm0200.AutoSize = True
        Me.Opt_gm0200.Location = New System.Drawing.Point(19, 24)
        Me.Opt_gm0200.Name = "Opt_gm0200"
        Me.Opt_gm0200.Size = New System.Drawing.Size(55, 19)
        Me.Opt_gm0200.TabIndex = 0
        Me.Opt_gm0200.TabStop = True
        Me.Opt_gm0200.Text = "Ｕ形"
        Me.Opt_gm0200.UseVisualStyleBackColor = True
        '
        'Bt_Help0200
        '
        Me.Bt_Help0200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0200.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0200.Name = "Bt_Help0200"
        Me.Bt_Help0200.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0200.TabIndex = 0
        Me.Bt_Help0200.Text = "ヘルプ"
        Me.Bt_Help0200.UseVisualStyleBackColor = True
        '
        'Tab_P021
        '
        Me.Tab_P021.Controls.Add(Me.Gpb_gm0209)
        Me.Tab_P021.Controls.Add(Me.Bt_Help0201)
        Me.Tab_P021.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P021.Name = "Tab_P021"
        Me.Tab_P021.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P021.TabIndex = 1
        Me.Tab_P021.Text = "矢板任意"
        Me.Tab_P021.UseVisualStyleBackColor = True
        '
        'Gpb_gm0209
        '
        Me.Gpb_gm0209.Controls.Add(Me.ChkLst_gm01)
        Me.Gpb_gm0209.Location = New System.Drawing.Point(49, 40)
        Me.Gpb_gm0209.Name = "Gpb_gm0209"
        Me.Gpb_gm0209.Size = New System.Drawing.Size(400, 459)
        Me.Gpb_gm0209.TabIndex = 1
        Me.Gpb_gm0209.TabStop = False
        Me.Gpb_gm0209.Text = "設計を行う矢板"
        '
        'ChkLst_gm01
        '
        Me.ChkLst_gm01.CheckOnClick = True
        Me.ChkLst_gm01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChkLst_gm01.FormattingEnabled = True
        Me.ChkLst_gm01.Location = New System.Drawing.Point(14, 28)
        Me.ChkLst_gm01.Name = "ChkLst_gm01"
        Me.ChkLst_gm01.Size = New System.Drawing.Size(370, 412)
        Me.ChkLst_gm01.TabIndex = 0
        '
        'Bt_Help0201
        '
        Me.Bt_Help0201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0201.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0201.Name = "Bt_Help0201"
        Me.Bt_Help0201.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0201.TabIndex = 0
        Me.Bt_Help0201.Text = "ヘルプ"
        Me.Bt_Help0201.UseVisualStyleBackColor = True
        '
        'Tab_P022
        '
        Me.Tab_P022.Controls.Add(Me.Gpb_gm0211)
        Me.Tab_P022.Controls.Add(Me.Gpb_gm0210)
        Me.Tab_P022.Controls.Add(Me.Bt_Help0202)
        Me.Tab_P022.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P022.Name = "Tab_P022"
        Me.Tab_P022.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P022.TabIndex = 2
        Me.Tab_P022.Text = "鋼管矢板"
        Me.Tab_P022.UseVisualStyleBackColor = True
        '
        'Gpb_gm0211
        '
        Me.Gpb_gm0211.Controls.Add(Me.GridofKky)
        Me.Gpb_gm0211.Location = New System.Drawing.Point(270, 40)
        Me.Gpb_gm0211.Name = "Gpb_gm0211"
        Me.Gpb_gm0211.Size = New System.Drawing.Size(640, 459)
        Me.Gpb_gm0211.TabIndex = 2
        Me.Gpb_gm0211.TabStop = False
        Me.Gpb_gm0211.Text = "鋼管矢板"
        '
        'GridofKky
        '
        Me.GridofKky.AEC_Cell_Col_Flg = True
        Me.GridofKky.AEC_Cell_EditFlg = True
        Me.GridofKky.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofKky.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofKky.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofKky.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofKky.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofKky.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofKky.AEC_EnterFlg = False
        Me.GridofKky.AEC_GridName = ""
        Me.GridofKky.AEC_Gyo_CFlg = False
        Me.GridofKky.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofKky.AEC_HelpMsgCtl = Nothing
        Me.GridofKky.AEC_HelpMsgFlag = False
        Me.GridofKky.Aec_Img_Click_Flg = True
        Me.GridofKky.AEC_Img_Enb_Change = 0
        Me.GridofKky.AEC_KeyCmdDelFlg = False
        Me.GridofKky.AEC_LeaveEv_Flg = 0
        Me.GridofKky.AEC_LineMenuFlag = False
        Me.GridofKky.AEC_LineNoFlag = False
        Me.GridofKky.AEC_ReadOnly_Flg = False
        Me.GridofKky.AEC_RowCount = 0
        Me.GridofKky.AEC_SelectCellColor_Flg = False
        Me.GridofKky.AEC_Txt_Enb_Change = 0
        Me.GridofKky.AllowUserToAddRows = False
        Me.GridofKky.AllowUserToDeleteRows = False
        Me.GridofKky.AllowUserToResizeColumns = False
        Me.GridofKky.AllowUserToResizeRows = False
        Me.GridofKky.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.GridofKky.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofKky.Location = New System.Drawing.Point(12, 26)
        Me.GridofKky.Name = "GridofKky"
        Me.GridofKky.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofKky.RowTemplate.Height = 18
        Me.GridofKky.ShowCellToolTips = False
        Me.GridofKky.Size = New System.Drawing.Size(616, 420)
        Me.GridofKky.StandardTab = True
        Me.GridofKky.TabIndex = 0
        '
        'Gpb_gm0210
        '
        Me.Gpb_gm0210.Controls.Add(Me.Opt_gm0232)
        Me.Gpb_gm0210.Controls.Add(Me.Opt_gm0231)
        Me.Gpb_gm0210.Controls.Add(Me.Opt_gm0230)
        Me.Gpb_gm0210.Location = New System.Drawing.Point(49, 40)
        Me.Gpb_gm0210.Name = "Gpb_gm0210"
        Me.Gpb_gm0210.Size = New System.Drawing.Size(200, 110)
        Me.Gpb_gm0210.TabIndex = 1
        Me.Gpb_gm0210.TabStop = False
        Me.Gpb_gm0210.Text = "設定方法"
        '
        'Opt_gm0232
        '
        Me.Opt_gm0232.AutoSize = True
        Me.Opt_gm0232.Location = New System.Drawing.Point(19, 80)
        Me.Opt_gm0232.Name = "Opt_gm0232"
        Me.Opt_gm0232.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0232.TabIndex = 2
        Me.Opt_gm0232.TabStop = True
        Me.Opt_gm0232.Text = "直接入力"
        Me.Opt_gm0232.UseVisualStyleBackColor = True
        '
        'Opt_gm0231
        '
        Me.Opt_gm0231.AutoSize = True
        Me.Opt_gm0231.Location = New System.Drawing.Point(19, 52)
        Me.Opt_gm0231.Name = "Opt_gm0231"
        Me.Opt_gm0231.Size = New System.Drawing.Size(120, 19)
        Me.Opt_gm0231.TabIndex = 1
        Me.Opt_gm0231.TabStop = True
        Me.Opt_gm0231.Text = "カタログ(JFE)"
        Me.Opt_gm0231.UseVisualStyleBackColor = True
        '
        'Opt_gm0230
        '
        Me.Opt_gm0230.AutoSize = True
        Me.Opt_gm0230.Location = New System.Drawing.Point(19, 24)
        Me.Opt_gm0230.Name = "Opt_gm0230"
        Me.Opt_gm0230.Size = New System.Drawing.Size(120, 19)
        Me.Opt_gm0230.TabIndex = 0
        Me.Opt_gm0230.TabStop = True
        Me.Opt_gm0230.Text = "カタログ(JPN)"
        Me.Opt_gm0230.UseVisualStyleBackColor = True
        '
        'Bt_Help0202
        '
        Me.Bt_Help0202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0202.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0202.Name = "Bt_Help0202"
        Me.Bt_Help0202.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0202.TabIndex = 0
        Me.Bt_Help0202.Text = "ヘルプ"
        Me.Bt_Help0202.UseVisualStyleBackColor = True
        '
        'FrmM_YitSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 760)
        Me.Controls.Add(Me.Tab_C002)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "FrmM_YitSgn"
        Me.Text = "FrmM_YitSgn"
        Me.Tab_C002.ResumeLayout(False)
        Me.Tab_P020.ResumeLayout(False)
        Me.Gpb_gm0208.ResumeLayout(False)
        Me.Gpb_gm0208.PerformLayout()
        Me.Gpb_gm0207.ResumeLayout(False)
        Me.Gpb_gm0207.PerformLayout()
        Me.Gpb_gm0206.ResumeLayout(False)
        Me.Gpb_gm0206.PerformLayout()
        Me.Gpb_gm0202.ResumeLayout(False)
        Me.Gpb_gm0205.ResumeLayout(False)
        Me.Gpb_gm0205.PerformLayout()
        Me.Gpb_gm0204.ResumeLayout(False)
        Me.Gpb_gm0204.PerformLayout()
        Me.Gpb_gm0203.ResumeLayout(False)
        Me.Gpb_gm0203.PerformLayout()
        Me.Gpb_gm0201.ResumeLayout(False)
        Me.Gpb_gm0201.PerformLayout()
        Me.Gpb_gm0200.ResumeLayout(False)
        Me.Gpb_gm0200.PerformLayout()
        Me.Tab_P021.ResumeLayout(False)
        Me.Gpb_gm0209.ResumeLayout(False)
        Me.Tab_P022.ResumeLayout(False)
        Me.Gpb_gm0211.ResumeLayout(False)
        CType(Me.GridofKky, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0210.ResumeLayout(False)
        Me.Gpb_gm0210.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C002 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P020 As System.Windows.Forms.TabPage
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm0208 As System.Windows.Forms.GroupBox
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0203 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0207 As System.Windows.Forms.GroupBox
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0202 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0206 As System.Windows.Forms.GroupBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0201 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm0200 As System.Windows.Forms.TextBox
    Friend WithEvents Gpb_gm0202 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm0205 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0222 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0221 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0220 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0204 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0226 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0225 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0203 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0224 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0223 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0201 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0212 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0211 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0210 As System.Windows.Forms.RadioButton
    Friend WithEvents Gpb_gm0200 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0204 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0203 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0202 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0201 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0200 As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_Help0200 As System.Windows.Forms.Button
    Friend WithEvents Tab_P021 As System.Windows.Forms.TabPage
    Friend WithEvents Gpb_gm0209 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkLst_gm01 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Bt_Help0201 As System.Windows.Forms.Button
    Friend WithEvents Tab_P022 As System.Windows.Forms.TabPage
    Friend WithEvents Gpb_gm0211 As System.Windows.Forms.GroupBox
    Friend WithEvents GridofKky As AEC_GRID
    Friend WithEvents Gpb_gm0210 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0232 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0231 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0230 As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_Help0202 As System.Windows.Forms.Button
End Class
