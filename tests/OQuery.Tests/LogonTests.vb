''' <summary>
''' Runs the logon through its outcomes: cancel, a real logon, a demo logon, a rejected blank user
''' name, and window size and place surviving a restart. Each start's saved settings are checked at
''' the next start through Restart and a second Start.
''' </summary>
Public Class LogonTests

    <Fact>
    Sub CancelAtLogonEndsTheProgram()
        ' Cancel makes frmMain_Load close the form before it copies the connection string, so the
        ' form is disposed and the string stays Nothing.
        Dim main = Start(Sub(f) DirectCast(f, frmLogin).Cancel.PerformClick())
        Assert.True(main.IsDisposed)
        Assert.Null(main.strConnectionString)
    End Sub

    <Fact>
    Sub RealLogonGivesConnectionStringAndIsRemembered()
        Dim main = Start(LogOnReal("orcl", "scott", "ti;ger"))
        ' A value that holds a semicolon comes back quoted, so it stays a single password.
        Assert.Equal("Data Source=orcl;User Id=scott;Password=""ti;ger""", main.strConnectionString)
        main.Close()
        Restart()

        Dim restored As String = Nothing
        Start(Sub(f)
                  Dim login = DirectCast(f, frmLogin)
                  restored = String.Join("/", login.DatabaseTextBox.Text, login.UsernameTextBox.Text, login.PasswordTextBox.Text, login.chkDemo.Checked)
                  login.Cancel.PerformClick()
              End Sub)
        ' Database and user name come back, the password field is empty and demo is unchecked.
        Assert.Equal("orcl/scott//False", restored)
    End Sub

    <Fact>
    Sub DemoLogonDisablesCredentialsAndRunAndIsRemembered()
        Dim credentialsEnabled = True
        Dim main = Start(
            Sub(f)
                Dim login = DirectCast(f, frmLogin)
                login.chkDemo.Checked = True
                credentialsEnabled = login.UsernameTextBox.Enabled Or login.PasswordTextBox.Enabled Or login.DatabaseTextBox.Enabled
                login.OK.PerformClick()
            End Sub)
        Assert.False(credentialsEnabled)
        Assert.Equal("DEMO", main.strConnectionString)
        Assert.False(main.btnRun.Enabled)
        main.Close()
        Restart()

        Dim demoChecked As Boolean
        Start(Sub(f)
                  demoChecked = DirectCast(f, frmLogin).chkDemo.Checked
                  DirectCast(f, frmLogin).Cancel.PerformClick()
              End Sub)
        Assert.True(demoChecked)
    End Sub

    <Fact>
    Sub BlankUserNameShowsMessageAndKeepsLogonOpen()
        Dim message As String = Nothing
        ' There are three steps in order: a user name of spaces, then the message box this raises,
        ' dismissed by its default button, then a valid logon in the dialog that stayed open.
        Dim main = Start(
            LogOnReal("orcl", "  "),
            Sub(f)
                message = f.Text
                DirectCast(f.AcceptButton, Button).PerformClick()
            End Sub,
            LogOnReal("orcl", "scott"))
        Assert.Equal("Error", message)
        ' An omitted password still gives an empty Password= entry.
        Assert.Equal("Data Source=orcl;User Id=scott;Password=", main.strConnectionString)
        main.Close()
    End Sub

    <Fact>
    Sub MainWindowComesBackAtItsSizeAndPlace()
        Dim main = Start(AddressOf LogOnDemo)
        main.Size = New Size(500, 300)
        main.Location = New Point(40, 60)
        main.Close()
        Restart()

        main = Start(AddressOf LogOnDemo)
        Assert.Equal(New Size(500, 300), main.Size)
        Assert.Equal(New Point(40, 60), main.Location)
        main.Close()
    End Sub

End Class
