Imports MilaLia.Core
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.ComponentModel

Imports Relatorios
Imports MilaLia.Reporting
Imports Relatorios.Reporting
Imports Relatorios.Reporting.Declaracoes


Namespace P09_Relacao_Horas_Frequentadas_Alunos
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponentPart2()
            '
            'TextBox161
            '
            Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox161.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox161.StyleName = ""
            Me.TextBox161.Value = "H"
            '
            'txtDisc28
            '
            Me.txtDisc28.Name = "txtDisc28"
            Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc28.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc28.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc28.StyleName = ""
            Me.txtDisc28.Value = ""
            '
            'TextBox163
            '
            Me.TextBox163.Name = "TextBox163"
            Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox163.Style.Color = System.Drawing.Color.Green
            Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox163.Value = "T"
            '
            'TextBox164
            '
            Me.TextBox164.Name = "TextBox164"
            Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox164.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox164.StyleName = ""
            Me.TextBox164.Value = "H"
            '
            'txtDisc29
            '
            Me.txtDisc29.Name = "txtDisc29"
            Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc29.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc29.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc29.StyleName = ""
            Me.txtDisc29.Value = ""
            '
            'TextBox166
            '
            Me.TextBox166.Name = "TextBox166"
            Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox166.Style.Color = System.Drawing.Color.Green
            Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox166.Value = "T"
            '
            'TextBox167
            '
            Me.TextBox167.Name = "TextBox167"
            Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox167.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox167.StyleName = ""
            Me.TextBox167.Value = "H"
            '
            'txtDisc30
            '
            Me.txtDisc30.Name = "txtDisc30"
            Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299998044967651R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc30.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc30.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc30.StyleName = ""
            Me.txtDisc30.Value = ""
            '
            'TextBox169
            '
            Me.TextBox169.Name = "TextBox169"
            Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8699999451637268R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox169.Style.Color = System.Drawing.Color.Green
            Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox169.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox169.Value = "T"
            '
            'TextBox170
            '
            Me.TextBox170.Name = "TextBox170"
            Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9299998879432678R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox170.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox170.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox170.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox170.StyleName = ""
            Me.TextBox170.Value = "H"
            '
            'TextBox171
            '
            Me.TextBox171.Name = "TextBox171"
            Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999995946884155R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox171.Style.Color = System.Drawing.Color.Navy
            Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox171.StyleName = ""
            Me.TextBox171.Value = "TOTAL"
            '
            'TextBox11
            '
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
            Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox11.Style.Color = System.Drawing.Color.Navy
            Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox11.StyleName = ""
            Me.TextBox11.Value = "N.º Proc."
            '
            'TextBox172
            '
            Me.TextBox172.Name = "TextBox172"
            Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.914997577667236R), Telerik.Reporting.Drawing.Unit.Cm(1R))
            Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox172.Style.Color = System.Drawing.Color.Navy
            Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox172.StyleName = ""
            Me.TextBox172.Value = "NOME"
            '
            'TextBox6
            '
            Me.TextBox6.Name = "TextBox6"
            Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox6.Style.Color = System.Drawing.Color.Green
            Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox6.Value = "T"
            '
            'TextBox14
            '
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox14.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox14.StyleName = ""
            Me.TextBox14.Value = "H"
            '
            'txtDisc1
            '
            Me.txtDisc1.Name = "txtDisc1"
            Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc1.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc1.StyleName = ""
            Me.txtDisc1.Value = ""
            '
            'TextBox4
            '
            Me.TextBox4.Name = "TextBox4"
            Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox4.Style.Color = System.Drawing.Color.Green
            Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox4.Value = "T"
            '
            'TextBox20
            '
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.StyleName = ""
            Me.TextBox20.Value = "H"
            '
            'txtDisc2
            '
            Me.txtDisc2.Name = "txtDisc2"
            Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc2.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc2.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc2.StyleName = ""
            Me.txtDisc2.Value = ""
            '
            'TextBox5
            '
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox5.Style.Color = System.Drawing.Color.Green
            Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.Value = "T"
            '
            'TextBox81
            '
            Me.TextBox81.Name = "TextBox81"
            Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox81.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox81.StyleName = ""
            Me.TextBox81.Value = "H"
            '
            'txtDisc3
            '
            Me.txtDisc3.Name = "txtDisc3"
            Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc3.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc3.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc3.StyleName = ""
            Me.txtDisc3.Value = ""
            '
            'TextBox17
            '
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.Color = System.Drawing.Color.Green
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.Value = "T"
            '
            'TextBox26
            '
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox26.StyleName = ""
            Me.TextBox26.Value = "H"
            '
            'txtDisc4
            '
            Me.txtDisc4.Name = "txtDisc4"
            Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc4.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc4.StyleName = ""
            Me.txtDisc4.Value = ""
            '
            'TextBox19
            '
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.Color = System.Drawing.Color.Green
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.Value = "T"
            '
            'TextBox29
            '
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox29.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.StyleName = ""
            Me.TextBox29.Value = "H"
            '
            'txtDisc5
            '
            Me.txtDisc5.Name = "txtDisc5"
            Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc5.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc5.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc5.StyleName = ""
            Me.txtDisc5.Value = ""
            '
            'TextBox23
            '
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox23.Style.Color = System.Drawing.Color.Green
            Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox23.Value = "T"
            '
            'TextBox34
            '
            Me.TextBox34.Name = "TextBox34"
            Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox34.StyleName = ""
            Me.TextBox34.Value = "H"
            '
            'txtDisc6
            '
            Me.txtDisc6.Name = "txtDisc6"
            Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc6.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc6.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc6.StyleName = ""
            Me.txtDisc6.Value = ""
            '
            'TextBox31
            '
            Me.TextBox31.Name = "TextBox31"
            Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox31.Style.Color = System.Drawing.Color.Green
            Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox31.Value = "T"
            '
            'TextBox39
            '
            Me.TextBox39.Name = "TextBox39"
            Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox39.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox39.StyleName = ""
            Me.TextBox39.Value = "H"
            '
            'txtDisc7
            '
            Me.txtDisc7.Name = "txtDisc7"
            Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc7.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc7.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc7.StyleName = ""
            Me.txtDisc7.Value = ""
            '
            'TextBox36
            '
            Me.TextBox36.Name = "TextBox36"
            Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox36.Style.Color = System.Drawing.Color.Green
            Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox36.Value = "T"
            '
            'TextBox44
            '
            Me.TextBox44.Name = "TextBox44"
            Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox44.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox44.StyleName = ""
            Me.TextBox44.Value = "H"
            '
            'txtDisc8
            '
            Me.txtDisc8.Name = "txtDisc8"
            Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc8.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc8.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc8.StyleName = ""
            Me.txtDisc8.Value = ""
            '
            'TextBox41
            '
            Me.TextBox41.Name = "TextBox41"
            Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox41.Style.Color = System.Drawing.Color.Green
            Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox41.Value = "T"
            '
            'TextBox49
            '
            Me.TextBox49.Name = "TextBox49"
            Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox49.StyleName = ""
            Me.TextBox49.Value = "H"
            '
            'txtDisc9
            '
            Me.txtDisc9.Name = "txtDisc9"
            Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300001621246338R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc9.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc9.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc9.StyleName = ""
            Me.txtDisc9.Value = ""
            '
            'TextBox46
            '
            Me.TextBox46.Name = "TextBox46"
            Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.Color = System.Drawing.Color.Green
            Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox46.Value = "T"
            '
            'TextBox54
            '
            Me.TextBox54.Name = "TextBox54"
            Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox54.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox54.StyleName = ""
            Me.TextBox54.Value = "H"
            '
            'txtDisc10
            '
            Me.txtDisc10.Name = "txtDisc10"
            Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300001621246338R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc10.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc10.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc10.StyleName = ""
            Me.txtDisc10.Value = ""
            '
            'TextBox51
            '
            Me.TextBox51.Name = "TextBox51"
            Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox51.Style.Color = System.Drawing.Color.Green
            Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox51.Value = "T"
            '
            'TextBox59
            '
            Me.TextBox59.Name = "TextBox59"
            Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700000405311584R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox59.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox59.StyleName = ""
            Me.TextBox59.Value = "H"
            '
            'txtDisc11
            '
            Me.txtDisc11.Name = "txtDisc11"
            Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300001621246338R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc11.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc11.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc11.StyleName = ""
            Me.txtDisc11.Value = ""
            '
            'TextBox56
            '
            Me.TextBox56.Name = "TextBox56"
            Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5600000619888306R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox56.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox56.Style.Color = System.Drawing.Color.Green
            Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox56.Value = "T"
            '
            'TextBox70
            '
            Me.TextBox70.Name = "TextBox70"
            Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7700001001358032R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox70.StyleName = ""
            Me.TextBox70.Value = "H"
            '
            'txtDisc12
            '
            Me.txtDisc12.Name = "txtDisc12"
            Me.txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3300002813339233R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtDisc12.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc12.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc12.StyleName = ""
            Me.txtDisc12.Value = ""
            '
            'TextBox61
            '
            Me.TextBox61.Name = "TextBox61"

        End Sub

    End Class
End Namespace
