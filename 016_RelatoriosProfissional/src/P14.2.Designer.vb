Partial Class P14
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support
    '''</summary>
    '''<remarks>
    '''</remarks>
    Private Sub InitializeComponent()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.PanelGroupHeaderSection = New Telerik.Reporting.Panel()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox489 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_3 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_4 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_5 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_6 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_7 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_8 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_9 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_10 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_11 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_12 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_13 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_14 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_15 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_16 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_17 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_18 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_19 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_20 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_21 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_22 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_23 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_24 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_25 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_26 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_27 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_28 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_29 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_30 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_31 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_32 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_33 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_34 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_35 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_36 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_37 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_38 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_39 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_40 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_41 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_42 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_43 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_44 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_45 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_46 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_47 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_48 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_3 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_4 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_5 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_6 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_7 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_8 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_9 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_10 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_11 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_12 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_13 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_14 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_15 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_16 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_17 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_18 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_19 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_20 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_21 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_22 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_23 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_24 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_25 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_26 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_27 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_28 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_29 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_30 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_31 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_32 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_33 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_34 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_35 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_36 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_37 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_38 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_39 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_40 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_41 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_42 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_43 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_44 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_45 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_46 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_47 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_48 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.PanelDetail = New Telerik.Reporting.Panel()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox()
        Me.txtNota_1_3 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_4 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_5 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_6 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_7 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_8 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_9 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_10 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_11 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_12 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_13 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_14 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_15 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_16 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_17 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_18 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_19 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_20 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_21 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_22 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_23 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_24 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_25 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_26 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_27 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_28 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_29 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_30 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_31 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_32 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_33 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_34 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_35 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_36 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_37 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_38 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_39 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_40 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_41 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_42 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_43 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_44 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_45 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_46 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_47 = New Telerik.Reporting.TextBox()
        Me.txtNota_1_48 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_3 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_4 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_5 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_6 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_7 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_8 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_9 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_10 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_11 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_12 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_13 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_14 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_15 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_16 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_17 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_18 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_19 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_20 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_21 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_22 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_23 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_24 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_25 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_26 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_27 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_28 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_29 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_30 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_31 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_32 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_33 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_34 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_35 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_36 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_37 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_38 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_39 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_40 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_41 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_42 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_43 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_44 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_45 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_46 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_47 = New Telerik.Reporting.TextBox()
        Me.txtDisc_2_48 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_3 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_4 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_5 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_6 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_7 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_8 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_9 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_10 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_11 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_12 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_13 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_14 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_15 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_16 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_17 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_18 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_19 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_20 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_21 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_22 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_23 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_24 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_25 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_26 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_27 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_28 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_29 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_30 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_31 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_32 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_33 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_34 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_35 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_36 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_37 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_38 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_39 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_40 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_41 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_42 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_43 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_44 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_45 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_46 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_47 = New Telerik.Reporting.TextBox()
        Me.txtMod_2_48 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox229 = New Telerik.Reporting.TextBox()
        Me.TextBox243 = New Telerik.Reporting.TextBox()
        Me.TextBox245 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.PanelGroupFooterSection1 = New Telerik.Reporting.Panel()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_3 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_4 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_5 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_6 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_7 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_8 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_9 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_10 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_11 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_12 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_13 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_14 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_15 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_16 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_17 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_18 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_19 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_20 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_21 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_22 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_23 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_24 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_25 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_26 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_27 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_28 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_29 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_30 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_31 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_32 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_33 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_34 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_35 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_36 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_37 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_38 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_39 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_40 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_41 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_42 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_43 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_44 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_45 = New Telerik.Reporting.TextBox()
        Me.txtMod_4_46 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.HtmlTextBox6 = New Telerik.Reporting.HtmlTextBox()
        Me.txtNota_2_3 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_4 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_5 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_6 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_7 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_8 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_9 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_10 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_11 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_12 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_13 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_14 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_15 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_16 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_17 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_18 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_19 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_20 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_21 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_22 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_23 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_24 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_25 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_26 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_27 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_28 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_29 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_30 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_31 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_32 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_33 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_34 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_35 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_36 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_37 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_38 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_39 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_40 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_41 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_42 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_43 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_44 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_45 = New Telerik.Reporting.TextBox()
        Me.txtNota_2_46 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_3 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_4 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_5 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_6 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_7 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_8 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_9 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_10 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_11 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_12 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_13 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_14 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_15 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_16 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_17 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_18 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_19 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_20 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_21 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_22 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_23 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_24 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_25 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_26 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_27 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_28 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_29 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_30 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_31 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_32 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_33 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_34 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_35 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_36 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_37 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_38 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_39 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_40 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_41 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_42 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_43 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_44 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_45 = New Telerik.Reporting.TextBox()
        Me.txtDisc_4_46 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PanelContainer = New Telerik.Reporting.Panel()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.PainelB = New Telerik.Reporting.Panel()
        Me.txtTituloDT = New Telerik.Reporting.TextBox()
        Me.txtLegenda3 = New Telerik.Reporting.TextBox()
        Me.TextBox388 = New Telerik.Reporting.TextBox()
        Me.TextBox389 = New Telerik.Reporting.TextBox()
        Me.txtSecretario = New Telerik.Reporting.TextBox()
        Me.txtCargoDireccao = New Telerik.Reporting.TextBox()
        Me.TextBox392 = New Telerik.Reporting.TextBox()
        Me.TextBox393 = New Telerik.Reporting.TextBox()
        Me.txtLocalidadeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT = New Telerik.Reporting.TextBox()
        Me.txtNomeSecretario = New Telerik.Reporting.TextBox()
        Me.txtNomeDireccao = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtTituloDT2 = New Telerik.Reporting.TextBox()
        Me.TextBox397 = New Telerik.Reporting.TextBox()
        Me.txtLegenda2 = New Telerik.Reporting.TextBox()
        Me.TextBox398 = New Telerik.Reporting.TextBox()
        Me.TextBox394 = New Telerik.Reporting.TextBox()
        Me.TextBox391 = New Telerik.Reporting.TextBox()
        Me.txtSecretario2 = New Telerik.Reporting.TextBox()
        Me.txtCargoDireccao2 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.txtLocalidadeEscola2 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT2 = New Telerik.Reporting.TextBox()
        Me.txtNomeSecretario2 = New Telerik.Reporting.TextBox()
        Me.txtNomeDireccao2 = New Telerik.Reporting.TextBox()
        Me.txtNomeDC = New Telerik.Reporting.TextBox()
        Me.pnlLegendaPropostas = New Telerik.Reporting.Panel()
        Me.txtLegenda1 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.txtPeriodo = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3662031292915344R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PrintOnEveryPage = True
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.00010085105896R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PanelGroupHeaderSection})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = False
        '
        'PanelGroupHeaderSection
        '
        Me.PanelGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.Panel3})
        Me.PanelGroupHeaderSection.KeepTogether = False
        Me.PanelGroupHeaderSection.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.PanelGroupHeaderSection.Name = "PanelGroupHeaderSection"
        Me.PanelGroupHeaderSection.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(1.0000007152557373R))
        Me.PanelGroupHeaderSection.Style.Visible = True
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox489, Me.txtMod_1_3, Me.txtMod_1_4, Me.txtMod_1_5, Me.txtMod_1_6, Me.txtMod_1_7, Me.txtMod_1_8, Me.txtMod_1_9, Me.txtMod_1_10, Me.txtMod_1_11, Me.txtMod_1_12, Me.txtMod_1_13, Me.txtMod_1_14, Me.txtMod_1_15, Me.txtMod_1_16, Me.txtMod_1_17, Me.txtMod_1_18, Me.txtMod_1_19, Me.txtMod_1_20, Me.txtMod_1_21, Me.txtMod_1_22, Me.txtMod_1_23, Me.txtMod_1_24, Me.txtMod_1_25, Me.txtMod_1_26, Me.txtMod_1_27, Me.txtMod_1_28, Me.txtMod_1_29, Me.txtMod_1_30, Me.txtMod_1_31, Me.txtMod_1_32, Me.txtMod_1_33, Me.txtMod_1_34, Me.txtMod_1_35, Me.txtMod_1_36, Me.txtMod_1_37, Me.txtMod_1_38, Me.txtMod_1_39, Me.txtMod_1_40, Me.txtMod_1_41, Me.txtMod_1_42, Me.txtMod_1_43, Me.txtMod_1_44, Me.txtMod_1_45, Me.txtMod_1_46, Me.txtMod_1_47, Me.txtMod_1_48})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000007152557373R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(39.95000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'TextBox489
        '
        Me.TextBox489.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.TextBox489.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox489.Name = "TextBox489"
        Me.TextBox489.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.49999988079071045R))
        Me.TextBox489.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox489.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox489.Style.Color = System.Drawing.Color.Green
        Me.TextBox489.Style.Font.Bold = True
        Me.TextBox489.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox489.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox489.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox489.StyleName = ""
        Me.TextBox489.Value = "Módulo / UFCD n.º"
        '
        'txtMod_1_3
        '
        Me.txtMod_1_3.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.910000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_3.Name = "txtMod_1_3"
        Me.txtMod_1_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_3.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_3.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_3.Style.Font.Bold = True
        Me.txtMod_1_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_3.StyleName = ""
        Me.txtMod_1_3.Value = ""
        '
        'txtMod_1_4
        '
        Me.txtMod_1_4.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.650000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_4.Name = "txtMod_1_4"
        Me.txtMod_1_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_4.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_4.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_4.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_4.Style.Font.Bold = True
        Me.txtMod_1_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_4.StyleName = ""
        Me.txtMod_1_4.Value = ""
        '
        'txtMod_1_5
        '
        Me.txtMod_1_5.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.390000343322754R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_5.Name = "txtMod_1_5"
        Me.txtMod_1_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_5.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_5.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_5.Style.Font.Bold = True
        Me.txtMod_1_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_5.StyleName = ""
        Me.txtMod_1_5.Value = ""
        '
        'txtMod_1_6
        '
        Me.txtMod_1_6.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_6.Name = "txtMod_1_6"
        Me.txtMod_1_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_6.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_6.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_6.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_6.Style.Font.Bold = True
        Me.txtMod_1_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_6.StyleName = ""
        Me.txtMod_1_6.Value = ""
        '
        'txtMod_1_7
        '
        Me.txtMod_1_7.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.869999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_7.Name = "txtMod_1_7"
        Me.txtMod_1_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_7.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_7.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_7.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_7.Style.Font.Bold = True
        Me.txtMod_1_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_7.StyleName = ""
        Me.txtMod_1_7.Value = ""
        '
        'txtMod_1_8
        '
        Me.txtMod_1_8.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.609999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_8.Name = "txtMod_1_8"
        Me.txtMod_1_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_8.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_8.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_8.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_8.Style.Font.Bold = True
        Me.txtMod_1_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_8.StyleName = ""
        Me.txtMod_1_8.Value = ""
        '
        'txtMod_1_9
        '
        Me.txtMod_1_9.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.350000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_9.Name = "txtMod_1_9"
        Me.txtMod_1_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_9.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_9.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_9.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_9.Style.Font.Bold = True
        Me.txtMod_1_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_9.StyleName = ""
        Me.txtMod_1_9.Value = ""
        '
        'txtMod_1_10
        '
        Me.txtMod_1_10.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.09000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_10.Name = "txtMod_1_10"
        Me.txtMod_1_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_10.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_10.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_10.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_10.Style.Font.Bold = True
        Me.txtMod_1_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_10.StyleName = ""
        Me.txtMod_1_10.Value = ""
        '
        'txtMod_1_11
        '
        Me.txtMod_1_11.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.829999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_11.Name = "txtMod_1_11"
        Me.txtMod_1_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_11.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_11.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_11.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_11.Style.Font.Bold = True
        Me.txtMod_1_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.txtMod_1_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMod_1_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMod_1_11.StyleName = ""
        Me.txtMod_1_11.Value = ""
        '
        'txtMod_1_12
        '
        Me.txtMod_1_12.Docking = CType((Telerik.Reporting.DockingStyle.Left Or Telerik.Reporting.DockingStyle.Top), Telerik.Reporting.DockingStyle)
        Me.txtMod_1_12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.569999694824219R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMod_1_12.Name = "txtMod_1_12"
        Me.txtMod_1_12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7399999499320984R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtMod_1_12.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.txtMod_1_12.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMod_1_12.Style.Color = System.Drawing.Color.Green
        Me.txtMod_1_12.Style.Font.Bold = True
        Me.txtMod_1_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.5R)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()

    End Sub

End Class
