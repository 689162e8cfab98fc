''' <summary>
''' グリッド AEC_GRID の規則（画像セルのクリック反転、Set_CellTVal のロック）
''' </summary>
Public Class GridTests

    ' 有効な画像セルのクリックは、フォームの CellClick より先に ImgValue を反転する
    ' （基本条件の b_case、計算条件の Cal_sw はこの反転でしか変えられない）
    <Fact>
    Public Sub Click_TogglesImgValue_BeforeCellClick()
        ' Each test builds an AEC_GRID outside any form and drives it as a user would: clicks go
        ' through the protected OnCellClick and edits go through Value. ImgValue takes (row,
        ' column), while the grid indexer and the event arguments take (column, row).
        Using g As New AEC_GRID With {.Aec_Img_Click_Flg = True, .AllowUserToAddRows = False}
            g.Set_GridofRowCount_ImgAll(2, New Drawing.Bitmap(1, 1))
            g.RowCount = 2
            g.AEC_Cell_ReadOnly(1, 1) = True
            Dim seen As New Collections.Generic.List(Of Boolean)
            ' The handler records ImgValue at the time CellClick runs, so True proves the toggle
            ' came first.
            AddHandler g.CellClick, Sub(s, e) seen.Add(g.ImgValue(e.RowIndex, e.ColumnIndex))

            Dim click = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            click.Invoke(g, {New DataGridViewCellEventArgs(1, 0)})
            click.Invoke(g, {New DataGridViewCellEventArgs(1, 1)})   'ロックしたセルは反転しない

            Assert.Equal({True, False}, seen.ToArray())
            Assert.True(g.ImgValue(0, 1))
            Assert.False(g.ImgValue(0, 0))
        End Using
    End Sub

    ' 波浪グリッドの規則：列2が「直接入力」の行は周期（列3）、「Ｔ→Ｌ」の行は波長（列4）をロック
    <Fact>
    Public Sub Set_CellTVal_LocksColumnPerRowText()
        Using g As New AEC_GRID With {.AllowUserToAddRows = False}
            g.Set_GridofRowCount_TxtAll(5)
            g.RowCount = 2
            ' Set_CellTVal(col, 2, text) locks col in rows whose column 2 equals text: row 0 (Ｔ→Ｌ)
            ' locks column 4, row 1 (直接入力) locks column 3.
            g.Set_CellTVal(3, 2, "直接入力")
            g.Set_CellTVal(4, 2, "Ｔ→Ｌ")
            g.Rows(0).Cells(2).Value = "Ｔ→Ｌ"
            g.Rows(1).Cells(2).Value = "直接入力"
            g.Set_GridofCellEditData()

            Assert.Equal({False, True, True, False}, {g(3, 0).ReadOnly, g(4, 0).ReadOnly, g(3, 1).ReadOnly, g(4, 1).ReadOnly})

            ' 計算方法を変えると、その行のロックが入れ替わる
            g.Rows(0).Cells(2).Value = "直接入力"
            Assert.Equal({True, False}, {g(3, 0).ReadOnly, g(4, 0).ReadOnly})
        End Using
    End Sub
End Class
