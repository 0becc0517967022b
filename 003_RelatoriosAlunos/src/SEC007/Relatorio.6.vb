' Builds a Telerik report of grade rows: the constructor fills a Formula source with school
' contact data from DadosComuns and with header values from a Construtor, and may place the social
' fund logo. Rows are then appended through AddRow, AddRows or AddSource. SetCabecalhoDaTabela
' stamps shared values onto the rows already present. SetToReport binds the finished Source as the
' report's data source.
Imports MilaLia.Core.Extensions.Data
Imports System.Linq
Imports System.Collections.Generic

Namespace Relatorios.Alunos.SEC007
Partial Public Class Relatorio
  Inherits Telerik.Reporting.Report

  ''' <summary>
  ''' The controls are declared WithEvents so that handlers in this class can attach to them with
  ''' Handles clauses.
  ''' </summary>
  Private WithEvents TextBox50 As Telerik.Reporting.TextBox
  Private WithEvents TextBox139 As Telerik.Reporting.TextBox
  Private WithEvents TextBox140 As Telerik.Reporting.TextBox
  Private WithEvents TextBox42 As Telerik.Reporting.TextBox
  Private WithEvents TextBox44 As Telerik.Reporting.TextBox
  Private WithEvents TextBox45 As Telerik.Reporting.TextBox
  Private WithEvents TextBox141 As Telerik.Reporting.TextBox
  Private WithEvents TextBox47 As Telerik.Reporting.TextBox
  Private WithEvents TextBox48 As Telerik.Reporting.TextBox
  Private WithEvents TextBox36 As Telerik.Reporting.TextBox
  Private WithEvents TextBox49 As Telerik.Reporting.TextBox
  Private WithEvents TextBox124 As Telerik.Reporting.TextBox
  Private WithEvents TextBox63 As Telerik.Reporting.TextBox
  Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
  Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
  Private WithEvents TextBox60 As Telerik.Reporting.TextBox
  Private WithEvents TextBox59 As Telerik.Reporting.TextBox
  Private WithEvents TextBox164 As Telerik.Reporting.TextBox
  Private WithEvents TextBox53 As Telerik.Reporting.TextBox
  Private WithEvents TextBox56 As Telerik.Reporting.TextBox
  Private WithEvents TextBox136 As Telerik.Reporting.TextBox
  Private WithEvents TextBox58 As Telerik.Reporting.TextBox
  Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
  Private WithEvents TextBox55 As Telerik.Reporting.TextBox
  Private WithEvents TextBox54 As Telerik.Reporting.TextBox
  Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox


  Public Sub New(data As Construtor)
    MyBase.New()
    InitializeComponent()

    ' Each construction creates a new Source; the school name and contact fields come from the
    ' shared DadosComuns school, not from the data argument.
    Source = New Formula()
    With Source
      .NomeEscola = DadosComuns.Escola.Nome
      .IDRelatorio = data.IDRelatorio

      .MoradaEscola = DadosComuns.Escola.Morada
      .TelfEscola = DadosComuns.Escola.Telefone
      .FaxEscola = DadosComuns.Escola.Fax
      .EmailEscola = DadosComuns.Escola.Email

      .AnoLetivo = data.AnoLetivo
      .Escola = data.Escola
      .Turma = data.Turma
      .Curso = data.Curso
      .DTNome = data.DTNome
      .Ano = data.Ano
    End With
    Utils.SetDadosComuns(Me)

    ' The image goes into the one picture box that matches the school's configured position; a
    ' position that matches no Case leaves all three boxes unchanged.
    If data.CursoEcoFinanciado Then
      Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
        Case Enums.Posicao.Esquerda
          pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
        Case Enums.Posicao.Centro
          pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
        Case Enums.Posicao.Direita
          pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
      End Select
    End If
  End Sub

  Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
    ' Properties are read from the runtime type of item and written onto each row in Source.Notas,
    ' so each row takes the item's values.
    Dim properties As Dictionary(Of String, Reflection.PropertyInfo) = item.GetType.
      GetProperties.ToDictionary(
        Function(x) x.Name,
        Function(x) x)
    ' Only rows already added are touched, so rows added after this call keep their own values.
    For Each currentData As Formula.Nota In Source.Notas
      Dim currentValue As Object
      For Each property1 As KeyValuePair(Of String, Reflection.PropertyInfo) In properties
        If Not property1.Value.CanRead Then
          Continue For
        End If
        If Not property1.Value.CanWrite Then
          Continue For
        End If
        currentValue = property1.Value.GetValue(item, Nothing)
        ' Skipping Nothing lets a partly filled item leave the rows' other fields alone; a boxed
        ' non-nullable value type is never Nothing, so an Integer property of 0 still overwrites
        ' every row.
        If currentValue Is Nothing Then
          Continue For
        End If
        property1.Value.SetValue(currentData, currentValue, Nothing)
      Next
    Next
  End Sub

  Public Sub AddRow(item As Formula.Nota)
    Source.Notas.Add(item)
  End Sub
  Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
    Source.Notas.AddRange(items)
  End Sub
  Public Sub AddSource(source As DataTable)
    ' DataTables.ToTypedList converts the table's rows to Formula.Nota objects before they are
    ' appended through AddRows.
    AddRows(DataTables.ToTypedList(Of Formula.Nota)(source))
  End Sub
  Public Sub SetToReport()
    ' Call this after all rows are added and headers are set, so the bound object already holds
    ' every row.
    Me.DataSource = Source
  End Sub

End Class

Public Class Construtor
  Public Property NomeEscola As String
  Public Property MoradaEscola As String
  ''' <summary>
  ''' Defaults to "S07", which the report constructor copies into Source.IDRelatorio unless the
  ''' caller sets another value.
  ''' </summary>
  Public Property IDRelatorio() As String = "S07"
  Public Property TelfEscola As String
  Public Property Turma As String
  Public Property FaxEscola As String
  Public Property Escola As String
  Public Property Curso As String
  Public Property DTNome As String
  Public Property Ano As String
  Public Property AnoLetivo As String
  Public Property EmailEscola As String
  ''' <summary>
  ''' When True, the report constructor places the school's social fund image in the logo box that
  ''' matches its configured position.
  ''' </summary>
  Public Property CursoEcoFinanciado As Boolean
End Class
End Namespace
