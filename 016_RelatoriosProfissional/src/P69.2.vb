' Fills a Telerik report with rows of per-day integer counts and a header of 23 day labels. Each
' Formula object is one row. It holds a name, 23 numbered counts and a separate count named
' NumDiasSemFaltas, and its total adds up only the 23 numbered counts. Rows arrive either as
' Formula objects or as a DataTable, which is converted to Formula objects and then bound the same
' way. SetCabecalho copies the day labels from a Construtor into the report's header text boxes,
' one label per text box.
Imports MilaLia.Core.Extensions.Data

Partial Public Class P69
    Inherits Telerik.Reporting.Report

#Region "Classes"

    ''' <summary>
    ''' One report row, with 23 numbered integer counts that are summed by total.
    ''' </summary>
    Public Class Formula
        Public Property Nome As String
        Public Property FI_1 As Integer
        Public Property FI_2 As Integer
        Public Property FI_3 As Integer
        Public Property FI_4 As Integer
        Public Property FI_5 As Integer
        Public Property FI_6 As Integer
        Public Property FI_7 As Integer
        Public Property FI_8 As Integer
        Public Property FI_9 As Integer
        Public Property FI_10 As Integer
        Public Property FI_11 As Integer
        Public Property FI_12 As Integer
        Public Property FI_13 As Integer
        Public Property FI_14 As Integer
        Public Property FI_15 As Integer
        Public Property FI_16 As Integer
        Public Property FI_17 As Integer
        Public Property FI_18 As Integer
        Public Property FI_19 As Integer
        Public Property FI_20 As Integer
        Public Property FI_21 As Integer
        Public Property FI_22 As Integer
        Public Property FI_23 As Integer
        ''' <summary>
        ''' Computed on every read, not stored. For example, FI_1 = 2 and FI_5 = 3 with the rest 0
        ''' gives 5. NumDiasSemFaltas is never added in.
        ''' </summary>
        Public ReadOnly Property total As Integer
            Get
                Return FI_1 + FI_2 + FI_3 + FI_4 + FI_5 + FI_6 + FI_7 + FI_8 + FI_9 + FI_10 + FI_11 + FI_12 + FI_13 + FI_14 + FI_15 + FI_16 + FI_17 + FI_18 + FI_19 + FI_20 + FI_21 + FI_22 + FI_23
            End Get
        End Property
        Public Property NumDiasSemFaltas As Integer
    End Class

    ''' <summary>
    ''' Carries header values. SetCabecalho reads only the Dia1 to Dia23 properties.
    ''' </summary>
    Public Class Construtor
        Public Property AnoInicioFim As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property Mes As String
        Public Property NomeMod As String
        Public Property Dia1 As String
        Public Property Dia2 As String
        Public Property Dia3 As String
        Public Property Dia4 As String
        Public Property Dia5 As String
        Public Property Dia6 As String
        Public Property Dia7 As String
        Public Property Dia8 As String
        Public Property Dia9 As String
        Public Property Dia10 As String
        Public Property Dia11 As String
        Public Property Dia12 As String
        Public Property Dia13 As String
        Public Property Dia14 As String
        Public Property Dia15 As String
        Public Property Dia16 As String
        Public Property Dia17 As String
        Public Property Dia18 As String
        Public Property Dia19 As String
        Public Property Dia20 As String
        Public Property Dia21 As String
        Public Property Dia22 As String
        Public Property Dia23 As String
    End Class

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Replaces whatever DataSource was set before, so only the last call's rows are bound.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))

        Me.DataSource = items

    End Sub

    ''' <summary>
    ''' Converts the DataTable with the ToTypedList extension from the imported namespace, then
    ''' hands off to the other overload, so both overloads end in the same DataSource assignment.
    ''' </summary>
    Public Sub AddSource(source As DataTable)

        Me.AddSource(source.ToTypedList(Of Formula))

    End Sub

    ''' <summary>
    ''' A Nothing argument throws NullReferenceException on the first read. Each Dia value is
    ''' assigned unchanged to the text box with the same number.
    ''' </summary>
    Public Sub SetCabecalho(dados As Construtor)

        Me.txtDia1.Value = dados.Dia1
        Me.txtDia2.Value = dados.Dia2
        Me.txtDia3.Value = dados.Dia3
        Me.txtDia4.Value = dados.Dia4
        Me.txtDia5.Value = dados.Dia5
        Me.txtDia6.Value = dados.Dia6
        Me.txtDia7.Value = dados.Dia7
        Me.txtDia8.Value = dados.Dia8
        Me.txtDia9.Value = dados.Dia9
        Me.txtDia10.Value = dados.Dia10
        Me.txtDia11.Value = dados.Dia11
        Me.txtDia12.Value = dados.Dia12
        Me.txtDia13.Value = dados.Dia13
        Me.txtDia14.Value = dados.Dia14
        Me.txtDia15.Value = dados.Dia15
        Me.txtDia16.Value = dados.Dia16
        Me.txtDia17.Value = dados.Dia17
        Me.txtDia18.Value = dados.Dia18
        Me.txtDia19.Value = dados.Dia19
        Me.txtDia20.Value = dados.Dia20
        Me.txtDia21.Value = dados.Dia21
        Me.txtDia22.Value = dados.Dia22
        Me.txtDia23.Value = dados.Dia23

    End Sub

#End Region

End Class
