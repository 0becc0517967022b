Imports System.Runtime.CompilerServices

' The student reports (003) call the Friend Utils; the tests check its rules.
<Assembly: InternalsVisibleTo("RelatoriosAlunos")>
<Assembly: InternalsVisibleTo("004_RelatoriosCommon.Tests")>
