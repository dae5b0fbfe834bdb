Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on the one UI thread that owns the forms, as the program has one (Mono's
''' WindowsFormsSynchronizationContext posts to the thread that first made one), and drives the
''' forms as a user would.
''' </summary>
Friend Module Ui

    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim thread As New Thread(
            Sub()
                SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                For Each item As Action In work.GetConsumingEnumerable()
                    item()
                Next
            End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(
                Sub()
                    Try
                        body()
                    Catch ex As Exception
                        failure = ex
                    Finally
                        For index As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                            Application.OpenForms(index).Dispose()
                        Next
                        done.Set()
                    End Try
                End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Shows a new main window, which runs frmMain_Load.
    ''' </summary>
    Function ShowMain() As frmMain
        Dim form As New frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' A mouse click on a control that has no PerformClick, such as a tile's label.
    ''' </summary>
    Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds or the time runs out.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    Function OpenFormsOf(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>
    ''' The repository's folder, found above the test assembly.
    ''' </summary>
    Function RepoPath(ByVal ParamArray parts As String()) As String
        Dim folder As String = Path.GetDirectoryName(New Uri(GetType(Ui).Assembly.CodeBase).LocalPath)
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Path.GetDirectoryName(folder)
        Loop
        Return Path.Combine({folder}.Concat(parts).ToArray())
    End Function

End Module
