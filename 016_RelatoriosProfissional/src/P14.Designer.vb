Partial Class P14
    Inherits Telerik.Reporting.Report
    
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    
    Friend WithEvents htmlTurma As Telerik.Reporting.HtmlTextBox
    
    Friend WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    
    Friend WithEvents TextBox190 As Telerik.Reporting.TextBox
    
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    
    Friend WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    
    Friend WithEvents PanelGroupHeaderSection As Telerik.Reporting.Panel
    
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox489 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_47 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_1_48 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_47 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_1_48 As Telerik.Reporting.TextBox
    
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    
    Friend WithEvents PanelDetail As Telerik.Reporting.Panel
    
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    
    Friend WithEvents HtmlTextBox4 As Telerik.Reporting.HtmlTextBox
    
    Friend WithEvents txtNota_1_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_47 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_1_48 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_47 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_2_48 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_47 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_2_48 As Telerik.Reporting.TextBox
    
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    
    Friend WithEvents Table1 As Telerik.Reporting.Table
    
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    
    Friend WithEvents PanelGroupFooterSection1 As Telerik.Reporting.Panel
    
    Friend WithEvents Panel13 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel11 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtMod_4_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel12 As Telerik.Reporting.Panel
    
    Friend WithEvents HtmlTextBox6 As Telerik.Reporting.HtmlTextBox
    
    Friend WithEvents txtNota_2_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNota_2_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_3 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_4 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_5 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_6 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_7 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_8 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_9 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_10 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_11 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_12 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_13 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_14 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_15 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_16 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_17 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_18 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_19 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_20 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_21 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_22 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_23 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_24 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_25 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_26 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_27 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_28 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_29 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_30 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_31 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_32 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_33 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_34 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_35 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_36 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_37 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_38 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_39 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_40 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_41 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_42 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_43 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_44 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_45 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtDisc_4_46 As Telerik.Reporting.TextBox
    
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    
    Friend WithEvents Table4 As Telerik.Reporting.Table
    
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox168 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox180 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox184 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox186 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox187 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox229 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox243 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox245 As Telerik.Reporting.TextBox
    
    Friend WithEvents PanelContainer As Telerik.Reporting.Panel
    
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    
    Friend WithEvents PainelB As Telerik.Reporting.Panel
    
    Friend WithEvents txtTituloDT As Telerik.Reporting.TextBox
    
    Friend WithEvents txtLegenda3 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox388 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox389 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtSecretario As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox392 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox393 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox188 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox189 As Telerik.Reporting.TextBox
    
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    
    Friend WithEvents txtTituloDT2 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox397 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtLegenda2 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox398 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox394 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox391 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtSecretario2 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox196 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox195 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox192 As Telerik.Reporting.TextBox
    
    Friend WithEvents TextBox191 As Telerik.Reporting.TextBox
    
    Friend WithEvents pnlLegendaPropostas As Telerik.Reporting.Panel
    
    Friend WithEvents txtLegenda1 As Telerik.Reporting.TextBox
    
    Friend WithEvents Group1 As Telerik.Reporting.Group
    
    Friend WithEvents Group2 As Telerik.Reporting.Group
    
    Friend WithEvents Group3 As Telerik.Reporting.Group
    
    Friend WithEvents txtNomeDT As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNomeSecretario As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNomeDT2 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNomeSecretario2 As Telerik.Reporting.TextBox
    
    Friend WithEvents txtNomeDC As Telerik.Reporting.TextBox
    
    Private Source As P14.Sourcee
End Class
