Option Strict On


Friend Module Grade2_FRA

    ' I know that having an instance shared by all isn't thread safe.
    ' but this is the entry point. If the translators are thread safe, fine
    ' At least they won't know anything about the caller. And all the time
    ' I have to reuse the same instances of the translator...
    Dim FraTranslator As clsFrGrade2

    Public Function contract(ByVal UncontractedText As String) As String

        contract = ""
        ' Created on first use and then shared by every caller of this module.
        If FraTranslator Is Nothing Then FraTranslator = New clsFrGrade2()
        ' On failure the caller gets the input text back unchanged.
        If FraTranslator.Translate2G2Fr(UncontractedText, contract) = False Then
            contract = UncontractedText
        End If

    End Function

    Public Function contract(ByVal UncontractedText As String, ByRef contractedText As String) As Boolean

        If FraTranslator Is Nothing Then FraTranslator = New clsFrGrade2()
        ' Returns the translator's success flag; the result is in contractedText.
        Return FraTranslator.Translate2G2Fr(UncontractedText, contractedText)

    End Function

    Public Function decontract(ByVal ContractedText As String) As String

        ' Contracted text is passed back as-is.
        decontract = ContractedText

    End Function

    Public Function parse(ByVal UncontractedText As String) As String

        parse = ""
        If FraTranslator Is Nothing Then FraTranslator = New clsFrGrade2()
        FraTranslator.ConcatIdioms(UncontractedText, parse)

    End Function

End Module
