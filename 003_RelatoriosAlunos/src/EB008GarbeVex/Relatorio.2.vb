Imports MilaLia.Reporting.Templates.EducacaoBasica
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting.BLL.EducacaoBasica.EB008GarbeVex

Namespace Relatorios.Alunos.EB008GarbeVex

    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report
        Implements IRelatoriosEB008


        ''' <summary>
        ''' All controls are declared WithEvents so that methods in any part of this class can
        ''' handle their events through Handles clauses. Renaming a field or dropping WithEvents
        ''' stops every such handler from compiling. Assigning a new control to one of these fields
        ''' moves the handlers from the old instance to the new one.
        ''' </summary>
        Private WithEvents TextBox52 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Panel fields are Telerik containers. Declaring one creates nothing, so each field stays
        ''' Nothing until some part of this class assigns an instance, and reading a member of it
        ''' before then raises NullReferenceException.
        ''' </summary>
        Private WithEvents Panel39 As Telerik.Reporting.Panel
        Private WithEvents TextBox130 As Telerik.Reporting.TextBox
        Private WithEvents TextBox135 As Telerik.Reporting.TextBox
        Private WithEvents Panel40 As Telerik.Reporting.Panel
        Private WithEvents TextBox44 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' txtGrauParentesco is one of the few fields here with a descriptive name instead of a
        ''' numbered one. Because every field is Private, only code inside the parts of Relatorio
        ''' can set its value, so any data shown in it has to be pushed through members of this
        ''' class.
        ''' </summary>
        Private WithEvents txtGrauParentesco As Telerik.Reporting.TextBox
        Private WithEvents TextBox140 As Telerik.Reporting.TextBox
        Private WithEvents TextBox38 As Telerik.Reporting.TextBox
        Private WithEvents Panel43 As Telerik.Reporting.Panel
        Private WithEvents TextBox40 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Declaration order carries no meaning for the printed report. Position and nesting come
        ''' from the location and Items collections set on each control, not from where its field is
        ''' declared.
        ''' </summary>
        Private WithEvents txtEmailMae As Telerik.Reporting.TextBox
        Private WithEvents TextBox144 As Telerik.Reporting.TextBox
        Private WithEvents Panel44 As Telerik.Reporting.Panel
        Private WithEvents TextBox39 As Telerik.Reporting.TextBox
        Private WithEvents txtTelfMae As Telerik.Reporting.TextBox
        Private WithEvents TextBox145 As Telerik.Reporting.TextBox
        Private WithEvents TextBox13 As Telerik.Reporting.TextBox
        Private WithEvents Panel6 As Telerik.Reporting.Panel
        Private WithEvents TextBox34 As Telerik.Reporting.TextBox
        Private WithEvents txtNomePai As Telerik.Reporting.TextBox
        Private WithEvents TextBox36 As Telerik.Reporting.TextBox
        Private WithEvents Panel7 As Telerik.Reporting.Panel
        Private WithEvents TextBox35 As Telerik.Reporting.TextBox
        Private WithEvents txtTelfPai As Telerik.Reporting.TextBox
        Private WithEvents TextBox46 As Telerik.Reporting.TextBox
        Private WithEvents Panel9 As Telerik.Reporting.Panel
        Private WithEvents TextBox37 As Telerik.Reporting.TextBox
        Private WithEvents txtEmailPai As Telerik.Reporting.TextBox
        Private WithEvents TextBox120 As Telerik.Reporting.TextBox
        Private WithEvents Panel53 As Telerik.Reporting.Panel
        ''' <summary>
        ''' txt_moradaREs and txtResidencia are separate fields whose names differ mainly by prefix
        ''' and underscore. The same holds for the pairs that follow. A Handles clause or assignment
        ''' that names the wrong one still compiles and silently targets the other control.
        ''' </summary>
        Private WithEvents txt_moradaREs As Telerik.Reporting.TextBox
        Private WithEvents txtResidencia As Telerik.Reporting.TextBox
        Private WithEvents TextBox30 As Telerik.Reporting.TextBox
        Private WithEvents Panel54 As Telerik.Reporting.Panel
        Private WithEvents txt_MoradaCP As Telerik.Reporting.TextBox
        Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
        Private WithEvents TextBox31 As Telerik.Reporting.TextBox
        Private WithEvents Panel55 As Telerik.Reporting.Panel
        ''' <summary>
        ''' txt_MoradaDistrito and txtMorada_Distrito differ only in where the underscore sits, so
        ''' check both before editing either one. The concelho and freguesia pairs below follow the
        ''' same split.
        ''' </summary>
        Private WithEvents txt_MoradaDistrito As Telerik.Reporting.TextBox
        Private WithEvents txtMorada_Distrito As Telerik.Reporting.TextBox
        Private WithEvents TextBox33 As Telerik.Reporting.TextBox
        Private WithEvents Panel56 As Telerik.Reporting.Panel
        Private WithEvents txt_MoradaConcelho As Telerik.Reporting.TextBox
        Private WithEvents txtMorada_Concelho As Telerik.Reporting.TextBox
        Private WithEvents TextBox119 As Telerik.Reporting.TextBox
        Private WithEvents Panel57 As Telerik.Reporting.Panel
        Private WithEvents txt_MoradaFreguesia As Telerik.Reporting.TextBox
        Private WithEvents txtMorada_Freguesia As Telerik.Reporting.TextBox
        Private WithEvents TextBox151 As Telerik.Reporting.TextBox
        Private WithEvents Panel5 As Telerik.Reporting.Panel
        Private WithEvents TextBox58 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' This is the report footer section. Telerik prints it once, after all detail rows of the
        ''' report.
        ''' </summary>
        Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
        ''' <summary>
        ''' Fields declared after ReportFooterSection1 are not placed in the footer by that
        ''' position. A control belongs to whichever section or panel holds it in its Items
        ''' collection.
        ''' </summary>
        Private WithEvents TextBox153 As Telerik.Reporting.TextBox
        Private WithEvents TextBox154 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' The residence fields for Pai, Mae and EE follow one naming pattern, as do the postal
        ''' code fields. Code that fills them has to name each field explicitly, because private
        ''' fields cannot be walked by index or loop.
        ''' </summary>
        Private WithEvents txtResidenciaPai As Telerik.Reporting.TextBox
        Private WithEvents TextBox155 As Telerik.Reporting.TextBox
        Private WithEvents txtCodPostalPai As Telerik.Reporting.TextBox
        Private WithEvents TextBox157 As Telerik.Reporting.TextBox
        Private WithEvents TextBox158 As Telerik.Reporting.TextBox
        Private WithEvents Panel58 As Telerik.Reporting.Panel
        Private WithEvents TextBox160 As Telerik.Reporting.TextBox
        Private WithEvents txtResidenciaMae As Telerik.Reporting.TextBox
        Private WithEvents TextBox163 As Telerik.Reporting.TextBox
        Private WithEvents Panel59 As Telerik.Reporting.Panel
        Private WithEvents TextBox161 As Telerik.Reporting.TextBox
        Private WithEvents txtCodPostalMae As Telerik.Reporting.TextBox
        Private WithEvents TextBox164 As Telerik.Reporting.TextBox
        Private WithEvents Panel60 As Telerik.Reporting.Panel
        Private WithEvents TextBox156 As Telerik.Reporting.TextBox
        Private WithEvents txtResidenciaEE As Telerik.Reporting.TextBox
        Private WithEvents TextBox166 As Telerik.Reporting.TextBox
        Private WithEvents Panel61 As Telerik.Reporting.Panel
        Private WithEvents TextBox167 As Telerik.Reporting.TextBox
        Private WithEvents txtCodigoPostalEE As Telerik.Reporting.TextBox
        Private WithEvents TextBox169 As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Setting one of these Panel fields to Nothing at run time detaches any Handles-bound
        ''' handlers. It does not remove the panel from the report, since its parent still
        ''' references it through its Items collection.
        ''' </summary>
        Private WithEvents Panel63 As Telerik.Reporting.Panel
        Private WithEvents Panel64 As Telerik.Reporting.Panel
        Private WithEvents Panel65 As Telerik.Reporting.Panel
        ''' <summary>
        ''' txtSistemaSaude and txt_SistemaSaude again differ only by an underscore. Confirm which
        ''' one an edit should touch.
        ''' </summary>
        Private WithEvents txtNumBeneficiario As Telerik.Reporting.TextBox
        Private WithEvents txtSistemaSaude As Telerik.Reporting.TextBox
        Private WithEvents TextBox61 As Telerik.Reporting.TextBox
        Private WithEvents txt_SistemaSaude As Telerik.Reporting.TextBox
        ''' <summary>
        ''' txt_caixabranco1 is the last control field. A new control needs its own field here, with
        ''' WithEvents if any part will handle its events through Handles. It must also be created
        ''' and added to a section's Items before it appears.
        ''' </summary>
        Private WithEvents txt_caixabranco1 As Telerik.Reporting.TextBox
    End Class
End Namespace
