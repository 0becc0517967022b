Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN11_2021
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula
        Public Class Disciplina
            Public Property Disc1doCabecalho As String
            Public Property Disc2doCabecalho As String
            Public Property Disc3doCabecalho As String
            Public Property Disc4doCabecalho As String
            Public Property Disc5doCabecalho As String
            Public Property Disc6doCabecalho As String
            Public Property Disc7doCabecalho As String
            Public Property Disc8doCabecalho As String
            Public Property Disc9doCabecalho As String
            Public Property Disc10doCabecalho As String
            Public Property Disc11doCabecalho As String
            Public Property Disc12doCabecalho As String
            Public Property Disc13doCabecalho As String
            Public Property Disc14doCabecalho As String
            Public Property Disc15doCabecalho As String
            Public Property Disc16doCabecalho As String
            Public Property Disc17doCabecalho As String
            Public Property Disc18doCabecalho As String
        End Class
        Partial Public Class Nota
            Inherits Disciplina

            Public Property ComSombreado As Boolean

            Private _MAC1 As String
            Private _PP1 As String
            Private _MT1 As String
            Private _MAC2 As String
            Private _PP2 As String
            Private _MT2 As String
            Private _MAC3 As String
            Private _PP3 As String
            Private _MT3 As String
            Private _MAC4 As String
            Private _PP4 As String
            Private _MT4 As String
            Private _MAC5 As String
            Private _PP5 As String
            Private _MT5 As String
            Private _MAC6 As String
            Private _PP6 As String
            Private _MT6 As String
            Private _MAC7 As String
            Private _PP7 As String
            Private _MT7 As String
            Private _MAC8 As String
            Private _PP8 As String
            Private _MT8 As String
            Private _MAC9 As String
            Private _PP9 As String
            Private _MT9 As String
            Private _MAC10 As String
            Private _PP10 As String
            Private _MT10 As String
            Private _MAC11 As String
            Private _PP11 As String
            Private _MT11 As String
            Private _MAC12 As String
            Private _PP12 As String
            Private _MT12 As String
            Private _MAC13 As String
            Private _PP13 As String
            Private _MT13 As String
            Private _MAC14 As String
            Private _PP14 As String
            Private _MT14 As String
            Private _MAC15 As String
            Private _PP15 As String
            Private _MT15 As String
            Private _MAC16 As String
            Private _PP16 As String
            Private _MT16 As String
            Private _MAC17 As String
            Private _PP17 As String
            Private _MT17 As String
            Private _MAC18 As String
            Private _PP18 As String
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

            Public Sub New()
                Me.ComSombreado = True
            End Sub

            Public Property MAC1 As String
                Get
                    If _MAC1.NullOrWhiteSpace() Then _MAC1 = valor
                    Return _MAC1
                End Get
                Set(value As String)
                    _MAC1 = value
                End Set
            End Property
            Public Property PP1 As String
                Get
                    If _PP1.NullOrWhiteSpace() Then _PP1 = valor
                    Return _PP1
                End Get
                Set(value As String)
                    _PP1 = value
                End Set
            End Property
            Public Property MT1 As String
                Get
                    If _MT1.NullOrWhiteSpace() Then _MT1 = valor
                    Return _MT1
                End Get
                Set(value As String)
                    _MT1 = value
                End Set
            End Property
            Public Property MAC2 As String
                Get
                    If _MAC2.NullOrWhiteSpace() Then _MAC2 = valor
                    Return _MAC2
                End Get
                Set(value As String)
                    _MAC2 = value
                End Set
            End Property
            Public Property PP2 As String
                Get
                    If _PP2.NullOrWhiteSpace() Then _PP2 = valor
                    Return _PP2
                End Get
                Set(value As String)
                    _PP2 = value
                End Set
            End Property
            Public Property MT2 As String
                Get
                    If _MT2.NullOrWhiteSpace() Then _MT2 = valor
                    Return _MT2
                End Get
                Set(value As String)
                    _MT2 = value
                End Set
            End Property
            Public Property MAC3 As String
                Get
                    If _MAC3.NullOrWhiteSpace() Then _MAC3 = valor
                    Return _MAC3
                End Get
                Set(value As String)
                    _MAC3 = value
                End Set
            End Property
            Public Property PP3 As String
                Get
                    If _PP3.NullOrWhiteSpace() Then _PP3 = valor
                    Return _PP3
                End Get
                Set(value As String)
                    _PP3 = value
                End Set
            End Property
            Public Property MT3 As String
                Get
                    If _MT3.NullOrWhiteSpace() Then _MT3 = valor
                    Return _MT3
                End Get
                Set(value As String)
                    _MT3 = value
                End Set
            End Property
            Public Property MAC4 As String
                Get
                    If _MAC4.NullOrWhiteSpace() Then _MAC4 = valor
                    Return _MAC4
                End Get
                Set(value As String)
                    _MAC4 = value
                End Set
            End Property
            Public Property PP4 As String
                Get
                    If _PP4.NullOrWhiteSpace() Then _PP4 = valor
                    Return _PP4
                End Get
                Set(value As String)
                    _PP4 = value
                End Set
            End Property
            Public Property MT4 As String
                Get
                    If _MT4.NullOrWhiteSpace() Then _MT4 = valor
                    Return _MT4
                End Get
                Set(value As String)
                    _MT4 = value
                End Set
            End Property
            Public Property MAC5 As String
                Get
                    If _MAC5.NullOrWhiteSpace() Then _MAC5 = valor
                    Return _MAC5
                End Get
                Set(value As String)
                    _MAC5 = value
                End Set
            End Property
            Public Property PP5 As String
                Get
                    If _PP5.NullOrWhiteSpace() Then _PP5 = valor
                    Return _PP5
                End Get
                Set(value As String)
                    _PP5 = value
                End Set
            End Property
            Public Property MT5 As String
                Get
                    If _MT5.NullOrWhiteSpace() Then _MT5 = valor
                    Return _MT5
                End Get
                Set(value As String)
                    _MT5 = value
                End Set
            End Property
            Public Property MAC6 As String
                Get
                    If _MAC6.NullOrWhiteSpace() Then _MAC6 = valor
                    Return _MAC6
                End Get
                Set(value As String)
                    _MAC6 = value
                End Set
            End Property
            Public Property PP6 As String
                Get
                    If _PP6.NullOrWhiteSpace() Then _PP6 = valor
                    Return _PP6
                End Get
                Set(value As String)
                    _PP6 = value
                End Set
            End Property
            Public Property MT6 As String
                Get
                    If _MT6.NullOrWhiteSpace() Then _MT6 = valor
                    Return _MT6
                End Get
                Set(value As String)
                    _MT6 = value
                End Set
            End Property
            Public Property MAC7 As String
                Get
                    If _MAC7.NullOrWhiteSpace() Then _MAC7 = valor
                    Return _MAC7
                End Get
                Set(value As String)
                    _MAC7 = value
                End Set
            End Property
            Public Property PP7 As String
                Get
                    If _PP7.NullOrWhiteSpace() Then _PP7 = valor
                    Return _PP7
                End Get
                Set(value As String)
                    _PP7 = value
                End Set
            End Property
            Public Property MT7 As String
                Get
                    If _MT7.NullOrWhiteSpace() Then _MT7 = valor
                    Return _MT7
                End Get
                Set(value As String)
                    _MT7 = value
                End Set
            End Property
            Public Property MAC8 As String
                Get
                    If _MAC8.NullOrWhiteSpace() Then _MAC8 = valor
                    Return _MAC8
                End Get
                Set(value As String)
                    _MAC8 = value
                End Set
            End Property
            Public Property PP8 As String
                Get
                    If _PP8.NullOrWhiteSpace() Then _PP8 = valor
                    Return _PP8
                End Get
                Set(value As String)
                    _PP8 = value
                End Set
            End Property
            Public Property MT8 As String
                Get
                    If _MT8.NullOrWhiteSpace() Then _MT8 = valor
                    Return _MT8
                End Get
                Set(value As String)
                    _MT8 = value
                End Set
            End Property
            Public Property MAC9 As String
                Get
                    If _MAC9.NullOrWhiteSpace() Then _MAC9 = valor
                    Return _MAC9
                End Get
                Set(value As String)
                    _MAC9 = value
                End Set
            End Property
            Public Property PP9 As String
                Get
                    If _PP9.NullOrWhiteSpace() Then _PP9 = valor
                    Return _PP9
                End Get
                Set(value As String)
                    _PP9 = value
                End Set
            End Property
            Public Property MT9 As String
                Get
                    If _MT9.NullOrWhiteSpace() Then _MT9 = valor
                    Return _MT9
                End Get
                Set(value As String)
                    _MT9 = value
                End Set
            End Property
            Public Property MAC10 As String
                Get
                    If _MAC10.NullOrWhiteSpace() Then _MAC10 = valor
                    Return _MAC10
                End Get
                Set(value As String)
                    _MAC10 = value
                End Set
            End Property
            Public Property PP10 As String
                Get
                    If _PP10.NullOrWhiteSpace() Then _PP10 = valor
                    Return _PP10
                End Get
                Set(value As String)
                    _PP10 = value
                End Set
            End Property
            Public Property MT10 As String
                Get
                    If _MT10.NullOrWhiteSpace() Then _MT10 = valor
                    Return _MT10
                End Get
                Set(value As String)
                    _MT10 = value
                End Set
            End Property
            Public Property MAC11 As String
                Get
                    If _MAC11.NullOrWhiteSpace() Then _MAC11 = valor
                    Return _MAC11
                End Get
                Set(value As String)
                    _MAC11 = value
                End Set
            End Property
            Public Property PP11 As String
                Get
                    If _PP11.NullOrWhiteSpace() Then _PP11 = valor
                    Return _PP11
                End Get
                Set(value As String)
                    _PP11 = value
                End Set
            End Property
            Public Property MT11 As String
                Get
                    If _MT11.NullOrWhiteSpace() Then _MT11 = valor
                    Return _MT11
                End Get
                Set(value As String)
                    _MT11 = value
                End Set
            End Property
            Public Property MAC12 As String
                Get
                    If _MAC12.NullOrWhiteSpace() Then _MAC12 = valor
                    Return _MAC12
                End Get
                Set(value As String)
                    _MAC12 = value
                End Set
            End Property
            Public Property PP12 As String
                Get
                    If _PP12.NullOrWhiteSpace() Then _PP12 = valor
                    Return _PP12
                End Get
                Set(value As String)
                    _PP12 = value
                End Set
            End Property
            Public Property MT12 As String
                Get
                    If _MT12.NullOrWhiteSpace() Then _MT12 = valor
                    Return _MT12
                End Get
                Set(value As String)
                    _MT12 = value
                End Set
            End Property
            Public Property MAC13 As String
                Get
                    If _MAC13.NullOrWhiteSpace() Then _MAC13 = valor
                    Return _MAC13
                End Get
                Set(value As String)
                    _MAC13 = value
                End Set
            End Property
            Public Property PP13 As String
                Get
                    If _PP13.NullOrWhiteSpace() Then _PP13 = valor
                    Return _PP13
                End Get
                Set(value As String)
                    _PP13 = value
                End Set
            End Property
            Public Property MT13 As String
                Get
                    If _MT13.NullOrWhiteSpace() Then _MT13 = valor
                    Return _MT13
                End Get
                Set(value As String)
                    _MT13 = value
                End Set
            End Property
            Public Property MAC14 As String
                Get
                    If _MAC14.NullOrWhiteSpace() Then _MAC14 = valor
                    Return _MAC14
                End Get
                Set(value As String)
                    _MAC14 = value
                End Set
            End Property
            Public Property PP14 As String
                Get
                    If _PP14.NullOrWhiteSpace() Then _PP14 = valor
                    Return _PP14
                End Get
                Set(value As String)
                    _PP14 = value
                End Set
            End Property
            Public Property MT14 As String
                Get
                    If _MT14.NullOrWhiteSpace() Then _MT14 = valor
                    Return _MT14
                End Get
                Set(value As String)
                    _MT14 = value
                End Set
            End Property
            Public Property MAC15 As String
                Get
                    If _MAC15.NullOrWhiteSpace() Then _MAC15 = valor
                    Return _MAC15
                End Get
                Set(value As String)
                    _MAC15 = value
                End Set
            End Property
            Public Property PP15 As String
                Get
                    If _PP15.NullOrWhiteSpace() Then _PP15 = valor
                    Return _PP15
                End Get
                Set(value As String)
                    _PP15 = value
                End Set
            End Property
            Public Property MT15 As String
                Get
                    If _MT15.NullOrWhiteSpace() Then _MT15 = valor
                    Return _MT15
                End Get
                Set(value As String)
                    _MT15 = value
                End Set
            End Property
            Public Property MAC16 As String
                Get
                    If _MAC16.NullOrWhiteSpace() Then _MAC16 = valor
                    Return _MAC16
                End Get
                Set(value As String)
                    _MAC16 = value
                End Set
            End Property
            Public Property PP16 As String
                Get
                    If _PP16.NullOrWhiteSpace() Then _PP16 = valor
                    Return _PP16
                End Get
                Set(value As String)
                    _PP16 = value
                End Set
            End Property
            Public Property MT16 As String
                Get
                    If _MT16.NullOrWhiteSpace() Then _MT16 = valor
                    Return _MT16
                End Get
                Set(value As String)
                    _MT16 = value
                End Set
            End Property
            Public Property MAC17 As String
                Get
                    If _MAC17.NullOrWhiteSpace() Then _MAC17 = valor
                    Return _MAC17
                End Get
                Set(value As String)
                    _MAC17 = value
                End Set
            End Property
            Public Property PP17 As String
                Get
                    If _PP17.NullOrWhiteSpace() Then _PP17 = valor
                    Return _PP17
                End Get
                Set(value As String)
                    _PP17 = value
                End Set
            End Property
            Public Property MT17 As String
                Get
                    If _MT17.NullOrWhiteSpace() Then _MT17 = valor
                    Return _MT17
                End Get
                Set(value As String)
                    _MT17 = value
                End Set
            End Property
            Public Property MAC18 As String
                Get
                    If _MAC18.NullOrWhiteSpace() Then _MAC18 = valor
                    Return _MAC18
                End Get
                Set(value As String)
                    _MAC18 = value
                End Set
            End Property
            Public Property PP18 As String
                Get
                    If _PP18.NullOrWhiteSpace() Then _PP18 = valor
                    Return _PP18
                End Get
                Set(value As String)
                    _PP18 = value
                End Set
            End Property
            Public Property MT18 As String
                Get
                    If _MT18.NullOrWhiteSpace() Then _MT18 = valor
                    Return _MT18
                End Get
                Set(value As String)
                    _MT18 = value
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
        End Class
    End Class
End Class
End Namespace
