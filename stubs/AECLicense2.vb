' Stand-in for the web licence client AECLicense2: no server is reached, and it always refuses.
Namespace Global.AECLicense2
    Public Class Class1
        Public Function logout(ByVal product As Integer, ByVal code As String, ByVal serial As String, ByVal userId As String, ByVal pass As String, ByVal userName As String) As Integer
            Return -1
        End Function

        Public Function lock(ByVal product As Integer, ByVal code As String, ByVal serial As String, ByVal userId As String, ByVal pass As String, ByVal userName As String) As Boolean
            Return False
        End Function

        Public Function hms(ByVal product As Integer, ByVal code As String, ByVal serial As String, ByVal userId As String, ByVal pass As String, ByVal userName As String, ByRef rest As Long, ByRef limit As String, ByRef mode As Integer) As Boolean
            rest = 0
            Return False
        End Function
    End Class
End Namespace
