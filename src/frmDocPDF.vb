''' <summary>
''' A form whose Set_Dsp_Browser navigates its embedded WebBrowser to the given path.
''' </summary>
Public Class frmDocPDF
    Private Sub frmDocPDF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Public Sub Set_Dsp_Browser(ByVal Path As String)
        Me.WebBrowser1.Navigate(Path)
    End Sub
End Class
