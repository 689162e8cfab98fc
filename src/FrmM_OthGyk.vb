' Moves one data tab of this form between the NORNELOR.Gyk and NORNELOR.khn structures and its
' controls: a 3×3 text-box matrix, four labels, two check boxes, four alph boxes and a name/value
' grid. Set_Control_Gyk must run first, because it fills the Txt_gm11, Lbl_gm11 and Chk_gm11
' arrays and the drawing surface that Set_TabData_Gyk and Get_TabData_Gyk index into.
' Set_TabData_Gyk copies NORNELOR into the controls and Get_TabData_Gyk writes them back.
' Chk_TabData_Gyk returns -1 when NORNELOR differs from CDY in any compared field and 0 otherwise.
' The event handlers update the status bar, reformat numbers, shorten grid names and open help.
Partial Public Class FrmM_OthGyk
    ''' <summary>
    ''' Control arrays filled by Set_Control_Gyk so that loops can reach the numbered designer
    ''' controls by index; Txt_gm11 holds 9 boxes (0–8), Lbl_gm11 holds 4 and Chk_gm11 holds 2.
    ''' </summary>
    Private Txt_gm11() As TextBox
    Private Lbl_gm11() As Label
    Private Chk_gm11() As CheckBox

    ''' <summary>
    ''' Graphics drawn onto the bitmap that Set_Control_Gyk assigns to Pic_gm.Image; Set_TabData_Gyk
    ''' passes both to Draw_Gmn.Draw_Gyk_Pos.
    ''' </summary>
    Public Pic_bm As Graphics
    Public Pic_gm As PictureBox
    Private moFnt As Font

    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    Private Sub FrmM_OthGyk_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Set_Dsp()
        Dim k As Integer
        Dim sName(3) As String

        ' The first caption set (k = 0) is used only when both sw_kjn and sw_BKS are 0; any
        ' nonzero value in either switch selects the second set.
        If NORNELOR.khn.sw_kjn = 0 Then
            If NORNELOR.khn.sw_BKS = 0 Then
                k = 0
            Else
                k = 1
            End If
        Else
            k = 1
        End If
        If k = 0 Then
            sName(0) = "永続状態"
            sName(1) = "L1地震動"
            sName(2) = "永続状態"
            sName(3) = "L1地震動"
        Else
            sName(0) = "常時"
            sName(1) = "地震時"
            sName(2) = "　常時　"
            sName(3) = " 地震時 "
        End If

        Lbl_gm1110.Text = sName(0)
        Lbl_gm1111.Text = sName(1)
        Label563.Text = sName(2)
        Label564.Text = sName(3)

    End Sub
    Public Sub Set_Control_Gyk()
        Dim i As Integer

        moFnt = New Font("ＭＳ ゴシック", 11)

        Pic_gm = Pic_gm1100

        ' The bitmap takes the picture box's client size at this moment, so resizing the box later
        ' does not resize the drawing surface.
        Pic_gm.Image = New System.Drawing.Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        '-----< データＧｒｉｄ >-----'
        Call Set_Grid_Gyk_Bh(GridofGryk00)

        Pnl_gm1101.Left = 21
        Pnl_gm1101.Top = 281

        ' ReDim (8) gives indices 0–8, one slot for each of the nine boxes Txt_gm1100 to
        ' Txt_gm1108; the i*3+j loops elsewhere depend on this order.
        ReDim Txt_gm11(8)
        i = 0
        Txt_gm11(i) = Txt_gm1100 : i = i + 1
        Txt_gm11(i) = Txt_gm1101 : i = i + 1
        Txt_gm11(i) = Txt_gm1102 : i = i + 1
        Txt_gm11(i) = Txt_gm1103 : i = i + 1
        Txt_gm11(i) = Txt_gm1104 : i = i + 1
        Txt_gm11(i) = Txt_gm1105 : i = i + 1
        Txt_gm11(i) = Txt_gm1106 : i = i + 1
        Txt_gm11(i) = Txt_gm1107 : i = i + 1
        Txt_gm11(i) = Txt_gm1108 : i = i + 1

        ReDim Lbl_gm11(3)
        i = 0
        Lbl_gm11(i) = Lbl_gm1100 : i = i + 1
        Lbl_gm11(i) = Lbl_gm1101 : i = i + 1
        Lbl_gm11(i) = Lbl_gm1102 : i = i + 1
        Lbl_gm11(i) = Lbl_gm1103

        ' Only the nine matrix boxes get the 11-point font; the alph boxes Txt_gm1150–1153 keep
        ' their designer font.
        For i = 0 To Txt_gm11.Length - 1
            Txt_gm11(i).Font = moFnt
        Next i

        ReDim Chk_gm11(1)
        i = 0
        Chk_gm11(i) = Chk_gm1100 : i = i + 1
        Chk_gm11(i) = Chk_gm1101

    End Sub
    ''' <summary>
    ''' Needs Set_Control_Gyk to have run, because every array used here is empty until then.
    ''' </summary>
    Public Sub Set_TabData_Gyk()
        Dim i As Integer
        Dim j As Integer

        Call Set_Dsp()

        For i = 0 To 2
            For j = 0 To 2
                ' Row-major mapping into the 3×3 matrix, e.g. J_kju(1, 2) goes to Txt_gm11(1*3+2)
                ' = Txt_gm11(5), shown with three decimals.
                Txt_gm11(i * 3 + j).Text = Format$(NORNELOR.Gyk.J_kju(i, j), "#0.000")
            Next j
        Next i

        For i = 0 To 3
            If NORNELOR.khn.k_name(i) = "" Then
                ' An empty name falls back to a numbered caption that counts from 1, so i = 2
                ' shows 潮位(3).
                Lbl_gm11(i).Text = "潮位(" & i + 1 & ")"
            Else
                Lbl_gm11(i).Text = NORNELOR.khn.k_name(i)
            End If
        Next i

        For i = 0 To 1
            ' The check box is the inverse of the stored switch: 0 means checked. Get_TabData_Gyk
            ' applies the same inversion in reverse.
            If NORNELOR.Gyk.sw_cnkd(i) = 0 Then
                Chk_gm11(i).Checked = True
            Else
                Chk_gm11(i).Checked = False
            End If
        Next i

        Call Set_Grid_Gyk_Data(GridofGryk00)

        ' The last argument is True whenever sw_kzo is nonzero.
        Call Draw_Gmn.Draw_Gyk_Pos(Pic_bm, Pic_gm, NORNELOR.khn.sw_kzo <> 0)

        Txt_gm1150.Text = Format$(NORNELOR.Gyk.alph(0), "#0.000")
        Txt_gm1151.Text = Format$(NORNELOR.Gyk.alph(1), "#0.000")
        Txt_gm1152.Text = Format$(NORNELOR.Gyk.alph(2), "#0.000")
        Txt_gm1153.Text = Format$(NORNELOR.Gyk.alph(3), "#0.000")

    End Sub
    Public Sub Get_TabData_Gyk()
        Dim i As Integer
        Dim j As Integer

        For i = 0 To 2
            For j = 0 To 2
                ' Val reads the leading number of the text and gives 0 when there is none, so
                ' blank or non-numeric entries are stored as 0.
                NORNELOR.Gyk.J_kju(i, j) = Val(Txt_gm11(i * 3 + j).Text)
            Next j
        Next i

        For i = 0 To 1
            If Chk_gm11(i).Checked = True Then
                NORNELOR.Gyk.sw_cnkd(i) = 0
            Else
                NORNELOR.Gyk.sw_cnkd(i) = 1
            End If
        Next i

        ' Grid values are read only for the pairs counted by each row's gcnt, so cells beyond that
        ' count are never stored.
        Call Get_Grid_Gyk_Data(GridofGryk00)

        NORNELOR.Gyk.alph(0) = Val(Txt_gm1150.Text)
        NORNELOR.Gyk.alph(1) = Val(Txt_gm1151.Text)
        NORNELOR.Gyk.alph(2) = Val(Txt_gm1152.Text)
        NORNELOR.Gyk.alph(3) = Val(Txt_gm1153.Text)

    End Sub
    ''' <summary>
    ''' Differences do not stop the loops; flg is only ever set to -1, so one mismatch anywhere
    ''' gives -1.
    ''' </summary>
    Public Function Chk_TabData_Gyk() As Integer
        Dim flg As Integer
        Dim i As Integer
        Dim j As Integer
        '*** 2017 ADD START
        Dim n As Integer
        Dim m As Integer
        '*** 2017 ADD END

        flg = 0
        For i = 0 To 2
            For j = 0 To 2
                If NORNELOR.Gyk.J_kju(i, j) <> CDY.Gyk.J_kju(i, j) Then
                    flg = -1
                End If
            Next j
        Next i

        For i = 0 To 1
            If NORNELOR.Gyk.sw_cnkd(i) <> CDY.Gyk.sw_cnkd(i) Then
                flg = -1
            End If
        Next i

        '*** 2017 ADD START
        For n = 0 To NORNELOR.Gyk.Gk.np - 1
            ' Name and value comparisons are bounded by NORNELOR's np and gcnt, not by CDY's
            ' counts.
            If NORNELOR.Gyk.Gk.gname(n) <> CDY.Gyk.Gk.gname(n) Then flg = -1

            For m = 0 To NORNELOR.Gyk.Gk.gcnt(n) - 1
                If NORNELOR.Gyk.Gk.gh(n, m) <> CDY.Gyk.Gk.gh(n, m) Then flg = -1
                If NORNELOR.Gyk.Gk.gy(n, m) <> CDY.Gyk.Gk.gy(n, m) Then flg = -1
            Next m
        Next n
        '*** 2017 ADD END

        Chk_TabData_Gyk = flg

    End Function

    ''' <summary>
    ''' 集中荷重グリッドの列（名称、常時・地震時・津波時の水平力と作用位置）と行をセットする
    ''' </summary>
    Private Sub Set_Grid_Gyk_Bh(ByVal Grid As AEC_GRID)
        ' Builds seven columns: column 0 for the name and columns 1–6 as three pairs of value
        ' cells, matching the 2*j+1 and 2*j+2 indexing used when filling and reading data.
        Dim i As Integer

        For i = 0 To 6
            Grid.Columns.Add(New DataGridViewTextBoxColumn)
            Grid.Columns(i).Width = 82
        Next i
        Grid.Columns(0).Width = 236
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        ' 4潮位 × →← の8行（gname は8個）
        Grid.RowTemplate.Height = 21
        ' RowTemplate.Height is set before RowCount so that all eight generated rows take the
        ' 21-pixel height.
        Grid.RowCount = 8

    End Sub

    ''' <summary>
    ''' グリッド項目設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set_Grid_Gyk_Data(ByVal Grid As AEC_GRID)
        Dim WD_GX As Integer
        Dim WD_GY As Integer
        Dim i As Integer
        Dim j As Integer

        '=== 初期設定 ===
        For i = 0 To 3
            For j = 0 To 5
                ' Mod binds tighter than +, so this is 2*i + (j Mod 2). Each i gets two rows and
                ' each pair of j values shares a column pair. For example, i = 1 and j = 3 give
                ' row 3 and WD_GX = 2, which locks or unlocks cells 3 and 4.
                WD_GY = 2 * i + j Mod 2
                WD_GX = Int(j / 2) * 2
                ' A zero b_case entry makes both cells of that pair read-only; any other value
                ' makes them editable.
                If NORNELOR.khn.b_case(i, j) = 0 Then
                    Grid.AEC_Cell_ReadOnly(WD_GX + 1, WD_GY) = True
                    Grid.AEC_Cell_ReadOnly(WD_GX + 2, WD_GY) = True
                Else
                    Grid.AEC_Cell_ReadOnly(WD_GX + 1, WD_GY) = False
                    Grid.AEC_Cell_ReadOnly(WD_GX + 2, WD_GY) = False
                End If
            Next
        Next

        '=== データ設定 ===
        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Cells(0).Value = NORNELOR.Gyk.Gk.gname(i)
            ' gcnt(i) decides how many column pairs are filled; for example, j = 2 writes gh to
            ' cell 5 and gy to cell 6.
            For j = 0 To NORNELOR.Gyk.Gk.gcnt(i) - 1
                Grid.Rows(i).Cells(2 * j + 1).Value = Format$(NORNELOR.Gyk.Gk.gh(i, j), "#0.000")
                Grid.Rows(i).Cells(2 * j + 2).Value = Format$(NORNELOR.Gyk.Gk.gy(i, j), "#0.000")
            Next j
        Next i

        '--- Grid色設定(Pic_Typ =1 And Pic_No = 6) ---
        Call Grid.Set_GridofCellEditData()
        Call Grid.Set_GridofCellEditColor(1, 6)

    End Sub
    ''' <summary>
    ''' グリッド項目読込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Get_Grid_Gyk_Data(ByVal Grid As AEC_GRID)
        Dim i As Integer
        Dim j As Integer

        ' EndEdit commits a cell that is still being edited, so the loop below reads the value the
        ' user just typed.
        Grid.EndEdit()

        For i = 0 To Grid.RowCount - 1
            ' The name is taken as the raw cell value, while gh and gy go through Val and become 0
            ' when not numeric.
            NORNELOR.Gyk.Gk.gname(i) = Grid.Rows(i).Cells(0).Value
            For j = 0 To NORNELOR.Gyk.Gk.gcnt(i) - 1
                NORNELOR.Gyk.Gk.gh(i, j) = Val(Grid.Rows(i).Cells(2 * j + 1).Value)
                NORNELOR.Gyk.Gk.gy(i, j) = Val(Grid.Rows(i).Cells(2 * j + 2).Value)
            Next j
        Next i


    End Sub
    ''' <summary>
    ''' Textbox Click Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) Handles _
    Txt_gm1100.Click, Txt_gm1101.Click, Txt_gm1102.Click, Txt_gm1103.Click, Txt_gm1104.Click, Txt_gm1105.Click, _
        Txt_gm1106.Click, Txt_gm1107.Click, Txt_gm1108.Click

        Dim Txt As TextBox = sender

        ' Enter selects all text and clears the flag. The first click afterwards selects all again
        ' and sets the flag, so the click does not drop the selection, and later clicks leave the
        ' caret where the user puts it.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If

    End Sub
    ''' <summary>
    ''' TextBox Enter Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles _
    Txt_gm1100.Enter, Txt_gm1101.Enter, Txt_gm1102.Enter, Txt_gm1103.Enter, Txt_gm1104.Enter, Txt_gm1105.Enter, _
        Txt_gm1106.Enter, Txt_gm1107.Enter, Txt_gm1108.Enter

        Dim Txt As TextBox = sender
        Dim Index As Integer
        Dim Btn_No As Integer

        ' The name is cut into fixed positions: "Txt_gm1105" gives Index = Val("05") = 5 and
        ' Btn_No = Val("11") = 11, which are used to look up the status message.
        Index = Val(Mid$(Txt.Name, 9, 2))
        Btn_No = Val(Mid$(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Disp_Msg(Btn_No, Set_Type_Number(sender), Index)

        Txt.SelectAll()
        Txt_Enter_Flg = 0

    End Sub
    ''' <summary>
    ''' Txt MouseEnter Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) Handles _
    Txt_gm1100.MouseEnter, Txt_gm1101.MouseEnter, Txt_gm1102.MouseEnter, Txt_gm1103.MouseEnter, Txt_gm1104.MouseEnter, Txt_gm1105.MouseEnter, _
        Txt_gm1106.MouseEnter, Txt_gm1107.MouseEnter, Txt_gm1108.MouseEnter

        Dim Txt As TextBox = sender
        Dim Index As Integer
        Dim Btn_No As Integer

        Index = Val(Mid$(Txt.Name, 9, 2))
        Btn_No = Val(Mid$(Txt.Name, 7, 2))
        ' Shows the same status message as Enter, but does not touch the selection or the click
        ' flag.
        ToolStripStatusLabel1.Text = Disp_Msg(Btn_No, Set_Type_Number(sender), Index)

    End Sub
    ''' <summary>
    ''' TextBox Leave Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles _
    Txt_gm1100.Leave, Txt_gm1101.Leave, Txt_gm1102.Leave, Txt_gm1103.Leave, Txt_gm1104.Leave, Txt_gm1105.Leave, _
        Txt_gm1106.Leave, Txt_gm1107.Leave, Txt_gm1108.Leave

        Dim Txt As TextBox = sender
        Dim Index As Integer

        Index = Val(Mid$(Txt.Name, 9, 2))
        Call Leave_Txt_gm11(Index, Txt)

    End Sub
    ''' <summary>
    ''' Textbox Leaveイベント実行処理
    ''' </summary>
    ''' <param name="Index"></param>
    ''' <param name="Txt"></param>
    ''' <remarks></remarks>
    Private Sub Leave_Txt_gm11(ByVal Index As Integer, ByVal Txt As TextBox)

        ' Normalises the entry to three decimals when focus leaves: "1.5" becomes "1.500" and
        ' "abc" becomes "0.000".
        Txt.Text = Format$(Val(Txt.Text), "#0.000")

    End Sub

    ''' <summary>
    ''' Grid CellEndEdit Event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GridofGryk_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofGryk00.CellEndEdit
        Dim Grid As AEC_GRID = sender
        Dim Str As String
        Dim iRow As Integer
        Dim iCol As Integer
        Dim PicNo As Integer

        iRow = e.RowIndex
        iCol = e.ColumnIndex
        ' Characters 11–12 of the grid name give PicNo; for "GridofGryk00" this is 0, so the
        ' recolor below does not run for that grid.
        PicNo = Val(Mid$(Grid.Name, 11, 2))
        ' Only name cells in real rows are handled; row index -1 and the value columns are
        ' ignored.
        If iRow >= 0 And iCol = 0 Then
            Str = Grid.Rows(iRow).Cells(iCol).Value
            If Str <> "" Then
                ' When Char_Length reports more than 16, LeftB(Str, 16) shortens the name and the
                ' result is written back into the cell.
                If Char_Length(Str) > 16 Then
                    Str = LeftB(Str, 16)
                    Grid.Rows(iRow).Cells(iCol).Value = Str
                End If
            End If
            If PicNo <> 0 Then
                Grid.Set_GridofCellEditColor(1, 6)
            End If
        End If

    End Sub

    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help1100.Click
        Dim Btn_No As Integer
        Dim Hed_No As Integer
        Dim Btn As Button = sender

        ' "Bt_Help1100" yields Btn_No = Val("11") = 11 and Hed_No = Val("0") = 0, which select the
        ' help entry passed to the help program.
        Btn_No = Val(Mid$(Btn.Name, 8, 2))
        Hed_No = Val(Mid$(Btn.Name, 11, 1))

        System.Diagnostics.Process.Start(HlpEXE, HlpNm(Btn_No, Hed_No))

    End Sub

End Class
