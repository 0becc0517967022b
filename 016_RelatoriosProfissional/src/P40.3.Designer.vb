Partial Public Class P40
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        'Dados
        Partial Public Class Dados

            Public Property F_Horas_M6 As Double
            Public Property F_Horas_M7 As Double
            Public Property F_Horas_M8 As Double
            Public Property F_Horas_M9 As Double
            Public Property F_Horas_M10 As Double
            Public Property F_Horas_M11 As Double
            Public Property F_Horas_M12 As Double
            Public Property F_Horas_M13 As Double
            Public Property F_Horas_M14 As Double

            Readonly Property Total_T As Double
                Get
                    Total_T = F_Tempos_M1 + F_Tempos_M2 + F_Tempos_M3 + F_Tempos_M4 + F_Tempos_M5 + F_Tempos_M6 + F_Tempos_M7 + F_Tempos_M8 + F_Tempos_M9 + F_Tempos_M10 + F_Tempos_M11 + F_Tempos_M12 + F_Tempos_M13 + F_Tempos_M14
                End Get
            End Property

            Readonly Property Total_H As Double
                Get
                    Total_H = F_Horas_M1 + F_Horas_M2 + F_Horas_M3 + F_Horas_M4 + F_Horas_M5 + F_Horas_M6 + F_Horas_M7 + F_Horas_M8 + F_Horas_M9 + F_Horas_M10 + F_Horas_M11 + F_Horas_M12 + F_Horas_M13 + F_Horas_M14
                End Get
            End Property

        End Class

    End Class

End Class
