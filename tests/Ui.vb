Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the tests' code on one UI thread, where the program's default form instances live, and
''' answers the modal boxes that the program opens.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread
    Private ReadOnly answering As New List(Of Windows.Forms.Timer)

    ''' <summary>Runs body on the UI thread, each time with no default form open yet.</summary>
    Public Sub Run(body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each item In work.GetConsumingEnumerable()
                                              item()
                                          Next
                                      End Sub)
                uiThread.IsBackground = True
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         answering.ForEach(Sub(poll) poll.Dispose())
                         answering.Clear()
                         With BlobBuddy.My.MyProject.Forms
                             .Form1 = Nothing
                             .BlobSingsForm = Nothing
                             .Credits = Nothing
                             .CustomThemeConfig = Nothing
                             .DownloadMgr = Nothing
                             .FindGame = Nothing
                         End With
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         finished.Set()
                     End Try
                 End Sub)
        If Not finished.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("the UI thread is stuck, likely on an unanswered box")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps messages until the condition holds; fails after the timeout.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), Optional timeoutMs As Integer = 10000)
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > timeoutMs Then Throw New TimeoutException("condition not met in time")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Pumps messages for a while.</summary>
    Public Sub Pump(ms As Integer)
        Dim watch = Diagnostics.Stopwatch.StartNew()
        WaitFor(Function() watch.ElapsedMilliseconds >= ms, ms + 1000)
    End Sub

    ''' <summary>Answers the next modal windows in turn, one handler each, as they open.</summary>
    Public Sub Answer(ParamArray handlers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(handlers)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        answering.Add(poll)
        AddHandler poll.Tick, Sub()
                                  For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                      If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                                          Dim handler = pending.Dequeue()
                                          If pending.Count = 0 Then poll.Dispose()
                                          handler(f)
                                          Exit Sub
                                      End If
                                  Next
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>A handler that notes a message box's text in said and presses its button.</summary>
    Public Function Box(said As List(Of String), Optional button As String = "OK") As Action(Of Form)
        Return Sub(f)
                   said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                   Press(f, button)
               End Sub
    End Function

    ''' <summary>Clicks the button with this text in a window.</summary>
    Public Sub Press(window As Control, text As String)
        For Each c As Control In window.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then
                CType(c, Button).PerformClick()
                Return
            End If
        Next
        Throw New InvalidOperationException("no button " & text & " in " & window.Text)
    End Sub

    ''' <summary>Raises a control's Click event as a mouse click does.</summary>
    Public Sub ClickOn(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a timer's Tick event once, as its interval passing does.</summary>
    Public Sub Tick(timer As Windows.Forms.Timer)
        GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub
End Module
