''' <summary>
''' Edits NORNELOR.Fsk. Chk_TabData_Fsk compares the result with CDY.Fsk.
''' </summary>
Public Class FrmM_FskSgn

    ''' <summary>
    ''' Holds the eleven text boxes Txt_gm0600 to Txt_gm0610, each at the position given by the last
    ''' two digits of its name. Leave_Txt_gm06 and the 腹起 loops both depend on that match.
    ''' </summary>
    Private Txt_gm060() As TextBox
    ''' <summary>
    ''' A 2×2 grid table that Set_Control_Fsk fills. Set_TabData_Fsk and Get_TabData_Fsk use it, so
    ''' Set_Control_Fsk must run before either of them.
    ''' </summary>
    Public GridofFsyk(,) As AEC_GRID
    Private moFnt As Font
    ''' <summary>
    ''' The Enter and MouseEnter handlers write to this label without a null check, so the caller
    ''' must assign it before the form's controls take focus or the mouse passes over them.
    ''' </summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Private Sub FrmM_FskSgn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    '***************************************************************************
    '　機能：矢板防食仕様選択
    '　引数：なし
    '　戻値：なし
    '***************************************************************************
    Private Sub Set_Cmb_Fsk()
        Cmb_gm0600.Items.Clear()
        Cmb_gm0600.Items.Add("前列－海側")
        Cmb_gm0600.Items.Add("前列－中詰")
        Cmb_gm0600.Items.Add("後列－海側")
        Cmb_gm0600.Items.Add("後列－中詰")

        ' Setting Text to the first item makes "前列－海側" the choice shown at start.
        Cmb_gm0600.Text = Cmb_gm0600.Items(0)
    End Sub

    '***************************************************************************
    '　機能：画面項目へデータ項目のIDを設定（基本設定）
    '　引数：なし
    '　戻値：なし
    '　備考：画面表示への制御文字のチェックを行う
    '***************************************************************************
    Public Sub Set_Control_Fsk()
        ' One font object is created here and shared by all eleven text boxes in the loop below.
        moFnt = New Font("ＭＳ ゴシック", 11)
        ReDim GridofFsyk(1, 1)
        GridofFsyk(0, 0) = GridofYFsk00
        GridofFsyk(0, 1) = GridofYFsk01
        GridofFsyk(1, 0) = GridofYFsk10
        GridofFsyk(1, 1) = GridofYFsk11

        Dim i As Integer
        Dim j As Integer

        ' The outer i becomes Set_Grid_Fsk's Index. With i = 0 the 現況 grids GridofFsyk(0,0) and
        ' GridofFsyk(1,0) get column 3 hidden, and with i = 1 the 耐用期間 grids show it.
        For i = 0 To 1
            For j = 0 To 1
                ' GridofFsyk(a, b) always pairs with NORNELOR.Fsk.KYT(a, b), because the loaders pass b
                ' as Index and a as p. Grids sharing the second index get the same Set_Grid_Fsk
                ' setup.
                Set_Grid_Fsk(GridofFsyk(j, i), i)
            Next
        Next

        Set_Cmb_Fsk()

        ' ReDim(10) gives eleven slots, 0 through 10, one for each text box assigned below.
        ReDim Txt_gm060(10)
        i = 0
        Txt_gm060(i) = Txt_gm0600 : i = i + 1
        Txt_gm060(i) = Txt_gm0601 : i = i + 1
        Txt_gm060(i) = Txt_gm0602 : i = i + 1
        Txt_gm060(i) = Txt_gm0603 : i = i + 1
        Txt_gm060(i) = Txt_gm0604 : i = i + 1
        Txt_gm060(i) = Txt_gm0605 : i = i + 1
        Txt_gm060(i) = Txt_gm0606 : i = i + 1
        Txt_gm060(i) = Txt_gm0607 : i = i + 1
        Txt_gm060(i) = Txt_gm0608 : i = i + 1
        Txt_gm060(i) = Txt_gm0609 : i = i + 1
        Txt_gm060(i) = Txt_gm0610 : i = i + 1

        ' Length is 11 here, so every box from Txt_gm0600 to Txt_gm0610 gets moFnt.
        For i = 0 To Txt_gm060.Length - 1
            Txt_gm060(i).Font = moFnt
        Next


    End Sub

    '***************************************************************************
    '　機能：矢板防食仕様クラスから画面項目へデータのセット
    '　引数：なし
    '　戻値：なし
    '***************************************************************************
    Public Sub Set_TabData_Fsk()
        Dim i As Integer
        Dim j As Integer

        Dim shr As Integer

        '現況，耐用期間
        For i = 0 To 1
            For j = 0 To 1
                ' Each grid is loaded from NORNELOR.Fsk.KYT with the same index pair it is paired
                ' with. Rows past Np are blanked.
                Set_Grid_Fsk_Data(GridofFsyk(j, i), i, j)
            Next
        Next

        '耐用期間
        Txt_gm0600.Text = Format(NORNELOR.Fsk.Denki_Ritsu, "0.00")

        ' Each value is formatted as Leave_Txt_gm06 would format it for that box's suffix, so
        ' leaving an untouched box does not change its text.
        Txt_gm0601.Text = Format(NORNELOR.Fsk.Denki_Nensu, "#0")     '電気防食有効年数(年)
        Txt_gm0602.Text = Format(NORNELOR.Fsk.Taiyo_Nensu, "#0")     '塗装，被覆の耐用年数(年)
        Txt_gm0603.Text = Format(NORNELOR.Fsk.Teigen, "#0")          '追加鋼矢板の低減率(%)

        '腐食後の断面性能算出方法
        Select Case NORNELOR.Fsk.Danmen_sw
            ' Values other than 0 or 1 change neither option button, so the earlier checked state
            ' remains.
            Case 0
                Opt_gm0600.Checked = True   '腐食後の断面係数を指定
            Case 1
                Opt_gm0601.Checked = True   '残存断面性能から算出
        End Select

        ' The panel is enabled when any NORNELOR.Nya.dsw entry is nonzero. When Nya.count is 0 the
        ' loop does not run, shr stays 0 and the panel is disabled.
        shr = 0
        For i = 0 To NORNELOR.Nya.count - 1
            If NORNELOR.Nya.dsw(i) <> 0 Then shr = 1
        Next i
        ' The Integer converts to Boolean, so any nonzero shr counts as True.
        If shr Then
            Pnl_gm0600.Enabled = True
        Else
            Pnl_gm0600.Enabled = False
        End If

        '矢板無しの時は有効にしない　2013.07.05
        If NORNELOR.Kzi.yit_sw = 3 Then
            GroupBox60.Enabled = False
        Else
            GroupBox60.Enabled = True
        End If

        Txt_gm0604.Text = Format(NORNELOR.Fsk.yketa, "#0")   '腐食後の断面性能有効桁数

        ' Only 0 picks 切捨て. Any other stored value shows 四捨五入, and Get_TabData_Fsk then writes it
        ' back as 1.
        If NORNELOR.Fsk.sktsw = 0 Then
            Opt_gm0602.Checked = True   '切捨て
        Else
            Opt_gm0603.Checked = True   '四捨五入
        End If

        '腹起
        For j = 0 To 1
            ' The boxes for j are 5+3j, 6+3j and 7+3j. j = 0 uses boxes 5, 6 and 7, and j = 1 uses
            ' boxes 8, 9 and 10.
            Txt_gm060(5 + j * 3).Text = Format(NORNELOR.Fsk.HTz(j).FkSr, "0.000")    '腐食しろ(mm)
            Txt_gm060(6 + j * 3).Text = Format(NORNELOR.Fsk.HTz(j).DVal, "0.000")    '腐食速度(mm/年)
            Txt_gm060(7 + j * 3).Text = Format(NORNELOR.Fsk.HTz(j).Taiyo_Nensu, "#0")    '耐用年数(年)
        Next

        ' Only tai_sw = 0 enables the タイロッド group. Every other value disables it.
        If NORNELOR.Tai.tai_sw = 0 Then
            GroupBox28.Enabled = True   'タイロッド
        Else
            GroupBox28.Enabled = False  'タイロッド
        End If

    End Sub

    '***************************************************************************
    '　機能：画面項目から矢板防食仕様クラスへデータの移動
    '　引数：なし
    '　戻値：なし
    '***************************************************************************
    Public Sub Get_TabData_Fsk()
        Dim i As Integer
        Dim j As Integer

        '現況，耐用期間
        For i = 0 To 1
            For j = 0 To 1
                ' Writes each grid back to KYT with the same (j, i) pairing Set_TabData_Fsk used,
                ' so a load followed by a save keeps the same data in the same slot.
                Get_Grid_Fsk_Data(GridofFsyk(j, i), i, j)
            Next
        Next

        '耐用期間
        NORNELOR.Fsk.Denki_Ritsu = Val(Txt_gm0600.Text)

        NORNELOR.Fsk.Denki_Nensu = Val(Txt_gm0601.Text)      '電気防食有効年数(年)
        NORNELOR.Fsk.Taiyo_Nensu = Val(Txt_gm0602.Text)      '塗装，被覆の耐用年数(年)
        NORNELOR.Fsk.Teigen = Val(Txt_gm0603.Text)           '追加鋼矢板の低減率(%)
        ' Select Case True takes the first case whose expression is True. If Opt_gm0600 is not
        ' checked, Danmen_sw becomes 1.
        Select Case True
            Case Opt_gm0600.Checked
                NORNELOR.Fsk.Danmen_sw = 0   '腐食後の断面係数を指定
            Case Else
                NORNELOR.Fsk.Danmen_sw = 1   '残存断面性能から算出
        End Select
        NORNELOR.Fsk.yketa = Val(Txt_gm0604.Text)    '腐食後の断面性能有効桁数

        Select Case True
            Case Opt_gm0602.Checked
                NORNELOR.Fsk.sktsw = 0 '切捨て
            Case Else
                NORNELOR.Fsk.sktsw = 1 '四捨五入
        End Select

        '腹起
        For j = 0 To 1
            NORNELOR.Fsk.HTz(j).FkSr = Val(Txt_gm060(5 + j * 3).Text)    '腐食しろ(mm)
            NORNELOR.Fsk.HTz(j).DVal = Val(Txt_gm060(6 + j * 3).Text)    '腐食速度(mm/年)
            NORNELOR.Fsk.HTz(j).Taiyo_Nensu = Val(Txt_gm060(7 + j * 3).Text) '耐用年数(年)
        Next


    End Sub

    '***************************************************************************
    '　機能：仮に入力した【矢板防食仕様】クラスと【変更前】の【矢板防食仕様】
    '　　　　クラスのチェック
    '　引数：
    '　戻値：-1 = 同じでない
    '　　　　 0 = 同じである
    '　備考：
    '***************************************************************************
    Public Function Chk_TabData_Fsk() As Integer
        ' Chk starts at 0 and any mismatch sets it to -1. Every field is still compared after a
        ' mismatch, because the loops never exit early.
        Dim Chk As Integer = 0
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        '現況，耐用期間
        For i = 0 To 1
            For j = 0 To 1
                ' When the row counts differ, the element comparison is skipped because the counts
                ' alone make the data different. When they match, only the first Np rows are
                ' compared, and any array entries past Np are ignored.
                If NORNELOR.Fsk.KYT(i, j).Np <> CDY.Fsk.KYT(i, j).Np Then
                    Chk = -1
                Else
                    For k = 0 To NORNELOR.Fsk.KYT(i, j).Np - 1
                        If NORNELOR.Fsk.KYT(i, j).LvHe(k) <> CDY.Fsk.KYT(i, j).LvHe(k) Then Chk = -1
                        For m As Integer = 0 To 1
                            ' Values are compared with exact equality, so two doubles that differ
                            ' in the last bit count as changed.
                            If NORNELOR.Fsk.KYT(i, j).DVal(k, m) <> CDY.Fsk.KYT(i, j).DVal(k, m) Then Chk = -1
                            If NORNELOR.Fsk.KYT(i, j).Bosk(k, m) <> CDY.Fsk.KYT(i, j).Bosk(k, m) Then Chk = -1
                        Next
                        If NORNELOR.Fsk.KYT(i, j).Tegn(k) <> CDY.Fsk.KYT(i, j).Tegn(k) Then Chk = -1
                    Next
                End If

            Next
        Next
        '耐用期間
        If NORNELOR.Fsk.Denki_Ritsu <> CDY.Fsk.Denki_Ritsu Then Chk = -1
        If NORNELOR.Fsk.Denki_Nensu <> CDY.Fsk.Denki_Nensu Then Chk = -1
        If NORNELOR.Fsk.Taiyo_Nensu <> CDY.Fsk.Taiyo_Nensu Then Chk = -1
        If NORNELOR.Fsk.Teigen <> CDY.Fsk.Teigen Then Chk = -1
        If NORNELOR.Fsk.Danmen_sw <> CDY.Fsk.Danmen_sw Then Chk = -1
        If NORNELOR.Fsk.yketa <> CDY.Fsk.yketa Then Chk = -1
        If NORNELOR.Fsk.sktsw <> CDY.Fsk.sktsw Then Chk = -1


        '腹起
        For i = 0 To 1
            If NORNELOR.Fsk.HTz(i).FkSr <> CDY.Fsk.HTz(i).FkSr Then Chk = -1
            If NORNELOR.Fsk.HTz(i).DVal <> CDY.Fsk.HTz(i).DVal Then Chk = -1
            If NORNELOR.Fsk.HTz(i).Taiyo_Nensu <> CDY.Fsk.HTz(i).Taiyo_Nensu Then Chk = -1
        Next

        Return Chk

    End Function

    ''' <summary>
    ''' 腐食グリッドの列（見出しは上部のラベル）と行をセットする
    ''' </summary>
    ''' <param name="Index">0:現況 1:耐用期間</param>
    Private Sub Set_Grid_Fsk(ByVal Grid As AEC_GRID, ByVal Index As Integer)

        Dim i As Integer
        Dim Wd As Integer
        Dim Cmb As DataGridViewComboBoxColumn

        ' Columns 0–2 and 5 are text columns, and columns 3 and 4 are combo boxes offering the two
        ' strings that Set_Grid_Fsk_Data and Get_Grid_Fsk_Data convert to and from Bosk.
        For i = 0 To 5
            If i = 3 Or i = 4 Then
                '防食方法（海側・中詰）
                Cmb = New DataGridViewComboBoxColumn
                Cmb.Items.AddRange("電気防食", "防食なし")
                Grid.Columns.Add(Cmb)
            Else
                Grid.Columns.Add(New DataGridViewTextBoxColumn)
            End If
            Grid.Columns(i).Width = 76
        Next i
        ' 防食方法は耐用期間の海側のみ表示
        Grid.Columns(3).Visible = (Index <> 0)
        ' Column 4 is never shown. It still holds the loaded Bosk(i,1) text, so saving writes that
        ' value back unchanged.
        Grid.Columns(4).Visible = False
        Grid.ColumnHeadersVisible = False
        Grid.RowHeadersWidth = 46
        ' 枠に収まる5行（KYT の各配列は9個）
        Grid.RowTemplate.Height = 21
        Grid.RowCount = 5
        ' Width adds 1, the row header width and the visible column widths. For Index 0 that is
        ' 1+46+4×76 = 351, and for Index 1 column 3 adds 76 to give 427.
        Wd = 1 + Grid.RowHeadersWidth
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible Then Wd = Wd + Grid.Columns(i).Width
        Next i
        Grid.Width = Wd

    End Sub

    Private Sub Set_Grid_Fsk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)     'add p 2019-02-15

        Dim i As Integer
        Dim j As Integer

        ' Rows 0 to Np-1 receive data and a 1-based header number. With Np = 0 this loop does
        ' nothing and every row is blanked below.
        For i = 0 To NORNELOR.Fsk.KYT(p, Index).Np - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            Grid.Rows(i).Cells(0).Value = Format(NORNELOR.Fsk.KYT(p, Index).LvHe(i), "#0.000")
            Grid.Rows(i).Cells(1).Value = Format(NORNELOR.Fsk.KYT(p, Index).DVal(i, 0), "#0.000")
            Grid.Rows(i).Cells(2).Value = Format(NORNELOR.Fsk.KYT(p, Index).DVal(i, 1), "#0.000")
            '防食の種類
            If NORNELOR.Fsk.KYT(p, Index).Bosk(i, 0) = 1 Then
                Grid.Rows(i).Cells(3).Value = "電気防食"
            Else
                Grid.Rows(i).Cells(3).Value = "防食なし"
            End If

            '防食の種類
            If NORNELOR.Fsk.KYT(p, Index).Bosk(i, 1) = 1 Then
                Grid.Rows(i).Cells(4).Value = "電気防食"
            Else
                Grid.Rows(i).Cells(4).Value = "防食なし"
            End If

            Grid.Rows(i).Cells(5).Value = Format(NORNELOR.Fsk.KYT(p, Index).Tegn(i), "#0")
        Next

        ' Clears the header and every cell from row Np onward, so data from an earlier load does
        ' not stay visible.
        For i = NORNELOR.Fsk.KYT(p, Index).Np To Grid.Rows.Count - 1
            Grid.Rows(i).HeaderCell.Value = ""
            For j = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next
        Next

        ' Np is passed to the grid's own row count only after all cell values are set, and then
        ' Set_GridofCellEditData is called on the grid.
        Grid.AEC_RowCount = NORNELOR.Fsk.KYT(p, Index).Np
        Grid.Set_GridofCellEditData()
        Grid.ClearSelection()

    End Sub


    Private Sub Get_Grid_Fsk_Data(ByVal Grid As AEC_GRID, ByVal Index As Integer, ByVal p As Integer)     'add p 2019-02-15

        Dim icnt As Integer = 0

        Dim i As Integer

        ' EndEdit commits the cell being edited, so text still being typed is included in the read
        ' below.
        Grid.EndEdit()
        ' Counts leading rows whose first three cells are all non-empty and stops at the first row
        ' missing any of them. If rows 1, 2 and 4 are filled but row 3 has no level, icnt is 2 and
        ' row 4 is dropped.
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Cells(0).Value <> "" And Grid.Rows(i).Cells(1).Value <> "" And Grid.Rows(i).Cells(2).Value <> "" Then
            Else
                Exit For
            End If
            icnt = icnt + 1
        Next

        'add p 2019-02-15
        If p >= 0 Then
            If icnt <> NORNELOR.Fsk.KYT(p, Index).Np Then
                NORNELOR.Fsk.KYT(p, Index).Np = icnt
            End If


            ' Only the first icnt rows are copied. Array entries past the new Np keep their old
            ' values, and Chk_TabData_Fsk does not compare them.
            For i = 0 To NORNELOR.Fsk.KYT(p, Index).Np - 1
                NORNELOR.Fsk.KYT(p, Index).LvHe(i) = Val(Grid.Rows(i).Cells(0).Value)
                NORNELOR.Fsk.KYT(p, Index).DVal(i, 0) = Val(Grid.Rows(i).Cells(1).Value)
                NORNELOR.Fsk.KYT(p, Index).DVal(i, 1) = Val(Grid.Rows(i).Cells(2).Value)
                '防食の種類
                If Grid.Rows(i).Cells(3).Value = "防食なし" Then
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 0) = 0
                Else
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 0) = 1
                End If

                If Grid.Rows(i).Cells(4).Value = "防食なし" Then
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 1) = 0
                Else
                    NORNELOR.Fsk.KYT(p, Index).Bosk(i, 1) = 1
                End If

                NORNELOR.Fsk.KYT(p, Index).Tegn(i) = Val(Grid.Rows(i).Cells(5).Value)
            Next
        End If

    End Sub

    Private Sub Opt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_gm0603.Enter, Opt_gm0602.Enter, Opt_gm0601.Enter, Opt_gm0600.Enter
        Dim idx As Integer
        Dim kidx As Integer

        ' For a name such as "Opt_gm0603", characters 9–10 give idx 3 and characters 7–8 give kidx
        ' 6. Both numbers select the status message.
        idx = Val(Mid(sender.Name, 9, 2))
        kidx = Val(Mid(sender.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(kidx, Msg_Lst.Set_Type_Number(sender), idx)

    End Sub

    Private Sub Txt_gm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0603.Click, Txt_gm0604.Click, Txt_gm0605.Click, Txt_gm0606.Click, Txt_gm0607.Click, Txt_gm0608.Click, Txt_gm0609.Click, Txt_gm0610.Click, Txt_gm0600.Click, Txt_gm0601.Click, Txt_gm0602.Click
        Dim Txt As TextBox
        Txt = sender

        ' Txt_gm_Enter selects all and clears the flag. The first click after entering selects all
        ' again, because the click would otherwise remove the selection, and then sets the flag so
        ' later clicks only place the caret.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If

    End Sub

    Private Sub Txt_gm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0603.Enter, Txt_gm0604.Enter, Txt_gm0605.Enter, Txt_gm0606.Enter, Txt_gm0607.Enter, Txt_gm0608.Enter, Txt_gm0609.Enter, Txt_gm0610.Enter, Txt_gm0600.Enter, Txt_gm0601.Enter, Txt_gm0602.Enter
        Dim Txt As TextBox
        Dim idx As Integer
        Dim kidx As Integer
        Txt = sender

        ' "Txt_gm0605" gives idx 5 and kidx 6, using the same character positions as the option
        ' buttons.
        idx = Val(Mid(Txt.Name, 9, 2))
        kidx = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(kidx, Msg_Lst.Set_Type_Number(sender), idx)
        Txt.SelectAll()
        Txt_Enter_Flg = 0

    End Sub

    Private Sub Txt_gm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0603.MouseEnter, Txt_gm0604.MouseEnter, Txt_gm0605.MouseEnter, Txt_gm0606.MouseEnter, Txt_gm0607.MouseEnter, Txt_gm0608.MouseEnter, Txt_gm0609.MouseEnter, Txt_gm0610.MouseEnter, Txt_gm0601.MouseEnter, Txt_gm0602.MouseEnter, Txt_gm0600.MouseEnter
        Dim Txt As TextBox
        Dim idx As Integer
        Dim kidx As Integer
        Txt = sender

        idx = Val(Mid(Txt.Name, 9, 2))
        kidx = Val(Mid(Txt.Name, 7, 2))

        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(kidx, Msg_Lst.Set_Type_Number(sender), idx)

    End Sub

    Private Sub Txt_gm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_gm0603.Leave, Txt_gm0604.Leave, Txt_gm0605.Leave, Txt_gm0606.Leave, Txt_gm0607.Leave, Txt_gm0608.Leave, Txt_gm0609.Leave, Txt_gm0610.Leave, Txt_gm0600.Leave, Txt_gm0601.Leave, Txt_gm0602.Leave
        Dim Txt As TextBox
        Dim idx As Integer
        Txt = sender

        ' idx is the name suffix, which matches the box's position in Txt_gm060, so Leave_Txt_gm06
        ' applies the format that field was loaded with.
        idx = Val(Mid(Txt.Name, 9, 2))

        'データの整理
        Call Leave_Txt_gm06(idx, Txt)

    End Sub

    ''' <summary>
    ''' The format is chosen by suffix. 0 uses "0.00", 1–4, 7 and 10 use whole numbers, and 5, 6, 8
    ''' and 9, the 腹起 腐食しろ and 腐食速度 fields, use "0.000". For example, "1.5" in box 7 becomes "2".
    ''' </summary>
    Private Sub Leave_Txt_gm06(ByVal Index As Integer, ByVal Txt As TextBox)

        Select Case Index
            Case 0
                Txt.Text = Format(Val(Txt.Text), "0.00")
            Case 1 To 4, 7, 10
                Txt.Text = Format(Val(Txt.Text), "#0")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "0.000")
        End Select

    End Sub

    Private Sub Btn_gm0600_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim idx As Integer
        Dim sidx As Integer

        ' Reads characters 9–10 of the button name, so a button ending in 00 steps backward and
        ' one ending in 01 steps forward. Any other suffix leaves the selection unchanged.
        idx = Val(Mid(CType(sender, Button).Name, 9, 2))

        sidx = Cmb_gm0600.SelectedIndex
        Select Case idx
            Case 0
                sidx = sidx - 1
                ' Moving back from the first item wraps to the last. With four items,
                ' SelectedIndex 0 becomes 3.
                If sidx < 0 Then
                    sidx = Cmb_gm0600.Items.Count - 1
                End If
            Case 1
                sidx = sidx + 1
                ' Moving forward from the last item wraps to 0. With no selection (-1), a forward
                ' step also lands on 0.
                If sidx >= Cmb_gm0600.Items.Count Then
                    sidx = 0
                End If
        End Select

        Cmb_gm0600.SelectedIndex = sidx

    End Sub

    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0600.Click, Bt_Help0601.Click
        'Ver11.5.4.0　以降、ヘルプファイルの作成により、HelpProvider廃止
        Dim Btn As Button
        Dim idx1, idx2 As Integer
        Btn = sender

        ' For "Bt_Help0601", characters 8–9 give idx1 6 and character 11 gives idx2 1. These two
        ' numbers pick the help entry.
        idx1 = Val(Mid(Btn.Name, 8, 2))
        idx2 = Val(Mid(Btn.Name, 11, 1))

        ' Starts the external help program named by Hlp_Lst.HlpEXE and passes the selected HlpNm
        ' entry as its argument.
        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(idx1, idx2))     'Ver12.0.0.10

    End Sub


End Class
