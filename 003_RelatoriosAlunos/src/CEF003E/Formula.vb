' Plain data holder made only of auto-implemented properties with no logic or validation; a caller
' sets the images, the header flag and the text fields, and any value left unset stays Nothing.
Namespace Relatorios.Alunos.CEF003E
Public Class Formula
    ''' <summary>
    ''' The class has no Dispose, so disposing these images stays with whoever assigns them.
    ''' </summary>
    Public Property ImagemEscola As System.Drawing.Image
    Public Property ImagemRodape As System.Drawing.Image
    ''' <summary>
    ''' Starts as False, so the flag is off unless a caller sets it to True.
    ''' </summary>
    Public Property ComCabecalho As Boolean = False
    Public Property NomeAluno As String
    Public Property Morada As String
    ''' <summary>
    ''' The date is kept as text, so no format is checked or converted here.
    ''' </summary>
    Public Property DataNascimento As String
    Public Property Doc_Aluno As String
    Public Property Num_Doc_Aluno As String
    Public Property ComponenteFormacao1 As String
    Public Property ComponenteFormacao2 As String
    Public Property CF_Componente1 As String
    Public Property CF_Componente2 As String
    Public Property Tipo As String
    Public Property DataConclusao As String
    Public Property NomeEscola As String
    Public Property CargoDireccao As String
    ''' <summary>
    ''' Six fixed name slots, each paired by its number with Sc_HorasDisc1 to Sc_HorasDisc6.
    ''' </summary>
    Public Property Sc_Disc1 As String
    Public Property Sc_Disc2 As String
    Public Property Sc_Disc3 As String
    Public Property Sc_Disc4 As String
    Public Property Sc_Disc5 As String
    Public Property Sc_Disc6 As String
    ''' <summary>
    ''' Hours are text as well, so no sum or range check happens here.
    ''' </summary>
    Public Property Sc_HorasDisc1 As String
    Public Property Sc_HorasDisc2 As String
    Public Property Sc_HorasDisc3 As String
    Public Property Sc_HorasDisc4 As String
    Public Property Sc_HorasDisc5 As String
    Public Property Sc_HorasDisc6 As String
    ''' <summary>
    ''' Only three slots here, each paired by its number with C_HorasDisc1 to C_HorasDisc3.
    ''' </summary>
    Public Property C_Disc1 As String
    Public Property C_Disc2 As String
    Public Property C_Disc3 As String
    Public Property C_HorasDisc1 As String
    Public Property C_HorasDisc2 As String
    Public Property C_HorasDisc3 As String
    Public Property TelfEscola As String
    Public Property FaxEscola As String
    Public Property EmailEscola As String
    Public Property MoradaEscola As String
    Public Property IDRelatorio As String
End Class
End Namespace
