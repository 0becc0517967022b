' Fills a Telerik student report from one of two input objects, one without grades and one with
' them. Each public SetFormula overload copies the subject list into an EB107.Formula and passes
' both objects to the private SetFormula. That method sets the printed-on footer and merges
' landline and mobile numbers into combined contact fields on the input object. It then hands the
' copy to EB107.SetFormula, attaches the sub-reports chosen by the input's flags, and binds the
' input as the report's data source.
Namespace Relatorios.Alunos
Partial Public Class S12
	Inherits Telerik.Reporting.Report

	Private WithEvents TextBox14 As Telerik.Reporting.TextBox
	Friend WithEvents Table3 As Telerik.Reporting.Table
	Friend WithEvents Panel8 As Telerik.Reporting.Panel
	Private WithEvents TextBox45 As Telerik.Reporting.TextBox
	Private WithEvents TextBox46 As Telerik.Reporting.TextBox
	Private WithEvents TextBox47 As Telerik.Reporting.TextBox
	Private WithEvents TextBox48 As Telerik.Reporting.TextBox
	Private WithEvents TextBox51 As Telerik.Reporting.TextBox
	Private WithEvents Shape3 As Telerik.Reporting.Shape
	Private WithEvents TextBox52 As Telerik.Reporting.TextBox
	Private WithEvents TextBox54 As Telerik.Reporting.TextBox
	Private WithEvents TextBox55 As Telerik.Reporting.TextBox
	Private WithEvents TextBox57 As Telerik.Reporting.TextBox
	Private WithEvents TextBox58 As Telerik.Reporting.TextBox
	Private WithEvents TextBox59 As Telerik.Reporting.TextBox
	Private WithEvents TextBox60 As Telerik.Reporting.TextBox
	Private WithEvents TextBox61 As Telerik.Reporting.TextBox
	Friend WithEvents Table4 As Telerik.Reporting.Table
	Friend WithEvents Panel9 As Telerik.Reporting.Panel
	Private WithEvents TextBox43 As Telerik.Reporting.TextBox
	Private WithEvents TextBox40 As Telerik.Reporting.TextBox
	Friend WithEvents Table5 As Telerik.Reporting.Table
	Friend WithEvents Panel10 As Telerik.Reporting.Panel
	''' <summary>
	''' These two SubReport slots, like the designer fields subReportMudancaEscola,
	''' subBoletimVacinas and subEnsinoArticulado, are filled at run time by the SetSubReport
	''' helpers below.
	''' </summary>
	Friend WithEvents SubReportReligiaoMoral As Telerik.Reporting.SubReport
	Friend WithEvents Table6 As Telerik.Reporting.Table
	Friend WithEvents Panel11 As Telerik.Reporting.Panel
	Friend WithEvents Table7 As Telerik.Reporting.Table
	Friend WithEvents Panel12 As Telerik.Reporting.Panel
	Friend WithEvents Table8 As Telerik.Reporting.Table
	Friend WithEvents Panel13 As Telerik.Reporting.Panel
	Friend WithEvents SubReportSaidaEscola As Telerik.Reporting.SubReport

	Sub New()
		MyBase.New()

		InitializeComponent()
		' Runs after InitializeComponent, so the designer-created controls already exist when
		' Utils.SetDadosComuns receives the report.
		Utils.SetDadosComuns(Me)

	End Sub

	Public Sub SetFormula(ByVal form As FormulaSemNotas, ByVal toDocx As Boolean)

		' Without grades only subject names are copied. The first column title takes the year
		' title and the other four titles are set to empty strings.
		Dim subform As New EB107.Formula With {
			 .NomePriCol = form.TituloAno,
			 .NomeSegCol = "",
			 .NomeTerCol = "",
			 .NomeQuaCol = "",
			 .NomeQuiCol = "",
			 .Avaliacoes = (From x In form.Disciplinas Select New EB107.Linha With {
										  .Disciplina = x.Disciplina
										  }).ToList
		}
		SetFormula(form, subform, toDocx)

	End Sub
	Public Sub SetFormula(ByVal form As FormulaComNotas, ByVal toDocx As Boolean)

		' With grades each row carries the three year marks, the exam mark and the final mark. No
		' column titles are assigned on this path.
		Dim subform As New EB107.Formula With {
			 .Avaliacoes = (From x In form.Disciplinas Select New EB107.Linha With {
										  .Disciplina = x.Disciplina,
										  .Ano10 = x.Ano10,
										  .Ano11 = x.Ano11,
										  .Ano12 = x.Ano12,
										  .Exame = x.Exame,
										  .Final = x.Final
										  }).ToList
		}
		SetFormula(form, subform, toDocx)

	End Sub
	Private Sub SetFormula(ByVal form As Formula, ByVal subform As EB107.Formula, ByVal toDocx As Boolean)

		' A footer date supplied by the caller is printed as given. Otherwise the current date is
		' formatted as two-digit day, two-digit month and four-digit year, separated by hyphens.
		If String.IsNullOrEmpty(form.DataRodape) Then
			txtImpresso.Value = "Impresso em: " & Now.ToString("dd-MM-yyyy")
		Else
			txtImpresso.Value = "Impresso em: " & form.DataRodape
		End If

		' With TelefoneAluno "A" and TelemovelAluno "B" the result is "A / B". If the landline is
		' empty, the mobile is used alone, even when it is also empty.
		If String.IsNullOrEmpty(form.TelefoneAluno) Then
			form.ContactoTelefonicoAluno = form.TelemovelAluno
		ElseIf String.IsNullOrEmpty(form.TelemovelAluno) Then
			form.ContactoTelefonicoAluno = form.TelefoneAluno
		Else
			form.ContactoTelefonicoAluno = form.TelefoneAluno & " / " & form.TelemovelAluno
		End If

		If String.IsNullOrEmpty(form.TelefoneAlunoNovo) Then
			form.ContactoTelefonicoAlunoNovo = form.TelemovelAlunoNovo
		ElseIf String.IsNullOrEmpty(form.TelemovelAlunoNovo) Then
			form.ContactoTelefonicoAlunoNovo = form.TelefoneAlunoNovo
		Else
			form.ContactoTelefonicoAlunoNovo = form.TelefoneAlunoNovo & " / " & form.TelemovelAlunoNovo
		End If

		' This block tests the mobile first, but the outcome matches the blocks above: an empty
		' value yields the other one, and when both are present the landline comes first.
		If String.IsNullOrEmpty(form.TelemovelEENovo) Then
			form.ContactoTelefonicoEENovo = form.TelefoneEENovo
		ElseIf String.IsNullOrEmpty(form.TelefoneEENovo) Then
			form.ContactoTelefonicoEENovo = form.TelemovelEENovo
		Else
			form.ContactoTelefonicoEENovo = form.TelefoneEENovo & " / " & form.TelemovelEENovo
		End If

		EB107.SetFormula(subform)

		' The exit-authorisation and articulated-teaching sub-reports are attached unless their
		' Suprime flag is set. The school-change one appears only when MostraMudarTurma is true.
		' Vaccines and moral/religious education are attached on every call.
		If Not form.SuprimeAutorizacaoSaidaEscola Then
			SetSubReportAutorizacaoSaidaEscola(form.AutorizacaoSaida)
		End If
		If Not form.SuprimeEnsinoArticulado Then
			SetSubReportEnsinoArticulado(form.EnsinoArticulado)
		End If
		If form.MostraMudarTurma Then
			SetSubReportMudancaEscola(form)
		End If
		SetSubReportBoletimVacinas()
		SetSubReportDisciplinaFacultativa(form.EducacaoMoralReligiosa)

		' Bound last, after the combined contact fields have been written, so report expressions
		' that read them see the merged values.
		Me.DataSource = form
	End Sub
	Private Sub SetSubReportMudancaEscola(ByVal form As Formula)
		' Copies the five school choices and the sibling details into the sub-report's own formula
		' object.
		Dim subform As New SubMudancaEscola.Formula(form.Escola1, form.Escola2, form.Escola3, form.Escola4, form.Escola5, form.TemIrmaoNasEscolas,
																  form.IdadeIrmao, form.NomeIrmao, form.EscolaIrmao, form.AnoEscolaridadeIrmao)
		Dim subreport As New SubMudancaEscola
		subreport.SetFormula(subform)
		Utils.SetSubReport(subReportMudancaEscola, subreport)
	End Sub
	Private Sub SetSubReportBoletimVacinas()
		Utils.SetSubReport(subBoletimVacinas, New SubBoletimVacinas)
	End Sub
	Private Sub SetSubReportEnsinoArticulado(ByVal form As SubEnsinoArticulado.Formula)
		Dim subreport As New SubEnsinoArticulado
		subreport.SetFormula(form)
		Utils.SetSubReport(subEnsinoArticulado, subreport)
	End Sub
	Private Sub SetSubReportDisciplinaFacultativa(ByVal form As SubEducacaoMoralReligiosa.Formula)
		Dim subreport As New SubEducacaoMoralReligiosa
		subreport.SetFormula(form)
		Utils.SetSubReport(SubReportReligiaoMoral, subreport)
	End Sub
	Private Sub SetSubReportAutorizacaoSaidaEscola(ByVal form As SubAutorizacaoSaidaDaEscola.Formula)
		Dim subreport As New SubAutorizacaoSaidaDaEscola
		subreport.SetFormula(form)
		Utils.SetSubReport(SubReportSaidaEscola, subreport)
	End Sub
	''' <summary>
	''' Input for the report without grades: a year title plus subject names.
	''' </summary>
	Public Class FormulaSemNotas
		Inherits Formula
		Public Property TituloAno As String = ""
		Public Property Disciplinas As New List(Of Disciplina)

		Public Class Disciplina
			Public Property Disciplina As String = ""
		End Class
	End Class

	''' <summary>
	''' Input for the report with grades; every mark is held as a string and defaults to empty.
	''' </summary>
	Public Class FormulaComNotas
		Inherits Formula
		Public Property Disciplinas As New List(Of Disciplina)

		Public Class Disciplina
			Public Property Disciplina As String = ""
			Public Property Ano10 As String = ""
			Public Property Ano11 As String = ""
			Public Property Ano12 As String = ""
			Public Property Exame As String = ""
			Public Property [Final] As String = ""

		End Class


	End Class

End Class

End Namespace
