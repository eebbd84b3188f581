Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as Program.Main does, on its own STA thread, and runs each test step
''' on that thread, where the program's forms live.
''' </summary>
Friend Module ProgramUi
    Private ReadOnly mainWindow As Form = Start()

    Private Function Start() As Form
        ' Now is read first: Mono can deadlock when two threads set up its culture data at once.
        Dim deadline As Date = Now.AddSeconds(30)
        Dim starter As New Thread(Sub() AppLauncher.StartApplication(New String() {}))
        starter.SetApartmentState(ApartmentState.STA)
        starter.IsBackground = True
        starter.Start()
        Do
            Dim shown As Form = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault()
            If shown IsNot Nothing AndAlso shown.IsHandleCreated AndAlso shown.Visible Then Return shown
            If Now > deadline Then Throw New TimeoutException("MainForm was not shown")
            Thread.Sleep(100)
        Loop
    End Function

    ''' <summary>
    ''' The form that the program's form group names, as the program's thread sees it.
    ''' </summary>
    Public Function FormOf(ByVal pick As Func(Of FormGroup, Form)) As Form
        Return Run(Function() pick(ApplicationInstances.GetFormGroup()))
    End Function

    ''' <summary>
    ''' Goes back to the main screen through the program's own screen change.
    ''' </summary>
    Public Sub Home()
        Run(Sub() modG.Show(ApplicationInstances.GetFormGroup().MainForm()))
    End Sub

    Public Function Run(Of T)(ByVal work As Func(Of T)) As T
        Return CType(mainWindow.Invoke(work), T)
    End Function

    Public Sub Run(ByVal work As Action)
        mainWindow.Invoke(work)
    End Sub

    Public Sub WaitUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do Until Run(condition)
            If Now > deadline Then Throw New TimeoutException()
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Runs the question and, once the ConfirmForm it opens is on screen, the reply to it.
    ''' </summary>
    Public Function Answer(Of T)(ByVal reply As Action(Of ConfirmForm), ByVal question As Func(Of T)) As T
        Return Run(Function()
                       Post(reply)
                       Return question()
                   End Function)
    End Function

    Private Sub Post(ByVal reply As Action(Of ConfirmForm))
        mainWindow.BeginInvoke(Sub()
                                   Dim dialog As ConfirmForm = Application.OpenForms.OfType(Of ConfirmForm)().FirstOrDefault()
                                   If dialog IsNot Nothing AndAlso dialog.Visible Then reply(dialog) Else Post(reply)
                               End Sub)
    End Sub

    ''' <summary>
    ''' The form of the program that is on screen now.
    ''' </summary>
    Public Function Current() As Form
        Return Run(Function() Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible))
    End Function

    Public ReadOnly Property RepoRoot As String
        Get
            Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        End Get
    End Property
End Module
