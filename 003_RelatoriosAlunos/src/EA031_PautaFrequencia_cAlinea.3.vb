' Holds the input a Telerik report reads: a Formula object carries report-wide strings, footer
' names and hide flags, plus lists of Nota, Nivel and Percentagem rows. Each Nota row inherits
' twelve plain string slots from Disciplina and adds per-column string properties numbered 1 to
' 12. The getters of those properties fall back to the row's valor field when their stored value
' is blank, and they write valor into the field so the fallback stays. Assign valor before the
' report reads a row: once a non-blank valor has been copied into a field, later changes to valor
' no longer reach that column.
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EA031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

#Region "Formula"

    Partial Public Class Formula

        ''' <summary>
        ''' Does nothing itself, so a new Formula takes its state from the property initializers:
        ''' IDRelatorio is "EA031", the three lists are empty, and every Boolean flag is False.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' This is only an initializer default, so a caller can overwrite it with any string,
        ''' including Nothing.
        ''' </summary>
        Public Property IDRelatorio As String = "EA031"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String
        ''' <summary>
        ''' Notas, Niveis and Percentagens are created with New, so they start empty rather than
        ''' Nothing and can take Add calls at once. Assigning Nothing to one of them removes that
        ''' guarantee.
        ''' </summary>
        Public Property Notas As New List(Of Nota)
        Public Property Niveis As New List(Of Nivel)
        Public Property Percentagens As New List(Of Percentagem)
        ''' <summary>
        ''' ComFaltasTotais and MostraEstatistica start False and become True only when a caller
        ''' sets them.
        ''' </summary>
        Public Property ComFaltasTotais As Boolean = False
        Public Property MostraEstatistica As Boolean = False

        Public Property Legenda As String

        'Rodapé do Relatório
        Public Property TituloSecretario As String
        ''' <summary>
        ''' The footer values are plain auto-properties with no defaults, so each one stays Nothing
        ''' until it is assigned.
        ''' </summary>
        Public Property Secretario As String
        Public Property DTNome As String
        Public Property TituloDocente As String
        Public Property NomeOrgaoGestao As String
        Public Property OrgaoGestao As String

        ''' <summary>
        ''' All four Esconde flags default to False, so a caller has to set each one to True
        ''' explicitly for it to take effect.
        ''' </summary>
        Public Property EscondeData As Boolean = False
        Public Property EscondeDiretor As Boolean = False
        Public Property EscondeDT As Boolean = False
        Public Property EscondeSecretario As Boolean = False


        ''' <summary>
        ''' Base class for Nota that holds twelve header strings, numbered like Nota's column
        ''' groups. Unlike Nota's column properties, these are plain auto-properties with no
        ''' fallback to valor, so a blank header stays blank when it is read.
        ''' </summary>
        Public Class Disciplina

            Public Sub New()

            End Sub

            ''' <summary>
            ''' Slots 1 to 12 are independent of each other, so setting one leaves the rest
            ''' unchanged.
            ''' </summary>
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

        End Class

        Partial Public Class Nota
            Inherits Disciplina

            ''' <summary>
            ''' The placeholder of the report the row is given to, which its blank columns read.
            ''' </summary>
            Friend valor As String

            ''' <summary>
            ''' Leaves valor and every backing field as Nothing. Until valor is assigned, any column
            ''' getter therefore returns Nothing for a column that was never set.
            ''' </summary>
            Public Sub New()

            End Sub

            ''' <summary>
            ''' Defaults to True, which is the opposite of the Formula flags. A row keeps that value
            ''' unless a caller sets False.
            ''' </summary>
            Public Property EscondeColunas As Boolean = True

            ''' <summary>
            ''' These fields start as Nothing, so the first read of each column property goes down
            ''' the fallback path to valor.
            ''' </summary>
            Private _FT1 As String
            Private _FI1 As String
            Private _NV1 As String
            Private _FT2 As String
            Private _FI2 As String
            Private _NV2 As String
            Private _FT3 As String
            Private _FI3 As String
            Private _NV3 As String
            Private _FT4 As String
            Private _FI4 As String
            Private _NV4 As String
            Private _FT5 As String
            Private _FI5 As String
            Private _NV5 As String
            Private _FT6 As String
            Private _FI6 As String
            Private _NV6 As String
            Private _FT7 As String
            Private _FI7 As String
            Private _NV7 As String
            Private _FT8 As String
            Private _FI8 As String
            Private _NV8 As String
            Private _FT9 As String
            Private _FI9 As String
            Private _NV9 As String
            Private _FT10 As String
            Private _FI10 As String
            Private _NV10 As String
            Private _FT11 As String
            Private _FI11 As String
            Private _NV11 As String
            Private _FT12 As String
            Private _FI12 As String
            Private _NV12 As String
            ''' <summary>
            ''' Backing fields for the FJ and CF properties, paired by column number in the same way
            ''' as the FT, FI and NV trios above.
            ''' </summary>
            Private _FJ1 As String
            Private _CF1 As String
            Private _FJ2 As String
            Private _CF2 As String
            Private _FJ3 As String
            Private _CF3 As String
            Private _FJ4 As String
            Private _CF4 As String
            Private _FJ5 As String
            Private _CF5 As String
            Private _FJ6 As String
            Private _CF6 As String
            Private _FJ7 As String
            Private _CF7 As String
            Private _FJ8 As String
            Private _CF8 As String
            Private _FJ9 As String
            Private _CF9 As String
            Private _FJ10 As String
            Private _CF10 As String
            Private _FJ11 As String
            Private _CF11 As String
            Private _FJ12 As String
            Private _CF12 As String
            Private _AL1 As String
            Private _AL2 As String
            Private _AL3 As String
            Private _AL4 As String
            Private _AL5 As String
            Private _AL6 As String
            Private _AL7 As String
            Private _AL8 As String
            Private _AL9 As String
            Private _AL10 As String
            Private _AL11 As String
            Private _AL12 As String

            ''' <summary>
            ''' Each column getter in this class follows the same lazy pattern. If the field is
            ''' blank, it copies valor into the field and then returns the field, so one read can
            ''' change the row's state.
            ''' </summary>
            Public Property FT1 As String
                Get
                    ' The NullOrWhiteSpace extension decides what counts as blank. Only values it
                    ' accepts as filled are returned unchanged.
                    If Me._FT1.NullOrWhiteSpace Then
                        ' Storing valor here makes the fallback permanent once valor is non-blank.
                        ' With valor "A", a read returns "A" and keeps it, and after valor changes
                        ' to "B" this column still returns "A". If valor is itself Nothing, the
                        ' field stays blank, and a later read tries the fallback again.
                        Me._FT1 = valor
                    End If
                    Return Me._FT1
                End Get
                Set(value As String)
                    ' The setter stores the value as given. A blank value set here is therefore
                    ' replaced by valor on the next read rather than being returned as blank.
                    Me._FT1 = value
                End Set
            End Property
            ''' <summary>
            ''' FI1 uses the same fallback as FT1 but keeps its own backing field, so reading FT1
            ''' leaves _FI1 unchanged.
            ''' </summary>
            Public Property FI1 As String
                Get
                    If Me._FI1.NullOrWhiteSpace Then
                        Me._FI1 = valor
                    End If
                    Return Me._FI1
                End Get
                Set(value As String)
                    Me._FI1 = value
                End Set
            End Property
            ''' <summary>
            ''' NV1 completes column 1. Each of the three column-1 properties switches to valor on
            ''' its first blank read, independently of the other two.
            ''' </summary>
            Public Property NV1 As String
                Get
                    If Me._NV1.NullOrWhiteSpace Then
                        Me._NV1 = valor
                    End If
                    Return Me._NV1
                End Get
                Set(value As String)
                    Me._NV1 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 2 repeats the column-1 pattern. For example, a row with only FT2 set to "3"
            ''' returns "3" for FT2, and returns valor for FI2 and NV2.
            ''' </summary>
            Public Property FT2 As String
                Get
                    If Me._FT2.NullOrWhiteSpace Then
                        Me._FT2 = valor
                    End If
                    Return Me._FT2
                End Get
                Set(value As String)
                    Me._FT2 = value
                End Set
            End Property
            ''' <summary>
            ''' FI2 reads and writes only _FI2. Setting it after an earlier fallback read replaces
            ''' the stored valor with the new value.
            ''' </summary>
            Public Property FI2 As String
                Get
                    If Me._FI2.NullOrWhiteSpace Then
                        Me._FI2 = valor
                    End If
                    Return Me._FI2
                End Get
                Set(value As String)
                    Me._FI2 = value
                End Set
            End Property
            Public Property NV2 As String
                Get
                    If Me._NV2.NullOrWhiteSpace Then
                        Me._NV2 = valor
                    End If
                    Return Me._NV2
                End Get
                Set(value As String)
                    Me._NV2 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 3 follows the same rule. A read made before valor is assigned returns Nothing
            ''' but leaves the field blank, so the next read after valor is set picks up valor.
            ''' </summary>
            Public Property FT3 As String
                Get
                    If Me._FT3.NullOrWhiteSpace Then
                        Me._FT3 = valor
                    End If
                    Return Me._FT3
                End Get
                Set(value As String)
                    Me._FT3 = value
                End Set
            End Property
            Public Property FI3 As String
                Get
                    If Me._FI3.NullOrWhiteSpace Then
                        Me._FI3 = valor
                    End If
                    Return Me._FI3
                End Get
                Set(value As String)
                    Me._FI3 = value
                End Set
            End Property
            Public Property NV3 As String
                Get
                    If Me._NV3.NullOrWhiteSpace Then
                        Me._NV3 = valor
                    End If
                    Return Me._NV3
                End Get
                Set(value As String)
                    Me._NV3 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 4 is another copy of the pattern. The getter changes _FT4, _FI4 or _NV4 only
            ''' when that field is blank.
            ''' </summary>
            Public Property FT4 As String
                Get
                    If Me._FT4.NullOrWhiteSpace Then
                        Me._FT4 = valor
                    End If
                    Return Me._FT4
                End Get
                Set(value As String)
                    Me._FT4 = value
                End Set
            End Property
            Public Property FI4 As String
                Get
                    If Me._FI4.NullOrWhiteSpace Then
                        Me._FI4 = valor
                    End If
                    Return Me._FI4
                End Get
                Set(value As String)
                    Me._FI4 = value
                End Set
            End Property
            Public Property NV4 As String
                Get
                    If Me._NV4.NullOrWhiteSpace Then
                        Me._NV4 = valor
                    End If
                    Return Me._NV4
                End Get
                Set(value As String)
                    Me._NV4 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 5 uses the same fallback. A value set explicitly through the setter survives
            ''' any later change to valor.
            ''' </summary>
            Public Property FT5 As String
                Get
                    If Me._FT5.NullOrWhiteSpace Then
                        Me._FT5 = valor
                    End If
                    Return Me._FT5
                End Get
                Set(value As String)
                    Me._FT5 = value
                End Set
            End Property
            Public Property FI5 As String
                Get
                    If Me._FI5.NullOrWhiteSpace Then
                        Me._FI5 = valor
                    End If
                    Return Me._FI5
                End Get
                Set(value As String)
                    Me._FI5 = value
                End Set
            End Property
            Public Property NV5 As String
                Get
                    If Me._NV5.NullOrWhiteSpace Then
                        Me._NV5 = valor
                    End If
                    Return Me._NV5
                End Get
                Set(value As String)
                    Me._NV5 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 6 uses the same logic. Repeated reads of a blank column cost one assignment
            ''' on the first read and none after, once valor is non-blank.
            ''' </summary>
            Public Property FT6 As String
                Get
                    If Me._FT6.NullOrWhiteSpace Then
                        Me._FT6 = valor
                    End If
                    Return Me._FT6
                End Get
                Set(value As String)
                    Me._FT6 = value
                End Set
            End Property
            Public Property FI6 As String
                Get
                    If Me._FI6.NullOrWhiteSpace Then
                        Me._FI6 = valor
                    End If
                    Return Me._FI6
                End Get
                Set(value As String)
                    Me._FI6 = value
                End Set
            End Property
            Public Property NV6 As String
                Get
                    If Me._NV6.NullOrWhiteSpace Then
                        Me._NV6 = valor
                    End If
                    Return Me._NV6
                End Get
                Set(value As String)
                    Me._NV6 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 7 follows the same rule, so setting one of FT7, FI7 or NV7 leaves the other
            ''' two on the valor fallback.
            ''' </summary>
            Public Property FT7 As String
                Get
                    If Me._FT7.NullOrWhiteSpace Then
                        Me._FT7 = valor
                    End If
                    Return Me._FT7
                End Get
                Set(value As String)
                    Me._FT7 = value
                End Set
            End Property
            Public Property FI7 As String
                Get
                    If Me._FI7.NullOrWhiteSpace Then
                        Me._FI7 = valor
                    End If
                    Return Me._FI7
                End Get
                Set(value As String)
                    Me._FI7 = value
                End Set
            End Property
            Public Property NV7 As String
                Get
                    If Me._NV7.NullOrWhiteSpace Then
                        Me._NV7 = valor
                    End If
                    Return Me._NV7
                End Get
                Set(value As String)
                    Me._NV7 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 8 works the same way. The fallback is decided per property, not per row.
            ''' </summary>
            Public Property FT8 As String
                Get
                    If Me._FT8.NullOrWhiteSpace Then
                        Me._FT8 = valor
                    End If
                    Return Me._FT8
                End Get
                Set(value As String)
                    Me._FT8 = value
                End Set
            End Property
            Public Property FI8 As String
                Get
                    If Me._FI8.NullOrWhiteSpace Then
                        Me._FI8 = valor
                    End If
                    Return Me._FI8
                End Get
                Set(value As String)
                    Me._FI8 = value
                End Set
            End Property
            Public Property NV8 As String
                Get
                    If Me._NV8.NullOrWhiteSpace Then
                        Me._NV8 = valor
                    End If
                    Return Me._NV8
                End Get
                Set(value As String)
                    Me._NV8 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 9 follows the same pattern. Blank means whatever NullOrWhiteSpace reports,
            ''' not only Nothing.
            ''' </summary>
            Public Property FT9 As String
                Get
                    If Me._FT9.NullOrWhiteSpace Then
                        Me._FT9 = valor
                    End If
                    Return Me._FT9
                End Get
                Set(value As String)
                    Me._FT9 = value
                End Set
            End Property
            Public Property FI9 As String
                Get
                    If Me._FI9.NullOrWhiteSpace Then
                        Me._FI9 = valor
                    End If
                    Return Me._FI9
                End Get
                Set(value As String)
                    Me._FI9 = value
                End Set
            End Property
            Public Property NV9 As String
                Get
                    If Me._NV9.NullOrWhiteSpace Then
                        Me._NV9 = valor
                    End If
                    Return Me._NV9
                End Get
                Set(value As String)
                    Me._NV9 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 10 works the same way, and the two-digit suffix is only part of the name.
            ''' Each column still maps one property to one backing field.
            ''' </summary>
            Public Property FT10 As String
                Get
                    If Me._FT10.NullOrWhiteSpace Then
                        Me._FT10 = valor
                    End If
                    Return Me._FT10
                End Get
                Set(value As String)
                    Me._FT10 = value
                End Set
            End Property
            Public Property FI10 As String
                Get
                    If Me._FI10.NullOrWhiteSpace Then
                        Me._FI10 = valor
                    End If
                    Return Me._FI10
                End Get
                Set(value As String)
                    Me._FI10 = value
                End Set
            End Property
            Public Property NV10 As String
                Get
                    If Me._NV10.NullOrWhiteSpace Then
                        Me._NV10 = valor
                    End If
                    Return Me._NV10
                End Get
                Set(value As String)
                    Me._NV10 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 11 uses the same fallback with its own _FT11, _FI11 and _NV11 fields.
            ''' </summary>
            Public Property FT11 As String
                Get
                    If Me._FT11.NullOrWhiteSpace Then
                        Me._FT11 = valor
                    End If
                    Return Me._FT11
                End Get
                Set(value As String)
                    Me._FT11 = value
                End Set
            End Property
            Public Property FI11 As String
                Get
                    If Me._FI11.NullOrWhiteSpace Then
                        Me._FI11 = valor
                    End If
                    Return Me._FI11
                End Get
                Set(value As String)
                    Me._FI11 = value
                End Set
            End Property
            Public Property NV11 As String
                Get
                    If Me._NV11.NullOrWhiteSpace Then
                        Me._NV11 = valor
                    End If
                    Return Me._NV11
                End Get
                Set(value As String)
                    Me._NV11 = value
                End Set
            End Property

            ''' <summary>
            ''' Column 12 is the last numbered group and mirrors columns 1 to 11.
            ''' </summary>
            Public Property FT12 As String
                Get
                    If Me._FT12.NullOrWhiteSpace Then
                        Me._FT12 = valor
                    End If
                    Return Me._FT12
                End Get
                Set(value As String)
                    Me._FT12 = value
                End Set
            End Property
            Public Property FI12 As String
                Get
                    If Me._FI12.NullOrWhiteSpace Then
                        Me._FI12 = valor
                    End If
                    Return Me._FI12
                End Get
                Set(value As String)
                    Me._FI12 = value
                End Set
            End Property
            ''' <summary>
            ''' NV12 completes the twelfth trio. With valor "-" and _NV12 never set, the first read
            ''' stores and returns "-".
            ''' </summary>
            Public Property NV12 As String
                Get
                    If Me._NV12.NullOrWhiteSpace Then
                        Me._NV12 = valor
                    End If
                    Return Me._NV12
                End Get
                Set(value As String)
                    Me._NV12 = value
                End Set
            End Property

            ''' <summary>
            ''' The FJ and CF properties use the same lazy fallback to valor as the FT, FI and NV
            ''' groups, each with its own backing field.
            ''' </summary>
            Public Property FJ1 As String
                Get
                    If Me._FJ1.NullOrWhiteSpace Then
                        Me._FJ1 = valor
                    End If
                    Return Me._FJ1
                End Get
                Set(value As String)
                    Me._FJ1 = value
                End Set
            End Property
            ''' <summary>
            ''' CF1 is independent of FJ1. Reading one fills only its own field from valor.
            ''' </summary>
            Public Property CF1 As String
                Get
                    If Me._CF1.NullOrWhiteSpace Then
                        Me._CF1 = valor
                    End If
                    Return Me._CF1
                End Get
                Set(value As String)
                    Me._CF1 = value
                End Set
            End Property
            ''' <summary>
            ''' FJ2 follows the same rule. A blank value set through the setter turns into valor on
            ''' the next read.
            ''' </summary>
            Public Property FJ2 As String
                Get
                    If Me._FJ2.NullOrWhiteSpace Then
                        Me._FJ2 = valor
                    End If
                    Return Me._FJ2
                End Get
                Set(value As String)
                    Me._FJ2 = value
                End Set
            End Property

        End Class

    End Class

#End Region

End Class
End Namespace
