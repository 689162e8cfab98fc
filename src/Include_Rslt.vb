Module Include_Rslt
    Structure Rslt_Datda                'dh結果データの構造体６
        Dim kjnBKS As Integer     '計算中基礎数
        Dim kjn_KG As Integer     '計算中核数
        Dim yt_name As String     '用途名
        Dim tz_name As String     '立地名
        Dim tzsname As String     '立地地域名
        Dim hk_name As String     '工法及び用途及び立地地域コメント
        Dim nr_len As Double      'Nr長さ(mm)
        Dim mx_nln As Double      'mx長さ(mm)
        Dim kcnm As String()      '核名称
        Dim wcnt As Integer       '計算ケース数
        Dim ktnm As String()      '計算ケース名称
        Dim jsw As Integer()      'Jsw
        Dim zsw As Integer()      'Zsw
        Dim csw As Integer()      'Csw
        Dim d_num As Integer(,)   'd_num
        Dim sigm As Double(,)     'Sigm(x,y)                 20130326   Stock  sigm = Rslt.sigm(0,rt) tsig =  Rslt.sigm(1,rt)
        Dim sgma As Double(,)     'Sgma(x,y)                 20130326   Stock  sgma = Rslt.sgma(0,rt) tsga = Rslt.sgma(1,rt)
        Dim koSR As Double(,)     'kosr(core,rt)             20130321
        Dim ohnt As Integer(,)    'ohnt                      20130326   Stock  hsig = Rslt.ohnt(0,rt) hsga =  Rslt.ohnt(1,rt)
        Dim mdPd As Double()      'idoPd(9)         '         20130321
        Dim mdQa As Double()      'idoQu
        Dim shnt As Integer()     'shnt
        Dim tz_sw As Integer      'TeiZai sw (en)
        Dim tsig As Double()      'tsig(9)
        Dim tsga As Double()      'tsga(9)
        Dim hsig As Double()      'hsig(9)
        Dim hsga As Double()      'hsga(9)
        ''' <summary>
        ''' kcnm gets 0 to 3 and d_num gets (0 to 3, 0 to 5). ReDim without Preserve clears any
        ''' earlier values.
        ''' </summary>
        Sub Init()
            ReDim kcnm(3)
            ReDim d_num(3, 5)
        End Sub
        ''' <summary>
        ''' Per-case arrays take case indexes 0 to n. Calling this again discards all values stored
        ''' in them.
        ''' </summary>
        Sub Init(ByVal n As Integer)
            ReDim ktnm(n)
            ReDim jsw(n)
            ReDim zsw(n)
            ReDim csw(n)
            ' In these 2-D arrays the first index is 0 or 1 and the second is the case index.
            ReDim sigm(1, n)
            ReDim sgma(1, n)
            ReDim koSR(1, n)
            ReDim ohnt(1, n)
            ReDim mdPd(n)
            ReDim mdQa(n)
            ReDim shnt(n)
            ReDim tsig(n)
            ReDim tsga(n)
            ReDim hsig(n)
            ReDim hsga(n)
        End Sub
    End Structure
    Public Rst As Rslt_Datda
    Public Dlg_RT_Flg As Integer = 0
End Module
