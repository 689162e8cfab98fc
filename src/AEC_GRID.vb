''' <summary>
''' 無効セルの表示方法
''' </summary>
Public Enum AEC_EnableChange
    None = 0
    BackColorChange = 1
End Enum

''' <summary>
''' 入力タブ・結果画面の共通グリッド。
''' 画像セルはチェック（ImgValue）を持ち、クリックで反転する。
''' </summary>
Public Class AEC_GRID
    Inherits DataGridView

    '--- デザイナ設定項目（InitializeComponent で列が無いうちに設定されるため、副作用なし） ---
    Public Property AEC_Cell_Col_Flg As Boolean
    Public Property AEC_Cell_EditFlg As Boolean
    Public Property AEC_Cell_MAX_Value As Long
    Public Property AEC_Cell_MIN_Value As Long
    Public Property AEC_CellBackColorNotEdit As Color       '無効セルの背景色
    Public Property AEC_CellColorCheckOn As Color           'チェックONの画像セルの背景色
    Public Property AEC_CellForeColorNotEdit As Color       '無効セルの文字色
    Public Property AEC_CellPst_ReadOnlyFlg As Boolean
    Public Property AEC_EnterFlg As Boolean
    Public Property AEC_GridName As String
    Public Property AEC_Gyo_CFlg As Boolean
    Public Property AEC_Gyo_Nmax As Long
    Public Property AEC_HelpMsgCtl As ToolStripStatusLabel
    Public Property AEC_HelpMsgFlag As Boolean
    Public Property Aec_Img_Click_Flg As Boolean            '画像セルのクリックでチェックを反転する
    Public Property AEC_Img_Enb_Change As AEC_EnableChange
    Public Property AEC_KeyCmdDelFlg As Boolean
    Public Property AEC_LeaveEv_Flg As Integer
    Public Property AEC_LineMenuFlag As Boolean
    Public Property AEC_LineNoFlag As Boolean
    Public Property AEC_ReadOnly_Flg As Boolean
    Public Property AEC_RowCount As Integer                 'データ行数（DataGridView.RowCount は変えない）
    Public Property AEC_SelectCellColor_Flg As Boolean
    Public Property AEC_Txt_Enb_Change As AEC_EnableChange

    Private ReadOnly ImgT As New Dictionary(Of Integer, Image)  '列毎の画像（ON）
    Private ReadOnly ImgF As New Dictionary(Of Integer, Image)  '列毎の画像（OFF）
    Private ReadOnly ImgE As New Dictionary(Of Integer, Image)  '列毎の画像（無効時）
    Private ReadOnly TVal As New List(Of Tuple(Of Integer, Integer, String))   'Set_CellTVal のロック条件

    Public Sub New()
        ' Mono は、列を含めた幅で横スクロール不要のグリッドでも Enter 等で最終列へ移ると
        ' 既定の Maximum(100) だけ横へずらすため、0 にしておく（必要な時は自動で設定される）
        HorizontalScrollBar.Maximum = 0
    End Sub

    Public WriteOnly Property Img_Val_True(ByVal col As Integer) As Image
        Set(ByVal value As Image)
            ImgT(col) = value
        End Set
    End Property
    Public WriteOnly Property Img_Val_False(ByVal col As Integer) As Image
        Set(ByVal value As Image)
            ImgF(col) = value
        End Set
    End Property
    Public WriteOnly Property Img_Enb_False(ByVal col As Integer) As Image
        Set(ByVal value As Image)
            ImgE(col) = value
        End Set
    End Property

    ''' <summary>
    ''' 画像セルのチェック状態（セルの Tag に保持、既定 False）。設定すると画像を描き直す。
    ''' </summary>
    Public Property ImgValue(ByVal row As Integer, ByVal col As Integer) As Boolean
        Get
            Return CBool(Me(col, row).Tag)
        End Get
        Set(ByVal value As Boolean)
            Me(col, row).Tag = value
            AEC_Set_Image(row, col)
        End Set
    End Property

    ''' <summary>
    ''' セルのチェック状態に合わせて画像と背景色をセットする
    ''' </summary>
    Public Sub AEC_Set_Image(ByVal row As Integer, ByVal col As Integer)
        Dim img As Image = Nothing
        If Me(col, row).ReadOnly Then
            ImgE.TryGetValue(col, img)
        ElseIf ImgValue(row, col) Then
            ImgT.TryGetValue(col, img)
        Else
            ImgF.TryGetValue(col, img)
        End If
        If img IsNot Nothing Then Me(col, row).Value = img
        Set_CellColor(Me(col, row))
    End Sub

    ''' <summary>
    ''' 1セルのロック（列, 行 の順）
    ''' </summary>
    Public WriteOnly Property AEC_Cell_ReadOnly(ByVal col As Integer, ByVal row As Integer) As Boolean
        Set(ByVal value As Boolean)
            Me(col, row).ReadOnly = value
            Set_CellColor(Me(col, row))
        End Set
    End Property

    ''' <summary>
    ''' 文字列の列を n 列作り直す
    ''' </summary>
    Public Sub Set_GridofRowCount_TxtAll(ByVal n As Integer)
        Columns.Clear()
        For i As Integer = 0 To n - 1
            Columns.Add(New DataGridViewTextBoxColumn With {.SortMode = DataGridViewColumnSortMode.NotSortable})
        Next
    End Sub

    ''' <summary>
    ''' 画像の列を n 列作り直す（未設定セルは img を表示）
    ''' </summary>
    Public Sub Set_GridofRowCount_ImgAll(ByVal n As Integer, ByVal img As Image)
        Columns.Clear()
        For i As Integer = 0 To n - 1
            Dim c As New DataGridViewImageColumn With {.Image = img}
            c.DefaultCellStyle.NullValue = img
            Columns.Add(c)
        Next
    End Sub

    ''' <summary>
    ''' コードでセルを埋めた後に、画像・ロック条件・無効色をかけ直す
    ''' </summary>
    Public Sub Set_GridofCellEditData()
        For row As Integer = 0 To Rows.Count - 1
            Chk_CellTVal(row)
            For col As Integer = 0 To Columns.Count - 1
                If TypeOf Me(col, row) Is DataGridViewImageCell Then
                    AEC_Set_Image(row, col)
                Else
                    Set_CellColor(Me(col, row))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' 列 a～b のロックされたセルを無効色で塗る
    ''' </summary>
    Public Sub Set_GridofCellEditColor(ByVal a As Integer, ByVal b As Integer)
        For row As Integer = 0 To Rows.Count - 1
            For col As Integer = a To Math.Min(b, Columns.Count - 1)
                Set_CellColor(Me(col, row))
            Next
        Next
    End Sub

    ''' <summary>
    ''' 列の数値表示書式（数値の文字列だけを書式で表示する）
    ''' </summary>
    Public Sub Set_KetaMoji(ByVal col As Integer, ByVal fmt As String, ByVal flag As Boolean)
        Columns(col).DefaultCellStyle.Format = fmt
    End Sub

    ''' <summary>
    ''' 列 srcCol が text を表示している行の 列 col をロックする
    ''' </summary>
    Public Sub Set_CellTVal(ByVal col As Integer, ByVal srcCol As Integer, ByVal text As String)
        TVal.Add(Tuple.Create(col, srcCol, text))
        For row As Integer = 0 To Rows.Count - 1
            Chk_CellTVal(row)
        Next
    End Sub

    Private Sub Chk_CellTVal(ByVal row As Integer)
        For Each r In TVal
            AEC_Cell_ReadOnly(r.Item1, row) = ((Me(r.Item2, row).Value & "") = r.Item3)
        Next
    End Sub

    Private Sub Set_CellColor(ByVal c As DataGridViewCell)
        If c.ReadOnly Then
            c.Style.BackColor = AEC_CellBackColorNotEdit
            c.Style.ForeColor = AEC_CellForeColorNotEdit
        Else
            c.Style.BackColor = If(TypeOf c Is DataGridViewImageCell AndAlso CBool(c.Tag), AEC_CellColorCheckOn, Color.Empty)
            c.Style.ForeColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' 有効な画像セルのクリックでチェックを反転してから、フォームの CellClick を呼ぶ
    ''' </summary>
    Protected Overrides Sub OnCellClick(ByVal e As DataGridViewCellEventArgs)
        If Aec_Img_Click_Flg AndAlso e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            If TypeOf Me(e.ColumnIndex, e.RowIndex) Is DataGridViewImageCell AndAlso Not Me(e.ColumnIndex, e.RowIndex).ReadOnly Then
                ImgValue(e.RowIndex, e.ColumnIndex) = Not ImgValue(e.RowIndex, e.ColumnIndex)
            End If
        End If
        MyBase.OnCellClick(e)
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        If e.RowIndex >= 0 Then Chk_CellTVal(e.RowIndex)
        MyBase.OnCellValueChanged(e)
    End Sub

    Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
        '文字列で入った数値も列の書式で表示する
        If e.CellStyle.Format <> "" AndAlso TypeOf e.Value Is String AndAlso IsNumeric(e.Value) Then
            e.Value = Format(CDbl(e.Value), e.CellStyle.Format)
            e.FormattingApplied = True
        End If
        MyBase.OnCellFormatting(e)
    End Sub

    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
        '選択列の空白（""）はエラーにしない
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf Me(e.ColumnIndex, e.RowIndex) Is DataGridViewComboBoxCell AndAlso (Me(e.ColumnIndex, e.RowIndex).Value & "") = "" Then Return
        MyBase.OnDataError(displayErrorDialogIfNoHandler, e)
    End Sub
End Class
