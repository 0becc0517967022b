' Plain data holders for a report. Construtor carries the school header: two images, name,
' address, contacts and report ID. Formula inherits it and adds student, course and grade fields,
' so one object supplies both header and body values. Neither class has any logic, and every value
' is an auto-property filled in by the caller.
Imports System.Drawing

Namespace Relatorios.Alunos.SEC001_CertidaoCompForm

	Public Class Construtor
		Public Property ImagemEscola As Image
		Public Property ImagemSecretariaRegional As Image
		Public Property NomeEscola As String
		Public Property MoradaEscola As String
		Public Property IDRelatorio As String
		Public Property TelfEscola As String
		Public Property FaxEscola As String
		Public Property EmailEscola As String
	End Class

	Public Class Formula
        Inherits Construtor

        ''' <summary>
        ''' Both flags start False, so a new instance has them off until the caller sets them.
        ''' </summary>
        Public Property MostraComponente As Boolean = False
        Public Property Estrangeiro As Boolean = False
        ''' <summary>
        ''' Years, dates, averages and grades are all strings, so nothing here parses or validates
        ''' them, and the caller's formatting passes through unchanged.
        ''' </summary>
        Public Property AnoConclusao As String
		Public Property CargoServicosAdmin As String
		Public Property ChefeSAe As String
		Public Property Ciclo As String
		Public Property Concelho As String
		Public Property Freguesia As String
		Public Property ConcelhoEscola As String
		Public Property Concluiu_Frequenta As String
		Public Property MediaFinalCurso As String
		Public Property MediaAcessoSuperior As String
		Public Property MediaFinalCursoSemEF As String
		Public Property MediaAcessoSuperiorSemEF As String
		Public Property Naturalidade As String
		Public Property NomeAluno As String
		Public Property NomeCurso As String
		Public Property NomePai As String
		Public Property NomeMae As String
		Public Property NomePat As String
		Public Property NotaPat As String
		Public Property DescricaoPat As String
		Public Property DataDiploma As String
		Public Property DataNascimento As String
		Public Property NProcesso As String
		''' <summary>
		''' An instance holds a single subject with its per-year, exam and final grades, so each
		''' subject needs its own instance repeating the student and header fields.
		''' </summary>
		Public Property Disciplina As String
        Public Property Nota10Ano As String
        Public Property Nota11Ano As String
        Public Property Nota12Ano As String
        Public Property NotaExame As String
        Public Property NotaFinal As String
        Public Property Componente As String

    End Class

End Namespace
