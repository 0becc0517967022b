' Builds a report whose data source is a list of Formula rows, one per student, each with seven
' month groups of T, H and D values plus totals. The constructor seeds the list with one row
' holding the report header data from a Construtor. The first row passed to AddSource is merged
' into that seed row, and later rows are appended. setCabecalhoDaTabela fills the seven month
' header boxes that GetValue checks, and SetToReport binds the list to the report, so it should
' run after all AddSource calls.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.EB092
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Sub New(preencheConstrutor As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' The footer image goes on the picture box here and is also copied into the seed row
        ' below, so data bindings can reach it as well.
        pbImagemRodape.Value = preencheConstrutor.ImagemRodape

        ' This seed row is the only row until AddSource runs, so a report with no students still
        ' has one row, with every numeric field at zero.
        Dim item As New Formula
        item.IDRelatorio = preencheConstrutor.IDRelatorio
        item.AnoLetivo = preencheConstrutor.AnoLetivo
        item.Turma = preencheConstrutor.Turma
        item.ImagemRodape = preencheConstrutor.ImagemRodape
        item.MesXaMesY = preencheConstrutor.MesXaMesY

        Source.Add(item)

        ' Formula's property metadata, including the properties it inherits from Construtor, is
        ' cached once by name for CompletaDadosPrimeroItem. The seed row must already be in the
        ' list here, because Source.First would throw on an empty list.
        PropertieInfos = Source.First.GetType.GetProperties.ToDictionary(Function(x) x.Name, Function(v) v)

    End Sub

    ''' <summary>
    ''' A month's value shows only when its header box in the report given has text. A dia outside
    ''' 1 to 7 finds no box and also gives blank.
    ''' </summary>
    Public Shared Function GetValue(relatorio As Relatorio, valor As Double, dia As Integer) As String
        Dim txtDiaNumero = relatorio.GetTxtsDias.Find(Function(x) x.Name = "txtCabMes" & dia)

        If txtDiaNumero Is Nothing OrElse String.IsNullOrWhiteSpace(txtDiaNumero.Value) Then Return ""

        ' Double.ToString formats with the current culture, so decimal separators follow the
        ' thread's culture settings.
        Return valor.ToString

    End Function

    Private Function GetTxtsDias() As List(Of Telerik.Reporting.TextBox)

        Return {txtCabMes1, txtCabMes2, txtCabMes3, txtCabMes4, txtCabMes5, txtCabMes6, txtCabMes7}.ToList

    End Function

    ''' <summary>
    ''' Only the first call merges into the seed row instead of appending, so student rows start in
    ''' the first row rather than below an empty header row.
    ''' </summary>
    Public Overloads Sub AddSource(item As Formula)

        If PrimeiroItemCompleto Then
            Source.Add(item)
        Else
            CompletaDadosPrimeroItem(item)

            PrimeiroItemCompleto = True

        End If

    End Sub

    Public Overloads Sub AddSource(item As IEnumerable(Of Formula))

        For Each disciplina As Formula In item
            AddSource(disciplina)

        Next

    End Sub

    Public Overloads Sub AddSource(tabela As DataTable)

        ' The table's rows become Formula objects through the imported extension, then go through
        ' the single-item overload so the first-row merge still applies.
        Me.AddSource(tabela.ToTypedList(Of Formula))

    End Sub

    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub

    ''' <summary>
    ''' The box names line up with the dia numbers 1 to 7 that GetValue builds, so a month left
    ''' empty or Nothing here blanks that month's values.
    ''' </summary>
    Public Sub setCabecalhoDaTabela(cabecalho As Cabecalho)
        txtCabMes1.Value = cabecalho.Mes1
        txtCabMes2.Value = cabecalho.Mes2
        txtCabMes3.Value = cabecalho.Mes3
        txtCabMes4.Value = cabecalho.Mes4
        txtCabMes5.Value = cabecalho.Mes5
        txtCabMes6.Value = cabecalho.Mes6
        txtCabMes7.Value = cabecalho.Mes7
    End Sub

    ''' <summary>
    ''' Starts False and is never reset, so a second batch added later is appended and does not
    ''' replace the first student in the seed row.
    ''' </summary>
    Private PrimeiroItemCompleto As Boolean
    Private Sub CompletaDadosPrimeroItem(item As Formula)

        For Each field In PropertieInfos
            ' Skips any property without both a getter and a setter.
            If Not field.Value.CanRead OrElse Not field.Value.CanWrite Then Continue For

            Dim val = field.Value.GetValue(item, Nothing)
            ' Only Nothing is skipped, which covers null strings or images. Boxed Double values
            ' are never Nothing, so every numeric field is copied, zeros included. For example, an
            ' item with AnoLetivo Nothing keeps the seed row's AnoLetivo, while its IDRelatorio
            ' default of "EB092" overwrites the seed's.
            If val Is Nothing Then Continue For

            field.Value.SetValue(Me.Source.First, val, Nothing)
        Next

    End Sub

    Dim Source As New List(Of Formula)
    Dim PropertieInfos As New Dictionary(Of String, System.Reflection.PropertyInfo)

    Friend WithEvents pbImagemRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox

#Region "Variáveis no Ultimo Cabeçalho"
    Private WithEvents txtCabMes5 As Telerik.Reporting.TextBox
    Private WithEvents txtCabMes7 As Telerik.Reporting.TextBox
    Private WithEvents txtCabMes6 As Telerik.Reporting.TextBox
    Private WithEvents txtCabMes3 As Telerik.Reporting.TextBox
    Private WithEvents txtCabMes4 As Telerik.Reporting.TextBox
    Private WithEvents txtCabMes2 As Telerik.Reporting.TextBox
    Private WithEvents txtCabMes1 As Telerik.Reporting.TextBox
#End Region

End Class

Public Class Construtor
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Each Formula inherits this default, so rows built without setting it still carry the
    ''' report's identifier.
    ''' </summary>
    Public Property IDRelatorio As String = "EB092"
    Public Property ImagemRodape As System.Drawing.Image
    Public Property AnoLetivo As String
    Public Property Turma As String
    Public Property MesXaMesY As String
End Class

Public Class Formula
    Inherits Construtor

    Public Property T1() As Double
    Public Property H1() As Double
    Public Property D1() As Double

    Public Property T2() As Double
    Public Property H2() As Double
    Public Property D2() As Double

    Public Property T3() As Double
    Public Property H3() As Double
    Public Property D3() As Double

    Public Property T4() As Double
    Public Property H4() As Double
    Public Property D4() As Double

    Public Property T5() As Double
    Public Property H5() As Double
    Public Property D5() As Double

    Public Property T6() As Double
    Public Property H6() As Double
    Public Property D6() As Double

    Public Property T7() As Double
    Public Property H7() As Double
    Public Property D7() As Double

    Public Property DTotal() As Double
    Public Property HTotal() As Double
    Public Property TTotal() As Double

    Public Property Aluno As String

End Class

Public Class Cabecalho

    Public Property Mes1 As String
    Public Property Mes2 As String
    Public Property Mes3 As String
    Public Property Mes4 As String
    Public Property Mes5 As String
    Public Property Mes6 As String
    Public Property Mes7 As String

End Class

End Namespace
