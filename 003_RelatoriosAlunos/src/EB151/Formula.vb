' Holds the values for the report identified as "EB151", such as student, school, document and
' school-year details, all stored as plain strings. Two Boolean flags are also exposed as string
' properties that yield "X" or an empty string, so each value can be shown as a text mark.
Namespace Relatorios.Alunos.EB151
Public Class Formula

    Public Sub New()
        ' Every new instance starts with this identifier, but the property stays writable
        ' afterwards.
        Me.IDRelatorio = "EB151"
    End Sub

    Public Property IDRelatorio As String
    Public Property NomePasse As String
    Public Property NomeAluno As String
    
    Public Property TipoDocIdent As String
    Public Property NumBI As String
    Public Property DataEmissaoDoc As String

    Public Property DataNascimento As String
    Public Property MoradaEscola As String
    Public Property TelfEscola As String
    Public Property EmailEscola As String
    Public Property FaxEscola As String
    Public Property NomeEscola As String
    Public Property MoradaAluno As String
    Public Property Freguesia As String
    Public Property CodigoPostal As String
    Public Property CodigoEscola As String
    Public Property Concelho As String
    Public Property AnoEscolar As String
    Public Property AnoLetivo As String
    Public Property Curso As String
    Public Property Emitido_Em As String
    Public Property CodigoPostalEscola As String
    Public Property MoradaAtividadesLetivas As String
    Public Property FreguesiaEscola As String
    Public Property ConcelhoEscola As String

    Public Property beneficiarioEscalaoAaccaoSocial As Boolean
    Public ReadOnly Property beneficiarioEscalaoAaccaoSocial_ As String
        Get
            ' A true flag gives "X" and a false one gives "", so the output is always a string and
            ' never empty text versus null.
            Return If(beneficiarioEscalaoAaccaoSocial, "X", "")
        End Get
    End Property
    Public Property beneficiarioEscalaoBaccaoSocial As Boolean
    Public ReadOnly Property beneficiarioEscalaoBaccaoSocial_ As String
        Get
            Return If(beneficiarioEscalaoBaccaoSocial, "X", "")
        End Get
    End Property

    Public ReadOnly Property NaoBeneficiarioEscalaoAccaoSocial_ As String
        Get
            ' This is "X" only when both flags are false, and "" as soon as either flag is true.
            ' If both flags are true, both A and B show "X" while this one stays empty.
            Return If(beneficiarioEscalaoAaccaoSocial OrElse beneficiarioEscalaoBaccaoSocial, "", "X")
        End Get
    End Property

    Public Property Data As String

End Class


End Namespace
