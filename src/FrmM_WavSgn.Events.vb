' Event handlers for the form's option buttons, text boxes, wave grid and help buttons. Most
' handlers read digits from the sender's control Name to work out which array element or tab to
' use, so renaming a control changes its behaviour. Txt_Enter_Flg is shared between the Enter and
' Click handlers, and Enter must run first to reset it.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class FrmM_WavSgn
    Inherits System.Windows.Forms.Form

    '******************************************
    Private Sub Set_Grid_Wave_Visible_Data()
        Dim No As Integer
        '************************************************
        No = 0
        ' Column 0 follows Opt_gm0500, and columns 9 and 13 both follow Opt_gm0501, all on grid
        ' Grid_Wv(0).
        Set_Grid_Wave_Visible(Grid_Wv(No), 0, Opt_gm0500.Checked, No)
        Set_Grid_Wave_Visible(Grid_Wv(No), 9, Opt_gm0501.Checked, No)
        Set_Grid_Wave_Visible(Grid_Wv(No), 13, Opt_gm0501.Checked, No)
    End Sub


    Private Sub Opt_gm_hat_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0504.CheckedChanged, Opt_gm0503.CheckedChanged, Opt_gm0502.CheckedChanged
        Dim C As RadioButton
        Dim TPNo As Integer
        Dim I As Integer
        '*****************************************************
        C = DirectCast(sender, RadioButton)
        ' The tenth character of "Opt_gm0502".."Opt_gm0504" is its last digit, so TPNo is 0, 1 or
        ' 2. For example, Opt_gm0503 gives 3 - 2 = 1.
        TPNo = Val(Mid(C.Name, 10, 1)) - 2
        ' Removing from the end keeps the remaining indices valid. Afterwards only Tab_PgH(TPNo)
        ' is shown.
        For I = Tab_htC00.TabPages.Count - 1 To 0 Step -1
            Tab_htC00.TabPages.RemoveAt(I)
        Next
        Tab_htC00.TabPages.Add(Tab_PgH(TPNo))
        Pic_gm0500.Visible = Opt_gm0502.Checked Or Opt_gm0503.Checked
        Pic_gm0502.Visible = Opt_gm0504.Checked
        Gpb_gm0500.Enabled = Opt_gm0502.Checked
    End Sub

    Private Sub Opt_gm05_CheckedChanged(sender As Object, e As EventArgs) Handles _
        Opt_gm0517.CheckedChanged, Opt_gm0516.CheckedChanged, Opt_gm0515.CheckedChanged, Opt_gm0514.CheckedChanged, _
        Opt_gm0513.CheckedChanged, Opt_gm0512.CheckedChanged, Opt_gm0511.CheckedChanged, Opt_gm0510.CheckedChanged, _
        Opt_gm0525.CheckedChanged, Opt_gm0524.CheckedChanged, Opt_gm0527.CheckedChanged, Opt_gm0526.CheckedChanged, _
        Opt_gm0521.CheckedChanged, Opt_gm0520.CheckedChanged, Opt_gm0523.CheckedChanged, Opt_gm0522.CheckedChanged
        '***************************
        Dim C As RadioButton
        Dim TNo, KNo, TPNo As Integer
        '*****************************************************
        C = DirectCast(sender, RadioButton)
        ' For names like "Opt_gm0523", character 9 is "2" and character 10 is "3". That gives TNo
        ' = 1 and KNo = 3.
        TNo = Val(Mid(C.Name, 9, 1)) - 1
        KNo = Val(Mid(C.Name, 10, 1))
        ' Int(KNo / 2) pairs the buttons 0/1, 2/3, 4/5 and 6/7 onto one panel each. For example,
        ' KNo 3 gives TPNo 1.
        TPNo = Int(KNo / 2)
        ' The panel is enabled only while the odd-indexed button of its pair, Opt_Wv(TNo,
        ' 2*TPNo+1), is checked.
        Pnl_Wv(TNo, TPNo).Enabled = Opt_Wv(TNo, 2 * TPNo + 1).Checked
        '******************************************
    End Sub

    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) Handles _
        Txt_gm0503.Click, Txt_gm0502.Click, Txt_gm0501.Click, Txt_gm0500.Click, _
        Txt_gm0512.Click, Txt_gm0513.Click, Txt_gm0510.Click, Txt_gm0511.Click
        Dim C As TextBox
        C = sender
        ' Enter sets the flag to 0, so only the first click after focus arrives selects the text
        ' again. That click would otherwise leave the Enter selection undone. Later clicks place
        ' the caret normally.
        If Txt_Enter_Flg = 0 Then
            C.SelectAll()
            Txt_Enter_Flg = 1
        End If
    End Sub

    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles _
       Txt_gm0503.Enter, Txt_gm0502.Enter, Txt_gm0501.Enter, Txt_gm0500.Enter, _
       Txt_gm0512.Enter, Txt_gm0513.Enter, Txt_gm0510.Enter, Txt_gm0511.Enter
        Dim C As TextBox
        C = sender
        C.SelectAll()
        Txt_Enter_Flg = 0
    End Sub

    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) Handles _
       Txt_gm0503.MouseEnter, Txt_gm0502.MouseEnter, Txt_gm0501.MouseEnter, Txt_gm0500.MouseEnter, _
       Txt_gm0512.MouseEnter, Txt_gm0513.MouseEnter, Txt_gm0510.MouseEnter, Txt_gm0511.MouseEnter
        '*************************************************
    End Sub

    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles _
       Txt_gm0503.Leave, Txt_gm0502.Leave, Txt_gm0501.Leave, Txt_gm0500.Leave, _
       Txt_gm0512.Leave, Txt_gm0513.Leave, Txt_gm0510.Leave, Txt_gm0511.Leave
        Dim C As TextBox
        Dim No, KNo As Integer
        C = sender
        No = Val(Mid(C.Name, 9, 2))
        ' Val turns non-numeric text into 0, so "abc" becomes "0.000", and "1.23456" becomes
        ' "1.235".
        C.Text = Format(Val(C.Text), "#0.000")
    End Sub

    '-----------------------------
    Private Sub GridofWave2_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles GridofWave2.CellLeave
        Dim Grid_c As AEC_GRID
        Grid_c = sender
        ' The same redraw runs on cell enter, cell leave and end of edit. This keeps the drawing
        ' on Pic_gm(2) in step with the grid contents.
        Draw_Nmi.Draw_Hatsu_nn(Pic_bm(2), Pic_gm(2), Grid_c, 1.25)
    End Sub

    Private Sub GridofWave2_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles GridofWave2.CellEnter
        Dim Grid_c As AEC_GRID
        Grid_c = sender
        Draw_Nmi.Draw_Hatsu_nn(Pic_bm(2), Pic_gm(2), Grid_c, 1.25)
    End Sub

    Private Sub GridofWave2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles GridofWave2.CellEndEdit
        Dim Grid_c As AEC_GRID
        Grid_c = sender
        Draw_Nmi.Draw_Hatsu_nn(Pic_bm(2), Pic_gm(2), Grid_c, 1.25)
    End Sub

    '------------------------------------------------
    ' ヘルプ
    '------------------------------------------------
    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles _
    Bt_Help0500.Click, Bt_Help0501.Click
        Dim C As Button
        Dim No, KNo As Integer
        C = sender
        ' In "Bt_Help0501", characters 8 and 9 are "05", so No is 5. Character 11 gives KNo = 1.
        No = Val(Mid(C.Name, 8, 2))
        KNo = Val(Mid(C.Name, 11, 1))
        ' The help program HlpEXE is started with the name chosen from HlpNm by the button's
        ' digits.
        Process.Start(HlpEXE, HlpNm(No, KNo))
    End Sub

End Class
