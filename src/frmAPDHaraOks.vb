''' <summary>
''' 任意腹起こし材の追加。NORNELOR.Hrs の追加腹起こし材 (dsw≠0、既定の後ろ) を追加・変更・削除する。
''' 既定の腹起こし材は変えない。OK で Hrs と選択 Tai.Hrs.sw を書き換え (sw(0) は全選択、sw(k) は
''' k-1 番目)、タイ材の腹起こし材リストを作り直す。FrmMain は開く前に Get_List_Hroks_Data で
''' 現在のチェックを取り込む。
''' </summary>
Public Class frmAPDHaraOks

    ''' <summary>表示されるたびに追加腹起こし材をグリッドに読み込む</summary>
    ''' <remarks>ShowDialog で閉じたフォームは破棄されずに隠れるだけなので、Load ではなくここで読む</remarks>
    Private Sub frmAPDHaraOks_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged also fires when the form is hidden, so the grid is rebuilt only when it
        ' is shown.
        If Me.Visible Then
            ' Clearing the columns also clears the rows, so edits left from a cancelled showing
            ' are dropped.
            Call Set_Grid_APD(GridofAPDHrs)
            Call Set_Grid_APD_Data(GridofAPDHrs)
        End If
    End Sub

    ''' <summary>グリッドを設定する。7 列 (鋼材, H, B, t1, t2, I, Z)</summary>
    Private Sub Set_Grid_APD(ByVal Grid As AEC_GRID)
        Dim hd() As String = {"鋼材", "H", "B", "t1", "t2", "I", "Z"}
        Dim bw As Integer

        Grid.Columns.Clear()
        For bw = 0 To hd.Length - 1
            Grid.Columns.Add("APD" & bw, hd(bw))
            Grid.Columns(bw).Width = 72
            Grid.Columns(bw).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Grid.Columns(0).Width = 150
        Grid.RowHeadersWidth = 46
        Grid.RowTemplate.Height = 21
    End Sub

    ''' <summary>既定の腹起こし材 (dsw=0) の数。既定は追加より前に並ぶ</summary>
    Private Function Cnt_Kitei_Hroks() As Integer
        Dim bw As Integer = 0

        ' Relies on defaults coming first: for dsw 0,0,1,1 the count stops at 2.
        Do While bw < NORNELOR.Hrs.count AndAlso NORNELOR.Hrs.dsw(bw) = 0
            bw += 1
        Loop
        Cnt_Kitei_Hroks = bw
    End Function

    ''' <summary>Hrs の追加腹起こし材をグリッドに設定する。行の Tag は元の Hrs の番号</summary>
    Private Sub Set_Grid_APD_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Dim j As Integer

        For j = Cnt_Kitei_Hroks() To NORNELOR.Hrs.count - 1
            i = Grid.Rows.Add(NORNELOR.Hrs.hnm(j), Format(NORNELOR.Hrs.H(j), "#0.0"), Format(NORNELOR.Hrs.B(j), "#0.0"), Format(NORNELOR.Hrs.t1(j), "#0.0"), Format(NORNELOR.Hrs.t2(j), "#0.0"), Format(NORNELOR.Hrs.ii(j), "#0.0"), Format(NORNELOR.Hrs.zz(j), "#0.0"))
            ' Get_Grid_APD_Data uses this index to find the row's old selection flag at sw(j+1).
            Grid.Rows(i).Tag = j
        Next
    End Sub

    ''' <summary>グリッドの追加腹起こし材を Hrs の既定の後ろに書き戻す</summary>
    ''' <remarks>残った行は元の選択を引き継ぎ、新しい行は全選択 sw(0) に従う</remarks>
    Private Sub Get_Grid_APD_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Dim j As Integer
        Dim nk As Integer
        ' Slot 0 is the select-all flag; slot k+1 is the flag of Hrs entry k.
        Dim sw(100) As Integer

        ' Commits a cell that is still being edited, so its typed value is read.
        Grid.EndEdit()
        nk = Cnt_Kitei_Hroks()
        ' 全選択と既定の腹起こし材の選択はそのまま
        For j = 0 To nk
            sw(j) = NORNELOR.Tai.Hrs.sw(j)
        Next
        For i = 0 To Grid.Rows.Count - 1
            ' Rows go in grid order right after the defaults, so with nk 30 and three rows they
            ' fill 30 to 32, and deleted rows close up.
            j = nk + i
            ' Blank cells give an empty name and 0.
            NORNELOR.Hrs.hnm(j) = Trim(CStr(Grid(0, i).Value))
            NORNELOR.Hrs.H(j) = Val(Grid(1, i).Value)
            NORNELOR.Hrs.B(j) = Val(Grid(2, i).Value)
            NORNELOR.Hrs.t1(j) = Val(Grid(3, i).Value)
            NORNELOR.Hrs.t2(j) = Val(Grid(4, i).Value)
            NORNELOR.Hrs.ii(j) = Val(Grid(5, i).Value)
            NORNELOR.Hrs.zz(j) = Val(Grid(6, i).Value)
            NORNELOR.Hrs.dsw(j) = 1
            NORNELOR.Hrs.Set_Nam(j)
            ' Example: a row whose Tag is 35 and which now sits at j 31 gets sw(32) = old sw(36).
            If Grid.Rows(i).Tag >= 0 Then
                sw(j + 1) = NORNELOR.Tai.Hrs.sw(Grid.Rows(i).Tag + 1)
            Else
                ' New rows follow select-all, so they start selected when sw(0) is nonzero.
                sw(j + 1) = NORNELOR.Tai.Hrs.sw(0)
            End If
        Next
        NORNELOR.Hrs.count = nk + Grid.Rows.Count
        ' The whole array is replaced; flags past the new count are 0.
        NORNELOR.Tai.Hrs.sw = sw
    End Sub

    ''' <summary>追加ボタン。既定と合わせて 100 件まで</summary>
    Private Sub Bt_Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Add.Click
        Dim i As Integer

        If Cnt_Kitei_Hroks() + GridofAPDHrs.Rows.Count >= 100 Then Exit Sub
        i = GridofAPDHrs.Rows.Add()
        ' -1 marks a row with no old entry, as read in Get_Grid_APD_Data.
        GridofAPDHrs.Rows(i).Tag = -1
        GridofAPDHrs.CurrentCell = GridofAPDHrs(0, i)
    End Sub

    ''' <summary>削除ボタン。選択中の行を削除する</summary>
    Private Sub Bt_Del_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Del.Click
        If GridofAPDHrs.CurrentRow IsNot Nothing Then
            GridofAPDHrs.Rows.Remove(GridofAPDHrs.CurrentRow)
        End If
    End Sub

    ''' <summary>OK ボタン。データに書き戻して腹起こし材のリストを作り直す</summary>
    Private Sub Bt_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_OK.Click
        Call Get_Grid_APD_Data(GridofAPDHrs)
        Call FrmM_TziSgn.Set_List_Hara_Okos(1)
        Me.Close()
    End Sub

    ''' <summary>キャンセルボタン。何も変えずに閉じる</summary>
    Private Sub Bt_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Cancel.Click
        ' Hrs stays as it was; the grid's edits are discarded when the form is next shown.
        Me.Close()
    End Sub

End Class
