<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests

    ' Each test gets a thread of its own, and so its own default instances (My.Forms) and
    ' message queue; what it leaves open is closed after it.
    Private Shared Sub OnOwnThread(body As Action)
        ' Holds what the body threw, because an exception on the worker thread would not otherwise
        ' reach the test runner.
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         ' ToList copies the collection first, because disposing a
                                         ' form removes it from Application.OpenForms while the
                                         ' loop walks it.
                                         For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        ' Windows Forms windows and message loops expect a single-threaded apartment, which must
        ' be set before Start.
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        ' Rethrows on the test's thread through ExceptionDispatchInfo, so the body's original
        ' stack trace is kept.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    <Fact>
    Sub Start_TheBuiltProgramKeepsRunning()
        ' Runs the built assembly under mono and quotes its path, so a path with spaces stays one
        ' argument.
        Dim program = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            ' WaitForExit returns False when the process is still running after 5000 ms, which is
            ' the passing case.
            Assert.False(program.WaitForExit(5000), "the program ended at its start")
        Finally
            ' Ends the program so it does not outlive the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Sub Spam_OpensAGridOfWindowsThatChangeColour()
        OnOwnThread(
            Sub()
                screenSpammy.My.Settings.numberOfRows = 1
                screenSpammy.My.Settings.numberOfCols = 2
                screenSpammy.My.Settings.colorChangeInterval = 20
                Dim main = screenSpammy.My.MyProject.Forms.Form1
                main.Show()
                main.btn_mainStart.PerformClick()
                Assert.False(main.Visible)
                Assert.False(main.btn_mainStart.Enabled)

                Dim spammies = Application.OpenForms.OfType(Of spammy)().ToList()
                ' With 1 row and 2 columns, six windows are expected: one more row and one more
                ' column than were set.
                Assert.Equal(2 * 3, spammies.Count)
                Dim w As Integer = Screen.PrimaryScreen.Bounds.Width / 2
                Dim h As Integer = Screen.PrimaryScreen.Bounds.Height / 1
                Dim expected As New List(Of Rectangle)
                For y = 0 To 1
                    For x = 0 To 2
                        ' Cells start one width left of and one height above the screen, so on a
                        ' 1920×1080 screen x runs −960, 0, 960 and y runs −1080, 0.
                        expected.Add(New Rectangle(w * x - w, h * y - h, w, h))
                    Next
                Next
                ' The sequences are compared in order, so the windows must open row by row, with x
                ' changing fastest.
                Assert.Equal(expected, spammies.Select(Function(s) s.Bounds))
                Assert.All(spammies, Sub(s) Assert.Equal(20, s.tmr_main.Interval))

                Dim first = spammies(0).BackColor
                Dim deadline = DateTime.Now.AddSeconds(5)
                ' DoEvents lets the timer's Tick run on this thread, and the loop waits at most
                ' five seconds for a colour change.
                While spammies(0).BackColor = first AndAlso DateTime.Now < deadline
                    Application.DoEvents()
                    Thread.Sleep(5)
                End While
                Assert.NotEqual(first, spammies(0).BackColor)
            End Sub)
    End Sub

    <Fact>
    Sub Options_KeepsAChangeAndTakesNoValueUnderOne()
        OnOwnThread(
            Sub()
                screenSpammy.My.Settings.numberOfRows = 3
                screenSpammy.My.Settings.numberOfCols = 1
                Dim dialog = screenSpammy.My.MyProject.Forms.settings
                ' Shown fires while the dialog is up, so these clicks act inside it: rows go from
                ' 3 to 4, and DownButton on cols 1 is expected to leave it at 1.
                AddHandler dialog.Shown, Sub()
                                             dialog.nud_numberOfRows.UpButton()
                                             dialog.nud_numberOfCols.DownButton()
                                             dialog.btn_ok.PerformClick()
                                         End Sub
                Dim main = screenSpammy.My.MyProject.Forms.Form1
                main.Show()
                main.OptionsToolStripMenuItem.PerformClick()
                Assert.Equal(4, screenSpammy.My.Settings.numberOfRows)
                Assert.Equal(1, screenSpammy.My.Settings.numberOfCols)
            End Sub)
    End Sub

    <Fact>
    Sub Exit_GangClosesEveryWindow()
        OnOwnThread(
            Sub()
                screenSpammy.My.Settings.numberOfRows = 1
                screenSpammy.My.Settings.numberOfCols = 1
                Dim main = screenSpammy.My.MyProject.Forms.Form1
                main.Show()
                main.btn_mainStart.PerformClick()
                Assert.NotEmpty(Application.OpenForms.OfType(Of spammy)())
                ' The GANG item is expected to close every form, main included, which leaves
                ' OpenForms empty.
                main.GANGToolStripMenuItem.PerformClick()
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub
End Class
