' Copies manual records from the school year before a target year into that target year.
' PopulateForm must run first, because it stores the program, school-year ids, subject prefixes,
' years, IP and username that every later step reads from fields. Clicking either radio button
' opens a yes/no dialog through ValidaMostraMensagemConfirmacao. The curriculum-only choice first
' builds a filtered list with CarregaManuais. Confirming runs CopiaManuais, which either shows
' errors or writes a log, closes the form and raises GravouDados.
Imports Gizmox.WebGUI.Forms
Imports MilaLia.Core.Web
Imports MilaLia.Core.Extensions.Collections
Imports ServiceStack.Text

Public Class JCopiarManuais
    Inherits FormBase

#Region "Fields"

    Private sManuais As New Services.ManuaisGeral
    Private _IP As String = ""
    Private _username As String = ""
    Private _anoLetivoDestino As Integer
    Private _anoEconomico As Integer
    Private _prog As Services.TipoPrograma
    Private _listaIdsAnos As List(Of Integer)
    Private _listaDisciplinas As List(Of String)

#End Region


#Region "Eventos"
    Public Event GravouDados()
#End Region

#Region "Construtor"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Public Methods"
    ''' <summary>
    ''' Only stores state and sets captions. The label names the source year as the target minus
    ''' one, so a target of 2024 describes a copy from 2023 to 2024.
    ''' </summary>
    Public Sub PopulateForm(ByVal programa As Services.TipoPrograma, ByVal listaIdsAnos As List(Of Integer), ByVal listaDisciplinas As List(Of String), ByVal anoLetivoDestino As Integer, ByVal anoEconomico As Integer, ByVal IP As String, ByVal username As String)
        MyBase.Cursor = Cursors.WaitCursor

        _listaIdsAnos = listaIdsAnos
        _listaDisciplinas = listaDisciplinas
        _prog = programa
        _IP = IP
        _username = username
        _anoLetivoDestino = anoLetivoDestino
        _anoEconomico = anoEconomico

        MyBase.Text = "COPIAR MANUAIS DO CURRÍCULO"
        lblAnoLetivo.Text = "Copiar manuais do ano letivo " & Utils.DaAnoLectivoTexto(anoLetivoDestino - 1) & " para o ano letivo " & Utils.DaAnoLectivoTexto(anoLetivoDestino)

        MyBase.Cursor = Cursors.Default

    End Sub
#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Returns an empty list unless the program is ALUNOS. A manual is kept when its reference or
    ''' own school-year id is in _listaIdsAnos and its year equals the source. If prefixes are
    ''' given, its subject must also start with one of them, so "MAT" keeps "MATEMÁTICA A". The
    ''' result is ordered by reference year, then subject.
    ''' </summary>
    Private Function CarregaManuais(anoLetivoOrigem As Integer) As List(Of Models.Manual)
        Dim lst As New List(Of Models.Manual)

        If _prog = Services.TipoPrograma.ALUNOS Then

            lst = sManuais.GetManuaisEscolares(New List(Of Integer))
            ' A missing id list becomes empty, which makes the year filter reject every manual.
            If _listaIdsAnos Is Nothing Then _listaIdsAnos = New List(Of Integer)

            lst = lst.FindAll(Function(x) (x.Fk_AnoEscolarRef.IsIn(_listaIdsAnos.ToArray) OrElse x.Fk_AnoEscolar.IsIn(_listaIdsAnos.ToArray)) AndAlso x.AnoLetivo = anoLetivoOrigem).ToList
            If _listaDisciplinas IsNot Nothing AndAlso _listaDisciplinas.Any Then
                lst = lst.FindAll(Function(x) _listaDisciplinas.Any(Function(z) x.Disciplina.StartsWith(z))).ToList
            End If

            lst = lst.OrderBy(Function(x) x.Fk_AnoEscolarRef).ThenBy(Function(y) y.Disciplina).ToList

        End If

        Return lst

    End Function

    Private Sub ValidaMostraMensagemConfirmacao(ByVal apenasDoCurriculo As Boolean)

        Dim anoLetivoOrigemTemp As Integer = _anoLetivoDestino - 1
        ' When apenasDoCurriculo is False, no filtering happens and Nothing is handed to the copy
        ' service as the list.
        Dim lst As List(Of Models.Manual) = Nothing
        If apenasDoCurriculo Then

            lst = CarregaManuais(anoLetivoOrigemTemp)

            ' Stops before the dialog so an empty curriculum selection never reaches the copy.
            If lst.Count = 0 Then
                Utils.MostraMessageBox("Não foram encontrados manuais no ano letivo " & Utils.DaAnoLectivoTexto(anoLetivoOrigemTemp) & " para o currículo selecionado", "AVISO")
                Exit Sub
            End If

        End If

        Dim utilizadorLOG As String = _IP & " » " & _username

        Dim dialog As New MyYesOrNoMessageBox
        dialog.TituloMensagem = "Manuais"
        dialog.ConteudoMensagem = "Copiar manuais de " & Utils.DaAnoLectivoTexto(anoLetivoOrigemTemp) & " para o ano letivo " & Utils.DaAnoLectivoTexto(_anoLetivoDestino) & "?"
        ' The lambda captures the list, the years and the log identity, so the copy runs only when
        ' the user answers yes.
        AddHandler dialog.BotaoSimClicked, Sub() CopiaManuais(lst, anoLetivoOrigemTemp, _anoLetivoDestino, utilizadorLOG)
        dialog.ShowDialog()

    End Sub

    Private Sub CopiaManuais(ByVal lst As List(Of Models.Manual), ByVal anoLetivoOrigem As Integer, ByVal anoLetivoDestino As Integer, ByVal utilizadorLOG As String)

        MyBase.Cursor = Cursors.WaitCursor

        ' An empty string means success; any other text is shown as errors and the form stays
        ' open.
        Dim msgErros As String = sManuais.CopiaManuaisDoAnoLetivo(lst, anoLetivoOrigem, anoLetivoDestino, utilizadorLOG)

        If msgErros <> "" Then
            Utils.OpenPopupErrosProgressBar(msgErros, "")
            MyBase.Cursor = Cursors.Default
        Else

            Dim msgLog As String = String.Format("Cópia de manuais de {0} para {1}", anoLetivoOrigem, anoLetivoDestino)
            Dim dadosLog As New Models.DadosLog("", msgLog, "", Nothing)
            Dim mLog As New Services.ManuaisLog(_prog, 0, dadosLog, _anoEconomico, CStr(anoLetivoDestino), _IP, utilizadorLOG)
            mLog.SaveLog("COPIA DE MANUAIS DE UM ANO LETIVO PARA OUTRO")

            MyBase.Cursor = Cursors.Default

            ' The form is closed and disposed before subscribers are notified, and they are
            ' detached afterwards so the event reaches them only once.
            Me.Close()
            MyBase.Dispose()

            RaiseEvent GravouDados()

            DisposeHandlers()

        End If

    End Sub

    Private Sub DisposeHandlers()
        ' GravouDadosEvent is the delegate VB keeps behind the event; it is Nothing when no
        ' handler is attached.
        If GravouDadosEvent Is Nothing Then Exit Sub
        For Each d In GravouDadosEvent.GetInvocationList
            RemoveHandler GravouDados, CType(d, GravouDadosEventHandler)
        Next
    End Sub

#End Region

#Region "Handlers"

    Private Sub JCopiarManuais_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub rdApenasDoCurriculo_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdApenasDoCurriculo.CheckedChanged

        ' Ignores programmatic changes and unchecking. Resetting Checked to False lets the same
        ' option be clicked again, and the re-entry that reset causes exits at this guard.
        If Not rdApenasDoCurriculo.Focused() OrElse Not rdApenasDoCurriculo.Checked Then Exit Sub

        rdApenasDoCurriculo.Checked = False
        ValidaMostraMensagemConfirmacao(True)

    End Sub

    Private Sub rdTodosOsCurriculos_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdTodosOsCurriculos.CheckedChanged

        If Not rdTodosOsCurriculos.Focused() OrElse Not rdTodosOsCurriculos.Checked Then Exit Sub

        rdTodosOsCurriculos.Checked = False
        ValidaMostraMensagemConfirmacao(False)

    End Sub

#End Region

End Class
