' Fills a Telerik student report from a Formula object. SetFormula sets the footer date, merges
' each telephone/mobile pair into one contact string and binds the Formula to the report and to
' the tbAluno and tbEE tables. It then attaches the vaccination subreport, plus the
' moral/religious-education and school-exit-authorization subreports unless their suppress flags
' are set. Other flags hide the data-update columns, set the change-school checkboxes or hide a
' group header and footer. The constructor only runs InitializeComponent and Utils.SetDadosComuns,
' so SetFormula must be called before rendering.
Option Explicit On
Option Strict On
Namespace Relatorios.Alunos
Partial Public Class EB007
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Telerik.Reporting.TextBox

    Public Sub New()

        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetFormula(form As Formula)

        ' An empty DataRodape falls back to today's date as dd-MM-yyyy, e.g. "05-03-2024".
        If String.IsNullOrEmpty(form.DataRodape) Then
            Me.txtData.Value = Now.ToString("dd-MM-yyyy")
        Else
            Me.txtData.Value = form.DataRodape
        End If

        ' The merged contact fields are written back into form before binding, so the tables read
        ' the combined strings. If one number is empty the other is used alone; if both are set
        ' they are joined with " / ", e.g. "211111111 / 912222222".
        If String.IsNullOrEmpty(form.TelefoneAluno) Then
            form.ContactoTelefonicoAluno = form.TelemovelAluno

        ElseIf String.IsNullOrEmpty(form.TelemovelAluno) Then
            form.ContactoTelefonicoAluno = form.TelefoneAluno

        Else
            form.ContactoTelefonicoAluno = form.TelefoneAluno & " / " & form.TelemovelAluno
        End If

        If String.IsNullOrEmpty(form.TelefoneAlunoNovo) Then
            form.ContactoTelefonicoAlunoNovo = form.TelemovelAlunoNovo

        ElseIf String.IsNullOrEmpty(form.TelemovelAlunoNovo) Then
            form.ContactoTelefonicoAlunoNovo = form.TelefoneAlunoNovo

        Else
            form.ContactoTelefonicoAlunoNovo = form.TelefoneAlunoNovo & " / " & form.TelemovelAlunoNovo
        End If

        ' This pair tests the mobile number first, but the outcome is the same when either number
        ' is set: a lone value is used as is, and two values are joined telephone first.
        If String.IsNullOrEmpty(form.TelemovelEE) Then
            form.ContactoTelefonicoEE = form.TelefoneEE

        ElseIf String.IsNullOrEmpty(form.TelefoneEE) Then
            form.ContactoTelefonicoEE = form.TelemovelEE

        Else
            form.ContactoTelefonicoEE = form.TelefoneEE & " / " & form.TelemovelEE
        End If

        If String.IsNullOrEmpty(form.TelefoneEENovo) Then
            form.ContactoTelefonicoEENovo = form.TelemovelEENovo

        ElseIf String.IsNullOrEmpty(form.TelemovelEENovo) Then
            form.ContactoTelefonicoEENovo = form.TelefoneEENovo

        Else
            form.ContactoTelefonicoEENovo = form.TelefoneEENovo & " / " & form.TelemovelEENovo
        End If

        tbAluno.DataSource = form
        tbEE.DataSource = form

        Me.DataSource = form

        SetSubReportBoletimVacinas()

        If form.SuprimeMoral = False Then
            SetSubReportDisciplinaFacultativa(form.moral)
        End If

        If form.SuprimeAutorizacaoSaidaEscola = False Then
            SetSubReportAutorizacaoSaidaEscola(form.AutorizacaoSaida)
        End If

        ' The filter compares False with "True", which never matches, so the group shows no rows.
        ' The adjacent body column is widened by 8.9 cm in tbAluno and 8.88 cm in tbEE. If a named
        ' group is not found, that table is left unchanged.
        If form.SuprimeAtualizacaoDados Then
            Me.HtmlTextBox4.Visible = False

            Dim gAluno = tbAluno.ColumnGroups.FirstOrDefault(Function(x) x.Name = "group6")
            If gAluno IsNot Nothing Then
                Dim c = tbAluno.Body.Columns(2)
                c.Width += New Telerik.Reporting.Drawing.Unit(8.9, Telerik.Reporting.Drawing.UnitType.Cm)

                gAluno.Filters.Add(New Telerik.Reporting.Filter("= False", Telerik.Reporting.FilterOperator.Equal, "True"))
            End If

            Dim gEE = tbEE.ColumnGroups.FirstOrDefault(Function(x) x.Name = "group19")
            If gEE IsNot Nothing Then
                Dim c = tbEE.Body.Columns(3)
                c.Width += New Telerik.Reporting.Drawing.Unit(8.88, Telerik.Reporting.Drawing.UnitType.Cm)

                gEE.Filters.Add(New Telerik.Reporting.Filter("= False", Telerik.Reporting.FilterOperator.Equal, "True"))
            End If
        End If

        ' When filling is not requested, both boxes are cleared so neither option appears ticked.
        If form.PreencherMudancaEscola Then
            chkMudarEscola_Nao.Value = Not form.MudarDeEscola
            chkMudarEscola_Sim.Value = form.MudarDeEscola
        Else
            chkMudarEscola_Nao.Value = False
            chkMudarEscola_Sim.Value = False
        End If

        ' Only a True ApenasDadosAlunoEE changes anything; the False branch is empty.
        If form.ApenasDadosAlunoEE = False Then

        Else
            Me.groupHeaderSection2.Visible = False
            Me.groupFooterSection6.Visible = False
        End If
    End Sub

    Private Sub SetSubReportBoletimVacinas()

        Utils.SetSubReport(Me.subBoletimVacinas, New SubBoletimVacinas())

    End Sub

    ''' <summary>
    ''' Each subreport receives its Formula before it is handed to Utils.SetSubReport.
    ''' </summary>
    Private Sub SetSubReportDisciplinaFacultativa(form As SubEducacaoMoralReligiosa.Formula)

        Dim s As New SubEducacaoMoralReligiosa_NoHeader
        s.SetFormula(form)

        Utils.SetSubReport(Me.subReportDisciplinaFacultativa, s)
    End Sub

    Private Sub SetSubReportAutorizacaoSaidaEscola(form As SubAutorizacaoSaidaDaEscola.Formula)

        Dim report As New SubAutorizacaoSaidaDaEscola

        report.SetFormula(form)

        Utils.SetSubReport(Me.subAutorizacaoSaidaEscola, report)
    End Sub

#Region "Classe de dados"
    Partial Public Class Formula
    End Class
#End Region
End Class
End Namespace
