''' <summary>
''' Renders a semi-logarithmic chart into a new bitmap on the given PictureBox, with the x axis
''' running from 15 to 50 and a log10 y axis running from 1 to 200. Grid, labels and curves all use
''' one mapping, pixel x = (x - xmin) * dx + ddx and pixel y = (ymax - log10(value)) * dy + 10, so
''' they line up. After the light-gray grid and captions, it draws a red curve labelled Nq and a
''' sky-blue curve labelled Nγ. These come from the Nrq arrays when ksw is True, and otherwise from
''' Cal_NrNq_K sampled every 0.1 along x.
''' </summary>
Module Draw_NrNq
    Public Sub Draw_NrNq_Graph(Pic_gm As PictureBox, sw As Boolean, ksw As Boolean)

        Dim xmin, ymin As Single
        Dim xmax, ymax As Single
        Dim Pic_L, Pic_W, Pic_H As Integer

        Dim ddy, ddx As Integer

        Dim dx, dy As Single
        Dim Lx, Ly As Integer
        Dim Rx, Ry As Integer
        Dim xpx As Single
        Dim yx, ypx As Single

        Dim x As Single
        Dim y As Double
        Dim x0, x1, y0 As Single
        Dim x_L, y_L As Integer

        Dim x_max, y_max As Single

        Dim outs As String

        Dim ft1 = New Font("ＭＳ ゴシック", 9)
        Dim ft2 = New Font("ＭＳ ゴシック", 12)
        Dim mg As Graphics

        Dim fillbrush As New SolidBrush(Color.FromArgb(200, 240, 240, 240))

        ' Left pixel offset added to every x coordinate, so x = 15 lands at pixel 50.
        ddx = 50

        xmin = 15
        xmax = 50

        ' The y range is held as log10 values, 0 to about 2.301, so every y value passes through
        ' Log10 before it is mapped.
        ymax = System.Math.Log10(200.0)
        ymin = System.Math.Log10(1.0)
        ' The old bitmap is disposed only after the PictureBox holds the new one, so the control
        ' never points at a disposed image.
        Dim oldImage As Image = Pic_gm.Image
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        mg = Graphics.FromImage(Pic_gm.Image) 'memory image

        Pic_L = Pic_gm.ClientRectangle.Left + 30
        Pic_W = Pic_gm.ClientRectangle.Width - 30

        ddy = Pic_gm.ClientRectangle.Top + 30
        Pic_H = Pic_gm.ClientRectangle.Height - 30

        ' The usable plot size is the client size less 60 pixels in each direction.
        x_L = Pic_W - Pic_L
        y_L = Pic_H - ddy

        x_max = (xmax - xmin)
        y_max = (ymax - ymin)

        ' Pixels per x unit and per decade: for a 400 x 300 client area, x_L = 340 gives dx ≈ 9.71
        ' and y_L = 240 gives dy ≈ 104.3.
        dx = x_L / x_max
        dy = y_L / y_max

        x0 = (xmin + xmax) / 2
        y0 = (ymin + ymax) / 2

        ' Recentring on the midpoint with the same spans that built dx and dy gives back 15 to 50
        ' and 0 to log10(200), up to rounding.
        xmin = x0 - x_L / dx / 2
        ymin = y0 - y_L / dy / 2
        xmax = x0 + x_L / dx / 2
        ymax = y0 + y_L / dy / 2

        '作図開始*********************************************************

        '罫線を描く-------------------------------------------------------
        For ia = 1 To 3
            ' Horizontal grid lines at 1 to 10 in steps of 1, 10 to 100 in steps of 10, then 100
            ' and 200; 300 exceeds the top of the axis and ends the last decade.
            For dys = 0.1 To 1 Step 0.1
                y = dys * (10 ^ ia)

                If y > 200 Then Exit For

                yx = System.Math.Log10(y) '作図座標に変換
                ypx = System.Math.Log10(y)

                x0 = xmin
                x1 = xmax

                ' Each line spans xmin to xmax; with dy ≈ 104.3, value 10 maps to Ly = Int((2.301
                ' - 1) * 104.3) + 10 = 145.
                Lx = Int((x0 - xmin) * dx) + ddx
                Ly = Int((ymax - yx) * dy) + 10

                Rx = Int((x1 - xmin) * dx) + ddx
                Ry = Int((ymax - ypx) * dy) + 10

                mg.DrawLine(Pens.LightGray, Lx, Ly, Rx, Ry)

                ' dys starts at exactly 0.1, so this matches the first line of each decade and
                ' labels 1, 10 and 100 just left of the axis.
                If dys = 0.1 Then
                    outs = StrTool.ValToStr(y, "##0", 5)
                    mg.DrawString(outs, ft1, Brushes.LightGray, CSng(Lx - Len(outs) * 12 / 2 - 5), CSng(Ly - 5))
                End If

            Next dys
        Next ia

        ' The y-axis caption is drawn one character at a time, stacked downward 17 pixels apart
        ' from y = 80.
        Lx = 80
        outs = "支"
        mg.DrawString(outs, ft2, Brushes.LightGray, 6, CSng(Lx))
        Lx = Lx + 17
        outs = "持"
        mg.DrawString(outs, ft2, Brushes.LightGray, 6, CSng(Lx))
        Lx = Lx + 17
        outs = "力"
        mg.DrawString(outs, ft2, Brushes.LightGray, 6, CSng(Lx))
        Lx = Lx + 17
        outs = "係"
        mg.DrawString(outs, ft2, Brushes.LightGray, 6, CSng(Lx))
        Lx = Lx + 17
        outs = "数"
        mg.DrawString(outs, ft2, Brushes.LightGray, 6, CSng(Lx))
        Lx = Lx + 17

        ' Vertical grid lines every 5 units from 15 to 50, each running from value 1 at the bottom
        ' to 200 at the top.
        For i As Integer = 15 To 50 Step 5

            x = i
            xpx = CSng(i)

            yx = System.Math.Log10(1)
            ypx = System.Math.Log10(200)

            Lx = Int((x - xmin) * dx) + ddx
            Ly = Int((ymax - yx) * dy) + 10
            Rx = Int((xpx - xmin) * dx) + ddx
            Ry = Int((ymax - ypx) * dy) + 10

            If i = 15 Then
                outs = Format(i, "#0")
                ' Shifting left by a quarter of 9 pixels per character roughly centres the number
                ' under its line.
                mg.DrawString(outs, ft1, Brushes.LightGray, CSng(Lx - Len(outs) * 9 / 2 / 2), CSng(Ly + 5))
            End If

            If i Mod 5 = 0 Then
                outs = Format(i, "#0")
                mg.DrawString(outs, ft1, Brushes.LightGray, CSng(Lx - Len(outs) * 9 / 2 / 2), CSng(Ly + 5))
            End If

            mg.DrawLine(Pens.LightGray, Lx, Ly, Rx, Ry)
        Next

        '----曲線の描画------

        '---支持力係数---
        If ksw = True Then

            ' n points give n - 1 segments joining index ia - 1 to ia. Each Nq value must be
            ' positive, because Log10 of zero or less gives -Infinity or NaN, which cannot convert
            ' to Integer.
            For ia As Integer = 1 To Nrq.n - 1

                x = Nrq.Ph(ia - 1)
                yx = System.Math.Log10(Nrq.Nq(ia - 1))
                xpx = Nrq.Ph(ia)
                ypx = System.Math.Log10(Nrq.Nq(ia))

                Lx = Int((x - xmin) * dx) + ddx
                Ly = Int((ymax - yx) * dy) + 10

                Rx = Int((xpx - xmin) * dx) + ddx
                Ry = Int((ymax - ypx) * dy) + 10

                mg.DrawLine(Pens.Red, Lx, Ly, Rx, Ry)

            Next

            ' Lx and Ly still hold the start of the last segment, so the label sits just right of
            ' the curve's end. With fewer than two points, they keep the values left by the
            ' vertical grid loop.
            outs = "N"
            mg.DrawString(outs, ft2, Brushes.Red, CSng(Lx + 10), CSng(Ly + 2))
            outs = "q"
            mg.DrawString(outs, ft1, Brushes.Red, CSng(Lx + 20), CSng(Ly + 6))

            For ia As Integer = 1 To Nrq.n - 1

                x = Nrq.Ph(ia - 1)
                yx = System.Math.Log10(Nrq.Nr(ia - 1))
                xpx = Nrq.Ph(ia)
                ypx = System.Math.Log10(Nrq.Nr(ia))

                Lx = Int((x - xmin) * dx) + ddx
                Ly = Int((ymax - yx) * dy) + 10

                Rx = Int((xpx - xmin) * dx) + ddx
                Ry = Int((ymax - ypx) * dy) + 10

                mg.DrawLine(Pens.SkyBlue, Lx, Ly, Rx, Ry)

            Next

            outs = "N"
            mg.DrawString(outs, ft2, Brushes.SkyBlue, CSng(Lx + 10), CSng(Ly + 2 - 18))
            outs = "γ"
            mg.DrawString(outs, ft1, Brushes.SkyBlue, CSng(Lx + 20), CSng(Ly + 6 - 18))

        Else

            ' Cal_NrNq_K.Cal_Nqk_K is sampled from x = 15 in steps of 0.1, about 350 segments.
            ' Loop While always draws at least one segment, and the Single sum can end slightly
            ' off 50.
            x = 15
            Do

                yx = System.Math.Log10(Cal_NrNq_K.Cal_Nqk_K(x))
                xpx = x + 0.1
                ypx = System.Math.Log10(Cal_NrNq_K.Cal_Nqk_K(xpx))

                Lx = Int((x - xmin) * dx) + ddx
                Ly = Int((ymax - yx) * dy) + 10

                Rx = Int((xpx - xmin) * dx) + ddx
                Ry = Int((ymax - ypx) * dy) + 10

                mg.DrawLine(Pens.Red, Lx, Ly, Rx, Ry)

                x = xpx
            Loop While xpx < 50

            ' Labels are anchored at the curve value for x = 40 rather than at the curve end.
            x = 40
            yx = System.Math.Log10(Cal_NrNq_K.Cal_Nqk_K(x))

            Lx = Int((x - xmin) * dx) + ddx
            Ly = Int((ymax - yx) * dy) + 10

            outs = "N"
            mg.DrawString(outs, ft2, Brushes.Red, CSng(Lx + 10), CSng(Ly + 2))
            outs = "q"
            mg.DrawString(outs, ft1, Brushes.Red, CSng(Lx + 20), CSng(Ly + 6))

            x = 15
            Do

                yx = System.Math.Log10(Cal_NrNq_K.Cal_Nrk_K(x))
                xpx = x + 0.1
                ypx = System.Math.Log10(Cal_NrNq_K.Cal_Nrk_K(xpx))

                Lx = Int((x - xmin) * dx) + ddx
                Ly = Int((ymax - yx) * dy) + 10

                Rx = Int((xpx - xmin) * dx) + ddx
                Ry = Int((ymax - ypx) * dy) + 10

                mg.DrawLine(Pens.SkyBlue, Lx, Ly, Rx, Ry)

                x = xpx
            Loop While xpx < 50

            x = 40
            yx = System.Math.Log10(Cal_NrNq_K.Cal_Nrk_K(x))

            Lx = Int((x - xmin) * dx) + ddx
            Ly = Int((ymax - yx) * dy) + 10

            outs = "N"
            mg.DrawString(outs, ft2, Brushes.SkyBlue, CSng(Lx + 10), CSng(Ly + 2 - 18))
            outs = "γ"
            mg.DrawString(outs, ft1, Brushes.SkyBlue, CSng(Lx + 20), CSng(Ly + 6 - 18))

        End If

        outs = "内部摩擦角(度)"
        mg.DrawString(outs, ft2, Brushes.LightGray, CSng(135), CSng(Pic_H + 10))

        ' The alpha-200 light-gray fill covers grid, curves and captions alike, leaving them
        ' faintly visible.
        If sw = True Then
            '再描画
            mg.FillRectangle(fillbrush, 0, 0, Pic_gm.Width, Pic_gm.Height)
        End If

        ' The Graphics, brush and fonts created here are released before returning, while the
        ' bitmap stays with the PictureBox.
        mg.Dispose()
        fillbrush.Dispose()
        ft1.Dispose()
        ft2.Dispose()

    End Sub
End Module
