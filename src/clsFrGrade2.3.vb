Partial Class clsFrGrade2

    ''' <summary>
    ''' This method fills indices 501 through 930 of the abbreviation table, 430 entries in all, and
    ''' writes no other index. Each entry is spread over four members of Abrev that share one index.
    ''' Integral holds the full word and Contracted its short form. BeginWord says whether the short
    ''' form may open a longer word, and EndWord whether it may close one. With both flags False the
    ''' short form stands for the whole word only. Nothing is read and nothing branches, so every
    ''' call assigns the same constants. Every index is written exactly once, so the order of the
    ''' statements does not change the final state; only the index number ties the four values of an
    ''' entry together. All four members must accept every index up to 930. A statement whose index
    ''' is rejected fails at that point, leaving the earlier entries written and the later ones not.
    ''' </summary>
    Private Sub LoadAbrevDic2()
        ' Every entry assigns all four members. Leaving one assignment out does not clear that
        ' slot: it keeps whatever it held before, and the four columns of the entry then disagree.
        ' Here the 14-letter word is stored with the 3-character short form "m=m", and with both
        ' flags False it applies to the whole word only.
        Abrev.Integral(501) = "magnifiquement"
        ' Besides this entry, "=" occurs in the short form of seigneur ("s=", 773) and is by
        ' itself the whole short form of été (923). The three values stay distinct as whole
        ' strings, but a test for "=" anywhere inside a Contracted value would meet all three.
        ' Here it sits between two "m" characters, so the value begins and ends with the same
        ' character.
        Abrev.Contracted(501) = "m=m"
        Abrev.BeginWord(501) = False
        Abrev.EndWord(501) = False

        ' Maintenant keeps its first letter and a "t", going from 10 letters to 2 characters. Like
        ' mais below, it has both flags False, so this pair covers the word standing alone and
        ' gives nothing to a longer word that starts or ends with the same letters.
        Abrev.Integral(502) = "maintenant"
        Abrev.Contracted(502) = "mt"
        Abrev.BeginWord(502) = False
        Abrev.EndWord(502) = False

        ' A short form can be a single character that also occurs as an ordinary letter inside
        ' words, as "x" does here for "mais". Both flags are False, so "x" stands only for the
        ' whole word; setting either flag to True would let it stand for "mais" at the edge of
        ' longer words as well.
        Abrev.Integral(503) = "mais"
        Abrev.Contracted(503) = "x"
        Abrev.BeginWord(503) = False
        Abrev.EndWord(503) = False

        ' Integral values keep their accented letters: é here, and è, ê, ô and à further on. Some
        ' short forms use them too, such as "mè" for mère, "ç" for pour and "è" for sans. These
        ' literals stay correct only while the source file is kept in an encoding that holds those
        ' letters. If the encoding is lost they become different characters and no longer equal
        ' the accented words.
        Abrev.Integral(504) = "malgré"
        ' The digit "7" appears in this method only in short forms whose Integral contains the
        ' letters "gr". These are this one, regret "r7" (742), regrétable "r7>" (743) and the
        ' progrès group from 694 to 698. All of them keep the digit right after their first
        ' character.
        Abrev.Contracted(504) = "m7"
        Abrev.BeginWord(504) = False
        Abrev.EndWord(504) = False

        ' Related words share a stem in their short forms. Malheur is "mh", and malheureuse,
        ' malheureusement and malheureux build on it as "mhse", "mhsm" and "mhx". The feminine
        ' adds "se", the form ending in x adds "x", and the adverb is the feminine with its final
        ' "e" replaced by "m". The same shape repeats for mystérieuse (535 to 537), nombreuse
        ' (554, 555), nécessiteuse (568, 569), officieuse (590 to 592), outrageuse (606 to 608)
        ' and populeuse (653, 654). Each entry holds its own copy of the stem, so changing "mh"
        ' here leaves the three related entries as they are.
        Abrev.Integral(505) = "malheur"
        Abrev.Contracted(505) = "mh"
        Abrev.BeginWord(505) = False
        ' Only EndWord is True for the stem, so "mh" may close a longer word or stand alone but
        ' may not open one. The derived forms do not inherit this pair. 506 keeps EndWord True,
        ' while 507 and 508 set both flags False and so cover only their own whole words.
        Abrev.EndWord(505) = True

        Abrev.Integral(506) = "malheureuse"
        Abrev.Contracted(506) = "mhse"
        Abrev.BeginWord(506) = False
        Abrev.EndWord(506) = True

        Abrev.Integral(507) = "malheureusement"
        Abrev.Contracted(507) = "mhsm"
        Abrev.BeginWord(507) = False
        Abrev.EndWord(507) = False

        Abrev.Integral(508) = "malheureux"
        Abrev.Contracted(508) = "mhx"
        Abrev.BeginWord(508) = False
        Abrev.EndWord(508) = False

        Abrev.Integral(509) = "manière"
        Abrev.Contracted(509) = "mn"
        Abrev.BeginWord(509) = False
        Abrev.EndWord(509) = True

        Abrev.Integral(510) = "mauvais"
        Abrev.Contracted(510) = "mv"
        Abrev.BeginWord(510) = False
        Abrev.EndWord(510) = True

        ' Many two-character short forms keep the first letter of the word and one later letter of
        ' it: mauvais "mv", meilleur "ml", manière "mn", merci "mc", mieux "mx", nombre "nb" and
        ' nature "nt". Because so many values are two characters long and share a first letter,
        ' neighbours such as "mv", "ml", "mn" and "mc" differ by a single character.
        Abrev.Integral(511) = "meilleur"
        Abrev.Contracted(511) = "ml"
        Abrev.BeginWord(511) = False
        Abrev.EndWord(511) = True

        ' With both flags True the short form may be used at the start or at the end of a longer
        ' word, as well as for the word alone. This is the widest setting a flag pair allows.
        Abrev.Integral(512) = "merci"
        Abrev.Contracted(512) = "mc"
        Abrev.BeginWord(512) = True
        Abrev.EndWord(512) = True

        ' The three-letter words mes, nos (556), pas (622), ses (780), tes (837) and vos (899)
        ' each keep only their first and last letters, giving "ms", "ns", "ps", "ss", "ts" and
        ' "vs". All six have both flags False, so none of these two-character values is offered
        ' for the start or end of a longer word.
        Abrev.Integral(513) = "mes"
        Abrev.Contracted(513) = "ms"
        Abrev.BeginWord(513) = False
        Abrev.EndWord(513) = False

        Abrev.Integral(514) = "mesdames"
        Abrev.Contracted(514) = "mds"
        Abrev.BeginWord(514) = False
        Abrev.EndWord(514) = False

        ' Mesdemoiselles, 14 letters, becomes "mms", 3 characters, the largest drop among the
        ' forms of address here. Mesdames goes from 8 letters to 3 and messieurs from 9 to 3. All
        ' four forms of address, with monsieur at 529, have both flags False.
        Abrev.Integral(515) = "mesdemoiselles"
        Abrev.Contracted(515) = "mms"
        Abrev.BeginWord(515) = False
        Abrev.EndWord(515) = False

        ' The plural "mrs" is the singular "mr" of monsieur with "s" added, although monsieur sits
        ' further down at 529. Nothing in the code links the two values. The relation holds only
        ' in the literal text, so an edit to either one must be made to the other by hand to keep
        ' it.
        Abrev.Integral(516) = "messieurs"
        Abrev.Contracted(516) = "mrs"
        Abrev.BeginWord(516) = False
        Abrev.EndWord(516) = False

        ' Contracted equals Integral here, so putting the short form in place of the word leaves
        ' the text unchanged.
        Abrev.Integral(517) = "met"
        Abrev.Contracted(517) = "met"
        Abrev.BeginWord(517) = False
        Abrev.EndWord(517) = False

        ' BeginWord True with EndWord False: the short form may open a longer word but not close
        ' it. The same pair is set at 547, 559, 561, 596, 650, 706, 734, 775, 834, 835, 879, 886,
        ' 889, 894, 896, 913 and 916.
        Abrev.Integral(518) = "mettre"
        Abrev.Contracted(518) = "m`"
        Abrev.BeginWord(518) = True
        Abrev.EndWord(518) = False

        ' The entries follow a rough alphabetical order of Integral, but "me" sits after mes,
        ' mesdames, mesdemoiselles, messieurs, met and mettre. In the same way "se" (783) follows
        ' "seulement", "son" (800) follows "sont", "te" (838) follows "tes" and "un" (876) follows
        ' "université".
        Abrev.Integral(519) = "me"
        Abrev.Contracted(519) = "m"
        Abrev.BeginWord(519) = False
        Abrev.EndWord(519) = True

        ' Every entry in this method whose Integral ends in "x" has EndWord False: mieux, vieux,
        ' prix, the "-eux" forms, the "-aux" plurals and nouveaux. Each of their short forms also
        ' ends in "x", as "mx" does here, so none of these values may be used to close a longer
        ' word.
        Abrev.Integral(520) = "mieux"
        Abrev.Contracted(520) = "mx"
        Abrev.BeginWord(520) = False
        Abrev.EndWord(520) = False

        Abrev.Integral(521) = "mission"
        Abrev.Contracted(521) = "m0"
        Abrev.BeginWord(521) = True
        Abrev.EndWord(521) = True

        ' Several words in "-aire" add "r" to a related stem: mission "m0" gives missionnaire
        ' "m0r", and question "q0" gives questionnaire "q0r". Likewise originaire "ogr" builds on
        ' origine "og", populaire "ppr" on population "pp", sommaire "swr" on somme "sw", and
        ' temporaire "tpr" on temps "tp". Volontaire "vor" builds on volonté "vo" and élémentaire
        ' "élr" on élément "él". Universitaire, utilitaire and égalitaire add "r" to the "-ité"
        ' forms "uvt", "ult" and "égt".
        Abrev.Integral(522) = "missionnaire"
        Abrev.Contracted(522) = "m0r"
        Abrev.BeginWord(522) = True
        Abrev.EndWord(522) = True

        Abrev.Integral(523) = "mobile"
        Abrev.Contracted(523) = "mb"
        Abrev.BeginWord(523) = True
        Abrev.EndWord(523) = True

        ' Several "-ation" nouns end their short form in "1" after a related stem. Mobile "mb"
        ' gives mobilisation "mb1", multiple "m6" gives multiplication "m61", simple "s6" gives
        ' simplification "s61", réel "rl" gives réalisation "rl1" and utile "ul" gives utilisation
        ' "ul1". Nation is "n1" on its own. The same digit is the whole short form of tout at 845.
        Abrev.Integral(524) = "mobilisation"
        Abrev.Contracted(524) = "mb1"
        Abrev.BeginWord(524) = True
        Abrev.EndWord(524) = True

        ' Nouns in "-ité" are mostly a related stem plus "t": mobile "mb" gives mobilité "mbt", 8
        ' letters down to 3 characters. The same holds for multiplicité "m6t", simplicité "s6t",
        ' nouveauté "nvt", pauvreté "pvt", rareté "rrt", utilité "ult" and possibilité "pbt". It
        ' also holds for probabilité "!bt", supériorité "spt", soudaineté "snt", nécessité "nct",
        ' égalité "égt" and unité "unt".
        Abrev.Integral(525) = "mobilité"
        Abrev.Contracted(525) = "mbt"
        Abrev.BeginWord(525) = True
        Abrev.EndWord(525) = True

        ' The "*" here is also the whole short form of si (784) and the second character of soin
        ' "s*" (791). Moins and si have both flags False, while soin has EndWord True.
        Abrev.Integral(526) = "moins"
        Abrev.Contracted(526) = "m*"
        Abrev.BeginWord(526) = False
        Abrev.EndWord(526) = False

        ' The "?" of moment is shared with momentanément "m?m", with pensée "p?" and its "-if" and
        ' "-ive" forms, and with renseignement "r?". Momentanément is moment plus "m", 13 letters
        ' down to 3. Moment keeps EndWord True while momentanément clears both flags.
        Abrev.Integral(527) = "moment"
        Abrev.Contracted(527) = "m?"
        Abrev.BeginWord(527) = False
        Abrev.EndWord(527) = True

        Abrev.Integral(528) = "momentanément"
        Abrev.Contracted(528) = "m?m"
        Abrev.BeginWord(528) = False
        Abrev.EndWord(528) = False

        Abrev.Integral(529) = "monsieur"
        Abrev.Contracted(529) = "mr"
        Abrev.BeginWord(529) = False
        Abrev.EndWord(529) = False

        ' The digit "6" ends the short forms of the three words here that end in "ple": multiple
        ' "m6", simple "s6" (785) and peuple "p6" (638). Each then serves as a stem. Multiple
        ' gives "m6$", "m61" and "m6t", simple gives "s6m", "s6t" and "s61", and peuple gives
        ' "p6m" for peuplement.
        Abrev.Integral(530) = "multiple"
        Abrev.Contracted(530) = "m6"
        Abrev.BeginWord(530) = False
        Abrev.EndWord(530) = True

        ' The short forms of several "-eur" nouns end in "$": multiplicateur is "m6$", the "m6" of
        ' multiple (530) plus "$". The same ending appears for observateur, producteur, profiteur,
        ' projecteur, rapporteur, réalisateur, rêveur, travailleur, utilisateur and voyageur, and
        ' for valeur (885) as "v$".
        Abrev.Integral(531) = "multiplicateur"
        Abrev.Contracted(531) = "m6$"
        Abrev.BeginWord(531) = True
        Abrev.EndWord(531) = True

        Abrev.Integral(532) = "multiplication"
        Abrev.Contracted(532) = "m61"
        Abrev.BeginWord(532) = True
        Abrev.EndWord(532) = True

        Abrev.Integral(533) = "multiplicité"
        Abrev.Contracted(533) = "m6t"
        Abrev.BeginWord(533) = False
        Abrev.EndWord(533) = True

        Abrev.Integral(534) = "musique"
        Abrev.Contracted(534) = "mq"
        Abrev.BeginWord(534) = False
        Abrev.EndWord(534) = True

        Abrev.Integral(535) = "mystérieuse"
        Abrev.Contracted(535) = "myse"
        Abrev.BeginWord(535) = False
        Abrev.EndWord(535) = True

        Abrev.Integral(536) = "mystérieusement"
        Abrev.Contracted(536) = "mysm"
        Abrev.BeginWord(536) = False
        Abrev.EndWord(536) = False

        Abrev.Integral(537) = "mystérieux"
        Abrev.Contracted(537) = "myx"
        Abrev.BeginWord(537) = False
        Abrev.EndWord(537) = False

        Abrev.Integral(538) = "mystère"
        Abrev.Contracted(538) = "my"
        Abrev.BeginWord(538) = False
        Abrev.EndWord(538) = True

        ' Entries ending in "itions" spell most of the word out and end the short form in "t0s":
        ' "méditions" (9 letters) becomes "médit0s" (7 characters). The group also holds
        ' méritions, nécessitions, plébiscitions, profitions, précipitions, préméditions,
        ' périclitions, ressuscitions, récitions, sollicitions, suscitions, visitions, évitions
        ' and ébruitions. Every one of them has EndWord False.
        Abrev.Integral(539) = "méditions"
        Abrev.Contracted(539) = "médit0s"
        Abrev.BeginWord(539) = False
        Abrev.EndWord(539) = False

        Abrev.Integral(540) = "méritions"
        Abrev.Contracted(540) = "mérit0s"
        Abrev.BeginWord(540) = False
        Abrev.EndWord(540) = False

        ' Here a 4-letter word becomes the single character "2". Single-character short forms are
        ' also set for mais, me, ne, nous, on, ou, par, plus, pour, puis, que, qui, quoi, rien,
        ' sans, se, si, son, sous, sur, te, tous, tout, un, vous and été. All of them have
        ' BeginWord False.
        Abrev.Integral(541) = "même"
        Abrev.Contracted(541) = "2"
        Abrev.BeginWord(541) = False
        Abrev.EndWord(541) = True

        ' The short form ends in "è" for mère, père "pè" (715) and ouvrière "8è" (612), each of
        ' whose Integral values contains "ère". The same character alone is the short form of sans
        ' at 772. Sans has both flags False, while these three have EndWord True.
        Abrev.Integral(542) = "mère"
        Abrev.Contracted(542) = "mè"
        Abrev.BeginWord(542) = False
        Abrev.EndWord(542) = True

        Abrev.Integral(543) = "naguère"
        Abrev.Contracted(543) = "ng"
        Abrev.BeginWord(543) = False
        Abrev.EndWord(543) = False

        ' The flags change across this one stem. Nation "n1" may only close a word, national "n1l"
        ' and nationalité "n1lt" may open or close one, and nationaux "n1x" may only open one.
        ' Each pair is set per entry, so a new form of this word needs its own two flags chosen
        ' explicitly.
        Abrev.Integral(544) = "nation"
        Abrev.Contracted(544) = "n1"
        Abrev.BeginWord(544) = False
        Abrev.EndWord(544) = True

        Abrev.Integral(545) = "national"
        Abrev.Contracted(545) = "n1l"
        Abrev.BeginWord(545) = True
        Abrev.EndWord(545) = True

        Abrev.Integral(546) = "nationalité"
        Abrev.Contracted(546) = "n1lt"
        Abrev.BeginWord(546) = True
        Abrev.EndWord(546) = True

        ' The "-aux" plural replaces the final "l" of the singular short form with "x": national
        ' "n1l" gives nationaux "n1x". The same holds for principal "!cl" and principaux "!cx",
        ' original "ogl" and originaux "ogx", sentimental "stml" and sentimentaux "stmx", and
        ' travail "`l" and travaux "`x". Égaux "égx" instead adds "x" to égal "ég".
        Abrev.Integral(547) = "nationaux"
        Abrev.Contracted(547) = "n1x"
        Abrev.BeginWord(547) = True
        Abrev.EndWord(547) = False

        ' Nature "nt" is the stem for naturel "ntl", to which naturelle and naturellement add
        ' their own endings. Nature and naturel both have both flags True, but the adverb
        ' naturellement clears them.
        Abrev.Integral(548) = "nature"
        Abrev.Contracted(548) = "nt"
        Abrev.BeginWord(548) = True
        Abrev.EndWord(548) = True

        ' Adjectives in "-el" form the feminine by doubling the last "l", and the adverb by adding
        ' "m" to the masculine: naturel "ntl", naturelle "ntll", naturellement "ntlm". The pattern
        ' repeats for nouvel, officiel, personnel, proportionnel, réel, tel, universel and
        ' éventuel. Quel and temporel have the feminine only.
        Abrev.Integral(549) = "naturel"
        Abrev.Contracted(549) = "ntl"
        Abrev.BeginWord(549) = True
        Abrev.EndWord(549) = True

        Abrev.Integral(550) = "naturelle"
        Abrev.Contracted(550) = "ntll"
        Abrev.BeginWord(550) = True
        Abrev.EndWord(550) = True

        Abrev.Integral(551) = "naturellement"
        Abrev.Contracted(551) = "ntlm"
        Abrev.BeginWord(551) = False
        Abrev.EndWord(551) = False

        Abrev.Integral(552) = "ne"
        Abrev.Contracted(552) = "n"
        Abrev.BeginWord(552) = False
        Abrev.EndWord(552) = False

        ' The flags narrow as the forms get longer. Nombre "nb" allows both positions, nombreuse
        ' "nbse" allows only the end of a word, and nombreux "nbx" allows neither. A change to one
        ' of these three pairs does not carry over to the others.
        Abrev.Integral(553) = "nombre"
        Abrev.Contracted(553) = "nb"
        Abrev.BeginWord(553) = True
        Abrev.EndWord(553) = True

        Abrev.Integral(554) = "nombreuse"
        Abrev.Contracted(554) = "nbse"
        Abrev.BeginWord(554) = False
        Abrev.EndWord(554) = True

        Abrev.Integral(555) = "nombreux"
        Abrev.Contracted(555) = "nbx"
        Abrev.BeginWord(555) = False
        Abrev.EndWord(555) = False

        Abrev.Integral(556) = "nos"
        Abrev.Contracted(556) = "ns"
        Abrev.BeginWord(556) = False
        Abrev.EndWord(556) = False

        ' Words ending in "tre" mostly end their short form in a backquote: mettre "m`", notre
        ' "n`", outre "8`" (609), titre "t`" (842), votre "v`" (900) and être "2`" (930). Vôtre at
        ' 910 is the one such word here written "v4", which keeps it a separate value from votre
        ' "v`".
        Abrev.Integral(557) = "notre"
        Abrev.Contracted(557) = "n`"
        Abrev.BeginWord(557) = False
        Abrev.EndWord(557) = False

        Abrev.Integral(558) = "nous"
        Abrev.Contracted(558) = "o"
        Abrev.BeginWord(558) = False
        Abrev.EndWord(558) = False

        ' Two stems serve this word. Nouveau, nouveaux and nouveauté build on "nv", while nouvel,
        ' nouvelle and nouvellement (562 to 564) build on "nl". Nouveau and nouveaux may open a
        ' longer word but not close one, the reverse of nouveauté, which may only close one.
        Abrev.Integral(559) = "nouveau"
        Abrev.Contracted(559) = "nv"
        Abrev.BeginWord(559) = True
        Abrev.EndWord(559) = False

        Abrev.Integral(560) = "nouveauté"
        Abrev.Contracted(560) = "nvt"
        Abrev.BeginWord(560) = False
        Abrev.EndWord(560) = True

        Abrev.Integral(561) = "nouveaux"
        Abrev.Contracted(561) = "nvx"
        Abrev.BeginWord(561) = True
        Abrev.EndWord(561) = False

        Abrev.Integral(562) = "nouvel"
        Abrev.Contracted(562) = "nl"
        Abrev.BeginWord(562) = False
        Abrev.EndWord(562) = True

        Abrev.Integral(563) = "nouvelle"
        Abrev.Contracted(563) = "nll"
        Abrev.BeginWord(563) = True
        Abrev.EndWord(563) = True

        Abrev.Integral(564) = "nouvellement"
        Abrev.Contracted(564) = "nlm"
        Abrev.BeginWord(564) = True
        Abrev.EndWord(564) = True

        Abrev.Integral(565) = "néanmoins"
        Abrev.Contracted(565) = "nm"
        Abrev.BeginWord(565) = False
        Abrev.EndWord(565) = False

        Abrev.Integral(566) = "nécessaire"
        Abrev.Contracted(566) = "nc"
        Abrev.BeginWord(566) = False
        Abrev.EndWord(566) = True

        ' Many "-ment" words are the short form of a related word with "m" added. Nécessaire "nc"
        ' (10 letters to 2) gives nécessairement "ncm" (14 letters to 3). Other pairs built the
        ' same way are ordinaire, pratique, probable, simple, seul, vive, égal and utile with
        ' their adverbs, and nouns such as placement "6cm" from place "6c". The "-eusement" forms
        ' at 507, 536, 591 and 607 replace a final "e" instead of adding one.
        Abrev.Integral(567) = "nécessairement"
        Abrev.Contracted(567) = "ncm"
        Abrev.BeginWord(567) = False
        Abrev.EndWord(567) = False

        Abrev.Integral(568) = "nécessiteuse"
        Abrev.Contracted(568) = "nctse"
        Abrev.BeginWord(568) = False
        Abrev.EndWord(568) = True

        Abrev.Integral(569) = "nécessiteux"
        Abrev.Contracted(569) = "nctx"
        Abrev.BeginWord(569) = False
        Abrev.EndWord(569) = False

        Abrev.Integral(570) = "nécessitions"
        Abrev.Contracted(570) = "néceèit0s"
        Abrev.BeginWord(570) = False
        Abrev.EndWord(570) = False

        Abrev.Integral(571) = "nécessité"
        Abrev.Contracted(571) = "nct"
        Abrev.BeginWord(571) = False
        Abrev.EndWord(571) = True

        ' The masculine "-if" ends in "f" and the feminine "-ive" ends in "v" on the same stem:
        ' objectif "ojf", objective "ojv". The same holds for pensif, primitif, productif,
        ' progressif, relatif, subjectif and vif. The feminine then takes "m" for the adverb and
        ' "t" for the "-ité" noun, as in "ojvm" and "ojvt".
        Abrev.Integral(572) = "objectif"
        Abrev.Contracted(572) = "ojf"
        Abrev.BeginWord(572) = True
        Abrev.EndWord(572) = True

        ' Several "-tion" and "-sion" nouns end in "0" after the short form of a related word.
        ' Objet "oj" (577) gives objection "oj0", produit "!d" gives production "!d0", progrès
        ' "!7" gives progression "!70" and projet "!j" gives projection "!j0". Mission "m0" and
        ' question "q0" put the "0" after a bare first letter. The "t0s" ending of the "-itions"
        ' group uses the same digit.
        Abrev.Integral(573) = "objection"
        Abrev.Contracted(573) = "oj0"
        Abrev.BeginWord(573) = False
        Abrev.EndWord(573) = True

        Abrev.Integral(574) = "objective"
        Abrev.Contracted(574) = "ojv"
        Abrev.BeginWord(574) = False
        Abrev.EndWord(574) = True

        Abrev.Integral(575) = "objectivement"
        Abrev.Contracted(575) = "ojvm"
        Abrev.BeginWord(575) = False
        Abrev.EndWord(575) = False

        Abrev.Integral(576) = "objectivité"
        Abrev.Contracted(576) = "ojvt"
        Abrev.BeginWord(576) = False
        Abrev.EndWord(576) = True

        Abrev.Integral(577) = "objet"
        Abrev.Contracted(577) = "oj"
        Abrev.BeginWord(577) = False
        Abrev.EndWord(577) = True

        ' Observation at 579 uses the bare "ob" as its whole short form, and observateur adds "$"
        ' to it. Both entries have both flags True, so each may open or close a longer word.
        Abrev.Integral(578) = "observateur"
        Abrev.Contracted(578) = "ob$"
        Abrev.BeginWord(578) = True
        Abrev.EndWord(578) = True

        Abrev.Integral(579) = "observation"
        Abrev.Contracted(579) = "ob"
        Abrev.BeginWord(579) = True
        Abrev.EndWord(579) = True

        ' Occasion "oc" is extended by "l" for occasionnelle and by "lm" for occasionnellement,
        ' which goes from 17 letters down to 4 characters. Occasion and occasionnelle may close a
        ' word, while the adverb clears both flags.
        Abrev.Integral(580) = "occasion"
        Abrev.Contracted(580) = "oc"
        Abrev.BeginWord(580) = False
        Abrev.EndWord(580) = True

        Abrev.Integral(581) = "occasionnelle"
        Abrev.Contracted(581) = "ocl"
        Abrev.BeginWord(581) = False
        Abrev.EndWord(581) = True

        Abrev.Integral(582) = "occasionnellement"
        Abrev.Contracted(582) = "oclm"
        Abrev.BeginWord(582) = False
        Abrev.EndWord(582) = False

        ' Integral spells this word with the two letters "o" and "e", not the "œ" ligature. A word
        ' typed with the ligature is a different string and does not equal this entry. The same
        ' spelling is used for oeuf, oeuvre, soeur (790) and voeu (892).
        Abrev.Integral(583) = "oeil"
        Abrev.Contracted(583) = "9il"
        Abrev.BeginWord(583) = False
        Abrev.EndWord(583) = False

        ' Where Integral has the letters "oe", the short form has "9" in that place for oeil
        ' "9il", oeuf "9uf" and voeu "v9u" (892), followed by the remaining letters. Oeuvre "9v"
        ' starts the same way but shortens the rest, and soeur "sr" (790) has no "9". The digit
        ' alone is the short form of son (800).
        Abrev.Integral(584) = "oeuf"
        Abrev.Contracted(584) = "9uf"
        Abrev.BeginWord(584) = False
        Abrev.EndWord(584) = True

        Abrev.Integral(585) = "oeuvre"
        Abrev.Contracted(585) = "9v"
        Abrev.BeginWord(585) = False
        Abrev.EndWord(585) = True

        Abrev.Integral(586) = "office"
        Abrev.Contracted(586) = "of"
        Abrev.BeginWord(586) = False
        Abrev.EndWord(586) = True

        Abrev.Integral(587) = "officiel"
        Abrev.Contracted(587) = "ofl"
        Abrev.BeginWord(587) = False
        Abrev.EndWord(587) = True

        Abrev.Integral(588) = "officielle"
        Abrev.Contracted(588) = "ofll"
        Abrev.BeginWord(588) = False
        Abrev.EndWord(588) = True

        Abrev.Integral(589) = "officiellement"
        Abrev.Contracted(589) = "oflm"
        Abrev.BeginWord(589) = False
        Abrev.EndWord(589) = False

        Abrev.Integral(590) = "officieuse"
        Abrev.Contracted(590) = "ofse"
        Abrev.BeginWord(590) = False
        Abrev.EndWord(590) = True

        Abrev.Integral(591) = "officieusement"
        Abrev.Contracted(591) = "ofsm"
        Abrev.BeginWord(591) = False
        Abrev.EndWord(591) = False

        Abrev.Integral(592) = "officieux"
        Abrev.Contracted(592) = "ofx"
        Abrev.BeginWord(592) = False
        Abrev.EndWord(592) = False

        ' The "+" of this entry recurs inside other short forms. It appears in raison "r+" and its
        ' derived forms at 733 to 735, in quiconque "q+" (729) and in volontiers "v+" (897). Only
        ' this entry uses it alone. On may close a longer word, while quiconque and volontiers
        ' clear both flags.
        Abrev.Integral(593) = "on"
        Abrev.Contracted(593) = "+"
        Abrev.BeginWord(593) = False
        Abrev.EndWord(593) = True

        Abrev.Integral(594) = "opinion"
        Abrev.Contracted(594) = "op"
        Abrev.BeginWord(594) = False
        Abrev.EndWord(594) = True

        ' The "<" character occurs in this method only here and in ordinairement "<dm" at 596.
        ' Both entries may open a longer word. The adjective may also close one, and the adverb
        ' may not.
        Abrev.Integral(595) = "ordinaire"
        Abrev.Contracted(595) = "<d"
        Abrev.BeginWord(595) = True
        Abrev.EndWord(595) = True

        Abrev.Integral(596) = "ordinairement"
        Abrev.Contracted(596) = "<dm"
        Abrev.BeginWord(596) = True
        Abrev.EndWord(596) = False

        Abrev.Integral(597) = "originaire"
        Abrev.Contracted(597) = "ogr"
        Abrev.BeginWord(597) = False
        Abrev.EndWord(597) = True

        Abrev.Integral(598) = "originairement"
        Abrev.Contracted(598) = "ogrm"
        Abrev.BeginWord(598) = False
        Abrev.EndWord(598) = False

        Abrev.Integral(599) = "original"
        Abrev.Contracted(599) = "ogl"
        Abrev.BeginWord(599) = False
        Abrev.EndWord(599) = True

        Abrev.Integral(600) = "originalement"
        Abrev.Contracted(600) = "oglm"
        Abrev.BeginWord(600) = False
        Abrev.EndWord(600) = False

        Abrev.Integral(601) = "originalité"
        Abrev.Contracted(601) = "oglt"
        Abrev.BeginWord(601) = False
        Abrev.EndWord(601) = True

        Abrev.Integral(602) = "originaux"
        Abrev.Contracted(602) = "ogx"
        Abrev.BeginWord(602) = False
        Abrev.EndWord(602) = False

        Abrev.Integral(603) = "origine"
        Abrev.Contracted(603) = "og"
        Abrev.BeginWord(603) = False
        Abrev.EndWord(603) = True

        ' Every Integral here that begins with "ou" has a short form beginning with "8". That
        ' covers ou itself, outrage and its three derived forms, outre, ouvrage, ouvrier and
        ' ouvrière. The digit also ends route "r8" at 756, whose Integral contains "ou".
        Abrev.Integral(604) = "ou"
        Abrev.Contracted(604) = "8"
        Abrev.BeginWord(604) = False
        Abrev.EndWord(604) = False

        ' Outrage is the "8`" of outre (609) followed by "g", and outrageuse, outrageusement and
        ' outrageux keep that three-character start. Outrageusement, 14 letters, becomes "8`gsm",
        ' 5 characters.
        Abrev.Integral(605) = "outrage"
        Abrev.Contracted(605) = "8`g"
        Abrev.BeginWord(605) = False
        Abrev.EndWord(605) = True

        Abrev.Integral(606) = "outrageuse"
        Abrev.Contracted(606) = "8`gse"
        Abrev.BeginWord(606) = False
        Abrev.EndWord(606) = True

        Abrev.Integral(607) = "outrageusement"
        Abrev.Contracted(607) = "8`gsm"
        Abrev.BeginWord(607) = False
        Abrev.EndWord(607) = False

        Abrev.Integral(608) = "outrageux"
        Abrev.Contracted(608) = "8`gx"
        Abrev.BeginWord(608) = False
        Abrev.EndWord(608) = False

        Abrev.Integral(609) = "outre"
        Abrev.Contracted(609) = "8`"
        Abrev.BeginWord(609) = False
        Abrev.EndWord(609) = True

        Abrev.Integral(610) = "ouvrage"
        Abrev.Contracted(610) = "8g"
        Abrev.BeginWord(610) = False
        Abrev.EndWord(610) = True

        ' Ouvrier "8v" differs from oeuvre "9v" (585) only in its first character. The feminine
        ' ouvrière is "8è", not a form built on "8v". Ouvrier and oeuvre both have EndWord True.
        Abrev.Integral(611) = "ouvrier"
        Abrev.Contracted(611) = "8v"
        Abrev.BeginWord(611) = False
        Abrev.EndWord(611) = True

        Abrev.Integral(612) = "ouvrière"
        Abrev.Contracted(612) = "8è"
        Abrev.BeginWord(612) = False
        Abrev.EndWord(612) = True

        Abrev.Integral(613) = "par"
        Abrev.Contracted(613) = "p"
        Abrev.BeginWord(613) = False
        Abrev.EndWord(613) = False

        Abrev.Integral(614) = "parfois"
        Abrev.Contracted(614) = "pf"
        Abrev.BeginWord(614) = False
        Abrev.EndWord(614) = True

        Abrev.Integral(615) = "parmi"
        Abrev.Contracted(615) = "pm"
        Abrev.BeginWord(615) = False
        Abrev.EndWord(615) = False

        Abrev.Integral(616) = "parole"
        Abrev.Contracted(616) = "pr"
        Abrev.BeginWord(616) = False
        Abrev.EndWord(616) = True

        ' Particularité and particulièrement build on the feminine "plr" of particulière (619),
        ' not on the "pl" of particulier, giving "plrt" and "plrm". Particulièrement goes from 16
        ' letters to 4 characters.
        Abrev.Integral(617) = "particularité"
        Abrev.Contracted(617) = "plrt"
        Abrev.BeginWord(617) = False
        Abrev.EndWord(617) = True

        Abrev.Integral(618) = "particulier"
        Abrev.Contracted(618) = "pl"
        Abrev.BeginWord(618) = False
        Abrev.EndWord(618) = True

        Abrev.Integral(619) = "particulière"
        Abrev.Contracted(619) = "plr"
        Abrev.BeginWord(619) = False
        Abrev.EndWord(619) = True

        Abrev.Integral(620) = "particulièrement"
        Abrev.Contracted(620) = "plrm"
        Abrev.BeginWord(620) = False
        Abrev.EndWord(620) = True

        Abrev.Integral(621) = "partout"
        Abrev.Contracted(621) = "pa"
        Abrev.BeginWord(621) = False
        Abrev.EndWord(621) = False

        Abrev.Integral(622) = "pas"
        Abrev.Contracted(622) = "ps"
        Abrev.BeginWord(622) = False
        Abrev.EndWord(622) = False

        Abrev.Integral(623) = "pauvre"
        Abrev.Contracted(623) = "pv"
        Abrev.BeginWord(623) = False
        Abrev.EndWord(623) = True

        Abrev.Integral(624) = "pauvrement"
        Abrev.Contracted(624) = "pvm"
        Abrev.BeginWord(624) = False
        Abrev.EndWord(624) = False

        Abrev.Integral(625) = "pauvreté"
        Abrev.Contracted(625) = "pvt"
        Abrev.BeginWord(625) = False
        Abrev.EndWord(625) = True

        Abrev.Integral(626) = "pendant"
        Abrev.Contracted(626) = "pd"
        Abrev.BeginWord(626) = True
        Abrev.EndWord(626) = True

        Abrev.Integral(627) = "pensif"
        Abrev.Contracted(627) = "p?f"
        Abrev.BeginWord(627) = True
        Abrev.EndWord(627) = True

        Abrev.Integral(628) = "pensive"
        Abrev.Contracted(628) = "p?v"
        Abrev.BeginWord(628) = True
        Abrev.EndWord(628) = True

        Abrev.Integral(629) = "pensivement"
        Abrev.Contracted(629) = "p?vm"
        Abrev.BeginWord(629) = False
        Abrev.EndWord(629) = False

        ' Pensée "p?" is the base that the "-if" forms at 627 to 629 extend with "f", "v" and
        ' "vm". Pensif and pensive may open or close a longer word, pensée may only close one, and
        ' pensivement allows neither.
        Abrev.Integral(630) = "pensée"
        Abrev.Contracted(630) = "p?"
        Abrev.BeginWord(630) = False
        Abrev.EndWord(630) = True

        ' Each Integral ending in "age" here ends its short form in "g": personnage "png", ouvrage
        ' "8g", usage "ug", voyage "vg" and outrage "8`g". Personnage is personne "pn" (633) plus
        ' "g", while personnalité "pnlt" adds "t" to personnel "pnl".
        Abrev.Integral(631) = "personnage"
        Abrev.Contracted(631) = "png"
        Abrev.BeginWord(631) = False
        Abrev.EndWord(631) = True

        Abrev.Integral(632) = "personnalité"
        Abrev.Contracted(632) = "pnlt"
        Abrev.BeginWord(632) = False
        Abrev.EndWord(632) = True

        Abrev.Integral(633) = "personne"
        Abrev.Contracted(633) = "pn"
        Abrev.BeginWord(633) = False
        Abrev.EndWord(633) = True

        Abrev.Integral(634) = "personnel"
        Abrev.Contracted(634) = "pnl"
        Abrev.BeginWord(634) = True
        Abrev.EndWord(634) = True

        Abrev.Integral(635) = "personnelle"
        Abrev.Contracted(635) = "pnll"
        Abrev.BeginWord(635) = True
        Abrev.EndWord(635) = True

        Abrev.Integral(636) = "personnellement"
        Abrev.Contracted(636) = "pnlm"
        Abrev.BeginWord(636) = False
        Abrev.EndWord(636) = False

        Abrev.Integral(637) = "petit"
        Abrev.Contracted(637) = "pe"
        Abrev.BeginWord(637) = False
        Abrev.EndWord(637) = True

        Abrev.Integral(638) = "peuple"
        Abrev.Contracted(638) = "p6"
        Abrev.BeginWord(638) = True
        Abrev.EndWord(638) = True

        Abrev.Integral(639) = "peuplement"
        Abrev.Contracted(639) = "p6m"
        Abrev.BeginWord(639) = True
        Abrev.EndWord(639) = True

        Abrev.Integral(640) = "place"
        Abrev.Contracted(640) = "6c"
        Abrev.BeginWord(640) = True
        Abrev.EndWord(640) = True

        Abrev.Integral(641) = "placement"
        Abrev.Contracted(641) = "6cm"
        Abrev.BeginWord(641) = True
        Abrev.EndWord(641) = True

        Abrev.Integral(642) = "plaisir"
        Abrev.Contracted(642) = "6r"
        Abrev.BeginWord(642) = True
        Abrev.EndWord(642) = True

        ' Short forms for several "pl" words begin with the digit that stands alone here for plus:
        ' place "6c", placement "6cm", plaisir "6r", plusieurs "6s" and plutôt "6t". Plus,
        ' plusieurs and plutôt clear both flags, while place, placement and plaisir allow both.
        Abrev.Integral(643) = "plus"
        Abrev.Contracted(643) = "6"
        Abrev.BeginWord(643) = False
        Abrev.EndWord(643) = False

        Abrev.Integral(644) = "plusieurs"
        Abrev.Contracted(644) = "6s"
        Abrev.BeginWord(644) = False
        Abrev.EndWord(644) = False

        Abrev.Integral(645) = "plutôt"
        Abrev.Contracted(645) = "6t"
        Abrev.BeginWord(645) = False
        Abrev.EndWord(645) = False

        Abrev.Integral(646) = "plébiscitions"
        Abrev.Contracted(646) = "ëébiscit0s"
        Abrev.BeginWord(646) = False
        Abrev.EndWord(646) = False

        ' Pointe is point "pt" with "e" added, and the longer form has the wider pair. Point may
        ' only close a longer word, while pointe may open or close one.
        Abrev.Integral(647) = "point"
        Abrev.Contracted(647) = "pt"
        Abrev.BeginWord(647) = False
        Abrev.EndWord(647) = True

        Abrev.Integral(648) = "pointe"
        Abrev.Contracted(648) = "pte"
        Abrev.BeginWord(648) = True
        Abrev.EndWord(648) = True

        ' Populaire "ppr" extends population "pp" (652) with "r", and "pprm" and "pprt" add "m"
        ' and "t" to it. The adverb populairement is the only member of this group that may open a
        ' word but not close one.
        Abrev.Integral(649) = "populaire"
        Abrev.Contracted(649) = "ppr"
        Abrev.BeginWord(649) = True
        Abrev.EndWord(649) = True

        Abrev.Integral(650) = "populairement"
        Abrev.Contracted(650) = "pprm"
        Abrev.BeginWord(650) = True
        Abrev.EndWord(650) = False

        Abrev.Integral(651) = "popularité"
        Abrev.Contracted(651) = "pprt"
        Abrev.BeginWord(651) = True
        Abrev.EndWord(651) = True

        Abrev.Integral(652) = "population"
        Abrev.Contracted(652) = "pp"
        Abrev.BeginWord(652) = True
        Abrev.EndWord(652) = True

        Abrev.Integral(653) = "populeuse"
        Abrev.Contracted(653) = "ppse"
        Abrev.BeginWord(653) = False
        Abrev.EndWord(653) = True

        Abrev.Integral(654) = "populeux"
        Abrev.Contracted(654) = "ppx"
        Abrev.BeginWord(654) = False
        Abrev.EndWord(654) = False

        Abrev.Integral(655) = "possibilité"
        Abrev.Contracted(655) = "pbt"
        Abrev.BeginWord(655) = True
        Abrev.EndWord(655) = True

        Abrev.Integral(656) = "possible"
        Abrev.Contracted(656) = "pb"
        Abrev.BeginWord(656) = True
        Abrev.EndWord(656) = True

        Abrev.Integral(657) = "pour"
        Abrev.Contracted(657) = "ç"
        Abrev.BeginWord(657) = False
        Abrev.EndWord(657) = False

        Abrev.Integral(658) = "pourquoi"
        Abrev.Contracted(658) = "pù"
        Abrev.BeginWord(658) = False
        Abrev.EndWord(658) = False

        Abrev.Integral(659) = "pourtant"
        Abrev.Contracted(659) = "po"
        Abrev.BeginWord(659) = False
        Abrev.EndWord(659) = False

        ' Several "-able" words end in ">" added to a related stem: pratique is "!t" (809) and
        ' praticable is "!t>". Likewise profit and profitable, raison and raisonnable, regret and
        ' regrétable, remarque and remarquable, réel and réalisable, and utile and utilisable.
        ' Raisonnablement and remarquablement then add "m" as well, giving "r+>m" and "rq>m".
        Abrev.Integral(660) = "praticable"
        Abrev.Contracted(660) = "!t>"
        Abrev.BeginWord(660) = True
        Abrev.EndWord(660) = True

        Abrev.Integral(661) = "pratique"
        Abrev.Contracted(661) = "!t"
        Abrev.BeginWord(661) = True
        Abrev.EndWord(661) = True

        Abrev.Integral(662) = "pratiquement"
        Abrev.Contracted(662) = "!tm"
        Abrev.BeginWord(662) = False
        Abrev.EndWord(662) = False

        ' Each Integral in this method that begins with "pr" has a short form that begins with
        ' "!". That runs from praticable at 660 through proposition at 707, plus précipitions,
        ' préméditions and près. The values nest by prefix across unrelated words. Premier "!m" is
        ' the first two characters of primitif "!mf", primitive "!mv" and primitivement "!mvm", so
        ' matching on leading characters alone does not tell them apart.
        Abrev.Integral(663) = "premier"
        Abrev.Contracted(663) = "!m"
        Abrev.BeginWord(663) = False
        Abrev.EndWord(663) = True

        Abrev.Integral(664) = "première"
        Abrev.Contracted(664) = "!r"
        Abrev.BeginWord(664) = False
        Abrev.EndWord(664) = True

        Abrev.Integral(665) = "premièrement"
        Abrev.Contracted(665) = "!rm"
        Abrev.BeginWord(665) = False
        Abrev.EndWord(665) = False

        Abrev.Integral(666) = "presque"
        Abrev.Contracted(666) = "!q"
        Abrev.BeginWord(666) = False
        Abrev.EndWord(666) = False

        Abrev.Integral(667) = "preuve"
        Abrev.Contracted(667) = "!v"
        Abrev.BeginWord(667) = False
        Abrev.EndWord(667) = True

        Abrev.Integral(668) = "primitif"
        Abrev.Contracted(668) = "!mf"
        Abrev.BeginWord(668) = False
        Abrev.EndWord(668) = True

        Abrev.Integral(669) = "primitive"
        Abrev.Contracted(669) = "!mv"
        Abrev.BeginWord(669) = False
        Abrev.EndWord(669) = True

        Abrev.Integral(670) = "primitivement"
        Abrev.Contracted(670) = "!mvm"
        Abrev.BeginWord(670) = False
        Abrev.EndWord(670) = False

        Abrev.Integral(671) = "principal"
        Abrev.Contracted(671) = "!cl"
        Abrev.BeginWord(671) = False
        Abrev.EndWord(671) = True

        Abrev.Integral(672) = "principalement"
        Abrev.Contracted(672) = "!clm"
        Abrev.BeginWord(672) = False
        Abrev.EndWord(672) = False

        Abrev.Integral(673) = "principaux"
        Abrev.Contracted(673) = "!cx"
        Abrev.BeginWord(673) = False
        Abrev.EndWord(673) = False

        Abrev.Integral(674) = "principe"
        Abrev.Contracted(674) = "!c"
        Abrev.BeginWord(674) = False
        Abrev.EndWord(674) = True

        Abrev.Integral(675) = "prix"
        Abrev.Contracted(675) = "!x"
        Abrev.BeginWord(675) = False
        Abrev.EndWord(675) = False

        Abrev.Integral(676) = "probabilité"
        Abrev.Contracted(676) = "!bt"
        Abrev.BeginWord(676) = True
        Abrev.EndWord(676) = True

        Abrev.Integral(677) = "probable"
        Abrev.Contracted(677) = "!b"
        Abrev.BeginWord(677) = True
        Abrev.EndWord(677) = True

        Abrev.Integral(678) = "probablement"
        Abrev.Contracted(678) = "!bm"
        Abrev.BeginWord(678) = False
        Abrev.EndWord(678) = False

        ' Prochainement "!nm" adds "m" to the feminine prochaine "!n", not to the masculine "!à".
        ' Soudain follows the same course at 802 to 805. Soudain is "sd" and soudaine is "sn", and
        ' "snm" and "snt" are then built on the feminine.
        Abrev.Integral(679) = "prochain"
        Abrev.Contracted(679) = "!à"
        Abrev.BeginWord(679) = False
        Abrev.EndWord(679) = True

        Abrev.Integral(680) = "prochaine"
        Abrev.Contracted(680) = "!n"
        Abrev.BeginWord(680) = False
        Abrev.EndWord(680) = True

        Abrev.Integral(681) = "prochainement"
        Abrev.Contracted(681) = "!nm"
        Abrev.BeginWord(681) = False
        Abrev.EndWord(681) = False

        Abrev.Integral(682) = "producteur"
        Abrev.Contracted(682) = "!d$"
        Abrev.BeginWord(682) = True
        Abrev.EndWord(682) = True

        Abrev.Integral(683) = "productif"
        Abrev.Contracted(683) = "!df"
        Abrev.BeginWord(683) = True
        Abrev.EndWord(683) = True

        Abrev.Integral(684) = "production"
        Abrev.Contracted(684) = "!d0"
        Abrev.BeginWord(684) = True
        Abrev.EndWord(684) = True

        Abrev.Integral(685) = "productive"
        Abrev.Contracted(685) = "!dv"
        Abrev.BeginWord(685) = True
        Abrev.EndWord(685) = True

        Abrev.Integral(686) = "productivement"
        Abrev.Contracted(686) = "!dvm"
        Abrev.BeginWord(686) = False
        Abrev.EndWord(686) = False

        Abrev.Integral(687) = "productivité"
        Abrev.Contracted(687) = "!dvt"
        Abrev.BeginWord(687) = True
        Abrev.EndWord(687) = True

        ' Produit "!d" is the stem of six entries from 682 to 687, each adding one to three
        ' characters: "!d$", "!df", "!d0", "!dv", "!dvm" and "!dvt". All of them allow both
        ' positions except productivement, which clears both flags.
        Abrev.Integral(688) = "produit"
        Abrev.Contracted(688) = "!d"
        Abrev.BeginWord(688) = True
        Abrev.EndWord(688) = True

        Abrev.Integral(689) = "profit"
        Abrev.Contracted(689) = "!f"
        Abrev.BeginWord(689) = True
        Abrev.EndWord(689) = True

        Abrev.Integral(690) = "profitable"
        Abrev.Contracted(690) = "!f>"
        Abrev.BeginWord(690) = False
        Abrev.EndWord(690) = True

        Abrev.Integral(691) = "profiteur"
        Abrev.Contracted(691) = "!f$"
        Abrev.BeginWord(691) = False
        Abrev.EndWord(691) = True

        ' The feminine of an "-eur" noun drops the final "$" and adds "se". Profiteur "!f$" gives
        ' "!fse", rêveur "r2$" gives "r2se", travailleur "`l$" gives "`lse" and voyageur "vg$"
        ' gives "vgse". All four feminines have EndWord True only.
        Abrev.Integral(692) = "profiteuse"
        Abrev.Contracted(692) = "!fse"
        Abrev.BeginWord(692) = False
        Abrev.EndWord(692) = True

        Abrev.Integral(693) = "profitions"
        Abrev.Contracted(693) = "!fit0s"
        Abrev.BeginWord(693) = False
        Abrev.EndWord(693) = False

        Abrev.Integral(694) = "progressif"
        Abrev.Contracted(694) = "!7f"
        Abrev.BeginWord(694) = False
        Abrev.EndWord(694) = True

        Abrev.Integral(695) = "progression"
        Abrev.Contracted(695) = "!70"
        Abrev.BeginWord(695) = False
        Abrev.EndWord(695) = True

        Abrev.Integral(696) = "progressive"
        Abrev.Contracted(696) = "!7v"
        Abrev.BeginWord(696) = False
        Abrev.EndWord(696) = True

        Abrev.Integral(697) = "progressivement"
        Abrev.Contracted(697) = "!7vm"
        Abrev.BeginWord(697) = False
        Abrev.EndWord(697) = False

        Abrev.Integral(698) = "progrès"
        Abrev.Contracted(698) = "!7"
        Abrev.BeginWord(698) = False
        Abrev.EndWord(698) = True

        Abrev.Integral(699) = "projecteur"
        Abrev.Contracted(699) = "!j$"
        Abrev.BeginWord(699) = False
        Abrev.EndWord(699) = True

        Abrev.Integral(700) = "projection"
        Abrev.Contracted(700) = "!j0"
        Abrev.BeginWord(700) = False
        Abrev.EndWord(700) = True

        Abrev.Integral(701) = "projet"
        Abrev.Contracted(701) = "!j"
        Abrev.BeginWord(701) = False
        Abrev.EndWord(701) = True

        ' Proportion "!p" is the stem of the four forms at 703 to 706, and proportionnalité "!plt"
        ' adds "t" to the "!pl" of proportionnel. Proportionnellement, the longest Integral value
        ' in this method at 19 letters, becomes "!plm", 4 characters.
        Abrev.Integral(702) = "proportion"
        Abrev.Contracted(702) = "!p"
        Abrev.BeginWord(702) = True
        Abrev.EndWord(702) = True

        Abrev.Integral(703) = "proportionnalité"
        Abrev.Contracted(703) = "!plt"
        Abrev.BeginWord(703) = True
        Abrev.EndWord(703) = True

        Abrev.Integral(704) = "proportionnel"
        Abrev.Contracted(704) = "!pl"
        Abrev.BeginWord(704) = True
        Abrev.EndWord(704) = True

        Abrev.Integral(705) = "proportionnelle"
        Abrev.Contracted(705) = "!pll"
        Abrev.BeginWord(705) = True
        Abrev.EndWord(705) = True

        Abrev.Integral(706) = "proportionnellement"
        Abrev.Contracted(706) = "!plm"
        Abrev.BeginWord(706) = True
        Abrev.EndWord(706) = False

        Abrev.Integral(707) = "proposition"
        Abrev.Contracted(707) = "!9"
        Abrev.BeginWord(707) = False
        Abrev.EndWord(707) = True

        Abrev.Integral(708) = "précipitions"
        Abrev.Contracted(708) = "!écipit0s"
        Abrev.BeginWord(708) = False
        Abrev.EndWord(708) = False

        Abrev.Integral(709) = "préméditions"
        Abrev.Contracted(709) = "!émédit0s"
        Abrev.BeginWord(709) = False
        Abrev.EndWord(709) = False

        Abrev.Integral(710) = "près"
        Abrev.Contracted(710) = "!s"
        Abrev.BeginWord(710) = False
        Abrev.EndWord(710) = False

        ' The value "!" equals only this entry's short form, yet it is also the first character of
        ' every "pr" short form from 660 to 710. A comparison of whole strings separates this
        ' entry from them, while a test on the leading character alone would also match those
        ' entries.
        Abrev.Integral(711) = "puis"
        Abrev.Contracted(711) = "!"
        Abrev.BeginWord(711) = False
        Abrev.EndWord(711) = False

        Abrev.Integral(712) = "puisque"
        Abrev.Contracted(712) = "pq"
        Abrev.BeginWord(712) = False
        Abrev.EndWord(712) = False

        Abrev.Integral(713) = "puissance"
        Abrev.Contracted(713) = "pc"
        Abrev.BeginWord(713) = True
        Abrev.EndWord(713) = True

        Abrev.Integral(714) = "périclitions"
        Abrev.Contracted(714) = "périïit0s"
        Abrev.BeginWord(714) = False
        Abrev.EndWord(714) = False

        Abrev.Integral(715) = "père"
        Abrev.Contracted(715) = "pè"
        Abrev.BeginWord(715) = False
        Abrev.EndWord(715) = True

        ' Qualité "qlt" extends the "ql" of quel (721), as quantité "qtt" extends quant "qt"
        ' (718). Quant and quand differ only in their second character, "t" against "d", and both
        ' clear both flags.
        Abrev.Integral(716) = "qualité"
        Abrev.Contracted(716) = "qlt"
        Abrev.BeginWord(716) = False
        Abrev.EndWord(716) = True

        Abrev.Integral(717) = "quand"
        Abrev.Contracted(717) = "qd"
        Abrev.BeginWord(717) = False
        Abrev.EndWord(717) = False

        Abrev.Integral(718) = "quant"
        Abrev.Contracted(718) = "qt"
        Abrev.BeginWord(718) = False
        Abrev.EndWord(718) = False

        Abrev.Integral(719) = "quantité"
        Abrev.Contracted(719) = "qtt"
        Abrev.BeginWord(719) = False
        Abrev.EndWord(719) = True

        Abrev.Integral(720) = "que"
        Abrev.Contracted(720) = "q"
        Abrev.BeginWord(720) = False
        Abrev.EndWord(720) = False

        Abrev.Integral(721) = "quel"
        Abrev.Contracted(721) = "ql"
        Abrev.BeginWord(721) = False
        Abrev.EndWord(721) = True

        Abrev.Integral(722) = "quelconque"
        Abrev.Contracted(722) = "qc"
        Abrev.BeginWord(722) = False
        Abrev.EndWord(722) = True

        Abrev.Integral(723) = "quelle"
        Abrev.Contracted(723) = "qll"
        Abrev.BeginWord(723) = False
        Abrev.EndWord(723) = True

        Abrev.Integral(724) = "quelque"
        Abrev.Contracted(724) = "qq"
        Abrev.BeginWord(724) = False
        Abrev.EndWord(724) = True

        Abrev.Integral(725) = "quelquefois"
        Abrev.Contracted(725) = "qf"
        Abrev.BeginWord(725) = False
        Abrev.EndWord(725) = False

        Abrev.Integral(726) = "question"
        Abrev.Contracted(726) = "q0"
        Abrev.BeginWord(726) = False
        Abrev.EndWord(726) = True

        Abrev.Integral(727) = "questionnaire"
        Abrev.Contracted(727) = "q0r"
        Abrev.BeginWord(727) = False
        Abrev.EndWord(727) = True

        ' Qui is the single letter "g", while que just above is "q". Quoi at 730 is another "qu"
        ' word whose short form does not start with "q". Que and qui both clear both flags.
        Abrev.Integral(728) = "qui"
        Abrev.Contracted(728) = "g"
        Abrev.BeginWord(728) = False
        Abrev.EndWord(728) = False

        Abrev.Integral(729) = "quiconque"
        Abrev.Contracted(729) = "q+"
        Abrev.BeginWord(729) = False
        Abrev.EndWord(729) = False

        ' The single character "é" here is also the first character of several short forms from
        ' 911 on, such as égal "ég", élément "él", énergie "én" and étant "ét". It is the last
        ' character of vérité "vé" (909). Quoi and quoique "qe" both clear both flags.
        Abrev.Integral(730) = "quoi"
        Abrev.Contracted(730) = "é"
        Abrev.BeginWord(730) = False
        Abrev.EndWord(730) = False

        Abrev.Integral(731) = "quoique"
        Abrev.Contracted(731) = "qe"
        Abrev.BeginWord(731) = False
        Abrev.EndWord(731) = False

        ' Raison "r+" is extended three ways: raisonnable "r+>", raisonnement "r+m" and
        ' raisonnablement "r+>m". Raisonnablement goes from 15 letters to 4 characters. It is the
        ' only one of the four that may open a word but not close one, while the other three may
        ' only close one.
        Abrev.Integral(732) = "raison"
        Abrev.Contracted(732) = "r+"
        Abrev.BeginWord(732) = False
        Abrev.EndWord(732) = True

        Abrev.Integral(733) = "raisonnable"
        Abrev.Contracted(733) = "r+>"
        Abrev.BeginWord(733) = False
        Abrev.EndWord(733) = True

        Abrev.Integral(734) = "raisonnablement"
        Abrev.Contracted(734) = "r+>m"
        Abrev.BeginWord(734) = True
        Abrev.EndWord(734) = False

        Abrev.Integral(735) = "raisonnement"
        Abrev.Contracted(735) = "r+m"
        Abrev.BeginWord(735) = False
        Abrev.EndWord(735) = True

        Abrev.Integral(736) = "rapport"
        Abrev.Contracted(736) = "rp"
        Abrev.BeginWord(736) = False
        Abrev.EndWord(736) = True

        Abrev.Integral(737) = "rapporteur"
        Abrev.Contracted(737) = "rp$"
        Abrev.BeginWord(737) = False
        Abrev.EndWord(737) = True

        Abrev.Integral(738) = "rare"
        Abrev.Contracted(738) = "rr"
        Abrev.BeginWord(738) = False
        Abrev.EndWord(738) = True

        Abrev.Integral(739) = "rarement"
        Abrev.Contracted(739) = "rrm"
        Abrev.BeginWord(739) = False
        Abrev.EndWord(739) = False

        Abrev.Integral(740) = "rareté"
        Abrev.Contracted(740) = "rrt"
        Abrev.BeginWord(740) = False
        Abrev.EndWord(740) = True

        Abrev.Integral(741) = "regard"
        Abrev.Contracted(741) = "rg"
        Abrev.BeginWord(741) = False
        Abrev.EndWord(741) = True

        Abrev.Integral(742) = "regret"
        Abrev.Contracted(742) = "r7"
        Abrev.BeginWord(742) = False
        Abrev.EndWord(742) = True

        Abrev.Integral(743) = "regrétable"
        Abrev.Contracted(743) = "r7>"
        Abrev.BeginWord(743) = False
        Abrev.EndWord(743) = True

        Abrev.Integral(744) = "relatif"
        Abrev.Contracted(744) = "rtf"
        Abrev.BeginWord(744) = False
        Abrev.EndWord(744) = True

        Abrev.Integral(745) = "relation"
        Abrev.Contracted(745) = "rt"
        Abrev.BeginWord(745) = False
        Abrev.EndWord(745) = True

        Abrev.Integral(746) = "relative"
        Abrev.Contracted(746) = "rtv"
        Abrev.BeginWord(746) = False
        Abrev.EndWord(746) = True

        Abrev.Integral(747) = "relativement"
        Abrev.Contracted(747) = "rtvm"
        Abrev.BeginWord(747) = False
        Abrev.EndWord(747) = False

        Abrev.Integral(748) = "relativité"
        Abrev.Contracted(748) = "rtvt"
        Abrev.BeginWord(748) = False
        Abrev.EndWord(748) = False

        Abrev.Integral(749) = "remarquable"
        Abrev.Contracted(749) = "rq>"
        Abrev.BeginWord(749) = False
        Abrev.EndWord(749) = True

        Abrev.Integral(750) = "remarquablement"
        Abrev.Contracted(750) = "rq>m"
        Abrev.BeginWord(750) = False
        Abrev.EndWord(750) = False

        Abrev.Integral(751) = "remarque"
        Abrev.Contracted(751) = "rq"
        Abrev.BeginWord(751) = False
        Abrev.EndWord(751) = True

        Abrev.Integral(752) = "remerciement"
        Abrev.Contracted(752) = "rm"
        Abrev.BeginWord(752) = False
        Abrev.EndWord(752) = True

        Abrev.Integral(753) = "renseignement"
        Abrev.Contracted(753) = "r?"
        Abrev.BeginWord(753) = False
        Abrev.EndWord(753) = True

        Abrev.Integral(754) = "ressuscitions"
        Abrev.Contracted(754) = "'èuscit0s"
        Abrev.BeginWord(754) = False
        Abrev.EndWord(754) = False

        Abrev.Integral(755) = "rien"
        Abrev.Contracted(755) = "r"
        Abrev.BeginWord(755) = False
        Abrev.EndWord(755) = True

        Abrev.Integral(756) = "route"
        Abrev.Contracted(756) = "r8"
        Abrev.BeginWord(756) = True
        Abrev.EndWord(756) = True

        Abrev.Integral(757) = "rythme"
        Abrev.Contracted(757) = "ry"
        Abrev.BeginWord(757) = False
        Abrev.EndWord(757) = True

        ' Several "-ique" words add "q" to the short form of a related noun. Rythme "ry" gives
        ' "ryq", type "ty" gives typique "tyq", système "sy" gives systématique "syq" and théorie
        ' "th" gives théorique "thq". Their adverbs then add "m", as in "tyqm", "syqm" and "thqm".
        ' Pratique "!t" and tragique "`g" take other shapes.
        Abrev.Integral(758) = "rythmique"
        Abrev.Contracted(758) = "ryq"
        Abrev.BeginWord(758) = False
        Abrev.EndWord(758) = True

        Abrev.Integral(759) = "réalisable"
        Abrev.Contracted(759) = "rl>"
        Abrev.BeginWord(759) = True
        Abrev.EndWord(759) = True

        Abrev.Integral(760) = "réalisateur"
        Abrev.Contracted(760) = "rl$"
        Abrev.BeginWord(760) = False
        Abrev.EndWord(760) = True

        ' Réel "rl" (764) is the stem for réalisable "rl>", réalisateur "rl$", réalisation "rl1"
        ' and réalité "rlt", each adding one character. Only réalisable may open a longer word,
        ' and the other three may only close one.
        Abrev.Integral(761) = "réalisation"
        Abrev.Contracted(761) = "rl1"
        Abrev.BeginWord(761) = False
        Abrev.EndWord(761) = True

        Abrev.Integral(762) = "réalité"
        Abrev.Contracted(762) = "rlt"
        Abrev.BeginWord(762) = False
        Abrev.EndWord(762) = True

        Abrev.Integral(763) = "récitions"
        Abrev.Contracted(763) = "récit0s"
        Abrev.BeginWord(763) = False
        Abrev.EndWord(763) = False

        Abrev.Integral(764) = "réel"
        Abrev.Contracted(764) = "rl"
        Abrev.BeginWord(764) = True
        Abrev.EndWord(764) = True

        Abrev.Integral(765) = "réelle"
        Abrev.Contracted(765) = "rll"
        Abrev.BeginWord(765) = True
        Abrev.EndWord(765) = True

        Abrev.Integral(766) = "réellement"
        Abrev.Contracted(766) = "rlm"
        Abrev.BeginWord(766) = False
        Abrev.EndWord(766) = False

        Abrev.Integral(767) = "réflexion"
        Abrev.Contracted(767) = "rf"
        Abrev.BeginWord(767) = False
        Abrev.EndWord(767) = True

        ' The digit "2" appears in short forms whose Integral contains "ê". These are rêve "r2"
        ' with its forms "r2$" and "r2se", tête "t2" (864), même "2" (541) and être "2`" (930).
        ' Rêve, rêveur and rêveuse all have EndWord True only.
        Abrev.Integral(768) = "rêve"
        Abrev.Contracted(768) = "r2"
        Abrev.BeginWord(768) = False
        Abrev.EndWord(768) = True

        Abrev.Integral(769) = "rêveur"
        Abrev.Contracted(769) = "r2$"
        Abrev.BeginWord(769) = False
        Abrev.EndWord(769) = True

        Abrev.Integral(770) = "rêveuse"
        Abrev.Contracted(770) = "r2se"
        Abrev.BeginWord(770) = False
        Abrev.EndWord(770) = True

        Abrev.Integral(771) = "rôle"
        Abrev.Contracted(771) = "r4"
        Abrev.BeginWord(771) = False
        Abrev.EndWord(771) = True

        Abrev.Integral(772) = "sans"
        Abrev.Contracted(772) = "è"
        Abrev.BeginWord(772) = False
        Abrev.EndWord(772) = False

        Abrev.Integral(773) = "seigneur"
        Abrev.Contracted(773) = "s="
        Abrev.BeginWord(773) = False
        Abrev.EndWord(773) = True

        ' Semblable "sb", 9 letters down to 2, may open or close a longer word. Semblablement
        ' "sbm" adds "m" and keeps only the opening position.
        Abrev.Integral(774) = "semblable"
        Abrev.Contracted(774) = "sb"
        Abrev.BeginWord(774) = True
        Abrev.EndWord(774) = True

        Abrev.Integral(775) = "semblablement"
        Abrev.Contracted(775) = "sbm"
        Abrev.BeginWord(775) = True
        Abrev.EndWord(775) = False

        Abrev.Integral(776) = "sentiment"
        Abrev.Contracted(776) = "stm"
        Abrev.BeginWord(776) = True
        Abrev.EndWord(776) = True

        ' Sentimental "stml" adds "l" to sentiment "stm" (776), and sentimentalité adds "t" to
        ' that, going from 14 letters to 5 characters. Only sentiment itself may open a longer
        ' word.
        Abrev.Integral(777) = "sentimental"
        Abrev.Contracted(777) = "stml"
        Abrev.BeginWord(777) = False
        Abrev.EndWord(777) = True

        Abrev.Integral(778) = "sentimentalité"
        Abrev.Contracted(778) = "stmlt"
        Abrev.BeginWord(778) = False
        Abrev.EndWord(778) = True

        Abrev.Integral(779) = "sentimentaux"
        Abrev.Contracted(779) = "stmx"
        Abrev.BeginWord(779) = False
        Abrev.EndWord(779) = False

        Abrev.Integral(780) = "ses"
        Abrev.Contracted(780) = "ss"
        Abrev.BeginWord(780) = False
        Abrev.EndWord(780) = False

        Abrev.Integral(781) = "seul"
        Abrev.Contracted(781) = "sl"
        Abrev.BeginWord(781) = False
        Abrev.EndWord(781) = True

        Abrev.Integral(782) = "seulement"
        Abrev.Contracted(782) = "slm"
        Abrev.BeginWord(782) = False
        Abrev.EndWord(782) = False

        Abrev.Integral(783) = "se"
        Abrev.Contracted(783) = "s"
        Abrev.BeginWord(783) = False
        Abrev.EndWord(783) = True

        Abrev.Integral(784) = "si"
        Abrev.Contracted(784) = "*"
        Abrev.BeginWord(784) = False
        Abrev.EndWord(784) = False

        Abrev.Integral(785) = "simple"
        Abrev.Contracted(785) = "s6"
        Abrev.BeginWord(785) = False
        Abrev.EndWord(785) = True

        Abrev.Integral(786) = "simplement"
        Abrev.Contracted(786) = "s6m"
        Abrev.BeginWord(786) = False
        Abrev.EndWord(786) = False

        Abrev.Integral(787) = "simplicité"
        Abrev.Contracted(787) = "s6t"
        Abrev.BeginWord(787) = False
        Abrev.EndWord(787) = True

        ' Simplification, 14 letters, becomes "s61", 3 characters. That is the "s6" of simple plus
        ' the "1" that other "-ation" nouns such as mobilisation also end with. It may close a
        ' longer word but not open one.
        Abrev.Integral(788) = "simplification"
        Abrev.Contracted(788) = "s61"
        Abrev.BeginWord(788) = False
        Abrev.EndWord(788) = True

        Abrev.Integral(789) = "siècle"
        Abrev.Contracted(789) = "sc"
        Abrev.BeginWord(789) = False
        Abrev.EndWord(789) = True

        Abrev.Integral(790) = "soeur"
        Abrev.Contracted(790) = "sr"
        Abrev.BeginWord(790) = True
        Abrev.EndWord(790) = True

        Abrev.Integral(791) = "soin"
        Abrev.Contracted(791) = "s*"
        Abrev.BeginWord(791) = False
        Abrev.EndWord(791) = True

        ' Solitaire "slr", solitairement "slrm" and solitude "sld" start with the same "sl" as
        ' seul (781), whose own forms are "sl" and "slm". The short forms of these unrelated words
        ' therefore share a two-character prefix.
        Abrev.Integral(792) = "solitaire"
        Abrev.Contracted(792) = "slr"
        Abrev.BeginWord(792) = False
        Abrev.EndWord(792) = True

        Abrev.Integral(793) = "solitairement"
        Abrev.Contracted(793) = "slrm"
        Abrev.BeginWord(793) = False
        Abrev.EndWord(793) = False

        Abrev.Integral(794) = "solitude"
        Abrev.Contracted(794) = "sld"
        Abrev.BeginWord(794) = False
        Abrev.EndWord(794) = True

        Abrev.Integral(795) = "sollicitions"
        ' Code 127 is a non-printing control character, so it is joined in with ChrW rather than
        ' hidden inside a literal. The result is a 9-character string, "so" followed by that
        ' character and "icit0s", against the 12 letters of "sollicitions". Retyping the line as a
        ' single literal can silently drop the invisible character.
        Abrev.Contracted(795) = "so" & ChrW(127) & "icit0s"
        Abrev.BeginWord(795) = False
        Abrev.EndWord(795) = False

        Abrev.Integral(796) = "sommaire"
        Abrev.Contracted(796) = "swr"
        Abrev.BeginWord(796) = False
        Abrev.EndWord(796) = True

        Abrev.Integral(797) = "sommairement"
        Abrev.Contracted(797) = "swrm"
        Abrev.BeginWord(797) = False
        Abrev.EndWord(797) = False

        Abrev.Integral(798) = "somme"
        Abrev.Contracted(798) = "sw"
        Abrev.BeginWord(798) = False
        Abrev.EndWord(798) = True

        ' Sont "9t" is son "9" plus "t", and both start like oeil "9il" and oeuf "9uf". Sont
        ' clears both flags, while son may close a longer word.
        Abrev.Integral(799) = "sont"
        Abrev.Contracted(799) = "9t"
        Abrev.BeginWord(799) = False
        Abrev.EndWord(799) = False

        Abrev.Integral(800) = "son"
        Abrev.Contracted(800) = "9"
        Abrev.BeginWord(800) = False
        Abrev.EndWord(800) = True

        ' The value "so" is also the first two characters of the short form of sollicitions at
        ' 795. Sorte may open or close a longer word, while sollicitions has both flags False.
        Abrev.Integral(801) = "sorte"
        Abrev.Contracted(801) = "so"
        Abrev.BeginWord(801) = True
        Abrev.EndWord(801) = True

        Abrev.Integral(802) = "soudain"
        Abrev.Contracted(802) = "sd"
        Abrev.BeginWord(802) = False
        Abrev.EndWord(802) = False

        Abrev.Integral(803) = "soudaine"
        Abrev.Contracted(803) = "sn"
        Abrev.BeginWord(803) = False
        Abrev.EndWord(803) = True

        Abrev.Integral(804) = "soudainement"
        Abrev.Contracted(804) = "snm"
        Abrev.BeginWord(804) = False
        Abrev.EndWord(804) = False

        Abrev.Integral(805) = "soudaineté"
        Abrev.Contracted(805) = "snt"
        Abrev.BeginWord(805) = False
        Abrev.EndWord(805) = True

        Abrev.Integral(806) = "souffrance"
        Abrev.Contracted(806) = "sfc"
        Abrev.BeginWord(806) = False
        Abrev.EndWord(806) = True

        Abrev.Integral(807) = "souffrant"
        Abrev.Contracted(807) = "sf"
        Abrev.BeginWord(807) = True
        Abrev.EndWord(807) = True

        ' The backquote alone is the short form of sous. It also begins each short form whose
        ' Integral starts with "tr", from 848 to 860, such as "`g" for tragique and "`l" for
        ' travail. Sous clears both flags.
        Abrev.Integral(808) = "sous"
        Abrev.Contracted(808) = "`"
        Abrev.BeginWord(808) = False
        Abrev.EndWord(808) = False

        Abrev.Integral(809) = "souvent"
        Abrev.Contracted(809) = "sv"
        Abrev.BeginWord(809) = False
        Abrev.EndWord(809) = False

        Abrev.Integral(810) = "subjectif"
        Abrev.Contracted(810) = "sjf"
        Abrev.BeginWord(810) = False
        Abrev.EndWord(810) = True

        Abrev.Integral(811) = "subjective"
        Abrev.Contracted(811) = "sjv"
        Abrev.BeginWord(811) = False
        Abrev.EndWord(811) = True

        Abrev.Integral(812) = "subjectivement"
        Abrev.Contracted(812) = "sjvm"
        Abrev.BeginWord(812) = False
        Abrev.EndWord(812) = False

        Abrev.Integral(813) = "subjectivité"
        Abrev.Contracted(813) = "sjvt"
        Abrev.BeginWord(813) = False
        Abrev.EndWord(813) = True

        Abrev.Integral(814) = "sujet"
        Abrev.Contracted(814) = "sj"
        Abrev.BeginWord(814) = False
        Abrev.EndWord(814) = True

        ' Sujétion keeps the "sj" of sujet (814) and spells the ending "ion" out, giving 5
        ' characters for 8 letters. It may open or close a longer word, while sujet may only close
        ' one.
        Abrev.Integral(815) = "sujétion"
        Abrev.Contracted(815) = "sjion"
        Abrev.BeginWord(815) = True
        Abrev.EndWord(815) = True

        Abrev.Integral(816) = "supérieur"
        Abrev.Contracted(816) = "sp"
        Abrev.BeginWord(816) = False
        Abrev.EndWord(816) = True

        Abrev.Integral(817) = "supérieurement"
        Abrev.Contracted(817) = "spm"
        Abrev.BeginWord(817) = False
        Abrev.EndWord(817) = False

        Abrev.Integral(818) = "supériorité"
        Abrev.Contracted(818) = "spt"
        Abrev.BeginWord(818) = False
        Abrev.EndWord(818) = True

        Abrev.Integral(819) = "sur"
        Abrev.Contracted(819) = "h"
        Abrev.BeginWord(819) = False
        Abrev.EndWord(819) = False

        Abrev.Integral(820) = "surtout"
        Abrev.Contracted(820) = "st"
        Abrev.BeginWord(820) = False
        Abrev.EndWord(820) = False

        Abrev.Integral(821) = "suscitions"
        Abrev.Contracted(821) = "suscit0s"
        Abrev.BeginWord(821) = False
        Abrev.EndWord(821) = False

        Abrev.Integral(822) = "systématique"
        Abrev.Contracted(822) = "syq"
        Abrev.BeginWord(822) = False
        Abrev.EndWord(822) = True

        Abrev.Integral(823) = "systématiquement"
        Abrev.Contracted(823) = "syqm"
        Abrev.BeginWord(823) = False
        Abrev.EndWord(823) = False

        Abrev.Integral(824) = "système"
        Abrev.Contracted(824) = "sy"
        Abrev.BeginWord(824) = False
        Abrev.EndWord(824) = True

        Abrev.Integral(825) = "séculaire"
        Abrev.Contracted(825) = "scr"
        Abrev.BeginWord(825) = False
        Abrev.EndWord(825) = True

        Abrev.Integral(826) = "séculairement"
        Abrev.Contracted(826) = "scrm"
        Abrev.BeginWord(826) = False
        Abrev.EndWord(826) = False

        Abrev.Integral(827) = "tel"
        Abrev.Contracted(827) = "tl"
        Abrev.BeginWord(827) = False
        Abrev.EndWord(827) = True

        Abrev.Integral(828) = "telle"
        Abrev.Contracted(828) = "tll"
        Abrev.BeginWord(828) = False
        Abrev.EndWord(828) = True

        Abrev.Integral(829) = "tellement"
        Abrev.Contracted(829) = "tlm"
        Abrev.BeginWord(829) = False
        Abrev.EndWord(829) = False

        Abrev.Integral(830) = "temporaire"
        Abrev.Contracted(830) = "tpr"
        Abrev.BeginWord(830) = False
        Abrev.EndWord(830) = True

        Abrev.Integral(831) = "temporairement"
        Abrev.Contracted(831) = "tprm"
        Abrev.BeginWord(831) = False
        Abrev.EndWord(831) = False

        Abrev.Integral(832) = "temporel"
        Abrev.Contracted(832) = "tpl"
        Abrev.BeginWord(832) = True
        Abrev.EndWord(832) = True

        Abrev.Integral(833) = "temporelle"
        Abrev.Contracted(833) = "tpll"
        Abrev.BeginWord(833) = True
        Abrev.EndWord(833) = True

        ' Temps "tp" may open a longer word but not close one. Its derived forms have other pairs:
        ' temporaire "tpr" may only close a word, and temporel "tpl" may do both.
        Abrev.Integral(834) = "temps"
        Abrev.Contracted(834) = "tp"
        Abrev.BeginWord(834) = True
        Abrev.EndWord(834) = False

        Abrev.Integral(835) = "tenir"
        Abrev.Contracted(835) = "tn"
        Abrev.BeginWord(835) = True
        Abrev.EndWord(835) = False

        Abrev.Integral(836) = "terre"
        Abrev.Contracted(836) = "tr"
        Abrev.BeginWord(836) = True
        Abrev.EndWord(836) = True

        Abrev.Integral(837) = "tes"
        Abrev.Contracted(837) = "ts"
        Abrev.BeginWord(837) = False
        Abrev.EndWord(837) = False

        Abrev.Integral(838) = "te"
        Abrev.Contracted(838) = "t"
        Abrev.BeginWord(838) = False
        Abrev.EndWord(838) = True

        Abrev.Integral(839) = "théorie"
        Abrev.Contracted(839) = "th"
        Abrev.BeginWord(839) = False
        Abrev.EndWord(839) = True

        Abrev.Integral(840) = "théorique"
        Abrev.Contracted(840) = "thq"
        Abrev.BeginWord(840) = False
        Abrev.EndWord(840) = True

        Abrev.Integral(841) = "théoriquement"
        Abrev.Contracted(841) = "thqm"
        Abrev.BeginWord(841) = False
        Abrev.EndWord(841) = False

        Abrev.Integral(842) = "titre"
        Abrev.Contracted(842) = "t`"
        Abrev.BeginWord(842) = False
        Abrev.EndWord(842) = True

        Abrev.Integral(843) = "toujours"
        Abrev.Contracted(843) = "tj"
        Abrev.BeginWord(843) = False
        Abrev.EndWord(843) = False

        ' The three forms tous "w", tout "1" and toute "tt" have unrelated short forms. Tous and
        ' tout clear both flags, while toute may close a longer word. The letter "w" also appears
        ' in somme "sw" and its derived forms "swr" and "swrm".
        Abrev.Integral(844) = "tous"
        Abrev.Contracted(844) = "w"
        Abrev.BeginWord(844) = False
        Abrev.EndWord(844) = False

        Abrev.Integral(845) = "tout"
        Abrev.Contracted(845) = "1"
        Abrev.BeginWord(845) = False
        Abrev.EndWord(845) = False

        Abrev.Integral(846) = "toute"
        Abrev.Contracted(846) = "tt"
        Abrev.BeginWord(846) = False
        Abrev.EndWord(846) = True

        Abrev.Integral(847) = "toutefois"
        Abrev.Contracted(847) = "tf"
        Abrev.BeginWord(847) = False
        Abrev.EndWord(847) = False

        Abrev.Integral(848) = "tragique"
        Abrev.Contracted(848) = "`g"
        Abrev.BeginWord(848) = False
        Abrev.EndWord(848) = True

        Abrev.Integral(849) = "tragiquement"
        Abrev.Contracted(849) = "`gm"
        Abrev.BeginWord(849) = False
        Abrev.EndWord(849) = False

        Abrev.Integral(850) = "trajet"
        Abrev.Contracted(850) = "`j"
        Abrev.BeginWord(850) = False
        Abrev.EndWord(850) = True

        Abrev.Integral(851) = "tranquille"
        Abrev.Contracted(851) = "`q"
        Abrev.BeginWord(851) = False
        Abrev.EndWord(851) = True

        Abrev.Integral(852) = "tranquillement"
        Abrev.Contracted(852) = "`qm"
        Abrev.BeginWord(852) = False
        Abrev.EndWord(852) = False

        Abrev.Integral(853) = "tranquillité"
        Abrev.Contracted(853) = "`qt"
        Abrev.BeginWord(853) = False
        Abrev.EndWord(853) = True

        ' Travail "`l" may open or close a longer word. Travailleur and travailleuse may only
        ' close one, and travaux "`x" allows neither.
        Abrev.Integral(854) = "travail"
        Abrev.Contracted(854) = "`l"
        Abrev.BeginWord(854) = True
        Abrev.EndWord(854) = True

        Abrev.Integral(855) = "travailleur"
        Abrev.Contracted(855) = "`l$"
        Abrev.BeginWord(855) = False
        Abrev.EndWord(855) = True

        Abrev.Integral(856) = "travailleuse"
        Abrev.Contracted(856) = "`lse"
        Abrev.BeginWord(856) = False
        Abrev.EndWord(856) = True

        Abrev.Integral(857) = "travaux"
        Abrev.Contracted(857) = "`x"
        Abrev.BeginWord(857) = False
        Abrev.EndWord(857) = False

        Abrev.Integral(858) = "travers"
        Abrev.Contracted(858) = "`v"
        Abrev.BeginWord(858) = True
        Abrev.EndWord(858) = True

        Abrev.Integral(859) = "trop"
        Abrev.Contracted(859) = "`p"
        Abrev.BeginWord(859) = False
        Abrev.EndWord(859) = False

        Abrev.Integral(860) = "très"
        Abrev.Contracted(860) = "`s"
        Abrev.BeginWord(860) = False
        Abrev.EndWord(860) = False

        Abrev.Integral(861) = "type"
        Abrev.Contracted(861) = "ty"
        Abrev.BeginWord(861) = True
        Abrev.EndWord(861) = True

        Abrev.Integral(862) = "typique"
        Abrev.Contracted(862) = "tyq"
        Abrev.BeginWord(862) = False
        Abrev.EndWord(862) = True

        Abrev.Integral(863) = "typiquement"
        Abrev.Contracted(863) = "tyqm"
        Abrev.BeginWord(863) = False
        Abrev.EndWord(863) = False

        Abrev.Integral(864) = "tête"
        Abrev.Contracted(864) = "t2"
        Abrev.BeginWord(864) = True
        Abrev.EndWord(864) = True

        ' The short form "un" is the same string as the full word at 876, whose own short form is
        ' "u". The same text therefore appears in the Contracted column for une and in the
        ' Integral column for un, and matching it against the wrong column finds the other entry.
        Abrev.Integral(865) = "une"
        Abrev.Contracted(865) = "un"
        Abrev.BeginWord(865) = False
        Abrev.EndWord(865) = False

        Abrev.Integral(866) = "unique"
        Abrev.Contracted(866) = "uq"
        Abrev.BeginWord(866) = False
        Abrev.EndWord(866) = True

        Abrev.Integral(867) = "uniquement"
        Abrev.Contracted(867) = "uqm"
        Abrev.BeginWord(867) = False
        Abrev.EndWord(867) = False

        Abrev.Integral(868) = "unité"
        Abrev.Contracted(868) = "unt"
        Abrev.BeginWord(868) = False
        Abrev.EndWord(868) = True

        ' Univers "uv" is the stem of the six entries after it up to 875. These are universel
        ' "uvl" and its three forms, universalité "uvlt" built on "uvl", and université "uvt" with
        ' universitaire "uvtr". Univers clears both flags. Each derived form except
        ' universellement may close a longer word.
        Abrev.Integral(869) = "univers"
        Abrev.Contracted(869) = "uv"
        Abrev.BeginWord(869) = False
        Abrev.EndWord(869) = False

        Abrev.Integral(870) = "universalité"
        Abrev.Contracted(870) = "uvlt"
        Abrev.BeginWord(870) = False
        Abrev.EndWord(870) = True

        Abrev.Integral(871) = "universel"
        Abrev.Contracted(871) = "uvl"
        Abrev.BeginWord(871) = False
        Abrev.EndWord(871) = True

        Abrev.Integral(872) = "universelle"
        Abrev.Contracted(872) = "uvll"
        Abrev.BeginWord(872) = False
        Abrev.EndWord(872) = True

        Abrev.Integral(873) = "universellement"
        Abrev.Contracted(873) = "uvlm"
        Abrev.BeginWord(873) = False
        Abrev.EndWord(873) = False

        Abrev.Integral(874) = "universitaire"
        Abrev.Contracted(874) = "uvtr"
        Abrev.BeginWord(874) = False
        Abrev.EndWord(874) = True

        Abrev.Integral(875) = "université"
        Abrev.Contracted(875) = "uvt"
        Abrev.BeginWord(875) = False
        Abrev.EndWord(875) = True

        Abrev.Integral(876) = "un"
        Abrev.Contracted(876) = "u"
        Abrev.BeginWord(876) = False
        Abrev.EndWord(876) = True

        Abrev.Integral(877) = "usage"
        Abrev.Contracted(877) = "ug"
        Abrev.BeginWord(877) = False
        Abrev.EndWord(877) = True

        Abrev.Integral(878) = "utile"
        Abrev.Contracted(878) = "ul"
        Abrev.BeginWord(878) = True
        Abrev.EndWord(878) = True

        Abrev.Integral(879) = "utilement"
        Abrev.Contracted(879) = "ulm"
        Abrev.BeginWord(879) = True
        Abrev.EndWord(879) = False

        Abrev.Integral(880) = "utilisable"
        Abrev.Contracted(880) = "ul>"
        Abrev.BeginWord(880) = True
        Abrev.EndWord(880) = True

        Abrev.Integral(881) = "utilisateur"
        Abrev.Contracted(881) = "ul$"
        Abrev.BeginWord(881) = False
        Abrev.EndWord(881) = True

        Abrev.Integral(882) = "utilisation"
        Abrev.Contracted(882) = "ul1"
        Abrev.BeginWord(882) = False
        Abrev.EndWord(882) = True

        Abrev.Integral(883) = "utilitaire"
        Abrev.Contracted(883) = "ultr"
        Abrev.BeginWord(883) = False
        Abrev.EndWord(883) = True

        Abrev.Integral(884) = "utilité"
        Abrev.Contracted(884) = "ult"
        Abrev.BeginWord(884) = True
        Abrev.EndWord(884) = True

        Abrev.Integral(885) = "valeur"
        Abrev.Contracted(885) = "v$"
        Abrev.BeginWord(885) = False
        Abrev.EndWord(885) = True

        Abrev.Integral(886) = "venir"
        Abrev.Contracted(886) = "vn"
        Abrev.BeginWord(886) = True
        Abrev.EndWord(886) = False

        Abrev.Integral(887) = "vieux"
        Abrev.Contracted(887) = "vx"
        Abrev.BeginWord(887) = False
        Abrev.EndWord(887) = False

        Abrev.Integral(888) = "vif"
        Abrev.Contracted(888) = "vf"
        Abrev.BeginWord(888) = False
        Abrev.EndWord(888) = True

        Abrev.Integral(889) = "visitions"
        Abrev.Contracted(889) = "visit0s"
        Abrev.BeginWord(889) = True
        Abrev.EndWord(889) = False

        Abrev.Integral(890) = "vive"
        Abrev.Contracted(890) = "vv"
        Abrev.BeginWord(890) = True
        Abrev.EndWord(890) = True

        Abrev.Integral(891) = "vivement"
        Abrev.Contracted(891) = "vvm"
        Abrev.BeginWord(891) = False
        Abrev.EndWord(891) = False

        Abrev.Integral(892) = "voeu"
        Abrev.Contracted(892) = "v9u"
        Abrev.BeginWord(892) = False
        Abrev.EndWord(892) = True

        Abrev.Integral(893) = "voici"
        Abrev.Contracted(893) = "vc"
        Abrev.BeginWord(893) = False
        Abrev.EndWord(893) = False

        Abrev.Integral(894) = "voilà"
        Abrev.Contracted(894) = "vl"
        Abrev.BeginWord(894) = True
        Abrev.EndWord(894) = False

        Abrev.Integral(895) = "volontaire"
        Abrev.Contracted(895) = "vor"
        Abrev.BeginWord(895) = True
        Abrev.EndWord(895) = True

        Abrev.Integral(896) = "volontairement"
        Abrev.Contracted(896) = "vorm"
        Abrev.BeginWord(896) = True
        Abrev.EndWord(896) = False

        Abrev.Integral(897) = "volontiers"
        Abrev.Contracted(897) = "v+"
        Abrev.BeginWord(897) = False
        Abrev.EndWord(897) = False

        Abrev.Integral(898) = "volonté"
        Abrev.Contracted(898) = "vo"
        Abrev.BeginWord(898) = False
        Abrev.EndWord(898) = True

        Abrev.Integral(899) = "vos"
        Abrev.Contracted(899) = "vs"
        Abrev.BeginWord(899) = False
        Abrev.EndWord(899) = False

        Abrev.Integral(900) = "votre"
        Abrev.Contracted(900) = "v`"
        Abrev.BeginWord(900) = False
        Abrev.EndWord(900) = False

        Abrev.Integral(901) = "vous"
        Abrev.Contracted(901) = "v"
        Abrev.BeginWord(901) = False
        Abrev.EndWord(901) = False

        Abrev.Integral(902) = "voyage"
        Abrev.Contracted(902) = "vg"
        Abrev.BeginWord(902) = True
        Abrev.EndWord(902) = True

        Abrev.Integral(903) = "voyageur"
        Abrev.Contracted(903) = "vg$"
        Abrev.BeginWord(903) = False
        Abrev.EndWord(903) = True

        Abrev.Integral(904) = "voyageuse"
        Abrev.Contracted(904) = "vgse"
        Abrev.BeginWord(904) = False
        Abrev.EndWord(904) = True

        ' Voyageuses "vgs5" shares its first three characters with voyageuse "vgse" and differs in
        ' the last. The digit "5" appears in no other short form in this method. Unlike the
        ' singular, the plural clears both flags.
        Abrev.Integral(905) = "voyageuses"
        Abrev.Contracted(905) = "vgs5"
        Abrev.BeginWord(905) = False
        Abrev.EndWord(905) = False

        Abrev.Integral(906) = "vraiment"
        Abrev.Contracted(906) = "vm"
        Abrev.BeginWord(906) = False
        Abrev.EndWord(906) = False

        Abrev.Integral(907) = "véritable"
        Abrev.Contracted(907) = "vr"
        Abrev.BeginWord(907) = False
        Abrev.EndWord(907) = True

        Abrev.Integral(908) = "véritablement"
        Abrev.Contracted(908) = "vrm"
        Abrev.BeginWord(908) = False
        Abrev.EndWord(908) = False

        ' Vérité "vé" and véritable "vr" (907) do not share a stem in their short forms. Both may
        ' close a longer word, while véritablement "vrm" allows neither.
        Abrev.Integral(909) = "vérité"
        Abrev.Contracted(909) = "vé"
        Abrev.BeginWord(909) = False
        Abrev.EndWord(909) = True

        Abrev.Integral(910) = "vôtre"
        Abrev.Contracted(910) = "v4"
        Abrev.BeginWord(910) = False
        Abrev.EndWord(910) = True

        Abrev.Integral(911) = "ébruitions"
        Abrev.Contracted(911) = "ébr;t0s"
        Abrev.BeginWord(911) = False
        Abrev.EndWord(911) = False

        ' Égal "ég" is the stem for également, égalitaire, égalité and égaux, and all five of
        ' these entries have BeginWord True. Égalitaire "égtr" builds on égalité "égt" rather than
        ' on "ég" directly.
        Abrev.Integral(912) = "égal"
        Abrev.Contracted(912) = "ég"
        Abrev.BeginWord(912) = True
        Abrev.EndWord(912) = True

        Abrev.Integral(913) = "également"
        Abrev.Contracted(913) = "égm"
        Abrev.BeginWord(913) = True
        Abrev.EndWord(913) = False

        Abrev.Integral(914) = "égalitaire"
        Abrev.Contracted(914) = "égtr"
        Abrev.BeginWord(914) = True
        Abrev.EndWord(914) = True

        Abrev.Integral(915) = "égalité"
        Abrev.Contracted(915) = "égt"
        Abrev.BeginWord(915) = True
        Abrev.EndWord(915) = True

        Abrev.Integral(916) = "égaux"
        Abrev.Contracted(916) = "égx"
        Abrev.BeginWord(916) = True
        Abrev.EndWord(916) = False

        Abrev.Integral(917) = "élément"
        Abrev.Contracted(917) = "él"
        Abrev.BeginWord(917) = False
        Abrev.EndWord(917) = True

        Abrev.Integral(918) = "élémentaire"
        Abrev.Contracted(918) = "élr"
        Abrev.BeginWord(918) = False
        Abrev.EndWord(918) = True

        Abrev.Integral(919) = "énergie"
        Abrev.Contracted(919) = "én"
        Abrev.BeginWord(919) = False
        Abrev.EndWord(919) = True

        Abrev.Integral(920) = "énergique"
        Abrev.Contracted(920) = "éng"
        Abrev.BeginWord(920) = False
        Abrev.EndWord(920) = True

        Abrev.Integral(921) = "énergiquement"
        Abrev.Contracted(921) = "éngm"
        Abrev.BeginWord(921) = False
        Abrev.EndWord(921) = False

        Abrev.Integral(922) = "étant"
        Abrev.Contracted(922) = "ét"
        Abrev.BeginWord(922) = False
        Abrev.EndWord(922) = False

        Abrev.Integral(923) = "été"
        Abrev.Contracted(923) = "="
        Abrev.BeginWord(923) = False
        Abrev.EndWord(923) = False

        Abrev.Integral(924) = "éventualité"
        Abrev.Contracted(924) = "évlt"
        Abrev.BeginWord(924) = False
        Abrev.EndWord(924) = False

        Abrev.Integral(925) = "éventuel"
        Abrev.Contracted(925) = "évl"
        Abrev.BeginWord(925) = False
        Abrev.EndWord(925) = True

        Abrev.Integral(926) = "éventuelle"
        Abrev.Contracted(926) = "évll"
        Abrev.BeginWord(926) = False
        Abrev.EndWord(926) = True

        Abrev.Integral(927) = "éventuellement"
        Abrev.Contracted(927) = "évlm"
        Abrev.BeginWord(927) = False
        Abrev.EndWord(927) = False

        Abrev.Integral(928) = "évitions"
        Abrev.Contracted(928) = "évit0s"
        Abrev.BeginWord(928) = False
        Abrev.EndWord(928) = False

        ' Évènement "év" is also the first two characters of the éventuel forms "évl", "évll" and
        ' "évlm", of éventualité "évlt" and of évitions "évit0s", although those Integral values
        ' are other words. Évènement may close a longer word but not open one.
        Abrev.Integral(929) = "évènement"
        Abrev.Contracted(929) = "év"
        Abrev.BeginWord(929) = False
        Abrev.EndWord(929) = True

        ' Index 930 is the highest this method writes. An entry added after it needs an index that
        ' all four members accept.
        Abrev.Integral(930) = "être"
        ' Être pairs the "2" seen in the other "ê" words with the backquote that ends most "tre"
        ' words, giving a 2-character short form for a 4-letter word.
        Abrev.Contracted(930) = "2`"
        Abrev.BeginWord(930) = False
        Abrev.EndWord(930) = True
    End Sub

End Class
