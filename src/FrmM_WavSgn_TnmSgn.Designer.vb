<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_WavSgn_TnmSgn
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
        Me.Tab_C999 = New System.Windows.Forms.TabControl()
        Me.Tab_P050 = New System.Windows.Forms.TabPage()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.GroupBox84 = New System.Windows.Forms.GroupBox()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.GroupBox85 = New System.Windows.Forms.GroupBox()
        Me.Pnl_gm0513 = New System.Windows.Forms.Panel()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Txt_gm0513 = New System.Windows.Forms.TextBox()
        Me.Opt_gm0517 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0516 = New System.Windows.Forms.RadioButton()
        Me.GroupBox86 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0515 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0514 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0512 = New System.Windows.Forms.Panel()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Txt_gm0512 = New System.Windows.Forms.TextBox()
        Me.GroupBox87 = New System.Windows.Forms.GroupBox()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.GroupBox99 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0513 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0512 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0511 = New System.Windows.Forms.Panel()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Txt_gm0511 = New System.Windows.Forms.TextBox()
        Me.GroupBox100 = New System.Windows.Forms.GroupBox()
        Me.Opt_gm0511 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0510 = New System.Windows.Forms.RadioButton()
        Me.Pnl_gm0510 = New System.Windows.Forms.Panel()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Txt_gm0510 = New System.Windows.Forms.TextBox()
        Me.Tab_Tnm00 = New System.Windows.Forms.TabControl()
        Me.Bt_Help0502 = New System.Windows.Forms.Button()
        Me.Pic_gm0500 = New System.Windows.Forms.PictureBox()
        Me.Tab_C999.SuspendLayout()
        Me.Tab_P050.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.GroupBox84.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.GroupBox85.SuspendLayout()
        Me.Pnl_gm0513.SuspendLayout()
        Me.GroupBox86.SuspendLayout()
        Me.Pnl_gm0512.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.GroupBox99.SuspendLayout()
        Me.Pnl_gm0511.SuspendLayout()
        Me.GroupBox100.SuspendLayout()
        Me.Pnl_gm0510.SuspendLayout()
        CType(Me.Pic_gm0500, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tab_C999
        '
        Me.Tab_C999.Controls.Add(Me.Tab_P050)
        Me.Tab_C999.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C999.Location = New System.Drawing.Point(13, 34)
        Me.Tab_C999.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C999.Name = "Tab_C999"
        Me.Tab_C999.SelectedIndex = 0
        Me.Tab_C999.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C999.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C999.TabIndex = 31
        '
        'Tab_P050
        '
        Me.Tab_P050.Controls.Add(Me.Panel53)
        Me.Tab_P050.Controls.Add(Me.Tab_Tnm00)
        Me.Tab_P050.Controls.Add(Me.Bt_Help0502)
        Me.Tab_P050.Controls.Add(Me.Pic_gm0500)
        Me.Tab_P050.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P050.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P050.Name = "Tab_P050"
        Me.Tab_P050.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P050.TabIndex = 1
        Me.Tab_P050.Text = "津波(押波時)"
        Me.Tab_P050.UseVisualStyleBackColor = True
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.GroupBox84)
        Me.Panel53.Controls.Add(Me.GroupBox87)
        Me.Panel53.Location = New System.Drawing.Point(3, 10)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(351, 242)
        Me.Panel53.TabIndex = 0
        '
        'GroupBox84
        '
        Me.GroupBox84.Controls.Add(Me.Panel54)
        Me.GroupBox84.Location = New System.Drawing.Point(178, 4)
        Me.GroupBox84.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox84.Size = New System.Drawing.Size(170, 236)
        Me.GroupBox84.TabIndex = 1
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "港内"
        '
        'Panel54
        '
        Me.Panel54.Controls.Add(Me.GroupBox85)
        Me.Panel54.Controls.Add(Me.GroupBox86)
        Me.Panel54.Location = New System.Drawing.Point(7, 18)
        Me.Panel54.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(159, 214)
        Me.Panel54.TabIndex = 40
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.Pnl_gm0513)
        Me.GroupBox85.Controls.Add(Me.Opt_gm0517)
        Me.GroupBox85.Controls.Add(Me.Opt_gm0516)
        Me.GroupBox85.Location = New System.Drawing.Point(4, 108)
        Me.GroupBox85.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox85.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox85.TabIndex = 1
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "津波作用下限高"
        '
        'Pnl_gm0513
        '
        Me.Pnl_gm0513.Controls.Add(Me.Label209)
        Me.Pnl_gm0513.Controls.Add(Me.Txt_gm0513)
        Me.Pnl_gm0513.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0513.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0513.Name = "Pnl_gm0513"
        Me.Pnl_gm0513.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0513.TabIndex = 2
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(4, 8)
        Me.Label209.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(28, 15)
        Me.Label209.TabIndex = 28
        Me.Label209.Text = "(m)"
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
        'Opt_gm0517
        '
        Me.Opt_gm0517.AutoSize = True
        Me.Opt_gm0517.Location = New System.Drawing.Point(17, 45)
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
        Me.Opt_gm0516.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0516.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0516.Name = "Opt_gm0516"
        Me.Opt_gm0516.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0516.TabIndex = 0
        Me.Opt_gm0516.TabStop = True
        Me.Opt_gm0516.Text = "自動設定"
        Me.Opt_gm0516.UseVisualStyleBackColor = True
        '
        'GroupBox86
        '
        Me.GroupBox86.Controls.Add(Me.Opt_gm0515)
        Me.GroupBox86.Controls.Add(Me.Opt_gm0514)
        Me.GroupBox86.Controls.Add(Me.Pnl_gm0512)
        Me.GroupBox86.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox86.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox86.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox86.TabIndex = 0
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "津波作用上限高"
        '
        'Opt_gm0515
        '
        Me.Opt_gm0515.AutoSize = True
        Me.Opt_gm0515.Location = New System.Drawing.Point(17, 45)
        Me.Opt_gm0515.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0515.Name = "Opt_gm0515"
        Me.Opt_gm0515.Size = New System.Drawing.Size(111, 19)
        Me.Opt_gm0515.TabIndex = 1
        Me.Opt_gm0515.TabStop = True
        Me.Opt_gm0515.Text = "入力値を使用"
        Me.Opt_gm0515.UseVisualStyleBackColor = True
        '
        'Opt_gm0514
        '
        Me.Opt_gm0514.AutoSize = True
        Me.Opt_gm0514.Location = New System.Drawing.Point(17, 19)
        Me.Opt_gm0514.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0514.Name = "Opt_gm0514"
        Me.Opt_gm0514.Size = New System.Drawing.Size(85, 19)
        Me.Opt_gm0514.TabIndex = 0
        Me.Opt_gm0514.TabStop = True
        Me.Opt_gm0514.Text = "自動設定"
        Me.Opt_gm0514.UseVisualStyleBackColor = True
        '
        'Pnl_gm0512
        '
        Me.Pnl_gm0512.Controls.Add(Me.Label290)
        Me.Pnl_gm0512.Controls.Add(Me.Txt_gm0512)
        Me.Pnl_gm0512.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0512.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0512.Name = "Pnl_gm0512"
        Me.Pnl_gm0512.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0512.TabIndex = 2
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(4, 8)
        Me.Label290.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(28, 15)
        Me.Label290.TabIndex = 28
        Me.Label290.Text = "(m)"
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
        'GroupBox87
        '
        Me.GroupBox87.Controls.Add(Me.Panel55)
        Me.GroupBox87.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox87.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox87.Size = New System.Drawing.Size(170, 236)
        Me.GroupBox87.TabIndex = 0
        Me.GroupBox87.TabStop = False
        Me.GroupBox87.Text = "港外"
        '
        'Panel55
        '
        Me.Panel55.Controls.Add(Me.GroupBox99)
        Me.Panel55.Controls.Add(Me.GroupBox100)
        Me.Panel55.Location = New System.Drawing.Point(7, 18)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(159, 214)
        Me.Panel55.TabIndex = 40
        '
        'GroupBox99
        '
        Me.GroupBox99.Controls.Add(Me.Opt_gm0513)
        Me.GroupBox99.Controls.Add(Me.Opt_gm0512)
        Me.GroupBox99.Controls.Add(Me.Pnl_gm0511)
        Me.GroupBox99.Location = New System.Drawing.Point(4, 108)
        Me.GroupBox99.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox99.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox99.TabIndex = 1
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "津波作用下限高"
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
        'Pnl_gm0511
        '
        Me.Pnl_gm0511.Controls.Add(Me.Label291)
        Me.Pnl_gm0511.Controls.Add(Me.Txt_gm0511)
        Me.Pnl_gm0511.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0511.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0511.Name = "Pnl_gm0511"
        Me.Pnl_gm0511.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0511.TabIndex = 2
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(4, 8)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(28, 15)
        Me.Label291.TabIndex = 28
        Me.Label291.Text = "(m)"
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
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.Opt_gm0511)
        Me.GroupBox100.Controls.Add(Me.Opt_gm0510)
        Me.GroupBox100.Controls.Add(Me.Pnl_gm0510)
        Me.GroupBox100.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox100.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox100.Size = New System.Drawing.Size(152, 101)
        Me.GroupBox100.TabIndex = 0
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "津波作用上限高"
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
        'Pnl_gm0510
        '
        Me.Pnl_gm0510.Controls.Add(Me.Label292)
        Me.Pnl_gm0510.Controls.Add(Me.Txt_gm0510)
        Me.Pnl_gm0510.Location = New System.Drawing.Point(18, 68)
        Me.Pnl_gm0510.Margin = New System.Windows.Forms.Padding(4)
        Me.Pnl_gm0510.Name = "Pnl_gm0510"
        Me.Pnl_gm0510.Size = New System.Drawing.Size(122, 26)
        Me.Pnl_gm0510.TabIndex = 2
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(4, 8)
        Me.Label292.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(28, 15)
        Me.Label292.TabIndex = 28
        Me.Label292.Text = "(m)"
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
        'Tab_Tnm00
        '
        Me.Tab_Tnm00.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_Tnm00.Location = New System.Drawing.Point(4, 256)
        Me.Tab_Tnm00.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_Tnm00.Name = "Tab_Tnm00"
        Me.Tab_Tnm00.SelectedIndex = 0
        Me.Tab_Tnm00.Size = New System.Drawing.Size(928, 270)
        Me.Tab_Tnm00.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_Tnm00.TabIndex = 1
        '
        'Bt_Help0502
        '
        Me.Bt_Help0502.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0502.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0502.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0502.Name = "Bt_Help0502"
        Me.Bt_Help0502.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0502.TabIndex = 30
        Me.Bt_Help0502.Text = "ヘルプ"
        Me.Bt_Help0502.UseVisualStyleBackColor = True
        '
        'Pic_gm0500
        '
        Me.Pic_gm0500.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0500.Location = New System.Drawing.Point(356, 9)
        Me.Pic_gm0500.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0500.Name = "Pic_gm0500"
        Me.Pic_gm0500.Size = New System.Drawing.Size(504, 244)
        Me.Pic_gm0500.TabIndex = 31
        Me.Pic_gm0500.TabStop = False
        '
        'FrmM_WavSgn_TnmSgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 759)
        Me.Controls.Add(Me.Tab_C999)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_WavSgn_TnmSgn"
        Me.Text = "FrmM_TnmSgn"
        Me.Tab_C999.ResumeLayout(False)
        Me.Tab_P050.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.GroupBox84.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.GroupBox85.ResumeLayout(False)
        Me.GroupBox85.PerformLayout()
        Me.Pnl_gm0513.ResumeLayout(False)
        Me.Pnl_gm0513.PerformLayout()
        Me.GroupBox86.ResumeLayout(False)
        Me.GroupBox86.PerformLayout()
        Me.Pnl_gm0512.ResumeLayout(False)
        Me.Pnl_gm0512.PerformLayout()
        Me.GroupBox87.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.GroupBox99.ResumeLayout(False)
        Me.GroupBox99.PerformLayout()
        Me.Pnl_gm0511.ResumeLayout(False)
        Me.Pnl_gm0511.PerformLayout()
        Me.GroupBox100.ResumeLayout(False)
        Me.GroupBox100.PerformLayout()
        Me.Pnl_gm0510.ResumeLayout(False)
        Me.Pnl_gm0510.PerformLayout()
        CType(Me.Pic_gm0500, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C999 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P050 As System.Windows.Forms.TabPage
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox84 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox85 As System.Windows.Forms.GroupBox
    Friend WithEvents Pnl_gm0513 As System.Windows.Forms.Panel
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0513 As System.Windows.Forms.TextBox
    Friend WithEvents Opt_gm0517 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0516 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox86 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0515 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0514 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm0512 As System.Windows.Forms.Panel
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0512 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox87 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox99 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0513 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0512 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm0511 As System.Windows.Forms.Panel
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0511 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox100 As System.Windows.Forms.GroupBox
    Friend WithEvents Opt_gm0511 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0510 As System.Windows.Forms.RadioButton
    Friend WithEvents Pnl_gm0510 As System.Windows.Forms.Panel
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Txt_gm0510 As System.Windows.Forms.TextBox
    Friend WithEvents Tab_Tnm00 As System.Windows.Forms.TabControl
    Friend WithEvents Bt_Help0502 As System.Windows.Forms.Button
    Friend WithEvents Pic_gm0500 As System.Windows.Forms.PictureBox
End Class
