Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula

        Public Property Num_Ordem As String

        Public Property Nome As String

        Public Property Num_Processo As String

        Public Property TPC1 As String

        Public Property TPC2 As String

        Public Property TPC3 As String

        Public Property TPC4 As String

        Public Property TPC5 As String

        Public Property TPC6 As String

        Public Property TPC7 As String

        Public Property TPC8 As String

        Public Property TPC9 As String

        Public Property TPC10 As String

        Public Property TPC11 As String

        Public Property TPC12 As String

        Public Property TPC13 As String

        Public Property TPC14 As String

        Public Property TPC15 As String

        Public Property TPC16 As String

        Public Property TPC17 As String

        Public Property TPC18 As String

        Public Property TPC19 As String

        Public Property TPC20 As String

        Public Property TPC21 As String

        Public Property FJ1 As String

        Public Property FI1 As String

        Public Property FM1 As String

        Public Property FD1 As String

        Public Property FJ2 As String

        Public Property FI2 As String

        Public Property FM2 As String

        Public Property FD2 As String

        Public Property FJ3 As String

        Public Property FI3 As String

        Public Property FM3 As String

        Public Property FD3 As String

        Public Property FJ4 As String

        Public Property FI4 As String

        Public Property FM4 As String

        Public Property FD4 As String

        Public Property FJ5 As String

        Public Property FI5 As String

        Public Property FM5 As String

        Public Property FD5 As String

        Public Property FJ6 As String

        Public Property FI6 As String

        Public Property FM6 As String

        Public Property FD6 As String

        Public Property FJ7 As String

        Public Property FI7 As String

        Public Property FM7 As String

        Public Property FD7 As String

        Public Property FJ8 As String

        Public Property FI8 As String

        Public Property FM8 As String

        Public Property FD8 As String

        Public Property FJ9 As String

        Public Property FI9 As String

        Public Property FM9 As String

        Public Property FD9 As String

        Public Property FJ10 As String

        Public Property FI10 As String

        Public Property FM10 As String

        Public Property FD10 As String

        Public Property FJ11 As String

        Public Property FI11 As String

        Public Property FM11 As String

        Public Property FD11 As String

        Public Property FJ12 As String

        Public Property FI12 As String

        Public Property FM12 As String

        Public Property FD12 As String

        Public Property FJ13 As String

        Public Property FI13 As String

        Public Property FM13 As String

        Public Property FD13 As String

        Public Property FJ14 As String

        Public Property FI14 As String

        Public Property FM14 As String

        Public Property FD14 As String

        Public Property FJ15 As String

        Public Property FI15 As String

        Public Property FM15 As String

        Public Property FD15 As String

        Public Property FJ16 As String

        Public Property FI16 As String

        Public Property FM16 As String

        Public Property FD16 As String

        Public Property FJ17 As String

        Public Property FI17 As String

        Public Property FM17 As String

        Public Property FD17 As String

        Public Property FJ18 As String

        Public Property FI18 As String

        Public Property FM18 As String

        Public Property FD18 As String

        Public Property FJ19 As String

        Public Property FI19 As String

        Public Property FM19 As String

        Public Property FD19 As String

        Public Property FJ20 As String

        Public Property FI20 As String

        Public Property FM20 As String

        Public Property FD20 As String

        Public Property FJ21 As String

        Public Property FI21 As String

        Public Property FM21 As String

        Public Property FD21 As String

        Public Property FP1 As String

        Public Property FP2 As String

        Public Property FP3 As String

        Public Property FP4 As String

        Public Property FP5 As String

        Public Property FP6 As String

        Public Property FP7 As String

        Public Property FP8 As String

        Public Property FP9 As String

        Public Property FP10 As String

        Public Property FP11 As String

        Public Property FP12 As String

        Public Property FP13 As String

        Public Property FP14 As String

        Public Property FP15 As String

        Public Property FP16 As String

        Public Property FP17 As String

        Public Property FP18 As String

        Public Property FP19 As String

        Public Property FP20 As String

        Public Property FP21 As String

    End Class

End Class
End Namespace
