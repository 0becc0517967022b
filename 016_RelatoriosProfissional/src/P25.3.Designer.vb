Partial Public Class P25
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        'TextBox34
        '
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HORAS"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8994985818862915R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox103, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox107, Me.TextBox108, Me.TextBox109, Me.TextBox110, Me.TextBox111})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'TextBox85
        '
        Me.TextBox85.Format = "{0:0.00}"
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.744991302490234R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9250085949897766R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "= VerificaDados(Sum(Fields.HTotal))"
        '
        'TextBox86
        '
        Me.TextBox86.Format = ""
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.10479164123535R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.Color = System.Drawing.Color.Green
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "= VerificaT(Sum(Fields.TTotal))"
        '
        'TextBox87
        '
        Me.TextBox87.Format = "{0:0.00}"
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.114791870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "= VerificaDados(Sum(Fields.H12))"
        '
        'TextBox88
        '
        Me.TextBox88.Format = ""
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.45928955078125R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.Color = System.Drawing.Color.Green
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= VerificaT(Sum(Fields.T12)) "
        '
        'TextBox89
        '
        Me.TextBox89.Format = "{0:0.00}"
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.469289779663086R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "= VerificaDados(Sum(Fields.H11))"
        '
        'TextBox90
        '
        Me.TextBox90.Format = ""
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.82908821105957R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Color = System.Drawing.Color.Green
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= VerificaT(Sum(Fields.T11))"
        '
        'TextBox91
        '
        Me.TextBox91.Format = "{0:0.00}"
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.839088439941406R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= VerificaDados(Sum(Fields.H10))"
        '
        'TextBox92
        '
        Me.TextBox92.Format = ""
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.198888778686523R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.Color = System.Drawing.Color.Green
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= VerificaT(Sum(Fields.T10))"
        '
        'TextBox93
        '
        Me.TextBox93.Format = "{0:0.00}"
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.208887100219727R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= VerificaDados(Sum(Fields.H9))"
        '
        'TextBox94
        '
        Me.TextBox94.Format = ""
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.568687438964844R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Color = System.Drawing.Color.Green
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= VerificaT(Sum(Fields.T9))"
        '
        'TextBox95
        '
        Me.TextBox95.Format = "{0:0.00}"
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.578685760498047R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "= VerificaDados(Sum(Fields.H8))"
        '
        'TextBox96
        '
        Me.TextBox96.Format = ""
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.938486099243164R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Color = System.Drawing.Color.Green
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= VerificaT(Sum(Fields.T8))"
        '
        'TextBox97
        '
        Me.TextBox97.Format = "{0:0.00}"
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.948486328125R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= VerificaDados(Sum(Fields.H7))"
        '
        'TextBox98
        '
        Me.TextBox98.Format = ""
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.308284759521484R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Color = System.Drawing.Color.Green
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= VerificaT(Sum(Fields.T7))"
        '
        'TextBox99
        '
        Me.TextBox99.Format = "{0:0.00}"
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.31828498840332R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= VerificaDados(Sum(Fields.H6))"
        '
        'TextBox100
        '
        Me.TextBox100.Format = ""
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.678084373474121R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Color = System.Drawing.Color.Green
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= VerificaT(Sum(Fields.T6))"
        '
        'TextBox101
        '
        Me.TextBox101.Format = "{0:0.00}"
        Me.TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.688085556030273R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "= VerificaDados(Sum(Fields.H5))"
        '
        'TextBox102
        '
        Me.TextBox102.Format = ""
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.047884941101074R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.Color = System.Drawing.Color.Green
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "= VerificaT(Sum(Fields.T5))"
        '
        'TextBox103
        '
        Me.TextBox103.Format = "{0:0.00}"
        Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.057884216308594R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "= VerificaDados(Sum(Fields.H4))"
        '
        'TextBox104
        '
        Me.TextBox104.Format = ""
        Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.417684555053711R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399990916252136R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.Color = System.Drawing.Color.Green
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "= VerificaT(Sum(Fields.T4))"
        '
        'TextBox105
        '
        Me.TextBox105.Format = "{0:0.00}"
        Me.TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.427684783935547R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000955581665R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "= VerificaDados(Sum(Fields.H3))"
        '
        'TextBox106
        '
        Me.TextBox106.Format = ""
        Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.787484169006348R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6400006413459778R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.Color = System.Drawing.Color.Green
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "= VerificaT(Sum(Fields.T3))"
        '
        'TextBox107
        '
        Me.TextBox107.Format = "{0:0.00}"
        Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.797483444213867R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000359535217R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "= VerificaDados(Sum(Fields.H2))"
        '
        'TextBox108
        '
        Me.TextBox108.Format = ""
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.143940925598145R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399998664855957R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.Color = System.Drawing.Color.Green
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "= VerificaT(Sum(Fields.T2))"
        '
        'TextBox109
        '
        Me.TextBox109.Format = "{0:0.00}"
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.153940677642822R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9898000359535217R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "= VerificaDados(Sum(Fields.H1))"
        '
        'TextBox110
        '
        Me.TextBox110.Format = ""
        Me.TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.513741493225098R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6399982571601868R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.Color = System.Drawing.Color.Green
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "= VerificaT(Sum(Fields.T1))"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1762518882751465R), Telerik.Reporting.Drawing.Unit.Cm(0.19370371103286743R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.337289571762085R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Bold = True
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "Totais:"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.799698829650879R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.505654811859131R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888011813163757R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888011813163757R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888011813163757R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888011813163757R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888012409210205R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6392251253128052R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9888011813163757R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox112)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox115)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox116)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox117)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox119)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox120)
    End Sub

End Class
