' Fills a Telerik report for a student's absence notice: the constructor copies header fields from
' a Construtor object into text boxes, builds the absence sentence and hides address lines that
' are empty. Detail rows come from Formula items, bound directly or converted from a DataTable,
' and a shared helper blanks zero values.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P36b
  Inherits Telerik.Reporting.Report

    Private WithEvents txtPrimeiroAno As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoAno As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroAno As Telerik.Reporting.TextBox

  ''' <summary>
  ''' InitializeComponent runs first so the text boxes exist before any value is assigned to them.
  ''' </summary>
  Public Sub New(dados As Construtor)
    InitializeComponent()
    Call Utils.SetDadosComuns(Me)
    txtNomeMod.Value = dados.NomeMod
    txtEncEducacao.Value = dados.EncEducacao
    txtMorada.Value = dados.Morada
    txtLocalidade.Value = dados.Localidade
    txtCodigoPostal.Value = dados.CodigoPostal
    ' Placeholders map in order: {0} Periodo, {1} Ano, {2} NomeAluno, {3} NomeCurso, {4}
    ' AnoInicioFim.
    txtPeriodoAnoAluno.Value = "Faltas dadas, desde o ínicio do {0} - {1}, até à presente data, pelo(a) seu(a) Educando(a), {2}, no {3} - {4}".FormatWith(dados.Periodo, dados.Ano, dados.NomeAluno, dados.NomeCurso, dados.AnoInicioFim)
    txtPrimeiroAno.Value = dados.PrimeiroAno
    txtSegundoAno.Value = dados.SegundoAno
    txtTerceiroAno.Value = dados.TerceiroAno

    ' A null or empty value hides its box, but a string of only spaces still shows.
    Me.txtEncEducacao.Visible = TemDados(dados.EncEducacao)
    Me.txtMorada.Visible = TemDados(dados.Morada)
    Me.txtLocalidade.Visible = TemDados(dados.Localidade)
    Me.txtCodigoPostal.Visible = TemDados(dados.CodigoPostal)

  End Sub
  Public Class Construtor
    Public Property NomeMod As String
    Public Property EncEducacao As String
    Public Property Morada As String
    Public Property Localidade As String
    Public Property CodigoPostal As String
    Public Property Ano As String
    Public Property AnoInicioFim As String
    Public Property Concelho As String
    Public Property DataDiretorTurma As Date
    Public Property DiaSemana As String
    Public Property DiretorTurma As String
    Public Property HoraAtendimento As String
    Public Property NomeAluno As String
    Public Property NomeCurso As String
    Public Property NumProcesso As String
    Public Property Periodo As String
    Public Property PrimeiroAno As String
    Public Property SegundoAno As String
    Public Property TerceiroAno As String
  End Class
  Partial Public Class Formula
    Public Property Disciplina As String
    Public Property PrimeiroPeriodoAno1 As String
    Public Property SegundoPeriodoAno1 As String
    Public Property TerceiroPeriodoAno1 As String
  End Class
  Public Sub AddSource(items As IEnumerable(Of Formula))
    Me.DataSource = items
  End Sub
  Public Sub AddSource(source As DataTable)
    ' Rows are mapped to Formula and passed to the enumerable overload, so both overloads bind the
    ' same DataSource type.
    Call Me.AddSource(source.ToTypedList(Of Formula))
  End Sub

  Private Function TemDados(source As String) As Boolean
    If String.IsNullOrEmpty(source) Then Return False
    Return True
  End Function

  Public Shared Function VerificaDados(source As String) As String
    ' VB string equality treats Nothing as empty, so Nothing, empty and "0" all become an empty
    ' string, and any other text is returned unchanged.
    If (source = "0" Or source = Nothing) Then
      Return ""
    Else
      Return source
    End If
  End Function

End Class
