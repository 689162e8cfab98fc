''' <summary>
''' Edits layered soil data for three sections (outside the harbour, infill, inside the harbour)
''' through three grids and three picture boxes. Set_Control_Dos must run first, because it builds
''' the grid columns and creates the bitmaps and Graphics objects that the other methods use.
''' Set_TabData_Dos then copies each NORNELOR.Dos.Ds entry into its grid and draws that section.
''' Get_TabData_Dos writes the edited grids back into NORNELOR, and Chk_TabData_Dos compares
''' NORNELOR with CDY to report whether anything differs. Shared click handlers copy one grid into
''' the other two and open help for the clicked section.
''' </summary>
Public Class FrmM_DosJkn
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    ''' <summary>
    ''' Graphics objects that draw onto the bitmap of the Pic_gm box at the same index;
    ''' Set_Control_Dos creates them and Set_TabData_Dos passes them to Draw_Dos_Pos.
    ''' </summary>
    Dim Pic_bm() As Graphics
    Dim Pic_gm() As PictureBox
    ''' <summary>
    ''' Grid i is always paired with Ds(i) and with picture box i in Set_TabData_Dos and
    ''' Get_TabData_Dos.
    ''' </summary>
    Public GridofDoso() As AEC_GRID
    Private moFnt As Font

    Private Sub FrmM_DosJkn_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Set_Control_Dos()

        moFnt = New Font("ＭＳ ゴシック", 11)


        'GridofDoso(0)=港外,GridofDoso(1)=中詰,GridofDoso(2)=港内(設計海底面以降)
        Dim i As Integer
        ' Set_Grid_Doso adds twelve columns on each call, so this method must run only once per
        ' form; a second call would append another set of columns to every grid.
        ReDim GridofDoso(2)
        GridofDoso(0) = GridofDoso00
        GridofDoso(1) = GridofDoso01
        GridofDoso(2) = GridofDoso02
        i = 0
        Set_Grid_Doso(GridofDoso(i), 0, 0)
        i = i + 1
        Set_Grid_Doso(GridofDoso(i), 0, 0)
        i = i + 1
        Set_Grid_Doso(GridofDoso(i), 0, 0)
        i = i + 1
        Btn_gm0400.Visible = False
        Btn_gm0401.Visible = False
        Btn_gm0402.Visible = False

        '土層図および土層グリッドの表示
        ReDim Pic_gm(2) : ReDim Pic_bm(2)
        Pic_gm(0) = Pic_gm0400
        Pic_gm(1) = Pic_gm0401
        Pic_gm(2) = Pic_gm0402

        For i = 0 To Pic_gm.Length - 1
            ' Each bitmap takes the client size the box has at this moment, and it keeps that size
            ' if the box is resized later.
            Pic_gm(i).Image = New Bitmap(Pic_gm(i).ClientRectangle.Width, Pic_gm(i).ClientRectangle.Height)

            '地盤線の描画用
            Pic_bm(i) = Graphics.FromImage(Pic_gm(i).Image)
        Next

    End Sub
    ''' <summary>
    ''' GridofDoso and Pic_bm stay Nothing until Set_Control_Dos has run, so calling this first
    ''' fails.
    ''' </summary>
    Public Sub Set_TabData_Dos()
        Dim i As Integer
        For i = 0 To 2
            Set_Grid_Doso_Data(GridofDoso(i), 0, i)
            Draw_Gmn.Draw_Dos_Pos(Pic_bm(i), Pic_gm(i), NORNELOR.khn.sw_kzo, i)
        Next
    End Sub

    ''' <summary>
    ''' Works in the opposite direction to Set_TabData_Dos: the rows of grid i overwrite Ds(i),
    ''' including its count.
    ''' </summary>
    Public Sub Get_TabData_Dos()

        Dim i As Integer

        For i = 0 To 2
            Get_Grid_Doso_Data(GridofDoso(i), 0, i)
        Next

    End Sub

    '--------------------------------------------------------------------
    '   機能：読み込んだデータと計算後のデータを比較する
    '   戻値：変更している ⇒   -1
    '--------------------------------------------------------------------
    Public Function Chk_TabData_Dos() As Integer
        ' The result stays 0 only when every compared field matches. Any difference sets -1 and
        ' the loops keep running, so the result says that something differs but not where. Entries
        ' 0 to 3 are compared, which is one more than the three grids edit.
        Dim chk As Integer = 0

        For l As Integer = 0 To 3

            ' When the counts differ, the values are not compared. When the counts match, only the
            ' first count positions are compared, so values beyond count never mark a change.
            If NORNELOR.Dos.Ds(l).count <> CDY.Dos.Ds(l).count Then
                chk = -1
            Else
                For i As Integer = 0 To NORNELOR.Dos.Ds(l).count - 1
                    If NORNELOR.Dos.Ds(l).lv(i) <> CDY.Dos.Ds(l).lv(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).mdsFlag(i) <> CDY.Dos.Ds(l).mdsFlag(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).sgnm(i) <> CDY.Dos.Ds(l).sgnm(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).hgnm(i) <> CDY.Dos.Ds(l).hgnm(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).mfai(i) <> CDY.Dos.Ds(l).mfai(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).c0(i) <> CDY.Dos.Ds(l).c0(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).ck(i) <> CDY.Dos.Ds(l).ck(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).ksw(i) <> CDY.Dos.Ds(l).ksw(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).Nt(i) <> CDY.Dos.Ds(l).Nt(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).Kh(i) <> CDY.Dos.Ds(l).Kh(i) Then
                        chk = -1
                    End If
                    If NORNELOR.Dos.Ds(l).E0(i) <> CDY.Dos.Ds(l).E0(i) Then
                        chk = -1
                    End If
                Next
            End If
        Next

        Return chk

    End Function

    ''' <summary>
    ''' 土層グリッドの列（12列、見出しは上部のラベル）と行をセットする
    ''' </summary>
    Private Sub Set_Grid_Doso(ByVal Grid As AEC_GRID, ByVal sw As Integer, ByVal Index As Integer)

        Dim i As Integer
        Dim Wd As Integer
        Dim Cmb As DataGridViewComboBoxColumn

        ' Column 1 is a combo box holding the two soil names that Set_Grid_Doso_Data writes and
        ' Get_Grid_Doso_Data matches; every other column is a text column.
        For i = 0 To 11
            If i = 1 Then
                '土質
                Cmb = New DataGridViewComboBoxColumn
                Cmb.Items.AddRange("砂質土", "粘性土")
                Grid.Columns.Add(Cmb)
                Grid.Columns(i).Width = 62
            Else
                Grid.Columns.Add(New DataGridViewTextBoxColumn)
                Grid.Columns(i).Width = 76
            End If
        Next i
        ' Neither Set_Grid_Doso_Data nor Get_Grid_Doso_Data uses cell 7, although the copy button
        ' does copy it.
        Grid.Columns(7).Visible = False     '未使用
        Grid.ColumnHeadersVisible = False
        Grid.RowHeadersWidth = 48
        ' Ds の各配列は21個
        Grid.RowTemplate.Height = 21
        ' With a fixed 21 rows, Ds(Index).count must not exceed 21, or Grid.Rows(i) in
        ' Set_Grid_Doso_Data goes out of range.
        Grid.RowCount = 21
        ' 幅は表示列と縦スクロールバーの分
        Wd = 1 + Grid.RowHeadersWidth + SystemInformation.VerticalScrollBarWidth
        For i = 0 To Grid.ColumnCount - 1
            If Grid.Columns(i).Visible Then Wd = Wd + Grid.Columns(i).Width
        Next i
        Grid.Width = Wd

    End Sub

    Private Sub Set_Grid_Doso_Data(ByVal Grid As AEC_GRID, ByVal sw As Integer, ByVal Index As Integer)

        Dim i As Integer

        If sw <> 0 Then
            i = 0
        End If

        ' Row headers are numbered from 1, so a count of 3 shows the headers 1, 2 and 3.
        For i = 0 To NORNELOR.Dos.Ds(Index).count - 1
            Grid.Rows(i).HeaderCell.Value = Format((i + 1), "")
            Grid.Rows(i).Cells(0).Value = Format(Include.NORNELOR.Dos.Ds(Index).lv(i), "#0.000")

            If Include.NORNELOR.Dos.Ds(Index).mdsFlag(i) = 0 Then
                Grid.Rows(i).Cells(1).Value = "砂質土"
            Else
                Grid.Rows(i).Cells(1).Value = "粘性土"
            End If
            Grid.Rows(i).Cells(2).Value = Format(Include.NORNELOR.Dos.Ds(Index).sgnm(i), "#0.000")
            Grid.Rows(i).Cells(3).Value = Format(Include.NORNELOR.Dos.Ds(Index).hgnm(i), "#0.000")
            Grid.Rows(i).Cells(4).Value = Format(Include.NORNELOR.Dos.Ds(Index).mfai(i), "#0.0")
            Grid.Rows(i).Cells(5).Value = Format(Include.NORNELOR.Dos.Ds(Index).c0(i), "#0.000")
            Grid.Rows(i).Cells(6).Value = Format(Include.NORNELOR.Dos.Ds(Index).ck(i), "#0.000")
            ' A method value of 0 is changed to 1 in NORNELOR itself, not just on screen. Method
            ' numbers 1 to 6 are the ones listed in the Kh group box.
            If Include.NORNELOR.Dos.Ds(Index).ksw(i) = 0 Then
                Include.NORNELOR.Dos.Ds(Index).ksw(i) = 1
            End If
            Grid.Rows(i).Cells(8).Value = Format(Include.NORNELOR.Dos.Ds(Index).ksw(i), "0")
            Grid.Rows(i).Cells(9).Value = Format(Include.NORNELOR.Dos.Ds(Index).Nt(i), "#0.0")
            Grid.Rows(i).Cells(10).Value = Format(Include.NORNELOR.Dos.Ds(Index).Kh(i), "#0.0")
            Grid.Rows(i).Cells(11).Value = Format(Include.NORNELOR.Dos.Ds(Index).E0(i), "0")
        Next i

        ' Rows from count up to the last row are cleared, so that no values remain from an
        ' earlier, longer load. Get_Grid_Doso_Data finds the end of the data at the first blank
        ' cell 0.
        For i = Include.NORNELOR.Dos.Ds(Index).count To (Grid.RowCount - 1)
            Grid.Rows(i).HeaderCell.Value = " "
            For j As Integer = 0 To (Grid.ColumnCount - 1)
                Grid.Rows(i).Cells(j).Value = ""
            Next
        Next i

        Grid.Set_GridofCellEditData()

        Grid.ClearSelection()
        ' Any exception raised while moving the current cell is swallowed, and AEC_RowCount is
        ' still set afterwards.
        Try
            Grid.CurrentCell = Grid(0, 0)
            Grid.CurrentCell.Selected = False
            Grid.CurrentRow.Selected = False
        Catch ex As Exception
        End Try

        Grid.AEC_RowCount = Include.NORNELOR.Dos.Ds(Index).count

    End Sub

    Private Sub Get_Grid_Doso_Data(ByVal Grid As AEC_GRID, ByVal sw As Integer, ByVal Index As Integer)

        Dim i As Integer
        Dim Cnt As Integer = 0

        ' Commits a cell that is still in edit mode, so that its typed value is the one read
        ' below.
        Grid.EndEdit()

        ' Count is the number of leading rows whose cell 0 is not empty. If rows 1 to 3 are
        ' filled, row 4 is blank and row 5 is filled, count becomes 3 and row 5 is dropped. A cell
        ' holding Nothing compares equal to "" here.
        If sw = 0 Then
            For i = 0 To Grid.RowCount - 1
                If Grid.Rows(i).Cells(0).Value = "" Then
                    Exit For
                End If
                Cnt = Cnt + 1
            Next

            If Cnt <> Include.NORNELOR.Dos.Ds(Index).count Then
                Include.NORNELOR.Dos.Ds(Index).count = Cnt
            End If
        Else
            ' With a nonzero sw, only the first row is read back.
            Include.NORNELOR.Dos.Ds(Index).count = 1
        End If


        For i = 0 To Include.NORNELOR.Dos.Ds(Index).count - 1

            ' Val returns 0 for blank or non-numeric text, so such cells store 0 instead of
            ' raising an error.
            Include.NORNELOR.Dos.Ds(Index).lv(i) = Val(Grid.Rows(i).Cells(0).Value)
            ' Any cell value other than the sand entry stores flag 1, and a blank combo cell
            ' counts as such a value.
            If Grid.Rows(i).Cells(1).Value = "砂質土" Then
                Include.NORNELOR.Dos.Ds(Index).mdsFlag(i) = 0
            Else
                Include.NORNELOR.Dos.Ds(Index).mdsFlag(i) = 1
            End If
            Include.NORNELOR.Dos.Ds(Index).sgnm(i) = Val(Grid.Rows(i).Cells(2).Value)
            Include.NORNELOR.Dos.Ds(Index).hgnm(i) = Val(Grid.Rows(i).Cells(3).Value)
            Include.NORNELOR.Dos.Ds(Index).mfai(i) = Val(Grid.Rows(i).Cells(4).Value)
            Include.NORNELOR.Dos.Ds(Index).c0(i) = Val(Grid.Rows(i).Cells(5).Value)
            Include.NORNELOR.Dos.Ds(Index).ck(i) = Val(Grid.Rows(i).Cells(6).Value)
            ' A blank cell stores 0 here, and Set_Grid_Doso_Data turns that 0 into 1 on the next
            ' load.
            Include.NORNELOR.Dos.Ds(Index).ksw(i) = CInt(Val(Grid.Rows(i).Cells(8).Value))
            Include.NORNELOR.Dos.Ds(Index).Nt(i) = Val(Grid.Rows(i).Cells(9).Value)
            Include.NORNELOR.Dos.Ds(Index).Kh(i) = Val(Grid.Rows(i).Cells(10).Value)
            Include.NORNELOR.Dos.Ds(Index).E0(i) = Val(Grid.Rows(i).Cells(11).Value)
        Next

    End Sub
    Private Sub Btn_gm0400_Click(sender As Object, e As EventArgs) Handles Btn_gm0400.Click, Btn_gm0401.Click, Btn_gm0402.Click

        Dim index As Integer
        Dim tyusi As String
        Dim Kopy(1) As Integer

        ' Characters 9 and 10 of the button name choose the source grid: "Btn_gm0402" yields "02",
        ' which gives index 2.
        index = Val(Mid(DirectCast(sender, Button).Name, 9, 2))

        tyusi = "現在表示している土層データを"

        ' Kopy holds the two other grid indices; for example, source 1 copies to grids 0 and 2.
        Select Case index
            Case 0
                tyusi = tyusi + vbCr + "中詰・港内の土層データにコピーします" + vbCr + "よろしいですか？"
                Kopy(0) = 1 : Kopy(1) = 2
            Case 1
                tyusi = tyusi + vbCr + "港外・港内の土層データにコピーします" + vbCr + "よろしいですか？"
                Kopy(0) = 0 : Kopy(1) = 2
            Case 2
                tyusi = tyusi + vbCr + "港外・中詰の土層データにコピーします" + vbCr + "よろしいですか？"
                Kopy(0) = 0 : Kopy(1) = 1
        End Select

        Dim KS As Integer = AS_MSG_BOX.AS_MSG(tyusi, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "データのコピー", Nothing)

        ' Only the grids are copied. NORNELOR changes later, when Get_TabData_Dos runs. The source
        ' grid's RowCount is used, so each target grid needs at least that many rows.
        If KS = vbYes Then
            Dim i, j As Integer
            ' Header cells and every column are copied, hidden column 7 included, so blank source
            ' rows also blank the target rows and shorten the count that Get_TabData_Dos will
            ' read.
            For i = 0 To GridofDoso(index).RowCount - 1
                For k As Integer = 0 To Kopy.Length - 1
                    GridofDoso(Kopy(k)).Rows(i).HeaderCell.Value = GridofDoso(index).Rows(i).HeaderCell.Value
                Next k
                For j = 0 To GridofDoso(index).ColumnCount - 1
                    For l As Integer = 0 To Kopy.Length - 1
                        GridofDoso(Kopy(l)).Rows(i).Cells(j).Value = GridofDoso(index).Rows(i).Cells(j).Value
                    Next l
                Next j
            Next i
            ' Runs on the target grids only after all their cells have been written.
            For m As Integer = 0 To Kopy.Length - 1
                GridofDoso(Kopy(m)).Set_GridofCellEditData()
            Next m
        End If
    End Sub

    Private Sub Bt_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Help0400.Click, Bt_Help0401.Click, Bt_Help0402.Click

        Dim Bns As Windows.Forms.Button = DirectCast(sender, Button)
        Dim Idx As Integer
        Dim kei As Integer
        ' For "Bt_Help0401", characters 8 and 9 give "04" and character 11 gives "1", so Idx is 4
        ' and kei is 0, 1 or 2 for the three buttons.
        Idx = Val(Mid(Bns.Name, 8, 2))
        kei = Val(Mid(Bns.Name, 11, 1))
        ' Starts the program named by Hlp_Lst.HlpEXE and passes the HlpNm entry for this button as
        ' its argument string.
        System.Diagnostics.Process.Start(Hlp_Lst.HlpEXE, Hlp_Lst.HlpNm(Idx, kei))

    End Sub


End Class
