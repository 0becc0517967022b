' Fills a Telerik report, by default titled as a yearly student absence map, with header text,
' column labels and row data. The constructor writes the header fields from a Construtor,
' SetCabecalhoDaTabela labels the ten subject columns, and an AddSource overload binds either a
' Formula or a DataTable. TemDados and TemDadosTotal are shared helpers that show zero counts as
' blank or fallback text.
Imports Telerik.Reporting.Drawing
Imports System.Drawing
Imports Telerik.Reporting
Imports MilaLia.Core.Extensions

Partial Public Class P37
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As Construtor)
        InitializeComponent()
        ' Runs after InitializeComponent so the designer-created controls exist before shared data
        ' is written into them.
        Utils.SetDadosComuns(Me)
        Me.txtNomeMod.Value = dados.NomeMod
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtNomeCursoAnoInicioFim.Value = "{0} - {1}".FormatWith(dados.NomeCurso, dados.AnoInicioFim)
        ' The value is built as HTML markup, so the class name goes through Utils.ToHtml before it
        ' is placed inside the navy span.
        Me.txtNomeTurma.Value = String.Format("Turma: <span style=""color: #000080"">{0}</span>", Utils.ToHtml(dados.NomeTurma))
        Me.txtTitulo.Value = dados.Titulo
    End Sub
    Public Sub SetCabecalhoDaTabela(disciplina As NomeDisciplina)
        txtDisc1.Value = disciplina.Disc1
        txtDisc2.Value = disciplina.Disc2
        txtDisc3.Value = disciplina.Disc3
        txtDisc4.Value = disciplina.Disc4
        txtDisc5.Value = disciplina.Disc5
        txtDisc6.Value = disciplina.Disc6
        txtDisc7.Value = disciplina.Disc7
        txtDisc8.Value = disciplina.Disc8
        txtDisc9.Value = disciplina.Disc9
        txtDisc10.Value = disciplina.Disc10
    End Sub
    Sub AddSource(items As Formula)
        Me.DataSource = items
    End Sub
    ''' <summary>
    ''' Both overloads replace the current DataSource, so the last call wins.
    ''' </summary>
    Sub AddSource(source As DataTable)
        Me.DataSource = source
    End Sub
    ''' <summary>
    ''' Only positive values produce text: TemDados(3) gives "3", while 0 or -1 give an empty
    ''' string.
    ''' </summary>
    Public Shared Function TemDados(source As Double) As String
        If source > 0 Then Return source.ToString()
        Return ""
    End Function
    ''' <summary>
    ''' The fallback is used whenever TemDados returns blank, so TemDadosTotal(0, "-") returns "-"
    ''' and TemDadosTotal(2.5, "-") returns "2.5".
    ''' </summary>
    Public Shared Function TemDadosTotal(source As Double, valIfNot As String) As String
        Dim output = TemDados(source)
        Return If(String.IsNullOrWhiteSpace(output), valIfNot, output)
    End Function
    Public Class NomeDisciplina
        Public Property Disc1 As String
        Public Property Disc2 As String
        Public Property Disc3 As String
        Public Property Disc4 As String
        Public Property Disc5 As String
        Public Property Disc6 As String
        Public Property Disc7 As String
        Public Property Disc8 As String
        Public Property Disc9 As String
        Public Property Disc10 As String
    End Class
    Public Class Construtor
        Public Property NomeMod As String
        Public Property AnoLetivo As String
        Public Property NomeTurma As String
        Public Property NomeCurso As String
        Public Property AnoInicioFim As String
        ''' <summary>
        ''' The constructor copies this default into txtTitulo unless the caller sets another title.
        ''' </summary>
        Public Property Titulo As String = "Mapa de Faltas Anual - Alunos"
    End Class

    Partial Public Class Formula
        ''' <summary>
        ''' The list starts empty, so callers can add rows without creating it first.
        ''' </summary>
        Public Property ListaDados As New List(Of Dados)
        Partial Public Class Dados
            Public Property Nome As String
            Public Property PrimeiroPeriodo1 As Double
            Public Property PrimeiroPeriodo2 As Double
            Public Property PrimeiroPeriodo3 As Double
            Public Property PrimeiroPeriodo4 As Double
            Public Property PrimeiroPeriodo5 As Double
            Public Property PrimeiroPeriodo6 As Double
            Public Property PrimeiroPeriodo7 As Double
            Public Property PrimeiroPeriodo8 As Double
            Public Property PrimeiroPeriodo9 As Double
            Public Property PrimeiroPeriodo10 As Double
            Public Property SegundoPeriodo1 As Double
            Public Property SegundoPeriodo2 As Double
            Public Property SegundoPeriodo3 As Double
            Public Property SegundoPeriodo4 As Double
            Public Property SegundoPeriodo5 As Double
            Public Property SegundoPeriodo6 As Double
            Public Property SegundoPeriodo7 As Double
        End Class
    End Class


End Class
