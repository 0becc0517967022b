' Defines three data classes nested inside a Telerik report class. NomeDisciplina holds thirty
' strings, Construtor holds seven strings, and Formula wraps a list of Dados rows. Formula exposes
' 86 read-only counts over that list: 24 FJ, 24 FI, 24 FT and 14 MC. On every read, each count
' walks ListaDados and adds one for each row whose same-numbered field differs from Nothing. No
' count is cached, so rows added to or removed from ListaDados appear in the next read. The three
' nested classes share no fields or references with one another.
Partial Public Class P71b
    Inherits Telerik.Reporting.Report
    Partial Public Class NomeDisciplina

        ''' <summary>
        ''' Disc1 through Disc30 are auto-implemented strings with no initializer, validation or
        ''' logic, so any slot that is never assigned stays Nothing. The class stores each value
        ''' exactly as the caller supplies it and does nothing else with it.
        ''' </summary>
        Public Property Disc1 As String

        Public Property Disc2 As String

        Public Property Disc3 As String

        Public Property Disc4 As String

        Public Property Disc5 As String

        Public Property Disc6 As String

        ''' <summary>
        ''' The slots are independent of each other. Filling Disc7 does not require Disc1 to Disc6
        ''' to be filled, and no code here checks the order in which slots are used.
        ''' </summary>
        Public Property Disc7 As String

        Public Property Disc8 As String

        Public Property Disc9 As String

        Public Property Disc10 As String

        Public Property Disc11 As String

        Public Property Disc12 As String

        ''' <summary>
        ''' There is no indexer or collection view over these properties, so code that fills or
        ''' reads them in a loop must name each property explicitly or use reflection.
        ''' </summary>
        Public Property Disc13 As String

        Public Property Disc14 As String

        Public Property Disc15 As String

        Public Property Disc16 As String

        Public Property Disc17 As String

        Public Property Disc18 As String

        Public Property Disc19 As String

        Public Property Disc20 As String

        Public Property Disc21 As String

        Public Property Disc22 As String

        Public Property Disc23 As String

        Public Property Disc24 As String

        Public Property Disc25 As String

        Public Property Disc26 As String

        Public Property Disc27 As String

        Public Property Disc28 As String

        Public Property Disc29 As String

        ''' <summary>
        ''' Disc30 is the last slot and NomeDisciplina declares no further members. A thirty-first
        ''' value has no property here to hold it.
        ''' </summary>
        Public Property Disc30 As String

    End Class

    ''' <summary>
    ''' Construtor is a non-partial class of seven auto-implemented strings with no constructor
    ''' logic, so every field starts as Nothing until a caller assigns it. It holds no reference to
    ''' Formula or NomeDisciplina and shares no state with them.
    ''' </summary>
    Public Class Construtor
        ''' <summary>
        ''' Like the other six, this property accepts any string, including Nothing, and keeps it
        ''' unchanged. Nothing in this class parses or formats the text.
        ''' </summary>
        Public Property AnoLetivo As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeTurma As String
        Public Property DataDeXaY As String
        Public Property NomeMod As String
        ''' <summary>
        ''' Titulo_FI is the last of the seven properties. Despite sharing the FI letters with
        ''' Formula's FI_ counts, no code here connects this property to those counts.
        ''' </summary>
        Public Property Titulo_FI As String
    End Class

    Partial Public Class Formula

        ''' <summary>
        ''' Creating the list here means each new Formula starts with an empty, non-null ListaDados.
        ''' Every count getter therefore returns 0 on a fresh instance instead of failing on its
        ''' ForEach call.
        ''' </summary>
        Public Sub New()
            ' The new list belongs only to this instance. A caller that later assigns a different
            ' list through the public setter replaces this one, and from then on the counts read
            ' whatever list was assigned last.
            ListaDados = New List(Of Dados)
        End Sub

        ''' <summary>
        ''' Returns how many rows of ListaDados hold a non-default FJ_1 and walks the whole list on
        ''' every read. For example, three rows where only the first two hold a value give 0 + 1 + 1
        ''' = 2. With the third row set as well, the count becomes 3.
        ''' </summary>
        Public ReadOnly Property FJ_1 As Integer
            Get
                ' result starts at 0, so an empty list yields 0. It is a local variable captured
                ' by the lambda below, which is how the per-row increments remain visible after
                ' ForEach returns.
                Dim result As Integer = 0
                ' The lambda is a Sub, so result = result + ... is an assignment; written as a
                ' Function lambda it would be an equality test whose value is discarded, leaving
                ' result at 0. Comparing with Nothing in VB compares with the default value of
                ' FJ_1's type, so rows holding that default add 0. A row that is itself Nothing
                ' would throw when its FJ_1 is read.
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_1 <> Nothing, 1, 0))
                ' The total ranges from 0 to ListaDados.Count, because each row adds at most one,
                ' no matter how large or unusual its FJ_1 value is.
                Return result
            End Get
        End Property

        ''' <summary>
        ''' FJ_2 through FJ_24 repeat the FJ_1 pattern, and each tests only the Dados field with its
        ''' own suffix. A row can add to several counts at once, so the counts need not add up to
        ''' the number of rows.
        ''' </summary>
        Public ReadOnly Property FJ_2 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_2 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_3 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_3 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_4 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_4 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_5 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_5 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_6 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_6 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_7 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_7 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_8 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_8 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_9 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_9 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Each getter names its Dados field directly in its lambda. When editing one of these,
        ''' keep the property's suffix and the field's suffix in step, because no code checks the
        ''' pairing and a mismatched copy would still compile and silently count the wrong column.
        ''' </summary>
        Public ReadOnly Property FJ_10 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_10 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_11 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_11 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_12 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_12 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_13 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_13 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_14 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_14 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_15 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_15 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_16 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_16 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_17 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_17 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_18 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_18 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_19 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_19 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_20 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_20 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_21 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_21 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_22 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_22 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FJ_23 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_23 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' FJ_24 closes the FJ series with 24 counts in all. The FI and FT series have the same
        ''' length, while MC stops at 14.
        ''' </summary>
        Public ReadOnly Property FJ_24 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FJ_24 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' FI_1 starts the second series, 24 counts built exactly like the FJ ones but over each
        ''' row's FI fields. It shares nothing with the FJ getters beyond reading the same
        ''' ListaDados.
        ''' </summary>
        Public ReadOnly Property FI_1 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_1 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_2 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_2 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_3 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_3 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_4 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_4 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_5 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_5 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_6 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_6 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_7 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_7 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_8 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_8 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_9 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_9 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_10 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_10 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_11 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_11 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_12 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_12 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Each property makes its own pass, so a caller reading all 86 counts walks ListaDados 86
        ''' times. If rows are edited between two of those reads, the counts taken in one sequence
        ''' can reflect different list contents.
        ''' </summary>
        Public ReadOnly Property FI_13 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_13 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_14 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_14 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_15 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_15 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_16 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_16 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_17 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_17 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_18 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_18 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_19 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_19 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_20 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_20 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_21 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_21 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_22 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_22 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FI_23 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_23 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' FI_24 ends the FI series. As with FJ, the value is at most ListaDados.Count and is 0 for
        ''' an empty list.
        ''' </summary>
        Public ReadOnly Property FI_24 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FI_24 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' FT_1 starts the third series of 24 counts over each row's FT fields. ForEach visits rows
        ''' in list order, but a plain sum does not depend on order. A Dados object listed twice is
        ''' counted once per occurrence.
        ''' </summary>
        Public ReadOnly Property FT_1 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_1 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_2 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_2 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_3 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_3 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_4 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_4 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_5 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_5 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_6 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_6 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_7 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_7 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_8 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_8 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_9 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_9 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_10 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_10 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_11 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_11 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_12 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_12 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_13 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_13 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_14 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_14 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' The FT getters only read from the list and the rows, so reading a count never changes
        ''' ListaDados or any Dados field. Reading the same count twice with no edits in between
        ''' gives the same number.
        ''' </summary>
        Public ReadOnly Property FT_15 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_15 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_16 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_16 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_17 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_17 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_18 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_18 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_19 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_19 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_20 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_20 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_21 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_21 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_22 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_22 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property FT_23 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_23 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' FT_24 ends the FT series. The FJ, FI and FT series together account for 72 of Formula's
        ''' 86 count properties.
        ''' </summary>
        Public ReadOnly Property FT_24 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.FT_24 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' MC_1 begins the last and shortest series, 14 counts over each row's MC fields, using the
        ''' same comparison with Nothing as the other series.
        ''' </summary>
        Public ReadOnly Property MC_1 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_1 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_2 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_2 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_3 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_3 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_4 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_4 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_5 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_5 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_6 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_6 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_7 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_7 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Each of these counts depends only on its own field across the rows. Clearing MC_8 on a
        ''' row lowers MC_8 by one and leaves every other count unchanged.
        ''' </summary>
        Public ReadOnly Property MC_8 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_8 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_9 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_9 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_10 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_10 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_11 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_11 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_12 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_12 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        Public ReadOnly Property MC_13 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_13 <> Nothing, 1, 0))
                Return result
            End Get
        End Property

        ''' <summary>
        ''' MC_14 is the final count. Adding MC_15 would need a matching MC_15 field on Dados,
        ''' because the lambda is bound to a typed Dados item and a missing member is a compile
        ''' error.
        ''' </summary>
        Public ReadOnly Property MC_14 As Integer
            Get
                Dim result As Integer = 0
                Me.ListaDados.ForEach(Sub(item) result = result + If(item.MC_14 <> Nothing, 1, 0))
                Return result
            End Get
        End Property


        ''' <summary>
        ''' ListaDados is the only state Formula keeps, and every count property reads it. It is a
        ''' read-write auto property, so assigning Nothing makes each getter throw on its next read,
        ''' because ForEach is called on the property without any check.
        ''' </summary>
        Public Property ListaDados As List(Of Dados)

    End Class



End Class
