' Holds six values for one item, five strings and one boolean, each exposed as a read-write
' property over its own private field; nothing is validated or derived, so whatever a caller
' assigns is returned unchanged.
Namespace _SubP019
    Public Class Formula
        Public Property Componente() As String
            Get
                Return m_Componente
            End Get
            Set(ByVal value As String)
                m_Componente = value
            End Set
        End Property
        ''' <summary>
        ''' Starts as Nothing until set; the class supplies no default and accepts empty or null
        ''' text.
        ''' </summary>
        Private m_Componente As String
        ''' <summary>
        ''' Ordem is typed as String, so comparing values orders them as text: "10" comes before "2"
        ''' unless converted first.
        ''' </summary>
        Public Property Ordem() As String
            Get
                Return m_Ordem
            End Get
            Set(ByVal value As String)
                m_Ordem = value
            End Set
        End Property
        Private m_Ordem As String
        Public Property Disciplina() As String
            Get
                Return m_Disciplina
            End Get
            Set(ByVal value As String)
                m_Disciplina = value
            End Set
        End Property
        Private m_Disciplina As String

        Public Property CampoExtra1() As String
            Get
                Return m_CampoExtra1
            End Get
            Set(ByVal value As String)
                m_CampoExtra1 = value
            End Set
        End Property
        Private m_CampoExtra1 As String

        Public Property Modulo() As String
            Get
                Return m_Modulo
            End Get
            Set(ByVal value As String)
                m_Modulo = value
            End Set
        End Property
        Private m_Modulo As String

        Public Property EscondeNotasModulos() As Boolean
            Get
                Return m_EscondeNotasModulos
            End Get
            Set(ByVal value As Boolean)
                m_EscondeNotasModulos = value
            End Set
        End Property
        ''' <summary>
        ''' Defaults to False, so a new instance leaves this flag off until a caller sets it.
        ''' </summary>
        Private m_EscondeNotasModulos As Boolean
    End Class


End Namespace
