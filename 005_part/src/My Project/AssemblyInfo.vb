' VersionHelper is Friend; the tests read the recorded version through it.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("005_part.Tests")>
