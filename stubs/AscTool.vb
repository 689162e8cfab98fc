' Stand-in for the outside string library AscTool (StrTool): only the members this program calls.
Imports System.Text

Namespace Global.AscTool
    Public Module StrTool
        Private ReadOnly SJis As Encoding = Encoding.GetEncoding("shift_jis")

        ''' <summary>Format(value, fmt), right-justified with spaces to width characters.</summary>
        Public Function ValToStr(ByVal value As Double, ByVal fmt As String, ByVal width As Integer) As String
            Return Format(value, fmt).PadLeft(width)
        End Function

        ''' <summary>Length of s in Shift-JIS bytes.</summary>
        Public Function Char_Length(ByVal s As String) As Integer
            If s Is Nothing Then Return 0
            Return SJis.GetByteCount(s)
        End Function

        ''' <summary>The leading part of s that fits in n Shift-JIS bytes, never splitting a character.</summary>
        Public Function LeftB(ByVal s As String, ByVal n As Integer) As String
            If s Is Nothing Then Return ""
            Dim len As Integer = 0
            For i As Integer = 0 To s.Length - 1
                len += SJis.GetByteCount(s.Substring(i, 1))
                If len > n Then Return s.Substring(0, i)
            Next
            Return s
        End Function

        ''' <summary>Nonzero when s is a number.</summary>
        Public Function Chk_Num(ByVal s As String) As Integer
            Return If(IsNumeric(s), 1, 0)
        End Function
    End Module
End Namespace
