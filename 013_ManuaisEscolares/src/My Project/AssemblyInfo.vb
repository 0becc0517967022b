' The screens' controls are Friend; the tests drive them.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("013_ManuaisEscolares.Tests")>
