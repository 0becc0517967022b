' Fills a Telerik subreport with a table whose header has up to 31 numbered column slots, each a
' name and an ID text box, and binds its rows. The constructor sets up the designer controls,
' shared report data and the page footer. SetCabecalhoDaTabela puts each column into the slot with
' the same number as its Ordem. Both AddSource overloads end by binding a wrapper object holding
' the row list.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Linq
Imports MilaLia.Core.Extensions.Data
Imports System.Data
Namespace Relatorios.Alunos
Partial Public Class Subreport_EB203
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Wraps the rows so the report binds to one object and reaches the rows through its DataSource
    ''' property.
    ''' </summary>
    Public Class Source
        Public Property DataSource As List(Of EB203_FaltasPorMotivo.Formula)
    End Class
    Friend Property MySource As New Source()

    Public Sub New(dados As EB205_PlanoTurma.Construtor)
        ' This call is required by the designer.
        InitializeComponent()
        ' InitializeComponent must run first so that pageFooterSection1 and the other designer
        ' controls exist before Utils configures them.
        Utils.SetDadosComuns(Me)
        Utils.setFooterPlanoTurma(Me.pageFooterSection1, dados)
    End Sub

    Public Sub SetCabecalhoDaTabela(Colunas As IEnumerable(Of Alunos.EB203_FaltasPorMotivo.Coluna))
        Dim txts = GetTxtsCabecalho()
        For Each coluna In Colunas
            Dim ncoluna = coluna.Ordem
            ' Names are compared exactly, so Ordem 3 selects only txtAluno3 and txtNumProcesso3,
            ' not txtAluno31. An Ordem outside 1–31 matches nothing and is skipped.
            For Each txt In txts.FindAll(Function(x) x.Name = "txtAluno" & ncoluna OrElse x.Name = "txtNumProcesso" & ncoluna)
                If txt.Name.StartsWith("txtAluno") Then
                    txt.Value = coluna.Nome
                Else
                    txt.Value = coluna.ID
                End If
            Next
        Next
    End Sub

    Private Function GetTxtsCabecalho() As List(Of TextBox)
        Return {txtAluno1, txtAluno2, txtAluno3, txtAluno4, txtAluno5, txtAluno6, txtAluno7, txtAluno8, txtAluno9, txtAluno10, txtAluno11, txtAluno12, txtAluno13, txtAluno14, txtAluno15, txtAluno16, txtAluno17, txtAluno18, txtAluno19, txtAluno20, txtAluno21, txtAluno22, txtAluno23, txtAluno24, txtAluno25, txtAluno26, txtAluno27, txtAluno28, txtAluno29, txtAluno30, txtAluno31, txtNumProcesso1, txtNumProcesso2, txtNumProcesso3, txtNumProcesso4, txtNumProcesso5, txtNumProcesso6, txtNumProcesso7, txtNumProcesso8, txtNumProcesso9, txtNumProcesso10, txtNumProcesso11, txtNumProcesso12, txtNumProcesso13, txtNumProcesso14, txtNumProcesso15, txtNumProcesso16, txtNumProcesso17, txtNumProcesso18, txtNumProcesso19, txtNumProcesso20, txtNumProcesso21, txtNumProcesso22, txtNumProcesso23, txtNumProcesso24, txtNumProcesso25, txtNumProcesso26, txtNumProcesso27, txtNumProcesso28, txtNumProcesso29, txtNumProcesso30, txtNumProcesso31}.ToList()
    End Function

    Public Sub AddSource(items As IEnumerable(Of Alunos.EB203_FaltasPorMotivo.Formula))
        MySource.DataSource = items.ToList
        Me.DataSource = MySource
    End Sub

    Public Sub AddSource(source As DataTable)
        ' Converts the table rows to Formula objects, then binds them through the list overload.
        Me.AddSource(source.ToTypedList(Of Alunos.EB203_FaltasPorMotivo.Formula))
    End Sub

End Class
End Namespace
