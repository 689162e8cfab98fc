' Builds, fills and reads back the wave-condition grids of this form and compares the working data
' with the saved data. Index 0 (Goda formula) and index 1 (Kuroda/Hiroi formula) grids get 14 or 8
' columns and four rows, and any other index gets the 11-row direct wave-force grid. The
' Set_*_Data routines copy NORNELOR.Njk into lst_n and fill the grid, and the Get_*_Data routines
' read the grid into lst_n and clone the result back into NORNELOR.Njk, so a grid must be built
' before it is filled or read. The direct-input grid is shared by every enabled
' tide-level/crest-or-trough case: the combo box maps its entries to GK slots through G_Num, and
' GNum holds the slot the grid currently shows.
Partial Public Class FrmM_WavSgn
    Inherits System.Windows.Forms.Form


#Region "画面操作（波浪関係）"
#End Region


    ''' <summary>
    ''' データチェック
    ''' </summary>
    Public Function Chk_TabData_Wav() As Integer

        ' Returns 0 when the working data NORNELOR matches the saved data CDY in every compared field,
        ' and -1 otherwise. Every field is checked even after a difference is found, so the result
        ' depends only on whether any field differs.
        Dim rtn As Integer = 0

        '端点水位選択
        If NORNELOR.Njk.kij <> CDY.Njk.kij Then rtn = -1

        'グローバル行列の選択
        If NORNELOR.Njk.swa <> CDY.Njk.swa Then rtn = -1

        '計算条件
        If NORNELOR.Njk.sw_gd <> CDY.Njk.sw_gd Then rtn = -1

        ' Two entries of htd and two switch/position pairs each, compared as four pairs in all.
        For n1 = 0 To 1
            For n2 = 0 To 1
                If NORNELOR.Njk.htd(n1).hts_sw(n2) <> CDY.Njk.htd(n1).hts_sw(n2) Then rtn = -1
                If NORNELOR.Njk.htd(n1).hts_ps(n2) <> CDY.Njk.htd(n1).hts_ps(n2) Then rtn = -1
            Next
        Next


        ' Six htg entries, each with two position/switch pairs.
        For n1 = 0 To 5
            For n2 = 0 To 1
                If NORNELOR.Njk.htg(n1).hts_ps(n2) <> CDY.Njk.htg(n1).hts_ps(n2) Then rtn = -1
                If NORNELOR.Njk.htg(n1).hts_sw(n2) <> CDY.Njk.htg(n1).hts_sw(n2) Then rtn = -1
            Next
        Next

        ' Per-tide-level settings: indexes 0 to 3 match the four grid rows filled by
        ' Set_Grid_Wave_Data_Goda and Set_Grid_Wave_Data_KroHro.
        For n1 = 0 To 3
            '検討対象
            If NORNELOR.Njk.sw1(n1) <> CDY.Njk.sw1(n1) Then rtn = -1
            '考慮せず
            If NORNELOR.Njk.sw2(n1) <> CDY.Njk.sw2(n1) Then rtn = -1
            '地震時は柱脚固定せず
            If NORNELOR.Njk.sw3(n1) <> CDY.Njk.sw3(n1) Then rtn = -1
            '見上げ面に与える衝撃荷重
            If NORNELOR.Njk.sw4(n1) <> CDY.Njk.sw4(n1) Then rtn = -1
            '波長
            If NORNELOR.Njk.hy(n1) <> CDY.Njk.hy(n1) Then rtn = -1
            '水深
            If NORNELOR.Njk.hd(n1) <> CDY.Njk.hd(n1) Then rtn = -1
            'L
            If NORNELOR.Njk.ll(n1) <> CDY.Njk.ll(n1) Then rtn = -1
            '周期
            If NORNELOR.Njk.tt(n1) <> CDY.Njk.tt(n1) Then rtn = -1
            '橋軸方向の橋桁の長さ
            If NORNELOR.Njk.bt(n1) <> CDY.Njk.bt(n1) Then rtn = -1
            '部材の直径
            If NORNELOR.Njk.hb(n1) <> CDY.Njk.hb(n1) Then rtn = -1
            'ラム01
            If NORNELOR.Njk.sw_ram(n1) <> CDY.Njk.sw_ram(n1) Then rtn = -1
            '桁下高
            If NORNELOR.Njk.h0d(n1) <> CDY.Njk.h0d(n1) Then rtn = -1
            'ラム0
            If NORNELOR.Njk.ram0(n1) <> CDY.Njk.ram0(n1) Then rtn = -1
            'ラム1
            If NORNELOR.Njk.ram1(n1) <> CDY.Njk.ram1(n1) Then rtn = -1
            'ラム2
            If NORNELOR.Njk.ram2(n1) <> CDY.Njk.ram2(n1) Then rtn = -1
        Next

        ' The direct wave-force tables are compared only when swa is 3. The loop takes its bound
        ' from NORNELOR, so CDY.Njk.GK must have at least as many entries.
        If NORNELOR.Njk.swa = 3 Then
            For n1 = 0 To NORNELOR.Njk.GK.Length - 1
                ' When the point counts differ the individual points are not compared, since the
                ' mismatch already forces -1.
                If NORNELOR.Njk.GK(n1).np <> CDY.Njk.GK(n1).np Then
                    rtn = -1
                Else
                    ' Equal np on both sides lets the loop bound come from either one; only the
                    ' first np points of each table take part, so stale values past np never make
                    ' the data count as changed.
                    For n2 = 0 To NORNELOR.Njk.GK(n1).np - 1
                        If NORNELOR.Njk.GK(n1).xi(n2) <> CDY.Njk.GK(n1).xi(n2) Then rtn = -1
                        If NORNELOR.Njk.GK(n1).xj(n2) <> CDY.Njk.GK(n1).xj(n2) Then rtn = -1
                        If NORNELOR.Njk.GK(n1).qi(n2) <> CDY.Njk.GK(n1).qi(n2) Then rtn = -1
                        If NORNELOR.Njk.GK(n1).qj(n2) <> CDY.Njk.GK(n1).qj(n2) Then rtn = -1
                    Next
                End If
            Next
        End If

        '自由振動について
        For n1 = 0 To 7
            '合成用斜材
            If NORNELOR.Njk.swTnm(n1) <> CDY.Njk.swTnm(n1) Then rtn = -1
            'C_α
            If NORNELOR.Njk.sw_cA(n1) <> CDY.Njk.sw_cA(n1) Then rtn = -1
            '張り出し長 s
            If NORNELOR.Njk.swhHD(n1) <> CDY.Njk.swhHD(n1) Then rtn = -1
            'K
            If NORNELOR.Njk.sw_nk(n1) <> CDY.Njk.sw_nk(n1) Then rtn = -1
            '1/α_i
            If NORNELOR.Njk.AlphI(n1) <> CDY.Njk.AlphI(n1) Then rtn = -1
            '1/ηf
            If NORNELOR.Njk.Eetaf(n1) <> CDY.Njk.Eetaf(n1) Then rtn = -1
            '1/ηB
            If NORNELOR.Njk.EetaB(n1) <> CDY.Njk.EetaB(n1) Then rtn = -1
            '1/αf
            If NORNELOR.Njk.Alphf(n1) <> CDY.Njk.Alphf(n1) Then rtn = -1
            '1/αr
            If NORNELOR.Njk.Alphr(n1) <> CDY.Njk.Alphr(n1) Then rtn = -1
            '△LI
            If NORNELOR.Njk.smlaI(n1) <> CDY.Njk.smlaI(n1) Then rtn = -1
            '△LB
            If NORNELOR.Njk.smlaB(n1) <> CDY.Njk.smlaB(n1) Then rtn = -1
            '1/α'
            If NORNELOR.Njk.Alph_(n1) <> CDY.Njk.Alph_(n1) Then rtn = -1
            'λ
            If NORNELOR.Njk.ramda(n1) <> CDY.Njk.ramda(n1) Then rtn = -1
            'χ
            If NORNELOR.Njk.ChoiN(n1) <> CDY.Njk.ChoiN(n1) Then rtn = -1
            'Set_whHD
            If NORNELOR.Njk.setwH(n1) <> CDY.Njk.setwH(n1) Then rtn = -1
        Next

        ' 0 means no differences; any single difference found above leaves -1.
        Return rtn
    End Function

    '----------------------------------------------------------------
    '　グリッドの表示設定
    '----------------------------------------------------------------
    Private Sub Set_Grid_Wave_Visible(ByVal Grid As AEC_GRID, ByVal iCol As Integer, B As Boolean, ByVal Index As Integer)
        ' Recomputes the grid size and repositions the row-side panels after columns or rows are
        ' shown or hidden.
        Dim i As Integer
        Dim GW As Double
        Dim GH As Double

        ' The width starts from the row-header width, or from 1 for the border when row headers
        ' are hidden, the same starting value Set_Grid_Wave uses.
        If Grid.RowHeadersVisible = False Then
            GW = 1
        Else
            GW = Grid.RowHeadersWidth
        End If

        ' Columns 6 and 7 are hidden here on every call, whatever iCol and B are, so they cannot
        ' be made visible through this method.
        Grid.Columns(6).Visible = False '考慮せず
        Grid.Columns(7).Visible = False '地震時は柱脚固定しない

        ' Only the grid with index 0 has its iCol column switched; for other indexes just the size
        ' and panels are recalculated.
        If Index = 0 Then Grid.Columns(iCol).Visible = B

        ' Width is the sum of visible column widths only, so the grid shrinks when a column is
        ' hidden.
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible = True Then
                GW = GW + Grid.Columns(i).Width
            End If
        Next

        ' Panel 4 of the first panel set is the anchor: its left edge and bottom edge give the
        ' starting position for stacking the panels of the visible rows.
        i = 4
        Dim WL As Single = Pnl_hat(Index, 0, i).Left
        ' Subtracting 1 makes each panel overlap the one above by a pixel, so adjacent borders
        ' draw as a single line.
        Dim WT As Single = Pnl_hat(Index, 0, i).Top + (Pnl_hat(Index, 0, i).Height) - 1

        GH = Grid.ColumnHeadersHeight

        For i = 0 To 3

            ' A tide level's row is shown when either its crest case (column 0) or its trough case
            ' (column 1) of b_case is nonzero. The loop addresses rows 0 to 3, so the grid needs
            ' at least four rows.
            If NORNELOR.khn.b_case(i, 0) <> 0 Or NORNELOR.khn.b_case(i, 1) <> 0 Then
                Grid.Rows(i).Visible = True
                Pnl_hat(Index, 0, i).Visible = True
                Pnl_hat(Index, 1, i).Visible = True

                Pnl_hat(Index, 0, i).Left = CInt(WL)
                Pnl_hat(Index, 0, i).Top = CInt(WT)
                ' The second panel of a row sits immediately right of the first, again overlapping
                ' by one pixel.
                Pnl_hat(Index, 1, i).Left = CInt(WL + Pnl_hat(Index, 0, i).Width - 1)
                Pnl_hat(Index, 1, i).Top = CInt(WT)

                ' Only visible rows advance the stacking position, so hidden rows leave no gap.
                ' With a 21-high panel each visible row moves WT down 20.
                WT = WT + (Pnl_hat(Index, 0, i).Height - 1)
            Else
                Grid.Rows(i).Visible = False
                Pnl_hat(Index, 0, i).Visible = False
                Pnl_hat(Index, 1, i).Visible = False
            End If

            ' Height is the column-header height plus the visible row heights; with a 56 header
            ' and two visible rows of 21 the grid becomes 98 high.
            If Grid.Rows(i).Visible = True Then
                GH = GH + Grid.Rows(i).Height
            End If

        Next i

        Grid.Width = CInt(GW)
        Grid.Height = CInt(GH)

    End Sub

    ''' <summary>
    ''' Indexes 0 and 1 get the styled wave-condition grid; every other index gets the direct
    ''' wave-force grid, which skips the styling in Set_Grid_Wave.
    ''' </summary>
    Private Sub Set_Grid_Wv_A(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        Select Case Index
            Case 0, 1   '通常
                Call Set_Grid_Wave(Grid, Index)
            Case Else  '合田式
                Call Set_Grid_Wave_GPow(Grid)
        End Select
    End Sub

    Private Sub Set_Grid_Wave(ByVal Grid As AEC_GRID, ByVal Index As Integer)

        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

        ' Columns are created first because every loop below iterates over Grid.ColumnCount.
        Select Case Index
            Case 0
                Call Set_Grid_Wave_Goda(Grid, 4)
            Case 1
                Call Set_Grid_Wave_KroHro(Grid, 4)
        End Select
        Grid.DefaultCellStyle.Font = Me.moFnt

        ' Help messages for cells are shown in the form's status bar label.
        Grid.AEC_HelpMsgCtl = Me.ToolStripStatusLabel1
        Grid.AEC_HelpMsgFlag = True

        Grid.Set_CellTVal(3, 2, "直接入力")
        Grid.Set_CellTVal(4, 2, "Ｔ→Ｌ")

        Dim i As Integer

        ' The header height is fixed at 56, and resizing is disabled above, so the multi-line
        ' Japanese headers fit and the height total below stays predictable.
        Grid.ColumnHeadersHeight = 56
        Grid.RowHeadersWidth = 67

        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Grid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Grid.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single

        ' Only text-box columns get the numeric display format; combo-box columns keep their fixed
        ' item lists.
        For i = 0 To Grid.ColumnCount - 1
            If TypeOf Grid.Columns(i) Is DataGridViewTextBoxColumn Then
                Grid.Set_KetaMoji(i, "##0.000", True)
            End If
            ' Every column is 75 wide, so the width is 1 plus 75 per visible column. For example,
            ' 14 columns give 1 + 14 × 75 = 1051.
            Grid.Columns(i).Width = 75
        Next

        ' Row headers are hidden, so the width total starts at 1 rather than at the row-header
        ' width set above.
        Grid.RowHeadersVisible = False

        Dim GW As Double = 1
        ' Hidden columns are skipped: the Kuroda/Hiroi grid has columns 6 and 7 hidden, so its
        ' width is 1 + 6 × 75 = 451.
        For i = 0 To Grid.Columns.Count - 1
            If Grid.Columns(i).Visible Then GW = GW + Grid.Columns(i).Width
        Next

        Dim GH As Double = Grid.ColumnHeadersHeight
        ' Each row is forced to 21 high; with the four rows both builders create, the height is 56
        ' + 4 × 21 = 140, so no scroll bar appears.
        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).Height = 21
            GH = GH + Grid.Rows(i).Height
        Next

        Grid.Width = CInt(GW)
        Grid.Height = CInt(GH)

        ' Placing the current cell at (0, 0) and then clearing the selection leaves no cell
        ' highlighted; any exception, such as one from a grid without rows, is ignored.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' 合田式の波条件グリッドの列と行をセットする。選択列の項目は Get_Grid_Wave_Data_Goda が比較する文字列
    ''' </summary>
    ''' <param name="n">行数（潮位数）</param>
    Private Sub Set_Grid_Wave_Goda(ByVal Grid As AEC_GRID, ByVal n As Integer)
        ' Headers and item lists are indexed by column; a column whose Itm entry stays Nothing
        ' becomes a text box, every other one a combo box.
        Dim Hd() As String = {"砕波の影響", "設計波高H(m)", "波長の計算方法", "周期T(s)", "波長L(m)", "入射角β(度)", "検討", "考慮", _
                              "hbでの地盤高(m)", "補正係数λ0", "補正係数の計算方法", "補正係数λ1", "補正係数λ2", "h0d"}
        Dim Itm(13)() As String
        Dim Cmb As DataGridViewComboBoxColumn
        Dim i As Integer

        ' The item texts must stay identical to the literals in Set_Grid_Wave_Data_Goda and
        ' Get_Grid_Wave_Data_Goda, because the selection is stored as text and mapped back to
        ' switch values by string comparison.
        Itm(0) = {"受けず", "受ける"}
        Itm(2) = {"Ｔ→Ｌ", "直接入力"}
        Itm(6) = {"検討する", "検討せず"}
        Itm(7) = {"考慮する", "考慮せず"}
        Itm(10) = {"直接入力", "標準", "消波被覆"}
        For i = 0 To 13
            If Itm(i) Is Nothing Then
                Grid.Columns.Add(New DataGridViewTextBoxColumn)
            Else
                Cmb = New DataGridViewComboBoxColumn
                Cmb.Items.AddRange(Itm(i))
                Grid.Columns.Add(Cmb)
            End If
            Grid.Columns(i).HeaderText = Hd(i)
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next i
        ' The data routines address rows 0 to 3, so n must be at least 4.
        Grid.RowCount = n

    End Sub

    ''' <summary>
    ''' 黒田式・広井式の波条件グリッドの列と行をセットする。選択列の項目は Get_Grid_Wave_Data_KroHro が比較する文字列
    ''' </summary>
    ''' <param name="n">行数（潮位数）</param>
    Private Sub Set_Grid_Wave_KroHro(ByVal Grid As AEC_GRID, ByVal n As Integer)
        ' Columns 0 to 7 have the same meaning as in the Goda grid except column 0, which holds
        ' the significant wave height hy instead of the breaking-wave choice.
        Dim Hd() As String = {"有義波高H1/3(m)", "設計波高H(m)", "波長の計算方法", "周期T(s)", "波長L(m)", "入射角β(度)", "検討", "考慮"}
        Dim Itm(7)() As String
        Dim Cmb As DataGridViewComboBoxColumn
        Dim i As Integer

        Itm(2) = {"Ｔ→Ｌ", "直接入力"}
        Itm(6) = {"検討する", "検討せず"}
        Itm(7) = {"考慮する", "考慮せず"}
        For i = 0 To 7
            If Itm(i) Is Nothing Then
                Grid.Columns.Add(New DataGridViewTextBoxColumn)
            Else
                Cmb = New DataGridViewComboBoxColumn
                Cmb.Items.AddRange(Itm(i))
                Grid.Columns.Add(Cmb)
            End If
            Grid.Columns(i).HeaderText = Hd(i)
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next i
        Grid.Columns(6).Visible = False '検討（合田式のグリッドと同じく常に非表示）
        Grid.Columns(7).Visible = False '考慮
        Grid.RowCount = n

    End Sub

    ''' <summary>
    ''' 波力の直接入力グリッドの列と行をセットする
    ''' </summary>
    Private Sub Set_Grid_Wave_GPow(ByVal Grid As AEC_GRID)
        Dim Hd() As String = {"xi(m)", "qi(kN/m²)", "xj(m)", "qj(kN/m²)"}
        Dim i As Integer

        ' Four text columns hold each segment's start position and pressure and its end position
        ' and pressure.
        For i = 0 To 3
            Grid.Columns.Add(New DataGridViewTextBoxColumn)
            Grid.Columns(i).HeaderText = Hd(i)
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Grid.Columns(i).Width = 85
        Next i
        ' GK の各配列は11個
        Grid.RowTemplate.Height = 21
        Grid.RowCount = 11
        ' Rows are numbered 1 to 11 here; Set_Grid_Wave_GPow_Data later blanks the numbers of rows
        ' past the stored point count.
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
        Next i

    End Sub

    ''' <summary>
    ''' Copies the working arrays into lst_n and fills the grid from that copy. The clones mean NORNELOR
    ''' is not changed until Get_Grid_Wave_Data writes the values back.
    ''' </summary>
    Private Sub Set_Grid_Wave_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)
        ' Cloning keeps the grid edits from touching NORNELOR until Get_Grid_Wave_Data copies them
        ' back.
        lst_n.Init(4)

        lst_n.sw1 = CType(NORNELOR.Njk.sw1.Clone, Integer())
        lst_n.sw2 = CType(NORNELOR.Njk.sw2.Clone, Integer())
        lst_n.sw3 = CType(NORNELOR.Njk.sw3.Clone, Integer())
        lst_n.sw4 = CType(NORNELOR.Njk.sw4.Clone, Integer())

        lst_n.hy = CType(NORNELOR.Njk.hy.Clone, Double())
        lst_n.hd = CType(NORNELOR.Njk.hd.Clone, Double())
        lst_n.ll = CType(NORNELOR.Njk.ll.Clone, Double())
        lst_n.tt = CType(NORNELOR.Njk.tt.Clone, Double())
        lst_n.bt = CType(NORNELOR.Njk.bt.Clone, Double())
        lst_n.hb = CType(NORNELOR.Njk.hb.Clone, Double())
        lst_n.h0d = CType(NORNELOR.Njk.h0d.Clone, Double())

        lst_n.sw_ram = CType(NORNELOR.Njk.sw_ram.Clone, Integer())
        lst_n.ram0 = CType(NORNELOR.Njk.ram0.Clone, Double())
        lst_n.ram1 = CType(NORNELOR.Njk.ram1.Clone, Double())
        lst_n.ram2 = CType(NORNELOR.Njk.ram2.Clone, Double())

        ' Only indexes 0 and 1 fill cells; any other index just leaves lst_n loaded.
        Select Case Index
            Case 0
                Call Set_Grid_Wave_Data_Goda(Grid)
            Case 1
                Call Set_Grid_Wave_Data_KroHro(Grid)
        End Select

        Grid.Set_GridofCellEditData()

    End Sub
    ''' <summary>
    ''' Each row i shows index i of the lst_n arrays, one row per tide level.
    ''' </summary>
    Private Sub Set_Grid_Wave_Data_Goda(ByVal Grid As AEC_GRID)
        ' Numbers are shown with three decimals, so 3.5 appears as "3.500".
        For i = 0 To 3

            '1
            If lst_n.sw4(i) = 0 Then
                ' Zero shows "受けず" and any nonzero value shows "受ける"; reading back gives 1, so a
                ' stored 2 returns as 1.
                Grid.Rows(i).Cells(0).Value = "受けず"
            Else
                Grid.Rows(i).Cells(0).Value = "受ける"
            End If

            '2
            Grid.Rows(i).Cells(1).Value = Format(lst_n.hd(i), "##0.000")

            '3
            If lst_n.sw1(i) = 0 Then
                ' sw1 follows the same rule: 0 is "Ｔ→Ｌ", any other value "直接入力".
                Grid.Rows(i).Cells(2).Value = "Ｔ→Ｌ"
            Else
                Grid.Rows(i).Cells(2).Value = "直接入力"
            End If

            '4

            Grid.Rows(i).Cells(3).Value = Format(lst_n.tt(i), "##0.000")
            '5

            Grid.Rows(i).Cells(4).Value = Format(lst_n.ll(i), "##0.000")
            '　６

            Grid.Rows(i).Cells(5).Value = Format(lst_n.bt(i), "##0.000")

            '　7
            If lst_n.sw2(i) = 0 Then
                ' sw2 and sw3 are shown even though their columns are hidden, so the values
                ' survive the round trip through the grid.
                Grid.Rows(i).Cells(6).Value = "検討する"
            Else
                Grid.Rows(i).Cells(6).Value = "検討せず"
            End If

            '8
            If lst_n.sw3(i) = 0 Then
                Grid.Rows(i).Cells(7).Value = "考慮する"
            Else
                Grid.Rows(i).Cells(7).Value = "考慮せず"
            End If

            '9
            Grid.Rows(i).Cells(8).Value = Format(lst_n.hb(i), "##0.000")
            '10
            Grid.Rows(i).Cells(9).Value = Format(lst_n.ram0(i), "#0.000")
            '11
            If lst_n.sw_ram(i) = 0 Then
                ' sw_ram 0 and 1 have their own texts; any other value shows "消波被覆", which is read
                ' back as 2.
                Grid.Rows(i).Cells(10).Value = "直接入力"
            ElseIf lst_n.sw_ram(i) = 1 Then
                Grid.Rows(i).Cells(10).Value = "標準"
            Else
                Grid.Rows(i).Cells(10).Value = "消波被覆"
            End If
            '12
            Grid.Rows(i).Cells(11).Value = Format(lst_n.ram1(i), "#0.000")
            '13
            Grid.Rows(i).Cells(12).Value = Format(lst_n.ram2(i), "#0.000")
            '14
            Grid.Rows(i).Cells(13).Value = Format(lst_n.h0d(i), "#0.000")



        Next i

    End Sub
    ''' <summary>
    ''' Fills only columns 0 to 7; sw4, hb, h0d and the λ fields are not shown in this grid.
    ''' </summary>
    Private Sub Set_Grid_Wave_Data_KroHro(ByVal Grid As AEC_GRID)

        ' Same four rows as the Goda grid, with hy in column 0.
        For i = 0 To 3

            '17
            Grid.Rows(i).Cells(0).Value = Format(lst_n.hy(i), "##0.000")
            '2
            Grid.Rows(i).Cells(1).Value = Format(lst_n.hd(i), "##0.000")
            '3
            If lst_n.sw1(i) = 0 Then
                ' Same text mapping for sw1 as in the Goda grid, so both grids read back through
                ' the same comparisons.
                Grid.Rows(i).Cells(2).Value = "Ｔ→Ｌ"
            Else
                Grid.Rows(i).Cells(2).Value = "直接入力"
            End If
            '4
            Grid.Rows(i).Cells(3).Value = Format(lst_n.tt(i), "##0.000")
            '5
            Grid.Rows(i).Cells(4).Value = Format(lst_n.ll(i), "##0.000")
            '　６
            Grid.Rows(i).Cells(5).Value = Format(lst_n.bt(i), "##0.000")

            '　7
            If lst_n.sw2(i) = 0 Then
                ' Hidden columns 6 and 7 still receive their texts, which
                ' Get_Grid_Wave_Data_KroHro reads back.
                Grid.Rows(i).Cells(6).Value = "検討する"
            Else
                Grid.Rows(i).Cells(6).Value = "検討せず"
            End If
            '8
            If lst_n.sw3(i) = 0 Then
                Grid.Rows(i).Cells(7).Value = "考慮する"
            Else
                Grid.Rows(i).Cells(7).Value = "考慮せず"
            End If

        Next i

    End Sub

    ''' <summary>
    ''' Reads the edited grid back into NORNELOR, working through lst_n.
    ''' </summary>
    Private Sub Get_Grid_Wave_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer)

        ' EndEdit commits the cell being edited, so its value is read rather than the value from
        ' before the edit.
        Grid.EndEdit()

        ' lst_n is reloaded from NORNELOR.Njk before the reader runs; fields the chosen reader
        ' never writes are cloned back below with those reloaded contents.
        lst_n.Init(4)
        lst_n.Copy(NORNELOR.Njk)

        ' Any index other than 0 or 1 reads nothing, and the arrays are still cloned back below.
        Select Case Index
            Case 0
                Call Get_Grid_Wave_Data_Goda(Grid)
            Case 1
                Call Get_Grid_Wave_Data_KroHro(Grid)
        End Select

        ' Clones give NORNELOR arrays of its own, so later edits to lst_n cannot reach it.
        NORNELOR.Njk.sw1 = CType(lst_n.sw1.Clone, Integer())
        NORNELOR.Njk.sw2 = CType(lst_n.sw2.Clone, Integer())
        NORNELOR.Njk.sw3 = CType(lst_n.sw3.Clone, Integer())
        NORNELOR.Njk.sw4 = CType(lst_n.sw4.Clone, Integer())

        NORNELOR.Njk.hy = CType(lst_n.hy.Clone, Double())
        NORNELOR.Njk.hd = CType(lst_n.hd.Clone, Double())
        NORNELOR.Njk.ll = CType(lst_n.ll.Clone, Double())
        NORNELOR.Njk.tt = CType(lst_n.tt.Clone, Double())
        NORNELOR.Njk.bt = CType(lst_n.bt.Clone, Double())
        NORNELOR.Njk.hb = CType(lst_n.hb.Clone, Double())
        NORNELOR.Njk.h0d = CType(lst_n.h0d.Clone, Double())

        NORNELOR.Njk.sw_ram = CType(lst_n.sw_ram.Clone, Integer())
        NORNELOR.Njk.ram0 = CType(lst_n.ram0.Clone, Double())
        NORNELOR.Njk.ram1 = CType(lst_n.ram1.Clone, Double())
        NORNELOR.Njk.ram2 = CType(lst_n.ram2.Clone, Double())

    End Sub
    ''' <summary>
    ''' Inverse of Set_Grid_Wave_Data_Goda: texts become switch values and numeric text goes through
    ''' Val.
    ''' </summary>
    Private Sub Get_Grid_Wave_Data_Goda(ByVal Grid As AEC_GRID)
        ' Val takes the leading number of the text, so "12.5m" gives 12.5 and an empty or
        ' non-numeric cell gives 0.
        For i = 0 To 3

            '1
            If (Grid.Rows(i).Cells(0).Value = "受けず") Then
                ' Only the exact text "受けず" gives 0; any other value, an empty cell included,
                ' gives 1.
                lst_n.sw4(i) = 0
            Else
                lst_n.sw4(i) = 1
            End If

            '2
            lst_n.hd(i) = Val(Grid.Rows(i).Cells(1).Value)

            '3
            If (Grid.Rows(i).Cells(2).Value = "Ｔ→Ｌ") Then
                ' Only "Ｔ→Ｌ" gives 0, so an empty cell counts as direct input.
                lst_n.sw1(i) = 0
            Else
                lst_n.sw1(i) = 1
            End If

            '4
            lst_n.tt(i) = Val(Grid.Rows(i).Cells(3).Value)

            '5
            lst_n.ll(i) = Val(Grid.Rows(i).Cells(4).Value)

            '　６
            lst_n.bt(i) = Val(Grid.Rows(i).Cells(5).Value)

            '　7
            If (Grid.Rows(i).Cells(6).Value = "検討する") Then
                ' Only the exact text "検討する" gives 0; anything else gives 1.
                lst_n.sw2(i) = 0
            Else
                lst_n.sw2(i) = 1
            End If

            '8
            If (Grid.Rows(i).Cells(7).Value = "考慮する") Then
                ' Only "考慮する" gives 0; anything else gives 1.
                lst_n.sw3(i) = 0
            Else
                lst_n.sw3(i) = 1
            End If

            '9
            lst_n.hb(i) = Val(Grid.Rows(i).Cells(8).Value)

            '10
            lst_n.ram0(i) = Val(Grid.Rows(i).Cells(9).Value)

            '11
            Select Case Grid.Rows(i).Cells(10).Value
                ' Select Case compares the cell value as text, so an empty cell falls to Case
                ' Else.
                Case "直接入力"
                    lst_n.sw_ram(i) = 0
                Case "標準"
                    lst_n.sw_ram(i) = 1
                Case Else
                    ' Any value other than the first two items, an empty cell included, gives 2.
                    lst_n.sw_ram(i) = 2
            End Select

            '12
            lst_n.ram1(i) = Val(Grid.Rows(i).Cells(11).Value)

            '13
            lst_n.ram2(i) = Val(Grid.Rows(i).Cells(12).Value)

            '14
            lst_n.h0d(i) = Val(Grid.Rows(i).Cells(13).Value)


        Next i

    End Sub
    ''' <summary>
    ''' Reads the eight Kuroda/Hiroi columns; the Goda-only fields keep the values lst_n was
    ''' reloaded with.
    ''' </summary>
    Private Sub Get_Grid_Wave_Data_KroHro(ByVal Grid As AEC_GRID)
        Dim i As Integer

        ' Column 0 is read into hy here, while the Goda reader turns column 0 into sw4.
        For i = 0 To 3

            '17
            lst_n.hy(i) = Val(Grid.Rows(i).Cells(0).Value)

            '2
            lst_n.hd(i) = Val(Grid.Rows(i).Cells(1).Value)

            '3
            If (Grid.Rows(i).Cells(2).Value = "Ｔ→Ｌ") Then
                ' Same rule as the Goda reader: only "Ｔ→Ｌ" gives 0.
                lst_n.sw1(i) = 0
            Else
                lst_n.sw1(i) = 1
            End If


            '4
            lst_n.tt(i) = Val(Grid.Rows(i).Cells(3).Value)

            '5
            lst_n.ll(i) = Val(Grid.Rows(i).Cells(4).Value)

            '　６
            lst_n.bt(i) = Val(Grid.Rows(i).Cells(5).Value)


            '　7
            If (Grid.Rows(i).Cells(6).Value = "検討する") Then
                ' Hidden columns still decide sw2 and sw3, using the texts
                ' Set_Grid_Wave_Data_KroHro wrote.
                lst_n.sw2(i) = 0
            Else
                lst_n.sw2(i) = 1
            End If

            '8
            If (Grid.Rows(i).Cells(7).Value = "考慮する") Then
                lst_n.sw3(i) = 0
            Else
                lst_n.sw3(i) = 1
            End If

        Next i



    End Sub


    ''' <summary>
    ''' Stores the direct-input grid into wave-force table GK(n); a negative n leaves every table
    ''' untouched.
    ''' </summary>
    Private Sub Get_Grid_Wave_GPow_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)
        Dim i As Integer
        Dim iR As Integer

        ' Commits a pending cell edit before the cells are read.
        Grid.EndEdit()

        If n >= 0 Then
            '"波力の直接入力で　グリッドに入力された内容を反映"
            iR = Grid.Rows.Count - 1

            ' Stops at the first row whose xi or xj is empty; rows after that gap are ignored even
            ' if filled. qi and qj are not checked, so a blank pressure is read as 0.
            For i = 0 To iR
                If Grid.Rows(i).Cells(0).Value = "" Or Grid.Rows(i).Cells(2).Value = "" Then
                    Exit For
                End If
            Next

            ' When every row is filled the loop leaves i equal to Rows.Count, which becomes the
            ' point count.
            If i >= Grid.Rows.Count Then i = Grid.Rows.Count

            ' i is the number of leading complete rows: with rows 0 to 2 filled and row 3's xi
            ' empty, np becomes 3.
            NORNELOR.Njk.GK(n).np = i

            ' Only the first np entries of each array are written; entries past np keep their
            ' earlier values.
            For i = 0 To NORNELOR.Njk.GK(n).np - 1
                NORNELOR.Njk.GK(n).xi(i) = Val(Grid.Rows(i).Cells(0).Value)
                NORNELOR.Njk.GK(n).qi(i) = Val(Grid.Rows(i).Cells(1).Value)
                NORNELOR.Njk.GK(n).xj(i) = Val(Grid.Rows(i).Cells(2).Value)
                NORNELOR.Njk.GK(n).qj(i) = Val(Grid.Rows(i).Cells(3).Value)

            Next

        End If


    End Sub
    ''' <summary>
    ''' Shows table GK(n) in the direct-input grid and blanks the rows after its last point.
    ''' </summary>
    Private Sub Set_Grid_Wave_GPow_Data(ByVal Grid As AEC_GRID, ByVal n As Integer)

        ' A negative n leaves the grid as it is.
        If n >= 0 Then
            Dim i, j,
                iR As Integer

            '"波力の直接入力で　グリッドに入力された内容を反映"

            iR = NORNELOR.Njk.GK(n).np

            ' Writes np rows, so np must not exceed the 11 grid rows.
            For i = 0 To iR - 1
                Grid.Rows(i).Cells(0).Value = Format(NORNELOR.Njk.GK(n).xi(i), "#0.000")
                Grid.Rows(i).Cells(1).Value = Format(NORNELOR.Njk.GK(n).qi(i), "#0.000")
                Grid.Rows(i).Cells(2).Value = Format(NORNELOR.Njk.GK(n).xj(i), "#0.000")
                Grid.Rows(i).Cells(3).Value = Format(NORNELOR.Njk.GK(n).qj(i), "#0.000")
            Next

            Grid.AEC_RowCount = iR

            ' Rows from np onward lose their values and row numbers, so only stored points appear
            ' numbered.
            For i = iR To Grid.Rows.Count - 1
                Grid.Rows(i).HeaderCell.Value = ""
                For j = 0 To Grid.Columns.Count - 1
                    Grid.Rows(i).Cells(j).Value = ""
                Next
            Next

            Grid.Set_GridofCellEditData()
            ' The diagram is redrawn from the grid after it has been filled and its trailing rows
            ' cleared.
            Call Draw_Nmi.Draw_Hatsu_nn(Pic_bm(2), Pic_gm(2), Grid, 1.25!)

        End If

    End Sub
    ''' <summary>
    ''' Lists one combo entry for each enabled crest or trough case and records in G_Num the GK slot
    ''' each entry stands for.
    ''' </summary>
    Private Sub Set_Cmb_GPow_Joken()
        Dim i1, i2, n As Integer
        Dim S As String

        Cmb_gm0500.Items.Clear()

        n = 0
        i2 = 0
        For i1 = 0 To 3

            ' Only i3 values 0 and 1 do anything, one for the crest case and one for the trough
            ' case.
            For i3 = 0 To 5

                Select Case i3
                    Case 0, 1

                        If NORNELOR.khn.b_case(i1, i3) <> 0 Then
                            ' G_Num grows by one for each listed entry, so entry n of the combo
                            ' box maps to G_Num(n).
                            ReDim Preserve G_Num(n)
                            G_Num(n) = i2

                            ' An empty name gives a default label numbered from 1, such as "潮位(2)"
                            ' for i1 = 1.
                            If NORNELOR.khn.k_name(i1) = "" Then
                                S = "潮位(" & CStr(i1 + 1) & ")"
                            Else
                                S = NORNELOR.khn.k_name(i1)
                            End If

                            If i3 = 0 Then
                                S = S & " 波の山"
                            Else
                                S = S & " 波の谷"
                            End If

                            Cmb_gm0500.Items.Add(S)

                            n += 1
                        End If

                        ' i2 counts every case, enabled or not, so it equals i1 × 2 + i3: when
                        ' only b_case(1, 1) is set, the single entry gets G_Num(0) = 3.
                        i2 += 1
                End Select
            Next i3
        Next i1

        If IsNothing(G_Num) = False Then
            If Cmb_gm0500.Items.Count > 0 Then
                ' Selecting the first entry raises SelectedIndexChanged, which loads that case
                ' into the grid.
                Cmb_gm0500.SelectedIndex = 0
            End If
        End If

    End Sub
    ''' <summary>
    ''' Keeps the direct-input grid in step with the selected case.
    ''' </summary>
    Private Sub Cmb_gm0500_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_gm0500.SelectedIndexChanged
        If Cmb_gm0500.Items.Count > 0 Then
            ' The grid is saved into the case still held in GNum before GNum changes; reversing
            ' the order would write the old case's values into the new case.
            Call Get_Grid_Wave_GPow_Data(Grid_Wv(2), GNum)
            GNum = G_Num(Cmb_gm0500.SelectedIndex)
            Call Set_Grid_Wave_GPow_Data(Grid_Wv(2), GNum)
        End If
    End Sub

    Private Sub Btn_gm0500_Click(sender As Object, e As EventArgs) Handles Btn_gm0503.Click, Btn_gm0502.Click, Btn_gm0500.Click, Btn_gm0501.Click
        Dim N As Integer

        ' The tenth character of the button name is its final digit, so Btn_gm0500 to Btn_gm0503
        ' give 0 (first), 1 (previous), 2 (next) and 3 (last).
        Dim [iN] As Integer = CInt(Val(Mid(CType(sender, Button).Name, 10, 1)))

        N = Cmb_gm0500.SelectedIndex

        Select Case [iN]
            Case 0
                '最初
                N = 0
            Case 1
                N = N - 1
                If N < 0 Then N = 0
            Case 2
                N = N + 1
                ' Next and previous are clamped to the list ends; with an empty list the result is
                ' -1, which leaves nothing selected.
                If N > Cmb_gm0500.Items.Count - 1 Then N = Cmb_gm0500.Items.Count - 1
            Case 3
                N = Cmb_gm0500.Items.Count - 1
        End Select

        ' Changing SelectedIndex raises Cmb_gm0500_SelectedIndexChanged, which saves the current
        ' case and loads the new one.
        Cmb_gm0500.SelectedIndex = N

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the button being checked and the one being cleared, so one
    ''' switch runs the refresh twice.
    ''' </summary>
    Private Sub Opt_gm0500_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0501.CheckedChanged, Opt_gm0500.CheckedChanged
        Call Set_Grid_Wave_Visible_Data()
    End Sub

End Class
