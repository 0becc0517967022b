' Fills a Telerik report for either the CEF007 or the CEF008 layout from a list of Formula rows.
' The constructor shows only the chosen layout's sections and seeds the list with one row holding
' the caller's header data. It also caches that row's properties for later copying. The first row
' passed to AddSource is merged into that seed, and later rows are appended. SetToReport then
' binds the list as the report's data source.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.CEF008eCEF007
Partial Public Class Relatorio
    Dim cef As Boolean

    Private SourceList As New List(Of Formula)()
    Private PropertieInfos As New Dictionary(Of String, System.Reflection.PropertyInfo)()
    Private PrimeiroItemCompleto As Boolean

    Public Sub New(preencheConstrutor As Construtor)
        InitializeComponent()

        ' Each layout hides the other's group header and footer. A caller-supplied IDRelatorio is
        ' kept, and the layout code is used only when NullOrEmpty reports it blank.
        Select Case preencheConstrutor.RelaotorioAimprimir
            Case Construtor.TipoRelatorio.CEF007
                groupHeaderSection1.Visible = False
                groupFooterSection1.Visible = False
                txt_2anoCEF008.Visible = False
                txt_1anoCEF008.Width = Telerik.Reporting.Drawing.Unit.Cm(4.82)
                preencheConstrutor.IDRelatorio = If(preencheConstrutor.IDRelatorio.NullOrEmpty(), "CEF007", preencheConstrutor.IDRelatorio)

            Case Construtor.TipoRelatorio.CEF008
                groupHeaderSection.Visible = False
                groupFooterSection.Visible = False
                preencheConstrutor.IDRelatorio = If(preencheConstrutor.IDRelatorio.NullOrEmpty(), "CEF008", preencheConstrutor.IDRelatorio)
        End Select

        SourceList.Add(New Formula With {
           .IDRelatorio = preencheConstrutor.IDRelatorio,
           .AnoLetivo1 = preencheConstrutor.AnoLetivo1,
           .AnoLetivo2 = preencheConstrutor.AnoLetivo2,
           .Turma1 = preencheConstrutor.Turma1,
           .Turma2 = preencheConstrutor.Turma2,
           .CargoDirecao = preencheConstrutor.CargoDirecao})

        ' Properties are read once from the seed's runtime type, so CompletaDadosPrimeroItem can
        ' copy values by name without asking reflection again.
        PropertieInfos = SourceList.First().GetType().GetProperties().ToDictionary(Function(f) f.Name, Function(v) v)
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub AddSource(ByVal item As Formula)
        ' The first row is never appended, so after N items the list holds N rows, with the first
        ' being the enriched seed.
        If PrimeiroItemCompleto Then
            SourceList.Add(item)
        Else
            CompletaDadosPrimeroItem(item)
            PrimeiroItemCompleto = True
        End If
    End Sub

    Public Sub AddSource(item As IEnumerable(Of Formula))
        For Each itemActual As Formula In item
            AddSource(itemActual)
        Next
    End Sub

    Public Sub AddSource(source As System.Data.DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub SetToReport()
        ' Binds the list itself, so rows added after this call still go into the bound list.
        Me.DataSource = Me.SourceList
    End Sub

    ''' <summary>
    ''' Copies each readable and writable property of item onto the seed when its value isn't
    ''' Nothing. Value-type properties box to a non-Nothing value, so they always overwrite the
    ''' seed.
    ''' </summary>
    Private Sub CompletaDadosPrimeroItem(item As Formula)
        For Each info As KeyValuePair(Of String, System.Reflection.PropertyInfo) In PropertieInfos
            If Not info.Value.CanRead Then
                Continue For
            End If

            If Not info.Value.CanWrite Then
                Continue For
            End If

            Dim value As Object = info.Value.GetValue(item, Nothing)

            If value Is Nothing Then
                Continue For
            End If

            info.Value.SetValue(SourceList.First(), value, Nothing)
        Next
    End Sub

End Class

End Namespace
