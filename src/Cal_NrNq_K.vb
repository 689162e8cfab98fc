''' <summary>
''' 港湾基準の算定式による支持力係数 Nq, Nγ(Nr)。内部摩擦角の小数は切り捨てる
''' </summary>
Module Cal_NrNq_K

    ''' <summary>
    ''' 支持力係数 Nq = e^(π・tanφ)・tan²(45°+φ/2)
    ''' </summary>
    ''' <param name="phi">内部摩擦角(度)</param>
    Public Function Cal_Nqk_K(ByVal phi As Double) As Double
        Dim rd As Double = Fix(phi) * Math.PI / 180.0
        Return Math.Exp(Math.PI * Math.Tan(rd)) * Math.Tan(Math.PI / 4.0 + rd / 2.0) ^ 2
    End Function

    ''' <summary>
    ''' 支持力係数 Nγ = (Nq - 1)・tan(1.4φ)
    ''' </summary>
    ''' <param name="phi">内部摩擦角(度)</param>
    Public Function Cal_Nrk_K(ByVal phi As Double) As Double
        Dim rd As Double = Fix(phi) * Math.PI / 180.0
        Return (Cal_Nqk_K(phi) - 1.0) * Math.Tan(1.4 * rd)
    End Function

End Module
