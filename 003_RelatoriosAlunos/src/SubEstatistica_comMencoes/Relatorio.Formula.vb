' Holds the row shapes for a Telerik report as plain string properties that a caller fills and the
' report reads. Disciplina carries ten header texts, Nivel extends it with ten numbered values
' plus two free text fields, and Percentagem carries forty numbered values in four prefix groups
' of ten. Each numbered value property in Nivel and Percentagem follows one pattern. The setter
' stores the string untouched, and the getter replaces a value that the imported NullOrWhiteSpace
' extension flags with "0", writing that "0" back into the backing field before returning it.
' Nothing here computes or converts values; they stay strings throughout.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.SubEstatistica_comMencoes

Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

#Region "Formula"

    Partial Public Class Formula

#Region "Disciplinas"

        ''' <summary>
        ''' Ten header text slots numbered 1 to 10. All are auto-properties with no default, so a
        ''' slot left unset reads back as Nothing rather than "0", and anything that binds them must
        ''' cope with Nothing. Nivel inherits these, so one Nivel object carries both the header
        ''' texts and its numbered values.
        ''' </summary>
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
            ''' <summary>
            ''' Ten is a fixed upper bound with no collection behind it: there is no eleventh slot.
            ''' Adding a column means adding a property here, and in Nivel and Percentagem too if
            ''' the numbered sets are to stay the same size.
            ''' </summary>
            Public Property Disc10doCabecalho As String

        End Class

#End Region

#Region "Niveis"

        ''' <summary>
        ''' Extends Disciplina with ten numbered values whose getters substitute "0" when
        ''' NullOrWhiteSpace is True. The header properties inherited from Disciplina do not get
        ''' this substitution, and neither do Niveis and Mencao below.
        ''' </summary>
        Public Class Nivel
            Inherits Disciplina

            ''' <summary>
            ''' Backing fields start as Nothing and become "0" only once the matching getter has
            ''' run. Code inside the class that reads a field directly, rather than through its
            ''' property, can therefore still see Nothing.
            ''' </summary>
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

#Region "Niveis"

            ''' <summary>
            ''' Reading this property has a side effect. For example, after Disc1 = "   ", the first
            ''' read stores "0" into _Disc1 and returns it, and the field stays "0" until the setter
            ''' runs again.
            ''' </summary>
            Public Property Disc1 As String
                Get
                    ' NullOrWhiteSpace is an extension method, so this is a shared call taking
                    ' _Disc1 as its argument. The call itself does not throw when the field is
                    ' Nothing; what it returns for Nothing is decided by the extension.
                    If _Disc1.NullOrWhiteSpace Then
                        ' The getter writes back rather than just returning "0", so later reads
                        ' skip this branch and return the stored "0" directly.
                        _Disc1 = "0"
                    End If
                    ' A value such as " 7 " is not whitespace-only, so it reaches here unchanged
                    ' and is returned with its spaces.
                    Return _Disc1
                End Get
                Set(ByVal value As String)
                    ' The setter does no trimming, parsing or range check. Any string is kept,
                    ' including Nothing or "", and the next read decides whether it shows as "0".
                    _Disc1 = value
                End Set
            End Property
            ''' <summary>
            ''' Disc2 to Disc10 repeat the Disc1 pattern, each over its own backing field. A change
            ''' to the default value or the blank test has to be made in all ten getters to keep
            ''' them consistent.
            ''' </summary>
            Public Property Disc2 As String
                Get
                    If _Disc2.NullOrWhiteSpace Then
                        _Disc2 = "0"
                    End If
                    Return _Disc2
                End Get
                Set(ByVal value As String)
                    _Disc2 = value
                End Set
            End Property
            Public Property Disc3 As String
                Get
                    If _Disc3.NullOrWhiteSpace Then
                        _Disc3 = "0"
                    End If
                    Return _Disc3
                End Get
                Set(ByVal value As String)
                    _Disc3 = value
                End Set
            End Property
            Public Property Disc4 As String
                Get
                    If _Disc4.NullOrWhiteSpace Then
                        _Disc4 = "0"
                    End If
                    Return _Disc4
                End Get
                Set(ByVal value As String)
                    _Disc4 = value
                End Set
            End Property
            ''' <summary>
            ''' Example: if only Disc1 to Disc4 are ever set, Disc5 through Disc10 each read as "0",
            ''' so a consumer cannot tell an unset slot from one explicitly set to "0".
            ''' </summary>
            Public Property Disc5 As String
                Get
                    If _Disc5.NullOrWhiteSpace Then
                        _Disc5 = "0"
                    End If
                    Return _Disc5
                End Get
                Set(ByVal value As String)
                    _Disc5 = value
                End Set
            End Property
            Public Property Disc6 As String
                Get
                    If _Disc6.NullOrWhiteSpace Then
                        _Disc6 = "0"
                    End If
                    Return _Disc6
                End Get
                Set(ByVal value As String)
                    _Disc6 = value
                End Set
            End Property
            Public Property Disc7 As String
                Get
                    If _Disc7.NullOrWhiteSpace Then
                        _Disc7 = "0"
                    End If
                    Return _Disc7
                End Get
                Set(ByVal value As String)
                    _Disc7 = value
                End Set
            End Property
            Public Property Disc8 As String
                Get
                    If _Disc8.NullOrWhiteSpace Then
                        _Disc8 = "0"
                    End If
                    Return _Disc8
                End Get
                Set(ByVal value As String)
                    _Disc8 = value
                End Set
            End Property
            Public Property Disc9 As String
                Get
                    If _Disc9.NullOrWhiteSpace Then
                        _Disc9 = "0"
                    End If
                    Return _Disc9
                End Get
                Set(ByVal value As String)
                    _Disc9 = value
                End Set
            End Property
            ''' <summary>
            ''' Disc10 is the last numbered value. It shares its suffix with Disc10doCabecalho
            ''' inherited from Disciplina, but nothing in this code links the two beyond the naming.
            ''' </summary>
            Public Property Disc10 As String
                Get
                    If _Disc10.NullOrWhiteSpace Then
                        _Disc10 = "0"
                    End If
                    Return _Disc10
                End Get
                Set(ByVal value As String)
                    ' Assigning Nothing here after a read resets the field, so the next read
                    ' substitutes "0" again.
                    _Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Niveis and Mencao are auto-properties without the "0" default. Unlike Disc1 to
            ''' Disc10, they read back as Nothing when never set.
            ''' </summary>
            Public Property Niveis As String
            Public Property Mencao As String

#End Region

        End Class

#End Region

#Region "Percentagem"
        ''' <summary>
        ''' Forty string values, ten for each of the prefixes TN, PN, TP and PP, each using the same
        ''' read-time "0" default as Nivel. This class does not inherit Disciplina, so it has no
        ''' header texts; the suffix numbers 1 to 10 are all it shares with the other two classes.
        ''' </summary>
        Public Class Percentagem

            ''' <summary>
            ''' All forty backing fields start as Nothing. Only the property's own getter ever
            ''' writes "0" into a field; no constructor or setter does.
            ''' </summary>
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

#Region "Media Vermelho"

            ''' <summary>
            ''' Region "Media Vermelho" holds the TN and PN groups. As with Disc1 in Nivel, reading
            ''' one of these properties may change its backing field.
            ''' </summary>
            Public Property TN_Disc1 As String
                Get
                    If _TN_Disc1.NullOrWhiteSpace Then
                        _TN_Disc1 = "0"
                    End If
                    Return _TN_Disc1
                End Get
                Set(ByVal value As String)
                    ' Assigning "" or Nothing here makes the next read of TN_Disc1 return "0".
                    _TN_Disc1 = value
                End Set
            End Property

            Public Property TN_Disc2 As String
                Get
                    If _TN_Disc2.NullOrWhiteSpace Then
                        _TN_Disc2 = "0"
                    End If
                    Return _TN_Disc2
                End Get
                Set(ByVal value As String)
                    _TN_Disc2 = value
                End Set
            End Property

            Public Property TN_Disc3 As String
                Get
                    If _TN_Disc3.NullOrWhiteSpace Then
                        _TN_Disc3 = "0"
                    End If
                    Return _TN_Disc3
                End Get
                Set(ByVal value As String)
                    _TN_Disc3 = value
                End Set
            End Property

            Public Property TN_Disc4 As String
                Get
                    If _TN_Disc4.NullOrWhiteSpace Then
                        _TN_Disc4 = "0"
                    End If
                    Return _TN_Disc4
                End Get
                Set(ByVal value As String)
                    _TN_Disc4 = value
                End Set
            End Property

            Public Property TN_Disc5 As String
                Get
                    If _TN_Disc5.NullOrWhiteSpace Then
                        _TN_Disc5 = "0"
                    End If
                    Return _TN_Disc5
                End Get
                Set(ByVal value As String)
                    _TN_Disc5 = value
                End Set
            End Property

            Public Property TN_Disc6 As String
                Get
                    If _TN_Disc6.NullOrWhiteSpace Then
                        _TN_Disc6 = "0"
                    End If
                    Return _TN_Disc6
                End Get
                Set(ByVal value As String)
                    _TN_Disc6 = value
                End Set
            End Property

            Public Property TN_Disc7 As String
                Get
                    If _TN_Disc7.NullOrWhiteSpace Then
                        _TN_Disc7 = "0"
                    End If
                    Return _TN_Disc7
                End Get
                Set(ByVal value As String)
                    _TN_Disc7 = value
                End Set
            End Property

            Public Property TN_Disc8 As String
                Get
                    If _TN_Disc8.NullOrWhiteSpace Then
                        _TN_Disc8 = "0"
                    End If
                    Return _TN_Disc8
                End Get
                Set(ByVal value As String)
                    _TN_Disc8 = value
                End Set
            End Property

            Public Property TN_Disc9 As String
                Get
                    If _TN_Disc9.NullOrWhiteSpace Then
                        _TN_Disc9 = "0"
                    End If
                    Return _TN_Disc9
                End Get
                Set(ByVal value As String)
                    _TN_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' TN_Disc10 closes the TN group. The PN group that follows reuses the numbering 1 to
            ''' 10 with separate backing fields, so TN_Disc3 and PN_Disc3 never share storage.
            ''' </summary>
            Public Property TN_Disc10 As String
                Get
                    If _TN_Disc10.NullOrWhiteSpace Then
                        _TN_Disc10 = "0"
                    End If
                    Return _TN_Disc10
                End Get
                Set(ByVal value As String)
                    _TN_Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Example: a caller that sets only TN_Disc1 = "4" still gets "0" from PN_Disc1,
            ''' because _PN_Disc1 remains Nothing until its own setter runs.
            ''' </summary>
            Public Property PN_Disc1 As String
                Get
                    If _PN_Disc1.NullOrWhiteSpace Then
                        _PN_Disc1 = "0"
                    End If
                    Return _PN_Disc1
                End Get
                Set(ByVal value As String)
                    _PN_Disc1 = value
                End Set
            End Property

            Public Property PN_Disc2 As String
                Get
                    If _PN_Disc2.NullOrWhiteSpace Then
                        _PN_Disc2 = "0"
                    End If
                    Return _PN_Disc2
                End Get
                Set(ByVal value As String)
                    _PN_Disc2 = value
                End Set
            End Property

            Public Property PN_Disc3 As String
                Get
                    If _PN_Disc3.NullOrWhiteSpace Then
                        _PN_Disc3 = "0"
                    End If
                    Return _PN_Disc3
                End Get
                Set(ByVal value As String)
                    _PN_Disc3 = value
                End Set
            End Property

            Public Property PN_Disc4 As String
                Get
                    If _PN_Disc4.NullOrWhiteSpace Then
                        _PN_Disc4 = "0"
                    End If
                    Return _PN_Disc4
                End Get
                Set(ByVal value As String)
                    _PN_Disc4 = value
                End Set
            End Property

            Public Property PN_Disc5 As String
                Get
                    If _PN_Disc5.NullOrWhiteSpace Then
                        _PN_Disc5 = "0"
                    End If
                    Return _PN_Disc5
                End Get
                Set(ByVal value As String)
                    _PN_Disc5 = value
                End Set
            End Property

            Public Property PN_Disc6 As String
                Get
                    If _PN_Disc6.NullOrWhiteSpace Then
                        _PN_Disc6 = "0"
                    End If
                    Return _PN_Disc6
                End Get
                Set(ByVal value As String)
                    _PN_Disc6 = value
                End Set
            End Property

            Public Property PN_Disc7 As String
                Get
                    If _PN_Disc7.NullOrWhiteSpace Then
                        _PN_Disc7 = "0"
                    End If
                    Return _PN_Disc7
                End Get
                Set(ByVal value As String)
                    _PN_Disc7 = value
                End Set
            End Property

            Public Property PN_Disc8 As String
                Get
                    If _PN_Disc8.NullOrWhiteSpace Then
                        _PN_Disc8 = "0"
                    End If
                    Return _PN_Disc8
                End Get
                Set(ByVal value As String)
                    _PN_Disc8 = value
                End Set
            End Property

            Public Property PN_Disc9 As String
                Get
                    If _PN_Disc9.NullOrWhiteSpace Then
                        _PN_Disc9 = "0"
                    End If
                    Return _PN_Disc9
                End Get
                Set(ByVal value As String)
                    _PN_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' PN_Disc10 ends the "Media Vermelho" region; the getter below follows the same
            ''' write-back rule.
            ''' </summary>
            Public Property PN_Disc10 As String
                Get
                    If _PN_Disc10.NullOrWhiteSpace Then
                        _PN_Disc10 = "0"
                    End If
                    Return _PN_Disc10
                End Get
                Set(ByVal value As String)
                    _PN_Disc10 = value
                End Set
            End Property

#End Region

#Region "Media Laranja"

            ''' <summary>
            ''' Region "Media Laranja" holds the TP and PP groups: twenty more properties with the
            ''' same getter and setter logic over their own fields, _TP_Disc1 to _PP_Disc10.
            ''' </summary>
            Public Property TP_Disc1 As String
                Get
                    If _TP_Disc1.NullOrWhiteSpace Then
                        _TP_Disc1 = "0"
                    End If
                    Return _TP_Disc1
                End Get
                Set(ByVal value As String)
                    ' TP values are stored as given. "12,5" and "12.5" are both kept verbatim,
                    ' because no number parsing or culture handling happens here.
                    _TP_Disc1 = value
                End Set
            End Property

            Public Property TP_Disc2 As String
                Get
                    If _TP_Disc2.NullOrWhiteSpace Then
                        _TP_Disc2 = "0"
                    End If
                    Return _TP_Disc2
                End Get
                Set(ByVal value As String)
                    _TP_Disc2 = value
                End Set
            End Property

            Public Property TP_Disc3 As String
                Get
                    If _TP_Disc3.NullOrWhiteSpace Then
                        _TP_Disc3 = "0"
                    End If
                    Return _TP_Disc3
                End Get
                Set(ByVal value As String)
                    _TP_Disc3 = value
                End Set
            End Property

            Public Property TP_Disc4 As String
                Get
                    If _TP_Disc4.NullOrWhiteSpace Then
                        _TP_Disc4 = "0"
                    End If
                    Return _TP_Disc4
                End Get
                Set(ByVal value As String)
                    _TP_Disc4 = value
                End Set
            End Property

            Public Property TP_Disc5 As String
                Get
                    If _TP_Disc5.NullOrWhiteSpace Then
                        _TP_Disc5 = "0"
                    End If
                    Return _TP_Disc5
                End Get
                Set(ByVal value As String)
                    _TP_Disc5 = value
                End Set
            End Property

            Public Property TP_Disc6 As String
                Get
                    If _TP_Disc6.NullOrWhiteSpace Then
                        _TP_Disc6 = "0"
                    End If
                    Return _TP_Disc6
                End Get
                Set(ByVal value As String)
                    _TP_Disc6 = value
                End Set
            End Property

            Public Property TP_Disc7 As String
                Get
                    If _TP_Disc7.NullOrWhiteSpace Then
                        _TP_Disc7 = "0"
                    End If
                    Return _TP_Disc7
                End Get
                Set(ByVal value As String)
                    _TP_Disc7 = value
                End Set
            End Property

            Public Property TP_Disc8 As String
                Get
                    If _TP_Disc8.NullOrWhiteSpace Then
                        _TP_Disc8 = "0"
                    End If
                    Return _TP_Disc8
                End Get
                Set(ByVal value As String)
                    _TP_Disc8 = value
                End Set
            End Property

            Public Property TP_Disc9 As String
                Get
                    If _TP_Disc9.NullOrWhiteSpace Then
                        _TP_Disc9 = "0"
                    End If
                    Return _TP_Disc9
                End Get
                Set(ByVal value As String)
                    _TP_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' TP_Disc10 closes the TP group; PP_Disc1 to PP_Disc10 follow with their own fields.
            ''' </summary>
            Public Property TP_Disc10 As String
                Get
                    If _TP_Disc10.NullOrWhiteSpace Then
                        _TP_Disc10 = "0"
                    End If
                    Return _TP_Disc10
                End Get
                Set(ByVal value As String)
                    _TP_Disc10 = value
                End Set
            End Property

            ''' <summary>
            ''' Example: PP_Disc1 = "" followed by a read returns "0" and leaves _PP_Disc1 holding
            ''' "0", while PP_Disc2, if never set, also returns "0".
            ''' </summary>
            Public Property PP_Disc1 As String
                Get
                    If _PP_Disc1.NullOrWhiteSpace Then
                        _PP_Disc1 = "0"
                    End If
                    Return _PP_Disc1
                End Get
                Set(ByVal value As String)
                    _PP_Disc1 = value
                End Set
            End Property

            Public Property PP_Disc2 As String
                Get
                    If _PP_Disc2.NullOrWhiteSpace Then
                        _PP_Disc2 = "0"
                    End If
                    Return _PP_Disc2
                End Get
                Set(ByVal value As String)
                    _PP_Disc2 = value
                End Set
            End Property

            Public Property PP_Disc3 As String
                Get
                    If _PP_Disc3.NullOrWhiteSpace Then
                        _PP_Disc3 = "0"
                    End If
                    Return _PP_Disc3
                End Get
                Set(ByVal value As String)
                    _PP_Disc3 = value
                End Set
            End Property

            Public Property PP_Disc4 As String
                Get
                    If _PP_Disc4.NullOrWhiteSpace Then
                        _PP_Disc4 = "0"
                    End If
                    Return _PP_Disc4
                End Get
                Set(ByVal value As String)
                    _PP_Disc4 = value
                End Set
            End Property

            Public Property PP_Disc5 As String
                Get
                    If _PP_Disc5.NullOrWhiteSpace Then
                        _PP_Disc5 = "0"
                    End If
                    Return _PP_Disc5
                End Get
                Set(ByVal value As String)
                    _PP_Disc5 = value
                End Set
            End Property

            Public Property PP_Disc6 As String
                Get
                    If _PP_Disc6.NullOrWhiteSpace Then
                        _PP_Disc6 = "0"
                    End If
                    Return _PP_Disc6
                End Get
                Set(ByVal value As String)
                    _PP_Disc6 = value
                End Set
            End Property

            Public Property PP_Disc7 As String
                Get
                    If _PP_Disc7.NullOrWhiteSpace Then
                        _PP_Disc7 = "0"
                    End If
                    Return _PP_Disc7
                End Get
                Set(ByVal value As String)
                    _PP_Disc7 = value
                End Set
            End Property

            Public Property PP_Disc8 As String
                Get
                    If _PP_Disc8.NullOrWhiteSpace Then
                        _PP_Disc8 = "0"
                    End If
                    Return _PP_Disc8
                End Get
                Set(ByVal value As String)
                    _PP_Disc8 = value
                End Set
            End Property

            Public Property PP_Disc9 As String
                Get
                    If _PP_Disc9.NullOrWhiteSpace Then
                        _PP_Disc9 = "0"
                    End If
                    Return _PP_Disc9
                End Get
                Set(ByVal value As String)
                    _PP_Disc9 = value
                End Set
            End Property

            ''' <summary>
            ''' PP_Disc10 is the last of the forty values. Percentagem offers no list, indexer or
            ''' aggregate over them, so a consumer must address each one by its property name.
            ''' </summary>
            Public Property PP_Disc10 As String
                Get
                    If _PP_Disc10.NullOrWhiteSpace Then
                        _PP_Disc10 = "0"
                    End If
                    Return _PP_Disc10
                End Get
                Set(ByVal value As String)
                    ' As with every setter in this file, no conversion happens: assigning "abc"
                    ' stores "abc", and reading it returns "abc", since only blank values are
                    ' replaced.
                    _PP_Disc10 = value
                End Set
            End Property

#End Region

        End Class
#End Region

    End Class

#End Region

End Class

End Namespace
