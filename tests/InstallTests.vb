''' <summary>
''' Drives the install window through its real UI. Two tests open it through the application's own
''' main-form creation, and the others construct it directly. PumpUntil runs the Windows message
''' loop, so timer ticks and dialog closes happen on the test thread.
''' </summary>
Public Class InstallTests

    ' Opens the main form through the program's own start, MyApplication.OnCreateMainForm.
    Private Class Startup
        Inherits Global.GAMESPC.My.MyApplication

        Public Function OpenMainForm() As GAMESPC.install
            ' OnCreateMainForm only assigns MainForm without starting the application's message
            ' loop, so the test shows the form itself.
            OnCreateMainForm()
            MainForm.Show()
            Return DirectCast(MainForm, GAMESPC.install)
        End Function
    End Class

    ''' <summary>
    ''' Gives up silently after five seconds, so the caller's following assertion reports a timeout
    ''' as a failure.
    ''' </summary>
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do Until done() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub StartOpensInstallWindowWithPictureAndIcon()
        Using form = New Startup().OpenMainForm()
            Assert.True(form.Visible)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.Equal(New Drawing.Size(16, 16), form.Icon.Size)
            Assert.False(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub InstallationStartsByItself()
        Using form = New Startup().OpenMainForm()
            PumpUntil(Function() form.ProgressBar1.Value > 0)
            Assert.InRange(form.ProgressBar1.Value, 1, 2)
            Assert.Equal(2000, form.Timer1.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub TickToHundredEnablesFinish()
        Using form = New GAMESPC.install()
            ' Starting at 99 lets the bar reach 100 within the five-second pump.
            form.ProgressBar1.Value = 99
            form.Show()
            PumpUntil(Function() form.Button1.Enabled)
            Assert.Equal(100, form.ProgressBar1.Value)
            Assert.True(form.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAskedThenRefusedKeepsInstalling()
        Using form = New GAMESPC.install()
            form.Show()
            form.Button2.PerformClick()
            ' Single fails if the cancel button opened no dialog or more than one.
            Dim dialog = Application.OpenForms.OfType(Of GAMESPC.cancelform)().Single()
            Assert.True(dialog.Visible)
            ' Button2 only closes the dialog, whereas Button1 would call End and stop the test
            ' process.
            dialog.Button2.PerformClick()
            PumpUntil(Function() dialog.IsDisposed)
            Assert.True(dialog.IsDisposed)
            Assert.True(form.Visible)
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub
End Class
