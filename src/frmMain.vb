''' <summary>
''' Restores the saved window size and place, then shows the logon dialog modally and closes itself
''' unless the dialog returns OK. After a logon it registers the Oracle SQL definition, highlights
''' the editor, and enables Run only when the connection string is not "DEMO". Run opens a new
''' connection, fills a new table from the editor's text and binds that table to the grid. Closing
''' writes size and place back to the settings.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Holds "DEMO" or the connection string that the logon gave.
    ''' </summary>
    Public strConnectionString As String

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Size = My.Settings.FormSize
        Location = My.Settings.FormLocation

        Using login As New frmLogin
            If login.ShowDialog() <> DialogResult.OK Then
                Close()
                Exit Sub
            End If
            strConnectionString = login.strConnectionString
        End Using

        ' This must come before SetHighlighting, which looks the name up among the registered
        ' definitions.
        HighlightingManager.Manager.AddSyntaxModeFileProvider(New ResourceSyntaxModeProvider)
        txtSQL.SetHighlighting("Oracle SQL Syntax")
        btnRun.Enabled = strConnectionString <> "DEMO"
    End Sub

    Private Sub btnRun_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRun.Click
        Try
            Using connection As New OracleConnection(strConnectionString)
                connection.Open()
                Dim table As New DataTable
                Dim adapter As New OracleDataAdapter(txtSQL.Text, connection)
                adapter.Fill(table)
                grdResults.DataSource = table
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.FormSize = Size
        My.Settings.FormLocation = Location
    End Sub

End Class
