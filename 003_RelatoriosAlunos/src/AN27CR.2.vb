' Sets up a Telerik report that prints a list of AN27.Formula.Nota rows under a configurable
' header, legend and title. The constructor fills the header text boxes and builds the Source
' object from its parameters. AddRow, AddRows and AddSource append rows to Source.Notas and stamp
' each one with valor. SetToReport comes last: it registers font-shrink rules and binds Source as
' the DataSource, so rows should be added before it is called.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class AN27CR
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox111 As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox87 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    Private WithEvents TextBox131 As Telerik.Reporting.TextBox
    Private WithEvents TextBox135 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox130 As Telerik.Reporting.TextBox
    Private WithEvents TextBox133 As Telerik.Reporting.TextBox
    Private WithEvents TextBox137 As Telerik.Reporting.TextBox
    Private WithEvents TextBox136 As Telerik.Reporting.TextBox
    Private WithEvents TextBox140 As Telerik.Reporting.TextBox
    Private WithEvents TextBox138 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Each parameter is either written to a report control or copied into the new Source object;
    ''' the three legend strings are merged into one HTML legend.
    ''' </summary>
    Public Sub New(ByVal idrelatorio As String,
                   ByVal anoLetivo As String,
                   ByVal ano As String,
                   ByVal escola As String,
                   ByVal turma As String,
                   ByVal legenda As String,
                   ByVal dtNome As String,
                   ByVal tituloDocente As String,
                   ByVal nomeOrgaoGestao As String,
                   ByVal escondeDiretor As Boolean,
                   ByVal escondeDT As Boolean,
                   ByVal valorSeVazio As String,
                   ByVal legendaAlineas As String,
                   ByVal legendaObservacoes As String,
                   ByVal titulo As String,
                   ByVal textoColunaCE_CPE As String,
                   ByVal mostraAssinaturaJuri As Boolean)


        InitializeComponent()
        ' valor is set before any other setup, because SetCabecalhoDaTabela later uses it as
        ' the fill value for String properties.
        valor = valorSeVazio
        Utils.SetDadosComuns(Me)
        SetTextoColuna2Tabela(textoColunaCE_CPE)
        txtTitulo.Value = titulo

        ' Source is replaced here, so Legenda must be assigned after this line, or the new object
        ' would not carry it.
        Me.Source = New AN27.Formula With {.IDRelatorio = idrelatorio,
                                      .Ano = ano,
                                      .AnoLetivo = anoLetivo,
                                      .Escola = escola,
                                      .Turma = turma,
                                      .TituloDocente = tituloDocente,
                                      .DTNome = dtNome,
                                      .NomeOrgaoGestao = nomeOrgaoGestao,
                                      .EscondeDiretor = escondeDiretor,
                                      .EscondeDT = escondeDT}


        ' Each of the three parts is added only when its input is non-empty, so empty inputs give
        ' an empty legend. For example, legenda "A" with the other two empty gives
        ' "<b>Legenda:</b> " plus the ToHtml output for "A" plus ". ". The Obs part is always last
        ' and gets no trailing ". ".
        Me.Source.Legenda = (If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") &
                             (If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ")) &
                             (If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))))
        Me.LogoAngola.Value = Utils.ImagemDeBitmap(My.Resources.governo_ang)
        ' The jury signature panel is shown only when mostraAssinaturaJuri is True.
        PanelCorpoJuri.Visible = mostraAssinaturaJuri
    End Sub

    ''' <summary>
    ''' The same text goes into all twelve header boxes that GetTxtsCabecalho returns.
    ''' </summary>
    Private Sub SetTextoColuna2Tabela(texto As String)
        Dim cabecalhos = GetTxtsCabecalho()
        cabecalhos.ForEach(Sub(x) x.Value = texto)
    End Sub

    ''' <summary>
    ''' Holds six boxes per suffix group, T1 and T2, in a fixed order.
    ''' </summary>
    Private Function GetTxtsCabecalho() As List(Of Telerik.Reporting.TextBox)
        Dim result As New List(Of Telerik.Reporting.TextBox)
        result.AddRange(New Telerik.Reporting.TextBox() {txtCol2Grup1T1,
                        txtCol2Grup2T1, txtCol2Grup3T1, txtCol2Grup4T1, txtCol2Grup5T1, txtCol2Grup6T1,
                        txtCol2Grup1T2, txtCol2Grup2T2, txtCol2Grup3T2, txtCol2Grup4T2, txtCol2Grup5T2, txtCol2Grup6T2})
        Return result
    End Function


    ''' <summary>
    ''' This depends on valor, which is set in the constructor, so the instance must be fully
    ''' constructed first.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As AN27.Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(item, Me.Source.Notas, Tuple.Create(GetType(String), CObj(valor)))
    End Sub

    Public Sub AddRow(item As AN27.Formula.Nota)
        ' A single item is wrapped in a one-element array so it takes the same path as a batch.
        AddRows(New AN27.Formula.Nota() {item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of AN27.Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' This stamps valor on every Nota in the list, not only the new ones, so rows added
        ' earlier are stamped again on each call.
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    Public Sub AddSource(source As System.Data.DataTable)
        ' ToTypedList comes from the imported Data extensions; its result then goes through
        ' AddRows, so these rows are stamped with valor as well.
        Me.AddRows(source.ToTypedList(Of AN27.Formula.Nota))
    End Sub

    ''' <summary>
    ''' The shrink rules are registered before DataSource is assigned. "txtAbcenses" is passed as a
    ''' literal name, while the other two boxes are passed by their Name property.
    ''' </summary>
    Public Sub SetToReport()
        Dim resizer As New DecreaseFontSize(Me)
        resizer.AddTextBox("txtAbcenses", 3, 1)
        resizer.AddTextBox(TextBox92.Name, 15, 2)
        resizer.AddTextBox(TextBox122.Name, 15, 2)
        Me.DataSource = Me.Source
    End Sub

End Class
End Namespace
