Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN11
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula

        Partial Public Class Nota
            Inherits Disciplina

            Private _CT6 As String
            Private _MAC7 As String
            Private _CPP7 As String
            Private _CT7 As String
            Private _MAC8 As String
            Private _CPP8 As String
            Private _CT8 As String
            Private _MAC9 As String
            Private _CPP9 As String
            Private _CT9 As String
            Private _MAC10 As String
            Private _CPP10 As String
            Private _CT10 As String
            Private _MAC11 As String
            Private _CPP11 As String
            Private _CT11 As String
            Private _MAC12 As String
            Private _CPP12 As String
            Private _CT12 As String
            Private _MAC13 As String
            Private _CPP13 As String
            Private _CT13 As String
            Private _MAC14 As String
            Private _CPP14 As String
            Private _CT14 As String
            Private _MAC15 As String
            Private _CPP15 As String
            Private _CT15 As String
            Private _MAC16 As String
            Private _CPP16 As String
            Private _CT16 As String
            Private _MAC17 As String
            Private _CPP17 As String
            Private _CT17 As String
            Private _MAC18 As String
            Private _CPP18 As String
            Private _CT18 As String
            Private _FT1 As String
            Private _FT2 As String
            Private _FT3 As String
            Private _FT4 As String
            Private _FT5 As String
            Private _FT6 As String
            Private _FT7 As String
            Private _FT8 As String
            Private _FT9 As String
            Private _FT10 As String
            Private _FT11 As String
            Private _FT12 As String
            Private _FT13 As String
            Private _FT14 As String
            Private _FT15 As String
            Private _FT16 As String
            Private _FI1 As String
            Private _FI2 As String
            Private _FI3 As String
            Private _FI4 As String
            Private _FI5 As String
            Private _FI6 As String
            Private _FI7 As String
            Private _FI8 As String
            Private _FI9 As String
            Private _FI10 As String
            Private _FI11 As String
            Private _FI12 As String
            Private _FI13 As String
            Private _FI14 As String
            Private _FI15 As String
            Private _FI16 As String
            Private _FI17 As String
            Private _FI18 As String
            Private _FT17 As String
            Private _FT18 As String

            Public Property CT6 As String
                Get
                    If _CT6.NullOrWhiteSpace Then _CT6 = valor
                    Return _CT6
                End Get
                Set(value As String)
                    _CT6 = value
                End Set
            End Property
            Public Property MAC7 As String
                Get
                    If _MAC7.NullOrWhiteSpace Then _MAC7 = valor
                    Return _MAC7
                End Get
                Set(value As String)
                    _MAC7 = value
                End Set
            End Property
            Public Property CPP7 As String
                Get
                    If _CPP7.NullOrWhiteSpace Then _CPP7 = valor
                    Return _CPP7
                End Get
                Set(value As String)
                    _CPP7 = value
                End Set
            End Property
            Public Property CT7 As String
                Get
                    If _CT7.NullOrWhiteSpace Then _CT7 = valor
                    Return _CT7
                End Get
                Set(value As String)
                    _CT7 = value
                End Set
            End Property
            Public Property MAC8 As String
                Get
                    If _MAC8.NullOrWhiteSpace Then _MAC8 = valor
                    Return _MAC8
                End Get
                Set(value As String)
                    _MAC8 = value
                End Set
            End Property
            Public Property CPP8 As String
                Get
                    If _CPP8.NullOrWhiteSpace Then _CPP8 = valor
                    Return _CPP8
                End Get
                Set(value As String)
                    _CPP8 = value
                End Set
            End Property
            Public Property CT8 As String
                Get
                    If _CT8.NullOrWhiteSpace Then _CT8 = valor
                    Return _CT8
                End Get
                Set(value As String)
                    _CT8 = value
                End Set
            End Property
            Public Property MAC9 As String
                Get
                    If _MAC9.NullOrWhiteSpace Then _MAC9 = valor
                    Return _MAC9
                End Get
                Set(value As String)
                    _MAC9 = value
                End Set
            End Property
            Public Property CPP9 As String
                Get
                    If _CPP9.NullOrWhiteSpace Then _CPP9 = valor
                    Return _CPP9
                End Get
                Set(value As String)
                    _CPP9 = value
                End Set
            End Property
            Public Property CT9 As String
                Get
                    If _CT9.NullOrWhiteSpace Then _CT9 = valor
                    Return _CT9
                End Get
                Set(value As String)
                    _CT9 = value
                End Set
            End Property
            Public Property MAC10 As String
                Get
                    If _MAC10.NullOrWhiteSpace Then _MAC10 = valor
                    Return _MAC10
                End Get
                Set(value As String)
                    _MAC10 = value
                End Set
            End Property
            Public Property CPP10 As String
                Get
                    If _CPP10.NullOrWhiteSpace Then _CPP10 = valor
                    Return _CPP10
                End Get
                Set(value As String)
                    _CPP10 = value
                End Set
            End Property
            Public Property CT10 As String
                Get
                    If _CT10.NullOrWhiteSpace Then _CT10 = valor
                    Return _CT10
                End Get
                Set(value As String)
                    _CT10 = value
                End Set
            End Property
            Public Property MAC11 As String
                Get
                    If _MAC11.NullOrWhiteSpace Then _MAC11 = valor
                    Return _MAC11
                End Get
                Set(value As String)
                    _MAC11 = value
                End Set
            End Property
            Public Property CPP11 As String
                Get
                    If _CPP11.NullOrWhiteSpace Then _CPP11 = valor
                    Return _CPP11
                End Get
                Set(value As String)
                    _CPP11 = value
                End Set
            End Property
            Public Property CT11 As String
                Get
                    If _CT11.NullOrWhiteSpace Then _CT11 = valor
                    Return _CT11
                End Get
                Set(value As String)
                    _CT11 = value
                End Set
            End Property
            Public Property MAC12 As String
                Get
                    If _MAC12.NullOrWhiteSpace Then _MAC12 = valor
                    Return _MAC12
                End Get
                Set(value As String)
                    _MAC12 = value
                End Set
            End Property
            Public Property CPP12 As String
                Get
                    If _CPP12.NullOrWhiteSpace Then _CPP12 = valor
                    Return _CPP12
                End Get
                Set(value As String)
                    _CPP12 = value
                End Set
            End Property
            Public Property CT12 As String
                Get
                    If _CT12.NullOrWhiteSpace Then _CT12 = valor
                    Return _CT12
                End Get
                Set(value As String)
                    _CT12 = value
                End Set
            End Property
            Public Property MAC13 As String
                Get
                    If _MAC13.NullOrWhiteSpace Then _MAC13 = valor
                    Return _MAC13
                End Get
                Set(value As String)
                    _MAC13 = value
                End Set
            End Property
            Public Property CPP13 As String
                Get
                    If _CPP13.NullOrWhiteSpace Then _CPP13 = valor
                    Return _CPP13
                End Get
                Set(value As String)
                    _CPP13 = value
                End Set
            End Property
            Public Property CT13 As String
                Get
                    If _CT13.NullOrWhiteSpace Then _CT13 = valor
                    Return _CT13
                End Get
                Set(value As String)
                    _CT13 = value
                End Set
            End Property
            Public Property MAC14 As String
                Get
                    If _MAC14.NullOrWhiteSpace Then _MAC14 = valor
                    Return _MAC14
                End Get
                Set(value As String)
                    _MAC14 = value
                End Set
            End Property
            Public Property CPP14 As String
                Get
                    If _CPP14.NullOrWhiteSpace Then _CPP14 = valor
                    Return _CPP14
                End Get
                Set(value As String)
                    _CPP14 = value
                End Set
            End Property
            Public Property CT14 As String
                Get
                    If _CT14.NullOrWhiteSpace Then _CT14 = valor
                    Return _CT14
                End Get
                Set(value As String)
                    _CT14 = value
                End Set
            End Property
            Public Property MAC15 As String
                Get
                    If _MAC15.NullOrWhiteSpace Then _MAC15 = valor
                    Return _MAC15
                End Get
                Set(value As String)
                    _MAC15 = value
                End Set
            End Property
            Public Property CPP15 As String
                Get
                    If _CPP15.NullOrWhiteSpace Then _CPP15 = valor
                    Return _CPP15
                End Get
                Set(value As String)
                    _CPP15 = value
                End Set
            End Property
            Public Property CT15 As String
                Get
                    If _CT15.NullOrWhiteSpace Then _CT15 = valor
                    Return _CT15
                End Get
                Set(value As String)
                    _CT15 = value
                End Set
            End Property
            Public Property MAC16 As String
                Get
                    If _MAC16.NullOrWhiteSpace Then _MAC16 = valor
                    Return _MAC16
                End Get
                Set(value As String)
                    _MAC16 = value
                End Set
            End Property
            Public Property CPP16 As String
                Get
                    If _CPP16.NullOrWhiteSpace Then _CPP16 = valor
                    Return _CPP16
                End Get
                Set(value As String)
                    _CPP16 = value
                End Set
            End Property
            Public Property CT16 As String
                Get
                    If _CT16.NullOrWhiteSpace Then _CT16 = valor
                    Return _CT16
                End Get
                Set(value As String)
                    _CT16 = value
                End Set
            End Property
            Public Property MAC17 As String
                Get
                    If _MAC17.NullOrWhiteSpace Then _MAC17 = valor
                    Return _MAC17
                End Get
                Set(value As String)
                    _MAC17 = value
                End Set
            End Property
            Public Property CPP17 As String
                Get
                    If _CPP17.NullOrWhiteSpace Then _CPP17 = valor
                    Return _CPP17
                End Get
                Set(value As String)
                    _CPP17 = value
                End Set
            End Property
            Public Property CT17 As String
                Get
                    If _CT17.NullOrWhiteSpace Then _CT17 = valor
                    Return _CT17
                End Get
                Set(value As String)
                    _CT17 = value
                End Set
            End Property
            Public Property MAC18 As String
                Get
                    If _MAC18.NullOrWhiteSpace Then _MAC18 = valor
                    Return _MAC18
                End Get
                Set(value As String)
                    _MAC18 = value
                End Set
            End Property
            Public Property CPP18 As String
                Get
                    If _CPP18.NullOrWhiteSpace Then _CPP18 = valor
                    Return _CPP18
                End Get
                Set(value As String)
                    _CPP18 = value
                End Set
            End Property
            Public Property CT18 As String
                Get
                    If _CT18.NullOrWhiteSpace Then _CT18 = valor
                    Return _CT18
                End Get
                Set(value As String)
                    _CT18 = value
                End Set
            End Property
            Public Property FT1 As String
                Get
                    If _FT1.NullOrWhiteSpace Then _FT1 = valor
                    Return _FT1
                End Get
                Set(value As String)
                    _FT1 = value
                End Set
            End Property
            Public Property FT2 As String
                Get
                    If _FT2.NullOrWhiteSpace Then _FT2 = valor
                    Return _FT2
                End Get
                Set(value As String)
                    _FT2 = value
                End Set
            End Property
            Public Property FT3 As String
                Get
                    If _FT3.NullOrWhiteSpace Then _FT3 = valor
                    Return _FT3
                End Get
                Set(value As String)
                    _FT3 = value
                End Set
            End Property
            Public Property FT4 As String
                Get
                    If _FT4.NullOrWhiteSpace Then _FT4 = valor
                    Return _FT4
                End Get
                Set(value As String)
                    _FT4 = value
                End Set
            End Property
            Public Property FT5 As String
                Get
                    If _FT5.NullOrWhiteSpace Then _FT5 = valor
                    Return _FT5
                End Get
                Set(value As String)
                    _FT5 = value
                End Set
            End Property
            Public Property FT6 As String
                Get
                    If _FT6.NullOrWhiteSpace Then _FT6 = valor
                    Return _FT6
                End Get
                Set(value As String)
                    _FT6 = value
                End Set
            End Property
            Public Property FT7 As String
                Get
                    If _FT7.NullOrWhiteSpace Then _FT7 = valor
                    Return _FT7
                End Get
                Set(value As String)
                    _FT7 = value
                End Set
            End Property
            Public Property FT8 As String
                Get
                    If _FT8.NullOrWhiteSpace Then _FT8 = valor
                    Return _FT8
                End Get
                Set(value As String)
                    _FT8 = value
                End Set
            End Property
            Public Property FT9 As String
                Get
                    If _FT9.NullOrWhiteSpace Then _FT9 = valor
                    Return _FT9
                End Get
                Set(value As String)
                    _FT9 = value
                End Set
            End Property
            Public Property FT10 As String
                Get
                    If _FT10.NullOrWhiteSpace Then _FT10 = valor
                    Return _FT10
                End Get
                Set(value As String)
                    _FT10 = value
                End Set
            End Property
            Public Property FT11 As String
                Get
                    If _FT11.NullOrWhiteSpace Then _FT11 = valor
                    Return _FT11
                End Get
                Set(value As String)
                    _FT11 = value
                End Set
            End Property
            Public Property FT12 As String
                Get
                    If _FT12.NullOrWhiteSpace Then _FT12 = valor
                    Return _FT12
                End Get
                Set(value As String)
                    _FT12 = value
                End Set
            End Property
            Public Property FT13 As String
                Get
                    If _FT13.NullOrWhiteSpace Then _FT13 = valor
                    Return _FT13
                End Get
                Set(value As String)
                    _FT13 = value
                End Set
            End Property
            Public Property FT14 As String
                Get
                    If _FT14.NullOrWhiteSpace Then _FT14 = valor
                    Return _FT14
                End Get
                Set(value As String)
                    _FT14 = value
                End Set
            End Property
            Public Property FT15 As String
                Get
                    If _FT15.NullOrWhiteSpace Then _FT15 = valor
                    Return _FT15
                End Get
                Set(value As String)
                    _FT15 = value
                End Set
            End Property
            Public Property FT16 As String
                Get
                    If _FT16.NullOrWhiteSpace Then _FT16 = valor
                    Return _FT16
                End Get
                Set(value As String)
                    _FT16 = value
                End Set
            End Property
            Public Property FI1 As String
                Get
                    If _FI1.NullOrWhiteSpace Then _FI1 = valor
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property
            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace Then _FI2 = valor
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property
            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace Then _FI3 = valor
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
            End Property
            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace Then _FI4 = valor
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
            End Property
            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace Then _FI5 = valor
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
            End Property
            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
            End Property
            Public Property FI7 As String
                Get
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
            End Property
            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
            End Property
            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
            End Property
            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property
            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property
            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property
            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace Then _FI13 = valor
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property
            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property
            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property
            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property
            Public Property FI17 As String
                Get
                    If _FI17.NullOrWhiteSpace Then _FI17 = valor
                    Return _FI17
                End Get
                Set(value As String)
                    _FI17 = value
                End Set
            End Property
            Public Property FI18 As String
                Get
                    If _FI18.NullOrWhiteSpace Then _FI18 = valor
                    Return _FI18
                End Get
                Set(value As String)
                    _FI18 = value
                End Set
            End Property
            Public Property FT17 As String
                Get
                    If _FT17.NullOrWhiteSpace Then _FT17 = valor
                    Return _FT17
                End Get
                Set(value As String)
                    _FT17 = value
                End Set
            End Property
            Public Property FT18 As String
                Get
                    If _FT18.NullOrWhiteSpace Then _FT18 = valor
                    Return _FT18
                End Get
                Set(value As String)
                    _FT18 = value
                End Set
            End Property
            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String
        End Class
    End Class
End Class
End Namespace
