' The forms are driven on one thread at a time: the program's default instances belong to the thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class InstallgerTests
    Implements IDisposable

    ''' <summary>
    ''' Exposes the protected OnCreateMainForm so a test can build the startup form without running
    ''' the application.
    ''' </summary>
    Private Class StartedApplication
        Inherits Global.SETUP.My.MyApplication

        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainFormOpensWithPictureAndIcon()
        Dim form = New StartedApplication().CreatedMainForm()
        form.Show()
        Assert.Same(Global.SETUP.My.Forms.installger, form)
        Assert.Equal("Install", form.Text)
        Assert.NotNull(Global.SETUP.My.Forms.installger.PictureBox1.Image)
        Assert.IsType(Of System.Drawing.Icon)(New ComponentResourceManager(GetType(Global.SETUP.installger)).GetObject("$this.Icon"))
    End Sub

    <Fact>
    Public Sub TicksFillTheBarUntilTheFatalErrorComesOnceAt85()
        Dim form = Global.SETUP.My.Forms.installger
        form.Show()
        Assert.True(form.Timer1.Enabled)
        ' The timer is stopped so ticks come only from reflective calls to Timer's protected
        ' OnTick, which raise Tick on this thread.
        form.Timer1.Stop()
        Dim tick = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i = 1 To 84
            tick.Invoke(form.Timer1, {EventArgs.Empty})
        Next
        ' 84 ticks must leave the bar at 84.
        Assert.Equal(84, form.ProgressBar1.Value)

        Dim boxes = 0
        ' The tick at 85 is expected to open a blocking window titled Error, and this timer ticks
        ' in that window's message loop every 100 ms, closing and counting it.
        Dim closer = New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text = "Error").ToList()
                                        boxes += 1
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        tick.Invoke(form.Timer1, {EventArgs.Empty})
        ' A further tick must not open a second one.
        tick.Invoke(form.Timer1, {EventArgs.Empty})
        closer.Dispose()
        Assert.Equal(1, boxes)
        Assert.False(form.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instance disposes it, so the next test gets a new form.
        Global.SETUP.My.Forms.installger = Nothing
    End Sub
End Class
