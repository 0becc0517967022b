' Builds a Telerik final-grades report from a Formula object that holds header texts, visibility
' flags, grade rows (Notas), level rows (Niveis) and one percentage summary. The constructor fills
' the Formula's header fields and HTML legend and keeps the header code and the empty-cell text in
' fields. Callers then add rows, optionally shape the header row with SetCabecalhoDaTabela, and
' call SetToReport last, which registers text boxes for font shrinking, binds the Formula as
' DataSource and sets the footer height.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB031_EX_PautaFinal
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Report controls created by InitializeComponent; WithEvents lets Handles clauses attach to
    ''' their events.
    ''' </summary>
    Private WithEvents TextBox532 As Telerik.Reporting.TextBox
    Private WithEvents TextBox533 As Telerik.Reporting.TextBox
    Private WithEvents TextBox534 As Telerik.Reporting.TextBox
    Private WithEvents TextBox535 As Telerik.Reporting.TextBox
    Private WithEvents TextBox536 As Telerik.Reporting.TextBox
    Private WithEvents TextBox537 As Telerik.Reporting.TextBox
    Private WithEvents TextBox538 As Telerik.Reporting.TextBox
    Private WithEvents TextBox539 As Telerik.Reporting.TextBox
    Private WithEvents TextBox540 As Telerik.Reporting.TextBox
    Private WithEvents TextBox541 As Telerik.Reporting.TextBox
    Private WithEvents TextBox542 As Telerik.Reporting.TextBox
    Private WithEvents TextBox543 As Telerik.Reporting.TextBox
    Private WithEvents TextBox544 As Telerik.Reporting.TextBox
    Private WithEvents TextBox545 As Telerik.Reporting.TextBox
    Private WithEvents TextBox546 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox242 As Telerik.Reporting.TextBox
    Private WithEvents TextBox241 As Telerik.Reporting.TextBox
    Private WithEvents TextBox240 As Telerik.Reporting.TextBox
    Private WithEvents TextBox238 As Telerik.Reporting.TextBox
    Private WithEvents TextBox237 As Telerik.Reporting.TextBox
    Private WithEvents TextBox236 As Telerik.Reporting.TextBox
    Private WithEvents TextBox235 As Telerik.Reporting.TextBox
    Private WithEvents TextBox233 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Public, unlike the other controls, so code outside the class can reach these two boxes
    ''' directly.
    ''' </summary>
    Public WithEvents txtProcesso1 As Telerik.Reporting.TextBox
    Public WithEvents txtProcesso2 As Telerik.Reporting.TextBox


    Public Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, periodo as String, turma As String, legenda As String, tituloSecretario As String, secretario As String, dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String, mostraEstatistica as boolean, semFaltas As Boolean, escondeData As Boolean, escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean, ex as string, valorSeVazio as String, legendaAlineas As String, legendaObservacoes As String)
        InitializeComponent()
        ' Kept so SetCabecalhoDaTabela can stamp it onto every grade row later.
        Me.cabecalhoEx = ex
        ' The rows and the header row take it when they are given.
        valor = valorSeVazio
        
        ' Runs on the report before Source exists, so it cannot depend on the Formula built below.
        Utils.SetDadosComuns(Me)
        Me.Source = New EB031_EX_PautaFinal.Formula() With { _
                    .IDRelatorio = idrelatorio, _
                    .Ano = ano, _
                    .AnoLetivo = anoLetivo, _
                    .Escola = escola, _
                    .Turma = turma, _
                    .TituloDocente = tituloDocente, _
                    .TituloSecretario = tituloSecretario, _
                    .DTNome = dtNome, _
                    .NomeOrgaoGestao = nomeOrgaoGestao, _
                    .OrgaoGestao = orgaoGestao, _
                    .Secretario = secretario, _
                    .MostraEstatistica = mostraEstatistica, _
                    .SemFaltas = semFaltas, _
                    .EscondeData = escondeData, _
                    .EscondeDiretor = escondeDiretor, _
                    .EscondeDT = escondeDT, _
                    .EscondeSecretario = escondeSecretario, _
                    .Periodo = periodo}
            
         ' Each part is added only when its text is non-empty; a Nothing argument also counts as
         ' "" under VB string comparison. For example, a legenda and an observation with empty
         ' alineas give "<b>Legenda:</b> " & ToHtml(legenda) & ". <b>Obs:</b> " & ToHtml(obs).
         Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") _
                                                 & If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") _
                                                 & If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))

    End Sub
    
    ''' <summary>
    ''' Works on rows already in Notas and Niveis, so it should be called after the rows are added.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item as Formula.Nota)
        ' Only rows present now get cabecalhoEx; rows added afterwards keep their own EX.
        Source.Notas.ForEach(Sub(x) x.EX = cabecalhoEx)
        ' The value given for String properties is the valor set by the constructor.
        item.valor = valor
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nota)(item, Source.Notas, New Tuple(Of Type, Object)() {Tuple.Create(Of Type, Object)(GetType(String), valor)})
        ' Niveis get the same call but with Nothing instead of a type/value table, so no String
        ' fallback is supplied for them.
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nivel)(item, Source.Niveis, Nothing)
    End Sub
    
    Public Sub AddRow(item As Formula.Nota)
        Me.Source.Notas.Add(item)
        ' Gives a single added row the same empty-cell text that AddRows applies.
        item.valor = valor
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Me.Source.Notas.AddRange(items)
        ' Walks the whole list, not just the new items, so any valor set earlier on existing rows
        ' is overwritten.
        Me.Source.Notas.ForEach(Sub(n) n.valor = valor)

    End Sub
    
    Public Overloads Sub AddSource(source As System.Data.DataTable)
        ' Converts the DataTable rows into Nota objects and routes them through AddRows so they
        ' also receive valor.
        AddRows(source.ToTypedList(Of Formula.Nota)())
    End Sub

    Public Sub AddSubRow(item As Formula.Percentagem)
        ' Replaces rather than appends: Percentagens is a single object, so a second call keeps
        ' only the last item.
        Me.Source.Percentagens = item
    End Sub
    
    Public Sub AddSubNivelRow(item As Formula.Nivel)
        ' Unlike grade rows, level rows get no valor assignment here.
        Me.Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(items As IEnumerable(Of Formula.Nivel))
        Me.Source.Niveis.AddRange(items)

    End Sub

    Public Overloads Sub AddSubNivelSource(source As System.Data.DataTable)
        AddSubNivelRows(source.ToTypedList(Of Formula.Nivel)())
    End Sub
    
    Public Sub SetToReport

        ' Text boxes are registered by control name, some as literals and some through a control's
        ' Name, each with the two numbers passed as given.
        Dim decreaseFont = New DecreaseFontSize(Me)
        
        decreaseFont.AddTextBox("txtAbcenses", 3, 1)
        decreaseFont.AddTextBox(TextBox33.Name, 15, 2)
        decreaseFont.AddTextBox(TextBox365.Name, 15, 2)
        decreaseFont.AddTextBox("txtCF", 3, 1)
        decreaseFont.AddTextBox("txtProcesso", 8, 2)
    
        ' From here the report reads Notas, Niveis, Percentagens and the header fields from this
        ' Formula.
        Me.DataSource = Me.Source
            
        SetHeightFooter()
        

    End Sub

    Private Sub SetHeightFooter()
        ' Fixed height of 2.44 − 0.7 = 1.74 cm, set on every SetToReport call regardless of the
        ' hide flags.
        pageFooterSection1.Height = New Unit(2.44 - 0.7, UnitType.Cm)
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument, so it
        ''' applies only to a Formula created elsewhere.
        ''' </summary>
        Public Property IDRelatorio As String = "EB031_EX"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        Public Property SemFaltas As Boolean = False

        ''' <summary>
        ''' Created up front so AddRow, AddRows and the ForEach calls never meet a Nothing list on a
        ''' new Formula.
        ''' </summary>
        Public Property Notas As List(Of Nota) = New List(Of Nota)
        Public Property Niveis As List(Of Nivel) = New List(Of Nivel)
        ''' <summary>
        ''' Starts as an empty instance, so the report has an object to bind even if AddSubRow is
        ''' never called.
        ''' </summary>
        Public Property Percentagens As Percentagem = New Percentagem
        Public Property MostraEstatistica As Boolean = False

        ''' <summary>
        ''' Left out of the object initializer; the constructor assigns it afterwards as HTML built
        ''' from up to three parts.
        ''' </summary>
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
    End Class
End Class
End Namespace
