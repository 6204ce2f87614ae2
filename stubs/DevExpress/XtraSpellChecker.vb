' Stand-in for DevExpress's XtraSpellChecker, which can't be had here: the checker keeps the
' dictionaries added to it, and an ISpell dictionary loads its word list and its affix file.
Imports System.Globalization
Imports System.IO

Namespace DevExpress.XtraSpellChecker

    Public Class SpellChecker
        Inherits Component

        Public Property UseSharedDictionaries As Boolean = True
        Public ReadOnly Property Dictionaries As New List(Of SpellCheckerISpellDictionary)()
    End Class

    Public Class SharedDictionaryStorage
        Inherits Component
    End Class

    ''' <summary>
    ''' An ISpell dictionary: a word list, one word a line with its affix flags after a slash, and an
    ''' affix file whose "flag *X:" lines open the rule groups that the flags name.
    ''' </summary>
    Public Class SpellCheckerISpellDictionary
        Private ReadOnly dictionaryPath As String
        Private ReadOnly grammarPath As String

        Public Sub New(ByVal dictionaryPath As String, ByVal grammarPath As String, ByVal culture As CultureInfo)
            Me.dictionaryPath = dictionaryPath
            Me.grammarPath = grammarPath
            Me.Culture = culture
        End Sub

        Public ReadOnly Property Culture As CultureInfo
        Public ReadOnly Property Words As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property AffixFlags As New List(Of Char)()

        Public Sub Load()
            Words.Clear()
            AffixFlags.Clear()
            For Each line As String In File.ReadAllLines(dictionaryPath).Where(Function(l) l.Trim() <> "")
                Dim parts() As String = line.Trim().Split("/"c)
                Words(parts(0)) = If(parts.Length > 1, parts(1), "")
            Next
            For Each line As String In File.ReadAllLines(grammarPath)
                Dim rule As String = line.Trim()
                If rule.StartsWith("flag ", StringComparison.OrdinalIgnoreCase) Then AffixFlags.Add(rule.TrimEnd(":"c).Last())
            Next
        End Sub
    End Class

End Namespace
