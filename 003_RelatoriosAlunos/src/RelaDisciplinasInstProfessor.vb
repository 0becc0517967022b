' Builds a Telerik report that lists students by discipline and teacher. The constructor fills the
' shared header data and the report identifier, and it can replace the title for instrument
' disciplines. Rows are then bound through AddSource, either as Formula objects or as a DataTable.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class RelaDisciplinasInstProfessor
    Inherits Telerik.Reporting.Report
    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property Professor As String
        Public Property disciplina As String
        Public Property Instr As Boolean = False

    End Class

    Public Sub New(ByVal dados As Construtor)
        MyBase.New()

        '
        'Required for telerik Reporting designer support
        '
        Me.InitializeComponent()

        ' Definir dados comuns ao cabecalho
        Utils.SetDadosComuns(Me)

        ' dados do relatorio
        txtIDRelatorio.Value = dados.IDRelatorio

        ' The title changes only when Instr is True, so by default the title set in the designer
        ' stays.
        If dados.Instr = True Then
            Me.TextBox2.Value = "Relação de alunos por disciplina de instrumento e professor"
        End If

    End Sub

    Public Class Formula
        Public Property Disciplina As String
        Public Property fk_Disciplina As String
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property Grau As String
        Public Property Turma As String
        Public Property Professor As String
        Public Property Regime As String
        Public Property AnoLetivo As String

    End Class

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    ''' <summary>
    ''' The DataTable is converted into Formula rows, then passed to the other overload, so both
    ''' inputs end in the same DataSource assignment.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula))
    End Sub

End Class
End Namespace
