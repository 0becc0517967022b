' Defines the row data behind the P14 Telerik report: a Formula holds a list of Dados rows, and
' each row carries numbered string fields (Campo1 to Campo36) along with its own Cabecalho of
' boolean flags. For fields 3 to 35, a read-only ComFaltaCampoN property returns the Cabecalho
' flag with the same number, so the report can bind a field's text and its flag from the same row
' object. The getters store nothing and read the flag each time they are accessed. Setting a
' Cabecalho flag before or after filling the fields therefore gives the same value at render time.
' Each row builds its own Cabecalho unless a caller assigns one, and rows given the same Cabecalho
' instance share every flag.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensoes

Partial Public Class P14
    Inherits Telerik.Reporting.Report

    Partial Public Class Cabecalho
        ''' <summary>
        ''' These flags are plain auto-properties that start False, so a field counts as flagged
        ''' only when a caller sets its flag to True. Each flag number matches the Dados field with
        ''' the same number; for example, ComFaltaNota20 is exactly what ComFaltaCampo20 returns.
        ''' </summary>
        Public Property ComFaltaNota15 As Boolean
        Public Property ComFaltaNota16 As Boolean
        Public Property ComFaltaNota17 As Boolean
        Public Property ComFaltaNota18 As Boolean
        Public Property ComFaltaNota19 As Boolean
        Public Property ComFaltaNota20 As Boolean
        Public Property ComFaltaNota21 As Boolean
        Public Property ComFaltaNota22 As Boolean
        Public Property ComFaltaNota23 As Boolean
        Public Property ComFaltaNota24 As Boolean
        Public Property ComFaltaNota25 As Boolean
        Public Property ComFaltaNota26 As Boolean
        Public Property ComFaltaNota27 As Boolean
        Public Property ComFaltaNota28 As Boolean
        Public Property ComFaltaNota29 As Boolean
        Public Property ComFaltaNota30 As Boolean
        Public Property ComFaltaNota31 As Boolean
        Public Property ComFaltaNota32 As Boolean
        Public Property ComFaltaNota33 As Boolean
        Public Property ComFaltaNota34 As Boolean
        Public Property ComFaltaNota35 As Boolean
        Public Property ComFaltaNota36 As Boolean
        Public Property ComFaltaNota37 As Boolean
        Public Property ComFaltaNota38 As Boolean
        Public Property ComFaltaNota39 As Boolean
        Public Property ComFaltaNota40 As Boolean
        Public Property ComFaltaNota41 As Boolean
        Public Property ComFaltaNota42 As Boolean
        Public Property ComFaltaNota43 As Boolean
        Public Property ComFaltaNota44 As Boolean
        Public Property ComFaltaNota45 As Boolean
        Public Property ComFaltaNota46 As Boolean
        Public Property ComFaltaNota47 As Boolean
        Public Property ComFaltaNota48 As Boolean

    End Class

    Partial Public Class Formula
        ''' <summary>
        ''' The New initialiser means a fresh Formula exposes an empty list rather than Nothing.
        ''' Callers can add rows without a null check, and an empty list simply yields no data rows.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        Partial Public Class Dados
            ''' <summary>
            ''' Each Dados creates its own Cabecalho when constructed, so every ComFaltaCampo getter
            ''' has an object to read and all flags start False per row. Because the property is
            ''' settable, assigning one Cabecalho to several rows makes them share flags. Setting it
            ''' to Nothing makes every ComFaltaCampo getter throw NullReferenceException.
            ''' </summary>
            Public Property Cabecalho As New Cabecalho

            ''' <summary>
            ''' These row-level values sit beside the numbered fields and play no part in any of the
            ''' flag getters below.
            ''' </summary>
            Public Property P14e As Boolean
            Public Property NumProcesso As Integer
            Public Property Nome As String
            ''' <summary>
            ''' Campo1 is stored with no companion flag getter in this class.
            ''' </summary>
            Public Property Campo1 As String
            Public Property Campo3 As String
            ''' <summary>
            ''' The getter forwards to the Cabecalho flag with the same number on every read. For
            ''' example, after row.Cabecalho.ComFaltaNota3 = True, row.ComFaltaCampo3 returns True
            ''' even while Campo3 is still Nothing, because the text value is never consulted.
            ''' </summary>
            ReadOnly Property ComFaltaCampo3 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota3
                End Get
            End Property
            Public Property Campo4 As String
            ''' <summary>
            ''' This field follows the same forwarding pattern as field 3. When adding a field, keep
            ''' the Campo number and the flag number identical, because a mismatch would silently
            ''' pair one field's text with another field's flag.
            ''' </summary>
            ReadOnly Property ComFaltaCampo4 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota4
                End Get
            End Property
            Public Property Campo5 As String
            ReadOnly Property ComFaltaCampo5 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota5
                End Get
            End Property
            Public Property Campo6 As String
            ReadOnly Property ComFaltaCampo6 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota6
                End Get
            End Property
            Public Property Campo7 As String
            ReadOnly Property ComFaltaCampo7 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota7
                End Get
            End Property
            Public Property Campo8 As String
            ReadOnly Property ComFaltaCampo8 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota8
                End Get
            End Property
            Public Property Campo9 As String
            ReadOnly Property ComFaltaCampo9 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota9
                End Get
            End Property
            Public Property Campo10 As String
            ReadOnly Property ComFaltaCampo10 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota10
                End Get
            End Property
            Public Property Campo11 As String
            ReadOnly Property ComFaltaCampo11 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota11
                End Get
            End Property
            Public Property Campo12 As String
            ReadOnly Property ComFaltaCampo12 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota12
                End Get
            End Property
            Public Property Campo13 As String
            ReadOnly Property ComFaltaCampo13 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota13
                End Get
            End Property
            Public Property Campo14 As String
            ReadOnly Property ComFaltaCampo14 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota14
                End Get
            End Property
            ''' <summary>
            ''' From 15 onward the getters read flags declared in the Cabecalho above. Renaming or
            ''' removing one of those flags breaks the matching getter at compile time rather than
            ''' at run time.
            ''' </summary>
            Public Property Campo15 As String
            ReadOnly Property ComFaltaCampo15 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota15
                End Get
            End Property
            Public Property Campo16 As String
            ReadOnly Property ComFaltaCampo16 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota16
                End Get
            End Property
            Public Property Campo17 As String
            ReadOnly Property ComFaltaCampo17 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota17
                End Get
            End Property
            Public Property Campo18 As String
            ReadOnly Property ComFaltaCampo18 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota18
                End Get
            End Property
            Public Property Campo19 As String
            ReadOnly Property ComFaltaCampo19 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota19
                End Get
            End Property
            ''' <summary>
            ''' The result depends only on this row's Cabecalho. Two rows with different Campo20
            ''' text but the same shared Cabecalho always report the same ComFaltaCampo20.
            ''' </summary>
            Public Property Campo20 As String
            ReadOnly Property ComFaltaCampo20 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota20
                End Get
            End Property
            Public Property Campo21 As String
            ReadOnly Property ComFaltaCampo21 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota21
                End Get
            End Property
            Public Property Campo22 As String
            ReadOnly Property ComFaltaCampo22 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota22
                End Get
            End Property
            Public Property Campo23 As String
            ReadOnly Property ComFaltaCampo23 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota23
                End Get
            End Property
            Public Property Campo24 As String
            ReadOnly Property ComFaltaCampo24 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota24
                End Get
            End Property
            Public Property Campo25 As String
            ''' <summary>
            ''' Being ReadOnly, this value cannot be set through the row itself. To change it,
            ''' assign row.Cabecalho.ComFaltaNota25, and the next read reflects that change.
            ''' </summary>
            ReadOnly Property ComFaltaCampo25 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota25
                End Get
            End Property
            Public Property Campo26 As String
            ReadOnly Property ComFaltaCampo26 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota26
                End Get
            End Property
            Public Property Campo27 As String
            ReadOnly Property ComFaltaCampo27 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota27
                End Get
            End Property
            Public Property Campo28 As String
            ReadOnly Property ComFaltaCampo28 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota28
                End Get
            End Property
            Public Property Campo29 As String
            ReadOnly Property ComFaltaCampo29 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota29
                End Get
            End Property
            Public Property Campo30 As String
            ReadOnly Property ComFaltaCampo30 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota30
                End Get
            End Property
            Public Property Campo31 As String
            ReadOnly Property ComFaltaCampo31 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota31
                End Get
            End Property
            Public Property Campo32 As String
            ReadOnly Property ComFaltaCampo32 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota32
                End Get
            End Property
            Public Property Campo33 As String
            ReadOnly Property ComFaltaCampo33 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota33
                End Get
            End Property
            Public Property Campo34 As String
            ReadOnly Property ComFaltaCampo34 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota34
                End Get
            End Property
            ''' <summary>
            ''' Field 35 is the highest-numbered field in this class that is paired with a flag
            ''' getter.
            ''' </summary>
            Public Property Campo35 As String
            ReadOnly Property ComFaltaCampo35 As Boolean
                Get
                    Return Me.Cabecalho.ComFaltaNota35
                End Get
            End Property
            ''' <summary>
            ''' Campo36 is a plain string with no flag getter, so it defaults to Nothing like the
            ''' other Campo properties, and the row offers the report no flag for it.
            ''' </summary>
            Public Property Campo36 As String
        End Class
    End Class
End Class
