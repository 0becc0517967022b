' Builds a Telerik report for one class: the constructor fills the header fields from a Construtor
' object, SetCabecalhoDaTabela writes the discipline column titles, and AddSource binds the grade
' rows. SetCabecalhoDaTabela and AddSource both write to the same MySource instance, which
' AddSource assigns as the report's DataSource. Together they carry the rows, the signature flag
' and the second-table flag. Both methods must be called after construction, because the
' constructor replaces MySource.
Imports MilaLia.Reporting
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB030a
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox46 As Telerik.Reporting.TextBox
    Private WithEvents TextBox132 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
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
    Private WithEvents TextBox154 As Telerik.Reporting.TextBox
    Private WithEvents TextBox174 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox135 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Carries the header values into the constructor; IDRelatorio defaults to "EB030a" unless the
    ''' caller overrides it.
    ''' </summary>
    Public Class Construtor
        Public Property IDRelatorio As String = "EB030a"
        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Turma As String
        Public Property DT As String
        Public Property TituloDocente As String
        Public Property CicloEnsino As String
        Public Property Escola As String
        Public Property cargoDiretor As String
    End Class

    Public Sub New(dados As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        ' Puts the school year on its own line above "year - class", e.g. AnoLetivo "X", Ano "7",
        ' Turma "B" gives "X", a line break, then "7 - B".
        txtAnoLetivoAnoTurma.Value = "{0}{1}{2} - {3}".FormatWith(dados.AnoLetivo, vbNewLine, dados.Ano, dados.Turma)
        txtCicloEnsinoDl.Value = "{0}".FormatWith(dados.CicloEnsino)
        ' Removes every "O(A)" from the title; TituloDocente must not be Nothing, or Replace
        ' throws a NullReferenceException.
        txtTituloDocente.Value = dados.TituloDocente.Replace("O(A)", "")
        txtDT.Value = dados.DT
        txtEscola.Value = dados.Escola
        txtIDRelatorio.Value = dados.IDRelatorio
        ' Both director text boxes get the same "O(A) " prefix; a Nothing cargoDiretor leaves just
        ' "O(A) ".
        Txtdiretor.Value = "O(A) " + dados.cargoDiretor
        txtDiretor2.Value = "O(A) " + dados.cargoDiretor

        ' Replaces the instance from the property initializer, so each report starts with empty
        ' rows and both flags False.
        MySource = New Source
    End Sub

    ''' <summary>
    ''' Single object bound as the report's data source, so report expressions can read both the row
    ''' list and the two display flags.
    ''' </summary>
    Public Class Source
        Public Property DataSource As List(Of EB030.Formula)
        Public Property MostraAssinatura As Boolean
        Public Property MostraSegundaTabela As Boolean
    End Class

    Friend Property MySource As Source = New Source

    Public Sub SetCabecalhoDaTabela(disciplina As EB030.NomeDisciplina)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10

        txtDisc11.Value = disciplina.Disc11
        txtDisc12.Value = disciplina.Disc12
        txtDisc13.Value = disciplina.Disc13
        txtDisc14.Value = disciplina.Disc14
        txtDisc15.Value = disciplina.Disc15
        txtDisc16.Value = disciplina.Disc16
        txtDisc17.Value = disciplina.Disc17
        txtDisc18.Value = disciplina.Disc18
        txtDisc19.Value = disciplina.Disc19
        txtDisc20.Value = disciplina.Disc20
        txtDisc21.Value = disciplina.Disc21
        txtDisc22.Value = disciplina.Disc22
        txtDisc23.Value = disciplina.Disc23
        txtDisc24.Value = disciplina.Disc24
        txtDisc25.Value = disciplina.Disc25
        txtDisc26.Value = disciplina.Disc26
        txtDisc27.Value = disciplina.Disc27
        txtDisc28.Value = disciplina.Disc28
        txtDisc29.Value = disciplina.Disc29
        txtDisc30.Value = disciplina.Disc30

        ' The second table is enabled only when the 18th discipline header is not blank according
        ' to NullOrWhiteSpace; with 17 or fewer disciplines it stays off.
        MySource.MostraSegundaTabela = Not disciplina.Disc18.NullOrWhiteSpace
    End Sub

    Public Sub AddSource(items As IEnumerable(Of EB030.Formula), mostraAss As Boolean)
        ' ToList materializes the sequence once, so the report does not re-run a lazy query each
        ' time it reads the rows.
        MySource.DataSource = items.ToList
        MySource.MostraAssinatura = mostraAss
        ' Binding MySource itself means flags set later on the same object are still part of the
        ' bound data.
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable, mostraAss As Boolean)
        ' Converts the table rows to typed EB030.Formula items, then reuses the list overload so
        ' both paths bind the same way.
        AddSource(source.ToTypedList(Of EB030.Formula), mostraAss)
    End Sub

End Class
End Namespace
