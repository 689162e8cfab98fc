<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_WavSgn_TnmSgn_Dat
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
        Me.Tab_Tnm00 = New System.Windows.Forms.TabControl()
        Me.Tab_Tnp00 = New System.Windows.Forms.TabPage()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.GroupBox107 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm5000 = New System.Windows.Forms.CheckBox()
        Me.Pnl_gm5006 = New System.Windows.Forms.Panel()
        Me.Label598 = New System.Windows.Forms.Label()
        Me.Txt_gm5009 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm5001 = New System.Windows.Forms.Panel()
        Me.Lbl_Tnm0002 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm0003 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm0000 = New System.Windows.Forms.Label()
        Me.Txt_gm5001 = New System.Windows.Forms.TextBox()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Tnm5005 = New System.Windows.Forms.Label()
        Me.Opt_gm5005 = New System.Windows.Forms.RadioButton()
        Me.Lbl_Tnm5004 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm5003 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm5002 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm5001 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm5000 = New System.Windows.Forms.Label()
        Me.Opt_gm5004 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm5003 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm5002 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm5001 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm5000 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm5002 = New System.Windows.Forms.Panel()
        Me.Lbl_Tnm0004 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm0005 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Lbl_Tnm0001 = New System.Windows.Forms.Label()
        Me.Txt_gm5002 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm5004 = New System.Windows.Forms.Panel()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Txt_gm5006 = New System.Windows.Forms.TextBox()
        Me.Txt_gm5005 = New System.Windows.Forms.TextBox()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Gpb_gm5000 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm5002 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm5010 = New System.Windows.Forms.TextBox()
        Me.Opt_gm5011 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm5010 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm5000 = New System.Windows.Forms.Panel()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Txt_gm5000 = New System.Windows.Forms.TextBox()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Gpb_gm5001 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm5013 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm5012 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm5003 = New System.Windows.Forms.Panel()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Txt_gm5004 = New System.Windows.Forms.TextBox()
        Me.Txt_gm5003 = New System.Windows.Forms.TextBox()
        Me.Lbl_Tnm0006 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Pnl_gm5005 = New System.Windows.Forms.Panel()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Txt_gm5008 = New System.Windows.Forms.TextBox()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Txt_gm5007 = New System.Windows.Forms.TextBox()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Tab_Tnm00.SuspendLayout()
        Me.Tab_Tnp00.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.GroupBox107.SuspendLayout()
        Me.Pnl_gm5006.SuspendLayout()
        Me.Pnl_gm5001.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.Pnl_gm5002.SuspendLayout()
        Me.Pnl_gm5004.SuspendLayout()
        Me.Gpb_gm5000.SuspendLayout()
        Me.Gpb_gm5002.SuspendLayout()
        Me.Pnl_gm5000.SuspendLayout()
        Me.Gpb_gm5001.SuspendLayout()
        Me.Pnl_gm5003.SuspendLayout()
        Me.Pnl_gm5005.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_Tnm00
        '
        Me.Tab_Tnm00.Controls.Add(Me.Tab_Tnp00)
        Me.Tab_Tnm00.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_Tnm00.Location = New System.Drawing.Point(30, 39)
        Me.Tab_Tnm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_Tnm00.Name = "Tab_Tnm00"
        Me.Tab_Tnm00.SelectedIndex = 0
        Me.Tab_Tnm00.Size = New System.Drawing.Size(928, 270)
        Me.Tab_Tnm00.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_Tnm00.TabIndex = 2
        '
        'Tab_Tnp00
        '
        Me.Tab_Tnp00.Controls.Add(Me.Panel81)
        Me.Tab_Tnp00.Location = New System.Drawing.Point(4, 28)
        Me.Tab_Tnp00.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_Tnp00.Name = "Tab_Tnp00"
        Me.Tab_Tnp00.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_Tnp00.Size = New System.Drawing.Size(920, 238)
        Me.Tab_Tnp00.TabIndex = 0
        Me.Tab_Tnp00.Text = "XXXXXXXX"
        Me.Tab_Tnp00.UseVisualStyleBackColor = True
        '
        'Panel81
        '
        Me.Panel81.Controls.Add(Me.GroupBox107)
        Me.Panel81.Controls.Add(Me.Pnl_gm5001)
        Me.Panel81.Controls.Add(Me.GroupBox53)
        Me.Panel81.Controls.Add(Me.Pnl_gm5002)
        Me.Panel81.Controls.Add(Me.Pnl_gm5004)
        Me.Panel81.Controls.Add(Me.Gpb_gm5000)
        Me.Panel81.Controls.Add(Me.Pnl_gm5000)
        Me.Panel81.Controls.Add(Me.Gpb_gm5001)
        Me.Panel81.Controls.Add(Me.Pnl_gm5003)
        Me.Panel81.Controls.Add(Me.Pnl_gm5005)
        Me.Panel81.Location = New System.Drawing.Point(0, 4)
        Me.Panel81.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(916, 229)
        Me.Panel81.TabIndex = 35
        '
        'GroupBox107
        '
        Me.GroupBox107.Controls.Add(Me.Chk_gm5000)
        Me.GroupBox107.Controls.Add(Me.Pnl_gm5006)
        Me.GroupBox107.Location = New System.Drawing.Point(4, 176)
        Me.GroupBox107.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox107.Name = "GroupBox107"
        Me.GroupBox107.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox107.Size = New System.Drawing.Size(331, 48)
        Me.GroupBox107.TabIndex = 1
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = "中詰水位"
        '
        'Chk_gm5000
        '
        Me.Chk_gm5000.AutoSize = True
        Me.Chk_gm5000.Location = New System.Drawing.Point(20, 20)
        Me.Chk_gm5000.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm5000.Name = "Chk_gm5000"
        Me.Chk_gm5000.Size = New System.Drawing.Size(86, 19)
        Me.Chk_gm5000.TabIndex = 0
        Me.Chk_gm5000.Text = "直接入力"
        Me.Chk_gm5000.UseVisualStyleBackColor = True
        '
        'Pnl_gm5006
        '
        Me.Pnl_gm5006.Controls.Add(Me.Label598)
        Me.Pnl_gm5006.Controls.Add(Me.Txt_gm5009)
        Me.Pnl_gm5006.Location = New System.Drawing.Point(194, 14)
        Me.Pnl_gm5006.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5006.Name = "Pnl_gm5006"
        Me.Pnl_gm5006.Size = New System.Drawing.Size(126, 26)
        Me.Pnl_gm5006.TabIndex = 1
        '
        'Label598
        '
        Me.Label598.AutoSize = True
        Me.Label598.Location = New System.Drawing.Point(7, 9)
        Me.Label598.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(28, 15)
        Me.Label598.TabIndex = 28
        Me.Label598.Text = "(m)"
        '
        'Txt_gm5009
        '
        Me.Txt_gm5009.Location = New System.Drawing.Point(40, 1)
        Me.Txt_gm5009.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5009.Name = "Txt_gm5009"
        Me.Txt_gm5009.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5009.TabIndex = 0
        Me.Txt_gm5009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm5001
        '
        Me.Pnl_gm5001.Controls.Add(Me.Lbl_Tnm0002)
        Me.Pnl_gm5001.Controls.Add(Me.Lbl_Tnm0003)
        Me.Pnl_gm5001.Controls.Add(Me.Label223)
        Me.Pnl_gm5001.Controls.Add(Me.Lbl_Tnm0000)
        Me.Pnl_gm5001.Controls.Add(Me.Txt_gm5001)
        Me.Pnl_gm5001.Location = New System.Drawing.Point(338, 26)
        Me.Pnl_gm5001.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5001.Name = "Pnl_gm5001"
        Me.Pnl_gm5001.Size = New System.Drawing.Size(439, 24)
        Me.Pnl_gm5001.TabIndex = 3
        '
        'Lbl_Tnm0002
        '
        Me.Lbl_Tnm0002.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tnm0002.Location = New System.Drawing.Point(287, -4)
        Me.Lbl_Tnm0002.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0002.Name = "Lbl_Tnm0002"
        Me.Lbl_Tnm0002.Size = New System.Drawing.Size(16, 26)
        Me.Lbl_Tnm0002.TabIndex = 2
        Me.Lbl_Tnm0002.Text = "η"
        '
        'Lbl_Tnm0003
        '
        Me.Lbl_Tnm0003.AutoSize = True
        Me.Lbl_Tnm0003.Font = New System.Drawing.Font("Century Schoolbook", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tnm0003.Location = New System.Drawing.Point(301, 8)
        Me.Lbl_Tnm0003.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0003.Name = "Lbl_Tnm0003"
        Me.Lbl_Tnm0003.Size = New System.Drawing.Size(11, 15)
        Me.Lbl_Tnm0003.TabIndex = 29
        Me.Lbl_Tnm0003.Text = "f"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(325, 8)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(28, 15)
        Me.Label223.TabIndex = 27
        Me.Label223.Text = "(m)"
        '
        'Lbl_Tnm0000
        '
        Me.Lbl_Tnm0000.AutoSize = True
        Me.Lbl_Tnm0000.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_Tnm0000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0000.Name = "Lbl_Tnm0000"
        Me.Lbl_Tnm0000.Size = New System.Drawing.Size(228, 15)
        Me.Lbl_Tnm0000.TabIndex = 21
        Me.Lbl_Tnm0000.Text = "直立壁前面の静水面からの津波高さ"
        '
        'Txt_gm5001
        '
        Me.Txt_gm5001.Location = New System.Drawing.Point(356, 0)
        Me.Txt_gm5001.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5001.Name = "Txt_gm5001"
        Me.Txt_gm5001.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5001.TabIndex = 0
        Me.Txt_gm5001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.Lbl_Tnm5005)
        Me.GroupBox53.Controls.Add(Me.Opt_gm5005)
        Me.GroupBox53.Controls.Add(Me.Lbl_Tnm5004)
        Me.GroupBox53.Controls.Add(Me.Lbl_Tnm5003)
        Me.GroupBox53.Controls.Add(Me.Lbl_Tnm5002)
        Me.GroupBox53.Controls.Add(Me.Lbl_Tnm5001)
        Me.GroupBox53.Controls.Add(Me.Lbl_Tnm5000)
        Me.GroupBox53.Controls.Add(Me.Opt_gm5004)
        Me.GroupBox53.Controls.Add(Me.Opt_gm5003)
        Me.GroupBox53.Controls.Add(Me.Opt_gm5002)
        Me.GroupBox53.Controls.Add(Me.Opt_gm5001)
        Me.GroupBox53.Controls.Add(Me.Opt_gm5000)
        Me.GroupBox53.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox53.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox53.Size = New System.Drawing.Size(329, 172)
        Me.GroupBox53.TabIndex = 0
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "算定式"
        '
        'Lbl_Tnm5005
        '
        Me.Lbl_Tnm5005.AutoSize = True
        Me.Lbl_Tnm5005.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tnm5005.Location = New System.Drawing.Point(206, 144)
        Me.Lbl_Tnm5005.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm5005.Name = "Lbl_Tnm5005"
        Me.Lbl_Tnm5005.Size = New System.Drawing.Size(106, 15)
        Me.Lbl_Tnm5005.TabIndex = 13
        Me.Lbl_Tnm5005.Text = "〔越流・非越流〕"
        '
        'Opt_gm5005
        '
        Me.Opt_gm5005.AutoSize = True
        Me.Opt_gm5005.Location = New System.Drawing.Point(17, 142)
        Me.Opt_gm5005.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5005.Name = "Opt_gm5005"
        Me.Opt_gm5005.Size = New System.Drawing.Size(115, 19)
        Me.Opt_gm5005.TabIndex = 5
        Me.Opt_gm5005.TabStop = True
        Me.Opt_gm5005.Text = "水工研提案式"
        Me.Opt_gm5005.UseVisualStyleBackColor = True
        '
        'Lbl_Tnm5004
        '
        Me.Lbl_Tnm5004.AutoSize = True
        Me.Lbl_Tnm5004.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tnm5004.Location = New System.Drawing.Point(244, 120)
        Me.Lbl_Tnm5004.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm5004.Name = "Lbl_Tnm5004"
        Me.Lbl_Tnm5004.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Tnm5004.TabIndex = 11
        Me.Lbl_Tnm5004.Text = "〔非越流〕"
        '
        'Lbl_Tnm5003
        '
        Me.Lbl_Tnm5003.AutoSize = True
        Me.Lbl_Tnm5003.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tnm5003.Location = New System.Drawing.Point(259, 96)
        Me.Lbl_Tnm5003.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm5003.Name = "Lbl_Tnm5003"
        Me.Lbl_Tnm5003.Size = New System.Drawing.Size(53, 15)
        Me.Lbl_Tnm5003.TabIndex = 10
        Me.Lbl_Tnm5003.Text = "〔越流〕"
        '
        'Lbl_Tnm5002
        '
        Me.Lbl_Tnm5002.AutoSize = True
        Me.Lbl_Tnm5002.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tnm5002.Location = New System.Drawing.Point(244, 72)
        Me.Lbl_Tnm5002.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm5002.Name = "Lbl_Tnm5002"
        Me.Lbl_Tnm5002.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Tnm5002.TabIndex = 9
        Me.Lbl_Tnm5002.Text = "〔非越流〕"
        '
        'Lbl_Tnm5001
        '
        Me.Lbl_Tnm5001.AutoSize = True
        Me.Lbl_Tnm5001.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tnm5001.Location = New System.Drawing.Point(229, 48)
        Me.Lbl_Tnm5001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm5001.Name = "Lbl_Tnm5001"
        Me.Lbl_Tnm5001.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_Tnm5001.TabIndex = 8
        Me.Lbl_Tnm5001.Text = "〔波状段波〕"
        '
        'Lbl_Tnm5000
        '
        Me.Lbl_Tnm5000.AutoSize = True
        Me.Lbl_Tnm5000.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Tnm5000.Location = New System.Drawing.Point(244, 24)
        Me.Lbl_Tnm5000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm5000.Name = "Lbl_Tnm5000"
        Me.Lbl_Tnm5000.Size = New System.Drawing.Size(68, 15)
        Me.Lbl_Tnm5000.TabIndex = 7
        Me.Lbl_Tnm5000.Text = "〔非越流〕"
        '
        'Opt_gm5004
        '
        Me.Opt_gm5004.AutoSize = True
        Me.Opt_gm5004.Location = New System.Drawing.Point(17, 118)
        Me.Opt_gm5004.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5004.Name = "Opt_gm5004"
        Me.Opt_gm5004.Size = New System.Drawing.Size(164, 19)
        Me.Opt_gm5004.TabIndex = 4
        Me.Opt_gm5004.TabStop = True
        Me.Opt_gm5004.Text = "静水圧差による算定式"
        Me.Opt_gm5004.UseVisualStyleBackColor = True
        '
        'Opt_gm5003
        '
        Me.Opt_gm5003.AutoSize = True
        Me.Opt_gm5003.Location = New System.Drawing.Point(17, 94)
        Me.Opt_gm5003.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5003.Name = "Opt_gm5003"
        Me.Opt_gm5003.Size = New System.Drawing.Size(164, 19)
        Me.Opt_gm5003.TabIndex = 3
        Me.Opt_gm5003.TabStop = True
        Me.Opt_gm5003.Text = "静水圧差による算定式"
        Me.Opt_gm5003.UseVisualStyleBackColor = True
        '
        'Opt_gm5002
        '
        Me.Opt_gm5002.AutoSize = True
        Me.Opt_gm5002.Location = New System.Drawing.Point(17, 70)
        Me.Opt_gm5002.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5002.Name = "Opt_gm5002"
        Me.Opt_gm5002.Size = New System.Drawing.Size(202, 19)
        Me.Opt_gm5002.TabIndex = 2
        Me.Opt_gm5002.TabStop = True
        Me.Opt_gm5002.Text = "谷本式（消波ブロック被覆堤）"
        Me.Opt_gm5002.UseVisualStyleBackColor = True
        '
        'Opt_gm5001
        '
        Me.Opt_gm5001.AutoSize = True
        Me.Opt_gm5001.Location = New System.Drawing.Point(17, 46)
        Me.Opt_gm5001.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5001.Name = "Opt_gm5001"
        Me.Opt_gm5001.Size = New System.Drawing.Size(100, 19)
        Me.Opt_gm5001.TabIndex = 1
        Me.Opt_gm5001.TabStop = True
        Me.Opt_gm5001.Text = "修正谷本式"
        Me.Opt_gm5001.UseVisualStyleBackColor = True
        '
        'Opt_gm5000
        '
        Me.Opt_gm5000.AutoSize = True
        Me.Opt_gm5000.Location = New System.Drawing.Point(17, 22)
        Me.Opt_gm5000.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5000.Name = "Opt_gm5000"
        Me.Opt_gm5000.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm5000.TabIndex = 0
        Me.Opt_gm5000.TabStop = True
        Me.Opt_gm5000.Text = "谷本式"
        Me.Opt_gm5000.UseVisualStyleBackColor = True
        '
        'Pnl_gm5002
        '
        Me.Pnl_gm5002.Controls.Add(Me.Lbl_Tnm0004)
        Me.Pnl_gm5002.Controls.Add(Me.Lbl_Tnm0005)
        Me.Pnl_gm5002.Controls.Add(Me.Label222)
        Me.Pnl_gm5002.Controls.Add(Me.Lbl_Tnm0001)
        Me.Pnl_gm5002.Controls.Add(Me.Txt_gm5002)
        Me.Pnl_gm5002.Location = New System.Drawing.Point(338, 51)
        Me.Pnl_gm5002.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5002.Name = "Pnl_gm5002"
        Me.Pnl_gm5002.Size = New System.Drawing.Size(439, 24)
        Me.Pnl_gm5002.TabIndex = 4
        '
        'Lbl_Tnm0004
        '
        Me.Lbl_Tnm0004.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tnm0004.Location = New System.Drawing.Point(287, -4)
        Me.Lbl_Tnm0004.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0004.Name = "Lbl_Tnm0004"
        Me.Lbl_Tnm0004.Size = New System.Drawing.Size(16, 26)
        Me.Lbl_Tnm0004.TabIndex = 2
        Me.Lbl_Tnm0004.Text = "η"
        '
        'Lbl_Tnm0005
        '
        Me.Lbl_Tnm0005.AutoSize = True
        Me.Lbl_Tnm0005.Font = New System.Drawing.Font("Century Schoolbook", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tnm0005.Location = New System.Drawing.Point(301, 8)
        Me.Lbl_Tnm0005.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0005.Name = "Lbl_Tnm0005"
        Me.Lbl_Tnm0005.Size = New System.Drawing.Size(16, 15)
        Me.Lbl_Tnm0005.TabIndex = 3
        Me.Lbl_Tnm0005.Text = "B"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(325, 8)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(28, 15)
        Me.Label222.TabIndex = 28
        Me.Label222.Text = "(m)"
        '
        'Lbl_Tnm0001
        '
        Me.Lbl_Tnm0001.AutoSize = True
        Me.Lbl_Tnm0001.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_Tnm0001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0001.Name = "Lbl_Tnm0001"
        Me.Lbl_Tnm0001.Size = New System.Drawing.Size(218, 15)
        Me.Lbl_Tnm0001.TabIndex = 21
        Me.Lbl_Tnm0001.Text = "直立壁背面の静水面からの水位差"
        '
        'Txt_gm5002
        '
        Me.Txt_gm5002.Location = New System.Drawing.Point(356, 0)
        Me.Txt_gm5002.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5002.Name = "Txt_gm5002"
        Me.Txt_gm5002.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5002.TabIndex = 0
        Me.Txt_gm5002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm5004
        '
        Me.Pnl_gm5004.Controls.Add(Me.Label234)
        Me.Pnl_gm5004.Controls.Add(Me.Label235)
        Me.Pnl_gm5004.Controls.Add(Me.Label232)
        Me.Pnl_gm5004.Controls.Add(Me.Txt_gm5006)
        Me.Pnl_gm5004.Controls.Add(Me.Txt_gm5005)
        Me.Pnl_gm5004.Controls.Add(Me.Label233)
        Me.Pnl_gm5004.Controls.Add(Me.Label236)
        Me.Pnl_gm5004.Controls.Add(Me.Label237)
        Me.Pnl_gm5004.Location = New System.Drawing.Point(338, 126)
        Me.Pnl_gm5004.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5004.Name = "Pnl_gm5004"
        Me.Pnl_gm5004.Size = New System.Drawing.Size(439, 49)
        Me.Pnl_gm5004.TabIndex = 6
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("Century", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(287, 21)
        Me.Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(19, 20)
        Me.Label234.TabIndex = 2
        Me.Label234.Text = "a"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Century", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(301, 32)
        Me.Label235.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(19, 15)
        Me.Label235.TabIndex = 3
        Me.Label235.Text = "IB"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(5, 30)
        Me.Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(151, 15)
        Me.Label232.TabIndex = 21
        Me.Label232.Text = "施設－港内側での係数"
        '
        'Txt_gm5006
        '
        Me.Txt_gm5006.Location = New System.Drawing.Point(356, 25)
        Me.Txt_gm5006.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5006.Name = "Txt_gm5006"
        Me.Txt_gm5006.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5006.TabIndex = 1
        Me.Txt_gm5006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm5005
        '
        Me.Txt_gm5005.Location = New System.Drawing.Point(356, 0)
        Me.Txt_gm5005.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5005.Name = "Txt_gm5005"
        Me.Txt_gm5005.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5005.TabIndex = 0
        Me.Txt_gm5005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(5, 6)
        Me.Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(151, 15)
        Me.Label233.TabIndex = 4
        Me.Label233.Text = "施設－港外側での係数"
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("Century", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(287, -4)
        Me.Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(17, 26)
        Me.Label236.TabIndex = 0
        Me.Label236.Text = "a"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Century", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(301, 8)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(11, 15)
        Me.Label237.TabIndex = 1
        Me.Label237.Text = "I"
        '
        'Gpb_gm5000
        '
        Me.Gpb_gm5000.Controls.Add(Me.Gpb_gm5002)
        Me.Gpb_gm5000.Controls.Add(Me.Opt_gm5011)
        Me.Gpb_gm5000.Controls.Add(Me.Opt_gm5010)
        Me.Gpb_gm5000.Location = New System.Drawing.Point(780, 6)
        Me.Gpb_gm5000.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm5000.Name = "Gpb_gm5000"
        Me.Gpb_gm5000.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm5000.Size = New System.Drawing.Size(132, 71)
        Me.Gpb_gm5000.TabIndex = 8
        Me.Gpb_gm5000.TabStop = False
        Me.Gpb_gm5000.Text = "α・λの算定"
        '
        'Gpb_gm5002
        '
        Me.Gpb_gm5002.Controls.Add(Me.Txt_gm5010)
        Me.Gpb_gm5002.Location = New System.Drawing.Point(5, 70)
        Me.Gpb_gm5002.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm5002.Name = "Gpb_gm5002"
        Me.Gpb_gm5002.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm5002.Size = New System.Drawing.Size(121, 51)
        Me.Gpb_gm5002.TabIndex = 2
        Me.Gpb_gm5002.TabStop = False
        Me.Gpb_gm5002.Text = "設置水深(m)"
        '
        'Txt_gm5010
        '
        Me.Txt_gm5010.Location = New System.Drawing.Point(16, 20)
        Me.Txt_gm5010.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5010.Name = "Txt_gm5010"
        Me.Txt_gm5010.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm5010.TabIndex = 1
        Me.Txt_gm5010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm5011
        '
        Me.Opt_gm5011.AutoSize = True
        Me.Opt_gm5011.Location = New System.Drawing.Point(13, 42)
        Me.Opt_gm5011.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5011.Name = "Opt_gm5011"
        Me.Opt_gm5011.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm5011.TabIndex = 1
        Me.Opt_gm5011.TabStop = True
        Me.Opt_gm5011.Text = "自動計算"
        Me.Opt_gm5011.UseVisualStyleBackColor = True
        '
        'Opt_gm5010
        '
        Me.Opt_gm5010.AutoSize = True
        Me.Opt_gm5010.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm5010.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5010.Name = "Opt_gm5010"
        Me.Opt_gm5010.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm5010.TabIndex = 0
        Me.Opt_gm5010.TabStop = True
        Me.Opt_gm5010.Text = "直接入力"
        Me.Opt_gm5010.UseVisualStyleBackColor = True
        '
        'Pnl_gm5000
        '
        Me.Pnl_gm5000.Controls.Add(Me.Label293)
        Me.Pnl_gm5000.Controls.Add(Me.Txt_gm5000)
        Me.Pnl_gm5000.Controls.Add(Me.Label224)
        Me.Pnl_gm5000.Controls.Add(Me.Label220)
        Me.Pnl_gm5000.Controls.Add(Me.Label221)
        Me.Pnl_gm5000.Location = New System.Drawing.Point(338, 1)
        Me.Pnl_gm5000.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5000.Name = "Pnl_gm5000"
        Me.Pnl_gm5000.Size = New System.Drawing.Size(439, 24)
        Me.Pnl_gm5000.TabIndex = 2
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(325, 8)
        Me.Label293.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(28, 15)
        Me.Label293.TabIndex = 26
        Me.Label293.Text = "(m)"
        '
        'Txt_gm5000
        '
        Me.Txt_gm5000.Location = New System.Drawing.Point(356, 0)
        Me.Txt_gm5000.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5000.Name = "Txt_gm5000"
        Me.Txt_gm5000.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5000.TabIndex = 0
        Me.Txt_gm5000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(5, 6)
        Me.Label224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(221, 15)
        Me.Label224.TabIndex = 4
        Me.Label224.Text = "入射津波の静水面上の高さ (振幅)"
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(287, -4)
        Me.Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(17, 26)
        Me.Label220.TabIndex = 0
        Me.Label220.Text = "α"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Century Schoolbook", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(301, 8)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(12, 15)
        Me.Label221.TabIndex = 1
        Me.Label221.Text = "I"
        '
        'Gpb_gm5001
        '
        Me.Gpb_gm5001.Controls.Add(Me.Opt_gm5013)
        Me.Gpb_gm5001.Controls.Add(Me.Opt_gm5012)
        Me.Gpb_gm5001.Location = New System.Drawing.Point(780, 81)
        Me.Gpb_gm5001.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm5001.Name = "Gpb_gm5001"
        Me.Gpb_gm5001.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm5001.Size = New System.Drawing.Size(132, 70)
        Me.Gpb_gm5001.TabIndex = 9
        Me.Gpb_gm5001.TabStop = False
        Me.Gpb_gm5001.Text = "設計法"
        '
        'Opt_gm5013
        '
        Me.Opt_gm5013.AutoSize = True
        Me.Opt_gm5013.Location = New System.Drawing.Point(13, 42)
        Me.Opt_gm5013.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5013.Name = "Opt_gm5013"
        Me.Opt_gm5013.Size = New System.Drawing.Size(106, 19)
        Me.Opt_gm5013.TabIndex = 1
        Me.Opt_gm5013.TabStop = True
        Me.Opt_gm5013.Text = "hc/HD = 1.0"
        Me.Opt_gm5013.UseVisualStyleBackColor = True
        '
        'Opt_gm5012
        '
        Me.Opt_gm5012.AutoSize = True
        Me.Opt_gm5012.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm5012.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm5012.Name = "Opt_gm5012"
        Me.Opt_gm5012.Size = New System.Drawing.Size(106, 19)
        Me.Opt_gm5012.TabIndex = 0
        Me.Opt_gm5012.TabStop = True
        Me.Opt_gm5012.Text = "hc/HD = 0.6"
        Me.Opt_gm5012.UseVisualStyleBackColor = True
        '
        'Pnl_gm5003
        '
        Me.Pnl_gm5003.Controls.Add(Me.Label226)
        Me.Pnl_gm5003.Controls.Add(Me.Txt_gm5004)
        Me.Pnl_gm5003.Controls.Add(Me.Txt_gm5003)
        Me.Pnl_gm5003.Controls.Add(Me.Lbl_Tnm0006)
        Me.Pnl_gm5003.Controls.Add(Me.Label228)
        Me.Pnl_gm5003.Controls.Add(Me.Label229)
        Me.Pnl_gm5003.Controls.Add(Me.Label230)
        Me.Pnl_gm5003.Controls.Add(Me.Label231)
        Me.Pnl_gm5003.Location = New System.Drawing.Point(338, 76)
        Me.Pnl_gm5003.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5003.Name = "Pnl_gm5003"
        Me.Pnl_gm5003.Size = New System.Drawing.Size(439, 49)
        Me.Pnl_gm5003.TabIndex = 5
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(5, 30)
        Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(229, 15)
        Me.Label226.TabIndex = 21
        Me.Label226.Text = "直立壁－港内側の静水圧補正係数"
        '
        'Txt_gm5004
        '
        Me.Txt_gm5004.Location = New System.Drawing.Point(356, 25)
        Me.Txt_gm5004.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5004.Name = "Txt_gm5004"
        Me.Txt_gm5004.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5004.TabIndex = 1
        Me.Txt_gm5004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm5003
        '
        Me.Txt_gm5003.Location = New System.Drawing.Point(356, 0)
        Me.Txt_gm5003.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5003.Name = "Txt_gm5003"
        Me.Txt_gm5003.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5003.TabIndex = 0
        Me.Txt_gm5003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_Tnm0006
        '
        Me.Lbl_Tnm0006.AutoSize = True
        Me.Lbl_Tnm0006.Location = New System.Drawing.Point(5, 6)
        Me.Lbl_Tnm0006.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tnm0006.Name = "Lbl_Tnm0006"
        Me.Lbl_Tnm0006.Size = New System.Drawing.Size(229, 15)
        Me.Lbl_Tnm0006.TabIndex = 4
        Me.Lbl_Tnm0006.Text = "直立壁－港外側の静水圧補正係数"
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(287, 21)
        Me.Label228.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(16, 26)
        Me.Label228.TabIndex = 2
        Me.Label228.Text = "α"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Century Schoolbook", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(301, 32)
        Me.Label229.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(12, 15)
        Me.Label229.TabIndex = 3
        Me.Label229.Text = "r"
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(287, -4)
        Me.Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(17, 26)
        Me.Label230.TabIndex = 0
        Me.Label230.Text = "α"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Century Schoolbook", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(301, 8)
        Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(11, 15)
        Me.Label231.TabIndex = 1
        Me.Label231.Text = "f"
        '
        'Pnl_gm5005
        '
        Me.Pnl_gm5005.Controls.Add(Me.Label244)
        Me.Pnl_gm5005.Controls.Add(Me.Txt_gm5008)
        Me.Pnl_gm5005.Controls.Add(Me.Label245)
        Me.Pnl_gm5005.Controls.Add(Me.Label238)
        Me.Pnl_gm5005.Controls.Add(Me.Txt_gm5007)
        Me.Pnl_gm5005.Controls.Add(Me.Label240)
        Me.Pnl_gm5005.Location = New System.Drawing.Point(338, 176)
        Me.Pnl_gm5005.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm5005.Name = "Pnl_gm5005"
        Me.Pnl_gm5005.Size = New System.Drawing.Size(439, 49)
        Me.Pnl_gm5005.TabIndex = 7
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(5, 26)
        Me.Label244.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(161, 15)
        Me.Label244.TabIndex = 24
        Me.Label244.Text = "消波工による波圧低減率"
        '
        'Txt_gm5008
        '
        Me.Txt_gm5008.Location = New System.Drawing.Point(356, 25)
        Me.Txt_gm5008.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5008.Name = "Txt_gm5008"
        Me.Txt_gm5008.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5008.TabIndex = 1
        Me.Txt_gm5008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(287, 21)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(16, 26)
        Me.Label245.TabIndex = 22
        Me.Label245.Text = "λ"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(5, 4)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(175, 15)
        Me.Label238.TabIndex = 21
        Me.Label238.Text = "静水面の波圧に関する係数"
        '
        'Txt_gm5007
        '
        Me.Txt_gm5007.Location = New System.Drawing.Point(356, 0)
        Me.Txt_gm5007.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm5007.Name = "Txt_gm5007"
        Me.Txt_gm5007.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm5007.TabIndex = 0
        Me.Txt_gm5007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("Century Schoolbook", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(287, -4)
        Me.Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(16, 26)
        Me.Label240.TabIndex = 2
        Me.Label240.Text = "α"
        '
        'FrmM_WavSgn_TnmSgn_Dat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 870)
        Me.Controls.Add(Me.Tab_Tnm00)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_WavSgn_TnmSgn_Dat"
        Me.Text = "FrmM_TnmDat"
        Me.Tab_Tnm00.ResumeLayout(False)
        Me.Tab_Tnp00.ResumeLayout(False)
        Me.Panel81.ResumeLayout(False)
        Me.GroupBox107.ResumeLayout(False)
        Me.GroupBox107.PerformLayout()
        Me.Pnl_gm5006.ResumeLayout(False)
        Me.Pnl_gm5006.PerformLayout()
        Me.Pnl_gm5001.ResumeLayout(False)
        Me.Pnl_gm5001.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.Pnl_gm5002.ResumeLayout(False)
        Me.Pnl_gm5002.PerformLayout()
        Me.Pnl_gm5004.ResumeLayout(False)
        Me.Pnl_gm5004.PerformLayout()
        Me.Gpb_gm5000.ResumeLayout(False)
        Me.Gpb_gm5000.PerformLayout()
        Me.Gpb_gm5002.ResumeLayout(False)
        Me.Gpb_gm5002.PerformLayout()
        Me.Pnl_gm5000.ResumeLayout(False)
        Me.Pnl_gm5000.PerformLayout()
        Me.Gpb_gm5001.ResumeLayout(False)
        Me.Gpb_gm5001.PerformLayout()
        Me.Pnl_gm5003.ResumeLayout(False)
        Me.Pnl_gm5003.PerformLayout()
        Me.Pnl_gm5005.ResumeLayout(False)
        Me.Pnl_gm5005.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tab_Tnm00 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Tnp00 As System.Windows.Forms.TabPage
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox107 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_gm5000 As System.Windows.Forms.CheckBox
    Friend WithEvents Pnl_gm5006 As System.Windows.Forms.Panel
    Friend WithEvents Label598 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5009 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm5001 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Tnm0002 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm0003 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm0000 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5001 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_Tnm5005 As System.Windows.Forms.Label
    Friend WithEvents Opt_gm5005 As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl_Tnm5004 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm5003 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm5002 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm5001 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm5000 As System.Windows.Forms.Label
    Friend WithEvents Opt_gm5004 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm5003 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm5002 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm5001 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm5000 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm5002 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Tnm0004 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm0005 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Tnm0001 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5002 As System.Windows.Forms.TextBox
    Friend WithEvents Pnl_gm5004 As System.Windows.Forms.Panel
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5006 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm5005 As System.Windows.Forms.TextBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm5000 As System.Windows.Forms.GroupBox
    Friend WithEvents Gpb_gm5002 As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_gm5010 As System.Windows.Forms.TextBox
    Friend WithEvents Opt_gm5011 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm5010 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm5000 As System.Windows.Forms.Panel
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5000 As System.Windows.Forms.TextBox
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Gpb_gm5001 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm5013 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm5012 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm5003 As System.Windows.Forms.Panel
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5004 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_gm5003 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Tnm0006 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm5005 As System.Windows.Forms.Panel
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5008 As System.Windows.Forms.TextBox
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm5007 As System.Windows.Forms.TextBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
End Class
