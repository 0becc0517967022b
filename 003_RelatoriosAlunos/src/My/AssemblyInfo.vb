Imports System.Runtime.CompilerServices

' The tests check the rules of the Friend helpers (DecreaseFontSize, Utils).
<Assembly: InternalsVisibleTo("003_RelatoriosAlunos.Tests")>
