Imports ManuaisEscolares.Models
Imports ManuaisEscolares.Services

''' <summary>
''' Edits one textbook of the list: its fields, school, grade and active flag, saved through
''' ManuaisGeral and logged.
''' </summary>
Public Class JEditarManual

    Private sManuais As New ManuaisGeral
    ''' <summary>
    ''' The caller's Manual object itself; btGravar_Click edits it in place, so the caller sees the
    ''' new values.
    ''' </summary>
    Private _manual As Manual
    Private _prog As TipoPrograma
    Private _anoLetivo As Integer
    Private _anoEconomico As Integer
    Private _ip As String
    Private _username As String

    Public Event GravouDados()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Must run before the form is shown, since saving relies on _manual and the context kept here.
    ''' </summary>
    Public Sub PopulateForm(ByVal prog As TipoPrograma, ByVal manual As Manual, ByVal dictEscolas As Dictionary(Of Integer, String),
                            ByVal dictAnosEscolares As Dictionary(Of Integer, String), ByVal anoLetivo As Integer, ByVal anoEconomico As Integer,
                            ByVal ip As String, ByVal username As String, ByVal tipoUtilizadorProgramaInovar As Boolean)
        _prog = prog
        _manual = manual
        _anoLetivo = anoLetivo
        _anoEconomico = anoEconomico
        _ip = ip
        _username = username

        txtTitulo.Text = manual.Titulo
        txtDisciplina.Text = manual.Disciplina
        txtAutores.Text = manual.Autores
        txtEditora.Text = manual.Editora
        txtISBN.Text = manual.ISBN
        txtPreco.Text = manual.Preco.ToString("0.00")
        cmbEscola.SetDataSource(dictEscolas.ToDataTable(), "Key", "Value")
        ' Set after the data source, so the key can match one of its rows.
        cmbEscola.SelectedValue = manual.IDEscola
        cmbAno.SetDataSource(dictAnosEscolares.ToDataTable(), "Key", "Value")
        cmbAno.SelectedValue = manual.Fk_AnoEscolar
        chkAtivo.Checked = manual.Ativo
    End Sub

    Private Sub btGravar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btGravar.Click
        Dim preco As Double
        ' Dots become commas and pt-PT reads the comma as the decimal mark, so "12.50" and "12,50"
        ' both give 12.5. Invalid text warns the user and leaves the manual untouched.
        If Not Double.TryParse(txtPreco.Text.Replace(".", ","), Globalization.NumberStyles.Number, New Globalization.CultureInfo("pt-PT"), preco) Then
            MyMsg.W("O preço " & txtPreco.Text & " não é válido")
            Return
        End If
        ' The snapshot is taken before any field changes and becomes the log's before value.
        Dim valorInicial As String = _manual.ToJson()
        _manual.Titulo = txtTitulo.Text
        _manual.Disciplina = txtDisciplina.Text
        _manual.Autores = txtAutores.Text
        _manual.Editora = txtEditora.Text
        _manual.ISBN = txtISBN.Text
        _manual.Preco = preco
        ' A combo with no selection keeps the manual's previous school or grade.
        If cmbEscola.SelectedValue IsNot Nothing Then _manual.IDEscola = CInt(cmbEscola.SelectedValue)
        If cmbAno.SelectedValue IsNot Nothing Then _manual.Fk_AnoEscolar = CInt(cmbAno.SelectedValue)
        _manual.Ativo = chkAtivo.Checked

        ' The saving user is recorded as "ip » username".
        sManuais.GravaManual(_manual, _ip & " » " & _username)
        ' The log keeps the before and after JSON under the yearly entry's id, with the school
        ' year as text.
        Dim log As New ManuaisLog(_prog, _manual.ID_ManualEscolarAnoLetivo, New DadosLog(valorInicial, _manual.ToJson()), _anoEconomico, CStr(_anoLetivo), _ip, _username)
        log.SaveLog("Alteração de Manual")

        ' GravouDados is raised only after the form is closed and disposed, so listeners should
        ' read the edited Manual rather than this form.
        Me.Close()
        Me.Dispose()
        RaiseEvent GravouDados()
    End Sub

End Class
