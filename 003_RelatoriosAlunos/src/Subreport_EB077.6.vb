' Builds a Telerik subreport that shows up to 21 discipline names as column headers over rows of
' EB077.Formula data. After construction, callers set the headers and add the rows; both steps
' write to the same MySource object, which becomes the report's data source.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class Subreport_EB077
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox

    Public Sub New(ByVal dados As EB205_PlanoTurma.Construtor)

        InitializeComponent()

        Utils.SetDadosComuns(Me)
        Utils.setFooterPlanoTurma(pageFooterSection1, dados)
    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal disciplina As EB077.NomeDisciplinas)

        txtDisc1.Value = disciplina.Disc_1
        txtDisc2.Value = disciplina.Disc_2
        txtDisc3.Value = disciplina.Disc_3
        txtDisc4.Value = disciplina.Disc_4
        txtDisc5.Value = disciplina.Disc_5
        txtDisc6.Value = disciplina.Disc_6
        txtDisc7.Value = disciplina.Disc_7
        txtDisc8.Value = disciplina.Disc_8
        txtDisc9.Value = disciplina.Disc_9
        txtDisc10.Value = disciplina.Disc_10
        txtDisc11.Value = disciplina.Disc_11
        txtDisc12.Value = disciplina.Disc_12
        txtDisc13.Value = disciplina.Disc_13
        txtDisc14.Value = disciplina.Disc_14
        txtDisc15.Value = disciplina.Disc_15
        txtDisc16.Value = disciplina.Disc_16
        txtDisc17.Value = disciplina.Disc_17
        txtDisc18.Value = disciplina.Disc_18
        txtDisc19.Value = disciplina.Disc_19
        txtDisc20.Value = disciplina.Disc_20
        txtDisc21.Value = disciplina.Disc_21

        ' The second and third tables appear only when the 8th or 15th discipline name is
        ' non-blank; with Disc_8 filled and Disc_15 blank, only the second table appears.
        MySource.MostraSegundaTabela = Not disciplina.Disc_8.NullOrWhiteSpace()
        MySource.MostraTerceiraTabela = Not disciplina.Disc_15.NullOrWhiteSpace()

    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of EB077.Formula))

        ' ToList fixes the rows once, so the report does not re-run the incoming sequence.
        Me.MySource.DataSource = items.ToList()
        ' Binding to MySource keeps the table flags next to the rows.
        Me.DataSource = MySource

    End Sub

    Public Sub AddSource(ByVal source As DataTable)

        ' Converts the table's rows to typed objects and reuses the list overload.
        AddSource(source.ToTypedList(Of EB077.Formula)())

    End Sub

    Friend Property MySource As New EB077.Source

End Class
End Namespace
