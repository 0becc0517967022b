' Loads the docente/não docente staff table from the dashboard's rows into the grid. The qzp
' column is shown only for years before 2024.
Imports MilaLia.Core.DAO
Imports MilaLia.Core.DAO.DashBoard_BD
Imports GraphCashe = MilaLia.Core.Interface.ViewTransporte.Grafic
Public Class TabelaPessoalDocenteNaoDocente
    Private dtSource As Dashboard

    Public Sub Populate(ByVal source As Dashboard, ByVal Ano As Integer)
        ' Each item adds one row, and rows are appended to whatever the grid already holds. The
        ' eight values are passed by position, so their order must match the grid's column order.
        source.dataSourceTabelaPessoalDocenteNaoDocente.ForEach(Sub(x)
                                                                    dgPessoalDocenteNaoDocente.Rows.Add(x.NumPessoas, _
                                                                                                        x.Quadro, _
                                                                                                        x.QZP, _
                                                                                                        x.Contratado, _
                                                                                                        x.AguardarAposentacao, _
                                                                                                        x.PessoalNoutraSituacao, _
                                                                                                        x.TotalPessoasAbonadas, _
                                                                                                        x.AtivosNaoAbonados)
                                                                End Sub)

        ' Ano 2023 shows the qzp column and 2024 hides it. The QZP value is still added to every
        ' row in both cases.
        If Ano < 2024 Then
            qzp.Visible = True
        Else
            qzp.Visible = False
        End If
        ' Turns off the empty new-row line, so the grid shows only the loaded rows.
        dgPessoalDocenteNaoDocente.AllowUserToAddRows = False
    End Sub

End Class
