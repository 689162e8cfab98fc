<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPDHaraOks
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
        Me.GridofAPDHrs = New AEC_GRID()
        Me.Bt_Add = New System.Windows.Forms.Button()
        Me.Bt_Del = New System.Windows.Forms.Button()
        Me.Bt_OK = New System.Windows.Forms.Button()
        Me.Bt_Cancel = New System.Windows.Forms.Button()
        Me.Gpb_APD00.SuspendLayout()
        CType(Me.GridofAPDHrs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Gpb_APD00
        '
        Me.Gpb_APD00.Controls.Add(Me.GridofAPDHrs)
        Me.Gpb_APD00.Location = New System.Drawing.Point(12, 12)
        Me.Gpb_APD00.Name = "Gpb_APD00"
        Me.Gpb_APD00.Size = New System.Drawing.Size(676, 372)
        Me.Gpb_APD00.TabIndex = 0
        Me.Gpb_APD00.TabStop = False
        Me.Gpb_APD00.Text = "追加腹起こし材"
        '
        'GridofAPDHrs
        '
        Me.GridofAPDHrs.AEC_Cell_Col_Flg = True
        Me.GridofAPDHrs.AEC_Cell_EditFlg = True
        Me.GridofAPDHrs.AEC_Cell_MAX_Value = CType(0, Long)
        Me.GridofAPDHrs.AEC_Cell_MIN_Value = CType(0, Long)
        Me.GridofAPDHrs.AEC_CellBackColorNotEdit = System.Drawing.Color.LightGray
        Me.GridofAPDHrs.AEC_CellColorCheckOn = System.Drawing.Color.LightGreen
        Me.GridofAPDHrs.AEC_CellForeColorNotEdit = System.Drawing.Color.Black
        Me.GridofAPDHrs.AEC_CellPst_ReadOnlyFlg = False
        Me.GridofAPDHrs.AEC_EnterFlg = False
        Me.GridofAPDHrs.AEC_GridName = ""
        Me.GridofAPDHrs.AEC_Gyo_CFlg = False
        Me.GridofAPDHrs.AEC_Gyo_Nmax = CType(0, Long)
        Me.GridofAPDHrs.AEC_HelpMsgCtl = Nothing
        Me.GridofAPDHrs.AEC_HelpMsgFlag = False
        Me.GridofAPDHrs.Aec_Img_Click_Flg = True
        Me.GridofAPDHrs.AEC_Img_Enb_Change = 0
        Me.GridofAPDHrs.AEC_KeyCmdDelFlg = False
        Me.GridofAPDHrs.AEC_LeaveEv_Flg = 0
        Me.GridofAPDHrs.AEC_LineMenuFlag = False
        Me.GridofAPDHrs.AEC_LineNoFlag = False
        Me.GridofAPDHrs.AEC_ReadOnly_Flg = False
        Me.GridofAPDHrs.AEC_RowCount = 0
        Me.GridofAPDHrs.AEC_SelectCellColor_Flg = False
        Me.GridofAPDHrs.AEC_Txt_Enb_Change = 0
        Me.GridofAPDHrs.AllowUserToAddRows = False
        Me.GridofAPDHrs.AllowUserToDeleteRows = False
        Me.GridofAPDHrs.AllowUserToResizeColumns = False
        Me.GridofAPDHrs.AllowUserToResizeRows = False
        Me.GridofAPDHrs.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.GridofAPDHrs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridofAPDHrs.Location = New System.Drawing.Point(12, 26)
        Me.GridofAPDHrs.Name = "GridofAPDHrs"
        Me.GridofAPDHrs.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofAPDHrs.RowTemplate.Height = 18
        Me.GridofAPDHrs.ShowCellToolTips = False
        Me.GridofAPDHrs.Size = New System.Drawing.Size(652, 332)
        Me.GridofAPDHrs.StandardTab = True
        Me.GridofAPDHrs.TabIndex = 0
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
        Me.Bt_OK.Location = New System.Drawing.Point(488, 396)
        Me.Bt_OK.Name = "Bt_OK"
        Me.Bt_OK.Size = New System.Drawing.Size(90, 28)
        Me.Bt_OK.TabIndex = 3
        Me.Bt_OK.Text = "OK"
        Me.Bt_OK.UseVisualStyleBackColor = True
        '
        'Bt_Cancel
        '
        Me.Bt_Cancel.Location = New System.Drawing.Point(588, 396)
        Me.Bt_Cancel.Name = "Bt_Cancel"
        Me.Bt_Cancel.Size = New System.Drawing.Size(90, 28)
        Me.Bt_Cancel.TabIndex = 4
        Me.Bt_Cancel.Text = "キャンセル"
        Me.Bt_Cancel.UseVisualStyleBackColor = True
        '
        'frmAPDHaraOks
        '
        Me.AcceptButton = Me.Bt_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_Cancel
        Me.ClientSize = New System.Drawing.Size(700, 436)
        Me.Controls.Add(Me.Bt_Cancel)
        Me.Controls.Add(Me.Bt_OK)
        Me.Controls.Add(Me.Bt_Del)
        Me.Controls.Add(Me.Bt_Add)
        Me.Controls.Add(Me.Gpb_APD00)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAPDHaraOks"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "任意腹起こし材の追加"
        Me.Gpb_APD00.ResumeLayout(False)
        CType(Me.GridofAPDHrs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gpb_APD00 As System.Windows.Forms.GroupBox
    Friend WithEvents GridofAPDHrs As AEC_GRID
    Friend WithEvents Bt_Add As System.Windows.Forms.Button
    Friend WithEvents Bt_Del As System.Windows.Forms.Button
    Friend WithEvents Bt_OK As System.Windows.Forms.Button
    Friend WithEvents Bt_Cancel As System.Windows.Forms.Button
End Class
