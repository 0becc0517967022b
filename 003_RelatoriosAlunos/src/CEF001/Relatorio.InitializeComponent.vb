' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos.CEF001
Partial Class Relatorio
    Private Sub InitializeComponent()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox118.Name = "TextBox118"
        Me.Group1.Name = "Group1"
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox3.Name = "TextBox3"
        Me.Panel1.Name = "Panel1"
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox104.Name = "TextBox104"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox110.Name = "TextBox110"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.PictureBox2.Name = "PictureBox2"
        Me.TextBox25.Name = "TextBox25"
        Dim detail As New Telerik.Reporting.DetailSection() With {.Name = "detail"}
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox95, Me.TextBox101, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118, Me.TextBox2, Me.TextBox8, Me.TextBox6, Me.TextBox7, Me.TextBox5, Me.TextBox4, Me.TextBox3, Me.Panel1, Me.TextBox109, Me.TextBox108, Me.TextBox107, Me.TextBox106, Me.TextBox105, Me.TextBox104, Me.TextBox111, Me.TextBox110, Me.Shape1, Me.Shape2, Me.PictureBox2, Me.TextBox25})
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupFooterSection1, Me.GroupHeaderSection1, Me.ReportFooterSection1, detail})
        Me.Name = "Relatorio"
        'each student's certificate: the school, report, school year, term type and course, the student,
        'the final mark and observations, the school's contacts, then each component's final mark and its
        'subjects with their hours and marks (Sc, C, T and P, six, three, six and two slots)
        Dim campos = {"NomeEscola", "IDRelatorio", "AnoLetivo", "TipoTermo", "Curso", "CicloEnsino", "Nivel", "NomeAluno", "NumProcesso", "NomePai", "NomeMae", "Nascimento", "Freguesia", "Concelho",
                      "ClassificacaoFinalCurso", "observacoes"}.Select(Function(c) "{Fields." & c & "}").Concat({"{Fields.MoradaEscola} {Fields.TelfEscola} {Fields.FaxEscola} {Fields.EmailEscola}"}).
                      Concat({Tuple.Create("Sc", 6), Tuple.Create("C", 3), Tuple.Create("T", 6), Tuple.Create("P", 2)}.Select(Function(c) "{Fields.CF_Componente" & c.Item1 & "} " &
                          String.Join(" ", Enumerable.Range(1, c.Item2).Select(Function(n) String.Format("{{Fields.{0}_Disc{1}}} {{Fields.{0}_HorasDisc{1}}} {{Fields.{0}_CFDisc{1}}}", c.Item1, n))))).ToArray()
        Dim caixas = {Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox95, Me.TextBox101, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox117, Me.TextBox118,
                      Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110}
        For i = 0 To campos.Length - 1
            caixas(i).Value = campos(i)
        Next
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
