' Holds the text, flag and image values for report AN23 as plain settable properties, with no
' logic, so a caller fills an instance and hands it on.
Imports MilaLia.Helper
Imports MilaLia.BO
Imports MilaLia.DAL
Imports MilaLia.Core
Imports Telerik.Reporting.Processing

Namespace Relatorios.Alunos.AN23
Public Class Formula


    ''' <summary>
    ''' Defaults to "AN23" but stays writable.
    ''' </summary>
    Property IDRelatorio As String = "AN23"

    Property CargoDireccao As String

    Property NomeEscola As String

    Property Escola As String

    Property NumProcesso As String

    ''' <summary>
    ''' Starts as False until a caller sets it.
    ''' </summary>
    Property RecetorCarta_e_EE As Boolean

    Property NomeEE As String

    Property ImagemEscola As Drawing.Image
    Property Local As String
    Property Naturalidade As String
    Property NomeAluno As String
    Property NumAluno As String
    Property Turma As String
    ''' <summary>
    ''' Dates are kept as text, so any formatting happens before assignment.
    ''' </summary>
    Property DataNascimento As String
    Property AnoEscolarAtual As String
    Property Requerimento As String
    Property Data As String
    Property TipoDoc As String
    Property NumDoc As String
    Property Morada As String
    Property Documentos As String
    Property Obs As String
    Property DataPrevista As String

    Property Texto As String

End Class
End Namespace
