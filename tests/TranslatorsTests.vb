Imports Pronto
Imports Pronto.BrailleCoding
Imports ProntoGrade2_FRA
Imports Xunit

' The host loads the plug-in from one thread, so the test classes run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The plug-in as its host loads it: the translators registered by init and GetTranslators, and
' the functions other than contraction that they hand over.
Public Class TranslatorsTests

    Friend Shared Function Grade2() As GradeTwo
        Return CType(Translators.init()(0), GradeTwo)
    End Function

    Friend Shared Function CodeObject() As BrailleCodeObject
        Return Translators.GetTranslators()(0)
    End Function

    <Fact>
    Public Sub InitAndGetTranslatorsRegisterTheFrenchGrade2Translators()
        Dim grade2Translators = Translators.init()
        Assert.Single(grade2Translators)
        Assert.Equal("Grade2 French", CType(grade2Translators(0), GradeTwo).Name)

        Dim codeObjects = Translators.GetTranslators()
        Assert.Single(codeObjects)
        Assert.Equal(1036, codeObjects(0).CultureID.LCID)
        Assert.Equal(enBrailleCodes.Grade2, codeObjects(0).CultureID.Code)
    End Sub

    <Fact>
    Public Sub DecontractHandsTheTextBack()
        Assert.Equal("p^t $àat", Grade2().Decontract("p^t $àat"))
    End Sub

    <Fact>
    Public Sub ParseJoinsASetPhraseButNotPartOfAWord()
        Assert.Equal("il part parce_que", Grade2().Parse("il part parce que"))
        Assert.Equal("il part parce_que", CodeObject().Parse("il part parce que"))
        Assert.Equal("il part parce quelque", Grade2().Parse("il part parce quelque"))
    End Sub

    <Fact>
    Public Sub AsciiBrailleBecomesUnicodeBraille()
        Dim codes = CodeObject()
        Assert.Equal("⠁⠃⠉" & vbTab, codes.BrailleToUnicode("abc" & vbTab, codes.CultureID))
    End Sub

End Class
