<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPDKouYaita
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
        Me.Gpb_APD00 = New System.Windows.Forms.GroupBox()
        Me.GridofAPDYit = New AEC_GRID()
        Me.Bt_Add = New System.Windows.Forms.Button()
        Me.Bt_Del = New System.Windows.Forms.Button()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        Me.Gpb_APD00.SuspendLayout()
        CType(Me.GridofAPDYit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Gpb_APD00
        '
        Me.Gpb_APD00.Controls.Add(Me.GridofAPDYit)
        Me.Gpb_APD00.Location = New System.Drawing.Point(12, 12)
        Me.Gpb_APD00.Name = "Gpb_APD00"
        Me.Gpb_APD00.Size = New System.Drawing.Size(536, 372)
        Me.Gpb_APD00.TabIndex = 0
        Me.Gpb_APD00.TabStop = False
        Me.Gpb_APD00.Text = "追加矢板"
        '
        'GridofAPDYit
        '
        Me.GridofAPDYit.AEC_Cell_Col_Flg = True
        Me.GridofAPDYit.AEC_Cell_EditFlg = True
        Me.GridofAPDYit.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofAPDYit.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofAPDYit.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofAPDYit.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofAPDYit.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofAPDYit.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofAPDYit.AEC_EnterFlg = False
        Me.GridofAPDYit.AEC_GridName = ""
        Me.GridofAPDYit.AEC_Gyo_CFlg = False
        Me.GridofAPDYit.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofAPDYit.AEC_HelpMsgCtl = Nothing
        Me.GridofAPDYit.AEC_HelpMsgFlag = False
        Me.GridofAPDYit.Aec_Img_Click_Flg = True
        Me.GridofAPDYit.AEC_Img_Enb_Change = 0
        Me.GridofAPDYit.AEC_KeyCmdDelFlg = False
        Me.GridofAPDYit.AEC_LeaveEv_Flg = 0
        Me.GridofAPDYit.AEC_LineMenuFlag = False
        Me.GridofAPDYit.AEC_LineNoFlag = False
        Me.GridofAPDYit.AEC_ReadOnly_Flg = False
        Me.GridofAPDYit.AEC_RowCount = 0
        Me.GridofAPDYit.AEC_SelectCellColor_Flg = False
        Me.GridofAPDYit.AEC_Txt_Enb_Change = 0
        Me.GridofAPDYit.AllowUserToAddRows = False
        Me.GridofAPDYit.AllowUserToDeleteRows = False
        Me.GridofAPDYit.AllowUserToResizeColumns = False
        Me.GridofAPDYit.AllowUserToResizeRows = False
        Me.GridofAPDYit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.GridofAPDYit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofAPDYit.Location = New System.Drawing.Point(12, 26)
        Me.GridofAPDYit.Name = "GridofAPDYit"
        Me.GridofAPDYit.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofAPDYit.RowTemplate.Height = 18
        Me.GridofAPDYit.ShowCellToolTips = False
        Me.GridofAPDYit.Size = New System.Drawing.Size(512, 332)
        Me.GridofAPDYit.StandardTab = True
        Me.GridofAPDYit.TabIndex = 0
        '
        'Bt_Add
        '
        Me.Bt_Add.Location = New System.Drawing.Point(12, 396)
        Me.Bt_Add.Name = "Bt_Add"
        Me.Bt_Add.Size = New System.Drawing.Size(90, 28)
        Me.Bt_Add.TabIndex = 1
        Me.Bt_Add.Text = "追加"
        Me.Bt_Add.UseVisualStyleBackColor = True
        '
        'Bt_Del
        '
        Me.Bt_Del.Location = New System.Drawing.Point(112, 396)
        Me.Bt_Del.Name = "Bt_Del"
        Me.Bt_Del.Size = New System.Drawing.Size(90, 28)
        Me.Bt_Del.TabIndex = 2
        Me.Bt_Del.Text = "削除"
        Me.Bt_Del.UseVisualStyleBackColor = True
        '
        'Bt_OK
        '
        Me.Bt_OK.Location = New System.Drawing.Point(348, 396)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(90, 28)
        Me.Bt_OK.TabIndex = 3
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Location = New System.Drawing.Point(448, 396)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(90, 28)
        Me.Bt_Cancel.TabIndex = 4
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'frmAPDKouYaita
        '
        Me.AcceptButton = Me.Bt_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_Cancel
        Me.ClientSize = New System.Drawing.Size(560, 436)
        Me.Controls.Add(Me.Bt_Cancel)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Bt_Del)
        Me.Controls.Add(Me.Bt_Add)
        Me.Controls.Add(Me.Gpb_APD00)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPDKouYaita"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "任意矢板の追加"
        Me.Gpb_APD00.ResumeLayout(False)
        CType(Me.GridofAPDYit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gpb_APD00 As System.Windows.Forms.GroupBox
    Friend WithEvents GridofAPDYit As AEC_GRID
    Friend WithEvents Bt_Add As System.Windows.Forms.Button
    Friend WithEvents Bt_Del As System.Windows.Forms.Button
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
End Class
