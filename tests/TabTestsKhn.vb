''' <summary>
''' 基本条件タブ（FrmMain 上）：ツールボタンでタブを開くと Set_TabData_Khn、別のタブへ移ると Get_TabData_Khn
''' </summary>
Partial Public Class TabTests

    ''' <summary>
    ''' Tests reach Set_ and Get_ only through Tool_Bt00 and Tool_Bt01 toggles, and share NORNELOR
    ''' and FrmMain with the other TabTests through Ready.
    ''' </summary>
    <Fact>
    Public Sub Khn_RoundTrip()
        Ready()
        With BRARENIX.My.MyProject.Forms
            Dim m = .FrmMain
            NORNELOR.khn.k_name(0) = "H.H.W.L" : NORNELOR.khn.k_choi(0) = 1.8 : NORNELOR.khn.b_case(0, 1) = 1
            m.ToolBL(0) = False : m.Tool_Bt00.Checked = False : m.Tool_Bt00.Checked = True    '新規の後と同じく表示し直す
            Dim g = m.GridofJoken
            Assert.Equal({"H.H.W.L", "1.800"}, {g(0, 0).Value, g(1, 0).Value})
            ' b_case(0, 1) shows in column 4 of row 0, so the case column is the case number plus
            ' 3.
            Assert.Equal({False, True}, {g.ImgValue(0, 3), g.ImgValue(0, 4)})

            g(2, 1).Value = "0.500"
            Dim click = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            click.Invoke(g, {New DataGridViewCellEventArgs(4, 0)})      '波の谷を外す
            ' Clicking (column 4, row 0) clears b_case(0, 1), and clicking (column 5, row 2) sets
            ' b_case(2, 2).
            click.Invoke(g, {New DataGridViewCellEventArgs(5, 2)})      'L.W.L 地震時 港外側
            m.Tool_Bt01.Checked = True
        End With
        Assert.Equal({0, 1}, {NORNELOR.khn.b_case(0, 1), NORNELOR.khn.b_case(2, 2)})
        Assert.Equal(0.5, NORNELOR.khn.n_choi(1))

        ' b. タイ材取付点高だけを変えても変更あり（保存確認の対象）
        With BRARENIX.My.MyProject.Forms.FrmMain
            .Tool_Bt00.Checked = True
            ' Dirty is cleared after the snapshot so the -1 below can come only from the text
            ' change.
            CDY.Copy(NORNELOR) : FState.Dirty = 0
            .Txt_gm0002.Text = "4.200"
            .Tool_Bt01.Checked = True
        End With
        Assert.Equal(-1, FState.Dirty)
    End Sub

    ' 漁港基準・二方向を考慮：6つのチェック列が Panel78 に収まり、各列の左罫線が見出しの左端に並ぶ（フォントの縮尺によらず）
    <Fact>
    Public Sub Khn_JokenColumnsUnderHeadings()
        Ready()
        With BRARENIX.My.MyProject.Forms.FrmMain
            .Tool_Bt00.Checked = True
            .Opt_gm0001.Checked = True : .Opt_gm0007.Checked = True
            Dim g = .GridofJoken
            Assert.True(g.Right <= .Panel78.ClientSize.Width, $"{g.Right} > {.Panel78.ClientSize.Width}")
            Dim heads As Control() = {.Panel76, .Panel75, .Panel112, .Lbl_gm0014, .Label9, .Label265, .Label75, .Lbl_gm0018, .Lbl_gm0019}
            For i As Integer = 0 To 8
                ' Column rectangles are relative to the grid, so the grid's Left is added; 1 px is
                ' taken off for the left border line, and 2 px is allowed either way.
                Assert.InRange(g.Left + g.GetColumnDisplayRectangle(i, False).Left - 1 - heads(i).Left, -2, 2)
            Next
        End With
    End Sub
End Class
