Namespace Relatorios.Alunos
Partial Public Class EB054Faltas

    ''' <summary>
    ''' dados must not be Nothing; its properties are read unchecked.
    ''' </summary>
    Public Sub New(dados As Construtor)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)

        ' Set after InitializeComponent, which resets these boxes to empty.
        Me.txtAnoLetivo.Value = dados.AnoLetivo
        Me.txtIDRelatorio.Value = dados.IDRelatorio


    End Sub

End Class
End Namespace
