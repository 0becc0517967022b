' Builds a student report with a Telerik layout. The constructor creates the data source and runs
' the designer setup. It then applies the common data and fills the header boxes from the
' Construtor values. SetCabecalhoDaTabela is called afterwards to label up to 21 discipline
' columns. It also sets two flags on MySource that decide whether a second and a third table are
' shown.
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

#Region "Componentes"
    ''' <summary>
    ''' Header cells for the discipline columns. SetCabecalhoDaTabela fills txtDisc1 to txtDisc21 in
    ''' order, one per Disc_n property.
    ''' </summary>
    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox253 As Telerik.Reporting.TextBox
    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents txtOrgaoGestao As Telerik.Reporting.TextBox
    Private WithEvents txtLocalidadeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
#End Region

    Sub New(preencheConstrutor As Construtor)

        ' The data source must exist before SetCabecalhoDaTabela runs, because that method writes
        ' its table visibility flags.
        MySource = New Source

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)


        ' This produces two lines. For example, Ano "7" and Turma "B" give "7 - B", then a line
        ' break, then DataInicio and DataTermo joined by " - ".
        Me.txtAnoLectivoTurma.Value = "{0} - {1}{2}{3} - {4}".FormatWith(preencheConstrutor.Ano, preencheConstrutor.Turma,
                                                                        vbNewLine, preencheConstrutor.DataInicio, preencheConstrutor.DataTermo)
        Me.txtEscola.Value = preencheConstrutor.Escola
        ' The value passes through the format helper, so the text box gets formatted text rather
        ' than the raw property value.
        Me.txtTituloDocente.Value = "{0}".FormatWith(preencheConstrutor.TituloDocente)
        Me.txtOrgaoGestao.Value = preencheConstrutor.OrgaoGestao
        Me.txtLocalidadeEscola.Value = preencheConstrutor.LocalidadeEscola
        Me.txtIDRelatorio.Value = preencheConstrutor.IDRelatorio

    End Sub

    ''' <summary>
    ''' Copies each discipline name into its column header one to one. Blank names leave their
    ''' column header empty.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplinas)
        Me.txtDisc1.Value = disciplina.Disc_1
        Me.txtDisc2.Value = disciplina.Disc_2
        Me.txtDisc3.Value = disciplina.Disc_3
        Me.txtDisc4.Value = disciplina.Disc_4
        Me.txtDisc5.Value = disciplina.Disc_5
        Me.txtDisc6.Value = disciplina.Disc_6
        Me.txtDisc7.Value = disciplina.Disc_7
        Me.txtDisc8.Value = disciplina.Disc_8
        Me.txtDisc9.Value = disciplina.Disc_9
        Me.txtDisc10.Value = disciplina.Disc_10
        Me.txtDisc11.Value = disciplina.Disc_11
        Me.txtDisc12.Value = disciplina.Disc_12
        Me.txtDisc13.Value = disciplina.Disc_13
        Me.txtDisc14.Value = disciplina.Disc_14
        Me.txtDisc15.Value = disciplina.Disc_15
        Me.txtDisc16.Value = disciplina.Disc_16
        Me.txtDisc17.Value = disciplina.Disc_17
        Me.txtDisc18.Value = disciplina.Disc_18
        Me.txtDisc19.Value = disciplina.Disc_19
        Me.txtDisc20.Value = disciplina.Disc_20
        Me.txtDisc21.Value = disciplina.Disc_21

        ' The columns split into groups of seven: 1–7, 8–14 and 15–21. A later table is shown only
        ' if its first discipline name has text. For example, with 10 disciplines Disc_8 is filled
        ' and Disc_15 is blank, so the second table is shown and the third is hidden.
        MySource.MostraSegundaTabela = Not disciplina.Disc_8.NullOrWhiteSpace
        MySource.MostraTerceiraTabela = Not disciplina.Disc_15.NullOrWhiteSpace
    End Sub

End Class
End Namespace
