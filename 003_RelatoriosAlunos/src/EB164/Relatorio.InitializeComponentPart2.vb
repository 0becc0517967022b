' Plain layout for the missing InitializeComponentPart2: the controls that no other part names or places are
' named here and placed in their section; groups get their sections. The row's boxes that no other part
' binds show the student's number and name and the marks no other box shows, each placed under its
' column's header (TextBox67, which Part3 binds to Disc_8_2P, too).
Namespace Relatorios.Alunos.EB164
Partial Class Relatorio
    Private Sub InitializeComponentPart2()
        Me.detail.Name = "detail"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox123.Name = "TextBox123"
        Me.txtD14.Name = "txtD14"
        Me.txtD12.Name = "txtD12"
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox131.Name = "TextBox131"
        Me.txtD11.Name = "txtD11"
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox134.Name = "TextBox134"
        Dim campos = {"NMatricula", "Nome", "Disc_5_1P", "Disc_5_2P", "Disc_5_3P", "Disc_6_1P", "Disc_6_2P", "Disc_6_3P", "Disc_8_1P", "Disc_9_1P", "Disc_9_2P", "Disc_9_3P", "Disc_10_1P", "Disc_10_2P", "Disc_10_3P", Nothing}
        Dim colunas = {0R, 1.2R, 14.1R, 14.81R, 15.5R, 16.18R, 16.9R, 17.59R, 20.39R, 22.49R, 23.21R, 23.9R, 24.58R, 25.3R, 25.99R, 21.1R}
        Dim caixas = {Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67}
        For i = 0 To caixas.Length - 1
            If campos(i) IsNot Nothing Then caixas(i).Value = "= Fields." & campos(i)
            caixas(i).Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(colunas(i)), Telerik.Reporting.Drawing.Unit.Cm(0R))
            caixas(i).Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(If(i = 0, 1.1R, If(i = 1, 4.5R, 0.6R))), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Next
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84})
    End Sub
End Class
End Namespace
