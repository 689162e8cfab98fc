''' <summary>
''' Edits the tsunami wave-force inputs for one tide case by moving values between the shared
''' NORNELOR.Njk arrays and groups of radio buttons, panels, labels and text boxes. Set_Control must
''' run first, because it sizes the control arrays, binds them to the designer controls and keeps
''' the picture box and Graphics used for drawing. SetTabData_Tnm then loads data slot
''' Index*4+TIndex into the controls, and GetTabData_Tnm writes the same slot back. Radio, check and
''' text events re-enable panels, relabel inputs and reformat numbers. They also redraw the sketch
''' for the chosen formula through Draw_Nmi.Draw_Hatsu.
''' </summary>
Public Class FrmM_WavSgn_TnmSgn_Dat
    ''' <summary>
    ''' Tide case 0 to 3. It picks the tab title in Set_Control and is the low part of the data slot
    ''' Index*4+TIndex.
    ''' </summary>
    Public TIndex As Integer
    ''' <summary>
    ''' Chooses the layout in Opt_Tnm_CheckedChanged: 0 shows panels 0 and 5 and group boxes 0 and
    ''' 1, and 1 hides them. The same value becomes the Index passed to the drawing call.
    ''' </summary>
    Public nIndex As Integer
    ''' <summary>
    ''' Drawing in Opt_Tnm_CheckedChanged runs only when this is 1, so the caller can hold it at
    ''' another value while SetTab_Tnm_Data sets Checked and raises CheckedChanged.
    ''' </summary>
    Public D_Flg As Integer

#Region "コントロール(Opt_Tnm,opt_Tsg,Pnl_Tnm,Lbl_Tnm,Txt_Tnm,Gpb_Tnm,Lbl_Tns)"

    Private Opt_Tnm() As System.Windows.Forms.RadioButton
    Private Opt_Tsg() As System.Windows.Forms.RadioButton
    Private Pnl_Tnm() As System.Windows.Forms.Panel
    Private Lbl_Tnm() As System.Windows.Forms.Label
    Private Lbl_Tns() As System.Windows.Forms.Label
    Private Gpb_Tnm() As System.Windows.Forms.GroupBox
    Private Txt_Tnm() As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Graphics and picture box received by Set_Control and passed unchanged to Draw_Nmi.Draw_Hatsu
    ''' by the event handlers.
    ''' </summary>
    Dim Pic_bm As System.Drawing.Graphics
    Dim Pic_gm As System.Windows.Forms.PictureBox
#End Region

    Private Sub FrmM_WavSgn_TnmSgn_Dat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    '   項目     ：  コントロールセット（津波波力）
    '   処理概要      １．コントロール配列個数の設定
    '                ２．コントロール配列を取得
    '       Txt_Tnm -> Txt_gm5???  :  TextBoxコントロール
    '       Pnl_Tnm -> Pnl_gm5???  :  Panelコントロール
    '       Lbl_Tnm -> Lbl_Tnm0??? :  Labelコントロール
    '       Gpb_Tnm -> Gpb_gm5???  :  GroupBoxコントロール
    '       opt_Tsg -> opt_gm501?  :  RadioButtonコントロール
    '       Opt_Tnm -> Opt_gm500?  :  RadioButtonコントロール
    '   戻り値        なし

    Public Sub Set_Control(Pic As System.Windows.Forms.PictureBox, Grp As System.Drawing.Graphics, moFnt As System.Drawing.Font)
        Dim i As Integer


        'タグタイトル
        Select Case TIndex
            Case 0 : Tab_Tnp00.Text = "H.H.W.L"
            Case 1 : Tab_Tnp00.Text = " H.W.L "
            Case 2 : Tab_Tnp00.Text = " L.W.L "
            Case 3 : Tab_Tnp00.Text = "任意潮位"
        End Select

        ' ReDim takes upper bounds, so Opt_Tnm holds 6 buttons, Pnl_Tnm, Lbl_Tnm and Lbl_Tns have
        ' 7 slots, Txt_Tnm has 11 boxes, Gpb_Tnm has 3 and Opt_Tsg has 4. Every other method
        ' indexes these arrays and fails if this has not run.
        ReDim Opt_Tnm(5)
        ReDim Pnl_Tnm(6)
        ReDim Lbl_Tnm(6)
        ReDim Lbl_Tns(6)
        ReDim Txt_Tnm(10)
        '2007.10.05
        ReDim Gpb_Tnm(2)
        'コントロール配列を取得
        ReDim opt_Tsg(3)

        Pic_gm = Pic
        Pic_bm = Grp

        '----- 津波による波力 -----
        '   入力値
        i = 0
        ' Slot i of each array belongs to the same input row, so Txt_Tnm(i) is the value box whose
        ' label, panel and option share index i.
        Txt_Tnm(i) = Txt_gm5000
        Lbl_Tnm(i) = Lbl_Tnm0000
        Pnl_Tnm(i) = Pnl_gm5000
        Opt_Tnm(i) = Opt_gm5000
        Lbl_Tns(i) = Lbl_Tnm5000

        i = i + 1
        Txt_Tnm(i) = Txt_gm5001
        Lbl_Tnm(i) = Lbl_Tnm0001
        Pnl_Tnm(i) = Pnl_gm5001
        Opt_Tnm(i) = Opt_gm5001
        Lbl_Tns(i) = Lbl_Tnm5001

        i = i + 1
        Txt_Tnm(i) = Txt_gm5002
        Lbl_Tnm(i) = Lbl_Tnm0002
        Pnl_Tnm(i) = Pnl_gm5002
        Opt_Tnm(i) = Opt_gm5002
        Lbl_Tns(i) = Lbl_Tnm5002

        i = i + 1
        Txt_Tnm(i) = Txt_gm5003
        Lbl_Tnm(i) = Lbl_Tnm0003
        Pnl_Tnm(i) = Pnl_gm5003
        Opt_Tnm(i) = Opt_gm5003
        Lbl_Tns(i) = Lbl_Tnm5003

        i = i + 1
        Txt_Tnm(i) = Txt_gm5004
        Lbl_Tnm(i) = Lbl_Tnm0004
        Pnl_Tnm(i) = Pnl_gm5004
        Opt_Tnm(i) = Opt_gm5004
        Lbl_Tns(i) = Lbl_Tnm5004

        i = i + 1
        Txt_Tnm(i) = Txt_gm5005
        Lbl_Tnm(i) = Lbl_Tnm0005
        Pnl_Tnm(i) = Pnl_gm5005
        Opt_Tnm(i) = Opt_gm5005
        Lbl_Tns(i) = Lbl_Tnm5005

        i = i + 1
        Txt_Tnm(i) = Txt_gm5006
        Lbl_Tnm(i) = Lbl_Tnm0006
        Pnl_Tnm(i) = Pnl_gm5006

        '2007.10.10
        i = i + 1
        ' Boxes 7 to 10 have no matching label, panel or option. Their positions must match the
        ' Njk field order used in SetTab_Tnm_Data and GetTab_Tnm_Data.
        Txt_Tnm(i) = Txt_gm5007

        i = i + 1
        Txt_Tnm(i) = Txt_gm5008

        i = i + 1
        Txt_Tnm(i) = Txt_gm5009

        i = i + 1
        Txt_Tnm(i) = Txt_gm5010

        ' The font is applied only after all 11 boxes are bound, since an unbound slot would still
        ' be Nothing here.
        For i = 0 To Txt_Tnm.Length - 1
            Txt_Tnm(i).Font = moFnt
        Next


        '2007.10.17
        i = 0
        ' Opt_Tsg forms two pairs: 0 and 1 stand for sw_cA, and 2 and 3 stand for swhHD. This
        ' matches the +0 and +2 offsets used when loading and saving.
        Opt_Tsg(i) = Opt_gm5010            '直接入力 2007.11.26
        Gpb_Tnm(i) = Gpb_gm5000            'α・λの算定
        i = i + 1
        Opt_Tsg(i) = Opt_gm5011            '自動計算 2007.11.26
        Gpb_Tnm(i) = Gpb_gm5001
        i = i + 1
        Opt_Tsg(i) = Opt_gm5012
        Gpb_Tnm(i) = Gpb_gm5002            '設置水深 2008.05.26
        '2009.11.09
        i = i + 1
        Opt_Tsg(i) = Opt_gm5013

    End Sub


    ''' <summary>
    ''' B enables or disables formula options 3 to 5 with their labels. Index 1 also hides options 0
    ''' to 2, and nothing here shows them again.
    ''' </summary>
    Public Sub SetTabData_Tnm(ByVal Index As Integer, ByVal B As Boolean)
        Dim i As Integer
        For i = 3 To 5
            Opt_Tnm(i).Enabled = B
            Lbl_Tns(i).Enabled = B
        Next
        If Index = 1 Then
            For i = 0 To 2
                Opt_Tnm(i).Visible = False
                Lbl_Tns(i).Visible = False
            Next
        End If

        ' 潮位argのデータ表示
        Call SetTab_Tnm_Data(Index)

    End Sub

    '   項目     ：  データセット(Tnm) -> コントロール
    '   処理概要      潮位argのデータをコントロールへセット
    '   引数          ：  Index    データの配列番号
    Private Sub SetTab_Tnm_Data(ByVal Index As Integer)
        Dim i As Integer

        ' The Njk arrays hold four tide cases per Index. For example, Index 1 with TIndex 2 reads
        ' slot 6.
        i = Index * 4 + TIndex
        ' swTnm must be 0 to 5. Setting Checked raises CheckedChanged, which relabels the inputs
        ' and re-enables the panels before the text boxes are filled.
        Opt_Tnm(NORNELOR.Njk.swTnm(i)).Checked = True
        '2007.11.26

        Opt_Tsg(NORNELOR.Njk.sw_cA(i) + 0).Checked = True
        ' sw_cA selects Opt_Tsg 0 or 1, and swhHD selects 2 or 3, so each stored value must be 0
        ' or 1.
        Opt_Tsg(NORNELOR.Njk.swhHD(i) + 2).Checked = True

        If NORNELOR.Njk.sw_nk(i) = 0 Then
            Chk_gm5000.Checked = False
        Else
            Chk_gm5000.Checked = True
        End If
        ' Boxes 0 to 2, 9 and 10 get three decimals and the rest get two, the same split
        ' Leave_Txt_gm05 applies when focus leaves a box. For example, 1.5 shows as 1.500 in box 0
        ' and 1.50 in box 3.
        Txt_Tnm(0).Text = Format(NORNELOR.Njk.AlphI(i), "#0.000")      ' 入射津波の静水面上の高さ
        Txt_Tnm(1).Text = Format(NORNELOR.Njk.Eetaf(i), "#0.000")      ' ηf
        Txt_Tnm(2).Text = Format(NORNELOR.Njk.EetaB(i), "#0.000")      ' ηB
        Txt_Tnm(3).Text = Format(NORNELOR.Njk.Alphf(i), "#0.00")       ' 直立壁－港外側の静水圧補正係数 αf
        Txt_Tnm(4).Text = Format(NORNELOR.Njk.Alphr(i), "#0.00")       ' 直立壁－港内側の静水圧補正係数 αr
        Txt_Tnm(5).Text = Format(NORNELOR.Njk.smlaI(i), "#0.00")       ' 施設－港外側での係数
        Txt_Tnm(6).Text = Format(NORNELOR.Njk.smlaB(i), "#0.00")       ' 施設－港内側での係数
        Txt_Tnm(7).Text = Format(NORNELOR.Njk.Alph_(i), "#0.00")       ' 静水面の波圧に関する係数 α
        Txt_Tnm(8).Text = Format(NORNELOR.Njk.ramda(i), "#0.00")       ' 消波工による波圧低減率 λ
        Txt_Tnm(9).Text = Format(NORNELOR.Njk.ChoiN(i), "#0.000")      ' 中詰水位(m)
        Txt_Tnm(10).Text = Format(NORNELOR.Njk.setwH(i), "#0.000")    ' 設置水深(m)

    End Sub


    '　　項目      ：　選択されたラジオボタンのインデックスを返す
    '　　処理概要  ：　１．ラジオボタンの個数の取得
    '                 ２．選択されてるラジオボタを捜す
    '  　戻り値     ：  インデックス 
    Public Function Set_Opt_Tnm_Checked_Number() As Integer
        Dim Ret As Integer
        Dim i As Integer
        ' Starts at -1 so the caller gets -1 when no option is checked, for example before any
        ' data has been loaded. Otherwise it returns the first checked index.
        Ret = -1

        'ラジオボタンの個数の取得
        For i = 0 To Opt_Tnm.Length - 1

            '選択されてるラジオボタンを捜す
            If Opt_Tnm(i).Checked = True Then
                Ret = i                              'インデックスセット
                Exit For
            End If

        Next i

        Return Ret

    End Function

    '　　項目      ：　潮位argのデータ取得（コントロール -> データセット）
    '　　処理概要  ：　潮位argのデータをコントロールより取得  
    '       Txt_Tnm() : ユーザ指定データ
    '   引数          ：  Index    データの配列番号
    Public Sub GetTabData_Tnm(ByVal Index As Integer)

        ' Public entry that stores the current control values into Njk slot Index*4+TIndex.
        Call GetTab_Tnm_Data(Index)

    End Sub

    '　　項目      ：　データ取得
    '　　処理概要  ：　潮位argのデータをコントロールより取得 
    Private Sub GetTab_Tnm_Data(ByVal Index As Integer)

        Dim i, j As Integer
        i = Index * 4 + TIndex

        ' If no option is checked, swTnm keeps its old value. Otherwise the checked index is
        ' written.
        For j = 0 To 5
            If Opt_Tnm(j).Checked = True Then
                NORNELOR.Njk.swTnm(i) = j
            End If
        Next j

        ' Reverses the +0/+2 mapping used when loading, so sw_cA and swhHD each receive 0 or 1.
        For j = 0 To 1
            If Opt_Tsg(j + 0).Checked = True Then NORNELOR.Njk.sw_cA(i) = j
            If Opt_Tsg(j + 2).Checked = True Then NORNELOR.Njk.swhHD(i) = j
        Next j

        If Chk_gm5000.Checked = True Then
            NORNELOR.Njk.sw_nk(i) = 1
        Else
            NORNELOR.Njk.sw_nk(i) = 0
        End If

        ' Val reads the leading number and yields 0 for text that does not start with one. An
        ' empty or non-numeric box therefore stores 0 without raising an error.
        NORNELOR.Njk.AlphI(i) = Val(Txt_Tnm(0).Text)      ' 入射津波の静水面上の高さ
        NORNELOR.Njk.Eetaf(i) = Val(Txt_Tnm(1).Text)      ' ηf
        NORNELOR.Njk.EetaB(i) = Val(Txt_Tnm(2).Text)      ' ηB
        NORNELOR.Njk.Alphf(i) = Val(Txt_Tnm(3).Text)      ' 直立壁－港外側の静水圧補正係数 αf
        NORNELOR.Njk.Alphr(i) = Val(Txt_Tnm(4).Text)       ' 直立壁－港内側の静水圧補正係数 αr
        NORNELOR.Njk.smlaI(i) = Val(Txt_Tnm(5).Text)       ' 施設－港外側での係数
        NORNELOR.Njk.smlaB(i) = Val(Txt_Tnm(6).Text)       ' 施設－港内側での係数
        NORNELOR.Njk.Alph_(i) = Val(Txt_Tnm(7).Text)       ' 静水面の波圧に関する係数 α
        NORNELOR.Njk.ramda(i) = Val(Txt_Tnm(8).Text)       ' 消波工による波圧低減率 λ
        NORNELOR.Njk.ChoiN(i) = Val(Txt_Tnm(9).Text)       ' 中詰水位(m)
        NORNELOR.Njk.setwH(i) = Val(Txt_Tnm(10).Text)      ' 設置水深(m)

    End Sub


    ''' <summary>
    ''' Runs when the ηB box (Txt_Tnm(2)) gains or loses focus, and redraws only for formula options
    ''' 0 and 1.
    ''' </summary>
    Private Sub Txt_gmEtaB_Changed(sender As Object, e As EventArgs) Handles Txt_gm5002.Enter, Txt_gm5002.Leave
        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        Dim Index As Integer
        Dim i, rFlg As Integer

        ' Any nIndex other than 0 or 1 leaves Index at its default of 0.
        Select Case nIndex
            Case 0 : Index = 0 '2007.11.08
            Case 1 : Index = 1
        End Select

        If Opt_Tnm(0).Checked Or Opt_Tnm(1).Checked Then
            For i = 0 To 5
                If Opt_Tnm(i).Checked = True Then Exit For
            Next i
            ' After a full loop the For counter ends at 6, so the case with no checked option
            ' falls back to 0. The drawing call counts options from 1, so option 1 passes 2.
            If i >= 6 Then i = 0
            rFlg = StrTool.Chk_Num(Txt_Tnm(2).Text)
            ' rFlg starts as the StrTool.Chk_Num result for the ηB text and is forced to 0 when
            ' khn.sw_Twd is 0.
            If NORNELOR.khn.sw_Twd = 0 Then rFlg = 0
            Call Draw_Nmi.Draw_Hatsu(Pic_bm, Pic_gm, i + 1, rFlg, Tab_Tnp00.Text, Index)
        End If

    End Sub

    ''' <summary>
    ''' Handles both the formula options and the four Opt_Tsg buttons, so a change in either group
    ''' reapplies the whole layout. Each selection change raises it twice: once for the button
    ''' turned off and once for the button turned on.
    ''' </summary>
    Private Sub Opt_Tnm_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_gm5004.CheckedChanged, Opt_gm5003.CheckedChanged, Opt_gm5002.CheckedChanged, Opt_gm5001.CheckedChanged, Opt_gm5005.CheckedChanged, Opt_gm5000.CheckedChanged, Opt_gm5011.CheckedChanged, Opt_gm5010.CheckedChanged, Opt_gm5013.CheckedChanged, Opt_gm5012.CheckedChanged
        Dim Opt As System.Windows.Forms.RadioButton = DirectCast(sender, System.Windows.Forms.RadioButton)
        Dim Index As Integer
        Dim i, rFlg As Integer

        Select Case nIndex
            Case 0
                Pnl_Tnm(0).Visible = True
                Pnl_Tnm(5).Visible = True
                Gpb_Tnm(0).Visible = True
                Gpb_Tnm(1).Visible = True
                Index = 0
            Case 1
                Pnl_Tnm(0).Visible = False
                Pnl_Tnm(5).Visible = False
                Gpb_Tnm(0).Visible = False
                Gpb_Tnm(1).Visible = False
                Index = 1
        End Select

        ' 津波による波圧算定式

        Pnl_Tnm(0).Enabled = (Opt_Tnm(0).Checked) Or (Opt_Tnm(1).Checked) Or (Opt_Tnm(2).Checked)
        ' The enable rules follow the checked formula. For example, option 2 with Opt_Tsg(0)
        ' enables panel 0, panel 5 and group box 0, and disables panels 1 to 4 and group box 1.
        ' Panel 2 also needs khn.sw_Twd to be nonzero.
        Pnl_Tnm(1).Enabled = (Opt_Tnm(3).Checked) Or (Opt_Tnm(4).Checked) Or (Opt_Tnm(5).Checked)
        Pnl_Tnm(2).Enabled = ((Opt_Tnm(0).Checked) Or (Opt_Tnm(1).Checked) Or (Opt_Tnm(3).Checked) Or (Opt_Tnm(4).Checked) Or (Opt_Tnm(5).Checked)) And (NORNELOR.khn.sw_Twd <> 0)
        Pnl_Tnm(3).Enabled = (Opt_Tnm(3).Checked) Or (Opt_Tnm(4).Checked)   '2007.11.09
        Pnl_Tnm(4).Enabled = (Opt_Tnm(5).Checked)   '2009.06.29
        Pnl_Tnm(5).Enabled = (Opt_Tnm(2).Checked) And (Opt_Tsg(0).Checked)
        Gpb_Tnm(0).Enabled = (Opt_Tnm(2).Checked)  ' 2007.10.18
        '2007.11.26
        Gpb_Tnm(1).Enabled = (Opt_Tnm(2).Checked) And (Opt_Tsg(1).Checked)  ' 2007.10.18
        ' Group box 2 stays disabled and hidden whatever is selected.
        Gpb_Tnm(2).Enabled = False '2008.05.26
        Gpb_Tnm(2).Visible = False '2008.05.26

        ' 2007.10.02
        If (Opt_Tnm(0).Checked) Or (Opt_Tnm(1).Checked) Or (Opt_Tnm(2).Checked) Then
            ' Options 0 to 2 share one label set. Options 3 and 4 use the f and r suffixes, and
            ' option 5 falls to the last branch with an empty and a B suffix.
            Lbl_Tnm(0).Text = "静水面上の波圧作用高さ"
            Lbl_Tnm(3).Text = "*"                                               '2007.11.09 2008.04.18
            Lbl_Tnm(1).Text = "直立壁背面の静水面からの水位差"
            Lbl_Tnm(5).Text = "B"                                                '2007.11.09 2008.04.18
        ElseIf (Opt_Tnm(3).Checked) Then
            Lbl_Tnm(0).Text = "直立壁－港外側の静水面からの津波高さ"
            Lbl_Tnm(3).Text = "f"                                               '2007.11.09 2008.04.18
            Lbl_Tnm(1).Text = "直立壁－港内側の静水面からの津波高さ"
            Lbl_Tnm(5).Text = "r"                                               '2007.11.09 2008.04.18
        ElseIf (Opt_Tnm(4).Checked) Then
            Lbl_Tnm(0).Text = "直立壁－港外側の静水面からの水位差"
            Lbl_Tnm(3).Text = "f"                                               '2007.11.09 2008.04.18
            Lbl_Tnm(1).Text = "直立壁－港内側の静水面からの水位差"
            Lbl_Tnm(5).Text = "r"                                                '2007.11.09 2008.04.18
        Else
            Lbl_Tnm(0).Text = "静水面上－港外側の津波高さ"
            Lbl_Tnm(3).Text = ""                                                '2007.11.09 2008.04.18
            Lbl_Tnm(1).Text = "静水面上－港内側の津波高さ"
            Lbl_Tnm(5).Text = "B"                                                '2007.11.09 2008.04.18
        End If

        ' 潮位arg  津波波圧の算定式選択
        For i = 0 To 5
            If Opt_Tnm(i).Checked = True Then Exit For
        Next i
        If i >= 6 Then i = 0
        rFlg = StrTool.Chk_Num(Txt_Tnm(2).Text)
        If NORNELOR.khn.sw_Twd = 0 Then rFlg = 0
        ' Unlike the ηB focus handler, this redraw also covers options 2 to 5, but it runs only
        ' when D_Flg is 1.
        If D_Flg = 1 Then Call Draw_Nmi.Draw_Hatsu(Pic_bm, Pic_gm, i + 1, rFlg, Tab_Tnp00.Text, Index)

    End Sub

    ''' <summary>
    ''' Enables panel 6 exactly when the box is checked. GetTab_Tnm_Data saves the same check state
    ''' as sw_nk 1 or 0.
    ''' </summary>
    Private Sub Chk_gm05_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_gm5000.CheckedChanged ' 中詰水位の直接入力
        Dim Chk As System.Windows.Forms.CheckBox = DirectCast(sender, System.Windows.Forms.CheckBox)
        Dim Index As Integer

        Index = Val(Mid(Chk.Name, 8, 1))
        ' 選択されてるならば操作可
        Pnl_Tnm(6).Enabled = Chk.Checked

    End Sub


    ''' <summary>
    ''' Enter selects all and sets Txt_Enter_Flg to 0. The mouse click that gave the focus would
    ''' otherwise drop that selection, so the first Click selects all again and sets the flag to 1,
    ''' letting later clicks place the caret normally.
    ''' </summary>
    Private Sub Txt_gm_Click(sender As Object, e As EventArgs) Handles Txt_gm5000.Click, Txt_gm5001.Click, Txt_gm5002.Click, Txt_gm5003.Click, Txt_gm5004.Click, Txt_gm5005.Click, Txt_gm5006.Click, Txt_gm5007.Click, Txt_gm5008.Click, Txt_gm5009.Click, Txt_gm5010.Click

        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)

        ' Text全体を選択状態にするフラグの設定
        Select Case Txt_Enter_Flg
            ' Clickされた場合、すでにEnterで全体選択されている
            Case 0 : Txt.SelectAll()
                ' フラグをクリアー(MauseEnter用)
                Txt_Enter_Flg = 1
        End Select

    End Sub

    Private Sub Txt_gm_Enter(sender As Object, e As EventArgs) Handles Txt_gm5000.Enter, Txt_gm5001.Enter, Txt_gm5002.Enter, Txt_gm5003.Enter, Txt_gm5004.Enter, Txt_gm5005.Enter, Txt_gm5006.Enter, Txt_gm5007.Enter, Txt_gm5008.Enter, Txt_gm5009.Enter, Txt_gm5010.Enter
        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)

        Txt.SelectAll()

        ' Text全体を選択状態にするフラグの設定
        Txt_Enter_Flg = 0

    End Sub

    Private Sub Txt_gm_MouseEnter(sender As Object, e As EventArgs) Handles Txt_gm5000.MouseEnter, Txt_gm5001.MouseEnter, Txt_gm5002.MouseEnter, Txt_gm5003.MouseEnter, Txt_gm5004.MouseEnter, Txt_gm5005.MouseEnter, Txt_gm5006.MouseEnter, Txt_gm5007.MouseEnter, Txt_gm5008.MouseEnter, Txt_gm5009.MouseEnter, Txt_gm5010.MouseEnter
    End Sub

    Private Sub Txt_gm_Leave(sender As Object, e As EventArgs) Handles Txt_gm5000.Leave, Txt_gm5001.Leave, Txt_gm5002.Leave, Txt_gm5003.Leave, Txt_gm5004.Leave, Txt_gm5005.Leave, Txt_gm5006.Leave, Txt_gm5007.Leave, Txt_gm5008.Leave, Txt_gm5009.Leave, Txt_gm5010.Leave
        Dim Txt As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        Dim Index As Integer

        ' The two characters from position 9 of the name give the box number, which equals its
        ' Txt_Tnm slot. For example, Txt_gm5009 yields "09", so 9.
        Index = Val(Mid(Txt.Name, 9, 2))

        Leave_Txt_gm05(Index, Txt)

    End Sub


    Private Sub Leave_Txt_gm05(ByVal Index As Integer, ByVal Txt As System.Windows.Forms.TextBox)

        ' Velueのチェック
        Select Case Index
            ' Uses the same decimal split as SetTab_Tnm_Data. Since Val turns unreadable text into
            ' 0, entering "abc" in box 4 becomes 0.00.
            Case 0 To 2, 9, 10
                Txt.Text = Format(Val(Txt.Text), "#0.000")
            Case Else
                Txt.Text = Format(Val(Txt.Text), "#0.00")
        End Select
    End Sub


End Class
