Namespace Relatorios.Alunos
Partial Class EB030
    Inherits Telerik.Reporting.Report
    
    Private WithEvents txtRowDisc25 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc26 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc27 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc28 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc29 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc30 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc4 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    
    Friend WithEvents HeaderDisciplinas35a51 As Telerik.Reporting.GroupHeaderSection
    
    Friend WithEvents FooterDisciplinas35a51 As Telerik.Reporting.GroupFooterSection
    
    Friend WithEvents tblDisciplinas35a51 As Telerik.Reporting.Table
    
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc35 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc36 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc37 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc38 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc39 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc40 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc41 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc42 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc43 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc44 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc45 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc46 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRowDisc47 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc35 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc36 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc37 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc38 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc39 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc40 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc41 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc42 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc43 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc44 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc45 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc46 As Telerik.Reporting.TextBox
    
    Private WithEvents txtDisc47 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    
    Private WithEvents txtRepetentes35a51 As Telerik.Reporting.TextBox
    
    Private WithEvents TextBox67 As Telerik.Reporting.TextBox
    
    Friend WithEvents tblTotais35a51 As Telerik.Reporting.Table
    
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
End Class
End Namespace
