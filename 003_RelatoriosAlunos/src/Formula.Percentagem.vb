Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Partial Public Class Percentagem

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PN_Disc9() As String
                Get
                    ' Reading has a side effect: when NullOrWhiteSpace is true for the field, the
                    ' getter overwrites the field with "0" before returning it. After the first
                    ' read the original blank is gone, and a later check of the field itself sees
                    ' "0", never Nothing.
                    If _PN_Disc9.NullOrWhiteSpace Then _PN_Disc9 = "0"
                    ' Non-blank text comes back untouched, surrounding spaces included, so " 7 "
                    ' is returned as " 7 ", not trimmed.
                    Return _PN_Disc9
                End Get
                Set(ByVal value As String)
                    ' The setter stores the value exactly as given, blanks included. Assigning
                    ' Nothing or "  " is allowed and only becomes "0" at the next read, so setting
                    ' a blank always makes the property read "0" again.
                    _PN_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PN_Disc10() As String
                Get
                    ' This has the same default as PN_Disc9: a blank is replaced by "0" in the
                    ' field itself, not just in the returned value.
                    If _PN_Disc10.NullOrWhiteSpace Then _PN_Disc10 = "0"
                    Return _PN_Disc10
                End Get
                Set(ByVal value As String)
                    _PN_Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PN_Disc11() As String
                Get
                    If _PN_Disc11.NullOrWhiteSpace Then _PN_Disc11 = "0"
                    Return _PN_Disc11
                End Get
                Set(ByVal value As String)
                    _PN_Disc11 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PN_Disc12() As String
                Get
                    ' PN_Disc12 ends the PN group and follows the same blank-to-"0" rule. Every PN
                    ' value that was never given non-blank text reads as "0".
                    If _PN_Disc12.NullOrWhiteSpace Then _PN_Disc12 = "0"
                    Return _PN_Disc12
                End Get
                Set(ByVal value As String)
                    _PN_Disc12 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc1() As String
                Get
                    ' As in the PN group, the first read of a blank TP value stores "0". A report
                    ' that reads it twice gets "0" both times and never sees the blank.
                    If _TP_Disc1.NullOrWhiteSpace Then _TP_Disc1 = "0"
                    Return _TP_Disc1
                End Get
                Set(ByVal value As String)
                    ' The value is stored without trimming or parsing. The "0" fallback applies
                    ' only when the value is read.
                    _TP_Disc1 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc2() As String
                Get
                    If _TP_Disc2.NullOrWhiteSpace Then _TP_Disc2 = "0"
                    Return _TP_Disc2
                End Get
                Set(ByVal value As String)
                    _TP_Disc2 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc3() As String
                Get
                    If _TP_Disc3.NullOrWhiteSpace Then _TP_Disc3 = "0"
                    Return _TP_Disc3
                End Get
                Set(ByVal value As String)
                    _TP_Disc3 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc4() As String
                Get
                    If _TP_Disc4.NullOrWhiteSpace Then _TP_Disc4 = "0"
                    Return _TP_Disc4
                End Get
                Set(ByVal value As String)
                    _TP_Disc4 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc5() As String
                Get
                    If _TP_Disc5.NullOrWhiteSpace Then _TP_Disc5 = "0"
                    Return _TP_Disc5
                End Get
                Set(ByVal value As String)
                    _TP_Disc5 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc6() As String
                Get
                    If _TP_Disc6.NullOrWhiteSpace Then _TP_Disc6 = "0"
                    Return _TP_Disc6
                End Get
                Set(ByVal value As String)
                    _TP_Disc6 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc7() As String
                Get
                    If _TP_Disc7.NullOrWhiteSpace Then _TP_Disc7 = "0"
                    Return _TP_Disc7
                End Get
                Set(ByVal value As String)
                    _TP_Disc7 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc8() As String
                Get
                    If _TP_Disc8.NullOrWhiteSpace Then _TP_Disc8 = "0"
                    Return _TP_Disc8
                End Get
                Set(ByVal value As String)
                    _TP_Disc8 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc9() As String
                Get
                    If _TP_Disc9.NullOrWhiteSpace Then _TP_Disc9 = "0"
                    Return _TP_Disc9
                End Get
                Set(ByVal value As String)
                    _TP_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc10() As String
                Get
                    If _TP_Disc10.NullOrWhiteSpace Then _TP_Disc10 = "0"
                    Return _TP_Disc10
                End Get
                Set(ByVal value As String)
                    _TP_Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc11() As String
                Get
                    If _TP_Disc11.NullOrWhiteSpace Then _TP_Disc11 = "0"
                    Return _TP_Disc11
                End Get
                Set(ByVal value As String)
                    _TP_Disc11 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property TP_Disc12() As String
                Get
                    If _TP_Disc12.NullOrWhiteSpace Then _TP_Disc12 = "0"
                    Return _TP_Disc12
                End Get
                Set(ByVal value As String)
                    _TP_Disc12 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc1() As String
                Get
                    ' A blank PP value reads as "0" and is written back, so the field and the
                    ' property hold the same text after any read.
                    If _PP_Disc1.NullOrWhiteSpace Then _PP_Disc1 = "0"
                    Return _PP_Disc1
                End Get
                Set(ByVal value As String)
                    ' Any string is accepted here. The only normalisation in this class is the
                    ' blank-to-"0" rule in the getter.
                    _PP_Disc1 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc2() As String
                Get
                    If _PP_Disc2.NullOrWhiteSpace Then _PP_Disc2 = "0"
                    Return _PP_Disc2
                End Get
                Set(ByVal value As String)
                    _PP_Disc2 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc3() As String
                Get
                    If _PP_Disc3.NullOrWhiteSpace Then _PP_Disc3 = "0"
                    Return _PP_Disc3
                End Get
                Set(ByVal value As String)
                    _PP_Disc3 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc4() As String
                Get
                    If _PP_Disc4.NullOrWhiteSpace Then _PP_Disc4 = "0"
                    Return _PP_Disc4
                End Get
                Set(ByVal value As String)
                    _PP_Disc4 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc5() As String
                Get
                    If _PP_Disc5.NullOrWhiteSpace Then _PP_Disc5 = "0"
                    Return _PP_Disc5
                End Get
                Set(ByVal value As String)
                    _PP_Disc5 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc6() As String
                Get
                    If _PP_Disc6.NullOrWhiteSpace Then _PP_Disc6 = "0"
                    Return _PP_Disc6
                End Get
                Set(ByVal value As String)
                    _PP_Disc6 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc7() As String
                Get
                    If _PP_Disc7.NullOrWhiteSpace Then _PP_Disc7 = "0"
                    Return _PP_Disc7
                End Get
                Set(ByVal value As String)
                    _PP_Disc7 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc8() As String
                Get
                    If _PP_Disc8.NullOrWhiteSpace Then _PP_Disc8 = "0"
                    Return _PP_Disc8
                End Get
                Set(ByVal value As String)
                    _PP_Disc8 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc9() As String
                Get
                    If _PP_Disc9.NullOrWhiteSpace Then _PP_Disc9 = "0"
                    Return _PP_Disc9
                End Get
                Set(ByVal value As String)
                    _PP_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc10() As String
                Get
                    If _PP_Disc10.NullOrWhiteSpace Then _PP_Disc10 = "0"
                    Return _PP_Disc10
                End Get
                Set(ByVal value As String)
                    _PP_Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc11() As String
                Get
                    If _PP_Disc11.NullOrWhiteSpace Then _PP_Disc11 = "0"
                    Return _PP_Disc11
                End Get
                Set(ByVal value As String)
                    _PP_Disc11 = value
                End Set
            End Property

            ''' <summary>
            ''' Obtêm ou define o valor para a percentagem do aluno nos anos de escolaridade.
            ''' </summary>
            ''' <returns>Percentagem do aluno nos anos de escolaridade</returns>
            Public Property PP_Disc12() As String
                Get
                    ' The getter writes to the field, so even a pass that only reads the PP values
                    ' changes object state. Two reads of the same blank value both store "0", so
                    ' the result does not depend on which read comes first.
                    If _PP_Disc12.NullOrWhiteSpace Then _PP_Disc12 = "0"
                    Return _PP_Disc12
                End Get
                Set(ByVal value As String)
                    _PP_Disc12 = value
                End Set
            End Property

        End Class
    End Class
End Class
End Namespace
