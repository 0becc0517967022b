' Builds a Telerik report whose header is filled from a Construtor settings object and whose
' detail rows are Formula records with ten text columns. The constructor sets the header fields.
' Rows are gathered into a private list through AddRow, AddRows or AddSource. SetToReport then
' binds that list as the report's DataSource, so callers should add rows and then call it.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Partial Public Class P110
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        txtNomeMod.Value = dados.NomeMod
        txt_AnoLec_Periodo.Value = dados.AnoLetivo + "   " + dados.Periodo
        txtCargoDirecao.Value = dados.CargoDireccao
        txtTitutoDT.Value = dados.TituloDT
        ' The licensing text boxes are hidden only when the flag is False; otherwise they keep
        ' their designer visibility.
        If dados.MostraLicenciamento = False Then
            txtEmpresa.Visible = False
            txtEscolaLicenciada.Visible = False
        End If
    End Sub


    Private Source As New List(Of Formula)()

    Public Sub AddRow(item As Formula)
        Source.Add(item)
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula))
        Source.AddRange(items)
    End Sub

    Public Sub AddSource(source As DataTable)
        AddRows(source.ToTypedList(Of Formula))
    End Sub

    Public Sub SetToReport()
        ' The list itself is assigned, not a copy, so rows added later still reach the report.
        DataSource = Source
    End Sub

    Public Class Construtor
        Public Property MostraLicenciamento() As Boolean
        Public Property NomeCurso() As String
        Public Property AnoInicioFim() As String
        ''' <summary>
        ''' Defaults to the report's own name unless the caller overrides it.
        ''' </summary>
        Public Property NomeMod() As String = "P110"
        Public Property AnoLetivo() As String
        Public Property Periodo() As String
        Public Property NomeTurma() As String
        Public Property CargoDireccao() As String
        Public Property TituloDT() As String
    End Class

    Partial Public Class Formula

        Public Property Disciplina1() As String
        Public Property Disciplina2() As String
        Public Property Disciplina3() As String
        Public Property Disciplina4() As String
        Public Property Disciplina5() As String
        Public Property Disciplina6() As String
        Public Property Disciplina7() As String
        Public Property Disciplina8() As String
        Public Property Disciplina9() As String
        Public Property Disciplina10() As String

    End Class

End Class
