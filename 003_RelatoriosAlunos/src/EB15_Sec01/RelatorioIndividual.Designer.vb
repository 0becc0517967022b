Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB15_Sec01
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend Class Preenchimento
        Public Contador As Integer
        Public Rel As Relatorio

        Public Sub Preencher(s As Formula)
            If Contador <> 12 Then
                If Rel.TextBox69.Value.Length = 0 Then
                    Rel.TextBox69.Value = s.ResultadoFinal1
                    Contador += 1
                End If
                If Rel.TextBox70.Value.Length = 0 Then
                    Rel.TextBox70.Value = s.ResultadoFinal2
                    Contador += 1
                End If
                If Rel.TextBox71.Value.Length = 0 Then
                    Rel.TextBox71.Value = s.ResultadoFinal3
                    Contador += 1
                End If
                If Rel.TextBox72.Value.Length = 0 Then
                    Rel.TextBox72.Value = s.ResultadoFinal4
                    Contador += 1
                End If
                If Rel.TextBox2.Value.Length = 0 Then
                    Rel.TextBox2.Value = "Ano Escolar {0}".FormatWith(New Object() {s.AnoEscolar1})
                    Contador += 1
                End If
                If Rel.TextBox3.Value.Length = 0 Then
                    Rel.TextBox3.Value = "Ano Escolar {0}".FormatWith(New Object() {s.AnoEscolar2})
                    Contador += 1
                End If
                If Rel.TextBox4.Value.Length = 0 Then
                    Rel.TextBox4.Value = "Ano Escolar {0}".FormatWith(New Object() {s.AnoEscolar3})
                    Contador += 1
                End If
                If Rel.TextBox5.Value.Length = 0 Then
                    Rel.TextBox5.Value = "Ano Escolar {0}".FormatWith(New Object() {s.AnoEscolar4})
                    Contador += 1
                End If
                If Rel.TextBox9.Value.Length = 0 Then
                    Rel.TextBox9.Value = "{0}, Turma {1}, N.º {2}".FormatWith(New Object() {s.Ano1, s.Turma1, s.NumeroOrdem1})
                    Contador += 1
                End If
                If Rel.TextBox6.Value.Length = 0 Then
                    Rel.TextBox6.Value = "{0}, Turma {1}, N.º {2}".FormatWith(New Object() {s.Ano2, s.Turma2, s.NumeroOrdem2})
                    Contador += 1
                End If
                If Rel.TextBox7.Value.Length = 0 Then
                    Rel.TextBox7.Value = "{0}, Turma {1}, N.º {2}".FormatWith(New Object() {s.Ano3, s.Turma3, s.NumeroOrdem3})
                    Contador += 1
                End If
                If Rel.TextBox8.Value.Length = 0 Then
                    Rel.TextBox8.Value = "{0}, Turma {1}, N.º {2}".FormatWith(New Object() {s.Ano4, s.Turma4, s.NumeroOrdem4})
                    Contador += 1
                End If
            End If
        End Sub
    End Class
End Class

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
    Public Property NumeroOrdem1 As String
    Public Property NumeroOrdem2 As String
    Public Property NumeroOrdem3 As String
    Public Property NumeroOrdem4 As String
    Public Property Turma1 As String
    Public Property Turma2 As String
    Public Property Turma3 As String
    Public Property Turma4 As String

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
