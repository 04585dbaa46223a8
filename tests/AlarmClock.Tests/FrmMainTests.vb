Imports System.Windows.Forms
Imports Xunit

Public Class FrmMainTests

    ''' <summary>
    ''' Creates and shows a new frmMain, then pumps pending messages so the form finishes showing
    ''' before tests inspect it.
    ''' </summary>
    Private Shared Function Shown() As frmMain
        Dim form As New frmMain
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        ' Runs the built executable under mono from the test output folder, quoting the path so
        ' spaces survive.
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AlarmClock.exe") & """")
        start.UseShellExecute = False
        start.RedirectStandardError = True
        Using program As Diagnostics.Process = Diagnostics.Process.Start(start)
            ' Still running after eight seconds counts as started, so the process is killed; only
            ' an early exit fails, reporting its error output.
            Dim exited As Boolean = program.WaitForExit(8000)
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended at start: " & program.StandardError.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub WindowHasItsTitleAndFourHeadedPanes()
        Using form As frmMain = Shown()
            Assert.Equal("Free Alarm Clock Software", form.Text)
            ' Find searches nested controls too, and indexing 0 expects each label to exist.
            Dim headings = From name In {"Label1", "Label2", "Label3", "Label4"} Select form.Controls.Find(name, True)(0).Text
            Assert.Equal({"Free For All - All you need in one place", "Free Alarm Clock", "Presntation", "Must Check"}, headings)
        End Using
    End Sub

    <Fact>
    Public Sub LoadHandsTheClockPaneItsMovie()
        Using form As frmMain = Shown()
            Dim movie As String = CType(form.Controls.Find("shkWave", True)(0), AxShockwaveFlashObjects.AxShockwaveFlash).Movie
            ' The movie path is expected beside the test binaries, joined with a backslash.
            Assert.Equal(AppDomain.CurrentDomain.BaseDirectory & "\clock_64.swf", movie)
            Assert.True(IO.File.Exists(movie), movie)
        End Using
    End Sub

End Class
