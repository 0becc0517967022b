' Turns each entry's collection of Source records into report rows. Generate walks dataToWork and
' pops each entry's records into the numbered slot groups of Formula objects, filling up to
' MAX_COLUMNS slots per row. It sets those slot properties by name through cacheToFormulaProps,
' which is filled on the first call. The resulting list becomes the report's DataSource.
Imports System.Reflection
Imports MilaLia.Core
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB174
    Inherits Telerik.Reporting.Report

Public Class Construtor
    Public Property Dia As String
    Public Property IDRelatorio As String
End Class

''' <summary>
''' One input record. Generate copies its six slot fields into one numbered slot group of a row, and
''' its Escola and Docente into the row-wide fields.
''' </summary>
Public Class Source
    Public Property Escola As String
    Public Property Docente As String
    Public Property Hora As String
    Public Property Disciplina As String
    Public Property Ano As String
    Public Property Turma As String
    Public Property Funcionario As String
    Public Property PavSala As String
End Class

''' <summary>
''' One report row with seven numbered slot groups. Generate finds each slot property by a name
''' built from the field name and the slot number, so every slot number up to MAX_COLUMNS needs
''' matching properties here.
''' </summary>
Private Class Formula
    Public Property Escola As String
    Public Property Docente As String
    Public Property Hora1 As String
    Public Property Disciplina1 As String
    Public Property Ano1 As String
    Public Property Turma1 As String
    Public Property Funcionario1 As String
    Public Property PavSala1 As String
    Public Property Hora2 As String
    Public Property Disciplina2 As String
    Public Property Ano2 As String
    Public Property Turma2 As String
    Public Property Funcionario2 As String
    Public Property PavSala2 As String
    Public Property Hora3 As String
    Public Property Disciplina3 As String
    Public Property Ano3 As String
    Public Property Turma3 As String
    Public Property Funcionario3 As String
    Public Property PavSala3 As String
    Public Property Hora4 As String
    Public Property Disciplina4 As String
    Public Property Ano4 As String
    Public Property Turma4 As String
    Public Property Funcionario4 As String
    Public Property PavSala4 As String
    Public Property Hora5 As String
    Public Property Disciplina5 As String
    Public Property Ano5 As String
    Public Property Turma5 As String
    Public Property Funcionario5 As String
    Public Property PavSala5 As String
    Public Property Hora6 As String
    Public Property Disciplina6 As String
    Public Property Ano6 As String
    Public Property Turma6 As String
    Public Property Funcionario6 As String
    Public Property PavSala6 As String
    Public Property Hora7 As String
    Public Property Disciplina7 As String
    Public Property Ano7 As String
    Public Property Turma7 As String
    Public Property Funcionario7 As String
    Public Property PavSala7 As String
End Class

Public Sub Generate()
    ' The lookup is built once, keyed by property name, and later calls reuse it.
    If cacheToFormulaProps.Count = 0 Then cacheToFormulaProps = Utils.ExtractProps(Of Formula)(New Formula())

    Dim report As New List(Of Formula)()

    For Each d In dataToWork
        Dim needStop As Boolean = False

        ' The row count is fixed when the loop starts. If MAX_COLUMNS were 7, ten records would
        ' give Ceiling(10/7) = 2 rows, and the second row would hold three slots with slots 4 to 7
        ' left as Nothing. An empty collection gives no rows.
        For i1 = 1 To Math.Ceiling(d.Value.Count / MAX_COLUMNS)
            Dim f1 As New Formula()

            For i2 = 1 To MAX_COLUMNS
                ' Only the last row can run out early. needStop then ends the row loop after that
                ' partial row has been added.
                If d.Value.Count = 0 Then
                    needStop = True
                    Exit For
                End If
                ' Popping consumes the collection, so every entry's collection is empty once
                ' Generate finishes.
                Dim c As Source = d.Value.Pop()

                ' Each popped record overwrites these row-wide fields, so the row keeps the values
                ' from its last slot.
                f1.Docente = c.Docente
                f1.Escola = c.Escola
                cacheToFormulaProps("Hora" & i2).SetValue(f1, c.Hora, Nothing)
                cacheToFormulaProps("Disciplina" & i2).SetValue(f1, c.Disciplina, Nothing)
                cacheToFormulaProps("Ano" & i2).SetValue(f1, c.Ano, Nothing)
                cacheToFormulaProps("Turma" & i2).SetValue(f1, c.Turma, Nothing)
                cacheToFormulaProps("Funcionario" & i2).SetValue(f1, c.Funcionario, Nothing)
                cacheToFormulaProps("PavSala" & i2).SetValue(f1, c.PavSala, Nothing)
            Next

            report.Add(f1)

            If needStop Then Exit For
        Next
    Next

    ' Each Formula in the list becomes one data row of the report.
    DataSource = report

End Sub
End Class
End Namespace
