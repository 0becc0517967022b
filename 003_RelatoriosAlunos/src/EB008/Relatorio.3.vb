' Declares part of a Telerik report class that implements IRelatoriosEB008, holding private
' TextBox fields for the report. Because Partial merges all parts into one class, code in the
' class's other parts can see these fields. Each field is declared WithEvents, so a Handles clause
' on any method can bind to its events. Assigning a new TextBox to one of these fields moves those
' bindings to the new object.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB008
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Implements IRelatoriosEB008

        ''' <summary>
        ''' The first twelve fields follow one grid. There are four categories (Estudant, Domestico
        ''' or Domestica, Reformado, Outra), each with one box for each of Pai, Mae and EE.
        ''' </summary>
        Private WithEvents txtEstudantPai As Telerik.Reporting.TextBox
        Private WithEvents txtEstudantMae As Telerik.Reporting.TextBox
        Private WithEvents txtEstudantEE As Telerik.Reporting.TextBox
        Private WithEvents txtDomesticoPai As Telerik.Reporting.TextBox
        Private WithEvents txtDomesticaMae As Telerik.Reporting.TextBox
        Private WithEvents txtDomesticoEE As Telerik.Reporting.TextBox
        Private WithEvents txtReformadoPai As Telerik.Reporting.TextBox
        Private WithEvents txtReformadoMae As Telerik.Reporting.TextBox
        Private WithEvents txtReformadoEE As Telerik.Reporting.TextBox
        Private WithEvents txtOutraPai As Telerik.Reporting.TextBox
        Private WithEvents txtOutraMae As Telerik.Reporting.TextBox
        Private WithEvents txtOutraEE As Telerik.Reporting.TextBox
        ''' <summary>
        ''' The remaining fields each hold a single detail, seven of them with the EE suffix.
        ''' </summary>
        Private WithEvents txtOutrHabMae As Telerik.Reporting.TextBox
        Private WithEvents txtProfissaoEE As Telerik.Reporting.TextBox
        Private WithEvents txtNaturalidadeEE As Telerik.Reporting.TextBox
        Private WithEvents txtNIFEE As Telerik.Reporting.TextBox
        Private WithEvents txtNacionalidadeEE As Telerik.Reporting.TextBox
        Private WithEvents txtEmailEE As Telerik.Reporting.TextBox
        Private WithEvents txtTelefoneEE As Telerik.Reporting.TextBox
        Private WithEvents txtNomeEE As Telerik.Reporting.TextBox
        Private WithEvents txtGrauParentesco As Telerik.Reporting.TextBox
        ''' <summary>
        ''' These last three, together with txtOutrHabMae above, carry the Mae suffix rather than
        ''' EE.
        ''' </summary>
        Private WithEvents txtNacionalidadeMae As Telerik.Reporting.TextBox
        Private WithEvents txtEmailMae As Telerik.Reporting.TextBox
        Private WithEvents txtNIFMae As Telerik.Reporting.TextBox
    End Class
End Namespace
