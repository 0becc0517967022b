' Builds a Telerik report from a Formula object held in Source. The constructor copies header and
' visibility options into Source, composes the legend and may place a logo. Callers then add Nota
' rows, Percentagem rows and Nivel rows, either as objects or as DataTables converted through
' ToTypedList. SetToReport comes last: it registers text boxes for font shrinking, binds Source as
' DataSource and sets the footer height. Nota rows share the report's placeholder string valor,
' which their FT, FI and NV getters return whenever their own value is blank.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox724 As Telerik.Reporting.TextBox
    Private WithEvents TextBox725 As Telerik.Reporting.TextBox
    Private WithEvents TextBox726 As Telerik.Reporting.TextBox
    Private WithEvents TextBox727 As Telerik.Reporting.TextBox
    Private WithEvents TextBox728 As Telerik.Reporting.TextBox
    Private WithEvents TextBox729 As Telerik.Reporting.TextBox
    Private WithEvents TextBox432 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Set only by the constructor; SetToReport reads it to register either txtNV or txtCF for font
    ''' shrinking.
    ''' </summary>
    Private comFaltasTotais As Boolean = False

    Public Sub New(idrelatorio As String, anoLetivo As String, ano As String, escola As String, periodo As String,
                   turma As String, legenda As String, tituloSecretario As String, secretario As String,
                   dtNome As String, tituloDocente As String, nomeOrgaoGestao As String, orgaoGestao As String,
                   mostraEstatistica As Boolean, comFaltasTotais As Boolean, escondeData As Boolean,
                   escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean, valorSeVazio As String,
                   comSombreado As Boolean, legendaAlineas As String, legendaObservacoes As String, CursoEcoFinanciado As Boolean,
                   comFaltas As Boolean)
        InitializeComponent()
        ' Stored before any row is added, because AddRow and AddRows copy this placeholder into
        ' each Nota they receive.
        valor = valorSeVazio
        Me.comSombreado = comSombreado
        Me.comFaltasTotais = comFaltasTotais
        ' Runs before the logo block below, which reads DadosComuns.Escola.
        Utils.SetDadosComuns(Me)
        Source = New Formula() With {
            .IDRelatorio = idrelatorio,
            .Ano = ano,
            .AnoLetivo = anoLetivo,
            .Periodo = periodo,
            .Escola = escola,
            .Turma = turma,
            .TituloDocente = tituloDocente,
            .TituloSecretario = tituloSecretario,
            .DTNome = dtNome,
            .NomeOrgaoGestao = nomeOrgaoGestao,
            .OrgaoGestao = orgaoGestao,
            .Secretario = secretario,
            .MostraEstatistica = mostraEstatistica,
            .ComFaltasTotais = comFaltasTotais,
            .EscondeData = escondeData,
            .EscondeDiretor = escondeDiretor,
            .EscondeDT = escondeDT,
            .EscondeSecretario = escondeSecretario
        }
        ' Each of the three parts is skipped when its text is empty, and VB string equality treats
        ' Nothing as "" too; e.g. legenda "A", legendaAlineas "" and legendaObservacoes "B" give
        ' "<b>Legenda:</b> A. <b>Obs:</b> B" (each text first passed through Utils.ToHtml).
        Source.Legenda = If(legenda = "", "", "<b>Legenda:</b> " & Utils.ToHtml(legenda) & ". ") &
                         If(legendaAlineas = "", "", "<b>Alineas:</b> " & Utils.ToHtml(legendaAlineas) & ". ") &
                         If(legendaObservacoes = "", "", "<b>Obs:</b> " & Utils.ToHtml(legendaObservacoes))

        ' Only one of the three picture boxes gets the image; any other position value leaves all
        ' three unchanged.
        If CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centrado
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If

        PautasSemFaltasHelper.CheckAndSetSemFaltas(comFaltas, Me, txtTituloReport)
    End Sub

    ''' <summary>
    ''' Stamps the placeholder on the header item, then fills Notas and Niveis from it through
    ''' Utils.FillPropertiesValues. The String/valor tuple is passed only for Notas. It acts on the
    ''' rows already in Source.Notas, so rows added after this call get neither those values nor the
    ''' shading flag.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(item As Formula.Nota)
        item.valor = valor
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nota)(item, Source.Notas, Tuple.Create(Of Type, Object)(GetType(String), valor))
        Utils.FillPropertiesValues(Of Formula.Nota, Formula.Nivel)(item, Source.Niveis, Nothing)

        ' The loop reuses the parameter variable, so after it item refers to the last row of
        ' Notas; each row gets the report's comSombreado value.
        For Each item In Source.Notas
            item.Sombreado = comSombreado
        Next
    End Sub

    ''' <summary>
    ''' The row is added by reference, so setting valor after Add still reaches the stored object.
    ''' </summary>
    Public Sub AddRow(item As Formula.Nota)
        Source.Notas.Add(item)
        item.valor = valor
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Nota))
        Source.Notas.AddRange(items)
        ' Re-stamps every row in Notas, not only the new ones; this is harmless because all rows
        ' take the same valor.
        Source.Notas.ForEach(Sub(n) n.valor = valor)
    End Sub

    ''' <summary>
    ''' Goes through AddRows so rows loaded from a DataTable get the placeholder too.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddRows(source.ToTypedList(Of Formula.Nota)())
    End Sub

    ''' <summary>
    ''' Percentagem rows have no placeholder, so nothing besides the Add is needed.
    ''' </summary>
    Public Sub AddSubRow(item As Formula.Percentagem)
        Source.Percentagens.Add(item)
    End Sub

    Public Sub AddSubRows(items As IEnumerable(Of Formula.Percentagem))
        Source.Percentagens.AddRange(items)
    End Sub

    Public Sub AddSubSource(source As DataTable)
        AddSubRows(source.ToTypedList(Of Formula.Percentagem)())
    End Sub

    Public Sub AddSubNivelRow(item As Formula.Nivel)
        Source.Niveis.Add(item)
    End Sub

    Public Sub AddSubNivelRows(items As IEnumerable(Of Formula.Nivel))
        Source.Niveis.AddRange(items)
    End Sub

    Public Sub AddSubNivelSource(source As DataTable)
        AddSubNivelRows(source.ToTypedList(Of Formula.Nivel)())
    End Sub

    ''' <summary>
    ''' Must run after all rows are added, since Source is bound as DataSource here. Exactly one of
    ''' txtNV or txtCF is registered, depending on comFaltasTotais.
    ''' </summary>
    Public Sub SetToReport()
        Dim decrease As New DecreaseFontSize(Me)
        decrease.AddTextBox("txtAbcenses", 3, 1)
        decrease.AddTextBox(TextBox252.Name, 15, 2)
        decrease.AddTextBox(TextBox122.Name, 15, 2)
        decrease.AddTextBox("txtProcesso", 8, 2)
        decrease.AddTextBox("txtAlinea", 3, 2)
        If comFaltasTotais Then
            decrease.AddTextBox("txtNV", 3, 2)
        Else
            decrease.AddTextBox("txtCF", 3, 2)
        End If

        DataSource = Source
        SetHeightFooter()
    End Sub

    Private Sub SetHeightFooter()
        ' Sets a fixed 1.74 cm footer on every call, overriding the designed height.
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(1.74, Telerik.Reporting.Drawing.UnitType.Cm)
    End Sub

    Partial Public Class Formula

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The constructor always overwrites this default with its idrelatorio argument.
        ''' </summary>
        Public Property IDRelatorio As String = "EB031"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' The lists are created with the object, so the Add methods can append to them without a
        ''' null check.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property Niveis As New List(Of Nivel)
        Public Property Percentagens As New List(Of Percentagem)
        Public Property ComFaltasTotais As Boolean = False
        Public Property MostraEstatistica As Boolean = False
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

        ''' <summary>
        ''' Twelve header texts that Nota inherits, so each row carries its own copy of the column
        ''' captions.
        ''' </summary>
        Public Class Disciplina
            Public Property Disc1doCabecalho As String
            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            Public Property EscondeColunas As Boolean = True

            Private _FT1 As String
            Private _FI1 As String
            Private _NV1 As String
            Private _FT2 As String
            Private _FI2 As String
            Private _NV2 As String

            ''' <summary>
            ''' The getter has a side effect. When the stored value is Nothing, empty or whitespace,
            ''' it writes the current valor into the backing field and returns it. For example, with
            ''' _FT1 = " " and valor "-", FT1 returns "-" and _FT1 stays "-". A later change to
            ''' valor therefore does not reach fields already read, unless valor was itself blank
            ''' when they were read.
            ''' </summary>
            Public Property FT1 As String
                Get
                    If (_FT1).NullOrWhiteSpace Then
                        _FT1 = valor
                    End If
                    Return _FT1
                End Get
                Set(value As String)
                    _FT1 = value
                End Set
            End Property

            Public Property FI1 As String
                Get
                    If (_FI1).NullOrWhiteSpace Then
                        _FI1 = valor
                    End If
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property

            Public Property NV1 As String
                Get
                    If (_NV1).NullOrWhiteSpace Then
                        _NV1 = valor
                    End If
                    Return _NV1
                End Get
                Set(value As String)
                    _NV1 = value
                End Set
            End Property

            ''' <summary>
            ''' The second group of three properties uses the same placeholder fallback as FT1, FI1
            ''' and NV1.
            ''' </summary>
            Public Property FT2 As String
                Get
                    If (_FT2).NullOrWhiteSpace Then
                        _FT2 = valor
                    End If
                    Return _FT2
                End Get
                Set(value As String)
                    _FT2 = value
                End Set
            End Property

            Public Property FI2 As String
                Get
                    If (_FI2).NullOrWhiteSpace Then
                        _FI2 = valor
                    End If
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property

            Public Property NV2 As String
                Get
                    If (_NV2).NullOrWhiteSpace Then
                        _NV2 = valor
                    End If
                    Return _NV2
                End Get
                Set(value As String)
                    _NV2 = value
                End Set
            End Property
        End Class
    End Class
End Class
End Namespace
