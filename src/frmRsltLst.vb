' Shows pass/fail marks for four checks, read from the shared Rst data, in two grids: one with a
' row per point and one with a single summary row. The load handler fills each grid with
' Set_Grid_Rslt, sizes it with Dsp_Grid_Rslt, and stacks the returned heights to size the form.
' Set_Grid_Rslt must run first, because Dsp_Grid_Rslt reads the summary row and row-header width
' it creates. Dlg_RT_Flg is 1 while the form is open and 0 after it closes.
Option Strict Off
Option Explicit On

Public Class frmRsltLst


    ''' <summary>
    ''' The load loop passes each index as the display switch, so index 0 becomes the summary table
    ''' and index 1 the per-point table.
    ''' </summary>
    Private Grid_Rslt() As AEC_GRID

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化などを追加します。
        ReDim Grid_Rslt(1)
        Grid_Rslt(0) = Me.GridofRslt0
        Grid_Rslt(1) = Me.GridofRslt1


    End Sub

    ''' <summary>
    ''' Each cell gets 〇 (blue) when its check passes, × (red) when it fails and ─ (gray) when it
    ''' does not apply. Point rows 0 to Wcnt-1 are filled first, then the summary row at index Wcnt.
    ''' </summary>
    Private Sub Set_Grid_Rslt(ByVal Grid As AEC_GRID)
        Dim i, KStep, d1Min, d1Max As Integer
        Dim KステラA, 応力, 適用外 As Integer

        Grid.BorderStyle = BorderStyle.None
        ' Columns 0 to 3 are written afterward, so the grid must have at least four columns after
        ' this call.
        Grid.Set_GridofRowCount_TxtAll(4)

        ' Dsp_Grid_Rslt reads this width back as the starting table width when row headers are
        ' shown.
        Grid.RowHeadersWidth = 245  ' 行見出し幅设定

        Grid.RowCount = Rst.WCnt + 1

        Grid.Columns(0).HeaderCell.Value = "応力度"     '列見出し
        Grid.Columns(1).HeaderCell.Value = "支持力"     '列
        Grid.Columns(2).HeaderCell.Value = "タイ材"     '列
        Grid.Columns(3).HeaderCell.Value = "腹起こし"   '列

        For i = 0 To Grid.RowCount - 1
            Grid.Rows(i).Height = 16
        Next i

        'データ
        For KStep = 0 To Rst.Wcnt - 1

            Grid.Rows(KStep).HeaderCell.Value = Rst.KTNM(KStep)  'KポイントName 列
            For KステラA = 0 To 3 'A～D
                ' d1Min ends as the cell code: zero passes, positive fails, negative means not
                ' applicable; d1Max only counts negatives for column 0.
                d1Min = 0 'No
                d1Max = 0 'MAX
                'KPT(m)
                Select Case KステラA
                    Case 0
                        '応力度を評価する場合は，鋼矢板壁も含め，応力度が全ての許容値以内に収まっていることを2.3.1の優先順位の3)により確認する．
                        For 応力 = 0 To 1
                            If Rst.OHNT(応力, KStep) > 0 Then
                                'Case 1
                                d1Min = d1Min + 1
                            ElseIf Rst.OHNT(応力, KStep) < 0 Then
                                'Case -1
                                d1Max = d1Max + 1
                            End If
                        Next

                        ' The cell shows ─ only when both values are negative. For example, (1,-1)
                        ' gives d1Min 1 and shows ×, and (-1,0) leaves d1Min 0 and shows 〇.
                        If d1Max = 2 Then
                            d1Min = -1
                        End If

                    Case 1
                        ' A positive value fails, a negative one marks the point not applicable,
                        ' and zero passes.
                        If Rst.SHNT(KStep) > 0 Then
                            'Case 1
                            d1Min = d1Min + 1
                        ElseIf Rst.SHNT(KStep) < 0 Then
                            'Case -1
                            d1Min = d1Min - 1
                        End If
                    Case 2
                        ' Columns 2 and 3 can only pass or fail: a value above its limit is ×, and
                        ' an equal or lower value is 〇.
                        If Rst.TSIG(KStep) > Rst.TSGa(KStep) Then
                            'Case 1
                            d1Min = d1Min + 1
                        End If
                    Case 3
                        If Rst.HSIG(KStep) > Rst.HSGa(KStep) Then
                            'Case 1
                            d1Min = d1Min + 1
                        End If

                End Select

                If d1Min = 0 Then
                    Grid.Rows(KStep).Cells(KステラA).Value = "〇"
                    Grid.Rows(KStep).Cells(KステラA).Style.BackColor = Color.DeepSkyBlue
                ElseIf d1Min > 0 Then
                    Grid.Rows(KStep).Cells(KステラA).Value = "×"
                    Grid.Rows(KStep).Cells(KステラA).Style.BackColor = Color.Tomato
                Else
                    Grid.Rows(KStep).Cells(KステラA).Value = "─"
                    Grid.Rows(KStep).Cells(KステラA).Style.BackColor = Color.DarkGray
                End If
                Grid.Rows(KStep).Cells(KステラA).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Grid.Rows(KStep).Cells(KステラA).Style.ForeColor = Color.White
                Grid.Rows(KStep).Cells(KステラA).ReadOnly = True '書き込み不可
            Next
        Next 'Next KStep

        '合決定行処理
        For KステラA = 0 To 3 'A～D
            ' In the summary row, d1Min counts failures over all points and d1Max counts points
            ' that are not applicable.
            d1Min = 0 'No
            d1Max = 0 'MAX

            For KStep = 0 To Rst.Wcnt - 1
                'KPT(m)
                Select Case KステラA
                    Case 0
                        '応力度を評価する場合は，鋼矢板壁も含め，応力度が全ての許容値以内に収まっていることを2.3.1の優先順位の3)により確認する．
                        適用外 = 0
                        For 応力 = 0 To 1
                            If Rst.OHNT(応力, KStep) > 0 Then
                                'Case 1
                                d1Min = d1Min + 1
                            ElseIf Rst.OHNT(応力, KStep) < 0 Then
                                'Case -1
                                適用外 = 適用外 + 1
                            End If
                        Next
                        ' Example: two points each with OHNT -1,-1 are each not applicable.
                        ' d1Max reaches 2, equal to Wcnt, and the column shows ─.
                        If 適用外 = 2 Then
                            d1Max = d1Max + 1
                        End If

                    Case 1
                        ' For example, Wcnt 2 with SHNT -1 and 0 gives d1Max 1, which is not equal
                        ' to 2, and d1Min 0, so the summary is 〇.
                        If Rst.SHNT(KStep) > 0 Then
                            'Case 1
                            d1Min = d1Min + 1
                        ElseIf Rst.SHNT(KStep) < 0 Then
                            'Case -1
                            d1Max = d1Max + 1
                        End If
                    Case 2
                        ' d1Max stays 0 for columns 2 and 3, so their summary shows ─ only when
                        ' Wcnt is 0.
                        If Rst.TSIG(KStep) > Rst.TSGa(KStep) Then
                            'Case 1
                            d1Min = d1Min + 1
                        End If
                    Case 3
                        If Rst.HSIG(KStep) > Rst.HSGa(KStep) Then
                            'Case 1
                            d1Min = d1Min + 1
                        End If

                End Select
            Next

            KStep = Rst.Wcnt      '最終行
            ' For example, Wcnt 3 with SHNT 1, -1, -1 gives d1Min 1 and d1Max 2, so the cell is ×.
            ' With -1, -1, -1, d1Max is 3 and ─ is shown.
            If Math.Abs(d1Max) = Rst.Wcnt Then
                Grid.Rows(KStep).Cells(KステラA).Value = "─"
                Grid.Rows(KStep).Cells(KステラA).Style.BackColor = Color.DarkGray
            ElseIf d1Min = 0 Then
                Grid.Rows(KStep).Cells(KステラA).Value = "〇"
                Grid.Rows(KStep).Cells(KステラA).Style.BackColor = Color.DeepSkyBlue
            Else
                ' Any failure shows × unless every point was not applicable.
                Grid.Rows(KStep).Cells(KステラA).Value = "×"
                Grid.Rows(KStep).Cells(KステラA).Style.BackColor = Color.Tomato
            End If

            Grid.Rows(KStep).Cells(KステラA).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Grid.Rows(KStep).Cells(KステラA).Style.ForeColor = Color.White
            Grid.Rows(KStep).Cells(KステラA).ReadOnly = True '書き込み不可
        Next

    End Sub

    ''' <summary>
    ''' Shows only the summary row (sw 0) or only the point rows (any other sw), sizes the grid to
    ''' fit, and returns its height.
    ''' </summary>
    Private Function Dsp_Grid_Rslt(ByVal Grid As AEC_GRID, ByVal sw As Integer) As Single
        Dim VH As Single
        Dim w As Single
        Dim i As Integer

        Grid.BorderStyle = BorderStyle.None
        Grid.ColumnHeadersHeight = 35

        Select Case sw
            Case 0
                For i = 0 To Rst.Wcnt - 1
                    Grid.Rows(i).Visible = False
                Next
                Grid.Rows(Rst.Wcnt).Visible = True

                For i = 0 To Grid.ColumnCount - 1
                    Grid.Columns(i).Width = 91
                Next
                Grid.RowHeadersVisible = False
                ' Width starts at 1 when row headers are hidden and at the row-header width
                ' otherwise; the column widths are added below.
                VH = 1

            Case Else
                For i = 0 To Rst.Wcnt - 1
                    Grid.Rows(i).Visible = True
                Next
                Grid.Rows(Rst.Wcnt).Visible = False

                For i = 0 To Grid.ColumnCount - 1
                    Grid.Columns(i).Width = 30
                Next

                Grid.RowHeadersVisible = True
                VH = Grid.RowHeadersWidth
        End Select

        w = Grid.ColumnHeadersHeight

        For i = 0 To Grid.Columns.Count - 1
            VH = VH + Grid.Columns(i).Width
        Next

        ' For example, sw 0 gives height 35 + 16 = 51 and width 1 + 4 × 91 = 365. sw 1 with Wcnt 3
        ' gives 35 + 3 × 16 = 83 and 245 + 4 × 30 = 365, so both tables have the same width.
        For i = 0 To Grid.Rows.Count - 1
            If Grid.Rows(i).Visible = True Then w = w + Grid.Rows(i).Height
        Next

        Grid.Width = VH
        Grid.Height = w

        Return w
    End Function

    Private Sub frmRsltLst_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Gno As Integer
        Dim ToH As Single
        Dim Gw() As Single
        ReDim Gw(1)
        ToH = 70

        '位置は，呼び出し元の表示位置とした。
        Gno = 0
        Do
            Set_Grid_Rslt(Grid_Rslt(Gno))
            Gw(Gno) = Dsp_Grid_Rslt(Grid_Rslt(Gno), Gno)

            ToH = ToH + Gw(Gno)
            Gno = Gno + 1
        Loop Until Gno >= 2


        Dlg_RT_Flg = 1

        'コマンドボタン
        Me.Btn_gm_OK.Top = 42 + Gw(1)
        ' The form height is 70 plus both grid heights, for example 70 + 51 + 83 = 204 when Wcnt
        ' is 3.
        Me.Height = ToH
        Me.Left = frmMain.Left
        Me.Top = frmMain.Top

    End Sub

    Private Sub frmRsltLst_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dlg_RT_Flg = 0
    End Sub

    Private Sub Btn_gm_OK_Click(sender As Object, e As EventArgs) Handles Btn_gm_OK.Click
        Me.Close()
    End Sub
End Class
