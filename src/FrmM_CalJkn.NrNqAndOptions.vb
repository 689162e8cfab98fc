' Shows Nr and Nq values for the angle typed into Txt_gm0853, either looked up in the Nrq table or
' computed, depending on Opt_gm0883. Typing and switching the method rerun the chosen routine with
' sw 0, so only the labels change and the editable boxes keep what the user entered. The other
' handlers enable, disable or show control groups to match option buttons, and redraw the graph.
' Help buttons pick their help entry from digits in their own names.
Imports System.Math
Partial Public Class FrmM_CalJkn
    Inherits System.Windows.Forms.Form

#Region "Set_Nr_Nq_G"
    ''' <summary>
    ''' A nonzero sw also copies the values into the editable text boxes. The angle is floored, then
    ''' clamped to 15..50, so "27.8" looks up row 27 and "10" looks up row 15.
    ''' </summary>
    Private Sub Set_Nr_Nq_G(ByVal sw As Integer)
        Dim ph As Double
        ph = Val(Txt_gm0853.Text)
        ph = Floor(ph)
        If ph < 15 Then ph = 15
        If ph > 50 Then ph = 50
        ' Every angle from 40 up uses the last table entry instead of searching the table.
        If ph >= 40 Then
            Lbl_gm0800.Text = Format(Nrq.Nr(Nrq.n - 1), "#0.000")
            Lbl_gm0801.Text = Format(Nrq.Nq(Nrq.n - 1), "#0.000")
            If sw <> 0 Then
                Txt_gm0854.Text = Format(Nrq.Nr(Nrq.n - 1), "#0.000")
                Txt_gm0855.Text = Format(Nrq.Nq(Nrq.n - 1), "#0.000")
            End If
            Exit Sub
        End If

        ' Matching is exact equality against the floored angle. If no Ph entry equals it, the
        ' labels and boxes keep their previous text.
        For i = 0 To Nrq.n - 1
            If ph = Nrq.Ph(i) Then
                Lbl_gm0800.Text = Format(Nrq.Nr(i), "#0.000")
                Lbl_gm0801.Text = Format(Nrq.Nq(i), "#0.000")
                If sw <> 0 Then
                    Txt_gm0854.Text = Format(Nrq.Nr(i), "#0.000")
                    Txt_gm0855.Text = Format(Nrq.Nq(i), "#0.000")
                End If
                Exit Sub
            End If
        Next i
    End Sub
#End Region

#Region "Set_Nr_Nq_K"
    ''' <summary>
    ''' Computes Nr and Nq from the angle instead of a table. The angle is capped at 40 and has no
    ''' lower limit, so blank input reaches the functions as 0; the functions cut its fraction.
    ''' </summary>
    Private Sub Set_Nr_Nq_K(ByVal sw As Integer)
        Dim ph, nr, nq As Double
        ph = Val(Txt_gm0853.Text)
        If ph > 40 Then ph = 40

        nq = Cal_Nqk_K(ph)
        nr = Cal_Nrk_K(ph)
        Lbl_gm0800.Text = Format(nr, "#0.000")
        Lbl_gm0801.Text = Format(nq, "#0.000")

        If sw <> 0 Then
            Txt_gm0854.Text = Format(nr, "#0.000")
            Txt_gm0855.Text = Format(nq, "#0.000")
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Passes sw 0 so that each keystroke refreshes only the labels.
    ''' </summary>
    Private Sub Txt_gm0853_TextChanged(sender As Object, e As EventArgs) Handles Txt_gm0853.TextChanged
        If Opt_gm0883.Checked = True Then
            Set_Nr_Nq_K(0)
        Else
            Set_Nr_Nq_G(0)
        End If
    End Sub

    ''' <summary>
    ''' Each pair of options raises this event for both buttons on a switch. The handler reads the
    ''' Checked state rather than the sender, so both calls give the same result.
    ''' </summary>
    Private Sub Opt_gm0810_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0810.CheckedChanged, Opt_gm0811.CheckedChanged
        Pic_gm0802.Enabled = Opt_gm0811.Checked
    End Sub

    Private Sub Opt_gm08_Fre_0_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0800.CheckedChanged, Opt_gm0801.CheckedChanged
        Gpb_gm0810.Enabled = Opt_gm0800.Checked
    End Sub

    Private Sub Opt_gm08_Fre_1_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0802.CheckedChanged, Opt_gm0803.CheckedChanged
        Gpb_gm0815.Enabled = Opt_gm0803.Checked
    End Sub

    Private Sub Opt_gm08_Tzi_0_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0820.CheckedChanged, Opt_gm0821.CheckedChanged
        Gpb_gm0816.Enabled = Opt_gm0820.Checked
        Gpb_gm0817.Enabled = Opt_gm0821.Checked
    End Sub

    Private Sub Opt_gm08_Tzi_1_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0822.CheckedChanged, Opt_gm0823.CheckedChanged
        Gpb_gm0818.Enabled = Opt_gm0823.Checked
    End Sub

    Private Sub Opt_gm08_Tzi_2_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0825.CheckedChanged, Opt_gm0826.CheckedChanged
        Gpb_gm0819.Enabled = Opt_gm0826.Checked
    End Sub
    ''' <summary>
    ''' Shows the panel and label for the active method, then recomputes the values and redraws the
    ''' graph with the current option states.
    ''' </summary>
    Private Sub Opt_gm0882_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0882.CheckedChanged, Opt_gm0883.CheckedChanged
        Pnl_gm0882.Visible = Opt_gm0882.Checked
        Lbl_gm0881.Visible = Opt_gm0882.Checked
        Pnl_gm0881.Visible = Opt_gm0883.Checked
        Lbl_gm0882.Visible = Opt_gm0883.Checked
        If Opt_gm0883.Checked = True Then
            Set_Nr_Nq_K(0)
        Else
            Set_Nr_Nq_G(0)
        End If
        Draw_NrNq_Graph(Pic_gm0801, Opt_gm0881.Checked, Opt_gm0882.Checked)
    End Sub


    ''' <summary>
    ''' Enables the input groups for the chosen option and redraws the graph, because the graph
    ''' depends on Opt_gm0881.
    ''' </summary>
    Private Sub Opt_gm0880_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0880.CheckedChanged, Opt_gm0881.CheckedChanged
        Pnl_gm0880.Enabled = Opt_gm0880.Checked
        Gpb_gm0880.Enabled = Opt_gm0880.Checked
        Gpb_gm0881.Enabled = Opt_gm0881.Checked
        Draw_NrNq_Graph(Pic_gm0801, Opt_gm0881.Checked, Opt_gm0882.Checked)
    End Sub

    ''' <summary>
    ''' Reads the help indices from the button name. For Bt_Help0803, Mid(name, 8, 2) gives "08" and
    ''' Mid(name, 11, 1) gives "3", so HlpEXE is started with HlpNm(8, 3).
    ''' </summary>
    Private Sub Bt_Help_Click(sender As Object, e As EventArgs) Handles Bt_Help0800.Click, Bt_Help0801.Click, Bt_Help0802.Click, Bt_Help0803.Click, Bt_Help0804.Click
        Dim bt As Button
        Dim nn, ll As Integer
        bt = sender
        nn = Val(Mid(bt.Name, 8, 2))
        ll = Val(Mid(bt.Name, 11, 1))
        Process.Start(HlpEXE, HlpNm(nn, ll))
    End Sub

    ''' <summary>
    ''' The text box is editable only while Opt_gm0866 is chosen among the four options.
    ''' </summary>
    Private Sub Opt_gm0866_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm0866.CheckedChanged, Opt_gm0867.CheckedChanged, Opt_gm0868.CheckedChanged, Opt_gm0869.CheckedChanged
        Txt_gm0841.Enabled = Opt_gm0866.Checked
    End Sub

End Class
