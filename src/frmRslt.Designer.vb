<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRslt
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRslt))
        Me.Lbl_gm_01 = New System.Windows.Forms.Label()
        Me.Lbl_gm_02 = New System.Windows.Forms.Label()
        Me.Lbl_gm_04 = New System.Windows.Forms.Label()
        Me.Lbl_gm_03 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0200 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0100 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_ork_02 = New System.Windows.Forms.Label()
        Me.Lbl_ork_01 = New System.Windows.Forms.Label()
        Me.Lbl_ork_00 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0201 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0101 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_ork_12 = New System.Windows.Forms.Label()
        Me.Lbl_ork_11 = New System.Windows.Forms.Label()
        Me.Lbl_ork_10 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0202 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0102 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Lbl_gsj_02 = New System.Windows.Forms.Label()
        Me.Lbl_gsj_01 = New System.Windows.Forms.Label()
        Me.Lbl_gsj_00 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0103 = New System.Windows.Forms.Panel()
        Me.Lbl_tni06 = New System.Windows.Forms.Label()
        Me.Lbl_tni07 = New System.Windows.Forms.Label()
        Me.Lbl_tzi_02 = New System.Windows.Forms.Label()
        Me.Lbl_tzi_01 = New System.Windows.Forms.Label()
        Me.Lbl_tzi_00 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Pnl_gm0104 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Lbl_hos_02 = New System.Windows.Forms.Label()
        Me.Lbl_hos_01 = New System.Windows.Forms.Label()
        Me.Lbl_hos_00 = New System.Windows.Forms.Label()
        Me.Pnl_gm0010 = New System.Windows.Forms.Panel()
        Me.Lbl_gm_00 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Lbl_nre_02 = New System.Windows.Forms.Label()
        Me.Lbl_nre_01 = New System.Windows.Forms.Label()
        Me.Lbl_nre_00 = New System.Windows.Forms.Label()
        Me.Lbl_gm = New System.Windows.Forms.Label()
        Me.Btn_gm03 = New System.Windows.Forms.Button()
        Me.Btn_gm02 = New System.Windows.Forms.Button()
        Me.Btn_gm01 = New System.Windows.Forms.Button()
        Me.Btn_gm00 = New System.Windows.Forms.Button()
        Me.Btn_gm_OK = New System.Windows.Forms.Button()
        Me.Btn_gm_Dsp = New System.Windows.Forms.Button()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Lbl_gm0008 = New System.Windows.Forms.Label()
        Me.Lbl_gm0007 = New System.Windows.Forms.Label()
        Me.Lbl_gm0002 = New System.Windows.Forms.Label()
        Me.Lbl_gm0006 = New System.Windows.Forms.Label()
        Me.Lbl_gm0005 = New System.Windows.Forms.Label()
        Me.Lbl_gm0001 = New System.Windows.Forms.Label()
        Me.Lbl_gm0004 = New System.Windows.Forms.Label()
        Me.Lbl_gm0003 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Lbl_gm0000 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Lbl_nm_20 = New System.Windows.Forms.Label()
        Me.Lbl_gm_10 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Lbl_nm_10 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Lbl_nm_00 = New System.Windows.Forms.Label()
        Me.GridofRslt1 = New BRARENIX.AEC_GRID()
        Me.GridofRslt0 = New BRARENIX.AEC_GRID()
        Me.Panel7.SuspendLayout()
        Me.Pnl_gm0100.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Pnl_gm0101.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Pnl_gm0102.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Pnl_gm0103.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Pnl_gm0104.SuspendLayout()
        Me.Pnl_gm0010.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.GridofRslt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofRslt0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_gm_01
        '
        Me.Lbl_gm_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm_01.Location = New System.Drawing.Point(4, 36)
        Me.Lbl_gm_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_01.Name = "Lbl_gm_01"
        Me.Lbl_gm_01.Size = New System.Drawing.Size(75, 63)
        Me.Lbl_gm_01.TabIndex = 0
        Me.Lbl_gm_01.Text = "応力度"
        Me.Lbl_gm_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm_02
        '
        Me.Lbl_gm_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm_02.Location = New System.Drawing.Point(4, 98)
        Me.Lbl_gm_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_02.Name = "Lbl_gm_02"
        Me.Lbl_gm_02.Size = New System.Drawing.Size(116, 32)
        Me.Lbl_gm_02.TabIndex = 0
        Me.Lbl_gm_02.Text = "地盤支持力"
        Me.Lbl_gm_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm_04
        '
        Me.Lbl_gm_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm_04.Location = New System.Drawing.Point(4, 160)
        Me.Lbl_gm_04.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_04.Name = "Lbl_gm_04"
        Me.Lbl_gm_04.Size = New System.Drawing.Size(116, 32)
        Me.Lbl_gm_04.TabIndex = 0
        Me.Lbl_gm_04.Text = "腹起こし"
        Me.Lbl_gm_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm_03
        '
        Me.Lbl_gm_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm_03.Location = New System.Drawing.Point(4, 129)
        Me.Lbl_gm_03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_03.Name = "Lbl_gm_03"
        Me.Lbl_gm_03.Size = New System.Drawing.Size(116, 32)
        Me.Lbl_gm_03.TabIndex = 0
        Me.Lbl_gm_03.Text = "タイケーブル"
        Me.Lbl_gm_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(78, 36)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 32)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "前列"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Pnl_gm0200)
        Me.Panel7.Controls.Add(Me.Pnl_gm0100)
        Me.Panel7.Controls.Add(Me.Lbl_ork_02)
        Me.Panel7.Controls.Add(Me.Lbl_ork_01)
        Me.Panel7.Controls.Add(Me.Lbl_ork_00)
        Me.Panel7.Location = New System.Drawing.Point(119, 36)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(339, 32)
        Me.Panel7.TabIndex = 6
        '
        'Pnl_gm0200
        '
        Me.Pnl_gm0200.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0200.Location = New System.Drawing.Point(53, 16)
        Me.Pnl_gm0200.Name = "Pnl_gm0200"
        Me.Pnl_gm0200.Size = New System.Drawing.Size(139, 1)
        Me.Pnl_gm0200.TabIndex = 21
        '
        'Pnl_gm0100
        '
        Me.Pnl_gm0100.Controls.Add(Me.Label2)
        Me.Pnl_gm0100.Controls.Add(Me.Label1)
        Me.Pnl_gm0100.Location = New System.Drawing.Point(256, 1)
        Me.Pnl_gm0100.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0100.Name = "Pnl_gm0100"
        Me.Pnl_gm0100.Size = New System.Drawing.Size(77, 30)
        Me.Pnl_gm0100.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(55, 5)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 11)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "(N/mm  )"
        '
        'Lbl_ork_02
        '
        Me.Lbl_ork_02.AutoSize = True
        Me.Lbl_ork_02.Location = New System.Drawing.Point(113, 10)
        Me.Lbl_ork_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_02.Name = "Lbl_ork_02"
        Me.Lbl_ork_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ork_02.TabIndex = 12
        Me.Lbl_ork_02.Text = "≦"
        '
        'Lbl_ork_01
        '
        Me.Lbl_ork_01.AutoSize = True
        Me.Lbl_ork_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_01.Location = New System.Drawing.Point(172, 9)
        Me.Lbl_ork_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_01.Name = "Lbl_ork_01"
        Me.Lbl_ork_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_01.TabIndex = 1
        Me.Lbl_ork_01.Text = "****.***"
        '
        'Lbl_ork_00
        '
        Me.Lbl_ork_00.AutoSize = True
        Me.Lbl_ork_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_00.Location = New System.Drawing.Point(19, 9)
        Me.Lbl_ork_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_00.Name = "Lbl_ork_00"
        Me.Lbl_ork_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_00.TabIndex = 0
        Me.Lbl_ork_00.Text = "****.***"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Pnl_gm0201)
        Me.Panel8.Controls.Add(Me.Pnl_gm0101)
        Me.Panel8.Controls.Add(Me.Lbl_ork_12)
        Me.Panel8.Controls.Add(Me.Lbl_ork_11)
        Me.Panel8.Controls.Add(Me.Lbl_ork_10)
        Me.Panel8.Location = New System.Drawing.Point(119, 67)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(339, 32)
        Me.Panel8.TabIndex = 7
        '
        'Pnl_gm0201
        '
        Me.Pnl_gm0201.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0201.Location = New System.Drawing.Point(53, 16)
        Me.Pnl_gm0201.Name = "Pnl_gm0201"
        Me.Pnl_gm0201.Size = New System.Drawing.Size(139, 1)
        Me.Pnl_gm0201.TabIndex = 22
        '
        'Pnl_gm0101
        '
        Me.Pnl_gm0101.Controls.Add(Me.Label3)
        Me.Pnl_gm0101.Controls.Add(Me.Label4)
        Me.Pnl_gm0101.Location = New System.Drawing.Point(256, 1)
        Me.Pnl_gm0101.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0101.Name = "Pnl_gm0101"
        Me.Pnl_gm0101.Size = New System.Drawing.Size(77, 30)
        Me.Pnl_gm0101.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(55, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 11)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "(N/mm  )"
        '
        'Lbl_ork_12
        '
        Me.Lbl_ork_12.AutoSize = True
        Me.Lbl_ork_12.Location = New System.Drawing.Point(113, 10)
        Me.Lbl_ork_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_12.Name = "Lbl_ork_12"
        Me.Lbl_ork_12.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_ork_12.TabIndex = 13
        Me.Lbl_ork_12.Text = "≦"
        '
        'Lbl_ork_11
        '
        Me.Lbl_ork_11.AutoSize = True
        Me.Lbl_ork_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_11.Location = New System.Drawing.Point(172, 9)
        Me.Lbl_ork_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_11.Name = "Lbl_ork_11"
        Me.Lbl_ork_11.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_11.TabIndex = 1
        Me.Lbl_ork_11.Text = "****.***"
        '
        'Lbl_ork_10
        '
        Me.Lbl_ork_10.AutoSize = True
        Me.Lbl_ork_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_ork_10.Location = New System.Drawing.Point(19, 9)
        Me.Lbl_ork_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_ork_10.Name = "Lbl_ork_10"
        Me.Lbl_ork_10.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_ork_10.TabIndex = 0
        Me.Lbl_ork_10.Text = "****.***"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Pnl_gm0202)
        Me.Panel9.Controls.Add(Me.Pnl_gm0102)
        Me.Panel9.Controls.Add(Me.Lbl_gsj_02)
        Me.Panel9.Controls.Add(Me.Lbl_gsj_01)
        Me.Panel9.Controls.Add(Me.Lbl_gsj_00)
        Me.Panel9.Location = New System.Drawing.Point(119, 98)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(339, 32)
        Me.Panel9.TabIndex = 8
        '
        'Pnl_gm0202
        '
        Me.Pnl_gm0202.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0202.Location = New System.Drawing.Point(53, 16)
        Me.Pnl_gm0202.Name = "Pnl_gm0202"
        Me.Pnl_gm0202.Size = New System.Drawing.Size(139, 1)
        Me.Pnl_gm0202.TabIndex = 22
        '
        'Pnl_gm0102
        '
        Me.Pnl_gm0102.Controls.Add(Me.Label7)
        Me.Pnl_gm0102.Controls.Add(Me.Label8)
        Me.Pnl_gm0102.Location = New System.Drawing.Point(256, 1)
        Me.Pnl_gm0102.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0102.Name = "Pnl_gm0102"
        Me.Pnl_gm0102.Size = New System.Drawing.Size(77, 30)
        Me.Pnl_gm0102.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(49, 4)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 11)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 10)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "(kN/m  )"
        '
        'Lbl_gsj_02
        '
        Me.Lbl_gsj_02.AutoSize = True
        Me.Lbl_gsj_02.Location = New System.Drawing.Point(113, 10)
        Me.Lbl_gsj_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gsj_02.Name = "Lbl_gsj_02"
        Me.Lbl_gsj_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_gsj_02.TabIndex = 13
        Me.Lbl_gsj_02.Text = "≦"
        '
        'Lbl_gsj_01
        '
        Me.Lbl_gsj_01.AutoSize = True
        Me.Lbl_gsj_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gsj_01.Location = New System.Drawing.Point(172, 9)
        Me.Lbl_gsj_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gsj_01.Name = "Lbl_gsj_01"
        Me.Lbl_gsj_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_gsj_01.TabIndex = 1
        Me.Lbl_gsj_01.Text = "****.***"
        '
        'Lbl_gsj_00
        '
        Me.Lbl_gsj_00.AutoSize = True
        Me.Lbl_gsj_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_gsj_00.Location = New System.Drawing.Point(19, 9)
        Me.Lbl_gsj_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gsj_00.Name = "Lbl_gsj_00"
        Me.Lbl_gsj_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_gsj_00.TabIndex = 0
        Me.Lbl_gsj_00.Text = "****.***"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Pnl_gm0103)
        Me.Panel10.Controls.Add(Me.Lbl_tzi_02)
        Me.Panel10.Controls.Add(Me.Lbl_tzi_01)
        Me.Panel10.Controls.Add(Me.Lbl_tzi_00)
        Me.Panel10.Location = New System.Drawing.Point(119, 129)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(339, 32)
        Me.Panel10.TabIndex = 9
        '
        'Pnl_gm0103
        '
        Me.Pnl_gm0103.Controls.Add(Me.Lbl_tni06)
        Me.Pnl_gm0103.Controls.Add(Me.Lbl_tni07)
        Me.Pnl_gm0103.Location = New System.Drawing.Point(256, 1)
        Me.Pnl_gm0103.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0103.Name = "Pnl_gm0103"
        Me.Pnl_gm0103.Size = New System.Drawing.Size(77, 30)
        Me.Pnl_gm0103.TabIndex = 15
        '
        'Lbl_tni06
        '
        Me.Lbl_tni06.AutoSize = True
        Me.Lbl_tni06.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_tni06.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_tni06.Location = New System.Drawing.Point(55, 5)
        Me.Lbl_tni06.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tni06.Name = "Lbl_tni06"
        Me.Lbl_tni06.Size = New System.Drawing.Size(11, 11)
        Me.Lbl_tni06.TabIndex = 14
        Me.Lbl_tni06.Text = "2"
        '
        'Lbl_tni07
        '
        Me.Lbl_tni07.AutoSize = True
        Me.Lbl_tni07.Location = New System.Drawing.Point(7, 10)
        Me.Lbl_tni07.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tni07.Name = "Lbl_tni07"
        Me.Lbl_tni07.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_tni07.TabIndex = 13
        Me.Lbl_tni07.Text = "(N/mm  )"
        '
        'Lbl_tzi_02
        '
        Me.Lbl_tzi_02.AutoSize = True
        Me.Lbl_tzi_02.Location = New System.Drawing.Point(113, 10)
        Me.Lbl_tzi_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tzi_02.Name = "Lbl_tzi_02"
        Me.Lbl_tzi_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_tzi_02.TabIndex = 13
        Me.Lbl_tzi_02.Text = "≦"
        '
        'Lbl_tzi_01
        '
        Me.Lbl_tzi_01.AutoSize = True
        Me.Lbl_tzi_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_tzi_01.Location = New System.Drawing.Point(172, 9)
        Me.Lbl_tzi_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tzi_01.Name = "Lbl_tzi_01"
        Me.Lbl_tzi_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_tzi_01.TabIndex = 1
        Me.Lbl_tzi_01.Text = "****.***"
        '
        'Lbl_tzi_00
        '
        Me.Lbl_tzi_00.AutoSize = True
        Me.Lbl_tzi_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_tzi_00.Location = New System.Drawing.Point(19, 9)
        Me.Lbl_tzi_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_tzi_00.Name = "Lbl_tzi_00"
        Me.Lbl_tzi_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_tzi_00.TabIndex = 0
        Me.Lbl_tzi_00.Text = "****.***"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Pnl_gm0104)
        Me.Panel11.Controls.Add(Me.Lbl_hos_02)
        Me.Panel11.Controls.Add(Me.Lbl_hos_01)
        Me.Panel11.Controls.Add(Me.Lbl_hos_00)
        Me.Panel11.Location = New System.Drawing.Point(119, 160)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(339, 32)
        Me.Panel11.TabIndex = 10
        '
        'Pnl_gm0104
        '
        Me.Pnl_gm0104.Controls.Add(Me.Label11)
        Me.Pnl_gm0104.Controls.Add(Me.Label12)
        Me.Pnl_gm0104.Location = New System.Drawing.Point(256, 1)
        Me.Pnl_gm0104.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0104.Name = "Pnl_gm0104"
        Me.Pnl_gm0104.Size = New System.Drawing.Size(77, 30)
        Me.Pnl_gm0104.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(55, 5)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 11)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 10)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 15)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "(N/mm  )"
        '
        'Lbl_hos_02
        '
        Me.Lbl_hos_02.AutoSize = True
        Me.Lbl_hos_02.Location = New System.Drawing.Point(113, 10)
        Me.Lbl_hos_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_hos_02.Name = "Lbl_hos_02"
        Me.Lbl_hos_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_hos_02.TabIndex = 13
        Me.Lbl_hos_02.Text = "≦"
        '
        'Lbl_hos_01
        '
        Me.Lbl_hos_01.AutoSize = True
        Me.Lbl_hos_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_hos_01.Location = New System.Drawing.Point(172, 9)
        Me.Lbl_hos_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_hos_01.Name = "Lbl_hos_01"
        Me.Lbl_hos_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_hos_01.TabIndex = 1
        Me.Lbl_hos_01.Text = "****.***"
        '
        'Lbl_hos_00
        '
        Me.Lbl_hos_00.AutoSize = True
        Me.Lbl_hos_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_hos_00.Location = New System.Drawing.Point(19, 9)
        Me.Lbl_hos_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_hos_00.Name = "Lbl_hos_00"
        Me.Lbl_hos_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_hos_00.TabIndex = 0
        Me.Lbl_hos_00.Text = "****.***"
        '
        'Pnl_gm0010
        '
        Me.Pnl_gm0010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_gm0010.Controls.Add(Me.Lbl_gm_00)
        Me.Pnl_gm0010.Location = New System.Drawing.Point(4, 5)
        Me.Pnl_gm0010.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0010.Name = "Pnl_gm0010"
        Me.Pnl_gm0010.Size = New System.Drawing.Size(454, 32)
        Me.Pnl_gm0010.TabIndex = 11
        '
        'Lbl_gm_00
        '
        Me.Lbl_gm_00.AutoSize = True
        Me.Lbl_gm_00.Location = New System.Drawing.Point(19, 8)
        Me.Lbl_gm_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_00.Name = "Lbl_gm_00"
        Me.Lbl_gm_00.Size = New System.Drawing.Size(67, 15)
        Me.Lbl_gm_00.TabIndex = 0
        Me.Lbl_gm_00.Text = "検討条件"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Lbl_gm_01)
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.Lbl_gm_02)
        Me.Panel13.Controls.Add(Me.Lbl_gm_03)
        Me.Panel13.Controls.Add(Me.Lbl_gm_04)
        Me.Panel13.Controls.Add(Me.Label17)
        Me.Panel13.Controls.Add(Me.Panel19)
        Me.Panel13.Controls.Add(Me.Lbl_gm)
        Me.Panel13.Controls.Add(Me.Btn_gm03)
        Me.Panel13.Controls.Add(Me.Btn_gm02)
        Me.Panel13.Controls.Add(Me.Btn_gm01)
        Me.Panel13.Controls.Add(Me.Btn_gm00)
        Me.Panel13.Controls.Add(Me.Pnl_gm0010)
        Me.Panel13.Controls.Add(Me.Panel11)
        Me.Panel13.Controls.Add(Me.Panel10)
        Me.Panel13.Controls.Add(Me.Panel9)
        Me.Panel13.Controls.Add(Me.Panel8)
        Me.Panel13.Controls.Add(Me.Panel7)
        Me.Panel13.Location = New System.Drawing.Point(4, 2)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(462, 264)
        Me.Panel13.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(78, 67)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 32)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "後列"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(4, 230)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 32)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "根入れ長"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Controls.Add(Me.Lbl_nre_02)
        Me.Panel19.Controls.Add(Me.Lbl_nre_01)
        Me.Panel19.Controls.Add(Me.Lbl_nre_00)
        Me.Panel19.Location = New System.Drawing.Point(119, 230)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(339, 32)
        Me.Panel19.TabIndex = 21
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Location = New System.Drawing.Point(256, 1)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(77, 30)
        Me.Panel20.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 9)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 15)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "(m)"
        '
        'Lbl_nre_02
        '
        Me.Lbl_nre_02.AutoSize = True
        Me.Lbl_nre_02.Location = New System.Drawing.Point(113, 10)
        Me.Lbl_nre_02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nre_02.Name = "Lbl_nre_02"
        Me.Lbl_nre_02.Size = New System.Drawing.Size(22, 15)
        Me.Lbl_nre_02.TabIndex = 13
        Me.Lbl_nre_02.Text = "≦"
        '
        'Lbl_nre_01
        '
        Me.Lbl_nre_01.AutoSize = True
        Me.Lbl_nre_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nre_01.Location = New System.Drawing.Point(172, 9)
        Me.Lbl_nre_01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nre_01.Name = "Lbl_nre_01"
        Me.Lbl_nre_01.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nre_01.TabIndex = 1
        Me.Lbl_nre_01.Text = "****.***"
        '
        'Lbl_nre_00
        '
        Me.Lbl_nre_00.AutoSize = True
        Me.Lbl_nre_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nre_00.Location = New System.Drawing.Point(19, 9)
        Me.Lbl_nre_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nre_00.Name = "Lbl_nre_00"
        Me.Lbl_nre_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nre_00.TabIndex = 0
        Me.Lbl_nre_00.Text = "****.***"
        '
        'Lbl_gm
        '
        Me.Lbl_gm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm.Location = New System.Drawing.Point(4, 198)
        Me.Lbl_gm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm.Name = "Lbl_gm"
        Me.Lbl_gm.Size = New System.Drawing.Size(116, 28)
        Me.Lbl_gm.TabIndex = 18
        Me.Lbl_gm.Text = "Label9"
        Me.Lbl_gm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_gm03
        '
        Me.Btn_gm03.Location = New System.Drawing.Point(378, 198)
        Me.Btn_gm03.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm03.Name = "Btn_gm03"
        Me.Btn_gm03.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm03.TabIndex = 17
        Me.Btn_gm03.Text = ">>"
        Me.Btn_gm03.UseVisualStyleBackColor = True
        '
        'Btn_gm02
        '
        Me.Btn_gm02.Location = New System.Drawing.Point(293, 198)
        Me.Btn_gm02.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm02.Name = "Btn_gm02"
        Me.Btn_gm02.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm02.TabIndex = 16
        Me.Btn_gm02.Text = ">"
        Me.Btn_gm02.UseVisualStyleBackColor = True
        '
        'Btn_gm01
        '
        Me.Btn_gm01.Location = New System.Drawing.Point(208, 198)
        Me.Btn_gm01.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm01.Name = "Btn_gm01"
        Me.Btn_gm01.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm01.TabIndex = 15
        Me.Btn_gm01.Text = "<"
        Me.Btn_gm01.UseVisualStyleBackColor = True
        '
        'Btn_gm00
        '
        Me.Btn_gm00.Location = New System.Drawing.Point(124, 198)
        Me.Btn_gm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm00.Name = "Btn_gm00"
        Me.Btn_gm00.Size = New System.Drawing.Size(81, 29)
        Me.Btn_gm00.TabIndex = 14
        Me.Btn_gm00.Text = "<<"
        Me.Btn_gm00.UseVisualStyleBackColor = True
        '
        'Btn_gm_OK
        '
        Me.Btn_gm_OK.Location = New System.Drawing.Point(753, 336)
        Me.Btn_gm_OK.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm_OK.Name = "Btn_gm_OK"
        Me.Btn_gm_OK.Size = New System.Drawing.Size(145, 29)
        Me.Btn_gm_OK.TabIndex = 15
        Me.Btn_gm_OK.Text = "OK"
        Me.Btn_gm_OK.UseVisualStyleBackColor = True
        '
        'Btn_gm_Dsp
        '
        Me.Btn_gm_Dsp.Location = New System.Drawing.Point(606, 336)
        Me.Btn_gm_Dsp.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm_Dsp.Name = "Btn_gm_Dsp"
        Me.Btn_gm_Dsp.Size = New System.Drawing.Size(145, 29)
        Me.Btn_gm_Dsp.TabIndex = 19
        Me.Btn_gm_Dsp.Text = "一覧表示"
        Me.Btn_gm_Dsp.UseVisualStyleBackColor = True
        '
        'Panel78
        '
        Me.Panel78.Controls.Add(Me.Lbl_gm0008)
        Me.Panel78.Controls.Add(Me.Lbl_gm0007)
        Me.Panel78.Controls.Add(Me.Lbl_gm0002)
        Me.Panel78.Controls.Add(Me.Lbl_gm0006)
        Me.Panel78.Controls.Add(Me.Lbl_gm0005)
        Me.Panel78.Controls.Add(Me.Lbl_gm0001)
        Me.Panel78.Controls.Add(Me.Lbl_gm0004)
        Me.Panel78.Controls.Add(Me.Lbl_gm0003)
        Me.Panel78.Controls.Add(Me.Label300)
        Me.Panel78.Controls.Add(Me.Lbl_gm0000)
        Me.Panel78.Controls.Add(Me.GridofRslt1)
        Me.Panel78.Location = New System.Drawing.Point(469, 93)
        Me.Panel78.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(429, 238)
        Me.Panel78.TabIndex = 20
        '
        'Lbl_gm0008
        '
        Me.Lbl_gm0008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0008.Location = New System.Drawing.Point(392, 28)
        Me.Lbl_gm0008.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0008.Name = "Lbl_gm0008"
        Me.Lbl_gm0008.Size = New System.Drawing.Size(37, 60)
        Me.Lbl_gm0008.TabIndex = 54
        Me.Lbl_gm0008.Text = "引" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時"
        Me.Lbl_gm0008.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0007
        '
        Me.Lbl_gm0007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0007.Location = New System.Drawing.Point(356, 28)
        Me.Lbl_gm0007.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0007.Name = "Lbl_gm0007"
        Me.Lbl_gm0007.Size = New System.Drawing.Size(37, 60)
        Me.Lbl_gm0007.TabIndex = 53
        Me.Lbl_gm0007.Text = "押" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時"
        Me.Lbl_gm0007.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0002
        '
        Me.Lbl_gm0002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0002.Location = New System.Drawing.Point(356, 5)
        Me.Lbl_gm0002.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0002.Name = "Lbl_gm0002"
        Me.Lbl_gm0002.Size = New System.Drawing.Size(73, 24)
        Me.Lbl_gm0002.TabIndex = 52
        Me.Lbl_gm0002.Text = "津波時"
        Me.Lbl_gm0002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0006
        '
        Me.Lbl_gm0006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0006.Location = New System.Drawing.Point(320, 28)
        Me.Lbl_gm0006.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0006.Name = "Lbl_gm0006"
        Me.Lbl_gm0006.Size = New System.Drawing.Size(37, 60)
        Me.Lbl_gm0006.TabIndex = 51
        Me.Lbl_gm0006.Text = "港" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "側"
        Me.Lbl_gm0006.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0005
        '
        Me.Lbl_gm0005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0005.Location = New System.Drawing.Point(284, 28)
        Me.Lbl_gm0005.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0005.Name = "Lbl_gm0005"
        Me.Lbl_gm0005.Size = New System.Drawing.Size(37, 60)
        Me.Lbl_gm0005.TabIndex = 50
        Me.Lbl_gm0005.Text = "港" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "側"
        Me.Lbl_gm0005.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0001
        '
        Me.Lbl_gm0001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0001.Location = New System.Drawing.Point(284, 5)
        Me.Lbl_gm0001.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0001.Name = "Lbl_gm0001"
        Me.Lbl_gm0001.Size = New System.Drawing.Size(73, 24)
        Me.Lbl_gm0001.TabIndex = 49
        Me.Lbl_gm0001.Text = "地震時"
        Me.Lbl_gm0001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0004
        '
        Me.Lbl_gm0004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0004.Location = New System.Drawing.Point(248, 28)
        Me.Lbl_gm0004.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0004.Name = "Lbl_gm0004"
        Me.Lbl_gm0004.Size = New System.Drawing.Size(37, 60)
        Me.Lbl_gm0004.TabIndex = 48
        Me.Lbl_gm0004.Text = "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "谷"
        Me.Lbl_gm0004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0003
        '
        Me.Lbl_gm0003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0003.Location = New System.Drawing.Point(212, 28)
        Me.Lbl_gm0003.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0003.Name = "Lbl_gm0003"
        Me.Lbl_gm0003.Size = New System.Drawing.Size(37, 60)
        Me.Lbl_gm0003.TabIndex = 38
        Me.Lbl_gm0003.Text = "波" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "山"
        Me.Lbl_gm0003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label300
        '
        Me.Label300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label300.Location = New System.Drawing.Point(1, 5)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(212, 83)
        Me.Label300.TabIndex = 37
        Me.Label300.Text = "検討潮位"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_gm0000
        '
        Me.Lbl_gm0000.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm0000.Location = New System.Drawing.Point(212, 5)
        Me.Lbl_gm0000.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm0000.Name = "Lbl_gm0000"
        Me.Lbl_gm0000.Size = New System.Drawing.Size(73, 24)
        Me.Lbl_gm0000.TabIndex = 37
        Me.Lbl_gm0000.Text = "常時"
        Me.Lbl_gm0000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label24)
        Me.Panel32.Controls.Add(Me.Panel34)
        Me.Panel32.Controls.Add(Me.Lbl_gm_10)
        Me.Panel32.Controls.Add(Me.Label29)
        Me.Panel32.Controls.Add(Me.Panel35)
        Me.Panel32.Controls.Add(Me.Panel36)
        Me.Panel32.Location = New System.Drawing.Point(4, 266)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(462, 101)
        Me.Panel32.TabIndex = 24
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(4, 66)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 32)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "腹起し材"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Lbl_nm_20)
        Me.Panel34.Location = New System.Drawing.Point(119, 66)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(339, 32)
        Me.Panel34.TabIndex = 37
        '
        'Lbl_nm_20
        '
        Me.Lbl_nm_20.AutoSize = True
        Me.Lbl_nm_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nm_20.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_nm_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nm_20.Name = "Lbl_nm_20"
        Me.Lbl_nm_20.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nm_20.TabIndex = 0
        Me.Lbl_nm_20.Text = "****.***"
        '
        'Lbl_gm_10
        '
        Me.Lbl_gm_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_gm_10.Location = New System.Drawing.Point(4, 35)
        Me.Lbl_gm_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_gm_10.Name = "Lbl_gm_10"
        Me.Lbl_gm_10.Size = New System.Drawing.Size(116, 32)
        Me.Lbl_gm_10.TabIndex = 0
        Me.Lbl_gm_10.Text = "タイ材"
        Me.Lbl_gm_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(4, 4)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 32)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "前面矢板"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Lbl_nm_10)
        Me.Panel35.Location = New System.Drawing.Point(119, 35)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(339, 32)
        Me.Panel35.TabIndex = 35
        '
        'Lbl_nm_10
        '
        Me.Lbl_nm_10.AutoSize = True
        Me.Lbl_nm_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nm_10.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_nm_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nm_10.Name = "Lbl_nm_10"
        Me.Lbl_nm_10.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nm_10.TabIndex = 0
        Me.Lbl_nm_10.Text = "****.***"
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Lbl_nm_00)
        Me.Panel36.Location = New System.Drawing.Point(119, 4)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(339, 32)
        Me.Panel36.TabIndex = 34
        '
        'Lbl_nm_00
        '
        Me.Lbl_nm_00.AutoSize = True
        Me.Lbl_nm_00.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_nm_00.Location = New System.Drawing.Point(7, 8)
        Me.Lbl_nm_00.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_nm_00.Name = "Lbl_nm_00"
        Me.Lbl_nm_00.Size = New System.Drawing.Size(71, 15)
        Me.Lbl_nm_00.TabIndex = 0
        Me.Lbl_nm_00.Text = "****.***"
        '
        'GridofRslt1
        '
        Me.GridofRslt1.AEC_Cell_Col_Flg = True
        Me.GridofRslt1.AEC_Cell_EditFlg = True
        Me.GridofRslt1.AEC_Cell_MAX_Value = 0
        Me.GridofRslt1.AEC_Cell_MIN_Value = 0
        Me.GridofRslt1.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRslt1.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRslt1.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRslt1.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRslt1.AEC_EnterFlg = False
        Me.GridofRslt1.AEC_GridName = ""
        Me.GridofRslt1.AEC_Gyo_CFlg = False
        Me.GridofRslt1.AEC_Gyo_Nmax = 0
        Me.GridofRslt1.AEC_HelpMsgCtl = Nothing
        Me.GridofRslt1.AEC_HelpMsgFlag = False
        Me.GridofRslt1.Aec_Img_Click_Flg = True
        Me.GridofRslt1.AEC_Img_Enb_Change = 0
        Me.GridofRslt1.AEC_KeyCmdDelFlg = False
        Me.GridofRslt1.AEC_LeaveEv_Flg = 0
        Me.GridofRslt1.AEC_LineMenuFlag = False
        Me.GridofRslt1.AEC_LineNoFlag = False
        Me.GridofRslt1.AEC_ReadOnly_Flg = False
        Me.GridofRslt1.AEC_RowCount = 0
        Me.GridofRslt1.AEC_SelectCellColor_Flg = False
        Me.GridofRslt1.AEC_Txt_Enb_Change = 0
        Me.GridofRslt1.AllowUserToAddRows = False
        Me.GridofRslt1.AllowUserToDeleteRows = False
        Me.GridofRslt1.AllowUserToResizeColumns = False
        Me.GridofRslt1.AllowUserToResizeRows = False
        Me.GridofRslt1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofRslt1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt1.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofRslt1.Location = New System.Drawing.Point(1, 87)
        Me.GridofRslt1.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRslt1.Name = "GridofRslt1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofRslt1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt1.RowTemplate.Height = 18
        Me.GridofRslt1.ShowCellToolTips = False
        Me.GridofRslt1.Size = New System.Drawing.Size(428, 145)
        Me.GridofRslt1.TabIndex = 0
        '
        'GridofRslt0
        '
        Me.GridofRslt0.AEC_Cell_Col_Flg = True
        Me.GridofRslt0.AEC_Cell_EditFlg = True
        Me.GridofRslt0.AEC_Cell_MAX_Value = 0
        Me.GridofRslt0.AEC_Cell_MIN_Value = 0
        Me.GridofRslt0.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofRslt0.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofRslt0.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofRslt0.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofRslt0.AEC_EnterFlg = False
        Me.GridofRslt0.AEC_GridName = ""
        Me.GridofRslt0.AEC_Gyo_CFlg = False
        Me.GridofRslt0.AEC_Gyo_Nmax = 0
        Me.GridofRslt0.AEC_HelpMsgCtl = Nothing
        Me.GridofRslt0.AEC_HelpMsgFlag = False
        Me.GridofRslt0.Aec_Img_Click_Flg = True
        Me.GridofRslt0.AEC_Img_Enb_Change = 0
        Me.GridofRslt0.AEC_KeyCmdDelFlg = False
        Me.GridofRslt0.AEC_LeaveEv_Flg = 0
        Me.GridofRslt0.AEC_LineMenuFlag = False
        Me.GridofRslt0.AEC_LineNoFlag = False
        Me.GridofRslt0.AEC_ReadOnly_Flg = False
        Me.GridofRslt0.AEC_RowCount = 0
        Me.GridofRslt0.AEC_SelectCellColor_Flg = False
        Me.GridofRslt0.AEC_Txt_Enb_Change = 0
        Me.GridofRslt0.AllowUserToAddRows = False
        Me.GridofRslt0.AllowUserToDeleteRows = False
        Me.GridofRslt0.AllowUserToResizeColumns = False
        Me.GridofRslt0.AllowUserToResizeRows = False
        Me.GridofRslt0.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofRslt0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt0.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofRslt0.Location = New System.Drawing.Point(470, 7)
        Me.GridofRslt0.Margin = New System.Windows.Forms.Padding(4)
        Me.GridofRslt0.Name = "GridofRslt0"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt0.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofRslt0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt0.RowTemplate.Height = 18
        Me.GridofRslt0.ShowCellToolTips = False
        Me.GridofRslt0.Size = New System.Drawing.Size(428, 85)
        Me.GridofRslt0.TabIndex = 13
        '
        'frmRslt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 372)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel78)
        Me.Controls.Add(Me.GridofRslt0)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Btn_gm_Dsp)
        Me.Controls.Add(Me.Btn_gm_OK)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmRslt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "計算結果"
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Pnl_gm0100.ResumeLayout(False)
        Me.Pnl_gm0100.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Pnl_gm0101.ResumeLayout(False)
        Me.Pnl_gm0101.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Pnl_gm0102.ResumeLayout(False)
        Me.Pnl_gm0102.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Pnl_gm0103.ResumeLayout(False)
        Me.Pnl_gm0103.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Pnl_gm0104.ResumeLayout(False)
        Me.Pnl_gm0104.PerformLayout()
        Me.Pnl_gm0010.ResumeLayout(False)
        Me.Pnl_gm0010.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.GridofRslt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofRslt0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_gm_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm_04 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm_03 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_ork_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_00 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_ork_12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_ork_10 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gsj_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gsj_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gsj_00 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_tzi_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_tzi_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_tzi_00 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_hos_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_hos_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_hos_00 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0010 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm_00 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0100 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0101 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0102 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0103 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_tni06 As System.Windows.Forms.Label
    Friend WithEvents Lbl_tni07 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0104 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Btn_gm03 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm02 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm01 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm00 As System.Windows.Forms.Button
    Friend WithEvents Lbl_gm As System.Windows.Forms.Label
    Friend WithEvents Btn_gm_Dsp As System.Windows.Forms.Button
    Friend WithEvents GridofRslt0 As BRARENIX.AEC_GRID
    Friend WithEvents Btn_gm_OK As System.Windows.Forms.Button
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_nre_02 As System.Windows.Forms.Label
    Friend WithEvents Lbl_nre_01 As System.Windows.Forms.Label
    Friend WithEvents Lbl_nre_00 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_gm0000 As System.Windows.Forms.Label
    Friend WithEvents GridofRslt1 As BRARENIX.AEC_GRID
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0008 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0007 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0002 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0006 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0005 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0001 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0004 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm0003 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pnl_gm0200 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_gm0201 As System.Windows.Forms.Panel
    Friend WithEvents Pnl_gm0202 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nm_20 As System.Windows.Forms.Label
    Friend WithEvents Lbl_gm_10 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nm_10 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nm_00 As System.Windows.Forms.Label
End Class
