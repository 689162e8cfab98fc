' Replacements for two Microsoft.VisualBasic calls that misbehave under Mono; they bind ahead of the runtime's.
Public Module FileSystemMono
    ''' <summary>Changes the drive where there are drive letters; does nothing elsewhere.</summary>
    Public Sub ChDrive(ByVal Drive As String)
        If System.IO.Path.DirectorySeparatorChar = "\"c Then FileSystem.ChDrive(Drive)
    End Sub

    ''' <summary>The runtime's rows, in key order.</summary>
    Public Function GetAllSettings(ByVal AppName As String, ByVal Section As String) As String(,)
        Dim rows As String(,) = Interaction.GetAllSettings(AppName, Section)
        If rows Is Nothing Then Return Nothing
        Dim n As Integer = rows.GetLength(0)
        Dim keys(n - 1) As String, idx(n - 1) As Integer
        For i As Integer = 0 To n - 1
            keys(i) = rows(i, 0) : idx(i) = i
        Next
        Array.Sort(keys, idx, StringComparer.Ordinal)
        Dim sorted(n - 1, 1) As String
        For i As Integer = 0 To n - 1
            sorted(i, 0) = rows(idx(i), 0) : sorted(i, 1) = rows(idx(i), 1)
        Next
        Return sorted
    End Function
End Module
