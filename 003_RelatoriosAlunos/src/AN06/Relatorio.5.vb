' Prepares a Telerik report whose layout depends on the data it is given. The constructor builds
' the designer components, passes the report to Utils.SetDadosComuns and loads an image resource.
' SetToReport must be called with a Formula before rendering. It checks the rows in ListaDados to
' decide whether two group footer sections are shown, each on its own page, and which text boxes
' are hidden. Only after that does it bind the Formula as the data source.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.AN06
    ''' <summary>
    '''Summary description for Report.
    ''' </summary>
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Public Sub SetToReport(ByVal item As Formula)

            ' Exists is True as soon as one row has any Disc7_ value that is not Nothing. With no
            ' rows, or all values Nothing, the footer keeps its designer settings. ListaDados
            ' itself must not be Nothing.
            If item.ListaDados.Exists(Function(s) Not IsNothing(s.Disc7_CA) Or
                                                 Not IsNothing(s.Disc7_CA10a) Or
                                                 Not IsNothing(s.Disc7_PG) Or
                                                 Not IsNothing(s.Disc7_Faltas_J) Or
                                                 Not IsNothing(s.Disc7_Faltas_I) Or
                                                 Not IsNothing(s.Disc7_CF) Or
                                                 Not IsNothing(s.Disc7_CFD) Or
                                                 Not IsNothing(s.Disc7_EX)) Then
                groupFooterSection1.Visible = True
                groupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.Before

                ' These text boxes are hidden only when the Disc7 footer is shown.
                TextBox67.Visible = False
                TextBox77.Visible = False
                TextBox105.Visible = False
                TextBox114.Visible = False


            End If
            ' This is the same test for the Disc13_ fields, and it is independent of the Disc7
            ' block, so both footers can appear.
            If item.ListaDados.Exists(Function(s) Not IsNothing(s.Disc13_CA) Or
                                                 Not IsNothing(s.Disc13_CA10a) Or
                                                 Not IsNothing(s.Disc13_PG) Or
                                                 Not IsNothing(s.Disc13_Faltas_J) Or
                                                 Not IsNothing(s.Disc13_Faltas_I) Or
                                                 Not IsNothing(s.Disc13_CF) Or
                                                 Not IsNothing(s.Disc13_CFD) Or
                                                 Not IsNothing(s.Disc13_EX)) Then
                groupFooterSection.Visible = True
                groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.Before

                TextBox366.Visible = False
                TextBox368.Visible = False
                TextBox169.Visible = False
                TextBox175.Visible = False


            End If
            ' The data source is bound last, after the layout changes above.
            Me.DataSource = item
        End Sub

        Public Sub New()
            MyBase.New()

            'This call is required by the Telerik Report Designer.
            InitializeComponent()
            ' This runs after InitializeComponent so that the controls it may touch already exist.
            Utils.SetDadosComuns(Me)

            'Add any constructor code after InitializeComponent call.
            pb_ImagemGoverno.Value = My.Resources.governo_ang
        End Sub
    End Class
End Namespace
