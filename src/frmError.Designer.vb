<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmError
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
        Me.LblErTitl = New System.Windows.Forms.Label()
        Me.Txt_ErMsg = New System.Windows.Forms.TextBox()
        Me.Btn_Help = New System.Windows.Forms.Button()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblErTitl
        '
        Me.LblErTitl.AutoSize = True
        Me.LblErTitl.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblErTitl.Location = New System.Drawing.Point(12, 12)
        Me.LblErTitl.Name = "LblErTitl"
        Me.LblErTitl.Size = New System.Drawing.Size(40, 16)
        Me.LblErTitl.TabIndex = 0
        Me.LblErTitl.Text = "項目"
        '
        'Txt_ErMsg
        '
        Me.Txt_ErMsg.Location = New System.Drawing.Point(14, 40)
        Me.Txt_ErMsg.Multiline = True
        Me.Txt_ErMsg.Name = "Txt_ErMsg"
        Me.Txt_ErMsg.ReadOnly = True
        Me.Txt_ErMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_ErMsg.Size = New System.Drawing.Size(396, 100)
        Me.Txt_ErMsg.TabIndex = 1
        Me.Txt_ErMsg.TabStop = False
        '
        'Btn_Help
        '
        Me.Btn_Help.Location = New System.Drawing.Point(254, 152)
        Me.Btn_Help.Name = "Btn_Help"
        Me.Btn_Help.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Help.TabIndex = 3
        Me.Btn_Help.Text = "ヘルプ"
        Me.Btn_Help.UseVisualStyleBackColor = True
        '
        'Btn_OK
        '
        Me.Btn_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Btn_OK.Location = New System.Drawing.Point(335, 152)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.Btn_OK.TabIndex = 2
        Me.Btn_OK.Text = "OK"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'frmError
        '
        Me.AcceptButton = Me.Btn_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 187)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Help)
        Me.Controls.Add(Me.Txt_ErMsg)
        Me.Controls.Add(Me.LblErTitl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmError"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "入力エラー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblErTitl As Label
    Friend WithEvents Txt_ErMsg As TextBox
    Friend WithEvents Btn_Help As Button
    Friend WithEvents Btn_OK As Button
End Class
