''' <summary>
''' Fills the About box's product name and version labels on load.
''' </summary>
Public Class frmAbout
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblSysName.Text = "二重矢板式防波堤"
        LblVersion.Text = "バージョン" & SYSTEM_VER
    End Sub
End Class
