<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user would: timers started before a modal dialog tick inside its loop and
''' hand the newest open form to each step in turn.
''' </summary>
Module Ui
    Private failure As Exception

    Sub Answer(ByVal ParamArray steps() As Action(Of Form))
        If steps.Length = 0 Then Exit Sub
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' Mono fires no tick of a timer whose last tick is still running: the next step gets its own.
                timer.Dispose()
                Answer(steps.Skip(1).ToArray())
                Try
                    steps(0)(Application.OpenForms(Application.OpenForms.Count - 1))
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Starts the main window as My.Application does; the steps answer its logon.</summary>
    Function Start(ByVal ParamArray steps() As Action(Of Form)) As frmMain
        failure = Nothing
        Answer(steps)
        Dim main As New frmMain
        main.Show()
        If failure IsNot Nothing Then Throw failure
        Return main
    End Function

    Function LogOnReal(ByVal database As String, ByVal userName As String, Optional ByVal password As String = "") As Action(Of Form)
        Return Sub(f)
                   Dim login = DirectCast(f, frmLogin)
                   login.chkDemo.Checked = False
                   login.DatabaseTextBox.Text = database
                   login.UsernameTextBox.Text = userName
                   login.PasswordTextBox.Text = password
                   login.OK.PerformClick()
               End Sub
    End Function

    Sub LogOnDemo(ByVal f As Form)
        Dim login = DirectCast(f, frmLogin)
        login.chkDemo.Checked = True
        login.OK.PerformClick()
    End Sub

    ''' <summary>Saves the settings as the program does on exit and reads them back as the next start does.</summary>
    Sub Restart()
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
End Module
