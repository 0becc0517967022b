' Holds the data for one report page as plain auto-properties with no logic: shared header fields,
' then two parallel sets of student fields with the suffixes 1 and 2. Nothing is validated or
' computed here, so every property stays Nothing until a caller sets it.
Imports System.Drawing

Namespace Relatorios.Alunos.EB081_Acores
Public Class Formula

    Public Property Ano As String
    Public Property AnoLetivo As String
    Public Property Data As String
    Public Property Escola As String
    Public Property Localidade As String
    Public Property Turma As String
    Public Property ImagemEscola As Image
    ''' <summary>
    ''' The suffix ties fields to one student, so Foto1, Autorizacao1, Num_Processo1, Turma1 and
    ''' NomeAluno1 all describe the same person.
    ''' </summary>
    Public Property Foto1 As Image
    Public Property Foto2 As Image
    Public Property Autorizacao1 As String
    Public Property Autorizacao2 As String
    Public Property Num_Processo1 As String
    Public Property Num_Processo2 As String
    Public Property Turma1 As String
    Public Property Turma2 As String
    Public Property NomeAluno1 As String
    Public Property NomeAluno2 As String
    'Refeições
    Public Property SegundaEntrada_1 As String
    Public Property TercaEntrada_1 As String
    Public Property QuartaEntrada_1 As String
    Public Property QuintaEntrada_1 As String
    Public Property SextaEntrada_1 As String
    Public Property SegundaSaida_1 As String
    Public Property TercaSaida_1 As String
    Public Property QuartaSaida_1 As String
    Public Property QuintaSaida_1 As String
    Public Property SextaSaida_1 As String

    ''' <summary>
    ''' This block mirrors the _1 block, so a change to one should be made to the other.
    ''' </summary>
    Public Property SegundaEntrada_2 As String
    Public Property TercaEntrada_2 As String
    Public Property QuartaEntrada_2 As String
    Public Property QuintaEntrada_2 As String
    Public Property SextaEntrada_2 As String
    Public Property SegundaSaida_2 As String
    Public Property TercaSaida_2 As String
    Public Property QuartaSaida_2 As String
    Public Property QuintaSaida_2 As String
    Public Property SextaSaida_2 As String
    'Ase
    Public Property Ase1 As String
    Public Property Ase2 As String
End Class
End Namespace
