' Stand-in for the braille host's API: the types of Pronto.BrailleCoding that the plug-in uses.
' It only keeps what the plug-in hands over, for the host (here the example and the tests) to
' read back and call.

Namespace BrailleCoding

    Public Enum enBrailleCodes
        Print
        Grade2
    End Enum

    Public Class BrailleCultureID
        Public ReadOnly Property LCID As Integer
        Public ReadOnly Property Code As enBrailleCodes

        Public Sub New(ByVal lcid As Integer, ByVal code As enBrailleCodes)
            Me.LCID = lcid
            Me.Code = code
        End Sub

        ' The same language with the print code.
        Public Function PrintVersion() As BrailleCultureID
            Return New BrailleCultureID(LCID, enBrailleCodes.Print)
        End Function
    End Class

    Public Class BrailleString
        Public ReadOnly Property Text As String
        Public ReadOnly Property CultureID As BrailleCultureID

        Public Sub New(ByVal text As String, ByVal id As BrailleCultureID)
            Me.Text = text
            CultureID = id
        End Sub
    End Class

    Public Class BrailleCodeObject
        Public ReadOnly Property Description As String
        Public ReadOnly Property CultureID As BrailleCultureID
        Public ReadOnly Property Contract As Func(Of String, BrailleCultureID, BrailleString)
        Public ReadOnly Property BrailleToUnicode As Func(Of String, BrailleCultureID, String)
        Public ReadOnly Property Parse As Func(Of String, String)

        Private Sub New(ByVal description As String, ByVal id As BrailleCultureID,
                        ByVal contract As Func(Of String, BrailleCultureID, BrailleString),
                        ByVal brailleToUnicode As Func(Of String, BrailleCultureID, String),
                        ByVal parse As Func(Of String, String))
            Me.Description = description
            CultureID = id
            Me.Contract = contract
            Me.BrailleToUnicode = brailleToUnicode
            Me.Parse = parse
        End Sub

        ' Slots 1, 6 and 10 are the functions the plug-in hands over; the other slots are not kept.
        Public Shared Function Create(ByVal description As String, ByVal id As BrailleCultureID,
                                      ByVal contract As Func(Of String, BrailleCultureID, BrailleString),
                                      ByVal slot2 As [Delegate], ByVal slot3 As [Delegate],
                                      ByVal slot4 As [Delegate], ByVal slot5 As [Delegate],
                                      ByVal brailleToUnicode As Func(Of String, BrailleCultureID, String),
                                      ByVal slot7 As [Delegate], ByVal slot8 As [Delegate], ByVal slot9 As [Delegate],
                                      ByVal parse As Func(Of String, String),
                                      ByVal slot11 As [Delegate], ByVal slot12 As [Delegate]) As BrailleCodeObject
            Return New BrailleCodeObject(description, id, contract, brailleToUnicode, parse)
        End Function
    End Class

End Namespace
