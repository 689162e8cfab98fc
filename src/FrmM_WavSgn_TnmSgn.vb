''' <summary>
''' Edits the tsunami conditions for either the push-wave or the pull-wave case, chosen by nIndex (0
''' or 1). Set_Control must run first: it builds four FrmM_WavSgn_TnmSgn_Dat sub-forms, moves their
''' tab pages into Tab_Tnm00 and gives them all one shared PictureBox and Graphics for the graph. It
''' also maps the eight radio buttons, four text boxes and four panels into arrays. SetTabData_Tnm
''' copies NORNELOR.Njk.htg into these controls, and GetTabData_Tnm writes them back. Choosing a tab
''' marks that sub-form as the one to draw and redraws the shared graph.
''' </summary>
Public Class FrmM_WavSgn_TnmSgn
    Public nIndex As Integer                                        '0:押し 1:引き
    Private frmTns() As FrmM_WavSgn_TnmSgn_Dat                      '津波データ入力画面 
    Private Tab_PgT() As TabPage                                    'タブページ対応用
    Private Txt_Wv() As TextBox                                     'テキストボックス対応用
    Private Opt_Wv() As RadioButton                                 '自動設定対応用
    Private Pnl_Wv() As Panel                                       'パネル対応用
    Public Pic_bm As Graphics                                       '描画ビットマップ
    Public Pic_gm As PictureBox                                     '描画ピクチャーボックス  
    Private dmye As New System.EventArgs                        'ダミーイベント変数の定義

    Private Sub FrmM_WavSgn_TnmSgn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Creates the arrays that every other method indexes, so it must run before SetTabData_Tnm,
    ''' GetTabData_Tnm or any event handler. ReDim (3) gives four elements, 0 to 3.
    ''' </summary>
    Public Sub Set_Control(BackColor As System.Drawing.Color, moFnt As Font)
        '引き波・押し波時の項目数だけインスタンスの生成
        ReDim frmTns(3)
        ReDim Tab_PgT(3)

        'グラフ表示用のPictureBoxを、それぞれのタブにも表示する為の操作
        Pic_gm = Pic_gm0500
        ' The bitmap is sized to the picture box's client area. Pic_bm draws onto it and is passed
        ' to every sub-form, so all tabs draw onto the same image.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)
        Dim i As Integer

        '引き波・押し波を判定
        Select Case nIndex
            Case 0                                          '押し波時
                Tab_P050.Text = "津波(押波時)"
            Case 1                                          '引き波時
                Tab_P050.Text = "津波(引波時)"
        End Select

        For i = 0 To frmTns.Length - 1
            frmTns(i) = New FrmM_WavSgn_TnmSgn_Dat          'データ入力用のユーザーフォームを生成
            frmTns(i).nIndex = nIndex                       '0:押し 1:引き
            frmTns(i).TIndex = i                            'インデックス(0..津波防潮堤天端高 1..総合諸元)    
            frmTns(i).D_Flg = 0
            ' The tab page belongs to the sub-form but is hosted in this form's tab control. The
            ' sub-form stays alive in frmTns to handle its own data.
            Tab_PgT(i) = frmTns(i).Tab_Tnp00                                            '順次タブページを指定
            frmTns(i).Set_Control(Pic_gm, Pic_bm, moFnt)                                       'コントロールの設定
            Tab_Tnm00.TabPages.Add(Tab_PgT(i))                                          '設定したタブページをタブコントロールに登録する  
        Next

        ReDim Txt_Wv(3)
        ReDim Pnl_Wv(3)
        ' The radio buttons work in pairs (0,1), (2,3), (4,5), (6,7). Pair k matches Txt_Wv(k) and
        ' Pnl_Wv(k), the even button means automatic and the odd button means direct input.
        ReDim Opt_Wv(7)                                                                '自動設定・直接入力選択用

        'OptionButton
        i = 0
        '港外
        Opt_Wv(i) = Opt_gm0510 : Txt_Wv(i) = Txt_gm0510 : Pnl_Wv(i) = Pnl_gm0510 : i = i + 1    '津波作用上限高
        Opt_Wv(i) = Opt_gm0511 : Txt_Wv(i) = Txt_gm0511 : Pnl_Wv(i) = Pnl_gm0511 : i = i + 1    '津波作用下限高
        '港内
        Opt_Wv(i) = Opt_gm0512 : Txt_Wv(i) = Txt_gm0512 : Pnl_Wv(i) = Pnl_gm0512 : i = i + 1    '津波作用上限高
        Opt_Wv(i) = Opt_gm0513 : Txt_Wv(i) = Txt_gm0513 : Pnl_Wv(i) = Pnl_gm0513 : i = i + 1    '津波作用下限高

        '港内 上限高
        Opt_Wv(i) = Opt_gm0514 : i = i + 1
        Opt_Wv(i) = Opt_gm0515 : i = i + 1
        '港内 下限高
        Opt_Wv(i) = Opt_gm0516 : i = i + 1
        Opt_Wv(i) = Opt_gm0517 : i = i + 1

        'フォントの設定
        For i = 0 To Txt_Wv.Length - 1
            Txt_Wv(i).Font = moFnt
        Next

        'タブページの背景色を変換
        For i = 0 To Tab_Tnm00.TabCount - 1
            Tab_Tnm00.TabPages(i).UseVisualStyleBackColor = False
            Tab_Tnm00.TabPages(i).BackColor = BackColor
        Next


    End Sub


    ''' <summary>
    ''' 津波データをコントロールへセットする（GetTabData_Tnm の逆）
    ''' </summary>
    ''' <param name="nLvl">この津波ケースを持つ潮位の数</param>
    ''' <param name="swLvl">潮位毎の有無（0:なし）</param>
    Public Sub SetTabData_Tnm(ByVal nLvl As Integer, ByVal swLvl() As Integer)
        Dim i, j As Integer

        '有効な潮位のタブページのみ表示する（Tag は frmTns のインデックス）
        Tab_Tnm00.TabPages.Clear()
        ' The Tag stores the index into frmTns, so the selection handler can find the right
        ' sub-form even when pages for inactive tide levels are left out. swLvl must have at least
        ' four elements.
        For i = 0 To 3
            Tab_PgT(i).Tag = i
            frmTns(i).SetTabData_Tnm(nIndex, NORNELOR.khn.sw_Twd <> 0)
            If swLvl(i) <> 0 Then Tab_Tnm00.TabPages.Add(Tab_PgT(i))
        Next

        '作用上限高・下限高
        For i = 0 To 1
            For j = 0 To 1
                ' The htg slot is i + nIndex*2 + 2, so the push case uses 2 and 3 and the pull
                ' case uses 4 and 5. hts_sw(j) (0 or 1) picks the button within the pair. For
                ' example, nIndex=1, i=1, j=0, sw=1 checks Opt_Wv(5) and reads htg(5).
                Opt_Wv(i * 4 + j * 2 + NORNELOR.Njk.htg(i + nIndex * 2 + 2).hts_sw(j)).Checked = True
                Txt_Wv(i * 2 + j).Text = Format(NORNELOR.Njk.htg(i + nIndex * 2 + 2).hts_ps(j), "#0.000")
            Next
        Next
    End Sub

    Public Sub GetTabData_Tnm()
        For i = 0 To 3
            frmTns(i).GetTabData_Tnm(nIndex)
        Next

        '自動・直接区分(デフォルト自動)
        Dim tflag As Boolean = True
        For i = 0 To 1
            For j = 0 To 1
                ' If the even button of a pair is checked, the result is 0 (automatic), otherwise
                ' 1. This mirrors the button choice made in SetTabData_Tnm.
                If Opt_Wv(i * 4 + j * 2).Checked = tflag Then
                    NORNELOR.Njk.htg(i + nIndex * 2 + 2).hts_sw(j) = 0                   '自動計算
                Else
                    NORNELOR.Njk.htg(i + nIndex * 2 + 2).hts_sw(j) = 1                   '顧客入力
                End If
                ' Val reads only the leading number, so text that is not numeric is stored as 0.
                NORNELOR.Njk.htg(i + nIndex * 2 + 2).hts_ps(j) = Val(Txt_Wv(i * 2 + j).Text) '高さ
            Next
        Next
    End Sub


    Private Sub Tab_Tnm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab_Tnm00.SelectedIndexChanged

        Dim Tab As TabControl
        Dim i As Integer
        Dim Tp As Integer                               '設定されたタブのタグを記憶

        Tab = CType(sender, System.Windows.Forms.TabControl)

        '有効なタブが選択されているかをチェック
        If IsNothing(Tab.SelectedTab) Then Exit Sub      'タブが選択されていない場合は終了  

        ' Reads the Tag set in SetTabData_Tnm, which is the frmTns index and not the tab's
        ' position.
        Tp = Tab.SelectedTab.Tag                         'インデックスを記憶

        '選択されているタブに応じた設定を行う
        For i = 0 To frmTns.Length - 1                   '一旦全ての描画フラグをリセット
            ' Exactly one sub-form, the visible one, is left with D_Flg = 1.
            frmTns(i).D_Flg = 0
        Next
        frmTns(Tp).D_Flg = 1                             '選択されたタブのフラグを立てる

        'オプションボタンの選択数と照合し、グラフの表示を行う
        Dim n As Integer
        n = frmTns(Tp).Set_Opt_Tnm_Checked_Number()
        ' Wraps the count so that n+1 goes back to 0 once six or more buttons are checked. For
        ' example, 6 gives 0 and 2 gives 3.
        If n >= 6 Then n = -1                           '最後はすべてリセットする
        ' Txt_Wv(2), the third height text box, is passed to the drawing routine together with the
        ' tab caption and the push/pull index.
        Draw_Nmi.Draw_Hatsu(Pic_bm, Pic_gm, n + 1, StrTool.Chk_Num(Txt_Wv(2).Text), Tab.SelectedTab.Text, nIndex)

    End Sub
    '----------------------------------------------------------------------------------------------------

    'RadioButtonのチェックイベント
    Private Sub Opt_gm05_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_gm0515.CheckedChanged, Opt_gm0514.CheckedChanged, Opt_gm0517.CheckedChanged, Opt_gm0516.CheckedChanged, Opt_gm0513.CheckedChanged, Opt_gm0512.CheckedChanged, Opt_gm0511.CheckedChanged, Opt_gm0510.CheckedChanged
        Dim no As Integer

        '各値を取得
        no = Val(Mid(CType(sender, System.Windows.Forms.RadioButton).Name, 10, 1))
        no = Int(no / 2)

        '値を検証し、データに応じて操作を行う
        Pnl_Wv(no).Enabled = Opt_Wv(2 * no + 1).Checked

    End Sub

    Private Sub Txt_gm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0513.Click, Txt_gm0512.Click, Txt_gm0511.Click, Txt_gm0510.Click
        Dim Tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        ' Enter selects the text and clears the flag, so only the first click after focus selects
        ' everything again. Later clicks place the caret normally.
        If Txt_Enter_Flg = 0 Then
            Tmp.SelectAll()
            Txt_Enter_Flg = 1
        End If

    End Sub
    '----------------------------------------------------------------------------------------------------

    'テキストのフォーカス取得処理
    Private Sub Txt_gm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0513.Enter, Txt_gm0512.Enter, Txt_gm0511.Enter, Txt_gm0510.Enter
        Dim Tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        Tmp.SelectAll()
        Txt_Enter_Flg = 0

    End Sub

    Private Sub Txt_gm_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0513.MouseEnter, Txt_gm0512.MouseEnter, Txt_gm0511.MouseEnter, Txt_gm0510.MouseEnter
        'nop
    End Sub

    '----------------------------------------------------------------------------------------------------
    ''テキストの値の変換処理
    Private Sub Txt_gm_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_gm0513.Leave, Txt_gm0512.Leave, Txt_gm0511.Leave, Txt_gm0510.Leave
        Dim Tmp As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim no As Integer

        '値の取得
        no = Val(Mid(Tmp.Name, 9, 2))

        '値の判定
        Tmp.Text = Format(Val(Tmp.Text), "#0.000")

    End Sub

    '----------------------------------------------------------------------------------------------------
    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0502.Click

        Dim Wno As Integer                       '操作フォームの区分
        Dim no As Integer                        'HelpFile番号
        Dim bt As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)

        ' For Bt_Help0502, Mid(8,2) gives "05", so no = 5. Mid(11,1) gives "2", so Wno is 2 for
        ' push or 3 for pull.
        no = Val(Mid(bt.Name, 8, 2))                    'ヘルプファイルの区分
        Wno = Val(Mid(bt.Name, 11, 1)) + nIndex         '表示する画面区分

        '閲覧ソフトを起動し、必要ファイルを立ち上げる
        System.Diagnostics.Process.Start(HlpEXE, HlpNm(no, Wno))

    End Sub
End Class
