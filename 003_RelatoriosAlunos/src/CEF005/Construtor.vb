' Holds plain auto-properties with no logic: school details, student identity, and course outcome
' fields as strings, three images, and one Boolean flag.
Imports System.Drawing

Namespace Relatorios.Alunos.CEF005
Public Class Construtor
	Public Property ChefeSAE As String
	Public Property CargoServicoAdministrativo As String
	Public Property NomeEscola As String
	''' <summary>
	''' String and Image properties start as Nothing until a caller assigns them.
	''' </summary>
	Public Property ImagemDireita As Image
	Public Property ImagemEsquerda As Image
	Public Property ImagemRodape As Image
	Public Property NomeAluno As String
	Public Property NomePai As String
	Public Property NomeMae As String
	''' <summary>
	''' Kept as text, so no date format or validity is checked here.
	''' </summary>
	Public Property DataNascimento As String
	Public Property Naturalidade As String
	Public Property Freguesia As String
	Public Property Concelho As String
	''' <summary>
	''' Starts as False, unlike the other properties, which start as Nothing.
	''' </summary>
	Public Property Estrangeiro As Boolean = False
	Public Property Concluiu_Frequenta As String
	Public Property DataConclusao As String
	Public Property Ciclo As String
	Public Property Curso As String
	Public Property Mencao As String
	Public Property NumProcesso As String
	Public Property ConcelhoEscola As String
	Public Property IDRelatorio As String
	Public Property TelfEscola As String
	Public Property FaxEscola As String
	Public Property EmailEscola As String
	Public Property MoradaEscola As String
	Public Property Impressao As String
End Class
End Namespace
