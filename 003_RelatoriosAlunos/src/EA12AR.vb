' Fills a Telerik student report from a data object of type Formula. Either public SetFormula
' overload turns its disciplines into EA107.Linha rows: the grade-less variant gives only
' discipline names, the graded one gives year grades, exam and final. Both then call the private
' overload, which lays out the page, hands the exit-authorization data to its subreport and binds
' the form as the report's data source. Call one overload only after construction, which runs
' InitializeComponent before Utils.SetDadosComuns.
Imports MilaLia.Core
Imports MilaLia.Reporting
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EA12AR

    Inherits Telerik.Reporting.Report

    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Utils.SetDadosComuns(Me)
    End Sub

    Sub SetFormula(form As FormulaSemNotas, toDocx As Boolean)
        ' Only the first column header is set, to TituloAno; the other headers are blanked and
        ' each row carries only the discipline name.
        Dim subform = New EA107.Formula With {
              .NomePriCol = form.TituloAno,
              .NomeSegCol = "",
              .NomeTerCol = "",
              .NomeQuaCol = "",
              .NomeQuiCol = "",
              .Avaliacoes = (From disc As FormulaSemNotas.Disciplina In form.Disciplinas
                             Select New EA107.Linha With {
                                 .Disciplina = disc.Disciplina}).ToList()}

        SetFormula(form, subform, toDocx)
    End Sub

    Sub SetFormula(form As FormulaComNotas, toDocx As Boolean)
        ' Column headers keep their defaults; every discipline copies its three year grades, exam
        ' and final into one row.
        Dim subform = New EA107.Formula With {
              .Avaliacoes = (From disc As FormulaComNotas.Disciplina In form.Disciplinas
                             Select New EA107.Linha With {
                                 .Disciplina = disc.Disciplina,
                                 .Ano10 = disc.Ano10,
                                 .Ano11 = disc.Ano11,
                                 .Ano12 = disc.Ano12,
                                 .Exame = disc.Exame,
                                 .Final = disc.Final}).ToList()}

        SetFormula(form, subform, toDocx)
    End Sub

    Private Sub SetFormula(form As Formula, subform As EA107.Formula, toDocx As Boolean)
        EA107.SetFormula(subform)
        ' The observations panel takes the width left to the right of EA107, after a 10-unit gap.
        ' For example, a report 190 wide with EA107 100 wide gives Left 110 and Width 80.
        pnlObs.Left = EA107.Width + New Unit(10)
        pnlObs.Width = Width - EA107.Width - New Unit(10)

        ' Only DOCX output gets a 7 cm bottom margin; other output keeps the margin from the
        ' designer.
        If toDocx Then
            PageSettings.Margins.Bottom = New Unit(7, UnitType.Cm)
        End If

        SubAutorizacaoSaidaDaEscola1.SetFormula(form.AutorizacaoSaida)
        ' The whole form, including the derived class's list, becomes the report's bound data.
        DataSource = form
    End Sub

    ''' <summary>
    ''' Used when no grades are shown; TituloAno heads the first column.
    ''' </summary>
    Public Class FormulaSemNotas

        Inherits EA12AR.Formula

        Public Class Disciplina

            Property Disciplina As String = ""

        End Class

        Property TituloAno As String = ""

        Property Disciplinas As New List(Of Disciplina)

    End Class

    ''' <summary>
    ''' Used when grades are shown; each grade is kept as text, so an empty string prints as a blank
    ''' cell.
    ''' </summary>
    Public Class FormulaComNotas

        Inherits EA12AR.Formula

        Public Class Disciplina

            Property Disciplina As String = ""

            Property Ano10 As String = ""

            Property Ano11 As String = ""

            Property Ano12 As String = ""

            Property Exame As String = ""

            Property Final As String = ""
        End Class

        Property Disciplinas As New List(Of Disciplina)

    End Class

    ''' <summary>
    ''' Base data shared by both variants. String properties without an initializer start as
    ''' Nothing, while TituloDocente starts with a fixed label.
    ''' </summary>
    Public Class Formula

        Property Id As String

        Property Foto As Byte()

        Property BoletimNoTitulo As Boolean = False

        Property AnoAnterior As String

        Property Anoletivo As String

        Property AnoLetivoSeguinte As String

        Property Comentario As String

        Property DataNascimento As String

        Property DataValidade As String

        Property Email As String

        Property Encarregado As String

        Property LocalidadeAluno As String

        Property MostraAnoTurma As Boolean = False

        Property MostraMudarTurma As Boolean = False

        Property Naturalidade As String

        Property NEE As Boolean

        Property NIF As String

        Property NISS As String

        Property NomeAluno As String

        Property NomeCurso As String

        Property NomeMae As String

        Property NomePai As String

        Property NumBI As String

        Property NumProcesso As String

        Property SuprimeMoral As Boolean = False

        Property ResidenciaAluno As String

        Property TelefoneAluno As String

        Property TextoRodape As String

        Property TituloObservacoes As String

        Property TurmaAnterior As String

        Property TituloDocente As String = "Encarregado(a) de Educação"

        Property CodigoPostal4 As String

        Property CodigoPostal3 As String

        Property AnoSeguinte As String

        ''' <summary>
        ''' Created with every instance, so the subreport gets an object unless this property is
        ''' replaced.
        ''' </summary>
        Property AutorizacaoSaida As New SubAutorizacaoSaidaDaEscola.Formula

        Property SuprimeAutorizacaoSaidaEscola As Boolean

    End Class

End Class
End Namespace
