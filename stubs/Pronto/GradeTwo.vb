' Stand-in for the braille host's API: Pronto.GradeTwo, the Grade 2 translator that a plug-in
' registers. It keeps what it is given for the host to read back and call.

Public Class GradeTwo
    Public ReadOnly Property Name As String
    ' The three flags stand in the order of the three functions.
    Public ReadOnly Property CanContract As Boolean
    Public ReadOnly Property CanDecontract As Boolean
    Public ReadOnly Property CanParse As Boolean
    Public ReadOnly Property Contract As Func(Of String, String)
    Public ReadOnly Property Decontract As Func(Of String, String)
    Public ReadOnly Property Parse As Func(Of String, String)

    Public Sub New(ByVal name As String,
                   ByVal canContract As Boolean, ByVal canDecontract As Boolean, ByVal canParse As Boolean,
                   ByVal contract As Func(Of String, String),
                   ByVal decontract As Func(Of String, String),
                   ByVal parse As Func(Of String, String))
        Me.Name = name
        Me.CanContract = canContract
        Me.CanDecontract = canDecontract
        Me.CanParse = canParse
        Me.Contract = contract
        Me.Decontract = decontract
        Me.Parse = parse
    End Sub
End Class
