' Builds a Telerik report for an absence communication from one Dados object. The constructor runs
' the generated InitializeComponent, hands the header image to Utils.ConfigureHeaderImage, and
' then binds the Dados instance as the report's data source. Dados is mostly plain properties.
' Five free-text properties keep raw text and return it through Utils.ToHtml on every read. Five
' read-only signature texts are derived from a Boolean flag per stage.
Partial Public Class ComunicacaoAusencia
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Data must not be Nothing, because Data.ImgCabecalho is read. InitializeComponent has to run
    ''' first so the report items exist before the header image and data source are applied to them.
    ''' </summary>
    Public Sub New(Data As Dados)
        InitializeComponent()
        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)
        ' The single Dados instance becomes the bound record, so report expressions resolve
        ' against its property names; renaming a property breaks any expression that refers to it.
        Me.DataSource = Data
    End Sub

    Public Class Dados
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property FaxEscola As String

        Public Property DocenteNaoDocente As String
        Public Property NomeFuncionario As String
        Public Property NumeroProcesso As String
        Public Property Categoria As String

        ''' <summary>
        ''' The setter stores the value unchanged and the getter converts it on each read. The
        ''' backing field therefore always holds raw text, and reading the property twice never
        ''' converts it twice. Artigo, Motivo, JustificacaoFaltas and TipoFaltaRegisto follow the
        ''' same pattern.
        ''' </summary>
        Public Property FaltaTexto As String
            Get
                Return Utils.ToHtml(_FaltaTexto)
            End Get
            Set(value As String)
                _FaltaTexto = value
            End Set
        End Property

        Public Property Artigo As String
            Get
                Return Utils.ToHtml(_Artigo)
            End Get
            Set(value As String)
                _Artigo = value
            End Set
        End Property

        Public Property Motivo As String
            Get
                Return Utils.ToHtml(_Motivo)
            End Get
            Set(value As String)
                _Motivo = value
            End Set
        End Property

        Public Property JustificacaoFaltas As String
            Get
                Return Utils.ToHtml(_JustificacaoFaltas)
            End Get
            Set(value As String)
                _JustificacaoFaltas = value
            End Set
        End Property
        Public Property DataPedido As String
        Public Property ProcessadoPorComputadorPedidoUtilizador As String
        Public Property ProcessadoPorComputadorPedido As Boolean
        ''' <summary>
        ''' This is the only signature text that adds no user name. When the flag is True it returns
        ''' the fixed phrase alone.
        ''' </summary>
        Public ReadOnly Property AssinaturaTextoPedido As String
            Get
                If ProcessadoPorComputadorPedido Then
                    Return "Processado por computador"
                Else
                    Return "Assinatura: _____________________________________________"
                End If
            End Get
        End Property


        Public Property ProcessadoPorComputadorServicosUtilizador As String
        Public Property ProcessadoPorComputadorServicos As Boolean
        ''' <summary>
        ''' Example: with ProcessadoPorComputadorServicos True and the user "abc", it returns
        ''' "Processado por computador - abc", with the user passed through Utils.ToHtml. With the
        ''' flag False it returns the blank signature line whatever the user is.
        ''' </summary>
        Public ReadOnly Property AssinaturaTextoServicos As String
            Get
                If ProcessadoPorComputadorServicos Then
                    Return "Processado por computador - " & Utils.ToHtml(ProcessadoPorComputadorServicosUtilizador)
                Else
                    Return "Assinatura: _____________________________________________"
                End If
            End Get
        End Property


        Public Property ProcessadoPorComputadorAutorizacaoUtilizador As String
        Public Property ProcessadoPorComputadorAutorizacao As Boolean
        ''' <summary>
        ''' Same rule as AssinaturaTextoServicos, driven by the authorization flag and user.
        ''' </summary>
        Public ReadOnly Property AssinaturaTextoAutorizacao As String
            Get
                If ProcessadoPorComputadorAutorizacao Then
                    Return "Processado por computador - " & Utils.ToHtml(ProcessadoPorComputadorAutorizacaoUtilizador)
                Else
                    Return "Assinatura: _____________________________________________"
                End If
            End Get
        End Property


        Public Property ProcessadoPorComputadorDirecaoUtilizador As String
        Public Property ProcessadoPorComputadorDirecao As Boolean
        ''' <summary>
        ''' Same rule as AssinaturaTextoServicos, driven by the direction flag and user.
        ''' </summary>
        Public ReadOnly Property AssinaturaTextoDirecao As String
            Get
                If ProcessadoPorComputadorDirecao Then
                    Return "Processado por computador - " & Utils.ToHtml(ProcessadoPorComputadorDirecaoUtilizador)
                Else
                    Return "Assinatura: _____________________________________________"
                End If
            End Get
        End Property


        Public Property ProcessadoPorComputadorRegistoFaltaUtilizador As String
        Public Property ProcessadoPorComputadorRegistoFalta As Boolean
        ''' <summary>
        ''' Same rule as AssinaturaTextoServicos, driven by the absence-registration flag and user.
        ''' </summary>
        Public ReadOnly Property AssinaturaTextoRegistoFalta As String
            Get
                If ProcessadoPorComputadorRegistoFalta Then
                    Return "Processado por computador - " & Utils.ToHtml(ProcessadoPorComputadorRegistoFaltaUtilizador)
                Else
                    Return "Assinatura: _____________________________________________"
                End If
            End Get
        End Property

        Public Property Data As String
        Public Property ObservacoesTipoFalta As String
        Public Property AceiteNaoAceite As String
        Public Property AceiteNaoAceiteAutorizacao As String
        Public Property DataDespacho As String

        Public Property SuprimeRodape As Boolean
        Public Property DataAutorizacao As String
        Public Property TipoFaltaRegisto As String
            Get
                Return Utils.ToHtml(_TipoFaltaRegisto)
            End Get
            Set(value As String)
                _TipoFaltaRegisto = value
            End Set
        End Property
        Public Property DataRegisto As String

        ''' <summary>
        ''' These backing fields hold the unconverted values set through the HTML-converting
        ''' properties above. Only those property getters convert them.
        ''' </summary>
        Private _JustificacaoFaltas As String
        Private _Artigo As String
        Private _FaltaTexto As String
        Private _Motivo As String
        Private _TipoFaltaRegisto As String
    End Class

End Class
