<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmM_MskDat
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmM_MskDat))
        Me.Tab_C007 = New System.Windows.Forms.TabControl()
        Me.Tab_P070 = New System.Windows.Forms.TabPage()
        Me.Pic_gm0700 = New System.Windows.Forms.PictureBox()
        Me.Pnl_gm0700 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Cmb_gm0700 = New System.Windows.Forms.ComboBox()
        Me.Btn_gm0703 = New System.Windows.Forms.Button()
        Me.Btn_gm0702 = New System.Windows.Forms.Button()
        Me.Btn_gm0700 = New System.Windows.Forms.Button()
        Me.Btn_gm0701 = New System.Windows.Forms.Button()
        Me.Panel86 = New System.Windows.Forms.Panel()
        Me.Btn_gm0710 = New System.Windows.Forms.Button()
        Me.Opt_gm0701 = New System.Windows.Forms.RadioButton()
        Me.Opt_gm0700 = New System.Windows.Forms.RadioButton()
        Me.Bt_Help0700 = New System.Windows.Forms.Button()
        Me.Sb_V_gm = New System.Windows.Forms.VScrollBar()
        Me.Sb_H_gm = New System.Windows.Forms.HScrollBar()
        Me.Tab_C007.SuspendLayout()
        Me.Tab_P070.SuspendLayout()
        CType(Me.Pic_gm0700, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_gm0700.SuspendLayout()
        Me.Panel84.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab_C007
        '
        Me.Tab_C007.Controls.Add(Me.Tab_P070)
        Me.Tab_C007.ItemSize = New System.Drawing.Size(160, 24)
        Me.Tab_C007.Location = New System.Drawing.Point(22, 55)
        Me.Tab_C007.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_C007.Name = "Tab_C007"
        Me.Tab_C007.SelectedIndex = 0
        Me.Tab_C007.Size = New System.Drawing.Size(944, 566)
        Me.Tab_C007.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab_C007.TabIndex = 20
        '
        'Tab_P070
        '
        Me.Tab_P070.Controls.Add(Me.Pic_gm0700)
        Me.Tab_P070.Controls.Add(Me.Pnl_gm0700)
        Me.Tab_P070.Controls.Add(Me.Bt_Help0700)
        Me.Tab_P070.Controls.Add(Me.Sb_V_gm)
        Me.Tab_P070.Controls.Add(Me.Sb_H_gm)
        Me.Tab_P070.Location = New System.Drawing.Point(4, 28)
        Me.Tab_P070.Margin = New System.Windows.Forms.Padding(4)
        Me.Tab_P070.Name = "Tab_P070"
        Me.Tab_P070.Padding = New System.Windows.Forms.Padding(4)
        Me.Tab_P070.Size = New System.Drawing.Size(936, 534)
        Me.Tab_P070.TabIndex = 0
        Me.Tab_P070.Text = "検討模式図"
        Me.Tab_P070.UseVisualStyleBackColor = True
        '
        'Pic_gm0700
        '
        Me.Pic_gm0700.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic_gm0700.BackColor = System.Drawing.Color.Black
        Me.Pic_gm0700.Location = New System.Drawing.Point(13, 27)
        Me.Pic_gm0700.Margin = New System.Windows.Forms.Padding(4)
        Me.Pic_gm0700.Name = "Pic_gm0700"
        Me.Pic_gm0700.Size = New System.Drawing.Size(903, 466)
        Me.Pic_gm0700.TabIndex = 19
        Me.Pic_gm0700.TabStop = False
        '
        'Pnl_gm0700
        '
        Me.Pnl_gm0700.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pnl_gm0700.BackColor = System.Drawing.Color.Black
        Me.Pnl_gm0700.Controls.Add(Me.Panel84)
        Me.Pnl_gm0700.Controls.Add(Me.Panel86)
        Me.Pnl_gm0700.Location = New System.Drawing.Point(13, 493)
        Me.Pnl_gm0700.Name = "Pnl_gm0700"
        Me.Pnl_gm0700.Size = New System.Drawing.Size(903, 26)
        Me.Pnl_gm0700.TabIndex = 89
        '
        'Panel84
        '
        Me.Panel84.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel84.BackColor = System.Drawing.Color.Black
        Me.Panel84.Controls.Add(Me.Panel77)
        Me.Panel84.Controls.Add(Me.Btn_gm0703)
        Me.Panel84.Controls.Add(Me.Btn_gm0702)
        Me.Panel84.Controls.Add(Me.Btn_gm0700)
        Me.Panel84.Controls.Add(Me.Btn_gm0701)
        Me.Panel84.Location = New System.Drawing.Point(477, 0)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(425, 26)
        Me.Panel84.TabIndex = 21
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.SystemColors.Control
        Me.Panel77.Controls.Add(Me.Cmb_gm0700)
        Me.Panel77.Location = New System.Drawing.Point(25, 1)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(262, 23)
        Me.Panel77.TabIndex = 90
        '
        'Cmb_gm0700
        '
        Me.Cmb_gm0700.BackColor = System.Drawing.SystemColors.Control
        Me.Cmb_gm0700.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_gm0700.FormattingEnabled = True
        Me.Cmb_gm0700.Location = New System.Drawing.Point(0, 0)
        Me.Cmb_gm0700.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb_gm0700.Name = "Cmb_gm0700"
        Me.Cmb_gm0700.Size = New System.Drawing.Size(262, 23)
        Me.Cmb_gm0700.TabIndex = 0
        '
        'Btn_gm0703
        '
        Me.Btn_gm0703.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0703.Location = New System.Drawing.Point(389, 0)
        Me.Btn_gm0703.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0703.Name = "Btn_gm0703"
        Me.Btn_gm0703.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0703.TabIndex = 4
        Me.Btn_gm0703.Text = ">>"
        Me.Btn_gm0703.UseVisualStyleBackColor = False
        '
        'Btn_gm0702
        '
        Me.Btn_gm0702.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0702.Location = New System.Drawing.Point(355, 0)
        Me.Btn_gm0702.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0702.Name = "Btn_gm0702"
        Me.Btn_gm0702.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0702.TabIndex = 3
        Me.Btn_gm0702.Text = ">"
        Me.Btn_gm0702.UseVisualStyleBackColor = False
        '
        'Btn_gm0700
        '
        Me.Btn_gm0700.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0700.Location = New System.Drawing.Point(287, 0)
        Me.Btn_gm0700.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0700.Name = "Btn_gm0700"
        Me.Btn_gm0700.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0700.TabIndex = 1
        Me.Btn_gm0700.Text = "<<"
        Me.Btn_gm0700.UseVisualStyleBackColor = False
        '
        'Btn_gm0701
        '
        Me.Btn_gm0701.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0701.Location = New System.Drawing.Point(321, 0)
        Me.Btn_gm0701.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0701.Name = "Btn_gm0701"
        Me.Btn_gm0701.Size = New System.Drawing.Size(35, 25)
        Me.Btn_gm0701.TabIndex = 2
        Me.Btn_gm0701.Text = "<"
        Me.Btn_gm0701.UseVisualStyleBackColor = False
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Black
        Me.Panel86.Controls.Add(Me.Btn_gm0710)
        Me.Panel86.Controls.Add(Me.Opt_gm0701)
        Me.Panel86.Controls.Add(Me.Opt_gm0700)
        Me.Panel86.Location = New System.Drawing.Point(1, 0)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(89, 26)
        Me.Panel86.TabIndex = 89
        '
        'Btn_gm0710
        '
        Me.Btn_gm0710.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_gm0710.Image = CType(resources.GetObject("Btn_gm0710.Image"), System.Drawing.Image)
        Me.Btn_gm0710.Location = New System.Drawing.Point(49, 1)
        Me.Btn_gm0710.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_gm0710.Name = "Btn_gm0710"
        Me.Btn_gm0710.Size = New System.Drawing.Size(24, 24)
        Me.Btn_gm0710.TabIndex = 3
        Me.Btn_gm0710.UseVisualStyleBackColor = False
        '
        'Opt_gm0701
        '
        Me.Opt_gm0701.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0701.AutoEllipsis = True
        Me.Opt_gm0701.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_gm0701.Image = CType(resources.GetObject("Opt_gm0701.Image"), System.Drawing.Image)
        Me.Opt_gm0701.Location = New System.Drawing.Point(25, 1)
        Me.Opt_gm0701.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0701.Name = "Opt_gm0701"
        Me.Opt_gm0701.Size = New System.Drawing.Size(24, 24)
        Me.Opt_gm0701.TabIndex = 2
        Me.Opt_gm0701.TabStop = True
        Me.Opt_gm0701.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0701.UseVisualStyleBackColor = False
        '
        'Opt_gm0700
        '
        Me.Opt_gm0700.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_gm0700.AutoEllipsis = True
        Me.Opt_gm0700.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_gm0700.Image = CType(resources.GetObject("Opt_gm0700.Image"), System.Drawing.Image)
        Me.Opt_gm0700.Location = New System.Drawing.Point(1, 1)
        Me.Opt_gm0700.Margin = New System.Windows.Forms.Padding(4)
        Me.Opt_gm0700.Name = "Opt_gm0700"
        Me.Opt_gm0700.Size = New System.Drawing.Size(24, 24)
        Me.Opt_gm0700.TabIndex = 1
        Me.Opt_gm0700.TabStop = True
        Me.Opt_gm0700.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_gm0700.UseVisualStyleBackColor = False
        '
        'Bt_Help0700
        '
        Me.Bt_Help0700.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_Help0700.Location = New System.Drawing.Point(863, 4)
        Me.Bt_Help0700.Margin = New System.Windows.Forms.Padding(4)
        Me.Bt_Help0700.Name = "Bt_Help0700"
        Me.Bt_Help0700.Size = New System.Drawing.Size(60, 22)
        Me.Bt_Help0700.TabIndex = 20
        Me.Bt_Help0700.Text = "ヘルプ"
        Me.Bt_Help0700.UseVisualStyleBackColor = True
        '
        'Sb_V_gm
        '
        Me.Sb_V_gm.Location = New System.Drawing.Point(33, 5)
        Me.Sb_V_gm.Minimum = -100
        Me.Sb_V_gm.Name = "Sb_V_gm"
        Me.Sb_V_gm.Size = New System.Drawing.Size(473, 521)
        Me.Sb_V_gm.TabIndex = 4
        Me.Sb_V_gm.Visible = False
        '
        'Sb_H_gm
        '
        Me.Sb_H_gm.Location = New System.Drawing.Point(12, 24)
        Me.Sb_H_gm.Minimum = -100
        Me.Sb_H_gm.Name = "Sb_H_gm"
        Me.Sb_H_gm.Size = New System.Drawing.Size(673, 386)
        Me.Sb_H_gm.TabIndex = 5
        Me.Sb_H_gm.Visible = False
        '
        'FrmM_MskDat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 976)
        Me.Controls.Add(Me.Tab_C007)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmM_MskDat"
        Me.Text = "FrmM_MskDat"
        Me.Tab_C007.ResumeLayout(False)
        Me.Tab_P070.ResumeLayout(False)
        CType(Me.Pic_gm0700, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_gm0700.ResumeLayout(False)
        Me.Panel84.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel86.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Tab_C007 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_P070 As System.Windows.Forms.TabPage
    Friend WithEvents Pic_gm0700 As System.Windows.Forms.PictureBox
    Friend WithEvents Pnl_gm0700 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents Cmb_gm0700 As System.Windows.Forms.ComboBox
    Friend WithEvents Btn_gm0703 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0702 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0700 As System.Windows.Forms.Button
    Friend WithEvents Btn_gm0701 As System.Windows.Forms.Button
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Btn_gm0710 As System.Windows.Forms.Button
    Friend WithEvents Opt_gm0701 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_gm0700 As System.Windows.Forms.RadioButton
    Friend WithEvents Bt_Help0700 As System.Windows.Forms.Button
    Friend WithEvents Sb_V_gm As System.Windows.Forms.VScrollBar
    Friend WithEvents Sb_H_gm As System.Windows.Forms.HScrollBar
End Class
