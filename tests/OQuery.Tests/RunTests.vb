''' <summary>
''' Creates a SQLite database holding two emp rows in a temporary file and logs on to it. It then
''' checks that Run fills the grid and that a failing query shows an error while the window stays
''' usable.
''' </summary>
Public Class RunTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file, which SQLite opens as an empty database.
    ''' </summary>
    Private ReadOnly database As String = IO.Path.GetTempFileName()

    Sub New()
        Using connection As New Microsoft.Data.Sqlite.SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = "create table emp (empno integer, ename text); insert into emp values (7369, 'SMITH'), (7499, 'ALLEN')"
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(database)
    End Sub

    <Fact>
    Sub SelectShowsTheRowsInTheGrid()
        Dim main = Start(LogOnReal(database, "scott"))
        main.txtSQL.Text = "select * from emp"
        main.btnRun.PerformClick()
        Assert.Equal("ename", main.grdResults.Columns(1).HeaderText)
        ' The indexer takes (column, row), so this is the ename of the second row.
        Assert.Equal("ALLEN", main.grdResults(1, 1).Value)
        main.Close()
    End Sub

    <Fact>
    Sub ErrorShowsMessageAndWindowStaysUsable()
        Dim main = Start(LogOnReal(database, "scott"))
        main.txtSQL.Text = "select * from dept"
        Dim caption As String = Nothing
        ' Answer is set up before the click because the modal message box blocks until the timer's
        ' step dismisses it.
        Answer(Sub(f)
                   caption = f.Text
                   DirectCast(f.AcceptButton, Button).PerformClick()
               End Sub)
        main.btnRun.PerformClick()
        Assert.Equal("Error", caption)
        Assert.True(main.Visible And main.btnRun.Enabled)
        main.Close()
    End Sub

End Class
