' Turns one French word, with any punctuation around it, into contracted braille text using lookup
' tables for idioms, abbreviations, letter groups, prefixes, endings and single letters.
' Translate2G2Fr runs the stages in a fixed order: idiom contraction, then caps and digit marking,
' then whole-word abbreviation, then in-word group contraction. Any stage can prefix its result
' with "%t%" to stop the later stages, and the marker is removed before ChangeBrlChar maps each
' character through the table file read into Fchar. ConcatIdioms is a separate pass over running
' text that joins multi-word idioms with underscores, which is the form ContractIdioms looks for.
Partial Friend Class clsFrGrade2
    ''' <summary>
    ''' Appended to the Grade2 folder path to locate the character table file that LoadCharTable
    ''' reads.
    ''' </summary>
    Const TablePath As String = "/1036/FRANCE.A2B"

    ''' <summary>
    ''' IsVocal lowers the character before this lookup, and it also counts every entry of
    ''' AccentuatedLetters as a vowel.
    ''' </summary>
    Const vocals As String = "aeiouy" 'pas de majuscules
    Const consonants As String = "bcdfghjklmnpqrstvwxzç" 'pas de majuscules
    ''' <summary>
    ''' "$" and "#" are in this set, so the "$" caps marker added by FindCapsAndNum is split off as
    ''' leading punctuation by HavePonct in the later stages.
    ''' </summary>
    Const PonctuationSigns As String = "/-\,+$#.,;:!?()=*°<>[]""" 'les signes de ponctuation
    ''' <summary>
    ''' When a contracted word is made only of these signs, AbregeWord reverts a contraction at its
    ''' second position and leaves off the "%t%" marker.
    ''' </summary>
    Const LowSigns As String = "(),;:.?!=*`\-~<#""" 'les signes de ponctuation
    Const AccentuatedLetters As String = "àäâéèëêïîöôùüûÿç'" 'lettres accentuées

    ''' <summary>
    ''' The loops run over each table up to its num, so every slot up to num must be filled.
    ''' </summary>
    Private Abrev As New Abrev_Array
    Private Loc As New Loc_Array
    Private Termin As New Termin_Array
    Private Regle As New Regle_Array
    Private Ient As New Ient_Array
    Private Pre As New Pre_Array
    Private Suf As New Suf_Array
    Private Lettre As New Lettre_Array
    Private Bchar As New Bchar_Array
    ''' <summary>
    ''' Whole text of the character table file. ChangeBrlChar reads only indexes 0 to 255 and uses
    ''' the index where a value is found as the output character code.
    ''' </summary>
    Private Fchar As String

    ''' <summary>
    ''' Set only from the character table load; the dictionary loaders before it do not affect it.
    ''' </summary>
    Private initialized As Boolean = False
    Sub New()
        LoadTables()
    End Sub

    ''' <summary>
    ''' Every dictionary is filled before the character table is read, and only the result of that
    ''' last load decides whether translation is enabled.
    ''' </summary>
    Private Sub LoadTables()
        LoadAbrevDic1()
        LoadAbrevDic2()
        LoadOtherDics()

        initialized = LoadCharTable(Pronto.Strings.Pathes.Grade2 & TablePath)
    End Sub

    ''' <summary>
    ''' Returns False and copies the input unchanged when the character table was not loaded.
    ''' Otherwise it always returns True.
    ''' </summary>
    Public Function Translate2G2Fr(ByVal StrIn As String, ByRef StrOut As String) As Boolean
        Dim StrSrc As String = StrIn
        If initialized = False Then StrOut = StrIn : Return False

        ' A matched idiom replaces every other stage, so its contraction goes straight to
        ' character mapping.
        If Not ContractIdioms(StrSrc) Then
            'Contraction des Abréviations
            StrSrc = FindCapsAndNum(StrSrc)
            ' "%t%" means an earlier stage produced a final form, so the remaining stages are
            ' skipped.
            If Not StrSrc.StartsWith("%t%") Then
                StrSrc = FindAbbreviation(StrSrc)
            End If

            'Abrégés
            If Not StrSrc.StartsWith("%t%") Then
                StrSrc = AbregeWord(StrSrc)
            End If
            ' The marker is removed here so that its characters are never passed through
            ' ChangeBrlChar.
            If StrSrc.StartsWith("%t%") Then StrSrc = StrSrc.Substring(3)
        End If

        StrOut = ChangeBrlChar(StrSrc)
        Return True
    End Function

    ''' <summary>
    ''' The result is True when no idiom was joined, because that is when input and output are still
    ''' equal.
    ''' </summary>
    Public Function ConcatIdioms(ByVal StrIn As String, ByRef StrOut As String) As Boolean
        StrOut = ConcatenateIdioms(StrIn)
        Return StrIn = StrOut
    End Function


#Region "Fonctions"

#Region "Booléennes"


    ''' <summary>
    ''' Every character of the file is kept in Fchar so that positions in the file can serve as
    ''' character codes.
    ''' </summary>
    Private Function LoadCharTable(ByVal fullpath As String) As Boolean
        If System.IO.File.Exists(fullpath) Then
            Dim sr As New System.IO.StreamReader(fullpath, System.Text.Encoding.Default)
            Fchar = sr.ReadToEnd : sr.Close()
            Return True
        Else : Return False
        End If
    End Function

    Private Function IsVocal(ByVal C As Char) As Boolean
        Dim LowerChar As Char = Char.ToLower(C)
        Return vocals.IndexOf(LowerChar) >= 0 OrElse IsAccentuated(LowerChar)
    End Function

    Private Function IsConsonant(ByVal C As Char) As Boolean
        Dim LowerChar As Char = Char.ToLower(C)
        Return consonants.IndexOf(LowerChar) >= 0
    End Function

    Private Function IsPunctuation(ByVal C As Char) As Boolean
        Return PonctuationSigns.IndexOf(C) >= 0
    End Function


    ''' <summary>
    ''' Any character that ToUpper leaves unchanged counts, including digits and punctuation.
    ''' </summary>
    Private Function IsCaps(ByVal C As Char) As Boolean
        Return Char.ToUpper(C) = C
    End Function

    ''' <summary>
    ''' True also for words without letters. For example, "$ONU" counts because "$" has no case.
    ''' </summary>
    Private Function WordIsCaps(ByVal word As String) As Boolean
        Return word.ToUpper = word
    End Function

    Private Function IsAccentuated(ByVal C As Char) As Boolean
        Return AccentuatedLetters.IndexOf(C) >= 0
    End Function

    ''' <summary>
    ''' An empty string returns True.
    ''' </summary>
    Private Function ContainsOnlyLowSigns(ByVal Word As String) As Boolean
        For Each ch As Char In Word
            If LowSigns.IndexOf(ch) < 0 Then Return False
        Next
        Return True
    End Function


    ''' <summary>
    ''' Accepts a to z in either case, punctuation signs and accentuated letters. A digit, a space
    ''' or any other character gives False, and an empty string gives True.
    ''' </summary>
    Private Function IsTextOnly(ByVal txt As String) As Boolean
        For Each ch As Char In txt
            If Char.ToLower(ch) >= "a"c And Char.ToLower(ch) <= "z"c Then
            ElseIf IsPunctuation(ch) Then
            ElseIf IsAccentuated(Char.ToLower(ch)) Then
            Else : Return False
            End If
        Next

        Return True
    End Function

    Private Function IsPonctuationOnly(ByVal txt As String) As Boolean
        For Each ch As Char In txt
            If Not IsPunctuation(ch) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Needs an exact whole-string match. The scan runs from num down to 0, so when entries are
    ''' duplicated the highest index wins.
    ''' </summary>
    Private Function IsPrefixe(ByVal StrIn As String, ByRef StrOut As String) As Boolean
        Dim i As Integer
        For i = Pre_Array.num To 0 Step -1
            If StrIn = Pre.Integral(i) Then StrOut = Pre.Contracted(i) : Return True
        Next
        Return False
    End Function

    Private Function IsSuffixe(ByVal StrIn As String, ByRef StrOut As String) As Boolean
        Dim i As Integer
        For i = Suf_Array.num To 0 Step -1
            If StrIn = Suf.Integral(i) Then StrOut = Suf.Contracted(i) : Return True
        Next
        Return False
    End Function


    ''' <summary>
    ''' Needs an exact whole-word match against the Ient list.
    ''' </summary>
    Private Function IsIent(ByVal StrIn As String) As Boolean
        For i As Integer = Ient_Array.num To 0 Step -1
            If StrIn = Ient.Integral(i) Then Return True
        Next
        Return False
    End Function


    Private Function IsPlural(ByVal Word As String) As Boolean
        ' Case-sensitive check. "mots" is True (length 4, ends in "s", "t" before it), "pres" is
        ' False because "e" comes before the "s", and "as" is False because it is too short.
        Return Len(Word) > 2 AndAlso Right(Word, 1) = "s" AndAlso Mid(Word, Len(Word) - 1, 1) <> "e"
    End Function

    Private Function IsIeur(ByVal Word As String) As Boolean
        ' Right returns the whole word when it has fewer than 4 characters, so short words never
        ' match.
        Return Right(Word, 4) = "ieur"
    End Function


    ''' <summary>
    ''' Only the edges are cut, so inner punctuation stays in WordOut. "(mot)!" gives Prefixe "(",
    ''' WordOut "mot" and Suffixe ")!". A word made only of punctuation goes entirely into Prefixe
    ''' and leaves WordOut empty. The result is True whenever anything was split off, and also for
    ''' punctuation-only input.
    ''' </summary>
    Private Function HavePonct(ByVal WordIn As String, ByRef WordOut As String, ByRef Prefixe As String, ByRef Suffixe As String) As Boolean
        WordOut = "" : Prefixe = "" : Suffixe = ""

        Dim i As Integer, DebPos As Integer = -1, FinPos As Integer = -1

        For i = 0 To WordIn.Length - 1
            If IsPunctuation(WordIn.Chars(i)) = False Then
                If DebPos < 0 Then DebPos = i
                FinPos = i
            End If
        Next

        If DebPos < 0 Then
            Prefixe = WordIn
        Else
            Prefixe = WordIn.Substring(0, DebPos)
            WordOut = WordIn.Substring(DebPos, FinPos + 1 - DebPos)
            Suffixe = WordIn.Substring(FinPos + 1)
        End If

        Return (WordOut <> WordIn)
    End Function

#End Region

#Region "Boolénne et char"


    ''' <summary>
    ''' Finds the first pair of equal adjacent characters, with 1-based positions starting at
    ''' DebSrch + 1. Pos is the first character of the pair. Example: "$bb" with DebSrch 1 checks i
    ''' = 2 and gives Pos 2, C "b". Pos and C are left untouched when there is no pair.
    ''' </summary>
    Private Function Contains2Signs(ByVal Word As String, ByRef C As String, ByRef Pos As Integer, ByVal DebSrch As Integer) As Boolean
        Dim i As Integer, Contains2Sign As Boolean = False

        If Len(Word) > 1 Then
            For i = DebSrch + 1 To Len(Word) - 1
                If Mid(Word, i, 1) = Mid(Word, i + 1, 1) Then
                    Pos = i
                    C = Mid(Word, i, 1)
                    Contains2Sign = True
                    Exit For
                End If
            Next
        End If

        Return Contains2Sign
    End Function


#End Region

#Region "String"

    ''' <summary>
    ''' Each character of the original word is compared with every Lettre entry, so only
    ''' one-character entries can match. A match is replaced everywhere in NewWord, ignoring case.
    ''' Single-character words are returned as they are.
    ''' </summary>
    Private Function ChangeLetters(ByVal WordIn As String) As String
        Dim NewWord As String = WordIn

        If Len(WordIn) > 1 Then
            Dim i As Integer, j As Integer
            For i = 1 To Len(WordIn)
                For j = 0 To Lettre_Array.num
                    If Mid(WordIn, i, 1) = Lettre.Integral(j) Then NewWord = Replace(NewWord, Lettre.Integral(j), Lettre.Contracted(j), 1, -1, CompareMethod.Text)
                Next
            Next
        End If

        Return NewWord
    End Function

    ''' <summary>
    ''' Digit d becomes character d of T_Dig. For example, "12" becomes "ab" and "0" becomes "j".
    ''' Other characters pass through unchanged.
    ''' </summary>
    Private Function ChangeNumbers(ByVal WordIn As String) As String

        Dim OldDig As Char, NewDig As String

        'Nombre non compressé
        Dim T_Dig As String = "jabcdefghi"

        NewDig = ""
        For Each OldDig In WordIn
            If OldDig >= "0"c And OldDig <= "9"c Then
                NewDig = NewDig & T_Dig.Chars(AscW(OldDig) - 48)
            Else
                NewDig = NewDig & OldDig
            End If
        Next

        Return NewDig
    End Function


    ''' <summary>
    ''' "Paris," becomes "$paris,". "ONU" first becomes "$ONU", which is still all caps and longer
    ''' than 2, so it becomes "$$ONU" and then "$$onu". Case survives only as "$", because
    ''' everything is lowercased afterwards.
    ''' </summary>
    Private Function FindCapsAndNum(ByVal SInp As String) As String
        Dim WIn As String = "", Pref As String = "", Suff As String = ""


        'Cas des Majuscules
        ' Individuelles ou mot entier

        HavePonct(SInp, WIn, Pref, Suff)

        ' Because IsPonctuationOnly is False, WIn has at least one character, so Chars(0) is
        ' valid.
        If IsTextOnly(WIn) And IsPonctuationOnly(WIn) = False Then
            If IsCaps(WIn.Chars(0)) Then WIn = "$" & WIn
            If WIn.Length > 2 AndAlso WordIsCaps(WIn) Then WIn = "$" & WIn
        End If 'Cas des Majuscules


        ' Any digit or other non-text character sends the word here. "a1" becomes "%t%0aa", and
        ' the marker stops the abbreviation stages.
        If IsTextOnly(WIn) = False Then
            'Cas des Chiffres
            WIn = ChangeNumbers(WIn)
            WIn = "0" & WIn
            SInp = "%t%" & LCase(Pref & WIn & Suff)
        Else
            SInp = LCase(Pref & WIn & Suff)
        End If
        Return SInp
    End Function

#Region "Gestion des locutions"

    ''' <summary>
    ''' Matches are found in a lowercase copy but replaced in StIn. Underscores keep the length, so
    ''' positions in both strings stay aligned. The matched span takes the casing of the table
    ''' entry, and each entry is applied over the whole text before the next one.
    ''' </summary>
    Private Function ConcatenateIdioms(ByVal StIn As String) As String
        Dim PosEntrees As Integer, PosChanges As Integer, Entree As String, ChangerA As String

        Dim stSearch As String = StIn.ToLower
        For PosEntrees = 0 To Loc_Array.num
            Entree = Loc.Integral(PosEntrees)

            PosChanges = 0
            Do
                PosChanges = stSearch.IndexOf(Entree, PosChanges)
                If PosChanges >= 0 Then
                    ' Needs whitespace or the start of text before the match, and whitespace,
                    ' punctuation or the end of text after it.
                    If IsIdiom(StIn, PosChanges, Entree) Then
                        ChangerA = Entree.Replace(" ", "_")
                        StIn = StIn.Substring(0, PosChanges) & ChangerA & StIn.Substring(PosChanges + Entree.Length)
                        PosChanges += Entree.Length
                    Else : PosChanges += 1
                    End If
                End If
            Loop While PosChanges >= 0
        Next PosEntrees

        Return StIn
    End Function

    ''' <summary>
    ''' Checks only the start of the word, so trailing text such as punctuation is kept after the
    ''' contraction. Entries are tried in index order, and the first match wins.
    ''' </summary>
    Private Function ContractIdioms(ByRef word As String) As Boolean
        Dim idiom As String

        For pos As Integer = 0 To Loc_Array.num
            idiom = Loc.Integral(pos).Replace(" ", "_")
            If word.StartsWith(idiom) Then
                word = Loc.Contracted(pos) & word.Substring(idiom.Length) : Return True
            End If
        Next

        Return False
    End Function

    Private Function IsIdiom(ByVal StIn As String, ByVal pos As Integer, ByVal idiom As String) As Boolean
        Dim ch As Char
        If pos > 0 Then ch = StIn(pos - 1) : If Not Char.IsWhiteSpace(ch) Then Return False
        If pos + idiom.Length < StIn.Length Then
            ch = StIn(pos + idiom.Length)
            If Not Char.IsWhiteSpace(ch) AndAlso Not IsPunctuation(ch) Then
                Return False
            End If
        End If
        Return True
    End Function

#End Region


#Region "Abrev"

    ''' <summary>
    ''' Keeps the longest Abrev entry found anywhere in the core word, ignoring case. A tie keeps
    ''' the earlier index, and an empty entry has length 0, so it never wins. A match of one
    ''' character is ignored.
    ''' </summary>
    Private Function FindAbbreviation(ByVal InWord As String) As String
        Dim WordAsGenerated As String = InWord
        Dim IdxMatch As Integer, LenMatch As Integer = 0, i As Integer, LenAbrev As Integer

        Dim Pref As String, Suff As String, WordAlph As String, Pos As Integer

        WordAlph = InWord : Pref = "" : Suff = ""

        HavePonct(InWord, WordAlph, Pref, Suff)

        For i = 0 To Abrev.Integral.Length - 1
            Pos = InStr(1, WordAlph, Abrev.Integral(i), CompareMethod.Text)
            If Pos > 0 Then
                LenAbrev = Len(Abrev.Integral(i))

                If LenAbrev > LenMatch Then
                    LenMatch = LenAbrev
                    IdxMatch = i
                End If
            End If
        Next i

        'contractions obligatoires si solitaire

        If LenMatch > 1 Then

            Dim wordpref As String = "", wordpost As String = "", sAbr As String = Abrev.Contracted(IdxMatch)
            Dim IsPrefixed As Boolean = False, IsSuffixed As Boolean = False

            ' This is the 1-based position of the chosen entry; 1 means it starts the word.
            Pos = InStr(1, WordAlph, Abrev.Integral(IdxMatch), CompareMethod.Text)
            Select Case Pos
                Case 1 : IsPrefixed = False
                Case Is > 1
                    Select Case Abrev.BeginWord(IdxMatch)
                        ' An entry that may not start a word, found after other text, leaves the
                        ' word unchanged. When it may, the text before it must be exactly one Pre
                        ' entry.
                        Case False : WordAsGenerated = Pref & WordAlph & Suff : Return WordAsGenerated
                        Case True : IsPrefixed = IsPrefixe(Left(WordAlph, Pos - 1), wordpref) : If IsPrefixed = False Then WordAsGenerated = Pref & WordAlph & Suff : Return WordAsGenerated
                    End Select
            End Select

            ' This is the length left after the match. For word "xaby" with "ab" at Pos 2: 4 - (2
            ' + 1) = 1, so "y" must be a whole Suf entry.
            Select Case Len(WordAlph) - (LenMatch + Len(Left(WordAlph, Pos - 1)))
                Case Is > 0
                    Select Case Abrev.EndWord(IdxMatch)
                        Case False : WordAsGenerated = Pref & WordAlph & Suff : Return WordAsGenerated
                        Case True : IsSuffixed = IsSuffixe(Right(WordAlph, Len(WordAlph) - (LenMatch + Len(Left(WordAlph, Pos - 1)))), wordpost) : If IsSuffixed = False Then WordAsGenerated = Pref & WordAlph & Suff : Return WordAsGenerated
                    End Select
            End Select

            ' Prefix and suffix are output in their contracted forms, and the marker stops
            ' AbregeWord.
            WordAsGenerated = "%t%" & Pref & wordpref & sAbr & wordpost & Suff

        End If

        Return WordAsGenerated
    End Function
#End Region


#Region "Abrégés"

    ''' <summary>
    ''' Finds letter groups in the word and contracts those that lie strictly between the detected
    ''' prefix and ending. It then contracts the prefix and the ending and applies single-letter
    ''' substitutions. Finally it reverts contractions that create a doubled sign, or that sit at
    ''' the second position of a word made only of low signs. Only a result that is not all low
    ''' signs gets the "%t%" marker.
    ''' </summary>
    Private Function AbregeWord(ByVal WordIn As String) As String
        Dim Found As New Ftab_Array, BonPref As Integer = 0

        Dim IsSmall As Boolean
        Dim C As String = "", debsrch As Integer, Pos As Integer, LenLast As Integer, j As Integer

        Dim i As Integer, k As Integer
        Dim BonTer As Integer = 0
        Dim Def As String, Suff As String
        Dim Wbeg As String = WordIn

        Suff = ""
        Def = ""
        Dim sMaj As String = ""

        HavePonct(WordIn, Wbeg, sMaj, Suff)

        ' A single letter or "or" is kept as written.
        If Len(Wbeg) = 1 Or Wbeg = "or" Then
            AbregeWord = "%t%" & sMaj & Wbeg & Suff
            Exit Function
        Else
            WordIn = Wbeg

            ' A plural "s" is dropped only from the search copy Wbeg; WordIn keeps it.
            If IsPlural(Wbeg) = True Then Wbeg = Left(Wbeg, Len(Wbeg) - 1)

            k = 0

            'Recherche de toutes les occurences et des placer dans Found de 1 à k
            For i = 0 To Regle.Integral.Length - 1
                ' InStr finds only the first occurrence of each entry. Accepted groups fill Found
                ' slots 1 to k, and k stops at 9.
                Pos = InStr(1, Wbeg, Regle.Integral(i), CompareMethod.Text)
                If Pos > 0 AndAlso (RegleOK(Wbeg, i, Len(Regle.Integral(i)), Pos) And k < 9) Then
                    k = k + 1
                    Found.Occurence(k) = i : Found.Position(k) = Pos : Found.Length(k) = Len(Regle.Integral(i)) : Found.Regle(k) = True
                End If
            Next

            'Recherche du plus long
            If k > 1 Then
                For i = 1 To k
                    For j = 2 To k
                        If j = i Then
                            j = j + 1
                            If j > k Then Exit For
                        End If
                        ' Two groups that share a start or an end keep the longer one. With equal
                        ' lengths FindLongest returns 2, so group i is dropped.
                        Select Case FindLongest(Found.Occurence(i), Found.Position(i), Found.Occurence(j), Found.Position(j))
                            Case 1 : Found.Regle(j) = False
                            Case 2 : Found.Regle(i) = False
                        End Select
                    Next
                Next
            End If

            'Traitement des "ent" et des "eur"
            If IsIent(Wbeg) = True Then
                ' Words in the Ient list never contract "ent", and words ending in "ieur" never
                ' contract "eur".
                For i = 1 To k
                    If Regle.Integral(Found.Occurence(i)) = "ent" Then Found.Regle(i) = False
                Next
            End If
            If IsIeur(Wbeg) = True Then
                For i = 1 To k
                    If Regle.Integral(Found.Occurence(i)) = "eur" Then Found.Regle(i) = False
                Next
            End If

            'Traitement des Prefixes
            Dim PrefLong As String = "", PrefBrai As String = ""

            'Cas des in- et re-
            If Left(Wbeg, 2) = "in" Then PrefLong = "in" : PrefBrai = "*"
            ' "re" followed by a vowel keeps "re" as its contracted form; otherwise it becomes
            ' "'".
            If Left(Wbeg, 2) = "re" Then PrefLong = "re" : PrefBrai = "'" : If Len(Wbeg) > 2 AndAlso IsVocal(Wbeg.Chars(2)) Then PrefBrai = "re"


            ' Each matching Pre entry is compared right after the prefix found so far, so several
            ' prefixes chain in table order. The loop starts at index 1, and BonPref ends up as
            ' the total prefix length.
            For i = 1 To Pre_Array.num
                If Pre.Integral(i) = Mid(Wbeg, Len(PrefLong) + 1, Len(Pre.Integral(i))) Then PrefLong = PrefLong & Pre.Integral(i) : PrefBrai = PrefBrai & Pre.Contracted(i) : BonPref = Len(PrefLong)
            Next

            'Traitement des Suffixes
            Dim SufLong As String = ""

            For i = 0 To Termin_Array.num
                ' Every entry is checked, so the last matching index wins, not necessarily the
                ' longest. BonTer is its length.
                If Termin.Integral(i) = Right(Wbeg, Len(Termin.Integral(i))) Then SufLong = Termin.Integral(i) : Def = Termin.Contracted(i) : BonTer = Len(Termin.Integral(i))
            Next

            If k > 0 Then
                For i = 1 To k
                    If Found.Regle(i) = True Then
                        ' Example: Wbeg of length 10 with BonTer 3 allows a group at position 4 of
                        ' length 3, since it ends at 6 and 6 <= 7. Replace then changes every
                        ' occurrence in WordIn, ignoring case.
                        If Found.Position(i) > BonPref And Len(Wbeg) - BonTer >= Found.Position(i) + Found.Length(i) - 1 Then
                            WordIn = Replace(WordIn, Regle.Integral(Found.Occurence(i)), Regle.Contracted(Found.Occurence(i)), 1, -1, CompareMethod.Text)
                        End If
                    End If
                Next
            End If

            ' Only the leading prefix and the last occurrence of the suffix are contracted.
            If PrefLong <> "" AndAlso Left(WordIn, Len(PrefLong)) = PrefLong Then WordIn = Replace(WordIn, PrefLong, PrefBrai, 1, 1, CompareMethod.Text)
            Pos = InStrRev(WordIn, SufLong)
            If SufLong <> "" AndAlso Pos > 0 Then WordIn = Left(WordIn, Pos - 1) & Def & Mid(WordIn, Pos + Len(SufLong))

            WordIn = sMaj & WordIn & Suff

            ' Runs after the punctuation is put back, so Lettre entries can also change characters
            ' in sMaj and Suff.
            WordIn = ChangeLetters(WordIn)

            ' BonPref now holds the leading punctuation length, so the doubled-sign search starts
            ' after it.
            BonPref = Len(sMaj)

            'Traitement des signes costauds
            If Contains2Signs(WordIn, C, debsrch, BonPref) = True Then
                For i = 1 To k

                    LenLast = 0
                    'Mise en place des signes costauds
                    If Found.Regle(i) = True Then

                        For j = 1 To k
                            ' Adds Length - 1 for each earlier group, which is the number of
                            ' characters saved before group i when each contraction is one
                            ' character long.
                            If Found.Position(j) < Found.Position(i) Then LenLast = LenLast + Found.Length(j) : LenLast = LenLast - 1
                        Next

                        If Found.Position(i) = debsrch - BonPref + LenLast Then
                            ' VB Replace with a start above 1 returns only the text from that
                            ' start, so the next line restores sMaj.
                            WordIn = Replace(WordIn, Regle.Contracted(Found.Occurence(i)), Regle.Integral(Found.Occurence(i)), BonPref + 1, 1, CompareMethod.Text)
                            WordIn = sMaj & WordIn
                        End If

                    End If
                Next 'n occurences
            End If 'contains2signs=true then


            'préfixe=pas occurence et mis en début du mot.

            IsSmall = ContainsOnlyLowSigns(WordIn)


            If IsSmall = True Then
                If Len(WordIn) >= 2 Then
                    For i = 1 To Len(WordIn)
                        For j = 1 To k
                            ' A contraction found at the first position after sMaj + 1 is reverted
                            ' to its full letters.
                            If Regle.Contracted(Found.Occurence(j)) = Mid(WordIn, i, Len(Regle.Contracted(Found.Occurence(j)))) And Found.Regle(j) = True Then
                                If i = 2 + Len(sMaj) Then
                                    WordIn = Replace(WordIn, Regle.Contracted(Found.Occurence(j)), Regle.Integral(Found.Occurence(j)), 1, 1, CompareMethod.Text)
                                End If
                            End If
                        Next 'J
                    Next 'i
                End If 'Len(WordIn)>=2 Then
            End If


            If IsSmall = False Then WordIn = "%t%" & WordIn


            'retour du mot traité

            AbregeWord = WordIn

        End If

    End Function


    ''' <summary>
    ''' Checks where group RegleOcc sits in Word, according to its rule code; code 0 always accepts.
    ''' EndPos is the 1-based last index of the group, so Word(EndPos), read with a 0-based index,
    ''' is the character right after it.
    ''' </summary>
    Private Function RegleOK(ByVal Word As String, ByVal RegleOcc As Integer, ByVal Length As Integer, ByVal Pos As Integer) As Boolean
        Dim I As Integer, StOK As Boolean = False
        Dim EndPos As Integer
        Select Case Regle.Regle(RegleOcc)
            Case 0
                StOK = True
            Case 1
                ' The group must end the word.
                If Pos + Len(Regle.Integral(RegleOcc)) - 1 = Len(Word) Then StOK = True
            Case 2
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' The group must end the word or be followed by a consonant.
                If EndPos = Len(Word) OrElse Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then StOK = True
            Case 3
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' Followed by a consonant, and either at the start or preceded by exactly one Pre
                ' entry.
                If Pos = 1 AndAlso Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then StOK = True
                If Pos <> 1 AndAlso Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then
                    For I = 0 To Pre_Array.num
                        If Left(Word, Pos - 1) = Pre.Integral(I) Then StOK = True
                    Next
                End If
            Case 4
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' The group must be followed by a vowel.
                If Word.Length > EndPos AndAlso IsVocal(Word(EndPos)) Then StOK = True
            Case 5
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' The group must be followed by a consonant.
                If EndPos <> Len(Word) AndAlso Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then StOK = True
            Case 6
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' Not at the start, and either followed by a consonant or ending the word.
                If Pos <> 1 AndAlso Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then StOK = True
                If Not (Pos = 1) And Pos + Len(Regle.Integral(RegleOcc)) - 1 = Len(Word) Then StOK = True
            Case 7
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' At the start, and followed by a consonant.
                If Pos = 1 And Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then StOK = True
            Case 8
                If Pos <> 1 Then StOK = True
            Case 9
                EndPos = Pos + Len(Regle.Integral(RegleOcc)) - 1
                ' Like code 3, except that a group at the start is rejected.
                If Not (Pos = 1) And Word.Length > EndPos AndAlso IsConsonant(Word(EndPos)) Then
                    For I = 0 To Pre_Array.num
                        If Left(Word, Pos - 1) = Pre.Integral(I) Then StOK = True
                    Next
                End If
        End Select

        Return StOK
    End Function

    ''' <summary>
    ''' Ends are exclusive positions. Example: "ent" at 3 and "en" at 3 share a start, and 3 &gt; 2
    ''' gives 1. The result is 0 when neither the starts nor the ends coincide.
    ''' </summary>
    Private Function FindLongest(ByVal Occ1 As Integer, ByVal Pos1S As Integer, _
            ByVal Occ2 As Integer, ByVal Pos2S As Integer) As Integer
        Dim Pos1E As Integer, Pos2E As Integer, Res As Integer = 0
        Pos1E = Pos1S + Len(Regle.Integral(Occ1))
        Pos2E = Pos2S + Len(Regle.Integral(Occ2))
        If Pos1S = Pos2S Or Pos1E = Pos2E Then
            If Len(Regle.Integral(Occ1)) > Len(Regle.Integral(Occ2)) Then Res = 1 Else Res = 2
        End If
        Return Res
    End Function

    ''' <summary>
    ''' Each character uses the first Bchar entry whose Chara equals it, and becomes Chr of the
    ''' first Fchar index holding that entry's Value. The character is kept when no entry or index
    ''' matches.
    ''' </summary>
    Private Function ChangeBrlChar(ByVal StrIn As String) As String
        Dim StrOut As String = ""

        For Each c As Char In StrIn
            For i As Integer = 0 To Bchar_Array.num
                If Bchar.Chara(i) = c Then
                    For j As Integer = 0 To 255
                        If Fchar.Chars(j) = Bchar.Value(i) Then c = Chr(j) : Exit For
                    Next j
                    Exit For
                End If
            Next
            StrOut &= c
        Next

        Return StrOut
    End Function

#End Region

#End Region

#End Region

End Class
