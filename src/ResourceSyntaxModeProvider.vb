''' <summary>
''' Hands the syntax definitions kept in My.Resources to the highlighting manager.
''' </summary>
Public Class ResourceSyntaxModeProvider
    Implements ISyntaxModeFileProvider

    Public ReadOnly Property SyntaxModes() As ICollection(Of SyntaxMode) Implements ISyntaxModeFileProvider.SyntaxModes
        Get
            ' "OSQL" is the resource key that GetSyntaxModeFile reads, and "Oracle SQL Syntax" is
            ' the name that frmMain passes to SetHighlighting.
            Return {New SyntaxMode("OSQL", "Oracle SQL Syntax")}
        End Get
    End Property

    Public Function GetSyntaxModeFile(ByVal syntaxMode As SyntaxMode) As Xml.XmlReader Implements ISyntaxModeFileProvider.GetSyntaxModeFile
        ' The resource is read as the raw XML bytes of the definition.
        Return Xml.XmlReader.Create(New IO.MemoryStream(CType(My.Resources.ResourceManager.GetObject(syntaxMode.FileName), Byte())))
    End Function
End Class
