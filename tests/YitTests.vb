''' <summary>
''' 矢板の入力画面 (FrmM_YitSgn) と任意矢板・任意腹起こし材の追加画面。
''' フォームはプログラムと同じく主画面のコンストラクタが作った既定インスタンスを使う。
''' </summary>
Public Class YitTests

    ' 矢板の入力ステップを選んだときと同じくタブを有効にする (無効のままでは中のグループも無効と返る)
    Private Shared Function Yit_Form() As FrmM_YitSgn
        ' The default instance from My.Forms is shared, so the main form and every test act on one
        ' object, and settings left by an earlier test stay on it unless Set_TabData_Yit
        ' overwrites them.
        Dim f = BRARENIX.My.MyProject.Forms.FrmM_YitSgn
        f.Tab_C002.Enabled = True
        Return f
    End Function

    ' 次に開く追加画面を、表示されたら act で操作する (ShowDialog から戻るのは OK で閉じた後)
    Private Shared Sub On_Dialog(ByVal d As Form, ByVal act As Action)
        ' The test thread is blocked inside the modal ShowDialog, but a WinForms Timer ticks
        ' through the message loop that the dialog itself runs, which lets act drive the open
        ' dialog.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Ticks that come before the dialog is shown do nothing and keep
                               ' the timer running, so act runs on the first tick after the dialog
                               ' appears.
                               If Not d.Visible Then Exit Sub
                               ' The timer is stopped before act, so a tick that comes while act's
                               ' clicks pump messages cannot run act a second time.
                               t.Stop()
                               Try
                                   act()
                               Finally
                                   ' If act throws, or leaves the dialog open because OK did not
                                   ' close it, closing here makes ShowDialog return instead of
                                   ' blocking the test forever.
                                   If d.Visible Then d.Close()
                               End Try
                           End Sub
        ' The caller must call this before the action that opens the dialog, because that action
        ' does not return until the dialog closes.
        t.Start()
    End Sub

    <Fact>
    Public Sub SheetPile_SetGet_RoundTrip_And_Chk()
        Main_Form()
        Dim f = Yit_Form()
        ' With no added entries, the check list holds exactly the nk default items.
        Dim nk As Integer = KNy.count
        With NORNELOR.Kzi
            .yit_sw = 2 : .ugt_sw = 1 : .sgm_sw(0) = 1 : .sgm_sw(1) = 1 : .sgm_sw(2) = 2
            .sgm(0) = 180 : .sgm(1) = 270 : .sgm(2) = 295.5 : .Es = 200
            ' kyno is one-based, so number 2 selects check-list index 1, which is the item
            ' asserted below.
            .ny.kycc = 1 : .ny.kyno(0) = 2 : .ny.aycc = 0         '既定の 2 番目を選ぶ
            .Ktlog = 1
            .kky(1).count = 1 : .kky(1).gk(0) = 800 : .kky(1).at(0) = 12 : .kky(1).tg(0) = 2
            .kky(1).ty(0) = 1.5 : .kky(1).m_I(0) = 123456 : .kky(1).m_Z(0) = 3086 : .kky(1).m_A(0) = 297.1
        End With
        ' yit_sw = 2 checks Opt_gm0202, which enables the list group and disables the U-shape
        ' group.
        f.Set_TabData_Yit()
        Assert.True(f.Opt_gm0202.Checked)
        Assert.True(f.Gpb_gm0209.Enabled)           '任意のリスト
        Assert.False(f.Gpb_gm0201.Enabled)          'Ｕ形の型
        Assert.Equal(nk, f.ChkLst_gm01.Items.Count)
        Assert.True(f.ChkLst_gm01.GetItemChecked(1))

        ' 変更なしの往復では CDY と同じまま
        CDY.Copy(NORNELOR)
        ' Chk_TabData_Yit compares the screen with the CDY snapshot taken just before. It returns
        ' 0 when nothing changed and -1 after the edits below.
        f.Get_TabData_Yit()
        Assert.Equal(0, f.Chk_TabData_Yit())
        With NORNELOR.Kzi
            Assert.Equal(2, .yit_sw) : Assert.Equal(1, .ugt_sw) : Assert.Equal(2, .sgm_sw(2))
            Assert.Equal(295.5, .sgm(2)) : Assert.Equal(1, .Ktlog)
            Assert.Equal(1, .kky(1).count) : Assert.Equal(123456.0, .kky(1).m_I(0)) : Assert.Equal(2, .kky(1).tg(0))
        End With

        ' 画面で矢板を選び、形式を変える
        f.ChkLst_gm01.SetItemChecked(0, True)
        ' Checking index 0 adds it to the selection, so kycc becomes 2 with kyno 1 and 2 in list
        ' order. Opt_gm0204 gives yit_sw 4.
        f.Opt_gm0204.Checked = True
        Assert.True(f.Gpb_gm0205.Enabled)           'ハット形の材質
        f.Get_TabData_Yit()
        Assert.Equal(2, NORNELOR.Kzi.ny.kycc)
        Assert.Equal(1, NORNELOR.Kzi.ny.kyno(0)) : Assert.Equal(2, NORNELOR.Kzi.ny.kyno(1))
        Assert.Equal(4, NORNELOR.Kzi.yit_sw)
        Assert.Equal(-1, f.Chk_TabData_Yit())

        ' 新規・読込の後に主画面が空にしたリストからは、選択を書き換えない
        f.ChkLst_gm01.Items.Clear()
        ' Get_TabData_Yit leaves the selection alone here, so kycc stays at the 2 stored by the
        ' previous call.
        f.Get_TabData_Yit()
        Assert.Equal(2, NORNELOR.Kzi.ny.kycc)
    End Sub

    <Fact>
    Public Sub PipePile_List_Entered_In_Grid()
        Main_Form()
        Dim f = Yit_Form()
        ' Ktlog 2 makes the grid show and store the list in kky(2).
        NORNELOR.Kzi.yit_sw = 3
        NORNELOR.Kzi.Ktlog = 2
        f.Set_TabData_Yit()
        Assert.True(f.Gpb_gm0211.Enabled)
        Assert.Equal(21, f.GridofKky.RowCount)

        ' The seven columns are stored in the order gk, at, tg, ty, m_I, m_Z, m_A, and this row
        ' fills rows 0 and 1.
        Dim row() As String = {"1000.0", "14.0", "1", "2.0", "567890", "11000", "433.6"}
        For j As Integer = 0 To 6
            f.GridofKky(j, 0).Value = row(j)
            f.GridofKky(j, 1).Value = row(j)
        Next
        f.GridofKky(0, 1).Value = ""                '径の無い行でリストは終わる
        ' Row 2 has values but comes after the blank row, so it is not counted and the stored
        ' count stays 1.
        f.GridofKky(0, 2).Value = "900.0" : f.GridofKky(1, 2).Value = "12.0"

        ' 別の設定方法に切り替えて戻しても、入力したリストは残る
        f.Opt_gm0230.Checked = True
        ' Switching the option already writes the grid into kky(2), so the count is 1 before
        ' Get_TabData_Yit runs.
        Assert.Equal(1, NORNELOR.Kzi.kky(2).count)
        ' Switching back shows the stored list again, so the value in row 0, column 4 survives.
        f.Opt_gm0232.Checked = True
        Assert.Equal("567890", f.GridofKky(4, 0).Value)

        f.Get_TabData_Yit()
        With NORNELOR.Kzi
            Assert.Equal(2, .Ktlog)
            Assert.Equal(1, .kky(2).count)
            Assert.Equal(1000.0, .kky(2).gk(0)) : Assert.Equal(1, .kky(2).tg(0)) : Assert.Equal(433.6, .kky(2).m_A(0))
            ' Only the list picked by Ktlog is written, and kky(0) keeps a count of 0.
            Assert.Equal(0, .kky(0).count)
        End With
    End Sub

    <Fact>
    Public Sub AddedSheetPile_Listed_After_Defaults_And_Saved()
        Dim m = Main_Form()
        Dim f = Yit_Form()
        Dim d = BRARENIX.My.MyProject.Forms.frmAPDKouYaita
        Dim nk As Integer = KNy.count
        ' 追加矢板 A, B があり B を選んでいるところで、A を削除して T を追加する
        With NORNELOR.Nya
            ' Added entries follow the nk defaults, at indices nk and nk+1.
            .nm(nk) = "A" : .dsw(nk) = 1 : .nm(nk + 1) = "B" : .dsw(nk + 1) = 1 : .count = nk + 2
        End With
        ' ayno also counts from one within the added part, so 2 means B, shown at index nk+1.
        NORNELOR.Kzi.ny.aycc = 1 : NORNELOR.Kzi.ny.ayno(0) = 2
        f.Set_TabData_Yit()
        Assert.True(f.ChkLst_gm01.GetItemChecked(nk + 1))

        ' The dialog deletes A in row 0 and enters T in row 1. After OK, B moves to index nk, and
        ' its number in ayno is renumbered from 2 to 1.
        On_Dialog(d, Sub()
                         d.GridofAPDYit.CurrentCell = d.GridofAPDYit(0, 0)
                         d.Bt_Del.PerformClick()
                         d.Bt_Add.PerformClick()
                         d.GridofAPDYit(0, 1).Value = "任意矢板T"
                         d.GridofAPDYit(1, 1).Value = "41600.0"
                         d.GridofAPDYit(3, 1).Value = "600.0"
                         d.Bt_OK.PerformClick()
                     End Sub)
        ' The menu opens the dialog modally and returns after On_Dialog's OK.
        m.MenuItem_APD00.PerformClick()

        Assert.Equal(nk + 2, f.ChkLst_gm01.Items.Count)
        Assert.Equal("B", f.ChkLst_gm01.Items(nk))
        Assert.Equal("任意矢板T", f.ChkLst_gm01.Items(nk + 1))
        Assert.True(f.ChkLst_gm01.GetItemChecked(nk))          'B の選択はそのまま
        Assert.False(f.ChkLst_gm01.GetItemChecked(nk + 1))
        Assert.Equal(1, NORNELOR.Kzi.ny.aycc) : Assert.Equal(1, NORNELOR.Kzi.ny.ayno(0))

        Dim file As String = Path.Combine(Path.GetTempPath(), "YitTests_add.KYT")
        Save_Add_KoYit_Data(file)
        ' Nya is reset to the defaults first, so the assertions only see what the file gives back,
        ' including the 41600 entered in column 1.
        NORNELOR.Nya.Init(100)
        NORNELOR.Nya.Copy(KNy)
        Read_Add_KoYit_Data(file, NORNELOR.Nya)
        Assert.Equal(nk + 2, NORNELOR.Nya.count)
        Assert.Equal("任意矢板T", NORNELOR.Nya.nm(nk + 1))
        Assert.Equal(41600.0, NORNELOR.Nya.II(nk + 1))
    End Sub

    <Fact>
    Public Sub AddedWale_Listed_On_Tie_Tab()
        Dim m = Main_Form()
        Dim t = BRARENIX.My.MyProject.Forms.FrmM_TziSgn
        Dim d = BRARENIX.My.MyProject.Forms.frmAPDHaraOks
        Dim nk As Integer = KHS.count
        ' Item 0 of this list is the select-all row, so index 1 is the first default.
        t.Set_List_Hara_Okos(1)
        t.ChkLst_gm02H.SetItemChecked(1, True)

        On_Dialog(d, Sub()
                         d.Bt_Add.PerformClick()
                         d.GridofAPDHrs(0, 0).Value = "H-400x200"
                         d.GridofAPDHrs(1, 0).Value = "400" : d.GridofAPDHrs(2, 0).Value = "200"
                         d.GridofAPDHrs(3, 0).Value = "8" : d.GridofAPDHrs(4, 0).Value = "13"
                         d.GridofAPDHrs(5, 0).Value = "23500" : d.GridofAPDHrs(6, 0).Value = "1170"
                         d.Bt_OK.PerformClick()
                     End Sub)
        m.MenuItem_APD01.PerformClick()

        Assert.Equal(nk + 1, NORNELOR.Hrs.count)
        Assert.Equal(nk + 2, t.ChkLst_gm02H.Items.Count)     '全選択の行 + 既定 + 追加
        ' The stored name only has to contain the entered text, while the list shows exactly the
        ' stored name.
        Assert.Equal(NORNELOR.Hrs.nam(nk), t.ChkLst_gm02H.Items(nk + 1))
        Assert.Contains("H-400x200", NORNELOR.Hrs.nam(nk))
        Assert.True(t.ChkLst_gm02H.GetItemChecked(1))          '既定の選択はそのまま
    End Sub

End Class
