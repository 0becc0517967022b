Partial Public Class P14
    Inherits Telerik.Reporting.Report
    Partial Public Class Cabecalho


        Public Property Disciplina3 As String

        Public Property Disciplina4 As String

        Public Property Disciplina5 As String

        Public Property Disciplina6 As String

        Public Property Disciplina7 As String

        Public Property Disciplina8 As String

        Public Property Disciplina9 As String

        Public Property Disciplina10 As String

        Public Property Disciplina11 As String

        Public Property Disciplina12 As String

        Public Property Disciplina13 As String

        Public Property Disciplina14 As String

        Public Property Disciplina15 As String

        Public Property Disciplina16 As String

        Public Property Disciplina17 As String

        Public Property Disciplina18 As String

        Public Property Disciplina19 As String

        Public Property Disciplina20 As String

        Public Property Disciplina21 As String

        Public Property Disciplina22 As String

        Public Property Disciplina23 As String

        Public Property Disciplina24 As String

        Public Property Disciplina25 As String

        Public Property Disciplina26 As String

        Public Property Disciplina27 As String

        Public Property Disciplina28 As String

        Public Property Disciplina29 As String

        Public Property Disciplina30 As String

        Public Property Disciplina31 As String

        Public Property Disciplina32 As String

        Public Property Disciplina33 As String

        Public Property Disciplina34 As String

        Public Property Disciplina35 As String

        Public Property Disciplina36 As String

        Public Property Disciplina37 As String

        Public Property Disciplina38 As String

        Public Property Disciplina39 As String

        Public Property Disciplina40 As String

        Public Property Disciplina41 As String

        Public Property Disciplina42 As String

        Public Property Disciplina43 As String

        Public Property Disciplina44 As String

        Public Property Disciplina45 As String

        Public Property Disciplina46 As String

        Public Property Disciplina47 As String

        Public Property Disciplina48 As String

        Public Property Modulo3 As String

        Public Property Modulo4 As String

        Public Property Modulo5 As String

        Public Property Modulo6 As String

        Public Property Modulo7 As String

        Public Property Modulo8 As String

        Public Property Modulo9 As String

        Public Property Modulo10 As String

        Public Property Modulo11 As String

        Public Property Modulo12 As String

        Public Property Modulo13 As String

        Public Property Modulo14 As String

        Public Property Modulo15 As String

        Public Property Modulo16 As String

        Public Property Modulo17 As String

        Public Property Modulo18 As String

        Public Property Modulo19 As String

        Public Property Modulo20 As String

        Public Property Modulo21 As String

        Public Property Modulo22 As String

        Public Property Modulo23 As String

        Public Property Modulo24 As String

        Public Property Modulo25 As String

        Public Property Modulo26 As String

        Public Property Modulo27 As String

        Public Property Modulo28 As String

        Public Property Modulo29 As String

        Public Property Modulo30 As String

        Public Property Modulo31 As String

        Public Property Modulo32 As String

        Public Property Modulo33 As String

        Public Property Modulo34 As String

        Public Property Modulo35 As String

        Public Property Modulo36 As String

        Public Property Modulo37 As String

        Public Property Modulo38 As String

        Public Property Modulo39 As String

        Public Property Modulo40 As String

        Public Property Modulo41 As String

        Public Property Modulo42 As String

        Public Property Modulo43 As String

        Public Property Modulo44 As String

        Public Property Modulo45 As String

        Public Property Modulo46 As String

        Public Property Modulo47 As String

        Public Property Modulo48 As String

        Public Property Nota3 As String

        Public Property Nota4 As String

        Public Property Nota5 As String

        Public Property Nota6 As String

        Public Property Nota7 As String

        Public Property Nota8 As String

        Public Property Nota9 As String

        Public Property Nota10 As String

        Public Property Nota11 As String

        Public Property Nota12 As String

        Public Property Nota13 As String

        Public Property Nota14 As String

        Public Property Nota15 As String

        Public Property Nota16 As String

        Public Property Nota17 As String

        Public Property Nota18 As String

        Public Property Nota19 As String

        Public Property Nota20 As String

        Public Property Nota21 As String

        Public Property Nota22 As String

        Public Property Nota23 As String

        Public Property Nota24 As String

        Public Property Nota25 As String

        Public Property Nota26 As String

        Public Property Nota27 As String

        Public Property Nota28 As String

        Public Property Nota29 As String

        Public Property Nota30 As String

        Public Property Nota31 As String

        Public Property Nota32 As String

        Public Property Nota33 As String

        Public Property Nota34 As String

        Public Property Nota35 As String

        Public Property Nota36 As String

        Public Property Nota37 As String

        Public Property Nota38 As String

        Public Property Nota39 As String

        Public Property Nota40 As String

        Public Property Nota41 As String

        Public Property Nota42 As String

        Public Property Nota43 As String

        Public Property Nota44 As String

        Public Property Nota45 As String

        Public Property Nota46 As String

        Public Property Nota47 As String

        Public Property Nota48 As String

        Public Property ComFaltaNota3 As Boolean

        Public Property ComFaltaNota4 As Boolean

        Public Property ComFaltaNota5 As Boolean

        Public Property ComFaltaNota6 As Boolean

        Public Property ComFaltaNota7 As Boolean

        Public Property ComFaltaNota8 As Boolean

        Public Property ComFaltaNota9 As Boolean

        Public Property ComFaltaNota10 As Boolean

        Public Property ComFaltaNota11 As Boolean

        Public Property ComFaltaNota12 As Boolean

        Public Property ComFaltaNota13 As Boolean

        Public Property ComFaltaNota14 As Boolean


    End Class
End Class
