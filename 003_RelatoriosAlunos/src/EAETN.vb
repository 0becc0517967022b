' Builds a Telerik report listing rows for a grade transition. The constructor copies header
' values from a Construtor into text boxes and may place a logo image. AddSource then binds the
' detail rows as Formula objects, given either directly or converted from a DataTable.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System
Imports System.ComponentModel
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EAETN
    Inherits Telerik.Reporting.Report


    Public Sub New(dados As Construtor)

        '
        ' Required for telerik Reporting designer support
        '
        Me.InitializeComponent()

        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = dados.IDRelatorio
        TextBox9.Value = "{0}".FormatWith(dados.AnoLetivo)
        ' For example, Disciplina "Piano", Grau "3" and ParaOGrau "4" give "Piano - Transição do
        ' 3º para o 4º grau".
        DoGrauParaOGrau.Value = "{0} - Transição do {1}º para o {2}º grau".FormatWith(dados.Disciplina, dados.Grau, dados.ParaOGrau)
        data.Value = "Data: {0}".FormatWith(dados.Dia)

        ' The image is set only when CursoEcoFinanciado is True, and then in just one of three
        ' picture boxes, chosen by the school's position setting; any other position sets none of
        ' them.
        If dados.CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.EsquerdaTopo
                    Me.pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.CentroTopo
                    Me.pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.DireitaTopo
                    Me.pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Replaces the DataSource rather than appending to it, so a second call keeps only the last
    ''' rows.
    ''' </summary>
    Sub AddSource(items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    ''' <summary>
    ''' Converts the table's rows to Formula objects with ToTypedList, then binds them through the
    ''' overload above.
    ''' </summary>
    Sub AddSource(source As DataTable)
        AddSource(source.ToTypedList(Of Formula)())
    End Sub

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Disciplina As String
        Public Property Dia As String
        Public Property Hora As String
        Public Property Grau As String
        Public Property ParaOGrau As String
        Public Property Sala As String
        Public Property CursoEcoFinanciado As Boolean
        Public Property TituloDirector As String
    End Class


    Public Class Formula
        Public Property NumProcesso As Int32
        Public Property Nome As String
        Public Property Nota As String
    End Class

End Class
End Namespace
