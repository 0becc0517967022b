Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN27_2025
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Nota
            Inherits Formula.Disciplina

            Private _EXA9 As String
            Private _EXA10 As String
            Private _EXA11 As String
            Private _EXA12 As String
            Private _EXA13 As String
            Private _EXA14 As String
            Private _EXA15 As String
            Private _EXA16 As String
            Private _EXA17 As String
            Private _EXA18 As String
            Private _EXA19 As String
            Private _EXA20 As String

            Private _EXAR1 As String
            Private _EXAR2 As String
            Private _EXAR3 As String
            Private _EXAR4 As String
            Private _EXAR5 As String
            Private _EXAR6 As String
            Private _EXAR7 As String
            Private _EXAR8 As String
            Private _EXAR9 As String
            Private _EXAR10 As String
            Private _EXAR11 As String
            Private _EXAR12 As String
            Private _EXAR13 As String
            Private _EXAR14 As String
            Private _EXAR15 As String
            Private _EXAR16 As String
            Private _EXAR17 As String
            Private _EXAR18 As String
            Private _EXAR19 As String
            Private _EXAR20 As String

            Private _MF1 As String
            Private _MF2 As String
            Private _MF3 As String
            Private _MF4 As String
            Private _MF5 As String
            Private _MF6 As String
            Private _MF7 As String
            Private _MF8 As String
            Private _MF9 As String
            Private _MF10 As String
            Private _MF11 As String
            Private _MF12 As String
            Private _MF13 As String
            Private _MF14 As String
            Private _MF15 As String
            Private _MF16 As String
            Private _MF17 As String
            Private _MF18 As String
            Private _MF19 As String
            Private _MF20 As String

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
            Private _FT17 As String
            Private _FT18 As String
            Private _FT19 As String
            Private _FT20 As String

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
            Private _FI19 As String
            Private _FI20 As String

            Public Property EXA9 As String
                Get
                    If _EXA9.NullOrWhiteSpace() Then _EXA9 = valor
                    Return _EXA9
                End Get
                Set(value As String)
                    _EXA9 = value
                End Set
            End Property
            Public Property EXA10 As String
                Get
                    If _EXA10.NullOrWhiteSpace() Then _EXA10 = valor
                    Return _EXA10
                End Get
                Set(value As String)
                    _EXA10 = value
                End Set
            End Property
            Public Property EXA11 As String
                Get
                    If _EXA11.NullOrWhiteSpace() Then _EXA11 = valor
                    Return _EXA11
                End Get
                Set(value As String)
                    _EXA11 = value
                End Set
            End Property
            Public Property EXA12 As String
                Get
                    If _EXA12.NullOrWhiteSpace() Then _EXA12 = valor
                    Return _EXA12
                End Get
                Set(value As String)
                    _EXA12 = value
                End Set
            End Property
            Public Property EXA13 As String
                Get
                    If _EXA13.NullOrWhiteSpace() Then _EXA13 = valor
                    Return _EXA13
                End Get
                Set(value As String)
                    _EXA13 = value
                End Set
            End Property
            Public Property EXA14 As String
                Get
                    If _EXA14.NullOrWhiteSpace() Then _EXA14 = valor
                    Return _EXA14
                End Get
                Set(value As String)
                    _EXA14 = value
                End Set
            End Property
            Public Property EXA15 As String
                Get
                    If _EXA15.NullOrWhiteSpace() Then _EXA15 = valor
                    Return _EXA15
                End Get
                Set(value As String)
                    _EXA15 = value
                End Set
            End Property
            Public Property EXA16 As String
                Get
                    If _EXA16.NullOrWhiteSpace() Then _EXA16 = valor
                    Return _EXA16
                End Get
                Set(value As String)
                    _EXA16 = value
                End Set
            End Property
            Public Property EXA17 As String
                Get
                    If _EXA17.NullOrWhiteSpace() Then _EXA17 = valor
                    Return _EXA17
                End Get
                Set(value As String)
                    _EXA17 = value
                End Set
            End Property
            Public Property EXA18 As String
                Get
                    If _EXA18.NullOrWhiteSpace() Then _EXA18 = valor
                    Return _EXA18
                End Get
                Set(value As String)
                    _EXA18 = value
                End Set
            End Property
            Public Property EXA19 As String
                Get
                    If _EXA19.NullOrWhiteSpace() Then _EXA19 = valor
                    Return _EXA19
                End Get
                Set(value As String)
                    _EXA19 = value
                End Set
            End Property
            Public Property EXA20 As String
                Get
                    If _EXA20.NullOrWhiteSpace() Then _EXA20 = valor
                    Return _EXA20
                End Get
                Set(value As String)
                    _EXA20 = value
                End Set
            End Property

            Public Property EXAR1 As String
                Get
                    If _EXAR1.NullOrWhiteSpace() Then _EXAR1 = valor
                    Return _EXAR1
                End Get
                Set(value As String)
                    _EXAR1 = value
                End Set
            End Property
            Public Property EXAR2 As String
                Get
                    If _EXAR2.NullOrWhiteSpace() Then _EXAR2 = valor
                    Return _EXAR2
                End Get
                Set(value As String)
                    _EXAR2 = value
                End Set
            End Property
            Public Property EXAR3 As String
                Get
                    If _EXAR3.NullOrWhiteSpace() Then _EXAR3 = valor
                    Return _EXAR3
                End Get
                Set(value As String)
                    _EXAR3 = value
                End Set
            End Property
            Public Property EXAR4 As String
                Get
                    If _EXAR4.NullOrWhiteSpace() Then _EXAR4 = valor
                    Return _EXAR4
                End Get
                Set(value As String)
                    _EXAR4 = value
                End Set
            End Property
            Public Property EXAR5 As String
                Get
                    If _EXAR5.NullOrWhiteSpace() Then _EXAR5 = valor
                    Return _EXAR5
                End Get
                Set(value As String)
                    _EXAR5 = value
                End Set
            End Property
            Public Property EXAR6 As String
                Get
                    If _EXAR6.NullOrWhiteSpace() Then _EXAR6 = valor
                    Return _EXAR6
                End Get
                Set(value As String)
                    _EXAR6 = value
                End Set
            End Property
            Public Property EXAR7 As String
                Get
                    If _EXAR7.NullOrWhiteSpace() Then _EXAR7 = valor
                    Return _EXAR7
                End Get
                Set(value As String)
                    _EXAR7 = value
                End Set
            End Property
            Public Property EXAR8 As String
                Get
                    If _EXAR8.NullOrWhiteSpace() Then _EXAR8 = valor
                    Return _EXAR8
                End Get
                Set(value As String)
                    _EXAR8 = value
                End Set
            End Property
            Public Property EXAR9 As String
                Get
                    If _EXAR9.NullOrWhiteSpace() Then _EXAR9 = valor
                    Return _EXAR9
                End Get
                Set(value As String)
                    _EXAR9 = value
                End Set
            End Property
            Public Property EXAR10 As String
                Get
                    If _EXAR10.NullOrWhiteSpace() Then _EXAR10 = valor
                    Return _EXAR10
                End Get
                Set(value As String)
                    _EXAR10 = value
                End Set
            End Property
            Public Property EXAR11 As String
                Get
                    If _EXAR11.NullOrWhiteSpace() Then _EXAR11 = valor
                    Return _EXAR11
                End Get
                Set(value As String)
                    _EXAR11 = value
                End Set
            End Property
            Public Property EXAR12 As String
                Get
                    If _EXAR12.NullOrWhiteSpace() Then _EXAR12 = valor
                    Return _EXAR12
                End Get
                Set(value As String)
                    _EXAR12 = value
                End Set
            End Property
            Public Property EXAR13 As String
                Get
                    If _EXAR13.NullOrWhiteSpace() Then _EXAR13 = valor
                    Return _EXAR13
                End Get
                Set(value As String)
                    _EXAR13 = value
                End Set
            End Property
            Public Property EXAR14 As String
                Get
                    If _EXAR14.NullOrWhiteSpace() Then _EXAR14 = valor
                    Return _EXAR14
                End Get
                Set(value As String)
                    _EXAR14 = value
                End Set
            End Property
            Public Property EXAR15 As String
                Get
                    If _EXAR15.NullOrWhiteSpace() Then _EXAR15 = valor
                    Return _EXAR15
                End Get
                Set(value As String)
                    _EXAR15 = value
                End Set
            End Property
            Public Property EXAR16 As String
                Get
                    If _EXAR16.NullOrWhiteSpace() Then _EXAR16 = valor
                    Return _EXAR16
                End Get
                Set(value As String)
                    _EXAR16 = value
                End Set
            End Property
            Public Property EXAR17 As String
                Get
                    If _EXAR17.NullOrWhiteSpace() Then _EXAR17 = valor
                    Return _EXAR17
                End Get
                Set(value As String)
                    _EXAR17 = value
                End Set
            End Property
            Public Property EXAR18 As String
                Get
                    If _EXAR18.NullOrWhiteSpace() Then _EXAR18 = valor
                    Return _EXAR18
                End Get
                Set(value As String)
                    _EXAR18 = value
                End Set
            End Property
            Public Property EXAR19 As String
                Get
                    If _EXAR19.NullOrWhiteSpace() Then _EXAR19 = valor
                    Return _EXAR19
                End Get
                Set(value As String)
                    _EXAR19 = value
                End Set
            End Property
            Public Property EXAR20 As String
                Get
                    If _EXAR20.NullOrWhiteSpace() Then _EXAR20 = valor
                    Return _EXAR20
                End Get
                Set(value As String)
                    _EXAR20 = value
                End Set
            End Property

            Public Property MF1 As String
                Get
                    If _MF1.NullOrWhiteSpace() Then _MF1 = valor
                    Return _MF1
                End Get
                Set(value As String)
                    _MF1 = value
                End Set
            End Property
            Public Property MF2 As String
                Get
                    If _MF2.NullOrWhiteSpace() Then _MF2 = valor
                    Return _MF2
                End Get
                Set(value As String)
                    _MF2 = value
                End Set
            End Property
            Public Property MF3 As String
                Get
                    If _MF3.NullOrWhiteSpace() Then _MF3 = valor
                    Return _MF3
                End Get
                Set(value As String)
                    _MF3 = value
                End Set
            End Property
            Public Property MF4 As String
                Get
                    If _MF4.NullOrWhiteSpace() Then _MF4 = valor
                    Return _MF4
                End Get
                Set(value As String)
                    _MF4 = value
                End Set
            End Property
            Public Property MF5 As String
                Get
                    If _MF5.NullOrWhiteSpace() Then _MF5 = valor
                    Return _MF5
                End Get
                Set(value As String)
                    _MF5 = value
                End Set
            End Property
            Public Property MF6 As String
                Get
                    If _MF6.NullOrWhiteSpace() Then _MF6 = valor
                    Return _MF6
                End Get
                Set(value As String)
                    _MF6 = value
                End Set
            End Property
            Public Property MF7 As String
                Get
                    If _MF7.NullOrWhiteSpace() Then _MF7 = valor
                    Return _MF7
                End Get
                Set(value As String)
                    _MF7 = value
                End Set
            End Property
            Public Property MF8 As String
                Get
                    If _MF8.NullOrWhiteSpace() Then _MF8 = valor
                    Return _MF8
                End Get
                Set(value As String)
                    _MF8 = value
                End Set
            End Property
            Public Property MF9 As String
                Get
                    If _MF9.NullOrWhiteSpace() Then _MF9 = valor
                    Return _MF9
                End Get
                Set(value As String)
                    _MF9 = value
                End Set
            End Property
            Public Property MF10 As String
                Get
                    If _MF10.NullOrWhiteSpace() Then _MF10 = valor
                    Return _MF10
                End Get
                Set(value As String)
                    _MF10 = value
                End Set
            End Property
            Public Property MF11 As String
                Get
                    If _MF11.NullOrWhiteSpace() Then _MF11 = valor
                    Return _MF11
                End Get
                Set(value As String)
                    _MF11 = value
                End Set
            End Property
            Public Property MF12 As String
                Get
                    If _MF12.NullOrWhiteSpace() Then _MF12 = valor
                    Return _MF12
                End Get
                Set(value As String)
                    _MF12 = value
                End Set
            End Property
            Public Property MF13 As String
                Get
                    If _MF13.NullOrWhiteSpace() Then _MF13 = valor
                    Return _MF13
                End Get
                Set(value As String)
                    _MF13 = value
                End Set
            End Property
            Public Property MF14 As String
                Get
                    If _MF14.NullOrWhiteSpace() Then _MF14 = valor
                    Return _MF14
                End Get
                Set(value As String)
                    _MF14 = value
                End Set
            End Property
            Public Property MF15 As String
                Get
                    If _MF15.NullOrWhiteSpace() Then _MF15 = valor
                    Return _MF15
                End Get
                Set(value As String)
                    _MF15 = value
                End Set
            End Property
            Public Property MF16 As String
                Get
                    If _MF16.NullOrWhiteSpace() Then _MF16 = valor
                    Return _MF16
                End Get
                Set(value As String)
                    _MF16 = value
                End Set
            End Property
            Public Property MF17 As String
                Get
                    If _MF17.NullOrWhiteSpace() Then _MF17 = valor
                    Return _MF17
                End Get
                Set(value As String)
                    _MF17 = value
                End Set
            End Property
            Public Property MF18 As String
                Get
                    If _MF18.NullOrWhiteSpace() Then _MF18 = valor
                    Return _MF18
                End Get
                Set(value As String)
                    _MF18 = value
                End Set
            End Property
            Public Property MF19 As String
                Get
                    If _MF19.NullOrWhiteSpace() Then _MF19 = valor
                    Return _MF19
                End Get
                Set(value As String)
                    _MF19 = value
                End Set
            End Property
            Public Property MF20 As String
                Get
                    If _MF20.NullOrWhiteSpace() Then _MF20 = valor
                    Return _MF20
                End Get
                Set(value As String)
                    _MF20 = value
                End Set
            End Property

            Public Property FT1 As String
                Get
                    If _FT1.NullOrWhiteSpace() Then _FT1 = valor
                    Return _FT1
                End Get
                Set(value As String)
                    _FT1 = value
                End Set
            End Property
            Public Property FT2 As String
                Get
                    If _FT2.NullOrWhiteSpace() Then _FT2 = valor
                    Return _FT2
                End Get
                Set(value As String)
                    _FT2 = value
                End Set
            End Property
            Public Property FT3 As String
                Get
                    If _FT3.NullOrWhiteSpace() Then _FT3 = valor
                    Return _FT3
                End Get
                Set(value As String)
                    _FT3 = value
                End Set
            End Property
            Public Property FT4 As String
                Get
                    If _FT4.NullOrWhiteSpace() Then _FT4 = valor
                    Return _FT4
                End Get
                Set(value As String)
                    _FT4 = value
                End Set
            End Property
            Public Property FT5 As String
                Get
                    If _FT5.NullOrWhiteSpace() Then _FT5 = valor
                    Return _FT5
                End Get
                Set(value As String)
                    _FT5 = value
                End Set
            End Property
            Public Property FT6 As String
                Get
                    If _FT6.NullOrWhiteSpace() Then _FT6 = valor
                    Return _FT6
                End Get
                Set(value As String)
                    _FT6 = value
                End Set
            End Property
            Public Property FT7 As String
                Get
                    If _FT7.NullOrWhiteSpace() Then _FT7 = valor
                    Return _FT7
                End Get
                Set(value As String)
                    _FT7 = value
                End Set
            End Property
            Public Property FT8 As String
                Get
                    If _FT8.NullOrWhiteSpace() Then _FT8 = valor
                    Return _FT8
                End Get
                Set(value As String)
                    _FT8 = value
                End Set
            End Property
            Public Property FT9 As String
                Get
                    If _FT9.NullOrWhiteSpace() Then _FT9 = valor
                    Return _FT9
                End Get
                Set(value As String)
                    _FT9 = value
                End Set
            End Property
            Public Property FT10 As String
                Get
                    If _FT10.NullOrWhiteSpace() Then _FT10 = valor
                    Return _FT10
                End Get
                Set(value As String)
                    _FT10 = value
                End Set
            End Property
            Public Property FT11 As String
                Get
                    If _FT11.NullOrWhiteSpace() Then _FT11 = valor
                    Return _FT11
                End Get
                Set(value As String)
                    _FT11 = value
                End Set
            End Property
            Public Property FT12 As String
                Get
                    If _FT12.NullOrWhiteSpace() Then _FT12 = valor
                    Return _FT12
                End Get
                Set(value As String)
                    _FT12 = value
                End Set
            End Property
            Public Property FT13 As String
                Get
                    If _FT13.NullOrWhiteSpace() Then _FT13 = valor
                    Return _FT13
                End Get
                Set(value As String)
                    _FT13 = value
                End Set
            End Property
            Public Property FT14 As String
                Get
                    If _FT14.NullOrWhiteSpace() Then _FT14 = valor
                    Return _FT14
                End Get
                Set(value As String)
                    _FT14 = value
                End Set
            End Property
            Public Property FT15 As String
                Get
                    If _FT15.NullOrWhiteSpace() Then _FT15 = valor
                    Return _FT15
                End Get
                Set(value As String)
                    _FT15 = value
                End Set
            End Property
            Public Property FT16 As String
                Get
                    If _FT16.NullOrWhiteSpace() Then _FT16 = valor
                    Return _FT16
                End Get
                Set(value As String)
                    _FT16 = value
                End Set
            End Property
            Public Property FT17 As String
                Get
                    If _FT17.NullOrWhiteSpace() Then _FT17 = valor
                    Return _FT17
                End Get
                Set(value As String)
                    _FT17 = value
                End Set
            End Property
            Public Property FT18 As String
                Get
                    If _FT18.NullOrWhiteSpace() Then _FT18 = valor
                    Return _FT18
                End Get
                Set(value As String)
                    _FT18 = value
                End Set
            End Property
            Public Property FT19 As String
                Get
                    If _FT19.NullOrWhiteSpace() Then _FT19 = valor
                    Return _FT19
                End Get
                Set(value As String)
                    _FT19 = value
                End Set
            End Property
            Public Property FT20 As String
                Get
                    If _FT20.NullOrWhiteSpace() Then _FT20 = valor
                    Return _FT20
                End Get
                Set(value As String)
                    _FT20 = value
                End Set
            End Property

            Public Property FI1 As String
                Get
                    If _FI1.NullOrWhiteSpace() Then _FI1 = valor
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
            End Property
            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace() Then _FI2 = valor
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
            End Property
            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace() Then _FI3 = valor
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
            End Property
            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace() Then _FI4 = valor
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
            End Property
            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace() Then _FI5 = valor
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
            End Property
            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace() Then _FI6 = valor
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
            End Property
            Public Property FI7 As String
                Get
                    If _FI7.NullOrWhiteSpace() Then _FI7 = valor
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
            End Property
            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace() Then _FI8 = valor
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
            End Property
            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace() Then _FI9 = valor
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
            End Property
            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace() Then _FI10 = valor
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
            End Property
            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace() Then _FI11 = valor
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
            End Property
            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace() Then _FI12 = valor
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
            End Property
            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace() Then _FI13 = valor
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
            End Property
            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace() Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
            End Property
            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace() Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
            End Property
            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace() Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
            End Property
            Public Property FI17 As String
                Get
                    If _FI17.NullOrWhiteSpace() Then _FI17 = valor
                    Return _FI17
                End Get
                Set(value As String)
                    _FI17 = value
                End Set
            End Property
            Public Property FI18 As String
                Get
                    If _FI18.NullOrWhiteSpace() Then _FI18 = valor
                    Return _FI18
                End Get
                Set(value As String)
                    _FI18 = value
                End Set
            End Property
            Public Property FI19 As String
                Get
                    If _FI19.NullOrWhiteSpace() Then _FI19 = valor
                    Return _FI19
                End Get
                Set(value As String)
                    _FI19 = value
                End Set
            End Property
            Public Property FI20 As String
                Get
                    If _FI20.NullOrWhiteSpace() Then _FI20 = valor
                    Return _FI20
                End Get
                Set(value As String)
                    _FI20 = value
                End Set
            End Property

            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String

            Public ReadOnly Property BadAverbamentos As Boolean
                Get
                    Dim d(1) As String
                    d(0) = "Não Transita"
                    d(1) = "Não Apto"
                    Return d.Contains(Averbamentos)
                End Get
            End Property

        End Class

    End Class

End Class
End Namespace
