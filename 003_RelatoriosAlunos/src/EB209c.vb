' Fills a Telerik report that shows, for up to fifteen subject columns, a count per accommodation
' row, grouped subtotals and an overall total. The constructor fills the header text from a
' Construtor. setToCabecalho writes the column headings. setToReport writes the global footer
' totals and then binds the report to the list of groups. The nested classes give the shape of
' that data: Dados holds DadosAcomodacoes groups, each of which holds Acomodacao rows, and every
' level carries its own Totais.
Namespace Relatorios.Alunos
Partial Public Class EB209c
    Inherits Telerik.Reporting.Report

    Public Sub New(construtor As Construtor)
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        ' VB's & treats Nothing as an empty string, so AnoLetivo "A" with Turma "B" gives "A - B",
        ' and two missing values still give " - ".
        txtAnoLetivoTurma.Value = construtor.AnoLetivo & " - " & construtor.Turma
        txtIDRelatorio.Value = construtor.IDRelatorio

    End Sub

    Public Sub setToReport(dados As Dados)
        ' The footer totals are written before DataSource is assigned. A Nothing TotaisAgrupados
        ' throws inside SetTotaisGlobais before the report is bound.
        SetTotaisGlobais(dados.TotaisAgrupados)
        Me.DataSource = dados.Dados
    End Sub


    ''' <summary>
    ''' Copies slot n of Totais into footer box n, so columns line up with the headings set by
    ''' setToCabecalho. The values are strings and are shown exactly as given.
    ''' </summary>
    Private Sub SetTotaisGlobais(dados As Totais)
        txtTotGlobalDisc1.Value = dados.TotalAlunosDisciplina1
        txtTotGlobalDisc2.Value = dados.TotalAlunosDisciplina2
        txtTotGlobalDisc3.Value = dados.TotalAlunosDisciplina3
        txtTotGlobalDisc4.Value = dados.TotalAlunosDisciplina4
        txtTotGlobalDisc5.Value = dados.TotalAlunosDisciplina5
        txtTotGlobalDisc6.Value = dados.TotalAlunosDisciplina6
        txtTotGlobalDisc7.Value = dados.TotalAlunosDisciplina7
        txtTotGlobalDisc8.Value = dados.TotalAlunosDisciplina8
        txtTotGlobalDisc9.Value = dados.TotalAlunosDisciplina9
        txtTotGlobalDisc10.Value = dados.TotalAlunosDisciplina10
        txtTotGlobalDisc11.Value = dados.TotalAlunosDisciplina11
        txtTotGlobalDisc12.Value = dados.TotalAlunosDisciplina12
        txtTotGlobalDisc13.Value = dados.TotalAlunosDisciplina13
        txtTotGlobalDisc14.Value = dados.TotalAlunosDisciplina14
        txtTotGlobalDisc15.Value = dados.TotalAlunosDisciplina15
        txtTotGlobalTotal.Value = dados.Total
    End Sub

    ''' <summary>
    ''' Heading n labels column n. Any slot the caller left unset shows the "--" default from
    ''' Cabecalho.
    ''' </summary>
    Public Sub setToCabecalho(cabecalho As Cabecalho)
        txtDisciplina1.Value = cabecalho.Disciplina1
        txtDisciplina2.Value = cabecalho.Disciplina2
        txtDisciplina3.Value = cabecalho.Disciplina3
        txtDisciplina4.Value = cabecalho.Disciplina4
        txtDisciplina5.Value = cabecalho.Disciplina5
        txtDisciplina6.Value = cabecalho.Disciplina6
        txtDisciplina7.Value = cabecalho.Disciplina7
        txtDisciplina8.Value = cabecalho.Disciplina8
        txtDisciplina9.Value = cabecalho.Disciplina9
        txtDisciplina10.Value = cabecalho.Disciplina10
        txtDisciplina11.Value = cabecalho.Disciplina11
        txtDisciplina12.Value = cabecalho.Disciplina12
        txtDisciplina13.Value = cabecalho.Disciplina13
        txtDisciplina14.Value = cabecalho.Disciplina14
        txtDisciplina15.Value = cabecalho.Disciplina15
    End Sub

    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property IDRelatorio As String
    End Class

    Public Class Cabecalho
        ''' <summary>
        ''' The "--" default puts a visible placeholder on unused columns instead of leaving them
        ''' blank.
        ''' </summary>
        Property Disciplina1 As String = "--"
        Property Disciplina2 As String = "--"
        Property Disciplina3 As String = "--"
        Property Disciplina4 As String = "--"
        Property Disciplina5 As String = "--"
        Property Disciplina6 As String = "--"
        Property Disciplina7 As String = "--"
        Property Disciplina8 As String = "--"
        Property Disciplina9 As String = "--"
        Property Disciplina10 As String = "--"
        Property Disciplina11 As String = "--"
        Property Disciplina12 As String = "--"
        Property Disciplina13 As String = "--"
        Property Disciplina14 As String = "--"
        Property Disciplina15 As String = "--"
    End Class

    Public Class Totais
        ''' <summary>
        ''' The same sixteen-field shape serves as per-row counts, per-group subtotals and the
        ''' overall total.
        ''' </summary>
        Public Property TotalAlunosDisciplina1 As String
        Public Property TotalAlunosDisciplina2 As String
        Public Property TotalAlunosDisciplina3 As String
        Public Property TotalAlunosDisciplina4 As String
        Public Property TotalAlunosDisciplina5 As String
        Public Property TotalAlunosDisciplina6 As String
        Public Property TotalAlunosDisciplina7 As String
        Public Property TotalAlunosDisciplina8 As String
        Public Property TotalAlunosDisciplina9 As String
        Public Property TotalAlunosDisciplina10 As String
        Public Property TotalAlunosDisciplina11 As String
        Public Property TotalAlunosDisciplina12 As String
        Public Property TotalAlunosDisciplina13 As String
        Public Property TotalAlunosDisciplina14 As String
        Public Property TotalAlunosDisciplina15 As String
        Public Property Total As String
    End Class

    Public Class Acomodacao
        Public Property Acomodacao As String
        Public Property TotaisDisciplinas As Totais
    End Class

    Public Class Dados
        ''' <summary>
        ''' Starts as an empty list, so a Dados with no groups binds to an empty list rather than
        ''' Nothing.
        ''' </summary>
        Public Property Dados As New List(Of DadosAcomodacoes)
        Public Property TotaisAgrupados As Totais
    End Class

    Public Class DadosAcomodacoes
        ''' <summary>
        ''' Group label shown above its accommodation rows and their subtotal line.
        ''' </summary>
        Public Property Grupo As String
        Public Property Acomodacoes As New List(Of Acomodacao)
        Public Property TotaisAgrupados As Totais
    End Class
End Class
End Namespace
