''' <summary>
''' Draws schematic cross-sections of a vertical wall standing between an outer and an inner water
''' body onto a Graphics surface, then invalidates the owning PictureBox so it repaints. Draw_Hatsu
''' clears the surface and passes fixed layout coordinates, each a base pixel value times 1.25, to
''' the per-case routine chosen by sw. It then draws the wall, the ground lines, the water lines and
''' the captions over that figure. Draw_Hatsu_nn instead draws polygons read from grid rows. It
''' first calls Set_zhy, which fills the module-level range and scale fields, and then maps every
''' row through those fields, so that call has to come first. Draw_Suii_mark and Draw_Yajirushi are
''' small glyph helpers used by the other routines.
''' </summary>
Module Draw_Nmi
    ''' <summary>
    ''' Data-range fields written by Set_zhy. x_max becomes the larger of its dx_max argument and
    ''' every value in grid columns 1 and 3 of the leading non-blank rows.
    ''' </summary>
    Public x_max As Single
    Public x_min As Single
    ''' <summary>
    ''' Screen-space x bounds. Draw_Hatsu_nn uses xz_max as the wall-side edge and measures
    ''' horizontal distances leftward from it.
    ''' </summary>
    Public xz_max As Single
    Public xz_min As Single
    ''' <summary>
    ''' In Draw_Hatsu_nn these hold the upper and lower levels passed as dy_max and dy_min, so y_max
    ''' maps to screen row yz_min and y_min maps to yz_max.
    ''' </summary>
    Public y_max As Single
    Public y_min As Single
    ''' <summary>
    ''' These are Integer, so the Single rows handed to Set_zhy are rounded when stored: 171*1.25 =
    ''' 213.75 becomes 214, and 62*1.25 = 77.5 becomes 78. y_scl is derived from these rounded
    ''' values.
    ''' </summary>
    Public yz_max As Integer
    Public yz_min As Integer
    ''' <summary>
    ''' Pixels per data unit, computed by Set_zhy as the screen span over the data span. Both stay
    ''' zero until Set_zhy has run.
    ''' </summary>
    Public x_scl As Single
    Public y_scl As Single

    ''' <summary>
    ''' Draws the water-level glyph at a fixed pixel size, whatever the layout ratio. It is an
    ''' inverted triangle 10 px wide whose apex sits 1 px above (sx, sy), with three bars below it,
    ''' so the mark straddles a level line drawn at row sy.
    ''' </summary>
    Public Sub Draw_Suii_mark(sx As Single, sy As Single, ByVal Pic_bm As Drawing.Graphics, ByVal Pn As Drawing.Pen)
        '************************************************
        '*　静水圧差マーク表示                          *
        '************************************************
        Pic_bm.DrawLine(Pn, sx - 5, sy - 10, sx + 5, sy - 10)
        Pic_bm.DrawLine(Pn, sx - 5, sy - 10, sx, sy - 1)
        Pic_bm.DrawLine(Pn, sx + 5, sy - 10, sx, sy - 1)
        ' The bars shorten by 4 px per step (10, 6, 2) and drop 3 px each, at sy+3, sy+6 and sy+9.
        Pic_bm.DrawLine(Pn, sx - 5, sy + 3, sx + 5, sy + 3)
        Pic_bm.DrawLine(Pn, sx - 3, sy + 6, sx + 3, sy + 6)
        Pic_bm.DrawLine(Pn, sx - 1, sy + 9, sx + 1, sy + 9)

    End Sub

    ''' <summary>
    ''' Rebuilds the whole diagram for case sw. The per-case routine draws first, and the wall,
    ''' ground, water lines and captions are drawn afterwards, so they overlay any fill that crosses
    ''' them. mj is the caption placed under the outer water line. hsw is forwarded only for sw 1
    ''' and 2, where it also decides whether the inner water line appears. ohsw is forwarded only
    ''' for sw 4 to 6. An sw outside 0 to 7 skips the case figure but still gets the wall and the
    ''' lines.
    ''' </summary>
    Public Sub Draw_Hatsu(ByVal Pic_bm As Drawing.Graphics, ByVal Pic_gm As PictureBox, ByVal sw As Integer, ByVal hsw As Integer, ByVal mj As String, ByVal ohsw As Integer)
        '*************************************************************************************
        '*　発生機構の説明図　　　                                                            * 
        '*　　sw=0:合田式　1:谷本式　2:修正谷本式　3:谷本式（消波ブロック被覆堤）            * 
        '*　　　4:静水圧差による算定式                                                        *
        '*　　　　　　　ohsw= 0:離岸堤 1:護岸                                       　       * 
        '*　　　5:護岸の法線に対し斜めに設置された場合の小口開口での越流によるもの　　　　　*
        '*　　　6:水工研提案式                                                    
        '*            ohsw= 0:離岸堤 1:護岸                                       　       * 
        '*　     7:ダム及び堤防の越流によるもの（主として内水域）*
        '************************************************
        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        ' Clearing first makes every call a full redraw, so nothing from a previous diagram
        ' survives.
        Pic_bm.Clear(Drawing.Color.Black)

        ' Pen for the water lines drawn after the Select. Cases 0 to 3 and 7 switch it to cyan,
        ' while cases 4 to 6 leave it royal blue. Cases 1 to 3 receive it as CPn2 before the
        ' switch, so their slope line is royal blue.
        Dim Pn As System.Drawing.Pen = System.Drawing.Pens.RoyalBlue
        ' Every layout coordinate is a base value times rt. With 1.25, 212 becomes 265 and 287
        ' becomes 358.75.
        Dim rt As Single = 1.25
        ' s1x (265) lies 1.25 px left of the wall face dx2 (266.25). s1y (358.75) serves as the
        ' inner-side x anchor, just right of dx3 (357.5).
        Dim s1x As Single = 212 * rt
        Dim s1y As Single = 287 * rt
        ' sy is the ground row (213.75), ty the crown row (77.5) and cy the outer water row
        ' (117.5). Rows grow downward, so a smaller value is higher on screen.
        Dim sy As Single = 171 * rt
        Dim ty As Single = 62 * rt
        Dim cy As Single = 94 * rt
        ' hx (145) arrives as the hy parameter of the case 1 to 6 routines, because arguments bind
        ' by position.
        Dim hx As Single = 116 * rt
        ' Right edge of the picture box; the inner ground and water lines are drawn from here
        ' toward the wall.
        Dim gsw As Single = Pic_gm.ClientRectangle.Width

        Select Case sw
            Case 0                '合田式
                ' Case 0 needs only the outer-side layout: the wall x, the ground row, the crown
                ' row and the water row.
                Call Draw_Goda(s1x, sy, ty, cy, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, rt)
                Pn = System.Drawing.Pens.Cyan

            Case 1                '谷本式
                ' Arguments bind by position: s1x→gx, s1y→hx, sy→gy, ty→ty, cy→cy and hx→hy.
                ' Inside the routine the inner block therefore sits at x 358.75 with its raised
                ' top at row 145.
                Call Draw_Tanimoto(s1x, s1y, sy, ty, cy, hx, hsw, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, System.Drawing.Pens.Cyan, Pn, sw, rt)
                Pn = System.Drawing.Pens.Cyan

            Case 2                '修正谷本式
                Call Draw_Tanimoto_2(s1x, s1y, sy, ty, cy, hx, hsw, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, System.Drawing.Pens.Cyan, Pn, sw, rt)
                Pn = System.Drawing.Pens.Cyan

            Case 3                '谷本式+消波ブロック被覆堤
                ' Case 3 reuses Draw_Tanimoto with hsw forced to 0, so the inner side always shows
                ' a flat line at cy, and ssw=3 selects the third caption.
                Call Draw_Tanimoto(s1x, s1y, sy, ty, cy, hx, 0, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, System.Drawing.Pens.Cyan, Pn, sw, rt)
                Pn = System.Drawing.Pens.Cyan

            Case 4                '静水圧差による算出方法
                ' Cases 4 to 6 pass a fixed 0 for hsw. ohsw decides which side holds the higher
                ' level in these routines.
                Call Draw_SuiiSa(s1x, s1y, sy, ty, cy, hx, 0, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, System.Drawing.Pens.Cyan, ohsw, rt)
            Case 5                '折り返し堤
                Call Draw_SuiiSa_n(s1x, s1y, sy, ty, cy, hx, 0, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, System.Drawing.Pens.Cyan, ohsw, rt)
            Case 6                '水工研提案式
                Call Draw_Suikoken(s1x, s1y, sy, ty, cy, hx, 0, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, System.Drawing.Pens.Cyan, ohsw, rt)
            Case 7                  '2018/02/28 新規追加（集水域）
                ' The argument order differs here: sy becomes gy and s1y becomes hx, the anchor of
                ' the mirrored second profile.
                Call Draw_DosuiAts(s1x, sy, s1y, ty, cy, Pic_bm, Brushes.DodgerBlue, System.Drawing.Pens.DeepSkyBlue, rt)
                Pn = System.Drawing.Pens.Cyan
        End Select

        ' dx2 and dx3 are the outer and inner faces of the wall (266.25 and 357.5), and 62*rt
        ' (77.5) is its crown row.
        Dim dx2 As Single = 213 * rt
        Dim dy2 As Single = 62 * rt
        Dim dx3 As Single = 286 * rt
        Dim dy3 As Single = 62 * rt

        ' The three characters are stacked 17*rt apart and centred between the faces, at x =
        ' (266.25 + 357.5)/2 − 8 ≈ 303.9 and rows 96.25, 117.5 and 138.75.
        Pic_bm.DrawString("直", Buka, Brushes.White, (dx2 + dx3) / 2 - 8, dy2 + 15 * rt)
        Pic_bm.DrawString("立", Buka, Brushes.White, (dx2 + dx3) / 2 - 8, dy2 + 32 * rt)
        Pic_bm.DrawString("壁", Buka, Brushes.White, (dx2 + dx3) / 2 - 8, dy2 + 49 * rt)

        ' Both side labels sit 12*rt above the wall foot row 188*rt (235), that is at row 220. One
        ' lies left of dx2 and the other right of dx3.
        Pic_bm.DrawString("港外側", Buka, Brushes.White, dx2 - 45 * rt - 5, 188 * rt - 12 * rt)
        Pic_bm.DrawString("港内側", Buka, Brushes.White, dx3 + 5, 188 * rt - 12 * rt)

        Pic_bm.DrawLine(Pens.White, dx2, dy2, dx3, dy2)

        ' Reused as the bottom row of the wall's vertical edges.
        dy2 = 188 * rt

        Pic_bm.DrawLine(Pens.White, dx2, 62 * rt, dx2, dy2)
        Pic_bm.DrawLine(Pens.White, dx2 + 4, 62 * rt, dx2 + 4, dy2)
        Pic_bm.DrawLine(Pens.White, dx3, 62 * rt, dx3, dy2)
        Pic_bm.DrawLine(Pens.White, dx3 - 4, 62 * rt, dx3 - 4, dy2)


        ''表示

        dy2 = 171 * rt
        ' dy2 is now the ground row and dy3 the water row. They equal sy and cy as passed to the
        ' case routines, so these lines meet the figures drawn there.
        dy3 = 94 * rt
        Pic_bm.DrawLine(Pens.White, 1, dy2, dx2, dy2)
        ' Runs from the box's right edge leftward to the inner face.
        Pic_bm.DrawLine(Pens.White, gsw, dy2, dx3, dy2)

        ' The outer water line ends 1 px short of the outer face.
        Pic_bm.DrawLine(Pn, 1, dy3, dx2 - 1, dy3)

        ' For cases 1 and 2 the inner water line at cy is drawn only when hsw is non-zero, and
        ' then in royal blue rather than the cyan set above. With hsw 0, the routine's own cyan
        ' line at cy is the only one. Every other case draws this line with Pn.
        If sw = 1 Or sw = 2 Then
            If hsw <> 0 Then
                Pn = System.Drawing.Pens.RoyalBlue
                Pic_bm.DrawLine(Pn, gsw, dy3, dx3 + 1, dy3)
            End If
        Else
            Pic_bm.DrawLine(Pn, gsw, dy3, dx3 + 1, dy3)
        End If


        ' The caption sits 3 px under the outer water line, at x 37.5.
        Pic_bm.DrawString(mj, Buka, Brushes.Cyan, 30 * rt, dy3 + 3)


        ' Requests a repaint so the new drawing appears on screen.
        Pic_gm.Invalidate()

    End Sub
    ''' <summary>
    ''' Draws the outer-side figure for case 0 against the wall face gx, plus a level mark. The fill
    ''' uses five points. The outline adds a sixth point, which carries the wall edge up above the
    ''' crown.
    ''' </summary>
    Public Sub Draw_Goda(ByVal gx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　合田式　                                                        * 
        '*************************************************************************************
        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)

        ' Indexes 0 to 4 hold five points; cno counts how many points have been set.
        Dim cpo(4) As System.Drawing.Point
        Dim cno As Integer

        cno = 0
        ' With hrt 1.25 the points are (216.25,77.5), (176.25,117.5), (216.25,213.75),
        ' (265,213.75) and (265,77.5). The shape bulges out to row cy and rests on the ground row.
        cpo(cno).X = gx - 39 * hrt
        cpo(cno).Y = ty
        cno = cno + 1
        cpo(cno).X = gx - 71 * hrt
        cpo(cno).Y = cy
        cno = cno + 1
        cpo(cno).X = gx - 39 * hrt
        cpo(cno).Y = gy
        cno = cno + 1
        cpo(cno).X = gx - 0
        cpo(cno).Y = gy
        cno = cno + 1
        cpo(cno).X = gx - 0
        cpo(cno).Y = ty
        cno = cno + 1

        ' The fill happens before the array is extended, so the sixth point changes only the
        ' outline.
        Pic_bm.FillPolygon(Bs, cpo)

        ' cno is 5 here, so ReDim Preserve grows the array to six points and keeps the first five.
        ' The new point (265, 28.75) lies 39*hrt above the crown. The closed outline returns from
        ' it diagonally to the first point.
        ReDim Preserve cpo(cno)
        cpo(cno).X = gx - 0
        cpo(cno).Y = ty - 39 * hrt
        Pic_bm.DrawPolygon(Pn, cpo)

        ' The mark sits at x 19*hrt on the outer water row.
        Call Draw_Suii_mark(19 * hrt, cy, Pic_bm, Pens.Cyan)

        ' The caption goes at the top, at x 325*hrt = 406.25 and y 5.
        Pic_bm.DrawString("合田式", Buka, Brushes.White, 325 * hrt, 5)

    End Sub
    ''' <summary>
    ''' Draws two mirrored curved profiles, one extending left from gx and one extending right from
    ''' hx. Each runs from row cy down to the ground row gy. The caption is drawn last.
    ''' </summary>
    Public Sub Draw_DosuiAts(ByVal gx As Single, ByVal gy As Single, ByVal hx As Single, ByVal ty As Single, ByVal cy As Single, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　  動水圧式　（集水域）　                                                        * 
        '*************************************************************************************
        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        ' f holds the two anchor x values. The loop body is identical for both anchors apart from
        ' the sign of the offsets.
        Dim f(1) As Single
        Dim cpo(7) As System.Drawing.Point
        Dim cno As Integer

        f(0) = gx
        f(1) = hx

        ' (-1)^i is +1 for i=0 and −1 for i=1. Each offset is therefore subtracted from f(0) and
        ' added to f(1), which mirrors the profile about its anchor.
        For i = 0 To 1
            cno = 0
            cpo(cno).X = f(i) - 0 * (-1) ^ i
            cpo(cno).Y = cy + 0 * 1
            cno = cno + 1
            ' Offsets of 0, 6, 12, 17, 26 and 33 across, against 0, 0, 2, 5, 14 and 26 down, trace
            ' a curve that steepens as it falls away from the anchor.
            cpo(cno).X = f(i) - 6 * CSng(hrt) * (-1) ^ i
            cpo(cno).Y = cy + 0 * CSng(hrt)
            cno = cno + 1
            cpo(cno).X = f(i) - 12 * CSng(hrt) * (-1) ^ i
            cpo(cno).Y = cy + 2 * CSng(hrt)
            cno = cno + 1
            cpo(cno).X = f(i) - 17 * CSng(hrt) * (-1) ^ i
            cpo(cno).Y = cy + 5 * CSng(hrt)
            cno = cno + 1
            cpo(cno).X = f(i) - 26 * CSng(hrt) * (-1) ^ i
            cpo(cno).Y = cy + 14 * CSng(hrt)
            cno = cno + 1
            cpo(cno).X = f(i) - 33 * CSng(hrt) * (-1) ^ i
            cpo(cno).Y = cy + 26 * CSng(hrt)
            cno = cno + 1
            ' Point fields are integers, so each fractional result is rounded on assignment. For
            ' i=1 with hrt 1.25, 358.75 + 56*1.25 = 428.75 becomes 429.
            cpo(cno).X = f(i) - 56 * CSng(hrt) * (-1) ^ i
            cpo(cno).Y = gy
            cno = cno + 1
            ' The last two points close the shape along the ground row, back under the anchor.
            cpo(cno).X = f(i)
            cpo(cno).Y = gy
            cno = cno + 1

            ' All eight points are rewritten on each pass, so nothing from the first profile
            ' carries into the second.
            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)
        Next

        Pic_bm.DrawString("動水圧", Buka, Brushes.White, 325 * hrt, 5)

    End Sub
    ''' <summary>
    ''' Draws the outer-side figure, two vertical dimension markers with labels and a long slope
    ''' line. On the inner side it draws either a flat water line or a small block with a raised
    ''' line. ssw picks the caption. As called from Draw_Hatsu, gx is the outer wall face, hx the
    ''' inner anchor x, gy the ground row and hy the block's top row.
    ''' </summary>
    Public Sub Draw_Tanimoto(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal hy As Single, ByVal hsw As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal CPn As Drawing.Pen, CPn2 As Drawing.Pen, ByVal ssw As Integer, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　谷本式　ssw=1 修正谷本式　ssw=2                                                       * 
        '*************************************************************************************

        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        ' Eta is for the main symbol, and ff is for the smaller subscript drawn beside it.
        Dim Eta As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 11)
        Dim fo As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 10)
        Dim ff As Drawing.Font = New Drawing.Font("Century", 7)

        Dim cpo(4) As System.Drawing.Point

        Dim cno As Integer
        Dim cs As String

        '表示
        Pic_bm.DrawLine(Pens.Lime, gx, ty - 12 * hrt, gx - 70 * hrt, ty - 12 * hrt)


        ' The marker at gx−60*hrt spans from the short reference line at ty−12*hrt down to cy.
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, ty - 12 * hrt, gx - 60 * hrt, cy)
        ' Each arrowhead is two strokes, 2 px across and 7 px long. They open downward at the top
        ' end and upward at cy, so both heads point outward.
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, ty - 12 * hrt, gx - 60 * hrt + 2, ty - 12 * hrt + 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, ty - 12 * hrt, gx - 60 * hrt - 2, ty - 12 * hrt + 7)

        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, cy, gx - 60 * hrt + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, cy, gx - 60 * hrt - 2, cy - 7)

        cs = "η*"
        ' The label goes at the marker's midpoint row minus 6 px, which roughly centres the text
        ' on the span.
        Pic_bm.DrawString(cs, Eta, Brushes.Yellow, gx - 58 * hrt, (ty - 12 * hrt + cy) / 2 - 6)

        ' With hrt 1.25 this line runs from the left edge at row 80.5 to x 175, which is 72*hrt
        ' short of the wall face.
        Pic_bm.DrawLine(CPn2, 1, ty + 3, gx - 72 * hrt, ty + 3)

        ' Unlike in Draw_Goda, the x of this mark is not multiplied by hrt.
        Call Draw_Suii_mark(19, cy, Pic_bm, Pens.Cyan)

        cs = "シミュレーションの津波高さ"
        Pic_bm.DrawString(cs, fo, Brushes.LightCyan, 2, ty + 3 - 12)

        ' The second marker, at x 60*hrt, spans from the slope line at ty+3 down to cy.
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 3, 60 * hrt, cy)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 3, 60 * hrt + 2, ty + 3 + 7)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 3, 60 * hrt - 2, ty + 3 + 7)

        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt - 2, cy - 7)

        cs = "2α"
        Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 62 * hrt, (ty + 3 + cy) / 2 - 6)
        cs = "I"
        ' The subscript is placed 16*hrt right of the main symbol and 2 px lower.
        Pic_bm.DrawString(cs, ff, Brushes.Yellow, 78 * hrt, (ty + 3 + cy) / 2 - 4)


        cno = 0
        ' Built the same way as in Draw_Goda but narrower. With hrt 1.25 the points are
        ' (251.25,77.5), (213.75,117.5), (213.75,213.75), (265,213.75) and (265,77.5), and the
        ' outline's extra point is only 12*hrt (15 px) above the crown.
        cpo(cno).X = gx - 11 * hrt
        cpo(cno).Y = ty
        cno = cno + 1
        cpo(cno).X = gx - 41 * hrt
        cpo(cno).Y = cy
        cno = cno + 1
        cpo(cno).X = gx - 41 * hrt
        cpo(cno).Y = gy
        cno = cno + 1
        cpo(cno).X = gx - 0
        cpo(cno).Y = gy
        cno = cno + 1
        cpo(cno).X = gx - 0
        cpo(cno).Y = ty
        cno = cno + 1

        Pic_bm.FillPolygon(Bs, cpo)

        ReDim Preserve cpo(cno)
        cpo(cno).X = gx - 0
        cpo(cno).Y = ty - 12 * hrt
        Pic_bm.DrawPolygon(Pn, cpo)
        '----------------

        Dim hpo(3) As System.Drawing.Point

        cno = 0

        ' With hsw 0 the inner side gets a flat line at cy. Any other value draws the block
        ' instead and moves the line and the mark to row hy.
        If hsw = 0 Then
            Pic_bm.DrawLine(CPn, hx, cy, hx + 119 * hrt, cy)
            Call Draw_Suii_mark(350 * hrt, cy, Pic_bm, Pens.Cyan)
        Else

            ' The block is 12*hrt wide. Its left side rises to cy and its right side to hy, so its
            ' top slopes between the two rows. With hx 358.75, cy 117.5 and hy 145, the left edge
            ' is the higher one.
            hpo(cno).X = hx
            hpo(cno).Y = cy
            cno = cno + 1
            hpo(cno).X = hx
            hpo(cno).Y = gy
            cno = cno + 1
            hpo(cno).X = hx + 12 * hrt
            hpo(cno).Y = gy
            cno = cno + 1
            hpo(cno).X = hx + 12 * hrt
            hpo(cno).Y = hy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, hpo)
            Pic_bm.DrawPolygon(Pn, hpo)
            Pic_bm.DrawLine(CPn, hx, hy, hx + 119 * hrt, hy)
            Call Draw_Suii_mark(350 * hrt, hy, Pic_bm, Pens.Cyan)

            '表示
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, hy, hx + 24 * hrt, cy)
            ' The heads at cy open upward and those at hy open downward. Both point outward,
            ' because cy lies above hy in the layout that Draw_Hatsu passes.
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, cy, hx + 24 * hrt + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, cy, hx + 24 * hrt - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, hy, hx + 24 * hrt + 2, hy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, hy, hx + 24 * hrt - 2, hy - 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 26 * hrt, (hy + cy) / 2 - 6)
            cs = "B"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 36 * hrt, (hy + cy) / 2 - 4)

        End If

        ' An ssw outside 1 to 3 draws no caption. The x position moves left for the longer
        ' captions.
        Select Case ssw
            Case 1
                Pic_bm.DrawString("谷本式", Buka, Brushes.White, 325 * hrt, 5)
            Case 2
                Pic_bm.DrawString("修正谷本式", Buka, Brushes.White, 298 * hrt, 5)
            Case 3
                Pic_bm.DrawString("谷本式（消波ブロック被覆堤）", Buka, Brushes.White, 180 * hrt, 5)

        End Select

    End Sub
    ''' <summary>
    ''' Same structure as Draw_Tanimoto with different offsets. The upper reference sits 39*hrt
    ''' above the crown instead of 12*hrt, and the slope line is at ty−16*hrt. The outer figure's
    ''' top point is 23*hrt from the face instead of 11*hrt.
    ''' </summary>
    Public Sub Draw_Tanimoto_2(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal hy As Single, ByVal hsw As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal CPn As Drawing.Pen, CPn2 As Drawing.Pen, ByVal ssw As Integer, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　谷本式　ssw=1 修正谷本式　ssw=2                                                       * 
        '*************************************************************************************

        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        Dim Eta As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 11)
        Dim fo As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 10)
        Dim ff As Drawing.Font = New Drawing.Font("Century", 7)

        Dim cpo(4) As System.Drawing.Point

        Dim cno As Integer
        Dim cs As String

        '表示
        Pic_bm.DrawLine(Pens.Lime, gx, ty - 39 * hrt, gx - 70 * hrt, ty - 39 * hrt)

        ' This marker spans from ty−39*hrt (28.75 with hrt 1.25) down to cy (117.5).
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, ty - 39 * hrt, gx - 60 * hrt, cy)
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, ty - 39 * hrt, gx - 60 * hrt + 2, ty - 39 * hrt + 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, ty - 39 * hrt, gx - 60 * hrt - 2, ty - 39 * hrt + 7)

        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, cy, gx - 60 * hrt + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, gx - 60 * hrt, cy, gx - 60 * hrt - 2, cy - 7)

        cs = "η*"
        Pic_bm.DrawString(cs, Eta, Brushes.Yellow, gx - 58 * hrt, (ty - 39 * hrt + cy) / 2 - 6)

        ' The slope line lies 16*hrt above the crown, which puts it above the wall top.
        ' Draw_Tanimoto places it just below the crown instead: row 57.5 here versus 80.5 there,
        ' with hrt 1.25.
        Pic_bm.DrawLine(CPn2, 1, ty - 16 * hrt, gx - 72 * hrt, ty - 16 * hrt)

        Call Draw_Suii_mark(19, cy, Pic_bm, Pens.Cyan)

        cs = "シミュレーションの津波高さ"

        ' The text offset is scaled here (12*hrt, i.e. 15 px above the line).
        Pic_bm.DrawString(cs, fo, Brushes.LightCyan, 2, ty - 16 * hrt - 12 * hrt)

        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 16 * hrt, 60 * hrt, cy)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 16 * hrt, 60 * hrt + 2, ty - 16 * hrt + 7)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 16 * hrt, 60 * hrt - 2, ty - 16 * hrt + 7)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt + 2, cy - 7)
        Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt - 2, cy - 7)
        cs = "2α"
        Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 62 * hrt, (ty - 16 * hrt + cy) / 2 - 6)
        cs = "I"
        Pic_bm.DrawString(cs, ff, Brushes.Yellow, 78 * hrt, (ty - 16 * hrt + cy) / 2 - 4)

        cno = 0
        ' With hrt 1.25 this top point is at x 236.25.
        cpo(cno).X = gx - 23 * hrt
        cpo(cno).Y = ty
        cno = cno + 1
        cpo(cno).X = gx - 41 * hrt
        cpo(cno).Y = cy
        cno = cno + 1
        cpo(cno).X = gx - 41 * hrt
        cpo(cno).Y = gy
        cno = cno + 1
        cpo(cno).X = gx - 0
        cpo(cno).Y = gy
        cno = cno + 1
        cpo(cno).X = gx - 0
        cpo(cno).Y = ty
        cno = cno + 1


        Pic_bm.FillPolygon(Bs, cpo)

        ' The outline's extra point reaches ty−39*hrt, level with the reference line drawn first.
        ReDim Preserve cpo(cno)
        cpo(cno).X = gx - 0
        cpo(cno).Y = ty - 39 * hrt
        Pic_bm.DrawPolygon(Pn, cpo)
        '----------------

        Dim hpo(3) As System.Drawing.Point

        cno = 0

        ' This inner-side branch matches the one in Draw_Tanimoto.
        If hsw = 0 Then
            Pic_bm.DrawLine(CPn, hx, cy, hx + 119 * hrt, cy)
            Call Draw_Suii_mark(350 * hrt, cy, Pic_bm, Pens.Cyan)
        Else

            hpo(cno).X = hx
            hpo(cno).Y = cy
            cno = cno + 1
            hpo(cno).X = hx
            hpo(cno).Y = gy
            cno = cno + 1
            hpo(cno).X = hx + 12 * hrt
            hpo(cno).Y = gy
            cno = cno + 1
            hpo(cno).X = hx + 12 * hrt
            hpo(cno).Y = hy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, hpo)
            Pic_bm.DrawPolygon(Pn, hpo)
            Pic_bm.DrawLine(CPn, hx, hy, hx + 119 * hrt, hy)
            Call Draw_Suii_mark(350 * hrt, hy, Pic_bm, Pens.Cyan)

            '表示
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, hy, hx + 24 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, cy, hx + 24 * hrt + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, cy, hx + 24 * hrt - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, hy, hx + 24 * hrt + 2, hy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 24 * hrt, hy, hx + 24 * hrt - 2, hy - 7)


            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 26 * hrt, (hy + cy) / 2 - 6)
            cs = "B"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 36 * hrt, (hy + cy) / 2 - 4)

        End If

        Select Case ssw
            Case 1
                Pic_bm.DrawString("谷本式", Buka, Brushes.White, 325 * hrt, 5)
            Case 2
                Pic_bm.DrawString("修正谷本式", Buka, Brushes.White, 298 * hrt, 5)
            Case 3
                Pic_bm.DrawString("谷本式（消波ブロック被覆堤）", Buka, Brushes.White, 180 * hrt, 5)

        End Select

    End Sub
    ''' <summary>
    ''' Draws a two-level layout. The water is high on one side and low on the other, and a sloping
    ''' surface line joins them across the wall. The high side gets a trapezoid, the low side a
    ''' triangle, and each level gets a marker and a level mark. ohsw 0 puts the high level outside;
    ''' any other value mirrors the layout so the high level is inside.
    ''' </summary>
    Public Sub Draw_SuiiSa(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal hy As Single, ByVal hsw As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal CPn As Drawing.Pen, ByVal ohsw As Integer, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　静水圧差（方法１）　                                                        * 
        '*************************************************************************************

        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        Dim Eta As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 11)
        Dim fo As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 10)
        Dim ff As Drawing.Font = New Drawing.Font("Century", 7)

        Dim cpo(3) As System.Drawing.Point

        Dim cno As Integer
        Dim cs As String

        ' ohsw 0 keeps the high water on the outer side.
        If ohsw = 0 Then
            '護岸以外
            ReDim cpo(3)
            ' Trapezoid points with hrt 1.25: (237.5,77.5), (156.25,213.75), (265,213.75) and
            ' (265,77.5). It is filled with these four and then outlined with a fifth point at the
            ' level row.
            cno = 0
            cpo(cno).X = gx - 22 * hrt
            cpo(cno).Y = ty
            cno = cno + 1
            cpo(cno).X = gx - 87 * hrt
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 0
            cpo(cno).Y = ty
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            ' cno is 4 here, so this adds a fifth point, (gx, ty−39*hrt), which is used for the
            ' outline only.
            ReDim Preserve cpo(cno)
            cpo(cno).X = gx - 0
            cpo(cno).Y = ty - 39 * hrt
            Pic_bm.DrawPolygon(Pn, cpo)
            ' With hrt 1.25 the surface is flat at row 28.75 out to x 298.75. It then runs down
            ' diagonally to (381.25, 95) and stays flat to hx+119*hrt.
            Pic_bm.DrawLine(CPn, 1, ty - 39 * hrt, gx + 27 * hrt, ty - 39 * hrt)
            Pic_bm.DrawLine(CPn, gx + 27 * hrt, ty - 39 * hrt, hx + 18 * hrt, ty + 14 * hrt)
            Pic_bm.DrawLine(CPn, hx + 18 * hrt, ty + 14 * hrt, hx + 119 * hrt, ty + 14 * hrt)

            ' One level mark sits on each flat part, at x 19*hrt and at x 350*hrt.
            Call Draw_Suii_mark(19 * hrt, ty - 39 * hrt, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350 * hrt, ty + 14 * hrt, Pic_bm, Pens.Cyan)

            ' ReDim without Preserve drops the trapezoid and gives three zeroed points for the
            ' triangle.
            ReDim cpo(2)
            cno = 0
            ' A right triangle under the low level, 56*hrt wide, with its vertical side at hx.
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty + 14 * hrt
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 56 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            '表示------------
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 39 * hrt, 60 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 39 * hrt, 60 * hrt + 2, ty - 39 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 39 * hrt, 60 * hrt - 2, ty - 39 * hrt + 7)

            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt - 2, cy - 7)

            cs = "η"
            ' The outer marker spans from the high level down to cy; subscript f labels it.
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 62 * hrt, (ty - 39 * hrt + cy) / 2 - 6)
            cs = "f"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, 72 * hrt, (ty - 39 * hrt + cy) / 2 - 4)

            ' The inner marker spans from the low level (95) down to cy (117.5), and subscript r
            ' labels it.
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 14 * hrt, hx + 34 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 14 * hrt, hx + 34 * hrt + 2, ty + 14 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 14 * hrt, hx + 34 * hrt - 2, ty + 14 * hrt + 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 36 * hrt, (ty + 14 * hrt + cy) / 2 - 6)
            cs = "r"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 46 * hrt, (ty + 14 * hrt + cy) / 2 - 4)

            ' The caption goes at x 230*hrt here; the mirrored branch places it at 10*hrt.
            Pic_bm.DrawString("静水圧差による算定式", Buka, Brushes.White, 230 * hrt, 5)

        Else
            '護岸の法線に対し斜めに設置された場合の小口開口での越流によるもの
            ReDim cpo(2)
            ' Mirror image of the branch above: a triangle against gx on the outer side, extending
            ' 56*hrt outward.
            cno = 0
            cpo(cno).X = gx - 0
            cpo(cno).Y = ty + 14 * hrt
            cno = cno + 1
            cpo(cno).X = gx - 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 56 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            ' The surface is low (ty+14*hrt) outside and climbs from gx−18*hrt to hx−27*hrt. It
            ' stays at ty−39*hrt inside.
            Pic_bm.DrawLine(CPn, 1, ty + 14 * hrt, gx - 18 * hrt, ty + 14 * hrt)
            Pic_bm.DrawLine(CPn, gx - 18 * hrt, ty + 14 * hrt, hx - 27 * hrt, ty - 39 * hrt)
            Pic_bm.DrawLine(CPn, hx - 27 * hrt, ty - 39 * hrt, hx + 119 * hrt, ty - 39 * hrt)


            Call Draw_Suii_mark(19 * hrt, ty + 14 * hrt, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350 * hrt, ty - 39 * hrt, Pic_bm, Pens.Cyan)

            '陸上部!!
            ReDim cpo(3)

            cno = 0
            ' Trapezoid mirrored about hx. Its top corner sits 22*hrt inside, its base reaches
            ' 87*hrt inside, and its outline rises at hx to the level row.
            cpo(cno).X = hx + 22 * hrt
            cpo(cno).Y = ty
            cno = cno + 1
            cpo(cno).X = hx + 87 * hrt
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)

            ReDim Preserve cpo(cno)
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty - 39 * hrt
            Pic_bm.DrawPolygon(Pn, cpo)
            '表示-------
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 14 * hrt, 60 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 14 * hrt, 60 * hrt + 2, ty + 14 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 14 * hrt, 60 * hrt - 2, ty + 14 * hrt + 7)

            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt - 2, cy - 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 62 * hrt, (ty + 14 * hrt + cy) / 2 - 6)
            cs = "f"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, 72 * hrt, (ty + 14 * hrt + cy) / 2 - 4)

            ' The inner marker is placed at hx+44*hrt here, not hx+34*hrt.
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, ty - 39 * hrt, hx + 44 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, cy, hx + 44 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, cy, hx + 44 * hrt - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, ty - 39 * hrt, hx + 44 * hrt + 2, ty - 39 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, ty - 39 * hrt, hx + 44 * hrt - 2, ty - 39 * hrt + 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 46 * hrt, (ty - 39 * hrt + cy) / 2 - 6)
            cs = "r"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 56 * hrt, (ty - 39 * hrt + cy) / 2 - 4)
            Pic_bm.DrawString("静水圧差による算定式", Buka, Brushes.White, 10 * hrt, 5)

        End If
    End Sub
    ''' <summary>
    ''' A variant of Draw_SuiiSa in which both levels lie below the outer water row cy: ty+58*hrt
    ''' (150) and ty+71*hrt (166.25) with hrt 1.25. No slope line joins them. Each side gets a
    ''' triangle whose top sits on its level. ohsw 0 puts the higher of the two (150) outside, and
    ''' other values swap the two levels.
    ''' </summary>
    Public Sub Draw_SuiiSa_n(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal hy As Single, ByVal hsw As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal CPn As Drawing.Pen, ByVal ohsw As Integer, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　静水圧差（折り返し堤）　                                                        * 
        '*************************************************************************************

        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        Dim Eta As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 11)
        Dim fo As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 10)
        Dim ff As Drawing.Font = New Drawing.Font("Century", 7)

        ' Three points serve every shape here, so the array is never extended.
        Dim cpo(2) As System.Drawing.Point

        Dim cno As Integer
        Dim cs As String

        If ohsw = 0 Then
            '護岸以外
            cno = 0
            ' Outer triangle: its vertical side at gx runs from the level down to gy, and its base
            ' is 29*hrt wide, extending outward.
            cpo(cno).X = gx
            cpo(cno).Y = ty + 58 * hrt
            cno = cno + 1
            cpo(cno).X = gx
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 29 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            '-----------------------------------
            Pic_bm.DrawLine(CPn, 1, ty + 58 * hrt, gx, ty + 58 * hrt)
            ' The inner level line starts at hx, so no surface line crosses the wall.
            Pic_bm.DrawLine(CPn, hx, ty + 71 * hrt, hx + 119 * hrt, ty + 71 * hrt)

            Call Draw_Suii_mark(19 * hrt, ty + 58 * hrt, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350 * hrt, ty + 71 * hrt, Pic_bm, Pens.Cyan)

            ReDim cpo(2)
            cno = 0
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty + 71 * hrt
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 22 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            '表示------------
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, ty + 58 * hrt, 90 * hrt, cy)
            ' Because the level now lies below cy, the arrowheads are flipped relative to
            ' Draw_SuiiSa. Their bases sit at −7 on the level and +7 at cy, so the heads still
            ' point outward.
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, ty + 58 * hrt, 90 * hrt + 2, ty + 58 * hrt - 7)
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, ty + 58 * hrt, 90 * hrt - 2, ty + 58 * hrt - 7)

            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, cy, 90 * hrt + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, cy, 90 * hrt - 2, cy + 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 92 * hrt, (ty + 58 * hrt + cy) / 2 - 6)
            cs = "f"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, 102 * hrt, (ty + 58 * hrt + cy) / 2 - 4)

            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 71 * hrt, hx + 34 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 71 * hrt, hx + 34 * hrt + 2, ty + 71 * hrt - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 71 * hrt, hx + 34 * hrt - 2, ty + 71 * hrt - 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 36 * hrt, (ty + 71 * hrt + cy) / 2 - 6)
            cs = "r"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 46 * hrt, (ty + 71 * hrt + cy) / 2 - 4)

            Pic_bm.DrawString("静水圧差による算定式", Buka, Brushes.White, 230 * hrt, 5)

        Else
            '護岸の法線に対し斜めに設置された場合の小口開口での越流によるもの
            cno = 0
            cpo(cno).X = gx
            cpo(cno).Y = ty + 71 * hrt
            cno = cno + 1
            cpo(cno).X = gx
            cpo(cno).Y = gy
            cno = cno + 1
            ' Mirrored widths: 22*hrt outside and 29*hrt inside, the reverse of the ohsw 0 sizes.
            cpo(cno).X = gx - 22 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            '-----------------------------------
            Pic_bm.DrawLine(CPn, 1, ty + 71 * hrt, gx, ty + 71 * hrt)
            Pic_bm.DrawLine(CPn, hx, ty + 58 * hrt, hx + 119 * hrt, ty + 58 * hrt)

            Call Draw_Suii_mark(19 * hrt, ty + 71 * hrt, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350 * hrt, ty + 58 * hrt, Pic_bm, Pens.Cyan)

            '陸上部!!
            ReDim cpo(2)

            cno = 0
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty + 58 * hrt
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 29 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)
            '表示-------
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, ty + 71 * hrt, 90 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, ty + 71 * hrt, 90 * hrt + 2, ty + 71 * hrt - 7)
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, ty + 71 * hrt, 90 * hrt - 2, ty + 71 * hrt - 7)

            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, cy, 90 * hrt + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, 90 * hrt, cy, 90 * hrt - 2, cy + 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 92 * hrt, (ty + 71 * hrt + cy) / 2 - 6)
            cs = "f"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, 102 * hrt, (ty + 71 * hrt + cy) / 2 - 4)

            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 58 * hrt, hx + 34 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt + 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt - 2, cy + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 58 * hrt, hx + 34 * hrt + 2, ty + 58 * hrt - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 58 * hrt, hx + 34 * hrt - 2, ty + 58 * hrt - 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 36 * hrt, (ty + 58 * hrt + cy) / 2 - 6)
            cs = "r"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 46 * hrt, (ty + 58 * hrt + cy) / 2 - 4)
            Pic_bm.DrawString("静水圧差による算定式", Buka, Brushes.White, 10 * hrt, 5)

        End If
    End Sub
    ''' <summary>
    ''' Same two-level layout as Draw_SuiiSa, with four differences. The slope reaches the low level
    ''' 32*hrt past the anchor instead of 18*hrt. The outer marker's subscript is a blank, and the
    ''' inner one's is B. An extra four-point wedge is drawn across the wall top between gx and hx.
    ''' </summary>
    Public Sub Draw_Suikoken(ByVal gx As Single, ByVal hx As Single, ByVal gy As Single, ByVal ty As Single, ByVal cy As Single, ByVal hy As Single, ByVal hsw As Integer, ByVal Pic_bm As Drawing.Graphics, ByVal Bs As Drawing.Brush, ByVal Pn As Drawing.Pen, ByVal CPn As Drawing.Pen, ByVal ohsw As Integer, ByVal hrt As Single)
        '*************************************************************************************
        '*　発生機構の説明図　水工研提案式　                                                        * 
        '*************************************************************************************

        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        Dim Eta As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 11)
        Dim fo As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 10)
        Dim ff As Drawing.Font = New Drawing.Font("Century", 7)

        Dim cpo(3) As System.Drawing.Point

        Dim cno As Integer
        Dim cs As String

        If ohsw = 0 Then
            '護岸以外
            ReDim cpo(3)
            cno = 0
            cpo(cno).X = gx - 22 * hrt
            cpo(cno).Y = ty
            cno = cno + 1
            cpo(cno).X = gx - 87 * hrt
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 0
            cpo(cno).Y = ty
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            ReDim Preserve cpo(cno)
            cpo(cno).X = gx - 0
            cpo(cno).Y = ty - 39 * hrt
            Pic_bm.DrawPolygon(Pn, cpo)
            Pic_bm.DrawLine(CPn, 1, ty - 39 * hrt, gx + 27 * hrt, ty - 39 * hrt)
            ' With hrt 1.25 the slope ends at x 398.75, not at hx+18*hrt.
            Pic_bm.DrawLine(CPn, gx + 27 * hrt, ty - 39 * hrt, hx + 32 * hrt, ty + 14 * hrt)
            Pic_bm.DrawLine(CPn, hx + 32 * hrt, ty + 14 * hrt, hx + 119 * hrt, ty + 14 * hrt)

            Call Draw_Suii_mark(19 * hrt, ty - 39 * hrt, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350 * hrt, ty + 14 * hrt, Pic_bm, Pens.Cyan)

            ReDim cpo(2)
            cno = 0
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty + 14 * hrt
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 56 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)
            '表示------
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 39 * hrt, 60 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 39 * hrt, 60 * hrt + 2, ty - 39 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty - 39 * hrt, 60 * hrt - 2, ty - 39 * hrt + 7)

            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt - 2, cy - 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 62 * hrt, (ty - 39 * hrt + cy) / 2 - 6)
            cs = " "
            ' The single space fills the subscript slot with no visible text.
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, 72 * hrt, (ty - 39 * hrt + cy) / 2 - 4)

            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 14 * hrt, hx + 34 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, cy, hx + 34 * hrt - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 14 * hrt, hx + 34 * hrt + 2, ty + 14 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 34 * hrt, ty + 14 * hrt, hx + 34 * hrt - 2, ty + 14 * hrt + 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 36 * hrt, (ty + 14 * hrt + cy) / 2 - 8)
            cs = "B"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 47 * hrt, (ty + 14 * hrt + cy) / 2 - 4)

            ReDim cpo(3)
            cno = 0
            ' Wedge over the crown. At gx it is 23*hrt tall (rows 48.75 to 76.5 with hrt 1.25),
            ' and it tapers to 3 px at hx (rows 73.5 to 76.5). Its base runs 1 px above the crown
            ' row.
            cpo(0).X = gx
            cpo(0).Y = ty - 23 * hrt
            cno = cno + 1
            cpo(1).X = gx
            cpo(1).Y = ty - 1
            cno = cno + 1
            cpo(2).X = hx
            cpo(2).Y = ty - 1
            cno = cno + 1
            cpo(3).X = hx
            cpo(3).Y = ty - 4
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            Pic_bm.DrawString("水工研提案式", Buka, Brushes.White, 285 * hrt, 5)

        Else
            '護岸の法線に対し斜めに設置された場合の小口開口での越流によるもの
            ReDim cpo(2)
            cno = 0
            cpo(cno).X = gx - 0
            cpo(cno).Y = ty + 14 * hrt
            cno = cno + 1
            cpo(cno).X = gx - 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = gx - 56 * hrt
            cpo(cno).Y = gy
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            Pic_bm.DrawLine(CPn, 1, ty + 14 * hrt, gx - 32 * hrt, ty + 14 * hrt)
            ' The climb starts at gx−32*hrt here, compared with gx−18*hrt in Draw_SuiiSa.
            Pic_bm.DrawLine(CPn, gx - 32 * hrt, ty + 14 * hrt, hx - 27 * hrt, ty - 39 * hrt)
            Pic_bm.DrawLine(CPn, hx - 27 * hrt, ty - 39 * hrt, hx + 119 * hrt, ty - 39 * hrt)


            Call Draw_Suii_mark(19 * hrt, ty + 14 * hrt, Pic_bm, Pens.Cyan)
            Call Draw_Suii_mark(350 * hrt, ty - 39 * hrt, Pic_bm, Pens.Cyan)

            '陸上部!!
            ReDim cpo(3)

            cno = 0
            cpo(cno).X = hx + 22 * hrt
            cpo(cno).Y = ty
            cno = cno + 1
            cpo(cno).X = hx + 87 * hrt
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = gy
            cno = cno + 1
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)

            ReDim Preserve cpo(cno)
            cpo(cno).X = hx + 0
            cpo(cno).Y = ty - 39 * hrt
            Pic_bm.DrawPolygon(Pn, cpo)
            '表示-------
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 14 * hrt, 60 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 14 * hrt, 60 * hrt + 2, ty + 14 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, ty + 14 * hrt, 60 * hrt - 2, ty + 14 * hrt + 7)

            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, 60 * hrt, cy, 60 * hrt - 2, cy - 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, 62 * hrt, (ty + 14 * hrt + cy) / 2 - 6)
            cs = " "
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, 72 * hrt, (ty + 14 * hrt + cy) / 2 - 4)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, ty - 39 * hrt, hx + 44 * hrt, cy)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, cy, hx + 44 * hrt + 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, cy, hx + 44 * hrt - 2, cy - 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, ty - 39 * hrt, hx + 44 * hrt + 2, ty - 39 * hrt + 7)
            Pic_bm.DrawLine(Pens.Lime, hx + 44 * hrt, ty - 39 * hrt, hx + 44 * hrt - 2, ty - 39 * hrt + 7)

            cs = "η"
            Pic_bm.DrawString(cs, Eta, Brushes.Yellow, hx + 46 * hrt, (ty - 39 * hrt + cy) / 2 - 8 * hrt)
            cs = "B"
            Pic_bm.DrawString(cs, ff, Brushes.Yellow, hx + 57 * hrt, (ty - 39 * hrt + cy) / 2 - 4 * hrt)

            ReDim cpo(3)
            cno = 0
            ' Mirrored wedge: its tall side is at hx and its 3 px side at gx.
            cpo(0).X = gx
            cpo(0).Y = ty - 4
            cno = cno + 1
            cpo(1).X = gx
            cpo(1).Y = ty - 1
            cno = cno + 1
            cpo(2).X = hx
            cpo(2).Y = ty - 1
            cno = cno + 1
            cpo(3).X = hx
            cpo(3).Y = ty - 23 * hrt
            cno = cno + 1

            Pic_bm.FillPolygon(Bs, cpo)
            Pic_bm.DrawPolygon(Pn, cpo)

            Pic_bm.DrawString("水工研提案式", Buka, Brushes.White, 10 * hrt, 5)

        End If
    End Sub
    ''' <summary>
    ''' Draws the wall schematic. For each grid row up to the first blank one, it adds a
    ''' quadrilateral that stretches from the wall-side edge xz_max to two points taken from the
    ''' row. Each polygon gets arrows whose direction follows the sign of the row's distances. The
    ''' two reference levels come from NORNELOR.khn.
    ''' </summary>
    Public Sub Draw_Hatsu_nn(ByVal Pic_bm As Drawing.Graphics, ByVal Pic_gm As PictureBox, ByVal Grid As AEC_GRID, ByVal hrt As Single)
        '****************************************
        '*　近似計算用のメッシュラインと拡大模式図*
        '****************************************

        Dim f(1) As Single
        Dim g(1) As Single
        Dim sx As Single
        Dim sy As Single
        Dim ex As Single
        Dim ey As Single
        Dim x1 As Single
        Dim x2 As Single
        Dim x3 As Single
        Dim x4 As Single
        Dim sw As Integer
        Dim cno As Integer
        Dim cs As String
        Dim cno3 As Integer
        Dim Buka As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 11)
        Dim Buka2 As Drawing.Font = New Drawing.Font("ＭＳ ゴシック", 12)
        Dim pn As System.Drawing.Pen
        Dim brs As Drawing.Brush
        Dim pboxsw As Single
        Dim cpo(3) As System.Drawing.Point


        ' This pen is created here and disposed right after its single use.
        Dim Pn2 As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Magenta, 1)

        ' The box width is the far end of the inner ground line.
        pboxsw = Pic_gm.ClientRectangle.Width

        Pic_bm.Clear(System.Drawing.Color.Black)

        pn = Pens.RoyalBlue
        brs = Brushes.DodgerBlue

        sx = 213 * hrt
        sy = 62 * hrt
        ex = 286 * hrt
        ey = 62 * hrt

        ReDim cpo(3)

        ' Screen box: x from 112*hrt to 213*hrt−1, rows from 62*hrt to 171*hrt. Data range: x from
        ' 0 to the larger of 40*hrt and the row values; y from kt_lvl to ti_tnb. This call must
        ' come before the loop and the yz_min label, which read the fields it sets.
        Call Set_zhy(sx - 1, 171 * hrt, sx - 101 * hrt, sy, 40 * hrt, NORNELOR.khn.ti_tnb, 0, NORNELOR.khn.kt_lvl, Grid)

        ' A magenta line across the full width at row 62*hrt marks where the upper level ti_tnb is
        ' drawn.
        Pic_bm.DrawLine(Pn2, 1, sy, pboxsw, sy)
        Pn2.Dispose()

        Pic_bm.DrawString("直", Buka2, Brushes.White, (sx + ex) / 2 - 8, sy + 15 * hrt)
        Pic_bm.DrawString("立", Buka2, Brushes.White, (sx + ex) / 2 - 8, sy + 32 * hrt)
        Pic_bm.DrawString("壁", Buka2, Brushes.White, (sx + ex) / 2 - 8, sy + 49 * hrt)

        ' The 45 px offset is not scaled here, unlike in Draw_Hatsu.
        Pic_bm.DrawString("港外側", Buka2, Brushes.White, sx - 45 - 5, 188 * hrt - 12 * hrt)
        Pic_bm.DrawString("港内側", Buka2, Brushes.White, ex + 5, 188 * hrt - 12 * hrt)

        Pic_bm.DrawLine(Pens.White, sx, sy, ex, ey)

        ey = 188 * hrt

        Pic_bm.DrawLine(Pens.White, sx, sy, sx, ey)
        Pic_bm.DrawLine(Pens.White, sx + 4, sy, sx + 4, ey)
        Pic_bm.DrawLine(Pens.White, ex, sy, ex, ey)
        Pic_bm.DrawLine(Pens.White, ex - 4, sy, ex - 4, ey)

        ''表示

        sy = 171 * hrt   '天端
        ey = 94 * hrt    '砂層

        ' Row 171*hrt is the row Set_zhy received as sy_max, so the lower level kt_lvl maps here.
        Pic_bm.DrawLine(Pens.White, 1, sy, sx, sy)
        Pic_bm.DrawLine(Pens.White, pboxsw, sy, ex, sy)

        ' The format '#0.000' always gives three decimals and at least one integer digit; for
        ' example, 1.5 becomes '1.500'.
        cs = Format(NORNELOR.khn.kt_lvl, "#0.000")
        Pic_bm.DrawString(cs, Buka, Brushes.Magenta, 3, sy - 11)

        cs = Format(NORNELOR.khn.ti_tnb, "##0.000")
        ' The label goes 11 px above yz_min, the integer-rounded row of the upper level.
        Pic_bm.DrawString(cs, Buka, Brushes.Magenta, 3, yz_min - 11)

        ' Both wall-side corners of each polygon share the x of the wall-side screen edge.
        f(0) = xz_max
        f(1) = xz_max

        g(0) = yz_min
        g(1) = yz_max

        ' Rows are read in order, and the first row with no non-empty cell ends the loop. This
        ' matches the row scan in Set_zhy, so both routines use the same rows.
        For cno = 0 To Grid.Rows.Count - 1
            cno3 = 0
            For i As Integer = 0 To Grid.ColumnCount - 1
                If Grid.Rows(cno).Cells(i).Value <> "" Then
                    cno3 = cno3 + 1
                End If
            Next
            If cno3 = 0 Then Exit For
            sw = sw + 1

            ' Per-row column order: 0 start level, 1 start distance, 2 end level, 3 end distance.
            ' Val yields 0 for text that does not begin with a number.
            x2 = Val(Grid.Rows(cno).Cells(0).Value)
            x1 = Val(Grid.Rows(cno).Cells(1).Value)
            x4 = Val(Grid.Rows(cno).Cells(2).Value)
            x3 = Val(Grid.Rows(cno).Cells(3).Value)

            ' Only the magnitude sets the position; the sign chooses the arrow below. With hrt
            ' 1.25 and no value above 50, x_scl is 2.505. A distance of 10 or −10 then maps to
            ' 265.25 − 25.05 = 240.2.
            sx = xz_max + x_scl * (x_min - Math.Abs(x1))
            ' A level equal to y_max maps to row yz_min (78 with hrt 1.25), and one equal to y_min
            ' maps to yz_max (214).
            sy = yz_min + y_scl * (y_max - x2)
            ex = xz_max + x_scl * (x_min - Math.Abs(x3))
            ey = yz_min + y_scl * (y_max - x4)

            ' The polygon runs wall edge → start point → end point → wall edge, so its top and
            ' bottom edges lie on the start and end levels.
            cpo(0).X = f(0)
            cpo(0).Y = sy
            cpo(1).X = sx
            cpo(1).Y = sy
            cpo(2).X = ex
            cpo(2).Y = ey
            cpo(3).X = f(1)
            cpo(3).Y = ey

            Pic_bm.FillPolygon(brs, cpo)
            Pic_bm.DrawPolygon(pn, cpo)

            ' Aqua guide lines retrace those two level edges from each point to the wall edge.
            Pic_bm.DrawLine(Pens.Aqua, sx, sy, f(0), sy)
            Pic_bm.DrawLine(Pens.Aqua, ex, ey, f(1), ey)

            ' A positive distance puts the head at the wall edge pointing right. A negative one
            ' puts it at the point pointing left. Zero draws no head.
            If x1 > 0 Then
                Call Draw_Yajirushi(Pic_bm, f(0), sy, 1, 1, 4.5, 12, Brushes.Aqua)
            ElseIf x1 < 0 Then
                Call Draw_Yajirushi(Pic_bm, sx, sy, 1, 0, 4.5, 12, Brushes.Aqua)
            End If
            If x3 > 0 Then
                Call Draw_Yajirushi(Pic_bm, f(1), ey, 1, 1, 4.5, 12, Brushes.Aqua)
            ElseIf x3 < 0 Then
                Call Draw_Yajirushi(Pic_bm, ex, ey, 1, 0, 4.5, 12, Brushes.Aqua)
            End If
        Next

        ' The fonts created above are disposed once drawing is done.
        Buka.Dispose()
        Buka2.Dispose()
        Pic_gm.Invalidate()


    End Sub
    ''' <summary>
    ''' Stores the data ranges and the screen box in the module fields and derives x_scl and y_scl
    ''' from them. Before that, the x upper bound is widened to cover values in columns 1 and 3 of
    ''' the grid's leading non-blank rows.
    ''' </summary>
    Sub Set_zhy(ByVal sx_max As Single, ByVal sy_max As Single, ByVal sx_min As Single, ByVal sy_min As Single, ByVal dx_max As Double, ByVal dy_max As Double,
                ByVal dx_min As Double, ByVal dy_min As Double, ByVal Grid As AEC_GRID)
        '****************************************************************************
        '*　設定された数値を格納　　　　　　　　　　　　　　　　　　　　　　　　　  *
        '*　座標系は、下がｙ軸方向、左のx価を右方向にｘ軸　                          *
        '*　設定画面における論理的な座標はsx_max、sy_max及び　　　　　　　　　　　　*
        '*　DX_max,dy_maxであり、その範囲に応じてx方向、y方向の倍率が設定される    *
        '*　　　　sx_min,sy_min,dx_min,dy_minは、行列の最小値を決めるものであり　　*
        '*　通常0である**
        '****************************************************************************
        Dim fw As Integer
        Dim dgt As Double

        x_max = dx_max
        x_min = dx_min
        y_max = dy_max
        y_min = dy_min

        ' The scan stops at the first row whose cells are all empty, the same rule Draw_Hatsu_nn
        ' uses.
        For i = 0 To Grid.Rows.Count - 1
            fw = 0
            For cno = 0 To Grid.ColumnCount - 1
                If Grid.Rows(i).Cells(cno).Value <> "" Then
                    fw = fw + 1
                End If
            Next
            If fw = 0 Then Exit For
            ' Only a value above the current bound raises it. With a bound of 50, 62.5 raises it
            ' to 62.5, while 30 or −60 leaves it unchanged.
            dgt = Val(Grid.Rows(i).Cells(1).Value)
            If dx_max < dgt Then dx_max = dgt
            dgt = Val(Grid.Rows(i).Cells(3).Value)
            If dx_max < dgt Then dx_max = dgt
        Next
        ' The widened bound becomes the data maximum used for x_scl.
        x_max = dx_max

        xz_max = sx_max
        xz_min = sx_min
        ' The yz fields are Integer, so these Single rows are rounded here, and y_scl is computed
        ' from the rounded span.
        yz_max = sy_max
        yz_min = sy_min

        ' Example: xz 265.25 and 140 with an x range of 0 to 50 give x_scl = 125.25/50 = 2.505.
        x_scl = (xz_max - xz_min) / (x_max - x_min)
        ' Example: yz 214 and 78 with levels 3 and 1 give y_scl = 136/2 = 68 px per unit. Equal
        ' levels make the data span zero, and the floating-point division then yields a non-finite
        ' scale rather than raising an error.
        y_scl = (yz_max - yz_min) / (y_max - y_min)


    End Sub
    ''' <summary>
    ''' Fills a triangular arrowhead with its tip at (psx, psy). asy is the head's length along the
    ''' pointing direction and asx its half-width. Draw_Hatsu_nn calls it only with psw 1, asx 4.5
    ''' and asy 12.
    ''' </summary>
    Private Sub Draw_Yajirushi(ByVal Pic_bm As Drawing.Graphics, ByVal psx As Single, ByVal psy As Single, ByVal psw As Integer, ByVal ssw As Integer, ByVal asx As Single, ByVal asy As Single, ByVal Brush As Drawing.Brush)
        '*************************************************************************************
        '*　矢印を書く                                                                        * 
        '*   基準座標（PSX,PSY）に鉛直方向、水平方向及び方向によらない矢印を描く              *
        '*　　　PSW=0    鉛直方向                                                             *
        '*　　　SSW=0     上向き                                                            * 
        '*　　　PSW=1    水平方向                                                             *
        '*　　　SSW=0     左向き                                                            * 
        '*************************************************************************************  
        Dim puPo(2) As Drawing.Point

        ' The tip is always the first vertex; the other two vertices form the base behind it.
        puPo(0).X = psx
        puPo(0).Y = psy

        If psw = 0 Then
            '鉛直方向
            If ssw = 0 Then
                '上向き
                puPo(1).X = psx + asx
                ' The base lies below the tip, so the head points up.
                puPo(1).Y = psy + asy
                puPo(2).X = psx - asx
                puPo(2).Y = psy + asy
            Else
                'SSW=1下向き
                puPo(1).X = psx + asx
                ' The base lies above the tip, so the head points down.
                puPo(1).Y = psy - asy
                puPo(2).X = psx - asx
                puPo(2).Y = psy - asy
            End If
        Else
            '水平方向
            If ssw = 0 Then
                '左向き
                puPo(1).X = psx + asy
                ' The horizontal case swaps the roles of the sizes: asy shifts x and asx shifts y.
                ' The base of a 12-long, 9-wide head therefore sits 12 px right of a left-pointing
                ' tip.
                puPo(1).Y = psy + asx
                puPo(2).X = psx + asy
                puPo(2).Y = psy - asx
            Else
                'SSW=1右向き
                puPo(1).X = psx - asy
                ' The base lies to the left, so the head points right. Point fields are integers,
                ' so psy ± 4.5 is rounded on assignment, with halves going to the even neighbour:
                ' 100 + 4.5 becomes 104.
                puPo(1).Y = psy + asx
                puPo(2).X = psx - asy
                puPo(2).Y = psy - asx
            End If
        End If

        Pic_bm.FillPolygon(Brush, puPo)

    End Sub

End Module
