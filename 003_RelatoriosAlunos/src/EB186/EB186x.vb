' Builds a report whose header subreport and footer subreport change with the Ciclo value chosen
' at construction. The constructor reads a Construtor object, writes the report id, stores the
' Ciclo and assigns SubReport2 and the cycle label. Utils.SetDadosComuns then runs on the
' configured report. Afterwards the caller fills SubReport1 through one of the two footer methods
' and binds a Formula through SetToReport. The footer method for Ciclo segundo and terceiro reads
' the stored Ciclo, so its layout follows the value given to the constructor.
Namespace Relatorios.Alunos.EB186
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtCicloEnsino As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The Select has no Case Else, so a Ciclo value outside the three members leaves SubReport2
    ''' without a source and txtCicloEnsino unchanged.
    ''' </summary>
    Public Sub New(ByVal var As Construtor)
        InitializeComponent()


        Dim subreportEnc As New Telerik.Reporting.InstanceReportSource
        Me.txtIDRelatorio.Value = var.IDRelatorio
        ' Kept so that SetToReport_subReport_2e3ciclo can choose its footer layout later without
        ' taking the Ciclo again.
        _Ciclo = var.TipoCiclo
        Select Case var.TipoCiclo
            Case Construtor.Ciclo.primeiro
                With subreportEnc
                    ' The primeiro branch uses EB186_sub and passes DSR, Escola and Localidade.
                    ' The other two branches use EB186_sub2 with Concelho and Freguesia instead.
                    .ReportDocument = New Relatorios.Alunos.EB186_sub.Relatorio(New EB186_sub.formula With {.Agrupamento = var.Agrupamento, .Distrito = var.Distrito, .DSR = var.DSR, .Escola = var.Escola, .Localidade = var.Localidade})
                End With
                Me.SubReport2.ReportSource = subreportEnc
                Me.txtCicloEnsino.Value = "1.º Ciclo"
            Case Construtor.Ciclo.segundo
                With subreportEnc
                    .ReportDocument = New Relatorios.Alunos.EB186_sub2.Relatorio(New EB186_sub2.formula With {.Agrupamento = var.Agrupamento, .Concelho = var.Concelho, .Distrito = var.Distrito, .Freguesia = var.Freguesia, ._3ciclo = False})
                End With
                Me.SubReport2.ReportSource = subreportEnc
                Me.txtCicloEnsino.Value = "2.º Ciclo"
            Case Construtor.Ciclo.terceiro
                With subreportEnc
                    ' This matches the segundo branch except that _3ciclo is True, so one
                    ' subreport class serves both cycles.
                    .ReportDocument = New Relatorios.Alunos.EB186_sub2.Relatorio(New EB186_sub2.formula With {.Agrupamento = var.Agrupamento, .Concelho = var.Concelho, .Distrito = var.Distrito, .Freguesia = var.Freguesia, ._3ciclo = True})
                End With
                Me.SubReport2.ReportSource = subreportEnc
                Me.txtCicloEnsino.Value = "3.º Ciclo"
        End Select

        ' Called last, so it receives the report after the id, the subreport and the cycle label
        ' are already set.
        Utils.SetDadosComuns(Me)
    End Sub
    ''' <summary>
    ''' Does not check _Ciclo. The footer is filled through its own SetToReport before it is
    ''' wrapped, and any earlier SubReport1 source is replaced.
    ''' </summary>
    Public Sub SetToReport_subReport_1ciclo(ByVal item As Relatorios.Alunos.EB186_footer2.Formula)
        Dim subreportEnc As New Telerik.Reporting.InstanceReportSource
        Dim subreporteDOC As New Relatorios.Alunos.EB186_footer2.Relatorio
        subreporteDOC.SetToReport(item)
        subreportEnc.ReportDocument = subreporteDOC
        Me.SubReport1.ReportSource = subreportEnc
    End Sub

    ''' <summary>
    ''' The footer1 layout is adjusted before SetToReport(item) runs. For primeiro the method
    ''' returns early, so item is ignored and SubReport1 keeps whatever source it had.
    ''' </summary>
    Public Sub SetToReport_subReport_2e3ciclo(ByVal item As Relatorios.Alunos.EB186_footer1.Formula)
        Dim subreportEnc As New Telerik.Reporting.InstanceReportSource
        Dim subreporteDOC As New Relatorios.Alunos.EB186_footer1.Relatorio
        ' Example: a report built with terceiro sets TextBox89 to "OBSERVAÇÕES" and hides
        ' groupFooterSection1. With segundo, the label gains "(i)" and groupFooterSection is
        ' hidden instead.
        Select Case _Ciclo
            Case Construtor.Ciclo.segundo
                subreporteDOC.TextBox89.Value = "OBSERVAÇÕES(i)"
                subreporteDOC.groupFooterSection.Visible = False
            Case Construtor.Ciclo.terceiro
                subreporteDOC.TextBox89.Value = "OBSERVAÇÕES"
                subreporteDOC.groupFooterSection1.Visible = False
            Case Construtor.Ciclo.primeiro
                Return
        End Select
        subreporteDOC.SetToReport(item)
        subreportEnc.ReportDocument = subreporteDOC
        Me.SubReport1.ReportSource = subreportEnc
    End Sub

    ''' <summary>
    ''' The whole Formula object becomes the DataSource, so report expressions resolve against its
    ''' property names.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Relatorios.Alunos.EB186.Formula)
        Me.DataSource = item
    End Sub


    ''' <summary>
    ''' Assigned only in the constructor and read only by SetToReport_subReport_2e3ciclo.
    ''' </summary>
    Private _Ciclo As Construtor.Ciclo
End Class

''' <summary>
''' Settings for the constructor. IDRelatorio defaults to "EB186" unless the caller overrides it,
''' and each cycle branch reads only part of the remaining properties.
''' </summary>
Public Class Construtor
    Public Enum Ciclo
        primeiro
        segundo
        terceiro
    End Enum
    Public Property TipoCiclo As Ciclo
    Public Property Agrupamento As String
    Public Property IDRelatorio As String = "EB186"
    Public Property Freguesia As String
    Public Property Concelho As String
    Public Property Distrito As String
    Public Property DSR As String
    Public Property Escola As String
    Public Property Localidade As String
End Class
''' <summary>
''' Data bound by SetToReport. Every property is a String except Aluno_Foto, which holds an Image.
''' </summary>
Public Class Formula
    Public Property ciclo As String
    Public Property NumProcesso As String
    Public Property Aluno_Nome As String
    Public Property Aluno_Foto As System.Drawing.Image
    Public Property Aluno_CC_BI As String
    Public Property Aluno_concelho As String
    Public Property Aluno_ProfissaoPai As String
    Public Property Aluno_ProfissaoMae As String
    Public Property Aluno_Residencia As String
    Public Property Aluno_localidade As String
    Public Property Aluno_DataNascimento As String
    Public Property Aluno_Naturalidade As String
    Public Property Aluno_Pai As String
    Public Property Aluno_Mae As String
    Public Property Aluno_NumeroLote As String
    Public Property Aluno_Andar As String
    Public Property Aluno_CP4 As String
    Public Property Aluno_CP3 As String
    Public Property Aluno_CP_localidade As String
    Public Property Aluno_Telefone As String

    Public Property EE_Nome As String
    Public Property EE_Profissao As String
    Public Property EE_Parentesco As String
    Public Property EE_Residencia As String
    Public Property EE_NumeroLote As String
    Public Property EE_Andar As String
    Public Property EE_localidade As String
    Public Property EE_CP4 As String
    Public Property EE_CP3 As String
    Public Property EE_CP_localidade As String
    Public Property EE_telefone As String
    Public Property EE_telemovel As String
    Public Property EE_Telefone_emprego As String
End Class
''' <summary>
''' Four string properties with no behaviour of their own.
''' </summary>
Public Class Transferencia
    Public Property j As String
    Public Property data As String
    Public Property anoletivo As String
    Public Property localidade As String
End Class
End Namespace
