Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Reporting

Namespace Relatorios.Alunos

    Partial Public Class EB085
        Inherits Telerik.Reporting.Report

        Private WithEvents TextBox60 As Telerik.Reporting.TextBox
        Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
        Private WithEvents txtAnoLetivoTurma As Telerik.Reporting.TextBox
        Private WithEvents txtDataDeXaY As Telerik.Reporting.TextBox
        Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
        Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
        Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
        Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
        Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
        Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox

        ''' <summary>
        ''' Controls are null until InitializeComponent runs, so every assignment below has to
        ''' follow it.
        ''' </summary>
        Public Sub New(ByVal dados As Construtor)
            MyBase.New()

            'This call is required by the designer.
            InitializeComponent()

            'Add any initialization after the InitializeComponent() call.
            SetDadosComuns(Me)
            ' These run after SetDadosComuns, so if it fills the same boxes, these values win.
            Me.txtIDRelatorio.Value = dados.IDRelatorio
            ' School year and class go on two lines. AnoLetivo "A" and Turma "B" give "A", a line
            ' break, then "B".
            Me.txtAnoLetivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, ControlChars.NewLine, dados.Turma)
            Me.txtDataDeXaY.Value = dados.DataDeXaY

        End Sub

        ''' <summary>
        ''' Day columns are numbered 1 to 23. Call this before any GetValue, because GetValue looks
        ''' up these headings. A column left without a heading shows no values.
        ''' </summary>
        Public Sub SetCabecalhoDaTabela(ByVal dias As CabecalhoDias)
            Me.txtDia1.Value = dias.Dia1
            Me.txtDia2.Value = dias.Dia2
            Me.txtDia3.Value = dias.Dia3
            Me.txtDia4.Value = dias.Dia4
            Me.txtDia5.Value = dias.Dia5
            Me.txtDia6.Value = dias.Dia6
            Me.txtDia7.Value = dias.Dia7
            Me.txtDia8.Value = dias.Dia8
            Me.txtDia9.Value = dias.Dia9
            Me.txtDia10.Value = dias.Dia10
            Me.txtDia11.Value = dias.Dia11
            Me.txtDia12.Value = dias.Dia12
            Me.txtDia13.Value = dias.Dia13
            Me.txtDia14.Value = dias.Dia14
            Me.txtDia15.Value = dias.Dia15
            Me.txtDia16.Value = dias.Dia16
            Me.txtDia17.Value = dias.Dia17
            Me.txtDia18.Value = dias.Dia18
            Me.txtDia19.Value = dias.Dia19
            Me.txtDia20.Value = dias.Dia20
            Me.txtDia21.Value = dias.Dia21
            Me.txtDia22.Value = dias.Dia22
            Me.txtDia23.Value = dias.Dia23
        End Sub

        ''' <summary>
        ''' Finds the day column of the report given whose heading has dia after its first ".". The
        ''' cell gets valor as text only when that heading is found and not blank.
        ''' </summary>
        Public Shared Function GetValue(ByVal relatorio As EB085, ByVal valor As Double, ByVal dia As Integer) As String
            ' Split breaks the heading at every ".", and (1) takes the piece after the first one,
            ' so "x.5.y" gives "5". That piece is compared to the Integer as a number, so "05"
            ' also matches 5. Blank headings are skipped. A heading with no "." or with a
            ' non-numeric piece there makes this line throw.
            Dim txtDia = relatorio.GetTxtsDias.Find(Function(txtDia1) txtDia1 IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(txtDia1.Value) AndAlso txtDia1.Value.Split(".")(1) = dia)
            If txtDia Is Nothing Then Return "" 'se não tem valor, não funciona.
            ' ToString uses the current culture, so 2.5 may show as "2,5".
            Return valor.ToString()

        End Function
    End Class

End Namespace
