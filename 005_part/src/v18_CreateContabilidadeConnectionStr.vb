''' <summary>
''' Adds the ContabilidadeCnnStr connection string, the one named by update 15's provider, as update
''' 18. It starts from a fixed local default. When an existing connection string with a particular
''' name is found, it builds the value from that one instead by swapping only the database name, so
''' server and credential keys carry over.
''' </summary>
Public Class v18_CreateContabilidadeConnectionStr
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig = XDocument.Load(path)
        Dim _cnnStrs = _webconfig.Descendants(XName.Get("connectionStrings", "")).Descendants
        ' The name is upper-cased before comparing, so the match ignores case. A missing name
        ' attribute is treated as empty.
        Dim _localCnnStr = _cnnStrs.FirstOrDefault(Function(x) If(x.@name, "").ToUpper = "INOVARPESSOALCNNSTR")

        Dim _newCnnStrNode = New XElement(XName.Get("add", ""))
        _newCnnStrNode.Add(New XAttribute(XName.Get("name", ""), "ContabilidadeCnnStr"))
        _newCnnStrNode.Add(New XAttribute(XName.Get("connectionString", ""), "Data Source=.\SQLEXPRESS; Database=GalmelioContabilidade; Integrated Security=true;"))

        Dim _toInsert = _newCnnStrNode
        If _localCnnStr IsNot Nothing Then

            Dim _value = _localCnnStr.@connectionString

            ' Splitting on semicolons and then trimming gives the key=value parts. A trailing
            ' semicolon adds an empty last part that no key test matches.
            Dim _array = Split(_value, ";")

            Dim keys = From key In _array Select Trim(key)


            ' The Database= or Initial Catalog= key is found ignoring case.
            Dim _dbKey = keys.FirstOrDefault(Function(x) x.StartsWith("Database=", StringComparison.OrdinalIgnoreCase) OrElse x.StartsWith("Initial Catalog=", StringComparison.OrdinalIgnoreCase))
            ' Upper-casing lets the old database name match in any case. Only the Database key
            ' name is turned back to mixed case on the next line, so an Initial Catalog key stays
            ' upper-case.
            Dim _dbKey_Trimmed = Trim(Replace(UCase(_dbKey), "INOVARPESSOAL", "GalmelioContabilidade"))
            ' For example, Database=InovarPessoal becomes DATABASE=GalmelioContabilidade and then
            ' Database=GalmelioContabilidade, with the other keys kept.
            Dim _newConnStr = Replace(_value, _dbKey, Replace(_dbKey_Trimmed, "DATABASE", "Database"))

            ' _toInsert is the same element as _newCnnStrNode, so this overwrites the default
            ' value before the element is attached.
            _toInsert.Attribute("connectionString").Value = _newConnStr
        End If

        ' The entry goes into the first connectionStrings element. Without one, First throws and
        ' nothing is saved.
        _webconfig.Descendants(XName.Get("connectionStrings", "")).First.Add(_toInsert)
        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 18
    End Function
End Class
