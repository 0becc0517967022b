Partial Public Class P16
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Dados
            Public Property MostraSegundaTabela As Boolean
            Public Property Nome As String
            Public Property C1 As String
            Public Property C2 As String
            Public Property C3 As String
            Public Property C4 As String
            Public Property C5 As String
            Public Property C6 As String
            Public Property C7 As String
            Public Property C8 As String
            Public Property C9 As String
            Public Property C10 As String
            Public Property C11 As String
            Public Property C12 As String
            Public Property C13 As String
            Public Property C14 As String
            Public Property C15 As String
            Public Property C16 As String
            Public Property C17 As String
            Public Property C18 As String
            Public Property C19 As String
            Public Property C20 As String
            Public Property C21 As String
            Public Property C22 As String
            Public Property C23 As String
            Public Property C24 As String
            Public Property C25 As String
            Public Property C26 As String
            Public Property C27 As String
            Public Property C28 As String
            Public Property C29 As String
            Public Property C30 As String
            Public Property C31 As String

            Public Property M1 As String
            Public Property M2 As String
            Public Property M3 As String
            Public Property M4 As String
            Public Property M5 As String
            Public Property M6 As String
            Public Property M7 As String
            Public Property M8 As String
            Public Property M9 As String
            Public Property M10 As String
            Public Property M11 As String
            Public Property M12 As String
            Public Property M13 As String
            Public Property M14 As String
            Public Property M15 As String
            Public Property M16 As String
            Public Property M17 As String
            Public Property M18 As String
            Public Property M19 As String
            Public Property M20 As String
            Public Property M21 As String
            Public Property M22 As String
            Public Property M23 As String
            Public Property M24 As String
            Public Property M25 As String
            Public Property M26 As String
            Public Property M27 As String
            Public Property M28 As String
            Public Property M29 As String
            Public Property M30 As String
            Public Property M31 As String


            Public Property A1 As String
            Public Property A2 As String
            Public Property A3 As String

        End Class

    End Class

End Class
