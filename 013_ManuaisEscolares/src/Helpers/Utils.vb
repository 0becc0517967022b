Imports System.Runtime.CompilerServices

''' <summary>
''' Helpers shared by the textbook screens and services.
''' </summary>
Public Module Utils

    ''' <summary>
    ''' Opens the error window with the text, under the title when one is given.
    ''' </summary>
    Public Sub OpenPopupErrosProgressBar(ByVal erros As String, ByVal titulo As String)
        Dim janela As New JErrosProgressBar
        janela.PopulateForm(erros, titulo)
        janela.ShowDialog()
    End Sub

    ''' <summary>
    ''' The school year that starts in ano, as it is written: 2023 gives "2023/2024".
    ''' </summary>
    Public Function DaAnoLectivoTexto(ByVal ano As Integer) As String
        Return ano & "/" & (ano + 1)
    End Function

    Public Sub MostraMessageBox(ByVal texto As String, ByVal titulo As String)
        Dim box As New MyOwnMessageBox
        box.TituloMensagem = titulo
        box.ConteudoMensagem = texto
        box.PopulateForm()
        box.ShowDialog()
    End Sub

    ''' <summary>
    ''' The values as an SQL IN list, each between the delimiter: {1, 2} gives "(1,2)" and, with
    ''' "'", "('1','2')". An empty list gives "(NULL)", which matches nothing.
    ''' </summary>
    <Extension()>
    Public Function BuildIN(Of T)(ByVal valores As IEnumerable(Of T), ByVal delimitador As String) As String
        If Not valores.Any() Then Return "(NULL)"
        Return "(" & String.Join(",", valores.Select(Function(v) delimitador & CStr(CObj(v)).Replace("'", "''") & delimitador)) & ")"
    End Function

    <Extension()>
    Public Function BuildIN(Of T)(ByVal valores As IEnumerable(Of T)) As String
        Return BuildIN(valores, "")
    End Function

End Module

''' <summary>
''' The screens' short messages: a yes/no question and a warning.
''' </summary>
Public Module MyMsg

    ''' <summary>
    ''' Asks the question; the action runs only on Sim.
    ''' </summary>
    Public Sub YN(ByVal texto As String, ByVal acaoSim As Action)
        Dim dialog As New MyYesOrNoMessageBox
        dialog.TituloMensagem = "Confirmação"
        dialog.ConteudoMensagem = texto
        AddHandler dialog.BotaoSimClicked, Sub() acaoSim()
        dialog.ShowDialog()
    End Sub

    Public Sub W(ByVal texto As String)
        Utils.MostraMessageBox(texto, "AVISO")
    End Sub

End Module
