' Builds a Telerik student report whose column layout is decided when it is constructed. All title
' and field textboxes are hidden first, then the first N title/field pairs are shown, with titles
' taken from the colunas list, and the header is filled from a Construtor. Rows are bound
' afterwards through AddSource, either as Formula objects or as a DataTable converted to them.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB143
    Inherits Telerik.Reporting.Report

    Sub New(dados As EB143.Construtor, colunas As List(Of String))
        InitializeComponent()
        Utils.SetDadosComuns(Me)

        'Find all the TextBoxes within current report
        Dim lista = Me.Items.Find(GetType(TextBox), True).ToList
        ' Only textboxes whose names start with txtTitulo or txtField are treated as column cells,
        ' and the match is by prefix, so txtTitulo10 also qualifies.
        Dim itensColunas = (From item In lista Where item.Name.StartsWith("txtTitulo") OrElse item.Name.StartsWith("txtField")).ToList

        'Esconder as colunas todas
        For Each item In itensColunas
            item.Visible = False
        Next

        'Caso contrário tem de aparecer
        Dim total = colunas.Count
        ' Column i maps to boxes numbered i+1, and requested names without a matching title box
        ' are skipped.
        For i = 0 To total - 1
            Dim numero = i + 1
            Dim campo = itensColunas.Find(Function(x) x.Name = "txtTitulo" & numero)
            If Not campo Is Nothing Then
                Dim texto = CType(campo, TextBox)
                texto.Value = colunas(i)
                texto.Visible = True

                'Coluna Final
                If i = total - 1 OrElse itensColunas.Find(Function(x) x.Name = "txtTitulo" & (numero + 1)) Is Nothing Then
                    texto.Style.BorderColor.Right = System.Drawing.Color.Silver
                End If
            End If

            ' The field box is shown even when its title box is missing.
            Dim campoField = itensColunas.Find(Function(x) x.Name = "txtField" & numero)
            If Not campoField Is Nothing Then
                campoField.Visible = True
            End If
        Next

        txtIDRelatorio.Value = dados.IDRelatorio
        ' Puts the school year and the class on two lines inside a single box.
        txtAnoLectivoTurma.Value = "{0}{1}{2}".FormatWith(dados.AnoLetivo, vbCrLf, dados.Turma)
        txtDisciplina.Value = dados.Disciplina
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table's rows to Formula, then reuses the other overload.
        AddSource(source.ToTypedList(Of Formula))
    End Sub

    Public Class Construtor
        Public Property IDRelatorio As String
        Public Property AnoLetivo As String
        Public Property Turma As String
        Public Property Disciplina As String
    End Class

    Public Class Formula
        Public Property NProcesso As String
        Public Property Nome As String
        Public Property Situacao As String
        Public Property Nota1 As String
        Public Property Nota2 As String
        Public Property Nota3 As String
        Public Property Nota4 As String
    End Class

End Class
End Namespace
