''' <summary>
''' 矢板の入力画面。NORNELOR.Kzi を編集する。Set_Control_Yit でコントロール配列を作ってから
''' Set_TabData_Yit / Get_TabData_Yit を呼ぶ。矢板のリスト (ChkLst_gm01) は NORNELOR.Nya から
''' Set_TabData_Yit のたびに作り直す (FrmMain は新規・読込の後にリストを空にする)。
''' </summary>
Public Class FrmM_YitSgn
    Inherits System.Windows.Forms.Form

#Region "変数定義"
    ''' <summary>ラジオボタン配列を定義</summary>
    Dim Opt_gm02() As RadioButton
    ''' <summary>テキストボックス配列を定義</summary>
    Dim Txt_gm02() As TextBox
    ''' <summary>テキストボックス用フォント</summary>
    Dim moFnt As Drawing.Font
    ''' <summary>GridofKky が表示している鋼管矢板リスト (Kzi.kky の添字)。-1 は未表示</summary>
    Dim Kky_Idx As Integer = -1
    ''' <summary>ステータスバーのラベル</summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel
#End Region

#Region "フォーム関連"
    ''' <summary>フォームコントロールを設定する</summary>
    ''' <remarks>NORNELOR.Nya を読み込む前に呼ばれるので、リストはここでは作らない</remarks>
    Public Sub Set_Control_Yit()
        Dim bw As Integer

        ''フォントの生成
        moFnt = New Font("ＭＳ ゴシック", 11)

        ' 添字は固定。0-4 矢板形式 (yit_sw)、5-7 Ｕ形矢板の型 (ugt_sw)、8-9 材質 Ｕ形・Ｚ形・任意
        ' (sgm_sw(0))、10-11 材質 鋼管矢板 (sgm_sw(1))、12-14 材質 ハット形 (sgm_sw(2))、15-17 鋼管矢板の
        ' 設定方法 (Ktlog)。
        ReDim Opt_gm02(17)
        bw = 0
        Opt_gm02(bw) = Opt_gm0200
        bw += 1 : Opt_gm02(bw) = Opt_gm0201
        bw += 1 : Opt_gm02(bw) = Opt_gm0202
        bw += 1 : Opt_gm02(bw) = Opt_gm0203
        bw += 1 : Opt_gm02(bw) = Opt_gm0204
        bw += 1 : Opt_gm02(bw) = Opt_gm0210
        bw += 1 : Opt_gm02(bw) = Opt_gm0211
        bw += 1 : Opt_gm02(bw) = Opt_gm0212
        bw += 1 : Opt_gm02(bw) = Opt_gm0223
        bw += 1 : Opt_gm02(bw) = Opt_gm0224
        bw += 1 : Opt_gm02(bw) = Opt_gm0225
        bw += 1 : Opt_gm02(bw) = Opt_gm0226
        bw += 1 : Opt_gm02(bw) = Opt_gm0220
        bw += 1 : Opt_gm02(bw) = Opt_gm0221
        bw += 1 : Opt_gm02(bw) = Opt_gm0222
        bw += 1 : Opt_gm02(bw) = Opt_gm0230
        bw += 1 : Opt_gm02(bw) = Opt_gm0231
        bw += 1 : Opt_gm02(bw) = Opt_gm0232

        ' 0-1 許容応力度 (常時・地震時)、2 降伏応力度 (sgm(0..2))、3 ヤング係数 (Es)
        ReDim Txt_gm02(3)
        bw = 0
        Txt_gm02(bw) = Txt_gm0200
        bw += 1 : Txt_gm02(bw) = Txt_gm0201
        bw += 1 : Txt_gm02(bw) = Txt_gm0202
        bw += 1 : Txt_gm02(bw) = Txt_gm0203
        For bw = 0 To Txt_gm02.Length - 1
            Txt_gm02(bw).Font = moFnt
        Next

        Call Set_Grid_Kky(GridofKky)
    End Sub

    ''' <summary>矢板のコントロールにタブデータを設定する</summary>
    Public Sub Set_TabData_Yit()
        Dim bw As Integer

        For bw = 0 To 2
            Txt_gm02(bw).Text = Format(NORNELOR.Kzi.sgm(bw), "##0.0")
        Next
        Txt_gm02(3).Text = Format(NORNELOR.Kzi.Es, "##0.0")

        Opt_gm02(NORNELOR.Kzi.yit_sw + 0).Checked = True
        Opt_gm02(NORNELOR.Kzi.ugt_sw + 5).Checked = True
        Opt_gm02(NORNELOR.Kzi.sgm_sw(0) + 8).Checked = True
        Opt_gm02(NORNELOR.Kzi.sgm_sw(1) + 10).Checked = True
        Opt_gm02(NORNELOR.Kzi.sgm_sw(2) + 12).Checked = True

        ' グリッドに残っている前のデータは戻さずに、Ktlog のリストを読み込み直す。
        ' 既に選択済みのボタンでは CheckedChanged が起きないので、その場合はここで読み込む。
        Kky_Idx = -1
        Opt_gm02(NORNELOR.Kzi.Ktlog + 15).Checked = True
        If Kky_Idx < 0 Then
            Kky_Idx = NORNELOR.Kzi.Ktlog
            Call Set_Grid_Kky_Data(GridofKky, Kky_Idx)
        End If

        Call Set_Opt_gm_Yit_Enabled()

        Call Set_List_Yaita()
    End Sub

    ''' <summary>矢板のタブデータを保存する</summary>
    Public Sub Get_TabData_Yit()
        Dim bw As Integer

        For bw = 0 To 2
            NORNELOR.Kzi.sgm(bw) = Val(Txt_gm02(bw).Text)
        Next
        NORNELOR.Kzi.Es = Val(Txt_gm02(3).Text)

        ' どのボタンも選ばれていないグループは値を変えない
        For bw = 0 To 4
            If Opt_gm02(bw + 0).Checked Then NORNELOR.Kzi.yit_sw = bw
        Next
        For bw = 0 To 2
            If Opt_gm02(bw + 5).Checked Then NORNELOR.Kzi.ugt_sw = bw
        Next
        For bw = 0 To 1
            If Opt_gm02(bw + 8).Checked Then NORNELOR.Kzi.sgm_sw(0) = bw
            If Opt_gm02(bw + 10).Checked Then NORNELOR.Kzi.sgm_sw(1) = bw
        Next
        For bw = 0 To 2
            If Opt_gm02(bw + 12).Checked Then NORNELOR.Kzi.sgm_sw(2) = bw
            If Opt_gm02(bw + 15).Checked Then NORNELOR.Kzi.Ktlog = bw
        Next

        If Kky_Idx >= 0 Then
            Call Get_Grid_Kky_Data(GridofKky, Kky_Idx)
        End If

        Call Get_List_Yaita_Data(ChkLst_gm01)
    End Sub

    ''' <summary>矢板のタブデータをチェック</summary>
    ''' <returns>CDY と違う項目があれば -1、なければ 0</returns>
    Public Function Chk_TabData_Yit() As Integer
        Dim sw As Integer
        Dim bw As Integer
        Dim j As Integer

        sw = 0
        If NORNELOR.Kzi.yit_sw <> CDY.Kzi.yit_sw Then : sw = -1 : End If
        If NORNELOR.Kzi.ugt_sw <> CDY.Kzi.ugt_sw Then : sw = -1 : End If
        For bw = 0 To 2
            If NORNELOR.Kzi.sgm_sw(bw) <> CDY.Kzi.sgm_sw(bw) Then : sw = -1 : End If
            If NORNELOR.Kzi.sgm(bw) <> CDY.Kzi.sgm(bw) Then : sw = -1 : End If
        Next
        If NORNELOR.Kzi.Es <> CDY.Kzi.Es Then : sw = -1 : End If

        ''任意矢板
        If NORNELOR.Kzi.ny.kycc <> CDY.Kzi.ny.kycc Then
            sw = -1
        Else
            For bw = 0 To NORNELOR.Kzi.ny.kycc - 1
                If NORNELOR.Kzi.ny.kyno(bw) <> CDY.Kzi.ny.kyno(bw) Then : sw = -1 : End If
            Next
        End If
        If NORNELOR.Kzi.ny.aycc <> CDY.Kzi.ny.aycc Then
            sw = -1
        Else
            For bw = 0 To NORNELOR.Kzi.ny.aycc - 1
                If NORNELOR.Kzi.ny.ayno(bw) <> CDY.Kzi.ny.ayno(bw) Then : sw = -1 : End If
            Next
        End If

        ''鋼管矢板
        If NORNELOR.Kzi.Ktlog <> CDY.Kzi.Ktlog Then : sw = -1 : End If
        For bw = 0 To 2
            If NORNELOR.Kzi.kky(bw).count <> CDY.Kzi.kky(bw).count Then
                sw = -1
            Else
                With NORNELOR.Kzi.kky(bw)
                    For j = 0 To .count - 1
                        If .gk(j) <> CDY.Kzi.kky(bw).gk(j) Then : sw = -1 : End If
                        If .at(j) <> CDY.Kzi.kky(bw).at(j) Then : sw = -1 : End If
                        If .tg(j) <> CDY.Kzi.kky(bw).tg(j) Then : sw = -1 : End If
                        If .ty(j) <> CDY.Kzi.kky(bw).ty(j) Then : sw = -1 : End If
                        If .m_I(j) <> CDY.Kzi.kky(bw).m_I(j) Then : sw = -1 : End If
                        If .m_Z(j) <> CDY.Kzi.kky(bw).m_Z(j) Then : sw = -1 : End If
                        If .m_A(j) <> CDY.Kzi.kky(bw).m_A(j) Then : sw = -1 : End If
                    Next
                End With
            End If
        Next

        Chk_TabData_Yit = sw
    End Function

    ''' <summary>矢板形式に応じてグループの有効・無効を設定する</summary>
    Private Sub Set_Opt_gm_Yit_Enabled()
        ''Ｕ形矢板の型
        Gpb_gm0201.Enabled = Opt_gm0200.Checked
        ''材質 (Ｕ形・Ｚ形・任意)
        Gpb_gm0203.Enabled = Opt_gm0200.Checked Or Opt_gm0201.Checked Or Opt_gm0202.Checked
        ''材質 (鋼管矢板)
        Gpb_gm0204.Enabled = Opt_gm0203.Checked
        ''材質 (ハット形)
        Gpb_gm0205.Enabled = Opt_gm0204.Checked
        ''矢板任意
        Gpb_gm0209.Enabled = Opt_gm0202.Checked
        ''鋼管矢板
        Gpb_gm0210.Enabled = Opt_gm0203.Checked
        Gpb_gm0211.Enabled = Opt_gm0203.Checked
    End Sub

    ''' <summary>矢板形式の選択処理</summary>
    Private Sub Opt_gm_Yit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0200.CheckedChanged, Opt_gm0201.CheckedChanged, Opt_gm0202.CheckedChanged, Opt_gm0203.CheckedChanged, Opt_gm0204.CheckedChanged
        Call Set_Opt_gm_Yit_Enabled()
    End Sub

    ''' <summary>鋼管矢板の設定方法の選択処理</summary>
    Private Sub Opt_gm_Kt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0230.CheckedChanged, Opt_gm0231.CheckedChanged, Opt_gm0232.CheckedChanged
        Dim Opt As RadioButton

        Opt = sender
        If Opt.Checked = False Then Exit Sub

        ' 表示中のリストを Kzi.kky に戻してから、選ばれたリストを表示する。
        ' Opt_gm0230..0232 の 9-10 文字目 30..32 が kky の添字 0..2 になる。
        If Kky_Idx >= 0 Then
            Call Get_Grid_Kky_Data(GridofKky, Kky_Idx)
        End If
        Kky_Idx = Val(Mid(Opt.Name, 9, 2)) - 30
        Call Set_Grid_Kky_Data(GridofKky, Kky_Idx)
    End Sub
#End Region

#Region "矢板リスト"
    ''' <summary>Nya の既定矢板 (dsw=0) の数。既定矢板は追加矢板より前に並ぶ</summary>
    Public Function Cnt_Kitei_Yaita() As Integer
        Dim bw As Integer = 0

        Do While bw < NORNELOR.Nya.count AndAlso NORNELOR.Nya.dsw(bw) = 0
            bw += 1
        Loop
        Cnt_Kitei_Yaita = bw
    End Function

    ''' <summary>矢板のリストボックスを Nya から作り直し、Kzi.ny のチェックを付ける</summary>
    ''' <remarks>
    ''' Kzi.ny は保存ファイルの他の選択 (タイ材・腹起こし材) と同じく、選んだ数と 1 から数えた番号で持つ。
    ''' kycc/kyno は既定矢板の中の番号、aycc/ayno は追加矢板の中の番号。
    ''' </remarks>
    Public Sub Set_List_Yaita()
        Dim bw As Integer
        Dim nk As Integer

        nk = Cnt_Kitei_Yaita()
        ChkLst_gm01.Items.Clear()
        For bw = 0 To NORNELOR.Nya.count - 1
            ChkLst_gm01.Items.Add(NORNELOR.Nya.nm(bw))
        Next bw

        For bw = 0 To NORNELOR.Kzi.ny.kycc - 1
            If NORNELOR.Kzi.ny.kyno(bw) >= 1 And NORNELOR.Kzi.ny.kyno(bw) <= nk Then
                ChkLst_gm01.SetItemChecked(NORNELOR.Kzi.ny.kyno(bw) - 1, True)
            End If
        Next
        For bw = 0 To NORNELOR.Kzi.ny.aycc - 1
            If NORNELOR.Kzi.ny.ayno(bw) >= 1 And nk + NORNELOR.Kzi.ny.ayno(bw) <= NORNELOR.Nya.count Then
                ChkLst_gm01.SetItemChecked(nk + NORNELOR.Kzi.ny.ayno(bw) - 1, True)
            End If
        Next
    End Sub

    ''' <summary>矢板のリストボックスからデータを取得する</summary>
    ''' <param name="Lst">ListBox</param>
    ''' <remarks>項目が無い場合 (新規・読込の直後) は取得を行わない</remarks>
    Public Sub Get_List_Yaita_Data(ByVal Lst As CheckedListBox)
        Dim bw As Integer
        Dim nk As Integer

        If Lst.Items.Count = 0 Then Exit Sub

        nk = Cnt_Kitei_Yaita()
        NORNELOR.Kzi.ny.kycc = 0
        NORNELOR.Kzi.ny.aycc = 0
        For bw = 0 To Lst.Items.Count - 1
            If Lst.GetItemChecked(bw) Then
                If bw < nk Then
                    NORNELOR.Kzi.ny.kyno(NORNELOR.Kzi.ny.kycc) = bw + 1
                    NORNELOR.Kzi.ny.kycc += 1
                Else
                    NORNELOR.Kzi.ny.ayno(NORNELOR.Kzi.ny.aycc) = bw - nk + 1
                    NORNELOR.Kzi.ny.aycc += 1
                End If
            End If
        Next
    End Sub
#End Region

#Region "鋼管矢板グリッド"
    ''' <summary>鋼管矢板のグリッドを設定する。7 列 (径, 板厚, tg, ty, I, Z, A) × 21 行 (Kzi.kky の Init(20))</summary>
    Private Sub Set_Grid_Kky(ByVal Grid As AEC_GRID)
        Dim hd() As String = {"径", "板厚", "tg", "ty", "I", "Z", "A"}
        Dim bw As Integer

        Grid.Columns.Clear()
        For bw = 0 To hd.Length - 1
            Grid.Columns.Add("Kky" & bw, hd(bw))
            Grid.Columns(bw).Width = 78
            Grid.Columns(bw).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Grid.RowHeadersWidth = 46
        Grid.RowTemplate.Height = 21
        Grid.RowCount = 21
        For bw = 0 To Grid.RowCount - 1
            Grid.Rows(bw).HeaderCell.Value = CStr(bw + 1)
        Next
    End Sub

    ''' <summary>鋼管矢板リスト Kzi.kky(k) をグリッドに設定する</summary>
    Private Sub Set_Grid_Kky_Data(ByVal Grid As AEC_GRID, ByVal k As Integer)
        Dim i As Integer
        Dim j As Integer

        For i = 0 To NORNELOR.Kzi.kky(k).count - 1
            Grid.Rows(i).Cells(0).Value = Format(NORNELOR.Kzi.kky(k).gk(i), "##0.0")
            Grid.Rows(i).Cells(1).Value = Format(NORNELOR.Kzi.kky(k).at(i), "##0.0")
            Grid.Rows(i).Cells(2).Value = Format(NORNELOR.Kzi.kky(k).tg(i), "0")
            Grid.Rows(i).Cells(3).Value = Format(NORNELOR.Kzi.kky(k).ty(i), "##0.0")
            Grid.Rows(i).Cells(4).Value = Format(NORNELOR.Kzi.kky(k).m_I(i), "##0")
            Grid.Rows(i).Cells(5).Value = Format(NORNELOR.Kzi.kky(k).m_Z(i), "##0")
            Grid.Rows(i).Cells(6).Value = Format(NORNELOR.Kzi.kky(k).m_A(i), "##0.0")
        Next

        For i = NORNELOR.Kzi.kky(k).count To Grid.Rows.Count - 1
            For j = 0 To Grid.Columns.Count - 1
                Grid.Rows(i).Cells(j).Value = ""
            Next
        Next

        Grid.AEC_RowCount = NORNELOR.Kzi.kky(k).count
        Grid.ClearSelection()
    End Sub

    ''' <summary>グリッドから鋼管矢板リスト Kzi.kky(k) を取得する</summary>
    ''' <remarks>径と板厚の入った行を先頭から取り込み、最初の未入力行で終わる</remarks>
    Private Sub Get_Grid_Kky_Data(ByVal Grid As AEC_GRID, ByVal k As Integer)
        Dim i As Integer
        Dim icnt As Integer = 0

        Grid.EndEdit()
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Cells(0).Value = "" Or Grid.Rows(i).Cells(1).Value = "" Then Exit For
            NORNELOR.Kzi.kky(k).gk(i) = Val(Grid.Rows(i).Cells(0).Value)
            NORNELOR.Kzi.kky(k).at(i) = Val(Grid.Rows(i).Cells(1).Value)
            NORNELOR.Kzi.kky(k).tg(i) = Val(Grid.Rows(i).Cells(2).Value)
            NORNELOR.Kzi.kky(k).ty(i) = Val(Grid.Rows(i).Cells(3).Value)
            NORNELOR.Kzi.kky(k).m_I(i) = Val(Grid.Rows(i).Cells(4).Value)
            NORNELOR.Kzi.kky(k).m_Z(i) = Val(Grid.Rows(i).Cells(5).Value)
            NORNELOR.Kzi.kky(k).m_A(i) = Val(Grid.Rows(i).Cells(6).Value)
            icnt = icnt + 1
        Next
        NORNELOR.Kzi.kky(k).count = icnt
    End Sub

    ''' <summary>鋼管矢板グリッドの編集終了時の処理</summary>
    Private Sub GridofKky_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridofKky.CellEndEdit
        ' カタログ (Ktlog 0,1) のときは径・板厚・tg からカタログの I, Z, A を設定する
        If Kky_Idx = 0 Or Kky_Idx = 1 Then
            Call Set_Kky_Ktg(GridofKky, e.RowIndex, Kky_Idx)
        End If
    End Sub

    ''' <summary>カタログ Include_KokanY.Ktg(k) から、行 r の径・板厚・tg に合う I, Z, A をグリッドに設定する</summary>
    ''' <remarks>径は Gk(i).Kei、板厚は Ats(j)、tg は列 0..4 に当たる。合うものが無ければ何もしない</remarks>
    Private Sub Set_Kky_Ktg(ByVal Grid As AEC_GRID, ByVal r As Integer, ByVal k As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim l As Integer

        l = Val(Grid.Rows(r).Cells(2).Value)
        ' 読込に失敗したカタログは Gk が Nothing のまま
        If Include_KokanY.Ktg(k).Gk Is Nothing OrElse l < 0 OrElse l > 4 Then Exit Sub

        For i = 0 To Include_KokanY.Ktg(k).Gk.Length - 1
            With Include_KokanY.Ktg(k).Gk(i)
                If .Kei = Val(Grid.Rows(r).Cells(0).Value) Then
                    For j = 0 To .Nc - 1
                        If .Ats(j) = Val(Grid.Rows(r).Cells(1).Value) Then
                            Grid.Rows(r).Cells(4).Value = Format(.Ikk(j, l), "##0")
                            Grid.Rows(r).Cells(5).Value = Format(.Zkk(j, l), "##0")
                            Grid.Rows(r).Cells(6).Value = Format(.Akk(j, l), "##0.0")
                        End If
                    Next
                End If
            End With
        Next
    End Sub
#End Region

#Region "コントロール関連"

    ''' <summary>テキストボックスクリック時の処理</summary>
    Private Sub Txt_gm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0200.Click, Txt_gm0201.Click, Txt_gm0202.Click, Txt_gm0203.Click
        Dim Txt As TextBox

        Txt = sender
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub

    ''' <summary>テキストボックスエンター時の処理</summary>
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0200.Enter, Txt_gm0201.Enter, Txt_gm0202.Enter, Txt_gm0203.Enter
        Dim Txt As TextBox
        Dim Index As Integer
        Dim group As Integer

        Txt = sender
        ''インデックスを取得
        Index = Val(Mid(Txt.Name, 9, 2))
        group = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(group, Msg_Lst.Set_Type_Number(sender), Index)
        Txt.SelectAll()
        Txt_Enter_Flg = 0
    End Sub

    ''' <summary>マウスオーバー時の処理</summary>
    Private Sub Txt_gm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0200.MouseEnter, Txt_gm0201.MouseEnter, Txt_gm0202.MouseEnter, Txt_gm0203.MouseEnter
        Dim Txt As TextBox
        Dim Index As Integer
        Dim group As Integer

        Txt = sender
        Index = Val(Mid(Txt.Name, 9, 2))
        group = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(group, Msg_Lst.Set_Type_Number(sender), Index)
    End Sub

    ''' <summary>テキストボックスのリーブ時の処理</summary>
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0200.Leave, Txt_gm0201.Leave, Txt_gm0202.Leave, Txt_gm0203.Leave
        Dim Txt As TextBox

        Txt = sender
        Txt.Text = Format(Val(Txt.Text), "##0.0")
    End Sub

    ''' <summary>オプションボタンがエンター時の処理</summary>
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0200.Enter, Opt_gm0201.Enter, Opt_gm0202.Enter, Opt_gm0203.Enter, Opt_gm0204.Enter, Opt_gm0210.Enter, Opt_gm0211.Enter, Opt_gm0212.Enter, Opt_gm0220.Enter, Opt_gm0221.Enter, Opt_gm0222.Enter, Opt_gm0223.Enter, Opt_gm0224.Enter, Opt_gm0225.Enter, Opt_gm0226.Enter, Opt_gm0230.Enter, Opt_gm0231.Enter, Opt_gm0232.Enter
        Dim Index As Integer
        Dim group As Integer

        Index = Val(Mid(sender.Name, 9, 2))
        group = Val(Mid(sender.Name, 7, 2))
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(group, Msg_Lst.Set_Type_Number(sender), Index)
    End Sub

    ''' <summary>矢板リストがエンター時の処理</summary>
    Private Sub ChkLst_gm01_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLst_gm01.Enter
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(2, Msg_Lst.Set_Type_Number(sender), 0)
    End Sub

    ''' <summary>Helpボタンクリック時の処理</summary>
    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0200.Click, Bt_Help0201.Click, Bt_Help0202.Click
        Dim Index As Integer
        Dim Bt As Button

        Bt = sender
        ' Bt_Help0200..0202 の 8-9 文字目が 2、11 文字目がページ 0..2
        Index = Val(Mid(Bt.Name, 8, 2))                 ' 位置
        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(Index, Val(Mid(Bt.Name, 11, 1))))
    End Sub
#End Region

End Class
