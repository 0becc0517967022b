' A report section lists a student's corrective measures under the student's and class's names.
' Single items, sequences and data tables all end in AddRows, which binds the measures to Table1
' and fills the two name fields; each call sets a new data source instead of adding to the earlier
' one.
Imports Relatorios.Alunos.BaseEB219_P117.Formula
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
''' <summary>
''' Relatório da Medida Corretiva do Aluno 
''' </summary>
Partial Public Class P117d
    Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva)

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Wraps the single item in a one-element array so it takes the same binding path as a list.
    ''' </summary>
    Public Overloads Sub AddRow(ByVal item As BaseEB219_P117.Formula.MedidaCorretiva, ByVal nomeAluno As String, ByVal nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddRow
        AddRows({item}, nomeAluno, nomeTurma)
    End Sub

    Public Overloads Sub AddRows(ByVal items As System.Collections.Generic.IEnumerable(Of BaseEB219_P117.Formula.MedidaCorretiva), ByVal nomeAluno As String, ByVal nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddRows
        With Me.Table1
            .DataSource = items
        End With

        Me.txtNomeAluno.Value = nomeAluno
        Me.txtNomeTurma.Value = nomeTurma
    End Sub

    Public Sub AddSourceMedidasCorrelativas(ByVal source As DataTable, ByVal nomeAluno As String, ByVal nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddSourceMedidasCorrelativas
        ' Turns the table into a typed list of MedidaCorretiva before binding, because the table
        ' expects typed items rather than rows.
        AddRows(source.ToTypedList(Of MedidaCorretiva)(), nomeAluno, nomeTurma)
    End Sub

End Class
End Namespace
