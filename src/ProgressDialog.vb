' Runs a caller-supplied DoWork handler on a BackgroundWorker while the form shows a progress bar
' and a status label. The constructor wires the handler and keeps the argument. The Load event
' starts the worker. ProgressChanged updates the bar and label on the UI thread.
' RunWorkerCompleted stores the outcome in Result or Error, sets DialogResult and closes the form,
' so callers read those three values once the dialog has closed.
Imports System.ComponentModel

Public Class ProgressDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds e.Result only from a run that ended with no error and no cancellation; otherwise it
    ''' stays Nothing.
    ''' </summary>
    Private _result As Object = Nothing
    ''' <summary>
    ''' Set only when the DoWork handler threw an exception.
    ''' </summary>
    Private _error As Exception = Nothing

    ''' <summary>
    ''' Handed to RunWorkerAsync, so the DoWork handler receives it as e.Argument; the two-argument
    ''' constructor leaves it Nothing.
    ''' </summary>
    Private workerArgument As Object = Nothing

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="caption">フォームのタイトル</param>
    ''' <param name="doWork">BackgroundWorker1のDoworkイベントハンドラ</param>
    ''' <param name="argument">BackgroundWorker1のDoWorkイベントに渡される引数</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal caption As String, ByVal doWork As System.ComponentModel.DoWorkEventHandler, ByVal argument As Object)
        InitializeComponent()

        workerArgument = argument

        'フォームの設定
        Me.Text = caption
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ControlBox = False

        Me.CancelButton = Button1

        'ラベルの設定
        Label1.Text = ""
        '
        'ProgressBar1
        '
        ProgressBar1.Minimum = 0
        ' Reported values are clamped to the range 0 to 6, so the work reports steps rather than
        ' percentages; for example, ReportProgress(9, "...") shows as 6.
        ProgressBar1.Maximum = 6
        ProgressBar1.Value = 0

        'キャンセルボタンの設定
        Button1.Text = "キャンセル"
        Button1.Enabled = True

        'BackgroundWorkerの設定
        '進行状況の報告やキャンセルをサポートする
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True

        Button1.Visible = False
        Button1.Enabled = False

        'イベントハンドラの追加
        AddHandler Me.Load, AddressOf Me.ProgressDialog_load

        AddHandler Button1.Click, AddressOf Me.cancelAsyncButton_Click

        ' The caller's handler runs on a worker thread, so it must report through ReportProgress
        ' instead of touching the form's controls.
        AddHandler BackgroundWorker1.DoWork, doWork
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf Me.backgroundWorker1_ProgressChanged
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf Me.backgroundWorker1_RunWorkerCompleted

    End Sub

    Public Sub New(ByVal formTitle As String, ByVal doWorkHandler As DoWorkEventHandler)
        Me.New(formTitle, doWorkHandler, Nothing)

    End Sub

    '戻り値
    Public ReadOnly Property Result() As Object
        Get
            Return _result
        End Get

    End Property
    '発生したエラー
    Public ReadOnly Property [Error]() As Exception
        Get
            Return _error
        End Get
    End Property

    Public ReadOnly Property BackgroundWorker() As BackgroundWorker
        Get
            Return BackgroundWorker1
        End Get
    End Property


    Private Sub ProgressDialog_shown(ByVal sender As Object, ByVal e As EventArgs)
        BackgroundWorker1.RunWorkerAsync(workerArgument)
    End Sub

    Private Sub ProgressDialog_load(ByVal sender As Object, ByVal e As EventArgs)
        ' Starting here means the work begins as soon as the form loads, before it is first
        ' painted.
        BackgroundWorker1.RunWorkerAsync(workerArgument)
    End Sub

    'キャンセルボタン
    Private Sub cancelAsyncButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button1.Enabled = False
        ' Only requests cancellation; DoWork must check CancellationPending and set e.Cancel for
        ' the run to end as Cancel.
        BackgroundWorker1.CancelAsync()
    End Sub

    'ProgressChangedイベントハンドラ
    Private Sub backgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs)
        '値を設定する
        If (e.ProgressPercentage < ProgressBar1.Minimum) Then
            '値がバーの左端の値より小さければ、下限値に設定する
            ProgressBar1.Value = ProgressBar1.Minimum
        ElseIf (ProgressBar1.Maximum < e.ProgressPercentage) Then
            '値がバーの右端の値より大きければ、上限値に設定する
            ProgressBar1.Value = ProgressBar1.Maximum
        Else
            '値がバーの間なら、その値に設定する
            ProgressBar1.Value = e.ProgressPercentage
        End If

        'UserStateはString型にキャストされている必要あり;
        Label1.Text = DirectCast((e.UserState), String)
    End Sub

    'RunWorkerCompletedイベントハンドラ
    Private Sub backgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
        '結果を受け取る
        If (e.Error IsNot Nothing) Then
            'エラーが発生した時
            MessageBox.Show(Me, "エラーが発生しました。" & vbCrLf & vbCrLf + e.Error.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            _error = e.Error
            ' On a modal form, assigning DialogResult ends ShowDialog with that value; an error
            ' takes precedence over cancellation because it is checked first.
            Me.DialogResult = DialogResult.Abort

        ElseIf (e.Cancelled) Then
            'キャンセルされた時
            Me.DialogResult = DialogResult.Cancel

        Else
            '正常に終了した時
            _result = e.Result
            Me.DialogResult = DialogResult.OK
        End If

        ' Also closes the form when it is shown modelessly, where assigning DialogResult alone
        ' would not close it.
        Me.Close()
    End Sub


End Class
