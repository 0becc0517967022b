Imports System.Reflection
Imports Relatorios.Profissional

''' <summary>
''' Every report class of the part, built through its own public API from data whose text
''' properties carry their own names as values ("Nome" holds "Nome#"), then printed by the
''' stand-in's text rendering: the output must show the data the report was given.
''' </summary>
Public Class ReportsRenderTests

    ''' <summary>
    ''' All report types are found by reflection on the assembly that contains
    ''' CabecalhoProfissional.
    ''' </summary>
    Private Shared ReadOnly Assembly As Assembly = GetType(CabecalhoProfissional).Assembly

    ''' <summary>
    ''' Plain type names are yielded, which xUnit lists as one case per report. Ordering by full
    ''' name keeps the cases in a stable order.
    ''' </summary>
    Public Shared Iterator Function ReportTypes() As IEnumerable(Of Object())
        ' A report class takes its data through a constructor or an AddSource/AddRows/SetToReport.
        For Each t In Assembly.GetTypes().Where(Function(x) GetType(Telerik.Reporting.Report).IsAssignableFrom(x) AndAlso Not x.IsAbstract AndAlso
                                                    (x.GetConstructors().Any(Function(c) c.GetParameters().Length > 0) OrElse
                                                     x.GetMethods().Any(Function(m) {"AddSource", "AddRows", "SetToReport"}.Contains(m.Name)))).OrderBy(Function(x) x.FullName)
            Yield New Object() {t.FullName}
        Next
    End Function

    <Theory>
    <MemberData(NameOf(ReportTypes))>
    Public Sub Report_renders_the_data_it_is_given(typeName As String)
        ' The given list collects every string handed to the report, and the test passes if the
        ' rendered text contains at least one of them.
        Dim t = Assembly.GetType(typeName)
        Dim given As New List(Of String)
        Dim text As String
        Try
            text = Telerik.Reporting.TextRendering.Render(Build(t, given))
        Catch ex As Exception When TypeOf ex.GetBaseException() Is FormatException
            ' Some reports keep figures in text properties and add them up: give them numbers.
            given.Clear()
            ' The ThreadStatic flag makes Make hand out numbers instead of names for the second
            ' build. It is cleared after that render.
            Numeric = True
            text = Telerik.Reporting.TextRendering.Render(Build(t, given))
            Numeric = False
        End Try
        ' The failure message lists up to 20 of the given values, followed by the rendered text.
        Assert.True(given.Any(Function(v) text.Contains(v)), typeName & " shows none of " & String.Join(", ", given.Take(20)) & vbLf & text)
    End Sub

    ''' <summary>Constructs the report with its richest public constructor and feeds it rows.</summary>
    Friend Shared Function Build(t As Type, given As List(Of String)) As Telerik.Reporting.Report
        ' The constructor with the most parameters is chosen, and each argument is built by Make
        ' from its parameter's type and name.
        Dim ctor = t.GetConstructors().OrderByDescending(Function(c) c.GetParameters().Length).First()
        Dim report = CType(ctor.Invoke(ctor.GetParameters().Select(Function(p) Make(p.ParameterType, p.Name, given, 0)).ToArray()), Telerik.Reporting.Report)
        ' The feeding methods are called in this fixed order. For each name, the first public
        ' instance overload without a DataTable parameter is invoked, and Exit For skips its other
        ' overloads.
        For Each name In {"SetCabecalhoDaTabela", "AddRows", "AddSource", "SetToReport"}
            For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) x.Name = name)
                Dim ps = m.GetParameters()
                If ps.Any(Function(p) p.ParameterType Is GetType(DataTable)) Then Continue For
                m.Invoke(report, ps.Select(Function(p) Make(p.ParameterType, p.Name, given, 0)).ToArray())
                Exit For
            Next
        Next
        Return report
    End Function

    ''' <summary>
    ''' ThreadStatic keeps the numeric switch separate for each test thread.
    ''' </summary>
    <ThreadStatic> Private Shared Numeric As Boolean

    ''' <summary>A value of the type with each writable text property holding its own name.</summary>
    Friend Shared Function Make(type As Type, name As String, given As List(Of String), depth As Integer) As Object
        If type Is GetType(String) Then
            ' Numeric values start at 9001 and grow with given.Count, so every string handed out
            ' is distinct and can be found in the output.
            Dim value = If(Numeric, (9001 + given.Count).ToString(), name & "#")
            given.Add(value)
            Return value
        End If
        If type Is GetType(Boolean) Then Return False
        ' Booleans get False, DateTime gets a fixed date, and any other value type gets its
        ' default, such as zero.
        If type Is GetType(DateTime) Then Return New DateTime(2024, 3, 5)
        If type.IsValueType Then Return Activator.CreateInstance(type)
        ' Past depth 3 a reference type is left as Nothing, which ends the recursion for types
        ' that contain themselves.
        If depth > 3 Then Return Nothing
        Dim item = ElementType(type)
        If item IsNot Nothing Then
            ' Any enumerable type is given a List of its element type holding one element, built
            ' under the same name.
            Dim list = CType(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(item)), IList)
            list.Add(Make(item, name, given, depth + 1))
            Return list
        End If
        ' Report items and images are left as Nothing instead of being constructed.
        If GetType(Telerik.Reporting.ReportItemBase).IsAssignableFrom(type) OrElse GetType(System.Drawing.Image).IsAssignableFrom(type) Then Return Nothing
        ' The constructor with the fewest parameters is used, and a type with no public
        ' constructor gives Nothing.
        Dim ctor = type.GetConstructors().OrderBy(Function(c) c.GetParameters().Length).FirstOrDefault()
        If ctor Is Nothing Then Return Nothing
        Dim obj = ctor.Invoke(ctor.GetParameters().Select(Function(p) Make(p.ParameterType, p.Name, given, depth + 1)).ToArray())
        ' Writable text properties are always overwritten, writable references that are Nothing
        ' are filled, and an existing empty list, even a read-only one, gets one item added.
        For Each p In type.GetProperties().Where(Function(x) x.CanRead AndAlso x.GetIndexParameters().Length = 0)
            If p.CanWrite AndAlso p.PropertyType Is GetType(String) Then
                p.SetValue(obj, Make(p.PropertyType, p.Name, given, depth + 1))
            ElseIf p.CanWrite AndAlso Not p.PropertyType.IsValueType AndAlso p.GetValue(obj) Is Nothing Then
                p.SetValue(obj, Make(p.PropertyType, p.Name, given, depth + 1))
            ElseIf ElementType(p.PropertyType) IsNot Nothing AndAlso TypeOf p.GetValue(obj) Is IList AndAlso CType(p.GetValue(obj), IList).Count = 0 Then
                CType(p.GetValue(obj), IList).Add(Make(ElementType(p.PropertyType), p.Name, given, depth + 1))
            End If
        Next
        Return obj
    End Function

    Private Shared Function ElementType(type As Type) As Type
        ' String is excluded even though it is IEnumerable(Of Char). The type itself is checked
        ' along with its interfaces, so a parameter declared as IEnumerable(Of T) is found too.
        If type Is GetType(String) Then Return Nothing
        Dim e = type.GetInterfaces().Concat({type}).FirstOrDefault(Function(i) i.IsGenericType AndAlso i.GetGenericTypeDefinition() Is GetType(IEnumerable(Of )))
        Return If(e Is Nothing, Nothing, e.GetGenericArguments()(0))
    End Function

End Class
