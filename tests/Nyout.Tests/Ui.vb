''' <summary>
''' Runs the tests' Windows Forms work on one thread that pumps its messages, as the program's
''' does, and answers the modal boxes that the code under test opens, so that no test waits on one.
''' </summary>
Friend Module Ui
    Private ReadOnly Jobs As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Results As New Concurrent.BlockingCollection(Of Exception)
    Private LoopThread As Threading.Thread

    ''' <summary>
    ''' Runs work on the UI thread and rethrows what it threw.
    ''' </summary>
    Sub Run(work As Action)
        SyncLock Jobs
            If LoopThread Is Nothing Then
                LoopThread = New Threading.Thread(
                    Sub()
                        Do
                            Dim job As Action = Nothing
                            If Jobs.TryTake(job, 10) Then
                                ' A box that no test answers is closed after a while, so that the
                                ' test fails instead of waiting on it.
                                Dim watchdog As New Timer With {.Interval = 10000}
                                AddHandler watchdog.Tick, Sub() Application.OpenForms.OfType(Of Form)().Where(Function(box) box.Modal).ToList().ForEach(Sub(box) box.Close())
                                watchdog.Start()
                                Try
                                    job()
                                    Results.Add(Nothing)
                                Catch ex As Exception
                                    Results.Add(ex)
                                End Try
                                watchdog.Dispose()
                            End If
                            Application.DoEvents()
                        Loop
                    End Sub)
                LoopThread.SetApartmentState(Threading.ApartmentState.STA)
                LoopThread.IsBackground = True
                LoopThread.Start()
            End If
        End SyncLock
        Jobs.Add(work)
        Dim failure = Results.Take()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' A new default instance of MainFrm, shown as the program shows it at its start.
    ''' </summary>
    Function NewMainForm() As MainFrm
        Global.Nyout.My.MyProject.Forms.MainFrm = Nothing
        Global.Nyout.My.MyProject.Forms.MainFrm.Show()
        Application.DoEvents()
        Return Global.Nyout.My.MyProject.Forms.MainFrm
    End Function

    ''' <summary>
    ''' Once the next modal box or dialog is open, hands it to prepare and clicks its button
    ''' captioned caption.
    ''' </summary>
    Sub Answer(caption As String, Optional prepare As Action(Of Form) = Nothing)
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = caption)
                    If box.Modal AndAlso button IsNot Nothing Then
                        ticker.Dispose()
                        If prepare IsNot Nothing Then prepare(box)
                        button.PerformClick()
                        Return
                    End If
                Next
            End Sub
        ticker.Start()
    End Sub
End Module
