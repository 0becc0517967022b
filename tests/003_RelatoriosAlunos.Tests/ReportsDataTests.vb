Imports System.Collections
Imports System.Data
Imports System.Reflection
Imports Telerik.Reporting

' Each top-level report is a job: the host builds it from its data (constructor arguments, the
' Construtor/Formula objects and the rows handed to AddRow/SetFormula/SetToReport ...) and prints
' it. Here every text the report is given is a distinct mark, and the rendered text must show the
' marks of the data the report evidently prints.
Public Class ReportsDataTests

    Private Shared ReadOnly Relatorios As Assembly = GetType(Relatorios.Alunos.EB013Worker).Assembly

    ' The methods through which a report takes its data, in the order a host calls them.
    Private Shared ReadOnly Metodos As String() = {"SetConstrutor", "AddRow", "AddSource", "SetCabecalhoDaTabela", "SetFormula", "SetToReport"}

    ' Its subreports and further tables take theirs through the report's other Add*/Set*/Preenche*
    ' methods (AddSubNotas1Source, SetToSubReport ...), called before SetToReport; each must print
    ' some of what it is given. A plural form (AddRows, AddSubRows) takes the singular one's path.
    Private Shared Function DeDados(m As MethodInfo) As Boolean
        Return Metodos.Contains(m.Name) OrElse Not m.IsSpecialName AndAlso m.DeclaringType.Assembly Is Relatorios AndAlso m.GetParameters().Length > 0 AndAlso
            {"Add", "Set", "Preenche"}.Any(Function(p) m.Name.StartsWith(p, StringComparison.OrdinalIgnoreCase))
    End Function

    ' Not yet working, with the reason; named in the report of the issue. Plain layouts: the
    ' designer part is missing and the generated one binds no row fields, so the rows do not print.
    ' A method named after its report's type is one whose data prints on a branch not taken here.
    Friend Shared ReadOnly Pendentes As New Dictionary(Of String, String) From {
        {"Relatorios.Alunos.SubEB216_Horario", "its hours must be times: RulesTests"}, {"Relatorios.Alunos.EB216.RelatorioEB216", "its hours must be times: RulesTests"},
        {"Relatorios.Alunos.CEF001.Relatorio", "plain layout"},
        {"Relatorios.Alunos.RelatorioOficioAlunos.Relatorio", "its data comes through ODS.Imprime.lv: RulesTests"},
        {"Relatorios.Alunos.CopyCEB064.Relatorio", "a copy whose layout binds Fields.TPC, which its Formula lacks"},
        {"Relatorios.Alunos.CEF003_CertificadoComNotas.Relatorio.AddModulos", "shown when comModulosUFCD: RulesTests"},
        {"Relatorios.Alunos.CHTecnologico.AddRows", "its layout has no place for the rows"},
        {"Relatorios.Alunos.EB165.Relatorio.AddSubNotas2Source", "shown when Mostra_Detalhes_Notas_2"}, {"Relatorios.Alunos.EB165.Relatorio.AddSubNotas3Source", "shown when Mostra_Detalhes_Notas_3"},
        {"Relatorios.Alunos.EB165.Relatorio.AddSubNotas4Source", "shown when Mostra_Detalhes_Notas_4"},
        {"Relatorios.Alunos.EB186.Relatorio.SetToReport_subReport_2e3ciclo", "the first cycle takes SetToReport_subReport_1ciclo"},
        {"Relatorios.Alunos.EB234.AddSourceToAvaliacaoGlobal", "shown when Conf.MostraAvaliacaoGlobal, off by default"},
        {"Relatorios.Alunos.EB234.AddSourceToPerfilDominios", "its rows join a subject by Disc1, which the generated values never share"}}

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
        Dim ctor = tipo.GetConstructors().OrderByDescending(Function(c) c.GetParameters().Length).First()
        Dim relatorio = DirectCast(ctor.Invoke(ctor.GetParameters().Select(Function(p) Valor(p.ParameterType, marcas, 0)).ToArray()), Report)
        Dim outros As New Dictionary(Of String, List(Of String))
        For Each grupo In tipo.GetMethods(BindingFlags.Public Or BindingFlags.Instance).Where(AddressOf DeDados).GroupBy(Function(m) m.Name).
                OrderBy(Function(g) If(Metodos.Contains(g.Key), Array.IndexOf(Metodos, g.Key), Array.IndexOf(Metodos, "SetToReport") - 0.5))
            Dim metodo = grupo.FirstOrDefault(Function(m) Not m.GetParameters().Any(Function(p) p.ParameterType Is GetType(DataTable)))
            If metodo Is Nothing OrElse tipo.GetMethods().Any(Function(m) m.Name & "s" = grupo.Key) Then Continue For
            Dim antes = marcas.Count
            metodo.Invoke(relatorio, metodo.GetParameters().Select(Function(p) Valor(p.ParameterType, marcas, 0)).ToArray())
            If Not Metodos.Contains(metodo.Name) AndAlso Not Pendentes.ContainsKey(nome & "." & metodo.Name) AndAlso marcas.Count > antes Then outros(metodo.Name) = marcas.GetRange(antes, marcas.Count - antes)
        Next
        Dim texto = TextRendering.Render(relatorio)
        If marcas.Count > 0 Then Assert.True(marcas.Any(Function(m) texto.Contains(m)), "none of " & marcas.Count & " given values printed:" & vbLf & texto)
        For Each outro In outros
            Assert.True(outro.Value.Any(Function(m) texto.Contains(m)), outro.Key & " printed none of its " & outro.Value.Count & " values:" & vbLf & texto)
        Next
    End Sub

    ' A value for a parameter or property: each text a new mark, lists with one filled element,
    ' data classes with their text properties filled.
    Private Shared Function Valor(tipo As Type, marcas As List(Of String), nivel As Integer) As Object
        If tipo.IsByRef Then tipo = tipo.GetElementType()
        If tipo Is GetType(String) Then
            Dim marca = "«" & (marcas.Count + 1) & "»"
            marcas.Add(marca)
            Return marca
        End If
        If tipo.IsEnum Then Return [Enum].GetValues(tipo).GetValue(0)
        If tipo Is GetType(Byte()) Then Return Nothing ' pictures: none given
        If tipo.IsValueType Then Return Activator.CreateInstance(tipo)
        If nivel > 3 OrElse tipo.IsAbstract AndAlso Not (tipo.IsInterface AndAlso tipo.IsGenericType) Then Return Nothing
        Dim elemento = If(tipo.IsArray, tipo.GetElementType(), If(tipo.IsGenericType AndAlso GetType(IEnumerable).IsAssignableFrom(tipo), tipo.GetGenericArguments()(0), Nothing))
        If elemento IsNot Nothing Then
            Dim lista = DirectCast(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(elemento)), IList)
            lista.Add(Valor(elemento, marcas, nivel + 1))
            If tipo.IsArray Then
                Dim arr = Array.CreateInstance(elemento, 1)
                arr.SetValue(lista(0), 0)
                Return arr
            End If
            Return lista
        End If
        If tipo.Namespace Is Nothing OrElse Not tipo.Namespace.StartsWith("Relatorios") OrElse tipo.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        If GetType(Report).IsAssignableFrom(tipo) Then Return Nothing
        Dim obj = Activator.CreateInstance(tipo)
        For Each prop In tipo.GetProperties().Where(Function(p) p.CanWrite AndAlso p.GetIndexParameters().Length = 0)
            If prop.PropertyType Is GetType(String) OrElse (prop.PropertyType.IsClass AndAlso prop.GetValue(obj) Is Nothing) OrElse GetType(IList).IsAssignableFrom(prop.PropertyType) Then
                prop.SetValue(obj, Valor(prop.PropertyType, marcas, nivel + 1))
            End If
        Next
        Return obj
    End Function
End Class
