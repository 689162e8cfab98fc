' Centers the system name label and places the version label 20 pixels from the right edge.
Option Strict Off
Option Explicit On

Public Class frmSplash
    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblSysName.Text = "二重矢板式防波堤"
        LblVersion.Text = "バージョン" & SYSTEM_VER
        LblSysName.Left = Me.Width / 2 - LblSysName.Width / 2
        LblVersion.Left = Me.Width - LblVersion.Width - 20
    End Sub

End Class
