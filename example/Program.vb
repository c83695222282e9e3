' Does the host's part: loads the translators that the plug-in registers and runs the text of the
' command line through each function that they hand over.

Imports Pronto.BrailleCoding
Imports ProntoGrade2_FRA

''' <summary>
''' Prints what the plug-in registers, then feeds the joined command-line text to Parse first; its
''' result is split into words for Contract and Decontract, and only when a BrailleCodeObject came
''' back is its contraction and Unicode conversion shown.
''' </summary>
Module Program

    Sub Main(args As String())
        Dim grade2 As Pronto.GradeTwo = CType(Translators.init()(0), Pronto.GradeTwo)
        Console.WriteLine("GradeTwo: " & grade2.Name)

        Dim codeObjects As List(Of BrailleCodeObject) = Translators.GetTranslators()
        Dim codeObject As BrailleCodeObject = Nothing
        If codeObjects Is Nothing Then
            Console.WriteLine("No BrailleCodeObject was registered.")
        Else
            codeObject = codeObjects(0)
            Console.WriteLine("BrailleCodeObject: language " & codeObject.CultureID.LCID & ", code " & codeObject.CultureID.Code.ToString())
        End If

        ' Checked after the registration lines, so these print even without text.
        If args.Length = 0 Then
            Console.WriteLine("Usage: dotnet run --project example -- ""text to translate""")
            Return
        End If

        ' Joining with spaces lets Parse link a set phrase split across arguments, such as "parce"
        ' "que" into "parce_que".
        Dim parsed As String = grade2.Parse(String.Join(" ", args))
        Console.WriteLine("parse:      " & parsed)

        Dim words As String() = parsed.Split(" "c)
        ' Kept because the Unicode line below converts this Grade 2 result.
        Dim contracted As String = String.Join(" ", words.Select(grade2.Contract))
        Console.WriteLine("contract:   " & contracted)
        Console.WriteLine("decontract: " & String.Join(" ", words.Select(grade2.Decontract)))
        If codeObject IsNot Nothing Then
            Console.WriteLine("braille:    " & String.Join(" ", words.Select(Function(w) codeObject.Contract(w, codeObject.CultureID).Text)))
            Console.WriteLine("unicode:    " & codeObject.BrailleToUnicode(contracted, codeObject.CultureID))
        End If
    End Sub

End Module
