' Builds the central text of a secondary-school diploma in a Telerik report from one Formula item.
' The constructor prepares the layout and the logo. SetToReport then picks a wording by course
' type, fills the place-and-date line and binds the item as the report's data source.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.SEC002
Partial Public Class Relatorio


    ''' <summary>
    ''' InitializeComponent must run first, because the later steps use report items that it
    ''' creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' The ministry logo comes from the project's embedded resources and is set on every new
        ' instance, not read from report data.
        pbLogoMinEducacao.Value = My.Resources.MinisterioEducacao
    End Sub


    ''' <summary>
    ''' In every branch the holder, role, student, document, year, course, DL, grade, book and page
    ''' go into the text in the same order. Only the wording around them changes.
    ''' </summary>
    Public Sub SetToReport(item As Formula)

        With item
            ' The flags are tested in this order, and only the first true one is used. If none is
            ' true, htmlTextoCentral keeps its previous value. The <b> tags make the student name,
            ' course and final grade bold.
            If .Cientifico Then
                htmlTextoCentral.Value = .Titular_Orgao_Admn & ", " _
                                        & .Cargo_Titular_Orgao_Admn & ", faz saber que <b>" _
                                        & .Aluno & "</b>, titular do " _
                                        & .Doc_Aluno & ", concluiu, no ano escolar de " _
                                        & .Ano_Conclusao & ", o CURSO  de <b>" _
                                        & .Curso & "</b> ao abrigo do(a) " & .DL _
                                        & ", com a classificação final de <b>" _
                                        & .Classif_Final & " valores</b>, e obteve o ensino secundário, conferindo o nível 3 de qualificação do Quadro Nacional de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente DIPLOMA que vai ser assinado e autenticado por mim e pelo responsável dos serviços administrativos. Consta do Livro de Termos n.º " _
                                        & .livro & ", fls. " & .folha & "."
            ' This wording adds professional certification and qualification level 4 to the
            ' scientific text.
            ElseIf .Artistico Then
                htmlTextoCentral.Value = .Titular_Orgao_Admn & ", " _
                & .Cargo_Titular_Orgao_Admn & ", faz saber que <b>" _
                & .Aluno & "</b>, titular do " _
                & .Doc_Aluno & ", concluiu, no ano escolar de " _
                & .Ano_Conclusao & ", o CURSO de <b>" _
                & .Curso & "</b>, ao abrigo do(a) " & .DL _
                & ", com a classificação final de <b>" _
                & .Classif_Final & " valores</b>, e obteve o ensino secundário e certificação profissional em curso do ensino artístico especializado, conferindo o nível 4 de qualificação do Quadro Nacionalde Qualificações, pelo que, para os efeitos legais, lhe é passado o presente DIPLOMA que vai ser assinado e autenticado por mim e pelo responsável dos serviços administrativos. Consta do Livro de Termos n.º " _
                & .livro & ", fls. " & .folha & "."

            ' This branch names the specialized artistic course and inserts AreaFormacao as the
            ' certification area. It cites the European framework instead of the national one.
            ElseIf .ArtisticoTelvilin Then

                htmlTextoCentral.Value = .Titular_Orgao_Admn & ", " _
                & .Cargo_Titular_Orgao_Admn & ", faz saber que <b>" _
                & .Aluno & "</b>, titular do " _
                & .Doc_Aluno & ", concluiu, no ano escolar de " _
                & .Ano_Conclusao & ", o CURSO de Ensino Artístico Espacializado de <b>" _
                & .Curso & "</b>, ao abrigo do(a) " & .DL _
                & ", com a classificação final de <b>" _
                & .Classif_Final & " valores</b>, e obteve o ensino secundário e certificação profissional em " & .AreaFormacao & ", conferindo o nível 4 de qualificação do Quadro Europeu de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente DIPLOMA que vai ser assinado e autenticado por mim e pelo responsável dos serviços administrativos. Consta do Livro de Termos n.º " _
                & .livro & ", fls. " & .folha & "."

            ' This branch gives level 4 with professional certification but names no area.
            ElseIf .Tecnologico Then
                htmlTextoCentral.Value = .Titular_Orgao_Admn & ", " _
                & .Cargo_Titular_Orgao_Admn & ", faz saber que <b>" _
                & .Aluno & "</b>, titular do " _
                & .Doc_Aluno & ", concluiu, no ano escolar de " _
                & .Ano_Conclusao & ", o CURSO  de <b>" _
                & .Curso & "</b>, ao abrigo do(a) " & .DL _
                & ", com a classificação final de <b>" _
                & .Classif_Final & " valores</b>, e obteve o ensino secundário e certificação profissional,conferindo o nível 4 de qualificação do Quadro Nacional de Qualificações, pelo que, para os efeitos legais, lhe é passado o presente DIPLOMA que vai ser assinado e autenticado por mim e pelo responsável dos serviços administrativos. Consta do Livro de Termos n.º " _
                & .livro & ", fls. " & .folha & "."

            End If
        End With
        ' The line reads "Localidade, em Dia de Mes de Ano", with each value joined exactly as it
        ' is stored.
        txtLocalidadeDiaMesAno.Value = item.Localidade & ", em " & item.Dia & " de " & item.Mes & " de " & item.Ano



        ' Set last, so fields bound to the data source read the same item used to build the text
        ' above.
        Me.DataSource = item

    End Sub

End Class

End Namespace
