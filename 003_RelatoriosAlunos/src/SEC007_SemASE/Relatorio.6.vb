' Builds a report over a list of grade rows. The constructor fills a SEC007.Formula source with
' school details from DadosComuns and header fields from the argument, then places the
' FundoSocialEuropeu logo by configured position when the course is funded. Rows enter
' Source.Notas through AddRow, AddRows or AddSource. SetCabecalhoDaTabela only affects rows
' already added, and SetToReport binds the source.
Imports System.Reflection
Imports MilaLia.Core
Imports MilaLia.Core.Enums
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.SEC007_SemASE
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox136 As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Public Sub New(ByVal data As SEC007.Construtor)
        InitializeComponent()

        Me.Source = New SEC007.Formula With {.NomeEscola = DadosComuns.Escola.Nome, .IDRelatorio = data.IDRelatorio, .MoradaEscola = DadosComuns.Escola.Morada, .TelfEscola = DadosComuns.Escola.Telefone, .FaxEscola = DadosComuns.Escola.Fax, .EmailEscola = DadosComuns.Escola.Email, .AnoLetivo = data.AnoLetivo, .Escola = data.Escola, .Turma = data.Turma, .Curso = data.Curso, .DTNome = data.DTNome, .Ano = data.Ano}

        Utils.SetDadosComuns(Me)

        ' A position other than Esquerda, Centro or Direita leaves every logo box unset.
        If data.CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda : Me.pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro : Me.pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita : Me.pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If
    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal item As SEC007.Formula.Nota)
        ' Properties come from the template's runtime type; only those with both getter and setter
        ' and a non-null value are copied. If the template sets just one property, each row gets
        ' that value and keeps the rest.
        Dim sourceProperty = item.GetType().GetProperties().ToDictionary(Function(t) t.Name, Function(v) v)

        For Each t In Source.Notas
            For Each nome_propriedade In sourceProperty
                If (Not nome_propriedade.Value.CanRead) OrElse (Not nome_propriedade.Value.CanWrite) Then Continue For
                Dim valor = nome_propriedade.Value.GetValue(item, Nothing)
                If valor Is Nothing Then Continue For
                nome_propriedade.Value.SetValue(t, valor, Nothing)
            Next
        Next
    End Sub

    Public Sub AddRow(ByVal item As SEC007.Formula.Nota)
        Me.Source.Notas.Add(item)
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of SEC007.Formula.Nota))
        Me.Source.Notas.AddRange(items)
    End Sub

    Public Sub AddSource(ByVal tabela As DataTable)
        ' Each table row becomes a Nota appended after existing rows.
        AddRows(tabela.ToTypedList(Of SEC007.Formula.Nota)())
    End Sub

    Public Sub SetToReport()
        ' Source becomes the report's DataSource only here.
        Me.DataSource = Me.Source
    End Sub
End Class
End Namespace
