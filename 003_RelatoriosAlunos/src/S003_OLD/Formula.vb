' Holds the data for one report: header fields, signatory fields, display flags and a list of
' per-student rows. Rows are Dados instances collected in ListaDados, and each row carries 21
' numbered column slots plus a few single-value fields, all as strings. The level list reuses the
' Nivel type from the EB031 report model, so both reports share that structure. Beyond a student
' count derived from the row list no logic runs here, so every value must be computed and
' formatted by the code that fills the instance.
Imports System.Collections.Generic
Imports Relatorios.Alunos.EB031
Imports MilaLia.Reporting
Imports MilaLia.Reporting.Enumeradores

Namespace Relatorios.Alunos.S003_OLD
    Public Class Formula
        ''' <summary>
        ''' One row of the report. Every member is a String auto-property with no validation, so
        ''' numbers or marks arrive already formatted as text, and a slot that is never set stays
        ''' Nothing.
        ''' </summary>
        Public Class Dados
            Public Property Nome As String
            ''' <summary>
            ''' The TipoFormacao, Disc and Al series, and the five-property groups below, each run
            ''' from index 1 to 21. There is no array or collection, so code that fills or reads a
            ''' given index has to name each property. Widening to a 22nd column means adding one
            ''' property to every series.
            ''' </summary>
            Public Property TipoFormacao1 As String
            Public Property TipoFormacao2 As String
            Public Property TipoFormacao3 As String
            Public Property TipoFormacao4 As String
            Public Property TipoFormacao5 As String
            Public Property TipoFormacao6 As String
            Public Property TipoFormacao7 As String
            Public Property TipoFormacao8 As String
            Public Property TipoFormacao9 As String
            Public Property TipoFormacao10 As String
            Public Property TipoFormacao11 As String
            Public Property TipoFormacao12 As String
            Public Property TipoFormacao13 As String
            Public Property TipoFormacao14 As String
            Public Property TipoFormacao15 As String
            Public Property TipoFormacao16 As String
            Public Property TipoFormacao17 As String
            Public Property TipoFormacao18 As String
            Public Property TipoFormacao19 As String
            Public Property TipoFormacao20 As String
            Public Property TipoFormacao21 As String
            Public Property Disc1 As String
            Public Property Disc2 As String
            Public Property Disc3 As String
            Public Property Disc4 As String
            Public Property Disc5 As String
            Public Property Disc6 As String
            Public Property Disc7 As String
            Public Property Disc8 As String
            Public Property Disc9 As String
            Public Property Disc10 As String
            Public Property Disc11 As String
            Public Property Disc12 As String
            Public Property Disc13 As String
            Public Property Disc14 As String
            Public Property Disc15 As String
            Public Property Disc16 As String
            Public Property Disc17 As String
            Public Property Disc18 As String
            Public Property Disc19 As String
            Public Property Disc20 As String
            Public Property Disc21 As String
            ''' <summary>
            ''' From here each index from 1 to 21 gets the same five properties in the same order,
            ''' FJ, FI, CF, CI and AV, which makes 105 properties. The shared numeric suffix is the
            ''' only thing that ties a group to the TipoFormacao and Disc properties of the same
            ''' index.
            ''' </summary>
            Public Property FJ1 As String
            Public Property FI1 As String
            Public Property CF1 As String
            Public Property CI1 As String
            Public Property AV1 As String
            Public Property FJ2 As String
            Public Property FI2 As String
            Public Property CF2 As String
            Public Property CI2 As String
            Public Property AV2 As String
            Public Property FJ3 As String
            Public Property FI3 As String
            Public Property CF3 As String
            Public Property CI3 As String
            Public Property AV3 As String
            Public Property FJ4 As String
            Public Property FI4 As String
            Public Property CF4 As String
            Public Property CI4 As String
            Public Property AV4 As String
            Public Property FJ5 As String
            Public Property FI5 As String
            Public Property CF5 As String
            Public Property CI5 As String
            Public Property AV5 As String
            Public Property FJ6 As String
            Public Property FI6 As String
            Public Property CF6 As String
            Public Property CI6 As String
            Public Property AV6 As String
            Public Property FJ7 As String
            Public Property FI7 As String
            Public Property CF7 As String
            Public Property CI7 As String
            Public Property AV7 As String
            Public Property FJ8 As String
            Public Property FI8 As String
            Public Property CF8 As String
            Public Property CI8 As String
            Public Property AV8 As String
            Public Property FJ9 As String
            Public Property FI9 As String
            Public Property CF9 As String
            Public Property CI9 As String
            Public Property AV9 As String
            Public Property FJ10 As String
            Public Property FI10 As String
            Public Property CF10 As String
            Public Property CI10 As String
            Public Property AV10 As String
            Public Property FJ11 As String
            Public Property FI11 As String
            Public Property CF11 As String
            Public Property CI11 As String
            Public Property AV11 As String
            Public Property FJ12 As String
            Public Property FI12 As String
            Public Property CF12 As String
            Public Property CI12 As String
            Public Property AV12 As String
            Public Property FJ13 As String
            Public Property FI13 As String
            Public Property CF13 As String
            Public Property CI13 As String
            Public Property AV13 As String
            Public Property FJ14 As String
            Public Property FI14 As String
            Public Property CF14 As String
            Public Property CI14 As String
            Public Property AV14 As String
            Public Property FJ15 As String
            Public Property FI15 As String
            Public Property CF15 As String
            Public Property CI15 As String
            Public Property AV15 As String
            Public Property FJ16 As String
            Public Property FI16 As String
            Public Property CF16 As String
            Public Property CI16 As String
            Public Property AV16 As String
            Public Property FJ17 As String
            Public Property FI17 As String
            Public Property CF17 As String
            Public Property CI17 As String
            Public Property AV17 As String
            Public Property FJ18 As String
            Public Property FI18 As String
            Public Property CF18 As String
            Public Property CI18 As String
            Public Property AV18 As String
            Public Property FJ19 As String
            Public Property FI19 As String
            Public Property CF19 As String
            Public Property CI19 As String
            Public Property AV19 As String
            Public Property FJ20 As String
            Public Property FI20 As String
            Public Property CF20 As String
            Public Property CI20 As String
            Public Property AV20 As String
            Public Property FJ21 As String
            Public Property FI21 As String
            Public Property CF21 As String
            Public Property CI21 As String
            Public Property AV21 As String
            ''' <summary>
            ''' These row-level fields sit outside the numbered series, so each holds a single value
            ''' per row no matter how many of the 21 slots are used.
            ''' </summary>
            Public Property TxtProva As String
            Public Property Pat As String
            Public Property NMatricula As String
            Public Property NProcesso As String
            Public Property Averbamentos As String
            Public Property Al1 As String
            Public Property Al2 As String
            Public Property Al3 As String
            Public Property Al4 As String
            Public Property Al5 As String
            Public Property Al6 As String
            Public Property Al7 As String
            Public Property Al8 As String
            Public Property Al9 As String
            Public Property Al10 As String
            Public Property Al11 As String
            Public Property Al12 As String
            Public Property Al13 As String
            Public Property Al14 As String
            Public Property Al15 As String
            Public Property Al16 As String
            Public Property Al17 As String
            Public Property Al18 As String
            Public Property Al19 As String
            Public Property Al20 As String
            Public Property Al21 As String
        End Class

        ''' <summary>
        ''' Every new instance starts with this fixed identifier string, and because the setter is
        ''' public a caller can override it after construction.
        ''' </summary>
        Public Property IDRelatorio As String = "SEC003_PF"
        Public Property Legenda As String
        Public Property DTNome As String
        ''' <summary>
        ''' Each role has its name and its signature value as a separate pair of strings, and each
        ''' role has a matching Esconder flag further down.
        ''' </summary>
        Public Property Secretario As String
        Public Property OrgaoGestao As String
        Public Property AssinaturaDT As String
        Public Property AssinaturaSecretario As String
        Public Property AssinaturaOrgaoGestao As String
        ''' <summary>
        ''' Boolean properties default to False, so the three roles are not marked hidden unless a
        ''' caller sets these flags.
        ''' </summary>
        Public Property EsconderDT As Boolean
        Public Property EsconderSecretario As Boolean
        Public Property EsconderOrgaoGestao As Boolean
        ''' <summary>
        ''' The list is created eagerly, so a new instance starts with zero rows and NumeroAlunos
        ''' returns 0 instead of failing. The setter is public, so any replacement list must not be
        ''' Nothing, because NumeroAlunos reads Count on it directly.
        ''' </summary>
        Public Property ListaDados As List(Of Dados) = New List(Of Dados)
        ''' <summary>
        ''' Written as EB031.Formula.Nivel because inside this class the bare name Formula resolves
        ''' to this class itself, and the Imports of EB031 alone would not pick the other Formula.
        ''' Like ListaDados, this list starts empty.
        ''' </summary>
        Public Property Niveis As List(Of EB031.Formula.Nivel) = New List(Of EB031.Formula.Nivel)
        ''' <summary>
        ''' These header text fields have no default, so each one is Nothing until the caller
        ''' assigns it.
        ''' </summary>
        Public Property NomeCurso As String
        Public Property Ano As String
        Public Property AnoLetivo As String
        Public Property Escola As String
        Public Property Turma As String
        Public Property Periodo As String
        ''' <summary>
        ''' These three display switches also default to False until they are set.
        ''' </summary>
        Public Property MostraEstatistica As Boolean
        Public Property MostraLinhas As Boolean
        Public Property ComSombreado As Boolean

        ''' <summary>
        ''' The count is derived from ListaDados.Count on every read, so it follows additions and
        ''' removals without a separate counter. For example, adding three Dados gives 3, and
        ''' replacing ListaDados with a new empty list brings it back to 0.
        ''' </summary>
        Public ReadOnly Property NumeroAlunos As Integer
            Get
                Return ListaDados.Count
            End Get
        End Property
    End Class
End Namespace
