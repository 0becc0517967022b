' Builds the data for a Telerik report from Formula items. The constructor seeds the list with one
' Formula that holds the school's details from DadosComuns and the report values from a
' Construtor. The first item passed to AddSource is merged into that seed, and later items are
' appended after it. SetToReport must run after all AddSource calls so that the report receives
' the finished list.
Imports System.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.CEF001
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Report rows. The first element is always the seeded item created in the constructor.
    ''' </summary>
    Dim Source As New List(Of Formula)
    ''' <summary>
    ''' Formula properties keyed by name, read once from the seed's runtime type and reused for
    ''' every merge.
    ''' </summary>
    Dim PropertieInfos As New Dictionary(Of String, System.Reflection.PropertyInfo)

    ''' <summary>
    ''' Only AnoLetivo, IDRelatorio, Curso, TipoTermo and ImagemRodape are read from the Construtor;
    ''' the school fields come from DadosComuns.Escola.
    ''' </summary>
    Sub New(ByVal preencheConstrutor As Construtor)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Source.Add(New Formula With {
                   .NomeEscola = DadosComuns.Escola.Nome,
                   .ImagemEscola = DadosComuns.Escola.ImagemCentro,
                   .MoradaEscola = DadosComuns.Escola.Morada,
                   .TelfEscola = DadosComuns.Escola.Telefone,
                   .FaxEscola = DadosComuns.Escola.Fax,
                   .EmailEscola = DadosComuns.Escola.Email,
                   .AnoLetivo = preencheConstrutor.AnoLetivo,
                   .IDRelatorio = preencheConstrutor.IDRelatorio,
                   .Curso = preencheConstrutor.Curso,
                   .TipoTermo = preencheConstrutor.TipoTermo,
                   .ImagemRodape = preencheConstrutor.ImagemRodape
                })

        PropertieInfos = Source.First.GetType.GetProperties.ToDictionary(Function(k) k.Name, Function(v) v)

    End Sub

    ''' <summary>
    ''' Stays False until the first AddSource call, so only one incoming item is ever merged into
    ''' the seed.
    ''' </summary>
    Dim PrimeiroItemCompleto As Boolean

    Public Sub AddSource(ByVal item As Formula)
        ' The first item is merged into the seed and each later one is appended, so adding three
        ' items leaves Source with three elements, not four.
        If PrimeiroItemCompleto Then : Source.Add(item) : Else : CompletaDadosPrimeroItem(item) : PrimeiroItemCompleto = True : End If
    End Sub
    ''' <summary>
    ''' Items go through the single-item overload in order, so only the first element of the first
    ''' collection added is merged.
    ''' </summary>
    Public Sub AddSource(ByVal item As IEnumerable(Of Formula))
        For Each i As Formula In item
            AddSource(i)
        Next
    End Sub
    ''' <summary>
    ''' ToTypedList turns the table's rows into Formula items before they are added.
    ''' </summary>
    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    ''' <summary>
    ''' Assigns the list the class has built, so items added through AddSource before this call are
    ''' the ones the report binds to.
    ''' </summary>
    Public Sub SetToReport()
        DataSource = Source
    End Sub
    ''' <summary>
    ''' Overwrites each seed property for which the item has a non-Nothing value. For example, if
    ''' item.NomeEscola is Nothing, the seed keeps the school name; if it is "X", the seed shows
    ''' "X". Boxed value types are never Nothing, so they always overwrite, even with 0 or False.
    ''' </summary>
    Private Sub CompletaDadosPrimeroItem(ByVal item As Formula)
        For Each propInfo In PropertieInfos
            ' These GoTo jumps act as a continue that skips the property.
            If Not propInfo.Value.CanRead Then : GoTo proximaPropriedade : End If
            If Not propInfo.Value.CanWrite Then : GoTo proximaPropriedade : End If

            Dim value = (propInfo.Value.GetValue(item, Nothing))
            If value Is Nothing Then : GoTo proximaPropriedade : End If

            propInfo.Value.SetValue(Source.First, value, Nothing)
proximaPropriedade:
        Next

    End Sub

End Class

''' <summary>
''' Carries report-specific values into the Relatorio constructor.
''' </summary>
Public Class Construtor
    Public Property NomeEscola As String
    Public Property ImagemEscola As Image
    Public Property ImagemRodape As Image
    Public Property IDRelatorio As String

    Public Property SuprimeIdentificacao As Boolean = False
    Public Property Transita As Boolean = True

    Public Property AnoLetivo As String
    Public Property TipoTermo As String
    Public Property Curso As String
End Class

End Namespace
