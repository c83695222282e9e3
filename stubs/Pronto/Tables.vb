' Stand-in for the braille host's API: its table reader (Pronto.Braille.Tables) and its table
' folder (Pronto.Strings.Pathes). The host's table folder is here the running program's base
' folder, where France.u2b is copied.

Namespace Braille

    Public Class Tables

        ' Reads the u2b table named by u2bTable, one line a character: the character, a space, its
        ' dot numbers (0 for the empty cell). Each character of text is returned as its Unicode
        ' braille cell, U+2800 plus the dot bits, dot n being bit n - 1. Throws when the table
        ' can't be read or a character isn't in it. This stand-in needs neither the b2u table nor
        ' the flag.
        Public Shared Function UnicodeStringToBrailleUnicodeString(ByVal text As String, ByVal u2bTable As String,
                                                                   ByVal b2uTable As String, ByVal flag As Boolean) As String
            Dim cells As New Dictionary(Of Char, Char)
            For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppContext.BaseDirectory, u2bTable))
                Dim bits As Integer = 0
                For Each dot As Char In line.Substring(2)
                    If dot <> "0"c Then bits = bits Or (1 << (AscW(dot) - AscW("1"c)))
                Next
                cells(line(0)) = ChrW(&H2800 + bits)
            Next

            Dim result As New Text.StringBuilder(text.Length)
            For Each c As Char In text
                If Not cells.ContainsKey(c) Then Throw New KeyNotFoundException("No cell for character " & AscW(c) & " in " & u2bTable)
                result.Append(cells(c))
            Next
            Return result.ToString()
        End Function

    End Class

End Namespace

Namespace Strings

    Public Class Pathes
        ' The host's folder of Grade 2 tables, without a trailing separator.
        Public Shared ReadOnly Property Grade2 As String = IO.Path.TrimEndingDirectorySeparator(AppContext.BaseDirectory)
    End Class

End Namespace
