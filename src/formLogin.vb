Imports System.Text.RegularExpressions

Public Class formLogin
    'this class represents the user login view.
    Private Sub formLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Debug.Print("Login form loading...")
    End Sub

    'buttonLogin handler
    Private Sub buttonLogin_Click(sender As Object, e As EventArgs) Handles buttonLogin.Click
        'when the user press the button, do the LoginAttempt method.
        LoginAttempt(sender)
    End Sub

    'textboxUser press enter handler
    Private Sub textboxUser_KeyDown(sender As Object, e As KeyEventArgs) Handles textboxUser.KeyDown
        'when the user press enter, after inserting the user, do the LoginAttempt method.
        If e.KeyCode = Keys.Enter Then
            LoginAttempt(sender)
        End If
    End Sub

    'textboxPassword press enter handler
    Private Sub textboxPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles textboxPassword.KeyDown
        'when the user press enter, after inserting the password, do the LoginAttempt method.
        If e.KeyCode = Keys.Enter Then
            LoginAttempt(sender)
        End If
    End Sub

    'login attempt method
    Sub LoginAttempt(sender As Object)
        'this method checks the user login attempt is valid or not, and if valid, shows the main form.

        Debug.Print("user click enter")

        Dim errCount As Integer
        Dim regexErr As Regex
        Dim regexErrCount As Regex

        If textboxUser.Text = "training" And textboxPassword.Text = "training" Then
            Debug.Print("getting command line arguments...")

            'check the commandline parameters for optional error generator.
            regexErr = New Regex("-e\d{1,2}")
            regexErrCount = New Regex("\d{1,2}")
            For Each arg As String In My.Application.CommandLineArgs
                If regexErr.IsMatch(arg) Then
                    ' Takes the first run of one or two digits in the argument, so "-e3" gives 3
                    ' and "-e12" gives 12. When several arguments match, the last one wins.
                    errCount = CInt(regexErrCount.Matches(arg)(0).ToString)
                End If
            Next

            'generates errors
            Randomize()
            ' The chance of a dialog is errCount / 10, so "-e3" shows it about 30% of the time and
            ' any value of 10 or more shows it every time. With no matching argument errCount
            ' stays 0 and no dialog is drawn.
            If errCount > 0 AndAlso Rnd() < errCount / 10 Then
                Debug.Print("an error has been drawn...")
                ' The dialog appears before the main form opens.
                ThreadException(sender, "Unknown windows forms error have been uccured", "Fatal Application Error")
            End If

            Debug.Print("user used correct credentials")

            'true credentials. Show the main form, then close this form.
            formMain.Show()
            Me.Close()
        Else
            'wrong credentials. Messagebox.
            Debug.Print("user used wrong credentials. Generating messagebox...")

            MsgBox("Wrong login credentials, please try again.")
        End If
    End Sub

    ''' <summary>
    ''' Retry and Ignore both show the same dialog again, so it only stops on Abort. Each repeat
    ''' nests one call deeper.
    ''' </summary>
    Private Sub ThreadException(sender As Object, text As String, title As String)
        Debug.Print("Starting own exception procedure...")

        ' Starts as Cancel so that if the dialog fails to show, no branch below runs and the login
        ' goes on.
        Dim ExceptionBox As DialogResult = DialogResult.Cancel
        Try
            ExceptionBox = MessageBox.Show(
                                        text,
                                        title,
                                        MessageBoxButtons.AbortRetryIgnore,
                                        MessageBoxIcon.Error)
        Catch ex As Exception

        Finally

        End Try

        'Exits the program when the user clicks Abort.
        If ExceptionBox = DialogResult.Abort Then
            Debug.Print("User clicked abort")
            Application.Exit()
        End If

        'Shows another error when the user clicks Ignore.
        If ExceptionBox = DialogResult.Ignore Then
            Debug.Print("User clicked ignore. Another error has been drawn")
            ThreadException(sender, "Unknown windows forms error have been uccured", "Fatal Application Error")
        End If

        'Shows another error when the user clicks Retry.
        If ExceptionBox = DialogResult.Retry Then
            Debug.Print("User clicked retry. Another error has been drawn")
            ThreadException(sender, "Unknown windows forms error have been uccured", "Fatal Application Error")
        End If
    End Sub

End Class
