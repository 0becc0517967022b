Partial Public Class P71

    Partial Public Class Formula

        Partial Public Class Dados
            ' The five lesson grids of the row, each with a subject name per slot (Disc1 to Disc30),
            ' that Formula's FJ and FI counts read.
            Public Property MatrizAula1 As New NomeDisciplina
            Public Property MatrizAula2 As New NomeDisciplina
            Public Property MatrizAula3 As New NomeDisciplina
            Public Property MatrizAula4 As New NomeDisciplina
            Public Property MatrizAula5 As New NomeDisciplina
        End Class

    End Class

End Class
