' Shows design-check results in a window: a detail panel for one load case at a time, and two
' colour-coded summary grids covering all cases. Load fills the grids and header labels, resets
' Index to 0 and draws case 0. The four navigation buttons and a double-click on the summary grid
' change Index and redraw only the per-case labels. All values come from the shared Rst object.
' Each check shows its computed value, its allowable value and a ≦ or ＞ sign, with the computed
' value in blue when it does not exceed the limit and red when it does.
Imports AscTool

Public Class frmRslt

    ''' <summary>
    ''' Current load case, 0 to Rst.wcnt - 1; each navigation handler writes it before calling
    ''' Set_Result.
    ''' </summary>
    Dim Index As Integer
    Dim moFnt As System.Drawing.Font
    Dim Pnl_ork() As Panel
    Dim Lbl_ork(,) As Label

    ''' <summary>
    ''' Set_Control must follow InitializeComponent, because the designer controls it copies into
    ''' the arrays are Nothing before that call.
    ''' </summary>
    Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Set_Control()
    End Sub
    ''' <summary>
    ''' Puts the designer's stress-row controls into arrays so Set_Result_Ork can loop over them:
    ''' row i matches the first index of Rst.sigm, and label columns 0, 1 and 2 hold the value, the
    ''' allowable value and the comparison sign.
    ''' </summary>
    Private Sub Set_Control()
        ReDim Lbl_ork(1, 2)
        Lbl_ork(0, 0) = Me.Lbl_ork_00
        Lbl_ork(0, 1) = Me.Lbl_ork_01
        Lbl_ork(0, 2) = Me.Lbl_ork_02
        Lbl_ork(1, 0) = Me.Lbl_ork_10
        Lbl_ork(1, 1) = Me.Lbl_ork_11
        Lbl_ork(1, 2) = Me.Lbl_ork_12
        ReDim Pnl_ork(1)
        Pnl_ork(0) = Me.Pnl_gm0200
        Pnl_ork(1) = Me.Pnl_gm0201
    End Sub

    ' ------------------------------------
    '  Form Load
    ' ------------------------------------
    Private Sub frmRslt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each time the form loads it starts at the first case, so Set_Result(0) below always
        ' shows case 1 of n.
        Index = 0

        ' A zero kjnBKS picks one pair of state captions and hides four panels; any other value
        ' picks the other captions and shows those panels.
        If Rst.kjnBKS = 0 Then
            Lbl_gm0000.Text = "永続状態"
            Lbl_gm0001.Text = "L1地震動"
            Pnl_gm0100.Visible = False
            Pnl_gm0101.Visible = False
            Pnl_gm0103.Visible = False
            Pnl_gm0104.Visible = False
        Else
            Lbl_gm0000.Text = "常時"
            Lbl_gm0001.Text = "地震時"
            Pnl_gm0100.Visible = True
            Pnl_gm0101.Visible = True
            Pnl_gm0103.Visible = True
            Pnl_gm0104.Visible = True
        End If

        ' Rst.kjn_KG is also passed to Set_Grid_RsltLst, where it decides whether the fifth and
        ' sixth pattern columns are visible, so these labels and those columns switch together.
        If Rst.kjn_KG = 0 Then
            Lbl_gm0002.Visible = False
            Lbl_gm0007.Visible = False
            Lbl_gm0008.Visible = False
        Else
            Lbl_gm0002.Visible = True
            Lbl_gm0007.Visible = True
            Lbl_gm0008.Visible = True
        End If

        Lbl_gm_03.Text = Rst.tzsname
        Lbl_gm_10.Text = Rst.tzsname


        Lbl_nm_00.Text = Rst.yt_name
        Lbl_nm_10.Text = Rst.tz_name
        Lbl_nm_20.Text = Rst.hk_name

        ' With the button hidden, Btn_gm_Dsp_Click cannot be triggered from it.
        Btn_gm_Dsp.Visible = False

        Set_Result(Index)
        ' The embedment-length check uses no case index, so it is drawn here once and is not
        ' refreshed when navigation changes Index.
        Set_Result_Nre()

        Set_Grid_Rslt(GridofRslt0)
        Set_Grid_RsltLst(GridofRslt1, Rst.kjn_KG)

    End Sub

    ' ------------------------------------
    '  結果 詳細データの表示
    ' ------------------------------------
    Private Sub Set_Result(ByVal wv As Integer)
        ' Counter is one-based for display: wv = 2 with wcnt = 5 shows "3/5".
        Me.Lbl_gm.Text = CStr(wv + 1) + "/" + CStr(Rst.wcnt)
        Me.Lbl_gm_00.Text = Rst.ktnm(wv)

        Set_Result_Ork(wv)
        Set_Result_GSj(wv)
        Set_Result_Tzi(wv)
        Set_Result_Hos(wv)

    End Sub

    ' ------------------------------------
    '  応力度
    ' ------------------------------------
    Private Sub Set_Result_Ork(ByVal wv As Integer)
        Dim i As Integer

        For i = 0 To 1
            ' A negative sigm means the row does not apply: the panel covers it and all three
            ' labels are hidden; zero or more shows the numbers.
            If Rst.sigm(i, wv) < 0 Then
                Pnl_ork(i).Visible = True
                Lbl_ork(i, 0).Visible = False
                Lbl_ork(i, 1).Visible = False
                Lbl_ork(i, 2).Visible = False
            Else
                Pnl_ork(i).Visible = False
                Lbl_ork(i, 0).Visible = True
                Lbl_ork(i, 1).Visible = True
                Lbl_ork(i, 2).Visible = True

                Lbl_ork(i, 0).Text = ValToStr(Rst.sigm(i, wv), "#0.000", 8)
                Lbl_ork(i, 1).Text = ValToStr(Rst.sgma(i, wv), "#0.000", 8)
                ' Equality counts as passing, so sigm = sgma shows "≦" in blue.
                If Rst.sigm(i, wv) <= Rst.sgma(i, wv) Then
                    Lbl_ork(i, 2).Text = "≦"
                    Lbl_ork(i, 0).ForeColor = Color.Blue
                Else
                    Lbl_ork(i, 2).Text = "＞"
                    Lbl_ork(i, 0).ForeColor = Color.Red
                End If
            End If
        Next i
    End Sub

    ' ------------------------------------
    '  地盤支持力
    ' ------------------------------------
    Private Sub Set_Result_GSj(ByVal wv As Integer)
        ' Bearing is shown only when mdPd is positive; zero or negative hides the numbers and
        ' shows Pnl_gm0202 instead of Pnl_gm0102.
        If Rst.mdPd(wv) > 0 Then
            Me.Lbl_gsj_00.Visible = True
            Me.Lbl_gsj_01.Visible = True
            Me.Lbl_gsj_02.Visible = True
            Me.Pnl_gm0102.Visible = True
            Me.Pnl_gm0202.Visible = False

            Me.Lbl_gsj_00.Text = ValToStr(Rst.mdPd(wv), "#0.000", 8)
            Me.Lbl_gsj_01.Text = ValToStr(Rst.mdQa(wv), "#0.000", 8)
            If Rst.mdPd(wv) <= Rst.mdQa(wv) Then
                Me.Lbl_gsj_02.Text = "≦"
                Me.Lbl_gsj_00.ForeColor = Color.Blue
            Else
                Me.Lbl_gsj_02.Text = "＞"
                Me.Lbl_gsj_00.ForeColor = Color.Red
            End If
        Else
            Me.Lbl_gsj_00.Visible = False
            Me.Lbl_gsj_01.Visible = False
            Me.Lbl_gsj_02.Visible = False
            Me.Pnl_gm0102.Visible = False
            Me.Pnl_gm0202.Visible = True
        End If
    End Sub

    ' ------------------------------------
    '  タイケーブル
    ' ------------------------------------
    Private Sub Set_Result_Tzi(ByVal wv As Integer)
        Lbl_tzi_00.Text = ValToStr(Rst.tsig(wv), "#0.000", 8)
        Lbl_tzi_01.Text = ValToStr(Rst.tsga(wv), "#0.000", 8)

        If Rst.tsig(wv) <= Rst.tsga(wv) Then
            Lbl_tzi_02.Text = "≦"
            Lbl_tzi_00.ForeColor = Color.Blue
        Else
            Lbl_tzi_02.Text = "＞"
            Lbl_tzi_00.ForeColor = Color.Red
        End If
        ' tz_sw picks the unit caption; Lbl_tni06 is visible only with the "(N/mm  )" caption,
        ' when tz_sw is 0.
        If Rst.tz_sw = 0 Then
            Lbl_tni06.Visible = True
            Lbl_tni07.Text = "(N/mm  )"
        Else
            Lbl_tni06.Visible = False
            Lbl_tni07.Text = "(kN)"
        End If

    End Sub

    ' ------------------------------------
    '  腹起こし
    ' ------------------------------------
    Private Sub Set_Result_Hos(ByVal wv As Integer)
        Lbl_hos_00.Text = ValToStr(Rst.hsig(wv), "#0.000", 8)
        Lbl_hos_01.Text = ValToStr(Rst.hsga(wv), "#0.000", 8)

        If Rst.hsig(wv) <= Rst.hsga(wv) Then
            Lbl_hos_02.Text = "≦"
            Lbl_hos_00.ForeColor = Color.Blue
        Else
            Lbl_hos_02.Text = "＞"
            Lbl_hos_00.ForeColor = Color.Red
        End If
    End Sub

    ' ------------------------------------
    '  根入れ長
    ' ------------------------------------
    Private Sub Set_Result_Nre()
        Me.Lbl_nre_00.Text = ValToStr(Rst.mx_nln, "#0.000", 8)
        Me.Lbl_nre_01.Text = ValToStr(Rst.nr_len, "#0.000", 8)
        If Rst.mx_nln <= Rst.nr_len Then
            Me.Lbl_nre_02.Text = "≦"
            Me.Lbl_nre_00.ForeColor = Color.Blue
        Else
            Me.Lbl_nre_02.Text = "＞"
            Me.Lbl_nre_00.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four buttons; the digit at the end of the button name picks the
    ''' action.
    ''' </summary>
    Private Sub Btn_gm_Click(sender As Object, e As EventArgs) Handles Btn_gm03.Click, Btn_gm02.Click, Btn_gm01.Click, Btn_gm00.Click
        Dim sw As Integer
        Dim wv As Integer

        ' Character 8 of "Btn_gm03" is "3", so sw is the last digit: 0 first, 1 previous, 2 next,
        ' 3 last.
        sw = CInt(Val(Mid(CType(sender, Button).Name, 8, 1)))
        wv = Index
        Select Case sw
            Case 0
                wv = 0
            Case 1
                ' Previous and next wrap around: with wcnt = 5, previous from 0 gives -1 and
                ' becomes 4, and next from 4 becomes 0.
                wv = wv - 1
                If wv < 0 Then wv = Rst.wcnt - 1
            Case 2
                wv = wv + 1
                If wv > Rst.wcnt - 1 Then wv = 0
            Case 3
                wv = Rst.wcnt - 1
        End Select
        Index = wv

        Set_Result(Index)

    End Sub

    ''' <summary>
    ''' Builds a one-row summary with one cell per check type, marking "×" if any case fails that
    ''' check, "〇" if none fails, and "─" if every case is not applicable.
    ''' </summary>
    Private Sub Set_Grid_Rslt(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Dim j As Integer
        Dim pn As Integer
        Dim nm As Integer
        Dim moFnt As Font
        Dim w4 As Integer

        ' This local font shadows the class field of the same name; only the local is applied to
        ' the rows.
        moFnt = New Font("MS UI Gothic", 20)

        Grid.BorderStyle = BorderStyle.None
        Grid.Set_GridofRowCount_TxtAll(4)
        Grid.RowHeadersWidth = 179
        Grid.RowCount = 1


        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).DefaultCellStyle.Font = moFnt
        Next
        Grid.Columns(0).HeaderCell.Value = "応力度"
        Grid.Columns(1).HeaderCell.Value = "支持力"
        Grid.Columns(2).HeaderCell.Value = "タイ材"
        Grid.Columns(3).HeaderCell.Value = "腹起こし"

        Grid.Rows(0).Height = 41

        For w4 = 0 To 3
            ' pn counts failing cases and nm counts non-applicable cases; columns 2 and 3 never
            ' add to nm, so their cells only get "─" when wcnt is 0.
            pn = 0   '' 判定合計
            nm = 0   '' 判定NG 
            For i = 0 To Rst.wcnt - 1
                Select Case w4
                    Case 0      ' 応力度
                        ' A case counts as a failure when either row fails, and as not applicable
                        ' only when both rows are not applicable. The column shows "─" when nm
                        ' equals wcnt.
                        If Rst.ohnt(0, i) > 0 Or Rst.ohnt(1, i) > 0 Then
                            pn = pn + 1
                        ElseIf Rst.ohnt(0, i) < 0 And Rst.ohnt(1, i) < 0 Then
                            nm = nm + 1
                        End If
                    Case 1      ' 支持力
                        ' Bearing uses the sign of shnt: positive fails, negative is not
                        ' applicable, zero passes without being counted.
                        If Rst.shnt(i) > 0 Then
                            pn = pn + 1
                        ElseIf Rst.shnt(i) < 0 Then
                            nm = nm + 1
                        End If
                    Case 2      ' タイケーブル
                        If Rst.tsig(i) > Rst.tsga(i) Then
                            pn = pn + 1
                        End If
                    Case 3      ' 腹起し
                        If Rst.hsig(i) > Rst.hsga(i) Then
                            pn = pn + 1
                        End If
                End Select
            Next i

            '' 長さ判定 
            j = 0
            ' Not-applicable is tested before pass and fail: if nm equals wcnt the cell shows "─"
            ' whatever pn holds, and with wcnt = 0 every column ends here.
            If Math.Abs(nm) = Rst.wcnt Then
                Grid.Rows(j).Cells(w4).Value = "─"
                Grid.Rows(j).Cells(w4).Style.BackColor = Color.DarkGray
            Else
                If pn = 0 Then
                    Grid.Rows(j).Cells(w4).Value = "〇"
                    Grid.Rows(j).Cells(w4).Style.BackColor = Color.DeepSkyBlue
                Else
                    Grid.Rows(j).Cells(w4).Value = "×"
                    Grid.Rows(j).Cells(w4).Style.BackColor = Color.Tomato
                End If
            End If

            Grid.Rows(j).Cells(w4).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Grid.Rows(j).Cells(w4).Style.ForeColor = Color.White
            Grid.Rows(j).Cells(w4).ReadOnly = True

        Next w4

        Grid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersHeight = 39

        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 107
        Next

        Grid.RowHeadersVisible = False

        ' Width starts at 1 plus each column width; with four 107-wide columns that is 429. Height
        ' is the 39 header plus visible rows, 39 + 41 = 80 for the single row.
        Dim FixW As Single = 1
        Dim FixH As Single = Grid.ColumnHeadersHeight
        For j = 0 To Grid.Columns.Count - 1
            FixW = FixW + Grid.Columns(j).Width
        Next j

        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Visible = True Then
                FixH = FixH + Grid.Rows(i).Height
            End If
        Next i
        Grid.Width = CInt(FixW)
        Grid.Height = CInt(FixH)

        ' Assigning the current cell and then clearing its selection leaves no highlighted cell;
        ' any exception here is ignored.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
            '' Nothing
        End Try


    End Sub

    ''' <summary>
    ''' Builds a 4 × 6 matrix, with rows indexed by Rst.zsw and columns by Rst.csw, each cell
    ''' showing whether the case mapped to it has any failing check.
    ''' </summary>
    Private Sub Set_Grid_RsltLst(ByVal Grid As AEC_GRID, ByVal KGsw As Integer)
        Dim i, j, k, nm As Integer
        Dim moFnt As Font
        Dim tp(3, 5) As Integer
        Dim Fixw As Single
        Dim FixH As Single

        moFnt = New Font("MS UI Gothic", 18)

        '-------------------------------
        '  判定項目別集計エリアクリア
        '-------------------------------
        For j = 0 To 3
            For k = 0 To 5
                tp(j, k) = -1
                Rst.d_num(j, k) = -1
            Next k
        Next j

        Grid.ColumnHeadersVisible = False
        Grid.BorderStyle = BorderStyle.None

        Grid.Set_GridofRowCount_TxtAll(6)
        Grid.RowCount = 4

        For i = 0 To Grid.Rows.Count - 1
            Grid.Rows(i).DefaultCellStyle.Font = moFnt
        Next
        Grid.RowHeadersWidth = 212
        Fixw = Grid.RowHeadersWidth
        FixH = 1
        ' Columns 4 and 5 are hidden when KGsw is 0; hidden columns still get width 36 but are
        ' left out of Fixw.
        If KGsw = 0 Then
            Grid.Columns(4).Visible = False
            Grid.Columns(5).Visible = False
        Else
            Grid.Columns(4).Visible = True
            Grid.Columns(5).Visible = True
        End If

        For i = 0 To Grid.ColumnCount - 1
            Grid.Columns(i).Width = 36
            If Grid.Columns(i).Visible = True Then
                Fixw = Fixw + Grid.Columns(i).Width
            End If
        Next i

        ' Height is 1 plus four 36-pixel rows = 145; width is 212 plus 36 per visible column, 356
        ' with four and 428 with six.
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 36
            FixH = FixH + Grid.Rows(i).Height
        Next

        Grid.Height = CInt(FixH)
        Grid.Width = CInt(Fixw)

        '参照番号を、工種、パターンに格納
        Dim Hsnt As Integer
        ' Rst.d_num keeps the case index for each (zsw, csw) cell; if two cases share a cell, the
        ' later case index and its count overwrite the earlier ones.
        For j = 0 To Rst.wcnt - 1
            Rst.d_num(Rst.zsw(j), Rst.csw(j)) = j
            Hsnt = 0

            For k = 0 To 3
                Select Case k
                    Case 0      '応力度
                        ' Both stress rows are counted separately, so one case can add up to 5
                        ' failures; for example one failing stress row plus a failing tie gives
                        ' Hsnt = 2, shown as "×".
                        For w = 0 To 1
                            If Rst.ohnt(w, j) > 0 Then
                                Hsnt = Hsnt + 1
                            End If
                        Next
                    Case 1      '支持力
                        If Rst.shnt(j) > 0 Then
                            Hsnt = Hsnt + 1
                        End If
                    Case 2      'タイケーブル
                        If Rst.tsig(j) > Rst.tsga(j) Then
                            Hsnt = Hsnt + 1
                        End If
                    Case 3      '腹起し
                        If Rst.hsig(j) > Rst.hsga(j) Then
                            Hsnt = Hsnt + 1
                        End If
                End Select

            Next k
            tp(Rst.zsw(j), Rst.csw(j)) = Hsnt
        Next j

        For j = 0 To 3
            Grid.Rows(j).HeaderCell.Value = CStr(Rst.kcnm(j))
            For k = 0 To 5
                Hsnt = tp(j, k)
                ' Any positive count shows "×", zero shows "〇", and the -1 left for cells with no
                ' case shows "─".
                If Hsnt = 0 Then
                    Grid.Rows(j).Cells(k).Value = "〇"
                    Grid.Rows(j).Cells(k).Style.BackColor = Color.DeepSkyBlue
                ElseIf Hsnt > 0 Then
                    Grid.Rows(j).Cells(k).Value = "×"
                    Grid.Rows(j).Cells(k).Style.BackColor = Color.Tomato
                Else
                    Grid.Rows(j).Cells(k).Value = "─"
                    Grid.Rows(j).Cells(k).Style.BackColor = Color.DarkGray
                End If
            Next k
        Next

        For i = 0 To 3
            For j = 0 To 5
                Grid.Rows(i).Cells(j).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Grid.Rows(i).Cells(j).Style.ForeColor = Color.White
                Grid.Rows(i).Cells(j).ReadOnly = True
            Next
        Next

        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
            '' Nothing
        End Try

    End Sub

    '-----------------------------------------
    '  計算結果一覧表示
    '-----------------------------------------
    Private Sub Btn_gm_Dsp_Click(sender As Object, e As EventArgs) Handles Btn_gm_Dsp.Click
        frmRsltLst.Show()
    End Sub

    Private Sub GridofRslt_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridofRslt0.CellContentClick

    End Sub

    ''' <summary>
    ''' The row index of the current cell becomes the case index and the detail panel is redrawn;
    ''' errors while drawing are ignored.
    ''' </summary>
    Private Sub GridofRslt_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridofRslt0.CellDoubleClick
        Dim Grid As AEC_GRID = CType(sender, AEC_GRID)

        ' CX holds the row index and CY the column index, despite the names.
        Dim CX As Integer = Grid.CurrentCell.RowIndex
        Dim CY As Integer = Grid.CurrentCell.ColumnIndex

        Try
            If CX >= 0 Then
                Index = CX
                Set_Result(Index)
            End If
        Catch ex As Exception
            '' Do  Nothing
        End Try

    End Sub

    Private Sub Btn_gm_OK_Click(sender As Object, e As EventArgs) Handles Btn_gm_OK.Click

        Me.Close()

    End Sub

    Private Sub frmRslt_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closes the list form along with this one only when Include_Rslt.Dlg_RT_Flg is nonzero.
        If Include_Rslt.Dlg_RT_Flg <> 0 Then
            frmRsltLst.Close()
        End If
    End Sub

    Private Sub Lbl_gm_03_Click(sender As Object, e As EventArgs) Handles Lbl_gm_03.Click

    End Sub
End Class
