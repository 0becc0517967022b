' Builds a Telerik report over a list of Formula records. The constructor seeds the list with one
' record filled from the Construtor's header data. The first record passed to AddSource is merged
' into that seed instead of being appended, and later records are appended after it. ComGrelha
' from the constructor is stamped onto every added record, and SetToReport assigns the list as the
' report's data source.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB094
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The first element is always the constructor-built seed record, and rows added later follow
    ''' it.
    ''' </summary>
    Private Source As New List(Of Formula)
    ''' <summary>
    ''' Property lookup keyed by name, built once in the constructor and reused for every merge.
    ''' </summary>
    Private PropertieInfos As New Dictionary(Of String, System.Reflection.PropertyInfo)
    ''' <summary>
    ''' Stays False until the first added record has been merged into the seed.
    ''' </summary>
    Private PrimeiroItemCompleto As Boolean
    Private comGrelha As Boolean
    Public Sub New(ByVal preencheConstrutor As Construtor)
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
        pbLogoDir.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        pbLogoEsq.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        pbLogoEsq.Value = DadosComuns.Escola.ImagemSecretariaRegional
        pbLogoDir.Value = DadosComuns.Escola.ImagemEscola

        comGrelha = preencheConstrutor.ComGrelha
        Source.Add(New Formula With {.IDRelatorio = preencheConstrutor.IDRelatorio, _
                                    .ChefeSAE = preencheConstrutor.ChefeSAE, _
                                    .CargoServAdmin = preencheConstrutor.CargoServAdmin, _
                                    .NomeEscola = preencheConstrutor.NomeEscola, _
                                    .NomeAluno = preencheConstrutor.NomeAluno, _
                                    .NomePai = preencheConstrutor.NomePai, _
                                    .NomeMae = preencheConstrutor.NomeMae, _
                                    .DataNascimento = preencheConstrutor.DataNascimento, _
                                    .Freguesia = preencheConstrutor.Freguesia, _
                                    .Concelho = preencheConstrutor.Concelho, _
                                    .ConcelhoEscola = preencheConstrutor.ConcelhoEscola, _
                                    .NumProcAluno = preencheConstrutor.NumProcAluno, _
                                    .NumDoc = preencheConstrutor.NumDoc, _
                                    .TipoDoc = preencheConstrutor.TipoDoc, _
                                    .ComAproveitamento = preencheConstrutor.ComAproveitamento, _
                                    .Concluiu_Frequenta = preencheConstrutor.Concluiu_Frequenta, _
                                    .AnoLetivoConclusao = preencheConstrutor.AnoLetivoConclusao, _
                                    .Ciclo = preencheConstrutor.Ciclo, _
                                    .Mencao = preencheConstrutor.Mencao, _
                                    .Estrangeiro = preencheConstrutor.Estrangeiro, _
                                    .Naturalidade = preencheConstrutor.Naturalidade})
        ' Taken from the runtime type of the seed record, so only that type's properties take part
        ' in the merge.
        PropertieInfos = Source.First.GetType.GetProperties.ToDictionary(Function(k) k.Name, Function(v) v)
    End Sub
    Public Sub AddSource(ByVal item As Formula)
        item.ComGrelha = Me.comGrelha
        ' With three added items, Source ends with three elements: the seed merged with item 1,
        ' then item 2, then item 3.
        If Me.PrimeiroItemCompleto Then
            Me.Source.Add(item)
        Else
            CompletaDadosPrimeroItem(item)
            Me.PrimeiroItemCompleto = True
        End If
    End Sub
    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each itm In item
            AddSource(itm)
        Next
    End Sub
    ''' <summary>
    ''' Each row is converted to a Formula through the ToTypedList extension, then goes through the
    ''' same first-item merge as any other record.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub
    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub
    ''' <summary>
    ''' Seed values survive only where the item's property is Nothing. A non-nullable value-type
    ''' property is never Nothing, so it always overwrites the seed.
    ''' </summary>
    Private Sub CompletaDadosPrimeroItem(ByVal item As Formula)
        For Each propertie In PropertieInfos
            ' Properties that cannot be both read and written are skipped, because GetValue or
            ' SetValue would fail on them.
            If Not propertie.Value.CanRead Then
                Continue For
            End If
            If Not propertie.Value.CanWrite Then
                Continue For
            End If
            Dim value = propertie.Value.GetValue(item, Nothing)
            If value Is Nothing Then
                Continue For
            End If
            propertie.Value.SetValue(Me.Source.First, value, Nothing)
        Next
    End Sub
End Class
End Namespace
