' Stand-in for the Superpro hardware key driver: no device is present, so no key is ever found.
Public Class Superpro
    ''' <summary>Looks for the first key unit: 0 when found; here always 3 (unit not found).</summary>
    Public Function FindFirstUnit() As Integer
        Return 3
    End Function
End Class
