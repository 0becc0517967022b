' Builds a Telerik report by filling its header text boxes and binding its row data. The
' constructor creates the designer components, applies shared settings through
' Utils.SetDadosComuns, and then writes the year/class, subject and report ID from a Construtor.
' The caller then supplies rows through setToReport and the student column titles through
' setToCabecalho.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB209b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Carries only the header values that the constructor copies. Nothing here is validated.
    ''' </summary>
    Public Class Construtor
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property NomeDisciplina As String
        Public Property IDRelatorio As String
    End Class

    ''' <summary>
    ''' InitializeComponent must run first because it creates the text boxes that are assigned
    ''' below. Year "A1" and class "T2" display as "A1 - T2".
    ''' </summary>
    Public Sub New(construtor As Construtor)
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)

        'Cabeçalho
        Me.txtAnoLetivoTurma.Value = construtor.AnoLetivo & " - " & construtor.Turma
        Me.txtNomeDaDisciplina.Value = construtor.NomeDisciplina
        Me.txtIDRelatorio.Value = construtor.IDRelatorio
    End Sub

    Public Sub setToReport(dados As List(Of Dados))
        ' The list is assigned as-is. Each Dados item becomes one report row.
        Me.DataSource = dados
    End Sub

    Public Sub setToCabecalho(cabecalho As Cabecalho)
        ' Each of the 27 header boxes takes the matching Cabecalho property one-to-one.
        Me.txtAluno1.Value = cabecalho.Aluno1
        Me.txtAluno2.Value = cabecalho.Aluno2
        Me.txtAluno3.Value = cabecalho.Aluno3
        Me.txtAluno4.Value = cabecalho.Aluno4
        Me.txtAluno5.Value = cabecalho.Aluno5
        Me.txtAluno6.Value = cabecalho.Aluno6
        Me.txtAluno7.Value = cabecalho.Aluno7
        Me.txtAluno8.Value = cabecalho.Aluno8
        Me.txtAluno9.Value = cabecalho.Aluno9
        Me.txtAluno10.Value = cabecalho.Aluno10
        Me.txtAluno11.Value = cabecalho.Aluno11
        Me.txtAluno12.Value = cabecalho.Aluno12
        Me.txtAluno13.Value = cabecalho.Aluno13
        Me.txtAluno14.Value = cabecalho.Aluno14
        Me.txtAluno15.Value = cabecalho.Aluno15
        Me.txtAluno16.Value = cabecalho.Aluno16
        Me.txtAluno17.Value = cabecalho.Aluno17
        Me.txtAluno18.Value = cabecalho.Aluno18
        Me.txtAluno19.Value = cabecalho.Aluno19
        Me.txtAluno20.Value = cabecalho.Aluno20
        Me.txtAluno21.Value = cabecalho.Aluno21
        Me.txtAluno22.Value = cabecalho.Aluno22
        Me.txtAluno23.Value = cabecalho.Aluno23
        Me.txtAluno24.Value = cabecalho.Aluno24
        Me.txtAluno25.Value = cabecalho.Aluno25
        Me.txtAluno26.Value = cabecalho.Aluno26
        Me.txtAluno27.Value = cabecalho.Aluno27

    End Sub

End Class
End Namespace
