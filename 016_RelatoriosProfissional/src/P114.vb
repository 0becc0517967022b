' Builds a printable declaration confirming that a student is enrolled at a school, for access to
' a named pass. Callers fill a Construtor object and hand it to the report's constructor. The
' constructor creates the designer controls, passes the report to Utils.SetDadosComuns, and then
' copies each field into its text box. Boolean options become "X" marks, and a few fields are
' first placed into fixed sentence templates.
Imports MilaLia.Core.Extensions

Partial Public Class P114
    Inherits Telerik.Reporting.Report

#Region "Construtor"

    ''' <summary>
    ''' Plain data holder for every value the report prints; only the report's constructor reads it.
    ''' </summary>
    Public Class Construtor
        Public Property Escola As String
        Public Property NomeEscola As String
        Public Property MostraLicenciamento As Boolean
        ''' <summary>
        ''' Defaults to the report's own identifier, so callers that leave it unset still print
        ''' "P114".
        ''' </summary>
        Public Property NomeMod As String = "P114"
        Public Property NomePasse As String
        Public Property NomeAluno As String
        Public Property TipoDocID As String
        Public Property NumDocID As String
        Public Property DataNascimento As String
        Public Property MoradaAluno As String
        Public Property Freguesia As String
        Public Property Concelho As String
        Public Property CodigoPostal As String
        Public Property AnoEscolar As String
        Public Property AnoLetivo As String
        Public Property Curso As String
        Public Property CodigoEscola As String
        Public Property MoradaAtividadesLetivas As String
        Public Property FreguesiaEscola As String
        Public Property ConcelhoEscola As String
        Public Property CodigoPostalEscola As String
        Public Property TelefoneEscola As String
        Public Property FaxEscola As String
        Public Property EmailEscola As String
        Public Property Data As String
        Public Property DataEmissaoDoc As String
        Public Property ResideMenos3kmEscola_semRefeitorio As Boolean
        Public Property ResideMenos4kmEscola_comRefeitorio As Boolean
        Public Property FrequentaCursoNoturno As Boolean
        Public Property ResideNasAreasServidasPorTransportesUrbanos As Boolean
        Public Property Outro As Boolean
        Public Property Outro_texto As String
        Public Property BenefEscalaoA As Boolean
        Public Property BenefEscalaoB As Boolean
        Public Property NaoBenefEscalao As Boolean
    End Class

#End Region

    ''' <summary>
    ''' InitializeComponent must run first because it creates every text box assigned below;
    ''' assigning values before it would fail.
    ''' </summary>
    Public Sub New(dados As Construtor)
        InitializeComponent()

        Call Utils.SetDadosComuns(Me)

        With dados
            txtNomeMod.Value = .NomeMod
            txtNomeEscola.Value = .NomeEscola

            ' FormatWith, from the imported extensions, fills the {0} and {1} placeholders in
            ' order, so arguments must follow template order.
            txtParaEfeitosdeAcessoPasse.Value = "Para efeitos de acesso ao passe {0}, declara-se que o(a) aluno(a):".FormatWith(.NomePasse)
            txtEstaMatriculadoNestaEscola.Value = "Está matriculado nesta escola no {0} ou equivalente, no ano letivo de {1}, no curso de {2}:".FormatWith(.AnoEscolar, .AnoLetivo, .Curso)
            txtNomeAluno.Value = .NomeAluno
            txtNumDocID.Value = .NumDocID
            txtDataNascimento.Value = .DataNascimento
            txtMoradaAluno.Value = .MoradaAluno
            txtFreguesia.Value = .Freguesia
            txtCodigoPostal.Value = .CodigoPostal
            txtConcelho.Value = .Concelho
            ' Each checkbox-like field prints "X" when true and an empty string when false, so a
            ' false option leaves that field blank.
            txt_menos3km.Value = If(.ResideMenos3kmEscola_semRefeitorio, "X", "")
            txt_menos4km.Value = If(.ResideMenos4kmEscola_comRefeitorio, "X", "")
            txtResideAreasServidas.Value = If(.ResideNasAreasServidasPorTransportesUrbanos, "X", "")
            txt_BenEscalaoA.Value = If(.BenefEscalaoA, "X", "")
            txt_BenEscalaoB.Value = If(.BenefEscalaoB, "X", "")
            txt_outro.Value = If(.Outro, "X", "")
            ' When Outro is false, the designer's existing text is kept rather than cleared; when
            ' true, an empty Outro_texto still prints "Outro: ".
            txt_OutroTexto.Value = If(.Outro, "Outro: " & .Outro_texto, txt_OutroTexto.Value)

            txtEscola.Value = .Escola
            txtCodigoEscola.Value = .CodigoEscola
            txtMoradaAtividadesLetivas.Value = .MoradaAtividadesLetivas
            txtFreguesiaEscola.Value = .FreguesiaEscola
            txtTelefoneEscola.Value = .TelefoneEscola
            txtFaxEscola.Value = .FaxEscola
            txtEmailEscola.Value = .EmailEscola
            txtConcelhoEscola.Value = .ConcelhoEscola
            TextBox55.Value = .Data
            ' The colon is always appended, so an empty TipoDocID prints just ":".
            txtTipoDocID.Value = .TipoDocID & ":"
            txtCodigoPostalEscola.Value = .CodigoPostalEscola
            txtCursoNoturno.Value = If(.FrequentaCursoNoturno, "X", "")
            txt_NaoBenif.Value = If(.NaoBenefEscalao, "X", "")

            txtDataEmissaoDoc.Value = .DataEmissaoDoc
        End With
    End Sub

End Class
