Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN15F
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Disciplina
            Public Property Disc17doCabecalho As String
            Public Property Disc18doCabecalho As String
        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            Public Property ComSombreado As Boolean = True

#Region " NO1 "
            Private _MAC1 As String
            Private _CPP1 As String
            Private _CT1 As String
            Private _MAC2 As String
            Private _CPP2 As String
            Private _CT2 As String
            Private _MAC3 As String
            Private _CPP3 As String
            Private _CT3 As String
            Private _MAC4 As String
            Private _CPP4 As String
            Private _CT4 As String
            Private _MAC5 As String
            Private _CPP5 As String
            Private _CT5 As String
            Private _MAC6 As String
            Private _CPP6 As String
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
            Private _CPE1 As String
            Private _CPE2 As String
            Private _CPE3 As String
            Private _CPE4 As String
            Private _CPE5 As String
            Private _CPE6 As String
            Private _CPE7 As String
            Private _CPE8 As String
            Private _CPE9 As String
            Private _CPE10 As String
            Private _CPE11 As String
            Private _CPE12 As String
            Private _CPE13 As String
            Private _CPE14 As String
            Private _CPE15 As String
            Private _CPE16 As String
            Private _CF1 As String
            Private _CF2 As String
            Private _CF3 As String
            Private _CF4 As String
            Private _CF5 As String
            Private _CF6 As String
            Private _CF7 As String
            Private _CF8 As String
            Private _CF9 As String
            Private _CF10 As String
            Private _CF11 As String
            Private _CF12 As String
            Private _CF13 As String
            Private _CF14 As String
            Private _CF15 As String
            Private _CF16 As String
            Private _CF17 As String
            Private _CF18 As String
            Private _CPE17 As String
            Private _CPE18 As String
            Private _CAP1 As String
            Private _CAP2 As String
            Private _CAP3 As String
            Private _CAP4 As String
            Private _CAP5 As String
            Private _CAP6 As String
            Private _CAP7 As String
            Private _CAP8 As String
            Private _CAP9 As String
            Private _CAP10 As String
            Private _CAP11 As String
            Private _CAP12 As String
            Private _CAP13 As String
            Private _CAP14 As String
            Private _CAP15 As String
            Private _CAP16 As String
            Private _CAP17 As String
            Private _CAP18 As String
            Public Property MAC1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC1) Then _MAC1 = valor
                    Return _MAC1
                End Get
                Set(value As String)
                    _MAC1 = value
                End Set
            End Property
            Public Property CPP1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP1) Then _CPP1 = valor
                    Return _CPP1
                End Get
                Set(value As String)
                    _CPP1 = value
                End Set
            End Property
            Public Property CT1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT1) Then _CT1 = valor
                    Return _CT1
                End Get
                Set(value As String)
                    _CT1 = value
                End Set
            End Property
            Public Property MAC2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC2) Then _MAC2 = valor
                    Return _MAC2
                End Get
                Set(value As String)
                    _MAC2 = value
                End Set
            End Property
            Public Property CPP2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP2) Then _CPP2 = valor
                    Return _CPP2
                End Get
                Set(value As String)
                    _CPP2 = value
                End Set
            End Property
            Public Property CT2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT2) Then _CT2 = valor
                    Return _CT2
                End Get
                Set(value As String)
                    _CT2 = value
                End Set
            End Property
            Public Property MAC3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC3) Then _MAC3 = valor
                    Return _MAC3
                End Get
                Set(value As String)
                    _MAC3 = value
                End Set
            End Property
            Public Property CPP3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP3) Then _CPP3 = valor
                    Return _CPP3
                End Get
                Set(value As String)
                    _CPP3 = value
                End Set
            End Property
            Public Property CT3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT3) Then _CT3 = valor
                    Return _CT3
                End Get
                Set(value As String)
                    _CT3 = value
                End Set
            End Property
            Public Property MAC4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC4) Then _MAC4 = valor
                    Return _MAC4
                End Get
                Set(value As String)
                    _MAC4 = value
                End Set
            End Property
            Public Property CPP4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP4) Then _CPP4 = valor
                    Return _CPP4
                End Get
                Set(value As String)
                    _CPP4 = value
                End Set
            End Property
            Public Property CT4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT4) Then _CT4 = valor
                    Return _CT4
                End Get
                Set(value As String)
                    _CT4 = value
                End Set
            End Property
            Public Property MAC5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC5) Then _MAC5 = valor
                    Return _MAC5
                End Get
                Set(value As String)
                    _MAC5 = value
                End Set
            End Property
            Public Property CPP5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP5) Then _CPP5 = valor
                    Return _CPP5
                End Get
                Set(value As String)
                    _CPP5 = value
                End Set
            End Property
            Public Property CT5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT5) Then _CT5 = valor
                    Return _CT5
                End Get
                Set(value As String)
                    _CT5 = value
                End Set
            End Property
            Public Property MAC6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC6) Then _MAC6 = valor
                    Return _MAC6
                End Get
                Set(value As String)
                    _MAC6 = value
                End Set
            End Property
            Public Property CPP6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP6) Then _CPP6 = valor
                    Return _CPP6
                End Get
                Set(value As String)
                    _CPP6 = value
                End Set
            End Property
            Public Property CT6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT6) Then _CT6 = valor
                    Return _CT6
                End Get
                Set(value As String)
                    _CT6 = value
                End Set
            End Property
            Public Property MAC7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC7) Then _MAC7 = valor
                    Return _MAC7
                End Get
                Set(value As String)
                    _MAC7 = value
                End Set
            End Property
            Public Property CPP7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP7) Then _CPP7 = valor
                    Return _CPP7
                End Get
                Set(value As String)
                    _CPP7 = value
                End Set
            End Property
            Public Property CT7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT7) Then _CT7 = valor
                    Return _CT7
                End Get
                Set(value As String)
                    _CT7 = value
                End Set
            End Property
            Public Property MAC8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC8) Then _MAC8 = valor
                    Return _MAC8
                End Get
                Set(value As String)
                    _MAC8 = value
                End Set
            End Property
            Public Property CPP8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP8) Then _CPP8 = valor
                    Return _CPP8
                End Get
                Set(value As String)
                    _CPP8 = value
                End Set
            End Property
            Public Property CT8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT8) Then _CT8 = valor
                    Return _CT8
                End Get
                Set(value As String)
                    _CT8 = value
                End Set
            End Property
            Public Property MAC9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC9) Then _MAC9 = valor
                    Return _MAC9
                End Get
                Set(value As String)
                    _MAC9 = value
                End Set
            End Property
            Public Property CPP9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP9) Then _CPP9 = valor
                    Return _CPP9
                End Get
                Set(value As String)
                    _CPP9 = value
                End Set
            End Property
            Public Property CT9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT9) Then _CT9 = valor
                    Return _CT9
                End Get
                Set(value As String)
                    _CT9 = value
                End Set
            End Property
            Public Property MAC10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC10) Then _MAC10 = valor
                    Return _MAC10
                End Get
                Set(value As String)
                    _MAC10 = value
                End Set
            End Property
            Public Property CPP10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP10) Then _CPP10 = valor
                    Return _CPP10
                End Get
                Set(value As String)
                    _CPP10 = value
                End Set
            End Property
            Public Property CT10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT10) Then _CT10 = valor
                    Return _CT10
                End Get
                Set(value As String)
                    _CT10 = value
                End Set
            End Property
            Public Property MAC11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC11) Then _MAC11 = valor
                    Return _MAC11
                End Get
                Set(value As String)
                    _MAC11 = value
                End Set
            End Property
            Public Property CPP11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP11) Then _CPP11 = valor
                    Return _CPP11
                End Get
                Set(value As String)
                    _CPP11 = value
                End Set
            End Property
            Public Property CT11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT11) Then _CT11 = valor
                    Return _CT11
                End Get
                Set(value As String)
                    _CT11 = value
                End Set
            End Property
            Public Property MAC12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC12) Then _MAC12 = valor
                    Return _MAC12
                End Get
                Set(value As String)
                    _MAC12 = value
                End Set
            End Property
            Public Property CPP12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP12) Then _CPP12 = valor
                    Return _CPP12
                End Get
                Set(value As String)
                    _CPP12 = value
                End Set
            End Property
            Public Property CT12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT12) Then _CT12 = valor
                    Return _CT12
                End Get
                Set(value As String)
                    _CT12 = value
                End Set
            End Property
            Public Property MAC13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC13) Then _MAC13 = valor
                    Return _MAC13
                End Get
                Set(value As String)
                    _MAC13 = value
                End Set
            End Property
            Public Property CPP13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP13) Then _CPP13 = valor
                    Return _CPP13
                End Get
                Set(value As String)
                    _CPP13 = value
                End Set
            End Property
            Public Property CT13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT13) Then _CT13 = valor
                    Return _CT13
                End Get
                Set(value As String)
                    _CT13 = value
                End Set
            End Property
            Public Property MAC14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC14) Then _MAC14 = valor
                    Return _MAC14
                End Get
                Set(value As String)
                    _MAC14 = value
                End Set
            End Property
            Public Property CPP14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP14) Then _CPP14 = valor
                    Return _CPP14
                End Get
                Set(value As String)
                    _CPP14 = value
                End Set
            End Property
            Public Property CT14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT14) Then _CT14 = valor
                    Return _CT14
                End Get
                Set(value As String)
                    _CT14 = value
                End Set
            End Property
            Public Property MAC15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC15) Then _MAC15 = valor
                    Return _MAC15
                End Get
                Set(value As String)
                    _MAC15 = value
                End Set
            End Property
            Public Property CPP15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP15) Then _CPP15 = valor
                    Return _CPP15
                End Get
                Set(value As String)
                    _CPP15 = value
                End Set
            End Property
            Public Property CT15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT15) Then _CT15 = valor
                    Return _CT15
                End Get
                Set(value As String)
                    _CT15 = value
                End Set
            End Property
            Public Property MAC16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC16) Then _MAC16 = valor
                    Return _MAC16
                End Get
                Set(value As String)
                    _MAC16 = value
                End Set
            End Property
            Public Property CPP16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP16) Then _CPP16 = valor
                    Return _CPP16
                End Get
                Set(value As String)
                    _CPP16 = value
                End Set
            End Property
            Public Property CT16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT16) Then _CT16 = valor
                    Return _CT16
                End Get
                Set(value As String)
                    _CT16 = value
                End Set
            End Property
            Public Property MAC17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC17) Then _MAC17 = valor
                    Return _MAC17
                End Get
                Set(value As String)
                    _MAC17 = value
                End Set
            End Property
            Public Property CPP17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP17) Then _CPP17 = valor
                    Return _CPP17
                End Get
                Set(value As String)
                    _CPP17 = value
                End Set
            End Property
            Public Property CT17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT17) Then _CT17 = valor
                    Return _CT17
                End Get
                Set(value As String)
                    _CT17 = value
                End Set
            End Property
            Public Property MAC18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_MAC18) Then _MAC18 = valor
                    Return _MAC18
                End Get
                Set(value As String)
                    _MAC18 = value
                End Set
            End Property
            Public Property CPP18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPP18) Then _CPP18 = valor
                    Return _CPP18
                End Get
                Set(value As String)
                    _CPP18 = value
                End Set
            End Property
            Public Property CT18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CT18) Then _CT18 = valor
                    Return _CT18
                End Get
                Set(value As String)
                    _CT18 = value
                End Set
            End Property
            Public Property CPE1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE1) Then _CPE1 = valor
                    Return _CPE1
                End Get
                Set(value As String)
                    _CPE1 = value
                End Set
            End Property
            Public Property CPE2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE2) Then _CPE2 = valor
                    Return _CPE2
                End Get
                Set(value As String)
                    _CPE2 = value
                End Set
            End Property
            Public Property CPE3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE3) Then _CPE3 = valor
                    Return _CPE3
                End Get
                Set(value As String)
                    _CPE3 = value
                End Set
            End Property
            Public Property CPE4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE4) Then _CPE4 = valor
                    Return _CPE4
                End Get
                Set(value As String)
                    _CPE4 = value
                End Set
            End Property
            Public Property CPE5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE5) Then _CPE5 = valor
                    Return _CPE5
                End Get
                Set(value As String)
                    _CPE5 = value
                End Set
            End Property
            Public Property CPE6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE6) Then _CPE6 = valor
                    Return _CPE6
                End Get
                Set(value As String)
                    _CPE6 = value
                End Set
            End Property
            Public Property CPE7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE7) Then _CPE7 = valor
                    Return _CPE7
                End Get
                Set(value As String)
                    _CPE7 = value
                End Set
            End Property
            Public Property CPE8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE8) Then _CPE8 = valor
                    Return _CPE8
                End Get
                Set(value As String)
                    _CPE8 = value
                End Set
            End Property
            Public Property CPE9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE9) Then _CPE9 = valor
                    Return _CPE9
                End Get
                Set(value As String)
                    _CPE9 = value
                End Set
            End Property
            Public Property CPE10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE10) Then _CPE10 = valor
                    Return _CPE10
                End Get
                Set(value As String)
                    _CPE10 = value
                End Set
            End Property
            Public Property CPE11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE11) Then _CPE11 = valor
                    Return _CPE11
                End Get
                Set(value As String)
                    _CPE11 = value
                End Set
            End Property
            Public Property CPE12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE12) Then _CPE12 = valor
                    Return _CPE12
                End Get
                Set(value As String)
                    _CPE12 = value
                End Set
            End Property
            Public Property CPE13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE13) Then _CPE13 = valor
                    Return _CPE13
                End Get
                Set(value As String)
                    _CPE13 = value
                End Set
            End Property
            Public Property CPE14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE14) Then _CPE14 = valor
                    Return _CPE14
                End Get
                Set(value As String)
                    _CPE14 = value
                End Set
            End Property
            Public Property CPE15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE15) Then _CPE15 = valor
                    Return _CPE15
                End Get
                Set(value As String)
                    _CPE15 = value
                End Set
            End Property
            Public Property CPE16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE16) Then _CPE16 = valor
                    Return _CPE16
                End Get
                Set(value As String)
                    _CPE16 = value
                End Set
            End Property
            Public Property CF1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF1) Then _CF1 = valor
                    Return _CF1
                End Get
                Set(value As String)
                    _CF1 = value
                End Set
            End Property
            Public Property CF2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF2) Then _CF2 = valor
                    Return _CF2
                End Get
                Set(value As String)
                    _CF2 = value
                End Set
            End Property
            Public Property CF3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF3) Then _CF3 = valor
                    Return _CF3
                End Get
                Set(value As String)
                    _CF3 = value
                End Set
            End Property
            Public Property CF4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF4) Then _CF4 = valor
                    Return _CF4
                End Get
                Set(value As String)
                    _CF4 = value
                End Set
            End Property
            Public Property CF5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF5) Then _CF5 = valor
                    Return _CF5
                End Get
                Set(value As String)
                    _CF5 = value
                End Set
            End Property
            Public Property CF6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF6) Then _CF6 = valor
                    Return _CF6
                End Get
                Set(value As String)
                    _CF6 = value
                End Set
            End Property
            Public Property CF7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF7) Then _CF7 = valor
                    Return _CF7
                End Get
                Set(value As String)
                    _CF7 = value
                End Set
            End Property
            Public Property CF8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF8) Then _CF8 = valor
                    Return _CF8
                End Get
                Set(value As String)
                    _CF8 = value
                End Set
            End Property
            Public Property CF9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF9) Then _CF9 = valor
                    Return _CF9
                End Get
                Set(value As String)
                    _CF9 = value
                End Set
            End Property
            Public Property CF10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF10) Then _CF10 = valor
                    Return _CF10
                End Get
                Set(value As String)
                    _CF10 = value
                End Set
            End Property
            Public Property CF11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF11) Then _CF11 = valor
                    Return _CF11
                End Get
                Set(value As String)
                    _CF11 = value
                End Set
            End Property
            Public Property CF12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF12) Then _CF12 = valor
                    Return _CF12
                End Get
                Set(value As String)
                    _CF12 = value
                End Set
            End Property
            Public Property CF13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF13) Then _CF13 = valor
                    Return _CF13
                End Get
                Set(value As String)
                    _CF13 = value
                End Set
            End Property
            Public Property CF14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF14) Then _CF14 = valor
                    Return _CF14
                End Get
                Set(value As String)
                    _CF14 = value
                End Set
            End Property
            Public Property CF15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF15) Then _CF15 = valor
                    Return _CF15
                End Get
                Set(value As String)
                    _CF15 = value
                End Set
            End Property
            Public Property CF16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF16) Then _CF16 = valor
                    Return _CF16
                End Get
                Set(value As String)
                    _CF16 = value
                End Set
            End Property
            Public Property CF17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF17) Then _CF17 = valor
                    Return _CF17
                End Get
                Set(value As String)
                    _CF17 = value
                End Set
            End Property
            Public Property CF18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CF18) Then _CF18 = valor
                    Return _CF18
                End Get
                Set(value As String)
                    _CF18 = value
                End Set
            End Property
            Public Property CPE17 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE17) Then _CPE17 = valor
                    Return _CPE17
                End Get
                Set(value As String)
                    _CPE17 = value
                End Set
            End Property
            Public Property CPE18 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CPE18) Then _CPE18 = valor
                    Return _CPE18
                End Get
                Set(value As String)
                    _CPE18 = value
                End Set
            End Property
            Public Property CAP1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP1) Then _CAP1 = valor
                    Return _CAP1
                End Get
                Set(value As String)
                    _CAP1 = value
                End Set
            End Property
            Public Property CAP2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP2) Then _CAP2 = valor
                    Return _CAP2
                End Get
                Set(value As String)
                    _CAP2 = value
                End Set
            End Property
            Public Property CAP3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP3) Then _CAP3 = valor
                    Return _CAP3
                End Get
                Set(value As String)
                    _CAP3 = value
                End Set
            End Property
            Public Property CAP4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP4) Then _CAP4 = valor
                    Return _CAP4
                End Get
                Set(value As String)
                    _CAP4 = value
                End Set
            End Property
            Public Property CAP5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP5) Then _CAP5 = valor
                    Return _CAP5
                End Get
                Set(value As String)
                    _CAP5 = value
                End Set
            End Property
            Public Property CAP6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP6) Then _CAP6 = valor
                    Return _CAP6
                End Get
                Set(value As String)
                    _CAP6 = value
                End Set
            End Property
            Public Property CAP7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP7) Then _CAP7 = valor
                    Return _CAP7
                End Get
                Set(value As String)
                    _CAP7 = value
                End Set
            End Property
            Public Property CAP8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP8) Then _CAP8 = valor
                    Return _CAP8
                End Get
                Set(value As String)
                    _CAP8 = value
                End Set
            End Property
            Public Property CAP9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP9) Then _CAP9 = valor
                    Return _CAP9
                End Get
                Set(value As String)
                    _CAP9 = value
                End Set
            End Property
            Public Property CAP10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP10) Then _CAP10 = valor
                    Return _CAP10
                End Get
                Set(value As String)
                    _CAP10 = value
                End Set
            End Property
            Public Property CAP11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP11) Then _CAP11 = valor
                    Return _CAP11
                End Get
                Set(value As String)
                    _CAP11 = value
                End Set
            End Property
            Public Property CAP12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP12) Then _CAP12 = valor
                    Return _CAP12
                End Get
                Set(value As String)
                    _CAP12 = value
                End Set
            End Property
            Public Property CAP13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP13) Then _CAP13 = valor
                    Return _CAP13
                End Get
                Set(value As String)
                    _CAP13 = value
                End Set
            End Property
            Public Property CAP14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP14) Then _CAP14 = valor
                    Return _CAP14
                End Get
                Set(value As String)
                    _CAP14 = value
                End Set
            End Property
            Public Property CAP15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CAP15) Then _CAP15 = valor
                    Return _CAP15
                End Get
                Set(value As String)
                    _CAP15 = value
                End Set
            End Property
#End Region

            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String
        End Class
    End Class

End Class
End Namespace
