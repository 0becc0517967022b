' Plain data holders for report EB020, with no logic of their own. A base class carries school and
' process fields, and its report identifier starts as "EB020". A derived class adds student,
' guardian, document and request fields. A separate class pairs a date with an email, and both are
' set only through its constructor.
Imports System.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB020

    Public Class Construtor
        ''' <summary>
        ''' Starts as "EB020" but is writable, so a caller can replace it after construction.
        ''' </summary>
        Public Property IDRelatorio As String = "EB020"
        Public Property CargoDireccao As String
        Public Property NomeEscola As String
        Public Property Escola As String
        Public Property NumProcesso As String
    End Class


    ''' <summary>
    ''' Inherits every base property, so one instance carries the school fields and these student
    ''' fields together.
    ''' </summary>
    Public Class Formula
        Inherits Relatorios.Alunos.EB020.Construtor

        Public Property RecetorCarta_e_EE As Boolean
        Public Property NomeEE As String
        Public Property ImagemEscola As Image
        ''' <summary>
        ''' Explicitly False; the other Boolean properties also start False by default.
        ''' </summary>
        Public Property Estrangeiro As Boolean = False
        Public Property Freguesia As String
        Public Property Concelho As String
        Public Property [Local] As String
        Public Property Naturalidade As String
        Public Property NomeAluno As String
        Public Property NumAluno As String
        Public Property Turma As String
        Public Property DataNascimento As String
        Public Property AnoEscolarAtual As String
        Public Property Requerimento As String
        Public Property Data As String
        Public Property TipoDoc As String
        Public Property NumDoc As String
        Public Property ImprimeMotivoPedido As Boolean
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, unlike the other String properties here.
        ''' </summary>
        Public Property TextoMotivo As String = ""

    End Class

    Public Class PedidoConsulta
        Public Property Data As String
        Public Property EmailEE As String
        ''' <summary>
        ''' There is no parameterless constructor. Visual Basic is case-insensitive, so the
        ''' parameters shadow the properties, and Me is needed to assign to the properties.
        ''' </summary>
        Public Sub New(data As String, EmailEE As String)
            Me.Data = data
            Me.EmailEE = EmailEE
        End Sub
    End Class

End Namespace
