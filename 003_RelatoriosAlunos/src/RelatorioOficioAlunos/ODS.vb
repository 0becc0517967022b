' Holds the data for a student-related letter report, namely header and footer images, recipient
' entity, school contacts, references, subject and message. It also builds an HTML address block
' for the recipient. The nested Imprime.lv creates a Relatorio with the given font. It chooses
' between image and text variants of the header and footer, and returns the report bound to this
' ODS instance.
Imports MilaLia.Reporting
Imports Telerik.Reporting

Namespace Relatorios.Alunos.RelatorioOficioAlunos
Public Class ODS
    Public Property ImagemCabecalho As System.Drawing.Image = Nothing
    Public Property ImagemRodape As System.Drawing.Image = Nothing

    Public Property ImagemCabecalhoOrgaoRegulador As System.Drawing.Image
    Public Property ImagemCabecalhoLogotipoEscola As System.Drawing.Image

    ''' <summary>
    ''' The default "vazio" works as an "unset" marker, and TextoJanelaMorada leaves out the A/C
    ''' line when the value equals it or is blank.
    ''' </summary>
    Public Property ResponsavelEntidade As String = "vazio"
    Public Property Entidade As String
    Public Property MoradaEntidade As String
    Public Property CodPostalEntidade As String

    ''' <summary>
    ''' contem código para o texto 
    ''' </summary>
    ''' <remarks>Em HTML</remarks>
    Public ReadOnly Property TextoJanelaMorada As String
        Get
            ' Two paragraphs are produced, with each value passed through Utils.ToHtml. For
            ' example, Entidade "X", ResponsavelEntidade "vazio", MoradaEntidade "M" and
            ' CodPostalEntidade "C" give "<p>", "<b>X</b><br/>", "</p>" on separate lines, then
            ' "<p>M<br/>C</p>".
            Dim res = "<p>" & Environment.NewLine
            res &= String.Format("<b>{0}</b><br/>", Utils.ToHtml(Entidade)) & Environment.NewLine

            If Not String.IsNullOrWhiteSpace(ResponsavelEntidade) AndAlso ResponsavelEntidade <> "vazio" Then res &= (String.Format("A/C: {0}<br/>", Utils.ToHtml(ResponsavelEntidade))) & Environment.NewLine

            res &= "</p>" & Environment.NewLine
            res &= String.Format("<p>{0}<br/>{1}</p>", Utils.ToHtml(MoradaEntidade), Utils.ToHtml(CodPostalEntidade))

            Return res
        End Get
    End Property

    Public Property NomeEscola As String
    Public Property Morada As String
    Public Property Telefone As String
    Public Property Fax As String
    Public Property Email As String

    Public Property SuaReferencia As String
    Public Property NossaReferencia As String
    Public Property Data As String

    Public Property Assunto As String
    Public Property Mensagem As String

    Public Property DestinatarioEEouOutro As Boolean
    Public Property NomeAluno As String


    ''' <summary>
    ''' Camada de Impressão
    ''' </summary>
    Public Class Imprime

        ''' <summary>
        ''' Visualiza o Relatório
        ''' </summary>
        ''' <param name="ods">A classe ODS</param>
        ''' <returns>Um relatório</returns>
        Public Function lv(ods As ODS, TipoLetra As String) As Relatorio

            Dim report1 As New Relatorio(TipoLetra)

            ' Mostrar cabeçalho 
            If IsNothing(ods.ImagemCabecalho) Then
                ' Exactly one of the text panel and the picture box is visible, so a missing
                ' header image falls back to the text header.
                report1.pnlCabecalho.Visible = True
                report1.pbHeader.Visible = False
            Else
                report1.pnlCabecalho.Visible = False
                report1.pbHeader.Visible = True
            End If


            ' The footer follows the same rule as the header: the text panel shows only when no
            ' footer image is set.
            If IsNothing(ods.ImagemRodape) Then
                report1.pbRodape.Visible = False
                report1.pnlRodapeTexto.Visible = True
            Else
                report1.pbRodape.Visible = True
                report1.pnlRodapeTexto.Visible = False
            End If

            ' The report receives this ODS instance as its data source after the visibility
            ' settings are applied.
            report1.DataSource = ods

            Return report1
        End Function


    End Class


End Class

End Namespace
