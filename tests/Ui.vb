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
        Directory.CreateDirectory(Path.Combine(WorkFolder, "Movie Contents"))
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
