Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class AN15F
    Inherits Telerik.Reporting.Report

#Region " Model "
    Partial Public Class Formula

        Partial Public Class Nota
            Inherits Formula.Disciplina


            Public Property CAP16 As String
                Get
                    ' When NullOrWhiteSpace holds, the getter writes valor into the field, so
                    ' the first read fixes the value. Later changes to valor are not picked
                    ' up unless the setter runs again.
                    If _CAP16.NullOrWhiteSpace Then _CAP16 = valor
                    Return _CAP16
                End Get
                Set(ByVal value As String)
                    _CAP16 = value
                End Set
            End Property

            Public Property CAP17 As String
                Get
                    ' Same fallback-and-store rule as CAP16.
                    If _CAP17.NullOrWhiteSpace Then _CAP17 = valor
                    Return _CAP17
                End Get
                Set(ByVal value As String)
                    _CAP17 = value
                End Set
            End Property
            Public Property CAP18 As String
                Get
                    ' Same fallback-and-store rule as CAP16.
                    If _CAP18.NullOrWhiteSpace Then _CAP18 = valor
                    Return _CAP18
                End Get
                Set(ByVal value As String)
                    _CAP18 = value
                End Set
            End Property

        End Class
    End Class
#End Region

End Class
End Namespace
