' Two plain data classes carry the values for the EB094 student report: school images, names,
' parentage, birth and identity details, cycle and result text. Formula extends Construtor with
' one subject and two grade values.
Imports System.Drawing
Namespace Relatorios.Alunos.EB094
Public Class Construtor

    Public Property ImagemEscola As Image
    Public Property ImagemSecretariaG As Image
    ''' <summary>
    ''' Defaults to "EB094" unless a caller assigns another value.
    ''' </summary>
    Public Property IDRelatorio As String = "EB094"
    Public Property ChefeSAE As String
    Public Property CargoServAdmin As String
    Public Property NomeEscola As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property AnoLetivoConclusao As String
    Public Property ComAproveitamento As String
    Public Property NumProcAluno As String
    ''' <summary>
    ''' Starts False, so it stays False unless a caller sets it.
    ''' </summary>
    Public Property Estrangeiro As Boolean = False
    Public Property Concelho As String
    Public Property Naturalidade As String
    Public Property Freguesia As String
    Public Property DataNascimento As String
    Public Property Concluiu_Frequenta As String
    Public Property Ciclo As String
    Public Property Mencao As String
    Public Property ConcelhoEscola As String
    Public Property ComGrelha As Boolean
    Public Property TipoDoc As String
    Public Property NumDoc As String

End Class
''' <summary>
''' Each Formula repeats every Construtor property alongside its own subject.
''' </summary>
Public Class Formula
    Inherits Construtor
    Public Property Disciplina As String
    ''' <summary>
    ''' Grades are strings, so blanks or formatting pass through unchanged.
    ''' </summary>
    Public Property Nota_6ano As String
    Public Property Nota_5ano As String
End Class
End Namespace
