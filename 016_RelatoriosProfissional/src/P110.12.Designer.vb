Partial Public Class P110
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Public Property Disciplina11 As String
        Public Property Disciplina12 As String
        Public Property Disciplina13 As String
        Public Property Disciplina14 As String
        Public Property Disciplina15 As String
        Public Property Numero As String
        Public Property Nome As String
        Public Property CF1 As String
        Public Property Faltas1 As String
        Public Property Obs1 As String
        Public Property CF2 As String
        Public Property Faltas2 As String
        Public Property Obs2 As String
        Public Property CF3 As String
        Public Property Faltas3 As String
        Public Property Obs3 As String
        Public Property CF4 As String
        Public Property Faltas4 As String
        Public Property Obs4 As String
        Public Property CF5 As String
        Public Property Faltas5 As String
        Public Property Obs5 As String
        Public Property CF6 As String
        Public Property Faltas6 As String
        Public Property Obs6 As String
        Public Property CF7 As String
        Public Property Faltas7 As String
        Public Property Obs7 As String
        Public Property CF8 As String
        Public Property Faltas8 As String
        Public Property Obs8 As String
        Public Property CF9 As String
        Public Property Faltas9 As String
        Public Property Obs9 As String
        Public Property CF10 As String
        Public Property Faltas10 As String
        Public Property Obs10 As String
        Public Property CF11 As String
        Public Property Faltas11 As String
        Public Property Obs11 As String
        Public Property CF12 As String
        Public Property Faltas12 As String
        Public Property Obs12 As String
        Public Property CF13 As String
        Public Property Faltas13 As String
        Public Property Obs13 As String
        Public Property CF14 As String
        Public Property Faltas14 As String
        Public Property Obs14 As String
        Public Property CF15 As String
        Public Property Faltas15 As String
        Public Property Obs15 As String
        Public Property CF16 As String
        Public Property Obs16 As String
        Public Property PAP_CF As String
        Public Property PAP_OBS As String
        Public Property CFC As String
        Public Property SITFINAL As String
    End Class
End Class
