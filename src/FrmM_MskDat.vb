''' <summary>
''' Shows a cross-section schematic in the picture box Pic_gm0700 and lets the user pick a section,
''' step through sections, and zoom by wheel or by dragging a rectangle. Set_Control_Msk must run
''' first, because it creates the bitmap and the Pic_bm Graphics that every Draw_Dan call draws
''' into. After that, Set_TabData_Msk resets the switches and draws the full figure. Every repaint
''' runs Set_Mk_NORNELOR_Dsp for the combo's current section and then, while Raver_DispSW is True,
''' overlays a yellow band. The mouse handlers share Mouse_sw, Disp_mode, Raver_DispSW and the four
''' corner fields as one selection state machine, and the handlers that redraw are gated by the
''' external File_Moshiki_Flg.
''' </summary>
Public Class FrmM_MskDat
    ''' <summary>
    ''' Draws onto Pic_gm's Image bitmap, not the screen. It stays Nothing until Set_Control_Msk
    ''' runs.
    ''' </summary>
    Public Pic_bm As System.Drawing.Graphics    ''// BitMap
    Public Pic_gm As PictureBox                 ''// PictureBox
    ''' <summary>
    ''' Selection state: -1 idle, 0 armed and waiting for the first corner, 1 first corner fixed and
    ''' the band follows the mouse.
    ''' </summary>
    Public Mouse_sw As Integer                  ''// ﾏｳｽ範囲指定用ｽｲｯﾁ(ｿﾉ 1)
    ''' <summary>
    ''' Mouse_xa/Mouse_ya hold the first corner and Mouse_xb/Mouse_yb the moving or final corner,
    ''' all in picture-box client pixels.
    ''' </summary>
    Public Mouse_xa As Integer                  ''// ﾏｳｽ X位置 ｵﾌｾｯﾄ  (1)
    Public Mouse_ya As Integer                  ''// ﾏｳｽ Y位置 ｵﾌｾｯﾄ  (1)
    Public Mouse_xb As Integer                  ''// ﾏｳｽ X位置 ｵﾌｾｯﾄ  (2)
    Public Mouse_yb As Integer                  ''// ﾏｳｽ Y位置 ｵﾌｾｯﾄ  (2)
    Public Mouse_kx As Double                   ''// ﾏｳｽ X座標(1)
    Public Mouse_ky As Double                   ''// ﾏｳｽ Y座標(1)
    ''' <summary>
    ''' Set from the checked option button: -1 means none, 0 zooms in through Big_Disp, and any
    ''' other value zooms out through Small_Disp.
    ''' </summary>
    Public Disp_mode As Integer                 ''// 拡大-1, 縮小-0 指定用スイッチ
    ''' <summary>
    ''' While True, each Paint draws the selection rectangle over the figure.
    ''' </summary>
    Public Raver_DispSW As Boolean = False      ''// True= Raver表示中

    Private Sub FrmM_MskDat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub
#Region "  ********** 表示画面調整 **********  "
    Public Sub Set_Control_Msk()
        Pic_gm = Pic_gm0700                                      ' 検討模式図
        ' The bitmap takes the client size at the moment of this call and is not recreated later,
        ' so a later resize keeps the old bitmap size.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)
    End Sub
#End Region

#Region "  ********** ﾃﾞｰﾀ表示 **********  "

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''   機能      : 表 示 × 表 示 ボ タ ン  "模式図" (Tab_P007)
    '''   相当Fortran:  初期画面表示は無し
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Set_TabData_Msk()

        ' Both switches start disarmed, so no drag can begin until an option button sets
        ' Disp_mode.
        Disp_mode = -1                          ' 拡大縮小スイッチクリア
        Mouse_sw = -1                           ' マウス範囲スイッチクリア

        ' This flag gates the full-view, combo and display-data routines below; until it is True
        ' they do nothing.
        File_Moshiki_Flg = True                 ' ファイルを印刷中にｾｯﾄ

        '' 模式図を"全画面"+"詳細設定 JISなし"でセット
        Opt_gm0700.Checked = False              ' "詳細設定 JISｱﾘ"
        ' The CheckedChanged handler sets Disp_mode only on a check, so unchecking here leaves it
        ' at -1.
        Opt_gm0701.Checked = False              ' "全体模式図"
        Draw_Dan.Draw_Moshiki(Pic_bm, Pic_gm, 0, 0)         ' 模式図作画(全体)

        '' "検討模式図"
        Draw_Dan.Set_Dsp_Cmb(Cmb_gm0700)                    ' 断面ｺﾝﾎﾞDir_Sig=0
        ' Refresh runs Paint at once, and Paint adds the section data through Set_Mk_NORNELOR_Dsp.
        Pic_gm.Refresh()                        ' 強制的にPaintｲﾍﾞﾝﾄを発生

    End Sub
    ''' ----------------------------------------------------------------------------
    '''   機能      : 現在のデータをもとに画面表示を行う
    '''   相当Fortran: SBR_JSK_GR_GC07
    ''' ----------------------------------------------------------------------------
    Public Sub Set_Mk_NORNELOR_Dsp()
        If File_Moshiki_Flg Then
            Dim idan As Integer
            idan = Cmb_gm0700.SelectedIndex                 ' 断面ｲﾝﾃﾞｯｸｽ取得
            ' With no combo selection, SelectedIndex is -1, so 0,0 and -1 are passed. Otherwise
            ' the KC and KJ of kdw at the same index are used, which relies on the combo items
            ' lining up with kdw entries.
            If idan < 0 Then
                Draw_Dan.Mk_NORNELOR_Dsp(Pic_bm, Pic_gm, 0, 0, idan)      ' 画面表示データセット
            Else
                Draw_Dan.Mk_NORNELOR_Dsp(Pic_bm, Pic_gm, Draw_Dan.kdw(idan).KC, Draw_Dan.kdw(idan).KJ, idan)  ' 画面表示データセット
            End If
        End If
    End Sub
#End Region

#Region " ----------  ""模式図"" ｵﾍﾟｼｮﾝﾎﾞﾀﾝ (Frm_Msk.Frm_gm0700)  ----------  "

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''     機能        :  オプションボタン ｸﾘｯｸ時の表示模式図の指定
    ''' 　　相当Fortran  :     ---
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Opt_gm07_CheckedChanged(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
                                   Handles Opt_gm0701.CheckedChanged, _
                                           Opt_gm0700.CheckedChanged

        ' The mode comes from the control name. For "Opt_gm0701", Mid(.Name, 9, 2) is "01", so a
        ' checked button sets Disp_mode to 1, and Opt_gm0700 sets it to 0.
        With CType(sender, RadioButton)
            '' "Opt_gm07?"
            Dim opttno As Integer = Val(Mid(.Name, 9, 2))
            '' "0=JIS,1=全体模式図"
            If .Checked Then Disp_mode = opttno
            ' Cyan marks the checked button, and the other one goes back to the form colour.
            If .Checked Then .BackColor = Color.Cyan Else .BackColor = Me.BackColor
        End With
    End Sub

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''     機能        :  "模式図""全体図"クリックでの画面
    ''' 　　相当Fortran  :     GZSBRW05
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_gm0710_Click(sender As System.Object, e As System.EventArgs) _
                Handles Btn_gm0710.Click

        ' Clears any selection in progress and drops the yellow band before the full figure is
        ' drawn again.
        Mouse_sw = -1                           ' マウス範囲スイッチクリア
        Disp_mode = -1                          ' 拡大縮小スイッチクリア
        Raver_DispSW = False                    ' 描画中のToggleｸﾘｱ

        If File_Moshiki_Flg Then                ' ファイル情報あり、
            ' Leaves the figure as it is when there are no sections.
            If NORNELOR.jbk.np < 1 Then Exit Sub       ' かつ、断面数ＯＫなら
            '' かつ、ﾃﾞｰﾀのいずれかがあり....Ds.countに断面数が
            For i As Integer = 0 To 2           ' 0=Main, 1=HaunchT
                If NORNELOR.Dos.Ds(i).count <= 0 Then Exit Sub
            Next
            Draw_Dan.Draw_Moshiki(Pic_bm, Pic_gm, 0, 0)         ' 模式図作画(全体)
            Opt_gm0700.Checked = False              ' "詳細設定 JISｱﾘ"
            Opt_gm0701.Checked = False              ' "全体模式図"
            ' Redraws the figure first, then lays the selected section's data over it.
            Set_Mk_NORNELOR_Dsp()
            Pic_gm.Refresh()                        ' 強制的にPaintｲﾍﾞﾝﾄを発生
        End If
    End Sub

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''     機能        :  ｺﾝﾎﾞｷｭｰｸﾘｯｸHandle(Sub Cmb_gm0700_Click)   "gm07000"
    ''' 　　相当Fortran  :     -
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Cmb_gm0700_SelectedIndexChanged(sender As System.Object,
                                                e As System.EventArgs) _
                                           Handles Cmb_gm0700.SelectedIndexChanged
        ' A new section choice, typed or made by the arrow buttons, redraws at once through the
        ' same path as Paint.
        If File_Moshiki_Flg Then                ' ファイル情報あり、
            Set_Mk_NORNELOR_Dsp()
            Pic_gm.Refresh()                        ' 強制的にPaintｲﾍﾞﾝﾄを発生
        End If
    End Sub
    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''   機能     : "模式図"描画クリックHandle(Sub Pic_gm0700_Paint)
    '''   相当Fortran:  SBR_GZR_WHumei
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Pic_gm0700_Paint(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.PaintEventArgs) _
                            Handles Pic_gm0700.Paint

        '' 表示ﾃﾞｰﾀｾｯﾄ
        Set_Mk_NORNELOR_Dsp()                           ' 画面表示データセット
        '''''''''''''''''''''''''''''''''''''''''' 範囲指定枠  Mouse_sw = 1
        If Raver_DispSW Then
            ' Drawn on the paint surface after the box has drawn its image, so the band lies over
            ' the figure. Raver_DispSW is cleared in MouseDown, when the rectangle ends or is
            ' cancelled, and by the full-view button.
            e.Graphics.DrawLine(Pens.Yellow, Mouse_xa, Mouse_ya, Mouse_xa, Mouse_yb)
            ' With the line above, these close the box through (xa,ya) and (xb,yb) as given, so a
            ' drag up or to the left still draws a full rectangle.
            e.Graphics.DrawLine(Pens.Yellow, Mouse_xa, Mouse_yb, Mouse_xb, Mouse_yb)
            e.Graphics.DrawLine(Pens.Yellow, Mouse_xb, Mouse_yb, Mouse_xb, Mouse_ya)
            e.Graphics.DrawLine(Pens.Yellow, Mouse_xb, Mouse_ya, Mouse_xa, Mouse_ya)
        End If
    End Sub

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''   機能     : 表示範囲指定枠に 始点 を記憶Handle(Sub Pic_gm0700_MouseDown)
    '''   相当Fortran:  GZSBRW04
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Pic_gm0700_MouseDown(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) _
                                Handles Pic_gm0700.MouseDown
        ' First click after an option is chosen: if Disp_mode is still -1 the click is ignored,
        ' otherwise the state arms to 0 and the same click falls through as the first corner.
        If Mouse_sw < 0 Then                ' 範囲指定開始可(-1で枠表示、ORee)

            '' 拡大・縮小ボタン未設定ならパス
            If Disp_mode < 0 Then Exit Sub   ' 「拡大縮小」ｶﾞ未設定なら出ます

            Mouse_sw = 0                    ' ｽﾀｰﾄフラグセット(ORee)

        End If
        If Mouse_sw = 0 Then                    ' 範囲指定開始可(-1で枠表示、ORee)
            ' A left click sets both corners to the same point, so the band starts with zero size
            ' and grows in MouseMove.
            If e.Button = Windows.Forms.MouseButtons.Left Then          '選択された枠の左上点
                Mouse_xa = e.X                  ' ﾏｳｽX座標(始点)
                Mouse_ya = e.Y                  ' ﾏｳｽY座標(始点)
                Mouse_xb = e.X                  ' float####
                Mouse_yb = e.Y                  ' float####
                Mouse_sw = 1                    ' Toggleを反転Mouse_sw=0
                Raver_DispSW = True             ' 描画中のToggleｾｯﾄ(OFFはPaint)
            Else                                ' 「拡大縮小」が未設定なら出ます
                Mouse_sw = -1
                Disp_mode = -1
                Opt_gm0700.Checked = False
                Opt_gm0701.Checked = False
                ActiveControl = Nothing
            End If
            ' Ends here so the click that set the first corner is not also taken as the second
            ' corner below.
            Exit Sub
        End If
        ' Reached when Mouse_sw is 1. The second left click fixes the opposite corner and rearms
        ' to 0, so the next left click starts a new rectangle without choosing the option again.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mouse_xb = e.X
            Mouse_yb = e.Y
            Mouse_sw = 0
            ''  表示範囲設定エリア(クオート)を拡大表示
            If Disp_mode = 0 Then
                Raver_DispSW = False
                Draw_Dan.Big_Disp(Mouse_xa, Mouse_ya, Mouse_xb, Mouse_yb)       '   図を拡大表示（強制的にPaintｲﾍﾞﾝﾄを発生）
                ' Refresh repaints at once, and Invalidate queues one more repaint.
                Pic_gm.Refresh()
                Pic_gm.Invalidate()

            Else                                ''  表示範囲設定エリア(クオート)を縮小表示
                Raver_DispSW = False
                Draw_Dan.Small_Disp(Mouse_xa, Mouse_ya, Mouse_xb, Mouse_yb)     '   図を縮小表示（強制的にPaintｲﾍﾞﾝﾄを発生）
                Pic_gm.Refresh()
                Pic_gm.Invalidate()
            End If
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            Mouse_sw = 0
            Raver_DispSW = False
        End If

    End Sub
    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''     機能        :   ヘルプ ボタン クリックHandle
    ''' 　　相当Fortran  :     GZSBRW05
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Bt_Help_Click(sender As System.Object, e As System.EventArgs) _
                Handles Bt_Help0700.Click
        Dim ssNo As Integer
        Dim pgNo As Integer
        With CType(sender, Button)
            ' Both numbers come from the name. For "Bt_Help0700", characters 8 and 9 give ssNo 7
            ' and character 11 gives pgNo 0; the pair chooses the argument passed to HlpEXE.
            ssNo = Val(Mid(.Name, 8, 2))
            pgNo = Val(Mid(.Name, 11, 1))
            Process.Start(HlpEXE, HlpNm(ssNo, pgNo))
        End With
    End Sub

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''     機能        :   検討模式図にてマウスの移動しているとき
    ''' 　　相当Fortran  :     GZSBRW05
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Pic_gm0700_MouseMove(ByVal sender As Object,
                                     ByVal e As System.Windows.Forms.MouseEventArgs) _
                            Handles Pic_gm0700.MouseMove
        ' The band follows the mouse only after a first corner is set.
        If Mouse_sw = 1 Then
            ' Repaints only when the pointer has moved, because each Refresh also reruns
            ' Set_Mk_NORNELOR_Dsp in Paint.
            If Mouse_xb <> e.X Or Mouse_yb <> e.Y Then
                Mouse_xb = e.X
                Mouse_yb = e.Y
                Pic_gm.Refresh()
            End If
        End If
    End Sub
    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''     機能        :   検討模式図にてのマウスホイール
    ''' 　　相当Fortran  :     GZSBRW05
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Pic_gm0700_MouseWheel(ByVal sender As Object,
                                      ByVal e As System.Windows.Forms.MouseEventArgs) _
                                 Handles Pic_gm0700.MouseWheel
        Dim kxp As Double, kyp As Double
        ' The pointer's pixel position goes through GzToKz with kxp and kyp, which are then passed
        ' as the centre of the scale change.
        Draw_Dan.GzToKz(e.X, e.Y, kxp, kyp)
        ' A forward wheel step (Delta above 0) passes mode 0; any other Delta, including 0, passes
        ' mode 1.
        If e.Delta > 0 Then
            Draw_Dan.Scrl_NORNELOR_Scl(0, kxp, kyp)
        Else
            Draw_Dan.Scrl_NORNELOR_Scl(1, kxp, kyp)
        End If
        Pic_gm.Refresh()
    End Sub

    ''' <summary>
    ''' ----------------------------------------------------------------------------
    '''   機能     : "< << > >>"ボタン Click
    '''   相当Fortran:  SBR_SG07000_S_BUTTON1～4
    ''' ----------------------------------------------------------------------------
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_gm07_Click(sender As System.Object, _
                               e As System.EventArgs) _
                          Handles Btn_gm0700.Click, _
                                  Btn_gm0701.Click, _
                                  Btn_gm0702.Click, _
                                  Btn_gm0703.Click
        Dim no, cnt, idn As Integer
        '''''''''''''''''''''''''''''''''''''''''''''''' 通し番号
        no = Val(Mid(CType(sender, Button).Name, 9, 2))             ' Btn_gm0703, 12-32
        '''''''''''''''''''''''''''''''''''''''''''''''' "プルダウン数"
        cnt = Cmb_gm0700.Items.Count - 1
        '''''''''''''''''''''''''''''''''''''''''''''''' "選択中ID"
        idn = Cmb_gm0700.SelectedIndex
        ' Steps are clamped to the combo range. With 5 items cnt is 4, so ">" at index 4 gives 5
        ' and is clamped back to 4, and "<" with no selection gives -2 and is clamped to 0.
        Select Case no
            Case 0                          ' Btn_gm0700(<<)
                idn = 0
            Case 1                          ' Btn_gm0701( <)
                idn -= 1                    ' デグクリメントして
            Case 2                          ' Btn_gm0702( >)
                idn += 1                    ' インクリメントして
            Case 3                          ' Btn_gm0703(>>)
                idn = cnt
        End Select          ' *** 0未満、cnt以上はSkip.
        If idn < 0 Then idn = 0
        ' With an empty combo cnt is -1, so idn ends at -1, which clears the selection.
        If idn > cnt Then idn = cnt
        ' Setting the index raises SelectedIndexChanged when the value changes, and that handler
        ' redraws the figure.
        Cmb_gm0700.SelectedIndex = idn      ' 断面選択を更新

    End Sub
#End Region

End Class
