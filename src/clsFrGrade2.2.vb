Imports Pronto

Partial Class clsFrGrade2

    ''' <summary>
    ''' Fills entries 0 through 500 of Abrev, 501 in all. The entries are kept in four parallel
    ''' arrays: Integral(i), Contracted(i), BeginWord(i) and EndWord(i) together describe one entry,
    ''' so every add, move or delete must touch all four arrays at the same index. Each array needs
    ''' an upper bound of at least 500 before this runs. A shorter array throws
    ''' IndexOutOfRangeException at the first index past its end, which leaves the lower entries
    ''' written and the rest not. Every index from 0 to 500 is assigned once, with no gaps. Writing
    ''' an index a second time would silently replace the earlier entry, and inserting a word
    ''' mid-table means renumbering every later index.
    ''' </summary>
    Private Sub LoadAbrevDic1()

        ' Integral holds the full word and Contracted holds its braille form. BeginWord and
        ' EndWord say whether the contraction may also be used at the start or at the end of a
        ' longer word. With both False, as here, it applies only to the word standing alone. Every
        ' Integral in this method is lowercase. Example: "absolument", 10 letters, becomes "abm",
        ' 3 characters.
        Abrev.Integral(0) = "absolument"
        Abrev.Contracted(0) = "abm"
        ' Every row assigns all four fields, even flags that are False. Elements of a new Boolean
        ' array in Visual Basic already start as False, so on a freshly allocated table these
        ' lines change nothing. They matter when the same arrays are filled again: a True left at
        ' this index by earlier data is overwritten instead of surviving. Removing a "= False"
        ' line is harmless only if the arrays are always new when this method runs.
        Abrev.BeginWord(0) = False
        Abrev.EndWord(0) = False

        ' "absolu" contracts to "ab", and the adverb at index 0 appends "m" to get "abm". This
        ' adverb-plus-m pattern runs through the table, for example "brave" is ";v" and
        ' "bravement" is ";vm" (76, 77). Flags are set per row, not shared by a family: EndWord is
        ' True for "absolu" but False for "absolument".
        Abrev.Integral(1) = "absolu"
        Abrev.Contracted(1) = "ab"
        Abrev.BeginWord(1) = False
        Abrev.EndWord(1) = True

        ' "abritions" and the other whole "-itions" verb forms, such as 27, 52, 657 and 687, keep
        ' most of their letters and end in "0s". They are full-word rows, not built from a shorter
        ' stem. Most have both flags False, but "créditions" (184), "excitions" (281),
        ' "habilitions" (375) and "héritions" (417) have BeginWord True.
        Abrev.Integral(2) = "abritions"
        ' "abritions", 9 letters, becomes "a;it0s", 6 characters. Reading the two strings side by
        ' side, the "br" of the word is written ";", the same sign that opens every contraction
        ' from "braille" to "brusquement" (73 to 80), and "ion" is written "0". The other -itions
        ' rows apply the same kind of letter-group replacements to different letters, so each of
        ' them saves only a few characters, far fewer than the whole-word contractions around
        ' them.
        Abrev.Contracted(2) = "a;it0s"
        Abrev.BeginWord(2) = False
        Abrev.EndWord(2) = False

        Abrev.Integral(3) = "accréditions"
        ' In "ac:édit0s" the "cr" of "accréditions" appears as ":", as it does in "créditions"
        ' (184) and "crépitions" (185). The same ":" opens the contractions of many con- words
        ' from "conclusion" (153) to "conversation" (178), and it sits inside "c:c" for
        ' "circonstance" (126). One character in Contracted can therefore cover different letter
        ' groups depending on the row, so the source letters can only be known from that row's
        ' Integral.
        Abrev.Contracted(3) = "ac:édit0s"
        Abrev.BeginWord(3) = False
        Abrev.EndWord(3) = False

        ' Both flags True: this contraction may be used alone, at the start of a longer word, or
        ' at its end.
        Abrev.Integral(4) = "action"
        ' "action", 6 letters, becomes 2 characters. Words ending in "ion" are not all written
        ' with a final "0": "attention" is "at" (23), "conclusion" is ":c" (153), "condition" is
        ' ":d" (154) and "expression" is "x!" (288). Each row's contraction has to be read from
        ' the table, not derived from the word's ending.
        Abrev.Contracted(4) = "a0"
        Abrev.BeginWord(4) = True
        Abrev.EndWord(4) = True

        ' "actionnaire" is "a0r", the "a0" of "action" (32) plus "r". The same final r closes
        ' "commentaire" (140), "destinataire" (207) and "fonctionnaire" (321). Many unrelated
        ' contractions also end in r, such as "avoir" "ar" and "coeur" "cr", so a trailing r does
        ' not by itself identify the -aire words.
        Abrev.Integral(5) = "actionnaire"
        Abrev.Contracted(5) = "a0r"
        Abrev.BeginWord(5) = True
        Abrev.EndWord(5) = True

        Abrev.Integral(6) = "affaire"
        ' "affaire", 7 letters, becomes 3 characters. Unlike "actionnaire" just above, which has
        ' both flags True, this row has only EndWord True. Neighbouring rows that look alike can
        ' still differ in their flags, so copying a row as a template means checking both flags.
        Abrev.Contracted(6) = "aff"
        Abrev.BeginWord(6) = False
        Abrev.EndWord(6) = True

        Abrev.Integral(7) = "afin"
        ' "afin", "ainsi" (11), "alors" (12), "assez" (21) and "aussi" (32) all become two
        ' characters with both flags False. "donc" (226), "dont" (227) and "lorsque" (487) follow
        ' the same pattern.
        Abrev.Contracted(7) = "af"
        Abrev.BeginWord(7) = False
        Abrev.EndWord(7) = False

        Abrev.Integral(8) = "agitions"
        ' "agit0s" keeps the letters "agit" as written and changes only "ion" to "0", so 8 letters
        ' become 6 characters. No other letter group in this word is replaced, unlike "abritions"
        ' (2), where "br" also becomes ";".
        Abrev.Contracted(8) = "agit0s"
        Abrev.BeginWord(8) = False
        Abrev.EndWord(8) = False

        ' The contraction of "ai" is the single character "/". "ailleurs" (10) builds on it as
        ' "/u", while "ainsi" (11) is contracted to "ai", the same text as this row's Integral.
        ' Integral and Contracted values therefore overlap: one string can be a full word in one
        ' row and a contraction in another.
        Abrev.Integral(9) = "ai"
        Abrev.Contracted(9) = "/"
        Abrev.BeginWord(9) = False
        Abrev.EndWord(9) = True

        Abrev.Integral(10) = "ailleurs"
        ' "ailleurs", 8 letters, becomes 2 characters. The "/" that stands alone for "ai" (9) also
        ' ends "désormais" "d/" (241), so "/" can appear at the end of a contraction as well as at
        ' its start.
        Abrev.Contracted(10) = "/u"
        Abrev.BeginWord(10) = False
        Abrev.EndWord(10) = False

        Abrev.Integral(11) = "ainsi"
        Abrev.Contracted(11) = "ai"
        Abrev.BeginWord(11) = False
        Abrev.EndWord(11) = False

        Abrev.Integral(12) = "alors"
        Abrev.Contracted(12) = "al"
        Abrev.BeginWord(12) = False
        Abrev.EndWord(12) = False

        Abrev.Integral(13) = "amour"
        Abrev.Contracted(13) = "am"
        Abrev.BeginWord(13) = False
        Abrev.EndWord(13) = True

        ' Derived forms are stored as literal strings, not computed from their stem. "amour" is
        ' "am", and "amoureuse", "amoureusement" and "amoureux" append "se", "sm" and "x" to give
        ' "amse", "amsm" and "amx". The same endings recur for danger (187 to 190), chaleur (105
        ' to 108), courage (180 to 183), douleur (228 to 231), gloire (342 to 345) and the
        ' luminous forms (492 to 494). Changing a stem's contraction does not update its family,
        ' so each related row has to be edited separately.
        Abrev.Integral(14) = "amoureuse"
        Abrev.Contracted(14) = "amse"
        Abrev.BeginWord(14) = False
        Abrev.EndWord(14) = True

        Abrev.Integral(15) = "amoureusement"
        Abrev.Contracted(15) = "amsm"
        Abrev.BeginWord(15) = False
        Abrev.EndWord(15) = False

        Abrev.Integral(16) = "amoureux"
        Abrev.Contracted(16) = "amx"
        Abrev.BeginWord(16) = False
        Abrev.EndWord(16) = False

        Abrev.Integral(17) = "apparement"
        ' The rows 17 to 19 build on "ap", the contraction of "apparent": the adverb adds "m" and
        ' "apparence" adds "c". "apparent" and "apparence" have EndWord True, while the adverb has
        ' both flags False.
        Abrev.Contracted(17) = "apm"
        Abrev.BeginWord(17) = False
        Abrev.EndWord(17) = False

        Abrev.Integral(18) = "apparence"
        Abrev.Contracted(18) = "apc"
        Abrev.BeginWord(18) = False
        Abrev.EndWord(18) = True

        Abrev.Integral(19) = "apparent"
        Abrev.Contracted(19) = "ap"
        Abrev.BeginWord(19) = False
        Abrev.EndWord(19) = True

        ' An ordinal comparison against accented Integral values such as "après" matches only
        ' input in the same Unicode normalization form as the literal. An e followed by a
        ' combining accent is a different string from a precomposed é.
        Abrev.Integral(20) = "après"
        ' "!" closes "après" and also "auprès" "k!" (30), "esprit" "e!" (266), "expression" "x!"
        ' (288) and "impression" "9!" (431). In derived rows more signs follow it, as in "x!f",
        ' "x!v" and "9!>", so "!" can sit in the middle of a contraction as well as at its end.
        Abrev.Contracted(20) = "a!"
        Abrev.BeginWord(20) = False
        Abrev.EndWord(20) = False

        Abrev.Integral(21) = "assez"
        ' The "z" of "az" also stands alone for "elle" (248) and ends "bizarre" "bz" (63) and
        ' "horizon" "hz" (403). A contraction's letters need not occur in its word at all: "elle"
        ' contains no z.
        Abrev.Contracted(21) = "az"
        Abrev.BeginWord(21) = False
        Abrev.EndWord(21) = False

        Abrev.Integral(22) = "attentif"
        ' "attentif", "attentive" and "attentivement" use the same f, v and vm endings as
        ' "effectif" (243 to 245), "excessif" (277 to 279) and "expressif" (287 to 290). All four
        ' attentif rows have BeginWord True. In the effectif family only "effectif" has it, and
        ' the excessif rows all have it False, so parallel families do not share flags.
        Abrev.Contracted(22) = "atf"
        Abrev.BeginWord(22) = True
        Abrev.EndWord(22) = True

        Abrev.Integral(23) = "attention"
        Abrev.Contracted(23) = "at"
        Abrev.BeginWord(23) = True
        Abrev.EndWord(23) = True

        Abrev.Integral(24) = "attentive"
        Abrev.Contracted(24) = "atv"
        Abrev.BeginWord(24) = True
        Abrev.EndWord(24) = True

        Abrev.Integral(25) = "attentivement"
        ' "attentivement", 13 letters, becomes "atvm", 4 characters. Its flags are BeginWord True
        ' and EndWord False, the same pair as "complètement" (152) and "justement" (460), whose
        ' stem rows also have BeginWord True.
        Abrev.Contracted(25) = "atvm"
        Abrev.BeginWord(25) = True
        Abrev.EndWord(25) = False

        Abrev.Integral(26) = "aucun"
        ' Every contraction from "aucun" to "auxquels" (26 to 39) begins with "k", the contraction
        ' of "au" at 40. The masculine "kc" and the feminine "kn" differ in their second
        ' character, so the feminine does not simply add a letter, and the adverb "knm" (28)
        ' builds on the feminine. "dernier" and "dernière" (199, 200) and "entier" and "entière"
        ' (261, 262) work the same way, with adverbs "drm" and "?rm".
        Abrev.Contracted(26) = "kc"
        Abrev.BeginWord(26) = False
        Abrev.EndWord(26) = False

        Abrev.Integral(27) = "aucune"
        Abrev.Contracted(27) = "kn"
        Abrev.BeginWord(27) = False
        Abrev.EndWord(27) = False

        Abrev.Integral(28) = "aucunement"
        Abrev.Contracted(28) = "knm"
        Abrev.BeginWord(28) = False
        Abrev.EndWord(28) = False

        Abrev.Integral(29) = "auparavant"
        ' "auparavant", 10 letters, becomes "kp", 2 characters, a saving of 8. Other long function
        ' words also shrink to two characters, such as "cependant" "cp" (91) and "longtemps" "lt"
        ' (486).
        Abrev.Contracted(29) = "kp"
        Abrev.BeginWord(29) = False
        Abrev.EndWord(29) = False

        Abrev.Integral(30) = "auprès"
        Abrev.Contracted(30) = "k!"
        Abrev.BeginWord(30) = False
        Abrev.EndWord(30) = False

        Abrev.Integral(31) = "auquel"
        ' The "ql" written for "quel" also appears in "duquel" "duql" (234), "desquels" "dsqls"
        ' (205) and "auxquels" "kxqls" (39). "lequel", in contrast, is "ll" (465) with no q. The
        ' masculine plurals add "s" after "ql", and the feminine plurals add "ls".
        Abrev.Contracted(31) = "kql"
        Abrev.BeginWord(31) = False
        Abrev.EndWord(31) = False

        Abrev.Integral(32) = "aussi"
        Abrev.Contracted(32) = "ks"
        Abrev.BeginWord(32) = False
        Abrev.EndWord(32) = False

        Abrev.Integral(33) = "aussitôt"
        Abrev.Contracted(33) = "kt"
        Abrev.BeginWord(33) = False
        Abrev.EndWord(33) = False

        Abrev.Integral(34) = "autour"
        Abrev.Contracted(34) = "kr"
        Abrev.BeginWord(34) = False
        Abrev.EndWord(34) = False

        Abrev.Integral(35) = "autre"
        ' "`" closes "autre", "contre" "c`" (177), "lettre" "l`" (469) and "extrême" "x`" (298).
        ' Rows built on these put more signs after it, as in "k`m" (37), "c`r" (175) and "x`t"
        ' (297), so "`" is not always the last character.
        Abrev.Contracted(35) = "k`"
        Abrev.BeginWord(35) = False
        Abrev.EndWord(35) = True

        Abrev.Integral(36) = "autrefois"
        ' "autrefois" is "kf" and is not built on "k`" for "autre", while "autrement" (37) is
        ' "k`m". Only some derived words reuse their stem's contraction, so no form here can be
        ' computed reliably from another.
        Abrev.Contracted(36) = "kf"
        Abrev.BeginWord(36) = False
        Abrev.EndWord(36) = False

        Abrev.Integral(37) = "autrement"
        Abrev.Contracted(37) = "k`m"
        Abrev.BeginWord(37) = False
        Abrev.EndWord(37) = False

        Abrev.Integral(38) = "auxquelles"
        ' "auxquelles", 10 letters, becomes 6 characters. Its tail "lls" is also the whole
        ' contraction of "lesquels" (468), so one row's contraction can be a substring of
        ' another's.
        Abrev.Contracted(38) = "kxqlls"
        Abrev.BeginWord(38) = False
        Abrev.EndWord(38) = False

        Abrev.Integral(39) = "auxquels"
        Abrev.Contracted(39) = "kxqls"
        Abrev.BeginWord(39) = False
        Abrev.EndWord(39) = False

        ' The table is not in strict alphabetical order. "au" sits at 40, after "aucun" through
        ' "auxquels" (26 to 39). The same holds for "bien" (62) after "bienveillant", "ce" (101)
        ' after "ceux", "de" (210) after "devant", "grand" (356) after "grandeur" and "le" (470)
        ' after "lettre". Accented words do not follow code-point order either: "caractéristique"
        ' (85) precedes "caractère" (86), and "espérance" (267) precedes "espèce" (268), although
        ' è (U+00E8) sorts before é (U+00E9) ordinally. A binary search over Integral would
        ' therefore miss entries, and re-sorting the rows changes the index of every word moved.
        Abrev.Integral(40) = "au"
        Abrev.Contracted(40) = "k"
        Abrev.BeginWord(40) = False
        Abrev.EndWord(40) = True

        Abrev.Integral(41) = "avance"
        Abrev.Contracted(41) = "avc"
        Abrev.BeginWord(41) = False
        Abrev.EndWord(41) = True

        Abrev.Integral(42) = "avancement"
        Abrev.Contracted(42) = "avcm"
        Abrev.BeginWord(42) = False
        Abrev.EndWord(42) = False

        Abrev.Integral(43) = "avant"
        Abrev.Contracted(43) = "av"
        Abrev.BeginWord(43) = False
        Abrev.EndWord(43) = True

        Abrev.Integral(44) = "avantage"
        ' "g" ends the contractions of several -age words: "avantage" "avg", "chiffrage" "àfg"
        ' (119), "courage" "cg" (180), "hommage" "hg" (393) and "image" "ig" (424). The avantage
        ' family has BeginWord True on all four rows 44 to 47, but EndWord True only on "avantage"
        ' and "avantageuse".
        Abrev.Contracted(44) = "avg"
        Abrev.BeginWord(44) = True
        Abrev.EndWord(44) = True

        Abrev.Integral(45) = "avantageuse"
        Abrev.Contracted(45) = "avgse"
        Abrev.BeginWord(45) = True
        Abrev.EndWord(45) = True

        Abrev.Integral(46) = "avantageusement"
        Abrev.Contracted(46) = "avgsm"
        Abrev.BeginWord(46) = True
        Abrev.EndWord(46) = False

        Abrev.Integral(47) = "avantageux"
        Abrev.Contracted(47) = "avgx"
        Abrev.BeginWord(47) = True
        Abrev.EndWord(47) = False

        Abrev.Integral(48) = "avec"
        ' Here "ac" is a whole contraction. In "ac:édit0s" (3) the same two characters are the
        ' unchanged first letters of "accréditions", so the pair means different things in the two
        ' rows.
        Abrev.Contracted(48) = "ac"
        Abrev.BeginWord(48) = False
        Abrev.EndWord(48) = False

        Abrev.Integral(49) = "avoir"
        Abrev.Contracted(49) = "ar"
        Abrev.BeginWord(49) = False
        Abrev.EndWord(49) = True

        Abrev.Integral(50) = "ayant"
        Abrev.Contracted(50) = "ay"
        Abrev.BeginWord(50) = False
        Abrev.EndWord(50) = False

        Abrev.Integral(51) = "beaucoup"
        ' "beaucoup", 8 letters, becomes "bc". Both flags are False, as for the stand-alone
        ' adverbs "bientôt" (59) and "jamais" (449).
        Abrev.Contracted(51) = "bc"
        Abrev.BeginWord(51) = False
        Abrev.EndWord(51) = False

        Abrev.Integral(52) = "besogne"
        Abrev.Contracted(52) = "b="
        Abrev.BeginWord(52) = False
        Abrev.EndWord(52) = True

        Abrev.Integral(53) = "besogneuse"
        Abrev.Contracted(53) = "b=se"
        Abrev.BeginWord(53) = False
        Abrev.EndWord(53) = True

        Abrev.Integral(54) = "besogneux"
        Abrev.Contracted(54) = "b=x"
        Abrev.BeginWord(54) = False
        Abrev.EndWord(54) = False

        Abrev.Integral(55) = "besoin"
        ' "*" closes "besoin", "certain" "c*" (92), "destin" "d*" (206), "féminin" "fm*" (338),
        ' "humain" "hm*" (408) and "lointain" "ln*" (484). It also opens every row from
        ' "incitions" to "invitions" (433 to 446). The feminine rows replace "*" with "n" rather
        ' than appending to it: "cn", "fmn", "hmn" and "lnn".
        Abrev.Contracted(55) = "b*"
        Abrev.BeginWord(55) = False
        Abrev.EndWord(55) = True

        Abrev.Integral(56) = "bienfaisance"
        Abrev.Contracted(56) = "bfc"
        Abrev.BeginWord(56) = False
        Abrev.EndWord(56) = True

        Abrev.Integral(57) = "bienfait"
        Abrev.Contracted(57) = "bf"
        Abrev.BeginWord(57) = False
        Abrev.EndWord(57) = True

        ' "bienfait" is "bf", and "bienfaiteur" appends "$". The "$" ending also closes
        ' "enquêteur" (257), "expérimentateur" (294), "gouverneur" (349), "grandeur" (355) and
        ' "lourdeur" (490).
        Abrev.Integral(58) = "bienfaiteur"
        Abrev.Contracted(58) = "bf$"
        Abrev.BeginWord(58) = False
        Abrev.EndWord(58) = True

        Abrev.Integral(59) = "bientôt"
        ' The six rows 56 to 61 all begin with "b", the contraction of "bien" at 62, followed by
        ' one more letter and sometimes an ending: "bfc", "bf", "bf$", "bt", "bvc" and "bv".
        ' "bien" itself has BeginWord False, although these rows start with its contraction.
        Abrev.Contracted(59) = "bt"
        Abrev.BeginWord(59) = False
        Abrev.EndWord(59) = False

        Abrev.Integral(60) = "bienveillance"
        Abrev.Contracted(60) = "bvc"
        Abrev.BeginWord(60) = False
        Abrev.EndWord(60) = True

        Abrev.Integral(61) = "bienveillant"
        Abrev.Contracted(61) = "bv"
        Abrev.BeginWord(61) = False
        Abrev.EndWord(61) = True

        Abrev.Integral(62) = "bien"
        Abrev.Contracted(62) = "b"
        Abrev.BeginWord(62) = False
        Abrev.EndWord(62) = True

        Abrev.Integral(63) = "bizarre"
        Abrev.Contracted(63) = "bz"
        Abrev.BeginWord(63) = False
        Abrev.EndWord(63) = True

        Abrev.Integral(64) = "bizarrement"
        Abrev.Contracted(64) = "bzm"
        Abrev.BeginWord(64) = False
        Abrev.EndWord(64) = False

        Abrev.Integral(65) = "bleu"
        ' "bleu", 4 letters, becomes 3 characters, and "boeuf" "b9uf" (66), 5 letters, becomes 4.
        ' Each keeps most of its letters and saves only one. The "9" of "b9uf" also begins
        ' "impression" "9!" (431).
        Abrev.Contracted(65) = ">eu"
        Abrev.BeginWord(65) = False
        Abrev.EndWord(65) = False

        Abrev.Integral(66) = "boeuf"
        Abrev.Contracted(66) = "b9uf"
        Abrev.BeginWord(66) = False
        Abrev.EndWord(66) = True

        Abrev.Integral(67) = "bonheur"
        Abrev.Contracted(67) = "bh"
        Abrev.BeginWord(67) = False
        Abrev.EndWord(67) = True

        Abrev.Integral(68) = "bonjour"
        Abrev.Contracted(68) = "bj"
        Abrev.BeginWord(68) = False
        Abrev.EndWord(68) = True

        Abrev.Integral(69) = "bonne"
        Abrev.Contracted(69) = "bn"
        Abrev.BeginWord(69) = False
        Abrev.EndWord(69) = True

        Abrev.Integral(70) = "bonnement"
        Abrev.Contracted(70) = "bnm"
        Abrev.BeginWord(70) = False
        Abrev.EndWord(70) = False

        Abrev.Integral(71) = "bonté"
        Abrev.Contracted(71) = "bo"
        Abrev.BeginWord(71) = False
        Abrev.EndWord(71) = True

        Abrev.Integral(72) = "boulevard"
        Abrev.Contracted(72) = "bd"
        Abrev.BeginWord(72) = False
        Abrev.EndWord(72) = True

        Abrev.Integral(73) = "braille"
        Abrev.Contracted(73) = ";l"
        Abrev.BeginWord(73) = False
        Abrev.EndWord(73) = True

        Abrev.Integral(74) = "branche"
        Abrev.Contracted(74) = ";à"
        ' "branche" and "branchement" have both flags True. The other ";" words, "braille",
        ' "brave", "bruit" and "brusque", have BeginWord False. The "à" inside ";à" is the same
        ' character that begins every ch- row from 102 to 125.
        Abrev.BeginWord(74) = True
        Abrev.EndWord(74) = True

        Abrev.Integral(75) = "branchement"
        Abrev.Contracted(75) = ";àm"
        Abrev.BeginWord(75) = True
        Abrev.EndWord(75) = True

        Abrev.Integral(76) = "brave"
        Abrev.Contracted(76) = ";v"
        Abrev.BeginWord(76) = False
        Abrev.EndWord(76) = True

        Abrev.Integral(77) = "bravement"
        Abrev.Contracted(77) = ";vm"
        Abrev.BeginWord(77) = False
        Abrev.EndWord(77) = False

        Abrev.Integral(78) = "bruit"
        Abrev.Contracted(78) = ";t"
        Abrev.BeginWord(78) = False
        Abrev.EndWord(78) = True

        Abrev.Integral(79) = "brusque"
        Abrev.Contracted(79) = ";q"
        Abrev.BeginWord(79) = False
        Abrev.EndWord(79) = True

        Abrev.Integral(80) = "brusquement"
        Abrev.Contracted(80) = ";qm"
        Abrev.BeginWord(80) = False
        Abrev.EndWord(80) = False

        Abrev.Integral(81) = "budget"
        Abrev.Contracted(81) = "bg"
        Abrev.BeginWord(81) = False
        Abrev.EndWord(81) = True

        Abrev.Integral(82) = "budgétaire"
        Abrev.Contracted(82) = "bgr"
        Abrev.BeginWord(82) = False
        Abrev.EndWord(82) = True

        Abrev.Integral(83) = "bête"
        ' "2" closes "bête" and "fête" "f2" (340) and follows "h" in "honnête" "h2" (396). The
        ' adverbs add "m" after it, as in "b2m" and "h2m". The "ête" of "enquête" is not written
        ' this way, since that row is "?q" (256).
        Abrev.Contracted(83) = "b2"
        Abrev.BeginWord(83) = False
        Abrev.EndWord(83) = True

        Abrev.Integral(84) = "bêtement"
        Abrev.Contracted(84) = "b2m"
        Abrev.BeginWord(84) = False
        Abrev.EndWord(84) = False

        Abrev.Integral(85) = "caractéristique"
        Abrev.Contracted(85) = "céq"
        Abrev.BeginWord(85) = False
        Abrev.EndWord(85) = True

        Abrev.Integral(86) = "caractère"
        ' "caractère" ends in "è", as do "chère" "àè" (124), "guère" "gè" (365) and "inquiète"
        ' "*è" (440), while "caractéristique" "céq" above carries "é". Accented letters occur in
        ' Contracted values as well, so the note about normal forms at "après" (20) applies to
        ' these strings too.
        Abrev.Contracted(86) = "cè"
        Abrev.BeginWord(86) = False
        Abrev.EndWord(86) = True

        Abrev.Integral(87) = "ceci"
        Abrev.Contracted(87) = "cc"
        Abrev.BeginWord(87) = False
        Abrev.EndWord(87) = False

        Abrev.Integral(88) = "cela"
        Abrev.Contracted(88) = "ca"
        Abrev.BeginWord(88) = False
        Abrev.EndWord(88) = False

        Abrev.Integral(89) = "celle"
        Abrev.Contracted(89) = "cl"
        Abrev.BeginWord(89) = False
        Abrev.EndWord(89) = True

        ' A lone hyphen is the whole contraction of "celui". The hyphen also leads the
        ' contractions of "commencement" (138), "commun" (141) through "communément" (147), and
        ' "complet" (148) through "complètement" (152).
        Abrev.Integral(90) = "celui"
        Abrev.Contracted(90) = "-"
        Abrev.BeginWord(90) = False
        Abrev.EndWord(90) = False

        Abrev.Integral(91) = "cependant"
        Abrev.Contracted(91) = "cp"
        Abrev.BeginWord(91) = False
        Abrev.EndWord(91) = False

        Abrev.Integral(92) = "certain"
        Abrev.Contracted(92) = "c*"
        Abrev.BeginWord(92) = True
        Abrev.EndWord(92) = True

        Abrev.Integral(93) = "certaine"
        Abrev.Contracted(93) = "cn"
        Abrev.BeginWord(93) = True
        Abrev.EndWord(93) = True

        Abrev.Integral(94) = "certainement"
        ' "certainement" has BeginWord False, while "certain" and "certaine" above have both flags
        ' True. Like "aucunement" (28), the adverb is built on the feminine "cn" by adding "m".
        Abrev.Contracted(94) = "cnm"
        Abrev.BeginWord(94) = False
        Abrev.EndWord(94) = False

        Abrev.Integral(95) = "certes"
        ' In a Visual Basic string literal a doubled quote stands for one quote character, so
        ' "c""" is the two-character string c followed by a double quote. The same form is used
        ' for "derrière" (202), "exercice" (282), "guerre" (364) and "hier" (388). Dropping one of
        ' the quotes leaves the literal unterminated and the file no longer compiles.
        Abrev.Contracted(95) = "c"""
        Abrev.BeginWord(95) = False
        Abrev.EndWord(95) = False

        Abrev.Integral(96) = "certitude"
        ' "certitude", 9 letters, keeps "cer" and adds "d" to make 4 characters. The same closing
        ' "d" appears in "inquiétude" "*qd" (439), while "habitude" is "hb" (377), so -itude words
        ' are not all written one way.
        Abrev.Contracted(96) = "cerd"
        Abrev.BeginWord(96) = True
        Abrev.EndWord(96) = True

        Abrev.Integral(97) = "ces"
        Abrev.Contracted(97) = "cs"
        Abrev.BeginWord(97) = False
        Abrev.EndWord(97) = False

        ' The contractions of "cet", "dans" (191) and "est" (272) are the single digits 3, 4 and
        ' 5. The same digits occur inside longer contractions such as "c4" for "côté" (186) and
        ' "5r" for "espoir" (265).
        Abrev.Integral(98) = "cet"
        Abrev.Contracted(98) = "3"
        Abrev.BeginWord(98) = False
        Abrev.EndWord(98) = False

        Abrev.Integral(99) = "cette"
        ' "cet" is the digit "3" (98), but "cette" is "ct". "ce" is "c" (101), "ces" is "cs" and
        ' "ceux" is "cx", so apart from "cet" this group keeps "c" and adds one letter.
        Abrev.Contracted(99) = "ct"
        Abrev.BeginWord(99) = False
        Abrev.EndWord(99) = False

        Abrev.Integral(100) = "ceux"
        Abrev.Contracted(100) = "cx"
        Abrev.BeginWord(100) = False
        Abrev.EndWord(100) = False

        Abrev.Integral(101) = "ce"
        Abrev.Contracted(101) = "c"
        Abrev.BeginWord(101) = False
        Abrev.EndWord(101) = True

        Abrev.Integral(102) = "chacun"
        ' This contraction starts with the accented letter à, and later rows use ù (273), â (247),
        ' ë (286) and ï (359) as single characters. The compiler must read the source in an
        ' encoding that keeps these characters. A change of encoding alters these literals and
        ' every accented Integral along with them.
        Abrev.Contracted(102) = "àc"
        Abrev.BeginWord(102) = False
        Abrev.EndWord(102) = False

        Abrev.Integral(103) = "chacune"
        Abrev.Contracted(103) = "àn"
        Abrev.BeginWord(103) = False
        Abrev.EndWord(103) = False

        Abrev.Integral(104) = "chagrin"
        Abrev.Contracted(104) = "à7"
        Abrev.BeginWord(104) = False
        Abrev.EndWord(104) = True

        Abrev.Integral(105) = "chaleur"
        Abrev.Contracted(105) = "àl"
        Abrev.BeginWord(105) = False
        Abrev.EndWord(105) = True

        Abrev.Integral(106) = "chaleureuse"
        Abrev.Contracted(106) = "àlse"
        Abrev.BeginWord(106) = False
        Abrev.EndWord(106) = True

        Abrev.Integral(107) = "chaleureusement"
        Abrev.Contracted(107) = "àlsm"
        Abrev.BeginWord(107) = False
        Abrev.EndWord(107) = False

        Abrev.Integral(108) = "chaleureux"
        Abrev.Contracted(108) = "àlx"
        Abrev.BeginWord(108) = False
        Abrev.EndWord(108) = False

        Abrev.Integral(109) = "champ"
        Abrev.Contracted(109) = "àp"
        Abrev.BeginWord(109) = False
        Abrev.EndWord(109) = True

        Abrev.Integral(110) = "change"
        Abrev.Contracted(110) = "àg"
        Abrev.BeginWord(110) = True
        Abrev.EndWord(110) = True

        Abrev.Integral(111) = "changement"
        Abrev.Contracted(111) = "àgm"
        Abrev.BeginWord(111) = False
        Abrev.EndWord(111) = False

        Abrev.Integral(112) = "chaque"
        Abrev.Contracted(112) = "àq"
        Abrev.BeginWord(112) = False
        Abrev.EndWord(112) = False

        ' "charitable" is "àt>": the ">" follows the stem "àt" of "charité" (115). The same ending
        ' is used by "favorable" (310), "honorable" (399), "imaginable" (425) and
        ' "impressionnable" (432), and their adverbs add "m" after it, as in "àt>m" (114). ">" is
        ' not only a suffix, since it also begins "bleu" (65).
        Abrev.Integral(113) = "charitable"
        Abrev.Contracted(113) = "àt>"
        Abrev.BeginWord(113) = False
        Abrev.EndWord(113) = True

        Abrev.Integral(114) = "charitablement"
        Abrev.Contracted(114) = "àt>m"
        Abrev.BeginWord(114) = False
        Abrev.EndWord(114) = False

        Abrev.Integral(115) = "charité"
        Abrev.Contracted(115) = "àt"
        Abrev.BeginWord(115) = False
        Abrev.EndWord(115) = True

        Abrev.Integral(116) = "chaud"
        Abrev.Contracted(116) = "àd"
        Abrev.BeginWord(116) = False
        Abrev.EndWord(116) = True

        Abrev.Integral(117) = "chaudement"
        Abrev.Contracted(117) = "àdm"
        Abrev.BeginWord(117) = False
        Abrev.EndWord(117) = False

        Abrev.Integral(118) = "chemin"
        ' "chemin" is "àm", but no other row builds on "àm". The "m" that ends "àdm" (117), "àgm"
        ' (111) and "àèm" (125) is an ending added to a different stem, so a trailing "m" after
        ' "à" can be either a stem letter or a derived ending.
        Abrev.Contracted(118) = "àm"
        Abrev.BeginWord(118) = True
        Abrev.EndWord(118) = True

        Abrev.Integral(119) = "chiffrage"
        ' "chiffrage" appends "g" to "àf", the contraction of "chiffre" on the next row. Both rows
        ' have both flags True.
        Abrev.Contracted(119) = "àfg"
        Abrev.BeginWord(119) = True
        Abrev.EndWord(119) = True

        Abrev.Integral(120) = "chiffre"
        Abrev.Contracted(120) = "àf"
        Abrev.BeginWord(120) = True
        Abrev.EndWord(120) = True

        Abrev.Integral(121) = "choeur"
        ' "choeur" "àr" and "coeur" "cr" (134) put the same "r" after different first signs. Both
        ' rows have BeginWord False and EndWord True.
        Abrev.Contracted(121) = "àr"
        Abrev.BeginWord(121) = False
        Abrev.EndWord(121) = True

        Abrev.Integral(122) = "choix"
        ' The "x" of "àx" belongs to "choix" itself, not to the -eux or -aux ending that "x" marks
        ' in rows such as "amx" (16) or "gnx" (370). A trailing "x" in Contracted can therefore
        ' come from either source.
        Abrev.Contracted(122) = "àx"
        Abrev.BeginWord(122) = False
        Abrev.EndWord(122) = False

        Abrev.Integral(123) = "chose"
        Abrev.Contracted(123) = "às"
        Abrev.BeginWord(123) = False
        Abrev.EndWord(123) = True

        Abrev.Integral(124) = "chère"
        Abrev.Contracted(124) = "àè"
        Abrev.BeginWord(124) = False
        Abrev.EndWord(124) = True

        Abrev.Integral(125) = "chèrement"
        Abrev.Contracted(125) = "àèm"
        Abrev.BeginWord(125) = False
        Abrev.EndWord(125) = False

        Abrev.Integral(126) = "circonstance"
        ' "circonstance", 12 letters, becomes 3 characters. "circonstanciel" adds "l" and
        ' "circonstancielle" adds a second "l", and this family has no adverb row. All three rows
        ' have BeginWord False and EndWord True.
        Abrev.Contracted(126) = "c:c"
        Abrev.BeginWord(126) = False
        Abrev.EndWord(126) = True

        Abrev.Integral(127) = "circonstanciel"
        Abrev.Contracted(127) = "c:cl"
        Abrev.BeginWord(127) = False
        Abrev.EndWord(127) = True

        Abrev.Integral(128) = "circonstancielle"
        Abrev.Contracted(128) = "c:cll"
        Abrev.BeginWord(128) = False
        Abrev.EndWord(128) = True

        Abrev.Integral(129) = "citions"
        ' "citions", 7 letters, becomes "cit0s", 5 characters, with only "ion" changed.
        ' "cohabitions" (135), 11 letters to 9, and "débilitions" (235), also 11 to 9, follow the
        ' same rule.
        Abrev.Contracted(129) = "cit0s"
        Abrev.BeginWord(129) = False
        Abrev.EndWord(129) = False

        Abrev.Integral(130) = "civil"
        ' From the stem "cv", "civilement" adds "m", "civilité" adds "t" and "civilisation" adds
        ' "1". One stem therefore carries three different one-character endings.
        Abrev.Contracted(130) = "cv"
        Abrev.BeginWord(130) = False
        Abrev.EndWord(130) = True

        Abrev.Integral(131) = "civilement"
        Abrev.Contracted(131) = "cvm"
        Abrev.BeginWord(131) = False
        Abrev.EndWord(131) = False

        ' "civilisation" is "cv1", the "cv" of "civil" (130) followed by the digit 1. Other rows
        ' end the same way: "considération" (171), "destination" (208), "figuration" (316),
        ' "imagination" (427), "fréquentation" (335), "généralisation" (368), "expérimentation"
        ' (295) and "libération" (476). Contracted values can therefore contain digits as well as
        ' letters.
        Abrev.Integral(132) = "civilisation"
        Abrev.Contracted(132) = "cv1"
        Abrev.BeginWord(132) = False
        Abrev.EndWord(132) = True

        Abrev.Integral(133) = "civilité"
        Abrev.Contracted(133) = "cvt"
        Abrev.BeginWord(133) = False
        Abrev.EndWord(133) = True

        Abrev.Integral(134) = "coeur"
        Abrev.Contracted(134) = "cr"
        Abrev.BeginWord(134) = False
        Abrev.EndWord(134) = True

        Abrev.Integral(135) = "cohabitions"
        Abrev.Contracted(135) = "cohabit0s"
        Abrev.BeginWord(135) = False
        Abrev.EndWord(135) = False

        Abrev.Integral(136) = "combien"
        Abrev.Contracted(136) = "cb"
        Abrev.BeginWord(136) = False
        Abrev.EndWord(136) = False

        Abrev.Integral(137) = "comme"
        Abrev.Contracted(137) = "cm"
        Abrev.BeginWord(137) = False
        Abrev.EndWord(137) = False

        Abrev.Integral(138) = "commencement"
        ' "commencement", 12 letters, becomes "-m", 2 characters. It has EndWord True, whereas
        ' adverb rows ending in "m", such as "bravement" (77), have it False. A final "m" does not
        ' by itself tell which flag pair a row has.
        Abrev.Contracted(138) = "-m"
        Abrev.BeginWord(138) = False
        Abrev.EndWord(138) = True

        Abrev.Integral(139) = "comment"
        ' "comment" is "c?", and "commentaire" adds "r". These rows do not use the "-" that begins
        ' "commencement" and "commun" (138, 141), even though the words share their first letters.
        Abrev.Contracted(139) = "c?"
        Abrev.BeginWord(139) = False
        Abrev.EndWord(139) = False

        Abrev.Integral(140) = "commentaire"
        Abrev.Contracted(140) = "c?r"
        Abrev.BeginWord(140) = False
        Abrev.EndWord(140) = True

        Abrev.Integral(141) = "commun"
        Abrev.Contracted(141) = "-n"
        Abrev.BeginWord(141) = False
        Abrev.EndWord(141) = True

        Abrev.Integral(142) = "communal"
        Abrev.Contracted(142) = "-nl"
        Abrev.BeginWord(142) = False
        Abrev.EndWord(142) = True

        Abrev.Integral(143) = "communautaire"
        ' "communautaire" is "-ntr": the "-nt" of "communauté" on the next row plus the "r" of the
        ' -aire rows. "humanitaire" "hmntr" (411) and "dignitaire" "d=tr" (219) are built the same
        ' way from their -té rows.
        Abrev.Contracted(143) = "-ntr"
        Abrev.BeginWord(143) = False
        Abrev.EndWord(143) = True

        Abrev.Integral(144) = "communauté"
        Abrev.Contracted(144) = "-nt"
        Abrev.BeginWord(144) = False
        Abrev.EndWord(144) = True

        Abrev.Integral(145) = "communaux"
        ' "communaux" is "-nx", the stem "-n" plus "x". "gouvernementaux" "gvx" (348),
        ' "expérimentaux" "xpx" (296), "idéaux" "idx" (421) and "horizontaux" "hzx" (407) do the
        ' same, and all of them drop the "l" of their singular rows.
        Abrev.Contracted(145) = "-nx"
        Abrev.BeginWord(145) = False
        Abrev.EndWord(145) = False

        Abrev.Integral(146) = "communion"
        Abrev.Contracted(146) = "-n0"
        Abrev.BeginWord(146) = True
        Abrev.EndWord(146) = True

        Abrev.Integral(147) = "communément"
        Abrev.Contracted(147) = "-nm"
        Abrev.BeginWord(147) = False
        Abrev.EndWord(147) = False

        Abrev.Integral(148) = "complet"
        ' The digit "6" is the second sign of "complet" "-6" and also appears in "couple" "c6"
        ' (179) and "explication" "x6" (284). "complément" and "complémentaire" add "m" and "mr"
        ' to "-6".
        Abrev.Contracted(148) = "-6"
        Abrev.BeginWord(148) = True
        Abrev.EndWord(148) = True

        Abrev.Integral(149) = "complément"
        ' "complément" has BeginWord False and EndWord True, while "complet" above has both flags
        ' True. Flags change even between rows that share a contraction stem.
        Abrev.Contracted(149) = "-6m"
        Abrev.BeginWord(149) = False
        Abrev.EndWord(149) = True

        Abrev.Integral(150) = "complémentaire"
        Abrev.Contracted(150) = "-6mr"
        Abrev.BeginWord(150) = False
        Abrev.EndWord(150) = True

        ' The feminine "complète" is "-t", not the "-6" stem of "complet" (148), and
        ' "complètement" follows it as "-tm".
        Abrev.Integral(151) = "complète"
        Abrev.Contracted(151) = "-t"
        Abrev.BeginWord(151) = True
        Abrev.EndWord(151) = True

        Abrev.Integral(152) = "complètement"
        Abrev.Contracted(152) = "-tm"
        Abrev.BeginWord(152) = True
        Abrev.EndWord(152) = False

        Abrev.Integral(153) = "conclusion"
        Abrev.Contracted(153) = ":c"
        Abrev.BeginWord(153) = False
        Abrev.EndWord(153) = True

        Abrev.Integral(154) = "condition"
        Abrev.Contracted(154) = ":d"
        Abrev.BeginWord(154) = False
        Abrev.EndWord(154) = True

        Abrev.Integral(155) = "conditionnel"
        ' "conditionnel", "conditionnelle" and "conditionnellement" end in "l", "ll" and "lm". The
        ' adverb is "l" plus "m", not "ll" plus "m". The same holds for "essentiellement" "5lm"
        ' (271), "fraternellement" "frlm" (330) and "habituellement" "hblm" (380).
        Abrev.Contracted(155) = ":dl"
        Abrev.BeginWord(155) = True
        Abrev.EndWord(155) = True

        Abrev.Integral(156) = "conditionnelle"
        Abrev.Contracted(156) = ":dll"
        Abrev.BeginWord(156) = True
        Abrev.EndWord(156) = True

        Abrev.Integral(157) = "conditionnellement"
        Abrev.Contracted(157) = ":dlm"
        Abrev.BeginWord(157) = True
        Abrev.EndWord(157) = False

        Abrev.Integral(158) = "confiance"
        ' "confiance" is the contraction of "confiant" plus "c". The same pairing holds for
        ' "distance" and "distant" (224, 225), "bienveillance" and "bienveillant" (60, 61),
        ' "fréquence" and "fréquent" (333, 334), "intelligence" and "intelligent" (442, 443), and
        ' "excellence" and "excellent" (275, 276).
        Abrev.Contracted(158) = ":fc"
        Abrev.BeginWord(158) = False
        Abrev.EndWord(158) = True

        Abrev.Integral(159) = "confiant"
        Abrev.Contracted(159) = ":f"
        Abrev.BeginWord(159) = False
        Abrev.EndWord(159) = True

        Abrev.Integral(160) = "congrès"
        Abrev.Contracted(160) = ":7"
        Abrev.BeginWord(160) = False
        Abrev.EndWord(160) = False

        Abrev.Integral(161) = "connaissance"
        Abrev.Contracted(161) = ":nc"
        Abrev.BeginWord(161) = True
        Abrev.EndWord(161) = True

        Abrev.Integral(162) = "connaître"
        ' "connaître" has BeginWord True and EndWord False. Its ":n" is also the first two
        ' characters of "connaissance" ":nc" just above.
        Abrev.Contracted(162) = ":n"
        Abrev.BeginWord(162) = True
        Abrev.EndWord(162) = False

        Abrev.Integral(163) = "consciemment"
        ' The -emment adverbs here are the contraction of their -ent row plus "m". "conscient"
        ' ":s" gives ":sm", "conséquent" "cq" gives "cqm" (172), "fréquent" "fq" gives "fqm" (332)
        ' and "intelligent" "*g" gives "*gm" (441).
        Abrev.Contracted(163) = ":sm"
        Abrev.BeginWord(163) = True
        Abrev.EndWord(163) = False

        Abrev.Integral(164) = "conscience"
        Abrev.Contracted(164) = ":sc"
        Abrev.BeginWord(164) = True
        Abrev.EndWord(164) = True

        Abrev.Integral(165) = "consciencieuse"
        Abrev.Contracted(165) = ":scse"
        Abrev.BeginWord(165) = True
        Abrev.EndWord(165) = True

        Abrev.Integral(166) = "consciencieusement"
        ' "consciencieusement", 18 letters, becomes ":scsm", 5 characters: ":sc" from "conscience"
        ' plus the "sm" of the -eusement rows. Every row from "consciemment" to "conscient" (163
        ' to 168) has BeginWord True.
        Abrev.Contracted(166) = ":scsm"
        Abrev.BeginWord(166) = True
        Abrev.EndWord(166) = False

        Abrev.Integral(167) = "consciencieux"
        Abrev.Contracted(167) = ":scx"
        Abrev.BeginWord(167) = True
        Abrev.EndWord(167) = False

        Abrev.Integral(168) = "conscient"
        Abrev.Contracted(168) = ":s"
        Abrev.BeginWord(168) = True
        Abrev.EndWord(168) = True

        Abrev.Integral(169) = "considérable"
        ' "considérable" is "cd". It uses neither the ":" of many con- words nor the ">" that ends
        ' "favorable" "fv>" (310) and "honorable" "hn>" (399). "considérablement" adds only "m".
        Abrev.Contracted(169) = "cd"
        Abrev.BeginWord(169) = True
        Abrev.EndWord(169) = True

        Abrev.Integral(170) = "considérablement"
        Abrev.Contracted(170) = "cdm"
        Abrev.BeginWord(170) = True
        Abrev.EndWord(170) = False

        Abrev.Integral(171) = "considération"
        Abrev.Contracted(171) = "cd1"
        Abrev.BeginWord(171) = True
        Abrev.EndWord(171) = True

        Abrev.Integral(172) = "conséquemment"
        Abrev.Contracted(172) = "cqm"
        Abrev.BeginWord(172) = True
        Abrev.EndWord(172) = False

        Abrev.Integral(173) = "conséquence"
        Abrev.Contracted(173) = "cqc"
        Abrev.BeginWord(173) = True
        Abrev.EndWord(173) = True

        Abrev.Integral(174) = "conséquent"
        Abrev.Contracted(174) = "cq"
        Abrev.BeginWord(174) = True
        Abrev.EndWord(174) = True

        Abrev.Integral(175) = "contraire"
        ' "contraire" adds "r" to "c`", the contraction of "contre" (177). "contrairement" then
        ' adds "m", which gives 4 characters for a 13-letter word.
        Abrev.Contracted(175) = "c`r"
        Abrev.BeginWord(175) = False
        Abrev.EndWord(175) = True

        Abrev.Integral(176) = "contrairement"
        Abrev.Contracted(176) = "c`rm"
        Abrev.BeginWord(176) = False
        Abrev.EndWord(176) = False

        Abrev.Integral(177) = "contre"
        Abrev.Contracted(177) = "c`"
        Abrev.BeginWord(177) = False
        Abrev.EndWord(177) = True

        Abrev.Integral(178) = "conversation"
        ' "conversation", 12 letters, becomes ":v". It has BeginWord False and EndWord True, the
        ' same as "conclusion" (153) and "condition" (154).
        Abrev.Contracted(178) = ":v"
        Abrev.BeginWord(178) = False
        Abrev.EndWord(178) = True

        Abrev.Integral(179) = "couple"
        Abrev.Contracted(179) = "c6"
        Abrev.BeginWord(179) = True
        Abrev.EndWord(179) = True

        Abrev.Integral(180) = "courage"
        Abrev.Contracted(180) = "cg"
        Abrev.BeginWord(180) = False
        Abrev.EndWord(180) = True

        Abrev.Integral(181) = "courageuse"
        Abrev.Contracted(181) = "cgse"
        Abrev.BeginWord(181) = False
        Abrev.EndWord(181) = True

        Abrev.Integral(182) = "courageusement"
        Abrev.Contracted(182) = "cgsm"
        Abrev.BeginWord(182) = False
        Abrev.EndWord(182) = False

        Abrev.Integral(183) = "courageux"
        Abrev.Contracted(183) = "cgx"
        Abrev.BeginWord(183) = False
        Abrev.EndWord(183) = False

        Abrev.Integral(184) = "créditions"
        Abrev.Contracted(184) = ":édit0s"
        Abrev.BeginWord(184) = True
        Abrev.EndWord(184) = False

        Abrev.Integral(185) = "crépitions"
        Abrev.Contracted(185) = ":épit0s"
        Abrev.BeginWord(185) = False
        Abrev.EndWord(185) = False

        Abrev.Integral(186) = "côté"
        Abrev.Contracted(186) = "c4"
        Abrev.BeginWord(186) = False
        Abrev.EndWord(186) = True

        Abrev.Integral(187) = "danger"
        Abrev.Contracted(187) = "dg"
        Abrev.BeginWord(187) = False
        Abrev.EndWord(187) = True

        Abrev.Integral(188) = "dangereuse"
        Abrev.Contracted(188) = "dgse"
        Abrev.BeginWord(188) = False
        Abrev.EndWord(188) = True

        Abrev.Integral(189) = "dangereusement"
        Abrev.Contracted(189) = "dgsm"
        Abrev.BeginWord(189) = False
        Abrev.EndWord(189) = False

        Abrev.Integral(190) = "dangereux"
        Abrev.Contracted(190) = "dgx"
        Abrev.BeginWord(190) = False
        Abrev.EndWord(190) = False

        Abrev.Integral(191) = "dans"
        Abrev.Contracted(191) = "4"
        Abrev.BeginWord(191) = False
        Abrev.EndWord(191) = False

        Abrev.Integral(192) = "davantage"
        ' "davantage", 9 letters, becomes "da". It is not built on "avantage" "avg" (44), which it
        ' contains, so a word that contains another table word does not reuse that row's
        ' contraction.
        Abrev.Contracted(192) = "da"
        Abrev.BeginWord(192) = False
        Abrev.EndWord(192) = False

        Abrev.Integral(193) = "debout"
        Abrev.Contracted(193) = "db"
        Abrev.BeginWord(193) = False
        Abrev.EndWord(193) = True

        Abrev.Integral(194) = "dedans"
        Abrev.Contracted(194) = "dd"
        Abrev.BeginWord(194) = False
        Abrev.EndWord(194) = False

        Abrev.Integral(195) = "degré"
        Abrev.Contracted(195) = "d7"
        Abrev.BeginWord(195) = False
        Abrev.EndWord(195) = True

        Abrev.Integral(196) = "dehors"
        Abrev.Contracted(196) = "dh"
        Abrev.BeginWord(196) = False
        Abrev.EndWord(196) = False

        Abrev.Integral(197) = "demain"
        ' "demain" has both flags True, while its neighbours "dehors" and "depuis" have both
        ' False.
        Abrev.Contracted(197) = "dm"
        Abrev.BeginWord(197) = True
        Abrev.EndWord(197) = True

        Abrev.Integral(198) = "depuis"
        Abrev.Contracted(198) = "dp"
        Abrev.BeginWord(198) = False
        Abrev.EndWord(198) = False

        Abrev.Integral(199) = "dernier"
        Abrev.Contracted(199) = "dn"
        Abrev.BeginWord(199) = False
        Abrev.EndWord(199) = True

        Abrev.Integral(200) = "dernière"
        Abrev.Contracted(200) = "dr"
        Abrev.BeginWord(200) = False
        Abrev.EndWord(200) = True

        Abrev.Integral(201) = "dernièrement"
        Abrev.Contracted(201) = "drm"
        Abrev.BeginWord(201) = False
        Abrev.EndWord(201) = False

        Abrev.Integral(202) = "derrière"
        Abrev.Contracted(202) = "d"""
        Abrev.BeginWord(202) = False
        Abrev.EndWord(202) = True

        ' The rows that follow, "desquelles" and "desquels", begin with the same "ds". Likewise
        ' "auxquelles" and "auxquels" (38, 39) begin with "k", the contraction of "au" (40). All
        ' of these pronoun rows have both flags False.
        Abrev.Integral(203) = "des"
        Abrev.Contracted(203) = "ds"
        Abrev.BeginWord(203) = False
        Abrev.EndWord(203) = False

        Abrev.Integral(204) = "desquelles"
        Abrev.Contracted(204) = "dsqlls"
        Abrev.BeginWord(204) = False
        Abrev.EndWord(204) = False

        Abrev.Integral(205) = "desquels"
        Abrev.Contracted(205) = "dsqls"
        Abrev.BeginWord(205) = False
        Abrev.EndWord(205) = False

        Abrev.Integral(206) = "destin"
        Abrev.Contracted(206) = "d*"
        Abrev.BeginWord(206) = False
        Abrev.EndWord(206) = True

        Abrev.Integral(207) = "destinataire"
        ' "destinataire" has BeginWord True, while "destin" has it False, and "destination" below
        ' also has it True. Both derived rows add a single ending sign to "d*": "r" and "1".
        Abrev.Contracted(207) = "d*r"
        Abrev.BeginWord(207) = True
        Abrev.EndWord(207) = True

        Abrev.Integral(208) = "destination"
        Abrev.Contracted(208) = "d*1"
        Abrev.BeginWord(208) = True
        Abrev.EndWord(208) = True

        Abrev.Integral(209) = "devant"
        Abrev.Contracted(209) = "dv"
        Abrev.BeginWord(209) = False
        Abrev.EndWord(209) = False

        Abrev.Integral(210) = "de"
        Abrev.Contracted(210) = "d"
        Abrev.BeginWord(210) = False
        Abrev.EndWord(210) = True

        Abrev.Integral(211) = "difficile"
        ' The stem "df" takes "m" for "difficilement" and "t" for "difficulté", so one stem serves
        ' both the -ile and the -ulté word.
        Abrev.Contracted(211) = "df"
        Abrev.BeginWord(211) = False
        Abrev.EndWord(211) = True

        Abrev.Integral(212) = "difficilement"
        Abrev.Contracted(212) = "dfm"
        Abrev.BeginWord(212) = False
        Abrev.EndWord(212) = False

        Abrev.Integral(213) = "difficulté"
        Abrev.Contracted(213) = "dft"
        Abrev.BeginWord(213) = False
        Abrev.EndWord(213) = True

        ' "différemment" is "d%m", whereas "différence" and "différent" (215, 216) are "d?c" and
        ' "d?". This adverb does not reuse the "d?" stem, so it cannot be rebuilt by appending m
        ' to entry 216.
        Abrev.Integral(214) = "différemment"
        Abrev.Contracted(214) = "d%m"
        Abrev.BeginWord(214) = True
        Abrev.EndWord(214) = False

        Abrev.Integral(215) = "différence"
        Abrev.Contracted(215) = "d?c"
        Abrev.BeginWord(215) = True
        Abrev.EndWord(215) = True

        Abrev.Integral(216) = "différent"
        Abrev.Contracted(216) = "d?"
        Abrev.BeginWord(216) = True
        Abrev.EndWord(216) = True

        Abrev.Integral(217) = "digne"
        ' The four "d=" rows 217 to 220 all have BeginWord True. Of these, only the adverb
        ' "dignement" has EndWord False.
        Abrev.Contracted(217) = "d="
        Abrev.BeginWord(217) = True
        Abrev.EndWord(217) = True

        Abrev.Integral(218) = "dignement"
        Abrev.Contracted(218) = "d=m"
        Abrev.BeginWord(218) = True
        Abrev.EndWord(218) = False

        Abrev.Integral(219) = "dignitaire"
        Abrev.Contracted(219) = "d=tr"
        Abrev.BeginWord(219) = True
        Abrev.EndWord(219) = True

        Abrev.Integral(220) = "dignité"
        Abrev.Contracted(220) = "d=t"
        Abrev.BeginWord(220) = True
        Abrev.EndWord(220) = True

        Abrev.Integral(221) = "discours"
        ' A lone "." is the contraction of "dès" (242), and every contraction from "discours" to
        ' "distant" (221 to 225) begins with it. "dispositif" adds "f" to ".p", the contraction of
        ' "disposition", in the same way as the other -if rows.
        Abrev.Contracted(221) = ".c"
        Abrev.BeginWord(221) = False
        Abrev.EndWord(221) = False

        Abrev.Integral(222) = "dispositif"
        Abrev.Contracted(222) = ".pf"
        Abrev.BeginWord(222) = False
        Abrev.EndWord(222) = True

        Abrev.Integral(223) = "disposition"
        Abrev.Contracted(223) = ".p"
        Abrev.BeginWord(223) = True
        Abrev.EndWord(223) = True

        Abrev.Integral(224) = "distance"
        Abrev.Contracted(224) = ".tc"
        Abrev.BeginWord(224) = False
        Abrev.EndWord(224) = True

        Abrev.Integral(225) = "distant"
        Abrev.Contracted(225) = ".t"
        Abrev.BeginWord(225) = False
        Abrev.EndWord(225) = True

        Abrev.Integral(226) = "donc"
        Abrev.Contracted(226) = "dc"
        Abrev.BeginWord(226) = False
        Abrev.EndWord(226) = False

        Abrev.Integral(227) = "dont"
        Abrev.Contracted(227) = "dt"
        Abrev.BeginWord(227) = False
        Abrev.EndWord(227) = False

        Abrev.Integral(228) = "douleur"
        Abrev.Contracted(228) = "dl"
        Abrev.BeginWord(228) = False
        Abrev.EndWord(228) = True

        Abrev.Integral(229) = "douloureuse"
        Abrev.Contracted(229) = "dlse"
        Abrev.BeginWord(229) = False
        Abrev.EndWord(229) = True

        Abrev.Integral(230) = "douloureusement"
        Abrev.Contracted(230) = "dlsm"
        Abrev.BeginWord(230) = False
        Abrev.EndWord(230) = False

        Abrev.Integral(231) = "douloureux"
        Abrev.Contracted(231) = "dlx"
        Abrev.BeginWord(231) = False
        Abrev.EndWord(231) = False

        Abrev.Integral(232) = "doute"
        ' "doute", 5 letters, becomes "d8". BeginWord and EndWord are both True, unlike "dedans"
        ' and "dehors" nearby, which have both False.
        Abrev.Contracted(232) = "d8"
        Abrev.BeginWord(232) = True
        Abrev.EndWord(232) = True

        Abrev.Integral(233) = "du"
        ' Four quotes make a one-character string holding a single double quote, which is the
        ' whole contraction of "du".
        Abrev.Contracted(233) = """"
        Abrev.BeginWord(233) = False
        Abrev.EndWord(233) = False

        Abrev.Integral(234) = "duquel"
        ' "duquel" keeps the letters "du" and adds "ql". It does not start with the one-character
        ' contraction of "du" on the row above, whereas "auquel" (31) starts with "k", the
        ' contraction of "au".
        Abrev.Contracted(234) = "duql"
        Abrev.BeginWord(234) = False
        Abrev.EndWord(234) = False

        Abrev.Integral(235) = "débilitions"
        Abrev.Contracted(235) = "débilit0s"
        Abrev.BeginWord(235) = False
        Abrev.EndWord(235) = False

        Abrev.Integral(236) = "débitions"
        Abrev.Contracted(236) = "débit0s"
        Abrev.BeginWord(236) = False
        Abrev.EndWord(236) = False

        Abrev.Integral(237) = "décapitions"
        Abrev.Contracted(237) = "décapit0s"
        Abrev.BeginWord(237) = False
        Abrev.EndWord(237) = False

        Abrev.Integral(238) = "déjà"
        ' "déjà" is "dj", with both flags False. Its accented Integral ends in "à", while the
        ' contraction is plain letters.
        Abrev.Contracted(238) = "dj"
        Abrev.BeginWord(238) = False
        Abrev.EndWord(238) = False

        Abrev.Integral(239) = "délimitions"
        Abrev.Contracted(239) = "délimit0s"
        Abrev.BeginWord(239) = False
        Abrev.EndWord(239) = False

        Abrev.Integral(240) = "dépitions"
        Abrev.Contracted(240) = "dépit0s"
        Abrev.BeginWord(240) = False
        Abrev.EndWord(240) = False

        Abrev.Integral(241) = "désormais"
        Abrev.Contracted(241) = "d/"
        Abrev.BeginWord(241) = False
        Abrev.EndWord(241) = False

        Abrev.Integral(242) = "dès"
        Abrev.Contracted(242) = "."
        Abrev.BeginWord(242) = False
        Abrev.EndWord(242) = False

        Abrev.Integral(243) = "effectif"
        ' "effectif" has BeginWord True, while "effective" and "effectivement" have it False.
        ' "effectivement" has EndWord True, like "entièrement" (263) and unlike "bravement" (77)
        ' or "facilement" (303).
        Abrev.Contracted(243) = "eff"
        Abrev.BeginWord(243) = True
        Abrev.EndWord(243) = True

        Abrev.Integral(244) = "effective"
        Abrev.Contracted(244) = "efv"
        Abrev.BeginWord(244) = False
        Abrev.EndWord(244) = True

        Abrev.Integral(245) = "effectivement"
        Abrev.Contracted(245) = "efvm"
        Abrev.BeginWord(245) = False
        Abrev.EndWord(245) = True

        ' "effet" is "ef", and "effectif" (243) is "eff", which starts with it. "affaire" (42) is
        ' "aff", so three-letter contractions can be longer than those of related-looking words.
        Abrev.Integral(246) = "effet"
        Abrev.Contracted(246) = "ef"
        Abrev.BeginWord(246) = False
        Abrev.EndWord(246) = True

        Abrev.Integral(247) = "effritions"
        ' "effritions", 10 letters, becomes "efâit0s", 7 characters: the "fr" after "ef" is
        ' written "â", and "ion" becomes "0". In the same way "explicitions" uses "ë" where the
        ' word has "pl" ("xëicit0s", 286), and "gravitions" uses "ï" where it has "gr" ("ïavit0s",
        ' 359).
        Abrev.Contracted(247) = "efâit0s"
        Abrev.BeginWord(247) = False
        Abrev.EndWord(247) = False

        Abrev.Integral(248) = "elle"
        ' "elle" is "z", while "celle" is "cl" (89). The two words share no contraction sign, even
        ' though one word ends with the other.
        Abrev.Contracted(248) = "z"
        Abrev.BeginWord(248) = False
        Abrev.EndWord(248) = True

        ' The one-character contraction "?" also begins "encore", "endroit", "enfin", "ennui" and
        ' the other rows from 250 to 264. It appears inside "c?" for "comment" (139) and "d?" for
        ' "différent" (216) as well.
        Abrev.Integral(249) = "en"
        Abrev.Contracted(249) = "?"
        Abrev.BeginWord(249) = False
        Abrev.EndWord(249) = False

        Abrev.Integral(250) = "encore"
        Abrev.Contracted(250) = "?c"
        Abrev.BeginWord(250) = False
        Abrev.EndWord(250) = False

        Abrev.Integral(251) = "endroit"
        Abrev.Contracted(251) = "?d"
        Abrev.BeginWord(251) = False
        Abrev.EndWord(251) = True

        Abrev.Integral(252) = "enfin"
        Abrev.Contracted(252) = "?f"
        Abrev.BeginWord(252) = False
        Abrev.EndWord(252) = False

        Abrev.Integral(253) = "ennui"
        Abrev.Contracted(253) = "?n"
        Abrev.BeginWord(253) = False
        Abrev.EndWord(253) = True

        Abrev.Integral(254) = "ennuyeuse"
        Abrev.Contracted(254) = "?nse"
        Abrev.BeginWord(254) = False
        Abrev.EndWord(254) = True

        Abrev.Integral(255) = "ennuyeux"
        Abrev.Contracted(255) = "?nx"
        Abrev.BeginWord(255) = False
        Abrev.EndWord(255) = False

        Abrev.Integral(256) = "enquête"
        ' "enquêteur" and "enquêteuse" below both build on "?q", adding "$" for the -eur form and
        ' "se" for the -euse form. Of the three rows, only "enquête" has BeginWord True.
        Abrev.Contracted(256) = "?q"
        Abrev.BeginWord(256) = True
        Abrev.EndWord(256) = True

        Abrev.Integral(257) = "enquêteur"
        Abrev.Contracted(257) = "?q$"
        Abrev.BeginWord(257) = False
        Abrev.EndWord(257) = True

        Abrev.Integral(258) = "enquêteuse"
        Abrev.Contracted(258) = "?qse"
        Abrev.BeginWord(258) = False
        Abrev.EndWord(258) = True

        Abrev.Integral(259) = "ensemble"
        ' "ensemble" is "?%". The "%" that stands alone for "les" (466) also appears in
        ' "différemment" "d%m" (214), so "%" is not tied to one row.
        Abrev.Contracted(259) = "?%"
        Abrev.BeginWord(259) = False
        Abrev.EndWord(259) = True

        Abrev.Integral(260) = "ensuite"
        Abrev.Contracted(260) = "?s"
        Abrev.BeginWord(260) = False
        Abrev.EndWord(260) = False

        Abrev.Integral(261) = "entier"
        Abrev.Contracted(261) = "?t"
        Abrev.BeginWord(261) = False
        Abrev.EndWord(261) = True

        Abrev.Integral(262) = "entière"
        Abrev.Contracted(262) = "?r"
        Abrev.BeginWord(262) = False
        Abrev.EndWord(262) = True

        Abrev.Integral(263) = "entièrement"
        Abrev.Contracted(263) = "?rm"
        Abrev.BeginWord(263) = False
        Abrev.EndWord(263) = True

        Abrev.Integral(264) = "environ"
        ' "environ" has EndWord True, unlike "encore", "enfin" and "ensuite" in this "?" group,
        ' which have both flags False.
        Abrev.Contracted(264) = "?v"
        Abrev.BeginWord(264) = False
        Abrev.EndWord(264) = True

        Abrev.Integral(265) = "espoir"
        ' "espoir" is "5r", and "espérance" (267) adds "c" to it, so "espérance" is built on the
        ' contraction of a different word. "esprit" is "e!" (266), the one es- row here that does
        ' not start with "5".
        Abrev.Contracted(265) = "5r"
        Abrev.BeginWord(265) = True
        Abrev.EndWord(265) = True

        Abrev.Integral(266) = "esprit"
        Abrev.Contracted(266) = "e!"
        Abrev.BeginWord(266) = False
        Abrev.EndWord(266) = True

        Abrev.Integral(267) = "espérance"
        Abrev.Contracted(267) = "5rc"
        Abrev.BeginWord(267) = True
        Abrev.EndWord(267) = True

        Abrev.Integral(268) = "espèce"
        Abrev.Contracted(268) = "5p"
        Abrev.BeginWord(268) = False
        Abrev.EndWord(268) = True

        Abrev.Integral(269) = "essentiel"
        ' "essentiel", "essentielle" and "essentiellement" follow the l, ll and lm pattern of the
        ' conditionnel rows. All three have BeginWord False.
        Abrev.Contracted(269) = "5l"
        Abrev.BeginWord(269) = False
        Abrev.EndWord(269) = True

        Abrev.Integral(270) = "essentielle"
        Abrev.Contracted(270) = "5ll"
        Abrev.BeginWord(270) = False
        Abrev.EndWord(270) = True

        Abrev.Integral(271) = "essentiellement"
        Abrev.Contracted(271) = "5lm"
        Abrev.BeginWord(271) = False
        Abrev.EndWord(271) = False

        Abrev.Integral(272) = "est"
        Abrev.Contracted(272) = "5"
        Abrev.BeginWord(272) = False
        Abrev.EndWord(272) = False

        Abrev.Integral(273) = "et"
        Abrev.Contracted(273) = "ù"
        Abrev.BeginWord(273) = False
        Abrev.EndWord(273) = False

        ' Contracted equals Integral, so substituting this entry leaves the text unchanged.
        Abrev.Integral(274) = "eu"
        Abrev.Contracted(274) = "eu"
        Abrev.BeginWord(274) = False
        Abrev.EndWord(274) = False

        Abrev.Integral(275) = "excellence"
        ' Every contraction from "excellence" to "extérieurement" (275 to 301) begins with "x".
        ' Within that run, "excès" "xc" is a prefix of "xcf", "xcv", "xcvm" and "xcit0s".
        Abrev.Contracted(275) = "xlc"
        Abrev.BeginWord(275) = False
        Abrev.EndWord(275) = True

        Abrev.Integral(276) = "excellent"
        Abrev.Contracted(276) = "xl"
        Abrev.BeginWord(276) = False
        Abrev.EndWord(276) = True

        Abrev.Integral(277) = "excessif"
        Abrev.Contracted(277) = "xcf"
        Abrev.BeginWord(277) = False
        Abrev.EndWord(277) = True

        Abrev.Integral(278) = "excessive"
        Abrev.Contracted(278) = "xcv"
        Abrev.BeginWord(278) = False
        Abrev.EndWord(278) = True

        Abrev.Integral(279) = "excessivement"
        Abrev.Contracted(279) = "xcvm"
        Abrev.BeginWord(279) = False
        Abrev.EndWord(279) = False

        Abrev.Integral(280) = "excès"
        Abrev.Contracted(280) = "xc"
        Abrev.BeginWord(280) = False
        Abrev.EndWord(280) = False

        Abrev.Integral(281) = "excitions"
        Abrev.Contracted(281) = "xcit0s"
        Abrev.BeginWord(281) = True
        Abrev.EndWord(281) = False

        Abrev.Integral(282) = "exercice"
        Abrev.Contracted(282) = "x"""
        Abrev.BeginWord(282) = True
        Abrev.EndWord(282) = True

        Abrev.Integral(283) = "explicatif"
        Abrev.Contracted(283) = "x6f"
        Abrev.BeginWord(283) = False
        Abrev.EndWord(283) = True

        Abrev.Integral(284) = "explication"
        ' "explication" has BeginWord True, whereas "explicatif" and "explicative" have it False.
        ' All three rows have EndWord True.
        Abrev.Contracted(284) = "x6"
        Abrev.BeginWord(284) = True
        Abrev.EndWord(284) = True

        Abrev.Integral(285) = "explicative"
        Abrev.Contracted(285) = "x6v"
        Abrev.BeginWord(285) = False
        Abrev.EndWord(285) = True

        Abrev.Integral(286) = "explicitions"
        Abrev.Contracted(286) = "xëicit0s"
        Abrev.BeginWord(286) = False
        Abrev.EndWord(286) = False

        Abrev.Integral(287) = "expressif"
        Abrev.Contracted(287) = "x!f"
        Abrev.BeginWord(287) = True
        Abrev.EndWord(287) = True

        Abrev.Integral(288) = "expression"
        Abrev.Contracted(288) = "x!"
        Abrev.BeginWord(288) = True
        Abrev.EndWord(288) = True

        Abrev.Integral(289) = "expressive"
        Abrev.Contracted(289) = "x!v"
        Abrev.BeginWord(289) = True
        Abrev.EndWord(289) = True

        Abrev.Integral(290) = "expressivement"
        Abrev.Contracted(290) = "x!vm"
        Abrev.BeginWord(290) = False
        Abrev.EndWord(290) = False

        Abrev.Integral(291) = "expérience"
        Abrev.Contracted(291) = "xp"
        Abrev.BeginWord(291) = True
        Abrev.EndWord(291) = True

        Abrev.Integral(292) = "expérimental"
        Abrev.Contracted(292) = "xpl"
        Abrev.BeginWord(292) = True
        Abrev.EndWord(292) = True

        Abrev.Integral(293) = "expérimentalement"
        Abrev.Contracted(293) = "xplm"
        Abrev.BeginWord(293) = False
        Abrev.EndWord(293) = False

        Abrev.Integral(294) = "expérimentateur"
        Abrev.Contracted(294) = "xp$"
        Abrev.BeginWord(294) = False
        Abrev.EndWord(294) = True

        Abrev.Integral(295) = "expérimentation"
        Abrev.Contracted(295) = "xp1"
        Abrev.BeginWord(295) = False
        Abrev.EndWord(295) = True

        Abrev.Integral(296) = "expérimentaux"
        ' "expérimentaux", 13 letters, becomes "xpx", 3 characters. Every row from 291 to 296
        ' starts with "xp", the contraction of "expérience", including "expérimentateur" "xp$" and
        ' "expérimentation" "xp1".
        Abrev.Contracted(296) = "xpx"
        Abrev.BeginWord(296) = False
        Abrev.EndWord(296) = False

        Abrev.Integral(297) = "extrémité"
        Abrev.Contracted(297) = "x`t"
        Abrev.BeginWord(297) = False
        Abrev.EndWord(297) = True

        Abrev.Integral(298) = "extrême"
        Abrev.Contracted(298) = "x`"
        Abrev.BeginWord(298) = False
        Abrev.EndWord(298) = True

        Abrev.Integral(299) = "extrêmement"
        Abrev.Contracted(299) = "x`m"
        Abrev.BeginWord(299) = False
        Abrev.EndWord(299) = False

        Abrev.Integral(300) = "extérieur"
        ' "extérieur" "xt", "intérieur" "*t" (444) and "inférieur" "*f" (434) each pair a prefix
        ' sign with one letter, and their adverbs add "m". "infériorité" "*ft" (436) adds "t" to
        ' "*f" like the other -té rows.
        Abrev.Contracted(300) = "xt"
        Abrev.BeginWord(300) = False
        Abrev.EndWord(300) = True

        Abrev.Integral(301) = "extérieurement"
        Abrev.Contracted(301) = "xtm"
        Abrev.BeginWord(301) = False
        Abrev.EndWord(301) = False

        Abrev.Integral(302) = "facile"
        ' "facile", "facilement" and "facilité" are "fc", "fcm" and "fct". "facilitions" (304)
        ' keeps its letters as "facilit0s" and does not reuse "fc".
        Abrev.Contracted(302) = "fc"
        Abrev.BeginWord(302) = False
        Abrev.EndWord(302) = True

        Abrev.Integral(303) = "facilement"
        Abrev.Contracted(303) = "fcm"
        Abrev.BeginWord(303) = False
        Abrev.EndWord(303) = False

        Abrev.Integral(304) = "facilitions"
        Abrev.Contracted(304) = "facilit0s"
        Abrev.BeginWord(304) = False
        Abrev.EndWord(304) = False

        Abrev.Integral(305) = "facilité"
        Abrev.Contracted(305) = "fct"
        Abrev.BeginWord(305) = False
        Abrev.EndWord(305) = True

        ' A one-letter contraction, like "k", "b", "c", "d", "i", "j", "l" and "z" elsewhere. That
        ' letter is also the first character of many other contractions in the table.
        Abrev.Integral(306) = "faire"
        Abrev.Contracted(306) = "f"
        Abrev.BeginWord(306) = False
        Abrev.EndWord(306) = False

        Abrev.Integral(307) = "faut"
        ' "faut" is "ft", and "faute" is "fte", which keeps its final "e". "faut" has both flags
        ' True, while "faute" has only EndWord True.
        Abrev.Contracted(307) = "ft"
        Abrev.BeginWord(307) = True
        Abrev.EndWord(307) = True

        Abrev.Integral(308) = "faute"
        Abrev.Contracted(308) = "fte"
        Abrev.BeginWord(308) = False
        Abrev.EndWord(308) = True

        Abrev.Integral(309) = "faveur"
        ' "faveur" "fv" is the stem of "favorable" "fv>" and "favorablement" "fv>m". All three
        ' rows have BeginWord True.
        Abrev.Contracted(309) = "fv"
        Abrev.BeginWord(309) = True
        Abrev.EndWord(309) = True

        Abrev.Integral(310) = "favorable"
        Abrev.Contracted(310) = "fv>"
        Abrev.BeginWord(310) = True
        Abrev.EndWord(310) = True

        Abrev.Integral(311) = "favorablement"
        Abrev.Contracted(311) = "fv>m"
        Abrev.BeginWord(311) = True
        Abrev.EndWord(311) = False

        Abrev.Integral(312) = "femme"
        ' "femme" is "fm", which also begins "féminin" "fm*" (338) and "féminine" "fmn" (339),
        ' although the words share only their first letter and "m".
        Abrev.Contracted(312) = "fm"
        Abrev.BeginWord(312) = False
        Abrev.EndWord(312) = True

        Abrev.Integral(313) = "fidélité"
        Abrev.Contracted(313) = "fdt"
        Abrev.BeginWord(313) = True
        Abrev.EndWord(313) = True

        Abrev.Integral(314) = "fidèle"
        Abrev.Contracted(314) = "fd"
        Abrev.BeginWord(314) = True
        Abrev.EndWord(314) = True

        Abrev.Integral(315) = "fidèlement"
        Abrev.Contracted(315) = "fdm"
        Abrev.BeginWord(315) = False
        Abrev.EndWord(315) = False

        Abrev.Integral(316) = "figuration"
        ' "figuration" adds "1" to "fg", the contraction of "figure" on the next row. Both rows
        ' have both flags True.
        Abrev.Contracted(316) = "fg1"
        Abrev.BeginWord(316) = True
        Abrev.EndWord(316) = True

        Abrev.Integral(317) = "figure"
        Abrev.Contracted(317) = "fg"
        Abrev.BeginWord(317) = True
        Abrev.EndWord(317) = True

        Abrev.Integral(318) = "fille"
        Abrev.Contracted(318) = "fl"
        Abrev.BeginWord(318) = False
        Abrev.EndWord(318) = True

        Abrev.Integral(319) = "fils"
        Abrev.Contracted(319) = "fs"
        Abrev.BeginWord(319) = False
        Abrev.EndWord(319) = False

        Abrev.Integral(320) = "fonction"
        ' "fonction" is "f+", and the four derived rows add "r", "l", "ll" and "m".
        ' "fonctionnement" has EndWord True, unlike the adverb rows ending in "m" such as
        ' "bravement" (77).
        Abrev.Contracted(320) = "f+"
        Abrev.BeginWord(320) = False
        Abrev.EndWord(320) = True

        Abrev.Integral(321) = "fonctionnaire"
        Abrev.Contracted(321) = "f+r"
        Abrev.BeginWord(321) = False
        Abrev.EndWord(321) = True

        Abrev.Integral(322) = "fonctionnel"
        Abrev.Contracted(322) = "f+l"
        Abrev.BeginWord(322) = False
        Abrev.EndWord(322) = True

        Abrev.Integral(323) = "fonctionnelle"
        Abrev.Contracted(323) = "f+ll"
        Abrev.BeginWord(323) = False
        Abrev.EndWord(323) = True

        Abrev.Integral(324) = "fonctionnement"
        Abrev.Contracted(324) = "f+m"
        Abrev.BeginWord(324) = False
        Abrev.EndWord(324) = True

        Abrev.Integral(325) = "force"
        ' "force" is "fo" and "forcément" is "fom". BeginWord is True for "force" and False for
        ' "forcément".
        Abrev.Contracted(325) = "fo"
        Abrev.BeginWord(325) = True
        Abrev.EndWord(325) = True

        Abrev.Integral(326) = "forcément"
        Abrev.Contracted(326) = "fom"
        Abrev.BeginWord(326) = False
        Abrev.EndWord(326) = False

        Abrev.Integral(327) = "fortune"
        Abrev.Contracted(327) = "fn"
        Abrev.BeginWord(327) = True
        Abrev.EndWord(327) = True

        Abrev.Integral(328) = "fraternel"
        ' The fraternel rows "frl", "frll", "frlm" and "frt" begin with "fr", the contraction of
        ' "frère" (336). "frère" has BeginWord True, while these four rows have it False.
        Abrev.Contracted(328) = "frl"
        Abrev.BeginWord(328) = False
        Abrev.EndWord(328) = True

        Abrev.Integral(329) = "fraternelle"
        Abrev.Contracted(329) = "frll"
        Abrev.BeginWord(329) = False
        Abrev.EndWord(329) = True

        Abrev.Integral(330) = "fraternellement"
        Abrev.Contracted(330) = "frlm"
        Abrev.BeginWord(330) = False
        Abrev.EndWord(330) = False

        Abrev.Integral(331) = "fraternité"
        Abrev.Contracted(331) = "frt"
        Abrev.BeginWord(331) = False
        Abrev.EndWord(331) = True

        Abrev.Integral(332) = "fréquemment"
        Abrev.Contracted(332) = "fqm"
        Abrev.BeginWord(332) = False
        Abrev.EndWord(332) = False

        Abrev.Integral(333) = "fréquence"
        Abrev.Contracted(333) = "fqc"
        Abrev.BeginWord(333) = False
        Abrev.EndWord(333) = True

        Abrev.Integral(334) = "fréquent"
        Abrev.Contracted(334) = "fq"
        Abrev.BeginWord(334) = False
        Abrev.EndWord(334) = True

        Abrev.Integral(335) = "fréquentation"
        Abrev.Contracted(335) = "fq1"
        Abrev.BeginWord(335) = False
        Abrev.EndWord(335) = True

        Abrev.Integral(336) = "frère"
        Abrev.Contracted(336) = "fr"
        Abrev.BeginWord(336) = True
        Abrev.EndWord(336) = True

        Abrev.Integral(337) = "félicitions"
        Abrev.Contracted(337) = "félicit0s"
        Abrev.BeginWord(337) = False
        Abrev.EndWord(337) = False

        Abrev.Integral(338) = "féminin"
        Abrev.Contracted(338) = "fm*"
        Abrev.BeginWord(338) = False
        Abrev.EndWord(338) = True

        Abrev.Integral(339) = "féminine"
        Abrev.Contracted(339) = "fmn"
        Abrev.BeginWord(339) = False
        Abrev.EndWord(339) = True

        Abrev.Integral(340) = "fête"
        Abrev.Contracted(340) = "f2"
        Abrev.BeginWord(340) = False
        Abrev.EndWord(340) = True

        Abrev.Integral(341) = "garde"
        Abrev.Contracted(341) = "gd"
        Abrev.BeginWord(341) = True
        Abrev.EndWord(341) = True

        Abrev.Integral(342) = "gloire"
        Abrev.Contracted(342) = "gr"
        Abrev.BeginWord(342) = False
        Abrev.EndWord(342) = True

        Abrev.Integral(343) = "glorieuse"
        Abrev.Contracted(343) = "grse"
        Abrev.BeginWord(343) = False
        Abrev.EndWord(343) = True

        Abrev.Integral(344) = "glorieusement"
        Abrev.Contracted(344) = "grsm"
        Abrev.BeginWord(344) = False
        Abrev.EndWord(344) = False

        Abrev.Integral(345) = "glorieux"
        Abrev.Contracted(345) = "grx"
        Abrev.BeginWord(345) = False
        Abrev.EndWord(345) = False

        Abrev.Integral(346) = "gouvernement"
        ' "gouvernement", 12 letters, becomes "gv". "gouverneur" is "gv$" (349), so the -eur noun
        ' shares the stem of "gouvernement" rather than having a stem of its own.
        Abrev.Contracted(346) = "gv"
        Abrev.BeginWord(346) = False
        Abrev.EndWord(346) = True

        Abrev.Integral(347) = "gouvernemental"
        Abrev.Contracted(347) = "gvl"
        Abrev.BeginWord(347) = False
        Abrev.EndWord(347) = True

        Abrev.Integral(348) = "gouvernementaux"
        Abrev.Contracted(348) = "gvx"
        Abrev.BeginWord(348) = False
        Abrev.EndWord(348) = False

        Abrev.Integral(349) = "gouverneur"
        Abrev.Contracted(349) = "gv$"
        Abrev.BeginWord(349) = False
        Abrev.EndWord(349) = True

        Abrev.Integral(350) = "gracieuse"
        ' "gracieuse" is "7cse": "7c", the contraction of "grâce" (363), plus the "se" of the
        ' -euse rows. "gracieusement" "7csm" and "gracieux" "7cx" follow. BeginWord is True for
        ' "gracieuse" and "gracieux" but False for the adverb.
        Abrev.Contracted(350) = "7cse"
        Abrev.BeginWord(350) = True
        Abrev.EndWord(350) = True

        Abrev.Integral(351) = "gracieusement"
        Abrev.Contracted(351) = "7csm"
        Abrev.BeginWord(351) = False
        Abrev.EndWord(351) = False

        Abrev.Integral(352) = "gracieux"
        Abrev.Contracted(352) = "7cx"
        Abrev.BeginWord(352) = True
        Abrev.EndWord(352) = False

        Abrev.Integral(353) = "grande"
        Abrev.Contracted(353) = "7d"
        Abrev.BeginWord(353) = False
        Abrev.EndWord(353) = True

        Abrev.Integral(354) = "grandement"
        Abrev.Contracted(354) = "7dm"
        Abrev.BeginWord(354) = False
        Abrev.EndWord(354) = False

        Abrev.Integral(355) = "grandeur"
        Abrev.Contracted(355) = "7$"
        Abrev.BeginWord(355) = False
        Abrev.EndWord(355) = True

        ' The digit 7 is the whole contraction of "grand", and it begins the rows for "grande",
        ' "grandeur", "grave", "groupe", "grâce" and "gracieuse". It also appears in "à7" (104),
        ' "d7" (195) and ":7" (160), so 7 in Contracted is not only this entry.
        Abrev.Integral(356) = "grand"
        Abrev.Contracted(356) = "7"
        Abrev.BeginWord(356) = False
        Abrev.EndWord(356) = True

        Abrev.Integral(357) = "grave"
        Abrev.Contracted(357) = "7v"
        Abrev.BeginWord(357) = False
        Abrev.EndWord(357) = True

        Abrev.Integral(358) = "gravement"
        Abrev.Contracted(358) = "7vm"
        Abrev.BeginWord(358) = False
        Abrev.EndWord(358) = False

        ' "gravitions" begins with ï, whereas its neighbours "grave" (357) and "gravité" (360)
        ' begin with 7.
        Abrev.Integral(359) = "gravitions"
        Abrev.Contracted(359) = "ïavit0s"
        Abrev.BeginWord(359) = False
        Abrev.EndWord(359) = False

        Abrev.Integral(360) = "gravité"
        Abrev.Contracted(360) = "7vt"
        Abrev.BeginWord(360) = False
        Abrev.EndWord(360) = True

        Abrev.Integral(361) = "groupe"
        Abrev.Contracted(361) = "7p"
        Abrev.BeginWord(361) = True
        Abrev.EndWord(361) = True

        Abrev.Integral(362) = "groupement"
        Abrev.Contracted(362) = "7pm"
        Abrev.BeginWord(362) = True
        Abrev.EndWord(362) = True

        Abrev.Integral(363) = "grâce"
        Abrev.Contracted(363) = "7c"
        Abrev.BeginWord(363) = False
        Abrev.EndWord(363) = False

        Abrev.Integral(364) = "guerre"
        Abrev.Contracted(364) = "g"""
        Abrev.BeginWord(364) = False
        Abrev.EndWord(364) = True

        Abrev.Integral(365) = "guère"
        Abrev.Contracted(365) = "gè"
        Abrev.BeginWord(365) = False
        Abrev.EndWord(365) = False

        Abrev.Integral(366) = "général"
        ' "général" is "gn", with "m", "1", "t" and "x" endings on rows 367 to 370. The généreux
        ' rows 371 to 374, "gse", "gsm", "gx" and "gst", do not use "gn", although both words
        ' begin "génér".
        Abrev.Contracted(366) = "gn"
        Abrev.BeginWord(366) = False
        Abrev.EndWord(366) = True

        Abrev.Integral(367) = "généralement"
        Abrev.Contracted(367) = "gnm"
        Abrev.BeginWord(367) = False
        Abrev.EndWord(367) = False

        Abrev.Integral(368) = "généralisation"
        Abrev.Contracted(368) = "gn1"
        Abrev.BeginWord(368) = False
        Abrev.EndWord(368) = True

        Abrev.Integral(369) = "généralité"
        Abrev.Contracted(369) = "gnt"
        Abrev.BeginWord(369) = False
        Abrev.EndWord(369) = True

        Abrev.Integral(370) = "généraux"
        Abrev.Contracted(370) = "gnx"
        Abrev.BeginWord(370) = False
        Abrev.EndWord(370) = False

        Abrev.Integral(371) = "généreuse"
        Abrev.Contracted(371) = "gse"
        Abrev.BeginWord(371) = False
        Abrev.EndWord(371) = True

        Abrev.Integral(372) = "généreusement"
        Abrev.Contracted(372) = "gsm"
        Abrev.BeginWord(372) = False
        Abrev.EndWord(372) = False

        Abrev.Integral(373) = "généreux"
        Abrev.Contracted(373) = "gx"
        Abrev.BeginWord(373) = False
        Abrev.EndWord(373) = False

        Abrev.Integral(374) = "générosité"
        Abrev.Contracted(374) = "gst"
        Abrev.BeginWord(374) = False
        Abrev.EndWord(374) = True

        Abrev.Integral(375) = "habilitions"
        ' "habilitions" and "héritions" (417) have BeginWord True, whereas "habitions" and
        ' "hésitions" have both flags False.
        Abrev.Contracted(375) = "habilit0s"
        Abrev.BeginWord(375) = True
        Abrev.EndWord(375) = False

        Abrev.Integral(376) = "habitions"
        Abrev.Contracted(376) = "habit0s"
        Abrev.BeginWord(376) = False
        Abrev.EndWord(376) = False

        Abrev.Integral(377) = "habitude"
        ' "habitude" "hb" is the stem of "habituel", "habituelle" and "habituellement" (378 to
        ' 380). Those three rows have BeginWord True, while "habitude" has it False.
        Abrev.Contracted(377) = "hb"
        Abrev.BeginWord(377) = False
        Abrev.EndWord(377) = True

        Abrev.Integral(378) = "habituel"
        Abrev.Contracted(378) = "hbl"
        Abrev.BeginWord(378) = True
        Abrev.EndWord(378) = True

        Abrev.Integral(379) = "habituelle"
        Abrev.Contracted(379) = "hbll"
        Abrev.BeginWord(379) = True
        Abrev.EndWord(379) = True

        Abrev.Integral(380) = "habituellement"
        Abrev.Contracted(380) = "hblm"
        Abrev.BeginWord(380) = True
        Abrev.EndWord(380) = False

        Abrev.Integral(381) = "hasard"
        ' "hasard" "hd" takes "se" and "x" for "hasardeuse" and "hasardeux". This family has no
        ' adverb row.
        Abrev.Contracted(381) = "hd"
        Abrev.BeginWord(381) = False
        Abrev.EndWord(381) = True

        Abrev.Integral(382) = "hasardeuse"
        Abrev.Contracted(382) = "hdse"
        Abrev.BeginWord(382) = False
        Abrev.EndWord(382) = True

        Abrev.Integral(383) = "hasardeux"
        Abrev.Contracted(383) = "hdx"
        Abrev.BeginWord(383) = False
        Abrev.EndWord(383) = False

        Abrev.Integral(384) = "heure"
        ' "heure" is "hr", but "heureuse", "heureusement" and "heureux" are "hse", "hsm" and "hx"
        ' and do not contain "hr". "horaire" "hrr" (402) does contain it, adding the "r" of the
        ' -aire rows.
        Abrev.Contracted(384) = "hr"
        Abrev.BeginWord(384) = False
        Abrev.EndWord(384) = True

        Abrev.Integral(385) = "heureuse"
        Abrev.Contracted(385) = "hse"
        Abrev.BeginWord(385) = False
        Abrev.EndWord(385) = True

        Abrev.Integral(386) = "heureusement"
        Abrev.Contracted(386) = "hsm"
        Abrev.BeginWord(386) = False
        Abrev.EndWord(386) = False

        Abrev.Integral(387) = "heureux"
        Abrev.Contracted(387) = "hx"
        Abrev.BeginWord(387) = False
        Abrev.EndWord(387) = False

        Abrev.Integral(388) = "hier"
        Abrev.Contracted(388) = "h"""
        Abrev.BeginWord(388) = False
        Abrev.EndWord(388) = False

        Abrev.Integral(389) = "histoire"
        Abrev.Contracted(389) = "ht"
        Abrev.BeginWord(389) = False
        Abrev.EndWord(389) = True

        Abrev.Integral(390) = "historique"
        ' "q" after a stem ends several -ique rows: "historique" "htq", "logique" "lgq" (481),
        ' "hypothétique" "hpq" (413) and "caractéristique" "céq" (85). Their adverbs add "m".
        Abrev.Contracted(390) = "htq"
        Abrev.BeginWord(390) = False
        Abrev.EndWord(390) = True

        Abrev.Integral(391) = "historiquement"
        Abrev.Contracted(391) = "htqm"
        Abrev.BeginWord(391) = False
        Abrev.EndWord(391) = False

        Abrev.Integral(392) = "hiver"
        Abrev.Contracted(392) = "hv"
        Abrev.BeginWord(392) = False
        Abrev.EndWord(392) = True

        Abrev.Integral(393) = "hommage"
        Abrev.Contracted(393) = "hg"
        Abrev.BeginWord(393) = False
        Abrev.EndWord(393) = True

        Abrev.Integral(394) = "homme"
        ' "hm" is the whole contraction of "homme" and the first two characters of "humain" "hm*"
        ' (408) and the rows after it. "homme" and the humain rows up to "humainement" (410) all
        ' have BeginWord True.
        Abrev.Contracted(394) = "hm"
        Abrev.BeginWord(394) = True
        Abrev.EndWord(394) = True

        Abrev.Integral(395) = "honneur"
        ' "honneur" "hn" is also the stem of "honorable" "hn>", "honorablement" "hn>m" and
        ' "honoraire" "hnr" (399 to 401).
        Abrev.Contracted(395) = "hn"
        Abrev.BeginWord(395) = True
        Abrev.EndWord(395) = True

        Abrev.Integral(396) = "honnête"
        Abrev.Contracted(396) = "h2"
        Abrev.BeginWord(396) = False
        Abrev.EndWord(396) = True

        Abrev.Integral(397) = "honnêtement"
        Abrev.Contracted(397) = "h2m"
        Abrev.BeginWord(397) = False
        Abrev.EndWord(397) = False

        Abrev.Integral(398) = "honnêteté"
        ' "honnêteté" adds "t" to "h2". It has BeginWord True, while "honnête" and "honnêtement"
        ' above have it False.
        Abrev.Contracted(398) = "h2t"
        Abrev.BeginWord(398) = True
        Abrev.EndWord(398) = True

        Abrev.Integral(399) = "honorable"
        Abrev.Contracted(399) = "hn>"
        Abrev.BeginWord(399) = True
        Abrev.EndWord(399) = True

        Abrev.Integral(400) = "honorablement"
        Abrev.Contracted(400) = "hn>m"
        Abrev.BeginWord(400) = True
        Abrev.EndWord(400) = False

        Abrev.Integral(401) = "honoraire"
        Abrev.Contracted(401) = "hnr"
        Abrev.BeginWord(401) = False
        Abrev.EndWord(401) = True

        Abrev.Integral(402) = "horaire"
        Abrev.Contracted(402) = "hrr"
        Abrev.BeginWord(402) = False
        Abrev.EndWord(402) = True

        Abrev.Integral(403) = "horizon"
        ' "horizon" "hz" gives "horizontal" "hzl", "horizontalement" "hzlm", "horizontalité"
        ' "hzlt" and "horizontaux" "hzx". "horizontalement", 15 letters, becomes 4 characters.
        Abrev.Contracted(403) = "hz"
        Abrev.BeginWord(403) = False
        Abrev.EndWord(403) = True

        Abrev.Integral(404) = "horizontal"
        Abrev.Contracted(404) = "hzl"
        Abrev.BeginWord(404) = False
        Abrev.EndWord(404) = True

        Abrev.Integral(405) = "horizontalement"
        Abrev.Contracted(405) = "hzlm"
        Abrev.BeginWord(405) = False
        Abrev.EndWord(405) = False

        Abrev.Integral(406) = "horizontalité"
        Abrev.Contracted(406) = "hzlt"
        Abrev.BeginWord(406) = False
        Abrev.EndWord(406) = True

        Abrev.Integral(407) = "horizontaux"
        Abrev.Contracted(407) = "hzx"
        Abrev.BeginWord(407) = False
        Abrev.EndWord(407) = False

        Abrev.Integral(408) = "humain"
        Abrev.Contracted(408) = "hm*"
        Abrev.BeginWord(408) = True
        Abrev.EndWord(408) = True

        Abrev.Integral(409) = "humaine"
        Abrev.Contracted(409) = "hmn"
        Abrev.BeginWord(409) = True
        Abrev.EndWord(409) = True

        Abrev.Integral(410) = "humainement"
        Abrev.Contracted(410) = "hmnm"
        Abrev.BeginWord(410) = True
        Abrev.EndWord(410) = False

        Abrev.Integral(411) = "humanitaire"
        ' "humanitaire" "hmntr" and "humanité" "hmnt" build on "hmn", the contraction of the
        ' feminine "humaine", not on "hm*". Both have BeginWord False, unlike rows 408 to 410.
        Abrev.Contracted(411) = "hmntr"
        Abrev.BeginWord(411) = False
        Abrev.EndWord(411) = True

        Abrev.Integral(412) = "humanité"
        Abrev.Contracted(412) = "hmnt"
        Abrev.BeginWord(412) = False
        Abrev.EndWord(412) = True

        Abrev.Integral(413) = "hypothétique"
        Abrev.Contracted(413) = "hpq"
        Abrev.BeginWord(413) = False
        Abrev.EndWord(413) = True

        Abrev.Integral(414) = "hypothétiquement"
        Abrev.Contracted(414) = "hpqm"
        Abrev.BeginWord(414) = False
        Abrev.EndWord(414) = False

        Abrev.Integral(415) = "hypothèse"
        Abrev.Contracted(415) = "hp"
        Abrev.BeginWord(415) = False
        Abrev.EndWord(415) = True

        Abrev.Integral(416) = "hélas"
        ' "hélas" is "hl", with both flags False.
        Abrev.Contracted(416) = "hl"
        Abrev.BeginWord(416) = False
        Abrev.EndWord(416) = False

        Abrev.Integral(417) = "héritions"
        Abrev.Contracted(417) = "hérit0s"
        Abrev.BeginWord(417) = True
        Abrev.EndWord(417) = False

        Abrev.Integral(418) = "hésitions"
        Abrev.Contracted(418) = "hésit0s"
        Abrev.BeginWord(418) = False
        Abrev.EndWord(418) = False

        Abrev.Integral(419) = "idéal"
        ' "idéal" "idl" and "idée" "id" share "id". "idéalement" adds "m" to "idl", and "idéaux"
        ' replaces its "l" with "x".
        Abrev.Contracted(419) = "idl"
        Abrev.BeginWord(419) = False
        Abrev.EndWord(419) = True

        Abrev.Integral(420) = "idéalement"
        Abrev.Contracted(420) = "idlm"
        Abrev.BeginWord(420) = False
        Abrev.EndWord(420) = False

        Abrev.Integral(421) = "idéaux"
        Abrev.Contracted(421) = "idx"
        Abrev.BeginWord(421) = False
        Abrev.EndWord(421) = False

        Abrev.Integral(422) = "idée"
        Abrev.Contracted(422) = "id"
        Abrev.BeginWord(422) = False
        Abrev.EndWord(422) = True

        Abrev.Integral(423) = "il"
        Abrev.Contracted(423) = "i"
        Abrev.BeginWord(423) = False
        Abrev.EndWord(423) = True

        Abrev.Integral(424) = "image"
        ' "image" "ig" is the stem of "imaginable" "ig>", "imaginaire" "igr" and "imagination"
        ' "ig1", each adding one ending sign. Of the four rows, only "imaginable" has BeginWord
        ' True.
        Abrev.Contracted(424) = "ig"
        Abrev.BeginWord(424) = False
        Abrev.EndWord(424) = True

        Abrev.Integral(425) = "imaginable"
        Abrev.Contracted(425) = "ig>"
        Abrev.BeginWord(425) = True
        Abrev.EndWord(425) = True

        Abrev.Integral(426) = "imaginaire"
        Abrev.Contracted(426) = "igr"
        Abrev.BeginWord(426) = False
        Abrev.EndWord(426) = True

        Abrev.Integral(427) = "imagination"
        Abrev.Contracted(427) = "ig1"
        Abrev.BeginWord(427) = False
        Abrev.EndWord(427) = True

        Abrev.Integral(428) = "imitions"
        Abrev.Contracted(428) = "imit0s"
        Abrev.BeginWord(428) = False
        Abrev.EndWord(428) = False

        Abrev.Integral(429) = "immédiat"
        ' "immédiat" is "im", and "immédiatement" adds "m" to give "imm". "imitions" (428) also
        ' begins with "im", but there the two characters are the plain letters of the word.
        Abrev.Contracted(429) = "im"
        Abrev.BeginWord(429) = False
        Abrev.EndWord(429) = True

        Abrev.Integral(430) = "immédiatement"
        Abrev.Contracted(430) = "imm"
        Abrev.BeginWord(430) = False
        Abrev.EndWord(430) = False

        Abrev.Integral(431) = "impression"
        Abrev.Contracted(431) = "9!"
        Abrev.BeginWord(431) = True
        Abrev.EndWord(431) = True

        Abrev.Integral(432) = "impressionnable"
        Abrev.Contracted(432) = "9!>"
        Abrev.BeginWord(432) = False
        Abrev.EndWord(432) = True

        Abrev.Integral(433) = "incitions"
        Abrev.Contracted(433) = "*cit0s"
        Abrev.BeginWord(433) = False
        Abrev.EndWord(433) = False

        Abrev.Integral(434) = "inférieur"
        Abrev.Contracted(434) = "*f"
        Abrev.BeginWord(434) = False
        Abrev.EndWord(434) = True

        Abrev.Integral(435) = "inférieurement"
        Abrev.Contracted(435) = "*fm"
        Abrev.BeginWord(435) = False
        Abrev.EndWord(435) = False

        Abrev.Integral(436) = "infériorité"
        Abrev.Contracted(436) = "*ft"
        Abrev.BeginWord(436) = False
        Abrev.EndWord(436) = True

        Abrev.Integral(437) = "ingurgitions"
        Abrev.Contracted(437) = "*gurgit0s"
        Abrev.BeginWord(437) = False
        Abrev.EndWord(437) = False

        Abrev.Integral(438) = "inquiet"
        ' "inquiet" "*q", "inquiétude" "*qd" and "inquiète" "*è" share "*". The feminine ends in
        ' "è" rather than adding a letter to "*q".
        Abrev.Contracted(438) = "*q"
        Abrev.BeginWord(438) = False
        Abrev.EndWord(438) = True

        Abrev.Integral(439) = "inquiétude"
        Abrev.Contracted(439) = "*qd"
        Abrev.BeginWord(439) = False
        Abrev.EndWord(439) = True

        Abrev.Integral(440) = "inquiète"
        Abrev.Contracted(440) = "*è"
        Abrev.BeginWord(440) = False
        Abrev.EndWord(440) = True

        Abrev.Integral(441) = "intelligemment"
        Abrev.Contracted(441) = "*gm"
        Abrev.BeginWord(441) = False
        Abrev.EndWord(441) = False

        Abrev.Integral(442) = "intelligence"
        Abrev.Contracted(442) = "*gc"
        Abrev.BeginWord(442) = False
        Abrev.EndWord(442) = True

        Abrev.Integral(443) = "intelligent"
        Abrev.Contracted(443) = "*g"
        Abrev.BeginWord(443) = False
        Abrev.EndWord(443) = True

        Abrev.Integral(444) = "intérieur"
        Abrev.Contracted(444) = "*t"
        Abrev.BeginWord(444) = False
        Abrev.EndWord(444) = True

        Abrev.Integral(445) = "intérieurement"
        Abrev.Contracted(445) = "*tm"
        Abrev.BeginWord(445) = False
        Abrev.EndWord(445) = False

        Abrev.Integral(446) = "invitions"
        Abrev.Contracted(446) = "*vit0s"
        Abrev.BeginWord(446) = False
        Abrev.EndWord(446) = False

        Abrev.Integral(447) = "irritions"
        ' "irritions" is written "irrit0s" and keeps its first letters, unlike the in- rows just
        ' above, which start with "*".
        Abrev.Contracted(447) = "irrit0s"
        Abrev.BeginWord(447) = False
        Abrev.EndWord(447) = False

        Abrev.Integral(448) = "jadis"
        Abrev.Contracted(448) = "jd"
        Abrev.BeginWord(448) = False
        Abrev.EndWord(448) = False

        Abrev.Integral(449) = "jamais"
        ' "jadis" "jd", "jamais" "jm" and "je" "j" have both flags False. "je" is the one-letter
        ' row in this group.
        Abrev.Contracted(449) = "jm"
        Abrev.BeginWord(449) = False
        Abrev.EndWord(449) = False

        Abrev.Integral(450) = "je"
        Abrev.Contracted(450) = "j"
        Abrev.BeginWord(450) = False
        Abrev.EndWord(450) = False

        Abrev.Integral(451) = "jeune"
        Abrev.Contracted(451) = "jn"
        Abrev.BeginWord(451) = False
        Abrev.EndWord(451) = True

        Abrev.Integral(452) = "jour"
        Abrev.Contracted(452) = "jr"
        Abrev.BeginWord(452) = True
        Abrev.EndWord(452) = True

        Abrev.Integral(453) = "joyeuse"
        ' The joyeux rows, "jse", "jsm" and "jx", start with "j", the contraction of "je" (450),
        ' followed by the -euse, -eusement and -eux endings.
        Abrev.Contracted(453) = "jse"
        Abrev.BeginWord(453) = False
        Abrev.EndWord(453) = True

        Abrev.Integral(454) = "joyeusement"
        Abrev.Contracted(454) = "jsm"
        Abrev.BeginWord(454) = False
        Abrev.EndWord(454) = False

        Abrev.Integral(455) = "joyeux"
        Abrev.Contracted(455) = "jx"
        Abrev.BeginWord(455) = False
        Abrev.EndWord(455) = False

        Abrev.Integral(456) = "juge"
        Abrev.Contracted(456) = "jg"
        Abrev.BeginWord(456) = True
        Abrev.EndWord(456) = True

        Abrev.Integral(457) = "jugement"
        ' "jugement" has EndWord True, while "justement" (460) has it False. Both "jgm" and "jtm"
        ' add "m" to their stems.
        Abrev.Contracted(457) = "jgm"
        Abrev.BeginWord(457) = False
        Abrev.EndWord(457) = True

        Abrev.Integral(458) = "jusque"
        ' "jusque" "jq", "juste" "jt" and "justice" "jc" are each "j" plus one letter. "juste" and
        ' "justice" have both flags True, while "jusque" has both False.
        Abrev.Contracted(458) = "jq"
        Abrev.BeginWord(458) = False
        Abrev.EndWord(458) = False

        Abrev.Integral(459) = "juste"
        Abrev.Contracted(459) = "jt"
        Abrev.BeginWord(459) = True
        Abrev.EndWord(459) = True

        Abrev.Integral(460) = "justement"
        Abrev.Contracted(460) = "jtm"
        Abrev.BeginWord(460) = True
        Abrev.EndWord(460) = False

        Abrev.Integral(461) = "justice"
        Abrev.Contracted(461) = "jc"
        Abrev.BeginWord(461) = True
        Abrev.EndWord(461) = True

        Abrev.Integral(462) = "la"
        ' Inside a string literal an apostrophe is an ordinary character, not the start of a
        ' comment, so the contraction of "la" is the single character '.
        Abrev.Contracted(462) = "'"
        Abrev.BeginWord(462) = False
        Abrev.EndWord(462) = False

        Abrev.Integral(463) = "laquelle"
        ' "laquelle", 8 letters, becomes "lll", 3 characters. The plural "lesquelles" (467) adds
        ' "s" to it.
        Abrev.Contracted(463) = "lll"
        Abrev.BeginWord(463) = False
        Abrev.EndWord(463) = False

        Abrev.Integral(464) = "lecture"
        Abrev.Contracted(464) = "lr"
        Abrev.BeginWord(464) = True
        Abrev.EndWord(464) = True

        ' "ll" is a prefix of "lll" ("laquelle", 463), "llls" and "lls". It is also the ending of
        ' feminine rows such as "c:cll" (128), "5ll" (270), "frll" (329) and "hbll" (379), so the
        ' contraction strings are not prefix-free.
        Abrev.Integral(465) = "lequel"
        Abrev.Contracted(465) = "ll"
        Abrev.BeginWord(465) = False
        Abrev.EndWord(465) = False

        Abrev.Integral(466) = "les"
        Abrev.Contracted(466) = "%"
        Abrev.BeginWord(466) = False
        Abrev.EndWord(466) = False

        Abrev.Integral(467) = "lesquelles"
        Abrev.Contracted(467) = "llls"
        Abrev.BeginWord(467) = False
        Abrev.EndWord(467) = False

        Abrev.Integral(468) = "lesquels"
        Abrev.Contracted(468) = "lls"
        Abrev.BeginWord(468) = False
        Abrev.EndWord(468) = False

        Abrev.Integral(469) = "lettre"
        Abrev.Contracted(469) = "l`"
        Abrev.BeginWord(469) = False
        Abrev.EndWord(469) = True

        Abrev.Integral(470) = "le"
        Abrev.Contracted(470) = "l"
        Abrev.BeginWord(470) = False
        Abrev.EndWord(470) = True

        Abrev.Integral(471) = "liberté"
        ' Every contraction from "liberté" to "libéraux" (471 to 477) begins with "lb", the
        ' contraction of "libre". "libéral" "lbl" is then extended again to "lblt" and turned into
        ' "lbx", so the same letters carry two levels of endings.
        Abrev.Contracted(471) = "lbt"
        Abrev.BeginWord(471) = False
        Abrev.EndWord(471) = True

        Abrev.Integral(472) = "libre"
        Abrev.Contracted(472) = "lb"
        Abrev.BeginWord(472) = False
        Abrev.EndWord(472) = True

        Abrev.Integral(473) = "librement"
        Abrev.Contracted(473) = "lbm"
        Abrev.BeginWord(473) = False
        Abrev.EndWord(473) = False

        Abrev.Integral(474) = "libéral"
        Abrev.Contracted(474) = "lbl"
        Abrev.BeginWord(474) = False
        Abrev.EndWord(474) = True

        Abrev.Integral(475) = "libéralité"
        Abrev.Contracted(475) = "lblt"
        Abrev.BeginWord(475) = False
        Abrev.EndWord(475) = True

        Abrev.Integral(476) = "libération"
        Abrev.Contracted(476) = "lb1"
        Abrev.BeginWord(476) = True
        Abrev.EndWord(476) = True

        Abrev.Integral(477) = "libéraux"
        Abrev.Contracted(477) = "lbx"
        Abrev.BeginWord(477) = False
        Abrev.EndWord(477) = False

        ' The "=" character is also used by "besogne" "b=" (52), "digne" "d=" (217) and
        ' "magnifique" "m=" (500), so it is shared across unrelated rows.
        Abrev.Integral(478) = "ligne"
        Abrev.Contracted(478) = "l="
        Abrev.BeginWord(478) = True
        Abrev.EndWord(478) = True

        Abrev.Integral(479) = "limitions"
        Abrev.Contracted(479) = "limit0s"
        Abrev.BeginWord(479) = False
        Abrev.EndWord(479) = False

        Abrev.Integral(480) = "livre"
        Abrev.Contracted(480) = "lv"
        Abrev.BeginWord(480) = False
        Abrev.EndWord(480) = True

        Abrev.Integral(481) = "logique"
        ' "logique" "lgq" and "logiquement" "lgqm" both have BeginWord True. Only the adverb has
        ' EndWord False.
        Abrev.Contracted(481) = "lgq"
        Abrev.BeginWord(481) = True
        Abrev.EndWord(481) = True

        Abrev.Integral(482) = "logiquement"
        Abrev.Contracted(482) = "lgqm"
        Abrev.BeginWord(482) = True
        Abrev.EndWord(482) = False

        Abrev.Integral(483) = "loin"
        ' "loin" "ln" is the stem of "lointain" "ln*" and "lointaine" "lnn", and the feminine
        ' swaps "*" for "n". All three rows have EndWord True.
        Abrev.Contracted(483) = "ln"
        Abrev.BeginWord(483) = False
        Abrev.EndWord(483) = True

        Abrev.Integral(484) = "lointain"
        Abrev.Contracted(484) = "ln*"
        Abrev.BeginWord(484) = False
        Abrev.EndWord(484) = True

        Abrev.Integral(485) = "lointaine"
        Abrev.Contracted(485) = "lnn"
        Abrev.BeginWord(485) = False
        Abrev.EndWord(485) = True

        Abrev.Integral(486) = "longtemps"
        Abrev.Contracted(486) = "lt"
        Abrev.BeginWord(486) = False
        Abrev.EndWord(486) = False

        Abrev.Integral(487) = "lorsque"
        Abrev.Contracted(487) = "lq"
        Abrev.BeginWord(487) = False
        Abrev.EndWord(487) = False

        Abrev.Integral(488) = "lourd"
        ' "lourd" "ld" is the stem of "lourdement" "ldm" and "lourdeur" "ld$". Of the three, only
        ' the adverb has EndWord False.
        Abrev.Contracted(488) = "ld"
        Abrev.BeginWord(488) = False
        Abrev.EndWord(488) = True

        Abrev.Integral(489) = "lourdement"
        Abrev.Contracted(489) = "ldm"
        Abrev.BeginWord(489) = False
        Abrev.EndWord(489) = False

        Abrev.Integral(490) = "lourdeur"
        Abrev.Contracted(490) = "ld$"
        Abrev.BeginWord(490) = False
        Abrev.EndWord(490) = True

        ' Contracted is the digit 0 on its own. The same digit appears inside "a0" (4) and in the
        ' "0s" ending of the "-itions" rows, so a 0 in Contracted does not belong to this entry
        ' alone.
        Abrev.Integral(491) = "lui"
        Abrev.Contracted(491) = "0"
        Abrev.BeginWord(491) = False
        Abrev.EndWord(491) = False

        ' Flags differ within this family: "lumineuse" has EndWord True, while "lumineusement" and
        ' "lumineux" have it False. Each row's flags have to be checked on their own.
        Abrev.Integral(492) = "lumineuse"
        Abrev.Contracted(492) = "lmse"
        Abrev.BeginWord(492) = False
        Abrev.EndWord(492) = True

        Abrev.Integral(493) = "lumineusement"
        Abrev.Contracted(493) = "lmsm"
        Abrev.BeginWord(493) = False
        Abrev.EndWord(493) = False

        Abrev.Integral(494) = "lumineux"
        Abrev.Contracted(494) = "lmx"
        Abrev.BeginWord(494) = False
        Abrev.EndWord(494) = False

        Abrev.Integral(495) = "luminosité"
        ' "luminosité" is "lmst", and the lumineux rows above are "lmse", "lmsm" and "lmx". All of
        ' them build on "lm", the contraction of "lumière" at 496, which comes after them in the
        ' table.
        Abrev.Contracted(495) = "lmst"
        Abrev.BeginWord(495) = False
        Abrev.EndWord(495) = True

        Abrev.Integral(496) = "lumière"
        Abrev.Contracted(496) = "lm"
        Abrev.BeginWord(496) = False
        Abrev.EndWord(496) = True

        Abrev.Integral(497) = "madame"
        ' "madame" "md" and "mademoiselle" "mm" both have both flags False. "mademoiselle", 12
        ' letters, becomes 2 characters.
        Abrev.Contracted(497) = "md"
        Abrev.BeginWord(497) = False
        Abrev.EndWord(497) = False

        Abrev.Integral(498) = "mademoiselle"
        Abrev.Contracted(498) = "mm"
        Abrev.BeginWord(498) = False
        Abrev.EndWord(498) = False

        Abrev.Integral(499) = "magnificence"
        ' "magnificence" adds "c" to "m=", the contraction of "magnifique" on the last row, in the
        ' same way as the other -ence rows.
        Abrev.Contracted(499) = "m=c"
        Abrev.BeginWord(499) = False
        Abrev.EndWord(499) = True

        ' Index 500 is the highest index written here. If the arrays are larger, slots above it
        ' are left as they were.
        Abrev.Integral(500) = "magnifique"
        Abrev.Contracted(500) = "m="
        Abrev.BeginWord(500) = False
        Abrev.EndWord(500) = True

    End Sub

End Class
