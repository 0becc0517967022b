Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN11_2025
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Partial Public Class Nota
            Inherits Disciplina

            Private _MT9 As String
            Private _MAC10 As String
            Private _MT10 As String
            Private _MAC11 As String
            Private _MT11 As String
            Private _MAC12 As String
            Private _MT12 As String
            Private _MAC13 As String
            Private _MT13 As String
            Private _MAC14 As String
            Private _MT14 As String
            Private _MAC15 As String
            Private _MT15 As String
            Private _MAC16 As String
            Private _MT16 As String
            Private _MAC17 As String
            Private _MT17 As String
            Private _MAC18 As String
            Private _MT18 As String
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
            Private _PT1 As String
            Private _PT2 As String
            Private _PT3 As String
            Private _PT4 As String
            Private _PT5 As String
            Private _PT6 As String
            Private _PT7 As String
            Private _PT8 As String
            Private _PT9 As String
            Private _PT10 As String
            Private _PT11 As String
            Private _PT12 As String
            Private _PT13 As String
            Private _PT14 As String
            Private _PT15 As String
            Private _PT16 As String
            Private _PT17 As String
            Private _PT18 As String
            Private _MFMFD1 As String
            Private _MFMFD2 As String
            Private _MFMFD3 As String
            Private _MFMFD4 As String
            Private _MFMFD5 As String
            Private _MFMFD6 As String
            Private _MFMFD7 As String
            Private _MFMFD8 As String
            Private _MFMFD9 As String
            Private _MFMFD10 As String
            Private _MFMFD11 As String
            Private _MFMFD12 As String
            Private _MFMFD13 As String
            Private _MFMFD14 As String
            Private _MFMFD15 As String
            Private _MFMFD16 As String
            Private _MFMFD17 As String
            Private _MFMFD18 As String

            Public Property MT9 As String
                Get
                    If _MT9.NullOrWhiteSpace Then _MT9 = valor
                    Return _MT9
                End Get
                Set(ByVal value As String)
                    _MT9 = value
                End Set
            End Property

            Public Property MAC10 As String
                Get
                    If _MAC10.NullOrWhiteSpace Then _MAC10 = valor
                    Return _MAC10
                End Get
                Set(ByVal value As String)
                    _MAC10 = value
                End Set
            End Property

            Public Property MT10 As String
                Get
                    If _MT10.NullOrWhiteSpace Then _MT10 = valor
                    Return _MT10
                End Get
                Set(ByVal value As String)
                    _MT10 = value
                End Set
            End Property

            Public Property MAC11 As String
                Get
                    If _MAC11.NullOrWhiteSpace Then _MAC11 = valor
                    Return _MAC11
                End Get
                Set(ByVal value As String)
                    _MAC11 = value
                End Set
            End Property

            Public Property MT11 As String
                Get
                    If _MT11.NullOrWhiteSpace Then _MT11 = valor
                    Return _MT11
                End Get
                Set(ByVal value As String)
                    _MT11 = value
                End Set
            End Property

            Public Property MAC12 As String
                Get
                    If _MAC12.NullOrWhiteSpace Then _MAC12 = valor
                    Return _MAC12
                End Get
                Set(ByVal value As String)
                    _MAC12 = value
                End Set
            End Property

            Public Property MT12 As String
                Get
                    If _MT12.NullOrWhiteSpace Then _MT12 = valor
                    Return _MT12
                End Get
                Set(ByVal value As String)
                    _MT12 = value
                End Set
            End Property

            Public Property MAC13 As String
                Get
                    If _MAC13.NullOrWhiteSpace Then _MAC13 = valor
                    Return _MAC13
                End Get
                Set(ByVal value As String)
                    _MAC13 = value
                End Set
            End Property

            Public Property MT13 As String
                Get
                    If _MT13.NullOrWhiteSpace Then _MT13 = valor
                    Return _MT13
                End Get
                Set(ByVal value As String)
                    _MT13 = value
                End Set
            End Property

            Public Property MAC14 As String
                Get
                    If _MAC14.NullOrWhiteSpace Then _MAC14 = valor
                    Return _MAC14
                End Get
                Set(ByVal value As String)
                    _MAC14 = value
                End Set
            End Property

            Public Property MT14 As String
                Get
                    If _MT14.NullOrWhiteSpace Then _MT14 = valor
                    Return _MT14
                End Get
                Set(ByVal value As String)
                    _MT14 = value
                End Set
            End Property

            Public Property MAC15 As String
                Get
                    If _MAC15.NullOrWhiteSpace Then _MAC15 = valor
                    Return _MAC15
                End Get
                Set(ByVal value As String)
                    _MAC15 = value
                End Set
            End Property

            Public Property MT15 As String
                Get
                    If _MT15.NullOrWhiteSpace Then _MT15 = valor
                    Return _MT15
                End Get
                Set(ByVal value As String)
                    _MT15 = value
                End Set
            End Property

            Public Property MAC16 As String
                Get
                    If _MAC16.NullOrWhiteSpace Then _MAC16 = valor
                    Return _MAC16
                End Get
                Set(ByVal value As String)
                    _MAC16 = value
                End Set
            End Property

            Public Property MT16 As String
                Get
                    If _MT16.NullOrWhiteSpace Then _MT16 = valor
                    Return _MT16
                End Get
                Set(ByVal value As String)
                    _MT16 = value
                End Set
            End Property

            Public Property MAC17 As String
                Get
                    If _MAC17.NullOrWhiteSpace Then _MAC17 = valor
                    Return _MAC17
                End Get
                Set(ByVal value As String)
                    _MAC17 = value
                End Set
            End Property

            Public Property MT17 As String
                Get
                    If _MT17.NullOrWhiteSpace Then _MT17 = valor
                    Return _MT17
                End Get
                Set(ByVal value As String)
                    _MT17 = value
                End Set
            End Property

            Public Property MAC18 As String
                Get
                    If _MAC18.NullOrWhiteSpace Then _MAC18 = valor
                    Return _MAC18
                End Get
                Set(ByVal value As String)
                    _MAC18 = value
                End Set
            End Property

            Public Property MT18 As String
                Get
                    If _MT18.NullOrWhiteSpace Then _MT18 = valor
                    Return _MT18
                End Get
                Set(ByVal value As String)
                    _MT18 = value
                End Set
            End Property

            Public Property FT1 As String
                Get
                    If _FT1.NullOrWhiteSpace Then _FT1 = valor
                    Return _FT1
                End Get
                Set(ByVal value As String)
                    _FT1 = value
                End Set
            End Property

            Public Property FT2 As String
                Get
                    If _FT2.NullOrWhiteSpace Then _FT2 = valor
                    Return _FT2
                End Get
                Set(ByVal value As String)
                    _FT2 = value
                End Set
            End Property

            Public Property FT3 As String
                Get
                    If _FT3.NullOrWhiteSpace Then _FT3 = valor
                    Return _FT3
                End Get
                Set(ByVal value As String)
                    _FT3 = value
                End Set
            End Property

            Public Property FT4 As String
                Get
                    If _FT4.NullOrWhiteSpace Then _FT4 = valor
                    Return _FT4
                End Get
                Set(ByVal value As String)
                    _FT4 = value
                End Set
            End Property

            Public Property FT5 As String
                Get
                    If _FT5.NullOrWhiteSpace Then _FT5 = valor
                    Return _FT5
                End Get
                Set(ByVal value As String)
                    _FT5 = value
                End Set
            End Property

            Public Property FT6 As String
                Get
                    If _FT6.NullOrWhiteSpace Then _FT6 = valor
                    Return _FT6
                End Get
                Set(ByVal value As String)
                    _FT6 = value
                End Set
            End Property

            Public Property FT7 As String
                Get
                    If _FT7.NullOrWhiteSpace Then _FT7 = valor
                    Return _FT7
                End Get
                Set(ByVal value As String)
                    _FT7 = value
                End Set
            End Property

            Public Property FT8 As String
                Get
                    If _FT8.NullOrWhiteSpace Then _FT8 = valor
                    Return _FT8
                End Get
                Set(ByVal value As String)
                    _FT8 = value
                End Set
            End Property

            Public Property FT9 As String
                Get
                    If _FT9.NullOrWhiteSpace Then _FT9 = valor
                    Return _FT9
                End Get
                Set(ByVal value As String)
                    _FT9 = value
                End Set
            End Property

            Public Property FT10 As String
                Get
                    If _FT10.NullOrWhiteSpace Then _FT10 = valor
                    Return _FT10
                End Get
                Set(ByVal value As String)
                    _FT10 = value
                End Set
            End Property

            Public Property FT11 As String
                Get
                    If _FT11.NullOrWhiteSpace Then _FT11 = valor
                    Return _FT11
                End Get
                Set(ByVal value As String)
                    _FT11 = value
                End Set
            End Property

            Public Property FT12 As String
                Get
                    If _FT12.NullOrWhiteSpace Then _FT12 = valor
                    Return _FT12
                End Get
                Set(ByVal value As String)
                    _FT12 = value
                End Set
            End Property

            Public Property FT13 As String
                Get
                    If _FT13.NullOrWhiteSpace Then _FT13 = valor
                    Return _FT13
                End Get
                Set(ByVal value As String)
                    _FT13 = value
                End Set
            End Property

            Public Property FT14 As String
                Get
                    If _FT14.NullOrWhiteSpace Then _FT14 = valor
                    Return _FT14
                End Get
                Set(ByVal value As String)
                    _FT14 = value
                End Set
            End Property

            Public Property FT15 As String
                Get
                    If _FT15.NullOrWhiteSpace Then _FT15 = valor
                    Return _FT15
                End Get
                Set(ByVal value As String)
                    _FT15 = value
                End Set
            End Property

            Public Property FT16 As String
                Get
                    If _FT16.NullOrWhiteSpace Then _FT16 = valor
                    Return _FT16
                End Get
                Set(ByVal value As String)
                    _FT16 = value
                End Set
            End Property

            Public Property FI1 As String
                Get
                    If _FI1.NullOrWhiteSpace Then _FI1 = valor
                    Return If(_FI1 = "0", "", _FI1)
                End Get
                Set(ByVal value As String)
                    _FI1 = value
                End Set
            End Property

            Public Property FI2 As String
                Get
                    If _FI2.NullOrWhiteSpace Then _FI2 = valor
                    Return If(_FI2 = "0", "", _FI2)
                End Get
                Set(ByVal value As String)
                    _FI2 = value
                End Set
            End Property

            Public Property FI3 As String
                Get
                    If _FI3.NullOrWhiteSpace Then _FI3 = valor
                    Return If(_FI3 = "0", "", _FI3)
                End Get
                Set(ByVal value As String)
                    _FI3 = value
                End Set
            End Property

            Public Property FI4 As String
                Get
                    If _FI4.NullOrWhiteSpace Then _FI4 = valor
                    Return If(_FI4 = "0", "", _FI4)
                End Get
                Set(ByVal value As String)
                    _FI4 = value
                End Set
            End Property

            Public Property FI5 As String
                Get
                    If _FI5.NullOrWhiteSpace Then _FI5 = valor
                    Return If(_FI5 = "0", "", _FI5)
                End Get
                Set(ByVal value As String)
                    _FI5 = value
                End Set
            End Property

            Public Property FI6 As String
                Get
                    If _FI6.NullOrWhiteSpace Then _FI6 = valor
                    Return If(_FI6 = "0", "", _FI6)
                End Get
                Set(ByVal value As String)
                    _FI6 = value
                End Set
            End Property

            Public Property FI7 As String
                Get
                    If _FI7.NullOrWhiteSpace Then _FI7 = valor
                    Return If(_FI7 = "0", "", _FI7)
                End Get
                Set(ByVal value As String)
                    _FI7 = value
                End Set
            End Property

            Public Property FI8 As String
                Get
                    If _FI8.NullOrWhiteSpace Then _FI8 = valor
                    Return If(_FI8 = "0", "", _FI8)
                End Get
                Set(ByVal value As String)
                    _FI8 = value
                End Set
            End Property

            Public Property FI9 As String
                Get
                    If _FI9.NullOrWhiteSpace Then _FI9 = valor
                    Return If(_FI9 = "0", "", _FI9)
                End Get
                Set(ByVal value As String)
                    _FI9 = value
                End Set
            End Property

            Public Property FI10 As String
                Get
                    If _FI10.NullOrWhiteSpace Then _FI10 = valor
                    Return If(_FI10 = "0", "", _FI10)
                End Get
                Set(ByVal value As String)
                    _FI10 = value
                End Set
            End Property

            Public Property FI11 As String
                Get
                    If _FI11.NullOrWhiteSpace Then _FI11 = valor
                    Return If(_FI11 = "0", "", _FI11)
                End Get
                Set(ByVal value As String)
                    _FI11 = value
                End Set
            End Property

            Public Property FI12 As String
                Get
                    If _FI12.NullOrWhiteSpace Then _FI12 = valor
                    Return If(_FI12 = "0", "", _FI12)
                End Get
                Set(ByVal value As String)
                    _FI12 = value
                End Set
            End Property

            Public Property FI13 As String
                Get
                    If _FI13.NullOrWhiteSpace Then _FI13 = valor
                    Return If(_FI13 = "0", "", _FI13)
                End Get
                Set(ByVal value As String)
                    _FI13 = value
                End Set
            End Property

            Public Property FI14 As String
                Get
                    If _FI14.NullOrWhiteSpace Then _FI14 = valor
                    Return If(_FI14 = "0", "", _FI14)
                End Get
                Set(ByVal value As String)
                    _FI14 = value
                End Set
            End Property

            Public Property FI15 As String
                Get
                    If _FI15.NullOrWhiteSpace Then _FI15 = valor
                    Return If(_FI15 = "0", "", _FI15)
                End Get
                Set(ByVal value As String)
                    _FI15 = value
                End Set
            End Property

            Public Property FI16 As String
                Get
                    If _FI16.NullOrWhiteSpace Then _FI16 = valor
                    Return If(_FI16 = "0", "", _FI16)
                End Get
                Set(ByVal value As String)
                    _FI16 = value
                End Set
            End Property

            Public Property FI17 As String
                Get
                    If _FI17.NullOrWhiteSpace Then _FI17 = valor
                    Return If(_FI17 = "0", "", _FI17)
                End Get
                Set(ByVal value As String)
                    _FI17 = value
                End Set
            End Property

            Public Property FI18 As String
                Get
                    If _FI18.NullOrWhiteSpace Then _FI18 = valor
                    Return If(_FI18 = "0", "", _FI18)
                End Get
                Set(ByVal value As String)
                    _FI18 = value
                End Set
            End Property

            Public Property FT17 As String
                Get
                    If _FT17.NullOrWhiteSpace Then _FT17 = valor
                    Return _FT17
                End Get
                Set(ByVal value As String)
                    _FT17 = value
                End Set
            End Property

            Public Property FT18 As String
                Get
                    If _FT18.NullOrWhiteSpace Then _FT18 = valor
                    Return _FT18
                End Get
                Set(ByVal value As String)
                    _FT18 = value
                End Set
            End Property


            Public Property PT1 As String
                Get
                    If _PT1.NullOrWhiteSpace Then _PT1 = valor
                    Return _PT1
                End Get
                Set(ByVal value As String)
                    _PT1 = value
                End Set
            End Property

            Public Property PT2 As String
                Get
                    If _PT2.NullOrWhiteSpace Then _PT2 = valor
                    Return _PT2
                End Get
                Set(ByVal value As String)
                    _PT2 = value
                End Set
            End Property

            Public Property PT3 As String
                Get
                    If _PT3.NullOrWhiteSpace Then _PT3 = valor
                    Return _PT3
                End Get
                Set(ByVal value As String)
                    _PT3 = value
                End Set
            End Property

            Public Property PT4 As String
                Get
                    If _PT4.NullOrWhiteSpace Then _PT4 = valor
                    Return _PT4
                End Get
                Set(ByVal value As String)
                    _PT4 = value
                End Set
            End Property

            Public Property PT5 As String
                Get
                    If _PT5.NullOrWhiteSpace Then _PT5 = valor
                    Return _PT5
                End Get
                Set(ByVal value As String)
                    _PT5 = value
                End Set
            End Property

            Public Property PT6 As String
                Get
                    If _PT6.NullOrWhiteSpace Then _PT6 = valor
                    Return _PT6
                End Get
                Set(ByVal value As String)
                    _PT6 = value
                End Set
            End Property

            Public Property PT7 As String
                Get
                    If _PT7.NullOrWhiteSpace Then _PT7 = valor
                    Return _PT7
                End Get
                Set(ByVal value As String)
                    _PT7 = value
                End Set
            End Property

            Public Property PT8 As String
                Get
                    If _PT8.NullOrWhiteSpace Then _PT8 = valor
                    Return _PT8
                End Get
                Set(ByVal value As String)
                    _PT8 = value
                End Set
            End Property

            Public Property PT9 As String
                Get
                    If _PT9.NullOrWhiteSpace Then _PT9 = valor
                    Return _PT9
                End Get
                Set(ByVal value As String)
                    _PT9 = value
                End Set
            End Property

            Public Property PT10 As String
                Get
                    If _PT10.NullOrWhiteSpace Then _PT10 = valor
                    Return _PT10
                End Get
                Set(ByVal value As String)
                    _PT10 = value
                End Set
            End Property

            Public Property PT11 As String
                Get
                    If _PT11.NullOrWhiteSpace Then _PT11 = valor
                    Return _PT11
                End Get
                Set(ByVal value As String)
                    _PT11 = value
                End Set
            End Property

            Public Property PT12 As String
                Get
                    If _PT12.NullOrWhiteSpace Then _PT12 = valor
                    Return _PT12
                End Get
                Set(ByVal value As String)
                    _PT12 = value
                End Set
            End Property

            Public Property PT13 As String
                Get
                    If _PT13.NullOrWhiteSpace Then _PT13 = valor
                    Return _PT13
                End Get
                Set(ByVal value As String)
                    _PT13 = value
                End Set
            End Property

            Public Property PT14 As String
                Get
                    If _PT14.NullOrWhiteSpace Then _PT14 = valor
                    Return _PT14
                End Get
                Set(ByVal value As String)
                    _PT14 = value
                End Set
            End Property

            Public Property PT15 As String
                Get
                    If _PT15.NullOrWhiteSpace Then _PT15 = valor
                    Return _PT15
                End Get
                Set(ByVal value As String)
                    _PT15 = value
                End Set
            End Property

            Public Property PT16 As String
                Get
                    If _PT16.NullOrWhiteSpace Then _PT16 = valor
                    Return _PT16
                End Get
                Set(ByVal value As String)
                    _PT16 = value
                End Set
            End Property

            Public Property PT17 As String
                Get
                    If _PT17.NullOrWhiteSpace Then _PT17 = valor
                    Return _PT17
                End Get
                Set(ByVal value As String)
                    _PT17 = value
                End Set
            End Property

            Public Property PT18 As String
                Get
                    If _PT18.NullOrWhiteSpace Then _PT18 = valor
                    Return _PT18
                End Get
                Set(ByVal value As String)
                    _PT18 = value
                End Set
            End Property

            Public Property MFMFD1 As String
                Get
                    If _MFMFD1.NullOrWhiteSpace Then _MFMFD1 = valor
                    Return _MFMFD1
                End Get
                Set(ByVal value As String)
                    _MFMFD1 = value
                End Set
            End Property

            Public Property MFMFD2 As String
                Get
                    If _MFMFD2.NullOrWhiteSpace Then _MFMFD2 = valor
                    Return _MFMFD2
                End Get
                Set(ByVal value As String)
                    _MFMFD2 = value
                End Set
            End Property

            Public Property MFMFD3 As String
                Get
                    If _MFMFD3.NullOrWhiteSpace Then _MFMFD3 = valor
                    Return _MFMFD3
                End Get
                Set(ByVal value As String)
                    _MFMFD3 = value
                End Set
            End Property

            Public Property MFMFD4 As String
                Get
                    If _MFMFD4.NullOrWhiteSpace Then _MFMFD4 = valor
                    Return _MFMFD4
                End Get
                Set(ByVal value As String)
                    _MFMFD4 = value
                End Set
            End Property

            Public Property MFMFD5 As String
                Get
                    If _MFMFD5.NullOrWhiteSpace Then _MFMFD5 = valor
                    Return _MFMFD5
                End Get
                Set(ByVal value As String)
                    _MFMFD5 = value
                End Set
            End Property

            Public Property MFMFD6 As String
                Get
                    If _MFMFD6.NullOrWhiteSpace Then _MFMFD6 = valor
                    Return _MFMFD6
                End Get
                Set(ByVal value As String)
                    _MFMFD6 = value
                End Set
            End Property

            Public Property MFMFD7 As String
                Get
                    If _MFMFD7.NullOrWhiteSpace Then _MFMFD7 = valor
                    Return _MFMFD7
                End Get
                Set(ByVal value As String)
                    _MFMFD7 = value
                End Set
            End Property

            Public Property MFMFD8 As String
                Get
                    If _MFMFD8.NullOrWhiteSpace Then _MFMFD8 = valor
                    Return _MFMFD8
                End Get
                Set(ByVal value As String)
                    _MFMFD8 = value
                End Set
            End Property

            Public Property MFMFD9 As String
                Get
                    If _MFMFD9.NullOrWhiteSpace Then _MFMFD9 = valor
                    Return _MFMFD9
                End Get
                Set(ByVal value As String)
                    _MFMFD9 = value
                End Set
            End Property

            Public Property MFMFD10 As String
                Get
                    If _MFMFD10.NullOrWhiteSpace Then _MFMFD10 = valor
                    Return _MFMFD10
                End Get
                Set(ByVal value As String)
                    _MFMFD10 = value
                End Set
            End Property

            Public Property MFMFD11 As String
                Get
                    If _MFMFD11.NullOrWhiteSpace Then _MFMFD11 = valor
                    Return _MFMFD11
                End Get
                Set(ByVal value As String)
                    _MFMFD11 = value
                End Set
            End Property

            Public Property MFMFD12 As String
                Get
                    If _MFMFD12.NullOrWhiteSpace Then _MFMFD12 = valor
                    Return _MFMFD12
                End Get
                Set(ByVal value As String)
                    _MFMFD12 = value
                End Set
            End Property

            Public Property MFMFD13 As String
                Get
                    If _MFMFD13.NullOrWhiteSpace Then _MFMFD13 = valor
                    Return _MFMFD13
                End Get
                Set(ByVal value As String)
                    _MFMFD13 = value
                End Set
            End Property

            Public Property MFMFD14 As String
                Get
                    If _MFMFD14.NullOrWhiteSpace Then _MFMFD14 = valor
                    Return _MFMFD14
                End Get
                Set(ByVal value As String)
                    _MFMFD14 = value
                End Set
            End Property

            Public Property MFMFD15 As String
                Get
                    If _MFMFD15.NullOrWhiteSpace Then _MFMFD15 = valor
                    Return _MFMFD15
                End Get
                Set(ByVal value As String)
                    _MFMFD15 = value
                End Set
            End Property

            Public Property MFMFD16 As String
                Get
                    If _MFMFD16.NullOrWhiteSpace Then _MFMFD16 = valor
                    Return _MFMFD16
                End Get
                Set(ByVal value As String)
                    _MFMFD16 = value
                End Set
            End Property

            Public Property MFMFD17 As String
                Get
                    If _MFMFD17.NullOrWhiteSpace Then _MFMFD17 = valor
                    Return _MFMFD17
                End Get
                Set(ByVal value As String)
                    _MFMFD17 = value
                End Set
            End Property

            Public Property MFMFD18 As String
                Get
                    If _MFMFD18.NullOrWhiteSpace Then _MFMFD18 = valor
                    Return _MFMFD18
                End Get
                Set(ByVal value As String)
                    _MFMFD18 = value
                End Set
            End Property

            Property Averbamentos As String

            Property Num_Matricula As String

            Property Nome As String

            Public ReadOnly Property BadAverbamentos As Boolean
                Get
                    Return {"Não Transita", "Não Apto"}.Contains(Averbamentos)
                End Get
            End Property

        End Class
    End Class
End Class
End Namespace
