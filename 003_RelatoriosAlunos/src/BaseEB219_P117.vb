' Builds a Telerik report around one corrective-measures subreport, picked by a report-type value,
' plus shared header, footer and two optional absence sections. The constructor fills the header
' text boxes from a Construtor, sets the footer image and the signature panel, then hands off to
' SetToReport. SetToReport creates the matching subreport, loads it with the Formula's rows,
' chooses the professional or regular header, and shows or collapses the absence sections. Formula
' extends Construtor with three row lists that start empty. InitializeComponent must run first,
' because every later step works on the designer's controls.
Imports System.Drawing
Imports Relatorios.Common
Imports Relatorios.Profissional
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
    Partial Public Class BaseEB219_P117
        Inherits Report

        ''' <summary>
        ''' dados supplies the header text and source supplies the rows; the three Boolean flags and
        ''' the image only switch sections and footer content on or off.
        ''' </summary>
        Public Sub New(ByVal dados As Construtor, ByVal source As Formula, ByVal tipoRelatorio As TipoRelatorio, ByVal mostraSubRptFaltas As Boolean, ByVal mostraAssinatura As Boolean, ByVal mostraSubRptFaltasInjustificadas As Boolean, ByVal mostraImagemRodape As Boolean, ByVal imagemFundoSocialEuropeu As Image)
            InitializeComponent()

            Utils.SetDadosComuns(Me)

            ' txtIDRelatorio and txtNomeMod both receive NomeMod, so they always show the same
            ' text.
            txtIDRelatorio.Value = dados.NomeMod
            txtNomeMod.Value = dados.NomeMod
            txtCargoGestao.Value = dados.CargoGestao
            txtEmpresa.Value = dados.NomeEmpresa
            txtEscolaLicenciada.Value = dados.EscolaLicenciada
            ' The licensing text is always assigned, but it only appears when MostraLicenciamento
            ' is True.
            txtEscolaLicenciada.Visible = dados.MostraLicenciamento

            ' When the flag is False neither picture box is assigned, so each keeps its designer
            ' value; both footers get the same image because SetToReport hides one of them.
            If (mostraImagemRodape) Then
                pbImagemRodapeAlunos.Value = imagemFundoSocialEuropeu
                pbImagemRodapeProfissional.Value = imagemFundoSocialEuropeu
            End If

            PainelAssinatura.Visible = mostraAssinatura
            ' Hiding the signature panel alone would leave its space in the footer, so the footer
            ' also shrinks to 2 cm.
            If Not (mostraAssinatura) Then
                pageFooterSection1.Height = Unit.Cm(2)
            End If

            SetToReport(dados, source, tipoRelatorio, mostraSubRptFaltas, mostraSubRptFaltasInjustificadas)
        End Sub

        ''' <summary>
        ''' Each case creates the subreport class named like the enum value and feeds it
        ''' MedidasCorretivas, Aluno and NomeTurma. The six P117 cases set isProfissional and use
        ''' the professional header with course name and years. The six EB219 cases keep it False
        ''' and use the regular header. A value matching no case leaves subRpt Nothing,
        ''' isProfissional False and no header set.
        ''' </summary>
        Private Sub SetToReport(ByVal dados As Construtor, ByVal source As Formula, ByVal tipoRelatorio As TipoRelatorio, ByVal mostraSubRptFaltas As Boolean, ByVal mostraSubRptFaltasInjustificadas As Boolean)
            Dim subRpt As IReportDocument = Nothing
            Dim isProfissional As Boolean = False

            Select Case tipoRelatorio
                Case TipoRelatorio.P117
                    isProfissional = True

                    subRpt = New P117
                    ' subRpt is typed as IReportDocument, so the cast is needed to reach AddRows
                    ' on the concrete class.
                    DirectCast(subRpt, P117).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoProfissional(dados.NomeCurso, dados.AnoInicioFim)

                Case TipoRelatorio.P117a
                    isProfissional = True

                    subRpt = New P117a
                    DirectCast(subRpt, P117a).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoProfissional(dados.NomeCurso, dados.AnoInicioFim)

                Case TipoRelatorio.P117b
                    isProfissional = True

                    subRpt = New P117b
                    DirectCast(subRpt, P117b).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoProfissional(dados.NomeCurso, dados.AnoInicioFim)

                Case TipoRelatorio.P117c
                    isProfissional = True

                    subRpt = New P117c
                    DirectCast(subRpt, P117c).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoProfissional(dados.NomeCurso, dados.AnoInicioFim)

                Case TipoRelatorio.P117d
                    isProfissional = True

                    subRpt = New P117d
                    DirectCast(subRpt, P117d).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoProfissional(dados.NomeCurso, dados.AnoInicioFim)

                Case TipoRelatorio.P117e
                    isProfissional = True

                    subRpt = New P117e
                    DirectCast(subRpt, P117e).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoProfissional(dados.NomeCurso, dados.AnoInicioFim)

                Case TipoRelatorio.EB219
                    subRpt = New EB219
                    DirectCast(subRpt, EB219).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoRegular()

                Case TipoRelatorio.EB219a
                    subRpt = New EB219a
                    DirectCast(subRpt, EB219a).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoRegular()

                Case TipoRelatorio.EB219b
                    subRpt = New EB219b
                    DirectCast(subRpt, EB219b).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoRegular()

                Case TipoRelatorio.EB219c
                    subRpt = New EB219c
                    DirectCast(subRpt, EB219c).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoRegular()

                Case TipoRelatorio.EB219d
                    subRpt = New EB219d
                    DirectCast(subRpt, EB219d).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoRegular()

                Case TipoRelatorio.EB219e
                    subRpt = New EB219e
                    DirectCast(subRpt, EB219e).AddRows(source.MedidasCorretivas, source.Aluno, source.NomeTurma)
                    SetCabecalhoRegular()
            End Select

            ' Both branches build the same subreport, so the result depends only on the flag and
            ' on whether the list has items. For example, with the flag True and an empty list,
            ' the footer is made visible here and then collapsed again in EscondeSubRptFaltas.
            If (mostraSubRptFaltas) Then
                groupFooterSection.Visible = True

                If (isProfissional) AndAlso (source.FaltasJustificadasPorRepor.Any) Then
                    Dim subRptReposicao As New Sub_FaltasJustificadasPorRepor
                    subRptReposicao.AddRows(source.FaltasJustificadasPorRepor, source.Aluno, source.NomeTurma)
                    Utils.SetSubReport(SubRptFaltasJustificadasPorRepor, subRptReposicao)

                ElseIf (Not isProfissional) AndAlso (source.FaltasJustificadasPorRepor.Any) Then
                    Dim subRptReposicao As New Sub_FaltasJustificadasPorRepor
                    subRptReposicao.AddRows(source.FaltasJustificadasPorRepor, source.Aluno, source.NomeTurma)
                    Utils.SetSubReport(SubRptFaltasJustificadasPorRepor, subRptReposicao)
                Else

                    EscondeSubRptFaltas()
                End If
            Else
                EscondeSubRptFaltas()
            End If


            ' Mirrors the justified-absence block for groupFooterSection1. Again only the flag and
            ' a non-empty list decide the result; isProfissional picks between two identical
            ' branches.
            If (mostraSubRptFaltasInjustificadas) Then
                groupFooterSection1.Visible = True

                If (isProfissional) AndAlso (source.FaltasInjustificadasPorRepor.Any) Then
                    Dim SubRptFalta_Injustificadas As New Sub_FaltasInjustificadasPorRepor
                    SubRptFalta_Injustificadas.AddRows(source.FaltasInjustificadasPorRepor, source.Aluno, source.NomeTurma)
                    Utils.SetSubReport(SubRptFaltasInjustificadasPorRepor, SubRptFalta_Injustificadas)

                ElseIf (Not isProfissional) AndAlso (source.FaltasInjustificadasPorRepor.Any) Then
                    Dim SubRptFalta_Injustificadas As New Sub_FaltasInjustificadasPorRepor
                    SubRptFalta_Injustificadas.AddRows(source.FaltasInjustificadasPorRepor, source.Aluno, source.NomeTurma)
                    Utils.SetSubReport(SubRptFaltasInjustificadasPorRepor, SubRptFalta_Injustificadas)
                Else

                    EscondeSubRptFaltasInjustificadas()
                End If
            Else
                EscondeSubRptFaltasInjustificadas()
            End If

            ' Exactly one footer variant stays visible: professional types hide the student
            ' footer, and regular types (or an unmatched type) hide the professional one.
            If (isProfissional) Then
                RodapeAlunos.Visible = False
            Else
                RodapeProfissional.Visible = False
            End If
            ' The main subreport is attached last, after its rows are loaded; an unmatched type
            ' passes Nothing here.
            Utils.SetSubReport(SubRptMedidasCorretivas, subRpt)
        End Sub
        ''' <summary>
        ''' Height is zeroed as well as visibility turned off, so the collapsed group footer leaves
        ''' no blank space in the layout.
        ''' </summary>
        Private Sub EscondeSubRptFaltas()
            groupFooterSection.Visible = False
            groupFooterSection.Height = Unit.Cm(0)
        End Sub

        Private Sub EscondeSubRptFaltasInjustificadas()
            groupFooterSection1.Visible = False
            groupFooterSection1.Height = Unit.Cm(0)
        End Sub
        ''' <summary>
        ''' The professional header is the only one that takes the course name and start/end year
        ''' text, both read from dados.
        ''' </summary>
        Private Sub SetCabecalhoProfissional(ByVal nomeCurso As String, ByVal anoInicioFim As String)
            Dim cabecalho As New Relatorios.Profissional.CabecalhoProfissional(nomeCurso, anoInicioFim)
            Utils.SetSubReport(SubRptCabecalho, cabecalho)
        End Sub

        ''' <summary>
        ''' Holds the report-level header values. The constructor reads them from dados, while Aluno
        ''' and NomeTurma are read from the Formula instance and passed to every AddRows call.
        ''' </summary>
        Public Class Construtor
            Public Property MostraLicenciamento As Boolean
            Public Property NomeMod As String
            Public Property NomeEscola As String
            Public Property Aluno As String
            Public Property NomeTurma As String
            Public Property CargoGestao As String
            Public Property AnoInicioFim As String
            Public Property NomeCurso As String
            Public Property EscolaLicenciada As String
            Public Property NomeEmpresa As String
        End Class

        ''' <summary>
        ''' Because it inherits Construtor, one object could carry both header fields and row lists,
        ''' but the constructor still receives them as separate arguments.
        ''' </summary>
        Public Class Formula
            Inherits Construtor

            ''' <summary>
            ''' Each list starts empty rather than Nothing, so the Any checks in SetToReport work
            ''' unless a caller assigns Nothing.
            ''' </summary>
            Public Property MedidasCorretivas As List(Of MedidaCorretiva) = New List(Of MedidaCorretiva)
            Public Property FaltasJustificadasPorRepor As List(Of FaltaJustificadaPorRepor) = New List(Of FaltaJustificadaPorRepor)
            Public Property FaltasInjustificadasPorRepor As List(Of FaltaInjustificadaPorRepor) = New List(Of FaltaInjustificadaPorRepor)

            ''' <summary>
            ''' One row of the corrective-measures subreport; DatasFaltas is free text, unlike the
            ''' single Date in DataMedida.
            ''' </summary>
            Public Class MedidaCorretiva
                Public Property DataMedida As Date
                Public Property DatasFaltas As String
                Public Property Disciplina As String
                Public Property Avaliação As String
                Public Property Tipo As String
                Public Property CampoExtra1 As String
                Public Property NumTempos As Integer
                Public Property Modulos As String

            End Class

            ''' <summary>
            ''' One absence to be made up: its date, subject, number of time slots and module.
            ''' </summary>
            Public Class FaltaJustificadaPorRepor
                Public Property DataFalta As Date
                Public Property Disciplina As String
                Public Property NumTempos As Integer
                Public Property Modulo As String
            End Class

            ''' <summary>
            ''' Adds no members; it has the same shape but a separate type, so the unjustified list
            ''' and subreport stay typed apart from the justified ones.
            ''' </summary>
            Public Class FaltaInjustificadaPorRepor
                Inherits FaltaJustificadaPorRepor

            End Class

        End Class

        ''' <summary>
        ''' The regular header takes no data, unlike the professional one, so nothing from dados
        ''' reaches it here.
        ''' </summary>
        Private Sub SetCabecalhoRegular()
            Dim cabecalho As New CabecalhoRegular
            Utils.SetSubReport(SubRptCabecalho, cabecalho)
        End Sub
        ''' <summary>
        ''' The first six values select professional (P117) layouts and the last six regular (EB219)
        ''' layouts; SetToReport maps each to the subreport class with the same name.
        ''' </summary>
        Public Enum TipoRelatorio
            P117
            P117a
            P117b
            P117c
            P117d
            P117e
            EB219
            EB219a
            EB219b
            EB219c
            EB219d
            EB219e
        End Enum
    End Class
End Namespace
