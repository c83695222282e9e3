' Declares fixed-size parallel-array tables that pair French words, phrases, prefixes, suffixes,
' endings and letter groups with contracted strings, and LoadOtherDics fills most of them. In each
' table the Integral and Contracted entries at the same index belong together. Regle also stores a
' byte code for each pair, and Abrev stores begin-word and end-word flags. Many contracted strings
' are built from single symbols, including Chr(127), and Bchar maps each of those symbols to
' another character. LoadOtherDics must run before any of these tables is read, because until then
' every slot is Nothing, zero or False. Abrev_Array and Ftab_Array get their sizes here, but
' LoadOtherDics writes no entries to them.
Partial Friend Class clsFrGrade2

    ''' <summary>
    ''' Holds four parallel arrays with eleven slots each, indices 0 to 10, because a VB array bound
    ''' is the upper index and not the count; one index ties an Occurence, Position and Length value
    ''' to a Regle flag.
    ''' </summary>
    Private Class Ftab_Array

        Public Occurence(10), Position(10), Length(10) As Integer
        Public Regle(10) As Boolean
    End Class

    Private Class Abrev_Array
        ''' <summary>
        ''' num is the upper index, as it is in every table below, so Abrev has 931 slots;
        ''' Contracted, Integral, BeginWord and EndWord at one index describe the same entry.
        ''' </summary>
        Public Const num = 930
        Public Contracted(num) As String
        Public Integral(num) As String
        Public BeginWord(num), EndWord(num) As Boolean
    End Class

    Private Class Loc_Array
        ''' <summary>
        ''' Holds 48 multi-word or hyphenated phrases, indices 0 to 47, and LoadOtherDics fills
        ''' every one of them; adding a phrase without raising num makes the new assignment throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Const num = 47
        Public Integral(num) As String
        Public Contracted(num) As String

    End Class

    Private Class Termin_Array
        ''' <summary>
        ''' Holds seven word endings, indices 0 to 6, with their shortened forms.
        ''' </summary>
        Public Const num = 6
        Public Integral(num) As String
        Public Contracted(num) As String

    End Class

    Private Class Regle_Array
        ''' <summary>
        ''' Holds 65 letter groups, indices 0 to 64, each with a contracted symbol and a byte code
        ''' in Regle; the same letter group may appear more than once with different codes.
        ''' </summary>
        Public Const num = 64
        Public Contracted(num) As String
        Public Integral(num) As String
        Public Regle(num) As Byte
    End Class

    Private Class Ient_Array
        ''' <summary>
        ''' Holds only full words, 38 of them, with no Contracted column, so a caller can only test
        ''' whether a word belongs to this list.
        ''' </summary>
        Public Const num = 37
        Public Integral(num) As String

    End Class

    Private Class Pre_Array
        ''' <summary>
        ''' Holds 37 prefixes, indices 0 to 36; some map to themselves unchanged.
        ''' </summary>
        Public Const num = 36
        Public Integral(num) As String
        Public Contracted(num) As String
    End Class

    Private Class Suf_Array
        ''' <summary>
        ''' Holds five word-final endings, indices 0 to 4.
        ''' </summary>
        Public Const num = 4
        Public Integral(num) As String
        Public Contracted(num) As String

    End Class

    Private Class Lettre_Array
        ''' <summary>
        ''' Holds eight accented letters, indices 0 to 7, each mapped to a one-digit string.
        ''' </summary>
        Public Const num = 7
        Public Integral(num) As String
        Public Contracted(num) As String

    End Class

    Private Class Bchar_Array
        ''' <summary>
        ''' Maps each of 24 contraction symbols, indices 0 to 23, to a Char value at the same index;
        ''' the values do not have to be distinct.
        ''' </summary>
        Public Const num = 23
        Public Chara(num) As Char
        Public Value(num) As Char
    End Class

    ''' <summary>
    ''' Fills every slot of Loc, Termin, Regle, Ient, Pre, Suf, Lettre and Bchar, from index 0
    ''' through each table's num. The eight fields must already refer to instances when this runs,
    ''' or the first assignment throws NullReferenceException. Running it a second time only
    ''' overwrites the same values.
    ''' </summary>
    Private Sub LoadOtherDics()

        'loc{ austre=au contraire; k\Fc
        Loc.Integral(0) = "au contraire"
        ' Chr(127) is a separator character inside a contracted phrase; the same character is
        ' Bchar.Chara(9), so it gets mapped like the other symbols.
        Loc.Contracted(0) = "k" & Chr(127) & "c"
        Loc.Integral(1) = "autre chose"
        Loc.Contracted(1) = "k" & Chr(127) & "à"
        'loc{ austre=autre part; k\Fp
        Loc.Integral(2) = "autre part"
        Loc.Contracted(2) = "k" & Chr(127) & "p"
        'loc{ d=de suite; d\Fs
        Loc.Integral(3) = "de suite"
        Loc.Contracted(3) = "d" & Chr(127) & "s"
        'loc{ en=en mesure; ?\Fm
        Loc.Integral(4) = "en mesure"
        Loc.Contracted(4) = "?" & Chr(127) & "m"
        'loc{ en=en réalité; ?\Fr
        Loc.Integral(5) = "en réalité"
        Loc.Contracted(5) = "?" & Chr(127) & "r"
        'loc{ e=et caetera; e\Fc
        Loc.Integral(6) = "et caetera"
        Loc.Contracted(6) = "e" & Chr(127) & "c"
        'loc{ j=jusqu'à présent; jq'à\F!
        Loc.Integral(7) = "jusqu'à présent"
        ' The longer phrase "jusqu'à présent" sits before "jusqu'à", so a scan that stops at its
        ' first match in index order picks the longer phrase.
        Loc.Contracted(7) = "jq'à" & Chr(127) & "!"
        'loc{ j=jusqu'à; jq'à
        Loc.Integral(8) = "jusqu'à"
        Loc.Contracted(8) = "jq'à"
        'loc{ l=la plupart; l\F6
        Loc.Integral(9) = "la plupart"
        Loc.Contracted(9) = "l" & Chr(127) & "6"
        'loc{ n=non seulement; n\Fs
        Loc.Integral(10) = "non seulement"
        Loc.Contracted(10) = "n" & Chr(127) & "s"
        Loc.Integral(11) = "parce que"
        Loc.Contracted(11) = "p" & Chr(127) & "q"
        'loc{ p=par conséquent; p\Fc
        Loc.Integral(12) = "par conséquent"
        Loc.Contracted(12) = "p" & Chr(127) & "c"
        'loc{ p=par exemple; p\Fe
        Loc.Integral(13) = "par exemple"
        Loc.Contracted(13) = "p" & Chr(127) & "e"
        'loc{ p=par suite; p\Fs
        Loc.Integral(14) = "par suite"
        Loc.Contracted(14) = "p" & Chr(127) & "s"
        'loc{ p=peu à peu; p\Fà\Fp
        Loc.Integral(15) = "peu à peu"
        Loc.Contracted(15) = "p" & Chr(127) & "à" & Chr(127) & "p"
        'loc{ p=plus tard; 6\Ft
        Loc.Integral(16) = "plus tard"
        Loc.Contracted(16) = "6" & Chr(127) & "t"
        'loc{ p=plus tôt; 6\F4
        Loc.Integral(17) = "plus tôt"
        Loc.Contracted(17) = "6" & Chr(127) & "4"
        'loc{ p=pour ainsi dire; p\Fa\Fd
        Loc.Integral(18) = "pour ainsi dire"
        Loc.Contracted(18) = "p" & Chr(127) & "a" & Chr(127) & "d"
        'loc{ q=quelque part; q\Fp
        Loc.Integral(19) = "quelque part"
        Loc.Contracted(19) = "q" & Chr(127) & "p"
        'loc{ q=quelque temps; q\Ft
        Loc.Integral(20) = "quelque temps"
        Loc.Contracted(20) = "q" & Chr(127) & "t"
        Loc.Integral(21) = "quelque chose"
        Loc.Contracted(21) = "q" & Chr(127) & "à"
        'loc{ s=sans cesse; s\Fc
        Loc.Integral(22) = "sans cesse"
        Loc.Contracted(22) = "s" & Chr(127) & "c"
        'loc{ s=sans doute; s\Fd
        Loc.Integral(23) = "sans doute"
        Loc.Contracted(23) = "s" & Chr(127) & "d"
        'loc{ t=tandis que; t\Fq
        Loc.Integral(24) = "tandis que"
        Loc.Contracted(24) = "t" & Chr(127) & "q"
        'loc{ t=tour à tour; t\Fà\Ft
        Loc.Integral(25) = "tour à tour"
        Loc.Contracted(25) = "t" & Chr(127) & "à" & Chr(127) & "t"
        'loc{ 1=tout à coup; 1\Fà\Fc
        Loc.Integral(26) = "tout à coup"
        Loc.Contracted(26) = "1" & Chr(127) & "à" & Chr(127) & "c"
        'loc{ 1=tout à fait; 1\Fà\Ff
        Loc.Integral(27) = "tout à fait"
        Loc.Contracted(27) = "1" & Chr(127) & "à" & Chr(127) & "f"
        'loc{ `=très bien; `\Fb
        Loc.Integral(28) = "très bien"
        Loc.Contracted(28) = "`" & Chr(127) & "b"
        Loc.Integral(29) = "c'est-à-dire"
        ' The hyphenated forms keep their hyphens and apostrophes and use no Chr(127) separator.
        Loc.Contracted(29) = "c'e-à-d"
        Loc.Integral(30) = "au-dessous"
        Loc.Contracted(30) = "k-8"
        Loc.Integral(31) = "au-dessus"
        Loc.Contracted(31) = "k-d"
        Loc.Integral(32) = "peut-être"
        Loc.Contracted(32) = "p-2"
        Loc.Integral(33) = "par-dessous"
        Loc.Contracted(33) = "p-8"
        Loc.Integral(34) = "par-dessus"
        Loc.Contracted(34) = "p-d"
        Loc.Integral(35) = "vis-à-vis"
        Loc.Contracted(35) = "v-à-v"
        Loc.Integral(36) = "celui-ci"
        Loc.Contracted(36) = "--ci"
        Loc.Integral(37) = "celui-là"
        Loc.Contracted(37) = "--là"
        Loc.Integral(38) = "d'abord"
        Loc.Contracted(38) = "d'a"
        Loc.Integral(39) = "aujourd'hui"
        Loc.Contracted(39) = "k'h"
        'loc{ à=à cause; à\Fc
        Loc.Integral(40) = "à cause"
        Loc.Contracted(40) = "à" & Chr(127) & "c"
        'loc{ à=à mesure; à\Fm
        Loc.Integral(41) = "à mesure"
        Loc.Contracted(41) = "à" & Chr(127) & "m"
        'loc{ à=à peine; à\Fp
        Loc.Integral(42) = "à peine"
        Loc.Contracted(42) = "à" & Chr(127) & "p"
        'loc{ à=à peu près; à\Fp\F!
        Loc.Integral(43) = "à peu près"
        Loc.Contracted(43) = "à" & Chr(127) & "p" & Chr(127) & "!"
        Loc.Integral(44) = "à présenter"
        ' This entry is spelled out with Regle symbols instead of the phrase form: "pr" becomes
        ' "!", "en" becomes "?" and "er" becomes a double quote, so "présenter" becomes "!és?t"
        ' plus a quote. Placing it before "à présent" stops a first-match scan from contracting
        ' only its first part.
        Loc.Contracted(44) = "à !és?t"""
        Loc.Integral(45) = "à présent"
        Loc.Contracted(45) = "à" & Chr(127) & "!"
        Loc.Integral(46) = "à traverser"
        ' This entry is built the same way: "tr" becomes a backquote and each "er" becomes a
        ' double quote, so "traverser" becomes a backquote, "av", a quote, "s" and a quote. It
        ' precedes "à travers" for the same reason.
        Loc.Contracted(46) = "à `av""s"""
        Loc.Integral(47) = "à travers"
        Loc.Contracted(47) = "à" & Chr(127) & "`"
        'Terminaisons
        Termin.Integral(0) = "bilité"
        Termin.Contracted(0) = "blt"
        Termin.Integral(1) = "logie"
        Termin.Contracted(1) = "lg"
        Termin.Integral(2) = "quement"
        Termin.Contracted(2) = "qm"
        Termin.Integral(3) = "tement"
        Termin.Contracted(3) = "tm"
        Termin.Integral(4) = "vement"
        Termin.Contracted(4) = "vm"
        Termin.Integral(5) = "ellement"
        ' Concatenating "" around Chr(127) adds nothing, so the result is Chr(127) followed by
        ' "m". It reuses the Chr(127) symbol that Regle(18) gives to "elle".
        Termin.Contracted(5) = "" & Chr(127) & "m"
        Termin.Integral(6) = "ablement"
        ' Reuses the ">" symbol that Regle(0) gives to "able", so "ablement" becomes ">m".
        Termin.Contracted(6) = ">m"
        'REGLES
        Regle.Integral(0) = "able"
        Regle.Contracted(0) = ">"
        ' Regle holds codes 0 through 9 in this table; the loader only stores them and does not
        ' interpret them.
        Regle.Regle(0) = 1
        Regle.Integral(1) = "ai"
        Regle.Contracted(1) = "/"
        Regle.Regle(1) = 0
        Regle.Integral(2) = "ait"
        Regle.Contracted(2) = "3"
        Regle.Regle(2) = 1
        Regle.Integral(3) = "an"
        Regle.Contracted(3) = ","
        Regle.Regle(3) = 5
        Regle.Integral(4) = "ant"
        Regle.Contracted(4) = "4"
        Regle.Regle(4) = 1
        Regle.Integral(5) = "ar"
        Regle.Contracted(5) = "^"
        Regle.Regle(5) = 1
        Regle.Integral(6) = "ar"
        Regle.Contracted(6) = "^"
        ' This repeats entry 5 with code 5 instead of 1, so the same contraction is stored under
        ' two codes; ar, en, eur, om, on, or and our follow this pattern.
        Regle.Regle(6) = 5
        Regle.Integral(7) = "ation"
        Regle.Contracted(7) = "1"
        Regle.Regle(7) = 1
        Regle.Integral(8) = "au"
        Regle.Contracted(8) = "k"
        Regle.Regle(8) = 0
        Regle.Integral(9) = "bl"
        Regle.Contracted(9) = ">"
        Regle.Regle(9) = 4
        Regle.Integral(10) = "br"
        Regle.Contracted(10) = ";"
        Regle.Regle(10) = 4
        Regle.Integral(11) = "ch"
        Regle.Contracted(11) = "à"
        Regle.Regle(11) = 0
        Regle.Integral(12) = "cl"
        ' "3" also stands for "ait" at index 2, so a contracted symbol alone does not identify its
        ' source group. Other shared symbols include "4", "1", ">", ":", "!" and "`".
        Regle.Contracted(12) = "3"
        Regle.Regle(12) = 4
        Regle.Integral(13) = "com"
        Regle.Contracted(13) = "-"
        Regle.Regle(13) = 7
        Regle.Integral(14) = "con"
        Regle.Contracted(14) = ":"
        Regle.Regle(14) = 5
        Regle.Integral(15) = "cr"
        Regle.Contracted(15) = ":"
        Regle.Regle(15) = 4
        Regle.Integral(16) = "dis"
        Regle.Contracted(16) = "."
        Regle.Regle(16) = 3
        Regle.Integral(17) = "dr"
        Regle.Contracted(17) = "4"
        Regle.Regle(17) = 4
        Regle.Integral(18) = "elle"
        Regle.Contracted(18) = "" & Chr(127) & ""
        Regle.Regle(18) = 1
        Regle.Integral(19) = "em"
        Regle.Contracted(19) = "%"
        Regle.Regle(19) = 5
        Regle.Integral(20) = "en"
        Regle.Contracted(20) = "?"
        Regle.Regle(20) = 1
        Regle.Integral(21) = "en"
        Regle.Contracted(21) = "?"
        Regle.Regle(21) = 5
        Regle.Integral(22) = "ent"
        Regle.Contracted(22) = "2"
        Regle.Regle(22) = 1
        Regle.Integral(23) = "er"
        ' The VB literal """" is one double-quote character, Chr(34), which is also
        ' Bchar.Chara(12).
        Regle.Contracted(23) = """"
        Regle.Regle(23) = 6
        Regle.Integral(24) = "es"
        Regle.Contracted(24) = "5"
        Regle.Regle(24) = 1
        Regle.Integral(25) = "es"
        Regle.Contracted(25) = "5"
        Regle.Regle(25) = 7
        Regle.Integral(26) = "es"
        Regle.Contracted(26) = "5"
        ' "es" has three entries, with codes 1, 7 and 9, all mapped to "5".
        Regle.Regle(26) = 9
        Regle.Integral(27) = "eu"
        Regle.Contracted(27) = "~"
        Regle.Regle(27) = 0
        Regle.Integral(28) = "eur"
        Regle.Contracted(28) = "$"
        Regle.Regle(28) = 1
        Regle.Integral(29) = "eur"
        Regle.Contracted(29) = "$"
        Regle.Regle(29) = 5
        Regle.Integral(30) = "ex"
        Regle.Contracted(30) = "x"
        Regle.Regle(30) = 5
        Regle.Integral(31) = "ez"
        Regle.Contracted(31) = "z"
        Regle.Regle(31) = 1
        Regle.Integral(32) = "fl"
        Regle.Contracted(32) = "2"
        Regle.Regle(32) = 4
        Regle.Integral(33) = "fr"
        Regle.Contracted(33) = "1"
        Regle.Regle(33) = 4
        Regle.Integral(34) = "gl"
        Regle.Contracted(34) = "%"
        Regle.Regle(34) = 4
        Regle.Integral(35) = "gn"
        Regle.Contracted(35) = "="
        Regle.Regle(35) = 8
        Regle.Integral(36) = "gr"
        Regle.Contracted(36) = "7"
        Regle.Regle(36) = 4
        Regle.Integral(37) = "ien"
        Regle.Contracted(37) = "."
        Regle.Regle(37) = 0
        Regle.Integral(38) = "ieu"
        Regle.Contracted(38) = "#"
        Regle.Regle(38) = 0
        Regle.Integral(39) = "im"
        Regle.Contracted(39) = "9"
        Regle.Regle(39) = 5
        Regle.Integral(40) = "in"
        Regle.Contracted(40) = "*"
        Regle.Regle(40) = 6
        Regle.Integral(41) = "ion"
        Regle.Contracted(41) = "0"
        Regle.Regle(41) = 2
        Regle.Integral(42) = "ition"
        Regle.Contracted(42) = "9"
        Regle.Regle(42) = 1
        Regle.Integral(43) = "ll"
        Regle.Contracted(43) = "" & Chr(127) & ""
        Regle.Regle(43) = 4
        Regle.Integral(44) = "oi"
        Regle.Contracted(44) = "ù"
        Regle.Regle(44) = 0
        Regle.Integral(45) = "om"
        Regle.Contracted(45) = "w"
        Regle.Regle(45) = 1
        Regle.Integral(46) = "om"
        Regle.Contracted(46) = "w"
        Regle.Regle(46) = 5
        Regle.Integral(47) = "on"
        Regle.Contracted(47) = "+"
        Regle.Regle(47) = 1
        Regle.Integral(48) = "on"
        Regle.Contracted(48) = "+"
        Regle.Regle(48) = 5
        Regle.Integral(49) = "or"
        Regle.Contracted(49) = "<"
        Regle.Regle(49) = 1
        Regle.Integral(50) = "or"
        Regle.Contracted(50) = "<"
        Regle.Regle(50) = 5
        Regle.Integral(51) = "ou"
        Regle.Contracted(51) = "8"
        Regle.Regle(51) = 0
        Regle.Integral(52) = "our"
        Regle.Contracted(52) = "ç"
        Regle.Regle(52) = 1
        Regle.Integral(53) = "our"
        Regle.Contracted(53) = "ç"
        Regle.Regle(53) = 5
        Regle.Integral(54) = "pl"
        Regle.Contracted(54) = "6"
        Regle.Regle(54) = 4
        Regle.Integral(55) = "pro"
        Regle.Contracted(55) = "!"
        ' "pro" comes before "pr", and "trans" comes before "tr", so the longer group sits earlier
        ' in each pair. "qu" and "que" at 57 and 58 are in the opposite order.
        Regle.Regle(55) = 5
        Regle.Integral(56) = "pr"
        Regle.Contracted(56) = "!"
        Regle.Regle(56) = 4
        Regle.Integral(57) = "qu"
        Regle.Contracted(57) = "q"
        Regle.Regle(57) = 0
        Regle.Integral(58) = "que"
        Regle.Contracted(58) = "q"
        Regle.Regle(58) = 1
        Regle.Integral(59) = "re"
        Regle.Contracted(59) = "'"
        Regle.Regle(59) = 7
        Regle.Integral(60) = "ss"
        Regle.Contracted(60) = "è"
        Regle.Regle(60) = 4
        Regle.Integral(61) = "trans"
        Regle.Contracted(61) = "`"
        Regle.Regle(61) = 5
        Regle.Integral(62) = "tr"
        Regle.Contracted(62) = "`"
        Regle.Regle(62) = 4
        Regle.Integral(63) = "tt"
        Regle.Contracted(63) = "w"
        Regle.Regle(63) = 4
        Regle.Integral(64) = "ui"
        Regle.Contracted(64) = ";"
        Regle.Regle(64) = 0
        'Mots où "ient" doit être réduit.
        Ient.Integral(0) = "abstient"
        Ient.Integral(1) = "advient"
        Ient.Integral(2) = "appartient"
        Ient.Integral(3) = "circonvient"
        Ient.Integral(4) = "client"
        Ient.Integral(5) = "coefficient"
        Ient.Integral(6) = "contient"
        Ient.Integral(7) = "contrevient"
        Ient.Integral(8) = "convient"
        Ient.Integral(9) = "devient"
        Ient.Integral(10) = "déficient"
        Ient.Integral(11) = "détient"
        Ient.Integral(12) = "entretient"
        Ient.Integral(13) = "escient"
        Ient.Integral(14) = "impatient"
        Ient.Integral(15) = "inconvénient"
        Ient.Integral(16) = "ingrédient"
        Ient.Integral(17) = "intervient"
        Ient.Integral(18) = "maintient"
        Ient.Integral(19) = "obtient"
        Ient.Integral(20) = "omniscient"
        Ient.Integral(21) = "orient"
        Ient.Integral(22) = "parvient"
        Ient.Integral(23) = "patient"
        Ient.Integral(24) = "provient"
        Ient.Integral(25) = "prévient"
        Ient.Integral(26) = "quotient"
        Ient.Integral(27) = "redevient"
        Ient.Integral(28) = "retient"
        Ient.Integral(29) = "revient"
        Ient.Integral(30) = "récipient"
        Ient.Integral(31) = "soutient"
        Ient.Integral(32) = "souvient"
        Ient.Integral(33) = "subvient"
        Ient.Integral(34) = "survient"
        Ient.Integral(35) = "tient"
        Ient.Integral(36) = "vient"
        Ient.Integral(37) = "émollient"
        'Préfixes
        Pre.Integral(0) = "ob"
        ' "ob" and several later prefixes map to themselves, so Contracted equals Integral for
        ' them.
        Pre.Contracted(0) = "ob"
        Pre.Integral(1) = "par"
        ' The contracted prefixes reuse Regle symbols: "par" keeps the "p" and turns "ar" into
        ' "^", and "auto" turns "au" into "k" to give "kto".
        Pre.Contracted(1) = "p^"
        Pre.Integral(2) = "pré"
        Pre.Contracted(2) = "!é"
        Pre.Integral(3) = "con"
        Pre.Contracted(3) = ":"
        Pre.Integral(4) = "com"
        Pre.Contracted(4) = "-"
        Pre.Integral(5) = "len"
        Pre.Contracted(5) = "l?"
        Pre.Integral(6) = "sur"
        Pre.Contracted(6) = "sur"
        Pre.Integral(7) = "in"
        Pre.Contracted(7) = "*"
        Pre.Integral(8) = "re"
        Pre.Contracted(8) = "'"
        Pre.Integral(9) = "ré"
        Pre.Contracted(9) = "ré"
        Pre.Integral(10) = "sé"
        Pre.Contracted(10) = "sé"
        Pre.Integral(11) = "trans"
        Pre.Contracted(11) = "`"
        Pre.Integral(12) = "im"
        Pre.Contracted(12) = "9"
        Pre.Integral(13) = "il"
        Pre.Contracted(13) = "il"
        Pre.Integral(14) = "ef"
        Pre.Contracted(14) = "ef"
        Pre.Integral(15) = "dé"
        Pre.Contracted(15) = "dé"
        Pre.Integral(16) = "sauve"
        Pre.Contracted(16) = "skve"
        Pre.Integral(17) = "dis"
        Pre.Contracted(17) = "."
        Pre.Integral(18) = "dés"
        Pre.Contracted(18) = "dés"
        Pre.Integral(19) = "proto"
        Pre.Contracted(19) = "!oto"
        Pre.Integral(20) = "en"
        Pre.Contracted(20) = "?"
        Pre.Integral(21) = "sub"
        Pre.Contracted(21) = "sub"
        Pre.Integral(22) = "auto"
        Pre.Contracted(22) = "kto"
        Pre.Integral(23) = "télé"
        Pre.Contracted(23) = "télé"
        Pre.Integral(24) = "extra"
        Pre.Contracted(24) = "x`a"
        Pre.Integral(25) = "inter"
        ' "inter" becomes "*t" plus a double quote, because "in" becomes "*" and "er" becomes a
        ' double quote, leaving the "t" unchanged.
        Pre.Contracted(25) = "*t"""
        Pre.Integral(26) = "ir"
        Pre.Contracted(26) = "ir"
        Pre.Integral(27) = "vrai"
        Pre.Contracted(27) = "vr/"
        Pre.Integral(28) = "ra"
        Pre.Contracted(28) = "ra"
        Pre.Integral(29) = "contre"
        ' "contre" turns "con" into ":" and "tr" into a backquote. It sits after "con" at index 3,
        ' so a first-match scan in index order would reach "con" first.
        Pre.Contracted(29) = ":`e"

        Pre.Integral(30) = "é"
        Pre.Contracted(30) = "é"
        Pre.Integral(31) = "man"
        Pre.Contracted(31) = "man"
        Pre.Integral(32) = "main"
        Pre.Contracted(32) = "ma*"
        Pre.Integral(33) = "sou"
        Pre.Contracted(33) = "s8"
        Pre.Integral(34) = "ran"
        Pre.Contracted(34) = "r,"
        Pre.Integral(35) = "ren"
        Pre.Contracted(35) = "r?"
        Pre.Integral(36) = "prin"
        Pre.Contracted(36) = "!*"
        'Suffixes
        Suf.Integral(0) = "e"
        Suf.Contracted(0) = "e"
        Suf.Integral(1) = "es"
        ' Only "es" changes here, to "5", the same symbol Regle gives it; the other four suffixes
        ' map to themselves.
        Suf.Contracted(1) = "5"
        Suf.Integral(2) = "s"
        Suf.Contracted(2) = "s"
        Suf.Integral(3) = "x"
        Suf.Contracted(3) = "x"
        Suf.Integral(4) = "t"
        Suf.Contracted(4) = "t"
        'Lettre. accentuées
        Lettre.Integral(0) = "â"
        ' The digits 1 to 8 follow the order of the accented letters. The same digits also appear
        ' as Regle symbols, for example "1" for "ation" and "fr".
        Lettre.Contracted(0) = "1"
        Lettre.Integral(1) = "ê"
        Lettre.Contracted(1) = "2"
        Lettre.Integral(2) = "î"
        Lettre.Contracted(2) = "3"
        Lettre.Integral(3) = "ô"
        Lettre.Contracted(3) = "4"
        Lettre.Integral(4) = "û"
        Lettre.Contracted(4) = "5"
        Lettre.Integral(5) = "ë"
        Lettre.Contracted(5) = "6"
        Lettre.Integral(6) = "ï"
        Lettre.Contracted(6) = "7"
        Lettre.Integral(7) = "ü"
        Lettre.Contracted(7) = "8"
        'Càractères/Valeurs
        Bchar.Chara(0) = "~"c
        ' ChrW takes a Unicode code point directly, while Chr uses the system ANSI code page for
        ' values above 127; entries 0 and 16 use ChrW for that reason.
        Bchar.Value(0) = ChrW(144)
        Bchar.Chara(1) = ":"c
        Bchar.Value(1) = Chr(18)
        Bchar.Chara(2) = "`"c
        Bchar.Value(2) = Chr(52)
        Bchar.Chara(3) = "?"c
        Bchar.Value(3) = Chr(34)
        Bchar.Chara(4) = "!"c
        Bchar.Value(4) = Chr(22)
        Bchar.Chara(5) = "$"c
        Bchar.Value(5) = Chr(40)
        Bchar.Chara(6) = "+"c
        Bchar.Value(6) = Chr(44)
        Bchar.Chara(7) = "*"c
        Bchar.Value(7) = Chr(20)
        Bchar.Chara(8) = "="c
        Bchar.Value(8) = Chr(54)
        ' Maps the Chr(127) separator used in Loc, Termin and Regle, so the separator converts
        ' like any other contraction symbol.
        Bchar.Chara(9) = Chr(127)
        Bchar.Value(9) = Chr(56)
        Bchar.Chara(10) = "("c
        ' Chr(54) is also the value for "=" and ")", so this mapping cannot be reversed uniquely
        ' from Value back to Chara.
        Bchar.Value(10) = Chr(54)
        Bchar.Chara(11) = ")"c
        Bchar.Value(11) = Chr(54)
        ' Chr(34) is the double-quote symbol that Regle gives to "er".
        Bchar.Chara(12) = Chr(34)
        Bchar.Value(12) = Chr(38)
        Bchar.Chara(13) = ">"c
        Bchar.Value(13) = Chr(24)
        Bchar.Chara(14) = "/"c
        Bchar.Value(14) = Chr(12)
        Bchar.Chara(15) = ","c
        Bchar.Value(15) = Chr(2)
        Bchar.Chara(16) = "^"c
        Bchar.Value(16) = ChrW(136)
        Bchar.Chara(17) = ";"c
        Bchar.Value(17) = Chr(6)
        Bchar.Chara(18) = "-"c
        Bchar.Value(18) = Chr(36)
        Bchar.Chara(19) = "."c
        Bchar.Value(19) = Chr(50)
        Bchar.Chara(20) = "%"c
        Bchar.Value(20) = Chr(28)
        Bchar.Chara(21) = "#"c
        Bchar.Value(21) = Chr(32)
        Bchar.Chara(22) = "<"c
        Bchar.Value(22) = Chr(48)
        Bchar.Chara(23) = "'"c
        Bchar.Value(23) = Chr(4)

    End Sub
End Class
