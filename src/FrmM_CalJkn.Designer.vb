Partial Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmM_CalJkn))
        Me.Tab_C008 = New System.Windows.Forms.TabControl()
        Me.Tab_P080 = New System.Windows.Forms.TabPage()
        Me.Pic_gm0802 = New System.Windows.Forms.Panel()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Label707 = New System.Windows.Forms.Label()
        Me.Label624 = New System.Windows.Forms.Label()
        Me.Txt_gm0807 = New System.Windows.Forms.TextBox()
        Me.Cmb_gm0801 = New System.Windows.Forms.ComboBox()
        Me.Label627 = New System.Windows.Forms.Label()
        Me.Label706 = New System.Windows.Forms.Label()
        Me.Pic_gm0803 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Label416 = New System.Windows.Forms.Label()
        Me.Label415 = New System.Windows.Forms.Label()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.Label437 = New System.Windows.Forms.Label()
        Me.GridofCalJoken = New BRARENIX.AEC_GRID()
        Me.Gpb_gm0802 = New System.Windows.Forms.GroupBox()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0806 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0805 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0814 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0803 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Gpb_gm0800 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0810 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0803 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0815 = New System.Windows.Forms.GroupBox()
        Me.Label625 = New System.Windows.Forms.Label()
        Me.Label626 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt_gm0802 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Txt_gm0801 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0800 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0804 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0802 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0801 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0800 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0804 = New System.Windows.Forms.GroupBox()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0821 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0820 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0816 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0818 = New System.Windows.Forms.GroupBox()
        Me.Label678 = New System.Windows.Forms.Label()
        Me.Label687 = New System.Windows.Forms.Label()
        Me.Txt_gm0804 = New System.Windows.Forms.TextBox()
        Me.Label688 = New System.Windows.Forms.Label()
        Me.Label689 = New System.Windows.Forms.Label()
        Me.Label690 = New System.Windows.Forms.Label()
        Me.Txt_gm0806 = New System.Windows.Forms.TextBox()
        Me.Label691 = New System.Windows.Forms.Label()
        Me.Txt_gm0805 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0823 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0822 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0824 = New System.Windows.Forms.RadioButton()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0813 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0812 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0803 = New System.Windows.Forms.GroupBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Label589 = New System.Windows.Forms.Label()
        Me.Label590 = New System.Windows.Forms.Label()
        Me.Label632 = New System.Windows.Forms.Label()
        Me.Label633 = New System.Windows.Forms.Label()
        Me.Label634 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label635 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0811 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0810 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0800 = New System.Windows.Forms.Button()
        Me.Tab_P040 = New System.Windows.Forms.TabPage()
        Me.GroupBox62 = New System.Windows.Forms.GroupBox()
        Me.Label814 = New System.Windows.Forms.Label()
        Me.Label813 = New System.Windows.Forms.Label()
        Me.Label811 = New System.Windows.Forms.Label()
        Me.Txt_gm0827 = New System.Windows.Forms.TextBox()
        Me.Label812 = New System.Windows.Forms.Label()
        Me.Bt_Help0801 = New System.Windows.Forms.Button()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Label735 = New System.Windows.Forms.Label()
        Me.Txt_gm0820 = New System.Windows.Forms.TextBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.GroupBox68 = New System.Windows.Forms.GroupBox()
        Me.Label746 = New System.Windows.Forms.Label()
        Me.Txt_gm0822 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0821 = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0400 = New System.Windows.Forms.GroupBox()
        Me.Panel188 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0851 = New System.Windows.Forms.Panel()
        Me.Label832 = New System.Windows.Forms.Label()
        Me.Label827 = New System.Windows.Forms.Label()
        Me.Label826 = New System.Windows.Forms.Label()
        Me.Label828 = New System.Windows.Forms.Label()
        Me.Pnl_gm0850 = New System.Windows.Forms.Panel()
        Me.Label829 = New System.Windows.Forms.Label()
        Me.Label830 = New System.Windows.Forms.Label()
        Me.Label831 = New System.Windows.Forms.Label()
        Me.Opt_gm0832 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0831 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0830 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0854 = New System.Windows.Forms.GroupBox()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0862 = New System.Windows.Forms.Panel()
        Me.Label833 = New System.Windows.Forms.Label()
        Me.Panel106 = New System.Windows.Forms.Panel()
        Me.Label834 = New System.Windows.Forms.Label()
        Me.Panel107 = New System.Windows.Forms.Panel()
        Me.Label835 = New System.Windows.Forms.Label()
        Me.Label836 = New System.Windows.Forms.Label()
        Me.Label838 = New System.Windows.Forms.Label()
        Me.Label839 = New System.Windows.Forms.Label()
        Me.Label840 = New System.Windows.Forms.Label()
        Me.Label841 = New System.Windows.Forms.Label()
        Me.Label842 = New System.Windows.Forms.Label()
        Me.Pnl_gm0861 = New System.Windows.Forms.Panel()
        Me.Label853 = New System.Windows.Forms.Label()
        Me.Label843 = New System.Windows.Forms.Label()
        Me.Label844 = New System.Windows.Forms.Label()
        Me.Label845 = New System.Windows.Forms.Label()
        Me.Pnl_gm0860 = New System.Windows.Forms.Panel()
        Me.Panel190 = New System.Windows.Forms.Panel()
        Me.Panel194 = New System.Windows.Forms.Panel()
        Me.Label846 = New System.Windows.Forms.Label()
        Me.Label847 = New System.Windows.Forms.Label()
        Me.Label848 = New System.Windows.Forms.Label()
        Me.Label849 = New System.Windows.Forms.Label()
        Me.Label850 = New System.Windows.Forms.Label()
        Me.Label851 = New System.Windows.Forms.Label()
        Me.Label852 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Cmb_gm0800 = New System.Windows.Forms.ComboBox()
        Me.Opt_gm0835 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0834 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0833 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0826 = New System.Windows.Forms.TextBox()
        Me.Label622 = New System.Windows.Forms.Label()
        Me.Txt_gm0825 = New System.Windows.Forms.TextBox()
        Me.Label623 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0824 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Txt_gm0823 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label709 = New System.Windows.Forms.Label()
        Me.Label710 = New System.Windows.Forms.Label()
        Me.Label711 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Txt_gm0830 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0829 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0828 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Tab_P081 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0802 = New System.Windows.Forms.Button()
        Me.Gpb_gm0853 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0855 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0863 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0861 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0862 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0860 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0856 = New System.Windows.Forms.GroupBox()
        Me.Chk_gm0861 = New System.Windows.Forms.CheckBox()
        Me.Chk_gm0860 = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0004 = New System.Windows.Forms.Panel()
        Me.Opt_gm0869 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0866 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0868 = New System.Windows.Forms.RadioButton()
        Me.Txt_gm0841 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0867 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0850 = New System.Windows.Forms.GroupBox()
        Me.Gpb_gm0852 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0853 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0852 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0851 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0851 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0850 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Txt_gm0840 = New System.Windows.Forms.TextBox()
        Me.Pic_gm0800 = New System.Windows.Forms.PictureBox()
        Me.Tab_P082 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0803 = New System.Windows.Forms.Button()
        Me.GroupBox83 = New System.Windows.Forms.GroupBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Opt_gm0880 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0881 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0880 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Lbl_gm0882 = New System.Windows.Forms.Label()
        Me.Pnl_gm0881 = New System.Windows.Forms.Panel()
        Me.Btn_gm0802 = New System.Windows.Forms.Button()
        Me.Btn_gm0803 = New System.Windows.Forms.Button()
        Me.Pnl_gm0882 = New System.Windows.Forms.Panel()
        Me.Btn_gm0800 = New System.Windows.Forms.Button()
        Me.Btn_gm0801 = New System.Windows.Forms.Button()
        Me.Lbl_gm0881 = New System.Windows.Forms.Label()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Opt_gm0882 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0883 = New System.Windows.Forms.RadioButton()
        Me.Label583 = New System.Windows.Forms.Label()
        Me.Label581 = New System.Windows.Forms.Label()
        Me.Lbl_gm0801 = New System.Windows.Forms.Label()
        Me.Label578 = New System.Windows.Forms.Label()
        Me.Txt_gm0855 = New System.Windows.Forms.TextBox()
        Me.Label585 = New System.Windows.Forms.Label()
        Me.Txt_gm0854 = New System.Windows.Forms.TextBox()
        Me.Lbl_gm0800 = New System.Windows.Forms.Label()
        Me.Label588 = New System.Windows.Forms.Label()
        Me.Label587 = New System.Windows.Forms.Label()
        Me.Txt_gm0853 = New System.Windows.Forms.TextBox()
        Me.Label584 = New System.Windows.Forms.Label()
        Me.Txt_gm0852 = New System.Windows.Forms.TextBox()
        Me.Gpb_gm0881 = New System.Windows.Forms.GroupBox()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Txt_gm0858 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0857 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0856 = New System.Windows.Forms.TextBox()
        Me.Pnl_gm0880 = New System.Windows.Forms.Panel()
        Me.Txt_gm0850 = New System.Windows.Forms.TextBox()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Txt_gm0851 = New System.Windows.Forms.TextBox()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label576 = New System.Windows.Forms.Label()
        Me.Pic_gm0801 = New System.Windows.Forms.PictureBox()
        Me.Tab_P083 = New System.Windows.Forms.TabPage()
        Me.Bt_Help0804 = New System.Windows.Forms.Button()
        Me.Gpb_gm0718 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0815 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0814 = New System.Windows.Forms.RadioButton()
        Me.Lbl_gm0001 = New System.Windows.Forms.Label()
        Me.GroupBox50 = New System.Windows.Forms.GroupBox()
        Me.Panel191 = New System.Windows.Forms.Panel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Chk_gm0800 = New System.Windows.Forms.CheckBox()
        Me.Txt_gm0808 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Txt_gm0809 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Pnl_gm0802 = New System.Windows.Forms.Panel()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.Label686 = New System.Windows.Forms.Label()
        Me.Gpb_gm0817 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0827 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0826 = New System.Windows.Forms.RadioButton()
        Me.Gpb_gm0819 = New System.Windows.Forms.GroupBox()
        Me.Label636 = New System.Windows.Forms.Label()
        Me.Label637 = New System.Windows.Forms.Label()
        Me.Label638 = New System.Windows.Forms.Label()
        Me.Label639 = New System.Windows.Forms.Label()
        Me.Label640 = New System.Windows.Forms.Label()
        Me.Txt_gm0812 = New System.Windows.Forms.TextBox()
        Me.Label641 = New System.Windows.Forms.Label()
        Me.Txt_gm0811 = New System.Windows.Forms.TextBox()
        Me.Txt_gm0810 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0825 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0864 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0865 = New System.Windows.Forms.RadioButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Tab_C008.SuspendLayout()
        Me.Tab_P080.SuspendLayout()
        Me.Pic_gm0802.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.Pic_gm0803.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel70.SuspendLayout()
        CType(Me.GridofCalJoken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gpb_gm0802.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.Gpb_gm0814.SuspendLayout()
        Me.Gpb_gm0800.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Gpb_gm0810.SuspendLayout()
        Me.Gpb_gm0815.SuspendLayout()
        Me.Gpb_gm0804.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.Gpb_gm0816.SuspendLayout()
        Me.Gpb_gm0818.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.Gpb_gm0803.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.Tab_P040.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.Gpb_gm0400.SuspendLayout()
        Me.Panel188.SuspendLayout()
        Me.Pnl_gm0851.SuspendLayout()
        Me.Pnl_gm0850.SuspendLayout()
        Me.Gpb_gm0854.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Pnl_gm0862.SuspendLayout()
        Me.Pnl_gm0861.SuspendLayout()
        Me.Pnl_gm0860.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Tab_P081.SuspendLayout()
        Me.Gpb_gm0853.SuspendLayout()
        Me.Gpb_gm0855.SuspendLayout()
        Me.Gpb_gm0856.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Pnl_gm0004.SuspendLayout()
        Me.Gpb_gm0850.SuspendLayout()
        Me.Gpb_gm0852.SuspendLayout()
        Me.Gpb_gm0851.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Pic_gm0800, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P082.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Gpb_gm0880.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.Pnl_gm0881.SuspendLayout()
        Me.Pnl_gm0882.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Gpb_gm0881.SuspendLayout()
        Me.Pnl_gm0880.SuspendLayout()
        Me.Panel50.SuspendLayout()
        CType(Me.Pic_gm0801, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_P083.SuspendLayout()
        Me.Gpb_gm0718.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.Panel191.SuspendLayout()
        Me.Pnl_gm0802.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.Gpb_gm0817.SuspendLayout()
        Me.Gpb_gm0819.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C008
        '
        Me.Tab_C008.Controls.Add(Me.Tab_P080)
        Me.Tab_C008.Controls.Add(Me.Tab_P040)
        Me.Tab_C008.Controls.Add(Me.Tab_P081)
        Me.Tab_C008.Controls.Add(Me.Tab_P082)
        Me.Tab_C008.Controls.Add(Me.Tab_P083)
        Me.Tab_C008.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C008.Location = New System.Drawing.Point(30, 48)
        Me.Tab_C008.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C008.Name = "Tab_C008"
        Me.Tab_C008.SelectedIndex = 0
        Me.Tab_C008.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C008.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C008.TabIndex = 33
        '
        'Tab_P080
        '
        Me.Tab_P080.Controls.Add(Me.Pic_gm0802)
        Me.Tab_P080.Controls.Add(Me.Pic_gm0803)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0802)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0800)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0804)
        Me.Tab_P080.Controls.Add(Me.GroupBox42)
        Me.Tab_P080.Controls.Add(Me.Gpb_gm0803)
        Me.Tab_P080.Controls.Add(Me.Bt_Help0800)
        Me.Tab_P080.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P080.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P080.Name = "Tab_P080"
        Me.Tab_P080.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P080.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P080.TabIndex = 0
        Me.Tab_P080.Text = "計算条件"
        Me.Tab_P080.UseVisualStyleBackColor = True
        '
        'Pic_gm0802
        '
        Me.Pic_gm0802.Controls.Add(Me.GroupBox34)
        Me.Pic_gm0802.Controls.Add(Me.Label706)
        Me.Pic_gm0802.Location = New System.Drawing.Point(270, 301)
        Me.Pic_gm0802.Name = "Pic_gm0802"
        Me.Pic_gm0802.Size = New System.Drawing.Size(329, 83)
        Me.Pic_gm0802.TabIndex = 37
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label707)
        Me.GroupBox34.Controls.Add(Me.Label624)
        Me.GroupBox34.Controls.Add(Me.Txt_gm0807)
        Me.GroupBox34.Controls.Add(Me.Cmb_gm0801)
        Me.GroupBox34.Controls.Add(Me.Label627)
        Me.GroupBox34.Location = New System.Drawing.Point(2, 3)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox34.Size = New System.Drawing.Size(322, 56)
        Me.GroupBox34.TabIndex = 5
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "大堀らの方法"
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.ForeColor = System.Drawing.Color.Red
        Me.Label707.Location = New System.Drawing.Point(291, 26)
        Me.Label707.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(22, 15)
        Me.Label707.TabIndex = 37
        Me.Label707.Text = "※"
        '
        'Label624
        '
        Me.Label624.AutoSize = True
        Me.Label624.Location = New System.Drawing.Point(9, 86)
        Me.Label624.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(140, 15)
        Me.Label624.TabIndex = 32
        Me.Label624.Text = "せん断ひずみ　下限値"
        Me.Label624.Visible = False
        '
        'Txt_gm0807
        '
        Me.Txt_gm0807.Location = New System.Drawing.Point(215, 22)
        Me.Txt_gm0807.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0807.Name = "Txt_gm0807"
        Me.Txt_gm0807.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0807.TabIndex = 0
        Me.Txt_gm0807.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cmb_gm0801
        '
        Me.Cmb_gm0801.FormattingEnabled = True
        Me.Cmb_gm0801.Location = New System.Drawing.Point(233, 81)
        Me.Cmb_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0801.Name = "Cmb_gm0801"
        Me.Cmb_gm0801.Size = New System.Drawing.Size(81, 23)
        Me.Cmb_gm0801.TabIndex = 1
        Me.Cmb_gm0801.Text = "1.0e-04"
        Me.Cmb_gm0801.Visible = False
        '
        'Label627
        '
        Me.Label627.AutoSize = True
        Me.Label627.Location = New System.Drawing.Point(24, 19)
        Me.Label627.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(139, 30)
        Me.Label627.TabIndex = 30
        Me.Label627.Text = "中詰土せん断" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "弾性係数の補正係数"
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.ForeColor = System.Drawing.Color.Red
        Me.Label706.Location = New System.Drawing.Point(3, 62)
        Me.Label706.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(279, 15)
        Me.Label706.TabIndex = 28
        Me.Label706.Text = "※．「0.0」を設定した場合、0.3が設定されます"
        '
        'Pic_gm0803
        '
        Me.Pic_gm0803.Controls.Add(Me.Panel71)
        Me.Pic_gm0803.Controls.Add(Me.Panel69)
        Me.Pic_gm0803.Controls.Add(Me.Panel70)
        Me.Pic_gm0803.Controls.Add(Me.Label437)
        Me.Pic_gm0803.Controls.Add(Me.GridofCalJoken)
        Me.Pic_gm0803.Location = New System.Drawing.Point(10, 197)
        Me.Pic_gm0803.Name = "Pic_gm0803"
        Me.Pic_gm0803.Size = New System.Drawing.Size(256, 234)
        Me.Pic_gm0803.TabIndex = 36
        '
        'Panel71
        '
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Location = New System.Drawing.Point(11, 5)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(150, 91)
        Me.Panel71.TabIndex = 35
        '
        'Panel69
        '
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.Label416)
        Me.Panel69.Controls.Add(Me.Label415)
        Me.Panel69.Location = New System.Drawing.Point(160, 5)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(42, 91)
        Me.Panel69.TabIndex = 33
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.ForeColor = System.Drawing.Color.Red
        Me.Label416.Location = New System.Drawing.Point(11, 70)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(22, 15)
        Me.Label416.TabIndex = 38
        Me.Label416.Text = "※"
        '
        'Label415
        '
        Me.Label415.Location = New System.Drawing.Point(9, 2)
        Me.Label415.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(22, 71)
        Me.Label415.TabIndex = 32
        Me.Label415.Text = "矢板応力"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel70
        '
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Controls.Add(Me.Label414)
        Me.Panel70.Location = New System.Drawing.Point(201, 5)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(42, 91)
        Me.Panel70.TabIndex = 34
        '
        'Label414
        '
        Me.Label414.Location = New System.Drawing.Point(11, 3)
        Me.Label414.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(19, 50)
        Me.Label414.TabIndex = 31
        Me.Label414.Text = "タイ材"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.ForeColor = System.Drawing.Color.Red
        Me.Label437.Location = New System.Drawing.Point(2, 162)
        Me.Label437.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(251, 60)
        Me.Label437.TabIndex = 37
        Me.Label437.Text = "※．「ラーメン式構造物としての設計法」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　選択して、計算時に抵抗モーメントが" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　負の場合に、選択した手法で計算を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　行います"
        '
        'GridofCalJoken
        '
        Me.GridofCalJoken.AEC_Cell_Col_Flg = True
        Me.GridofCalJoken.AEC_Cell_EditFlg = True
        Me.GridofCalJoken.AEC_Cell_MAX_Value = 0
        Me.GridofCalJoken.AEC_Cell_MIN_Value = 0
        Me.GridofCalJoken.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofCalJoken.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofCalJoken.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofCalJoken.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofCalJoken.AEC_EnterFlg = False
        Me.GridofCalJoken.AEC_GridName = ""
        Me.GridofCalJoken.AEC_Gyo_CFlg = False
        Me.GridofCalJoken.AEC_Gyo_Nmax = 0
        Me.GridofCalJoken.AEC_HelpMsgCtl = Nothing
        Me.GridofCalJoken.AEC_HelpMsgFlag = False
        Me.GridofCalJoken.Aec_Img_Click_Flg = True
        Me.GridofCalJoken.AEC_Img_Enb_Change = 0
        Me.GridofCalJoken.AEC_KeyCmdDelFlg = False
        Me.GridofCalJoken.AEC_LeaveEv_Flg = 0
        Me.GridofCalJoken.AEC_LineMenuFlag = False
        Me.GridofCalJoken.AEC_LineNoFlag = False
        Me.GridofCalJoken.AEC_ReadOnly_Flg = False
        Me.GridofCalJoken.AEC_RowCount = 0
        Me.GridofCalJoken.AEC_SelectCellColor_Flg = False
        Me.GridofCalJoken.AEC_Txt_Enb_Change = 0
        Me.GridofCalJoken.AllowUserToAddRows = False
        Me.GridofCalJoken.AllowUserToDeleteRows = False
        Me.GridofCalJoken.AllowUserToResizeColumns = False
        Me.GridofCalJoken.AllowUserToResizeRows = False
        Me.GridofCalJoken.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCalJoken.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.GridofCalJoken.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofCalJoken.DefaultCellStyle = DataGridViewCellStyle22
        Me.GridofCalJoken.Location = New System.Drawing.Point(11, 95)
        Me.GridofCalJoken.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofCalJoken.Name = "GridofCalJoken"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofCalJoken.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.GridofCalJoken.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofCalJoken.RowTemplate.Height = 18
        Me.GridofCalJoken.ShowCellToolTips = False
        Me.GridofCalJoken.Size = New System.Drawing.Size(232, 64)
        Me.GridofCalJoken.TabIndex = 0
        '
        'Gpb_gm0802
        '
        Me.Gpb_gm0802.Controls.Add(Me.GroupBox48)
        Me.Gpb_gm0802.Controls.Add(Me.Gpb_gm0814)
        Me.Gpb_gm0802.Location = New System.Drawing.Point(601, 298)
        Me.Gpb_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0802.Name = "Gpb_gm0802"
        Me.Gpb_gm0802.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0802.Size = New System.Drawing.Size(322, 155)
        Me.Gpb_gm0802.TabIndex = 3
        Me.Gpb_gm0802.TabStop = False
        Me.Gpb_gm0802.Text = "ロウの方法"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.Opt_gm0806)
        Me.GroupBox48.Controls.Add(Me.Opt_gm0805)
        Me.GroupBox48.Location = New System.Drawing.Point(7, 75)
        Me.GroupBox48.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox48.Size = New System.Drawing.Size(307, 74)
        Me.GroupBox48.TabIndex = 1
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Mmax , タイ材取付点反力修正用断面性能"
        '
        'Opt_gm0806
        '
        Me.Opt_gm0806.AutoSize = True
        Me.Opt_gm0806.Location = New System.Drawing.Point(15, 44)
        Me.Opt_gm0806.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0806.Name = "Opt_gm0806"
        Me.Opt_gm0806.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0806.TabIndex = 1
        Me.Opt_gm0806.TabStop = True
        Me.Opt_gm0806.Text = "腐食後"
        Me.Opt_gm0806.UseVisualStyleBackColor = True
        '
        'Opt_gm0805
        '
        Me.Opt_gm0805.AutoSize = True
        Me.Opt_gm0805.Location = New System.Drawing.Point(15, 19)
        Me.Opt_gm0805.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0805.Name = "Opt_gm0805"
        Me.Opt_gm0805.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0805.TabIndex = 0
        Me.Opt_gm0805.TabStop = True
        Me.Opt_gm0805.Text = "腐食前"
        Me.Opt_gm0805.UseVisualStyleBackColor = True
        '
        'Gpb_gm0814
        '
        Me.Gpb_gm0814.Controls.Add(Me.Txt_gm0803)
        Me.Gpb_gm0814.Controls.Add(Me.Label98)
        Me.Gpb_gm0814.Location = New System.Drawing.Point(7, 21)
        Me.Gpb_gm0814.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0814.Name = "Gpb_gm0814"
        Me.Gpb_gm0814.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0814.Size = New System.Drawing.Size(307, 48)
        Me.Gpb_gm0814.TabIndex = 0
        Me.Gpb_gm0814.TabStop = False
        Me.Gpb_gm0814.Text = "地盤反力係数"
        '
        'Txt_gm0803
        '
        Me.Txt_gm0803.Location = New System.Drawing.Point(206, 18)
        Me.Txt_gm0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0803.Name = "Txt_gm0803"
        Me.Txt_gm0803.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0803.TabIndex = 0
        Me.Txt_gm0803.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(100, 25)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(61, 15)
        Me.Label98.TabIndex = 29
        Me.Label98.Text = "(MN/m³)"
        '
        'Gpb_gm0800
        '
        Me.Gpb_gm0800.Controls.Add(Me.GroupBox7)
        Me.Gpb_gm0800.Location = New System.Drawing.Point(272, 30)
        Me.Gpb_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0800.Name = "Gpb_gm0800"
        Me.Gpb_gm0800.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0800.Size = New System.Drawing.Size(322, 266)
        Me.Gpb_gm0800.TabIndex = 3
        Me.Gpb_gm0800.TabStop = False
        Me.Gpb_gm0800.Text = "仮想ばり法"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Gpb_gm0810)
        Me.GroupBox7.Controls.Add(Me.Opt_gm0801)
        Me.GroupBox7.Controls.Add(Me.Opt_gm0800)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 18)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(307, 244)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "モーメントの計算範囲"
        '
        'Gpb_gm0810
        '
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0803)
        Me.Gpb_gm0810.Controls.Add(Me.Gpb_gm0815)
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0804)
        Me.Gpb_gm0810.Controls.Add(Me.Opt_gm0802)
        Me.Gpb_gm0810.Location = New System.Drawing.Point(7, 69)
        Me.Gpb_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0810.Name = "Gpb_gm0810"
        Me.Gpb_gm0810.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0810.Size = New System.Drawing.Size(293, 170)
        Me.Gpb_gm0810.TabIndex = 2
        Me.Gpb_gm0810.TabStop = False
        Me.Gpb_gm0810.Text = "仮想海底面"
        '
        'Opt_gm0803
        '
        Me.Opt_gm0803.AutoSize = True
        Me.Opt_gm0803.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0803.Name = "Opt_gm0803"
        Me.Opt_gm0803.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0803.TabIndex = 2
        Me.Opt_gm0803.TabStop = True
        Me.Opt_gm0803.Text = "任意指定"
        Me.Opt_gm0803.UseVisualStyleBackColor = True
        '
        'Gpb_gm0815
        '
        Me.Gpb_gm0815.Controls.Add(Me.Label625)
        Me.Gpb_gm0815.Controls.Add(Me.Label626)
        Me.Gpb_gm0815.Controls.Add(Me.Label91)
        Me.Gpb_gm0815.Controls.Add(Me.Label76)
        Me.Gpb_gm0815.Controls.Add(Me.Label10)
        Me.Gpb_gm0815.Controls.Add(Me.Txt_gm0802)
        Me.Gpb_gm0815.Controls.Add(Me.Label92)
        Me.Gpb_gm0815.Controls.Add(Me.Txt_gm0801)
        Me.Gpb_gm0815.Controls.Add(Me.Txt_gm0800)
        Me.Gpb_gm0815.Location = New System.Drawing.Point(7, 66)
        Me.Gpb_gm0815.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0815.Name = "Gpb_gm0815"
        Me.Gpb_gm0815.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0815.Size = New System.Drawing.Size(279, 99)
        Me.Gpb_gm0815.TabIndex = 2
        Me.Gpb_gm0815.TabStop = False
        '
        'Label625
        '
        Me.Label625.AutoSize = True
        Me.Label625.Location = New System.Drawing.Point(120, 76)
        Me.Label625.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(28, 15)
        Me.Label625.TabIndex = 38
        Me.Label625.Text = "(m)"
        '
        'Label626
        '
        Me.Label626.AutoSize = True
        Me.Label626.Location = New System.Drawing.Point(16, 71)
        Me.Label626.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(82, 15)
        Me.Label626.TabIndex = 37
        Me.Label626.Text = "津波作用時"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(120, 50)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(28, 15)
        Me.Label91.TabIndex = 35
        Me.Label91.Text = "(m)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(120, 24)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(28, 15)
        Me.Label76.TabIndex = 34
        Me.Label76.Text = "(m)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 45)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 15)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "地震時"
        '
        'Txt_gm0802
        '
        Me.Txt_gm0802.Location = New System.Drawing.Point(193, 69)
        Me.Txt_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0802.Name = "Txt_gm0802"
        Me.Txt_gm0802.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0802.TabIndex = 2
        Me.Txt_gm0802.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(16, 20)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(37, 15)
        Me.Label92.TabIndex = 30
        Me.Label92.Text = "常時"
        '
        'Txt_gm0801
        '
        Me.Txt_gm0801.Location = New System.Drawing.Point(193, 42)
        Me.Txt_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0801.Name = "Txt_gm0801"
        Me.Txt_gm0801.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0801.TabIndex = 1
        Me.Txt_gm0801.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0800
        '
        Me.Txt_gm0800.Location = New System.Drawing.Point(193, 16)
        Me.Txt_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0800.Name = "Txt_gm0800"
        Me.Txt_gm0800.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0800.TabIndex = 0
        Me.Txt_gm0800.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0804
        '
        Me.Opt_gm0804.AutoSize = True
        Me.Opt_gm0804.Location = New System.Drawing.Point(110, 44)
        Me.Opt_gm0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0804.Name = "Opt_gm0804"
        Me.Opt_gm0804.Size = New System.Drawing.Size(175, 19)
        Me.Opt_gm0804.TabIndex = 1
        Me.Opt_gm0804.TabStop = True
        Me.Opt_gm0804.Text = "設計海底面高 - 1.5/β"
        Me.Opt_gm0804.UseVisualStyleBackColor = True
        Me.Opt_gm0804.Visible = False
        '
        'Opt_gm0802
        '
        Me.Opt_gm0802.AutoSize = True
        Me.Opt_gm0802.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0802.Name = "Opt_gm0802"
        Me.Opt_gm0802.Size = New System.Drawing.Size(240, 19)
        Me.Opt_gm0802.TabIndex = 0
        Me.Opt_gm0802.TabStop = True
        Me.Opt_gm0802.Text = "主働側・受働側強度のつりあい位置"
        Me.Opt_gm0802.UseVisualStyleBackColor = True
        '
        'Opt_gm0801
        '
        Me.Opt_gm0801.AutoSize = True
        Me.Opt_gm0801.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0801.Name = "Opt_gm0801"
        Me.Opt_gm0801.Size = New System.Drawing.Size(220, 19)
        Me.Opt_gm0801.TabIndex = 1
        Me.Opt_gm0801.TabStop = True
        Me.Opt_gm0801.Text = "上部工底面高～設計海底面高"
        Me.Opt_gm0801.UseVisualStyleBackColor = True
        '
        'Opt_gm0800
        '
        Me.Opt_gm0800.AutoSize = True
        Me.Opt_gm0800.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0800.Name = "Opt_gm0800"
        Me.Opt_gm0800.Size = New System.Drawing.Size(205, 19)
        Me.Opt_gm0800.TabIndex = 0
        Me.Opt_gm0800.TabStop = True
        Me.Opt_gm0800.Text = "上部工底面高～仮想海底面"
        Me.Opt_gm0800.UseVisualStyleBackColor = True
        '
        'Gpb_gm0804
        '
        Me.Gpb_gm0804.Controls.Add(Me.GroupBox46)
        Me.Gpb_gm0804.Location = New System.Drawing.Point(601, 30)
        Me.Gpb_gm0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0804.Name = "Gpb_gm0804"
        Me.Gpb_gm0804.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0804.Size = New System.Drawing.Size(322, 266)
        Me.Gpb_gm0804.TabIndex = 4
        Me.Gpb_gm0804.TabStop = False
        Me.Gpb_gm0804.Text = "タイ材・腹起こしの照査"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Opt_gm0821)
        Me.GroupBox46.Controls.Add(Me.Opt_gm0820)
        Me.GroupBox46.Controls.Add(Me.Gpb_gm0816)
        Me.GroupBox46.Location = New System.Drawing.Point(10, 18)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox46.Size = New System.Drawing.Size(307, 244)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "モーメントの計算範囲"
        '
        'Opt_gm0821
        '
        Me.Opt_gm0821.AutoSize = True
        Me.Opt_gm0821.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0821.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0821.Name = "Opt_gm0821"
        Me.Opt_gm0821.Size = New System.Drawing.Size(226, 19)
        Me.Opt_gm0821.TabIndex = 1
        Me.Opt_gm0821.TabStop = True
        Me.Opt_gm0821.Text = "タイ材取付点高～設計海底面高"
        Me.Opt_gm0821.UseVisualStyleBackColor = True
        '
        'Opt_gm0820
        '
        Me.Opt_gm0820.AutoSize = True
        Me.Opt_gm0820.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0820.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0820.Name = "Opt_gm0820"
        Me.Opt_gm0820.Size = New System.Drawing.Size(211, 19)
        Me.Opt_gm0820.TabIndex = 0
        Me.Opt_gm0820.TabStop = True
        Me.Opt_gm0820.Text = "タイ材取付点高～仮想海底面"
        Me.Opt_gm0820.UseVisualStyleBackColor = True
        '
        'Gpb_gm0816
        '
        Me.Gpb_gm0816.Controls.Add(Me.Gpb_gm0818)
        Me.Gpb_gm0816.Controls.Add(Me.Opt_gm0823)
        Me.Gpb_gm0816.Controls.Add(Me.Opt_gm0822)
        Me.Gpb_gm0816.Controls.Add(Me.Opt_gm0824)
        Me.Gpb_gm0816.Location = New System.Drawing.Point(7, 69)
        Me.Gpb_gm0816.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0816.Name = "Gpb_gm0816"
        Me.Gpb_gm0816.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0816.Size = New System.Drawing.Size(293, 170)
        Me.Gpb_gm0816.TabIndex = 2
        Me.Gpb_gm0816.TabStop = False
        Me.Gpb_gm0816.Text = "仮想海底面"
        '
        'Gpb_gm0818
        '
        Me.Gpb_gm0818.Controls.Add(Me.Label678)
        Me.Gpb_gm0818.Controls.Add(Me.Label687)
        Me.Gpb_gm0818.Controls.Add(Me.Txt_gm0804)
        Me.Gpb_gm0818.Controls.Add(Me.Label688)
        Me.Gpb_gm0818.Controls.Add(Me.Label689)
        Me.Gpb_gm0818.Controls.Add(Me.Label690)
        Me.Gpb_gm0818.Controls.Add(Me.Txt_gm0806)
        Me.Gpb_gm0818.Controls.Add(Me.Label691)
        Me.Gpb_gm0818.Controls.Add(Me.Txt_gm0805)
        Me.Gpb_gm0818.Location = New System.Drawing.Point(7, 66)
        Me.Gpb_gm0818.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0818.Name = "Gpb_gm0818"
        Me.Gpb_gm0818.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0818.Size = New System.Drawing.Size(279, 99)
        Me.Gpb_gm0818.TabIndex = 3
        Me.Gpb_gm0818.TabStop = False
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.Location = New System.Drawing.Point(120, 76)
        Me.Label678.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(28, 15)
        Me.Label678.TabIndex = 38
        Me.Label678.Text = "(m)"
        '
        'Label687
        '
        Me.Label687.AutoSize = True
        Me.Label687.Location = New System.Drawing.Point(16, 71)
        Me.Label687.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(82, 15)
        Me.Label687.TabIndex = 37
        Me.Label687.Text = "津波作用時"
        '
        'Txt_gm0804
        '
        Me.Txt_gm0804.Location = New System.Drawing.Point(193, 16)
        Me.Txt_gm0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0804.Name = "Txt_gm0804"
        Me.Txt_gm0804.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0804.TabIndex = 0
        Me.Txt_gm0804.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label688
        '
        Me.Label688.AutoSize = True
        Me.Label688.Location = New System.Drawing.Point(120, 50)
        Me.Label688.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(28, 15)
        Me.Label688.TabIndex = 35
        Me.Label688.Text = "(m)"
        '
        'Label689
        '
        Me.Label689.AutoSize = True
        Me.Label689.Location = New System.Drawing.Point(120, 24)
        Me.Label689.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(28, 15)
        Me.Label689.TabIndex = 34
        Me.Label689.Text = "(m)"
        '
        'Label690
        '
        Me.Label690.AutoSize = True
        Me.Label690.Location = New System.Drawing.Point(16, 45)
        Me.Label690.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(52, 15)
        Me.Label690.TabIndex = 33
        Me.Label690.Text = "地震時"
        '
        'Txt_gm0806
        '
        Me.Txt_gm0806.Location = New System.Drawing.Point(193, 69)
        Me.Txt_gm0806.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0806.Name = "Txt_gm0806"
        Me.Txt_gm0806.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0806.TabIndex = 2
        Me.Txt_gm0806.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label691
        '
        Me.Label691.AutoSize = True
        Me.Label691.Location = New System.Drawing.Point(16, 20)
        Me.Label691.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(37, 15)
        Me.Label691.TabIndex = 30
        Me.Label691.Text = "常時"
        '
        'Txt_gm0805
        '
        Me.Txt_gm0805.Location = New System.Drawing.Point(193, 42)
        Me.Txt_gm0805.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0805.Name = "Txt_gm0805"
        Me.Txt_gm0805.Size = New System.Drawing.Size(72, 22)
        Me.Txt_gm0805.TabIndex = 1
        Me.Txt_gm0805.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0823
        '
        Me.Opt_gm0823.AutoSize = True
        Me.Opt_gm0823.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0823.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0823.Name = "Opt_gm0823"
        Me.Opt_gm0823.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0823.TabIndex = 2
        Me.Opt_gm0823.TabStop = True
        Me.Opt_gm0823.Text = "任意指定"
        Me.Opt_gm0823.UseVisualStyleBackColor = True
        '
        'Opt_gm0822
        '
        Me.Opt_gm0822.AutoSize = True
        Me.Opt_gm0822.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0822.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0822.Name = "Opt_gm0822"
        Me.Opt_gm0822.Size = New System.Drawing.Size(240, 19)
        Me.Opt_gm0822.TabIndex = 0
        Me.Opt_gm0822.TabStop = True
        Me.Opt_gm0822.Text = "主働側・受働側強度のつりあい位置"
        Me.Opt_gm0822.UseVisualStyleBackColor = True
        '
        'Opt_gm0824
        '
        Me.Opt_gm0824.AutoSize = True
        Me.Opt_gm0824.Location = New System.Drawing.Point(110, 44)
        Me.Opt_gm0824.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0824.Name = "Opt_gm0824"
        Me.Opt_gm0824.Size = New System.Drawing.Size(175, 19)
        Me.Opt_gm0824.TabIndex = 1
        Me.Opt_gm0824.TabStop = True
        Me.Opt_gm0824.Text = "設計海底面高 - 1.5/β"
        Me.Opt_gm0824.UseVisualStyleBackColor = True
        Me.Opt_gm0824.Visible = False
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Opt_gm0813)
        Me.GroupBox42.Controls.Add(Me.Opt_gm0812)
        Me.GroupBox42.Location = New System.Drawing.Point(10, 112)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox42.Size = New System.Drawing.Size(256, 72)
        Me.GroupBox42.TabIndex = 1
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "有効堤高－特性値β"
        '
        'Opt_gm0813
        '
        Me.Opt_gm0813.AutoSize = True
        Me.Opt_gm0813.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0813.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0813.Name = "Opt_gm0813"
        Me.Opt_gm0813.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0813.TabIndex = 1
        Me.Opt_gm0813.TabStop = True
        Me.Opt_gm0813.Text = "腐食後"
        Me.Opt_gm0813.UseVisualStyleBackColor = True
        '
        'Opt_gm0812
        '
        Me.Opt_gm0812.AutoSize = True
        Me.Opt_gm0812.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0812.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0812.Name = "Opt_gm0812"
        Me.Opt_gm0812.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0812.TabIndex = 0
        Me.Opt_gm0812.TabStop = True
        Me.Opt_gm0812.Text = "腐食前"
        Me.Opt_gm0812.UseVisualStyleBackColor = True
        '
        'Gpb_gm0803
        '
        Me.Gpb_gm0803.Controls.Add(Me.GroupBox38)
        Me.Gpb_gm0803.Controls.Add(Me.Opt_gm0811)
        Me.Gpb_gm0803.Controls.Add(Me.Opt_gm0810)
        Me.Gpb_gm0803.Location = New System.Drawing.Point(10, 32)
        Me.Gpb_gm0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0803.Name = "Gpb_gm0803"
        Me.Gpb_gm0803.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0803.Size = New System.Drawing.Size(256, 72)
        Me.Gpb_gm0803.TabIndex = 0
        Me.Gpb_gm0803.TabStop = False
        Me.Gpb_gm0803.Text = "矢板－断面力の計算手法"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label589)
        Me.GroupBox38.Controls.Add(Me.Label590)
        Me.GroupBox38.Controls.Add(Me.Label632)
        Me.GroupBox38.Controls.Add(Me.Label633)
        Me.GroupBox38.Controls.Add(Me.Label634)
        Me.GroupBox38.Controls.Add(Me.TextBox1)
        Me.GroupBox38.Controls.Add(Me.Label635)
        Me.GroupBox38.Controls.Add(Me.TextBox2)
        Me.GroupBox38.Controls.Add(Me.TextBox4)
        Me.GroupBox38.Location = New System.Drawing.Point(9, 66)
        Me.GroupBox38.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox38.Size = New System.Drawing.Size(292, 99)
        Me.GroupBox38.TabIndex = 2
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Visible = False
        '
        'Label589
        '
        Me.Label589.AutoSize = True
        Me.Label589.Location = New System.Drawing.Point(135, 76)
        Me.Label589.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(28, 15)
        Me.Label589.TabIndex = 38
        Me.Label589.Text = "(m)"
        '
        'Label590
        '
        Me.Label590.AutoSize = True
        Me.Label590.Location = New System.Drawing.Point(16, 71)
        Me.Label590.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(82, 15)
        Me.Label590.TabIndex = 37
        Me.Label590.Text = "津波作用時"
        '
        'Label632
        '
        Me.Label632.AutoSize = True
        Me.Label632.Location = New System.Drawing.Point(135, 50)
        Me.Label632.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(28, 15)
        Me.Label632.TabIndex = 35
        Me.Label632.Text = "(m)"
        '
        'Label633
        '
        Me.Label633.AutoSize = True
        Me.Label633.Location = New System.Drawing.Point(135, 24)
        Me.Label633.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(28, 15)
        Me.Label633.TabIndex = 34
        Me.Label633.Text = "(m)"
        '
        'Label634
        '
        Me.Label634.AutoSize = True
        Me.Label634.Location = New System.Drawing.Point(16, 45)
        Me.Label634.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(52, 15)
        Me.Label634.TabIndex = 33
        Me.Label634.Text = "地震時"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(179, 68)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(91, 22)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label635
        '
        Me.Label635.AutoSize = True
        Me.Label635.Location = New System.Drawing.Point(16, 20)
        Me.Label635.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(37, 15)
        Me.Label635.TabIndex = 30
        Me.Label635.Text = "常時"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(179, 41)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(91, 22)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(179, 15)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(91, 22)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0811
        '
        Me.Opt_gm0811.AutoSize = True
        Me.Opt_gm0811.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0811.Name = "Opt_gm0811"
        Me.Opt_gm0811.Size = New System.Drawing.Size(107, 19)
        Me.Opt_gm0811.TabIndex = 1
        Me.Opt_gm0811.TabStop = True
        Me.Opt_gm0811.Text = "大堀らの方法"
        Me.Opt_gm0811.UseVisualStyleBackColor = True
        '
        'Opt_gm0810
        '
        Me.Opt_gm0810.AutoSize = True
        Me.Opt_gm0810.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0810.Name = "Opt_gm0810"
        Me.Opt_gm0810.Size = New System.Drawing.Size(217, 19)
        Me.Opt_gm0810.TabIndex = 0
        Me.Opt_gm0810.TabStop = True
        Me.Opt_gm0810.Text = "ラーメン式構造物としての設計法"
        Me.Opt_gm0810.UseVisualStyleBackColor = True
        '
        'Bt_Help0800
        '
        Me.Bt_Help0800.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0800.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0800.Name = "Bt_Help0800"
        Me.Bt_Help0800.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0800.TabIndex = 20
        Me.Bt_Help0800.Text = "ヘルプ"
        Me.Bt_Help0800.UseVisualStyleBackColor = True
        '
        'Tab_P040
        '
        Me.Tab_P040.Controls.Add(Me.GroupBox62)
        Me.Tab_P040.Controls.Add(Me.Bt_Help0801)
        Me.Tab_P040.Controls.Add(Me.Panel49)
        Me.Tab_P040.Controls.Add(Me.GroupBox68)
        Me.Tab_P040.Controls.Add(Me.GroupBox30)
        Me.Tab_P040.Controls.Add(Me.GroupBox2)
        Me.Tab_P040.Controls.Add(Me.GroupBox6)
        Me.Tab_P040.Controls.Add(Me.GroupBox3)
        Me.Tab_P040.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P040.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P040.Name = "Tab_P040"
        Me.Tab_P040.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P040.TabIndex = 1
        Me.Tab_P040.Text = "土質"
        Me.Tab_P040.UseVisualStyleBackColor = True
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.Label814)
        Me.GroupBox62.Controls.Add(Me.Label813)
        Me.GroupBox62.Controls.Add(Me.Label811)
        Me.GroupBox62.Controls.Add(Me.Txt_gm0827)
        Me.GroupBox62.Controls.Add(Me.Label812)
        Me.GroupBox62.Location = New System.Drawing.Point(20, 175)
        Me.GroupBox62.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox62.Size = New System.Drawing.Size(203, 91)
        Me.GroupBox62.TabIndex = 1
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "換算載荷幅（道路橋示方書）"
        '
        'Label814
        '
        Me.Label814.AutoSize = True
        Me.Label814.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label814.Location = New System.Drawing.Point(33, 31)
        Me.Label814.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(12, 11)
        Me.Label814.TabIndex = 26
        Me.Label814.Text = "H"
        '
        'Label813
        '
        Me.Label813.AutoSize = True
        Me.Label813.Location = New System.Drawing.Point(79, 26)
        Me.Label813.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(28, 15)
        Me.Label813.TabIndex = 25
        Me.Label813.Text = "(m)"
        '
        'Label811
        '
        Me.Label811.AutoSize = True
        Me.Label811.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label811.ForeColor = System.Drawing.Color.Red
        Me.Label811.Location = New System.Drawing.Point(9, 48)
        Me.Label811.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(120, 30)
        Me.Label811.TabIndex = 24
        Me.Label811.Text = "※0.0 の場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　10.0を設定します"
        '
        'Txt_gm0827
        '
        Me.Txt_gm0827.Location = New System.Drawing.Point(111, 22)
        Me.Txt_gm0827.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0827.Name = "Txt_gm0827"
        Me.Txt_gm0827.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0827.TabIndex = 1
        Me.Txt_gm0827.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label812
        '
        Me.Label812.AutoSize = True
        Me.Label812.Location = New System.Drawing.Point(21, 26)
        Me.Label812.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(17, 15)
        Me.Label812.TabIndex = 1
        Me.Label812.Text = "B"
        '
        'Bt_Help0801
        '
        Me.Bt_Help0801.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0801.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0801.Name = "Bt_Help0801"
        Me.Bt_Help0801.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0801.TabIndex = 21
        Me.Bt_Help0801.Text = "ヘルプ"
        Me.Bt_Help0801.UseVisualStyleBackColor = True
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Label735)
        Me.Panel49.Controls.Add(Me.Txt_gm0820)
        Me.Panel49.Controls.Add(Me.Label170)
        Me.Panel49.Location = New System.Drawing.Point(20, 422)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(203, 90)
        Me.Panel49.TabIndex = 3
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.ForeColor = System.Drawing.Color.Red
        Me.Label735.Location = New System.Drawing.Point(4, 68)
        Me.Label735.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(197, 15)
        Me.Label735.TabIndex = 75
        Me.Label735.Text = "※通常40.0～82.0を入力します"
        '
        'Txt_gm0820
        '
        Me.Txt_gm0820.Location = New System.Drawing.Point(111, 43)
        Me.Txt_gm0820.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0820.Name = "Txt_gm0820"
        Me.Txt_gm0820.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0820.TabIndex = 1
        Me.Txt_gm0820.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(4, 6)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(192, 48)
        Me.Label170.TabIndex = 73
        Me.Label170.Text = "粘性土C→N値計算時に使用する式[qu(N/mm²)=N/X]の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分母の値(X)"
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.Label746)
        Me.GroupBox68.Controls.Add(Me.Txt_gm0822)
        Me.GroupBox68.Controls.Add(Me.Txt_gm0821)
        Me.GroupBox68.Controls.Add(Me.Label167)
        Me.GroupBox68.Controls.Add(Me.Label168)
        Me.GroupBox68.Location = New System.Drawing.Point(20, 30)
        Me.GroupBox68.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox68.Size = New System.Drawing.Size(203, 131)
        Me.GroupBox68.TabIndex = 0
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "地盤反力係数の推定に用いる係数α（道路橋示方書）"
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label746.ForeColor = System.Drawing.Color.Red
        Me.Label746.Location = New System.Drawing.Point(9, 92)
        Me.Label746.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(170, 30)
        Me.Label746.TabIndex = 25
        Me.Label746.Text = "※0.0 の場合は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　道路橋示方書に従います"
        '
        'Txt_gm0822
        '
        Me.Txt_gm0822.Location = New System.Drawing.Point(111, 66)
        Me.Txt_gm0822.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0822.Name = "Txt_gm0822"
        Me.Txt_gm0822.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0822.TabIndex = 1
        Me.Txt_gm0822.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0821
        '
        Me.Txt_gm0821.Location = New System.Drawing.Point(111, 40)
        Me.Txt_gm0821.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0821.Name = "Txt_gm0821"
        Me.Txt_gm0821.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0821.TabIndex = 0
        Me.Txt_gm0821.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(23, 70)
        Me.Label167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(85, 15)
        Me.Label167.TabIndex = 1
        Me.Label167.Text = "E0値→Kh値"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(29, 44)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(79, 15)
        Me.Label168.TabIndex = 0
        Me.Label168.Text = "N値→Kh値"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.GroupBox26)
        Me.GroupBox30.Controls.Add(Me.GroupBox20)
        Me.GroupBox30.Controls.Add(Me.GroupBox31)
        Me.GroupBox30.Location = New System.Drawing.Point(234, 30)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox30.Size = New System.Drawing.Size(675, 482)
        Me.GroupBox30.TabIndex = 4
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "粘性土"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Gpb_gm0400)
        Me.GroupBox26.Controls.Add(Me.Gpb_gm0854)
        Me.GroupBox26.Location = New System.Drawing.Point(9, 24)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox26.Size = New System.Drawing.Size(448, 451)
        Me.GroupBox26.TabIndex = 0
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "主働土圧強度の取り扱い"
        '
        'Gpb_gm0400
        '
        Me.Gpb_gm0400.Controls.Add(Me.Panel188)
        Me.Gpb_gm0400.Controls.Add(Me.Opt_gm0832)
        Me.Gpb_gm0400.Controls.Add(Me.Opt_gm0831)
        Me.Gpb_gm0400.Controls.Add(Me.Opt_gm0830)
        Me.Gpb_gm0400.Location = New System.Drawing.Point(8, 18)
        Me.Gpb_gm0400.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0400.Name = "Gpb_gm0400"
        Me.Gpb_gm0400.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0400.Size = New System.Drawing.Size(433, 169)
        Me.Gpb_gm0400.TabIndex = 2
        Me.Gpb_gm0400.TabStop = False
        Me.Gpb_gm0400.Text = "常時"
        '
        'Panel188
        '
        Me.Panel188.BackColor = System.Drawing.Color.Black
        Me.Panel188.Controls.Add(Me.Pnl_gm0851)
        Me.Panel188.Controls.Add(Me.Pnl_gm0850)
        Me.Panel188.Location = New System.Drawing.Point(13, 94)
        Me.Panel188.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Size = New System.Drawing.Size(407, 70)
        Me.Panel188.TabIndex = 29
        '
        'Pnl_gm0851
        '
        Me.Pnl_gm0851.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0851.Controls.Add(Me.Label832)
        Me.Pnl_gm0851.Controls.Add(Me.Label827)
        Me.Pnl_gm0851.Controls.Add(Me.Label826)
        Me.Pnl_gm0851.Controls.Add(Me.Label828)
        Me.Pnl_gm0851.Location = New System.Drawing.Point(6, 36)
        Me.Pnl_gm0851.Name = "Pnl_gm0851"
        Me.Pnl_gm0851.Size = New System.Drawing.Size(373, 30)
        Me.Pnl_gm0851.TabIndex = 29
        '
        'Label832
        '
        Me.Label832.BackColor = System.Drawing.Color.Transparent
        Me.Label832.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label832.ForeColor = System.Drawing.Color.White
        Me.Label832.Location = New System.Drawing.Point(191, 15)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(10, 14)
        Me.Label832.TabIndex = 11
        Me.Label832.Text = "c"
        '
        'Label827
        '
        Me.Label827.AutoSize = True
        Me.Label827.BackColor = System.Drawing.Color.Transparent
        Me.Label827.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label827.ForeColor = System.Drawing.Color.White
        Me.Label827.Location = New System.Drawing.Point(173, 6)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(132, 19)
        Me.Label827.TabIndex = 8
        Me.Label827.Text = "K   (Σγh + w)"
        '
        'Label826
        '
        Me.Label826.AutoSize = True
        Me.Label826.BackColor = System.Drawing.Color.Transparent
        Me.Label826.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label826.ForeColor = System.Drawing.Color.White
        Me.Label826.Location = New System.Drawing.Point(2, 6)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(72, 19)
        Me.Label826.TabIndex = 10
        Me.Label826.Text = "(式－２)"
        '
        'Label828
        '
        Me.Label828.AutoSize = True
        Me.Label828.BackColor = System.Drawing.Color.Transparent
        Me.Label828.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label828.ForeColor = System.Drawing.Color.White
        Me.Label828.Location = New System.Drawing.Point(123, 6)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(37, 19)
        Me.Label828.TabIndex = 9
        Me.Label828.Text = "P ="
        '
        'Pnl_gm0850
        '
        Me.Pnl_gm0850.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0850.Controls.Add(Me.Label829)
        Me.Pnl_gm0850.Controls.Add(Me.Label830)
        Me.Pnl_gm0850.Controls.Add(Me.Label831)
        Me.Pnl_gm0850.Location = New System.Drawing.Point(6, 2)
        Me.Pnl_gm0850.Name = "Pnl_gm0850"
        Me.Pnl_gm0850.Size = New System.Drawing.Size(373, 30)
        Me.Pnl_gm0850.TabIndex = 30
        '
        'Label829
        '
        Me.Label829.AutoSize = True
        Me.Label829.BackColor = System.Drawing.Color.Transparent
        Me.Label829.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label829.ForeColor = System.Drawing.Color.White
        Me.Label829.Location = New System.Drawing.Point(2, 6)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(72, 19)
        Me.Label829.TabIndex = 0
        Me.Label829.Text = "(式－１)"
        '
        'Label830
        '
        Me.Label830.AutoSize = True
        Me.Label830.BackColor = System.Drawing.Color.Transparent
        Me.Label830.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label830.ForeColor = System.Drawing.Color.White
        Me.Label830.Location = New System.Drawing.Point(173, 6)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(133, 19)
        Me.Label830.TabIndex = 3
        Me.Label830.Text = "Σγh + w - 2c"
        '
        'Label831
        '
        Me.Label831.AutoSize = True
        Me.Label831.BackColor = System.Drawing.Color.Transparent
        Me.Label831.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label831.ForeColor = System.Drawing.Color.White
        Me.Label831.Location = New System.Drawing.Point(123, 6)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(37, 19)
        Me.Label831.TabIndex = 7
        Me.Label831.Text = "P ="
        '
        'Opt_gm0832
        '
        Me.Opt_gm0832.AutoSize = True
        Me.Opt_gm0832.Location = New System.Drawing.Point(15, 70)
        Me.Opt_gm0832.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0832.Name = "Opt_gm0832"
        Me.Opt_gm0832.Size = New System.Drawing.Size(182, 19)
        Me.Opt_gm0832.TabIndex = 2
        Me.Opt_gm0832.TabStop = True
        Me.Opt_gm0832.Text = "(式－２)で土圧を計算する"
        Me.Opt_gm0832.UseVisualStyleBackColor = True
        '
        'Opt_gm0831
        '
        Me.Opt_gm0831.AutoSize = True
        Me.Opt_gm0831.Location = New System.Drawing.Point(15, 45)
        Me.Opt_gm0831.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0831.Name = "Opt_gm0831"
        Me.Opt_gm0831.Size = New System.Drawing.Size(182, 19)
        Me.Opt_gm0831.TabIndex = 1
        Me.Opt_gm0831.TabStop = True
        Me.Opt_gm0831.Text = "(式－１)で土圧を計算する"
        Me.Opt_gm0831.UseVisualStyleBackColor = True
        '
        'Opt_gm0830
        '
        Me.Opt_gm0830.AutoSize = True
        Me.Opt_gm0830.Location = New System.Drawing.Point(15, 20)
        Me.Opt_gm0830.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0830.Name = "Opt_gm0830"
        Me.Opt_gm0830.Size = New System.Drawing.Size(409, 19)
        Me.Opt_gm0830.TabIndex = 0
        Me.Opt_gm0830.TabStop = True
        Me.Opt_gm0830.Text = "(式－１)と(式－２)を比較して構造物に危険となる土圧分布をとる"
        Me.Opt_gm0830.UseVisualStyleBackColor = True
        '
        'Gpb_gm0854
        '
        Me.Gpb_gm0854.Controls.Add(Me.Panel46)
        Me.Gpb_gm0854.Controls.Add(Me.GroupBox17)
        Me.Gpb_gm0854.Controls.Add(Me.Opt_gm0835)
        Me.Gpb_gm0854.Controls.Add(Me.Opt_gm0834)
        Me.Gpb_gm0854.Controls.Add(Me.Opt_gm0833)
        Me.Gpb_gm0854.Location = New System.Drawing.Point(8, 189)
        Me.Gpb_gm0854.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0854.Name = "Gpb_gm0854"
        Me.Gpb_gm0854.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0854.Size = New System.Drawing.Size(433, 255)
        Me.Gpb_gm0854.TabIndex = 3
        Me.Gpb_gm0854.TabStop = False
        Me.Gpb_gm0854.Text = "地震時"
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Black
        Me.Panel46.Controls.Add(Me.Pnl_gm0862)
        Me.Panel46.Controls.Add(Me.Pnl_gm0861)
        Me.Panel46.Controls.Add(Me.Pnl_gm0860)
        Me.Panel46.Location = New System.Drawing.Point(13, 94)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(407, 154)
        Me.Panel46.TabIndex = 28
        '
        'Pnl_gm0862
        '
        Me.Pnl_gm0862.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0862.Controls.Add(Me.Label833)
        Me.Pnl_gm0862.Controls.Add(Me.Panel106)
        Me.Pnl_gm0862.Controls.Add(Me.Label834)
        Me.Pnl_gm0862.Controls.Add(Me.Panel107)
        Me.Pnl_gm0862.Controls.Add(Me.Label835)
        Me.Pnl_gm0862.Controls.Add(Me.Label836)
        Me.Pnl_gm0862.Controls.Add(Me.Label838)
        Me.Pnl_gm0862.Controls.Add(Me.Label839)
        Me.Pnl_gm0862.Controls.Add(Me.Label840)
        Me.Pnl_gm0862.Controls.Add(Me.Label841)
        Me.Pnl_gm0862.Controls.Add(Me.Label842)
        Me.Pnl_gm0862.Location = New System.Drawing.Point(6, 66)
        Me.Pnl_gm0862.Name = "Pnl_gm0862"
        Me.Pnl_gm0862.Size = New System.Drawing.Size(384, 57)
        Me.Pnl_gm0862.TabIndex = 32
        '
        'Label833
        '
        Me.Label833.BackColor = System.Drawing.Color.Transparent
        Me.Label833.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label833.ForeColor = System.Drawing.Color.White
        Me.Label833.Location = New System.Drawing.Point(141, 16)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(17, 10)
        Me.Label833.TabIndex = 13
        Me.Label833.Text = "-1"
        '
        'Panel106
        '
        Me.Panel106.BackColor = System.Drawing.Color.White
        Me.Panel106.Location = New System.Drawing.Point(221, 30)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(88, 2)
        Me.Panel106.TabIndex = 14
        '
        'Label834
        '
        Me.Label834.BackColor = System.Drawing.Color.Transparent
        Me.Label834.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label834.ForeColor = System.Drawing.Color.White
        Me.Label834.Location = New System.Drawing.Point(109, 16)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(35, 23)
        Me.Label834.TabIndex = 12
        Me.Label834.Text = "tan"
        '
        'Panel107
        '
        Me.Panel107.BackColor = System.Drawing.Color.White
        Me.Panel107.Location = New System.Drawing.Point(171, 1)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(168, 2)
        Me.Panel107.TabIndex = 9
        '
        'Label835
        '
        Me.Label835.AutoSize = True
        Me.Label835.BackColor = System.Drawing.Color.Transparent
        Me.Label835.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label835.ForeColor = System.Drawing.Color.White
        Me.Label835.Location = New System.Drawing.Point(221, 7)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(89, 19)
        Me.Label835.TabIndex = 3
        Me.Label835.Text = "Σγh+2w"
        '
        'Label836
        '
        Me.Label836.AutoSize = True
        Me.Label836.BackColor = System.Drawing.Color.Transparent
        Me.Label836.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label836.ForeColor = System.Drawing.Color.White
        Me.Label836.Location = New System.Drawing.Point(251, 35)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(29, 19)
        Me.Label836.TabIndex = 4
        Me.Label836.Text = "2c"
        '
        'Label838
        '
        Me.Label838.BackColor = System.Drawing.Color.Transparent
        Me.Label838.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label838.ForeColor = System.Drawing.Color.White
        Me.Label838.Location = New System.Drawing.Point(169, 17)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(29, 19)
        Me.Label838.TabIndex = 8
        Me.Label838.Text = "1- "
        '
        'Label839
        '
        Me.Label839.AutoSize = True
        Me.Label839.BackColor = System.Drawing.Color.Transparent
        Me.Label839.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label839.ForeColor = System.Drawing.Color.White
        Me.Label839.Location = New System.Drawing.Point(331, 21)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(54, 19)
        Me.Label839.TabIndex = 6
        Me.Label839.Text = "tanθ"
        '
        'Label840
        '
        Me.Label840.AutoSize = True
        Me.Label840.BackColor = System.Drawing.Color.Transparent
        Me.Label840.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label840.ForeColor = System.Drawing.Color.White
        Me.Label840.Location = New System.Drawing.Point(66, 19)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(44, 19)
        Me.Label840.TabIndex = 7
        Me.Label840.Text = "ζ ="
        '
        'Label841
        '
        Me.Label841.BackColor = System.Drawing.Color.Transparent
        Me.Label841.Font = New System.Drawing.Font("ＭＳ 明朝", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label841.ForeColor = System.Drawing.Color.White
        Me.Label841.Location = New System.Drawing.Point(187, 6)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(197, 53)
        Me.Label841.TabIndex = 10
        Me.Label841.Text = "(    )"
        '
        'Label842
        '
        Me.Label842.AutoSize = True
        Me.Label842.BackColor = System.Drawing.Color.Transparent
        Me.Label842.Font = New System.Drawing.Font("ＭＳ 明朝", 44.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label842.ForeColor = System.Drawing.Color.White
        Me.Label842.Location = New System.Drawing.Point(130, -2)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(85, 59)
        Me.Label842.TabIndex = 0
        Me.Label842.Text = "√"
        '
        'Pnl_gm0861
        '
        Me.Pnl_gm0861.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0861.Controls.Add(Me.Label853)
        Me.Pnl_gm0861.Controls.Add(Me.Label843)
        Me.Pnl_gm0861.Controls.Add(Me.Label844)
        Me.Pnl_gm0861.Controls.Add(Me.Label845)
        Me.Pnl_gm0861.Location = New System.Drawing.Point(6, 127)
        Me.Pnl_gm0861.Name = "Pnl_gm0861"
        Me.Pnl_gm0861.Size = New System.Drawing.Size(302, 22)
        Me.Pnl_gm0861.TabIndex = 30
        '
        'Label853
        '
        Me.Label853.BackColor = System.Drawing.Color.Transparent
        Me.Label853.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label853.ForeColor = System.Drawing.Color.White
        Me.Label853.Location = New System.Drawing.Point(129, 9)
        Me.Label853.Name = "Label853"
        Me.Label853.Size = New System.Drawing.Size(10, 14)
        Me.Label853.TabIndex = 12
        Me.Label853.Text = "c"
        '
        'Label843
        '
        Me.Label843.AutoSize = True
        Me.Label843.BackColor = System.Drawing.Color.Transparent
        Me.Label843.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label843.ForeColor = System.Drawing.Color.White
        Me.Label843.Location = New System.Drawing.Point(2, 2)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(72, 19)
        Me.Label843.TabIndex = 10
        Me.Label843.Text = "(式－４)"
        '
        'Label844
        '
        Me.Label844.AutoSize = True
        Me.Label844.BackColor = System.Drawing.Color.Transparent
        Me.Label844.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label844.ForeColor = System.Drawing.Color.White
        Me.Label844.Location = New System.Drawing.Point(112, 1)
        Me.Label844.Name = "Label844"
        Me.Label844.Size = New System.Drawing.Size(132, 19)
        Me.Label844.TabIndex = 8
        Me.Label844.Text = "K   (Σγh + w)"
        '
        'Label845
        '
        Me.Label845.AutoSize = True
        Me.Label845.BackColor = System.Drawing.Color.Transparent
        Me.Label845.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label845.ForeColor = System.Drawing.Color.White
        Me.Label845.Location = New System.Drawing.Point(73, 2)
        Me.Label845.Name = "Label845"
        Me.Label845.Size = New System.Drawing.Size(37, 19)
        Me.Label845.TabIndex = 9
        Me.Label845.Text = "P ="
        '
        'Pnl_gm0860
        '
        Me.Pnl_gm0860.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0860.Controls.Add(Me.Panel190)
        Me.Pnl_gm0860.Controls.Add(Me.Panel194)
        Me.Pnl_gm0860.Controls.Add(Me.Label846)
        Me.Pnl_gm0860.Controls.Add(Me.Label847)
        Me.Pnl_gm0860.Controls.Add(Me.Label848)
        Me.Pnl_gm0860.Controls.Add(Me.Label849)
        Me.Pnl_gm0860.Controls.Add(Me.Label850)
        Me.Pnl_gm0860.Controls.Add(Me.Label851)
        Me.Pnl_gm0860.Controls.Add(Me.Label852)
        Me.Pnl_gm0860.Location = New System.Drawing.Point(6, 4)
        Me.Pnl_gm0860.Name = "Pnl_gm0860"
        Me.Pnl_gm0860.Size = New System.Drawing.Size(394, 58)
        Me.Pnl_gm0860.TabIndex = 31
        '
        'Panel190
        '
        Me.Panel190.BackColor = System.Drawing.Color.White
        Me.Panel190.Location = New System.Drawing.Point(308, 25)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(80, 2)
        Me.Panel190.TabIndex = 11
        '
        'Panel194
        '
        Me.Panel194.BackColor = System.Drawing.Color.White
        Me.Panel194.Location = New System.Drawing.Point(111, 25)
        Me.Panel194.Name = "Panel194"
        Me.Panel194.Size = New System.Drawing.Size(178, 2)
        Me.Panel194.TabIndex = 10
        '
        'Label846
        '
        Me.Label846.AutoSize = True
        Me.Label846.BackColor = System.Drawing.Color.Transparent
        Me.Label846.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label846.ForeColor = System.Drawing.Color.White
        Me.Label846.Location = New System.Drawing.Point(145, 33)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(99, 19)
        Me.Label846.TabIndex = 5
        Me.Label846.Text = "cosθsinζ"
        '
        'Label847
        '
        Me.Label847.AutoSize = True
        Me.Label847.BackColor = System.Drawing.Color.Transparent
        Me.Label847.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label847.ForeColor = System.Drawing.Color.White
        Me.Label847.Location = New System.Drawing.Point(299, 33)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(99, 19)
        Me.Label847.TabIndex = 6
        Me.Label847.Text = "cosζsinζ"
        '
        'Label848
        '
        Me.Label848.AutoSize = True
        Me.Label848.BackColor = System.Drawing.Color.Transparent
        Me.Label848.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label848.ForeColor = System.Drawing.Color.White
        Me.Label848.Location = New System.Drawing.Point(2, 16)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(72, 19)
        Me.Label848.TabIndex = 0
        Me.Label848.Text = "(式－３)"
        '
        'Label849
        '
        Me.Label849.AutoSize = True
        Me.Label849.BackColor = System.Drawing.Color.Transparent
        Me.Label849.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label849.ForeColor = System.Drawing.Color.White
        Me.Label849.Location = New System.Drawing.Point(283, 17)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(31, 19)
        Me.Label849.TabIndex = 2
        Me.Label849.Text = " - "
        '
        'Label850
        '
        Me.Label850.AutoSize = True
        Me.Label850.BackColor = System.Drawing.Color.Transparent
        Me.Label850.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label850.ForeColor = System.Drawing.Color.White
        Me.Label850.Location = New System.Drawing.Point(108, 1)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(186, 19)
        Me.Label850.TabIndex = 3
        Me.Label850.Text = "(Σγh + w)sin(ζ+θ)"
        '
        'Label851
        '
        Me.Label851.AutoSize = True
        Me.Label851.BackColor = System.Drawing.Color.Transparent
        Me.Label851.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label851.ForeColor = System.Drawing.Color.White
        Me.Label851.Location = New System.Drawing.Point(73, 17)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(37, 19)
        Me.Label851.TabIndex = 7
        Me.Label851.Text = "P ="
        '
        'Label852
        '
        Me.Label852.AutoSize = True
        Me.Label852.BackColor = System.Drawing.Color.Transparent
        Me.Label852.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label852.ForeColor = System.Drawing.Color.White
        Me.Label852.Location = New System.Drawing.Point(336, 0)
        Me.Label852.Name = "Label852"
        Me.Label852.Size = New System.Drawing.Size(19, 19)
        Me.Label852.TabIndex = 4
        Me.Label852.Text = "c"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Cmb_gm0800)
        Me.GroupBox17.Location = New System.Drawing.Point(209, 45)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Size = New System.Drawing.Size(212, 47)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "ζ算定式で√内が負の場合"
        '
        'Cmb_gm0800
        '
        Me.Cmb_gm0800.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0800.FormattingEnabled = True
        Me.Cmb_gm0800.Location = New System.Drawing.Point(6, 19)
        Me.Cmb_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0800.Name = "Cmb_gm0800"
        Me.Cmb_gm0800.Size = New System.Drawing.Size(200, 23)
        Me.Cmb_gm0800.TabIndex = 0
        '
        'Opt_gm0835
        '
        Me.Opt_gm0835.AutoSize = True
        Me.Opt_gm0835.Location = New System.Drawing.Point(15, 70)
        Me.Opt_gm0835.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0835.Name = "Opt_gm0835"
        Me.Opt_gm0835.Size = New System.Drawing.Size(182, 19)
        Me.Opt_gm0835.TabIndex = 2
        Me.Opt_gm0835.TabStop = True
        Me.Opt_gm0835.Text = "(式－４)で土圧を計算する"
        Me.Opt_gm0835.UseVisualStyleBackColor = True
        '
        'Opt_gm0834
        '
        Me.Opt_gm0834.AutoSize = True
        Me.Opt_gm0834.Location = New System.Drawing.Point(15, 45)
        Me.Opt_gm0834.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0834.Name = "Opt_gm0834"
        Me.Opt_gm0834.Size = New System.Drawing.Size(182, 19)
        Me.Opt_gm0834.TabIndex = 1
        Me.Opt_gm0834.TabStop = True
        Me.Opt_gm0834.Text = "(式－３)で土圧を計算する"
        Me.Opt_gm0834.UseVisualStyleBackColor = True
        '
        'Opt_gm0833
        '
        Me.Opt_gm0833.AutoSize = True
        Me.Opt_gm0833.Location = New System.Drawing.Point(15, 20)
        Me.Opt_gm0833.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0833.Name = "Opt_gm0833"
        Me.Opt_gm0833.Size = New System.Drawing.Size(409, 19)
        Me.Opt_gm0833.TabIndex = 0
        Me.Opt_gm0833.TabStop = True
        Me.Opt_gm0833.Text = "(式－３)と(式－４)を比較して構造物に危険となる土圧分布をとる"
        Me.Opt_gm0833.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Txt_gm0826)
        Me.GroupBox20.Controls.Add(Me.Label622)
        Me.GroupBox20.Controls.Add(Me.Txt_gm0825)
        Me.GroupBox20.Controls.Add(Me.Label623)
        Me.GroupBox20.Location = New System.Drawing.Point(463, 112)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox20.Size = New System.Drawing.Size(203, 82)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "主働側自然崩壊角規定値"
        Me.GroupBox20.Visible = False
        '
        'Txt_gm0826
        '
        Me.Txt_gm0826.Location = New System.Drawing.Point(111, 49)
        Me.Txt_gm0826.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0826.Name = "Txt_gm0826"
        Me.Txt_gm0826.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0826.TabIndex = 1
        Me.Txt_gm0826.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label622
        '
        Me.Label622.AutoSize = True
        Me.Label622.Location = New System.Drawing.Point(16, 52)
        Me.Label622.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(52, 15)
        Me.Label622.TabIndex = 11
        Me.Label622.Text = "地震時"
        '
        'Txt_gm0825
        '
        Me.Txt_gm0825.Location = New System.Drawing.Point(111, 22)
        Me.Txt_gm0825.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0825.Name = "Txt_gm0825"
        Me.Txt_gm0825.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0825.TabIndex = 0
        Me.Txt_gm0825.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label623
        '
        Me.Label623.AutoSize = True
        Me.Label623.Location = New System.Drawing.Point(16, 26)
        Me.Label623.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(37, 15)
        Me.Label623.TabIndex = 9
        Me.Label623.Text = "常時"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Txt_gm0824)
        Me.GroupBox31.Controls.Add(Me.Label62)
        Me.GroupBox31.Controls.Add(Me.Txt_gm0823)
        Me.GroupBox31.Controls.Add(Me.Label61)
        Me.GroupBox31.Location = New System.Drawing.Point(463, 24)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox31.Size = New System.Drawing.Size(203, 82)
        Me.GroupBox31.TabIndex = 2
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "主働側崩壊角規定値"
        '
        'Txt_gm0824
        '
        Me.Txt_gm0824.Location = New System.Drawing.Point(111, 49)
        Me.Txt_gm0824.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0824.Name = "Txt_gm0824"
        Me.Txt_gm0824.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0824.TabIndex = 1
        Me.Txt_gm0824.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(16, 52)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 15)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "地震時"
        '
        'Txt_gm0823
        '
        Me.Txt_gm0823.Location = New System.Drawing.Point(111, 22)
        Me.Txt_gm0823.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0823.Name = "Txt_gm0823"
        Me.Txt_gm0823.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0823.TabIndex = 0
        Me.Txt_gm0823.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(16, 26)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(37, 15)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "常時"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label709)
        Me.GroupBox2.Controls.Add(Me.Label710)
        Me.GroupBox2.Controls.Add(Me.Label711)
        Me.GroupBox2.Controls.Add(Me.Label271)
        Me.GroupBox2.Controls.Add(Me.Label256)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Txt_gm0830)
        Me.GroupBox2.Controls.Add(Me.Txt_gm0829)
        Me.GroupBox2.Controls.Add(Me.Txt_gm0828)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 298)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(203, 112)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "粘着力基準高"
        '
        'Label709
        '
        Me.Label709.AutoSize = True
        Me.Label709.Location = New System.Drawing.Point(23, 78)
        Me.Label709.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(37, 15)
        Me.Label709.TabIndex = 10
        Me.Label709.Text = "港内"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Location = New System.Drawing.Point(23, 51)
        Me.Label710.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(37, 15)
        Me.Label710.TabIndex = 11
        Me.Label710.Text = "中詰"
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Location = New System.Drawing.Point(23, 24)
        Me.Label711.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(37, 15)
        Me.Label711.TabIndex = 12
        Me.Label711.Text = "港外"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(81, 78)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(28, 15)
        Me.Label271.TabIndex = 9
        Me.Label271.Text = "(m)"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(81, 51)
        Me.Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(28, 15)
        Me.Label256.TabIndex = 9
        Me.Label256.Text = "(m)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(81, 24)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(28, 15)
        Me.Label85.TabIndex = 9
        Me.Label85.Text = "(m)"
        '
        'Txt_gm0830
        '
        Me.Txt_gm0830.Location = New System.Drawing.Point(111, 72)
        Me.Txt_gm0830.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0830.Name = "Txt_gm0830"
        Me.Txt_gm0830.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0830.TabIndex = 2
        Me.Txt_gm0830.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0829
        '
        Me.Txt_gm0829.Location = New System.Drawing.Point(111, 46)
        Me.Txt_gm0829.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0829.Name = "Txt_gm0829"
        Me.Txt_gm0829.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0829.TabIndex = 1
        Me.Txt_gm0829.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0828
        '
        Me.Txt_gm0828.Location = New System.Drawing.Point(111, 20)
        Me.Txt_gm0828.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0828.Name = "Txt_gm0828"
        Me.Txt_gm0828.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0828.TabIndex = 0
        Me.Txt_gm0828.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(176, 270)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(280, 51)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "粘着力基準高"
        Me.GroupBox6.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(120, 278)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(280, 51)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "粘着力基準高"
        Me.GroupBox3.Visible = False
        '
        'Tab_P081
        '
        Me.Tab_P081.Controls.Add(Me.Bt_Help0802)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0853)
        Me.Tab_P081.Controls.Add(Me.GroupBox9)
        Me.Tab_P081.Controls.Add(Me.Gpb_gm0850)
        Me.Tab_P081.Controls.Add(Me.GroupBox8)
        Me.Tab_P081.Controls.Add(Me.Pic_gm0800)
        Me.Tab_P081.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P081.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P081.Name = "Tab_P081"
        Me.Tab_P081.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P081.TabIndex = 1
        Me.Tab_P081.Text = "L1地震動"
        Me.Tab_P081.UseVisualStyleBackColor = True
        '
        'Bt_Help0802
        '
        Me.Bt_Help0802.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0802.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0802.Name = "Bt_Help0802"
        Me.Bt_Help0802.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0802.TabIndex = 28
        Me.Bt_Help0802.Text = "ヘルプ"
        Me.Bt_Help0802.UseVisualStyleBackColor = True
        '
        'Gpb_gm0853
        '
        Me.Gpb_gm0853.Controls.Add(Me.Gpb_gm0855)
        Me.Gpb_gm0853.Controls.Add(Me.Gpb_gm0856)
        Me.Gpb_gm0853.Location = New System.Drawing.Point(28, 371)
        Me.Gpb_gm0853.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0853.Name = "Gpb_gm0853"
        Me.Gpb_gm0853.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0853.Size = New System.Drawing.Size(680, 157)
        Me.Gpb_gm0853.TabIndex = 1
        Me.Gpb_gm0853.TabStop = False
        Me.Gpb_gm0853.Text = "粘性土の取り扱い"
        '
        'Gpb_gm0855
        '
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0863)
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0861)
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0862)
        Me.Gpb_gm0855.Controls.Add(Me.Opt_gm0860)
        Me.Gpb_gm0855.Location = New System.Drawing.Point(6, 16)
        Me.Gpb_gm0855.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0855.Name = "Gpb_gm0855"
        Me.Gpb_gm0855.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0855.Size = New System.Drawing.Size(370, 137)
        Me.Gpb_gm0855.TabIndex = 1
        Me.Gpb_gm0855.TabStop = False
        Me.Gpb_gm0855.Text = "海底面～海底面-10mにある粘性土層の土圧計算方法"
        '
        'Opt_gm0863
        '
        Me.Opt_gm0863.AutoSize = True
        Me.Opt_gm0863.Location = New System.Drawing.Point(13, 107)
        Me.Opt_gm0863.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0863.Name = "Opt_gm0863"
        Me.Opt_gm0863.Size = New System.Drawing.Size(342, 19)
        Me.Opt_gm0863.TabIndex = 3
        Me.Opt_gm0863.TabStop = True
        Me.Opt_gm0863.Text = "海底面～海底面-10m間のみかけの震度を直線補間"
        Me.Opt_gm0863.UseVisualStyleBackColor = True
        '
        'Opt_gm0861
        '
        Me.Opt_gm0861.AutoSize = True
        Me.Opt_gm0861.Location = New System.Drawing.Point(13, 39)
        Me.Opt_gm0861.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0861.Name = "Opt_gm0861"
        Me.Opt_gm0861.Size = New System.Drawing.Size(323, 34)
        Me.Opt_gm0861.TabIndex = 1
        Me.Opt_gm0861.TabStop = True
        Me.Opt_gm0861.Text = "海底面～海底面-10m間の土圧強度を直線補間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(土層下限値のみ補間で算出)"
        Me.Opt_gm0861.UseVisualStyleBackColor = True
        '
        'Opt_gm0862
        '
        Me.Opt_gm0862.AutoSize = True
        Me.Opt_gm0862.Location = New System.Drawing.Point(13, 72)
        Me.Opt_gm0862.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0862.Name = "Opt_gm0862"
        Me.Opt_gm0862.Size = New System.Drawing.Size(323, 34)
        Me.Opt_gm0862.TabIndex = 2
        Me.Opt_gm0862.TabStop = True
        Me.Opt_gm0862.Text = "海底面～海底面-10m間の土圧強度を直線補間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(土層上・下限値共に補間で算出)"
        Me.Opt_gm0862.UseVisualStyleBackColor = True
        '
        'Opt_gm0860
        '
        Me.Opt_gm0860.AutoSize = True
        Me.Opt_gm0860.Location = New System.Drawing.Point(13, 19)
        Me.Opt_gm0860.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0860.Name = "Opt_gm0860"
        Me.Opt_gm0860.Size = New System.Drawing.Size(273, 19)
        Me.Opt_gm0860.TabIndex = 0
        Me.Opt_gm0860.TabStop = True
        Me.Opt_gm0860.Text = "上・下共にみかけの震度を用いて計算する"
        Me.Opt_gm0860.UseVisualStyleBackColor = True
        '
        'Gpb_gm0856
        '
        Me.Gpb_gm0856.Controls.Add(Me.Chk_gm0861)
        Me.Gpb_gm0856.Controls.Add(Me.Chk_gm0860)
        Me.Gpb_gm0856.Location = New System.Drawing.Point(381, 16)
        Me.Gpb_gm0856.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0856.Name = "Gpb_gm0856"
        Me.Gpb_gm0856.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0856.Size = New System.Drawing.Size(293, 137)
        Me.Gpb_gm0856.TabIndex = 2
        Me.Gpb_gm0856.TabStop = False
        Me.Gpb_gm0856.Text = "海底面以深にある粘性土層の採用値"
        '
        'Chk_gm0861
        '
        Me.Chk_gm0861.AutoSize = True
        Me.Chk_gm0861.Location = New System.Drawing.Point(13, 58)
        Me.Chk_gm0861.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0861.Name = "Chk_gm0861"
        Me.Chk_gm0861.Size = New System.Drawing.Size(197, 34)
        Me.Chk_gm0861.TabIndex = 1
        Me.Chk_gm0861.Text = "(海底面-10m以深)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "土層上限の土圧強度と比較"
        Me.Chk_gm0861.UseVisualStyleBackColor = True
        '
        'Chk_gm0860
        '
        Me.Chk_gm0860.AutoSize = True
        Me.Chk_gm0860.Location = New System.Drawing.Point(13, 19)
        Me.Chk_gm0860.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0860.Name = "Chk_gm0860"
        Me.Chk_gm0860.Size = New System.Drawing.Size(267, 34)
        Me.Chk_gm0860.TabIndex = 0
        Me.Chk_gm0860.Text = "(海底面～海底面-10m)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "土層上限や海底面での土圧強度と比較"
        Me.Chk_gm0860.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Pnl_gm0004)
        Me.GroupBox9.Location = New System.Drawing.Point(238, 258)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox9.Size = New System.Drawing.Size(293, 112)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "みかけの震度"
        '
        'Pnl_gm0004
        '
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0869)
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0866)
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0868)
        Me.Pnl_gm0004.Controls.Add(Me.Txt_gm0841)
        Me.Pnl_gm0004.Controls.Add(Me.Opt_gm0867)
        Me.Pnl_gm0004.Location = New System.Drawing.Point(8, 16)
        Me.Pnl_gm0004.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0004.Name = "Pnl_gm0004"
        Me.Pnl_gm0004.Size = New System.Drawing.Size(276, 94)
        Me.Pnl_gm0004.TabIndex = 4
        '
        'Opt_gm0869
        '
        Me.Opt_gm0869.AutoSize = True
        Me.Opt_gm0869.Location = New System.Drawing.Point(3, 72)
        Me.Opt_gm0869.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0869.Name = "Opt_gm0869"
        Me.Opt_gm0869.Size = New System.Drawing.Size(150, 19)
        Me.Opt_gm0869.TabIndex = 3
        Me.Opt_gm0869.TabStop = True
        Me.Opt_gm0869.Text = "荒井・横井の提案式"
        Me.Opt_gm0869.UseVisualStyleBackColor = True
        '
        'Opt_gm0866
        '
        Me.Opt_gm0866.AutoSize = True
        Me.Opt_gm0866.Location = New System.Drawing.Point(3, 3)
        Me.Opt_gm0866.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0866.Name = "Opt_gm0866"
        Me.Opt_gm0866.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0866.TabIndex = 0
        Me.Opt_gm0866.TabStop = True
        Me.Opt_gm0866.Text = "直接入力"
        Me.Opt_gm0866.UseVisualStyleBackColor = True
        '
        'Opt_gm0868
        '
        Me.Opt_gm0868.AutoSize = True
        Me.Opt_gm0868.Location = New System.Drawing.Point(3, 49)
        Me.Opt_gm0868.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0868.Name = "Opt_gm0868"
        Me.Opt_gm0868.Size = New System.Drawing.Size(112, 19)
        Me.Opt_gm0868.TabIndex = 2
        Me.Opt_gm0868.TabStop = True
        Me.Opt_gm0868.Text = "二建の提案式"
        Me.Opt_gm0868.UseVisualStyleBackColor = True
        '
        'Txt_gm0841
        '
        Me.Txt_gm0841.Location = New System.Drawing.Point(156, 1)
        Me.Txt_gm0841.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0841.Name = "Txt_gm0841"
        Me.Txt_gm0841.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0841.TabIndex = 5
        Me.Txt_gm0841.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0867
        '
        Me.Opt_gm0867.AutoSize = True
        Me.Opt_gm0867.Location = New System.Drawing.Point(3, 26)
        Me.Opt_gm0867.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0867.Name = "Opt_gm0867"
        Me.Opt_gm0867.Size = New System.Drawing.Size(112, 19)
        Me.Opt_gm0867.TabIndex = 1
        Me.Opt_gm0867.TabStop = True
        Me.Opt_gm0867.Text = "γ/(γ-10)・k"
        Me.Opt_gm0867.UseVisualStyleBackColor = True
        '
        'Gpb_gm0850
        '
        Me.Gpb_gm0850.Controls.Add(Me.Gpb_gm0852)
        Me.Gpb_gm0850.Controls.Add(Me.Gpb_gm0851)
        Me.Gpb_gm0850.Location = New System.Drawing.Point(28, 92)
        Me.Gpb_gm0850.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0850.Name = "Gpb_gm0850"
        Me.Gpb_gm0850.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0850.Size = New System.Drawing.Size(532, 122)
        Me.Gpb_gm0850.TabIndex = 0
        Me.Gpb_gm0850.TabStop = False
        Me.Gpb_gm0850.Text = "震度の取り扱い"
        '
        'Gpb_gm0852
        '
        Me.Gpb_gm0852.Controls.Add(Me.Opt_gm0853)
        Me.Gpb_gm0852.Controls.Add(Me.Opt_gm0852)
        Me.Gpb_gm0852.Location = New System.Drawing.Point(268, 24)
        Me.Gpb_gm0852.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0852.Name = "Gpb_gm0852"
        Me.Gpb_gm0852.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0852.Size = New System.Drawing.Size(253, 90)
        Me.Gpb_gm0852.TabIndex = 1
        Me.Gpb_gm0852.TabStop = False
        Me.Gpb_gm0852.Text = "L.W.L.位置"
        '
        'Opt_gm0853
        '
        Me.Opt_gm0853.AutoSize = True
        Me.Opt_gm0853.Location = New System.Drawing.Point(21, 58)
        Me.Opt_gm0853.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0853.Name = "Opt_gm0853"
        Me.Opt_gm0853.Size = New System.Drawing.Size(191, 19)
        Me.Opt_gm0853.TabIndex = 1
        Me.Opt_gm0853.TabStop = True
        Me.Opt_gm0853.Text = "上下共に設計震度を用いる"
        Me.Opt_gm0853.UseVisualStyleBackColor = True
        '
        'Opt_gm0852
        '
        Me.Opt_gm0852.AutoSize = True
        Me.Opt_gm0852.Location = New System.Drawing.Point(21, 18)
        Me.Opt_gm0852.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0852.Name = "Opt_gm0852"
        Me.Opt_gm0852.Size = New System.Drawing.Size(196, 34)
        Me.Opt_gm0852.TabIndex = 0
        Me.Opt_gm0852.TabStop = True
        Me.Opt_gm0852.Text = "上側は設計震度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下側はみかけの震度を用いる"
        Me.Opt_gm0852.UseVisualStyleBackColor = True
        '
        'Gpb_gm0851
        '
        Me.Gpb_gm0851.Controls.Add(Me.Opt_gm0851)
        Me.Gpb_gm0851.Controls.Add(Me.Opt_gm0850)
        Me.Gpb_gm0851.Location = New System.Drawing.Point(7, 24)
        Me.Gpb_gm0851.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0851.Name = "Gpb_gm0851"
        Me.Gpb_gm0851.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0851.Size = New System.Drawing.Size(253, 90)
        Me.Gpb_gm0851.TabIndex = 0
        Me.Gpb_gm0851.TabStop = False
        Me.Gpb_gm0851.Text = "R.W.L.位置"
        '
        'Opt_gm0851
        '
        Me.Opt_gm0851.AutoSize = True
        Me.Opt_gm0851.Location = New System.Drawing.Point(21, 58)
        Me.Opt_gm0851.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0851.Name = "Opt_gm0851"
        Me.Opt_gm0851.Size = New System.Drawing.Size(191, 19)
        Me.Opt_gm0851.TabIndex = 1
        Me.Opt_gm0851.TabStop = True
        Me.Opt_gm0851.Text = "上下共に設計震度を用いる"
        Me.Opt_gm0851.UseVisualStyleBackColor = True
        '
        'Opt_gm0850
        '
        Me.Opt_gm0850.AutoSize = True
        Me.Opt_gm0850.Location = New System.Drawing.Point(21, 18)
        Me.Opt_gm0850.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0850.Name = "Opt_gm0850"
        Me.Opt_gm0850.Size = New System.Drawing.Size(196, 34)
        Me.Opt_gm0850.TabIndex = 0
        Me.Opt_gm0850.TabStop = True
        Me.Opt_gm0850.Text = "上側は設計震度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下側はみかけの震度を用いる"
        Me.Opt_gm0850.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Txt_gm0840)
        Me.GroupBox8.Location = New System.Drawing.Point(28, 258)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(200, 46)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "設計震度"
        '
        'Txt_gm0840
        '
        Me.Txt_gm0840.Location = New System.Drawing.Point(112, 16)
        Me.Txt_gm0840.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0840.Name = "Txt_gm0840"
        Me.Txt_gm0840.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0840.TabIndex = 0
        Me.Txt_gm0840.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pic_gm0800
        '
        Me.Pic_gm0800.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0800.Location = New System.Drawing.Point(28, 29)
        Me.Pic_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0800.Name = "Pic_gm0800"
        Me.Pic_gm0800.Size = New System.Drawing.Size(880, 224)
        Me.Pic_gm0800.TabIndex = 27
        Me.Pic_gm0800.TabStop = False
        '
        'Tab_P082
        '
        Me.Tab_P082.Controls.Add(Me.Bt_Help0803)
        Me.Tab_P082.Controls.Add(Me.GroupBox83)
        Me.Tab_P082.Controls.Add(Me.Pic_gm0801)
        Me.Tab_P082.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P082.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P082.Name = "Tab_P082"
        Me.Tab_P082.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P082.TabIndex = 2
        Me.Tab_P082.Text = "支持力"
        Me.Tab_P082.UseVisualStyleBackColor = True
        '
        'Bt_Help0803
        '
        Me.Bt_Help0803.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0803.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0803.Name = "Bt_Help0803"
        Me.Bt_Help0803.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0803.TabIndex = 21
        Me.Bt_Help0803.Text = "ヘルプ"
        Me.Bt_Help0803.UseVisualStyleBackColor = True
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.GroupBox37)
        Me.GroupBox83.Controls.Add(Me.Gpb_gm0880)
        Me.GroupBox83.Controls.Add(Me.Gpb_gm0881)
        Me.GroupBox83.Controls.Add(Me.Pnl_gm0880)
        Me.GroupBox83.Controls.Add(Me.Panel50)
        Me.GroupBox83.Location = New System.Drawing.Point(19, 23)
        Me.GroupBox83.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox83.Size = New System.Drawing.Size(434, 503)
        Me.GroupBox83.TabIndex = 0
        Me.GroupBox83.TabStop = False
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Panel79)
        Me.GroupBox37.Location = New System.Drawing.Point(15, 16)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox37.Size = New System.Drawing.Size(405, 50)
        Me.GroupBox37.TabIndex = 0
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "支持層"
        '
        'Panel79
        '
        Me.Panel79.Controls.Add(Me.Opt_gm0880)
        Me.Panel79.Controls.Add(Me.Opt_gm0881)
        Me.Panel79.Location = New System.Drawing.Point(15, 18)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(373, 25)
        Me.Panel79.TabIndex = 3
        '
        'Opt_gm0880
        '
        Me.Opt_gm0880.AutoSize = True
        Me.Opt_gm0880.Location = New System.Drawing.Point(3, 2)
        Me.Opt_gm0880.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0880.Name = "Opt_gm0880"
        Me.Opt_gm0880.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0880.TabIndex = 0
        Me.Opt_gm0880.TabStop = True
        Me.Opt_gm0880.Text = "砂質土"
        Me.Opt_gm0880.UseVisualStyleBackColor = True
        '
        'Opt_gm0881
        '
        Me.Opt_gm0881.AutoSize = True
        Me.Opt_gm0881.Location = New System.Drawing.Point(130, 2)
        Me.Opt_gm0881.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0881.Name = "Opt_gm0881"
        Me.Opt_gm0881.Size = New System.Drawing.Size(70, 19)
        Me.Opt_gm0881.TabIndex = 1
        Me.Opt_gm0881.TabStop = True
        Me.Opt_gm0881.Text = "粘性土"
        Me.Opt_gm0881.UseVisualStyleBackColor = True
        '
        'Gpb_gm0880
        '
        Me.Gpb_gm0880.Controls.Add(Me.GroupBox19)
        Me.Gpb_gm0880.Controls.Add(Me.Label588)
        Me.Gpb_gm0880.Controls.Add(Me.Label587)
        Me.Gpb_gm0880.Controls.Add(Me.Txt_gm0853)
        Me.Gpb_gm0880.Controls.Add(Me.Label584)
        Me.Gpb_gm0880.Controls.Add(Me.Txt_gm0852)
        Me.Gpb_gm0880.Location = New System.Drawing.Point(15, 137)
        Me.Gpb_gm0880.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0880.Name = "Gpb_gm0880"
        Me.Gpb_gm0880.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0880.Size = New System.Drawing.Size(405, 231)
        Me.Gpb_gm0880.TabIndex = 4
        Me.Gpb_gm0880.TabStop = False
        Me.Gpb_gm0880.Text = "基礎底面（砂質土）"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Lbl_gm0882)
        Me.GroupBox19.Controls.Add(Me.Pnl_gm0881)
        Me.GroupBox19.Controls.Add(Me.Pnl_gm0882)
        Me.GroupBox19.Controls.Add(Me.Lbl_gm0881)
        Me.GroupBox19.Controls.Add(Me.Panel74)
        Me.GroupBox19.Controls.Add(Me.Label583)
        Me.GroupBox19.Controls.Add(Me.Label581)
        Me.GroupBox19.Controls.Add(Me.Lbl_gm0801)
        Me.GroupBox19.Controls.Add(Me.Label578)
        Me.GroupBox19.Controls.Add(Me.Txt_gm0855)
        Me.GroupBox19.Controls.Add(Me.Label585)
        Me.GroupBox19.Controls.Add(Me.Txt_gm0854)
        Me.GroupBox19.Controls.Add(Me.Lbl_gm0800)
        Me.GroupBox19.Location = New System.Drawing.Point(10, 79)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Size = New System.Drawing.Size(386, 143)
        Me.GroupBox19.TabIndex = 90
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "支持力係数"
        '
        'Lbl_gm0882
        '
        Me.Lbl_gm0882.AutoSize = True
        Me.Lbl_gm0882.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gm0882.ForeColor = System.Drawing.Color.Red
        Me.Lbl_gm0882.Location = New System.Drawing.Point(293, 124)
        Me.Lbl_gm0882.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0882.Name = "Lbl_gm0882"
        Me.Lbl_gm0882.Size = New System.Drawing.Size(349, 30)
        Me.Lbl_gm0882.TabIndex = 93
        Me.Lbl_gm0882.Text = "※．内部摩擦角から港湾基準算定式での値を設定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（内部摩擦角の小数は切捨て）"
        '
        'Pnl_gm0881
        '
        Me.Pnl_gm0881.Controls.Add(Me.Btn_gm0802)
        Me.Pnl_gm0881.Controls.Add(Me.Btn_gm0803)
        Me.Pnl_gm0881.Location = New System.Drawing.Point(3, 44)
        Me.Pnl_gm0881.Name = "Pnl_gm0881"
        Me.Pnl_gm0881.Size = New System.Drawing.Size(52, 58)
        Me.Pnl_gm0881.TabIndex = 92
        '
        'Btn_gm0802
        '
        Me.Btn_gm0802.ForeColor = System.Drawing.Color.Red
        Me.Btn_gm0802.Location = New System.Drawing.Point(0, 2)
        Me.Btn_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0802.Name = "Btn_gm0802"
        Me.Btn_gm0802.Size = New System.Drawing.Size(48, 24)
        Me.Btn_gm0802.TabIndex = 2
        Me.Btn_gm0802.Text = "計算"
        Me.Btn_gm0802.UseVisualStyleBackColor = True
        '
        'Btn_gm0803
        '
        Me.Btn_gm0803.ForeColor = System.Drawing.Color.Red
        Me.Btn_gm0803.Location = New System.Drawing.Point(0, 30)
        Me.Btn_gm0803.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0803.Name = "Btn_gm0803"
        Me.Btn_gm0803.Size = New System.Drawing.Size(48, 24)
        Me.Btn_gm0803.TabIndex = 4
        Me.Btn_gm0803.Text = "計算"
        Me.Btn_gm0803.UseVisualStyleBackColor = True
        '
        'Pnl_gm0882
        '
        Me.Pnl_gm0882.Controls.Add(Me.Btn_gm0800)
        Me.Pnl_gm0882.Controls.Add(Me.Btn_gm0801)
        Me.Pnl_gm0882.Location = New System.Drawing.Point(240, 43)
        Me.Pnl_gm0882.Name = "Pnl_gm0882"
        Me.Pnl_gm0882.Size = New System.Drawing.Size(52, 58)
        Me.Pnl_gm0882.TabIndex = 91
        '
        'Btn_gm0800
        '
        Me.Btn_gm0800.ForeColor = System.Drawing.Color.Red
        Me.Btn_gm0800.Location = New System.Drawing.Point(0, 2)
        Me.Btn_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0800.Name = "Btn_gm0800"
        Me.Btn_gm0800.Size = New System.Drawing.Size(48, 24)
        Me.Btn_gm0800.TabIndex = 2
        Me.Btn_gm0800.Text = "※"
        Me.Btn_gm0800.UseVisualStyleBackColor = True
        '
        'Btn_gm0801
        '
        Me.Btn_gm0801.ForeColor = System.Drawing.Color.Red
        Me.Btn_gm0801.Location = New System.Drawing.Point(0, 30)
        Me.Btn_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0801.Name = "Btn_gm0801"
        Me.Btn_gm0801.Size = New System.Drawing.Size(48, 24)
        Me.Btn_gm0801.TabIndex = 4
        Me.Btn_gm0801.Text = "※"
        Me.Btn_gm0801.UseVisualStyleBackColor = True
        '
        'Lbl_gm0881
        '
        Me.Lbl_gm0881.AutoSize = True
        Me.Lbl_gm0881.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gm0881.ForeColor = System.Drawing.Color.Red
        Me.Lbl_gm0881.Location = New System.Drawing.Point(22, 103)
        Me.Lbl_gm0881.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0881.Name = "Lbl_gm0881"
        Me.Lbl_gm0881.Size = New System.Drawing.Size(336, 30)
        Me.Lbl_gm0881.TabIndex = 89
        Me.Lbl_gm0881.Text = "※．内部摩擦角から漁港基準グラフでの値を設定します" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　（内部摩擦角の小数は切捨て）"
        '
        'Panel74
        '
        Me.Panel74.Controls.Add(Me.Opt_gm0882)
        Me.Panel74.Controls.Add(Me.Opt_gm0883)
        Me.Panel74.Location = New System.Drawing.Point(5, 18)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(373, 25)
        Me.Panel74.TabIndex = 2
        '
        'Opt_gm0882
        '
        Me.Opt_gm0882.AutoSize = True
        Me.Opt_gm0882.Location = New System.Drawing.Point(3, 2)
        Me.Opt_gm0882.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0882.Name = "Opt_gm0882"
        Me.Opt_gm0882.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0882.TabIndex = 0
        Me.Opt_gm0882.TabStop = True
        Me.Opt_gm0882.Text = "漁港基準"
        Me.Opt_gm0882.UseVisualStyleBackColor = True
        '
        'Opt_gm0883
        '
        Me.Opt_gm0883.AutoSize = True
        Me.Opt_gm0883.Location = New System.Drawing.Point(130, 2)
        Me.Opt_gm0883.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0883.Name = "Opt_gm0883"
        Me.Opt_gm0883.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0883.TabIndex = 1
        Me.Opt_gm0883.TabStop = True
        Me.Opt_gm0883.Text = "港湾基準"
        Me.Opt_gm0883.UseVisualStyleBackColor = True
        '
        'Label583
        '
        Me.Label583.AutoSize = True
        Me.Label583.Location = New System.Drawing.Point(28, 50)
        Me.Label583.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(102, 15)
        Me.Label583.TabIndex = 13
        Me.Label583.Text = "支持力係数　N"
        '
        'Label581
        '
        Me.Label581.AutoSize = True
        Me.Label581.Location = New System.Drawing.Point(28, 75)
        Me.Label581.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(102, 15)
        Me.Label581.TabIndex = 14
        Me.Label581.Text = "支持力係数　N"
        '
        'Lbl_gm0801
        '
        Me.Lbl_gm0801.AutoSize = True
        Me.Lbl_gm0801.Location = New System.Drawing.Point(178, 78)
        Me.Lbl_gm0801.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0801.Name = "Lbl_gm0801"
        Me.Lbl_gm0801.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_gm0801.TabIndex = 88
        Me.Lbl_gm0801.Text = "0.000"
        '
        'Label578
        '
        Me.Label578.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label578.Location = New System.Drawing.Point(129, 54)
        Me.Label578.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(9, 12)
        Me.Label578.TabIndex = 79
        Me.Label578.Text = "r"
        '
        'Txt_gm0855
        '
        Me.Txt_gm0855.Location = New System.Drawing.Point(293, 74)
        Me.Txt_gm0855.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0855.Name = "Txt_gm0855"
        Me.Txt_gm0855.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0855.TabIndex = 5
        Me.Txt_gm0855.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label585
        '
        Me.Label585.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label585.Location = New System.Drawing.Point(128, 78)
        Me.Label585.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(9, 12)
        Me.Label585.TabIndex = 81
        Me.Label585.Text = "q"
        '
        'Txt_gm0854
        '
        Me.Txt_gm0854.Location = New System.Drawing.Point(293, 47)
        Me.Txt_gm0854.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0854.Name = "Txt_gm0854"
        Me.Txt_gm0854.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0854.TabIndex = 3
        Me.Txt_gm0854.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lbl_gm0800
        '
        Me.Lbl_gm0800.AutoSize = True
        Me.Lbl_gm0800.Location = New System.Drawing.Point(178, 49)
        Me.Lbl_gm0800.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0800.Name = "Lbl_gm0800"
        Me.Lbl_gm0800.Size = New System.Drawing.Size(42, 15)
        Me.Lbl_gm0800.TabIndex = 85
        Me.Lbl_gm0800.Text = "0.000"
        '
        'Label588
        '
        Me.Label588.AutoSize = True
        Me.Label588.Location = New System.Drawing.Point(260, 55)
        Me.Label588.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(32, 15)
        Me.Label588.TabIndex = 84
        Me.Label588.Text = "(度)"
        '
        'Label587
        '
        Me.Label587.AutoSize = True
        Me.Label587.Location = New System.Drawing.Point(31, 59)
        Me.Label587.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(82, 15)
        Me.Label587.TabIndex = 83
        Me.Label587.Text = "内部摩擦角"
        '
        'Txt_gm0853
        '
        Me.Txt_gm0853.Location = New System.Drawing.Point(303, 50)
        Me.Txt_gm0853.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0853.Name = "Txt_gm0853"
        Me.Txt_gm0853.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0853.TabIndex = 1
        Me.Txt_gm0853.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label584
        '
        Me.Label584.AutoSize = True
        Me.Label584.Location = New System.Drawing.Point(31, 31)
        Me.Label584.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(67, 15)
        Me.Label584.TabIndex = 9
        Me.Label584.Text = "形状係数"
        '
        'Txt_gm0852
        '
        Me.Txt_gm0852.Location = New System.Drawing.Point(303, 22)
        Me.Txt_gm0852.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0852.Name = "Txt_gm0852"
        Me.Txt_gm0852.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0852.TabIndex = 0
        Me.Txt_gm0852.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gpb_gm0881
        '
        Me.Gpb_gm0881.Controls.Add(Me.Label280)
        Me.Gpb_gm0881.Controls.Add(Me.Label279)
        Me.Gpb_gm0881.Controls.Add(Me.Label275)
        Me.Gpb_gm0881.Controls.Add(Me.Label277)
        Me.Gpb_gm0881.Controls.Add(Me.Label274)
        Me.Gpb_gm0881.Controls.Add(Me.Label273)
        Me.Gpb_gm0881.Controls.Add(Me.Txt_gm0858)
        Me.Gpb_gm0881.Controls.Add(Me.Txt_gm0857)
        Me.Gpb_gm0881.Controls.Add(Me.Txt_gm0856)
        Me.Gpb_gm0881.Location = New System.Drawing.Point(15, 378)
        Me.Gpb_gm0881.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0881.Name = "Gpb_gm0881"
        Me.Gpb_gm0881.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0881.Size = New System.Drawing.Size(405, 116)
        Me.Gpb_gm0881.TabIndex = 5
        Me.Gpb_gm0881.TabStop = False
        Me.Gpb_gm0881.Text = "基礎底面（粘性土）"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(264, 86)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(28, 15)
        Me.Label280.TabIndex = 80
        Me.Label280.Text = "(m)"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(235, 60)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(57, 15)
        Me.Label279.TabIndex = 78
        Me.Label279.Text = "(kN/m³)"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(29, 84)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(97, 15)
        Me.Label275.TabIndex = 14
        Me.Label275.Text = "粘着力基準高"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(235, 31)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(57, 15)
        Me.Label277.TabIndex = 76
        Me.Label277.Text = "(kN/m²)"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(31, 58)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(67, 15)
        Me.Label274.TabIndex = 13
        Me.Label274.Text = "粘着勾配"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(31, 31)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(52, 15)
        Me.Label273.TabIndex = 9
        Me.Label273.Text = "粘着力"
        '
        'Txt_gm0858
        '
        Me.Txt_gm0858.Location = New System.Drawing.Point(303, 80)
        Me.Txt_gm0858.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0858.Name = "Txt_gm0858"
        Me.Txt_gm0858.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0858.TabIndex = 2
        Me.Txt_gm0858.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0857
        '
        Me.Txt_gm0857.Location = New System.Drawing.Point(303, 51)
        Me.Txt_gm0857.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0857.Name = "Txt_gm0857"
        Me.Txt_gm0857.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0857.TabIndex = 1
        Me.Txt_gm0857.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0856
        '
        Me.Txt_gm0856.Location = New System.Drawing.Point(303, 22)
        Me.Txt_gm0856.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0856.Name = "Txt_gm0856"
        Me.Txt_gm0856.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0856.TabIndex = 0
        Me.Txt_gm0856.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pnl_gm0880
        '
        Me.Pnl_gm0880.Controls.Add(Me.Txt_gm0850)
        Me.Pnl_gm0880.Controls.Add(Me.Label285)
        Me.Pnl_gm0880.Controls.Add(Me.Label282)
        Me.Pnl_gm0880.Controls.Add(Me.Label283)
        Me.Pnl_gm0880.Location = New System.Drawing.Point(15, 72)
        Me.Pnl_gm0880.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0880.Name = "Pnl_gm0880"
        Me.Pnl_gm0880.Size = New System.Drawing.Size(390, 28)
        Me.Pnl_gm0880.TabIndex = 2
        '
        'Txt_gm0850
        '
        Me.Txt_gm0850.Location = New System.Drawing.Point(303, 2)
        Me.Txt_gm0850.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0850.Name = "Txt_gm0850"
        Me.Txt_gm0850.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0850.TabIndex = 0
        Me.Txt_gm0850.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(186, 4)
        Me.Label285.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(26, 15)
        Me.Label285.TabIndex = 81
        Me.Label285.Text = "γ₁"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(235, 9)
        Me.Label282.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(57, 15)
        Me.Label282.TabIndex = 79
        Me.Label282.Text = "(kN/m³)"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(4, 8)
        Me.Label283.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(184, 15)
        Me.Label283.TabIndex = 78
        Me.Label283.Text = "基礎底面下の単位体積重量"
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.Txt_gm0851)
        Me.Panel50.Controls.Add(Me.Label287)
        Me.Panel50.Controls.Add(Me.Label289)
        Me.Panel50.Controls.Add(Me.Label576)
        Me.Panel50.Location = New System.Drawing.Point(15, 98)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(390, 28)
        Me.Panel50.TabIndex = 3
        Me.Panel50.Visible = False
        '
        'Txt_gm0851
        '
        Me.Txt_gm0851.Location = New System.Drawing.Point(303, 2)
        Me.Txt_gm0851.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0851.Name = "Txt_gm0851"
        Me.Txt_gm0851.Size = New System.Drawing.Size(81, 22)
        Me.Txt_gm0851.TabIndex = 1
        Me.Txt_gm0851.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(186, 4)
        Me.Label287.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(26, 15)
        Me.Label287.TabIndex = 81
        Me.Label287.Text = "γ₂"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(235, 6)
        Me.Label289.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(57, 15)
        Me.Label289.TabIndex = 79
        Me.Label289.Text = "(kN/m³)"
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Location = New System.Drawing.Point(4, 8)
        Me.Label576.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(184, 15)
        Me.Label576.TabIndex = 78
        Me.Label576.Text = "基礎底面上の単位体積重量"
        '
        'Pic_gm0801
        '
        Me.Pic_gm0801.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0801.Location = New System.Drawing.Point(469, 28)
        Me.Pic_gm0801.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0801.Name = "Pic_gm0801"
        Me.Pic_gm0801.Size = New System.Drawing.Size(452, 496)
        Me.Pic_gm0801.TabIndex = 1
        Me.Pic_gm0801.TabStop = False
        '
        'Tab_P083
        '
        Me.Tab_P083.Controls.Add(Me.Bt_Help0804)
        Me.Tab_P083.Controls.Add(Me.Gpb_gm0718)
        Me.Tab_P083.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P083.Name = "Tab_P083"
        Me.Tab_P083.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P083.TabIndex = 3
        Me.Tab_P083.Text = "その他"
        Me.Tab_P083.UseVisualStyleBackColor = True
        '
        'Bt_Help0804
        '
        Me.Bt_Help0804.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0804.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0804.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0804.Name = "Bt_Help0804"
        Me.Bt_Help0804.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0804.TabIndex = 21
        Me.Bt_Help0804.Text = "ヘルプ"
        Me.Bt_Help0804.UseVisualStyleBackColor = True
        '
        'Gpb_gm0718
        '
        Me.Gpb_gm0718.Controls.Add(Me.Opt_gm0815)
        Me.Gpb_gm0718.Controls.Add(Me.Opt_gm0814)
        Me.Gpb_gm0718.Location = New System.Drawing.Point(29, 25)
        Me.Gpb_gm0718.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0718.Name = "Gpb_gm0718"
        Me.Gpb_gm0718.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0718.Size = New System.Drawing.Size(287, 74)
        Me.Gpb_gm0718.TabIndex = 4
        Me.Gpb_gm0718.TabStop = False
        Me.Gpb_gm0718.Text = "丸め方法"
        '
        'Opt_gm0815
        '
        Me.Opt_gm0815.AutoSize = True
        Me.Opt_gm0815.Location = New System.Drawing.Point(17, 44)
        Me.Opt_gm0815.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0815.Name = "Opt_gm0815"
        Me.Opt_gm0815.Size = New System.Drawing.Size(212, 19)
        Me.Opt_gm0815.TabIndex = 1
        Me.Opt_gm0815.TabStop = True
        Me.Opt_gm0815.Text = "四捨五入（JIS Z8401 規則B）"
        Me.Opt_gm0815.UseVisualStyleBackColor = True
        '
        'Opt_gm0814
        '
        Me.Opt_gm0814.AutoSize = True
        Me.Opt_gm0814.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0814.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0814.Name = "Opt_gm0814"
        Me.Opt_gm0814.Size = New System.Drawing.Size(211, 19)
        Me.Opt_gm0814.TabIndex = 0
        Me.Opt_gm0814.TabStop = True
        Me.Opt_gm0814.Text = "五捨五入（JIS Z8401 規則A）"
        Me.Opt_gm0814.UseVisualStyleBackColor = True
        '
        'Lbl_gm0001
        '
        Me.Lbl_gm0001.AutoSize = True
        Me.Lbl_gm0001.Location = New System.Drawing.Point(135, 780)
        Me.Lbl_gm0001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0001.Name = "Lbl_gm0001"
        Me.Lbl_gm0001.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm0001.TabIndex = 5
        Me.Lbl_gm0001.Text = "計算手法"
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.Panel191)
        Me.GroupBox50.Location = New System.Drawing.Point(343, 621)
        Me.GroupBox50.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox50.Size = New System.Drawing.Size(285, 89)
        Me.GroupBox50.TabIndex = 5
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "根入れ長の検討"
        Me.GroupBox50.Visible = False
        '
        'Panel191
        '
        Me.Panel191.Controls.Add(Me.Label99)
        Me.Panel191.Controls.Add(Me.Chk_gm0800)
        Me.Panel191.Controls.Add(Me.Txt_gm0808)
        Me.Panel191.Controls.Add(Me.Label101)
        Me.Panel191.Controls.Add(Me.Txt_gm0809)
        Me.Panel191.Controls.Add(Me.Label100)
        Me.Panel191.Location = New System.Drawing.Point(11, 22)
        Me.Panel191.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(260, 58)
        Me.Panel191.TabIndex = 37
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(3, 6)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(122, 15)
        Me.Label99.TabIndex = 31
        Me.Label99.Text = "根入れ長丸め単位"
        '
        'Chk_gm0800
        '
        Me.Chk_gm0800.AutoSize = True
        Me.Chk_gm0800.Location = New System.Drawing.Point(5, 31)
        Me.Chk_gm0800.Margin = New System.Windows.Forms.Padding(4)
        Me.Chk_gm0800.Name = "Chk_gm0800"
        Me.Chk_gm0800.Size = New System.Drawing.Size(99, 19)
        Me.Chk_gm0800.TabIndex = 1
        Me.Chk_gm0800.Text = "根入れ深度"
        Me.Chk_gm0800.UseVisualStyleBackColor = True
        '
        'Txt_gm0808
        '
        Me.Txt_gm0808.Location = New System.Drawing.Point(160, 2)
        Me.Txt_gm0808.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0808.Name = "Txt_gm0808"
        Me.Txt_gm0808.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0808.TabIndex = 0
        Me.Txt_gm0808.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(127, 32)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(28, 15)
        Me.Label101.TabIndex = 36
        Me.Label101.Text = "(m)"
        '
        'Txt_gm0809
        '
        Me.Txt_gm0809.Location = New System.Drawing.Point(160, 29)
        Me.Txt_gm0809.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0809.Name = "Txt_gm0809"
        Me.Txt_gm0809.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0809.TabIndex = 2
        Me.Txt_gm0809.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(127, 6)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(28, 15)
        Me.Label100.TabIndex = 35
        Me.Label100.Text = "(m)"
        '
        'Pnl_gm0802
        '
        Me.Pnl_gm0802.Controls.Add(Me.Label190)
        Me.Pnl_gm0802.Location = New System.Drawing.Point(724, 638)
        Me.Pnl_gm0802.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0802.Name = "Pnl_gm0802"
        Me.Pnl_gm0802.Size = New System.Drawing.Size(140, 29)
        Me.Pnl_gm0802.TabIndex = 3
        Me.Pnl_gm0802.Visible = False
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(4, 6)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(28, 15)
        Me.Label190.TabIndex = 28
        Me.Label190.Text = "(m)"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.GroupBox49)
        Me.GroupBox47.Location = New System.Drawing.Point(675, 809)
        Me.GroupBox47.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox47.Size = New System.Drawing.Size(351, 120)
        Me.GroupBox47.TabIndex = 22
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "ラーメン式構造物としての設計法"
        Me.GroupBox47.Visible = False
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.Label685)
        Me.GroupBox49.Controls.Add(Me.GroupBox52)
        Me.GroupBox49.Location = New System.Drawing.Point(5, 16)
        Me.GroupBox49.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox49.Size = New System.Drawing.Size(339, 98)
        Me.GroupBox49.TabIndex = 1
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "モーメントの計算範囲"
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.Location = New System.Drawing.Point(21, 20)
        Me.Label685.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(187, 15)
        Me.Label685.TabIndex = 0
        Me.Label685.Text = "上部工天端高～仮想海底面"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Label686)
        Me.GroupBox52.Location = New System.Drawing.Point(11, 42)
        Me.GroupBox52.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox52.Size = New System.Drawing.Size(309, 46)
        Me.GroupBox52.TabIndex = 4
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "仮想海底面"
        '
        'Label686
        '
        Me.Label686.AutoSize = True
        Me.Label686.Location = New System.Drawing.Point(16, 20)
        Me.Label686.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(157, 15)
        Me.Label686.TabIndex = 1
        Me.Label686.Text = "設計海底面高 - 1.5/β"
        '
        'Gpb_gm0817
        '
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0827)
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0826)
        Me.Gpb_gm0817.Controls.Add(Me.Gpb_gm0819)
        Me.Gpb_gm0817.Controls.Add(Me.Opt_gm0825)
        Me.Gpb_gm0817.Location = New System.Drawing.Point(331, 746)
        Me.Gpb_gm0817.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0817.Name = "Gpb_gm0817"
        Me.Gpb_gm0817.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0817.Size = New System.Drawing.Size(320, 170)
        Me.Gpb_gm0817.TabIndex = 3
        Me.Gpb_gm0817.TabStop = False
        Me.Gpb_gm0817.Text = "海底面"
        Me.Gpb_gm0817.Visible = False
        '
        'Opt_gm0827
        '
        Me.Opt_gm0827.AutoSize = True
        Me.Opt_gm0827.Location = New System.Drawing.Point(168, 34)
        Me.Opt_gm0827.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0827.Name = "Opt_gm0827"
        Me.Opt_gm0827.Size = New System.Drawing.Size(175, 19)
        Me.Opt_gm0827.TabIndex = 1
        Me.Opt_gm0827.Text = "設計海底面高 - 1.5/β"
        Me.Opt_gm0827.UseVisualStyleBackColor = True
        Me.Opt_gm0827.Visible = False
        '
        'Opt_gm0826
        '
        Me.Opt_gm0826.AutoSize = True
        Me.Opt_gm0826.Location = New System.Drawing.Point(19, 45)
        Me.Opt_gm0826.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0826.Name = "Opt_gm0826"
        Me.Opt_gm0826.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0826.TabIndex = 2
        Me.Opt_gm0826.Text = "任意指定"
        Me.Opt_gm0826.UseVisualStyleBackColor = True
        '
        'Gpb_gm0819
        '
        Me.Gpb_gm0819.Controls.Add(Me.Label636)
        Me.Gpb_gm0819.Controls.Add(Me.Label637)
        Me.Gpb_gm0819.Controls.Add(Me.Label638)
        Me.Gpb_gm0819.Controls.Add(Me.Label639)
        Me.Gpb_gm0819.Controls.Add(Me.Label640)
        Me.Gpb_gm0819.Controls.Add(Me.Txt_gm0812)
        Me.Gpb_gm0819.Controls.Add(Me.Label641)
        Me.Gpb_gm0819.Controls.Add(Me.Txt_gm0811)
        Me.Gpb_gm0819.Controls.Add(Me.Txt_gm0810)
        Me.Gpb_gm0819.Location = New System.Drawing.Point(7, 66)
        Me.Gpb_gm0819.Margin = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0819.Name = "Gpb_gm0819"
        Me.Gpb_gm0819.Padding = New System.Windows.Forms.Padding(4)
        Me.Gpb_gm0819.Size = New System.Drawing.Size(292, 99)
        Me.Gpb_gm0819.TabIndex = 3
        Me.Gpb_gm0819.TabStop = False
        '
        'Label636
        '
        Me.Label636.AutoSize = True
        Me.Label636.Location = New System.Drawing.Point(135, 76)
        Me.Label636.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(28, 15)
        Me.Label636.TabIndex = 38
        Me.Label636.Text = "(m)"
        '
        'Label637
        '
        Me.Label637.AutoSize = True
        Me.Label637.Location = New System.Drawing.Point(16, 71)
        Me.Label637.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(82, 15)
        Me.Label637.TabIndex = 37
        Me.Label637.Text = "津波作用時"
        '
        'Label638
        '
        Me.Label638.AutoSize = True
        Me.Label638.Location = New System.Drawing.Point(135, 50)
        Me.Label638.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(28, 15)
        Me.Label638.TabIndex = 35
        Me.Label638.Text = "(m)"
        '
        'Label639
        '
        Me.Label639.AutoSize = True
        Me.Label639.Location = New System.Drawing.Point(135, 24)
        Me.Label639.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(28, 15)
        Me.Label639.TabIndex = 34
        Me.Label639.Text = "(m)"
        '
        'Label640
        '
        Me.Label640.AutoSize = True
        Me.Label640.Location = New System.Drawing.Point(16, 45)
        Me.Label640.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(52, 15)
        Me.Label640.TabIndex = 33
        Me.Label640.Text = "地震時"
        '
        'Txt_gm0812
        '
        Me.Txt_gm0812.Location = New System.Drawing.Point(179, 68)
        Me.Txt_gm0812.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0812.Name = "Txt_gm0812"
        Me.Txt_gm0812.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0812.TabIndex = 2
        Me.Txt_gm0812.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label641
        '
        Me.Label641.AutoSize = True
        Me.Label641.Location = New System.Drawing.Point(16, 20)
        Me.Label641.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(37, 15)
        Me.Label641.TabIndex = 30
        Me.Label641.Text = "常時"
        '
        'Txt_gm0811
        '
        Me.Txt_gm0811.Location = New System.Drawing.Point(179, 41)
        Me.Txt_gm0811.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0811.Name = "Txt_gm0811"
        Me.Txt_gm0811.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0811.TabIndex = 1
        Me.Txt_gm0811.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_gm0810
        '
        Me.Txt_gm0810.Location = New System.Drawing.Point(179, 15)
        Me.Txt_gm0810.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_gm0810.Name = "Txt_gm0810"
        Me.Txt_gm0810.Size = New System.Drawing.Size(91, 22)
        Me.Txt_gm0810.TabIndex = 0
        Me.Txt_gm0810.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Opt_gm0825
        '
        Me.Opt_gm0825.AutoSize = True
        Me.Opt_gm0825.Checked = True
        Me.Opt_gm0825.Location = New System.Drawing.Point(19, 19)
        Me.Opt_gm0825.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0825.Name = "Opt_gm0825"
        Me.Opt_gm0825.Size = New System.Drawing.Size(115, 19)
        Me.Opt_gm0825.TabIndex = 0
        Me.Opt_gm0825.TabStop = True
        Me.Opt_gm0825.Text = "設計海底面高"
        Me.Opt_gm0825.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Opt_gm0864)
        Me.GroupBox10.Controls.Add(Me.Opt_gm0865)
        Me.GroupBox10.Location = New System.Drawing.Point(69, 666)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(228, 49)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "動水圧の作用"
        Me.GroupBox10.Visible = False
        '
        'Opt_gm0864
        '
        Me.Opt_gm0864.AutoSize = True
        Me.Opt_gm0864.Location = New System.Drawing.Point(137, 19)
        Me.Opt_gm0864.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0864.Name = "Opt_gm0864"
        Me.Opt_gm0864.Size = New System.Drawing.Size(61, 19)
        Me.Opt_gm0864.TabIndex = 1
        Me.Opt_gm0864.TabStop = True
        Me.Opt_gm0864.Text = "しない"
        Me.Opt_gm0864.UseVisualStyleBackColor = True
        '
        'Opt_gm0865
        '
        Me.Opt_gm0865.AutoSize = True
        Me.Opt_gm0865.Location = New System.Drawing.Point(21, 19)
        Me.Opt_gm0865.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0865.Name = "Opt_gm0865"
        Me.Opt_gm0865.Size = New System.Drawing.Size(49, 19)
        Me.Opt_gm0865.TabIndex = 0
        Me.Opt_gm0865.TabStop = True
        Me.Opt_gm0865.Text = "する"
        Me.Opt_gm0865.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check_off.png")
        Me.ImageList1.Images.SetKeyName(1, "check_onn.png")
        '
        'FrmM_CalJkn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1257, 969)
        Me.Controls.Add(Me.Lbl_gm0001)
        Me.Controls.Add(Me.Gpb_gm0817)
        Me.Controls.Add(Me.Tab_C008)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Pnl_gm0802)
        Me.Controls.Add(Me.GroupBox50)
        Me.Controls.Add(Me.GroupBox47)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_CalJkn"
        Me.Text = "FrmM_CalJkn"
        Me.Tab_C008.ResumeLayout(False)
        Me.Tab_P080.ResumeLayout(False)
        Me.Pic_gm0802.ResumeLayout(False)
        Me.Pic_gm0802.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.Pic_gm0803.ResumeLayout(False)
        Me.Pic_gm0803.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        CType(Me.GridofCalJoken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gpb_gm0802.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.Gpb_gm0814.ResumeLayout(False)
        Me.Gpb_gm0814.PerformLayout()
        Me.Gpb_gm0800.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Gpb_gm0810.ResumeLayout(False)
        Me.Gpb_gm0810.PerformLayout()
        Me.Gpb_gm0815.ResumeLayout(False)
        Me.Gpb_gm0815.PerformLayout()
        Me.Gpb_gm0804.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.Gpb_gm0816.ResumeLayout(False)
        Me.Gpb_gm0816.PerformLayout()
        Me.Gpb_gm0818.ResumeLayout(False)
        Me.Gpb_gm0818.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.Gpb_gm0803.ResumeLayout(False)
        Me.Gpb_gm0803.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.Tab_P040.ResumeLayout(False)
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.GroupBox68.ResumeLayout(False)
        Me.GroupBox68.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.Gpb_gm0400.ResumeLayout(False)
        Me.Gpb_gm0400.PerformLayout()
        Me.Panel188.ResumeLayout(False)
        Me.Pnl_gm0851.ResumeLayout(False)
        Me.Pnl_gm0851.PerformLayout()
        Me.Pnl_gm0850.ResumeLayout(False)
        Me.Pnl_gm0850.PerformLayout()
        Me.Gpb_gm0854.ResumeLayout(False)
        Me.Gpb_gm0854.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Pnl_gm0862.ResumeLayout(False)
        Me.Pnl_gm0862.PerformLayout()
        Me.Pnl_gm0861.ResumeLayout(False)
        Me.Pnl_gm0861.PerformLayout()
        Me.Pnl_gm0860.ResumeLayout(False)
        Me.Pnl_gm0860.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Tab_P081.ResumeLayout(False)
        Me.Gpb_gm0853.ResumeLayout(False)
        Me.Gpb_gm0855.ResumeLayout(False)
        Me.Gpb_gm0855.PerformLayout()
        Me.Gpb_gm0856.ResumeLayout(False)
        Me.Gpb_gm0856.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.Pnl_gm0004.ResumeLayout(False)
        Me.Pnl_gm0004.PerformLayout()
        Me.Gpb_gm0850.ResumeLayout(False)
        Me.Gpb_gm0852.ResumeLayout(False)
        Me.Gpb_gm0852.PerformLayout()
        Me.Gpb_gm0851.ResumeLayout(False)
        Me.Gpb_gm0851.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Pic_gm0800, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P082.ResumeLayout(False)
        Me.GroupBox83.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Gpb_gm0880.ResumeLayout(False)
        Me.Gpb_gm0880.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Pnl_gm0881.ResumeLayout(False)
        Me.Pnl_gm0882.ResumeLayout(False)
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Gpb_gm0881.ResumeLayout(False)
        Me.Gpb_gm0881.PerformLayout()
        Me.Pnl_gm0880.ResumeLayout(False)
        Me.Pnl_gm0880.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.Pic_gm0801, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_P083.ResumeLayout(False)
        Me.Gpb_gm0718.ResumeLayout(False)
        Me.Gpb_gm0718.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.Panel191.ResumeLayout(False)
        Me.Panel191.PerformLayout()
        Me.Pnl_gm0802.ResumeLayout(False)
        Me.Pnl_gm0802.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.Gpb_gm0817.ResumeLayout(False)
        Me.Gpb_gm0817.PerformLayout()
        Me.Gpb_gm0819.ResumeLayout(False)
        Me.Gpb_gm0819.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
