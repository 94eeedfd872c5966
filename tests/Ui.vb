Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms are its default instances (My.Forms), shared by every test, so all of them
''' live on one thread with a message loop, started once, in a fresh working folder that holds
''' "Movie Contents" like the folder the program starts from.
''' </summary>
Friend Module Ui
    Private uiForm As Form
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
                          Try
                              action()
                          Catch ex As Exception
                              failure = ex
                          End Try
                      End Sub)
        If failure IsNot Nothing Then Throw New Exception("On the forms' thread: " & failure.Message, failure)
    End Sub

    ''' <summary>
    ''' A form's control by its field name (the program renames some controls at run time).
    ''' </summary>
    Friend Function Member(form As Object, name As String) As Object
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(form)
    End Function

    Private Sub Start()
        WorkFolder = Path.Combine(Path.GetTempPath(), "solvira-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(WorkFolder, "Movie Contents"))
        Directory.SetCurrentDirectory(WorkFolder)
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
