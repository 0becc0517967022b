' Fills a Telerik report's header from a Construtor object and binds Formula rows as its data. The
' constructor calls InitializeComponent before touching any control, then sets the header text
' and, for funded courses, places the school's logo by its configured position. Rows can be given
' as typed items or as a DataTable.
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EAET
    Public Sub New(ByVal dados As Construtor)

        'Must be called first
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        txtIDRelatorio.Value = dados.IDRelatorio
        TextBox1.Value = "{0}".FormatWith(dados.AnoLetivo)
        TextBox15.Value = dados.TituloDirector
        ' With Disciplina "Piano", Grau "2" and ParaOGrau "3", this reads "Piano - Transição do 2º
        ' para o 3º grau".
        DoGrauParaOGrau.Value = "{0} - Transição do {1}º para o {2}º grau".FormatWith(dados.Disciplina, dados.Grau, dados.ParaOGrau)
        data.Value = "{0}".FormatWith(dados.Dia)
        hora.Value = "{0}".FormatWith(dados.Hora)
        sala.Value = "{0}".FormatWith(dados.Sala)

        ' Only one picture box receives the image. If the course is not funded, or the position
        ' matches none of the three cases, every logo box keeps its designer value.
        If dados.CursoEcoFinanciado Then
            Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                Case Enums.Posicao.Esquerda
                    pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Centro
                    pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                Case Enums.Posicao.Direita
                    pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
            End Select
        End If


    End Sub

    Public Sub AddSource(ByVal items As IEnumerable(Of Formula))
        ' Assigning replaces any rows bound earlier instead of appending to them.
        DataSource = items
    End Sub

    Public Sub AddSource(ByVal source As DataTable)
        ' Converts the table to a typed Formula list and hands it to the other overload, so both
        ' paths bind the same way.
        AddSource(DataTables.ToTypedList(Of Formula)(source))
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
        Public Property NumProcesso As Integer
        Public Property Nome As String
    End Class
End Class
End Namespace
