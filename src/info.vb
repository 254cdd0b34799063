' Holds several small helpers: a label paired with a colour, a wrapper that passes text, a key and
' a bit size to a cipher object, a text extractor whose constructors set defaults and then load
' from a source or from literal text, and a character counter. The extractor's third constructor
' either stores the source and calls ReadSource, or strips a prefix and suffix from the given
' text, marks text as present and calls ProcessText.
Imports System.Threading

Friend Structure NamedColor
    Public Label As String
    Private _color As Color
    Public Sub New(ByVal text As String, ByVal baseColor As Color)
        Label = text
        _color = baseColor
    End Sub
End Structure

Public NotInheritable Class EmptyHost
    ''' <summary>
    ''' One cipher instance per host; Encrypt passes its arguments straight through to it.
    ''' </summary>
    Private ReadOnly _cipher As New RijndaelCipher

    Public Function Encrypt(ByVal text As String, ByVal key As String, ByVal bits As Integer) As String
        Return _cipher.EncryptString(text, key, bits)
    End Function
End Class

Partial Public NotInheritable Class TextExtractor
    Private _source As String
    Private _text As String
    Private _encoding As Text.Encoding
    Private _prefix As String
    Private _suffix As String
    Private _outputPath As String
    Private _hasText As Boolean
    Public Sub New()
        _source = String.Empty
        _text = String.Empty
        _encoding = Text.Encoding.UTF8
        _prefix = String.Empty
        _suffix = String.Empty
        _outputPath = String.Empty
        _hasText = False
    End Sub
    ''' <summary>
    ''' Fields are first set to their defaults, as in the parameterless constructor, and then the
    ''' given encoding replaces UTF8.
    ''' </summary>
    Public Sub New(ByVal encoding As Text.Encoding)
        _source = String.Empty
        _text = String.Empty
        _encoding = Text.Encoding.UTF8
        _prefix = String.Empty
        _suffix = String.Empty
        _outputPath = String.Empty
        _hasText = False
        _encoding = encoding
    End Sub
    Public Sub New(ByVal encoding As Text.Encoding, ByVal source As String, ByVal mode As SourceMode, Optional ByVal outputPath As String = "", Optional ByVal prefix As String = "", Optional ByVal suffix As String = "")
        _source = String.Empty
        _text = String.Empty
        _encoding = Text.Encoding.UTF8
        _prefix = String.Empty
        _suffix = String.Empty
        _outputPath = String.Empty
        _hasText = False
        _encoding = encoding
        _prefix = prefix
        _suffix = suffix
        _outputPath = outputPath
        Dim content As String
        Select Case mode
            Case SourceMode.FromSource
                _source = source
                ReadSource()
            Case SourceMode.FromText
                content = source
                ' Prefix and suffix are removed by length only, without comparing characters, and
                ' only when the text is longer than both combined. With "[abc]", prefix "[" and
                ' suffix "]": length 5 > 2, the first cut gives "abc]", the second "abc". Text no
                ' longer than both is kept whole.
                If content.Length > 0 And content.Length > _prefix.Length + _suffix.Length Then
                    If _prefix.Length > 0 Then
                        content = source.Substring(_prefix.Length, content.Length - _prefix.Length)
                    End If
                    If _suffix.Length > 0 Then
                        content = content.Substring(0, content.Length - _suffix.Length)
                    End If
                End If
                _text = content
                _hasText = True
                ProcessText()
        End Select
    End Sub
End Class

Public NotInheritable Class CharacterCounter
    ''' <summary>
    ''' Every character of characters gets a key starting at 0, even when it never appears in text;
    ''' duplicates share one key, and characters of text not in characters are ignored. With
    ''' characters "ab" and text "abca" the result is a:2, b:1.
    ''' </summary>
    Public Shared Function CountCharacters(ByVal characters As String, ByVal text As String) As Dictionary(Of Char, Integer)
        Dim counts As New Dictionary(Of Char, Integer)
        For Each ch As Char In characters
            If Not counts.ContainsKey(ch) Then
                counts.Add(ch, 0)
            End If
        Next
        Dim count As Integer = 0
        For Each ch As Char In text
            If counts.TryGetValue(ch, count) Then
                ' Interlocked.Increment here raises the local copy just read and returns it, so
                ' the stored value is the previous count plus one.
                counts(ch) = Interlocked.Increment(count)
            End If
        Next
        Return counts
    End Function
End Class
