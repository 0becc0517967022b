' Fills a Telerik report with header text, up to ten discipline column titles and rows of Formula
' objects. The constructor copies the header values from a Construtor. SetCabecalhoDaTabela sets
' the column titles and the second-table flag. AddSource binds the rows. Both methods write to the
' same MySource instance, so they can be called in either order after construction.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class EFA016_MapaFaltasModulos
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox

    Public Sub New(dados As Construtor)
        InitializeComponent()

        ' This runs after InitializeComponent, so the report's controls already exist when the
        ' shared data is applied.
        Utils.SetDadosComuns(Me)

        txtAnoFim.Value = dados.DataFim
        txtAnoInicio.Value = dados.DataInicio
        txtTurma.Value = dados.NomeTurma
        txtDisciplina.Value = dados.Curso
        txtNomeMod.Value = dados.NomeMod
        txtEscolaLicenciada.Value = dados.EscolaLicenciada
        txtEmpresa.Value = dados.Empresa
        txtDataDeXaY.Value = dados.DataDeXaY
        txtNomeEscola.Value = dados.Escola

    End Sub

    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10

        ' This flag depends only on the sixth title. With five disciplines named, Disc6 is blank
        ' and the flag is False.
        MySource.MostraSegundaTabela = Not disciplina.Disc6.NullOrWhiteSpace()
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        ' ToList copies the items into a list at this call. Calling AddSource again replaces the
        ' earlier rows.
        MySource.DataSource = items.ToList()
        ' The report is bound to the wrapper rather than the list, so the report can read both the
        ' rows and MostraSegundaTabela.
        DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Each DataTable row becomes a Formula and then goes through the IEnumerable overload.
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    ''' <summary>
    ''' One Source is created for each report instance.
    ''' </summary>
    Friend Property MySource As New Source()


    Public Class Source

        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean

    End Class

    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
    End Class

    Public Class Construtor
        Public Property Curso As String
        Public Property DataFim As String
        Public Property DataInicio As String
        Public Property NomeTurma As String
        Public Property NomeMod As String
        Public Property Empresa As String
        Public Property EscolaLicenciada As String
        Public Property DataDeXaY As String
        Public Property Escola As String

    End Class
End Class
