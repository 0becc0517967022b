Partial Public Class P078b
    Inherits Telerik.Reporting.Report
    Partial Public Class Construtor

        Public Property Disciplina10 As String
        Public Property Disciplina11 As String
        Public Property Disciplina12 As String

        Public Property NF_Disc7 As String
        Public Property NF_Disc8 As String
        Public Property NF_Disc9 As String
        Public Property NF_Disc10 As String
        Public Property NF_Disc11 As String
        Public Property NF_Disc12 As String

        Public Property NotaPAP As String
        Public ReadOnly Property ValoresNotaPAP As String
            Get
                Return If(NotaPAP Is Nothing, "-- valores", If(NotaPAP.Count = 0, "-- valores", "valores"))
            End Get
        End Property

        Public Property NomePAP As String

        Public Property NotaFCT As String
        Public ReadOnly Property ValoresNotaFCT As String
            Get
                Return If(NotaFCT Is Nothing, "-- valores", If(NotaFCT.Count = 0, "-- valores", "valores"))
            End Get
        End Property


        Public Property HorasFCT As String
        Public Property h_horasFCT As String

        Public Property DataTransferencia As String
        Public Property EscolaTransferencia As String
        Public Property DataConclusaoCurso As String

        Public Property NotaComponenteCurricular As String

        Public Property NotaMCDDecLei139 As String
        Public Property NotaFinalCursoDecLei139 As String
        Public ReadOnly Property MostraSemEducFisica As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(NotaFinalCursoDecLei139)
            End Get
        End Property

        Public ReadOnly Property ValoresNotaComponenteCurricular As String
            Get
                Return If(NotaComponenteCurricular Is Nothing, "-- valores", If(NotaComponenteCurricular.Count = 0, "-- valores", "valores"))
            End Get
        End Property


        Public Property NotaFinalCurso As String
        Public ReadOnly Property ValoresNotaFinalCurso As String
            Get
                Return If(NotaFinalCurso Is Nothing, "-- valores", If(NotaFinalCurso.Count = 0, "-- valores", "valores"))
            End Get
        End Property

        Public Property DataDiploma As String
        Public Property CargoDireccao As String

        Public Property DataMatricula As String
        Public Property DataRenovacaoMatr1 As String
        Public Property DataRenovacaoMatr2 As String
        Public Property Observacoes As String

    End Class

    Public Class Formula
        Inherits Construtor
        Public Class RegistoIndividualPercursoEscolar

            Public Property NumModulo_Disc1 As String
            Public Property NumModulo_Disc2 As String
            Public Property NumModulo_Disc3 As String
            Public Property NumModulo_Disc4 As String
            Public Property NumModulo_Disc5 As String
            Public Property NumModulo_Disc6 As String

            Public Property ClassificacaoModulo_Disc1 As Double
            Public Property ClassificacaoModulo_Disc2 As Double
            Public Property ClassificacaoModulo_Disc3 As Double
            Public Property ClassificacaoModulo_Disc4 As Double
            Public Property ClassificacaoModulo_Disc5 As Double
            Public Property ClassificacaoModulo_Disc6 As Double

            Public Property DataModulo_Disc1 As String
            Public Property DataModulo_Disc2 As String
            Public Property DataModulo_Disc3 As String
            Public Property DataModulo_Disc4 As String
            Public Property DataModulo_Disc5 As String
            Public Property DataModulo_Disc6 As String
        End Class

        Public Property RegistosIndividuaisPercursoEscolar As New List(Of RegistoIndividualPercursoEscolar)
    End Class

End Class
