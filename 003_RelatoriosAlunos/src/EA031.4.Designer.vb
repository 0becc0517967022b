Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EA031
    Inherits Telerik.Reporting.Report

    Partial Class Formula

        Partial Class Nota
            Inherits Formula.Disciplina

            Public Property FJ14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ14) Then _FJ14 = valor
                    Return _FJ14
                End Get
                Set(value As String)
                    _FJ14 = value
                End Set
            End Property
            Public Property FI14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI14) Then _FI14 = valor
                    Return _FI14
                End Get
                Set(value As String)
                    _FI14 = value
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
            Public Property FJ15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ15) Then _FJ15 = valor
                    Return _FJ15
                End Get
                Set(value As String)
                    _FJ15 = value
                End Set
            End Property
            Public Property FI15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI15) Then _FI15 = valor
                    Return _FI15
                End Get
                Set(value As String)
                    _FI15 = value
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
            Public Property FJ16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FJ16) Then _FJ16 = valor
                    Return _FJ16
                End Get
                Set(value As String)
                    _FJ16 = value
                End Set
            End Property
            Public Property FI16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_FI16) Then _FI16 = valor
                    Return _FI16
                End Get
                Set(value As String)
                    _FI16 = value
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


            Public Property GR1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR1) Then _GR1 = valor
                    Return _GR1
                End Get
                Set(value As String)
                    _GR1 = value
                End Set
            End Property
            Public Property GR2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR2) Then _GR2 = valor
                    Return _GR2
                End Get
                Set(value As String)
                    _GR2 = value
                End Set
            End Property
            Public Property GR3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR3) Then _GR3 = valor
                    Return _GR3
                End Get
                Set(value As String)
                    _GR3 = value
                End Set
            End Property
            Public Property GR4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR4) Then _GR4 = valor
                    Return _GR4
                End Get
                Set(value As String)
                    _GR4 = value
                End Set
            End Property
            Public Property GR5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR5) Then _GR5 = valor
                    Return _GR5
                End Get
                Set(value As String)
                    _GR5 = value
                End Set
            End Property
            Public Property GR6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR6) Then _GR6 = valor
                    Return _GR6
                End Get
                Set(value As String)
                    _GR6 = value
                End Set
            End Property
            Public Property GR7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR7) Then _GR7 = valor
                    Return _GR7
                End Get
                Set(value As String)
                    _GR7 = value
                End Set
            End Property
            Public Property GR8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR8) Then _GR8 = valor
                    Return _GR8
                End Get
                Set(value As String)
                    _GR8 = value
                End Set
            End Property
            Public Property GR9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR9) Then _GR9 = valor
                    Return _GR9
                End Get
                Set(value As String)
                    _GR9 = value
                End Set
            End Property
            Public Property GR10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR10) Then _GR10 = valor
                    Return _GR10
                End Get
                Set(value As String)
                    _GR10 = value
                End Set
            End Property
            Public Property GR11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR11) Then _GR11 = valor
                    Return _GR11
                End Get
                Set(value As String)
                    _GR11 = value
                End Set
            End Property
            Public Property GR12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR12) Then _GR12 = valor
                    Return _GR12
                End Get
                Set(value As String)
                    _GR12 = value
                End Set
            End Property
            Public Property GR13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR13) Then _GR13 = valor
                    Return _GR13
                End Get
                Set(value As String)
                    _GR13 = value
                End Set
            End Property
            Public Property GR14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR14) Then _GR14 = valor
                    Return _GR14
                End Get
                Set(value As String)
                    _GR14 = value
                End Set
            End Property
            Public Property GR15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR15) Then _GR15 = valor
                    Return _GR15
                End Get
                Set(value As String)
                    _GR15 = value
                End Set
            End Property
            Public Property GR16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_GR16) Then _GR16 = valor
                    Return _GR16
                End Get
                Set(value As String)
                    _GR16 = value
                End Set
            End Property

            Public Property CD1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD1) Then _CD1 = valor
                    Return _CD1
                End Get
                Set(value As String)
                    _CD1 = value
                End Set
            End Property
            Public Property CD2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD2) Then _CD2 = valor
                    Return _CD2
                End Get
                Set(value As String)
                    _CD2 = value
                End Set
            End Property
            Public Property CD3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD3) Then _CD3 = valor
                    Return _CD3
                End Get
                Set(value As String)
                    _CD3 = value
                End Set
            End Property
            Public Property CD4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD4) Then _CD4 = valor
                    Return _CD4
                End Get
                Set(value As String)
                    _CD4 = value
                End Set
            End Property
            Public Property CD5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD5) Then _CD5 = valor
                    Return _CD5
                End Get
                Set(value As String)
                    _CD5 = value
                End Set
            End Property
            Public Property CD6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD6) Then _CD6 = valor
                    Return _CD6
                End Get
                Set(value As String)
                    _CD6 = value
                End Set
            End Property
            Public Property CD7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD7) Then _CD7 = valor
                    Return _CD7
                End Get
                Set(value As String)
                    _CD7 = value
                End Set
            End Property
            Public Property CD8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD8) Then _CD8 = valor
                    Return _CD8
                End Get
                Set(value As String)
                    _CD8 = value
                End Set
            End Property
            Public Property CD9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD9) Then _CD9 = valor
                    Return _CD9
                End Get
                Set(value As String)
                    _CD9 = value
                End Set
            End Property
            Public Property CD10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD10) Then _CD10 = valor
                    Return _CD10
                End Get
                Set(value As String)
                    _CD10 = value
                End Set
            End Property
            Public Property CD11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD11) Then _CD11 = valor
                    Return _CD11
                End Get
                Set(value As String)
                    _CD11 = value
                End Set
            End Property
            Public Property CD12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD12) Then _CD12 = valor
                    Return _CD12
                End Get
                Set(value As String)
                    _CD12 = value
                End Set
            End Property
            Public Property CD13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD13) Then _CD13 = valor
                    Return _CD13
                End Get
                Set(value As String)
                    _CD13 = value
                End Set
            End Property
            Public Property CD14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD14) Then _CD14 = valor
                    Return _CD14
                End Get
                Set(value As String)
                    _CD14 = value
                End Set
            End Property
            Public Property CD15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD15) Then _CD15 = valor
                    Return _CD15
                End Get
                Set(value As String)
                    _CD15 = value
                End Set
            End Property
            Public Property CD16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_CD16) Then _CD16 = valor
                    Return _CD16
                End Get
                Set(value As String)
                    _CD16 = value
                End Set
            End Property


            Public Property Averbamentos As String
            Public Property Num_Matricula As String
            Public Property Nome As String
        End Class

        Partial Class Nivel
            Inherits Formula.Disciplina

            Private _Disc1 As String
            Private _Disc2 As String
            Private _Disc3 As String
            Private _Disc4 As String
            Private _Disc5 As String
            Private _Disc6 As String
            Private _Disc7 As String
            Private _Disc8 As String
            Private _Disc9 As String
            Private _Disc10 As String
            Private _Disc11 As String
            Private _Disc12 As String
            Private _Disc13 As String
            Private _Disc14 As String
            Private _Disc15 As String
            Private _Disc16 As String

            Public Property Disc1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc1) Then _Disc1 = "0"
                    Return _Disc1
                End Get
                Set(value As String)
                    _Disc1 = value
                End Set
            End Property
            Public Property Disc2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc2) Then _Disc2 = "0"
                    Return _Disc2
                End Get
                Set(value As String)
                    _Disc2 = value
                End Set
            End Property
            Public Property Disc3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc3) Then _Disc3 = "0"
                    Return _Disc3
                End Get
                Set(value As String)
                    _Disc3 = value
                End Set
            End Property
            Public Property Disc4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc4) Then _Disc4 = "0"
                    Return _Disc4
                End Get
                Set(value As String)
                    _Disc4 = value
                End Set
            End Property
            Public Property Disc5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc5) Then _Disc5 = "0"
                    Return _Disc5
                End Get
                Set(value As String)
                    _Disc5 = value
                End Set
            End Property
            Public Property Disc6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc6) Then _Disc6 = "0"
                    Return _Disc6
                End Get
                Set(value As String)
                    _Disc6 = value
                End Set
            End Property
            Public Property Disc7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc7) Then _Disc7 = "0"
                    Return _Disc7
                End Get
                Set(value As String)
                    _Disc7 = value
                End Set
            End Property
            Public Property Disc8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc8) Then _Disc8 = "0"
                    Return _Disc8
                End Get
                Set(value As String)
                    _Disc8 = value
                End Set
            End Property
            Public Property Disc9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc9) Then _Disc9 = "0"
                    Return _Disc9
                End Get
                Set(value As String)
                    _Disc9 = value
                End Set
            End Property
            Public Property Disc10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc10) Then _Disc10 = "0"
                    Return _Disc10
                End Get
                Set(value As String)
                    _Disc10 = value
                End Set
            End Property
            Public Property Disc11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc11) Then _Disc11 = "0"
                    Return _Disc11
                End Get
                Set(value As String)
                    _Disc11 = value
                End Set
            End Property
            Public Property Disc12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc12) Then _Disc12 = "0"
                    Return _Disc12
                End Get
                Set(value As String)
                    _Disc12 = value
                End Set
            End Property
            Public Property Disc13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc13) Then _Disc13 = "0"
                    Return _Disc13
                End Get
                Set(value As String)
                    _Disc13 = value
                End Set
            End Property
            Public Property Disc14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc14) Then _Disc14 = "0"
                    Return _Disc14
                End Get
                Set(value As String)
                    _Disc14 = value
                End Set
            End Property
            Public Property Disc15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc15) Then _Disc15 = "0"
                    Return _Disc15
                End Get
                Set(value As String)
                    _Disc15 = value
                End Set
            End Property
            Public Property Disc16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_Disc16) Then _Disc16 = "0"
                    Return _Disc16
                End Get
                Set(value As String)
                    _Disc16 = value
                End Set
            End Property
            Public Property Niveis As String

        End Class

        Partial Class Percentagem

            Private _TN_Disc1 As String
            Private _TN_Disc2 As String
            Private _TN_Disc3 As String
            Private _TN_Disc4 As String
            Private _TN_Disc5 As String
            Private _TN_Disc6 As String
            Private _TN_Disc7 As String
            Private _TN_Disc8 As String
            Private _TN_Disc9 As String
            Private _TN_Disc10 As String
            Private _TN_Disc11 As String
            Private _TN_Disc12 As String
            Private _TN_Disc13 As String
            Private _TN_Disc14 As String
            Private _TN_Disc15 As String
            Private _TN_Disc16 As String
            Private _PN_Disc1 As String
            Private _PN_Disc2 As String
            Private _PN_Disc3 As String
            Private _PN_Disc4 As String
            Private _PN_Disc5 As String
            Private _PN_Disc6 As String
            Private _PN_Disc7 As String
            Private _PN_Disc8 As String
            Private _PN_Disc9 As String
            Private _PN_Disc10 As String
            Private _PN_Disc11 As String
            Private _PN_Disc12 As String
            Private _PN_Disc13 As String
            Private _PN_Disc14 As String
            Private _PN_Disc15 As String
            Private _PN_Disc16 As String
            Private _TP_Disc1 As String
            Private _TP_Disc2 As String
            Private _TP_Disc3 As String
            Private _TP_Disc4 As String
            Private _TP_Disc5 As String
            Private _TP_Disc6 As String
            Private _TP_Disc7 As String
            Private _TP_Disc8 As String
            Private _TP_Disc9 As String
            Private _TP_Disc10 As String
            Private _TP_Disc11 As String
            Private _TP_Disc12 As String
            Private _TP_Disc13 As String
            Private _TP_Disc14 As String
            Private _TP_Disc15 As String
            Private _TP_Disc16 As String
            Private _PP_Disc1 As String
            Private _PP_Disc2 As String
            Private _PP_Disc3 As String
            Private _PP_Disc4 As String
            Private _PP_Disc5 As String
            Private _PP_Disc6 As String
            Private _PP_Disc7 As String
            Private _PP_Disc8 As String
            Private _PP_Disc9 As String
            Private _PP_Disc10 As String
            Private _PP_Disc11 As String
            Private _PP_Disc12 As String
            Private _PP_Disc13 As String
            Private _PP_Disc14 As String
            Private _PP_Disc15 As String
            Private _PP_Disc16 As String

            Public Property TN_Disc1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc1) Then _TN_Disc1 = "0"
                    Return _TN_Disc1
                End Get
                Set(value As String)
                    _TN_Disc1 = value
                End Set
            End Property
            Public Property TN_Disc2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc2) Then _TN_Disc2 = "0"
                    Return _TN_Disc2
                End Get
                Set(value As String)
                    _TN_Disc2 = value
                End Set
            End Property
            Public Property TN_Disc3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc3) Then _TN_Disc3 = "0"
                    Return _TN_Disc3
                End Get
                Set(value As String)
                    _TN_Disc3 = value
                End Set
            End Property
            Public Property TN_Disc4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc4) Then _TN_Disc4 = "0"
                    Return _TN_Disc4
                End Get
                Set(value As String)
                    _TN_Disc4 = value
                End Set
            End Property
            Public Property TN_Disc5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc5) Then _TN_Disc5 = "0"
                    Return _TN_Disc5
                End Get
                Set(value As String)
                    _TN_Disc5 = value
                End Set
            End Property
            Public Property TN_Disc6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc6) Then _TN_Disc6 = "0"
                    Return _TN_Disc6
                End Get
                Set(value As String)
                    _TN_Disc6 = value
                End Set
            End Property
            Public Property TN_Disc7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc7) Then _TN_Disc7 = "0"
                    Return _TN_Disc7
                End Get
                Set(value As String)
                    _TN_Disc7 = value
                End Set
            End Property
            Public Property TN_Disc8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc8) Then _TN_Disc8 = "0"
                    Return _TN_Disc8
                End Get
                Set(value As String)
                    _TN_Disc8 = value
                End Set
            End Property
            Public Property TN_Disc9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc9) Then _TN_Disc9 = "0"
                    Return _TN_Disc9
                End Get
                Set(value As String)
                    _TN_Disc9 = value
                End Set
            End Property
            Public Property TN_Disc10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc10) Then _TN_Disc10 = "0"
                    Return _TN_Disc10
                End Get
                Set(value As String)
                    _TN_Disc10 = value
                End Set
            End Property
            Public Property TN_Disc11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc11) Then _TN_Disc11 = "0"
                    Return _TN_Disc11
                End Get
                Set(value As String)
                    _TN_Disc11 = value
                End Set
            End Property
            Public Property TN_Disc12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc12) Then _TN_Disc12 = "0"
                    Return _TN_Disc12
                End Get
                Set(value As String)
                    _TN_Disc12 = value
                End Set
            End Property
            Public Property TN_Disc13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc13) Then _TN_Disc13 = "0"
                    Return _TN_Disc13
                End Get
                Set(value As String)
                    _TN_Disc13 = value
                End Set
            End Property
            Public Property TN_Disc14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc14) Then _TN_Disc14 = "0"
                    Return _TN_Disc14
                End Get
                Set(value As String)
                    _TN_Disc14 = value
                End Set
            End Property
            Public Property TN_Disc15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc15) Then _TN_Disc15 = "0"
                    Return _TN_Disc15
                End Get
                Set(value As String)
                    _TN_Disc15 = value
                End Set
            End Property
            Public Property TN_Disc16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TN_Disc16) Then _TN_Disc16 = "0"
                    Return _TN_Disc16
                End Get
                Set(value As String)
                    _TN_Disc16 = value
                End Set
            End Property
            Public Property PN_Disc1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc1) Then _PN_Disc1 = "0"
                    Return _PN_Disc1
                End Get
                Set(value As String)
                    _PN_Disc1 = value
                End Set
            End Property
            Public Property PN_Disc2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc2) Then _PN_Disc2 = "0"
                    Return _PN_Disc2
                End Get
                Set(value As String)
                    _PN_Disc2 = value
                End Set
            End Property
            Public Property PN_Disc3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc3) Then _PN_Disc3 = "0"
                    Return _PN_Disc3
                End Get
                Set(value As String)
                    _PN_Disc3 = value
                End Set
            End Property
            Public Property PN_Disc4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc4) Then _PN_Disc4 = "0"
                    Return _PN_Disc4
                End Get
                Set(value As String)
                    _PN_Disc4 = value
                End Set
            End Property
            Public Property PN_Disc5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc5) Then _PN_Disc5 = "0"
                    Return _PN_Disc5
                End Get
                Set(value As String)
                    _PN_Disc5 = value
                End Set
            End Property
            Public Property PN_Disc6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc6) Then _PN_Disc6 = "0"
                    Return _PN_Disc6
                End Get
                Set(value As String)
                    _PN_Disc6 = value
                End Set
            End Property
            Public Property PN_Disc7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc7) Then _PN_Disc7 = "0"
                    Return _PN_Disc7
                End Get
                Set(value As String)
                    _PN_Disc7 = value
                End Set
            End Property
            Public Property PN_Disc8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc8) Then _PN_Disc8 = "0"
                    Return _PN_Disc8
                End Get
                Set(value As String)
                    _PN_Disc8 = value
                End Set
            End Property
            Public Property PN_Disc9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc9) Then _PN_Disc9 = "0"
                    Return _PN_Disc9
                End Get
                Set(value As String)
                    _PN_Disc9 = value
                End Set
            End Property
            Public Property PN_Disc10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc10) Then _PN_Disc10 = "0"
                    Return _PN_Disc10
                End Get
                Set(value As String)
                    _PN_Disc10 = value
                End Set
            End Property
            Public Property PN_Disc11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc11) Then _PN_Disc11 = "0"
                    Return _PN_Disc11
                End Get
                Set(value As String)
                    _PN_Disc11 = value
                End Set
            End Property
            Public Property PN_Disc12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc12) Then _PN_Disc12 = "0"
                    Return _PN_Disc12
                End Get
                Set(value As String)
                    _PN_Disc12 = value
                End Set
            End Property
            Public Property PN_Disc13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc13) Then _PN_Disc13 = "0"
                    Return _PN_Disc13
                End Get
                Set(value As String)
                    _PN_Disc13 = value
                End Set
            End Property
            Public Property PN_Disc14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc14) Then _PN_Disc14 = "0"
                    Return _PN_Disc14
                End Get
                Set(value As String)
                    _PN_Disc14 = value
                End Set
            End Property
            Public Property PN_Disc15 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc15) Then _PN_Disc15 = "0"
                    Return _PN_Disc15
                End Get
                Set(value As String)
                    _PN_Disc15 = value
                End Set
            End Property
            Public Property PN_Disc16 As String
                Get
                    If StringExt.NullOrWhiteSpace(_PN_Disc16) Then _PN_Disc16 = "0"
                    Return _PN_Disc16
                End Get
                Set(value As String)
                    _PN_Disc16 = value
                End Set
            End Property
            Public Property TP_Disc1 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc1) Then _TP_Disc1 = "0"
                    Return _TP_Disc1
                End Get
                Set(value As String)
                    _TP_Disc1 = value
                End Set
            End Property
            Public Property TP_Disc2 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc2) Then _TP_Disc2 = "0"
                    Return _TP_Disc2
                End Get
                Set(value As String)
                    _TP_Disc2 = value
                End Set
            End Property
            Public Property TP_Disc3 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc3) Then _TP_Disc3 = "0"
                    Return _TP_Disc3
                End Get
                Set(value As String)
                    _TP_Disc3 = value
                End Set
            End Property
            Public Property TP_Disc4 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc4) Then _TP_Disc4 = "0"
                    Return _TP_Disc4
                End Get
                Set(value As String)
                    _TP_Disc4 = value
                End Set
            End Property
            Public Property TP_Disc5 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc5) Then _TP_Disc5 = "0"
                    Return _TP_Disc5
                End Get
                Set(value As String)
                    _TP_Disc5 = value
                End Set
            End Property
            Public Property TP_Disc6 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc6) Then _TP_Disc6 = "0"
                    Return _TP_Disc6
                End Get
                Set(value As String)
                    _TP_Disc6 = value
                End Set
            End Property
            Public Property TP_Disc7 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc7) Then _TP_Disc7 = "0"
                    Return _TP_Disc7
                End Get
                Set(value As String)
                    _TP_Disc7 = value
                End Set
            End Property
            Public Property TP_Disc8 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc8) Then _TP_Disc8 = "0"
                    Return _TP_Disc8
                End Get
                Set(value As String)
                    _TP_Disc8 = value
                End Set
            End Property
            Public Property TP_Disc9 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc9) Then _TP_Disc9 = "0"
                    Return _TP_Disc9
                End Get
                Set(value As String)
                    _TP_Disc9 = value
                End Set
            End Property
            Public Property TP_Disc10 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc10) Then _TP_Disc10 = "0"
                    Return _TP_Disc10
                End Get
                Set(value As String)
                    _TP_Disc10 = value
                End Set
            End Property
            Public Property TP_Disc11 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc11) Then _TP_Disc11 = "0"
                    Return _TP_Disc11
                End Get
                Set(value As String)
                    _TP_Disc11 = value
                End Set
            End Property
            Public Property TP_Disc12 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc12) Then _TP_Disc12 = "0"
                    Return _TP_Disc12
                End Get
                Set(value As String)
                    _TP_Disc12 = value
                End Set
            End Property
            Public Property TP_Disc13 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc13) Then _TP_Disc13 = "0"
                    Return _TP_Disc13
                End Get
                Set(value As String)
                    _TP_Disc13 = value
                End Set
            End Property
            Public Property TP_Disc14 As String
                Get
                    If StringExt.NullOrWhiteSpace(_TP_Disc14) Then _TP_Disc14 = "0"
                    Return _TP_Disc14
                End Get
                Set(value As String)
                    _TP_Disc14 = value
                End Set
            End Property
        End Class
    End Class

End Class
End Namespace
