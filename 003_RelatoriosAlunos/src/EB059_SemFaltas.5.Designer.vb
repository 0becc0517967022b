Namespace Relatorios.Alunos
Partial Public Class EB059_SemFaltas

    Inherits EB013Worker

#Region "Componentes do Relatório"

#End Region

#Region "Construtor"
    Public Sub New(ByVal idrelatorio As String, ByVal anoLetivo As String, ByVal turma As String, ByVal escola As String, ByVal anoCabecalho As String, _
                    ByVal periodo As String, ByVal legendas As String, ByVal dt As String, ByVal professorTitular As String, ByVal orgaoGestao As String, _
                    ByVal comSombreado As Boolean, ByVal escondeDiretor As Boolean, ByVal escondeDT As Boolean, ByVal escondeData As Boolean, ByVal escondeAverbamentos As Boolean, _
                    ByVal nomeOrgaoGestao As String, ByVal MostraColunaMencoes As Boolean, ByVal MostraEstatitistica As Boolean, Optional MostraColunaAnoNivel As Boolean = True)
        MyBase.New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)

        Me.Source = New EB013_interface.Formula With {.IDRelatorio = idrelatorio, _
                                                     .AnoLetivo = anoLetivo, _
                                                     .Turma = turma, _
                                                     .Escola = escola, _
                                                     .AnoCabecalho = anoCabecalho, _
                                                     .Periodo = periodo, _
                                                     .Legendas = legendas, _
                                                     .DT = dt, _
                                                     .ProfessorTitular = professorTitular, _
                                                     .OrgaoGestao = orgaoGestao, _
                                                     .ComSombreado = comSombreado, _
                                                     .EscondeDiretor = escondeDiretor, _
                                                     .EscondeDT = escondeDT, _
                                                     .EscondeData = escondeData, _
                                                     .NomeOrgaoGestao = nomeOrgaoGestao}


        Me.Initialize(Table1, Table2, Table3, Table4, Table5, Table6, SubReport1, SubReport2, SubReport3, SubReport4, SubReport5, SubReport6, escondeAverbamentos, comSombreado, MostraEstatitistica, MostraColunaMencoes, SemSombreadoAte10, SemSombreadoMais10, ComSombreadoAte10, ComSombreadoMais10, SemSombreadoMais20, ComSombreadoMais20)

        Me.FormatoRelatorio(MostraColunaAnoNivel)

    End Sub

    Public Overloads Sub SetToReport()
        Dim redutor As New DecreaseFontSize(Me)
        redutor.AddTextBox("txtAbcenses", 3, 1)
        Me.ImplementaSubReports()

        Me.DataSource = Me.Source
    End Sub

#End Region

End Class
End Namespace
