' Builds a Telerik report whose header fields are filled once when it is constructed and whose
' detail rows come from a list of Formula records. The constructor copies the Construtor values
' into text boxes and writes each month value into two boxes. AddSource supplies the rows, either
' directly or by first converting a DataTable into typed records. Values pass through unchanged,
' with strings and doubles reaching the report as given.
Imports MilaLia.Core.Extensions.Data

Partial Public Class P46
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The text boxes assigned below are created in InitializeComponent, so it must run before any
    ''' Value assignment.
    ''' </summary>
    Public Sub New(dados As P46.Construtor)
        InitializeComponent()

        SetDadosComuns(Me)

        txtAnoLetivo.Value = dados.AnoLetivo

        ' Stm feeds the boxes named txtSet and txtSet2, and each month string goes into two boxes,
        ' so a mapping changed here must also be changed in the second block.
        txtSet.Value = dados.Stm
        txtOut.Value = dados.Out
        txtNov.Value = dados.Nov
        txtDez.Value = dados.Dez
        txtJan.Value = dados.Jan
        txtFev.Value = dados.Fev

        txtMar.Value = dados.Mar
        txtAbr.Value = dados.Abr
        txtMai.Value = dados.Mai
        txtJun.Value = dados.Jun
        txtJul.Value = dados.Jul
        txtAgo.Value = dados.Ago

        txtSet2.Value = dados.Stm
        txtOut2.Value = dados.Out
        txtNov2.Value = dados.Nov
        txtDez2.Value = dados.Dez
        txtJan2.Value = dados.Jan
        txtFev2.Value = dados.Fev

        txtMar2.Value = dados.Mar
        txtAbr2.Value = dados.Abr
        txtMai2.Value = dados.Mai
        txtJun2.Value = dados.Jun
        txtJul2.Value = dados.Jul
        txtAgo2.Value = dados.Ago

        txtNomeMod.Value = dados.NomeMod
        txtNomeDocente.Value = dados.NomeDocente
    End Sub

    ''' <summary>
    ''' Replaces the report's DataSource rather than appending to it, so a second call discards the
    ''' first list.
    ''' </summary>
    Public Sub AddSource(items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table through DataTables.ToTypedList and then reuses the IEnumerable overload,
    ''' so both paths end at the same DataSource assignment.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(DataTables.ToTypedList(Of Formula)(source))
    End Sub

    ''' <summary>
    ''' Every header value is a string, so any formatting of the months or the year must happen
    ''' before they are passed in.
    ''' </summary>
    Public Class Construtor
        Public Property Stm As String
        Public Property Out As String
        Public Property Nov As String
        Public Property Dez As String
        Public Property Jan As String
        Public Property Fev As String
        Public Property Abr As String
        Public Property Mar As String
        Public Property Mai As String
        Public Property Jun As String
        Public Property Jul As String
        Public Property Ago As String

        Public Property AnoLetivo As String
        Public Property NomeDocente As String
        Public Property NomeMod As String
    End Class

    ''' <summary>
    ''' Each instance is one data row. TTotal and HTotal are not computed here from the numbered
    ''' values, so whoever fills the row must set them.
    ''' </summary>
    Public Class Formula
        Public Property Cargo As String
        Public Property Turma As String

        Public Property T1 As Double
        Public Property T2 As Double
        Public Property T3 As Double
        Public Property T4 As Double
        Public Property T5 As Double
        Public Property T6 As Double
        Public Property T7 As Double
        Public Property T8 As Double
        Public Property T9 As Double
        Public Property T10 As Double
        Public Property T11 As Double
        Public Property T12 As Double

        Public Property H1 As Double
        Public Property H2 As Double
        Public Property H3 As Double
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double

        Public Property TTotal As Double
        Public Property HTotal As Double

    End Class

End Class
