' Builds a report whose constructor copies header values and visibility flags from a Construtor
' object onto its controls and, for eco-financed courses, puts the school's
' ImagemFundoSocialEuropeu into one of three logo boxes. Data is gathered separately: one main
' Formula replaces any earlier one, while EB15_sub2 rows accumulate from single items, sequences
' or a DataTable. SetToReport must run after loading to bind everything.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.SEC011
Partial Public Class Relatorio
    Dim SourcePrincipal As New Formula
    Dim SourceSubEB15 As New List(Of Alunos.EB15_sub2.Formula)

    Public Sub New(ByVal preencheConstrutor As Construtor, ByVal CursoEcoFinanciado As Boolean)

        ' Esta chamada do designer é necessária.
        InitializeComponent()
        SetDadosComuns(Me)


        With preencheConstrutor
            txtIDRelatorio.Value = .IDRelatorio
            txtCargosServicosAdministrativos.Value = .CargosServicosAdministrativos
            txtObservacoes.Visible = Not .SuprimeObservacoes
            txtObservacoes.Value = .Observacoes
            ' TextBox18 hides together with the observations box under the same flag.
            TextBox18.Visible = Not .SuprimeObservacoes
            txtLegendas.Value = .Legendas
            ' AndAlso stops before Length when Transferencia is Nothing, so a null or empty value
            ' hides the box without an exception.
            txtTransferencia.Visible = (Not preencheConstrutor.Transferencia Is Nothing) AndAlso (preencheConstrutor.Transferencia.Length <> 0)
            txtTransferencia.Value = .Transferencia
            Sub_EB15.Visible = Not .SuprimeEB015_1
            detail.Visible = Not .SuprimeIdentificacao
            txtNivelEnsino.Value = .NivelEnsino
        End With

        If CursoEcoFinanciado Then
            ' A position matching none of the three cases leaves every logo box empty.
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

    Public Sub AddSource(ByVal item As Formula)
        ' Only the last item passed is kept.
        SourcePrincipal = item
    End Sub

    Public Sub AddSubEB15Source(ByVal item As EB15_sub2.Formula)
        SourceSubEB15.Add(item)
    End Sub

    Public Sub AddSubEB15Source(ByVal item As IEnumerable(Of EB15_sub2.Formula))
        For Each sourceItem As EB15_sub2.Formula In item
            AddSubEB15Source(sourceItem)
        Next
    End Sub

    Public Sub AddSubEB15Source(ByVal source As DataTable)
        ' Converted rows are appended, so they add to any rows loaded earlier.
        AddSubEB15Source(source.ToTypedList(Of EB15_sub2.Formula))
    End Sub

    Public Sub SetToReport()
        Me.DataSource = SourcePrincipal
        ' The subreport receives the whole accumulated list, then binds it itself.
        Relatorio1.AddSource(SourceSubEB15)
        Relatorio1.SetToReport()
    End Sub

End Class
End Namespace
