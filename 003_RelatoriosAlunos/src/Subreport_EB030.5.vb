' Telerik report that lays out up to 51 discipline columns for a list of EB030.Formula rows, with
' a class-plan footer and a caller-supplied title. The constructor stores the repeat-student
' option. SetCabecalhoDaTabela fills the column headers and sets which extra tables to show.
' AddSource loads the rows, optionally blanks their Repetente values, shrinks row fonts and binds
' the report. Both methods write into the same MySource object, which becomes the report's
' DataSource.
Imports System.ComponentModel
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting.Subreports
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos.EB205_PlanoTurma

Namespace Relatorios.Alunos
Partial Public Class Subreport_EB030
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Header and row boxes declared here alongside the designer's, so the fields for columns 31–34
    ''' and rows 48–51 exist.
    ''' </summary>
    Private WithEvents txtDisc31 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc32 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc33 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc34 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc48 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc49 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc50 As Telerik.Reporting.TextBox
    Private WithEvents txtRowDisc51 As Telerik.Reporting.TextBox


    ''' <summary>
    ''' Created with the report and shared by SetCabecalhoDaTabela and AddSource, so the visibility
    ''' flags and the rows end up in one bound object.
    ''' </summary>
    Friend Property MySource As New Source
    Private Property EscondeRepetente As Boolean

    ''' <summary>
    ''' InitializeComponent must run first, since the title box and the footer section it builds are
    ''' used right after.
    ''' </summary>
    Public Sub New(ByVal EscondeRepetente As Boolean, ByVal dados As Construtor, ByVal titulo As String)
        MyBase.New()

        'Essa chamada é exigida pelo Windows Form Designer.
        Me.InitializeComponent()

        Me.EscondeRepetente = EscondeRepetente
        txtTextBox40.Value = titulo

        Utils.setFooterPlanoTurma(PageFooterSection1, dados)
    End Sub

    Public Sub SetCabecalhoDaTabela(ByVal disciplina As EB030.NomeDisciplina)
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
        txtDisc31.Value = disciplina.Disc31
        txtDisc32.Value = disciplina.Disc32
        txtDisc33.Value = disciplina.Disc33
        txtDisc34.Value = disciplina.Disc34
        txtDisc35.Value = disciplina.Disc35
        txtDisc36.Value = disciplina.Disc36
        txtDisc37.Value = disciplina.Disc37
        txtDisc38.Value = disciplina.Disc38
        txtDisc39.Value = disciplina.Disc39
        txtDisc40.Value = disciplina.Disc40
        txtDisc41.Value = disciplina.Disc41
        txtDisc42.Value = disciplina.Disc42
        txtDisc43.Value = disciplina.Disc43
        txtDisc44.Value = disciplina.Disc44
        txtDisc45.Value = disciplina.Disc45
        txtDisc46.Value = disciplina.Disc46
        txtDisc47.Value = disciplina.Disc47
        txtDisc48.Value = disciplina.Disc48
        txtDisc49.Value = disciplina.Disc49
        txtDisc50.Value = disciplina.Disc50
        txtDisc51.Value = disciplina.Disc51

        ' The second table is shown only when column 18 has a non-blank name.
        MySource.MostraSegundaTabela = Not disciplina.Disc18.NullOrWhiteSpace
        ' The third table needs both conditions: Disc18 "X" with Disc35 blank gives second true
        ' and third false, while Disc18 blank with Disc35 "Y" makes both false.
        MySource.MostraTerceiraTabela = MySource.MostraSegundaTabela AndAlso Not disciplina.Disc35.NullOrWhiteSpace
    End Sub

    Public Sub AddSource(ByVal items As List(Of EB030.Formula))
        ' ToList builds a new list, so later adds or removes on the caller's list don't change the
        ' rows the report holds.
        MySource.DataSource = items.ToList

        ' Uses the flag given to the constructor. When it is set, each row's Repetente becomes an
        ' empty string before binding.
        If EscondeRepetente Then
            For Each item In MySource.DataSource
                item.Repetente = String.Empty
            Next
        End If

        ' diminue o tamanho da fonte
        Dim diminuir As New DecreaseFontSize(Me)
        ' Font reduction is set up before the report is bound to its data.
        diminuir.AddTextBox("txtRowDisc", 3, 2)

        ' Binding the wrapper rather than the list lets report expressions read both the rows and
        ' the two visibility flags.
        Me.DataSource = MySource
    End Sub


    Public Class Source
        Public Property DataSource As List(Of EB030.Formula)

        Public Property MostraSegundaTabela As Boolean
        Public Property MostraTerceiraTabela As Boolean
    End Class

End Class
End Namespace
