''' <summary>
''' Checks that Form1 shows the waiting text, then the id printed by a started stub process.
''' PumpUntil handles window messages every 50 ms until the label matches or 20 seconds pass, then
''' asserts. The context is set first so worker events reach this thread's message loop.
''' </summary>
Public Class Form1Tests
    Private Shared Sub PumpUntil(label As Label, text As String)
        Dim deadline = Date.Now.AddSeconds(20)
        While label.Text <> text AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Assert.Equal(text, label.Text)
    End Sub

    <Fact>
    Public Sub LabelWaitsForTheGameThenShowsItsId()
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Using form As New Form1()
            form.Show()
            PumpUntil(form.label47, "Waiting for DarkSoulsIII...")
            Dim stub = AppDomain.CurrentDomain.BaseDirectory & "/../../../../stubs/DarkSoulsIII"
            Dim start = New ProcessStartInfo("sh", """" & stub & """") With {.RedirectStandardOutput = True, .UseShellExecute = False}
            Dim id = Process.Start(start).StandardOutput.ReadLine().Trim()
            Try
                PumpUntil(form.label47, "DarkSoulsIII found, process id " & id)
            Finally
                ' Runs even when the assertion fails, so the stub does not outlive the test.
                Process.Start("kill", id).WaitForExit()
            End Try
        End Using
    End Sub
End Class
