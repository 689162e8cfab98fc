' Draws fixed schematic diagrams and one scaled coordinate plot onto a Graphics object supplied by
' the caller, then invalidates the matching PictureBox so it repaints from that surface. Several
' routines place shapes at hard-coded pixel offsets multiplied by a local factor scl of 1.25, and
' Boolean or integer switches (B, sw, tsw, csw, ssw) choose which variant of a diagram is drawn,
' highlighted or captioned. Draw_JBK instead reads point coordinates from a grid, fits them into
' the control and overlays levels read from NORNELOR. Two dashed pens and two brushes are shared
' module state, and Set_Jbk_And_Dos_Brush must run before the routines that fill with those
' brushes.
Imports Include

Module Draw_Gmn
    ''' <summary>
    ''' Module-level pens shared by Draw_JBK and Draw_Dos_Pos; each of those sets DashStyle to Dash
    ''' on every call, so the dashed style persists for any later user of these pens.
    ''' </summary>
    Private Dot_BPen As New System.Drawing.Pen(System.Drawing.Color.Blue, 1)
    Private Dot_MPen As New System.Drawing.Pen(System.Drawing.Color.Magenta, 1)
    ''' <summary>
    ''' Both brushes stay Nothing until Set_Jbk_And_Dos_Brush runs; Jbk_Brush is half-transparent
    ''' gray (alpha 128) for the ground polygon in Draw_JBK, and Dos_Brush is opaque brown with the
    ''' same RGB that Draw_Khn clears to.
    ''' </summary>
    Private Jbk_Brush As System.Drawing.SolidBrush
    Private Dos_Brush As System.Drawing.SolidBrush
    ''' <summary>
    ''' Builds the two shared brushes; call it before Draw_JBK, Draw_Dos_Pos or Draw_Gyk_Pos, since
    ''' each later call replaces both references with new brushes.
    ''' </summary>
    Public Sub Set_Jbk_And_Dos_Brush()
        Jbk_Brush = New System.Drawing.SolidBrush(Color.FromArgb(128, 128, 128, 128))
        Dos_Brush = New System.Drawing.SolidBrush(Color.FromArgb(255, 165, 82, 25))
    End Sub
    ''' <summary>
    ''' Draws a fixed cross-section: brown background, black upper band, two vertical blue piles and
    ''' captions. B picks between two structures: False adds a gray seven-sided outline (yk), a
    ''' black block right of the second pile and two orange markers; True adds a thin light-blue
    ''' slab between the piles and extends the white top line to the right edge. sw = 0 draws yellow
    ''' letters a to h with lime dimension marks; any other sw draws water-level captions whose
    ''' wording again depends on B.
    ''' </summary>
    Public Sub Draw_Khn(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal B As Boolean, ByVal sw As Integer)
        Dim str As String                  '表示文字格納用
        Dim x, y As Long                            '座標
        ' Seven vertices filled in order through the counter x, which ends at 7; this outline is
        ' only drawn when B is False.
        Dim yk(6) As Point
        Dim sx, sy As Long
        Dim PicW As Single
        ' Every layout constant below is multiplied by scl, so changing this one value rescales
        ' the drawing except the plain pixel offsets (2, 3, 5) used for arrowheads, slab height
        ' and pile width.
        Dim scl As Single = 1.25

        PicW = Pic_gm.ClientRectangle.Width                         'Pic_BMの幅 
        ' sy is Long, so 90 * 1.25 = 112.5 rounds to the even neighbour 112; the other Long and
        ' Point assignments below round from Single the same way.
        sy = 90 * scl
        x = 0
        ' Traced with scl 1.25 and sy 112, the vertices come out as (88,62), (88,134), (94,134),
        ' (242,134), (242,96), (121,96) and (112,62): a vertical left edge, a bottom edge, a step
        ' up on the right and a slanted return to the start.
        yk(x).X = 70 * scl
        yk(x).Y = sy - 40 * scl
        x = x + 1
        yk(x).X = 70 * scl
        yk(x).Y = sy + 18 * scl
        x = x + 1
        yk(x).X = 70 * scl + 5 * scl
        yk(x).Y = sy + 18 * scl
        x = x + 1
        yk(x).X = 70 * scl + 5 * scl + 119 * scl
        yk(x).Y = sy + 18 * scl
        x = x + 1
        yk(x).X = 70 * scl + 5 * scl + 119 * scl
        yk(x).Y = sy - 13 * scl
        x = x + 1
        yk(x).X = 27 * scl + 70 * scl
        yk(x).Y = sy - 13 * scl
        x = x + 1
        yk(x).X = 90 * scl
        yk(x).Y = sy - 40 * scl
        x = x + 1

        ' Both fonts are created on every call and disposed at the end of the method.
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 12)
        Dim fn2 As New System.Drawing.Font("ＭＳ ゴシック", 11)

        With Pic_bm
            ' Clearing to brown first means every area not painted later, below the black band and
            ' beside or between the piles, keeps that ground colour.
            .Clear(Color.FromArgb(165, 82, 25))                         '消去
            ' The black band covers the full width from the top down to one pixel past sy, so the
            ' white line drawn later at pre_y = sy sits on its lower edge.
            .FillRectangle(Brushes.Black, 0, 0, PicW, sy + 1)
            ' Black block left of the first pile, 96.25 wide and 126.25 tall, starting at sy.
            .FillRectangle(Brushes.Black, 0, sy, 77 * scl, 101 * scl)
            ' x and y are Long, so 77 * scl = 96.25 becomes 96; pre_x and pre_y keep this
            ' left-pile anchor for the dimension marks drawn later.
            x = 77 * scl
            y = sy
            Dim pre_x As Long = x
            Dim pre_y As Long = y
            ' bko_x starts as the left pile's x and is switched to the right pile before the
            ' dimension labels use it; bko_y = 112 + 310 = 422 is the level of the f line near the
            ' pile bottoms.
            Dim bko_x As Long = 77 * scl
            Dim bko_y As Long = sy + 248 * scl
            If B = False Then
                ' Only the B False layout gets the matching black block to the right of the second
                ' pile.
                .FillRectangle(Brushes.Black, 186 * scl, sy, 77 * scl, 101 * scl)
                .FillPolygon(Brushes.Gray, yk)
                .DrawPolygon(System.Drawing.Pens.White, yk)
                ' In this layout the white line at pre_y runs only from just left of the first
                ' pile to the second pile at 232.5.
                .DrawLine(System.Drawing.Pens.White, 75 * scl, pre_y, 186 * scl, pre_y)

                '上載荷座標

                .FillRectangle(Brushes.Orange, 32 * scl, sy + 82 * scl, 43 * scl, 19 * scl)
                ' Orange markers on both outer sides start 102.5 below sy and are 53.75 by 23.75
                ' pixels; the g and h marks below point at their top and bottom edges.
                .FillRectangle(Brushes.Orange, 188 * scl, sy + 82 * scl, 43 * scl, 19 * scl)
                ' Each letter gets a vertical lime stem leading away from the marker edge, with a
                ' two-line arrowhead at the edge; the arrowhead spreads are unscaled 2 and 5
                ' pixels.
                If sw = 0 Then
                    str = "g"
                    .DrawString(str, fn, Brushes.Yellow, 46 * scl + 2, sy + 81 * scl - 15 * scl)
                    .DrawLine(Pens.Lime, 46 * scl, sy + 81 * scl, 46 * scl, sy + 81 * scl - 10 * scl)
                    .DrawLine(Pens.Lime, 46 * scl, sy + 81 * scl, 46 * scl + 2, sy + 81 * scl - 5)
                    .DrawLine(Pens.Lime, 46 * scl, sy + 81 * scl, 46 * scl - 2, sy + 81 * scl - 5)
                    .DrawLine(Pens.Lime, 46 * scl, sy + 101 * scl, 46 * scl, sy + 101 * scl + 10 * scl)
                    .DrawLine(Pens.Lime, 46 * scl, sy + 101 * scl, 46 * scl + 2, sy + 101 * scl + 5)
                    .DrawLine(Pens.Lime, 46 * scl, sy + 101 * scl, 46 * scl - 2, sy + 101 * scl + 5)
                    str = "h"
                    .DrawString(str, fn, Brushes.Yellow, 204 * scl + 2, sy + 81 * scl - 15 * scl)
                    .DrawLine(Pens.Lime, 204 * scl, sy + 81 * scl, 204 * scl, sy + 81 * scl - 10 * scl)
                    .DrawLine(Pens.Lime, 204 * scl, sy + 81 * scl, 204 * scl + 2, sy + 81 * scl - 5)
                    .DrawLine(Pens.Lime, 204 * scl, sy + 81 * scl, 204 * scl - 2, sy + 81 * scl - 5)
                    .DrawLine(Pens.Lime, 204 * scl, sy + 101 * scl, 204 * scl, sy + 101 * scl + 10 * scl)
                    .DrawLine(Pens.Lime, 204 * scl, sy + 101 * scl, 204 * scl + 2, sy + 101 * scl + 5)
                    .DrawLine(Pens.Lime, 204 * scl, sy + 101 * scl, 204 * scl - 2, sy + 101 * scl + 5)
                End If
            Else
                ' With B True there is no black block on the right, so the white line continues
                ' across to the client width.
                .DrawLine(System.Drawing.Pens.White, 75 * scl, pre_y, PicW, pre_y)
            End If
            If B = True Then

                ' A slab 3 pixels high and 136.25 wide, starting at the left pile 22.5 pixels
                ' below pre_y, so it spans the gap to the right pile at 232.
                .FillRectangle(Brushes.LightSkyBlue, bko_x, pre_y + 18 * scl, 109 * scl, 3)
                .DrawRectangle(System.Drawing.Pens.White, bko_x, pre_y + 18 * scl, 109 * scl, 3)
            End If
            ' Each pile is 5 pixels wide, offset by -2 so it is centred on its x, and 311.25
            ' pixels tall from pre_y; the fill comes before the outline so the white border stays
            ' visible.
            .FillRectangle(Brushes.DodgerBlue, bko_x - 2, pre_y, 5, 249 * scl)
            .DrawRectangle(System.Drawing.Pens.White, bko_x - 2, pre_y, 5, 249 * scl)
            ' 186 * 1.25 = 232.5 rounds to 232; from here bko_x means the right pile, and the e
            ' dimension and f line below rely on that.
            bko_x = 186 * scl
            .FillRectangle(Brushes.DodgerBlue, bko_x - 2, pre_y, 5, 249 * scl)
            .DrawRectangle(System.Drawing.Pens.White, bko_x - 2, pre_y, 5, 249 * scl)

            ' Letters sit 15*scl above their lime guide lines, which run from x 12.5 to 81.25,
            ' left of the left pile.
            If sw = 0 Then
                If Not B Then
                    ' Mark a lies 40*scl above pre_y, level with the top of the gray outline,
                    ' which exists only when B is False.
                    str = "a"
                    .DrawString(str, fn, Brushes.Yellow, 15 * scl, pre_y - 15 * scl - 40 * scl)
                    .DrawLine(Pens.Lime, 10 * scl, pre_y - 40 * scl, 65 * scl, pre_y - 40 * scl)
                End If
                str = "b"
                .DrawString(str, fn, Brushes.Yellow, 15 * scl, pre_y - 15 * scl)
                .DrawLine(Pens.Lime, 10 * scl, pre_y, 65 * scl, pre_y)
                str = "c"
                .DrawString(str, fn, Brushes.Yellow, 15 * scl, pre_y + 18 * scl - 15 * scl)
                .DrawLine(Pens.Lime, 10 * scl, pre_y + 18 * scl, 65 * scl, pre_y + 18 * scl)
                str = "d"
                .DrawString(str, fn, Brushes.Yellow, 15 * scl, sy + 100 * scl - 15 * scl)
                .DrawLine(Pens.Lime, 10 * scl, sy + 101 * scl, 65 * scl, sy + 101 * scl)
                str = "e"
                ' The e label is centred between the piles, (232 + 96) / 2 - 12.5 = 151.5, above a
                ' horizontal dimension at pre_y + 337.5 with end ticks and inward-facing
                ' arrowheads.
                .DrawString(str, fn, Brushes.Yellow, (bko_x + pre_x) / 2 - 10 * scl, pre_y + 270 * scl - 15 * scl)
                .DrawLine(Pens.Lime, pre_x, pre_y + 270 * scl - 10 * scl, pre_x, pre_y + 270 * scl + 10 * scl)
                .DrawLine(Pens.Lime, bko_x, pre_y + 270 * scl - 10 * scl, bko_x, pre_y + 270 * scl + 10 * scl)
                .DrawLine(Pens.Lime, pre_x, pre_y + 270 * scl, bko_x, pre_y + 270 * scl)
                .DrawLine(Pens.Lime, pre_x, pre_y + 270 * scl, pre_x + 5, pre_y + 270 * scl + 2)
                .DrawLine(Pens.Lime, pre_x, pre_y + 270 * scl, pre_x + 5, pre_y + 270 * scl - 2)
                .DrawLine(Pens.Lime, bko_x, pre_y + 270 * scl, bko_x - 5, pre_y + 270 * scl + 2)
                .DrawLine(Pens.Lime, bko_x, pre_y + 270 * scl, bko_x - 5, pre_y + 270 * scl - 2)
                str = "f"
                .DrawString(str, fn, Brushes.Yellow, 15 * scl, bko_y - 15 * scl)
                ' The f line runs from the left margin to two pixels past the right pile's centre,
                ' one pixel below bko_y.
                .DrawLine(Pens.Lime, 10 * scl, bko_y + 1, bko_x + 2, bko_y + 1)
                .DrawString("港外", fn2, Brushes.White, 5, 5)
                ' The right-hand caption is placed 47.5 pixels in from the client width so it
                ' follows the control's size.
                .DrawString("港内", fn2, Brushes.White, Pic_gm.ClientRectangle.Width - 38 * scl, 5)
                .DrawString("前列", fn2, Brushes.White, 40 * scl, 40 * scl + sy)
                .DrawString("後列", fn2, Brushes.White, 194 * scl, 40 * scl + sy)
            Else
                ' For any sw other than 0, pre_y is reused as a plain y for the caption rows; the
                ' piles and marks were already drawn from its earlier value.
                If B = True Then
                    pre_y = 50 * scl
                    str = "H.W.L."
                    .DrawString(str, fn2, Brushes.Aqua, 15 * scl, pre_y - 15 * scl)
                    .DrawLine(Pens.DeepSkyBlue, 10 * scl, pre_y, 65 * scl, pre_y)
                    pre_y = 90 * scl
                    str = "L.W.L."
                    .DrawString(str, fn2, Brushes.Aqua, 15 * scl, pre_y - 15 * scl)
                    .DrawLine(Pens.DeepSkyBlue, 10 * scl, pre_y, 65 * scl, pre_y)
                    pre_y = 80 * scl
                    str = "残留水位"
                    .DrawString(str, fn2, Brushes.Aqua, 196 * scl, pre_y - 15 * scl)
                    .DrawLine(Pens.DeepSkyBlue, 196 * scl, pre_y, 251 * scl, pre_y)
                Else
                    pre_y = 50 * scl
                    str = "前面水位"
                    .DrawString(str, fn2, Brushes.Aqua, 10 * scl, pre_y - 15 * scl)
                    .DrawLine(Pens.DeepSkyBlue, 10 * scl, pre_y, 65 * scl, pre_y)
                    pre_y = 80 * scl
                    str = "背面水位"
                    .DrawString(str, fn2, Brushes.Aqua, 196 * scl, pre_y - 15 * scl)
                    .DrawLine(Pens.DeepSkyBlue, 196 * scl, pre_y, 251 * scl, pre_y)
                End If
            End If
        End With
        ' Invalidate after drawing makes the PictureBox repaint from the surface just drawn.
        fn.Dispose()
        fn2.Dispose()
        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Fills a red arrow-shaped polygon whose tail starts at (sx, sy) and whose tip points right,
    ''' 16 pixels away; its size is in unscaled pixels.
    ''' </summary>
    Public Sub Draw_Arrow(ByVal Pic_bm As Graphics, ByVal sx As Single, ByVal sy As Single)
        Dim x, y As Integer
        ' xx and yy hold relative steps between successive vertices, not absolute points; seven
        ' are written by hand and seven more are mirrored from them.
        Dim xx(13) As Single
        Dim yy(13) As Single
        Dim arw(14) As System.Drawing.Point
        x = 0
        ' The first seven steps are (0,-2), (8,0), (-3,-4), (0,-3), (3,0), (8,8) and (0,1); they
        ' sum to (16,0), which carries the outline from the tail to the tip along its upper half.
        xx(x) = 0 : yy(x) = -2
        x = x + 1
        xx(x) = 8 : yy(x) = 0
        x = x + 1
        xx(x) = -3 : yy(x) = -4
        x = x + 1
        xx(x) = 0 : yy(x) = -3
        x = x + 1
        xx(x) = 3 : yy(x) = 0
        x = x + 1
        xx(x) = 8 : yy(x) = 8
        x = x + 1
        xx(x) = 0 : yy(x) = 1
        x = x + 1
        ' Step x+y is step x-y-1 with its X negated, walked in reverse, e.g. xx(8) = -xx(5) = -8
        ' with yy(8) = 8; this retraces the upper half below the centre line and brings the total
        ' back to (0,0), closing the shape.
        For y = 0 To x - 1
            xx(x + y) = -xx(x - y - 1)
            yy(x + y) = yy(x - y - 1)
        Next y

        x = 0
        arw(x).X = sx : arw(x).Y = sy
        ' Running sum of the 14 steps into the 15 points gives offsets (0,0), (0,-2), (8,-2),
        ' (5,-6), (5,-9), (8,-9), (16,-1), (16,0), (16,1), (8,9), (5,9), (5,6), (8,2), (0,2) and
        ' (0,0): a shaft 4 high from x 0 to 8 and a head reaching x 16.
        For y = 0 To arw.Length - 2
            arw(y + 1).X = arw(y).X + xx(y) : arw(y + 1).Y = arw(y).Y + yy(y)
        Next y
        Pic_bm.FillPolygon(Brushes.Red, arw)
    End Sub
    ''' <summary>
    ''' Draws a black panel with a reference soil column on the left, two Draw_Arrow marks, and two
    ''' more columns headed ① and ②, whose contents and the explanatory text on the right are chosen
    ''' by tsw 0 to 3. Any other tsw leaves only the reference column, marks and headers. Columns
    ''' start at x 25, 157.5 and 290, which are 106*scl = 132.5 pixels apart.
    ''' </summary>
    Public Sub Draw_Jsn_CD(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal tsw As Integer)
        Dim ekr(2) As System.Drawing.Point
        Dim sx, sy, px, py, k_bko_x, k_bko_y As Single
        Dim PicW, PicH As Single
        Dim scl As Single = 1.25
        ' kgh shifts every column and most labels right by 10 pixels.
        Dim kgh As Single = 10        '←未の文字列数分、基準の距離を移動する
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 11)
        Dim fn2 As New System.Drawing.Font("ＭＳ ゴシック", 9)

        PicW = Pic_gm.ClientRectangle.Width                         'Pic_BMの幅 
        PicH = Pic_gm.ClientRectangle.Height                        'Pic_BMの高さ
        With Pic_bm
            .Clear(Color.Black)
            ' px = 12*1.25 + 10 = 25; band tops are 28.75, 70 and 140 with heights 38.75, 67.5 and
            ' 58.75, leaving 2.5-pixel gaps, and every case below repeats these y values.
            px = 12 * scl + kgh
            py = 23 * scl
            .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)  '砂質土①
            py = 56 * scl
            .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)  '粘性土①
            py = 112 * scl
            .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)  '砂質土②
            ' Labels sit inside the three reference bands at y 41.25, 97.5 and 162.5; the DL
            ' captions go above the column at y 12.5 and below it at y 200.
            .DrawString("砂質土", fn, Brushes.Black, 30 * scl + kgh, 33 * scl)
            .DrawString("粘性土", fn, Brushes.Black, 30 * scl + kgh, 78 * scl)
            .DrawString("砂質土", fn, Brushes.Black, 30 * scl + kgh, 130 * scl)
            .DrawString("DL", fn, Brushes.White, 74 * scl + kgh, 10 * scl)
            .DrawString("DL-10.0 m", fn, Brushes.White, 34 * scl + kgh, 160 * scl)

            ' Both marks sit at y 101.25, within the clay band's height, just right of the
            ' reference column (x 131.25) and of the second column (x 263.75).
            Draw_Arrow(Pic_bm, 97 * scl + kgh, 81 * scl)    '↑Ｇ＿１
            Draw_Arrow(Pic_bm, 203 * scl + kgh, 81 * scl)   '↑Ｇ＿２
            ' Header x is column start + 50, half the 100-pixel band width, minus 8 for the glyph,
            ' e.g. 25 + 50 + 132.5 - 8 = 199.5 for ①.
            .DrawString("①", fn, Brushes.White, px + 40 * scl + 106 * scl * 1 - 8, 10 * scl)
            .DrawString("②", fn, Brushes.White, px + 40 * scl + 106 * scl * 2 - 8, 10 * scl)
            Dim k, EX, EY As Single
            Dim ppx, ppy As Single
            ' Each case advances px by 132.5 twice, so the block before the 第２図 banner fills the
            ' second column and the block after it fills the third.
            Select Case tsw
                Case 0
                    px = px + 106 * scl
                    py = 23 * scl
                    sy = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)      '第１図砂質土①
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第１図粘性土①
                    py = 112 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)      '第１図砂質土②
                    ' ppx = 140*1.25 + 10 = 185 puts k1 and k2 near the middle of the second
                    ' column; the k2 label's y comes from py, which is 140 at that point, not from
                    ' EY.
                    ppx = 140 * scl + kgh
                    ppy = 55 * scl
                    .DrawString("k", fn, Brushes.Black, ppx - 12, ppy - 1 - 15)
                    .DrawString("1", fn2, Brushes.Black, ppx - 7, ppy - 1 - 10)
                    EX = 140 * scl + kgh
                    EY = 111 * scl
                    .DrawString("k", fn, Brushes.Black, EX - 12, py - 1 - 15)
                    .DrawString("2", fn2, Brushes.Black, EX - 7, py - 1 - 10)
                    '******************************************
                    '***第２図
                    '******************************************
                    px = px + 106 * scl
                    py = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)  '第２図砂質土①
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第２図粘性土①
                    py = 112 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)      '第２図砂質土②
                    py = 56 * scl
                    ' Each horizontal arrow is a 3-pixel bar from the column's left edge plus a
                    ' triangle ekr whose base is at the bar's end and whose tip is 6*scl = 7.5
                    ' pixels further; at px 290 and py 70 the bar is 47.5 long and the tip lands
                    ' at x 345.
                    sx = px : sy = py - 2
                    ekr(0).X = px + 38 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 38 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 44 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 38 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("k", fn, Brushes.Black, px + 2, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.Black, px + 7, py - 1 - 10 * scl)
                    .DrawString("→", fn, Brushes.Blue, px + 11, py - 1 - 15 * scl)

                    .DrawString("P", fn, Brushes.OrangeRed, px + 25 * scl, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.OrangeRed, px + 30 * scl, py - 1 - 10 * scl)
                    py = 112 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 49 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 49 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 55 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 49 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("k", fn, Brushes.Black, px + 2, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.Black, px + 7, py - 1 - 10 * scl)

                    .DrawString("→", fn, Brushes.Blue, px + 11, py - 1 - 15 * scl)

                    .DrawString("P", fn, Brushes.OrangeRed, px + 25 * scl, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.OrangeRed, px + 30 * scl, py - 1 - 10 * scl)

                    ' The text block starts from the panel's horizontal centre (PicW/2 + 10 - 20),
                    ' with the ① and ② rows 62.5 pixels apart and each marker 25 pixels left of
                    ' its row.
                    px = PicW / 2 + kgh - 20
                    py = 20 * scl
                    .DrawString("①", fn, Brushes.White, px - 20 * scl, py)
                    .DrawString("粘性土層の上限・下限でみかけの震度を算出します", fn, Brushes.White, px, py)
                    py = py + 50 * scl
                    .DrawString("②", fn, Brushes.White, px - 20 * scl, py)
                    .DrawString("①で算出したみかけの震度を用いて土圧強度を算定します", fn, Brushes.White, px, py)

                ' The second column paints the lower band in clay colour, showing the span from
                ' the clay top to the bottom as one clay layer, with an OrangeRed P1 arrow at its
                ' top and a CornflowerBlue arrow at its bottom.
                Case 1
                    px = px + 106 * scl
                    py = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)      '第１図砂質土①
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第１図粘性土①

                    py = 56 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 28 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 28 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 34 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 28 * scl, 3 * scl)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("P", fn, Brushes.OrangeRed, px + 10 * scl, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.OrangeRed, px + 15 * scl, py - 1 - 10 * scl)

                    py = 112 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 47 * scl)       '第１図粘性土①
                    ' sy = 140 - 2 + 58.75 + 1 = 197.75 places this bar at the bottom edge of the
                    ' 58.75-high band, and the triangle's y values use the same +47*scl+1 shift.
                    sx = px : sy = py - 2 + 47 * scl + 1
                    ekr(0).X = px + 48 * scl : ekr(0).Y = py - 1 - 4 + 47 * scl + 1
                    ekr(1).X = px + 48 * scl : ekr(1).Y = py - 1 + 4 + 47 * scl + 1
                    ekr(2).X = px + 54 * scl : ekr(2).Y = py - 1 + 47 * scl + 1
                    .FillRectangle(Brushes.CornflowerBlue, sx, sy, 48 * scl, 3)
                    .FillPolygon(Brushes.CornflowerBlue, ekr)

                    '******************************************
                    '***第２図
                    '******************************************
                    px = px + 106 * scl
                    py = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)       '第２図砂質土①
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第２図粘性土①

                    sx = px : sy = py - 2
                    ekr(0).X = px + 28 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 28 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 34 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 28 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("P", fn, Brushes.OrangeRed, px + 10 * scl, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.OrangeRed, px + 15 * scl, py - 1 - 10 * scl)
                    ' The P1 arrow's tip is kept so a blue line can join it to the tip of the gray
                    ' arrow at the column bottom.
                    ppx = ekr(2).X
                    ppy = ekr(2).Y

                    py = 112 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)       '第２図砂質土①
                    sx = px : sy = py - 2 + 47 * scl + 1
                    ekr(0).X = px + 48 * scl : ekr(0).Y = py - 1 - 4 + 47 * scl + 1
                    ekr(1).X = px + 48 * scl : ekr(1).Y = py - 1 + 4 + 47 * scl + 1
                    ekr(2).X = px + 54 * scl : ekr(2).Y = py - 1 + 47 * scl + 1
                    .FillRectangle(Brushes.Gray, sx, sy, 48 * scl, 3)
                    .FillPolygon(Brushes.Gray, ekr)
                    sx = ekr(2).X : sy = ekr(2).Y
                    ' The blue line runs from (px+42.5, 69) to (px+67.5, 198.75), before rounding
                    ' to whole pixels.
                    .DrawLine(Pens.Blue, ppx, ppy, sx, sy)
                    py = 112 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 39 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 39 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 45 * scl : ekr(2).Y = py - 1
                    ' The P2 arrow is 48.75 long, so with px 290 its tip at x 346.25 falls on the
                    ' blue line, which passes about x 346 at this bar's y of 139.
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 39 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("P", fn, Brushes.OrangeRed, px + 20 * scl, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.OrangeRed, px + 25 * scl, py - 1 - 10 * scl)
                    ' Explanation rows step by 16*scl = 20 pixels, with the ② block a further 62.5
                    ' pixels down.
                    px = PicW / 2 + kgh - 20 * scl
                    py = 20 * scl
                    .DrawString("①", fn, Brushes.White, px - 20, py)
                    .DrawString("DL～DL-10.0m間の粘性土層の上限位置はそのままで", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("下限位置のみDL-10.0とし、その間を同一の粘性土層として", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("みかけの震度および土圧強度を計算します", fn, Brushes.White, px, py)
                    py = py + 50 * scl
                    .DrawString("②", fn, Brushes.White, px - 20 * scl, py)
                    .DrawString("①で計算した土圧強度を元に直線補間を行い", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("粘性土層の下限位置での土圧強度を算出します", fn, Brushes.White, px, py)

                ' The second column is all clay colour with CornflowerBlue arrows at its top
                ' (26.25 long) and bottom; the third column keeps sand, clay and sand, joins gray
                ' top and bottom arrow tips with a blue line, and adds P1 and P2 arrows at the
                ' clay and lower sand tops.
                Case 2
                    px = px + 106 * scl
                    py = 23 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 31 * scl)       '第１図粘性土
                    sx = px : sy = py - 2
                    ekr(0).X = px + 21 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 21 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 27 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.CornflowerBlue, sx, sy, 21 * scl, 3)
                    .FillPolygon(Brushes.CornflowerBlue, ekr)
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第１図粘性土①
                    py = 112 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 47 * scl)       '第１図粘性土②
                    sx = px : sy = py - 2 + 47 * scl + 1
                    ekr(0).X = px + 48 * scl : ekr(0).Y = py - 1 - 4 + 47 * scl + 1
                    ekr(1).X = px + 48 * scl : ekr(1).Y = py - 1 + 4 + 47 * scl + 1
                    ekr(2).X = px + 54 * scl : ekr(2).Y = py - 1 + 47 * scl + 1
                    .FillRectangle(Brushes.CornflowerBlue, sx, sy, 48 * scl, 3)
                    .FillPolygon(Brushes.CornflowerBlue, ekr)

                    '******************************************
                    '***第２図
                    '******************************************
                    px = px + 106 * scl
                    py = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)       '第２図砂質土①
                    sx = px : sy = py - 2
                    ekr(0).X = px + 21 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 21 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 27 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.Gray, sx, sy, 21 * scl, 3)
                    .FillPolygon(Brushes.Gray, ekr)
                    ' The top gray arrow's tip, (px+33.75, 27.75) before rounding, is stored as
                    ' the start of the blue line.
                    ppx = ekr(2).X : ppy = ekr(2).Y
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第２図粘性土①
                    py = 112 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)       '第２図砂質土②
                    sx = px : sy = py - 2 + 47 * scl + 1
                    ekr(0).X = px + 48 * scl : ekr(0).Y = py - 1 - 4 + 47 * scl + 1
                    ekr(1).X = px + 48 * scl : ekr(1).Y = py - 1 + 4 + 47 * scl + 1
                    ekr(2).X = px + 54 * scl : ekr(2).Y = py - 1 + 47 * scl + 1
                    .FillRectangle(Brushes.Gray, sx, sy, 48 * scl, 3)
                    .FillPolygon(Brushes.Gray, ekr)
                    sx = ekr(2).X : sy = ekr(2).Y
                    .DrawLine(Pens.Blue, ppx, ppy, sx, sy)

                    ' P1 (35 long) and P2 (48.75 long) end close to the blue line at their depths;
                    ' with px 290, P1's tip is at x 332.5 where the line passes about x 332 at y
                    ' 69.
                    py = 56 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 28 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 28 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 34 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 28 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("P", fn, Brushes.OrangeRed, px + 10 * scl, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.OrangeRed, px + 15 * scl, py - 1 - 10 * scl)
                    py = 112 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 39 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 39 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 45 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 39 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("P", fn, Brushes.OrangeRed, px + 20 * scl, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.OrangeRed, px + 25 * scl, py - 1 - 10 * scl)
                    px = PicW / 2 + kgh - 20 * scl
                    py = 20 * scl
                    .DrawString("①", fn, Brushes.White, px - 20, py)
                    .DrawString("DL～DL-10.0m間を同一の粘性土層として", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("みかけの震度および土圧強度を計算します", fn, Brushes.White, px, py)
                    py = py + 50 * scl
                    .DrawString("②", fn, Brushes.White, px - 20, py)
                    .DrawString("①で計算した土圧強度を元に直線補間を行い", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("粘性土層の下限位置での土圧強度を算出します", fn, Brushes.White, px, py)

                ' The second column gets a blue line from (px+76.25, 28.75) down to its
                ' bottom-left corner (px, 198.75), gray dots at both ends and OrangeRed dots for
                ' k1 and k2; the third column repeats case 0's k1 to P1 and k2 to P2 arrows.
                Case 3
                    px = px + 106 * scl
                    py = 23 * scl
                    sy = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)       '第1図砂質土①
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第1図粘性土①
                    py = 112 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)     '第1図砂質土②
                    sx = px + 61 * scl
                    EX = px + 0 * scl : EY = py + 47 * scl
                    .DrawLine(Pens.Blue, sx, sy, EX, EY)
                    .FillEllipse(Brushes.Gray, sx - 2, sy - 2, 5, 5)
                    .FillEllipse(Brushes.Gray, EX - 2, EY - 2, 5, 5)
                    ' ppx = 175 + 31.25 + 10 = 216.25; with px 157.5 the blue line passes about x
                    ' 215.8 at y 68.75, so this dot sits on it at the clay top.
                    ppx = 140 * scl + 25 * scl + kgh
                    ppy = 55 * scl
                    .FillEllipse(Brushes.OrangeRed, ppx - 2, ppy - 2, 5, 5)
                    .DrawString("k", fn, Brushes.Black, ppx - 12 * scl, ppy - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.Black, ppx - 7, ppy - 1 - 10 * scl)

                    Dim ekx, eky As Single
                    ' The k2 dot at (185, 138.75) likewise lies near the line, which passes about
                    ' x 184.4 at that y.
                    EX = 140 * scl + kgh : EY = 111 * scl
                    .FillEllipse(Brushes.OrangeRed, EX - 2, EY - 2, 5, 5)
                    .DrawString("k", fn, Brushes.Black, EX - 12 * scl, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.Black, EX - 7, py - 1 - 10 * scl)

                    '******************************************
                    '***第２図　二行目
                    '******************************************
                    px = px + 106 * scl
                    py = 23 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 31 * scl)       '第１図砂質土①
                    py = 56 * scl
                    .FillRectangle(Brushes.LemonChiffon, px, py, 80 * scl, 54 * scl)       '第１図粘性土①
                    py = 112 * scl
                    .FillRectangle(Brushes.Aquamarine, px, py, 80 * scl, 47 * scl)      '第１図砂質土②
                    py = 56 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 38 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 38 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 44 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 38 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("k", fn, Brushes.Black, px + 2, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.Black, px + 7, py - 1 - 10 * scl)

                    .DrawString("→", fn, Brushes.Blue, px + 11 * scl, py - 1 - 15 * scl)

                    .DrawString("P", fn, Brushes.OrangeRed, px + 25 * scl, py - 1 - 15 * scl)
                    .DrawString("1", fn2, Brushes.OrangeRed, px + 30 * scl, py - 1 - 10 * scl)
                    py = 112 * scl
                    sx = px : sy = py - 2
                    ekr(0).X = px + 49 * scl : ekr(0).Y = py - 1 - 4
                    ekr(1).X = px + 49 * scl : ekr(1).Y = py - 1 + 4
                    ekr(2).X = px + 55 * scl : ekr(2).Y = py - 1
                    .FillRectangle(Brushes.OrangeRed, sx, sy, 49 * scl, 3)
                    .FillPolygon(Brushes.OrangeRed, ekr)
                    .DrawString("k", fn, Brushes.Black, px + 2, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.Black, px + 7, py - 1 - 10 * scl)

                    .DrawString("→", fn, Brushes.Blue, px + 11, py - 1 - 15 * scl)

                    .DrawString("P", fn, Brushes.OrangeRed, px + 25 * scl, py - 1 - 15 * scl)
                    .DrawString("2", fn2, Brushes.OrangeRed, px + 30 * scl, py - 1 - 10 * scl)
                    ' Four explanation rows 20 pixels apart, then the ② row 62.5 pixels lower.
                    px = PicW / 2 + kgh - 20 * scl
                    py = 20 * scl
                    .DrawString("①", fn, Brushes.White, px - 20 * scl, py)
                    .DrawString("粘性土層の上限でみかけの震度を算出し", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("DL位置のみかけの震度を上限のみかけの震度", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("DL-10m位置のみかけの震度を0.0と仮定して直線補間を行い", fn, Brushes.White, px, py)
                    py = py + 16 * scl
                    .DrawString("粘性土層の上限位置・下限位置でのみかけの震度を計算します", fn, Brushes.White, px, py)
                    py = py + 50 * scl
                    .DrawString("②", fn, Brushes.White, px - 20 * scl, py)
                    .DrawString("①で算出したみかけの震度を用いて土圧強度を算定します", fn, Brushes.White, px, py)

            End Select
        End With
        fn.Dispose()
        fn2.Dispose()
        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Draws two stacks of five quadrilateral bands, a fixed reference stack on the left and a
    ''' variable one 210 pixels to its right, plus text on the right. Each band has a vertical left
    ''' edge and a right edge whose bottom and top x differ, so its slant changes with depth. ssw
    ''' and csw set the right stack's second band and whether red lines are overlaid, tsw sets its
    ''' fifth band, and non-zero ssw or tsw adds an explanation block.
    ''' </summary>
    Public Sub Draw_Jsn_CD_h(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal csw As Integer, ByVal ssw As Integer, ByVal tsw As Integer)
        Dim ekr(2) As System.Drawing.Point
        Dim sx, sy, px, py, EX, EY As Single
        Dim PicW, PicH As Single
        Dim scl As Single = 1.25
        Dim kgh As Single = 10        '←未の文字列数分、基準の距離を移動する
        Dim k_bko_x, k_bko_y As Single
        Dim k, ktsw As Integer


        ' sgn holds the current band's corners in the order top-left, bottom-left, bottom-right,
        ' top-right and is overwritten for each band.
        Dim sgn(3) As Point

        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 11)
        Dim fn2 As New System.Drawing.Font("ＭＳ ゴシック", 11)


        PicW = Pic_gm.ClientRectangle.Width                         'Pic_BMの幅 
        PicH = Pic_gm.ClientRectangle.Height                        'Pic_BMの高さ
        With Pic_bm
            .Clear(Color.Black)
            ' k_bko_x = 168 * 1.25 = 210 is the horizontal offset between the two stacks.
            k_bko_x = 168 * scl
            ' px = 16 is unscaled; band tops fall at 26.25, 58.75, 103.75, 143.75 and 173.75 with
            ' heights 28.75, 41.25, 36.25, 26.25 and 37.5, leaving 3.75-pixel gaps.
            px = 6 + kgh
            py = 21 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 23 * scl
            k = k + 1
            sgn(k).X = px + 80 * scl : sgn(k).Y = py + 23 * scl
            k = k + 1
            sgn(k).X = px + 69 * scl : sgn(k).Y = py
            k = k + 1
            ' In the first band the bottom-right corner is at px+100 and the top-right at
            ' px+86.25, so its right edge leans outward going down.
            .FillPolygon(Brushes.Aquamarine, sgn)  '砂質土①
            py = py + 26 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 33 * scl
            k = k + 1
            sgn(k).X = px + 52 * scl : sgn(k).Y = py + 33 * scl
            k = k + 1
            sgn(k).X = px + 63 * scl : sgn(k).Y = py
            k = k + 1
            ' The clay band's right edge leans the other way: bottom at px+65, top at px+78.75.
            .FillPolygon(Brushes.LemonChiffon, sgn)  '粘性土①
            py = py + 36 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 29 * scl
            k = k + 1
            sgn(k).X = px + 99 * scl : sgn(k).Y = py + 29 * scl
            k = k + 1
            sgn(k).X = px + 82 * scl : sgn(k).Y = py
            k = k + 1
            .FillPolygon(Brushes.Aquamarine, sgn)  '砂質土②
            py = py + 32 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 21 * scl
            k = k + 1
            sgn(k).X = px + 122 * scl : sgn(k).Y = py + 21 * scl
            k = k + 1
            sgn(k).X = px + 109 * scl : sgn(k).Y = py
            k = k + 1
            .FillPolygon(Brushes.LemonChiffon, sgn)  '粘性土②
            py = py + 24 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 30 * scl
            k = k + 1
            sgn(k).X = px + 112 * scl : sgn(k).Y = py + 30 * scl
            k = k + 1
            sgn(k).X = px + 139 * scl : sgn(k).Y = py
            k = k + 1
            .FillPolygon(Brushes.LemonChiffon, sgn)  '粘性土②


            ' Captions lie over the left stack's third band (y 113.75) and fifth band (y 185).
            .DrawString("砂土層 土圧", fn, Brushes.Black, 12 * scl + kgh, 91 * scl)
            .DrawString("粘土層 土圧", fn, Brushes.Black, 12 * scl + kgh, 148 * scl)

            ' A single Draw_Arrow mark at (163.75, 72.5), right of the left stack's first two
            ' bands.
            Draw_Arrow(Pic_bm, 97 * scl + 26 * scl + kgh, 58 * scl)    '↑Ｇ＿１

            ' From here px = 226 and py restarts at 26.25, so the right stack reuses the left
            ' stack's band heights.
            px = px + k_bko_x
            py = 21 * scl
            ' The DL caption is at the top (unscaled y 8) and the DL-10.0 m caption at y 127.5.
            .DrawString("DL", fn2, Brushes.White, 44 * scl + kgh + 6 * scl, 8)
            .DrawString("DL-10.0 m", fn2, Brushes.White, 102 * scl + kgh + 6 * scl, 102 * scl)
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 23 * scl
            k = k + 1
            sgn(k).X = px + 80 * scl : sgn(k).Y = py + 23 * scl
            k = k + 1
            sgn(k).X = px + 69 * scl : sgn(k).Y = py
            ' EX, EY are the right stack's first-band top-right corner moved 4 pixels right, (316,
            ' 26) after Point rounding; every red overlay line starts there.
            EX = sgn(k).X + 4 : EY = sgn(k).Y
            k = k + 1

            .FillPolygon(Brushes.Aquamarine, sgn)  '砂質土①
            py = py + 26 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 33 * scl
            k = k + 1
            Dim ekx, eky, cx, cy As Single
            Dim ksw As Integer = 0
            ' With ssw = 0 the second band matches the left stack (bottom 65, top 78.75 from px).
            ' Otherwise csw 0 or 1 gives a vertical right edge at px+78.75, and csw 2 or 3 a
            ' vertical edge at px+91.25 and sets ksw to turn on the red overlay.
            If ssw = 0 Then
                sgn(k).X = px + 52 * scl
            Else
                ' A csw outside 0 to 3 matches no case, so sgn(2).X and sgn(3).X keep the values
                ' left by the first band, px+100 and px+86.25.
                Select Case csw
                    Case 0
                        sgn(k).X = px + 63 * scl
                    Case 1
                        sgn(k).X = px + 63 * scl
                    Case 2
                        sgn(k).X = px + 73 * scl : ksw = 1
                    Case 3
                        sgn(k).X = px + 73 * scl : ksw = 1
                End Select
            End If
            sgn(k).Y = py + 33 * scl
            ' ekx, eky keep this bottom-right corner as the end of the first red line.
            ekx = sgn(k).X : eky = sgn(k).Y
            k = k + 1
            If ssw = 0 Then
                sgn(k).X = px + 63 * scl
            Else
                Select Case csw
                    Case 0
                        sgn(k).X = px + 63 * scl
                    Case 1
                        sgn(k).X = px + 63 * scl
                    Case 2
                        sgn(k).X = px + 73 * scl
                    Case 3
                        sgn(k).X = px + 73 * scl
                End Select
            End If
            sgn(k).Y = py
            k = k + 1

            .FillPolygon(Brushes.LemonChiffon, sgn)  '粘性土①
            py = py + 36 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 29 * scl
            ' yx1 is the bottom of the third band, 103.75 + 36.25 = 140, used as the end of the
            ' orange line.
            Dim yx1 As Single = sgn(k).Y
            k = k + 1
            sgn(k).X = px + 99 * scl : sgn(k).Y = py + 29 * scl
            k = k + 1
            sgn(k).X = px + 82 * scl : sgn(k).Y = py
            k = k + 1
            .FillPolygon(Brushes.Aquamarine, sgn)  '砂質土②
            py = py + 32 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 21 * scl
            k = k + 1
            sgn(k).X = px + 122 * scl : sgn(k).Y = py + 21 * scl
            k = k + 1
            sgn(k).X = px + 109 * scl : sgn(k).Y = py
            k = k + 1
            .FillPolygon(Brushes.LemonChiffon, sgn)  '粘性土②
            py = py + 24 * scl
            k = 0
            sgn(k).X = px : sgn(k).Y = py
            k = k + 1
            sgn(k).X = px : sgn(k).Y = py + 30 * scl
            k = k + 1
            ' tsw = 0 gives the same slanted fifth band as the left stack (bottom at px+140, top
            ' at px+173.75); any other value makes the right edge vertical at px+173.75.
            If tsw = 0 Then
                sgn(k).X = px + 112 * scl
            Else
                sgn(k).X = px + 139 * scl
            End If
            sgn(k).Y = py + 30 * scl
            k = k + 1
            sgn(k).X = px + 139 * scl : sgn(k).Y = py
            k = k + 1
            .FillPolygon(Brushes.LemonChiffon, sgn)  '粘性土②
            If ksw <> 0 Then
                .DrawLine(Pens.Red, EX, EY, ekx, eky)  '最初の始まりの点から直線が表示の矢板下端位置
                .DrawLine(Pens.Orange, EX, EY, px + 40 * scl, yx1)  '矢板下部と地盤の交点
                .DrawLine(Pens.Red, EX, EY, EX - 73 * scl, EY)  '矢板下部と地盤の交点
                .DrawLine(Pens.Red, EX, EY + 1, EX - 73 * scl, EY + 1)  '矢板下部と地盤の交点
                k = 0
                sgn(k).X = EX : sgn(k).Y = EY
                k = k + 1
                sgn(k).X = EX - 5 : sgn(k).Y = EY - 3
                k = k + 1
                sgn(k).X = EX - 5 : sgn(k).Y = EY + 4
                k = k + 1
                sgn(k).X = EX : sgn(k).Y = EY + 1
                k = k + 1
                .FillPolygon(Brushes.Red, sgn)  '上部の図と同じ表示　地盤反力度


            End If
            If ssw <> 0 Then
                ' kgh is reset to 12.5 only for text placement; the bands were already drawn with
                ' 10.
                kgh = 10 * scl
                cx = PicW / 2 + kgh - 20 * scl
                cy = 20 * scl
                .DrawString("(DL～DL-10m)", fn, Brushes.White, cx, cy)
                ' Rows step by 16 or 16*scl = 20 pixels as written, and csw 2 or 3 adds a fourth
                ' row.
                py = cy + 16
                Select Case csw
                    Case 0, 1
                        .DrawString("土圧上限と下限の土圧強度を比較し", fn, Brushes.White, cx, py)
                    Case 2, 3
                        .DrawString("土圧上限・下限と直線補間で用いたDL位置の土圧強度を比較し", fn, Brushes.White, cx, py)
                End Select
                py = py + 16 * scl
                Select Case csw
                    Case 0, 1
                        .DrawString("下限値の土圧強度が小さくなる場合", fn, Brushes.White, cx, py)
                    Case 2, 3
                        .DrawString("上限／下限の土圧強度が小さくなる場合", fn, Brushes.White, cx, py)
                End Select
                py = py + 16 * scl
                Select Case csw
                    Case 0, 1
                        .DrawString("下限値に上限値の値を採用します", fn, Brushes.White, cx, py)
                    Case 2, 3
                        .DrawString("上限／下限の該当する土圧強度に直線補間で用いた", fn, Brushes.White, cx, py)
                        py = py + 16
                        .DrawString("DL位置の土圧強度を採用します", fn, Brushes.White, cx, py)
                End Select

            End If

            If tsw <> 0 Then
                kgh = 10 * scl
                cx = PicW / 2 + kgh - 20 * scl
                ' This block starts at half the client height plus 20 pixels, apart from the ssw
                ' block that begins at y 25.
                cy = PicH / 2 + 16 * scl
                .DrawString("(DL-10m以深)", fn, Brushes.White, cx, cy)
                py = cy + 16
                .DrawString("土圧上限と下限の土圧強度を比較し", fn, Brushes.White, cx, py)
                py = py + 16
                .DrawString("下限値の土圧強度が小さくなる場合", fn, Brushes.White, cx, py)
                py = py + 16
                .DrawString("下限値に上限値の値を採用します", fn, Brushes.White, cx, py)
            End If
        End With
        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Draws three gold quadrilaterals stacked 42 pixels apart, with vertical left edges at x 86
    ''' and right edges that reach further right in each lower band; a cyan line with a
    ''' Draw_Nmi.Draw_Suii_mark mark is captioned R.W.L. and a white line at the bottom is captioned
    ''' DL. Positions are unscaled pixels.
    ''' </summary>
    Public Sub Draw_RWL(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal tsw As Integer)
        Dim sx, sy As Single
        Dim sgn(3) As Point
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 9)

        With Pic_bm
            .Clear(Color.Black)
            ' Band tops are 32, 74 and 116, each 42 high, so the stack ends at 158.
            sx = 86 : sy = 32
            sgn(0).X = sx : sgn(0).Y = sy
            sgn(1).X = sx + 0 : sgn(1).Y = sy + 42
            ' tsw only moves the first band's bottom-right corner: x 122 for 0, 131 otherwise,
            ' against a top-right of 112.
            If tsw = 0 Then
                sgn(2).X = sx + 0 + 36 : sgn(2).Y = sy + 42
            Else
                sgn(2).X = sx + 0 + 45 : sgn(2).Y = sy + 42
            End If
            sgn(3).X = sx + 26 : sgn(3).Y = sy
            .FillPolygon(Brushes.Gold, sgn)
            .DrawPolygon(System.Drawing.Pens.White, sgn)
            ' sy is set to the first band's bottom before the second band is built and not changed
            ' again before the cyan line, so that line sits at y 74 on the boundary between the
            ' first and second bands.
            sy = sgn(1).Y
            sgn(0).X = sx : sgn(0).Y = sy
            sgn(1).X = sx : sgn(1).Y = sy + 42
            sgn(2).X = sx + 56 : sgn(2).Y = sy + 42
            sgn(3).X = sx + 45 : sgn(3).Y = sy
            .FillPolygon(Brushes.Gold, sgn)
            .DrawPolygon(System.Drawing.Pens.White, sgn)

            .DrawLine(Pens.Cyan, sx, sy, sx + 100, sy)
            ' The mark goes at x 166 on the line, 20 pixels before its end at 186.
            Draw_Nmi.Draw_Suii_mark(sx + 80, sy, Pic_bm, Pens.Cyan)

            .DrawString("R.W.L.", fn, Brushes.Cyan, sx + 110, sy - 10)

            '******************************************
            '***2列目
            '******************************************
            sy = sgn(1).Y
            sgn(0).X = sx : sgn(0).Y = sy
            sgn(1).X = sx : sgn(1).Y = sy + 42
            sgn(2).X = sx + 76 : sgn(2).Y = sy + 42
            sgn(3).X = sx + 66 : sgn(3).Y = sy
            .FillPolygon(Brushes.Gold, sgn)
            .DrawPolygon(System.Drawing.Pens.White, sgn)
            sy = sgn(1).Y
            ' The DL line lies along the third band's bottom at y 158, with its caption at x 196,
            ' 10 pixels above.
            .DrawLine(Pens.White, sx, sy, sx + 100, sy)
            .DrawString("DL", fn, Brushes.White, sx + 110, sy - 10)
        End With
        Pic_gm.Invalidate()
    End Sub
    ''' <summary>
    ''' Mirror of Draw_RWL: the bands share a vertical right edge at x 218 and widen to the left
    ''' with depth; a white line along the top at y 32 is captioned DL and a cyan line with a mark
    ''' at y 74 is captioned L.W.L.
    ''' </summary>
    Public Sub Draw_LWL(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal tsw As Integer)
        Dim sx, sy As Single
        Dim sgn(3) As Point
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 9)

        With Pic_bm
            .Clear(Color.Black)
            sx = 218 : sy = 32
            sgn(0).X = sx : sgn(0).Y = sy
            sgn(1).X = sx + 0 : sgn(1).Y = sy + 42
            ' The first shape repeats (218, 32) as its first and last corner, so it fills as a
            ' triangle whose base runs from x 178 to 218 at y 74.
            sgn(2).X = sx - 40 : sgn(2).Y = sy + 42
            sgn(3).X = sx + 0 : sgn(3).Y = sy
            .FillPolygon(Brushes.Gold, sgn)
            .DrawPolygon(System.Drawing.Pens.White, sgn)
            .DrawLine(Pens.White, sx, sy, sx - 100, sy)
            .DrawString("DL", fn, Brushes.White, sx - 120, sy - 10)
            '******************************************
            '***2列目
            '******************************************
            sy = sgn(1).Y
            sgn(0).X = sx : sgn(0).Y = sy
            sgn(1).X = sx + 0 : sgn(1).Y = sy + 42
            sgn(2).X = sx - 58 : sgn(2).Y = sy + 42
            ' tsw sets the second band's top-left corner to x 186 for 0 and 178 otherwise; 178
            ' lines it up with the triangle's bottom-left corner.
            If tsw = 0 Then
                sgn(3).X = sx - 32 + 0 : sgn(3).Y = sy
            Else
                sgn(3).X = sx - 40 : sgn(3).Y = sy
            End If

            .FillPolygon(Brushes.Gold, sgn)
            .DrawPolygon(System.Drawing.Pens.White, sgn)
            .DrawLine(Pens.Cyan, sx, sy, sx - 100, sy)
            ' The mark is placed at x 138 and the caption begins at x 68, 150 pixels left of the
            ' shared edge.
            Draw_Nmi.Draw_Suii_mark(sx - 80, sy, Pic_bm, Pens.Cyan)
            .DrawString("L.W.L.", fn, Brushes.Cyan, sx - 150, sy - 10)
            '******************************************
            '***3列目
            '******************************************
            sy = sgn(1).Y
            ' The third band spans y 116 to 158, its left edge running from x 152 at the top to
            ' 130 at the bottom.
            sgn(0).X = sx : sgn(0).Y = sy
            sgn(1).X = sx + 0 : sgn(1).Y = sy + 42
            sgn(2).X = sx - 0 - 88 : sgn(2).Y = sy + 42
            sgn(3).X = sx - 66 : sgn(3).Y = sy
            .FillPolygon(Brushes.Gold, sgn)
            .DrawPolygon(System.Drawing.Pens.White, sgn)

        End With
        Pic_gm.Invalidate()
    End Sub

    ''' <summary>
    ''' Reads X,Y pairs from the first two grid columns, fits their extent, widened by two NORNELOR
    ''' values, into the PictureBox with one scale for both axes, and draws a unit grid. With more
    ''' than two points it also draws dashed level lines with captions, yellow verticals for the two
    ''' rows with their width dimension, and the points as a filled, outlined and numbered polygon.
    ''' A zero range on either axis returns without clearing or invalidating.
    ''' </summary>
    Public Sub Draw_JBK(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal Grid As AEC_GRID)
        Dim I As Integer
        Dim L, jsu As Integer
        Dim beXmin, beXmax, beYmin, beYmax, xsyu, ysyu, syu As Double
        Dim beXX(), beYY() As Double
        Dim pnt() As Point
        Dim str As String                  '表示文字格納用

        Dim pw, ph, x, y, mx, my, gx, gy, zx, zy As Single
        Dim ky As Single        '縮尺比格納用
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 11)

        Dot_BPen.DashStyle = Drawing2D.DashStyle.Dash
        Dot_MPen.DashStyle = Drawing2D.DashStyle.Dash

        ' The extremes start at max -1 and min 1, so beXmin never exceeds 1 and beXmax never drops
        ' below -1; X values 10 and 30, for example, give a range from 1 to 30.
        jsu = 0
        ReDim beXX(0) : ReDim beYY(0)
        beXmax = -1 : beXmin = 1 : beYmax = -1 : beYmin = 1

        ' Reading stops at the first row whose two cells are both empty, so the stored points are
        ' exactly indices 0 to jsu-1 and later rows are ignored; a row with one filled cell still
        ' counts, and Val gives 0 for the empty one.
        For I = 0 To Grid.Rows.Count - 1                                '全グリッドでのループ

            If Grid.Rows(I).Cells(0).Value <> "" Or Grid.Rows(I).Cells(1).Value <> "" Then              '地盤のX,Yが空ではない時はデータ格納処理
                ReDim Preserve beXX(I) : ReDim Preserve beYY(I)
                beXX(I) = Val(Grid.Rows(I).Cells(0).Value)
                beYY(I) = Val(Grid.Rows(I).Cells(1).Value)
                jsu = jsu + 1                                           '繰り返し回数のカウント

                If beXX(I) > beXmax Then beXmax = beXX(I)               'X座標の最大、最小値の取得
                If beXX(I) < beXmin Then beXmin = beXX(I)

                If beYY(I) > beYmax Then beYmax = beYY(I)               'Y座標の最大、最小値の取得
                If beYY(I) < beYmin Then beYmin = beYY(I)

            Else
                Exit For
            End If

        Next I

        '** 矢板設置幅を含める
        If NORNELOR.khn.ti_tnb - NORNELOR.khn.tz_tnb > beYmax Then beYmax = NORNELOR.khn.ti_tnb - NORNELOR.khn.tz_tnb        '矢板設置幅を含める
        ' Only the maxima are widened, Y to at least ti_tnb - tz_tnb and X to at least tn_hba, so
        ' those extents stay inside the fitted area.
        If NORNELOR.khn.tn_hba > beXmax Then beXmax = NORNELOR.khn.tn_hba                                        '矢板設置幅を含める



        ' 200 pixels of each client dimension are held back, so once the extent is centred about
        ' 100 pixels remain at each side.
        xsyu = Math.Abs(beXmax - beXmin) / (Pic_gm.ClientRectangle.Width - Pic_gm.ClientRectangle.Left - 200)    'X方向の縮尺比               '地盤Ｘ,Y座標の縮尺比。２００はおまじない
        ysyu = Math.Abs(beYmax - beYmin) / (Pic_gm.ClientRectangle.Height - Pic_gm.ClientRectangle.Top - 200)    'Y方向の縮尺比               '地盤Ｘ,Y座標の縮尺比。２００はおまじない
        ' Returning here skips Clear and Invalidate, so the previous image stays on screen.
        If xsyu = 0D Or ysyu = 0D Then
            fn.Dispose()
            Exit Sub
        End If
        ' Using the larger units-per-pixel ratio lets the tighter axis fill its space and gives
        ' both axes the same scale, so shapes keep their proportions.
        If xsyu > ysyu Then                                                                                         'X、Yの縮尺比の大きい方を採用
            syu = xsyu                                                                                              '縮尺比
        Else
            syu = ysyu
        End If
        ' ky is pixels per grid unit, and syu is recomputed from it. Example: an X range of
        ' 40 over 400 pixels gives 0.1, and a Y range of 10 over 200 pixels gives 0.05. syu is
        ' then 0.1 and ky is 10.
        ky = CSng(1 / syu)                                                                                          'グリッドコントロールの間隔を求める
        syu = 1 / ky                                                                                                'グリッドコントロールと縮尺比の比較
        ' pw and ph are half the client size; a data point (X, Y) maps to (pw + CInt((X-gx)*ky),
        ' ph - CInt((Y-gy)*ky)), centring the extent's midpoint (gx, gy) and flipping Y so larger
        ' values go up.
        pw = Pic_gm.ClientRectangle.Width / 2                                                                       'X方向原点移動量
        ph = Pic_gm.ClientRectangle.Height / 2                                                                      'Y方向原点移動量
        gx = (beXmin + beXmax) / 2
        gy = (beYmin + beYmax) / 2
        With Pic_bm

            .Clear(Color.Black)                                                                     '消去
            ' Dashed vertical lines at every whole X unit from ten below the minimum to ten above
            ' the maximum, drawn only when they land inside the control; with gx 20 and ky 10,
            ' unit 25 falls at pw + 50.
            For I = Int(beXmin) - 10 To Int(beXmax) + 10                                            'X座標の補助線と座標軸用のループ
                mx = pw + CInt((I - gx) * ky)                                                       'X座標の際に設定した原点からの移動量X座標表示位置の計算のCInt！！更に丸める
                If mx >= 0 And mx <= pw * 2 Then                                                         'X座標の第１象限内の時
                    .DrawLine(Dot_BPen, mx, Pic_gm.ClientRectangle.Top + 1, mx, Pic_gm.ClientRectangle.Height - 1)          'X座標軸の引線
                End If
            Next I
            ' Horizontal solid blue lines at whole Y units use the same range rule; the minus sign
            ' puts higher Y nearer the top.
            For I = Int(beYmin) - 10 To Int(beYmax) + 10                                            'Y座標の補助線と座標軸用のループ
                my = ph - CInt((I - gy) * ky)                                                       'Y座標の際に設定した原点からの移動量
                If my >= 0 And my <= ph * 2 Then                                                        'Y座標の第１象限内の時
                    .DrawLine(System.Drawing.Pens.Blue, Pic_gm.ClientRectangle.Left + 1, my, Pic_gm.ClientRectangle.Width + 1, my)        'Y座標軸の引線
                End If
            Next I

            '土留め用地盤線の表示
            If jsu > 2 Then                            '繰り返し回数の確認　全体で最低３行使って計算していることを確認している。
                ' Data Y = 0 is drawn as the first dashed magenta level, across the full width
                ' pw*2, with its caption just below.
                x = 0 : y = ph - CInt((0 - gy) * ky) : mx = pw * 2 : my = y
                .DrawLine(Dot_MPen, x, y, mx, my)                  '上部工上端
                str = "上部工底面高"
                x = 5 : y = y + 2
                .DrawString(str, fn, Brushes.Magenta, x, y)               '文字
                ' zy is halfway between that caption and the bottom edge; the row captions and the
                ' width dimension below are placed at it.
                zy = (y + Pic_gm.ClientRectangle.Height) / 2
                'タイ材取付点表示
                x = 0 : y = ph - CInt((NORNELOR.khn.yt_tnb - NORNELOR.khn.tn_tei - gy) * ky) : mx = pw * 2 : my = y
                .DrawLine(Dot_MPen, x, y, mx, my)                  '上部工上端
                str = "タイ材取付点高"
                x = 5 : y = y - fn.Size * 1.25
                .DrawString(str, fn, Brushes.Magenta, x, y)               '文字

                x = 0 : y = ph - CInt((NORNELOR.khn.ti_tnb - NORNELOR.khn.tn_tei - gy) * ky) : mx = pw * 2 : my = y
                .DrawLine(Dot_MPen, x, y, mx, my)                  '上部工上端
                str = "上部工天端高"
                x = 5 : y = y - fn.Size * 1.25
                .DrawString(str, fn, Brushes.Magenta, x, y)               '文字

                ' The vertical at X = yit_ps starts at the yt_tnb - tn_tei level and runs to the
                ' bottom; its x is kept in zx for the width line.
                x = pw + CInt((NORNELOR.jbk.yit_ps - gx) * ky) : y = ph - CInt((NORNELOR.khn.yt_tnb - NORNELOR.khn.tn_tei - gy) * ky) : mx = x : my = ph * 2
                .DrawLine(System.Drawing.Pens.Yellow, x, y, mx, my)               '矢板前端位置表示
                str = "前列"
                ' The caption is placed left of the line using an estimated width of length × size
                ' × 1.25 plus 12, i.e. 2 × 11 × 1.25 + 12 = 39.5 pixels.
                .DrawString(str, fn, Brushes.White, x - str.Length * fn.Size * 1.25 - 12, zy)               '矢板前列表示
                zx = x
                ' Second vertical at yit_ps + tn_hba, so the gap between the two yellow lines is
                ' tn_hba times ky pixels.
                x = pw + CInt((NORNELOR.jbk.yit_ps + NORNELOR.khn.tn_hba - gx) * ky) : y = ph - CInt((NORNELOR.khn.yt_tnb - NORNELOR.khn.tn_tei - gy) * ky) : mx = x : my = ph * 2
                .DrawLine(System.Drawing.Pens.Yellow, x, y, mx, my)               '矢板後端位置表示
                str = "後列"
                .DrawString(str, fn, Brushes.White, x + 5, zy)               '矢板後列表示
                .DrawLine(Dot_MPen, zx, zy + 12, mx, zy + 12)                  '矢板設置幅線の表示
                zx = (zx + x) / 2
                str = "矢板設置幅"
                .DrawString(str, fn, Brushes.Magenta, zx - str.Length * fn.Size * 1.25 / 2, zy)               '矢板設置幅の表示

                '地盤の表示
                ReDim pnt(jsu - 1)
                For I = 0 To jsu - 1
                    x = pw + CInt((beXX(I) - gx) * ky)
                    y = ph - CInt((beYY(I) - gy) * ky)
                    pnt(I).X = x : pnt(I).Y = y
                Next I
                ' Fill before outline so the cyan edge stays on top of the half-transparent gray;
                ' the polygon closes from the last point back to the first.
                .FillPolygon(Jbk_Brush, pnt)
                .DrawPolygon(System.Drawing.Pens.Cyan, pnt)
                For I = 0 To pnt.Length - 1
                    ' Each vertex is numbered from 1 in grid-row order, shifted left 5 pixels per
                    ' digit and up 10.
                    .DrawString(CStr(I + 1), fn, Brushes.Yellow, pnt(I).X - 5 * Len(CStr(I + 1)), pnt(I).Y - 10)
                Next I


                '横断または縦断の表示
                .DrawString("港外", fn, Brushes.White, 5, 5)
                .DrawString("港内", fn, Brushes.White, Pic_gm.ClientRectangle.Width - 36, 5)

            End If
        End With
        ' The font is disposed on both exits, here and on the zero-range return.
        fn.Dispose()
        Pic_gm.Invalidate()                 'ピクチャコントロールの再表示
    End Sub

    ''' <summary>
    ''' Draws a schematic centred on the control: three brown ground regions, with sw choosing which
    ''' one is filled yellow (0 left, 1 middle, 2 right; any other value leaves all brown), two
    ''' piles, and two dashed level lines whose captions append ValToStr results for NORNELOR.khn
    ''' values. B selects the middle and right region shapes and whether the top is a thin slab
    ''' (False) or the gray yk outline (True).
    ''' </summary>
    Public Sub Draw_Dos_Pos(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal B As Boolean, ByVal sw As Integer)
        Dim px, x, y, h As Single
        Dim yk(6) As Point
        Dim scl As Single = 1.25
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 11)
        Dim fn2 As New System.Drawing.Font("ＭＳ ゴシック", 12)


        Dot_BPen.DashStyle = Drawing2D.DashStyle.Dash
        Dot_MPen.DashStyle = Drawing2D.DashStyle.Dash

        px = Pic_gm.ClientRectangle.Width                               'Pic_BMの幅 
        ' h is the horizontal centre rounded to a whole pixel; the piles sit at h - 71.25 and h +
        ' 65.
        h = CInt(px / 2)                                              ''Pic_BMの次元変換 
        With Pic_bm
            .Clear(Color.Black)                         '消去
            '* 矢板高さ基準線
            '*--      H.W.L                                        
            '*--------一番上の線をY軸のゼロとする
            '*--      L.W.L
            '*--
            '*-        残留水位
            '*--
            '*----------------------------------- 地盤線
            '*--
            '*上部工


            x = h - 64 * scl : y = 50 * scl                             '土留め用の４角形表示
            ' Same outline shape as in Draw_Khn but anchored at (h - 80, 62.5): corners (h-80,
            ' 12.5), (h-80, 85), (h-75, 85), (h+75, 85), (h+75, 46.25), (h-21.25, 46.25) and
            ' (h-55, 12.5) before rounding.
            yk(0).X = x : yk(0).Y = y - 40 * scl
            yk(1).X = x : yk(1).Y = y + 18 * scl
            yk(2).X = x + 5 : yk(2).Y = y + 18 * scl
            yk(3).X = x + 124 * scl : yk(3).Y = y + 18 * scl
            yk(4).X = x + 124 * scl : yk(4).Y = y - 13 * scl
            yk(5).X = x + 47 * scl : yk(5).Y = y - 13 * scl
            yk(6).X = x + 47 * scl - 27 * scl : yk(6).Y = y - 40 * scl
            ' x and y now move to the left ground region: top at 62.5 + 106.25 = 168.75, height
            ' 101.25, width h - 72.5.
            x = 0
            y = y + 85 * scl

            '*-----H.W.L
            If sw = 0 Then
                .FillRectangle(Brushes.Yellow, x, y, h - 58 * scl, 81 * scl)
            Else
                .FillRectangle(Dos_Brush, x, y, h - 58 * scl, 81 * scl)
            End If
            '*-----D.L
            If Not B Then
                ' With B False the middle region starts at the pile tops (y 62.5), is h - 156.25
                ' wide and 207.5 tall; with B True it starts 22.5 lower at y 85, is 136.25 wide
                ' and runs to the bottom of the control.
                x = h - 57 * scl
                y = 50 * scl
                If sw = 1 Then
                    .FillRectangle(Brushes.Yellow, x, y, h - 125 * scl, 166 * scl)
                Else
                    .FillRectangle(Dos_Brush, x, y, h - 125 * scl, 166 * scl)
                End If
            Else
                x = h - 57 * scl
                y = 50 * scl + 18 * scl
                If sw = 1 Then
                    .FillRectangle(Brushes.Yellow, x, y, 109 * scl, Pic_gm.ClientRectangle.Height - y)
                Else
                    .FillRectangle(Dos_Brush, x, y, 109 * scl, Pic_gm.ClientRectangle.Height - y)
                End If
            End If

            '*-----L.W.L
            If Not B Then
                ' The right region fills 207.5 pixels from y 62.5 when B is False; otherwise it
                ' starts at y 168.75, one pixel further left, with the left region's 101.25
                ' height.
                x = h + 56 * scl
                y = 50 * scl
                If sw = 2 Then
                    .FillRectangle(Brushes.Yellow, x, y, h - 57 * scl, 166 * scl)
                Else
                    .FillRectangle(Dos_Brush, x, y, h - 57 * scl, 166 * scl)
                End If
            Else
                x = h + 56 * scl - 1
                y = 50 * scl + 85 * scl
                If sw = 2 Then
                    .FillRectangle(Brushes.Yellow, x, y, h - 55 * scl, 81 * scl)
                Else
                    .FillRectangle(Dos_Brush, x, y, h - 55 * scl, 81 * scl)
                End If
            End If

            ' Both piles are 5 pixels wide and 250 tall from y 62.5; x moves from the left pile (h
            ' - 71.25) to the right one (h + 65) between them.
            x = h - 57 * scl : y = 50 * scl                             '土留め線の矢板表示
            If Not B Then
                ' Slab 136.25 wide and 3 high at y 85, the level of the gray outline's bottom edge
                ' in the B True case.
                .FillRectangle(Brushes.LightSkyBlue, x, y + 18 * scl, 109 * scl, 3)
                .DrawRectangle(System.Drawing.Pens.White, x, y + 18 * scl, 109 * scl, 3)
            Else
                .FillPolygon(Brushes.Gray, yk)
                .DrawPolygon(System.Drawing.Pens.White, yk)
            End If
            '**左側矢板表示
            .FillRectangle(Brushes.DodgerBlue, x - 2, y, 5, 200 * scl)
            .DrawRectangle(System.Drawing.Pens.White, x - 2, y, 5, 200 * scl)
            x = h + 52 * scl
            '**右側矢板表示
            .FillRectangle(Brushes.DodgerBlue, x - 2, y, 5, 200 * scl)
            .DrawRectangle(System.Drawing.Pens.White, x - 2, y, 5, 200 * scl)

            ' The two dashed levels are y 85, the outline bottom, and y 168.75, the top of the
            ' left region; captions sit 1.4 font sizes, 15.4 pixels, above each line.
            y = 50 * scl + 18 * scl
            .DrawLine(Dot_MPen, 0, y, h * 2, y)                                         '上部工底面高次元移動
            .DrawString("上部工底面高" & ValToStr(NORNELOR.khn.tn_tei, "##0.000", 11), fn, Brushes.Lime, 5, y - fn.Size * 1.4)     '文字
            y = 50 * scl + 85 * scl
            .DrawLine(Dot_MPen, 0, y, h * 2, y)  '地盤表示 水平の線をDRAW_LINEで強制的に長く描く
            .DrawString("設計海底面高" & ValToStr(NORNELOR.khn.kt_lvl, "##0.000", 11), fn, Brushes.Lime, 5, y - fn.Size * 1.4)
            .DrawString("港外", fn2, Brushes.White, 5, 5)
            .DrawString("港内", fn2, Brushes.White, px - 5 - 36 * scl, 5)

        End With
        fn.Dispose()
        fn2.Dispose()
        Pic_gm.Invalidate()                                                             '次元移動なのでInvalidateを使う為常に書き換えが必要
    End Sub
    ''' <summary>
    ''' Draws a similar centred schematic without highlighting: three brown regions, a slab, two
    ''' piles and yellow captions. B False lets the middle and right regions start near the top at y
    ''' 18.75 and shows one caption; B True lowers the right region to y 125, splits the middle fill
    ''' at y 125 and adds captions on both sides.
    ''' </summary>
    Public Sub Draw_Gyk_Pos(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal B As Boolean)
        Dim px, mx, gx, x, y As Single
        Dim str As String                  '表示文字格納用
        Dim fn As New System.Drawing.Font("ＭＳ ゴシック", 12)
        Dim scl As Single = 1.25

        px = Pic_gm.ClientRectangle.Width                               'Pic_BMの幅 
        mx = Pic_gm.ClientRectangle.Height                               'Pic_BMの高さ
        ' gx is the rounded horizontal centre; mx holds the client height, so fills sized mx - y +
        ' 1 reach one pixel past the bottom.
        gx = CInt(px / 2)                                             ''Pic_BMの次元変換 
        With Pic_bm
            .Clear(Color.Black)                         '消去
            '* 矢板高さ基準線
            '*--      H.W.L                                        
            '*--------一番上の線をY軸のゼロとする
            '*--      L.W.L
            '*--
            '*-        残留水位
            '*--
            '*----------------------------------- 地盤線
            '*--
            '*上部工
            x = 0 : y = 100 * scl                             '土留め用の４角形表示
            ' The left region starts at y 125 and ends 72.5 pixels left of the centre.
            .FillRectangle(Dos_Brush, x, y, gx - 58 * scl, mx - y + 1)          '土留め用の４角形表示
            If Not B Then
                x = gx - 57 * scl : y = 15 * scl                             '土留め用の４角形表示
                .FillRectangle(Dos_Brush, x, y, 116 * scl, mx - y + 1)          '土留め用の４角形表示
            Else
                x = gx - 57 * scl : y = 15 * scl                             '土留め用の４角形表示
                ' Two rectangles, 18.75 to 125 and 125 to the bottom, cover the same area as the
                ' single rectangle in the False branch.
                .FillRectangle(Dos_Brush, x, y, 116 * scl, 85 * scl)          '土留め用の４角形表示
                x = gx - 57 * scl : y = 100 * scl                             '土留め用の４角形表示
                .FillRectangle(Dos_Brush, x, y, 116 * scl, mx - y + 1)          '土留め用の４角形表示
            End If
            If Not B Then
                x = gx + 59 * scl : y = 15 * scl                             '土留め用の４角形表示
                ' The right region starts 73.75 right of the centre where the middle one ends,
                ' with width gx - 75, stopping about a pixel short of the right edge.
                .FillRectangle(Dos_Brush, x, y, gx - 60 * scl, mx - y + 1)          '土留め用の４角形表示
            Else
                x = gx + 59 * scl : y = 100 * scl                             '土留め用の４角形表示
                .FillRectangle(Dos_Brush, x, y, gx - 60 * scl, mx - y + 1)          '土留め用の４角形表示
            End If

            x = gx - 57 * scl
            y = 15 * scl
            '*--------地盤線表示用
            .FillRectangle(Brushes.LightSkyBlue, x, y + 18 * scl, 112 * scl, 3)
            .DrawRectangle(System.Drawing.Pens.White, x, y + 18 * scl, 109 * scl, 3)
            '**左側矢板表示
            .FillRectangle(Brushes.DodgerBlue, x - 2, y, 5, mx - y + 1)
            .DrawRectangle(System.Drawing.Pens.White, x - 2, y, 5, 200 * scl)
            x = gx + 55 * scl
            '**右側矢板表示
            .FillRectangle(Brushes.DodgerBlue, x - 2, y, 5, mx - y + 1)
            .DrawRectangle(System.Drawing.Pens.White, x - 2, y, 5, 200 * scl)
            If Not B Then
                str = "水平力：＋　→"
                ' With gx 300, x = (300 - 72.5)/2 - 37.5 = 76.25 and the caption text starts
                ' another 37.5 left, at 38.75.
                x = (gx - 58 * scl) / 2 - 30 * scl : y = 10 * scl
                .DrawString(str, fn, Brushes.Yellow, x - 30 * scl, y)                                             '文字
            Else
                str = "水平力：＋　→"
                x = (gx - 58 * scl) / 2 - 30 * scl : y = 10 * scl                             '文字
                .DrawString(str, fn, Brushes.Yellow, x - 30 * scl, y)                                             '文字
                ' The three lines below step down 25, then 18.75 pixels each, starting at x
                ' without the extra left shift.
                str = "波の山"
                y = y + 20 * scl
                .DrawString(str, fn, Brushes.Yellow, x, y)                                             '文字
                str = "港外側"
                y = y + 15 * scl
                .DrawString(str, fn, Brushes.Yellow, x, y)                                             '文字
                str = "押波側"
                y = y + 15 * scl
                .DrawString(str, fn, Brushes.Yellow, x, y)                                             '文字
                str = "←　水平力：－"
                ' With gx 300 this gives 113.75 + 72.5 + 300 - 51.25 = 435, right of the right
                ' pile at 368.75; the lines under it are shifted a further 33.75.
                x = (gx - 58 * scl) / 2 + 58 * scl + gx - 41 * scl : y = 10 * scl                             '文字
                .DrawString(str, fn, Brushes.Yellow, x, y)                                             '文字
                str = "波の谷"
                x = x + 27 * scl
                y = y + 20 * scl
                .DrawString(str, fn, Brushes.Yellow, x, y)                                             '文字
                str = "港内側"
                y = y + 15 * scl
                .DrawString(str, fn, Brushes.Yellow, x, y)                                             '文字
                str = "引波側"
                y = y + 15 * scl
                .DrawString(str, fn, Brushes.Yellow, x, y)
            End If
            ' Invalidate runs inside the With block, after all drawing is done.
            Pic_gm.Invalidate()                                                             '次元移動なので常に書き換えが必要
        End With
    End Sub
End Module
