' Runs the SIGE3 product-outflow synchronisation for every eligible product configuration. Run
' reads the web service URL from configuration and probes the connection. It only calls RunSinc if
' the probe succeeds; any exception is logged, emailed and rethrown. RunSinc decides once whether
' accounting is in use and loads the product list. For each product it derives a start date from
' the latest recorded outflow and opens a fresh SOAP client, so one failing product is logged and
' skipped without stopping the others.
Imports MilaLia.Core
Imports MilaLia.Core.Extensions
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Shared

Public Class SincronizacaoSigeExistencias
	Public Structure Produto
		Public Property IDProduto As Integer
		Public Property IDProdutoConfig As Integer
		Public Property NomeProduto As String

		Public Sub New(ByVal IDProduto As Integer, ByVal IDProdutoConfig As Integer, ByVal NomeProduto As String)
			Me.IDProduto = IDProduto
			Me.IDProdutoConfig = IDProdutoConfig
			Me.NomeProduto = NomeProduto
		End Sub

		''' <summary>
		''' Builds one Produto per row, in table order; a missing column falls back to the default
		''' passed to DataRows.Try (0, or an empty name).
		''' </summary>
		Public Shared Function Map(ByVal dtProdutos As DataTable) As List(Of Produto)
			Dim lstProd As List(Of Produto) = New List(Of Produto)

			For Each r As DataRow In dtProdutos.Rows
				lstProd.Add(New Produto(DataRows.[Try](r, "PK_Produto", 0), DataRows.[Try](r, "PK_ProdutoConfiguracao", 0), DataRows.[Try](Of String)(r, "NomeProduto", "")))
			Next

			Return lstProd
		End Function
	End Structure

	Public Sub Run(ByVal Utilizador As String, ByVal UtilizadorLOG As String, ByVal PBar As ProgressReporter)
        Try
            Dim urlSige As String = GetWebServiceSige3()
            ' A blank or whitespace-only URL means the sync is not configured, so it returns
            ' without logging anything.
            If Trim(urlSige) = "" Then
                Return
            End If

			Dim sige3wsconn As New GalmelioServices.SIGE3WebServiceConn.Sige3Connection()
			Dim wsSigeClient As GalmelioServices.Sige3ws36.SIGE3WebServiceSoapClient = sige3wsconn.OpenConnection(urlSige)

            Dim sige3service As New GalmelioServices.SASE.Sige3Service()
            Dim checkSige As Tuple(Of Boolean, String) = sige3service.CheckExisteLigacaoSige3(wsSigeClient)
            ' The probe client is released here either way, closed on success and aborted on
            ' failure; RunSinc opens its own clients per product.
            If checkSige.Item1 Then wsSigeClient.Close() Else wsSigeClient.Abort()
            If checkSige.Item1 = False Then
                Dim smsg As String = "Não foi possível Ligar ao WebService."
                smsg &= vbNewLine & checkSige.Item2
                Dim lServ As New GalmelioServices.SASE.LogsService()
                lServ.SaveLog("ERRO SINCRONIZAÇÃO SIGE " & Utilizador, 0, "", smsg, DateTime.Now.Year, "", UtilizadorLOG)

                Return
            End If

            RunSinc(urlSige, Utilizador, UtilizadorLOG, PBar)
        Catch ex as exception
            dim lServ As new GalmelioServices.SASE.LogsService()
            lServ.SaveLog ("ERRO SINCRONIZAÇÃO SIGE " & Utilizador, 0, "", ex.ToString(), DateTime.Now.Year, "", UtilizadorLOG)
            EnviaEmail(ex.ToString())
            ' Rethrows after logging and emailing so the caller still sees the failure.
            throw
        End Try
    End Sub

	Private Sub RunSinc(ByVal url As String, ByVal Utilizador As String, ByVal UtilizadorLOG As String, ByVal PBar As ProgressReporter)
		Dim lServ As New GalmelioServices.SASE.LogsService
		Dim sige3service As New GalmelioServices.SASE.Sige3Service(url)
		Dim usaContablidade As Boolean = False

		Try
			' Accounting usage defaults to False when the Sage database is unreachable or the
			' check throws, so the sync still runs.
			If Not CanConnectTo(BdItem.Sage) Then
				usaContablidade = False
			Else
				usaContablidade = (New GalmelioServices.SASE.ComunicacaoContabilidadeService()).CheckUsaContabilidade()
			End If
		Catch ex As Exception
			usaContablidade = False
		End Try

		' get Produtos SASE
		Dim lstProdSASE As List(Of Produto) = GetProdutosSase()
		Dim totProd As Integer = lstProdSASE.Count

		If PBar IsNot Nothing Then
			' The range is 1 to totProd + 1 while cntProd starts at 1; with 3 products the range
			' is 1–4 and the reported values are 1, 2 and 3.
			PBar.SetMinMaxProgressBar(1, totProd + 1)
		End If

		' todos os Produtos
		Dim cntProd As Integer = 1

		For Each pSASE In lstProdSASE
			' get Data Inicio para o processamento
			Dim dtInicio As DateTime = GetUltimaDataExistencias(pSASE.IDProdutoConfig)
			Dim dtFim As DateTime = Now

			If PBar IsNot Nothing Then
				Dim msgProg As String = "- " & pSASE.NomeProduto & " de " & dtInicio.To_ddmmyyyy_ZeroPadded() & " até " & dtFim.To_ddmmyyyy_ZeroPadded() & " (" & cntProd & " de " & totProd & ")"
				PBar.ReportProgress(cntProd, "", msgProg)
			End If

			Dim wsSigeClient As GalmelioServices.Sige3ws36.SIGE3WebServiceSoapClient = Nothing
			' A failure for one product aborts its client and logs the product id, then the loop
			' moves on to the next product.
			Try
				Dim sige3wsconn As New GalmelioServices.SIGE3WebServiceConn.Sige3Connection()
				wsSigeClient = sige3wsconn.OpenConnection(url)
				' Both bounds are cut to the date part, so the window runs from the start day up
				' to today.
				sige3service.SincronizeSaidaProdutoSige3_37(pSASE.IDProduto, dtInicio.Date, dtFim.Date, wsSigeClient, Utilizador, False, usaContablidade, UtilizadorLOG)
				wsSigeClient.Close()
			Catch ex As Exception
				If wsSigeClient IsNot Nothing Then wsSigeClient.Abort()
				lServ.SaveLog("ERRO SINCRONIZAÇÃO SIGE UPDATER - PRODUTO", pSASE.IDProduto, "", ex.ToString(), DateTime.Now.Year, "", UtilizadorLOG)
			End Try

			cntProd += 1
		Next
	End Sub

	Private Function GetWebServiceSige3() As String
		' When no configuration row exists, FirstCell falls back to "", which Run treats as not
		' configured.
		Dim WSurl As String = Q(BdItem.MilaLia, "SELECT Sige3WebServiceURL FROM D_Configuracao").FirstCell("")
		Return WSurl
	End Function

	Private Function GetProdutosSase() As List(Of Produto)
		Dim sql As String = "SELECT DISTINCT P_Produto.PK_Produto, P_ProdutoConfiguracao.PK_ProdutoConfiguracao, P_Produto.NomeProduto "
		sql &= "FROM D_Armazem INNER JOIN "
		sql &= "P_Produto INNER JOIN "
		sql &= "P_ProdutoConfiguracao ON P_Produto.PK_Produto = P_ProdutoConfiguracao.FK_Produto ON D_Armazem.FK_Setor = P_ProdutoConfiguracao.FK_Sector "
		' Keeps only products linked to another program and configurations outside sector 20;
		' DISTINCT removes the repeats created when several warehouses share a sector.
		sql &= "WHERE (P_Produto.FK_ProdutoOutroPrograma <> 0) AND (P_ProdutoConfiguracao.FK_Sector <> 20) "
		sql &= "ORDER BY P_Produto.NomeProduto "

		Dim dtProdutos As DataTable = Q(BdItem.Profissional, sql)
		Dim lstProdSASE As List(Of Produto) = Produto.Map(dtProdutos)

		Return lstProdSASE
	End Function

	''' <summary>
	''' An aggregate without GROUP BY returns one row, so a configuration with no outflows yields a
	''' NULL, fails IsDate, and starts on 1 September of the active year. Otherwise the result is
	''' one day before the latest outflow: 15 March gives 14 March, re-covering the last day.
	''' </summary>
	Private Function GetUltimaDataExistencias(ByVal idProdutoConfig As Integer) As DateTime
		Dim qs As String = "SELECT MAX(DataSaida) AS DataSaida FROM P_ProdutoSaida WHERE FK_ProdutoConfiguracao = @idProdutoConfig"
		Dim dtUltDataExist As DataTable = Q(BdItem.Profissional, qs, Parameter("idProdutoConfig", idProdutoConfig))

		Dim dtAno As DataTable = Q(BdItem.Profissional, "SELECT Ano FROM D_AnoLectivo WHERE (Activo <> 0)")
		Dim anoActivo As Integer = dtAno.FirstCell(0)

		' With no active year row, FirstCell gives 0 and the current calendar year is used
		' instead.
		If anoActivo = 0 Then
			anoActivo = DateTime.Now.Year
		End If

		Dim result As DateTime

		If dtUltDataExist.Rows.Count = 0 Then
			result = New DateTime(anoActivo, 9, 1)
		Else
			If Not IsDate(dtUltDataExist.Rows(0)("DataSaida")) Then
				result = New DateTime(anoActivo, 9, 1)

				Return result
			End If

			Dim UltimaData As DateTime = dtUltDataExist.Rows(0).Try("DataSaida", New DateTime(1900, 1, 1))
			result = UltimaData.AddDays(-1)
		End If

		Return result
	End Function

	''' <summary>
	''' Sends the full exception text from Run as the body of an error report email.
	''' </summary>
	Private Sub EnviaEmail(ByVal txt As String)
		Email.Send("Relatorio erros SIGE/SASE (Sincronização Saida de Produtos)", txt)
	End Sub
End Class
