' Builds a report page from a header object and a list of timetable rows. The constructor fills
' the header text boxes, including a formatted declaration sentence, and keeps the configuration
' object. Each AddSource call wraps rows together with that configuration and rebinds the report
' to the accumulated list. The AddSourceToSubP077 overloads pass their data straight to the
' embedded subreport SubP0771.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P077a

    ''' <summary>
    ''' Pairs one data row with the shared configuration, so report bindings can reach both Data and
    ''' Conf from the same row.
    ''' </summary>
    Public Class Source
        Public Property Data As Formula
        Public Property Conf As Configuracao
    End Class

    Public Class Configuracao
        Public Property MostraLicenciamento As Boolean
        Public Property Imprimir_P077 As Boolean

    End Class

    Private ReadOnly ReportConfigs As Configuracao
    ''' <summary>
    ''' Grows with each AddSource call and is never cleared, so a second call appends rows rather
    ''' than replacing them.
    ''' </summary>
    Private MySource As New List(Of Source)

    Public Sub New(ByVal dados As Construtor, ByVal conf As Configuracao)
        ' This call is required by the designer.
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' Placeholders fill in argument order: {0} is NomeEE, {1} is NomeAluno, {2} is NumAluno,
        ' and so on, up to {5}, which reuses the DiaXaY_Mes_Ano text.
        txtDeclaracaoEE.Value = "Eu, {0}, Encarregado(a) de Educação do aluno(a) {1}, nº {2}, da turma {3}, do {4} Ano, declaro que tomei conhecimento do horário das atividades letivas da semana de {5}.".FormatWith(dados.NomeEE, dados.NomeAluno, dados.NumAluno, dados.NomeTurma, dados.AnoEscolar, dados.DiaXaY_Mes_Ano)


        txtAnoLetivo.Value = dados.AnoLetivo
        txtDiaXaY_Mes_Ano.Value = dados.DiaXaY_Mes_Ano
        txtNomeMod.Value = dados.NomeMod
        ' Only the year is shown, so a date in 2024 becomes "2024".
        txtAnoCivilCorrente.Value = dados.AnoCivilCorrente.ToString("yyyy")
        txtNomeTurma.Value = dados.NomeTurma

        ' When the flag is set, the week text and the signature panel are hidden; otherwise their
        ' designer visibility is kept.
        If conf.Imprimir_P077 Then
            txtDiaXaY_Mes_Ano.Visible = False
            PainelAssEncEd.Visible = False
        End If

        ' Every row added later by AddSource references this same configuration instance.
        Me.ReportConfigs = conf

    End Sub

    Public Class Construtor
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeMod As String
        Public Property DiaXaY_Mes_Ano As String
        Public Property NomeTurma As String
        Public Property NomeEE As String
        Public Property NomeAluno As String
        Public Property NumAluno As Integer
        Public Property AnoEscolar As String
        Public Property AnoCivilCorrente As Date
    End Class

    Public Class Formula

        Public Property Horas_Intervalo As String

        Public Property Disciplina_2feira As String
        Public Property Disciplina_3feira As String
        Public Property Disciplina_4feira As String
        Public Property Disciplina_5feira As String
        Public Property Disciplina_6feira As String

        Public Property Sala_2feira As String
        Public Property Sala_3feira As String
        Public Property Sala_4feira As String
        Public Property Sala_5feira As String
        Public Property Sala_6feira As String


    End Class

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        For Each item As Formula In items
            MySource.Add(New Source With {.Conf = ReportConfigs, .Data = item})
        Next
        ' Assign the result value to the DataSource property.
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(ByVal source As DataTable)

        ' Converts the table to Formula objects, then takes the same path as the list overload.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub AddSourceToSubP077(ByVal source As IEnumerable(Of Relatorios.Profissional.SubP077.Formula), ByVal diretor_turma As String, ByVal diretor_curso As String, P077a As Boolean, ByVal Optional cargo As String = Nothing, ByVal Optional nome_Cargo As String = Nothing)
        ' Arguments pass unchanged, including the P077a flag and the optional cargo values.
        Me.SubP0771.AddSource(source, diretor_turma, diretor_curso, P077a, cargo, nome_Cargo)
    End Sub

    Public Sub AddSourceToSubP077(ByVal source As DataTable, ByVal diretor_turma As String, ByVal diretor_curso As String, P077a As Boolean, ByVal Optional cargo As String = Nothing, ByVal Optional nome_Cargo As String = Nothing)
        Me.SubP0771.AddSource(source, diretor_turma, diretor_curso, P077a, cargo, nome_Cargo)
    End Sub
End Class
