' Builds a Telerik report of a student's school record. The constructor copies the header data
' from a Construtor into a new Formula held in Source. AddRow, AddRows and AddSource then add
' module rows to that Formula's list. SetToReport must be called to hand Source to the report as
' its DataSource, because the constructor never sets DataSource.
Imports MilaLia.Core.Extensions.Data

Partial Public Class P078a
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so that handlers in this partial class can attach to these picture boxes
    ''' with Handles clauses.
    ''' </summary>
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        ' Called after InitializeComponent so that it receives the report with its components
        ' already built.
        Utils.SetDadosComuns(Me)

        ' Copies each header property by hand. A property added to Construtor later must also be
        ' added here, or it stays Nothing in the report. This replaces the Formula that the Source
        ' declaration created.
        Me.Source = New Formula With {
            .AnoInicioFim = dados.AnoInicioFim,
            .ConcelhoNaturalidade = dados.ConcelhoNaturalidade,
            .ConcelhoResidencia = dados.ConcelhoResidencia,
            .DataNascimento = dados.DataNascimento,
            .Disciplina1 = dados.Disciplina1,
            .Disciplina2 = dados.Disciplina2,
            .Disciplina3 = dados.Disciplina3,
            .Disciplina4 = dados.Disciplina4,
            .Disciplina5 = dados.Disciplina5,
            .Disciplina6 = dados.Disciplina6,
            .FotoAluno = dados.FotoAluno,
            .FreguesiaNaturalidade = dados.FreguesiaNaturalidade,
            .NF_Disc1 = dados.NF_Disc1,
            .NF_Disc2 = dados.NF_Disc2,
            .NF_Disc3 = dados.NF_Disc3,
            .NF_Disc4 = dados.NF_Disc4,
            .NF_Disc5 = dados.NF_Disc5,
            .NF_Disc6 = dados.NF_Disc6,
            .NomeAluno = dados.NomeAluno,
            .NomeCurso = dados.NomeCurso,
            .NomeMae = dados.NomeMae,
            .NomePai = dados.NomePai,
            .NumeroIdentificacao = dados.NumeroIdentificacao,
            .NumProcesso = dados.NumProcesso,
            .ResidenciaAluno = dados.ResidenciaAluno,
            .TelefoneAluno = dados.TelefoneAluno,
            .TipoIdentificacao = dados.TipoIdentificacao
       }

    End Sub

    ''' <summary>
    ''' This is the object bound by SetToReport. Rows added through the Add methods go into its
    ''' RegistosIndividuaisPercursoEscolar list.
    ''' </summary>
    Public Property [Source] As New Formula

    Public Sub AddRow(ByVal item As Formula.RegistoIndividualPercursoEscolar)
        Source.RegistosIndividuaisPercursoEscolar.Add(item)
    End Sub

    ''' <summary>
    ''' Appends to the existing rows in order, so calling it twice adds both sets of rows.
    ''' </summary>
    Public Sub AddRows(ByVal items As System.Collections.Generic.IEnumerable(Of Formula.RegistoIndividualPercursoEscolar))
        Source.RegistosIndividuaisPercursoEscolar.AddRange(items)
    End Sub

    ''' <summary>
    ''' The imported extension converts the table into typed rows, and AddRows appends them.
    ''' </summary>
    Public Sub AddSource(ByVal source As System.Data.DataTable)
        AddRows(source.ToTypedList(Of Formula.RegistoIndividualPercursoEscolar))
    End Sub

    ''' <summary>
    ''' Assigns Source by reference, so the report and Source share the same Formula instance.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Me.Source
    End Sub

    ''' <summary>
    ''' Turns a zero classification into an empty cell. The Double is converted to Boolean, so 0 is
    ''' False and gives "". Any nonzero value, such as 14.5, returns "14.5" formatted by the current
    ''' culture.
    ''' </summary>
    Public Shared Function GetValue(val As Double) As String
        If val Then
            Return val.ToString
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Holds the report's header values: student photo, course, years, six discipline names with
    ''' final grades, and personal details. Formula inherits these properties.
    ''' </summary>
    Public Class Construtor

        ' Dados gerais do cabecalho
        Public Property FotoAluno As Drawing.Image
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String

        ' Dados tabela de disciplinas e nota final
        Public Property Disciplina1 As String
        Public Property Disciplina2 As String
        Public Property Disciplina3 As String
        Public Property Disciplina4 As String
        Public Property Disciplina5 As String
        Public Property Disciplina6 As String
        Public Property NF_Disc1 As String
        Public Property NF_Disc2 As String
        Public Property NF_Disc3 As String
        Public Property NF_Disc4 As String
        Public Property NF_Disc5 As String
        Public Property NF_Disc6 As String

        ' Dados termo responsabilidade
        Public Property NomeAluno As String
        Public Property DataNascimento As String
        Public Property FreguesiaNaturalidade As String
        Public Property TipoIdentificacao As String
        Public Property NumeroIdentificacao As String
        Public Property ConcelhoNaturalidade As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property ResidenciaAluno As String
        Public Property ConcelhoResidencia As String
        Public Property NumProcesso As String
        Public Property TelefoneAluno As String

    End Class

    Partial Public Class Formula
        Inherits Construtor

        ''' <summary>
        ''' Creates the list here so that AddRow and AddRange never run on Nothing.
        ''' </summary>
        Public Sub New()
            RegistosIndividuaisPercursoEscolar = New List(Of RegistoIndividualPercursoEscolar)
        End Sub

        Public Property RegistosIndividuaisPercursoEscolar As List(Of RegistoIndividualPercursoEscolar)

        Partial Public Class RegistoIndividualPercursoEscolar

            ' Modulo Disciplina 1
            Public Property NumModulo_Disc1 As String
            Public Property ClassificacaoModulo_Disc1 As Double

            ' Modulo Disciplina 2
            Public Property NumModulo_Disc2 As String
            Public Property ClassificacaoModulo_Disc2 As Double

            ' Modulo Disciplina 3
            Public Property NumModulo_Disc3 As String
            Public Property ClassificacaoModulo_Disc3 As Double

            ' Modulo Disciplina 4
            Public Property NumModulo_Disc4 As String
            Public Property ClassificacaoModulo_Disc4 As Double

            ' Modulo Disciplina 5
            Public Property NumModulo_Disc5 As String
            ''' <summary>
            ''' Disciplines 1 to 5 each pair a module number with a numeric classification.
            ''' Discipline 6 only declares a module number.
            ''' </summary>
            Public Property ClassificacaoModulo_Disc5 As Double

            ' Modulo Disciplina 6
            Public Property NumModulo_Disc6 As String

        End Class

    End Class

End Class
