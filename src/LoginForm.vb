''' <summary>
''' Checks the entered username and password against the service, first testing the connection. On
''' success it shows the trimmed username in the owner MainForm's status bar and closes; Cancel
''' exits the whole application.
''' </summary>
Public Class LoginForm


    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        ' A blank or whitespace-only username is ignored without a message, while validation
        ' receives the untrimmed name.
        If Not String.IsNullOrEmpty(UsernameTextBox.Text.Trim) Then
            If Common.TestConnection() Then
                If Common.ValidateUser(UsernameTextBox.Text, PasswordTextBox.Text) Then
                    ' The owner must be a MainForm, or this cast fails.
                    CType(Me.Owner, MainForm).StatusStrip.Panels("sbpUser").Text = UsernameTextBox.Text.Trim
                    Me.Close()
                Else
                    ErrorLabel.Text = "The user name or the password is not valid."
                    ErrorLabel.Visible = True
                End If
            Else
                ErrorLabel.Text = "Cannot connect to webservice."
                ErrorLabel.Visible = True
            End If

            ' The password is cleared after every attempt, whether it succeeded or failed.
            PasswordTextBox.Text = ""
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Application.Exit()
    End Sub
End Class
