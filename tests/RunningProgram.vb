' The tests share one display and one window manager, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts DrabeLor as its own start does, through My.Application.Run, whose OnCreateMainForm hands
''' on the DrabeLor default instance, on a UI thread of its own. Every test gets a new thread, and
''' so new default instances of all the forms. Each step runs on that thread.
''' </summary>
Friend NotInheritable Class RunningProgram
    Implements IDisposable

    ''' <summary>The colour of the menu button of the page that is open.</summary>
    Public Shared ReadOnly Highlight As Color = Color.FromArgb(192, 64, 0)

    Private ReadOnly shown As New ManualResetEventSlim()
    Private ReadOnly ui As Thread
    Public Main As Global.DrabeLor.DrabeLor

    Public Sub New()
        ui = New Thread(AddressOf Start) With {.IsBackground = True}
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(shown.Wait(30000), "the main window did not show")
        Settle()
    End Sub

    Private Sub Start()
        Main = Global.DrabeLor.My.MyProject.Forms.DrabeLor
        AddHandler Main.Shown, Sub() shown.Set()
        Global.DrabeLor.My.MyProject.Application.Run(New String() {})
    End Sub

    ''' <summary>Runs a step on the UI thread and gives the window manager time to answer it.</summary>
    Public Sub [Do](action As Action)
        Main.Invoke(action)
        Settle()
    End Sub

    Public Function Read(Of T)(value As Func(Of T)) As T
        Return CType(Main.Invoke(value), T)
    End Function

    Public Sub Settle()
        Thread.Sleep(600)
        Main.Invoke(New Action(AddressOf Application.DoEvents))
    End Sub

    ''' <summary>Raises a control's Click as a click on it would, for controls that have no PerformClick.</summary>
    Public Shared Sub Click(target As Object)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Shared Sub Raise(target As Object, handler As String, e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
            Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>The page of type T that is open in host, or Nothing.</summary>
    Public Shared Function Page(Of T As Form)(host As Control) As T
        Return host.Controls.OfType(Of T)().SingleOrDefault(Function(open) Not open.IsDisposed)
    End Function

    Public ReadOnly Property Ended As Boolean
        Get
            Return ui.Join(10000)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If ui.IsAlive Then
            Main.Invoke(Sub()
                            For Each open In Application.OpenForms.Cast(Of Form).ToList()
                                open.Dispose()
                            Next
                            Application.ExitThread()
                        End Sub)
            ui.Join(10000)
        End If
    End Sub
End Class
