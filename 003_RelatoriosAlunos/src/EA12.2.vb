' Fills a Telerik student report from one of two input shapes: discipline names under a single
' year title, or disciplines with Ano10, Ano11, Ano12, Exame and Final marks. Each public
' SetFormula overload turns its input into an EA107.Formula of EA107.Linha rows and passes it to
' the private SetFormula. That method loads EA107, places pnlObs beside it, enlarges the bottom
' margin for DOCX output, gives the two sub-reports their parts of the form, and binds the whole
' form as DataSource. Formula holds the fields shared by both shapes, and each derived class adds
' only its own Disciplinas list.
Namespace Relatorios.Alunos
Partial Public Class EA12
    Inherits Telerik.Reporting.Report

    Private WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Public Sub New()
        InitializeComponent()
        ' Called after InitializeComponent, so the report passed in already holds its
        ' designer-built items.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetFormula(form As FormulaSemNotas, toDocx As Boolean)
        ' Only the first column title is set, to TituloAno. The other four are blanked, and each
        ' row carries just the discipline name, leaving the mark fields unset.
        SetFormula(form, New EA107.Formula With {
            .NomePriCol = form.TituloAno,
            .NomeSegCol = "",
            .NomeTerCol = "",
            .NomeQuaCol = "",
            .NomeQuiCol = "",
            .Avaliacoes = (From x In form.Disciplinas Select New EA107.Linha With {
              .Disciplina = x.Disciplina
              }).ToList
        }, toDocx)

    End Sub

    Public Sub SetFormula(form As FormulaComNotas, toDocx As Boolean)
        ' Column titles are not set here. Each row copies Ano10, Ano11, Ano12, Exame and Final
        ' from the matching discipline, in list order.
        SetFormula(form, New EA107.Formula With {
            .Avaliacoes = (From x In form.Disciplinas Select New EA107.Linha With {
              .Disciplina = x.Disciplina,
              .Ano10 = x.Ano10,
              .Ano11 = x.Ano11,
              .Ano12 = x.Ano12,
              .Exame = x.Exame,
              .Final = x.Final
              }).ToList
        }, toDocx)

    End Sub

    Private Sub SetFormula(form As Formula, subform As EA107.Formula, toDocx As Boolean)
        EA107.SetFormula(subform)
        ' pnlObs starts 10 units to the right of EA107 and takes the rest of the report width, so
        ' its right edge lands on Width. For example, Width 100 and EA107 60 give Left 70 and
        ' Width 30.
        pnlObs.Left = EA107.Width + New Telerik.Reporting.Drawing.Unit(10)
        pnlObs.Width = Width - EA107.Width - New Telerik.Reporting.Drawing.Unit(10)
        ' Only DOCX output gets the 7 cm bottom margin; other outputs keep the margin already set.
        If toDocx Then
            PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(7, Telerik.Reporting.Drawing.UnitType.Cm)
        End If
        SubAutorizacaoSaidaDaEscola1.SetFormula(form.AutorizacaoSaida)
        SubDisciplinaFrequenciaFacultativa1.SetFormula(form.EducacaoMoralReligiosa)

        ' Bound last, after EA107 and the sub-reports have been filled from the same form.
        DataSource = form
    End Sub

    Public Class FormulaSemNotas
        Inherits Formula
        Public Overloads Property TituloAno As String = ""
        Public Overloads Property Disciplinas As New List(Of Disciplina)
        Class Disciplina
            Public Overloads Property Disciplina As String = ""
        End Class
    End Class


    Public Class FormulaComNotas
        Inherits Formula

        Public Overloads Property Disciplinas As New List(Of Disciplina)
        Class Disciplina
            Public Overloads Property Disciplina As String = ""
            Public Property Ano10 As String = ""
            Public Property Ano11 As String = ""
            Public Property Ano12 As String = ""
            Public Property Exame As String = ""
            Public Property Final As String = ""
        End Class
    End Class


    ''' <summary>
    ''' AutorizacaoSaida and EducacaoMoralReligiosa start as new instances, so the sub-reports
    ''' receive non-null values unless a caller replaces them with Nothing.
    ''' </summary>
    Public Class Formula
        Public Property Id As String
        Public Property Foto As Byte()
        Public Property BoletimNoTitulo As Boolean = False
        Public Property AnoAnterior As String
        Public Property Anoletivo As String
        Public Property AnoLetivoSeguinte As String
        Public Property Comentario As String
        Public Property DataNascimento As String
        Public Property DataValidade As String
        Public Property Email As String
        Public Property Encarregado As String
        Public Property LocalidadeAluno As String
        Public Property MostraAnoTurma As Boolean = False
        Public Property MostraMudarTurma As Boolean = False
        Public Property Naturalidade As String
        Public Property NEE As Boolean
        Public Property NIF As String
        Public Property NISS As String
        Public Property NomeAluno As String
        Public Property NomeCurso As String
        Public Property NomeMae As String
        Public Property NomePai As String
        Public Property NumBI As String
        Public Property NumProcesso As String
        Public Property SuprimeMoral As Boolean = False
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TextoRodape As String
        Public Property TituloObservacoes As String
        Public Property TurmaAnterior As String
        Public Property TituloDocente As String = "Encarregado(a) de Educação"

        Public Property CodigoPostal4 As String
        Public Property CodigoPostal3 As String
        Public Property AnoSeguinte As String

        Public Property AutorizacaoSaida As New SubAutorizacaoSaidaDaEscola.Formula
        Public Property SuprimeAutorizacaoSaidaEscola As Boolean

        Public Property EducacaoMoralReligiosa As New SubEducacaoMoralReligiosa.Formula
    End Class


End Class
End Namespace
