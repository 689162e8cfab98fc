' Moves the main form's input between its controls and the shared NORNELOR data, and drives the
' File menu. Get_TabData_Khn reads the text boxes and option buttons into NORNELOR.khn, SFE and
' BKS. Partway through, it calls Get_Grid_Joken_Data to copy the four-row condition grid as well.
' Set_Grid_Joken must build that grid before Set_Grid_Joken_Data or Get_Grid_Joken_Data index its
' rows 0-3 and columns 3-8. Focus, hover and leave handlers decode each control's name into two
' numbers, which choose the status-bar message and the display format. Every new, open, save and
' recent-file action calls ChkNornelorData first, and the open paths finish through
' Set_FileOpen_Form.
Imports System.IO
Imports BRARENIX.Draw_Gmn
Imports BRARENIX.W2x_Menu
Imports BRARENIX.Draw_Gmn_YNF
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    '******************************************************************************
    '　機能：
    '       各クラスデーターを全域変数（NORNELOR）へ取込み処理
    '******************************************************************************
    Private Sub Get_TabData_Khn()
        ' In_Khn_Data is True, so each "Checked = In_Khn_Data" test below just asks whether the
        ' button is checked. In each pair, the first option stores 0 and anything else stores 1.
        Dim In_Khn_Data As Boolean = True

        '工事名
        NORNELOR.khn.gname = Txt_gm0000.Text
        '応力計算ﾀｲﾌﾟ
        If Opt_gm000(0).Checked = In_Khn_Data Then
            NORNELOR.khn.sw_kjn = 0
        Else
            NORNELOR.khn.sw_kjn = 1
        End If
        If Opt_gm000(2).Checked = In_Khn_Data Then
            NORNELOR.khn.sw_kzo = 0
        Else
            NORNELOR.khn.sw_kzo = 1
        End If
        If Opt_gm000(4).Checked = In_Khn_Data Then
            NORNELOR.khn.sw_BKS = 0
        Else
            NORNELOR.khn.sw_BKS = 1
        End If
        ' Opt_gm0006 is read by name rather than through the Opt_gm000 array; checked gives sw_Twd
        ' 0, otherwise 1.
        If Opt_gm0006.Checked Then
            NORNELOR.khn.sw_Twd = 0
        Else
            NORNELOR.khn.sw_Twd = 1
        End If
        'タンク寸法
        NORNELOR.khn.ti_tnb = Val(Txt_gm000(1).Text)
        ' Val reads the leading number in the text and gives 0 for empty or non-numeric text, so a
        ' blank box stores 0 instead of raising an error; for example, "12.5m" stores 12.5.
        NORNELOR.khn.yt_tnb = Val(Txt_gm000(2).Text)
        'タンク高さ
        NORNELOR.khn.tn_tei = Val(Txt_gm000(3).Text)
        '水位高さ
        NORNELOR.khn.kt_lvl = Val(Txt_gm000(4).Text)
        '比重
        NORNELOR.khn.tn_hba = Val(Txt_gm000(5).Text)
        '基礎厚さ
        NORNELOR.khn.kgn_ps = Val(Txt_gm000(6).Text)
        '目地幅
        For idx As Integer = 0 To 1
            ' Boxes 7 and 8 fill ngbk_h(0) and ngbk_h(1), the only two entries this method writes.
            NORNELOR.khn.ngbk_h(idx) = Val(Txt_gm000(idx + 7).Text)
        Next
        '水平加速度
        Get_Grid_Joken_Data(GridofJoken)
        ' Box 9 fills sig_s. The grid call just above has already committed any pending cell edit
        ' and written the grid's names, levels and case flags into NORNELOR.khn.
        NORNELOR.khn.sig_s = Val(Txt_gm000(9).Text)
        '静水解析データ
        If Opt_SAF000.Checked Then
            NORNELOR.SFE.f_sw = 0
        Else
            NORNELOR.SFE.f_sw = 1
        End If
        ' The 12 SAF boxes are taken in blocks of three: 0-2 go to Free_Nir_K and 3-5 to
        ' Twam_Nir_K, leaving 6-11 for Fsd.
        For idx As Integer = 0 To 2
            NORNELOR.SFE.Free_Nir_K(idx) = Val(Txt_gmSAF(idx + 0).Text)
            NORNELOR.SFE.Twam_Nir_K(idx) = Val(Txt_gmSAF(idx + 3).Text)
        Next
        For Wno As Integer = 0 To 1
            For idx As Integer = 0 To 2
                ' The box index is Wno*3+idx+6, so Fsd(0,0..2) reads boxes 6-8 and Fsd(1,0..2)
                ' reads boxes 9-11. For example, Wno=1, idx=2 reads box 11.
                NORNELOR.SFE.Fsd(Wno, idx) = Val(Txt_gmSAF(Wno * 3 + idx + 6).Text)
            Next
        Next
        If Opt_BKS000.Checked Then
            NORNELOR.BKS.d_Sh = 0
        Else
            NORNELOR.BKS.d_Sh = 1
        End If
        ' The 84 BKS boxes are consumed as one unbroken run. YNF takes four per array (boxes
        ' 0-11). Every later group takes three per array, so each group uses nine boxes starting
        ' where the previous one ended.
        For idx As Integer = 0 To 3
            NORNELOR.BKS.YNF.GR(idx) = Val(Txt_gmBKS(idx + 0).Text)
            NORNELOR.BKS.YNF.GS(idx) = Val(Txt_gmBKS(idx + 4).Text)
            NORNELOR.BKS.YNF.mG(idx) = Val(Txt_gmBKS(idx + 8).Text)
        Next
        For idx As Integer = 0 To 2
            NORNELOR.BKS.YNT.GR(idx) = Val(Txt_gmBKS(idx + 12).Text)
            NORNELOR.BKS.YNT.GS(idx) = Val(Txt_gmBKS(idx + 15).Text)
            NORNELOR.BKS.YNT.mG(idx) = Val(Txt_gmBKS(idx + 18).Text)
        Next
        For idx As Integer = 0 To 2
            NORNELOR.BKS.YOF.GR(idx) = Val(Txt_gmBKS(idx + 21).Text)
            NORNELOR.BKS.YOF.GS(idx) = Val(Txt_gmBKS(idx + 24).Text)
            NORNELOR.BKS.YOF.mG(idx) = Val(Txt_gmBKS(idx + 27).Text)
        Next
        For idx As Integer = 0 To 2
            NORNELOR.BKS.YOT.GR(idx) = Val(Txt_gmBKS(idx + 30).Text)
            NORNELOR.BKS.YOT.GS(idx) = Val(Txt_gmBKS(idx + 33).Text)
            NORNELOR.BKS.YOT.mG(idx) = Val(Txt_gmBKS(idx + 36).Text)
        Next
        For idx As Integer = 0 To 2
            NORNELOR.BKS.TOK.GR(idx) = Val(Txt_gmBKS(idx + 39).Text)
            NORNELOR.BKS.TOK.GS(idx) = Val(Txt_gmBKS(idx + 42).Text)
            NORNELOR.BKS.TOK.mG(idx) = Val(Txt_gmBKS(idx + 45).Text)
        Next
        For idx As Integer = 0 To 2
            NORNELOR.BKS.HOS.GR(idx) = Val(Txt_gmBKS(idx + 48).Text)
            NORNELOR.BKS.HOS.GS(idx) = Val(Txt_gmBKS(idx + 51).Text)
            NORNELOR.BKS.HOS.mG(idx) = Val(Txt_gmBKS(idx + 54).Text)
        Next
        For Wno As Integer = 0 To 1
            For idx As Integer = 0 To 2
                ' The Wno*9 offset places the second SJD set after the first. Wno=0 reads GR
                ' 57-59, GS 60-62 and mG 63-65; Wno=1 reads 66-68, 69-71 and 72-74. That leaves
                ' boxes 75-83 for YOR.
                NORNELOR.BKS.SJD(Wno).GR(idx) = Val(Txt_gmBKS(idx + 57 + Wno * 9).Text)
                NORNELOR.BKS.SJD(Wno).GS(idx) = Val(Txt_gmBKS(idx + 60 + Wno * 9).Text)
                NORNELOR.BKS.SJD(Wno).mG(idx) = Val(Txt_gmBKS(idx + 63 + Wno * 9).Text)
            Next
        Next
        For idx As Integer = 0 To 2
            NORNELOR.BKS.YOR.GR(idx) = Val(Txt_gmBKS(idx + 75).Text)
            NORNELOR.BKS.YOR.GS(idx) = Val(Txt_gmBKS(idx + 78).Text)
            NORNELOR.BKS.YOR.mG(idx) = Val(Txt_gmBKS(idx + 81).Text)
        Next
    End Sub
    '******************************************************************************
    '　機能：
    '       各クラスデーターを全域変数（NORNELOR）へ取込み処理
    '******************************************************************************
    Private Sub Get_TabData_Gnk()

    End Sub

    ''' <summary>
    ''' 検討潮位グリッドの列（名称・検討潮位・中詰水位と6つの検討ケースの画像チェック）と4行をセットする
    ''' </summary>
    Private Sub Set_Grid_Joken(ByVal Grid As AEC_GRID)
        Dim i As Integer

        For i = 0 To 2
            ' Columns are appended in order, so indices 0-2 are the text columns and 3-8 the image
            ' columns. The data methods address the image columns as Cno+3.
            Grid.Columns.Add(New DataGridViewTextBoxColumn)
        Next i
        For i = 3 To 8
            Grid.Columns.Add(New DataGridViewImageColumn)
            ' Each image column takes Lbl_gm0014's width less one, the same rule the text columns
            ' follow further down with their panels.
            Grid.Columns(i).Width = Lbl_gm0014.Width - 1
            Grid.Img_Val_False(i) = ImageList1.Images(0)   '画像（OFF）
            Grid.Img_Val_True(i) = ImageList1.Images(1)    '画像（ON）
            ' A disabled cell shows Images(0), which is also the OFF picture.
            Grid.Img_Enb_False(i) = ImageList1.Images(0)   '画像（ON 無効時）
        Next i
        Grid.Columns(0).Width = Panel76.Width - 1     '列幅は見出しに合わせる（フォントによる縮尺に従う）
        Grid.Columns(1).Width = Panel75.Width - 1
        Grid.Columns(2).Width = Panel112.Width - 1
        Grid.RowHeadersVisible = False
        Grid.ColumnHeadersVisible = False
        Grid.RowTemplate.Height = 26
        ' The row count is fixed at four. Set_Grid_Joken_Data and Get_Grid_Joken_Data loop over
        ' exactly rows 0-3.
        Grid.RowCount = 4

    End Sub

    ''' <summary>
    ''' Writes NORNELOR.khn into the grid. Levels are shown with three decimals, so 1.5 becomes
    ''' "1.500" and 0 becomes "0.000". A b_case of 0 shows OFF, and any other value, such as 1, 2 or
    ''' -1, shows ON.
    ''' </summary>
    Private Sub Set_Grid_Joken_Data(ByVal Grid As AEC_GRID)
        For Rno As Integer = 0 To 3
            Grid.Rows(Rno).Cells(0).Value = NORNELOR.khn.k_name(Rno)
            Grid.Rows(Rno).Cells(1).Value = Format(NORNELOR.khn.k_choi(Rno), "#0.000")
            Grid.Rows(Rno).Cells(2).Value = Format(NORNELOR.khn.n_choi(Rno), "#0.000")
            For Cno As Integer = 0 To 5
                Select Case NORNELOR.khn.b_case(Rno, Cno)
                    Case 0
                        Grid.ImgValue(Rno, Cno + 3) = False
                    Case Else
                        Grid.ImgValue(Rno, Cno + 3) = True
                End Select
            Next
        Next
        ' Called once, after every cell in all four rows has been filled.
        Grid.Set_GridofCellEditData()
    End Sub

    ''' <summary>
    ''' The reverse of Set_Grid_Joken_Data. EndEdit comes first so that text still being typed in a
    ''' cell is committed and read, instead of the cell's previous value.
    ''' </summary>
    Private Sub Get_Grid_Joken_Data(ByVal Grid As AEC_GRID)
        Dim In_Khn_Data As Boolean = True
        Grid.EndEdit()
        For Rno As Integer = 0 To 3
            ' Trim and Val are applied to the raw cell values, so an empty level cell stores 0.
            NORNELOR.khn.k_name(Rno) = Trim(Grid.Rows(Rno).Cells(0).Value)
            NORNELOR.khn.k_choi(Rno) = Val(Grid.Rows(Rno).Cells(1).Value)
            NORNELOR.khn.n_choi(Rno) = Val(Grid.Rows(Rno).Cells(2).Value)
            For Cno As Integer = 0 To 5
                ' ON and OFF are stored as 1 and 0. A b_case of 2 loaded by Set_Grid_Joken_Data
                ' therefore comes back as 1 after a round trip.
                Select Case Grid.ImgValue(Rno, Cno + 3)
                    Case False
                        NORNELOR.khn.b_case(Rno, Cno) = 0
                    ' Case In_Khn_Data is Case True, the counterpart of Case False above.
                    Case In_Khn_Data
                        NORNELOR.khn.b_case(Rno, Cno) = 1
                End Select
                Grid.AEC_Set_Image(Rno, Cno + 3)
            Next
        Next

    End Sub
    ''' <summary>
    ''' sw decides which of the last two image columns show. With 0, column 7 shows and column 8 is
    ''' hidden. With 1, both show. Any other value hides both. Visibility is set on GridofJoken,
    ''' while the width is measured and set on Grid.
    ''' </summary>
    Private Sub Set_Grid_Joken_Visible(ByVal Grid As AEC_GRID, ByVal sw As Integer)
        ' The width starts at 1 and sums the three text columns plus every visible image column.
        ' For example, text widths 100, 80 and 80 with six 30-wide image columns, one of them
        ' hidden, give 1+260+150 = 411.
        Dim gwd As Single = 1.0

        If sw = 0 Then
            '中間節点なし
            GridofJoken.Columns(7).Visible = True
            GridofJoken.Columns(8).Visible = False
        ElseIf sw = 1 Then
            '中間節点あり
            GridofJoken.Columns(7).Visible = True
            GridofJoken.Columns(8).Visible = True
        Else
            'なし
            GridofJoken.Columns(7).Visible = False
            GridofJoken.Columns(8).Visible = False
        End If

        For idx As Integer = 0 To 2
            gwd = gwd + Grid.Columns(idx).Width
        Next

        ' Columns 3-6 are not changed here, so whatever Visible state they already have is
        ' counted.
        For idx As Integer = 3 To Grid.Columns.Count - 1
            If Grid.Columns(idx).Visible Then
                gwd = gwd + Grid.Columns(idx).Width
            End If
        Next
        Grid.Width = CInt(gwd)
    End Sub
    ''' <summary>
    ''' Shared handler for the six Opt_gm000x buttons. Only buttons whose name has 00 in characters
    ''' 7-8 do anything.
    ''' </summary>
    Private Sub Opt_gm0000_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0000.CheckedChanged, Opt_gm0001.CheckedChanged, Opt_gm0002.CheckedChanged, Opt_gm0003.CheckedChanged, Opt_gm0004.CheckedChanged, Opt_gm0005.CheckedChanged
        Dim idxKjn As Integer
        Dim idxNo As Integer
        Dim strC As String() = New String(3) {}
        Dim SPY As Integer
        Dim flg As Integer
        Dim Send As RadioButton

        Send = CType(sender, RadioButton)

        ' Characters 7-8 and 9-10 of the name give the two numbers; for example, Opt_gm0004 gives
        ' idxKjn 0 and idxNo 4.
        idxKjn = Val(Mid(Send.Name, 7, 2))
        idxNo = Val(Mid(Send.Name, 9, 2))

        If idxKjn = 0 Then
            Select Case idxNo
                Case 0, 1, 4, 5
                    SPY = 0
                    ' flg is 0 only when Opt_gm0000 and Opt_gm0004 are both checked; every other
                    ' combination gives 1.
                    If Opt_gm0000.Checked Then
                        If Opt_gm0004.Checked Then
                            flg = 0
                        Else
                            flg = 1
                        End If
                    Else
                        flg = 1
                    End If

                    ' Group Gpb_gm0014 is usable only while Opt_gm0000 is checked.
                    Gpb_gm0014.Enabled = Opt_gm0000.Checked

                    ' CheckedChanged fires both for the button turning off and for the one turning
                    ' on, so this can run twice per click. Each add and remove below is guarded by
                    ' a search of TabPages by name, so a repeat run leaves the tab set unchanged.
                    If flg = 0 Then
                        '追加ﾀﾌﾞ解＆セット
                        SPY = 0
                        For idxg As Integer = 0 To Tab_gm(0).TabPages.Count - 1
                            If Tab_gm(0).TabPages(idxg).Name = "Tab_P001" Then
                                SPY = 1
                                Exit For
                            End If
                        Next
                        If SPY = 0 Then
                            ' TabPages.Add appends the page, so a restored page appears at the end
                            ' of the tab strip rather than in its earlier position.
                            Tab_gm(0).TabPages.Add(Tab_P001)
                        End If
                        SPY = 0
                        For idxg As Integer = 0 To Tab_gm(0).TabPages.Count - 1
                            If Tab_gm(0).TabPages(idxg).Name = "Tab_P002" Then
                                SPY = 1
                                Exit For
                            End If
                        Next
                        If SPY = 0 Then
                            Tab_gm(0).TabPages.Add(Tab_P002)
                        End If
                        SPY = 0
                        '追加ﾀﾌﾞ解を削除
                        For idxg As Integer = 0 To Tab_gm(0).TabPages.Count - 1
                            If Tab_gm(0).TabPages(idxg).Name = "Tab_P003" Then
                                SPY = 1
                                Exit For
                            End If
                        Next
                        If SPY <> 0 Then
                            Tab_gm(0).TabPages.Remove(Tab_P003)
                        End If
                    Else
                        '追加ﾀﾌﾞ削除解＆セット
                        SPY = 0
                        For idxg As Integer = 0 To Tab_gm(0).TabPages.Count - 1
                            If Tab_gm(0).TabPages(idxg).Name = "Tab_P001" Then
                                SPY = 1
                                Exit For
                            End If
                        Next
                        If SPY <> 0 Then
                            Tab_gm(0).TabPages.Remove(Tab_P001)
                        End If
                        SPY = 0
                        For idxg As Integer = 0 To Tab_gm(0).TabPages.Count - 1
                            If Tab_gm(0).TabPages(idxg).Name = "Tab_P002" Then
                                SPY = 1
                                Exit For
                            End If
                        Next
                        If SPY <> 0 Then
                            Tab_gm(0).TabPages.Remove(Tab_P002)
                        End If
                        SPY = 0
                        '追加ﾀﾌﾞ解＆セット
                        For idxg As Integer = 0 To Tab_gm(0).TabPages.Count - 1
                            If Tab_gm(0).TabPages(idxg).Name = "Tab_P003" Then
                                SPY = 1
                                Exit For
                            End If
                        Next
                        If SPY = 0 Then
                            Tab_gm(0).TabPages.Add(Tab_P003)
                        End If
                    End If
                    ' Four labels are prepared, but only strC(0) and strC(1) are written to
                    ' Lbl_gm0010 and Lbl_gm0011 here.
                    If flg = 0 Then
                        '計算書のﾗﾍﾞﾙ
                        strC(0) = "永続状態"
                        strC(1) = "L1地震動"
                        strC(2) = "永続状態"
                        strC(3) = "L1地震動"
                    Else
                        strC(0) = "常時"
                        strC(1) = "地震時"
                        strC(2) = "　常時　"
                        strC(3) = " 地震時 "
                    End If
                    Lbl_gm0010.Text = strC(0)
                    Lbl_gm0011.Text = strC(1)
                    ' This exit means options 0, 1, 4 and 5 never reach the block after the
                    ' Select.
                    Exit Sub

                ' Options 2 and 3 fall through to the block below; any other number leaves the
                ' handler.
                Case 2, 3

                Case Else
                    Exit Sub
            End Select

            '津波
            SPY = 0

            For idxg As Integer = 0 To Tab_gm(5).TabPages.Count - 1
                If Tab_gm(5).TabPages(idxg).Name = "Tab_P051" Then
                    SPY = 1
                    Exit For
                End If
            Next
            strC(0) = "津波作用時"
            strC(1) = "津波時"

            ' Selecting option 2 or 3 enables these tool buttons and shows both panels. The other
            ' path in this handler never turns them off again.
            Tool_Bt01.Enabled = True
            Tool_Bt05.Enabled = True
            Pnl_gm0011.Visible = True
            Pnl_gm0012.Visible = True

            ' Redraws the figure in mode 0, passing whether Opt_gm0002 is checked.
            Draw_Khn(Pic_bm, Pic_gm, Opt_gm0002.Checked, 0)
        End If

    End Sub
    Private Sub Gpb_gm00_Enter(sender As Object, e As EventArgs) Handles Gpb_gm0001.Enter, Gpb_gm0002.Enter, Gpb_gm0004.Enter, Gpb_gm0007.Enter, Gpb_gm0001.MouseEnter, Gpb_gm0002.MouseEnter, Gpb_gm0004.MouseEnter, Gpb_gm0007.MouseEnter
        ' Characters 9-10 of the group box name give its number, so Gpb_gm0007 gives 7. Both
        ' keyboard Enter and MouseEnter trigger the redraw.
        Dim Idx As Integer = CType(Val(Mid(CType(sender, GroupBox).Name, 9, 2)), Integer)

        ' Numbers 1-4 and 7-8 draw in mode 0, and 5 and 6 draw in mode 1. Any other number draws
        ' nothing.
        If Idx >= 1 AndAlso Idx <= 4 OrElse Idx >= 7 AndAlso Idx <= 8 Then
            'Idx=1,2,3,4,7,8
            Draw_Khn(Pic_bm, Pic_gm, Opt_gm0002.Checked, 0)
        ElseIf Idx = 5 Then
            Draw_Khn(Pic_bm, Pic_gm, Opt_gm0002.Checked, 1)
        ElseIf Idx = 6 Then
            Draw_Khn(Pic_bm, Pic_gm, Opt_gm0002.Checked, 1)
        End If
    End Sub
    ''' <summary>
    ''' The check-list data is gathered before ShowDialog, which blocks until the dialog is closed.
    ''' </summary>
    Private Sub MenuItem_APD00_Click(sender As Object, e As EventArgs) Handles MenuItem_APD00.Click
        'フォーム開く処理
        Call BRARENIX.FrmM_YitSgn.Get_List_Yaita_Data(BRARENIX.FrmM_YitSgn.ChkLst_gm01)
        BRARENIX.frmAPDKouYaita.ShowDialog()

    End Sub
    Private Sub MenuItem_APD01_Click(sender As Object, e As EventArgs) Handles MenuItem_APD01.Click
        'フォーム開く処理
        Call BRARENIX.FrmM_TziSgn.Get_List_Hroks_Data(BRARENIX.FrmM_TziSgn.ChkLst_gm02H)
        ' Same order as the item above: fill from the other form's list, then show the dialog
        ' modally.
        BRARENIX.frmAPDHaraOks.ShowDialog()
    End Sub
    Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The splash form is disposed once the main form is first shown, not while it is still
        ' loading.
        frmSplash.Dispose()
    End Sub
    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) Handles _
        Txt_gm0000.Click, Txt_gm0001.Click, Txt_gm0002.Click, Txt_gm0003.Click, _
        Txt_gm0004.Click, Txt_gm0005.Click, Txt_gm0006.Click, Txt_gm0007.Click, Txt_gm0008.Click, Txt_gm0009.Click, _
        Txt_BKS000.Click, Txt_BKS001.Click, Txt_BKS002.Click, Txt_BKS003.Click, Txt_BKS004.Click, Txt_BKS005.Click, _
        Txt_BKS006.Click, Txt_BKS007.Click, Txt_BKS008.Click, Txt_BKS009.Click, Txt_BKS010.Click, Txt_BKS011.Click, _
        Txt_BKS012.Click, Txt_BKS013.Click, Txt_BKS014.Click, Txt_BKS015.Click, Txt_BKS016.Click, Txt_BKS017.Click, _
        Txt_BKS018.Click, Txt_BKS019.Click, Txt_BKS020.Click, Txt_BKS021.Click, Txt_BKS022.Click, Txt_BKS023.Click, _
        Txt_BKS024.Click, Txt_BKS025.Click, Txt_BKS026.Click, Txt_BKS027.Click, Txt_BKS028.Click, Txt_BKS029.Click, _
        Txt_BKS030.Click, Txt_BKS031.Click, Txt_BKS032.Click, Txt_BKS033.Click, Txt_BKS034.Click, Txt_BKS035.Click, _
        Txt_BKS036.Click, Txt_BKS037.Click, Txt_BKS038.Click, Txt_BKS039.Click, _
        Txt_BKS040.Click, Txt_BKS041.Click, Txt_BKS042.Click, Txt_BKS043.Click, Txt_BKS044.Click, Txt_BKS045.Click, _
        Txt_BKS046.Click, Txt_BKS047.Click, Txt_BKS048.Click, Txt_BKS049.Click, Txt_BKS050.Click, Txt_BKS051.Click, _
        Txt_BKS052.Click, Txt_BKS053.Click, Txt_BKS054.Click, Txt_BKS055.Click, Txt_BKS056.Click, Txt_BKS057.Click, _
        Txt_BKS058.Click, Txt_BKS059.Click, Txt_BKS060.Click, Txt_BKS061.Click, Txt_BKS062.Click, Txt_BKS063.Click, _
        Txt_BKS064.Click, Txt_BKS065.Click, Txt_BKS066.Click, Txt_BKS067.Click, Txt_BKS068.Click, Txt_BKS069.Click, _
        Txt_BKS070.Click, Txt_BKS071.Click, _
        Txt_BKS072.Click, Txt_BKS073.Click, Txt_BKS074.Click, Txt_BKS075.Click, Txt_BKS076.Click, Txt_BKS077.Click, _
        Txt_BKS078.Click, Txt_BKS079.Click, Txt_BKS080.Click, Txt_BKS081.Click, Txt_BKS082.Click, Txt_BKS083.Click, _
        Txt_SAF000.Click, Txt_SAF001.Click, Txt_SAF002.Click, Txt_SAF003.Click, Txt_SAF004.Click, Txt_SAF005.Click, _
        Txt_SAF006.Click, Txt_SAF007.Click, Txt_SAF008.Click, Txt_SAF009.Click, Txt_SAF010.Click, Txt_SAF011.Click
        ' Works with Txt_gm_Enter. Entering a box sets Txt_Enter_Flg to 0, so the first click
        ' afterwards selects all the text again, where the click would otherwise have placed the
        ' caret. The flag is then set to 1, so later clicks place the caret normally.
        Dim Fld As TextBox

        Fld = CType(sender, TextBox)
        If Txt_Enter_Flg = 0 Then
            Fld.SelectAll()
            Txt_Enter_Flg = 1
        End If


    End Sub
    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles _
        Txt_gm0000.Enter, Txt_gm0001.Enter, Txt_gm0002.Enter, Txt_gm0003.Enter, _
        Txt_gm0004.Enter, Txt_gm0005.Enter, Txt_gm0006.Enter, Txt_gm0007.Enter, Txt_gm0008.Enter, Txt_gm0009.Enter, _
        Txt_BKS000.Enter, Txt_BKS001.Enter, Txt_BKS002.Enter, Txt_BKS003.Enter, Txt_BKS004.Enter, Txt_BKS005.Enter, _
        Txt_BKS006.Enter, Txt_BKS007.Enter, Txt_BKS008.Enter, Txt_BKS009.Enter, Txt_BKS010.Enter, Txt_BKS011.Enter, _
        Txt_BKS012.Enter, Txt_BKS013.Enter, Txt_BKS014.Enter, Txt_BKS015.Enter, Txt_BKS016.Enter, Txt_BKS017.Enter, _
        Txt_BKS018.Enter, Txt_BKS019.Enter, Txt_BKS020.Enter, Txt_BKS021.Enter, Txt_BKS022.Enter, Txt_BKS023.Enter, _
        Txt_BKS024.Enter, Txt_BKS025.Enter, Txt_BKS026.Enter, Txt_BKS027.Enter, Txt_BKS028.Enter, Txt_BKS029.Enter, _
        Txt_BKS030.Enter, Txt_BKS031.Enter, Txt_BKS032.Enter, Txt_BKS033.Enter, Txt_BKS034.Enter, Txt_BKS035.Enter, _
        Txt_BKS036.Enter, Txt_BKS037.Enter, Txt_BKS038.Enter, Txt_BKS039.Enter, _
        Txt_BKS040.Enter, Txt_BKS041.Enter, Txt_BKS042.Enter, Txt_BKS043.Enter, Txt_BKS044.Enter, Txt_BKS045.Enter, _
        Txt_BKS046.Enter, Txt_BKS047.Enter, Txt_BKS048.Enter, Txt_BKS049.Enter, Txt_BKS050.Enter, Txt_BKS051.Enter, _
        Txt_BKS052.Enter, Txt_BKS053.Enter, Txt_BKS054.Enter, Txt_BKS055.Enter, Txt_BKS056.Enter, Txt_BKS057.Enter, _
        Txt_BKS058.Enter, Txt_BKS059.Enter, Txt_BKS060.Enter, Txt_BKS061.Enter, Txt_BKS062.Enter, Txt_BKS063.Enter, _
        Txt_BKS064.Enter, Txt_BKS065.Enter, Txt_BKS066.Enter, Txt_BKS067.Enter, Txt_BKS068.Enter, Txt_BKS069.Enter, _
        Txt_BKS070.Enter, Txt_BKS071.Enter, _
        Txt_BKS072.Enter, Txt_BKS073.Enter, Txt_BKS074.Enter, Txt_BKS075.Enter, Txt_BKS076.Enter, Txt_BKS077.Enter, _
        Txt_BKS078.Enter, Txt_BKS079.Enter, Txt_BKS080.Enter, Txt_BKS081.Enter, Txt_BKS082.Enter, Txt_BKS083.Enter, _
        Txt_SAF000.Enter, Txt_SAF001.Enter, Txt_SAF002.Enter, Txt_SAF003.Enter, Txt_SAF004.Enter, Txt_SAF005.Enter, _
        Txt_SAF006.Enter, Txt_SAF007.Enter, Txt_SAF008.Enter, Txt_SAF009.Enter, Txt_SAF010.Enter, Txt_SAF011.Enter

        Dim Fld As TextBox
        Dim Idx As Integer
        Dim Mdx As Integer
        Fld = CType(sender, TextBox)
        ' Examples: Txt_gm0005 gives Idx 0 and Mdx 5. Txt_BKS012 reads "S0" in characters 7-8,
        ' which Val turns into 0, and Mdx 12. Txt_SAF003 gives Idx 0 and Mdx 3, the same pair as
        ' Txt_gm0003, so Disp_Msg can tell them apart only through Set_Type_Number(sender).
        Mdx = CType(Val(Mid(Fld.Name, 9, 2)), Integer)
        Idx = CType(Val(Mid(Fld.Name, 7, 2)), Integer)
        ToolStripStatusLabel1.Text = Disp_Msg(Idx, Set_Type_Number(sender), Mdx)
        Fld.SelectAll()
        ' Resetting the flag lets the Click handler select all once more on the first click after
        ' focus arrives.
        Txt_Enter_Flg = 0

    End Sub
    ''' <summary>
    ''' Shows the same status message on hover, but does not select text or touch Txt_Enter_Flg.
    ''' </summary>
    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) Handles _
        Txt_gm0000.MouseEnter, Txt_gm0001.MouseEnter, Txt_gm0002.MouseEnter, Txt_gm0003.MouseEnter, _
        Txt_gm0004.MouseEnter, Txt_gm0005.MouseEnter, Txt_gm0006.MouseEnter, Txt_gm0007.MouseEnter, Txt_gm0008.MouseEnter, Txt_gm0009.MouseEnter, _
        Txt_BKS000.MouseEnter, Txt_BKS001.MouseEnter, Txt_BKS002.MouseEnter, Txt_BKS003.MouseEnter, Txt_BKS004.MouseEnter, Txt_BKS005.MouseEnter, _
        Txt_BKS006.MouseEnter, Txt_BKS007.MouseEnter, Txt_BKS008.MouseEnter, Txt_BKS009.MouseEnter, Txt_BKS010.MouseEnter, Txt_BKS011.MouseEnter, _
        Txt_BKS012.MouseEnter, Txt_BKS013.MouseEnter, Txt_BKS014.MouseEnter, Txt_BKS015.MouseEnter, Txt_BKS016.MouseEnter, Txt_BKS017.MouseEnter, _
        Txt_BKS018.MouseEnter, Txt_BKS019.MouseEnter, Txt_BKS020.MouseEnter, Txt_BKS021.MouseEnter, Txt_BKS022.MouseEnter, Txt_BKS023.MouseEnter, _
        Txt_BKS024.MouseEnter, Txt_BKS025.MouseEnter, Txt_BKS026.MouseEnter, Txt_BKS027.MouseEnter, Txt_BKS028.MouseEnter, Txt_BKS029.MouseEnter, _
        Txt_BKS030.MouseEnter, Txt_BKS031.MouseEnter, Txt_BKS032.MouseEnter, Txt_BKS033.MouseEnter, Txt_BKS034.MouseEnter, Txt_BKS035.MouseEnter, _
        Txt_BKS036.MouseEnter, Txt_BKS037.MouseEnter, Txt_BKS038.MouseEnter, Txt_BKS039.MouseEnter, _
        Txt_BKS040.MouseEnter, Txt_BKS041.MouseEnter, Txt_BKS042.MouseEnter, Txt_BKS043.MouseEnter, Txt_BKS044.MouseEnter, Txt_BKS045.MouseEnter, _
        Txt_BKS046.MouseEnter, Txt_BKS047.MouseEnter, Txt_BKS048.MouseEnter, Txt_BKS049.MouseEnter, Txt_BKS050.MouseEnter, Txt_BKS051.MouseEnter, _
        Txt_BKS052.MouseEnter, Txt_BKS053.MouseEnter, Txt_BKS054.MouseEnter, Txt_BKS055.MouseEnter, Txt_BKS056.MouseEnter, Txt_BKS057.MouseEnter, _
        Txt_BKS058.MouseEnter, Txt_BKS059.MouseEnter, Txt_BKS060.MouseEnter, Txt_BKS061.MouseEnter, Txt_BKS062.MouseEnter, Txt_BKS063.MouseEnter, _
        Txt_BKS064.MouseEnter, Txt_BKS065.MouseEnter, Txt_BKS066.MouseEnter, Txt_BKS067.MouseEnter, Txt_BKS068.MouseEnter, Txt_BKS069.MouseEnter, _
        Txt_BKS070.MouseEnter, Txt_BKS071.MouseEnter, _
        Txt_BKS072.MouseEnter, Txt_BKS073.MouseEnter, Txt_BKS074.MouseEnter, Txt_BKS075.MouseEnter, Txt_BKS076.MouseEnter, Txt_BKS077.MouseEnter, _
        Txt_BKS078.MouseEnter, Txt_BKS079.MouseEnter, Txt_BKS080.MouseEnter, Txt_BKS081.MouseEnter, Txt_BKS082.MouseEnter, Txt_BKS083.MouseEnter, _
        Txt_SAF000.MouseEnter, Txt_SAF001.MouseEnter, Txt_SAF002.MouseEnter, Txt_SAF003.MouseEnter, Txt_SAF004.MouseEnter, Txt_SAF005.MouseEnter, _
        Txt_SAF006.MouseEnter, Txt_SAF007.MouseEnter, Txt_SAF008.MouseEnter, Txt_SAF009.MouseEnter, Txt_SAF010.MouseEnter, Txt_SAF011.MouseEnter

        Dim Fld As TextBox
        Dim idx As Integer
        Dim Mdx As Integer
        Fld = CType(sender, TextBox)
        Mdx = CType(Val(Mid(Fld.Name, 9, 2)), Integer)
        idx = CType(Val(Mid(Fld.Name, 7, 2)), Integer)
        ToolStripStatusLabel1.Text = Disp_Msg(idx, Set_Type_Number(sender), Mdx)

    End Sub
    Private Sub Opt_gm_Enter(sender As Object, e As EventArgs) Handles _
        Opt_gm0006.Enter, Opt_gm0007.Enter, Opt_gm0806.Enter, Opt_gm0807.Enter, Opt_SAF000.Enter, Opt_SAF001.Enter

        Dim idx As Integer
        Dim Mdx As Integer

        ' sender is typed Object, so .Name is resolved at run time. Opt_gm0806 gives idx 8 and Mdx
        ' 6; Opt_SAF000 reads "F0", which gives idx 0.
        Mdx = CType(Val(Mid(sender.Name, 9, 2)), Integer)
        idx = CType(Val(Mid(sender.Name, 7, 2)), Integer)
        ' When characters 7-8 read 50 or more, idx comes from character 7 alone, and Mdx from
        ' characters 8-10 plus 100. For example, a name ending "5012" gives idx 5 and Mdx 112.
        If idx >= 50 Then
            idx = CType(Val(Mid(sender.Name, 7, 1)), Integer)
            Mdx = CType(Val(Mid(sender.Name, 8, 3)), Integer)
            Mdx = Mdx + 100
        End If


        ToolStripStatusLabel1.Text = Disp_Msg(idx, Set_Type_Number(sender), Mdx)

    End Sub
    ''' <summary>
    ''' Uses the same name-to-message scheme as the text boxes, for a ComboBox sender.
    ''' </summary>
    Private Sub Cmb_gm_Enter(sender As Object, e As EventArgs)
        Dim Fld As ComboBox
        Dim Idx As Integer
        Dim Mdx As Integer

        Fld = CType(sender, ComboBox)
        Mdx = CType(Val(Mid(Fld.Name, 9, 2)), Integer)
        Idx = CType(Val(Mid(Fld.Name, 7, 2)), Integer)
        ToolStripStatusLabel1.Text = Disp_Msg(Idx, Set_Type_Number(sender), Mdx)

    End Sub
    ''' <summary>
    ''' Uses the same scheme for a CheckBox sender.
    ''' </summary>
    Private Sub Chk_gm_Enter(sender As Object, e As EventArgs)
        Dim Fld As CheckBox
        Dim Idx As Integer
        Dim Mdx As Integer

        Fld = CType(sender, CheckBox)
        Mdx = CType(Val(Mid(Fld.Name, 9, 2)), Integer)
        Idx = CType(Val(Mid(Fld.Name, 7, 2)), Integer)
        ToolStripStatusLabel1.Text = Disp_Msg(Idx, Set_Type_Number(sender), Mdx)

    End Sub
    ''' <summary>
    ''' Returns at once, so entering a group box through this handler changes nothing.
    ''' </summary>
    Private Sub Gpb_gm_Enter(sender As Object, e As EventArgs)
        Exit Sub

    End Sub
    ''' <summary>
    ''' Uses the same scheme for a Button sender.
    ''' </summary>
    Private Sub Btn_gm_Enter(sender As Object, e As EventArgs)
        Dim Fld As Button
        Dim Idx As Integer
        Dim Mdx As Integer

        Fld = CType(sender, Button)
        Mdx = CType(Val(Mid(Fld.Name, 9, 2)), Integer)
        Idx = CType(Val(Mid(Fld.Name, 7, 2)), Integer)
        ToolStripStatusLabel1.Text = Disp_Msg(Idx, Set_Type_Number(sender), Mdx)

    End Sub
    ''' <summary>
    ''' Fires when focus leaves a box. It trims the job-name text if needed and reformats the number
    ''' according to the code parsed from the box name.
    ''' </summary>
    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles _
        Txt_gm0000.Leave, Txt_gm0005.Leave, Txt_gm0004.Leave, Txt_gm0003.Leave, Txt_gm0001.Leave, Txt_gm0006.Leave, _
        Txt_SAF002.Leave, Txt_SAF001.Leave, Txt_SAF000.Leave, Txt_gm0002.Leave, Txt_SAF005.Leave, Txt_SAF003.Leave, _
        Txt_gm0009.Leave, Txt_SAF004.Leave, _
        Txt_SAF009.Leave, Txt_SAF010.Leave, Txt_SAF011.Leave, Txt_SAF006.Leave, _
        Txt_SAF007.Leave, Txt_SAF008.Leave, Txt_gm0008.Leave, Txt_gm0007.Leave, Txt_BKS059.Leave, Txt_BKS062.Leave, _
        Txt_BKS065.Leave, _
        Txt_BKS058.Leave, Txt_BKS057.Leave, Txt_BKS060.Leave, Txt_BKS061.Leave, Txt_BKS063.Leave, Txt_BKS064.Leave, _
        Txt_BKS050.Leave, Txt_BKS053.Leave, Txt_BKS056.Leave, Txt_BKS049.Leave, Txt_BKS048.Leave, Txt_BKS051.Leave, _
        Txt_BKS052.Leave, Txt_BKS054.Leave, Txt_BKS055.Leave, Txt_BKS041.Leave, Txt_BKS044.Leave, Txt_BKS047.Leave, _
        Txt_BKS040.Leave, Txt_BKS039.Leave, Txt_BKS042.Leave, Txt_BKS043.Leave, Txt_BKS045.Leave, Txt_BKS046.Leave, _
        Txt_BKS032.Leave, Txt_BKS035.Leave, Txt_BKS038.Leave, Txt_BKS031.Leave, Txt_BKS030.Leave, Txt_BKS033.Leave, _
        Txt_BKS034.Leave, Txt_BKS036.Leave, Txt_BKS037.Leave, Txt_BKS023.Leave, Txt_BKS026.Leave, Txt_BKS029.Leave, _
        Txt_BKS022.Leave, Txt_BKS021.Leave, Txt_BKS024.Leave, Txt_BKS025.Leave, Txt_BKS027.Leave, Txt_BKS028.Leave, _
        Txt_BKS020.Leave, Txt_BKS018.Leave, Txt_BKS019.Leave, Txt_BKS014.Leave, Txt_BKS017.Leave, Txt_BKS012.Leave, _
        Txt_BKS013.Leave, Txt_BKS015.Leave, Txt_BKS016.Leave, Txt_BKS011.Leave, Txt_BKS002.Leave, Txt_BKS005.Leave, _
        Txt_BKS008.Leave, Txt_BKS010.Leave, Txt_BKS001.Leave, Txt_BKS009.Leave, Txt_BKS000.Leave, Txt_BKS003.Leave, _
        Txt_BKS004.Leave, Txt_BKS006.Leave, Txt_BKS007.Leave, Txt_BKS068.Leave, Txt_BKS071.Leave, Txt_BKS074.Leave, _
        Txt_BKS067.Leave, Txt_BKS066.Leave, Txt_BKS069.Leave, Txt_BKS070.Leave, Txt_BKS072.Leave, Txt_BKS073.Leave, _
        Txt_BKS077.Leave, Txt_BKS080.Leave, Txt_BKS083.Leave, Txt_BKS076.Leave, Txt_BKS075.Leave, Txt_BKS078.Leave, _
        Txt_BKS079.Leave, Txt_BKS081.Leave, Txt_BKS082.Leave


        Dim Fld As TextBox
        Dim Idx As Integer
        Dim Mdx As Integer

        Fld = CType(sender, TextBox)
        Mdx = CType(Val(Mid(Fld.Name, 9, 2)), Integer)

        ' BKS boxes are moved into the 200+ range so Leave_Txt_gm00 gives them two decimals; for
        ' example, Txt_BKS012 becomes 212.
        If Fld.Name.IndexOf("BKS") >= 0 Then
            '拡幅No
            Idx = 0
            Mdx = Mdx + 200
        End If
        ' Idx is only ever set to 0 in this method, so every box handled here reaches the
        ' formatting step.
        If Idx = 0 Then

            ' Mdx 0 is the box read into NORNELOR.khn.gname. Its text is cut to 60 as counted by
            ' StrTool.Char_Length, and Leave_Txt_gm00 leaves it unformatted.
            If Mdx = 0 Then
                ' Txt_SAF000 also parses to Mdx 0, so it gets the same 60 limit as the job-name
                ' box and is likewise left unformatted.
                Dim Strk As String = ""
                Strk = Fld.Text
                If Strk = "" Then
                Else
                    ' Empty text skips the length check. Otherwise, text longer than 60, as
                    ' StrTool.Char_Length counts it, is cut with StrTool.LeftB and written back to
                    ' the box.
                    If StrTool.Char_Length(Strk) > 60 Then
                        Strk = StrTool.LeftB(Strk, 60)
                        Fld.Text = Strk


                    End If
                End If
            End If

            Leave_Txt_gm00(Mdx, Fld)

        End If
    End Sub
    ''' <summary>
    ''' Rewrites the box's number in a fixed format chosen by Index. Non-numeric text becomes 0
    ''' through Val, so "abc" ends up as "0.000".
    ''' </summary>
    Private Sub Leave_Txt_gm00(ByVal Index As Integer, ByVal Txt As System.Windows.Forms.TextBox)



        Select Case Index
            ' Index 0 keeps the text exactly as entered.
            Case 0
            Case 16, 17
                ' One decimal: 3.14 becomes "3.1".
                Txt.Text = Format(Val(Txt.Text), "#0.0")
            Case 20, 21
                ' Two decimals with the format "0.00": 5 becomes "5.00".
                Txt.Text = Format(Val(Txt.Text), "0.00")
            Case Else
                ' BKS boxes (200 and above) get two decimals, so 2.5 becomes "2.50". Everything
                ' else gets three, so "12" becomes "12.000".
                If Index >= 200 Then
                    Txt.Text = Format(Val(Txt.Text), "#0.00")
                Else
                    Txt.Text = Format(Val(Txt.Text), "#0.000")
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Handles both the New menu item and toolbar button 1.
    ''' </summary>
    Private Sub MenuItem_New_Click(sender As Object, e As EventArgs) Handles MenuItem_New.Click, ToolStripButton1.Click
        Dim ErrSw As Integer

        ' ChkNornelorData runs before the new-file step, as it does before every open and save
        ' here.
        Call ChkNornelorData()

        ErrSw = File_Open_New()
        ' A result of 2 returns before any flag, title or list is changed, so the current state
        ' stays as it was.
        If ErrSw = 2 Then
            Exit Sub
        End If
        FILE_NEW_FLG = 1

        ' Both FState flags, Dirty_state and every ToolBL entry are cleared, so the new file
        ' starts unmodified and not yet calculated.
        FState.Dirty = 0
        FState.CAL = 0
        Dirty_state = 0
        For idx As Integer = 0 To ToolBL.Length - 1
            ToolBL(idx) = False
        Next
        File_Moshiki_Flg = False


        Me.Text = nornelor_newName
        ' Setting Checked to True on a button that is already checked changes nothing, so in that
        ' case Set_Tool_Bt_Click(0) is called directly instead.
        If ToolBt(0).Checked Then
            Call Set_Tool_Bt_Click(0)
        Else
            ToolBt(0).Checked = True
        End If

        ' Both check lists on the other forms are emptied for the new file.
        FrmM_YitSgn.ChkLst_gm01.Items.Clear()       '安定条件（配筋（横）No.0）
        FrmM_TziSgn.ChkLst_gm02H.Items.Clear()     '応力検討（配筋（横）No.1）

    End Sub
    Private Sub MenuItem_Open_Click(sender As Object, e As EventArgs) Handles MenuItem_Open.Click, ToolStripButton2.Click
        Dim ErrSw As Integer

        ' NORNELOR_PATH becomes the current drive and directory before File_Open is called.
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        FILE_NEW_FLG = 0
        For idx As Integer = 0 To ToolBL.Length - 1
            ToolBL(idx) = False
        Next

        File_Moshiki_Flg = False
        Call ChkNornelorData()

        ' Mode 0 with an empty name, where the recent-file handler passes mode 1 and a stored
        ' path. The result code goes straight to Set_FileOpen_Form.
        ErrSw = File_Open(0, "")
        Call Set_FileOpen_Form(ErrSw)

    End Sub

    ''' <summary>
    ''' Finishes an open. Only sw = 0 resets SelPtnB to -1 and reselects tool button 0, using the
    ''' same already-checked rule as the New handler. Both check lists are cleared for any sw.
    ''' </summary>
    Public Sub Set_FileOpen_Form(sw As Integer)

        If sw = 0 Then
            '改ページプレビュー
            SelPtnB = -1

            '改ページプレビュー画面
            If ToolBt(0).Checked Then
                Call Set_Tool_Bt_Click(0)
            Else
                ToolBt(0).Checked = True
            End If
        End If
        FrmM_YitSgn.ChkLst_gm01.Items.Clear()       '安定条件（配筋（横）No.0）
        FrmM_TziSgn.ChkLst_gm02H.Items.Clear()     '応力検討（配筋（横）No.1）


    End Sub
    Private Sub MenuItem_Save_Click(sender As Object, e As EventArgs) Handles MenuItem_Save.Click, ToolStripButton3.Click

        ' ChkNornelorData runs first, so File_Save always follows that check.
        Call ChkNornelorData()

        Call File_Save()

    End Sub
    Private Sub MenuItem_SaveAs_Click(sender As Object, e As EventArgs) Handles MenuItem_SaveAs.Click
        '別名で保存
        Call ChkNornelorData()
        ' Same order as Save: check first, then save under a new name.
        Call File_SaveAs()
    End Sub
    Private Sub MenuItem_Print_Click(sender As Object, e As EventArgs) Handles MenuItem_Print.Click, ToolStripButton5.Click
        ' Chk_Protect_Attest runs first. The viewer is started only if SP_MODE is 0 or above
        ' afterwards.
        Call Chk_Protect_Attest()

        If Not SP_MODE < 0 Then
            ' Starts the external viewer with its two switches. The handler waits in the loop
            ' below for that process to end.
            Dim prc As Process = Process.Start("VIEWAEC2007.EXE", "/NotEdit /PDTOPEN")
            Do
                If prc.HasExited Then
                    prc.Dispose()
                    Exit Do
                End If
                ' Checks HasExited every 10 ms. The loop runs on the UI thread, so this handler
                ' does not return, and the main window does not process its messages, until the
                ' viewer has exited.
                System.Threading.Thread.Sleep(10) '硬直回避
            Loop

        End If
    End Sub
    Private Sub MenuItem_RecentFile_Click(sender As Object, e As EventArgs) Handles MenuItem_RecentFile00.Click, MenuItem_RecentFile01.Click, MenuItem_RecentFile02.Click, MenuItem_RecentFile03.Click, MenuItem_RecentFile04.Click
        Dim Idx As Integer

        ' Parses from character 20 of the item name; MenuItem_RecentFile03 gives "03", which is 3.
        ' That number indexes both RecentFile and the RecentFile3 setting.
        Idx = CType(Val(Mid(sender.name, 20)), Integer)
        Call ChkNornelorData()
        ChDrive(NORNELOR_PATH)
        ChDir(NORNELOR_PATH)

        For tdx As Integer = 0 To ToolBL.Length - 1
            ToolBL(tdx) = False
        Next
        File_Moshiki_Flg = False

        ' A missing file shows an error and then takes the path out of the stored list; nothing is
        ' opened.
        If File.Exists(RecentFile(Idx).Text) = False Then
            AS_MSG(RecentFile(Idx).Text + "を開けません。移動または削除されている可能性があります", MsgBoxStyle.Critical, "読み込みエラー", Nothing)

            ' Deletes the stale key, then moves each later non-empty entry down one slot. For Idx
            ' 1 with entries 2-4 present, 2, 3 and 4 move to 1, 2 and 3. An empty later entry is
            ' skipped and not moved.
            DeleteSetting("W2Y_BX", "Recent Files", "RecentFile" + Idx.ToString)
            For tdx As Integer = Idx + 1 To 4
                Dim Fn2 As String = GetSetting("W2Y_BX", "Recent Files", "RecentFile" + tdx.ToString, "")
                If Not Fn2 = "" Then
                    SaveSetting("W2Y_BX", "Recent Files", "RecentFile" + (tdx - 1).ToString, Fn2)
                    DeleteSetting("W2Y_BX", "Recent Files", "RecentFile" + tdx.ToString)
                End If

            Next

            ' GetRecentFile rebuilds the menu from the updated settings before the handler exits.
            GetRecentFile()
            Exit Sub
        End If


        Dim ErrSw As Integer = File_Open(1, RecentFile(Idx).Text)

        ' Here FILE_NEW_FLG is cleared after the file is opened, whereas the Open handler clears
        ' it before.
        FILE_NEW_FLG = 0
        Call Set_FileOpen_Form(ErrSw)

    End Sub
    Private Sub MenuItem_End_Click(sender As Object, e As EventArgs) Handles MenuItem_End.Click

        ' Closing goes through the form's normal close sequence instead of ending the process
        ' directly.
        Me.Close()

    End Sub



End Class
