' Defines a Telerik report layout and the object model it binds to. Callers build the report with
' a title, then pass a filled Formula to SetToReport, which makes it the report's data source.
' Formula carries the class-level fields plus a list of Nota rows, each with up to twelve header
' and grade strings. Two read-only flags inspect the first row's headers to report how many
' subject columns are in use.
Namespace Relatorios.Alunos
Partial Public Class AN13
    Inherits Telerik.Reporting.Report

    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox

    Public Sub New(ByVal idrelatorio As String, ByVal titulo As String)
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        Me.txtTitulo.Value = titulo
    End Sub

    Public Sub SetToReport(ByVal source As Formula)

        ' The whole Formula object becomes the data source.
        Me.DataSource = source

    End Sub

    Public Class Formula

        Public Property IDRelatorio As String = "AN13"

        Public Property AnoLetivo As String
        Public Property Ano As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property Escola As String

        Public Property Notas As New List(Of Nota)
        Public Property Disciplina As String

        Public Property ComSombreado As Boolean = False

        Public ReadOnly Property aMaisDe4Disciplinas() As Boolean
            Get
                ' Only the first row's headers are checked. For an empty Notas list, AndAlso stops
                ' before Notas(0) is read and the result is False; if Cabecalho5 of the first row
                ' holds any non-blank text, the result is True.
                Return IIf(Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Cabecalho5), True, False)
            End Get
        End Property
        Public ReadOnly Property aMaisDe8Disciplinas() As Boolean
            Get
                ' Same test one step further: a non-blank Cabecalho9 on the first row means a
                ' ninth column is filled.
                Return IIf(Notas.Any AndAlso Not String.IsNullOrWhiteSpace(Notas(0).Cabecalho9), True, False)
            End Get
        End Property

        ''' <summary>
        ''' Each row pairs CabecalhoN with NotaN for N from 1 to 12; all values are kept as strings.
        ''' </summary>
        Public Class Nota
            Public Property ComSombreado As Boolean = False

            Public Property Nome As String
            Public Property Numero As String
            Public Property Cabecalho1 As String
            Public Property Cabecalho2 As String
            Public Property Cabecalho3 As String
            Public Property Cabecalho4 As String
            Public Property Cabecalho5 As String
            Public Property Cabecalho6 As String
            Public Property Cabecalho7 As String
            Public Property Cabecalho8 As String
            Public Property Cabecalho9 As String
            Public Property Cabecalho10 As String
            Public Property Cabecalho11 As String
            Public Property Cabecalho12 As String
            Public Property Nota1 As String
            Public Property Nota2 As String
            Public Property Nota3 As String
            Public Property Nota4 As String
            Public Property Nota5 As String
            Public Property Nota6 As String
            Public Property Nota7 As String
            Public Property Nota8 As String
            Public Property Nota9 As String
            Public Property Nota10 As String
            Public Property Nota11 As String
            Public Property Nota12 As String

        End Class

    End Class

End Class
End Namespace
