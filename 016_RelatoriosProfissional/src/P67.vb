' Builds the class from a Construtor carrying client and program details: after designer setup and
' the shared Utils call, the constructor copies each of the seven values into its matching text
' field's Value.
Partial Public Class P67

    Public Class Construtor

        Public Property CodigoCliente As String
        Public Property Email As String
        Public Property NIF_Cliente As String
        Public Property NomeMod As String
        Public Property VersaoPrograma As String
        Public Property NomePrograma As String
        Public Property Escola As String
    End Class

    ''' <summary>
    ''' Runs InitializeComponent before any field assignment, because the text controls exist only
    ''' afterwards; dados must not be Nothing, or the first property read throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New(ByVal dados As P67.Construtor)
        ' This call is required by the designer.
        MyBase.New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        Me.txtCodigoCliente.Value = dados.CodigoCliente
        Me.txtEmail.Value = dados.Email
        Me.txtEscola.Value = dados.Escola
        Me.txtNIF.Value = dados.NIF_Cliente
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtNomePrograma.Value = dados.NomePrograma
        Me.txtVersaoPrograma.Value = dados.VersaoPrograma
    End Sub
End Class
