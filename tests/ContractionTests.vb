Imports Pronto.BrailleCoding
Imports Xunit

' Contraction through the functions that the plug-in hands its host, and the rules it rests on.
' Chr(127) is the sign that joins the parts of a set phrase.
Public Class ContractionTests

    Private Shared Function Contract(ByVal word As String) As String
        Return TranslatorsTests.Grade2().Contract(word)
    End Function

    <Fact>
    Public Sub AWordIsContractedByBothTranslators()
        Assert.Equal("abm", Contract("absolument"))

        Dim codes = TranslatorsTests.CodeObject()
        Dim braille = codes.Contract("  absolument " & vbLf, codes.CultureID)
        Assert.Equal("⠀⠀⠁⠃⠍⠀" & vbLf, braille.Text)
        Assert.Equal(enBrailleCodes.Grade2, braille.CultureID.Code)
    End Sub

    <Fact>
    Public Sub CapitalsAndNumbersAreMarked()
        Assert.Equal("$àat", Contract("Chat"))
        Assert.Equal("$$àat", Contract("CHAT"))
        Assert.Equal("$a", Contract("A"))
        Assert.Equal("$école", Contract("École"))
        Assert.Equal("0bjbd", Contract("2024"))
    End Sub

    <Fact>
    Public Sub AnAbbreviationInsideALongerWordFollowsBeginWordAndEndWord()
        ' "jour" may follow the prefix "sé" and take the ending "s".
        Assert.Equal("séjrs", Contract("séjours"))
        ' "dans" may not take an ending, so the word is contracted by the groups instead.
        Assert.Equal("d,se", Contract("danse"))
    End Sub

    <Fact>
    Public Sub AGroupIsContractedOnlyWhereItsPositionCodeAllows()
        ' "ar" and "br" before a consonant and a vowel; "ar" before a vowel stays.
        Assert.Equal("^;e", Contract("arbre"))
        Assert.Equal("garage", Contract("garage"))
    End Sub

    <Fact>
    Public Sub PrefixesAndTerminaisonsAreContracted()
        Assert.Equal("`p<t""", Contract("transporter"))
        Assert.Equal("biolg", Contract("biologie"))
        Assert.Equal("stablt", Contract("stabilité"))
        ' The prefix "en" is contracted only at the start, so the terminaison "vement" stays whole.
        Assert.Equal("?lèvm", Contract("enlèvement"))
    End Sub

    <Fact>
    Public Sub EntAndEurStayInTheirListedWords()
        Assert.Equal("pat.t", Contract("patient"))
        Assert.Equal("rapidem2", Contract("rapidement"))
        Assert.Equal("postér#r", Contract("postérieur"))
        Assert.Equal("m?t$", Contract("menteur"))
    End Sub

    <Fact>
    Public Sub SignsTakeTheCharacterOfTheirCellAndAccentsTheirNumber()
        ' ")" has the cell of "(", and no character has the cell of "^".
        Assert.Equal("(mot(,", Contract("(mot),"))
        Assert.Equal("p^t", Contract("part"))
        Assert.Equal("p1te", Contract("pâte"))
    End Sub

    <Fact>
    Public Sub OrIsLeftAlone()
        Assert.Equal("or", Contract("or"))
        Assert.Equal("f<t", Contract("fort"))
    End Sub

    <Fact>
    Public Sub AJoinedSetPhraseIsContractedWhole()
        Dim grade2 = TranslatorsTests.Grade2()
        Assert.Equal("il passe à_travers", grade2.Parse("il passe à travers"))
        Assert.Equal("à" & Chr(127) & "`", Contract("à_travers"))
        Assert.Equal("p" & Chr(127) & "q", Contract(grade2.Parse("parce que")))
    End Sub

End Class
