Partial Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        BGworker = New BackgroundWorker With {.WorkerReportsProgress = True}
        label47 = New Label With {.AutoSize = True}
        Controls.Add(label47)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        BGworker.RunWorkerAsync()
    End Sub

    Private Sub BGworker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BGworker.DoWork
        ' Reporting before the search lets the UI-thread handler set the waiting text, since this
        ' worker thread cannot touch the label.
        BGworker.ReportProgress(0)
        Dim found As Process() = Process.GetProcessesByName("DarkSoulsIII")
        ' Checks twice a second with no time limit, so completion waits until such a process
        ' appears.
        While found.Length = 0
            Threading.Thread.Sleep(500)
            found = Process.GetProcessesByName("DarkSoulsIII")
        End While
        ' The first match's id travels via e.Result to the completion handler.
        e.Result = found(0).Id
    End Sub

    Private Sub BGworker_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BGworker.ProgressChanged
        label47.Text = "Waiting for DarkSoulsIII..."
    End Sub

    Private Sub BGworker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BGworker.RunWorkerCompleted
        label47.Text = "DarkSoulsIII found, process id " & CStr(e.Result)
    End Sub
End Class
