' Fills the header labels of a student report with four columns of data (final result, school-year
' caption, and a year/class/number line) taken from Formula rows. PreencheDadosGerais walks the
' rows and writes each of twelve text boxes only while it is still empty, so in practice the first
' row fills every box. A shared counter then makes later rows do nothing. Formula is a flat row of
' string properties whose suffix 1 to 4 picks the column; only its year, class, order-number and
' final-result fields are read here.
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB15_Sec
Partial Public Class Relatorio
  Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Preenche as labels com os resultados, ano a que correspondem e turma do aluno
    ''' </summary>
    Private Sub PreencheDadosGerais(formulas As IEnumerable(Of Formula))
        ' Counts how many boxes have been written. There are twelve, so once a row fills them all,
        ' i equals 12 and every later row is skipped by the guard below.
        Dim i = 0
        ' The lambda runs once per formula and shares i and the report's text boxes across calls,
        ' which is what lets one row's writes block the next.
        formulas.Each(Sub(s)

                          ' An empty value leaves its box empty but is still counted, so the next
                          ' row writes that box again and i moves past 12, after which this test
                          ' no longer skips rows.
                          If i <> 12 Then

                              ' Each box is written only when its current text has length zero, so
                              ' its Value must already be a non-null string before the first call.
                              ' The four result boxes come first, taking ResultadoFinal1 to 4 for
                              ' columns 1 to 4.
                              If txtClassFinal_1.Value.Length = 0 Then
                                  With txtClassFinal_1
                                      .Value = s.ResultadoFinal1
                                      i = i + 1
                                  End With
                              End If

                              If txtClassFinal_2.Value.Length = 0 Then
                                  With txtClassFinal_2
                                      .Value = s.ResultadoFinal2
                                      i = i + 1
                                  End With
                              End If

                              If txtClassFinal_3.Value.Length = 0 Then
                                  With txtClassFinal_3
                                      .Value = s.ResultadoFinal3
                                      i = i + 1
                                  End With
                              End If

                              If txt_ClassFinal_4.Value.Length = 0 Then
                                  With txt_ClassFinal_4
                                      .Value = s.ResultadoFinal4
                                      i = i + 1
                                  End With
                              End If

                              ' TextBox2 to TextBox5 hold the captions for columns 1 to 4, each
                              ' placing that column's AnoEscolar value in the {0} slot. For
                              ' example, AnoEscolar2 of "8" fills TextBox3 with the caption for
                              ' year 8.
                              If TextBox2.Value.Length = 0 Then
                                  With TextBox2
                                      .Value = "Ano Escolar {0}".FormatWith(s.AnoEscolar1)
                                      i = i + 1
                                  End With
                              End If
                              If TextBox3.Value.Length = 0 Then
                                  With TextBox3
                                      .Value = "Ano Escolar {0}".FormatWith(s.AnoEscolar2)
                                      i = i + 1
                                  End With
                              End If
                              If TextBox4.Value.Length = 0 Then
                                  With TextBox4
                                      .Value = "Ano Escolar {0}".FormatWith(s.AnoEscolar3)
                                      i = i + 1
                                  End With
                              End If
                              If TextBox5.Value.Length = 0 Then
                                  With TextBox5
                                      .Value = "Ano Escolar {0}".FormatWith(s.AnoEscolar4)
                                      i = i + 1
                                  End With
                              End If

                              ' The identity lines are not in box-number order: TextBox9 holds
                              ' column 1, and TextBox6, 7 and 8 hold columns 2, 3 and 4. Each
                              ' joins that column's Ano, Turma and NumeroOrdem, so Ano1 "7.º",
                              ' Turma1 "B" and NumeroOrdem1 "14" give TextBox9 the line for year
                              ' 7.º, class B, number 14.
                              If TextBox9.Value.Length = 0 Then
                                  With TextBox9
                                      .Value = "{0}, Turma {1}, N.º {2}".FormatWith(s.Ano1, s.Turma1, s.NumeroOrdem1)
                                      i = i + 1
                                  End With
                              End If
                              If TextBox6.Value.Length = 0 Then
                                  With TextBox6
                                      .Value = "{0}, Turma {1}, N.º {2}".FormatWith(s.Ano2, s.Turma2, s.NumeroOrdem2)
                                      i = i + 1
                                  End With
                              End If
                              If TextBox7.Value.Length = 0 Then
                                  With TextBox7
                                      .Value = "{0}, Turma {1}, N.º {2}".FormatWith(s.Ano3, s.Turma3, s.NumeroOrdem3)
                                      i = i + 1
                                  End With
                              End If
                              If TextBox8.Value.Length = 0 Then
                                  With TextBox8
                                      .Value = "{0}, Turma {1}, N.º {2}".FormatWith(s.Ano4, s.Turma4, s.NumeroOrdem4)
                                      i = i + 1
                                  End With
                              End If
                          End If

                      End Sub)

    End Sub
End Class

''' <summary>
''' Data carrier with only auto-properties. The suffix 1 to 4 on each name ties a value to one of
''' the four report columns, matching the box order used in PreencheDadosGerais.
''' </summary>
Public Class Formula

    Public Property Ano1 As String
    Public Property Ano2 As String
    Public Property Ano3 As String
    Public Property Ano4 As String
    Public Property AnoEscolar1 As String
    Public Property AnoEscolar2 As String
    Public Property AnoEscolar3 As String
    Public Property AnoEscolar4 As String
    Public Property ResultadoFinal1 As String
    Public Property ResultadoFinal2 As String
    Public Property ResultadoFinal3 As String
    Public Property ResultadoFinal4 As String
    Public Property Turma1 As String
    Public Property Turma2 As String
    Public Property Turma3 As String
    Public Property Turma4 As String
    Public Property NumeroOrdem1 As String
    Public Property NumeroOrdem2 As String
    Public Property NumeroOrdem3 As String
    Public Property NumeroOrdem4 As String

    ''' <summary>
    ''' The per-period marks and the CE, CI, FI, FT, Disciplina and ClassificacaoFinal_n fields
    ''' follow the same four-way suffix, but PreencheDadosGerais does not read them.
    ''' </summary>
    Public Property PrimeiroPeriodo1 As String
    Public Property SegundoPeriodo1 As String
    Public Property TerceiroPeriodo1 As String
    Public Property CE1 As String
    Public Property CI1 As String
    Public Property FI1 As String
    Public Property FT1 As String
    Public Property Disciplina As String
    Public Property ClassificacaoFinal_1 As String
    Public Property PrimeiroPeriodo2 As String
    Public Property SegundoPeriodo2 As String
    Public Property TerceiroPeriodo2 As String
    Public Property CE2 As String
    Public Property CI2 As String
    Public Property FI2 As String
    Public Property FT2 As String
    Public Property ClassificacaoFinal_2 As String

    Public Property PrimeiroPeriodo3 As String
    Public Property SegundoPeriodo3 As String
    Public Property TerceiroPeriodo3 As String
    Public Property CE3 As String
    Public Property CI3 As String
    Public Property FI3 As String
    Public Property FT3 As String
    Public Property ClassificacaoFinal_3 As String

    Public Property PrimeiroPeriodo4 As String
    Public Property SegundoPeriodo4 As String
    Public Property TerceiroPeriodo4 As String
    Public Property CE4 As String
    Public Property CI4 As String
    Public Property FI4 As String
    Public Property FT4 As String
    Public Property ClassificacaoFinal_4 As String

End Class
End Namespace
