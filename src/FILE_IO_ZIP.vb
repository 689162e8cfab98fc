Module FILE_IO_ZIP

    ''' <summary>
    ''' 作業フォルダ workDir のファイルをすべて、フォルダなしで zipPath（.dbz）に書く。既にあれば置き換える。
    ''' </summary>
    Public Sub File_to_Zip(ByVal sysPath As String, ByVal workDir As String, ByVal zipPath As String)
        If File.Exists(zipPath) Then File.Delete(zipPath)
        Using zip As System.IO.Compression.ZipArchive = System.IO.Compression.ZipFile.Open(zipPath, System.IO.Compression.ZipArchiveMode.Create)
            For Each fl As String In Directory.GetFiles(workDir)
                System.IO.Compression.ZipFileExtensions.CreateEntryFromFile(zip, fl, Path.GetFileName(fl))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' zipPath（.dbz）を空にした作業フォルダ workDir に展開する。壊れたファイルは展開せずに戻る
    ''' （呼出し側で読めないデータとして扱われる）。
    ''' </summary>
    Public Sub Zip_to_File(ByVal sysPath As String, ByVal workDir As String, ByVal zipPath As String)
        Try
            System.IO.Compression.ZipFile.ExtractToDirectory(zipPath, workDir)
        Catch ex As Exception
        End Try
    End Sub

End Module
