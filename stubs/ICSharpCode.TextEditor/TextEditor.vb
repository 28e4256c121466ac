' A stand-in for the ICSharpCode.TextEditor control, which no package registry here serves. It holds
' only what OQuery calls: a RichTextBox that colours the words of a syntax definition's (.xshd) KeyWords
' lists in their colours whenever its text changes.

Namespace ICSharpCode.TextEditor.Document

    Public Class SyntaxMode
        Public ReadOnly FileName As String
        Public ReadOnly Name As String

        Public Sub New(ByVal fileName As String, ByVal name As String)
            Me.FileName = fileName
            Me.Name = name
        End Sub
    End Class

    Public Interface ISyntaxModeFileProvider
        ReadOnly Property SyntaxModes() As ICollection(Of SyntaxMode)
        Function GetSyntaxModeFile(ByVal syntaxMode As SyntaxMode) As XmlReader
    End Interface

    Public Class HighlightingManager
        Public Shared ReadOnly Manager As New HighlightingManager

        ''' <summary>For each syntax mode's name, the keywords of each of its RuleSets with their colours.</summary>
        Friend ReadOnly Definitions As New Dictionary(Of String, List(Of Dictionary(Of String, Color)))

        Public Sub AddSyntaxModeFileProvider(ByVal provider As ISyntaxModeFileProvider)
            For Each mode In provider.SyntaxModes
                Dim definition As New XmlDocument
                definition.Load(provider.GetSyntaxModeFile(mode))
                Dim ruleSets As New List(Of Dictionary(Of String, Color))
                For Each ruleSet As XmlElement In definition.SelectNodes("/SyntaxDefinition/RuleSets/RuleSet")
                    Dim keywords As New Dictionary(Of String, Color)(If(ruleSet.GetAttribute("ignorecase") = "true", StringComparer.OrdinalIgnoreCase, StringComparer.Ordinal))
                    For Each key As XmlElement In ruleSet.SelectNodes("KeyWords/Key")
                        keywords(key.GetAttribute("word")) = ColorTranslator.FromHtml(DirectCast(key.ParentNode, XmlElement).GetAttribute("color"))
                    Next
                    ruleSets.Add(keywords)
                Next
                Definitions(mode.Name) = ruleSets
            Next
        End Sub
    End Class

End Namespace

Namespace ICSharpCode.TextEditor

    ''' <summary>
    ''' The real ICSharpCode.TextEditor control derives from UserControl, not RichTextBox. Here the
    ''' RichTextBox selection colour is how the editor test reads keyword colours.
    ''' </summary>
    Public Class TextEditorControl
        Inherits RichTextBox

        Private ruleSets As List(Of Dictionary(Of String, Color))

        Public Sub SetHighlighting(ByVal name As String)
            ruleSets = Document.HighlightingManager.Manager.Definitions(name)
            Highlight()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Highlight()
        End Sub

        Private Sub Highlight()
            If ruleSets Is Nothing Then Exit Sub
            Dim start = SelectionStart, length = SelectionLength
            SelectAll()
            SelectionColor = ForeColor
            For Each word As Match In Regex.Matches(Text, "\w+")
                For Each keywords In ruleSets
                    Dim color As Color
                    If keywords.TryGetValue(word.Value, color) Then
                        [Select](word.Index, word.Length)
                        SelectionColor = color
                        Exit For
                    End If
                Next
            Next
            [Select](start, length)
        End Sub
    End Class

End Namespace
