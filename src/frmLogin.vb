''' <summary>
''' Lets the user choose demo mode or enter Oracle connection details, then returns the choice to
''' the caller through a public field and closes with an OK result. When the form is shown, it
''' restores the last database, username and mode from application settings. The checkbox handler
''' turns the credential fields on or off to match the mode. OK saves the chosen mode (and in real
''' mode the database and username) before building the string.
''' </summary>
Public Class frmLogin
    ''' <summary>
    ''' Holds either "DEMO" or a full connection string, and is assigned only on a successful OK.
    ''' </summary>
    Public strConnectionString As String

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        If chkDemo.Checked Then
            strConnectionString = "DEMO"
            My.Settings.LastRunningMode = "DEMO"
        Else
            ' Entries of only whitespace count as blank, and the password may be empty.
            If Trim(UsernameTextBox.Text) = "" Or Trim(DatabaseTextBox.Text) = "" Then
                MsgBox("Please enter the data to establish a connection to an Oracle database", MsgBoxStyle.Critical, "Error")
                ' Leaving before setting DialogResult keeps the dialog open.
                Exit Sub
            End If
            My.Settings.LastRunningMode = "REAL"
            My.Settings.LastDatabase = DatabaseTextBox.Text
            My.Settings.LastUsername = UsernameTextBox.Text
            ' The fields go in untrimmed, quoted where they hold connection-string syntax, and the password is never kept in settings.
            strConnectionString = New Common.DbConnectionStringBuilder From {{"Data Source", DatabaseTextBox.Text}, {"User Id", UsernameTextBox.Text}, {"Password", PasswordTextBox.Text}}.ConnectionString
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmLogin_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If My.Settings.LastDatabase <> "" Then
            DatabaseTextBox.Text = My.Settings.LastDatabase
            UsernameTextBox.Text = My.Settings.LastUsername
        End If

        If My.Settings.LastRunningMode = "REAL" Then
            ' Changing Checked raises chkDemo_CheckedChanged, which re-enables the fields so the
            ' password box can take focus.
            chkDemo.Checked = False
            PasswordTextBox.Focus()
        ElseIf My.Settings.LastRunningMode = "DEMO" Then
            chkDemo.Checked = True
        End If
    End Sub

    Private Sub chkDemo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDemo.CheckedChanged
        If chkDemo.Checked Then
            UsernameLabel.Enabled = False
            PasswordLabel.Enabled = False
            DatabaseLabel.Enabled = False
            UsernameTextBox.Enabled = False
            PasswordTextBox.Enabled = False
            DatabaseTextBox.Enabled = False
        Else
            UsernameLabel.Enabled = True
            PasswordLabel.Enabled = True
            DatabaseLabel.Enabled = True
            UsernameTextBox.Enabled = True
            PasswordTextBox.Enabled = True
            DatabaseTextBox.Enabled = True
        End If
    End Sub

End Class
