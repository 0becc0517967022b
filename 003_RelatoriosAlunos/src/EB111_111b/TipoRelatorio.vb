' Two report variants, EB111 and EB111b, with default values 0 and 1.
Namespace Relatorios.Alunos.EB111_111b
Public Enum TipoRelatorio
    EB111
    EB111b
End Enum
End Namespace
