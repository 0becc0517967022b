Imports System.Collections
Imports System.Data
Imports System.Reflection
Imports Relatorios.Alunos
Imports Telerik.Reporting

' Each top-level report is a job: the host builds it from its data (constructor arguments, the
' Construtor/Formula objects and the rows handed to AddRow/SetFormula/SetToReport ...) and prints
' it. Here every text the report is given is a distinct mark and every list holds two rows; the
' rendered text must show, per report: some of the constructor's texts (its header), some of the
' texts of each data object and of each row given (a configuration object is no data), and the
' student's name and course wherever they are given.
Public Class ReportsDataTests

    Private Shared ReadOnly Relatorios As Assembly = GetType(Relatorios.Alunos.EB013Worker).Assembly

    ' The methods through which a report takes its data, in the order a host calls them (Generate
    ' builds EB174's rows from what AddSource gave).
    Private Shared ReadOnly Metodos As String() = {"SetConstrutor", "AddRow", "AddSource", "SetCabecalhoDaTabela", "SetFormula", "SetToReport", "Generate"}

    ' Its subreports and further tables take theirs through the report's other Add*/Set*/Preenche*
    ' methods (AddSubNotas1Source, SetToSubReport ...), called before SetToReport; each must print
    ' some of what it is given. A plural form (AddRows, AddSubRows) takes the singular one's path.
    Private Shared Function DeDados(m As MethodInfo) As Boolean
        Return Metodos.Contains(m.Name) OrElse Not m.IsSpecialName AndAlso m.DeclaringType.Assembly Is Relatorios AndAlso m.GetParameters().Length > 0 AndAlso
            {"Add", "Set", "Preenche"}.Any(Function(p) m.Name.StartsWith(p, StringComparison.OrdinalIgnoreCase))
    End Function

    ' Not yet working, with the reason. Plain layouts: the
    ' designer part is missing and the generated one binds no row fields, so the rows do not print.
    ' A key of a report and one of its methods (New for the constructor) leaves out only the data
    ' given through that method, which the reason says the report does not show; a key of a
    ' report and a data object's place (SetFormula(form).moral) leaves out only that object, or a
    ' list's rows (SetToReport(item).Niveis).
    Friend Shared ReadOnly Pendentes As New Dictionary(Of String, String) From {
        {"Relatorios.Alunos.SubEB216_Horario", "its hours must be times: RulesTests"}, {"Relatorios.Alunos.EB216.RelatorioEB216", "its hours must be times: RulesTests"},
                {"Relatorios.Alunos.RelatorioOficioAlunos.Relatorio", "its data comes through ODS.Imprime.lv: RulesTests"},
        {"Relatorios.Alunos.CopyCEB064.Relatorio", "a copy whose layout binds Fields.TPC, which its Formula lacks"},
        {"Relatorios.Alunos.CEF003_CertificadoComNotas.Relatorio.AddModulos", "shown when comModulosUFCD: RulesTests"},
        {"Relatorios.Alunos.CHTecnologico.AddRows", "its layout has no place for the rows"},
        {"Relatorios.Alunos.EB165.Relatorio.AddSubNotas2Source", "shown when Mostra_Detalhes_Notas_2"}, {"Relatorios.Alunos.EB165.Relatorio.AddSubNotas3Source", "shown when Mostra_Detalhes_Notas_3"},
        {"Relatorios.Alunos.EB165.Relatorio.AddSubNotas4Source", "shown when Mostra_Detalhes_Notas_4"},
        {"Relatorios.Alunos.EB186.Relatorio.SetToReport_subReport_2e3ciclo", "the first cycle takes SetToReport_subReport_1ciclo"},
        {"Relatorios.Alunos.EB234.AddSourceToAvaliacaoGlobal", "shown when Conf.MostraAvaliacaoGlobal, off by default"},
        {"Relatorios.Alunos.EB234.AddSourceToPerfilDominios", "its rows join a subject by Disc1, which the generated values never share"},
        {"Relatorios.Alunos.CEF002.Relatorio.New", "the constructor's NomeEscola is not read: the school's name comes from DadosComuns"},
        {"Relatorios.Alunos.EB094.Relatorio.New", "the first AddSource's values replace the constructor's in the one record"},
        {"Relatorios.Alunos.CEF003_CertificadoComNotas.Relatorio.New", "the first AddSource's values replace the constructor's in the one record"},
        {"Relatorios.Alunos.S003F.Relatorio.SetToReport(item).Niveis", "the statistics show when MostraEstatistica, False here"},
        {"Relatorios.Alunos.S15.New", "the first AddSource's values replace the constructor's in the one record"},
        {"Relatorios.Alunos.AN22.Relatorio.SetToReport", "its item carries the photo; the document type prints from the constructor's TipoDocIdent"},
        {"Relatorios.Alunos.BaseEB219_P117.New", "its absence subreports show when mostraSubRptFaltas and mostraSubRptFaltasInjustificadas, False here"},
        {"Relatorios.Alunos.CEF001.Relatorio.New", "the first AddSource's values replace the constructor's in the one record"},
        {"Relatorios.Alunos.EB007.SetFormula(form).moral", "its subreport shows when SuprimeMoral is False; the form's default is True"},
        {"Relatorios.Alunos.CEF008eCEF007.Relatorio.New", "the first AddSource's values replace the constructor's in the one record"},
        {"Relatorios.Alunos.EB092.Relatorio.New", "the first AddSource's values replace the constructor's in the one record"},
        {"Relatorios.Alunos.EB048.New", "its column headers are GetCabecalho(...) expressions, which the text rendering prints as written"},
        {"Relatorios.Alunos.EB203_FaltasPorMotivo.Relatorio_Alunos.SetCabecalhoDaTabela", "a column heads the box of its Ordem (1 to 31); the generated columns have Ordem 0"},
        {"Relatorios.Alunos.EB203_FaltasPorMotivo.Relatorio_Turmas.SetCabecalhoDaTabela", "a column heads the box of its Ordem (1 to 31); the generated columns have Ordem 0"},
        {"Relatorios.Alunos.Subreport_EB203.SetCabecalhoDaTabela", "a column heads the box of its Ordem (1 to 31); the generated columns have Ordem 0"},
        {"Relatorios.Alunos.EB209c.setToReport", "its rows print through ReportItem.parent.parent.DataObject paths, which the text rendering prints as written"},
        {"Relatorios.Alunos.EB224.RelatorioEB224.SetToReport", "a row's single Dia is not shown: its table lists the row's Dias"},
        {"Relatorios.Alunos.PriveDex_Registo.Relatorio.SetToReport", "its groups have no grouping, so it prints one record, the first"},
        {"Relatorios.Alunos.RelatorioA01C_SubTrimestral.SetToReport", "a table-only layout: the item's own texts are A01C's header"},
        {"Relatorios.Alunos.S003_Sub_FinalAlineas.SetToReport", "a table-only layout: the item's own texts are the header of the report around it"},
        {"Relatorios.Alunos.Report1.SetToReport", "SetToReport does not read its dados"},
        {"Relatorios.Alunos.S003_PF.Relatorio.SetToReport(item).Niveis", "the statistics (Niveis) show when MostraEstatistica, False here"},
        {"Relatorios.Alunos.SEC002.Relatorio.SetToReport", "its body is written for the course type flagged (Cientifico, Artistico ...), none set here"},
        {"Relatorios.Alunos.SEC015.Relatorio.SetToReport", "the item's Nome is no student's name: the layout's Nome cells are the rows'"},
        {"Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas.Relatorio.SetToReport", "the item's Nome is no student's name: the layout's Nome cells are the rows'"},
        {"Relatorios.Alunos.Subreport_EB047.New", "its constructor does not read PD"},
        {"Relatorios.Alunos.Subreport_TabelaCaracterizacaoDaTurma.setToReport", "DadosDoGrafico is drawn as a chart (Graph1), which the text rendering does not print"}}

    ' Reports that print every text they are given, each once (a value printed twice is a page or a
    ' header repeated per row); the fields named are left out: the report does not show them, or
    ' shows them more than once by its design (EB209e's heading and date over each signature block).
    ' ValorSePDAFaltasZero stands in for a zero count in the designers' IIf expressions, which the
    ' plain layouts print as plain counts; AN28's CAP, CPECE and CF columns and their CPECE title
    ' show only in the third term (RulesTests); EB056 prints the ECT and PAF that AddSource is given,
    ' not the rows' copies; EA016EX's constructor does not read TituloDocente.
    ' AE017: LEII only decides whether the sixth-year section shows. AE017 and AN19: SetFormula clears AnoSeguinte
    ' while MostraAnoTurma is False (the default); AN19's replaces NomeEscola with the school's name.
    ' EBBM00's SetFormula puts the joined phones in the phone contacts, clears AnoSeguinte unless
    ' MostraAnoTurma and shows LEI when mostraLE (both False here); its questionnaire's questions
    ' (TipoResposta 0) have no answer area, so their options and answers do not print.
    Friend Shared ReadOnly Inteiros As New Dictionary(Of String, String()) From {
        {"Relatorios.Alunos.ListaNominalCandidatosAdmitidosAOferta", {}}, {"Relatorios.Alunos.EB209e", {"CabecalhoAssinaturas", "DataCriacaoRegisto"}},
        {"Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES.Relatorio", {}}, {"Relatorios.Alunos.EB015.Relatorio", {}},
        {"Relatorios.Alunos.AN28", {"ValorSePDAFaltasZero", "CAP", "CPECE", "CF", "NomeColunaCPECE"}}, {"Relatorios.Alunos.EB056", {"ValorSePDAFaltasZero", "AvaliacaoECT", "AvaliacaoPAF"}},
        {"Relatorios.Alunos.EB056_EX", {"ValorSePDAFaltasZero"}}, {"Relatorios.Alunos.EA016EX", {"ValorSePDAFaltasZero", "TituloDocente"}},
        {"Relatorios.Alunos.AE017", {"LEII", "AnoSeguinte"}},
        {"Relatorios.Alunos.AE007", {}}, {"Relatorios.Alunos.AN19", {"AnoSeguinte", "NomeEscola"}},
        {"Relatorios.Alunos.EBBM00", {"ContactoTelefonicoAluno", "ContactoTelefonicoEE", "ContactoTelefonicoAtualizacaoDadosAluno", "LEI", "AnoSeguinte", "Opcao", "ValorTexto", "ValorTextoLivre"}}}

    Public Shared ReadOnly Property ReportTypes As IEnumerable(Of Object())
        Get
            Return Relatorios.GetTypes().
                Where(Function(t) GetType(Report).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso (t.IsPublic OrElse t.IsNestedPublic)).
                Where(Function(t) t.GetConstructors().Any(Function(c) c.GetParameters().Length > 0) OrElse t.GetMethods(BindingFlags.Public Or BindingFlags.Instance).Any(AddressOf DeDados)).
                Where(Function(t) Not Pendentes.ContainsKey(t.FullName) AndAlso t.GetConstructors().Any()).
                OrderBy(Function(t) t.FullName).
                Select(Function(t) New Object() {t.FullName})
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(ReportTypes))>
    Public Sub ReportPrintsTheDataItIsGiven(nome As String)
        Global.Relatorios.Common.DadosComuns.Escola.Nome = "Escola Básica de Teste"
        Dim tipo = Relatorios.GetType(nome)
        Dim marcas As New List(Of String)
        objetos = New List(Of Tuple(Of String, Object))
        campos = New Dictionary(Of String, String)
        donos = New Dictionary(Of String, Tuple(Of Object, PropertyInfo))
        Dim ctor = tipo.GetConstructors().OrderByDescending(Function(c) c.GetParameters().Length).First()
        Dim argumentos = ctor.GetParameters().Select(Function(p) Valor(p.ParameterType, marcas, 0, "New(" & p.Name & ")")).ToArray()
        Dim cabecalho = argumentos.OfType(Of String)().ToList()
        Dim relatorio = DirectCast(ctor.Invoke(argumentos), Report)
        Dim outros As New Dictionary(Of String, List(Of String))
        For Each grupo In tipo.GetMethods(BindingFlags.Public Or BindingFlags.Instance).Where(AddressOf DeDados).GroupBy(Function(m) m.Name).
                OrderBy(Function(g) If(Metodos.Contains(g.Key), Array.IndexOf(Metodos, g.Key), Array.IndexOf(Metodos, "SetToReport") - 0.5))
            Dim metodo = grupo.FirstOrDefault(Function(m) Not m.GetParameters().Any(Function(p) p.ParameterType Is GetType(DataTable)))
            If metodo Is Nothing OrElse tipo.GetMethods().Any(Function(m) m.Name & "s" = grupo.Key) Then Continue For
            Dim antes = marcas.Count
            metodo.Invoke(relatorio, metodo.GetParameters().Select(Function(p) Valor(p.ParameterType, marcas, 0, metodo.Name & "(" & p.Name & ")")).ToArray())
            If Not Metodos.Contains(metodo.Name) AndAlso Not Pendentes.ContainsKey(nome & "." & metodo.Name) AndAlso marcas.Count > antes Then outros(metodo.Name) = marcas.GetRange(antes, marcas.Count - antes)
        Next
        Dim texto = TextRendering.Render(relatorio)
        If Inteiros.ContainsKey(nome) Then
            For Each m In marcas
                Dim campo = If(campos.ContainsKey(m), campos(m), "?")
                Dim vezes = (texto.Length - texto.Replace(m, "").Length) \ m.Length
                ' a value the report's own code replaced in its object (a header row copied into the rows) is no longer given
                If donos.ContainsKey(m) AndAlso Not Equals(donos(m).Item2.GetValue(donos(m).Item1), m) Then Continue For
                If Inteiros(nome).Contains(Text.RegularExpressions.Regex.Match(campo, "(\w+)\W*(\d+\W*)?$").Groups(1).Value) Then Continue For
                Assert.True(vezes = 1, campo & " (" & m & ") printed " & vezes & " times:" & vbLf & texto)
            Next
        End If
        If marcas.Count > 0 Then Assert.True(marcas.Any(Function(m) texto.Contains(m)), "none of " & marcas.Count & " given values printed:" & vbLf & texto)
        For Each outro In outros
            Assert.True(outro.Value.Any(Function(m) texto.Contains(m)), outro.Key & " printed none of its " & outro.Value.Count & " values:" & vbLf & texto)
        Next
        If cabecalho.Any() AndAlso Not Pendentes.ContainsKey(nome & ".New") Then Assert.True(cabecalho.Any(Function(m) texto.Contains(m)), "none of the constructor's texts printed:" & vbLf & texto)
        ' A header row (SetCabecalhoDaTabela) is copied into the rows given before it, so each
        ' object is checked with the values it holds when the report prints.
        For Each objeto In objetos.Where(Function(o) Not Pendentes.ContainsKey(nome & "." & o.Item1.Split("("c)(0)) AndAlso Not Pendentes.ContainsKey(nome & "." & o.Item1.Split("["c)(0)))
            Dim textos = objeto.Item2.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(String) AndAlso p.GetIndexParameters().Length = 0).
                ToDictionary(Function(p) p.Name, Function(p) CStr(p.GetValue(objeto.Item2)))
            Dim marcados = textos.Values.Where(Function(v) v IsNot Nothing AndAlso v.StartsWith("«")).ToList()
            If marcados.Any() Then Assert.True(marcados.Any(Function(m) texto.Contains(m)), objeto.Item1 & " printed none of its " & marcados.Count & " values:" & vbLf & texto)
            For Each campo In textos.Where(Function(c) Identificam.Contains(c.Key) AndAlso c.Value IsNot Nothing)
                Assert.True(texto.Contains(campo.Value), objeto.Item1 & "." & campo.Key & " did not print:" & vbLf & texto)
            Next
        Next
    End Sub

    ' Who and what a report is about: the student's name and course.
    Private Shared ReadOnly Identificam As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"Nome", "NomeAluno", "Curso"}

    ' The data objects of the current case (where each was given, the object); the rows of lists
    ' nested in a row are that row's detail and are not checked on their own.
    <ThreadStatic> Private Shared objetos As List(Of Tuple(Of String, Object))
    ' Where each text mark was given (New(p), Metodo(p), or the property's name).
    <ThreadStatic> Private Shared campos As Dictionary(Of String, String)
    ' The object and property each text mark was given in.
    <ThreadStatic> Private Shared donos As Dictionary(Of String, Tuple(Of Object, PropertyInfo))

    ' A value for a parameter or property: each text a new mark, lists with two filled elements,
    ' data classes with their text properties filled.
    Private Shared Function Valor(tipo As Type, marcas As List(Of String), nivel As Integer, Optional onde As String = Nothing) As Object
        If tipo.IsByRef Then tipo = tipo.GetElementType()
        If tipo Is GetType(String) Then
            Dim marca = "«" & (marcas.Count + 1) & "»"
            marcas.Add(marca)
            If onde IsNot Nothing Then campos(marca) = onde
            Return marca
        End If
        If tipo.IsEnum Then Return [Enum].GetValues(tipo).GetValue(0)
        If tipo Is GetType(Byte()) Then Return Nothing ' pictures: none given
        If tipo.IsValueType Then Return Activator.CreateInstance(tipo)
        If nivel > 3 OrElse tipo.IsAbstract AndAlso Not (tipo.IsInterface AndAlso tipo.IsGenericType) Then Return Nothing
        Dim elemento = If(tipo.IsArray, tipo.GetElementType(), If(tipo.IsGenericType AndAlso GetType(IEnumerable).IsAssignableFrom(tipo), tipo.GetGenericArguments()(0), Nothing))
        If elemento IsNot Nothing Then
            Dim lista = DirectCast(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(elemento)), IList)
            For i = 0 To 1
                lista.Add(Valor(elemento, marcas, nivel + 1, If(onde Is Nothing OrElse onde.Contains("["), Nothing, onde & "[" & i & "]")))
            Next
            If tipo.IsArray Then
                Dim arr = Array.CreateInstance(elemento, 2)
                lista.CopyTo(arr, 0)
                Return arr
            End If
            Return lista
        End If
        If tipo.Namespace Is Nothing OrElse Not tipo.Namespace.StartsWith("Relatorios") OrElse tipo.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        If GetType(Report).IsAssignableFrom(tipo) Then Return Nothing
        Dim obj = Activator.CreateInstance(tipo)
        If onde IsNot Nothing AndAlso Not tipo.Name.StartsWith("Conf") Then objetos.Add(Tuple.Create(onde, obj))
        For Each prop In tipo.GetProperties().Where(Function(p) p.CanWrite AndAlso p.GetIndexParameters().Length = 0)
            If prop.PropertyType Is GetType(String) OrElse (prop.PropertyType.IsClass AndAlso prop.GetValue(obj) Is Nothing) OrElse GetType(IList).IsAssignableFrom(prop.PropertyType) Then
                prop.SetValue(obj, Valor(prop.PropertyType, marcas, nivel + 1, If(prop.PropertyType Is GetType(String), prop.Name, If(onde Is Nothing, Nothing, onde & "." & prop.Name))))
                If prop.PropertyType Is GetType(String) Then donos(CStr(prop.GetValue(obj))) = Tuple.Create(obj, prop)
            End If
        Next
        Return obj
    End Function

    ' A footer built before the header, as LayoutRepor's doc asks, takes the orientation asked for:
    ' its rule spans the landscape page (275 mm), not the portrait one. With the header laid out
    ' after it, every box ends within the landscape page's 277 mm printable width.
    <Fact>
    Public Sub CaraterizacaoTurmasFooterBuiltFirstTakesTheLandscapeLayout()
        Dim rel As New RelatorioCaraterizacaoTurmas()
        Dim layout As New RelatorioCaraterizacaoTurmas.LayoutReport With {.orientacaoFolha = True}
        layout.Contatos.Add(New RelatorioCaraterizacaoTurmas.LayoutReport.TodosContatos With {.telefone = "210000000"})
        layout.LayoutRodape(rel, layout)
        Assert.Equal(275.0, rel.Items.OfType(Of PageFooterSection)().Single().Items.OfType(Of ReportItem)().Max(Function(i) i.Width.To(Telerik.Reporting.Drawing.UnitType.Mm).Value), 3)
        layout.LayoutCabecalho(rel, layout)
        For Each item In rel.Items.OfType(Of PageSection)().SelectMany(Function(s) s.Items.OfType(Of ReportItem)())
            Assert.True(item.Bounds.Right.To(Telerik.Reporting.Drawing.UnitType.Mm).Value <= 277.001, item.Bounds.Right.ToString() & " " & CStr(TryCast(item, TextBox)?.Value))
        Next
    End Sub
    ' In the semester layout the absences and the first semester's values and classifications
    ' stand under their headings, which move right as the second term's column goes.
    <Fact>
    Public Sub EB232SemesterValuesStandUnderTheirHeadings()
        Dim rel As New EB232(New EB232.Cabecalho With {.EhSemestral = True}, New List(Of EB232.Linha))
        Dim esquerda = Function(nome As String)
                           Dim cm = 0.0
                           Dim item = TryCast(rel.Items.Find(nome, True).Single(), ReportItem)
                           While item IsNot Nothing
                               cm += item.Location.X.To(Telerik.Reporting.Drawing.UnitType.Cm).Value
                               item = TryCast(item.Parent, ReportItem)
                           End While
                           Return cm
                       End Function
        For Each par In {"TextBox1 txtValJ", "TextBox2 txtValI", "txt_1P txtVal_1P", "txt_1P txtClassificacao1P", "txt_3P txtVal_3P", "txt_3P txtClassificacao3P"}.Select(Function(p) p.Split(" "c))
            Assert.True(Math.Abs(esquerda(par(0)) - esquerda(par(1))) < 0.01, par(1) & " at " & esquerda(par(1)) & " cm, its heading " & par(0) & " at " & esquerda(par(0)) & " cm")
        Next
    End Sub
    ' A report built before another keeps its own headers, placeholders and day headings, whatever
    ' the other is built with.
    <Fact>
    Public Sub EB048KeepsItsOwnHeaderWhenAnotherIsBuilt()
        Dim rel As New EB048(New EB048.Construtor(), New EB048.Cabecalho With {.Nota1Bas = "«primeiro»"})
        Dim outro As New EB048(New EB048.Construtor(), New EB048.Cabecalho With {.Nota1Bas = "«segundo»"})
        Assert.Equal("%«primeiro»", EB048.GetCabecalho(rel, "7.º", 1))
    End Sub
    <Fact>
    Public Sub EB092KeepsItsOwnMonthsWhenAnotherIsBuilt()
        Dim rel As New EB092.Relatorio(New EB092.Construtor())
        Dim outro As New EB092.Relatorio(New EB092.Construtor())
        rel.setCabecalhoDaTabela(New EB092.Cabecalho With {.Mes1 = "«janeiro»"})
        outro.setCabecalhoDaTabela(New EB092.Cabecalho With {.Mes1 = "«fevereiro»", .Mes2 = "«março»"})
        rel.SetToReport()
        Dim texto = TextRendering.Render(rel)
        Assert.Contains("«janeiro»", texto)
        Assert.DoesNotContain("«fevereiro»", texto)
        Assert.Equal("2", EB092.Relatorio.GetValue(rel, 2, 1))
        Assert.Equal("", EB092.Relatorio.GetValue(rel, 2, 2))
    End Sub
    <Fact>
    Public Sub EB085KeepsItsOwnDayHeadingsWhenAnotherIsBuilt()
        Dim rel As New EB085(New EB085.Construtor())
        Dim outro As New EB085(New EB085.Construtor())
        rel.SetCabecalhoDaTabela(New EB085.CabecalhoDias With {.Dia1 = "«Seg».3"})
        outro.SetCabecalhoDaTabela(New EB085.CabecalhoDias With {.Dia1 = "«Ter».4"})
        Assert.Contains("«Seg».3", TextRendering.Render(rel))
        Assert.Equal("2", EB085.GetValue(rel, 2, 3))
        Assert.Equal("", EB085.GetValue(rel, 2, 4))
    End Sub
    <Fact>
    Public Sub EB088KeepsItsOwnDayHeadingsWhenAnotherIsBuilt()
        Dim rel As New EB088(New EB088.Construtor())
        Dim outro As New EB088(New EB088.Construtor())
        rel.SetCabecalhoDaTabela(New EB088.CabecalhoMes With {.Dia1 = "«Seg. 1»"})
        outro.SetCabecalhoDaTabela(New EB088.CabecalhoMes With {.Dia1 = "«Ter. 1»", .Dia2 = "«Qua. 2»"})
        Assert.Contains("«Seg. 1»", TextRendering.Render(rel))
        Assert.Equal("2", EB088.GetValue(rel, 2, 1))
        Assert.Equal("", EB088.GetValue(rel, 2, 2))
    End Sub
    ' A pauta's blank cells print the placeholder (valorSeVazio) it was built with, also when another
    ' is built with its own before it prints.
    <Theory>
    <InlineData(GetType(AN10))>
    <InlineData(GetType(AN11))>
    <InlineData(GetType(AN11_2021))>
    <InlineData(GetType(AN11_2025))>
    <InlineData(GetType(AN12))>
    <InlineData(GetType(AN15))>
    <InlineData(GetType(AN15F))>
    <InlineData(GetType(AN16))>
    <InlineData(GetType(AN27))>
    <InlineData(GetType(AN27CR))>
    <InlineData(GetType(AN27_2021))>
    <InlineData(GetType(AN27_2025))>
    <InlineData(GetType(EA031))>
    <InlineData(GetType(EA031_PautaFrequencia_cAlinea))>
    <InlineData(GetType(EA031SemFaltas))>
    <InlineData(GetType(EB031))>
    <InlineData(GetType(EB031_ComFaltasTotaisNaPrimeiraColuna))>
    <InlineData(GetType(EB031_EX_PautaFinal))>
    <InlineData(GetType(EB031_PautaFrequencia_cAlinea))>
    <InlineData(GetType(EB202))>
    Public Sub PautaPrintsItsOwnPlaceholderWhenAnotherIsBuilt(tipo As Type)
        Dim ctor = tipo.GetConstructors().OrderByDescending(Function(c) c.GetParameters().Length).First()
        Dim criar = Function(vazio As String) ctor.Invoke(ctor.GetParameters().Select(Function(p) If(p.Name = "valorSeVazio", vazio, If(p.ParameterType Is GetType(String), CObj("«cabecalho»"), Activator.CreateInstance(p.ParameterType)))).ToArray())
        Dim rel = criar("«vazio»")
        Dim linha = Activator.CreateInstance(tipo.GetMethod("AddRow").GetParameters()(0).ParameterType)
        linha.GetType().GetProperty("Nome").SetValue(linha, "«aluno»")
        tipo.GetMethod("AddRow").Invoke(rel, {linha})
        tipo.GetMethod("SetCabecalhoDaTabela").Invoke(rel, {Activator.CreateInstance(linha.GetType())})
        tipo.GetMethod("SetToReport", Type.EmptyTypes).Invoke(rel, Nothing)
        criar("«outro»")
        Dim texto = TextRendering.Render(DirectCast(rel, Report))
        Assert.Contains("«aluno»", texto)
        Assert.Contains("«vazio»", texto)
        Assert.DoesNotContain("«outro»", texto)
    End Sub
End Class
