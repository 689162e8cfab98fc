''' <summary>
''' Deletes the files that sit directly inside a folder, leaving the folder itself and its
''' subfolders in place.
''' </summary>
Module FILE_IO_SUB
    Public Function DeleteFolder(ByVal astrDesFolderName As String) As Boolean
        '====================================================================================
        '   処理概要    :  指定値のフォルダを削除する（ファイルのみ）
        '   引き数      :  astrDesFolderName    対象のフォルダ（フルパス）
        '   戻り値      ：（Boolean)   True      正常
        '                              False     例外発生 
        '====================================================================================
        Dim strFiles As String()
        Dim strFile As String
        Dim blnResult As Boolean = False
        Try
            ' GetFiles lists only the top level. Any exception, such as a missing folder or a
            ' locked file, stops the loop, keeps the deletions already done, and leaves the result
            ' False.
            strFiles = System.IO.Directory.GetFiles(astrDesFolderName)
            For Each strFile In strFiles
                System.IO.File.Delete(strFile)
            Next
            blnResult = True
        Catch ex As Exception
        End Try
        Return blnResult
    End Function
End Module
