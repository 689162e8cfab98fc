<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRsltLst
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRsltLst))
        Me.GridofRslt0 = New BRARENIX.AEC_GRID()
        Me.GridofRslt1 = New BRARENIX.AEC_GRID()
        Me.Btn_gm_OK = New System.Windows.Forms.Button()
        CType(Me.GridofRslt0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridofRslt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt0.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridofRslt0.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt0.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridofRslt0.Location = New System.Drawing.Point(2, 1)
        Me.GridofRslt0.Name = "GridofRslt0"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt0.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridofRslt0.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt0.RowTemplate.Height = 18
        Me.GridofRslt0.ShowCellToolTips = False
        Me.GridofRslt0.Size = New System.Drawing.Size(365, 36)
        Me.GridofRslt0.TabIndex = 14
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridofRslt1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridofRslt1.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridofRslt1.Location = New System.Drawing.Point(2, 40)
        Me.GridofRslt1.Name = "GridofRslt1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridofRslt1.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridofRslt1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.GridofRslt1.RowTemplate.Height = 18
        Me.GridofRslt1.ShowCellToolTips = False
        Me.GridofRslt1.Size = New System.Drawing.Size(365, 97)
        Me.GridofRslt1.TabIndex = 15
        '
        'Btn_gm_OK
        '
        Me.Btn_gm_OK.Location = New System.Drawing.Point(245, 139)
        Me.Btn_gm_OK.Name = "Btn_gm_OK"
        Me.Btn_gm_OK.Size = New System.Drawing.Size(122, 23)
        Me.Btn_gm_OK.TabIndex = 16
        Me.Btn_gm_OK.Text = "OK"
        Me.Btn_gm_OK.UseVisualStyleBackColor = True
        '
        'frmRsltLst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(369, 164)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_gm_OK)
        Me.Controls.Add(Me.GridofRslt1)
        Me.Controls.Add(Me.GridofRslt0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRsltLst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "計算結果一覧"
        CType(Me.GridofRslt0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridofRslt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridofRslt0 As BRARENIX.AEC_GRID
    Friend WithEvents GridofRslt1 As BRARENIX.AEC_GRID
    Friend WithEvents Btn_gm_OK As Button
End Class
