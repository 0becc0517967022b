Imports System.Drawing
Imports MilaLia.Core.Extensions.Data

Partial Public Class P078c
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

#Region "Propriedades Publicas do Relatorio"

    Public Class Formula

        ''' <summary>
        ''' Identificação do Registo, em modo BLOCO
        ''' </summary>
        Public Class RegistoIndividualPercursoEscolar
            Property Disciplina As String
            Property DesignacaoModulo As String
            Property Classificacao As String
            Property Data As String
            Property NumModulo As String
            Property AnoModulo As String
            ''' <summary>
            ''' The only numeric field in the record. All the others are preformatted text.
            ''' </summary>
            Property HorasModulo As Double
        End Class

        Property FotoAluno As Image
        Property NomeAluno As String
        Property IDRelatorio As String
        Property DataNascimento As String
        Property Portaria As String
        Property FreguesiaNaturalidade As String
        Property TipoIdentificacao As String
        Property NumeroIdentificacao As String
        Property ConcelhoNaturalidade As String
        Property NomePai As String
        Property NomeMae As String
        Property ResidenciaAluno As String
        Property ConcelhoResidencia As String
        Property NumProcesso As String
        Property TelefoneAluno As String
        Property CargoDirecaoFinal As String

        ''' <summary>
        ''' Observações do Aluno, no final da página 2
        ''' </summary>
        Property Observacoes As String
        ''' <summary>
        ''' True for null, empty or whitespace-only text, so blank observations never show.
        ''' </summary>
        ReadOnly Property EscondeObservacoes As Boolean
            Get
                Return String.IsNullOrWhiteSpace(Me.Observacoes)
            End Get
        End Property

        ''' <summary>
        ''' Nome do Curso do Aluno no final da página 2
        ''' </summary>
        Property NomeCurso As String

        ''' <summary>
        ''' Início e Fim do Curso do Aluno no final da página 2, em modo texto. 
        ''' </summary>
        ''' <remarks>Deve estar no formato "Ano Letivo 20xx/20xx a Ano Letivo 20xx/20xx"</remarks>
        Property AnoInicioFim As String

        ''' <summary>
        ''' Classificação FINAL do Curso do Aluno... No final da página 2
        ''' </summary>
        Property ClassificacaoFinalCurso As String
        ReadOnly Property EscondeClassificacaoFinalCurso As Boolean
            Get
                ' The section is hidden when the grade is null, empty, whitespace only or exactly
                ' "--". The double negation reduces to IsNullOrWhiteSpace OrElse = "--".
                Return Not (Not String.IsNullOrWhiteSpace(Me.ClassificacaoFinalCurso) AndAlso Me.ClassificacaoFinalCurso <> "--")
            End Get
        End Property

        ''' <summary>
        ''' Nota final da PAP do Aluno
        ''' </summary>
        Property NotaPAP As String
        ReadOnly Property ValoresNotaPAP As String
            Get
                If Me.NotaPAP Is Nothing Then Return "-- valores"
                ' Count here counts the string's characters, so only an empty string falls into
                ' this case. Whitespace or "--" still returns "valores", even though EscondePAP
                ' hides the section then.
                If Me.NotaPAP.Count = 0 Then Return "-- valores"

                Return "valores"
            End Get
        End Property

        ''' <summary>
        ''' Nome final da PAP do Aluno
        ''' </summary>
        Property NomePAP As String
        ReadOnly Property EscondePAP As Boolean
            Get
                ' Same hiding rule as the final course grade: null, whitespace or "--" hides the
                ' PAP section.
                Return Not (Not String.IsNullOrWhiteSpace(Me.NotaPAP) AndAlso Me.NotaPAP <> "--")
            End Get
        End Property

        ''' <summary>
        ''' Nota final da FCT do Aluno
        ''' </summary>
        Property NotaFCT As String
        ReadOnly Property ValoresNotaFCT As String
            Get
                If Me.NotaFCT Is Nothing Then Return "-- valores"
                ' Like ValoresNotaPAP, only Nothing or an empty string gives "-- valores". A value
                ' of "--" returns "valores".
                If Me.NotaFCT.Count = 0 Then Return "-- valores"

                Return "valores"
            End Get
        End Property

        ''' <summary>
        ''' Horas FCT do Aluno
        ''' </summary>
        Property HorasFCT As String
        Property h_horasFCT As String
        ReadOnly Property EscondeFCT As Boolean
            Get
                ' The FCT section is hidden under the same rule, checking the grade only. HorasFCT
                ' plays no part.
                Return Not (Not String.IsNullOrWhiteSpace(Me.NotaFCT) AndAlso Me.NotaFCT <> "--")
            End Get
        End Property

        ''' <summary>
        ''' Textos do Cabeçalho
        ''' </summary>
        Property Disciplina As String

        ''' <summary>
        ''' Coleção de Registos, em modo BLOCO
        ''' </summary>
        Property RegistosIndividuaisPercursoEscolar As New List(Of RegistoIndividualPercursoEscolar)

    End Class

#End Region

#Region "Métodos Publicos"

    ''' <summary>
    ''' Starts as a new Formula, so it is never Nothing unless set so. AddSource and AddRows do not
    ''' use it.
    ''' </summary>
    Property Source As New Formula

    ''' <summary>
    ''' Honestamente... Nunca percebi muito bem isto, mas até deve ser mais rápido recorrendo ao DataTable...
    ''' </summary>
    ''' <param name="dt">Datatable que origina os dados do relatório</param>
    ''' <remarks>Utilizar este método se o modelo de dados tiver um valor coleccionável, como uma List ou array</remarks>
    Public Sub AddSource(ByVal dt As DataTable)
        ' Converts the table with the MilaLia extension and passes the list on. The Source
        ' property is left untouched.
        AddRows(dt.ToTypedList(Of Formula))
    End Sub

    Public Sub AddRows(ByVal dados As List(Of Formula))
        ' Replaces any earlier DataSource rather than adding to it.
        Me.DataSource = dados
    End Sub

#End Region


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Runs after InitializeComponent, so the report's items already exist when Me is handed
        ' over.
        SetDadosComuns(Me)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
