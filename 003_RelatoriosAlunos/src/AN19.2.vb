' Fills a Telerik report from a data object. SetFormula builds the HTML "Frequentou" sentence,
' adjusts a few fields of the object it receives, and then binds that object as the report's
' DataSource. Formula is the plain set of properties the report fields read, and some of them
' start with default titles and texts.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.MVVM

Namespace Relatorios.Alunos
Partial Public Class AN19
    Inherits Telerik.Reporting.Report

    Public Sub SetFormula(form As Formula, toDocx As Boolean)
        ' Puts AnoLectivo, AnoAnterior and TurmaAnterior into the placeholders, with the last two
        ' in bold. Only the class name goes through Utils.ToHtml. For example, "2019/2020", "7º"
        ' and "B" give "Frequentou em 2019/2020 o <strong>7º</strong> Ano, Turma
        ' <strong>B</strong>".
        txtFrequentou.Value = "Frequentou em {0} o <strong>{1}</strong> Ano, Turma <strong>{2}</strong>".FormatWith(form.AnoLectivo, form.AnoAnterior, Utils.ToHtml(form.TurmaAnterior))
        ' This changes the caller's object. When MostraAnoTurma is false, AnoSeguinte is emptied
        ' so its bound field shows nothing.
        If form.MostraAnoTurma = False Then
            form.AnoSeguinte = ""
        End If
        ' Replaces whatever NomeEscola the caller set with the current school's name in upper
        ' case.
        form.NomeEscola = DadosComuns.Escola.Nome.ToUpper
        ' This is bound last so the report sees the changes made above.
        DataSource = form
    End Sub

    ''' <summary>
    ''' Property bag the report fields bind to by name.
    ''' </summary>
    Public Class Formula

#Region "Dados Pessoais"

        Public Property IDRelatorio As String
        Public Property AnoAnterior As String
        Public Property AnoLectivo As String
        Public Property AnoLectivoSeguinte As String
        Public Property AnoSeguinte As String
        ''' <summary>
        ''' These defaults stay in place unless the caller assigns other values.
        ''' </summary>
        Public Property BoletimNoTitulo As Boolean = True
        Public Property Comentario As String = "O aluno será automaticamente inscrito no ano de escolaridade determinado pela avaliação final do 3º período"
        Public Property DataNascimento As String
        Public Property DataValidade As String
        Public Property Email As String
        Public Property MoradaEE As String
        Public Property MudarDeEscola As Boolean = True
        Public Property Naturalidade As String
        Public Property NEE As Boolean
        Public Property NIF As String
        Public Property NISS As String
        Public Property NomeAluno As String
        Public Property NomeEE As String
        Public Property NomeEscola1 As String
        Public Property NomeEscola2 As String
        Public Property NomeEscola3 As String
        Public Property NomeEscola4 As String
        Public Property NomeEscola5 As String
        Public Property NomeEscola6 As String
        Public Property NomeMae As String
        Public Property NomePai As String
        Public Property NumBI As String
        Public Property NumProcesso As String
        Public Property OfertaEscola1 As String
        Public Property OfertaEscola2 As String
        Public Property OfertaEscola3 As String
        Public Property Parentesco As String
        Public Property ResidenciaAluno As String
        Public Property TelefoneAluno As String
        Public Property TelefoneEE As String
        Public Property TextoRodape As String
        Public Property TituloTextoRodape As String = "Deve juntar a este impresso:"
        Public Property Observacoes As String
        Public Property TituloObservacoes As String = "Observações:"
        Public Property Foto As Byte()
        Public Property TurmaAnterior As String
        Public Property OpoCidAno As Boolean
        Public Property CodigoPostal As String
        Public Property Vocacional As Boolean
        ''' <summary>
        ''' Read by SetFormula; false clears AnoSeguinte.
        ''' </summary>
        Public Property MostraAnoTurma As Boolean
        Public Property NifEE As String
        Public Property EmailEE As String
        Public Property NRSigo As String
        Public Property ObservacoesDisSec As String
        Public Property ResidenciaAlunoAct As String
        Public Property TelefoneAlunoAct As String
        Public Property NumBIAct As String
        Public Property DataValidadeAct As String
        Public Property EmailAlunoAct As String
        Public Property TituloDT As String
        ''' <summary>
        ''' Always overwritten by SetFormula, so any value set here is lost.
        ''' </summary>
        Public Property NomeEscola As String

#End Region
    End Class
End Class
End Namespace
