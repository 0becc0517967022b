' Builds a Telerik student report whose data source is one Formula object holding header fields,
' show/hide flags, a composed legend and a list of Nota rows. The constructor fills Formula from
' its arguments and builds the legend HTML. Rows arrive through AddRow, AddRows or AddSource, and
' each of these stamps the shared valor onto every row. SetToReport registers some text boxes with
' DecreaseFontSize and then binds Source as the DataSource. The aMaisDe... flags depend only on
' the header subject names of the first row.
Imports Relatorios.Common
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN11_2021
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class subscribe to the events of these report text
    ''' boxes.
    ''' </summary>
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents TextBox150 As Telerik.Reporting.TextBox
    Private WithEvents TextBox156 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents TextBox157 As Telerik.Reporting.TextBox
    Private WithEvents TextBox159 As Telerik.Reporting.TextBox
    Private WithEvents TextBox160 As Telerik.Reporting.TextBox
    Private WithEvents TextBox162 As Telerik.Reporting.TextBox
    Private WithEvents TextBox163 As Telerik.Reporting.TextBox
    Private WithEvents TextBox196 As Telerik.Reporting.TextBox
    Private WithEvents TextBox197 As Telerik.Reporting.TextBox
    Private WithEvents TextBox198 As Telerik.Reporting.TextBox
    Private WithEvents TextBox193 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox199 As Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox200 As Telerik.Reporting.TextBox
    Private WithEvents TextBox201 As Telerik.Reporting.TextBox
    Private WithEvents TextBox210 As Telerik.Reporting.TextBox
    Private WithEvents TextBox212 As Telerik.Reporting.TextBox
    Private WithEvents TextBox216 As Telerik.Reporting.TextBox
    Private WithEvents TextBox218 As Telerik.Reporting.TextBox
    Private WithEvents TextBox231 As Telerik.Reporting.TextBox
    Private WithEvents TextBox252 As Telerik.Reporting.TextBox
    Private WithEvents TextBox262 As Telerik.Reporting.TextBox
    Private WithEvents TextBox195 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents TextBox269 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Telerik.Reporting.TextBox
    Private WithEvents TextBox191 As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox

    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal ano As String, ByVal escola As String, ByVal periodo As String, ByVal turma As String, ByVal legenda As String, tituloSecretario As String, secretario As String, dtNome As String,
                   tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String, escondeData As Boolean, escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean,
                   valorSeVazio As String, legendaAlineas As String, legendaObservacoes As String, titulo As String, nomeColunaMFMFD As String)

        InitializeComponent()
        ' valor is stored before any row exists so that AddRows and SetCabecalhoDaTabela can copy
        ' it onto rows later. This runs after InitializeComponent and before Utils.SetDadosComuns
        ' receives Me.
        valor = valorSeVazio
        Utils.SetDadosComuns(Me)

        ' The title goes straight into txtTitulo rather than through Source.
        Me.txtTitulo.Value = titulo

        With Me
            ' IDRelatorio here replaces the Formula default "AN11" with the caller's value. Notas
            ' and Legenda are not set in this initializer, so Notas keeps its empty list.
            .Source = New Formula() With {.IDRelatorio = idrelatorio, .Ano = ano, .AnoLetivo = anoLetivo, .Escola = escola, .Turma = turma, .TituloDocente = tituloDocente, .TituloSecretario = tituloSecretario, .DTNome = dtNome, .NomeOrgaoGestao = nomeOrgaoGestao, .OrgaoGestao = orgaoGestao, .Secretario = secretario,
                        .EscondeData = escondeData, .EscondeDiretor = escondeDiretor, .EscondeDT = escondeDT, .EscondeSecretario = escondeSecretario, .Periodo = periodo, .NomeColunaMFMFD = nomeColunaMFMFD}
        End With

        ' Each of the three parts is dropped when its argument equals "". In VB a Nothing string
        ' also compares equal to "", so Nothing drops the part instead of reaching ToHtml.
        ' Example: legenda "A", legendaAlineas "" and legendaObservacoes "B" give "<b>Legenda:</b>
        ' " & "A".ToHtml & ". <b>Obs:</b> " & "B".ToHtml. Only the Obs part has no trailing ". ".
        Me.Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & legenda.ToHtml & ". ") & If(legendaAlineas = "", "", "<b>Alineas:</b> " & legendaAlineas.ToHtml & ". ") &
                                If(legendaObservacoes = "", "", "<b>Obs:</b> " & legendaObservacoes.ToHtml)

    End Sub

    Public Partial Class Formula
        Public Property IDRelatorio As String = "AN11"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        Public Property Notas As New List(Of Nota)
        Public Property ComSombreado As Boolean = False
        Public Property MostraEstatistica As Boolean = False

        Public ReadOnly Property aMaisDe4Disciplinas As Boolean
            Get
                ' Reads Notas(0), and gives False if no row has been added yet. The 0/1 result
                ' converts to Boolean: True when the fifth header subject name is not blank. The
                ' three properties below follow the same rule for the 9th, 13th and 17th subjects.
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc5doCabecalho), 0, 1)
            End Get
        End Property
        Public ReadOnly Property aMaisDe8Disciplinas As Boolean
            Get
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc9doCabecalho), 0, 1)
            End Get
        End Property
        Public ReadOnly Property aMaisDe12Disciplinas As Boolean
            Get
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc13doCabecalho), 0, 1)
            End Get
        End Property
        Public ReadOnly Property aMaisDe16Disciplinas As Boolean
            Get
                Return If(Notas.Count = 0 OrElse String.IsNullOrWhiteSpace(Notas(0).Disc17doCabecalho), 0, 1)
            End Get
        End Property

        Public Property Legenda As String
        Public Property TituloSecretario As String
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False

        Public Property NomeColunaMFMFD As String

    End Class

    ''' <summary>
    ''' Sets valor on the header item first, then passes the item, the current rows and a (String,
    ''' valor) pair to Utils.FillPropertiesValues, which decides which properties receive values.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(item, Me.Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
    End Sub

    ''' <summary>
    ''' Wraps the single item in a one-element array so single rows take the same path as batches.
    ''' </summary>
    Public Sub AddRow(ByVal item As Formula.Nota)
        Me.AddRows({item})
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.Nota))
        ' AddRange is followed by a pass over the whole list, so each call rewrites valor on every
        ' row, old and new. The work done per call therefore grows with the total row count. A
        ' Nothing collection makes AddRange throw, and a Nothing element makes the lambda below
        ' throw.
        Me.Source.Notas.AddRange(items)
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Overloads Sub AddSource(ByVal source As DataTable)
        ' ToTypedList converts the DataTable into Nota rows, which then follow the AddRows path.
        ' Overloads marks this as an overload by name of a base AddSource.
        Me.AddRows(source.ToTypedList(Of Formula.Nota))
    End Sub

    Public Sub SetToReport()
        Dim decreaseSize As Integer
        ' Text boxes are registered with DecreaseFontSize by name. txtAbcenses is passed as a
        ' literal string while the others use .Name, so renaming that box in the designer also
        ' needs this string changed.
        Dim af As New DecreaseFontSize(Me)

        decreaseSize = 23

        af.AddTextBox("txtAbcenses", 3, 1)
        af.AddTextBox(TextBox92.Name, decreaseSize, 2)
        af.AddTextBox(TextBox122.Name, decreaseSize, 2)
        af.AddTextBox(TextBox68.Name, decreaseSize, 2)

        ' Binding runs last, after the font-size registrations, and hands the report the same
        ' Formula instance that holds the rows and the legend.
        Me.DataSource = Me.Source
    End Sub


End Class
End Namespace
