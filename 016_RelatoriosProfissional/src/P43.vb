' Builds an absences report: the constructor fills the header fields from a Construtor, and
' AddSource sums each row's Total and Vol_FormacaoBruto into the footer fields before binding the
' rows. The DataTable overload first converts its rows into Formula objects.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P43
    Inherits Telerik.Reporting.Report

    Public Sub New(ByVal dados As Construtor)

        'This call is required by the Telerik Report Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

        txtDataXaY.Value = dados.DataXaY
        txtNomeMod.Value = dados.NomeMod

    End Sub


    Public Sub AddSource(items As IEnumerable(Of Formula))
        Dim somavfb As Double = 0
        ' The sequence is enumerated three times, by two ToList calls and by the binding.
        items.ToList.ForEach(Sub(s) somavfb += s.Vol_FormacaoBruto)
        Dim somatot As Double = 0
        items.ToList.ForEach(Sub(s) somatot += s.Total)
        txtTotalVFB.Value = somavfb.ToString("0.00")

        txtSomaTotais.Value = somatot.ToString("0.00")

        ' Summed totals over summed volume times 100, e.g. 30 over 600 gives "5.00". A zero volume
        ' shows 0 instead of dividing by zero.
        txtFinal.Value = If(somavfb = 0, 0, somatot / somavfb * 100).ToString("0.00")

        Me.DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Class Construtor
        Public Property DataXaY As String
        Public Property NomeMod As String

    End Class


    Public Class Formula
        Public Property Turma As String
        Public Property FJustificadas As Integer
        Public Property FInjustificadas As Integer
        Public Property Total As Integer
        Public Property T_AulasDadas As Integer
        Public Property P_Faltas As Double
        Public Property NumAluno As Integer
        Public Property Vol_FormacaoBruto As Double

        Public ReadOnly Property percentag_faltas As String
            Get
                ' Row percentage with one decimal, e.g. Total 12 over volume 240 gives "5.0"; a
                ' zero volume gives "0.0".
                Return If(Vol_FormacaoBruto = 0, 0, Total / Vol_FormacaoBruto * 100).ToString("0.0")
            End Get
        End Property

    End Class

End Class
