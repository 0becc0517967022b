' Sets up a Telerik report. The constructor copies header and footer values from a Construtor
' object into the report's text boxes and footer image, then binds the list of Formula objects as
' the report's data. The MostraDiretor flag decides whether the director's signature block is
' shown. Formula and its nested Assinatura class hold the per-row values.
Imports System.Drawing

Partial Public Class EFA019
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal dados As List(Of Formula), ByVal info As Construtor)
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        Me.txtNomeEscola.Value = info.NomeEscola


        Me.txtNomeMod.Value = info.IdRelatorio
        Me.txtDisciplina.Value = info.Disciplina
        Me.txtUCUFCD.Value = info.UCUFCD
        Me.txtTurma.Value = info.Turma

        Me.pbLogoRodape.Value = info.ImagemRodape
        Me.txtEmpresa.Value = info.Empresa
        Me.txtEscolaLicenciada.Value = info.EscolaLicenciada


        Me.DataSource = dados


        ' All four director-block controls follow the same flag, so they always appear or
        ' disappear together.
        If info.MostraDiretor = True Then

            Me.HtmlTextBoxDiretor.Visible = True
            Me.txtFieldDiretor.Visible = True
            Me.txtDataDiretor.Visible = True
            Me.shapeDiretor.Visible = True

        Else

            Me.HtmlTextBoxDiretor.Visible = False
            Me.txtFieldDiretor.Visible = False
            Me.txtDataDiretor.Visible = False
            Me.shapeDiretor.Visible = False

        End If


    End Sub

    Public Class Construtor
        Public Property NomeEscola As String
        Public Property IdRelatorio As String
        Public Property Disciplina As String
        Public Property Turma As String
        Public Property UCUFCD As String
        Public Property MostraDiretor As Boolean

        Public Property ImagemRodape As Image

        Public Property Empresa As String
        Public Property EscolaLicenciada As String

    End Class

    Public Class Formula
        Public Property Numero As String
        Public Property NomeAluno As String

        Public Property HorasDadas As String
        Public Property HorasAssistidas As String
        Public Property Observacao As String

        Public Property Mediador As String
        Public Property Diretor As String

        'Para permitir ajustar a impressão
        Public Property DataMediador As String = "____/____/______"
        ''' <summary>
        ''' Unlike the other two dates, this one has no placeholder, so it stays Nothing unless set.
        ''' </summary>
        Public Property DataProfessor As String
        Public Property DataDiretor As String = "____/____/______"

        ''' <summary>
        ''' Starts as an empty list, so callers can add signatures without creating it first.
        ''' </summary>
        Public Property Assinaturas As New List(Of Assinatura)

        Public Class Assinatura
            Public Property Assinatura As String
        End Class
    End Class

End Class
