Namespace Relatorios.Alunos
Partial Public Class Subreport_P004
    Inherits Telerik.Reporting.Report


    Public Class Source
        Public Property DataSource As List(Of Formula)

        Public ReadOnly Property IdadeMedia As Double
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += s.Idade)
                If Me.DataSource.Count = 0 Then Return 0
                Return Math.Round(total / Me.DataSource.Count, 1)
            End Get
        End Property

        Public ReadOnly Property TotalDisc1Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc1 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc2Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc2 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc3Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc3 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc4Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc4 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc5Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc5 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc6Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc6 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc7Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc7 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc8Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc8 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc9Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc9 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc10Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc10 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc11Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc11 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc12Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc12 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc13Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc13 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc14Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc14 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc15Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc15 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc16Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc16 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc17Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc17 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc18Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc18 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc19Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc19 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc20Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc20 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc21Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc21 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc22Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc22 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc23Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc23 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc24Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc24 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc25Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc25 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc26Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc26 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc27Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc27 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalDisc28Inscritos As Integer
            Get
                Dim total As Integer = 0
                Me.DataSource.ForEach(Sub(s) total += If(s.Disc28 = "X", 1, 0))
                Return total
            End Get
        End Property

        Public ReadOnly Property TotalAlunos As Integer
            Get
                Return Me.DataSource.Count
            End Get
        End Property

        Public Property MostraSegundaTabela As Boolean

    End Class

End Class
End Namespace
