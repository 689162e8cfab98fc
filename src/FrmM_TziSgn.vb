' Loads the tie-material values held in NORNELOR.Tai into this form's text boxes, radio buttons
' and checked lists, writes edited values back, and reports whether they differ from the matching
' values in CDY. Set_Control_Tzi must run first, because it builds the control arrays that the
' load and save methods index. Set_Lst_Tzi and Set_List_Hara_Okos fill the list items before any
' check states are applied. In every checked list, item 0 is an all-select entry and item i maps
' to flag sw(i). Panel enabling and visibility follow the chosen radio buttons and the
' NORNELOR.khn switches, through helpers that both loading and event handlers call, while focus
' and hover events put a message on the status label.
Imports BRARENIX.Include
Imports BRARENIX.Include.NORNELOR

''' <summary>
''' Load does nothing, so callers drive the form through the public Set_, Get_ and Chk_ methods.
''' </summary>
Public Class FrmM_TziSgn
    Inherits System.Windows.Forms.Form

#Region "変数定義"
    ''' <summary>ラジオボタン配列を定義</summary>
    Dim Opt_gm03() As RadioButton
    ''' <summary>テキストボックス配列を定義</summary>
    Dim Txt_gm03() As TextBox
    ''' <summary>テキストボックス用フォント</summary>
    Dim moFnt As Drawing.Font
    ''' <summary>チェックリストの配列を定義</summary>
    Public ChkLst_Tzi() As CheckedListBox
    ''' <summary>ダミーのイベント引数</summary>
    Private ReadOnly dmye As New System.EventArgs
    ''' <summary>ステータスバーのラベル</summary>
    Public ToolStripStatusLabel1 As ToolStripStatusLabel
#End Region

#Region "フォーム関連"
    ''' <summary>FrmM_TziSgn Load時の処理</summary>
    Private Sub FrmM_TziSgn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>フォームコントロールを設定する</summary>
    Public Sub Set_Control_Tzi()

        Dim bw As Integer

        ''フォントの生成
        moFnt = New Font("ＭＳ ゴシック", 11)

        ' ReDim(3) gives four slots, one per tie-material type; the slot index is the type number
        ' passed to Set_List_Taizai and the digits read from Opt_gm0300 to Opt_gm0303 in
        ' Opt_gm0_Tzi_CheckedChanged.
        ReDim ChkLst_Tzi(3)
        bw = 0
        ChkLst_Tzi(bw) = ChkLst_gm02A
        bw += 1 : ChkLst_Tzi(bw) = ChkLst_gm02B
        bw += 1 : ChkLst_Tzi(bw) = ChkLst_gm02C
        bw += 1 : ChkLst_Tzi(bw) = ChkLst_gm02D

        ' All four lists share one position and start hidden, so only the list for the checked
        ' type button shows; CheckOnClick lets one click toggle a check mark.
        For bw = 0 To ChkLst_Tzi.Length - 1
            ChkLst_Tzi(bw).Left = 15
            ChkLst_Tzi(bw).Top = 34
            ChkLst_Tzi(bw).Visible = False
            ChkLst_Tzi(bw).CheckOnClick = True
        Next

        ' ChkLst_gm02H is not in ChkLst_Tzi, so it gets CheckOnClick here on its own.
        ChkLst_gm02H.CheckOnClick = True

        ' Eighteen slots: 0-3 the type choice, 4-9 the rod choice, 10-11 the spacing choice, 12-15
        ' the two swTr pairs and 16-17 sw_TysTyk, as the load and save methods index them.
        ReDim Opt_gm03(17)
        bw = 0
        Opt_gm03(bw) = Opt_gm0300
        bw += 1 : Opt_gm03(bw) = Opt_gm0301
        bw += 1 : Opt_gm03(bw) = Opt_gm0302
        bw += 1 : Opt_gm03(bw) = Opt_gm0303
        bw += 1 : Opt_gm03(bw) = Opt_gm0304
        bw += 1 : Opt_gm03(bw) = Opt_gm0305
        bw += 1 : Opt_gm03(bw) = Opt_gm0306
        bw += 1 : Opt_gm03(bw) = Opt_gm0307
        bw += 1 : Opt_gm03(bw) = Opt_gm0308
        bw += 1 : Opt_gm03(bw) = Opt_gm0309
        bw += 1 : Opt_gm03(bw) = Opt_gm0310
        bw += 1 : Opt_gm03(bw) = Opt_gm0311
        bw += 1 : Opt_gm03(bw) = Opt_gm0312
        bw += 1 : Opt_gm03(bw) = Opt_gm0313
        bw += 1 : Opt_gm03(bw) = Opt_gm0314
        bw += 1 : Opt_gm03(bw) = Opt_gm0315
        bw += 1 : Opt_gm03(bw) = Opt_gm0316
        bw += 1 : Opt_gm03(bw) = Opt_gm0317

        ' Fourteen slots: 0 holds tdist, 1 tymsu, 2-4 sgmT(0-2), 5-7 sgmH(0-2) and 8-13 sgsT(0-5);
        ' Leave_Txt_gm03 chooses its format by this same index.
        ReDim Txt_gm03(13)
        bw = 0
        Txt_gm03(bw) = Txt_gm0300
        bw += 1 : Txt_gm03(bw) = Txt_gm0301
        bw += 1 : Txt_gm03(bw) = Txt_gm0302
        bw += 1 : Txt_gm03(bw) = Txt_gm0303
        bw += 1 : Txt_gm03(bw) = Txt_gm0304
        bw += 1 : Txt_gm03(bw) = Txt_gm0305
        bw += 1 : Txt_gm03(bw) = Txt_gm0306
        bw += 1 : Txt_gm03(bw) = Txt_gm0307
        bw += 1 : Txt_gm03(bw) = Txt_gm0308
        bw += 1 : Txt_gm03(bw) = Txt_gm0309
        bw += 1 : Txt_gm03(bw) = Txt_gm0310
        bw += 1 : Txt_gm03(bw) = Txt_gm0311
        bw += 1 : Txt_gm03(bw) = Txt_gm0312
        bw += 1 : Txt_gm03(bw) = Txt_gm0313
        ' One Font object is shared by every box, so changing or disposing it affects all
        ' fourteen.
        For bw = 0 To Txt_gm03.Length - 1
            Txt_gm03(bw).Font = moFnt
        Next

    End Sub

    ''' <summary>表示内容の設定を行う</summary>
    Private Sub Set_Dsp()
        Dim sw As Integer
        Dim grp(3) As String

        ' sw is 0 only when both khn.sw_kjn and khn.sw_BKS are 0, and any other combination gives
        ' 1; Set_Opt_gm_Tzr_Enabled repeats this rule, so the two must stay alike.
        If NORNELOR.khn.sw_kjn = 0 Then
            If NORNELOR.khn.sw_BKS = 0 Then  ' 法区分 - ＢＫ
                sw = 0
            Else                    ' 法区分 - ＳＩ
                sw = 1
            End If
        Else                        ' 道示適用済
            sw = 1
        End If

        If sw = 0 Then
            grp(0) = "永続状態"
            grp(1) = "L1地震動"
            grp(2) = "永続状態"
            grp(3) = "L1地震動"
        Else
            grp(0) = "常時"
            grp(1) = "地震時"
            grp(2) = "　常時　"
            grp(3) = " 地震時 "
        End If
        ''タイロッド 許容応力度
        Gpb_gm0306.Enabled = sw <> 0   ' Frame
        ''タイロッド 降伏応力度
        Gpb_gm0307.Enabled = sw = 0    ' Frame

        ''タイロッド 許容応力度・降伏応力度
        Gpb_gm0308.Enabled = sw <> 0    ' Frame
        ' Each pair enables exactly one of its two frames: 0306, 0308 and Pnl_gm0304 when sw is 1,
        ' or 0307, 0309 and Pnl_gm0305 when sw is 0.
        Gpb_gm0309.Enabled = sw = 0    ' Frame

        ''腹起し材
        Pnl_gm0304.Enabled = sw <> 0   ' Frame
        Pnl_gm0305.Enabled = sw = 0    ' Frame
    End Sub

    ''' <summary>タイ材諸元のコントロールにタブデータを設定する</summary>
    Public Sub Set_TabData_Tzi()
        Dim sw As Integer
        Dim bw As Integer

        ' Set_Dsp runs first so that frame enabling matches khn before the values go in.
        Set_Dsp()

        ' Pnl_gm0306 is moved onto Pnl_gm0307 so the two overlap; Set_Opt_gm_Tzd_Enabled then
        ' shows only one of them.
        Pnl_gm0306.Location = Pnl_gm0307.Location

        ' The formats match Leave_Txt_gm03: box 0 shows three decimals, box 1 a whole number and
        ' the rest one decimal, so a tdist of 1.5 shows as "1.500".
        Txt_gm0300.Text = Format(NORNELOR.Tai.tdist, "#0.000")
        Txt_gm0301.Text = Format(NORNELOR.Tai.tymsu, "#0")

        ' bw+2 and bw+5 place sgmT in boxes 2-4 and sgmH in boxes 5-7; sgsT fills boxes 8-13
        ' below.
        For bw = 0 To 2
            Txt_gm03(bw + 2).Text = Format(NORNELOR.Tai.sgmT(bw), "##0.0")
            Txt_gm03(bw + 5).Text = Format(NORNELOR.Tai.sgmH(bw), "##0.0")
        Next
        For bw = 0 To 5
            Txt_gm03(bw + 8).Text = Format(NORNELOR.Tai.sgsT(bw), "##0.0")
        Next

        For bw = 0 To 1
            ' Each swTr(bw) selects one button of its pair, with 0 or 1 expected: bw 0 with swTr 1
            ' checks index 13, and bw 1 with swTr 0 checks index 14.
            Opt_gm03(NORNELOR.Tai.swTr(bw) + 2 * bw + 12).Checked = True
        Next

        ' sw_TysTyk 0 checks index 16 and 1 checks index 17.
        Opt_gm03(NORNELOR.Tai.sw_TysTyk + 16).Checked = True

        ' The argument 1 makes Set_List_Hara_Okos apply the stored flags as well as rebuild the
        ' items.
        Call Set_List_Hara_Okos(1)

        ''タイ材種類
        Opt_gm03(NORNELOR.Tai.tai_sw + 0).Checked = True

        ''タイ材種類 タイロッド
        Opt_gm03(NORNELOR.Tai.tirdd_sw + 4).Checked = True

        ''腹起し材設置間隔
        Opt_gm03(NORNELOR.Tai.tdist_sw + 10).Checked = True

        ' Setting Checked on a button that is already checked raises no CheckedChanged, so the
        ' enable helpers are called directly to bring the panels in line with the loaded values.
        Call Set_Opt_gm_Tz_Enabled()
        Call Set_Opt_gm_Tzd_Enabled()
        Call Set_Opt_gm_Tzr_Enabled()

        ' Check states are set by item index, so Set_Lst_Tzi must already have filled the four
        ' lists.
        For sw = 0 To 3
            Call Set_List_Taizai_Data(ChkLst_Tzi(sw), sw)
        Next
    End Sub

    ''' <summary>タイ材諸元のタブデータを保存する</summary>
    Public Sub Get_TabData_Tzi()
        Dim sw As Integer
        Dim bw As Integer
        ''タイ材諸元
        NORNELOR.Tai.tdist = Val(Txt_gm0300.Text)
        NORNELOR.Tai.tymsu = Val(Txt_gm0301.Text)

        ' Val reads the leading number of the text, so "12.5m" stores 12.5, and an empty or
        ' non-numeric box stores 0.
        For bw = 0 To 2
            NORNELOR.Tai.sgmT(bw) = Val(Txt_gm03(bw + 2).Text)
            NORNELOR.Tai.sgmH(bw) = Val(Txt_gm03(bw + 5).Text)
        Next
        For bw = 0 To 5
            NORNELOR.Tai.sgsT(bw) = Val(Txt_gm03(bw + 8).Text)
        Next

        ' The list's flags go to Tai.Hrs.sw by item index, with item 0 being the all-select flag.
        Call Get_List_Hroks_Data(ChkLst_gm02H)

        ' If no button in a range is checked, the field keeps its previous value.
        For bw = 0 To 3
            If Opt_gm03(bw + 0).Checked = True Then
                NORNELOR.Tai.tai_sw = bw
            End If
        Next

        For bw = 0 To 5
            If Opt_gm03(bw + 4).Checked = True Then
                NORNELOR.Tai.tirdd_sw = bw
            End If
        Next

        For bw = 0 To 1
            If Opt_gm03(bw + 10).Checked = True Then
                NORNELOR.Tai.tdist_sw = bw
            End If
        Next

        ' This reverses the load in Set_TabData_Tzi: the first button of each pair (index 12 or
        ' 14) stores 0, and anything else stores 1.
        For bw = 0 To 1
            If Opt_gm03(bw * 2 + 12).Checked = True Then
                NORNELOR.Tai.swTr(bw) = 0
            Else
                NORNELOR.Tai.swTr(bw) = 1
            End If
        Next

        For bw = 0 To 1
            ' Exit For keeps the first checked button of 16 and 17.
            If Opt_gm03(bw + 16).Checked = True Then
                NORNELOR.Tai.sw_TysTyk = bw
                Exit For
            End If
        Next

        For sw = 0 To 3
            Call Get_List_Taizai_Data(ChkLst_Tzi(sw), sw)
        Next
    End Sub

    ''' <summary>タイ材諸元のタブデータをチェック</summary>
    Public Function Chk_TabData_Tzi() As Integer
        Dim sw As Integer
        Dim bw As Integer
        Dim j As Integer

        ' sw starts at 0 and any mismatch sets it to -1; the checks run on without stopping, so
        ' the result is 0 only when every compared value equals CDY. Form edits count only after
        ' Get_TabData_Tzi has stored them in NORNELOR.
        sw = 0
        ''タイ材
        If NORNELOR.Tai.tdist <> CDY.Tai.tdist Then : sw = -1 : End If
        If NORNELOR.Tai.tymsu <> CDY.Tai.tymsu Then : sw = -1 : End If

        For bw = 0 To 2
            If NORNELOR.Tai.sgmT(bw) <> CDY.Tai.sgmT(bw) Then : sw = -1 : End If
            If NORNELOR.Tai.sgmH(bw) <> CDY.Tai.sgmH(bw) Then : sw = -1 : End If
        Next

        For bw = 0 To 5
            If NORNELOR.Tai.sgsT(bw) <> CDY.Tai.sgsT(bw) Then : sw = -1 : End If
        Next

        For bw = 0 To 1
            If NORNELOR.Tai.swTr(bw) <> CDY.Tai.swTr(bw) Then : sw = -1 : End If
        Next

        If NORNELOR.Tai.sw_TysTyk <> CDY.Tai.sw_TysTyk Then : sw = -1 : End If

        'タイ材種類
        If NORNELOR.Tai.tai_sw <> CDY.Tai.tai_sw Then : sw = -1 : End If
        'タイ材種類 タイロッド
        If NORNELOR.Tai.tirdd_sw <> CDY.Tai.tirdd_sw Then : sw = -1 : End If
        '腹起し材設置間隔
        If NORNELOR.Tai.tdist_sw <> CDY.Tai.tdist_sw Then : sw = -1 : End If
        ''腹起し材
        If NORNELOR.Hrs.count <> CDY.Hrs.count Then
            sw = -1
        Else
            ' Flags run from 0 to count inclusive, matching the list layout of one all-select item
            ' plus count entries.
            For bw = 0 To NORNELOR.Hrs.count
                If NORNELOR.Tai.Hrs.sw(bw) <> CDY.Tai.Hrs.sw(bw) Then : sw = -1 : End If
            Next
        End If

        ''タイ材諸元
        For bw = 0 To 3
            ' Each of the four types is compared over the same 0-to-count range as its list.
            Dim no As Integer = NORNELOR.Tzi(bw).count
            For j = 0 To no
                If NORNELOR.Tai.Tz(bw).sw(j) <> CDY.Tai.Tz(bw).sw(j) Then : sw = -1 : End If
            Next
        Next

        Chk_TabData_Tzi = sw
    End Function

    ''' <summary>タイ材のリストボックスにデータを設定する</summary>
    ''' <param name="Lst">ListBox</param>
    ''' <param name="sw">タイ材種類</param>
    Private Sub Set_List_Taizai(ByVal Lst As CheckedListBox, ByVal sw As Integer)
        Dim bw As Integer

        Lst.Items.Clear()

        ''Debug Start
        Lst.Items.Clear()
        ''Debug End

        Lst.Items.Add("    全選択")
        ' Item 0 is the fixed all-select entry, so nm(bw) becomes item bw+1, and a count of 0
        ' leaves only that entry.
        For bw = 0 To NORNELOR.Tzi(sw).count - 1
            Lst.Items.Add(NORNELOR.Tzi(sw).nm(bw))
        Next bw
    End Sub


    ''' <summary>タイ材のリストボックスにデータを設定する</summary>
    ''' <param name="Lst">ListBox</param>
    ''' <param name="sw">タイ材種類</param>
    Private Sub Set_List_Taizai_Data(ByVal Lst As CheckedListBox, ByVal sw As Integer)
        Dim bw As Integer

        ' Selecting item 0 makes the explicit ChkLst_gm02_SelectedValueChanged call below take its
        ' all-select branch.
        Lst.SelectedIndex = 0

        ' Flags 1 to count set the material items first, and item 0 comes last so that, when set,
        ' it overrides them. For example, with count 2 and sw = 1,0,1, item 1 gets False and item
        ' 2 True, then item 0 is checked and the handler turns both on.
        For bw = 1 To NORNELOR.Tzi(sw).count
            If NORNELOR.Tai.Tz(sw).sw(bw) <> 0 Then
                Lst.SetItemChecked(bw, True)
            Else
                Lst.SetItemChecked(bw, False)
            End If
        Next bw

        bw = 0
        If NORNELOR.Tai.Tz(sw).sw(bw) <> 0 Then
            Lst.SetItemChecked(bw, True)       ' 全選択
            ChkLst_gm02_SelectedValueChanged(Lst, dmye)
        Else
            Lst.SetItemChecked(bw, False)      ' 全選択
        End If
    End Sub


    ''' <summary>タイ材のリストボックスからデータを取得する</summary>
    ''' <param name="Lst">ListBox</param>
    ''' <param name="sw">タイ材種類</param>
    ''' <remarks>
    ''' リストボックスの項目数分を取得している。
    ''' 項目が無い場合は取得を行わない
    ''' </remarks>
    Private Sub Get_List_Taizai_Data(ByVal Lst As CheckedListBox, ByVal sw As Integer)
        Dim bw As Integer

        ' Reads as many flags as the list has items, starting at item 0; an empty list writes
        ' nothing.
        For bw = 0 To Lst.Items.Count - 1
            If Lst.GetItemChecked(bw) = False Then
                NORNELOR.Tai.Tz(sw).sw(bw) = 0
            Else
                NORNELOR.Tai.Tz(sw).sw(bw) = 1
            End If
        Next

    End Sub

    ''' <summary>腹起し材のリストボックスを設定する</summary>
    ''' <param name="sw">0以外の場合データも設定する</param>
    ''' <remarks>
    ''' 腹起し材のリストボックス
    ''' </remarks>
    Public Sub Set_List_Hara_Okos(ByVal sw As Integer)
        ' The items are always rebuilt, and the stored flags are applied only when sw is nonzero.
        Call Set_List_Hroks(ChkLst_gm02H)
        If sw <> 0 Then
            Call Set_List_Hroks_Data(ChkLst_gm02H)
        End If
    End Sub

    ''' <summary>腹起し材のリストボックスに項目を設定する</summary>
    ''' <remarks>
    ''' 腹起し材のリストボックス
    ''' </remarks>
    Private Sub Set_List_Hroks(ByVal Lst As CheckedListBox)
        Dim bw As Integer

        Lst.Items.Clear()
        Lst.Items.Add("                 全 選 択")
        ' Same layout as the tie lists: item 0 is all-select, and name bw sits at item bw+1.
        For bw = 0 To NORNELOR.Hrs.count - 1
            Lst.Items.Add(NORNELOR.Hrs.nam(bw))
        Next bw
    End Sub

    ''' <summary>腹起し材のリストボックスにデータを設定する</summary>
    ''' <remarks>
    ''' 腹起し材のリストボックス
    ''' </remarks>
    Private Sub Set_List_Hroks_Data(ByVal Lst As CheckedListBox)
        Dim bw As Integer

        ' Selecting item 0 lets the handler call below propagate a set all-select flag.
        Lst.SelectedIndex = 0

        ' Flags 1 to count are applied first and item 0 last, so a set all-select flag checks
        ' every entry through the handler.
        For bw = 1 To NORNELOR.Hrs.count
            If NORNELOR.Tai.Hrs.sw(bw) <> 0 Then
                Lst.SetItemChecked(bw, True)
            Else
                Lst.SetItemChecked(bw, False)
            End If
        Next bw

        bw = 0
        If NORNELOR.Tai.Hrs.sw(bw) <> 0 Then
            Lst.SetItemChecked(bw, True)       ' 全選択
            ChkLst_gm02_SelectedValueChanged(Lst, dmye)
        Else
            Lst.SetItemChecked(bw, False)      ' 全選択
        End If
    End Sub

    ''' <summary>腹起し材のリストボックスからデータを取得する</summary>
    ''' <remarks>
    ''' 腹起し材のリストボックス
    ''' </remarks>
    Public Sub Get_List_Hroks_Data(ByVal Lst As CheckedListBox)
        Dim bw As Integer

        For bw = 0 To Lst.Items.Count - 1
            If Lst.GetItemChecked(bw) = False Then
                NORNELOR.Tai.Hrs.sw(bw) = 0
            Else
                NORNELOR.Tai.Hrs.sw(bw) = 1
            End If
        Next

    End Sub

    ''' <summary>ListBoxのクリック時の処理(タイ材・腹起し材用ListBoxのイベント)</summary>
    ''' <param name="sender">イベントソース</param>
    Private Sub ChkLst_gm02_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLst_gm02A.SelectedValueChanged, ChkLst_gm02B.SelectedValueChanged, ChkLst_gm02C.SelectedValueChanged, ChkLst_gm02D.SelectedValueChanged, ChkLst_gm02H.SelectedValueChanged, ChkLst_gm02A.Click, ChkLst_gm02B.Click, ChkLst_gm02C.Click, ChkLst_gm02D.Click, ChkLst_gm02H.Click, ChkLst_gm02A.DoubleClick, ChkLst_gm02B.DoubleClick, ChkLst_gm02C.DoubleClick, ChkLst_gm02D.DoubleClick, ChkLst_gm02H.DoubleClick
        Dim Lst As CheckedListBox

        ' Shared by all five lists and also called by the load methods, which pass the list
        ' directly.
        Lst = sender
        ''選択されたアイテムが存在している時
        If Lst.SelectedIndex >= 0 Then
            ''先頭が選択された時
            If Lst.SelectedIndex = 0 Then
                Dim bw As Integer
                ' With item 0 selected, its current check state is copied to every other item, so
                ' the whole list is checked or cleared.
                For bw = 1 To Lst.Items.Count - 1
                    Lst.SetItemChecked(bw, Lst.GetItemChecked(Lst.SelectedIndex))
                Next
                Lst.GetItemChecked(Lst.SelectedIndex)      ' 全選択
            Else
                ' Unchecking any single entry clears item 0, so the all-select mark is not left on
                ' while some entry is off; checking an entry does not set item 0 again.
                If Lst.GetItemChecked(Lst.SelectedIndex) = False Then
                    Lst.SetItemChecked(0, False)
                End If
            End If
        End If
    End Sub

    ''' <summary>負担幅の選択処理</summary>
    ''' <param name="sender">イベントソース</param>
    Private Sub Opt_gm0310_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0310.CheckedChanged
        ' Opt_gm0311 has no handler of its own, so the panels are recomputed only when Opt_gm0310
        ' changes state.
        Call Set_Opt_gm_Tz_Enabled()
    End Sub

    ''' <summary>負担幅の入力欄を設定する</summary>
    Private Sub Set_Opt_gm_Tz_Enabled()
        ' Each panel follows its own button's checked state.
        Pnl_gm0300.Enabled = Opt_gm0310.Checked
        Pnl_gm0301.Enabled = Opt_gm0311.Checked
    End Sub

    ''' <summary>タイロッドの諸元を設定する</summary>
    Private Sub Set_Opt_gm_Tzd_Enabled()
        ''タイロッド 許容応力度
        Pnl_gm0306.Enabled = Opt_gm0300.Checked
        ''タイロッド 許容応力度(径別)
        Pnl_gm0307.Enabled = Opt_gm0300.Checked
        ''タイロッド種別による表示切替
        If Opt_gm0304.Checked Or Opt_gm0305.Checked Then
            ' Rod choices 0304 and 0305 show Pnl_gm0307, and any other choice shows Pnl_gm0306;
            ' the two share one location.
            Pnl_gm0306.Visible = False
            Pnl_gm0307.Visible = True
        Else
            Pnl_gm0306.Visible = True
            Pnl_gm0307.Visible = False
        End If

    End Sub

    ''' <summary>タイロッド以外の諸元を設定する</summary>
    Private Sub Set_Opt_gm_Tzr_Enabled()
        Dim sw As Integer

        ' Same derivation as in Set_Dsp.
        If NORNELOR.khn.sw_kjn = 0 Then
            If NORNELOR.khn.sw_BKS = 0 Then  ' 法区分 - ＢＫ
                sw = 0
            Else                    ' 法区分 - ＳＩ
                sw = 1
            End If
        Else                        ' 道示適用済
            sw = 1
        End If
        ' 許容引張荷重の取り扱い
        Pnl_gm0308.Enabled = Not Opt_gm0300.Checked And sw <> 0
        ' 照査用特性値
        Gpb_gm0310.Enabled = Not Opt_gm0300.Checked And sw = 0
    End Sub

    ''' <summary>タイロッド種別の選択処理</summary>
    ''' <param name="sender">イベントソース</param>
    Private Sub Opt_TaiRodd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0306.CheckedChanged, Opt_gm0307.CheckedChanged, Opt_gm0308.CheckedChanged, Opt_gm0309.CheckedChanged, Opt_gm0304.CheckedChanged, Opt_gm0305.CheckedChanged
        Call Set_Opt_gm_Tzd_Enabled()
    End Sub

    ''' <summary>タイ材種類の選択処理</summary>
    ''' <param name="sender">イベントソース</param>
    Private Sub Opt_gm0_Tzi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0300.CheckedChanged, Opt_gm0301.CheckedChanged, Opt_gm0302.CheckedChanged, Opt_gm0303.CheckedChanged
        '種類が変わったらリストボックスを表示
        Dim Opt As RadioButton
        Dim bw As Integer

        ' This runs for the button losing its check as well as for the one gaining it.
        Call Set_Opt_gm_Tzd_Enabled()
        Call Set_Opt_gm_Tzr_Enabled()

        Opt = sender
        ' Characters 9-10 of the name give the type, so "Opt_gm0302" yields 2 and shows or hides
        ' ChkLst_Tzi(2); both the old and the new button raise the event, so one list hides and
        ' another shows.
        bw = Val(Mid(Opt.Name, 9, 2))
        ChkLst_Tzi(bw).Visible = Opt.Checked
        Gpb_gm0302.Enabled = Opt_gm0300.Checked
        'タイ材諸元の選択
        If Opt.Checked Then
            ' The group box caption takes the chosen option's caption, and keeps its designer
            ' name.
            Gpb_gm0303.Text = Opt.Text
        End If

        If Opt_gm0300.Checked Then
            Lbl_gm0300.Text = "選択    径"
        Else
            Lbl_gm0300.Text = "選択   型番"
        End If

    End Sub

    ''' <summary>タイ材諸元のリストボックスデータの設定</summary>
    Public Sub Set_Lst_Tzi()     ' タイ材諸元のリストボックス設定
        Dim bw As Integer

        ' The array index is passed as the type number, so ChkLst_Tzi(n) lists NORNELOR.Tzi(n);
        ' this needs Set_Control_Tzi to have run and must come before Set_TabData_Tzi.
        For bw = 0 To ChkLst_Tzi.Length - 1
            Call Set_List_Taizai(ChkLst_Tzi(bw), bw)
        Next

    End Sub

#End Region

#Region "コントロール関連"

    ''' <summary>テキストボックスクリック時の処理</summary>
    Private Sub Txt_gm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0300.Click, Txt_gm0301.Click, Txt_gm0302.Click, Txt_gm0303.Click, Txt_gm0304.Click, Txt_gm0305.Click, Txt_gm0306.Click, Txt_gm0307.Click, Txt_gm0308.Click, Txt_gm0309.Click, Txt_gm0310.Click, Txt_gm0311.Click, Txt_gm0312.Click, Txt_gm0313.Click
        Dim Txt As TextBox

        Txt = sender
        ' Enter selects all and sets Txt_Enter_Flg to 0; the first Click after that selects all
        ' again and sets the flag to 1, so later clicks in the same box leave the caret where the
        ' click put it.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If

    End Sub

    ''' <summary>テキストボックスエンター時の処理</summary>
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0300.Enter, Txt_gm0301.Enter, Txt_gm0302.Enter, Txt_gm0303.Enter, Txt_gm0304.Enter, Txt_gm0305.Enter, Txt_gm0306.Enter, Txt_gm0307.Enter, Txt_gm0308.Enter, Txt_gm0309.Enter, Txt_gm0310.Enter, Txt_gm0311.Enter, Txt_gm0312.Enter, Txt_gm0313.Enter
        Dim Txt As TextBox
        Dim Index As Integer
        Dim group As Integer

        Txt = sender
        ''インデックスを取得
        Index = Val(Mid(Txt.Name, 9, 2))
        ' Positions 7-8 of the name give the group and positions 9-10 the index, so "Txt_gm0312"
        ' yields group 3 and index 12.
        group = Val(Mid(Txt.Name, 7, 2))
        ' Msg_Lst.Disp_Msg receives the group, the sender's type number and the index, and its
        ' result replaces the status text.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(group, Msg_Lst.Set_Type_Number(sender), Index)
        Txt.SelectAll()
        Txt_Enter_Flg = 0
    End Sub

    ''' <summary>マウスオーバー時の処理</summary>
    ''' <param name="sender">イベントソース</param>
    Private Sub Txt_gm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0300.MouseEnter, Txt_gm0301.MouseEnter, Txt_gm0302.MouseEnter, Txt_gm0303.MouseEnter, Txt_gm0304.MouseEnter, Txt_gm0305.MouseEnter, Txt_gm0306.MouseEnter, Txt_gm0307.MouseEnter, Txt_gm0308.MouseEnter, Txt_gm0309.MouseEnter, Txt_gm0310.MouseEnter, Txt_gm0311.MouseEnter, Txt_gm0312.MouseEnter, Txt_gm0313.MouseEnter
        Dim Txt As TextBox
        Dim Index As Integer
        Dim group As Integer

        Txt = sender
        ''インデックスを取得
        Index = Val(Mid(Txt.Name, 9, 2))
        group = Val(Mid(Txt.Name, 7, 2))
        ' Shows the same message as Enter, but leaves the selection and the click flag alone.
        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(group, Msg_Lst.Set_Type_Number(sender), Index)
    End Sub

    ''' <summary>テキストボックスのリーブ時の処理</summary>
    ''' <param name="sender">イベントソース</param>
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0300.Leave, Txt_gm0301.Leave, Txt_gm0302.Leave, Txt_gm0303.Leave, Txt_gm0304.Leave, Txt_gm0305.Leave, Txt_gm0306.Leave, Txt_gm0307.Leave, Txt_gm0308.Leave, Txt_gm0309.Leave, Txt_gm0310.Leave, Txt_gm0311.Leave, Txt_gm0312.Leave, Txt_gm0313.Leave
        Dim Txt As TextBox
        Dim Index As Integer

        Txt = sender
        Index = Val(Mid(Txt.Name, 9, 2))
        Leave_Txt_gm03(Index, Txt)
    End Sub

    ''' <summary>テキストボックスの値を書式化する</summary>
    ''' <param name="Index">グループ位置</param>
    ''' <param name="Txt">対象テキストボックス</param>
    Private Sub Leave_Txt_gm03(ByVal Index As Integer, ByVal Txt As TextBox)
        ' Reformats with the same patterns as Set_TabData_Tzi; non-numeric text becomes 0 through
        ' Val, so "abc" in box 0 becomes "0.000".
        Select Case Index
            Case 0
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case 1
                Txt.Text = Format(Val(Txt.Text), "#0")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "##0.0")
        End Select
    End Sub

    ''' <summary>オプションボタンがエンター時の処理</summary>
    Private Sub Opt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0300.Enter, Opt_gm0301.Enter, Opt_gm0302.Enter, Opt_gm0303.Enter, Opt_gm0304.Enter, Opt_gm0305.Enter, Opt_gm0306.Enter, Opt_gm0307.Enter, Opt_gm0308.Enter, Opt_gm0309.Enter, Opt_gm0310.Enter, Opt_gm0311.Enter
        Dim Index As Integer
        Dim group As Integer

        Index = Val(Mid(sender.Name, 9, 2))
        group = Val(Mid(sender.Name, 7, 2))
        ' For the buttons wired here, positions 7-8 read "03", so group is 3 and the index is the
        ' last two digits. A name with 50 or more at those positions instead takes one digit as
        ' the group and three digits plus 100 as the index.
        If group >= 50 Then
            group = Val(Mid(sender.Name, 7, 1))
            Index = Val(Mid(sender.Name, 8, 3))
            Index = Index + 100
        End If

        ToolStripStatusLabel1.Text = Msg_Lst.Disp_Msg(group, Msg_Lst.Set_Type_Number(sender), Index)
    End Sub

    ''' <summary>Helpボタンクリック時の処理</summary>
    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0300.Click, Bt_Help0301.Click
        Dim Index As Integer
        Dim Bt As Button

        Bt = sender

        ' "Bt_Help0300" gives 03 from positions 8-9 as the index and 0 from position 11 as the
        ' second HlpNm argument; "Bt_Help0301" gives 1 there.
        Index = Val(Mid(Bt.Name, 8, 2))                 ' 位置
        ' Process.Start launches Hlp_Lst.HlpEXE with the HlpNm text as its command-line arguments.
        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(Index, Val(Mid(Bt.Name, 11, 1))))
    End Sub
#End Region


End Class
