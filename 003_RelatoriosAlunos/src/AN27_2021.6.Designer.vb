Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Profissional
Imports Relatorios.Common
Imports MilaLia.Reporting
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports System.Web


Namespace Relatorios.Alunos

    Partial Public Class AN27_2021
        Inherits Telerik.Reporting.Report

        Partial Public Class Formula

            Partial Public Class Nota
                Inherits Disciplina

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
                Private _Averbamentos As String
                Private _Num_Matricula As String
                Private _Nome As String

#Region "Propriedades"
                Public Property EXA9 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA9)) Then _EXA9 = valor
                    Return _EXA9
                End Get
                Set(value As String)
                    _EXA9 = value
                End Set
                End Property
                Public Property EXA10 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA10)) Then _EXA10 = valor
                    Return _EXA10
                End Get
                Set(value As String)
                    _EXA10 = value
                End Set
                End Property
                Public Property EXA11 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA11)) Then _EXA11 = valor
                    Return _EXA11
                End Get
                Set(value As String)
                    _EXA11 = value
                End Set
                End Property
                Public Property EXA12 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA12)) Then _EXA12 = valor
                    Return _EXA12
                End Get
                Set(value As String)
                    _EXA12 = value
                End Set
                End Property
                Public Property EXA13 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA13)) Then _EXA13 = valor
                    Return _EXA13
                End Get
                Set(value As String)
                    _EXA13 = value
                End Set
                End Property
                Public Property EXA14 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA14)) Then _EXA14 = valor
                    Return _EXA14
                End Get
                Set(value As String)
                    _EXA14 = value
                End Set
                End Property
                Public Property EXA15 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA15)) Then _EXA15 = valor
                    Return _EXA15
                End Get
                Set(value As String)
                    _EXA15 = value
                End Set
                End Property
                Public Property EXA16 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA16)) Then _EXA16 = valor
                    Return _EXA16
                End Get
                Set(value As String)
                    _EXA16 = value
                End Set
                End Property
                Public Property EXA17 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA17)) Then _EXA17 = valor
                    Return _EXA17
                End Get
                Set(value As String)
                    _EXA17 = value
                End Set
                End Property
                Public Property EXA18 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA18)) Then _EXA18 = valor
                    Return _EXA18
                End Get
                Set(value As String)
                    _EXA18 = value
                End Set
                End Property
                Public Property EXA19 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA19)) Then _EXA19 = valor
                    Return _EXA19
                End Get
                Set(value As String)
                    _EXA19 = value
                End Set
                End Property
                Public Property EXA20 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXA20)) Then _EXA20 = valor
                    Return _EXA20
                End Get
                Set(value As String)
                    _EXA20 = value
                End Set
                End Property

                Public Property EXAR1 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR1)) Then _EXAR1 = valor
                    Return _EXAR1
                End Get
                Set(value As String)
                    _EXAR1 = value
                End Set
                End Property
                Public Property EXAR2 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR2)) Then _EXAR2 = valor
                    Return _EXAR2
                End Get
                Set(value As String)
                    _EXAR2 = value
                End Set
                End Property
                Public Property EXAR3 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR3)) Then _EXAR3 = valor
                    Return _EXAR3
                End Get
                Set(value As String)
                    _EXAR3 = value
                End Set
                End Property
                Public Property EXAR4 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR4)) Then _EXAR4 = valor
                    Return _EXAR4
                End Get
                Set(value As String)
                    _EXAR4 = value
                End Set
                End Property
                Public Property EXAR5 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR5)) Then _EXAR5 = valor
                    Return _EXAR5
                End Get
                Set(value As String)
                    _EXAR5 = value
                End Set
                End Property
                Public Property EXAR6 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR6)) Then _EXAR6 = valor
                    Return _EXAR6
                End Get
                Set(value As String)
                    _EXAR6 = value
                End Set
                End Property
                Public Property EXAR7 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR7)) Then _EXAR7 = valor
                    Return _EXAR7
                End Get
                Set(value As String)
                    _EXAR7 = value
                End Set
                End Property
                Public Property EXAR8 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR8)) Then _EXAR8 = valor
                    Return _EXAR8
                End Get
                Set(value As String)
                    _EXAR8 = value
                End Set
                End Property
                Public Property EXAR9 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR9)) Then _EXAR9 = valor
                    Return _EXAR9
                End Get
                Set(value As String)
                    _EXAR9 = value
                End Set
                End Property
                Public Property EXAR10 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR10)) Then _EXAR10 = valor
                    Return _EXAR10
                End Get
                Set(value As String)
                    _EXAR10 = value
                End Set
                End Property
                Public Property EXAR11 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR11)) Then _EXAR11 = valor
                    Return _EXAR11
                End Get
                Set(value As String)
                    _EXAR11 = value
                End Set
                End Property
                Public Property EXAR12 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR12)) Then _EXAR12 = valor
                    Return _EXAR12
                End Get
                Set(value As String)
                    _EXAR12 = value
                End Set
                End Property
                Public Property EXAR13 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR13)) Then _EXAR13 = valor
                    Return _EXAR13
                End Get
                Set(value As String)
                    _EXAR13 = value
                End Set
                End Property
                Public Property EXAR14 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR14)) Then _EXAR14 = valor
                    Return _EXAR14
                End Get
                Set(value As String)
                    _EXAR14 = value
                End Set
                End Property
                Public Property EXAR15 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR15)) Then _EXAR15 = valor
                    Return _EXAR15
                End Get
                Set(value As String)
                    _EXAR15 = value
                End Set
                End Property
                Public Property EXAR16 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR16)) Then _EXAR16 = valor
                    Return _EXAR16
                End Get
                Set(value As String)
                    _EXAR16 = value
                End Set
                End Property
                Public Property EXAR17 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR17)) Then _EXAR17 = valor
                    Return _EXAR17
                End Get
                Set(value As String)
                    _EXAR17 = value
                End Set
                End Property
                Public Property EXAR18 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR18)) Then _EXAR18 = valor
                    Return _EXAR18
                End Get
                Set(value As String)
                    _EXAR18 = value
                End Set
                End Property
                Public Property EXAR19 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR19)) Then _EXAR19 = valor
                    Return _EXAR19
                End Get
                Set(value As String)
                    _EXAR19 = value
                End Set
                End Property
                Public Property EXAR20 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_EXAR20)) Then _EXAR20 = valor
                    Return _EXAR20
                End Get
                Set(value As String)
                    _EXAR20 = value
                End Set
                End Property

                Public Property MF1 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF1)) Then _MF1 = valor
                    Return _MF1
                End Get
                Set(value As String)
                    _MF1 = value
                End Set
                End Property
                Public Property MF2 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF2)) Then _MF2 = valor
                    Return _MF2
                End Get
                Set(value As String)
                    _MF2 = value
                End Set
                End Property
                Public Property MF3 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF3)) Then _MF3 = valor
                    Return _MF3
                End Get
                Set(value As String)
                    _MF3 = value
                End Set
                End Property
                Public Property MF4 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF4)) Then _MF4 = valor
                    Return _MF4
                End Get
                Set(value As String)
                    _MF4 = value
                End Set
                End Property
                Public Property MF5 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF5)) Then _MF5 = valor
                    Return _MF5
                End Get
                Set(value As String)
                    _MF5 = value
                End Set
                End Property
                Public Property MF6 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF6)) Then _MF6 = valor
                    Return _MF6
                End Get
                Set(value As String)
                    _MF6 = value
                End Set
                End Property
                Public Property MF7 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF7)) Then _MF7 = valor
                    Return _MF7
                End Get
                Set(value As String)
                    _MF7 = value
                End Set
                End Property
                Public Property MF8 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF8)) Then _MF8 = valor
                    Return _MF8
                End Get
                Set(value As String)
                    _MF8 = value
                End Set
                End Property
                Public Property MF9 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF9)) Then _MF9 = valor
                    Return _MF9
                End Get
                Set(value As String)
                    _MF9 = value
                End Set
                End Property
                Public Property MF10 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF10)) Then _MF10 = valor
                    Return _MF10
                End Get
                Set(value As String)
                    _MF10 = value
                End Set
                End Property
                Public Property MF11 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF11)) Then _MF11 = valor
                    Return _MF11
                End Get
                Set(value As String)
                    _MF11 = value
                End Set
                End Property
                Public Property MF12 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF12)) Then _MF12 = valor
                    Return _MF12
                End Get
                Set(value As String)
                    _MF12 = value
                End Set
                End Property
                Public Property MF13 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF13)) Then _MF13 = valor
                    Return _MF13
                End Get
                Set(value As String)
                    _MF13 = value
                End Set
                End Property
                Public Property MF14 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF14)) Then _MF14 = valor
                    Return _MF14
                End Get
                Set(value As String)
                    _MF14 = value
                End Set
                End Property
                Public Property MF15 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF15)) Then _MF15 = valor
                    Return _MF15
                End Get
                Set(value As String)
                    _MF15 = value
                End Set
                End Property
                Public Property MF16 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF16)) Then _MF16 = valor
                    Return _MF16
                End Get
                Set(value As String)
                    _MF16 = value
                End Set
                End Property
                Public Property MF17 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF17)) Then _MF17 = valor
                    Return _MF17
                End Get
                Set(value As String)
                    _MF17 = value
                End Set
                End Property
                Public Property MF18 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF18)) Then _MF18 = valor
                    Return _MF18
                End Get
                Set(value As String)
                    _MF18 = value
                End Set
                End Property
                Public Property MF19 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF19)) Then _MF19 = valor
                    Return _MF19
                End Get
                Set(value As String)
                    _MF19 = value
                End Set
                End Property
                Public Property MF20 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_MF20)) Then _MF20 = valor
                    Return _MF20
                End Get
                Set(value As String)
                    _MF20 = value
                End Set
                End Property

                Public Property FT1 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT1)) Then _FT1 = valor
                    Return _FT1
                End Get
                Set(value As String)
                    _FT1 = value
                End Set
                End Property
                Public Property FT2 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT2)) Then _FT2 = valor
                    Return _FT2
                End Get
                Set(value As String)
                    _FT2 = value
                End Set
                End Property
                Public Property FT3 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT3)) Then _FT3 = valor
                    Return _FT3
                End Get
                Set(value As String)
                    _FT3 = value
                End Set
                End Property
                Public Property FT4 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT4)) Then _FT4 = valor
                    Return _FT4
                End Get
                Set(value As String)
                    _FT4 = value
                End Set
                End Property
                Public Property FT5 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT5)) Then _FT5 = valor
                    Return _FT5
                End Get
                Set(value As String)
                    _FT5 = value
                End Set
                End Property
                Public Property FT6 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT6)) Then _FT6 = valor
                    Return _FT6
                End Get
                Set(value As String)
                    _FT6 = value
                End Set
                End Property
                Public Property FT7 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT7)) Then _FT7 = valor
                    Return _FT7
                End Get
                Set(value As String)
                    _FT7 = value
                End Set
                End Property
                Public Property FT8 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT8)) Then _FT8 = valor
                    Return _FT8
                End Get
                Set(value As String)
                    _FT8 = value
                End Set
                End Property
                Public Property FT9 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT9)) Then _FT9 = valor
                    Return _FT9
                End Get
                Set(value As String)
                    _FT9 = value
                End Set
                End Property
                Public Property FT10 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT10)) Then _FT10 = valor
                    Return _FT10
                End Get
                Set(value As String)
                    _FT10 = value
                End Set
                End Property
                Public Property FT11 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT11)) Then _FT11 = valor
                    Return _FT11
                End Get
                Set(value As String)
                    _FT11 = value
                End Set
                End Property
                Public Property FT12 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT12)) Then _FT12 = valor
                    Return _FT12
                End Get
                Set(value As String)
                    _FT12 = value
                End Set
                End Property
                Public Property FT13 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT13)) Then _FT13 = valor
                    Return _FT13
                End Get
                Set(value As String)
                    _FT13 = value
                End Set
                End Property
                Public Property FT14 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT14)) Then _FT14 = valor
                    Return _FT14
                End Get
                Set(value As String)
                    _FT14 = value
                End Set
                End Property
                Public Property FT15 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT15)) Then _FT15 = valor
                    Return _FT15
                End Get
                Set(value As String)
                    _FT15 = value
                End Set
                End Property
                Public Property FT16 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT16)) Then _FT16 = valor
                    Return _FT16
                End Get
                Set(value As String)
                    _FT16 = value
                End Set
                End Property
                Public Property FT17 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT17)) Then _FT17 = valor
                    Return _FT17
                End Get
                Set(value As String)
                    _FT17 = value
                End Set
                End Property
                Public Property FT18 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT18)) Then _FT18 = valor
                    Return _FT18
                End Get
                Set(value As String)
                    _FT18 = value
                End Set
                End Property
                Public Property FT19 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT19)) Then _FT19 = valor
                    Return _FT19
                End Get
                Set(value As String)
                    _FT19 = value
                End Set
                End Property
                Public Property FT20 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FT20)) Then _FT20 = valor
                    Return _FT20
                End Get
                Set(value As String)
                    _FT20 = value
                End Set
                End Property

                Public Property FI1 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI1)) Then _FI1 = valor
                    Return _FI1
                End Get
                Set(value As String)
                    _FI1 = value
                End Set
                End Property
                Public Property FI2 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI2)) Then _FI2 = valor
                    Return _FI2
                End Get
                Set(value As String)
                    _FI2 = value
                End Set
                End Property
                Public Property FI3 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI3)) Then _FI3 = valor
                    Return _FI3
                End Get
                Set(value As String)
                    _FI3 = value
                End Set
                End Property
                Public Property FI4 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI4)) Then _FI4 = valor
                    Return _FI4
                End Get
                Set(value As String)
                    _FI4 = value
                End Set
                End Property
                Public Property FI5 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI5)) Then _FI5 = valor
                    Return _FI5
                End Get
                Set(value As String)
                    _FI5 = value
                End Set
                End Property
                Public Property FI6 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI6)) Then _FI6 = valor
                    Return _FI6
                End Get
                Set(value As String)
                    _FI6 = value
                End Set
                End Property
                Public Property FI7 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI7)) Then _FI7 = valor
                    Return _FI7
                End Get
                Set(value As String)
                    _FI7 = value
                End Set
                End Property
                Public Property FI8 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI8)) Then _FI8 = valor
                    Return _FI8
                End Get
                Set(value As String)
                    _FI8 = value
                End Set
                End Property
                Public Property FI9 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI9)) Then _FI9 = valor
                    Return _FI9
                End Get
                Set(value As String)
                    _FI9 = value
                End Set
                End Property
                Public Property FI10 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI10)) Then _FI10 = valor
                    Return _FI10
                End Get
                Set(value As String)
                    _FI10 = value
                End Set
                End Property
                Public Property FI11 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI11)) Then _FI11 = valor
                    Return _FI11
                End Get
                Set(value As String)
                    _FI11 = value
                End Set
                End Property
                Public Property FI12 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI12)) Then _FI12 = valor
                    Return _FI12
                End Get
                Set(value As String)
                    _FI12 = value
                End Set
                End Property
                Public Property FI13 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI13)) Then _FI13 = valor
                    Return _FI13
                End Get
                Set(value As String)
                    _FI13 = value
                End Set
                End Property
                Public Property FI14 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI14)) Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
                End Set
                End Property
                Public Property FI15 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI15)) Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
                End Set
                End Property
                Public Property FI16 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI16)) Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
                End Set
                End Property
                Public Property FI17 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI17)) Then _FI17 = valor
                    Return _FI17
                End Get
                Set(value As String)
                    _FI17 = value
                End Set
                End Property
                Public Property FI18 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI18)) Then _FI18 = valor
                    Return _FI18
                End Get
                Set(value As String)
                    _FI18 = value
                End Set
                End Property
                Public Property FI19 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI19)) Then _FI19 = valor
                    Return _FI19
                End Get
                Set(value As String)
                    _FI19 = value
                End Set
                End Property
                Public Property FI20 As String
                Get
                    If (StringExt.NullOrWhiteSpace(_FI20)) Then _FI20 = valor
                    Return _FI20
                End Get
                Set(value As String)
                    _FI20 = value
                End Set
                End Property

                Public Property Averbamentos As String
                Get
                    Return _Averbamentos
                End Get
                Set(value As String)
                    _Averbamentos = value
                End Set
                End Property
                Public Property Num_Matricula As String
                Get
                    Return _Num_Matricula
                End Get
                Set(value As String)
                    _Num_Matricula = value
                End Set
                End Property
                Public Property Nome As String
                Get
                    Return _Nome
                End Get
                Set(value As String)
                    _Nome = value
                End Set
                End Property
#End Region


            End Class
        End Class
    End Class
End Namespace
