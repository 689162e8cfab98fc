''' <summary>
''' Draws a cross-section diagram into a PictureBox bitmap: a grey ground polygon, two vertical wall
''' lines with a width dimension, coloured layer bands labelled with γ, γ' and φ or C values,
''' horizontal level lines, and level tags. Module-level state is shared by every method: the view
''' window in logical units (x_min to y_max), the pixel bounds of the picture, and one scale z_scl
''' used for both axes. Set_Brush must run before drawing. Draw_Moshiki then makes the bitmap,
''' builds the polygon and wall nodes, and fits the view, and Mk_NORNELOR_Dsp renders from that
''' state. Set_Dsp_Cmb fills a ComboBox whose item index maps to a case pair in kdw. Big_Disp,
''' Small_Disp, Move_Disp and Scrl_NORNELOR_Scl only rewrite the window and scale; they draw nothing
''' themselves.
''' </summary>
Module Draw_Dan

    '定数宣言
    Const PLMAX = 1024                      '節点の最大数
    Public Const PAI As Double = 3.14159265358979

    '変数宣言
    Dim x_min, x_max As Double                  '論理座標の最小値・最大値
    Dim y_min, y_max As Double                  '論理座標の最小値・最大値

    ''' <summary>
    ''' Pixels per logical unit, the same on both axes, so the drawing is never stretched. Every
    ''' conversion maps x to (x - x_min) * z_scl and y to (y_max - y) * z_scl, which flips y so that
    ''' larger logical y is higher on screen.
    ''' </summary>
    Dim z_scl As Double

    ''' <summary>
    ''' Pixel bounds of the picture's client area, set in Draw_Moshiki. The max values hold Width
    ''' and Height rather than Right and Bottom.
    ''' </summary>
    Dim zx_min, zx_max As Integer                  '図の最小値・最大値
    Dim zy_min, zy_max As Integer                  '図の最小値・最大値

    ''' <summary>
    ''' Ground polygon vertices in logical units, rebuilt by Mk_NORNELOR_XY and used for both the
    ''' bounds and the grey fill.
    ''' </summary>
    Dim WKz() As PointF                     '構造体WDY_Zahyo表示用の（ダミー）
    ''' <summary>
    ''' Four pixel x positions that split the picture into three columns: left edge, first wall,
    ''' second wall, right edge. Mk_NORNELOR_Dsp rebuilds them on each draw.
    ''' </summary>
    Dim dpx() As Integer

    ''' <summary>
    ''' Layer colours indexed by NORNELOR_Dos_Data.csw.
    ''' </summary>
    Dim Ds_Brush() As SolidBrush
    Dim Wt_Brush As SolidBrush

    '構造体宣言
    Structure NORNELOR_Zahyo
        Dim np As Integer                      '節点数（プロ時の座標表示を直線毎の状態で表示）
        Dim x() As Double                  '節点のx座標
        Dim y() As Double                  '節点のy座標
        Dim SW(,) As Integer                 '各直線毎に表示するか？？するは１（０から２０）
        ''' <summary>
        ''' ReDim x(PLMAX) gives indices 0 to PLMAX, so each array holds PLMAX + 1 entries.
        ''' </summary>
        Public Sub Init()
            ReDim x(PLMAX)
            ReDim y(PLMAX)
            ReDim SW(PLMAX, 20)
        End Sub
    End Structure

    '線分構造体の宣言
    Structure NORNELOR_Line
        Dim nl As Integer                       '直線の数
        Dim tp() As Integer
        Dim SW() As Integer
        Dim ps() As Integer                    '開始節点のポインタ（NORNELOR_Zahyo.x,y)
        Dim pe() As Integer                    '終点節点のポインタ（NORNELOR_Zahyo.X,Y)
        ''' <summary>
        ''' Allocates PLMAX + 1 slots per array. np and nl, not the array lengths, tell how many
        ''' entries are in use.
        ''' </summary>
        Public Sub Init()
            ReDim tp(PLMAX)
            ReDim SW(PLMAX)
            ReDim ps(PLMAX)
            ReDim pe(PLMAX)
        End Sub
    End Structure

    ''' <summary>
    ''' One drawn layer band: sx, ex, sy and ey are its pixel rectangle, csw is its colour index,
    ''' and the remaining fields are the values it is labelled with.
    ''' </summary>
    Structure NORNELOR_Dos_Data
        Dim sx As Integer
        Dim ex As Integer
        Dim sy As Integer
        Dim ey As Integer
        Dim C0d As Double
        Dim Ckd As Double
        Dim Ntd As Double
        Dim E0d As Double
        Dim Khd As Double
        Dim sgm As Double
        Dim hgm As Double
        Dim fai As Double
        Dim Flg As Integer
        Dim csw As Integer         'Dosカラーのスイッチ

        ''' <summary>
        ''' Copies the colour index and layer values but not the pixel rectangle, so a band can
        ''' reuse a matching band's colour and keep its own position. Because this is a Structure
        ''' method, calling it on an array element changes that element in place.
        ''' </summary>
        Public Sub Copy(ByVal c_Ds As NORNELOR_Dos_Data)
            csw = c_Ds.csw
            C0d = c_Ds.C0d
            Ckd = c_Ds.Ckd
            Ntd = c_Ds.Ntd
            E0d = c_Ds.E0d
            Khd = c_Ds.Khd
            sgm = c_Ds.sgm
            hgm = c_Ds.hgm
            fai = c_Ds.fai
            Flg = c_Ds.Flg
        End Sub

        ''' <summary>
        ''' Takes layer n's values from the source arrays. It leaves csw and the rectangle
        ''' untouched, so the caller must set them.
        ''' </summary>
        Public Sub Copy(ByVal c_Ds As Doshitsu_Data, ByVal n As Integer)
            fai = c_Ds.mfai(n)
            C0d = c_Ds.c0(n)
            Ckd = c_Ds.ck(n)
            Ntd = c_Ds.Nt(n)
            E0d = c_Ds.E0(n)
            Khd = c_Ds.Kh(n)
            sgm = c_Ds.sgnm(n)
            hgm = c_Ds.hgnm(n)
            Flg = c_Ds.mdsFlag(n)
        End Sub
    End Structure

    ''' <summary>
    ''' One selectable case: KC is the first index and KJ the second index of the b_case entry it
    ''' came from.
    ''' </summary>
    Structure NORNELOR_Knt_Number
        Dim KC As Integer
        Dim KJ As Integer
    End Structure

    Public Kln As NORNELOR_Line                  '直線の構造体宣言
    Dim Kzh As NORNELOR_Zahyo                    '座標の構造体宣言
    ''' <summary>
    ''' Maps ComboBox item index to case pair. Only the first kdw_Num entries are filled by the
    ''' latest Set_Dsp_Cmb.
    ''' </summary>
    Public kdw() As NORNELOR_Knt_Number
    Public kdw_Num As Integer

    ''' <summary>
    ''' Layer bands from the latest draw, kept between calls. Entry i holds the i-th layer counted
    ''' across all four Dos.Ds groups in order.
    ''' </summary>
    Dim DDs() As NORNELOR_Dos_Data

    Public Sub Set_Brush()
        ' The 50 colours are indexed 0 to 49 by csw. This must run before Mk_NORNELOR_Dsp, which also
        ' uses Wt_Brush.
        ReDim Ds_Brush(49)
        Dim nn As Integer = 0
        ' hh is the alpha argument of Color.FromArgb, so every layer colour is partly transparent.
        Dim hh As Integer = 165
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 255, 127, 39)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 181, 230, 29)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 255, 201, 14)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 153, 217, 234)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 185, 122, 87)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 112, 146, 190)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 168, 84, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 0, 168, 249)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 226, 206, 109)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 0, 255, 128)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 255, 155, 89)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 205, 238, 104)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 255, 215, 74)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 185, 230, 240)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 202, 154, 128)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 149, 173, 206)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 223, 112, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 79, 198, 255)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 232, 216, 140)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 104, 255, 180)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 227, 91, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 159, 205, 22)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 227, 176, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 111, 201, 223)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 154, 97, 63)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 85, 124, 179)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 128, 64, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 0, 128, 192)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 219, 193, 74)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 0, 234, 117)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 255, 198, 159)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 234, 248, 190)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 255, 236, 168)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 217, 241, 247)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 224, 196, 180)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 201, 214, 231)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 242, 186, 90)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 168, 226, 255)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 239, 228, 176)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 162, 255, 208)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 189, 75, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 132, 169, 18)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 179, 138, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 67, 184, 214)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 112, 70, 46)) : nn += 1

        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 64, 98, 145)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 98, 49, 0)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 0, 91, 136)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 199, 171, 39)) : nn += 1
        Ds_Brush(nn) = New SolidBrush(Color.FromArgb(hh, 0, 176, 88)) : nn += 1

        ' Uses a lower alpha (70) than the layer brushes, so whatever lies under the filled level
        ' band stays more visible.
        Wt_Brush = New SolidBrush(Color.FromArgb(70, 0, 255, 255))
    End Sub

    ''' <summary>
    ''' Scans the 4 by 6 grid of b_case in row order and lists each nonzero entry. Example: if only
    ''' b_case(1,2) and b_case(3,0) are nonzero, item 0 is (1,2) with suffix for js=2 and item 1 is
    ''' (3,0), and the function returns 2.
    ''' </summary>
    Public Function Set_Dsp_Cmb(ByVal Cmb As ComboBox) As Integer

        Cmb.Items.Clear()
        kdw_Num = 0
        Dim mozi As String = ""

        For kn As Integer = 0 To 3
            For js As Integer = 0 To 5
                If NORNELOR.khn.b_case(kn, js) <> 0 Then
                    ' Grows kdw one slot per hit, so kdw(i) always matches Cmb.Items(i).
                    ReDim Preserve kdw(kdw_Num)
                    kdw(kdw_Num).KC = kn
                    kdw(kdw_Num).KJ = js
                    ' An empty name falls back to a numbered label using kn + 1, so the first row
                    ' reads as 1.
                    If NORNELOR.khn.k_name(kn) = "" Then
                        mozi = "潮位(" & (kn + 1) & ")"
                    Else
                        mozi = NORNELOR.khn.k_name(kn)
                    End If
                    Select Case js
                        Case 0
                            mozi = mozi & "－常時・波の山"
                        Case 1
                            mozi = mozi & "－常時・波の谷"
                        Case 2
                            mozi = mozi & "－地震時・港外側"
                        Case 3
                            mozi = mozi & "－地震時・港内側"
                        Case 4
                            mozi = mozi & "－津波時・押波時"
                        Case 5
                            mozi = mozi & "－津波時・引波時"
                    End Select

                    Cmb.Items.Add(mozi)
                    kdw_Num += 1
                End If
            Next
        Next
        ' Selects the first entry only when something was listed; with none the box stays empty
        ' and 0 is returned.
        If kdw_Num > 0 Then
            Cmb.Text = Cmb.Items(0)
        End If

        Set_Dsp_Cmb = kdw_Num

    End Function

    '模式図の描画準備（座標とスケールを求める）
    Public Sub Draw_Moshiki(ByRef Pic_bm As Graphics, ByVal Pic_gm As PictureBox, ByVal sw1 As Integer, ByVal sw2 As Integer)
        Dim kk As Integer
        Dim js As Integer

        ' Each guard leaves the picture and view state unchanged. Drawing needs nodes and at least
        ' one layer in each of groups 0 to 2.
        If File_Moshiki_Flg = False Then Exit Sub
        If NORNELOR.jbk.np < 1 Then Exit Sub   'データがなにも無い

        For kk = 0 To 2
            If NORNELOR.Dos.Ds(kk).count <= 0 Then
                Exit Sub
            End If
        Next

        '描画用のPictureBoxのイメージプロパティを設定する
        If Pic_bm IsNot Nothing Then Pic_bm.Dispose()
        ' The new bitmap is assigned before the old image is disposed, so the PictureBox never
        ' holds a disposed image. Pic_bm is ByRef so the caller receives the new Graphics.
        Dim oldImg As Image = Pic_gm.Image
        Pic_gm.Image = New Bitmap(Pic_gm.ClientRectangle.Width, Pic_gm.ClientRectangle.Height)
        If oldImg IsNot Nothing Then oldImg.Dispose()
        'PictureBoxのGraphicsオブジェクトを取得する
        Pic_bm = Graphics.FromImage(Pic_gm.Image)

        ' Pixel bounds follow the current client size. Calling with sw1 and sw2 nonzero only
        ' resizes the canvas and keeps the current view window.
        zx_min = Pic_gm.ClientRectangle.Left
        zx_max = Pic_gm.ClientRectangle.Width
        zy_min = Pic_gm.ClientRectangle.Top
        zy_max = Pic_gm.ClientRectangle.Height

        ' sw1 = 0 rebuilds nodes and padded bounds. sw2 = 0 refits the scale to the picture;
        ' skipping it keeps the old z_scl with whatever window is set.
        If sw1 = 0 Then
            ' Init must run first because Mk_NORNELOR_XY writes into Kzh and Kln without allocating
            ' them.
            Kzh.Init()
            Kln.Init()

            Mk_NORNELOR_XY()                   '初期値座標データを作る

            Mk_NORNELOR_Min_Max()              '座標の最大・最小を求める（リミットチェック用）

        End If

        If sw2 = 0 Then
            Mk_NORNELOR_Scl()                  '図の大きさとスケールを求める
        End If

    End Sub

    '全体図などの座標を求める
    Public Sub Mk_NORNELOR_XY()

        Dim km As Integer
        Dim sn As Integer
        Dim en As Integer
        ' Tracks the smallest ground x, not a y value. The wall x positions are measured from it.
        Dim Ly As Double = 99999
        Dim js As Integer

        Kzh.np = 0

        ' One vertex per jbk point, shifted up by tn_tei. The polygon's closing edge comes from
        ' FillPolygon, not from a repeated point.
        ReDim WKz(NORNELOR.jbk.np - 1)

        For km = 0 To NORNELOR.jbk.np - 1
            WKz(km).X = NORNELOR.jbk.xx(km)
            WKz(km).Y = NORNELOR.jbk.yy(km) + NORNELOR.khn.tn_tei
            If NORNELOR.jbk.xx(km) < Ly Then
                Ly = NORNELOR.jbk.xx(km)
            End If
        Next

        km = 0
        js = km

        sn = km
        ' Node pairs (0,1) and (2,3) form two vertical lines from yt_tnb down to kgn_ps. The
        ' second line sits tn_hba to the right: with Ly=0, yit_ps=5 and tn_hba=3, they are at x=5
        ' and x=8.
        Kzh.x(km + 0) = Ly + NORNELOR.jbk.yit_ps
        Kzh.y(km + 0) = NORNELOR.khn.yt_tnb
        Kzh.x(km + 1) = Ly + NORNELOR.jbk.yit_ps
        Kzh.y(km + 1) = NORNELOR.khn.kgn_ps

        Kln.ps(js) = sn
        Kln.pe(js) = sn + 1

        km += 2
        js += 1

        sn = km
        Kzh.x(km + 0) = Ly + NORNELOR.jbk.yit_ps + NORNELOR.khn.tn_hba
        Kzh.y(km + 0) = NORNELOR.khn.yt_tnb
        Kzh.x(km + 1) = Ly + NORNELOR.jbk.yit_ps + NORNELOR.khn.tn_hba
        Kzh.y(km + 1) = NORNELOR.khn.kgn_ps
        Kln.ps(js) = sn
        Kln.pe(js) = sn + 1

        km += 2
        js += 1

        ' Always ends with np=4 and nl=2. Mk_NORNELOR_Dsp reads nodes 0 and 2 directly.
        Kzh.np = km
        Kln.nl = js

    End Sub

    '全座標の最大・最小を求める
    Public Function Mk_NORNELOR_Min_Max() As Integer

        Dim km As Integer
        Dim sx As Double
        Dim ex As Double
        Dim sy As Double
        Dim ey As Double

        ' Returns 0 and leaves the previous window when nothing is built yet; 1 means the window
        ' was reset.
        If Kzh.np = 0 Then
            Return 0
        End If

        If Kln.nl = 0 Then
            Return 0
        End If

        x_min = 999.9
        x_max = -999.9
        y_min = 999.9
        y_max = -999.9

        ' The window covers every polygon vertex and both ends of every line.
        For km = 0 To WKz.Length - 1
            If WKz(km).X < x_min Then
                x_min = WKz(km).X
            End If
            If WKz(km).X > x_max Then
                x_max = WKz(km).X
            End If
            If WKz(km).Y < y_min Then
                y_min = WKz(km).Y
            End If
            If WKz(km).Y > y_max Then
                y_max = WKz(km).Y
            End If
        Next

        For km = 0 To Kln.nl - 1
            If Kzh.x(Kln.ps(km)) < x_min Then
                x_min = Kzh.x(Kln.ps(km))
            End If
            If Kzh.x(Kln.ps(km)) > x_max Then
                x_max = Kzh.x(Kln.ps(km))
            End If
            If Kzh.y(Kln.ps(km)) < y_min Then
                y_min = Kzh.y(Kln.ps(km))
            End If
            If Kzh.y(Kln.ps(km)) > y_max Then
                y_max = Kzh.y(Kln.ps(km))
            End If
            If Kzh.x(Kln.pe(km)) < x_min Then
                x_min = Kzh.x(Kln.pe(km))
            End If
            If Kzh.x(Kln.pe(km)) > x_max Then
                x_max = Kzh.x(Kln.pe(km))
            End If
            If Kzh.y(Kln.pe(km)) < y_min Then
                y_min = Kzh.y(Kln.pe(km))
            End If
            If Kzh.y(Kln.pe(km)) > y_max Then
                y_max = Kzh.y(Kln.pe(km))
            End If
        Next

        ' Pads each side by 1 unit when the span is under 10, else by 10 percent. Example: x from
        ' 0 to 50 becomes -5 to 55, and x from 0 to 4 becomes -1 to 5.
        If x_max - x_min < 10 Then
            ex = x_max + 1
            sx = x_min - 1
        Else
            ex = x_max + (x_max - x_min) * 0.1
            sx = x_min - (x_max - x_min) * 0.1
        End If
        If y_max - y_min < 10 Then
            ey = y_max + 1
            sy = y_min - 1
        Else
            ey = y_max + (y_max - y_min) * 0.1
            sy = y_min - (y_max - y_min) * 0.1
        End If

        x_min = sx
        y_min = sy
        x_max = ex
        y_max = ey

        Mk_NORNELOR_Min_Max = 1

    End Function

    '全体図の大きさとスケールを求める
    Public Sub Mk_NORNELOR_Scl()

        Dim gxx As Integer
        Dim gyy As Integer
        Dim kxx As Double
        Dim kyy As Double
        Dim gx_scl As Double
        Dim gy_scl As Double
        Dim ex, ey As Double
        Dim sx, sy As Double

        ' Fits the window to the picture: the axis that needs the smaller pixels-per-unit sets
        ' z_scl, and the other axis is widened about its centre to fill the remaining pixels.
        gxx = zx_max - zx_min
        gyy = zy_max - zy_min

        kxx = x_max - x_min
        kyy = y_max - y_min

        gx_scl = gxx / kxx
        gy_scl = gyy / kyy

        ' Example: a 400 by 300 picture with a window of 60 by 30 units gives 6.67 and 10, so
        ' z_scl=6.67. The y window then becomes its centre ±22.5 (300 / 6.67 / 2).
        If gx_scl < gy_scl Then
            z_scl = gx_scl
        Else
            z_scl = gy_scl
        End If

        ex = (x_min + x_max) / 2 '中央値
        ey = (y_min + y_max) / 2

        x_min = ex - gxx / z_scl / 2
        y_min = ey - gyy / z_scl / 2
        x_max = ex + gxx / z_scl / 2
        y_max = ey + gyy / z_scl / 2

    End Sub

    '全体図の部材を描く
    Public Sub Mk_NORNELOR_Dsp(ByVal Pic_bm As Graphics, ByVal Pic_gm As PictureBox,
                          ByVal ksw As Integer, ByVal csw As Integer,
                          ByVal nsw As Integer)


        Dim gw As Integer
        Dim i, j, n, nd, C As Integer
        Dim sx As Double, ex As Double, sy As Double, ey As Double
        Dim gxx As Integer, gyy As Integer
        Dim kxx As Integer, kyy As Integer

        Dim Fnt As New Font("ＭＳ ゴシック", 9)
        Dim dx As Single

        Dim mozi As String
        Dim Gx, Gy As Integer
        Dim pw As Double

        Dim Pt() As Point

        ' dpx is rebuilt before the nsw and kdw_Num exits, so the column positions are current
        ' even when nothing is drawn.
        ReDim dpx(3)

        Pic_bm.Clear(System.Drawing.Color.Black)

        ' A negative nsw just blanks the picture.
        If nsw < 0 Then Fnt.Dispose() : Exit Sub

        Try

            ReDim Pt(WKz.Length - 1)

            For i = 0 To Pt.Length - 1

                sx = WKz(i).X
                sy = WKz(i).Y

                ' Same forward transform as KzToGz. Int floors the value, so fractional pixels
                ' round down.
                gxx = Int((sx - x_min) * z_scl)
                gyy = Int((y_max - sy) * z_scl)

                Pt(i).X = gxx
                Pt(i).Y = gyy
            Next

            ' Kzh.x(0) and Kzh.x(2) are the tops of the two wall lines that Mk_NORNELOR_XY builds. The
            ' wall columns depend on that node order.
            sx = Kzh.x(0)
            ex = Kzh.x(2)

            ' The outer columns run from the picture edges to the walls; the middle column lies
            ' between the walls.
            dpx(0) = zx_min
            dpx(1) = Int((sx - x_min) * z_scl)
            dpx(2) = Int((ex - x_min) * z_scl)
            dpx(3) = zx_max


            ' Exit Sub inside Try still runs Finally, so the font is disposed on this path too.
            If kdw_Num = 0 Then Exit Sub

            Pic_bm.FillPolygon(Brushes.Gray, Pt)
            Pic_bm.DrawPolygon(Pens.White, Pt)

            sy = NORNELOR.khn.k_choi(ksw)
            gyy = Int((y_max - sy) * z_scl)
            ey = NORNELOR.khn.kt_lvl
            kyy = Int((y_max - ey) * z_scl)
            ' Fills the full width between level k_choi(ksw) and kt_lvl only when k_choi is above
            ' kt_lvl. Math.Abs keeps the height positive.
            If sy - ey > 0 Then
                Pic_bm.FillRectangle(Wt_Brush, dpx(0), gyy, Math.Abs(dpx(0) - dpx(3)), Math.Abs(gyy - kyy))
            End If

            ' pw is the level drawn between the walls. For csw 4 or 5 the Njk entry at ksw + (csw
            ' - 4) * 4 replaces it when sw_nk allows, so ksw=2 with csw=5 reads index 6.
            pw = NORNELOR.khn.n_choi(ksw)
            If csw = 4 Or csw = 5 Then
                If NORNELOR.Njk.sw_nk(ksw + (csw - 4) * 4) <> 0 Then
                    pw = NORNELOR.Njk.ChoiN(ksw + (csw - 4) * 4)
                End If
            End If

            ' A pw at or above tn_tei is replaced by k_choi(ksw), or by tn_tei when k_choi is
            ' lower. Example: with tn_tei=-10, k_choi=1.5 and pw=-5, pw becomes 1.5.
            If pw >= NORNELOR.khn.tn_tei Then
                If NORNELOR.khn.k_choi(ksw) >= NORNELOR.khn.tn_tei Then
                    pw = NORNELOR.khn.k_choi(ksw)
                Else
                    pw = NORNELOR.khn.tn_tei
                End If
            End If

            sy = pw
            gyy = Int((y_max - sy) * z_scl)

            nd = 0

            For n = 0 To 3

                ' nd counts layers across all four groups, so DDs(nd) gets one entry per layer.
                For j = 0 To NORNELOR.Dos.Ds(n).count - 1
                    C = 0
                    For i = 0 To nd - 1
                        ' Two layers match when γ, γ', C0, Ck and φ agree within 0.0001 and the
                        ' integer flags are equal. On a match, Exit For leaves i pointing at the
                        ' earlier entry, which the Copy below relies on.
                        If Math.Abs(DDs(i).sgm - NORNELOR.Dos.Ds(n).sgnm(j)) < 0.0001 And
                                Math.Abs(DDs(i).hgm - NORNELOR.Dos.Ds(n).hgnm(j)) < 0.0001 And
                                Math.Abs(DDs(i).C0d - NORNELOR.Dos.Ds(n).c0(j)) < 0.0001 And
                                Math.Abs(DDs(i).Ckd - NORNELOR.Dos.Ds(n).ck(j)) < 0.0001 And
                                Math.Abs(DDs(i).fai - NORNELOR.Dos.Ds(n).mfai(j)) < 0.0001 And
                                Math.Abs(DDs(i).Flg - NORNELOR.Dos.Ds(n).mdsFlag(j)) < 1 Then
                            C = 1
                            Exit For
                        End If
                    Next

                    ReDim Preserve DDs(nd)

                    ' Group 3 spans the middle column from its level down to kt_lvl. Groups 0 to 2
                    ' take columns dpx(n) to dpx(n+1).
                    If n = 3 Then
                        DDs(nd).sx = dpx(1)
                        DDs(nd).ex = dpx(2)

                        sy = NORNELOR.Dos.Ds(n).lv(j)
                        gyy = Int((y_max - sy) * z_scl)
                        ey = NORNELOR.khn.kt_lvl
                        kyy = Int((y_max - ey) * z_scl)

                        DDs(nd).sy = gyy
                        DDs(nd).ey = kyy

                    Else

                        DDs(nd).sx = dpx(0 + n)
                        DDs(nd).ex = dpx(1 + n)

                        sy = NORNELOR.Dos.Ds(n).lv(j)
                        gyy = Int((y_max - sy) * z_scl)
                        ' A band ends at the next layer's level, and the last one at kgn_ps. With
                        ' levels 2.0 and -3.0 and kgn_ps=-20, the bands are 2.0 to -3.0 and -3.0
                        ' to -20.
                        If j = NORNELOR.Dos.Ds(n).count - 1 Then
                            ey = NORNELOR.khn.kgn_ps
                        Else
                            ey = NORNELOR.Dos.Ds(n).lv(j + 1)
                        End If
                        kyy = Int((y_max - ey) * z_scl)

                        DDs(nd).sy = gyy
                        DDs(nd).ey = kyy

                    End If


                    ' A new set of values takes colour index nd. A repeat copies the first match's
                    ' colour and values, so equal layers share one colour in every column.
                    If C = 0 Then
                        DDs(nd).csw = nd
                        DDs(nd).Copy(NORNELOR.Dos.Ds(n), j)
                    Else
                        DDs(nd).Copy(DDs(i))
                    End If

                    nd = nd + 1

                Next
            Next

            ' Each band is filled black first, so the partly transparent colour is blended over
            ' black and not over the grey polygon or the level fill.
            For i = 0 To DDs.Length - 1
                Pic_bm.FillRectangle(Brushes.Black, DDs(i).sx, DDs(i).sy, Math.Abs(DDs(i).sx - DDs(i).ex), Math.Abs(DDs(i).sy - DDs(i).ey))
                Pic_bm.FillRectangle(Ds_Brush(DDs(i).csw), DDs(i).sx, DDs(i).sy, Math.Abs(DDs(i).sx - DDs(i).ex), Math.Abs(DDs(i).sy - DDs(i).ey))
            Next

            For i = 0 To DDs.Length - 1
                ' Labels are drawn only in bands at least three text lines tall. At size 9 that is
                ' 9 * 1.3 * 3 = 35.1 pixels.
                If Math.Abs(DDs(i).sy - DDs(i).ey) >= Fnt.Size * 1.3 * 3 Then

                    ' The three lines sit one line height (1.3 times the font size) above, at, and
                    ' below the band centre. Each is shifted left in proportion to
                    ' StrTool.Char_Length of its text.
                    mozi = "γ =" & Format(DDs(i).sgm, "#0.000")
                    Gx = CInt((DDs(i).sx + DDs(i).ex) / 2 - CInt(StrTool.Char_Length(mozi) / 2 * Fnt.Size * 1.2 / 2))
                    Gy = CInt((DDs(i).sy + DDs(i).ey) / 2 - CInt(Fnt.Size * 1.3))
                    Pic_bm.DrawString(mozi, Fnt, Brushes.Magenta, Gx, Gy)

                    ' The second line shows hgm less 10.
                    mozi = "γ'=" & Format(DDs(i).hgm - 10, "#0.000")
                    Gx = CInt((DDs(i).sx + DDs(i).ex) / 2 - CInt(StrTool.Char_Length(mozi) / 2 * Fnt.Size * 1.2 / 2))
                    Gy = CInt((DDs(i).sy + DDs(i).ey) / 2)
                    Pic_bm.DrawString(mozi, Fnt, Brushes.Magenta, Gx, Gy)

                    ' Flg=0 shows φ. Any other flag shows C as Ckd·Z plus C0d.
                    If DDs(i).Flg = 0 Then
                        mozi = "φ=" & Format(DDs(i).fai, "#0.0")
                    Else
                        mozi = "Ｃ=" & Format(DDs(i).Ckd, "#0.000") &
                                "・Z+" & Format(DDs(i).C0d, "#0.000")
                    End If
                    Gx = CInt((DDs(i).sx + DDs(i).ex) / 2 - CInt(StrTool.Char_Length(mozi) / 2 * Fnt.Size * 1.2 / 2))
                    Gy = CInt((DDs(i).sy + DDs(i).ey) / 2 + CInt(Fnt.Size * 1.3))
                    Pic_bm.DrawString(mozi, Fnt, Brushes.Magenta, Gx, Gy)

                End If
            Next


            ' Tags each layer top and kgn_ps in groups 0 to 2 only; group 3 levels are not tagged.
            ' The text sits CInt(9 * 1.3) = 12 pixels above its line.
            For n = 0 To 2
                For i = 0 To NORNELOR.Dos.Ds(n).count - 1
                    Select Case n
                        Case 0, 1
                            If NORNELOR.Dos.Ds(n).lv(i) >= 0 Then
                                mozi = Format(NORNELOR.Dos.Ds(n).lv(i), "+#0.000")
                            Else
                                mozi = Format(NORNELOR.Dos.Ds(n).lv(i), "#0.000")
                            End If
                            ' Left and middle column tags start 5 pixels right of the column's
                            ' left edge.
                            Gx = dpx(n) + 5
                        Case 2
                            If NORNELOR.Dos.Ds(n).lv(i) >= 0 Then
                                mozi = StrTool.ValToStr(NORNELOR.Dos.Ds(n).lv(i), "+#0.000", 10)
                            Else
                                mozi = StrTool.ValToStr(NORNELOR.Dos.Ds(n).lv(i), "#0.000", 10)
                            End If
                            ' Right column tags are placed near the right edge: CInt(11.7)=12,
                            ' then 12 / 2 * 10 + 5 gives dpx(3) - 65.
                            Gx = dpx(3) - CInt(Fnt.Size * 1.3) / 2 * 10 - 5
                        Case Else
                            mozi = ""
                    End Select
                    Gy = Int((y_max - NORNELOR.Dos.Ds(n).lv(i)) * z_scl) - CInt(Fnt.Size * 1.3)
                    Pic_bm.DrawString(mozi, Fnt, Brushes.Lime, Gx, Gy)
                Next

                Select Case n
                    Case 0, 1
                        If NORNELOR.khn.kgn_ps >= 0 Then
                            mozi = Format(NORNELOR.khn.kgn_ps, "+#0.000")
                        Else
                            mozi = Format(NORNELOR.khn.kgn_ps, "#0.000")
                        End If
                        Gx = dpx(n) + 5
                    Case 2
                        If NORNELOR.khn.kgn_ps >= 0 Then
                            mozi = StrTool.ValToStr(NORNELOR.khn.kgn_ps, "+#0.000", 10)
                        Else
                            mozi = StrTool.ValToStr(NORNELOR.khn.kgn_ps, "#0.000", 10)
                        End If
                        Gx = dpx(3) - CInt(Fnt.Size * 1.3) / 2 * 10 - 5
                    Case Else
                        mozi = ""
                End Select
                Gy = Int((y_max - NORNELOR.khn.kgn_ps) * z_scl) - CInt(Fnt.Size * 1.3)
                Pic_bm.DrawString(mozi, Fnt, Brushes.Lime, Gx, Gy)

            Next


            ' The k_choi line is always drawn in the outer columns. Between the walls it is drawn
            ' only when it differs from pw and is not below tn_tei.
            sy = NORNELOR.khn.k_choi(ksw)
            gyy = Int((y_max - sy) * z_scl)
            ey = NORNELOR.khn.kt_lvl
            kyy = Int((y_max - ey) * z_scl)
            Pic_bm.DrawLine(Pens.Cyan, dpx(0), gyy, dpx(1), gyy)
            Pic_bm.DrawLine(Pens.Cyan, dpx(2), gyy, dpx(3), gyy)
            If sy <> pw AndAlso sy >= NORNELOR.khn.tn_tei Then
                Pic_bm.DrawLine(Pens.Cyan, dpx(1), gyy, dpx(2), gyy)
            End If
            If sy >= 0 Then
                mozi = StrTool.ValToStr(sy, "+#0.000", 10)
            Else
                mozi = StrTool.ValToStr(sy, "#0.000", 10)
            End If
            Gx = dpx(3) - CInt(Fnt.Size * 1.3) / 2 * 10 - 5
            Gy = Int((y_max - sy) * z_scl) - CInt(Fnt.Size * 1.3)
            Pic_bm.DrawString(mozi, Fnt, Brushes.Cyan, Gx, Gy)


            sy = pw
            gyy = Int((y_max - sy) * z_scl)
            Pic_bm.DrawLine(Pens.Cyan, dpx(1), gyy, dpx(2), gyy)
            ' pw gets its own tag only when it differs from k_choi(ksw), so the same value is
            ' never labelled twice.
            If Math.Abs(pw - NORNELOR.khn.k_choi(ksw)) > 0.0001 Then
                If sy >= 0 Then
                    mozi = Format(sy, "+#0.000")
                Else
                    mozi = Format(sy, "#0.000")
                End If
                Gx = (dpx(1) + dpx(2)) / 2 - StrTool.Char_Length(mozi) * Fnt.Size * 1.3 / 4
                Gy = Int((y_max - sy) * z_scl) - CInt(Fnt.Size * 1.3)
                Pic_bm.DrawString(mozi, Fnt, Brushes.Cyan, Gx, Gy)
            End If

            ' Three reference levels are marked with short white ticks at x 5 to 65 and tagged
            ' just right of the left edge.
            sy = NORNELOR.khn.ti_tnb
            gyy = Int((y_max - sy) * z_scl)
            Pic_bm.DrawLine(Pens.White, 5, gyy, 65, gyy)
            If sy >= 0 Then
                mozi = Format(sy, "+#0.000")
            Else
                mozi = Format(sy, "#0.000")
            End If
            Gx = dpx(0) + 10
            Gy = Int((y_max - sy) * z_scl) - CInt(Fnt.Size * 1.3)
            Pic_bm.DrawString(mozi, Fnt, Brushes.White, Gx, Gy)

            sy = NORNELOR.khn.yt_tnb
            gyy = Int((y_max - sy) * z_scl)
            Pic_bm.DrawLine(Pens.White, 5, gyy, 65, gyy)
            If sy >= 0 Then
                mozi = Format(sy, "+#0.000")
            Else
                mozi = Format(sy, "#0.000")
            End If
            Gx = dpx(0) + 10
            Gy = Int((y_max - sy) * z_scl) - CInt(Fnt.Size * 1.3)
            Pic_bm.DrawString(mozi, Fnt, Brushes.White, Gx, Gy)

            sy = NORNELOR.khn.tn_tei
            gyy = Int((y_max - sy) * z_scl)
            Pic_bm.DrawLine(Pens.White, 5, gyy, 65, gyy)
            If sy >= 0 Then
                mozi = Format(sy, "+#0.000")
            Else
                mozi = Format(sy, "#0.000")
            End If
            Gx = dpx(0) + 10
            Gy = Int((y_max - sy) * z_scl) - CInt(Fnt.Size * 1.3)
            Pic_bm.DrawString(mozi, Fnt, Brushes.White, Gx, Gy)


            ' Draws the wall lines built by Mk_NORNELOR_XY in the current view.
            For km As Integer = 0 To Kln.nl - 1
                sx = Kzh.x(Kln.ps(km))
                sy = Kzh.y(Kln.ps(km))
                ex = Kzh.x(Kln.pe(km))
                ey = Kzh.y(Kln.pe(km))

                gxx = Int((sx - x_min) * z_scl)
                gyy = Int((y_max - sy) * z_scl)

                kxx = Int((ex - x_min) * z_scl)
                kyy = Int((y_max - ey) * z_scl)

                Pic_bm.DrawLine(Pens.Yellow, gxx, gyy, kxx, kyy)

            Next km


            ' The dimension line runs between the wall tops, 5 pixels below node 0's level. Its
            ' arrowheads are 4 pixels long and spread 2 pixels, and its tag shows tn_hba.
            sx = Kzh.x(0)
            gxx = Int((sx - x_min) * z_scl)
            ex = Kzh.x(2)
            kxx = Int((ex - x_min) * z_scl)

            sy = Kzh.y(0)
            gyy = Int((y_max - sy) * z_scl) + 5
            kyy = gyy

            Pic_bm.DrawLine(Pens.White, gxx, gyy, kxx, kyy)
            Pic_bm.DrawLine(Pens.White, gxx, gyy, gxx + 4, gyy + 2)
            Pic_bm.DrawLine(Pens.White, gxx, gyy, gxx + 4, gyy - 2)
            Pic_bm.DrawLine(Pens.White, kxx, kyy, kxx - 4, kyy + 2)
            Pic_bm.DrawLine(Pens.White, kxx, kyy, kxx - 4, kyy - 2)

            mozi = Format(NORNELOR.khn.tn_hba, "#0.000")
            Gx = (gxx + kxx) / 2 - StrTool.Char_Length(mozi) * Fnt.Size * 1.3 / 4
            Gy = gyy - CInt(Fnt.Size * 1.3)
            Pic_bm.DrawString(mozi, Fnt, Brushes.White, Gx, Gy)

        Catch exc As Exception
            ' Any failure during drawing blanks the whole picture, so a half-drawn diagram is
            ' never left showing.
            Pic_bm.Clear(System.Drawing.Color.Black)

        Finally
            Fnt.Dispose()
        End Try

    End Sub

    '全体図の無段階拡大描画
    Public Sub Big_Disp(ByVal gxa As Integer, ByVal gya As Integer, ByVal gxb As Integer, ByVal gyb As Integer)

        Dim sx, sy As Double
        Dim ex, ey As Double
        Dim temp As Double

        ' Converts the two dragged pixel corners to logical units with the same inverse as GzToKz.
        If z_scl <= 0 Then Exit Sub
        sx = (gxa - zx_min) / z_scl + x_min
        sy = -(gya - zy_min) / z_scl + y_max
        ex = (gxb - zx_min) / z_scl + x_min
        ey = -(gyb - zy_min) / z_scl + y_max

        ' A box under 0.3 units on either side is ignored and the view stays as it is.
        If Math.Abs(sx - ex) < 0.3 Or Math.Abs(sy - ey) < 0.3 Then
            Exit Sub
        End If

        ' Corners may come in any order; they are sorted so that min is below max.
        If sx < ex Then
            x_max = ex
            x_min = sx
        Else
            x_max = sx
            x_min = ex
        End If

        If sy < ey Then
            y_max = ey
            y_min = sy
        Else
            y_max = sy
            y_min = ey
        End If

        '大きくしすぎると原点近辺でずれるみたい・・
        If x_max - x_min < 10 Then
            ex = x_max + 0.1
            sx = x_min - 0.1
        Else
            ex = x_max + (x_max - x_min) * 0.01
            sx = x_min - (x_max - x_min) * 0.01
        End If

        ' Adds a small margin: 0.1 unit for spans under 10, else 1 percent per side.
        ' Mk_NORNELOR_Scl then widens one axis to match the picture's aspect ratio.
        If y_max - y_min < 10 Then
            ey = y_max + 0.1
            sy = y_min - 0.1
        Else
            ey = y_max + (y_max - y_min) * 0.01
            sy = y_min - (y_max - y_min) * 0.01
        End If

        x_min = sx
        y_min = sy
        x_max = ex
        y_max = ey

        ' Example: with z_scl=5, x_min=0 and y_max=60, dragging from (100,50) to (200,150) gives x
        ' 20 to 40 and y 30 to 50, then x 19.8 to 40.2 after padding.
        Mk_NORNELOR_Scl()                  '図の大きさとスケールを求める

    End Sub

    '全体図の無段階縮小描画
    Public Sub Small_Disp(ByVal gxa As Integer, ByVal gya As Integer, ByVal gxb As Integer, ByVal gyb As Integer)

        Dim sx, sy As Double
        Dim ex, ey As Double
        Dim Lx, Lx1, Lx2, Lxx As Double
        Dim Ly, Ly1, Ly2, Lyy As Double
        Dim kx, ky As Double
        Dim z1, z2 As Double
        Dim sl As Double

        ' Zooms out so the current view shrinks into roughly the dragged box. Boxes under 0.01
        ' units on a side are ignored.
        If z_scl <= 0 Then Exit Sub

        sx = (gxa - zx_min) / z_scl + x_min
        sy = -(gya - zy_min) / z_scl + y_max
        ex = (gxb - zx_min) / z_scl + x_min
        ey = -(gyb - zy_min) / z_scl + y_max

        If Math.Abs(sx - ex) < 0.01 Or Math.Abs(sy - ey) < 0.01 Then
            Exit Sub
        End If

        kx = (sx + ex) / 2
        ky = (sy + ey) / 2

        Lx = (x_min + x_max) / 2
        Ly = (y_min + y_max) / 2

        Lx1 = x_max - kx
        Lx2 = kx - x_min

        Ly1 = y_max - ky
        Ly2 = ky - y_min

        ' sl is the smaller fraction of the view that the box covers. The distances from the box
        ' centre to the view edges are divided by sl and laid out around the old view centre.
        z1 = Math.Abs(sx - ex) / (x_max - x_min)
        z2 = Math.Abs(sy - ey) / (y_max - y_min)

        If z1 < z2 Then
            sl = z1
        Else
            sl = z2
        End If

        ' Example: view x 0 to 100 with the box from 40 to 60 gives sl=0.2, and the new window is
        ' 50 ± 250, that is -200 to 300.
        If sx < ex Then
            x_max = Lx + Lx1 / sl
            x_min = Lx - Lx2 / sl
        Else
            x_max = Lx + Lx1 / sl
            x_min = Lx - Lx2 / sl
        End If


        If sy < ey Then
            y_max = Ly + Ly1 / sl
            y_min = Ly - Ly2 / sl
        Else
            y_max = Ly + Ly1 / sl
            y_min = Ly - Ly2 / sl
        End If

        Mk_NORNELOR_Scl()                  '図の大きさとスケールを求める

    End Sub

    '全体図の移動表示
    Public Sub Move_Disp(ByVal dsw As Integer, ByVal Pic_gm As PictureBox)

        ' Shifts the window by 10 pixels' worth of units. dsw 0 moves content up, 1 down, 2 left,
        ' and any other value right. Only the window changes.
        If dsw = 0 Then
            y_min = y_min - 10 / z_scl
            y_max = y_max - 10 / z_scl
        ElseIf dsw = 1 Then
            y_min = y_min + 10 / z_scl
            y_max = y_max + 10 / z_scl
        ElseIf dsw = 2 Then
            x_min = x_min + 10 / z_scl
            x_max = x_max + 10 / z_scl
        Else
            x_min = x_min - 10 / z_scl
            x_max = x_max - 10 / z_scl
        End If

    End Sub

    '画面表示座標を、実座標に変換する
    Public Sub GzToKz(ByVal Gx As Integer, ByVal Gy As Integer, ByRef kx As Double, ByRef ky As Double)

        ' Inverse of the drawing transform. It subtracts the pixel origin and divides by z_scl, so
        ' it needs z_scl set and nonzero.
        kx = (Gx - zx_min) / z_scl + x_min
        ky = -(Gy - zy_min) / z_scl + y_max

    End Sub

    '実座標を、画面表示座標に変換する
    Public Sub KzToGz(ByVal kx As Double, ByVal ky As Double, ByRef Gx As Integer, ByRef Gy As Integer)

        ' Same transform Mk_NORNELOR_Dsp uses for its points, including the Int floor.
        Gx = Int((kx - x_min) * z_scl)
        Gy = Int((y_max - ky) * z_scl)

    End Sub


    '全体図の表示スケールの増減
    Public Sub Scrl_NORNELOR_Scl(ByVal sw As Integer, ByVal kx As Double, ByVal ky As Double)

        Dim r As Double

        ' sw=0 zooms in by 1.25; any other value zooms out by 0.8.
        If sw = 0 Then
            r = 1.25
        Else
            r = 0.8
        End If

        ' A step that would take z_scl above 100000 or below 2.5 pixels per unit is refused,
        ' leaving the view unchanged.
        If z_scl * r > 100000 Then
            Exit Sub
        End If

        If z_scl * r < 2.5 Then
            Exit Sub
        End If

        z_scl = z_scl * r

        ' Keeps (kx, ky) on the same pixel. Example: x_min=0, kx=40 and r=1.25 give x_min=8, and
        ' (40 - 8) * 1.25 equals the old 40 units in pixels.
        x_min = kx - (kx - x_min) / r
        y_min = ky - (ky - y_min) / r
        x_max = kx + (x_max - kx) / r
        y_max = ky + (y_max - ky) / r

    End Sub

End Module
