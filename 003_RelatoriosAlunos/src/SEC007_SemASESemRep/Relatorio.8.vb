' Builds a Telerik report listing students' grades, with the school's contact data in the header
' and the average student age. The constructor fills the shared Source object from the request
' data and the school settings, then places the European Social Fund logo if needed. Rows are
' appended through AddRow, AddRows or AddSource, and SetCabecalhoDaTabela can then stamp common
' values onto them. SetToReport must come last: it computes the age average from the rows present
' and binds Source as the report data.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.SEC007_SemASESemRep

    Partial Public Class Relatorio

        Inherits Telerik.Reporting.Report

        Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
        Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
        Private WithEvents txtMediaIdades As Telerik.Reporting.TextBox
        Private WithEvents txtMediaIdade1 As Telerik.Reporting.TextBox
        Private WithEvents TextBox136 As Telerik.Reporting.TextBox
        Private WithEvents TextBox56 As Telerik.Reporting.TextBox
        Private WithEvents TextBox53 As Telerik.Reporting.TextBox
        Private WithEvents TextBox164 As Telerik.Reporting.TextBox
        Private WithEvents TextBox52 As Telerik.Reporting.TextBox
        Private WithEvents TextBox54 As Telerik.Reporting.TextBox
        Private WithEvents TextBox55 As Telerik.Reporting.TextBox
        Private WithEvents TextBox57 As Telerik.Reporting.TextBox
        Private WithEvents TextBox58 As Telerik.Reporting.TextBox


        Public Sub New(ByVal data As Relatorios.Alunos.SEC007.Construtor)

            InitializeComponent()

            ' School name, address, phone, fax and email come from DadosComuns.Escola; the
            ' remaining fields come from the constructor argument.
            Source = New Relatorios.Alunos.SEC007.Formula() With {.NomeEscola = DadosComuns.Escola.Nome, .IDRelatorio = data.IDRelatorio, .MoradaEscola = DadosComuns.Escola.Morada, .TelfEscola = DadosComuns.Escola.Telefone, .FaxEscola = DadosComuns.Escola.Fax, .EmailEscola = DadosComuns.Escola.Email, .AnoLetivo = data.AnoLetivo, .Escola = data.Escola, .Turma = data.Turma, .Curso = data.Curso, .DTNome = data.DTNome, .Ano = data.Ano}

            Utils.SetDadosComuns(Me)

            ' Logo do fundo social europeu.
            If (data.CursoEcoFinanciado) Then
                ' Runs only for cofinanced courses; the configured position picks one of three
                ' picture boxes, and any other position value leaves all three logos empty.
                Select Case DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu
                    Case Enums.Posicao.Esquerda : pbLogoEsquerda.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                    Case Enums.Posicao.Centro : pbLogoCentral.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                    Case Enums.Posicao.Direita : pbLogoDireita.Value = DadosComuns.Escola.ImagemFundoSocialEuropeu
                End Select
            End If

        End Sub

        Public Sub SetCabecalhoDaTabela(ByVal item As Relatorios.Alunos.SEC007.Formula.Nota)

            ' Properties are indexed by name so the same PropertyInfo reads from item and writes
            ' to each row.
            Dim propriedades = item.GetType().GetProperties().ToDictionary(Function(k) k.Name, Function(v) v)

            ' Only rows already in Source.Notas are changed, so call this after rows are added;
            ' rows added later keep their own values.
            For Each dest As Relatorios.Alunos.SEC007.Formula.Nota In Source.Notas

                For Each kvp As KeyValuePair(Of String, Reflection.PropertyInfo) In propriedades

                    If Not kvp.Value.CanRead Then Continue For
                    If Not kvp.Value.CanWrite Then Continue For

                    Dim value = kvp.Value.GetValue(item, Nothing)
                    ' Reference-type properties left as Nothing in item are skipped and keep each
                    ' row's value, but value-type properties are never Nothing and are always
                    ' copied, even when they hold 0.
                    If (value Is Nothing) Then Continue For

                    kvp.Value.SetValue(dest, value, Nothing)

                Next

            Next

        End Sub

        Public Sub AddRow(ByVal item As Relatorios.Alunos.SEC007.Formula.Nota)
            Source.Notas.Add(item)
        End Sub
        Public Sub AddRows(ByVal items As IEnumerable(Of Relatorios.Alunos.SEC007.Formula.Nota))
            Source.Notas.AddRange(items)
        End Sub
        Public Sub AddSource(ByVal tabela As DataTable)
            ' Converts each DataTable row to a Nota through the ToTypedList extension, then
            ' appends them like AddRows.
            AddRows(tabela.ToTypedList(Of Relatorios.Alunos.SEC007.Formula.Nota)())
        End Sub

        Public Sub SetToReport()

            ' começa a somar as idades de todos os alunos que
            ' constam no relatório
            Dim mediaIdade As Double = 0
            Dim pelo_menos_um_registo_sem_idade As Boolean = False

            ' Sums every age that parses as an integer; a single empty or non-numeric age sets the
            ' flag.
            Source.Notas.ForEach(Sub(s)
                                     Dim idade As Integer = 0
                                     If (Integer.TryParse(s.Idade, idade)) Then
                                         mediaIdade += idade
                                     Else
                                         pelo_menos_um_registo_sem_idade = True
                                     End If
                                 End Sub)

            ' Any unparsed age or no rows shows "--"; ages 15, 16 and 18 give 49 / 3 = 16.333,
            ' shown as 16.3.
            If pelo_menos_um_registo_sem_idade OrElse Source.Notas.Count = 0 Then
                txtMediaIdades.Value = "--"
                txtMediaIdade1.Value = "--"
            Else
                txtMediaIdades.Value = (mediaIdade / Source.Notas.Count).ToString("F1")
                txtMediaIdade1.Value = (mediaIdade / Source.Notas.Count).ToString("F1")
            End If

            ' Binds the same Source object the rows were added to.
            Me.DataSource = Me.Source

        End Sub

    End Class

End Namespace
