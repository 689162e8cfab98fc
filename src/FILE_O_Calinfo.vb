' Writes small Shift-JIS settings files into the system folder: one holds an executable path, the
' other the form's position and size. Both subs make SYS_Path the current drive and directory
' first, because they open the files by bare name, and they ignore write errors.
Imports System.IO         'File I/Oを行うのに必要
Imports System.Text       'エンコード(文字コード)を扱うのに必要

Module FILE_O_Calinfo
    ''''''''''''''''''''''' HTML_EXEPATH'''''''''''''''''''''''''''
    Sub Save_HTML_EXEPATH_FILE(ByVal EXE_Path As String, ByVal SYS_Path As String)
        'ファイルの保存
        ChDrive(SYS_Path)
        ChDir(SYS_Path)
        Try
            ' Passing False for append overwrites any existing file.
            Using sw As New StreamWriter("HTML_EXE_PATH", False, Encoding.GetEncoding("Shift-JIS"))
                sw.WriteLine(EXE_Path)
            End Using
        Catch ex As Exception

        End Try
    End Sub


    ''''''''''''''''''''''' MF_POS'''''''''''''''''''''''''''''''
    Sub Save_MF_POS(ByVal Form As Form, ByVal SYS_Path As String)
        'ファイルの保存
        ChDrive(SYS_Path)
        ' ChDrive and ChDir run outside the Try, so a bad SYS_Path raises an exception to the
        ' caller, while errors during writing are swallowed.
        ChDir(SYS_Path)
        Try
            Dim buf As String

            Using sw As New StreamWriter("MF_POS", False, Encoding.GetEncoding("Shift-JIS"))
                ' Values go out one per line in the order X, Y, Width, Height, and a reader of
                ' this file must use the same order.
                buf = CStr(StrTool.ValToStr(Form.Location.X, "####0.0", 11))
                sw.WriteLine(buf)
                buf = CStr(StrTool.ValToStr(Form.Location.Y, "####0.0", 11))
                sw.WriteLine(buf)
                buf = CStr(StrTool.ValToStr(Form.Size.Width, "####0.0", 11))
                sw.WriteLine(buf)
                buf = CStr(StrTool.ValToStr(Form.Size.Height, "####0.0", 11))
                sw.WriteLine(buf)
            End Using
        Catch ex As Exception

        End Try


    End Sub
End Module
