' Builds a report from a header object and a list of class execution rows. The constructor fills
' the course and module text boxes and copies the header values into a new Formula held in Source.
' Rows are then appended one at a time, as a batch, or from a DataTable. SetCabecalhoDaTabelaHoras
' overwrites only the rows already in the list, so it should run after the rows are added.
' SetToReport binds Source as the report's data source.
Imports MilaLia.Core.Extensions

Partial Public Class P116
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

#Region " Construtor "
    Public Class Construtor
        Public Property MostraLicenciamento As Boolean
        Public Property NomeMod As String
        Public Property NomeTurma As String
        Public Property DataDeXaY As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
    End Class
#End Region

    Public Sub New(ByVal dados As P116.Construtor)
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' With NomeCurso "Redes" and AnoInicioFim "1/2", this shows "Redes - 1/2".
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod

        ' NomeMod is not copied into Source; it reaches the report only through txtNomeMod.
        Me.Source = New P116.Formula With {
            .DataDeXaY = dados.DataDeXaY,
            .MostraLicenciamento = dados.MostraLicenciamento,
            .NomeTurma = dados.NomeTurma,
            .AnoInicioFim = dados.AnoInicioFim,
            .NomeCurso = dados.NomeCurso
        }
    End Sub

    ''' <summary>
    ''' Uses item as a template and copies its properties onto every row currently in the list.
    ''' </summary>
    Public Sub SetCabecalhoDaTabelaHoras(ByVal item As Formula.ExecucaoTurma)
        Dim cab As Dictionary(Of String, Reflection.PropertyInfo) = item.GetType().GetProperties().ToDictionary(Of String, Reflection.PropertyInfo)(Function(prop) prop.Name, Function(prop) prop)
        For Each exec As Formula.ExecucaoTurma In Me.Source.ListaExecucoesTurma
            For Each kvpSource In cab
                If Not kvpSource.Value.CanRead Then Continue For
                If Not kvpSource.Value.CanWrite Then Continue For
                Dim val = kvpSource.Value.GetValue(item, Nothing)
                ' Only Nothing is skipped, so a template Integer left at 0 still overwrites that
                ' property on every row.
                If val Is Nothing Then Continue For
                kvpSource.Value.SetValue(exec, val, Nothing)
            Next
        Next
    End Sub

    Public Sub AddRow(ByVal item As Formula.ExecucaoTurma)
        Me.Source.ListaExecucoesTurma.Add(item)
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of Formula.ExecucaoTurma))
        Me.Source.ListaExecucoesTurma.AddRange(items)
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' The DataTable is converted to typed rows by the library extension and then appended
        ' through AddRows.
        Dim tipado As IEnumerable(Of Formula.ExecucaoTurma) = MilaLia.Core.Extensions.Data.DataTables.ToTypedList(Of Formula.ExecucaoTurma)(source)
        Me.AddRows(tipado)
    End Sub

    Public Sub SetToReport()
        Me.DataSource = Me.Source
    End Sub

    Partial Public Class Formula
        Inherits Construtor
        ''' <summary>
        ''' The list is created with the object, so rows can be added right after construction.
        ''' </summary>
        Public Property ListaExecucoesTurma As New List(Of Formula.ExecucaoTurma)
    End Class
End Class
