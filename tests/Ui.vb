Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms are its default instances (My.Forms), shared by every test, so all of them
''' live on one thread with a message loop, started once, in a fresh working folder that holds
''' "Movie Contents" like the folder the program starts from.
''' </summary>
Friend Module Ui
    Private uiForm As Form
    Private ReadOnly answers As New List(Of System.Windows.Forms.Timer)
    Private handlerFailure As Exception
    Friend WorkFolder As String
    ''' <summary>
    ''' The project's folder, four up from the tests' build output.
    ''' </summary>
    Friend ReadOnly Repository As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Ui).Assembly.Location), "..", "..", "..", ".."))

    Friend ReadOnly Property Forms As SolviRa.My.MyProject.MyForms
        Get
            Return SolviRa.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs the action on the forms' thread and hands back what it threw.
    ''' </summary>
    Friend Sub Run(action As Action)
        If uiForm Is Nothing Then Start()
        Dim failure As Exception = Nothing
        uiForm.Invoke(Sub()
                          handlerFailure = Nothing
                          Try
                              action()
                          Catch ex As Exception
                              failure = ex
                          End Try
                          If handlerFailure IsNot Nothing Then failure = handlerFailure
                          ' Answers left over from a failed step answer nothing later.
                          answers.ForEach(Sub(t) t.Dispose())
                          answers.Clear()
                      End Sub)
        If failure IsNot Nothing Then Throw New Exception("On the forms' thread: " & failure.Message, failure)
    End Sub

    ''' <summary>
    ''' A form's control by its field name (the program renames some controls at run time).
    ''' </summary>
    Friend Function Member(form As Object, name As String) As Object
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(form)
    End Function

    ''' <summary>
    ''' Raises a control's event the way a user's action does, through its protected On... method.
    ''' </summary>
    Friend Sub Raise(control As Object, eventName As String, e As EventArgs)
        control.GetType().GetMethod("On" & eventName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' Answers the next dialogs the program opens (message boxes, file and folder dialogs): types
    ''' the text into the dialog's file name box when given, then presses the named button, once for
    ''' each name, in order; in a folder dialog it picks the first folder under the top one.
    ''' </summary>
    Friend Sub Answer(typed As String, ParamArray buttons As String())
        Dim pending As New Queue(Of String)(buttons)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       Dim button = AllControls(dialog).OfType(Of Button).FirstOrDefault(Function(b) b.Visible AndAlso b.Text.Replace("&", "") = pending.Peek())
                                       If button Is Nothing Then Continue For
                                       If typed IsNot Nothing Then
                                           For Each box In AllControls(dialog).OfType(Of ComboBox).Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                               box.Text = typed
                                           Next
                                       End If
                                       For Each tree In AllControls(dialog).OfType(Of TreeView)
                                           tree.SelectedNode = tree.Nodes(0).Nodes(0)
                                       Next
                                       pending.Dequeue()
                                       If pending.Count = 0 Then timer.Stop()
                                       button.PerformClick()
                                       Exit For
                                   Next
                               End Sub
        answers.Add(timer)
        timer.Start()
    End Sub

    ''' <summary>
    ''' Runs the action shortly (once ready, when that is given), on the forms' thread, inside the
    ''' dialog the program is about to open with ShowDialog; if it fails, the open dialogs are
    ''' closed so the test goes on.
    ''' </summary>
    Friend Sub Later(action As Action, Optional ready As Func(Of Boolean) = Nothing)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 500}
        Dim ticks = 0
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   If ready IsNot Nothing AndAlso Not ready() AndAlso ticks < 60 Then Return
                                   timer.Stop()
                                   Try
                                       action()
                                   Catch ex As Exception
                                       handlerFailure = ex
                                       For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                           dialog.Close()
                                       Next
                                   End Try
                               End Sub
        answers.Add(timer)
        timer.Start()
    End Sub

    Private Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' A new folder inside the working folder.
    ''' </summary>
    Friend Function NewFolder(name As String) As String
        If uiForm Is Nothing Then Start()
        Dim folder = Path.Combine(WorkFolder, name & "-" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Private Sub Start()
        WorkFolder = Path.Combine(Path.GetTempPath(), "solvira-tests-" & Guid.NewGuid().ToString("N"))
        ' The art the program ships beside its start folder.
        Dim art = Path.Combine(Repository, "run", "Movie Contents", "Resources")
        For Each file In Directory.GetFiles(art, "*", SearchOption.AllDirectories)
            Dim copy = Path.Combine(WorkFolder, "Movie Contents", "Resources", file.Substring(art.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            IO.File.Copy(file, copy)
        Next
        Directory.SetCurrentDirectory(WorkFolder)
        ' A failure inside an event handler comes back to the test instead of opening a dialog.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, Sub(sender, e) handlerFailure = e.Exception
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                uiForm = New Form()
                                Dim handle = uiForm.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub
End Module
