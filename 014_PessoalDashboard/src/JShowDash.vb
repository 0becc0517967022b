' Hosts a personal dashboard form built from the user name, preferences, database parameters,
' economic year and month given to the constructor. Populate fills the content panel with a year
' drop-down list. RunFilling and FinalReact form a two-step load: RunFilling builds the data
' generator once and marks it ready, then FinalReact binds its data into the same panel, hides the
' loading panel and raises FinishedPopulating. The minimise label raises Miminized, and the
' checkbox writes to the preferences store.
Imports MilaLia.Core

Public Class JShowDash
    Inherits Gizmox.WebGUI.Forms.Form

    Dim userName As String
    Dim AnoEconomico As Integer
    Dim Mes As Integer
    Dim gestorPreferencias As IPreferences
    Dim ParamsBD As ParametrosLigacaoBD

    Public Sub New(ByVal user As String, ByVal gestorPreferencias As IPreferences, ByVal ParamsBD As ParametrosLigacaoBD, ByVal AnoEconomico As Integer, ByVal Mes As Integer)
        InitializeComponent()
        ' d refers to the same panel that Populate fills, so FinalReact binds its data there.
        Me.d = PaContent
        Me.userName = user
        Me.gestorPreferencias = gestorPreferencias
        Me.ParamsBD = ParamsBD
        Me.AnoEconomico = AnoEconomico
        Me.Mes = Mes
    End Sub

    Public Event Miminized()
    Public Event FinishedPopulating()

    Private jaPreenchida As Boolean

    ''' <summary>
    ''' Tem os dados já carregados
    ''' </summary>
    Private objDashboard As DataGeneratorPessoal

    Sub Populate()
        Dim t As New Dashboard
        Dim Dashboards As New DataGeneratorPessoal(AnoEconomico, Mes, ParamsBD)
        t.dropdownAno = Dashboards.GetListaAnosVencimentos()

        PaContent.Populate(t, ParamsBD, Mes)

    End Sub

    Dim d As PessoalDashboard

    Sub FinalReact(ByVal val As Boolean)

        ' This guard returns early unless RunFilling has succeeded, which leaves the loading panel
        ' visible and raises no event.
        If jaPreenchida = False Then
            Exit Sub
        End If

        d.DataSource(objDashboard.data)

        PALoading.Visible = False
        Me.Update()

        RaiseEvent FinishedPopulating()
    End Sub

    Private Function RunFilling() As Boolean
        If jaPreenchida = False Then
            Try
                ' If this constructor throws, jaPreenchida stays False, and a later call tries
                ' again.
                objDashboard = New DataGeneratorPessoal(AnoEconomico, Mes, ParamsBD)

                jaPreenchida = True
            Catch ex As Exception
            End Try
        End If

        ' Returns True whether or not loading succeeded, so success shows only in jaPreenchida.
        Return True
    End Function

    Public NaoTemRegistos As Boolean = False

    Private Sub JShowDash_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        RemoveHandler ckbNaoMostrarMais.CheckedChanged, AddressOf ckbNaoMostrarMais_checkedChanged
    End Sub

    Private Sub JShowDash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.logoLoading.BackgroundImageLayout = Gizmox.WebGUI.Forms.ImageLayout.Stretch
    End Sub

    Private Sub lblMinimizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMinimizar.Click
        RaiseEvent Miminized()
    End Sub

    Private Sub ckbNaoMostrarMais_checkedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ckbNaoMostrarMais.CheckedChanged
        ' Saves the checkbox state on every change, with no separate confirmation step.
        gestorPreferencias.SetNaoMostrarAoEntrar(Me.ckbNaoMostrarMais.Checked)
    End Sub
End Class
