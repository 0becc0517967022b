' Builds a report that lists rows of monthly T and H values for eleven months plus a total, with a
' footer of column sums. The constructor fills the course and module header boxes from a
' Construtor. Rows go into one shared list through any of the three AddSource overloads.
' SetToReport must come after all rows are added: it sums each column into the footer text boxes
' and then binds the list as the report's data source. Formula reuses every Construtor property,
' so one property set describes both the header arguments and each row.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P103
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds the rows from every AddSource call in the order they were added. It is never cleared,
    ''' so the footer totals cover all rows added before SetToReport.
    ''' </summary>
    Private Source As New List(Of Formula)

    Sub New(dados As Construtor)
        InitializeComponent()
        ' InitializeComponent must run first because it creates the text boxes that the following
        ' lines assign.
        Utils.SetDadosComuns(Me)

        ' Joins the course name and the year span with a spaced dash, for example "Curso A" and
        ' "A/B" give "Curso A - A/B".
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        Me.txtNomeMod.Value = dados.NomeMod
    End Sub

    Public Sub AddSource(item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    ''' <summary>
    ''' Relies on the ToTypedList extension to turn the table into Formula rows. It then goes
    ''' through the IEnumerable overload, so every overload appends to the same list.
    ''' </summary>
    Public Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Sub SetToReport()

        ' A VB anonymous type without Key fields has mutable properties, which lets the ForEach
        ' lambdas below add to them. The 0.0 literals make each property a Double starting at
        ' zero. The object is created on each call, so calling SetToReport again recomputes the
        ' totals instead of adding to earlier ones.
        Dim totais As New With {.T_Mes1 = 0.0, .H_Mes1 = 0.0, .T_Mes2 = 0.0,
                            .H_Mes2 = 0.0, .T_Mes3 = 0.0, .H_Mes3 = 0.0,
                            .T_Mes4 = 0.0, .H_Mes4 = 0.0, .T_Mes5 = 0.0,
                            .H_Mes5 = 0.0, .T_Mes6 = 0.0, .H_Mes6 = 0.0,
                            .T_Mes7 = 0.0, .H_Mes7 = 0.0, .T_Mes8 = 0.0,
                            .H_Mes8 = 0.0, .T_Mes9 = 0.0, .H_Mes9 = 0.0,
                            .T_Mes10 = 0.0, .H_Mes10 = 0.0, .T_Mes11 = 0.0,
                            .H_Mes11 = 0.0, .T_Total = 0.0, .H_Total = 0.0}

        ' Each pair of lines makes a full pass over Source for one column, 24 passes in all. The
        ' sum is formatted with "0", which rounds to a whole number: rows of 2.5 and 1.25 give
        ' 3.75, shown as "4". With no rows, every footer shows "0".
        Source.ForEach(Sub(s) totais.T_Mes1 += s.T_Mes1)
        Me.txt_T_Mes1T.Value = totais.T_Mes1.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes1 += s.H_Mes1)
        Me.txt_T_Mes1H.Value = totais.H_Mes1.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes2 += s.T_Mes2)
        Me.txt_T_Mes2T.Value = totais.T_Mes2.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes2 += s.H_Mes2)
        Me.txt_T_Mes2H.Value = totais.H_Mes2.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes3 += s.T_Mes3)
        Me.txt_T_Mes3T.Value = totais.T_Mes3.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes3 += s.H_Mes3)
        Me.txt_T_Mes3H.Value = totais.H_Mes3.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes4 += s.T_Mes4)
        Me.txt_T_Mes4T.Value = totais.T_Mes4.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes4 += s.H_Mes4)
        Me.txt_T_Mes4H.Value = totais.H_Mes4.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes5 += s.T_Mes5)
        Me.txt_T_Mes5T.Value = totais.T_Mes5.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes5 += s.H_Mes5)
        Me.txt_T_Mes5H.Value = totais.H_Mes5.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes6 += s.T_Mes6)
        Me.txt_T_Mes6T.Value = totais.T_Mes6.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes6 += s.H_Mes6)
        Me.txt_T_Mes6H.Value = totais.H_Mes6.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes7 += s.T_Mes7)
        Me.txt_T_Mes7T.Value = totais.T_Mes7.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes7 += s.H_Mes7)
        Me.txt_T_Mes7H.Value = totais.H_Mes7.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes8 += s.T_Mes8)
        Me.txt_T_Mes8T.Value = totais.T_Mes8.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes8 += s.H_Mes8)
        Me.txt_T_Mes8H.Value = totais.H_Mes8.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes9 += s.T_Mes9)
        Me.txt_T_Mes9T.Value = totais.T_Mes9.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes9 += s.H_Mes9)
        Me.txt_T_Mes9H.Value = totais.H_Mes9.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes10 += s.T_Mes10)
        Me.txt_T_Mes10T.Value = totais.T_Mes10.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes10 += s.H_Mes10)
        Me.txt_T_Mes10H.Value = totais.H_Mes10.ToString("0")

        Source.ForEach(Sub(s) totais.T_Mes11 += s.T_Mes11)
        Me.txt_T_Mes11T.Value = totais.T_Mes11.ToString("0")

        Source.ForEach(Sub(s) totais.H_Mes11 += s.H_Mes11)
        Me.txt_T_Mes11H.Value = totais.H_Mes11.ToString("0")

        ' The footer total adds each row's own T_Total and does not recompute it from the monthly
        ' sums. It matches those sums only when every row's T_Total already does.
        Source.ForEach(Sub(s) totais.T_Total += s.T_Total)
        Me.txt_Total_T.Value = totais.T_Total.ToString("0")

        Source.ForEach(Sub(s) totais.H_Total += s.H_Total)
        Me.txt_Total_H.Value = totais.H_Total.ToString("0")

        ' Binding happens after the footer values are set and uses the accumulated list as the
        ' report rows.
        Me.DataSource = Source
    End Sub

    ''' <summary>
    ''' The constructor reads only NomeCurso, AnoInicioFim and NomeMod from this class. SetToReport
    ''' reads the T_ and H_ values from the rows through Formula.
    ''' </summary>
    Public Class Construtor
        Public Property MostraLicenciamento As Boolean

        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property DataDeXaY As String
        Public Property Mes1 As String
        Public Property Mes2 As String
        Public Property Mes3 As String
        Public Property Mes4 As String
        Public Property Mes5 As String
        Public Property Mes6 As String
        Public Property Mes7 As String
        Public Property Mes8 As String
        Public Property Mes9 As String
        Public Property Mes10 As String
        Public Property Mes11 As String
        Public Property Disciplina As String
        Public Property HorasPrevistas As Double

        Public Property NIF As String

        Public Property T_Mes1 As Double
        Public Property H_Mes1 As Double
        Public Property T_Mes2 As Double
        Public Property H_Mes2 As Double
        Public Property T_Mes3 As Double
        Public Property H_Mes3 As Double
        Public Property T_Mes4 As Double
        Public Property H_Mes4 As Double
        Public Property T_Mes5 As Double
        Public Property H_Mes5 As Double
        Public Property T_Mes6 As Double
        Public Property H_Mes6 As Double
        Public Property T_Mes7 As Double
        Public Property H_Mes7 As Double
        Public Property T_Mes8 As Double
        Public Property H_Mes8 As Double
        Public Property T_Mes9 As Double
        Public Property H_Mes9 As Double
        Public Property T_Mes10 As Double
        Public Property H_Mes10 As Double
        Public Property T_Mes11 As Double
        Public Property H_Mes11 As Double
        Public Property T_Total As Double
        Public Property H_Total As Double

        Public Property Formador As String
        Public Property Componente As String

    End Class

    ''' <summary>
    ''' Adds no members. It is the row type that ToTypedList produces and the data source holds.
    ''' </summary>
    Public Class Formula
        Inherits Construtor
    End Class

End Class
