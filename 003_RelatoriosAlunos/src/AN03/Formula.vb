' Holds the data for report "AN03": a set of header text fields and, in Notas, one Dados entry per
' row. Each row carries a number, name, evaluation, remarks and fifteen fixed name/value parameter
' pairs. Callers fill the header and append rows. Nothing here computes, sorts or validates
' values.
Namespace Relatorios.Alunos.AN03
Public Class Formula

#Region " Atributos "

    Public Property [IDRelatorio] As String = "AN03"
    Public Property [Disciplina] As String
    Public Property [Escola] As String
    Public Property [Turma] As String
    Public Property [Classe] As String
    ''' <summary>
    ''' Notas is created with each instance, so it starts empty rather than Nothing. Rows keep the
    ''' order in which they are added.
    ''' </summary>
    Public Property [Notas] As New List(Of Dados)

#End Region

#Region " Classes auxiliares "

    Public Class Dados
        ''' <summary>
        ''' Property initializers still run with this empty constructor, so the parameter defaults
        ''' below apply to every new row.
        ''' </summary>
        Public Sub New()
        End Sub

#Region " Atributos "

        ''' <summary>
        ''' These four fields have no initializer and stay Nothing until set, unlike the parameter
        ''' slots.
        ''' </summary>
        Public Property [Numero] As String
        Public Property [Nome] As String
        Public Property [Avaliacao] As String
        Public Property [Observacoes] As String
        ''' <summary>
        ''' All thirty parameter properties start as "--", so unused slots show that text instead of
        ''' Nothing. Slot N's name pairs with slot N's value, and a row holds at most fifteen pairs.
        ''' </summary>
        Public Property [Parametro1_Nome] As String = "--"
        Public Property [Parametro1_Valor] As String = "--"
        Public Property [Parametro2_Nome] As String = "--"
        Public Property [Parametro2_Valor] As String = "--"
        Public Property [Parametro3_Nome] As String = "--"
        Public Property [Parametro3_Valor] As String = "--"
        Public Property [Parametro4_Nome] As String = "--"
        Public Property [Parametro4_Valor] As String = "--"
        Public Property [Parametro5_Nome] As String = "--"
        Public Property [Parametro5_Valor] As String = "--"
        Public Property [Parametro6_Nome] As String = "--"
        Public Property [Parametro6_Valor] As String = "--"
        Public Property [Parametro7_Nome] As String = "--"
        Public Property [Parametro7_Valor] As String = "--"
        Public Property [Parametro8_Nome] As String = "--"
        Public Property [Parametro8_Valor] As String = "--"
        Public Property [Parametro9_Nome] As String = "--"
        Public Property [Parametro9_Valor] As String = "--"
        Public Property [Parametro10_Nome] As String = "--"
        Public Property [Parametro10_Valor] As String = "--"
        Public Property [Parametro11_Nome] As String = "--"
        Public Property [Parametro11_Valor] As String = "--"
        Public Property [Parametro12_Nome] As String = "--"
        Public Property [Parametro12_Valor] As String = "--"
        Public Property [Parametro13_Nome] As String = "--"
        Public Property [Parametro13_Valor] As String = "--"
        Public Property [Parametro14_Nome] As String = "--"
        Public Property [Parametro14_Valor] As String = "--"
        Public Property [Parametro15_Nome] As String = "--"
        Public Property [Parametro15_Valor] As String = "--"

#End Region

    End Class

#End Region

End Class
End Namespace
