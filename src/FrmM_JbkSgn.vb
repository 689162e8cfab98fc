''' <summary>
''' Edits the superstructure data held in NORNELOR.jbk: a grid of up to 50 X/Y coordinate pairs and
''' three numeric text boxes. Set_Control_Jbk has to run before the other methods, because it
''' creates the drawing bitmap, fills the Txt_gm01 array and adds the grid columns they use.
''' Set_TabData_Jbk copies NORNELOR.jbk onto the screen, and Get_TabData_Jbk copies the grid and
''' text boxes back. Grid edits, and leaving the third text box, redraw through Draw_Gmn.Draw_JBK on
''' the shared Pic_bm/Pic_gm pair. The text box and help button handlers take digits out of each
''' control's name to choose a message, a data field or a help topic.
''' </summary>
Public Class FrmM_JbkSgn
    '
    '   上部工の数値入力
    '

    '　表示単位系の設定用
    Private ReadOnly dmye As New EventArgs

    ''' <summary>
    ''' Draws into the bitmap that Set_Control_Jbk assigns to Pic_gm.Image, so what it draws appears
    ''' in the PictureBox.
    ''' </summary>
    Public Pic_bm As Graphics          '描画クラス
    Public Pic_gm As PictureBox        '描画先ＰｉｃＢｏｘ
    ''' <summary>
    ''' Index 0 and 1 map to jbk.gm(0) and gm(1), and index 2 maps to jbk.yit_ps. This index equals
    ''' the last two digits of each control's name.
    ''' </summary>
    Dim Txt_gm01() As TextBox         'Textのコントロール配列
    Dim moFnt As Font
    Public ToolStripStatusLabel1 As ToolStripStatusLabel

    '------------------------------------------------------------------------------------------
    ' 処理概要  : SHORISETTINGフォームロード関数
    '------------------------------------------------------------------------------------------
    Private Sub FrmM_JbkSgn_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : 上部工荷重入力コントロールの個数を設定する
    '------------------------------------------------------------------------------------------
    Public Sub Set_Control_Jbk()

        Dim i As Integer

        moFnt = New Font("ＭＳ ゴシック", 11)

        '描画
        Pic_gm = Pic_gm0100
        ' The bitmap is sized to the client area at the time of this call, so a later resize of
        ' the PictureBox is not reflected in it.
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        '上部工荷重コントロールの配列を代入
        ReDim Txt_gm01(2)
        ' Array order must match the name suffix, because the Leave handler indexes Txt_gm01 with
        ' the number parsed from the name.
        Txt_gm01(0) = Txt_gm0100
        Txt_gm01(1) = Txt_gm0101
        Txt_gm01(2) = Txt_gm0102

        '座標データの設定
        Call Set_Grid_Jbk(GridofJbk)

        'フォントの設定
        For i = 0 To Txt_gm01.Length - 1
            Txt_gm01(i).Font = moFnt
        Next i

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : 上部工データの設定
    '------------------------------------------------------------------------------------------
    Public Sub Set_TabData_Jbk()
        Dim i As Integer

        Call Set_Grid_Jbk_Data(GridofJbk)

        For i = 0 To 1
            ' "#0.000" always gives three decimals and at least one integer digit, for example 0.5
            ' becomes "0.500".
            Txt_gm01(i).Text = Format(NORNELOR.jbk.gm(i), "#0.000")
        Next

        Txt_gm01(2).Text = Format(NORNELOR.jbk.yit_ps, "#0.000")

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : 上部工データの取得
    '------------------------------------------------------------------------------------------
    Public Sub Get_TabData_Jbk()
        Dim i As Integer

        ' The grid is read first, which also recounts jbk.np from the filled rows.
        Call Get_Grid_Jbk_Data(GridofJbk)

        For i = 0 To 1
            ' Val reads only the leading numeric part of the text, so text that is not a number is
            ' stored as 0.
            NORNELOR.jbk.gm(i) = Val(Txt_gm01(i).Text)
        Next

        NORNELOR.jbk.yit_ps = Val(Txt_gm01(2).Text)

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : 座標入力グリッド関数
    '------------------------------------------------------------------------------------------
    Private Sub GridofJbk_Event(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridofJbk.CellEndEdit, GridofJbk.CellValueChanged

        'データを図面クラスに設定
        Call Draw_Gmn.Draw_JBK(Pic_bm, Pic_gm, Me.GridofJbk)

    End Sub

    '-------------------------------------------------------------------------------
    '　機能      : TextBoxのClick関数
    '　返り値    : なし
    '-------------------------------------------------------------------------------
    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) Handles _
         Txt_gm0100.Click, _
         Txt_gm0101.Click, _
         Txt_gm0102.Click

        Dim Txt As TextBox = CType(sender, TextBox)

        ' Enter selects all the text and clears the flag. The first Click after that selects all
        ' again, so focusing with the mouse still leaves the whole value selected. Setting the
        ' flag lets later clicks place the caret normally.
        If Txt_Enter_Flg = 0 Then
            Txt.SelectAll()
            Txt_Enter_Flg = 1
        End If

    End Sub
    '-------------------------------------------------------------------------------
    '　機能      : TextBoxのEnter関数
    '　返り値    : なし
    '-------------------------------------------------------------------------------
    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles _
         Txt_gm0100.Enter, _
         Txt_gm0101.Enter, _
         Txt_gm0102.Enter

        Dim Txt As TextBox = CType(sender, TextBox)
        Dim index As Integer
        Dim Type_No As Integer

        ' The name is parsed by position, for example "Txt_gm0102" gives Type_No = 1 (chars 7–8)
        ' and index = 2 (chars 9–10).
        index = Val(Mid(Txt.Name, 9, 2))
        Type_No = Val(Mid(Txt.Name, 7, 2))
        ToolStripStatusLabel1.Text = Disp_Msg(Type_No, Set_Type_Number(sender), index)

        Txt.SelectAll()
        Txt_Enter_Flg = 0

    End Sub
    '-------------------------------------------------------------------------------
    '　機能      : TextBoxのMouseEnter関数
    '　返り値    : なし
    '-------------------------------------------------------------------------------
    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) Handles _
         Txt_gm0100.MouseEnter, _
         Txt_gm0101.MouseEnter, _
         Txt_gm0102.MouseEnter

        Dim Txt As TextBox = CType(sender, TextBox)
        Dim index As Integer
        Dim Type_No As Integer

        index = Val(Mid(Txt.Name, 9, 2))
        Type_No = Val(Mid(Txt.Name, 7, 2))
        ' Shows the same status message on hover, without touching the selection or Txt_Enter_Flg.
        ToolStripStatusLabel1.Text = Disp_Msg(Type_No, Set_Type_Number(sender), index)

    End Sub
    '-------------------------------------------------------------------------------
    '　機能      : TextBoxのLeave関数
    '　返り値    : なし
    '-------------------------------------------------------------------------------
    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles _
         Txt_gm0100.Leave, _
         Txt_gm0101.Leave, _
         Txt_gm0102.Leave

        Dim Txt As TextBox = CType(sender, TextBox)
        Dim index As Integer
        index = Val(Mid(Txt.Name, 9, 2))

        ' The text is reformatted before it is stored, so the stored value is rounded to three
        ' decimals: 1.23456 becomes "1.235" and then 1.235.
        Leave_Txt_gm01(index, Txt)

        '変更範囲の内容をデータに設定
        Select Case index
            Case 0, 1
                NORNELOR.jbk.gm(index) = Val(Txt_gm01(index).Text)
            ' Only yit_ps triggers a redraw, because the two gm values are stored without drawing.
            Case 2
                NORNELOR.jbk.yit_ps = Val(Txt_gm01(index).Text)
                '上部工の再描画
                Call Draw_Gmn.Draw_JBK(Pic_bm, Pic_gm, GridofJbk)
        End Select

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : 荷重のLeaveイベント時の処理
    ' 引数      : Index = TextBoxコントロール配列のインデックス
    '------------------------------------------------------------------------------------------
    Private Sub Leave_Txt_gm01(ByVal Index As Integer, ByVal Txt As TextBox)

        ' Both branches apply the same format.
        Select Case Index
            Case 2
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "#0.000")
        End Select

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : グリッドコントロールの列（X,Y）と行（最大50点）を設定する
    ' 引数      : Grid = 対象のグリッドコントロール
    '------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Jbk(ByVal Grid As AEC_GRID)

        Dim i As Integer

        For i = 0 To 1
            Grid.Columns.Add(New DataGridViewTextBoxColumn)
            Grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Grid.Columns(i).Width = 85
        Next i
        Grid.Columns(0).HeaderText = "X(m)"
        Grid.Columns(1).HeaderText = "Y(m)"
        ' xx, yy は51個なので50行で収まる
        Grid.RowTemplate.Height = 21
        ' Gives a fixed 50 rows, which is the upper limit on the number of points that can be
        ' entered.
        Grid.RowCount = 50

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : グリッドコントロールにデータを設定する
    ' 引数      : Grid = 対象のグリッドコントロール
    '------------------------------------------------------------------------------------------
    Private Sub Set_Grid_Jbk_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer

        '矢板座標有効数
        For i = 0 To NORNELOR.jbk.np - 1
            Grid.Rows(i).HeaderCell.Value = CStr(i + 1)
            ' Writes only the first np points, using the wider "##0.000" format.
            Grid.Rows(i).Cells(0).Value = Format(NORNELOR.jbk.xx(i), "##0.000")
            Grid.Rows(i).Cells(1).Value = Format(NORNELOR.jbk.yy(i), "##0.000")
        Next i
        ' Clears the rows past np so points from earlier data do not remain visible or get read
        ' back.
        For i = NORNELOR.jbk.np To Grid.Rows.Count - 1
            Grid.Rows(i).HeaderCell.Value = ""
            Grid.Rows(i).Cells(0).Value = ""
            Grid.Rows(i).Cells(1).Value = ""
        Next i

        Grid.AEC_RowCount = NORNELOR.jbk.np

    End Sub
    '------------------------------------------------------------------------------------------
    ' 処理概要  : グリッドコントロールからデータを取得する
    ' 引数      : Grid = 対象のグリッドコントロール
    '------------------------------------------------------------------------------------------
    Private Sub Get_Grid_Jbk_Data(ByVal Grid As AEC_GRID)

        Dim i As Integer
        Dim flg As Integer

        ' Commits a cell that is still being edited, so its typed value is included in the read.
        Grid.EndEdit()

        '矢板座標有効数
        flg = 0
        ' Counting stops at the first row whose X cell is empty. With rows 1–3 filled, row 4 blank
        ' and row 5 filled, np becomes 3 and row 5 is ignored. Only X is tested, so an empty Y in
        ' a counted row is read through Val.
        For i = 0 To Grid.RowCount - 1
            ' A cell that was never filled holds Nothing, which compares equal to "" in Visual
            ' Basic, so it also ends the count.
            If Grid.Rows(i).Cells(0).Value <> "" Then

            Else
                Exit For
            End If
            flg = flg + 1
        Next i
        If NORNELOR.jbk.np <> flg Then NORNELOR.jbk.np = flg
        For i = 0 To NORNELOR.jbk.np - 1
            NORNELOR.jbk.xx(i) = Val(Grid.Rows(i).Cells(0).Value)
            NORNELOR.jbk.yy(i) = Val(Grid.Rows(i).Cells(1).Value)
        Next i

    End Sub
    '------------------------------------------------------------------------------------------
    '   機能      : HELPボタンクリック関数
    '------------------------------------------------------------------------------------------
    Private Sub Bt_Help_Click(sender As System.Object, e As System.EventArgs) Handles _
        Bt_Help0100.Click

        Dim Bt As Button = CType(sender, Button)
        Dim IndexJ As Integer
        Dim IndexHelp As Integer

        ' "Bt_Help0100" gives IndexJ = 1 (chars 8–9) and IndexHelp = 0 (char 11).
        IndexJ = Val(Mid(Bt.Name, 8, 2))
        IndexHelp = Val(Mid(Bt.Name, 11, 1))

        ' Starts the HlpEXE program with the argument chosen from the two indices; the form does
        ' not wait for it.
        Call Process.Start(HlpEXE, HlpNm(IndexJ, IndexHelp))

    End Sub


End Class
