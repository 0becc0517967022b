Namespace Relatorios.Alunos
Partial Public Class EB231
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart2()
        'TextBox34
        '
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.301129341125488R), Telerik.Reporting.Drawing.Unit.Cm(0.3999987542629242R))
        Me.TextBox34.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Black
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.Aluno.Residencia"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.699799537658691R), Telerik.Reporting.Drawing.Unit.Cm(3.1000022888183594R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9955450296401978R), Telerik.Reporting.Drawing.Unit.Cm(0.39999857544898987R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox35.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.Color = System.Drawing.Color.White
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Residente em"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.004655361175537R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.457426071166992R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox36.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.Aluno.CodigoPostalLocalidade"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0044549391604959965R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox37.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox37.Style.Color = System.Drawing.Color.White
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Código postal"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.10229206085205R), Telerik.Reporting.Drawing.Unit.Cm(3.5911495685577393R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8964738845825195R), Telerik.Reporting.Drawing.Unit.Cm(0.4088505208492279R))
        Me.TextBox38.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Fields.Aluno.Freguesia"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.900834083557129R), Telerik.Reporting.Drawing.Unit.Cm(3.5911495685577393R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199167013168335R), Telerik.Reporting.Drawing.Unit.Cm(0.40885087847709656R))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox39.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox39.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox39.Style.Color = System.Drawing.Color.White
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Freguesia"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0044549391604959965R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox40.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox40.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox40.Style.Color = System.Drawing.Color.White
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Concelho"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.004655361175537R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.457427978515625R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox41.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= Fields.Aluno.Concelho"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.10229206085205R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.894381523132324R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox42.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Color = System.Drawing.Color.Black
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= Fields.Aluno.Distrito"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.902924537658691R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1991665363311768R), Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox43.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.Color = System.Drawing.Color.White
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Distrito"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1997997760772705R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox44.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.Aluno.Telefones"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0044549391604959965R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.991090178489685R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox45.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.Color = System.Drawing.Color.White
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "Telefones"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox46.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.Aluno.Email"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.699799537658691R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox47.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox47.Style.Color = System.Drawing.Color.White
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "E-mail"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.000198364257812R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5998027324676514R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox48.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox48.Style.Color = System.Drawing.Color.White
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "Vive com os pais"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.60019874572754R), Telerik.Reporting.Drawing.Unit.Cm(4.600000381469727R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox49.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox49.Style.Color = System.Drawing.Color.Black
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= IIF(Fields.Aluno.ViveComPais, ""X"", """")"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.099998950958252R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox50.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox50.Style.Color = System.Drawing.Color.White
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "NISS"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(5.099998950958252R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox51.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox51.Style.Color = System.Drawing.Color.Black
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= Fields.Aluno.NISS"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(5.099998950958252R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox52.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= Fields.Aluno.NumeroBeneficiario"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.304253578186035R), Telerik.Reporting.Drawing.Unit.Cm(5.099998950958252R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9955450296401978R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox53.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox53.Style.Color = System.Drawing.Color.White
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "Saúde"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(5.099998950958252R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9977065324783325R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox54.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox54.Style.Color = System.Drawing.Color.White
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "NIF"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.597906112670898R), Telerik.Reporting.Drawing.Unit.Cm(5.099998950958252R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.402092456817627R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox55.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "= Fields.Aluno.NIF"
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Aluno.Foto"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.213520050048828R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7863783836364746R), Telerik.Reporting.Drawing.Unit.Cm(1.9000003337860107R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'grpHeaderEE
        '
        Me.grpHeaderEE.Height = Telerik.Reporting.Drawing.Unit.Cm(5.100000381469727R)
        Me.grpHeaderEE.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox76, Me.TextBox77, Me.TextBox74, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox75, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95})
        Me.grpHeaderEE.KeepTogether = False
        Me.grpHeaderEE.Name = "grpHeaderEE"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox56.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox56.Style.BorderColor.[Default] = System.Drawing.Color.Navy
        Me.TextBox56.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "IDENTIFICAÇÃO DO ENCARREGADO DE EDUCAÇÃO"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0001983642578125R), Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.499800682067871R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox57.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "= Fields.EE.Nome"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000002026557922R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox58.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox58.Style.Color = System.Drawing.Color.White
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Nome"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.213520050048828R), Telerik.Reporting.Drawing.Unit.Cm(0.5999985933303833R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7864806652069092R), Telerik.Reporting.Drawing.Unit.Cm(0.40000101923942566R))
        Me.TextBox59.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "= Fields.EE.GrauParentesco"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.913318634033203R), Telerik.Reporting.Drawing.Unit.Cm(0.5999985933303833R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3000004291534424R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox60.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.Color = System.Drawing.Color.White
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Grau parentesco"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0999993085861206R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox61.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.Color = System.Drawing.Color.White
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "Nacionalidade"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0001983642578125R), Telerik.Reporting.Drawing.Unit.Cm(1.0999993085861206R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.461883068084717R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox62.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "= Fields.EE.Nacionalidade"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100197792053223R), Telerik.Reporting.Drawing.Unit.Cm(1.0999993085861206R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8964738845825195R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox63.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "= Fields.EE.PaisNaturalidade"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8987398147583R), Telerik.Reporting.Drawing.Unit.Cm(1.0999993085861206R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199167013168335R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox64.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox64.Style.Color = System.Drawing.Color.White
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "País de naturalidade"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.697451114654541R), Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9955450296401978R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox65.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox65.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.Color = System.Drawing.Color.White
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "Residente em"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6988701820373535R), Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.301129341125488R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox67.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.Color = System.Drawing.Color.Black
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "= Fields.EE.Residencia"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0001983642578125R), Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199801445007324R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox68.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox68.Style.Color = System.Drawing.Color.Black
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "= Fields.EE.ValidadeDocumentoIdentificacao"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox69.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox69.Style.Color = System.Drawing.Color.White
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "Válido até"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.402090072631836R), Telerik.Reporting.Drawing.Unit.Cm(1.5999988317489624R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6958168745040894R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox70.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox70.Style.Color = System.Drawing.Color.White
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "De"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.102291107177734R), Telerik.Reporting.Drawing.Unit.Cm(1.5999988317489624R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.897707462310791R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox71.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Color = System.Drawing.Color.Black
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "= Fields.EE.NumeroDocumentoIdentificacaoDe"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.898914337158203R), Telerik.Reporting.Drawing.Unit.Cm(1.5999979972839355R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.001086473464966R), Telerik.Reporting.Drawing.Unit.Cm(0.4000009000301361R))
        Me.TextBox72.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox72.Style.Color = System.Drawing.Color.Black
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "= Fields.EE.NumeroDocumentoIdentificacao"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.697451591491699R), Telerik.Reporting.Drawing.Unit.Cm(1.5999988317489624R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199167490005493R), Telerik.Reporting.Drawing.Unit.Cm(0.4000007212162018R))
        Me.TextBox73.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox73.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.Color = System.Drawing.Color.White
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "B.I./Cartão de Cidadão"
    End Sub

End Class
End Namespace
