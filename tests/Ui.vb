Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Test helper: runs test bodies on one UI thread, as the program runs its forms, answers the
''' modal dialogs and message boxes that a body opens, and clicks controls the way a user does.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly failures As New List(Of Exception)
    Private uiThread As Thread
    Private hung As Boolean
    Private openedMain As mainform

    ''' <summary>Runs body on the UI thread and rethrows the first failure of it or its answers.</summary>
    Public Sub Run(ByVal body As Action)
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
                AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not hung Then Run(AddressOf DisposeForms)
            End If
        End SyncLock
        If hung Then Throw New TimeoutException("the UI thread hangs since an earlier test")
        Using done As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failures.Add(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(TimeSpan.FromSeconds(120)) Then
                hung = True
                Throw New TimeoutException("the UI thread hangs: a dialog left unanswered?")
            End If
        End Using
        If failures.Count > 0 Then
            Dim first = failures(0)
            failures.Clear()
            ExceptionDispatchInfo.Capture(first).Throw()
        End If
    End Sub

    ''' <summary>
    ''' Disposes the shared forms the program keeps in Module1 (hidden, not closed, so not open) and
    ''' the open forms on the UI thread when the run ends, each owned form before its owner: Mono's
    ''' finalizer of an owned form otherwise lays out its owner after the fonts are gone, and fails.
    ''' </summary>
    Private Sub DisposeForms()
        Dim kept = New Form() {faganda_time, fagenda_appoint, fagenda_task, fagenda, fbooknote}
        For Each f In kept.Concat(Application.OpenForms.Cast(Of Form)()).ToArray()
            DisposeWithOwned(f)
        Next
    End Sub

    Private Sub DisposeWithOwned(ByVal f As Form)
        For Each owned In f.OwnedForms
            DisposeWithOwned(owned)
        Next
        f.Dispose()
    End Sub

    ''' <summary>The program's main window, opened once as the program opens it.</summary>
    Public Function MainWindow() As mainform
        If openedMain Is Nothing Then
            openedMain = New mainform
            openedMain.Show()
            Application.DoEvents()
        End If
        Return openedMain
    End Function

    ''' <summary>
    ''' Hands the next modal form that opens to answer, from a timer that ticks inside its modal
    ''' loop. A failure in answer closes that form and fails the test once the body ends.
    ''' </summary>
    Public Sub OnModal(ByVal answer As Action(Of Form))
        Dim before As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.Visible Then before.Add(f)
        Next
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Modal AndAlso f.Visible AndAlso Not before.Contains(f) Then
                        timer.Stop()
                        timer.Dispose()
                        Try
                            f.Activate()
                            Application.DoEvents()
                            answer(f)
                        Catch ex As Exception
                            failures.Add(ex)
                            If f.Visible Then f.Close()
                        End Try
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the next message box with result and returns nothing; its text goes to shown.</summary>
    Public Sub OnMessage(ByVal result As DialogResult, Optional ByVal shown As List(Of String) = Nothing)
        OnModal(Sub(f)
                    If shown IsNot Nothing Then shown.Add(MessageText(f))
                    f.DialogResult = result
                End Sub)
    End Sub

    ''' <summary>Answers the next count message boxes, one after another, with OK; their texts go to shown.</summary>
    Public Sub OnMessages(ByVal count As Integer, ByVal shown As List(Of String))
        OnModal(Sub(f)
                    shown.Add(MessageText(f))
                    If count > 1 Then OnMessages(count - 1, shown)
                    f.DialogResult = DialogResult.OK
                End Sub)
    End Sub

    ''' <summary>The text of a message box form.</summary>
    Public Function MessageText(ByVal box As Form) As String
        Dim field = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Assert.True(field IsNot Nothing, "not a message box: " & box.Text)
        Return CStr(field.GetValue(box))
    End Function

    ''' <summary>Clicks a control as a user does (a button, a picture, a label).</summary>
    Public Sub Click(ByVal target As Control)
        Dim button = TryCast(target, Button)
        If button IsNot Nothing Then
            button.PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Clicks a toolbar button: its toolbar raises ButtonClick as on a mouse click.</summary>
    Public Sub Click(ByVal button As ToolBarButton)
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button.Parent, New Object() {New ToolBarButtonClickEventArgs(button)})
    End Sub
End Module
