' Builds a Telerik report: the constructor fills header text boxes from a Construtor object, and
' AddSource binds a sequence of Formula rows as the report's DataSource. The DataTable overload
' converts the table to Formula objects and passes them to the sequence overload, so both paths
' bind the same row type. Create the report with its header data first, then call AddSource.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB082

    Public Class Formula

        Property NumMatricula As String
        Property Nome As String
        Property FI As Integer
        Property FJ As Integer
        Property FM As Integer
        Property FP As Integer
        Property FD As Integer
        Property NumProcesso As String
        Property DataEntrada As String

    End Class

    Public Class Construtor

        Property IDRelatorio As String = "EB082"
        Property DataFim As String
        Property DataInicio As String
        Property Docente As String
        Property Grupo As String
        Property Disciplina As String

    End Class

    Sub New(ByVal dados As Construtor)

        Me.InitializeComponent()

        ' This runs after InitializeComponent, because the report items it receives through Me
        ' only exist once that call has created them.
        Call Utils.SetDadosComuns(Me)

        '########################################################
        '# dados do relatório
        '########################################################

        txtDataInicioFim.Value = "De {0} a {1}".FormatWith(dados.DataInicio, dados.DataFim)
        ' For example, Grupo "3A" is shown as "Grupo 3A".
        txtGrupo.Value = "Grupo {0}".FormatWith(dados.Grupo)
        txtDocente.Value = dados.Docente
        txtDisciplina.Value = dados.Disciplina
        txtIDRelatorio.Value = dados.IDRelatorio

    End Sub

    Public Overloads Sub AddSource(ByVal items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Overloads Sub AddSource(ByVal source As System.Data.DataTable)
        ' The table's rows become a list of Formula objects through ToTypedList before they are
        ' bound.
        Me.AddSource(source.ToTypedList(Of Formula)())
    End Sub

End Class
End Namespace
