' Plain data holder of auto-implemented read-write properties, all strings except three images,
' with no methods or checks, so the code that fills it decides every value's format.
Imports System.Drawing
Imports System.Data.SqlClient

Namespace P032_N
Public Class Formula

    Public Property Titular_Orgao_Admn As String
    Public Property Cargo_Titular_Orgao_Admn As String

    Public Property Aluno As String
    Public Property Doc_Aluno As String
    Public Property Num_Doc_Aluno As String
    Public Property ValidadeBI As String
    Public Property Ano_Conclusao As String
    Public Property Curso As String
    Public Property PortariaCurso As String
    Public Property Classif_Final As String
    Public Property SaidaProfissional As String

    Public Property CargoServicosAdministrativos As String
    Public Property Escola As String
    Public Property CargoServicosAdmin As String
    Public Property CargoDireccao As String
    Public Property Localidade As String
    ''' <summary>
    ''' Day, month and year are three separate strings rather than one date, so no calendar check
    ''' happens here.
    ''' </summary>
    Public Property Dia As String
    Public Property Mes As String
    Public Property Ano As String

    ''' <summary>
    ''' Stores the assigned image reference as given; nothing here copies or disposes it.
    ''' </summary>
    Public Property Imagem_Escola As Image
    Public Property Imagem_POPH As Image
    Public Property Imagem_RepublicaPortuguesa As Image


End Class
End Namespace
