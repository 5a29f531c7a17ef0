''' <summary>
''' Tests the cancel dialog through the default form instances. The installer is shown, its Button2
''' must open the dialog, and either dialog button must hide it. Button1 must also stop the timer
''' and enable the installer's Button1, while Button2 must leave the timer running and Button1
''' disabled.
''' </summary>
Public Class CancelformTests
    Implements IDisposable

    Private ReadOnly installer As Global.SETUP.installger = Global.SETUP.My.Forms.installger

    Private Sub ClickStornierenThen(answer As Func(Of Global.SETUP.cancelform, Button))
        installer.Show()
        installer.Button2.PerformClick()
        Dim dialog = Global.SETUP.My.Forms.cancelform
        Assert.True(dialog.Visible)
        answer(dialog).PerformClick()
        Assert.False(dialog.Visible)
    End Sub

    <Fact>
    Public Sub JaStopsTheInstallationAndEnablesAusfahrt()
        ClickStornierenThen(Function(dialog) dialog.Button1)
        Assert.False(installer.Timer1.Enabled)
        Assert.True(installer.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub NeinLetsTheInstallationGoOn()
        ClickStornierenThen(Function(dialog) dialog.Button2)
        Assert.True(installer.Timer1.Enabled)
        Assert.False(installer.Button1.Enabled)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing disposes the default instance, so each test gets fresh forms.
        Global.SETUP.My.Forms.cancelform = Nothing
        Global.SETUP.My.Forms.installger = Nothing
    End Sub
End Class
