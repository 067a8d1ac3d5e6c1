Imports JalmeTia_dev_training_app_02.RunningApp

Public Class LoginTests

    <Fact>
    Public Sub Start_OpensTheLoginWindowWithItsPictures()
        ' Sub Main runs on its own STA thread inside the test process, so the window can be
        ' inspected directly; every property read goes through Ui so that it happens on the
        ' program's thread.
        Using app As New RunningApp()
            Dim login = WaitForm("JalmeTia ERP Login")
            Assert.IsType(Of formLogin)(login)
            Assert.True(Ui(login, Function(f) f.Icon IsNot Nothing AndAlso f.BackgroundImage IsNot Nothing))
            Assert.NotNull(CType(Find(login, "imageLogo"), PictureBox).Image)
        End Using
    End Sub

    <Theory>
    <InlineData("buttonLogin")>
    <InlineData("textboxUser")>
    <InlineData("textboxPassword")>
    Public Sub LogIn_OpensTheMainWindowAndRunsUntilItCloses(way As String)
        Using app As New RunningApp()
            Dim login = TypeCredentials("training", "training")
            If way = "buttonLogin" Then
                Click(login, way)
            Else
                ' The Enter key is raised on the text box itself through its protected OnKeyDown,
                ' and the test expects this to log in just as the button does.
                Raise(Find(login, way), "OnKeyDown", New KeyEventArgs(Keys.Enter))
            End If
            Dim main = WaitForm("JalmeTia ERP")
            Assert.IsType(Of formMain)(main)
            Assert.True(Find(main, "panelDefault").Visible)
            ' Once the login window is gone, the half-second pause gives Sub Main time to return
            ' if closing that window ended it; the thread must still be alive afterwards.
            WaitUntil(Function() OpenForm("JalmeTia ERP Login") Is Nothing)
            Thread.Sleep(500)
            Assert.True(app.Thread.IsAlive)
            Ui(main, Sub(f) f.Close())
            ' Closing the main window is expected to let Sub Main return within ten seconds.
            Assert.True(app.Thread.Join(10000))
        End Using
    End Sub

    <Fact>
    Public Sub WrongCredentials_ShowsTheMessageAndKeepsTheLoginWindow()
        Using app As New RunningApp()
            Dim click = RunningApp.Click(TypeCredentials("training", "secret"), "buttonLogin")
            ' The failure box is titled with the assembly name; Answer presses OK on it and waits
            ' for the click to finish before the windows are checked.
            Assert.Equal("Wrong login credentials, please try again.", Answer(click, GetType(formLogin).Assembly.GetName().Name))
            Assert.NotNull(OpenForm("JalmeTia ERP Login"))
            Assert.Null(OpenForm("JalmeTia ERP"))
        End Using
    End Sub

    <Fact>
    Public Sub ErrorSwitch_RetryShowsTheDialogAgainAndAbortEndsTheProgram()
        ' A separate process is used because the expected outcome ends the whole program, and
        ' xdotool reaches it only through the visible windows.
        Using program As New StartedProgram("-e10")
            StartedProgram.LogIn()
            Dim first = StartedProgram.Window("Fatal Application Error")
            ' By the test's name, Tab then Return acts as Retry; the same dialog must then
            ' reappear as a window whose id differs from the first.
            StartedProgram.Xdotool("key Tab Return")
            StartedProgram.Window("Fatal Application Error", first)
            Assert.Equal("", StartedProgram.Xdotool("search --onlyvisible --name ""^JalmeTia ERP$"""))
            ' Return on the reappeared dialog is expected to end the process, and the main window
            ' must never have been shown.
            StartedProgram.Xdotool("key Return")
            Assert.True(program.Process.WaitForExit(10000))
        End Using
    End Sub
End Class
