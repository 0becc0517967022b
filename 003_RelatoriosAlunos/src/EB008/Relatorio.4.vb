' Holds one part of the Relatorio report class, which derives from Telerik.Reporting.Report and
' implements IRelatoriosEB008. This part only declares private Telerik text box fields, grouped by
' the Mae, Pai, Outros and Morada name prefixes and suffixes.
Namespace Relatorios.Alunos.EB008
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Implements IRelatoriosEB008

        ''' <summary>
        ''' WithEvents lets any method of this partial class handle a box's events through a Handles
        ''' clause naming the field.
        ''' </summary>
        Private WithEvents txtNaturalidadeMae As Telerik.Reporting.TextBox
        Private WithEvents txtTelfMae As Telerik.Reporting.TextBox
        Private WithEvents txtProfissaoMae As Telerik.Reporting.TextBox
        Private WithEvents txtNomePai As Telerik.Reporting.TextBox
        Private WithEvents txtTelfPai As Telerik.Reporting.TextBox
        Private WithEvents txtEmailPai As Telerik.Reporting.TextBox
        Private WithEvents txtNIFPai As Telerik.Reporting.TextBox
        Private WithEvents txtNacionalidadePai As Telerik.Reporting.TextBox
        Private WithEvents txtNaturalidadePai As Telerik.Reporting.TextBox
        Private WithEvents txtProfissaoPai As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Declaring these fields assigns no value, so each stays Nothing until some code sets it.
        ''' </summary>
        Private WithEvents txtTemNet As Telerik.Reporting.TextBox
        Private WithEvents txtTemPC As Telerik.Reporting.TextBox
        Private WithEvents txtOutrosEmail As Telerik.Reporting.TextBox
        Private WithEvents txtOutrosTelemovel As Telerik.Reporting.TextBox
        Private WithEvents txtOutrosTelf As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Being Private, these fields are reachable only from Relatorio code, in this or any other
        ''' partial file of the class.
        ''' </summary>
        Private WithEvents txtResidencia As Telerik.Reporting.TextBox
        Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
        Private WithEvents txtMorada_Distrito As Telerik.Reporting.TextBox
        Private WithEvents txtMorada_Concelho As Telerik.Reporting.TextBox
        Private WithEvents txtMorada_Freguesia As Telerik.Reporting.TextBox
    End Class
End Namespace
