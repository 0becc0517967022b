Namespace Relatorios.Alunos.EB15_Sec
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The detail section is repeated once for each element of the list that SetToReport assigns to
    ''' Me.DataSource, so any box placed in it shows data for one element per repetition.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' The report header is printed once at the start of the report and the footer once at the end,
    ''' whatever the number of detail rows, so boxes placed in them suit totals or data common to
    ''' the whole report.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Declaring each control WithEvents lets a method of this class handle its events with a
    ''' Handles clause; assigning a new instance to one of these fields moves those handlers to the
    ''' new instance. The numbered names say nothing about what each box shows; its section,
    ''' position and content come from the layout built by InitializeComponent.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These four boxes share one role but not one naming pattern: the fourth is txt_ClassFinal_4,
    ''' with an extra underscore, so a search for "txtClassFinal_" finds only the first three.
    ''' </summary>
    Friend WithEvents txtClassFinal_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtClassFinal_2 As Telerik.Reporting.TextBox
    Friend WithEvents txtClassFinal_3 As Telerik.Reporting.TextBox
    Friend WithEvents txt_ClassFinal_4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' SetToReport binds the list by assigning it to Me.DataSource directly, not through this
    ''' component, so changes made to this component alone do not change what SetToReport binds.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

#Region "  Componentes do Relatório  "

    ''' <summary>
    ''' Any setup added here belongs after InitializeComponent, so that it works on the built
    ''' layout.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "  Métodos Públicos  "

    ''' <summary>
    ''' Expects a non-null list. Passing Nothing raises a NullReferenceException at the ForEach
    ''' call, before the data source is set, so the report keeps whatever source it had before.
    ''' </summary>
    Public Sub SetToReport(ByVal item As List(Of Formula))

        Dim intPos As Integer = 0

        ' List(Of T).ForEach calls the lambda once for each element, in index order; adding or
        ' removing elements of the list inside the lambda makes ForEach throw
        ' InvalidOperationException.
        item.ForEach(Sub(p)

                     End Sub)
        ' PreencheDadosGerais gets the same list object that is bound just below, and it is called
        ' before the DataSource assignment, so anything it sets on the report is already in place
        ' when the list is bound.
        PreencheDadosGerais(item)

        ' Each element of the list drives one pass of the detail section. An empty list is still
        ' assigned, leaving the header and footer with no detail rows between them.
        Me.DataSource = item

    End Sub

#End Region

  End Class
End Namespace
