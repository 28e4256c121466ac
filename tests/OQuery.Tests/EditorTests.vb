''' <summary>
''' Types a query one character at a time in a demo session and checks that "select" turns blue and
''' "ename" does not.
''' </summary>
Public Class EditorTests

    <Fact>
    Sub TypedKeywordTakesTheKeywordColour()
        Dim main = Start(AddressOf LogOnDemo)
        For Each c In "select ename from emp"
            main.txtSQL.AppendText(c)
        Next
        main.txtSQL.Select(0, 6)
        Assert.Equal(Color.Blue.ToArgb(), main.txtSQL.SelectionColor.ToArgb())
        main.txtSQL.Select(7, 5)
        Assert.NotEqual(Color.Blue.ToArgb(), main.txtSQL.SelectionColor.ToArgb())
        main.Close()
    End Sub

End Class
