' Builds a Telerik report whose header shows the school year, class, report ID, a date range and a
' footer image, with a table of 23 day columns. The constructor must run first because
' InitializeComponent creates the controls that later assignments fill. SetCabecalhoDaTabela then
' writes the day headers. GetValue reads those headers back, so it only returns values after they
' are set.
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB088
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtDataDeXaY As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    Public Sub New(ByVal dados As Construtor)
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        ' Puts a line break between year and class, so both print on two lines in one box.
        Me.txtAnoLetivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, ControlChars.NewLine, dados.Turma)
        Me.txtIDRelatorio.Value = dados.IDRelatorio
        Me.txtDataDeXaY.Value = dados.DataDeXaY
        PictureBox2.Value = dados.ImagemRodape
    End Sub

    ''' <summary>
    ''' Copies the headers for days 1 to 23 into their boxes. GetValue treats a blank box as a day
    ''' the table does not show.
    ''' </summary>
    Public Sub SetCabecalhoDaTabela(ByVal dia As CabecalhoMes)
        txtDia1.Value = dia.Dia1
        txtDia2.Value = dia.Dia2
        txtDia3.Value = dia.Dia3
        txtDia4.Value = dia.Dia4
        txtDia5.Value = dia.Dia5
        txtDia6.Value = dia.Dia6
        txtDia7.Value = dia.Dia7
        txtDia8.Value = dia.Dia8
        txtDia9.Value = dia.Dia9
        txtDia10.Value = dia.Dia10
        txtDia11.Value = dia.Dia11
        txtDia12.Value = dia.Dia12
        txtDia13.Value = dia.Dia13
        txtDia14.Value = dia.Dia14
        txtDia15.Value = dia.Dia15
        txtDia16.Value = dia.Dia16
        txtDia17.Value = dia.Dia17
        txtDia18.Value = dia.Dia18
        txtDia19.Value = dia.Dia19
        txtDia20.Value = dia.Dia20
        txtDia21.Value = dia.Dia21
        txtDia22.Value = dia.Dia22
        txtDia23.Value = dia.Dia23
    End Sub
    ''' <summary>
    ''' Returns the value only when the column for that day has a header in the report given. For
    ''' example, with dia = 5 it finds txtDia5. If that box is blank, the cell prints "" even when
    ''' valor is 2.5.
    ''' </summary>
    Public Shared Function GetValue(ByVal relatorio As EB088, ByVal valor As Double, ByVal dia As Integer) As String
        Dim listaTextBox = relatorio.GetTxtsDias()
        ' Find returns the first box whose name, with "txtDia" removed, converts to dia. Every box
        ' in the list must have a numeric suffix, or CInt throws.
        Dim txtBox As Telerik.Reporting.TextBox = listaTextBox.[Find](Function(n) (CInt(n.Name.Replace("txtDia", "")) = dia))
        ' A dia with no matching box, such as 30, gives Nothing here and falls through to "".
        If (txtBox IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(txtBox.Value)) Then
            ' Double.ToString uses the current culture, so 2.5 may print as "2,5".
            Return valor.ToString()
        End If
        Return ""
    End Function
End Class
End Namespace
