''' <summary>
''' Displays error text prepared elsewhere in the globals ErMsgTitl and ErMsgMoji; the help button
''' passes ErMsgPath to HlpEXE, so all three must be set before the form is shown.
''' </summary>
Public Class frmError
    ''' <summary>
    ''' Chk_Err_Data.Chk_Data が設定したエラー項目（ErMsgTitl）と内容（ErMsgMoji、vbCr 区切り）を表示する。
    ''' </summary>
    Private Sub frmError_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' 既定インスタンスは閉じても破棄されないので、表示のたびに設定する
        If Not Me.Visible Then Exit Sub
        LblErTitl.Text = ErMsgTitl
        Txt_ErMsg.Lines = Split(ErMsgMoji, vbCr)
    End Sub

    'ヘルプ：エラー項目の説明ページ（各タブのヘルプボタンと同じ開き方）
    Private Sub Btn_Help_Click(sender As Object, e As EventArgs) Handles Btn_Help.Click
        System.Diagnostics.Process.Start(HlpEXE, ErMsgPath)
    End Sub
End Class
