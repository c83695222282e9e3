' Sets up a French Grade 2 braille translator in two forms. Translators.init builds a legacy list
' around the Grade2_FRA contract, decontract and parse functions. BrailleServicesFRA.Init builds a
' BrailleCodeObject list. Init first builds a 96-entry table that maps printable ASCII to Unicode
' braille, and it creates no list if that table cannot be built. BScontract contracts only the
' text between the leading and trailing whitespace, puts the whitespace back, and maps the result
' through the table.
Option Strict Off
Option Explicit On

Imports Pronto.BrailleCoding

Public Class Translators

	' Note 2/2006: MSVB warns that Translators should be shared, but the code tries to build an instance.

    Private Shared MyTranslators As System.Collections.ArrayList

    Public Shared Function init() As System.Collections.ArrayList

        ' The list is built only on the first call, and every later call returns the same shared
        ' instance.
        If MyTranslators Is Nothing Then
            MyTranslators = New System.Collections.ArrayList()

            Dim MyGrd2BrlTranslator As New Pronto.GradeTwo( _
                "Grade2 French", _
                True, False, True, _
                AddressOf Grade2_FRA.contract, _
                AddressOf Grade2_FRA.decontract, _
                AddressOf Grade2_FRA.parse)

            MyTranslators.Add(MyGrd2BrlTranslator)
        End If

        init = MyTranslators
    End Function

    Public Shared Function GetTranslators() As List(Of Pronto.BrailleCoding.BrailleCodeObject)
        ' Init builds a new list on each call. If the table build fails, MyBrlTranslators keeps
        ' its earlier value, which is Nothing when no build has succeeded.
        Call BrailleServicesFRA.Init()
        GetTranslators = BrailleServicesFRA.MyBrlTranslators
    End Function

End Class

Friend Class BrailleServicesFRA

    Friend Shared MyBrlTranslators As List(Of BrailleCodeObject)

    Private Shared FrenchBrlToUnicodeBrl() As Char

    Friend Shared Sub Init()

        If Not buildConvTables() Then Exit Sub

        Dim MyBrlCuID As New BrailleCultureID(1036, enBrailleCodes.Grade2)

        MyBrlTranslators = New List(Of BrailleCodeObject)
        MyBrlTranslators.Add(BrailleCodeObject.Create( _
           "<TranslatorName Language=""1036"">Français Abrégé</TranslatorName>" + _
           "<TranslatorName Language=""1033"">French Grade 2</TranslatorName>" + _
           "<BrailleCodeName Language=""1036"">Abrégé</BrailleCodeName>" + _
           "<CultureName Language=""1036"">Français</CultureName>" + _
           "<CultureName Language=""1033"">French</CultureName>" + _
           "<Width>6-dot</Width>" + _
           "<Favourite>" + _
           "<Machine>fr</Machine>" + _
           "<Name Language=""1036"">Abrégé (lecture seulement)</Name>" + _
           "<WritingTranslator>Computer braille</WritingTranslator>" + _
           "</Favourite>", _
           MyBrlCuID, _
           AddressOf BScontract, Nothing, Nothing, Nothing, Nothing, _
           AddressOf FrenchBrailleToUnicodeBraille, Nothing, Nothing, _
           Nothing, _
           AddressOf Grade2_FRA.parse, _
           Nothing, Nothing _
           ))

    End Sub

    Private Shared Function BScontract(ByVal text As String, ByVal RequestedBrlCuID As BrailleCultureID) As BrailleString
        Dim StartWhiteSpace, Whitespace As String
        ' French Grade 2 Braille has a special set of contractions whitespace-off
        Dim trimmedstart As String
        ' Example: for "  le chat " the code sets StartWhiteSpace to "  ", noendWhiteSpace to "le
        ' chat" and Whitespace to " ", so only "le chat" reaches the contractor.
        trimmedstart = text.TrimStart()
        StartWhiteSpace = text.Substring(0, text.Length - trimmedstart.Length)
        Dim noendWhiteSpace As String
        Dim contractable As String
        noendWhiteSpace = trimmedstart.TrimEnd()
        Whitespace = trimmedstart.Substring(noendWhiteSpace.Length)
        contractable = ""
        If Grade2_FRA.contract(noendWhiteSpace, contractable) = False Then
            ' When contraction fails, the untouched text, whitespace included, is returned under
            ' the culture's print version.
            BScontract = New BrailleString(text, RequestedBrlCuID.PrintVersion())
        Else
            ' Trim removes any whitespace the contractor added before the original margins are
            ' restored.
            contractable = StartWhiteSpace + contractable.Trim() + Whitespace
            BScontract = New BrailleString(FrenchBrailleToUnicodeBraille(contractable, RequestedBrlCuID), RequestedBrlCuID)
        End If
    End Function

    Private Shared Function buildConvTables() As Boolean

        Dim i As Integer

        Dim AsciiTab As Text.StringBuilder

        ' Position i-32 holds character i, so 'A' (65) sits at index 33.
        AsciiTab = New Text.StringBuilder(96)
        ' To keep my sanity, keep the stringbuilder holding 32..127
        ' characters at positions 0..95

        For i = 32 To 127
            AsciiTab.Append(ChrW(i))
        Next

        Try

            ' The whole printable range is converted in one call to produce the lookup array. Any
            ' exception here makes Init skip registration.
            FrenchBrlToUnicodeBrl = Pronto.Braille.Tables.UnicodeStringToBrailleUnicodeString( _
                  AsciiTab.ToString(), "France.u2b", "France.b2u", True).ToCharArray()

        Catch ex As Exception
            Return False
        End Try
        Return True

    End Function

    Private Shared Function FrenchBrailleToUnicodeBraille(ByVal AbString As String, ByVal bid As BrailleCultureID) As String
        ' This function translates from ASCII-Braille (ab)
        ' to Unicode char string

        Dim tmpBraille() As Char
        ReDim tmpBraille(AbString.Length - 1)
        Dim c, i As Integer

        For i = 0 To AbString.Length - 1
            c = AscW(AbString.Chars(i))
            ' Example: 'A' (65) reads FrenchBrlToUnicodeBrl(33), while characters outside 32..127
            ' are copied unchanged. An empty input gives an empty array and an empty string.
            If (32 <= c) AndAlso (c <= 127) Then
                tmpBraille(i) = FrenchBrlToUnicodeBrl(c - 32)
            Else
                tmpBraille(i) = ChrW(c)
            End If
        Next

        FrenchBrailleToUnicodeBraille = New String(tmpBraille)

    End Function

End Class
