Namespace P04_RelacaoTurma
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.Group1 = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.Group4 = New Telerik.Reporting.Group()
        Dim group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group8 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup127 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup128 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup129 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup130 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup132 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup133 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup134 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup135 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup136 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup137 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup138 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup139 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup140 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup142 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup143 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup144 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup145 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup146 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup147 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup148 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup149 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup150 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup152 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup153 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup154 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup155 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup156 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup157 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup158 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup159 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup172 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup174 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup175 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup176 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup182 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup184 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup187 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup188 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup190 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup194 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup199 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup200 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup201 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup202 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup203 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup204 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup205 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup206 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup207 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup208 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup209 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup210 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup211 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup212 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup213 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup214 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup215 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup216 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup217 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup218 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup219 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup220 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup221 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup222 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup223 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup224 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup225 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup226 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup227 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup228 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup229 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup230 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup231 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup232 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup233 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup234 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup235 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup236 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup237 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup238 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup239 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup240 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup241 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup242 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup243 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup244 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup245 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup246 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup247 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup248 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup249 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup250 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup251 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup252 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup253 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup254 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup255 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup256 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup257 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup258 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup259 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup260 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup261 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup262 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup263 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup264 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup265 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup266 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup267 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup268 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup269 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup270 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup271 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup272 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup273 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup274 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup275 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup276 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup277 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup278 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup279 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup280 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup281 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup282 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup283 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup284 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup285 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup286 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup287 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup288 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup289 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup290 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup291 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup292 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup293 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup294 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup295 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup296 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup297 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup298 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup299 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup300 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup301 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup302 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup303 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup304 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup305 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup306 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup307 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup308 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup309 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup310 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup311 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup312 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.TextBox210 = New Telerik.Reporting.TextBox()
        Me.TextBox211 = New Telerik.Reporting.TextBox()
        Me.TextBox212 = New Telerik.Reporting.TextBox()
        Me.TextBox213 = New Telerik.Reporting.TextBox()
        Me.TextBox214 = New Telerik.Reporting.TextBox()
        Me.TextBox215 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.TextBox216 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.TextBox217 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.TextBox218 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.TextBox219 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
        Me.TextBox220 = New Telerik.Reporting.TextBox()
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.TextBox259 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.TextBox260 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.TextBox261 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.TextBox262 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.TextBox263 = New Telerik.Reporting.TextBox()
        Me.txtDisc11 = New Telerik.Reporting.TextBox()
        Me.TextBox264 = New Telerik.Reporting.TextBox()
        Me.txtDisc12 = New Telerik.Reporting.TextBox()
        Me.TextBox265 = New Telerik.Reporting.TextBox()
        Me.txtDisc13 = New Telerik.Reporting.TextBox()
        Me.TextBox266 = New Telerik.Reporting.TextBox()
        Me.txtDisc14 = New Telerik.Reporting.TextBox()
        Me.TextBox267 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox268 = New Telerik.Reporting.TextBox()
        Me.TextBox269 = New Telerik.Reporting.TextBox()
        Me.TextBox270 = New Telerik.Reporting.TextBox()
        Me.TextBox271 = New Telerik.Reporting.TextBox()
        Me.txtDisc15 = New Telerik.Reporting.TextBox()
        Me.TextBox272 = New Telerik.Reporting.TextBox()
        Me.txtDisc16 = New Telerik.Reporting.TextBox()
        Me.TextBox273 = New Telerik.Reporting.TextBox()
        Me.txtDisc17 = New Telerik.Reporting.TextBox()
        Me.TextBox274 = New Telerik.Reporting.TextBox()
        Me.txtDisc18 = New Telerik.Reporting.TextBox()
        Me.TextBox275 = New Telerik.Reporting.TextBox()
        Me.txtDisc19 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.txtDisc20 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.txtDisc21 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.txtDisc22 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.txtDisc23 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.txtDisc24 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.txtDisc25 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.txtDisc26 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.txtDisc27 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.txtDisc28 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.GroupFooterSection9 = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox243 = New Telerik.Reporting.TextBox()
        Me.TextBox244 = New Telerik.Reporting.TextBox()
        Me.TextBox245 = New Telerik.Reporting.TextBox()
        Me.TextBox246 = New Telerik.Reporting.TextBox()
        Me.TextBox247 = New Telerik.Reporting.TextBox()
        Me.TextBox286 = New Telerik.Reporting.TextBox()
        Me.TextBox248 = New Telerik.Reporting.TextBox()
        Me.TextBox249 = New Telerik.Reporting.TextBox()
        Me.TextBox250 = New Telerik.Reporting.TextBox()
        Me.TextBox288 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_ = New Telerik.Reporting.TextBox()
        Me.TextBox284 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_ = New Telerik.Reporting.TextBox()
        Me.TextBox285 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_ = New Telerik.Reporting.TextBox()
        Me.TextBox287 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_ = New Telerik.Reporting.TextBox()
        Me.TextBox634 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_ = New Telerik.Reporting.TextBox()
        Me.TextBox635 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_ = New Telerik.Reporting.TextBox()
        Me.TextBox636 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_ = New Telerik.Reporting.TextBox()
        Me.TextBox637 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_ = New Telerik.Reporting.TextBox()
        Me.TextBox638 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_ = New Telerik.Reporting.TextBox()
        Me.TextBox639 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_ = New Telerik.Reporting.TextBox()
        Me.TextBox640 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_ = New Telerik.Reporting.TextBox()
        Me.TextBox641 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_ = New Telerik.Reporting.TextBox()
        Me.TextBox642 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_ = New Telerik.Reporting.TextBox()
        Me.TextBox643 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_ = New Telerik.Reporting.TextBox()
        Me.TextBox644 = New Telerik.Reporting.TextBox()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox645 = New Telerik.Reporting.TextBox()
        Me.TextBox646 = New Telerik.Reporting.TextBox()
        Me.TextBox647 = New Telerik.Reporting.TextBox()
        Me.TextBox648 = New Telerik.Reporting.TextBox()
        Me.txtDisc15_ = New Telerik.Reporting.TextBox()
        Me.TextBox649 = New Telerik.Reporting.TextBox()
        Me.txtDisc16_ = New Telerik.Reporting.TextBox()
        Me.TextBox650 = New Telerik.Reporting.TextBox()
        Me.txtDisc17_ = New Telerik.Reporting.TextBox()
        Me.TextBox651 = New Telerik.Reporting.TextBox()
        Me.txtDisc18_ = New Telerik.Reporting.TextBox()
        Me.TextBox652 = New Telerik.Reporting.TextBox()
        Me.txtDisc19_ = New Telerik.Reporting.TextBox()
        Me.TextBox653 = New Telerik.Reporting.TextBox()
        Me.txtDisc20_ = New Telerik.Reporting.TextBox()
        Me.TextBox654 = New Telerik.Reporting.TextBox()
        Me.txtDisc21_ = New Telerik.Reporting.TextBox()
        Me.TextBox655 = New Telerik.Reporting.TextBox()
        Me.txtDisc22_ = New Telerik.Reporting.TextBox()
        Me.TextBox656 = New Telerik.Reporting.TextBox()
        Me.txtDisc23_ = New Telerik.Reporting.TextBox()
        Me.TextBox671 = New Telerik.Reporting.TextBox()
        Me.txtDisc24_ = New Telerik.Reporting.TextBox()
        Me.TextBox672 = New Telerik.Reporting.TextBox()
        Me.txtDisc25_ = New Telerik.Reporting.TextBox()
        Me.TextBox673 = New Telerik.Reporting.TextBox()
        Me.txtDisc26_ = New Telerik.Reporting.TextBox()
        Me.TextBox674 = New Telerik.Reporting.TextBox()
        Me.txtDisc27_ = New Telerik.Reporting.TextBox()
        Me.TextBox675 = New Telerik.Reporting.TextBox()
        Me.txtDisc28_ = New Telerik.Reporting.TextBox()
        Me.TextBox676 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.TextBox677 = New Telerik.Reporting.TextBox()
        Me.TextBox678 = New Telerik.Reporting.TextBox()
        Me.TextBox679 = New Telerik.Reporting.TextBox()
        Me.TextBox680 = New Telerik.Reporting.TextBox()
        Me.TextBox681 = New Telerik.Reporting.TextBox()
        Me.TextBox682 = New Telerik.Reporting.TextBox()
        Me.TextBox683 = New Telerik.Reporting.TextBox()
        Me.TextBox684 = New Telerik.Reporting.TextBox()
        Me.TextBox685 = New Telerik.Reporting.TextBox()
        Me.TextBox686 = New Telerik.Reporting.TextBox()
        Me.TextBox687 = New Telerik.Reporting.TextBox()
        Me.TextBox688 = New Telerik.Reporting.TextBox()
        Me.TextBox689 = New Telerik.Reporting.TextBox()
        Me.TextBox690 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_2 = New Telerik.Reporting.TextBox()
        Me.TextBox692 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_2 = New Telerik.Reporting.TextBox()
        Me.TextBox693 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_2 = New Telerik.Reporting.TextBox()
        Me.TextBox694 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_2 = New Telerik.Reporting.TextBox()
        Me.TextBox695 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_2 = New Telerik.Reporting.TextBox()
        Me.TextBox696 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_2 = New Telerik.Reporting.TextBox()
        Me.TextBox711 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_2 = New Telerik.Reporting.TextBox()
        Me.TextBox712 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_2 = New Telerik.Reporting.TextBox()
        Me.TextBox713 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_2 = New Telerik.Reporting.TextBox()
        Me.TextBox714 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_2 = New Telerik.Reporting.TextBox()
        Me.TextBox715 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_2 = New Telerik.Reporting.TextBox()
        Me.TextBox289 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_2 = New Telerik.Reporting.TextBox()
        Me.TextBox290 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_2 = New Telerik.Reporting.TextBox()
        Me.TextBox291 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_2 = New Telerik.Reporting.TextBox()
        Me.TextBox292 = New Telerik.Reporting.TextBox()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.TextBox293 = New Telerik.Reporting.TextBox()
        Me.TextBox294 = New Telerik.Reporting.TextBox()
        Me.TextBox295 = New Telerik.Reporting.TextBox()
        Me.TextBox296 = New Telerik.Reporting.TextBox()
        Me.txtDisc15_2 = New Telerik.Reporting.TextBox()
        Me.TextBox297 = New Telerik.Reporting.TextBox()
        Me.txtDisc16_2 = New Telerik.Reporting.TextBox()
        Me.TextBox298 = New Telerik.Reporting.TextBox()
        Me.txtDisc17_2 = New Telerik.Reporting.TextBox()
        Me.TextBox299 = New Telerik.Reporting.TextBox()
        Me.txtDisc18_2 = New Telerik.Reporting.TextBox()
        Me.TextBox300 = New Telerik.Reporting.TextBox()
        Me.txtDisc19_2 = New Telerik.Reporting.TextBox()
        Me.TextBox301 = New Telerik.Reporting.TextBox()
        Me.txtDisc20_2 = New Telerik.Reporting.TextBox()
        Me.TextBox302 = New Telerik.Reporting.TextBox()
        Me.txtDisc21_2 = New Telerik.Reporting.TextBox()
        Me.TextBox303 = New Telerik.Reporting.TextBox()
        Me.txtDisc22_2 = New Telerik.Reporting.TextBox()
        Me.TextBox304 = New Telerik.Reporting.TextBox()
        Me.txtDisc23_2 = New Telerik.Reporting.TextBox()
        Me.TextBox305 = New Telerik.Reporting.TextBox()
        Me.txtDisc24_2 = New Telerik.Reporting.TextBox()
        Me.TextBox306 = New Telerik.Reporting.TextBox()
        Me.txtDisc25_2 = New Telerik.Reporting.TextBox()
        Me.TextBox307 = New Telerik.Reporting.TextBox()
        Me.txtDisc26_2 = New Telerik.Reporting.TextBox()
        Me.TextBox308 = New Telerik.Reporting.TextBox()
        Me.txtDisc27_2 = New Telerik.Reporting.TextBox()
        Me.TextBox309 = New Telerik.Reporting.TextBox()
        Me.txtDisc28_2 = New Telerik.Reporting.TextBox()
        Me.TextBox310 = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        Me.Table7 = New Telerik.Reporting.Table()
        Me.TextBox311 = New Telerik.Reporting.TextBox()
        Me.TextBox312 = New Telerik.Reporting.TextBox()
        Me.TextBox313 = New Telerik.Reporting.TextBox()
        Me.TextBox314 = New Telerik.Reporting.TextBox()
        Me.TextBox315 = New Telerik.Reporting.TextBox()
        Me.TextBox316 = New Telerik.Reporting.TextBox()
        Me.TextBox317 = New Telerik.Reporting.TextBox()
        Me.TextBox318 = New Telerik.Reporting.TextBox()
        Me.TextBox319 = New Telerik.Reporting.TextBox()
        Me.TextBox320 = New Telerik.Reporting.TextBox()
        Me.TextBox321 = New Telerik.Reporting.TextBox()
        Me.TextBox322 = New Telerik.Reporting.TextBox()
        Me.TextBox323 = New Telerik.Reporting.TextBox()
        Me.TextBox324 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_3 = New Telerik.Reporting.TextBox()
        Me.TextBox325 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_3 = New Telerik.Reporting.TextBox()
        Me.TextBox326 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_3 = New Telerik.Reporting.TextBox()
        Me.TextBox327 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_3 = New Telerik.Reporting.TextBox()
        Me.TextBox342 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_3 = New Telerik.Reporting.TextBox()
        Me.TextBox343 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_3 = New Telerik.Reporting.TextBox()
        Me.TextBox344 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_3 = New Telerik.Reporting.TextBox()
        Me.TextBox345 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_3 = New Telerik.Reporting.TextBox()
        Me.TextBox346 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_3 = New Telerik.Reporting.TextBox()
        Me.TextBox347 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_3 = New Telerik.Reporting.TextBox()
        Me.TextBox348 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_3 = New Telerik.Reporting.TextBox()
        Me.TextBox349 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_3 = New Telerik.Reporting.TextBox()
        Me.TextBox350 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_3 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_3 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.Table8 = New Telerik.Reporting.Table()
        Me.TextBox353 = New Telerik.Reporting.TextBox()
        Me.TextBox354 = New Telerik.Reporting.TextBox()
        Me.TextBox355 = New Telerik.Reporting.TextBox()
        Me.TextBox356 = New Telerik.Reporting.TextBox()
        Me.txtDisc15_3 = New Telerik.Reporting.TextBox()
        Me.TextBox357 = New Telerik.Reporting.TextBox()
        Me.txtDisc16_3 = New Telerik.Reporting.TextBox()
        Me.TextBox358 = New Telerik.Reporting.TextBox()
        Me.txtDisc17_3 = New Telerik.Reporting.TextBox()
        Me.TextBox359 = New Telerik.Reporting.TextBox()
        Me.txtDisc18_3 = New Telerik.Reporting.TextBox()
        Me.TextBox360 = New Telerik.Reporting.TextBox()
        Me.txtDisc19_3 = New Telerik.Reporting.TextBox()
        Me.TextBox361 = New Telerik.Reporting.TextBox()
        Me.txtDisc20_3 = New Telerik.Reporting.TextBox()
        Me.TextBox401 = New Telerik.Reporting.TextBox()
        Me.txtDisc21_3 = New Telerik.Reporting.TextBox()
        Me.TextBox400 = New Telerik.Reporting.TextBox()
        Me.txtDisc22_3 = New Telerik.Reporting.TextBox()
        Me.TextBox399 = New Telerik.Reporting.TextBox()
        Me.txtDisc23_3 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtDisc24_3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtDisc25_3 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtDisc26_3 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtDisc27_3 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtDisc28_3 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.Table9 = New Telerik.Reporting.Table()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_4 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_4 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_4 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_4 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_4 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_4 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_4 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_4 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_4 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_4 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_4 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_4 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.Table10 = New Telerik.Reporting.Table()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_11 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_11 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_11 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_11 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_11 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_11 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_11 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_11 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_11 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_11 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_11 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_11 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table11 = New Telerik.Reporting.Table()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_5 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_5 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_5 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_5 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_5 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_5 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_5 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_5 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_5 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_5 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_5 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_5 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_5 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_5 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.Table12 = New Telerik.Reporting.Table()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_8 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_8 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_8 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_8 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_8 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_8 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_8 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_8 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_8 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_8 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_8 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_8 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_8 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_8 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.Table13 = New Telerik.Reporting.Table()
        Me.TextBox553 = New Telerik.Reporting.TextBox()
        Me.TextBox554 = New Telerik.Reporting.TextBox()
        Me.TextBox555 = New Telerik.Reporting.TextBox()
        Me.TextBox557 = New Telerik.Reporting.TextBox()
        Me.TextBox559 = New Telerik.Reporting.TextBox()
        Me.TextBox560 = New Telerik.Reporting.TextBox()
        Me.TextBox561 = New Telerik.Reporting.TextBox()
        Me.TextBox562 = New Telerik.Reporting.TextBox()
        Me.TextBox563 = New Telerik.Reporting.TextBox()
        Me.TextBox564 = New Telerik.Reporting.TextBox()
        Me.TextBox565 = New Telerik.Reporting.TextBox()
        Me.TextBox566 = New Telerik.Reporting.TextBox()
        Me.TextBox567 = New Telerik.Reporting.TextBox()
        Me.TextBox568 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_6 = New Telerik.Reporting.TextBox()
        Me.TextBox569 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_6 = New Telerik.Reporting.TextBox()
        Me.TextBox570 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_6 = New Telerik.Reporting.TextBox()
        Me.TextBox571 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_6 = New Telerik.Reporting.TextBox()
        Me.TextBox572 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_6 = New Telerik.Reporting.TextBox()
        Me.TextBox573 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_6 = New Telerik.Reporting.TextBox()
        Me.TextBox574 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_6 = New Telerik.Reporting.TextBox()
        Me.TextBox575 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_6 = New Telerik.Reporting.TextBox()
        Me.TextBox576 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_6 = New Telerik.Reporting.TextBox()
        Me.TextBox577 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_6 = New Telerik.Reporting.TextBox()
        Me.TextBox578 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_6 = New Telerik.Reporting.TextBox()
        Me.TextBox579 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_6 = New Telerik.Reporting.TextBox()
        Me.TextBox580 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_6 = New Telerik.Reporting.TextBox()
        Me.TextBox581 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_6 = New Telerik.Reporting.TextBox()
        Me.TextBox582 = New Telerik.Reporting.TextBox()
        Me.Table14 = New Telerik.Reporting.Table()
        Me.TextBox583 = New Telerik.Reporting.TextBox()
        Me.TextBox584 = New Telerik.Reporting.TextBox()
        Me.TextBox585 = New Telerik.Reporting.TextBox()
        Me.TextBox586 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_9 = New Telerik.Reporting.TextBox()
        Me.TextBox587 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_9 = New Telerik.Reporting.TextBox()
        Me.TextBox588 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_9 = New Telerik.Reporting.TextBox()
        Me.TextBox589 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_9 = New Telerik.Reporting.TextBox()
        Me.TextBox590 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_9 = New Telerik.Reporting.TextBox()
        Me.TextBox591 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_9 = New Telerik.Reporting.TextBox()
        Me.TextBox592 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_9 = New Telerik.Reporting.TextBox()
        Me.TextBox593 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_9 = New Telerik.Reporting.TextBox()
        Me.TextBox595 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_9 = New Telerik.Reporting.TextBox()
        Me.TextBox596 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_9 = New Telerik.Reporting.TextBox()
        Me.TextBox597 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_9 = New Telerik.Reporting.TextBox()
        Me.TextBox598 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_9 = New Telerik.Reporting.TextBox()
        Me.TextBox599 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_9 = New Telerik.Reporting.TextBox()
        Me.TextBox614 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_9 = New Telerik.Reporting.TextBox()
        Me.TextBox615 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.Table15 = New Telerik.Reporting.Table()
        Me.TextBox616 = New Telerik.Reporting.TextBox()
        Me.TextBox617 = New Telerik.Reporting.TextBox()
        Me.TextBox618 = New Telerik.Reporting.TextBox()
        Me.TextBox619 = New Telerik.Reporting.TextBox()
        Me.TextBox620 = New Telerik.Reporting.TextBox()
        Me.TextBox621 = New Telerik.Reporting.TextBox()
        Me.TextBox622 = New Telerik.Reporting.TextBox()
        Me.TextBox623 = New Telerik.Reporting.TextBox()
        Me.TextBox624 = New Telerik.Reporting.TextBox()
        Me.TextBox625 = New Telerik.Reporting.TextBox()
        Me.TextBox626 = New Telerik.Reporting.TextBox()
        Me.TextBox627 = New Telerik.Reporting.TextBox()
        Me.TextBox628 = New Telerik.Reporting.TextBox()
        Me.TextBox629 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_7 = New Telerik.Reporting.TextBox()
        Me.TextBox630 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_7 = New Telerik.Reporting.TextBox()
        Me.TextBox631 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_7 = New Telerik.Reporting.TextBox()
        Me.TextBox632 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_7 = New Telerik.Reporting.TextBox()
        Me.TextBox633 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_7 = New Telerik.Reporting.TextBox()
        Me.TextBox605 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_7 = New Telerik.Reporting.TextBox()
        Me.TextBox606 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_7 = New Telerik.Reporting.TextBox()
        Me.TextBox607 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_7 = New Telerik.Reporting.TextBox()
        Me.TextBox608 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_7 = New Telerik.Reporting.TextBox()
        Me.TextBox609 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_7 = New Telerik.Reporting.TextBox()
        Me.TextBox610 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_7 = New Telerik.Reporting.TextBox()
        Me.TextBox374 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_7 = New Telerik.Reporting.TextBox()
        Me.TextBox375 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_7 = New Telerik.Reporting.TextBox()
        Me.TextBox376 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_7 = New Telerik.Reporting.TextBox()
        Me.TextBox377 = New Telerik.Reporting.TextBox()
        Me.Table16 = New Telerik.Reporting.Table()
        Me.TextBox378 = New Telerik.Reporting.TextBox()
        Me.TextBox379 = New Telerik.Reporting.TextBox()
        Me.TextBox380 = New Telerik.Reporting.TextBox()
        Me.TextBox381 = New Telerik.Reporting.TextBox()
        Me.txtDisc1_10 = New Telerik.Reporting.TextBox()
        Me.TextBox382 = New Telerik.Reporting.TextBox()
        Me.txtDisc2_10 = New Telerik.Reporting.TextBox()
        Me.TextBox383 = New Telerik.Reporting.TextBox()
        Me.txtDisc3_10 = New Telerik.Reporting.TextBox()
        Me.TextBox384 = New Telerik.Reporting.TextBox()
        Me.txtDisc4_10 = New Telerik.Reporting.TextBox()
        Me.TextBox385 = New Telerik.Reporting.TextBox()
        Me.txtDisc5_10 = New Telerik.Reporting.TextBox()
        Me.TextBox427 = New Telerik.Reporting.TextBox()
        Me.txtDisc6_10 = New Telerik.Reporting.TextBox()
        Me.TextBox428 = New Telerik.Reporting.TextBox()
        Me.txtDisc7_10 = New Telerik.Reporting.TextBox()
        Me.TextBox429 = New Telerik.Reporting.TextBox()
        Me.txtDisc8_10 = New Telerik.Reporting.TextBox()
        Me.TextBox331 = New Telerik.Reporting.TextBox()
        Me.txtDisc9_10 = New Telerik.Reporting.TextBox()
        Me.TextBox332 = New Telerik.Reporting.TextBox()
        Me.txtDisc10_10 = New Telerik.Reporting.TextBox()
        Me.TextBox333 = New Telerik.Reporting.TextBox()
        Me.txtDisc11_10 = New Telerik.Reporting.TextBox()
        Me.TextBox334 = New Telerik.Reporting.TextBox()
        Me.txtDisc12_10 = New Telerik.Reporting.TextBox()
        Me.TextBox335 = New Telerik.Reporting.TextBox()
        Me.txtDisc13_10 = New Telerik.Reporting.TextBox()
        Me.TextBox336 = New Telerik.Reporting.TextBox()
        Me.txtDisc14_10 = New Telerik.Reporting.TextBox()
        Me.TextBox337 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.Panel16 = New Telerik.Reporting.Panel()
        Me.TextBox338 = New Telerik.Reporting.TextBox()
        Me.TextBox339 = New Telerik.Reporting.TextBox()
        Me.TextBox340 = New Telerik.Reporting.TextBox()
        Me.TextBox341 = New Telerik.Reporting.TextBox()
        Me.TextBox362 = New Telerik.Reporting.TextBox()
        Me.TextBox363 = New Telerik.Reporting.TextBox()
        Me.TextBox364 = New Telerik.Reporting.TextBox()
        Me.TextBox365 = New Telerik.Reporting.TextBox()
        Me.TextBox368 = New Telerik.Reporting.TextBox()
        Me.TextBox369 = New Telerik.Reporting.TextBox()
        Me.TextBox370 = New Telerik.Reporting.TextBox()
        Me.TextBox367 = New Telerik.Reporting.TextBox()
        Me.TextBox371 = New Telerik.Reporting.TextBox()
        Me.TextBox372 = New Telerik.Reporting.TextBox()
        Me.TextBox373 = New Telerik.Reporting.TextBox()
        Me.TextBox386 = New Telerik.Reporting.TextBox()
        Me.TextBox388 = New Telerik.Reporting.TextBox()
        Me.TextBox389 = New Telerik.Reporting.TextBox()
        Me.TextBox390 = New Telerik.Reporting.TextBox()
        Me.TextBox483 = New Telerik.Reporting.TextBox()
        Me.TextBox484 = New Telerik.Reporting.TextBox()
        Me.TextBox485 = New Telerik.Reporting.TextBox()
        Me.TextBox486 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox487 = New Telerik.Reporting.TextBox()
        Me.TextBox488 = New Telerik.Reporting.TextBox()
        Me.TextBox489 = New Telerik.Reporting.TextBox()
        Me.TextBox490 = New Telerik.Reporting.TextBox()
        Me.TextBox491 = New Telerik.Reporting.TextBox()
        Me.TextBox492 = New Telerik.Reporting.TextBox()
        Me.TextBox493 = New Telerik.Reporting.TextBox()
        Me.TextBox494 = New Telerik.Reporting.TextBox()
        Me.TextBox495 = New Telerik.Reporting.TextBox()
        Me.TextBox496 = New Telerik.Reporting.TextBox()
        Me.TextBox497 = New Telerik.Reporting.TextBox()
        Me.TextBox498 = New Telerik.Reporting.TextBox()
        Me.TextBox499 = New Telerik.Reporting.TextBox()
        Me.TextBox500 = New Telerik.Reporting.TextBox()
        Me.TextBox501 = New Telerik.Reporting.TextBox()
        Me.TextBox503 = New Telerik.Reporting.TextBox()
        Me.TextBox504 = New Telerik.Reporting.TextBox()
        Me.TextBox505 = New Telerik.Reporting.TextBox()
        Me.TextBox506 = New Telerik.Reporting.TextBox()
        Me.TextBox507 = New Telerik.Reporting.TextBox()
        Me.TextBox508 = New Telerik.Reporting.TextBox()
        Me.TextBox509 = New Telerik.Reporting.TextBox()
        Me.TextBox510 = New Telerik.Reporting.TextBox()
        Me.TextBox511 = New Telerik.Reporting.TextBox()
        Me.TextBox512 = New Telerik.Reporting.TextBox()
        Me.TextBox513 = New Telerik.Reporting.TextBox()
        Me.TextBox514 = New Telerik.Reporting.TextBox()
        Me.TextBox515 = New Telerik.Reporting.TextBox()
        Me.TextBox516 = New Telerik.Reporting.TextBox()
        Me.TextBox517 = New Telerik.Reporting.TextBox()
        Me.TextBox518 = New Telerik.Reporting.TextBox()
        Me.TextBox519 = New Telerik.Reporting.TextBox()
        Me.TextBox521 = New Telerik.Reporting.TextBox()
        Me.TextBox556 = New Telerik.Reporting.TextBox()
        Me.TextBox538 = New Telerik.Reporting.TextBox()
        Me.TextBox522 = New Telerik.Reporting.TextBox()
        Me.TextBox523 = New Telerik.Reporting.TextBox()
        Me.TextBox524 = New Telerik.Reporting.TextBox()
        Me.TextBox537 = New Telerik.Reporting.TextBox()
        Me.TextBox539 = New Telerik.Reporting.TextBox()
        Me.TextBox540 = New Telerik.Reporting.TextBox()
        Me.TextBox541 = New Telerik.Reporting.TextBox()
        Me.TextBox542 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox543 = New Telerik.Reporting.TextBox()
        Me.TextBox544 = New Telerik.Reporting.TextBox()
        Me.TextBox545 = New Telerik.Reporting.TextBox()
        Me.TextBox546 = New Telerik.Reporting.TextBox()
        Me.TextBox547 = New Telerik.Reporting.TextBox()
        Me.TextBox548 = New Telerik.Reporting.TextBox()
        Me.TextBox549 = New Telerik.Reporting.TextBox()
        Me.TextBox550 = New Telerik.Reporting.TextBox()
        Me.TextBox551 = New Telerik.Reporting.TextBox()
        Me.TextBox552 = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.TextBox716 = New Telerik.Reporting.TextBox()
        Me.TextBox717 = New Telerik.Reporting.TextBox()
        Me.TextBox718 = New Telerik.Reporting.TextBox()
        Me.TextBox719 = New Telerik.Reporting.TextBox()
        Me.TextBox720 = New Telerik.Reporting.TextBox()
        Me.TextBox721 = New Telerik.Reporting.TextBox()
        Me.TextBox722 = New Telerik.Reporting.TextBox()
        Me.TextBox723 = New Telerik.Reporting.TextBox()
        Me.TextBox724 = New Telerik.Reporting.TextBox()
        Me.TextBox725 = New Telerik.Reporting.TextBox()
        Me.TextBox726 = New Telerik.Reporting.TextBox()
        Me.TextBox727 = New Telerik.Reporting.TextBox()
        Me.TextBox728 = New Telerik.Reporting.TextBox()
        Me.TextBox729 = New Telerik.Reporting.TextBox()
        Me.TextBox730 = New Telerik.Reporting.TextBox()
        Me.TextBox423 = New Telerik.Reporting.TextBox()
        Me.TextBox441 = New Telerik.Reporting.TextBox()
        Me.TextBox253 = New Telerik.Reporting.TextBox()
        Me.TextBox254 = New Telerik.Reporting.TextBox()
        Me.TextBox255 = New Telerik.Reporting.TextBox()
        Me.TextBox256 = New Telerik.Reporting.TextBox()
        Me.TextBox276 = New Telerik.Reporting.TextBox()
        Me.TextBox277 = New Telerik.Reporting.TextBox()
        Me.TextBox278 = New Telerik.Reporting.TextBox()
        Me.TextBox279 = New Telerik.Reporting.TextBox()
        Me.TextBox280 = New Telerik.Reporting.TextBox()
        Me.TextBox281 = New Telerik.Reporting.TextBox()
        Me.TextBox282 = New Telerik.Reporting.TextBox()
        Me.TextBox283 = New Telerik.Reporting.TextBox()
        Me.TextBox328 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox330 = New Telerik.Reporting.TextBox()
        Me.TextBox329 = New Telerik.Reporting.TextBox()
        Me.TextBox432 = New Telerik.Reporting.TextBox()
        Me.TextBox433 = New Telerik.Reporting.TextBox()
        Me.TextBox434 = New Telerik.Reporting.TextBox()
        Me.TextBox435 = New Telerik.Reporting.TextBox()
        Me.TextBox436 = New Telerik.Reporting.TextBox()
        Me.TextBox437 = New Telerik.Reporting.TextBox()
        Me.TextBox438 = New Telerik.Reporting.TextBox()
        Me.TextBox439 = New Telerik.Reporting.TextBox()
        Me.TextBox440 = New Telerik.Reporting.TextBox()
        Me.TextBox464 = New Telerik.Reporting.TextBox()
        Me.TextBox468 = New Telerik.Reporting.TextBox()
        Me.TextBox469 = New Telerik.Reporting.TextBox()
        Me.TextBox470 = New Telerik.Reporting.TextBox()
        Me.TextBox471 = New Telerik.Reporting.TextBox()
        Me.TextBox472 = New Telerik.Reporting.TextBox()
        Me.TextBox473 = New Telerik.Reporting.TextBox()
        Me.TextBox474 = New Telerik.Reporting.TextBox()
        Me.TextBox475 = New Telerik.Reporting.TextBox()
        Me.TextBox476 = New Telerik.Reporting.TextBox()
        Me.TextBox477 = New Telerik.Reporting.TextBox()
        Me.TextBox531 = New Telerik.Reporting.TextBox()
        Me.TextBox532 = New Telerik.Reporting.TextBox()
        Me.TextBox533 = New Telerik.Reporting.TextBox()
        Me.TextBox534 = New Telerik.Reporting.TextBox()
        Me.TextBox535 = New Telerik.Reporting.TextBox()
        Me.TextBox536 = New Telerik.Reporting.TextBox()
        Me.Panel17 = New Telerik.Reporting.Panel()
        Me.TextBox558 = New Telerik.Reporting.TextBox()
        Me.TextBox594 = New Telerik.Reporting.TextBox()
        Me.TextBox600 = New Telerik.Reporting.TextBox()
        Me.TextBox601 = New Telerik.Reporting.TextBox()
        Me.TextBox602 = New Telerik.Reporting.TextBox()
        Me.TextBox603 = New Telerik.Reporting.TextBox()
        Me.TextBox604 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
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
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox398 = New Telerik.Reporting.TextBox()
        Me.TextBox397 = New Telerik.Reporting.TextBox()
        Me.TextBox396 = New Telerik.Reporting.TextBox()
        Me.TextBox395 = New Telerik.Reporting.TextBox()
        Me.TextBox394 = New Telerik.Reporting.TextBox()
        Me.TextBox393 = New Telerik.Reporting.TextBox()
        Me.TextBox392 = New Telerik.Reporting.TextBox()
        Me.TextBox391 = New Telerik.Reporting.TextBox()
        Me.TextBox387 = New Telerik.Reporting.TextBox()
        Me.TextBox366 = New Telerik.Reporting.TextBox()
        Me.TextBox252 = New Telerik.Reporting.TextBox()
        Me.TextBox251 = New Telerik.Reporting.TextBox()
        Me.TextBox402 = New Telerik.Reporting.TextBox()
        Me.TextBox403 = New Telerik.Reporting.TextBox()
        Me.TextBox404 = New Telerik.Reporting.TextBox()
        Me.TextBox405 = New Telerik.Reporting.TextBox()
        Me.TextBox406 = New Telerik.Reporting.TextBox()
        Me.TextBox407 = New Telerik.Reporting.TextBox()
        Me.TextBox408 = New Telerik.Reporting.TextBox()
        Me.TextBox409 = New Telerik.Reporting.TextBox()
        Me.TextBox410 = New Telerik.Reporting.TextBox()
        Me.TextBox411 = New Telerik.Reporting.TextBox()
        Me.TextBox412 = New Telerik.Reporting.TextBox()
        Me.TextBox413 = New Telerik.Reporting.TextBox()
        Me.TextBox414 = New Telerik.Reporting.TextBox()
        Me.TextBox415 = New Telerik.Reporting.TextBox()
        Me.TextBox416 = New Telerik.Reporting.TextBox()
        Me.TextBox417 = New Telerik.Reporting.TextBox()
        Me.TextBox418 = New Telerik.Reporting.TextBox()
        Me.TextBox419 = New Telerik.Reporting.TextBox()
        Me.TextBox420 = New Telerik.Reporting.TextBox()
        Me.TextBox421 = New Telerik.Reporting.TextBox()
        Me.TextBox422 = New Telerik.Reporting.TextBox()
        Me.TextBox424 = New Telerik.Reporting.TextBox()
        Me.TextBox425 = New Telerik.Reporting.TextBox()
        Me.TextBox426 = New Telerik.Reporting.TextBox()
        Me.TextBox442 = New Telerik.Reporting.TextBox()
        Me.TextBox443 = New Telerik.Reporting.TextBox()
        Me.TextBox445 = New Telerik.Reporting.TextBox()
        Me.TextBox446 = New Telerik.Reporting.TextBox()
        Me.TextBox447 = New Telerik.Reporting.TextBox()
        Me.TextBox448 = New Telerik.Reporting.TextBox()
        Me.TextBox449 = New Telerik.Reporting.TextBox()
        Me.TextBox450 = New Telerik.Reporting.TextBox()
        Me.TextBox451 = New Telerik.Reporting.TextBox()
        Me.TextBox452 = New Telerik.Reporting.TextBox()
        Me.TextBox453 = New Telerik.Reporting.TextBox()
        Me.TextBox454 = New Telerik.Reporting.TextBox()
        Me.TextBox455 = New Telerik.Reporting.TextBox()
        Me.TextBox456 = New Telerik.Reporting.TextBox()
        Me.TextBox457 = New Telerik.Reporting.TextBox()
        Me.TextBox458 = New Telerik.Reporting.TextBox()
        Me.TextBox459 = New Telerik.Reporting.TextBox()
        Me.TextBox460 = New Telerik.Reporting.TextBox()
        Me.TextBox461 = New Telerik.Reporting.TextBox()
        Me.TextBox462 = New Telerik.Reporting.TextBox()
        Me.TextBox463 = New Telerik.Reporting.TextBox()
        Me.TextBox465 = New Telerik.Reporting.TextBox()
        Me.TextBox466 = New Telerik.Reporting.TextBox()
        Me.TextBox467 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox221 = New Telerik.Reporting.TextBox()
        Me.TextBox222 = New Telerik.Reporting.TextBox()
        Me.TextBox223 = New Telerik.Reporting.TextBox()
        Me.TextBox224 = New Telerik.Reporting.TextBox()
        Me.TextBox225 = New Telerik.Reporting.TextBox()
        Me.TextBox226 = New Telerik.Reporting.TextBox()
        Me.TextBox227 = New Telerik.Reporting.TextBox()
        Me.TextBox228 = New Telerik.Reporting.TextBox()
        Me.TextBox229 = New Telerik.Reporting.TextBox()
        Me.TextBox230 = New Telerik.Reporting.TextBox()
        Me.TextBox231 = New Telerik.Reporting.TextBox()
        Me.TextBox232 = New Telerik.Reporting.TextBox()
        Me.TextBox233 = New Telerik.Reporting.TextBox()
        Me.TextBox234 = New Telerik.Reporting.TextBox()
        Me.TextBox235 = New Telerik.Reporting.TextBox()
        Me.TextBox236 = New Telerik.Reporting.TextBox()
        Me.TextBox237 = New Telerik.Reporting.TextBox()
        Me.TextBox238 = New Telerik.Reporting.TextBox()
        Me.TextBox239 = New Telerik.Reporting.TextBox()
        Me.TextBox240 = New Telerik.Reporting.TextBox()
        Me.TextBox241 = New Telerik.Reporting.TextBox()
        Me.TextBox242 = New Telerik.Reporting.TextBox()
        Me.TextBox257 = New Telerik.Reporting.TextBox()
        Me.TextBox258 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.9R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.35R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.13R))
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.05R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.13R))
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtNomeTurma
        '
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.7R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoMinTrabalho, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.txtNomeEscola, Me.Shape1, Me.txtNomeCursoAnoInicioFim, Me.Shape2, Me.txtAnoLetivo, Me.txtNomeTurma})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox202
        '
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox202.Style.Font.Bold = True
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Value = "N.º"
        '
        'TextBox203
        '
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "= Fields.NumOrdem"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.Font.Bold = True
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "Processo"
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.Value = "= Fields.NumProcesso"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox206.Style.Font.Bold = True
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.Value = "Nome"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.Value = "= Fields.Nome"
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox208.Style.Font.Bold = True
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.Value = "Idade"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "= Fields.Idade"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox210.Style.Font.Bold = True
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox210.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox210.Value = "ASE"
        '
        'TextBox211
        '
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox211.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox211.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox211.Value = "= Fields.ASE"
        '
        'TextBox212
        '
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox212.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox212.Style.Font.Bold = True
        Me.TextBox212.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox212.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox212.Value = "NEE"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Fields.NEE"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox214.Style.Font.Bold = True
        Me.TextBox214.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox214.Value = "Rep."
        '
        'TextBox215
        '
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "= Fields.Repetente"
        '
        'txtDisc1
        '
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1.Style.Font.Bold = True
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1.Value = ""
        '
        'TextBox216
        '
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox216.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox216.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox216.Value = "= Fields.Disc1"
        '
        'txtDisc2
        '
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2.Style.Font.Bold = True
        Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2.Value = ""
        '
        'TextBox217
        '
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox217.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox217.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox217.Value = "= Fields.Disc2"
        '
        'txtDisc3
        '
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3.Style.Font.Bold = True
        Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3.Value = ""
        '
        'TextBox218
        '
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.Value = "= Fields.Disc3"
        '
        'txtDisc4
        '
        Me.txtDisc4.Name = "txtDisc4"
        Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4.Style.Font.Bold = True
        Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4.Value = ""
        '
        'TextBox219
        '
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox219.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox219.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox219.Value = "= Fields.Disc4"
        '
        'txtDisc5
        '
        Me.txtDisc5.Name = "txtDisc5"
        Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5.Style.Font.Bold = True
        Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5.Value = ""
        '
        'TextBox220
        '
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox220.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox220.Value = "= Fields.Disc5"
        '
        'txtDisc6
        '
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6.Style.Font.Bold = True
        Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6.Value = ""
        '
        'TextBox259
        '
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "= Fields.Disc6"
        '
        'txtDisc7
        '
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7.Style.Font.Bold = True
        Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7.Value = ""
        '
        'TextBox260
        '
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "= Fields.Disc7"
        '
        'txtDisc8
        '
        Me.txtDisc8.Name = "txtDisc8"
        Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8.Style.Font.Bold = True
        Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8.Value = ""
        '
        'TextBox261
        '
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "= Fields.Disc8"
        '
        'txtDisc9
        '
        Me.txtDisc9.Name = "txtDisc9"
        Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9.Style.Font.Bold = True
        Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9.Value = ""
        '
        'TextBox262
        '
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.Value = "= Fields.Disc9"
        '
        'txtDisc10
        '
        Me.txtDisc10.Name = "txtDisc10"
        Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10.Style.Font.Bold = True
        Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10.Value = ""
        '
        'TextBox263
        '
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.Value = "= Fields.Disc10"
        '
        'txtDisc11
        '
        Me.txtDisc11.Name = "txtDisc11"
        Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11.Style.Font.Bold = True
        Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11.Value = ""
        '
        'TextBox264
        '
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.Value = "= Fields.Disc11"
        '
        'txtDisc12
        '
        Me.txtDisc12.Name = "txtDisc12"
        Me.txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12.Style.Font.Bold = True
        Me.txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12.Value = ""
        '
        'TextBox265
        '
        Me.TextBox265.Name = "TextBox265"
        Me.TextBox265.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox265.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox265.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox265.Value = "= Fields.Disc12"
        '
        'txtDisc13
        '
        Me.txtDisc13.Name = "txtDisc13"
        Me.txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13.Style.Font.Bold = True
        Me.txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13.Value = ""
        '
        'TextBox266
        '
        Me.TextBox266.Name = "TextBox266"
        Me.TextBox266.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox266.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox266.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox266.Value = "= Fields.Disc13"
        '
        'txtDisc14
        '
        Me.txtDisc14.Name = "txtDisc14"
        Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14.Style.Font.Bold = True
        Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14.Value = ""
        '
        'TextBox267
        '
        Me.TextBox267.Name = "TextBox267"
        Me.TextBox267.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox267.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox267.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox267.Value = "= Fields.Disc14"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox203)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox205)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox207)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox209)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox211)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox213)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox215)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox216)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox217)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox218)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox219)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox220)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox259)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox260)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox261)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox262)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox263)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox264)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox265)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox266)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox267)
        tableGroup1.Name = "group1"
        tableGroup1.ReportItem = Me.TextBox202
        Me.Table1.ColumnGroups.Add(tableGroup1)
        tableGroup2.Name = "group2"
        tableGroup2.ReportItem = Me.TextBox204
        Me.Table1.ColumnGroups.Add(tableGroup2)
        tableGroup3.Name = "group3"
        tableGroup3.ReportItem = Me.TextBox206
        Me.Table1.ColumnGroups.Add(tableGroup3)
        tableGroup4.Name = "group4"
        tableGroup4.ReportItem = Me.TextBox208
        Me.Table1.ColumnGroups.Add(tableGroup4)
        tableGroup5.Name = "group5"
        tableGroup5.ReportItem = Me.TextBox210
        Me.Table1.ColumnGroups.Add(tableGroup5)
        tableGroup6.Name = "group6"
        tableGroup6.ReportItem = Me.TextBox212
        Me.Table1.ColumnGroups.Add(tableGroup6)
        tableGroup7.Name = "group7"
        tableGroup7.ReportItem = Me.TextBox214
        Me.Table1.ColumnGroups.Add(tableGroup7)
        tableGroup8.Name = "group8"
        tableGroup8.ReportItem = Me.txtDisc1
        Me.Table1.ColumnGroups.Add(tableGroup8)
        tableGroup9.Name = "group9"
        tableGroup9.ReportItem = Me.txtDisc2
        Me.Table1.ColumnGroups.Add(tableGroup9)
        tableGroup10.Name = "group10"
        tableGroup10.ReportItem = Me.txtDisc3
        Me.Table1.ColumnGroups.Add(tableGroup10)
        tableGroup11.Name = "group11"
        tableGroup11.ReportItem = Me.txtDisc4
        Me.Table1.ColumnGroups.Add(tableGroup11)
        tableGroup12.Name = "group12"
        tableGroup12.ReportItem = Me.txtDisc5
        Me.Table1.ColumnGroups.Add(tableGroup12)
        tableGroup13.Name = "group13"
        tableGroup13.ReportItem = Me.txtDisc6
        Me.Table1.ColumnGroups.Add(tableGroup13)
        tableGroup14.Name = "group14"
        tableGroup14.ReportItem = Me.txtDisc7
        Me.Table1.ColumnGroups.Add(tableGroup14)
        tableGroup15.Name = "group15"
        tableGroup15.ReportItem = Me.txtDisc8
        Me.Table1.ColumnGroups.Add(tableGroup15)
        tableGroup16.Name = "group16"
        tableGroup16.ReportItem = Me.txtDisc9
        Me.Table1.ColumnGroups.Add(tableGroup16)
        tableGroup17.Name = "group17"
        tableGroup17.ReportItem = Me.txtDisc10
        Me.Table1.ColumnGroups.Add(tableGroup17)
        tableGroup18.Name = "group18"
        tableGroup18.ReportItem = Me.txtDisc11
        Me.Table1.ColumnGroups.Add(tableGroup18)
        tableGroup19.Name = "group19"
        tableGroup19.ReportItem = Me.txtDisc12
        Me.Table1.ColumnGroups.Add(tableGroup19)
        tableGroup20.Name = "group20"
        tableGroup20.ReportItem = Me.txtDisc13
        Me.Table1.ColumnGroups.Add(tableGroup20)
        tableGroup21.Name = "group21"
        tableGroup21.ReportItem = Me.txtDisc14
        Me.Table1.ColumnGroups.Add(tableGroup21)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox202, Me.TextBox204, Me.TextBox206, Me.TextBox208, Me.TextBox210, Me.TextBox212, Me.TextBox214, Me.txtDisc1, Me.txtDisc2, Me.txtDisc3, Me.txtDisc4, Me.txtDisc5, Me.txtDisc6, Me.txtDisc7, Me.txtDisc8, Me.txtDisc9, Me.txtDisc10, Me.txtDisc11, Me.txtDisc12, Me.txtDisc13, Me.txtDisc14, Me.TextBox203, Me.TextBox205, Me.TextBox207, Me.TextBox209, Me.TextBox211, Me.TextBox213, Me.TextBox215, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox219, Me.TextBox220, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup22.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup22.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup22)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox268
        '
        Me.TextBox268.Name = "TextBox268"
        Me.TextBox268.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox268.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox268.Style.Font.Bold = True
        Me.TextBox268.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox268.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox268.Value = "N.º"
        '
        'TextBox269
        '
        Me.TextBox269.Name = "TextBox269"
        Me.TextBox269.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox269.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox269.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox269.Value = "= Fields.NumOrdem"
        '
        'TextBox270
        '
        Me.TextBox270.Name = "TextBox270"
        Me.TextBox270.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox270.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox270.Style.Font.Bold = True
        Me.TextBox270.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox270.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox270.Value = "Nome"
        '
        'TextBox271
        '
        Me.TextBox271.Name = "TextBox271"
        Me.TextBox271.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox271.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox271.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox271.Value = "= Fields.Nome"
        '
        'txtDisc15
        '
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc15.Style.Font.Bold = True
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15.Value = ""
        '
        'TextBox272
        '
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "= Fields.Disc15"
        '
        'txtDisc16
        '
        Me.txtDisc16.Name = "txtDisc16"
        Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc16.Style.Font.Bold = True
        Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16.Value = ""
        '
        'TextBox273
        '
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = "= Fields.Disc16"
        '
        'txtDisc17
        '
        Me.txtDisc17.Name = "txtDisc17"
        Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc17.Style.Font.Bold = True
        Me.txtDisc17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc17.Value = ""
        '
        'TextBox274
        '
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "= Fields.Disc17"
        '
        'txtDisc18
        '
        Me.txtDisc18.Name = "txtDisc18"
        Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18.Style.Font.Bold = True
        Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc18.Value = ""
        '
        'TextBox275
        '
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "= Fields.Disc18"
        '
        'txtDisc19
        '
        Me.txtDisc19.Name = "txtDisc19"
        Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19.Style.Font.Bold = True
        Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19.Value = ""
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "= Fields.Disc19"
        '
        'txtDisc20
        '
        Me.txtDisc20.Name = "txtDisc20"
        Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20.Style.Font.Bold = True
        Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc20.Value = ""
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "= Fields.Disc20"
        '
        'txtDisc21
        '
        Me.txtDisc21.Name = "txtDisc21"
        Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21.Style.Font.Bold = True
        Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc21.Value = ""
        '
        'TextBox170
        '
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "= Fields.Disc21"
        '
        'txtDisc22
        '
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22.Style.Font.Bold = True
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22.Value = ""
        '
        'TextBox171
        '
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "= Fields.Disc22"
        '
        'txtDisc23
        '
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23.Style.Font.Bold = True
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23.Value = ""
        '
        'TextBox172
        '
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "= Fields.Disc23"
        '
        'txtDisc24
        '
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24.Style.Font.Bold = True
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24.Value = ""
        '
        'TextBox173
        '
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "= Fields.Disc24"
        '
        'txtDisc25
        '
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25.Style.Font.Bold = True
        Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25.Value = ""
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "= Fields.Disc25"
        '
        'txtDisc26
        '
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26.Style.Font.Bold = True
        Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26.Value = ""
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "= Fields.Disc26"
        '
        'txtDisc27
        '
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27.Style.Font.Bold = True
        Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27.Value = ""
        '
        'TextBox196
        '
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox196.Value = "= Fields.Disc27"
        '
        'txtDisc28
        '
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28.Style.Font.Bold = True
        Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28.Value = ""
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "= Fields.Disc28"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox269)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox271)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox272)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox273)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox274)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox275)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox168)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox169)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox171)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox172)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox173)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox192)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox195)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox196)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox197)
        tableGroup23.Name = "group23"
        tableGroup23.ReportItem = Me.TextBox268
        Me.Table2.ColumnGroups.Add(tableGroup23)
        tableGroup24.Name = "group24"
        tableGroup24.ReportItem = Me.TextBox270
        Me.Table2.ColumnGroups.Add(tableGroup24)
        tableGroup25.Name = "group25"
        tableGroup25.ReportItem = Me.txtDisc15
        Me.Table2.ColumnGroups.Add(tableGroup25)
        tableGroup26.Name = "group26"
        tableGroup26.ReportItem = Me.txtDisc16
        Me.Table2.ColumnGroups.Add(tableGroup26)
        tableGroup27.Name = "group27"
        tableGroup27.ReportItem = Me.txtDisc17
        Me.Table2.ColumnGroups.Add(tableGroup27)
        tableGroup28.Name = "group28"
        tableGroup28.ReportItem = Me.txtDisc18
        Me.Table2.ColumnGroups.Add(tableGroup28)
        tableGroup29.Name = "group29"
        tableGroup29.ReportItem = Me.txtDisc19
        Me.Table2.ColumnGroups.Add(tableGroup29)
        tableGroup30.Name = "group30"
        tableGroup30.ReportItem = Me.txtDisc20
        Me.Table2.ColumnGroups.Add(tableGroup30)
        tableGroup31.Name = "group31"
        tableGroup31.ReportItem = Me.txtDisc21
        Me.Table2.ColumnGroups.Add(tableGroup31)
        tableGroup32.Name = "group32"
        tableGroup32.ReportItem = Me.txtDisc22
        Me.Table2.ColumnGroups.Add(tableGroup32)
        tableGroup33.Name = "group33"
        tableGroup33.ReportItem = Me.txtDisc23
        Me.Table2.ColumnGroups.Add(tableGroup33)
        tableGroup34.Name = "group34"
        tableGroup34.ReportItem = Me.txtDisc24
        Me.Table2.ColumnGroups.Add(tableGroup34)
        tableGroup35.Name = "group35"
        tableGroup35.ReportItem = Me.txtDisc25
        Me.Table2.ColumnGroups.Add(tableGroup35)
        tableGroup36.Name = "group36"
        tableGroup36.ReportItem = Me.txtDisc26
        Me.Table2.ColumnGroups.Add(tableGroup36)
        tableGroup37.Name = "group37"
        tableGroup37.ReportItem = Me.txtDisc27
        Me.Table2.ColumnGroups.Add(tableGroup37)
        tableGroup38.Name = "group38"
        tableGroup38.ReportItem = Me.txtDisc28
        Me.Table2.ColumnGroups.Add(tableGroup38)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox268, Me.TextBox270, Me.txtDisc15, Me.txtDisc16, Me.txtDisc17, Me.txtDisc18, Me.txtDisc19, Me.txtDisc20, Me.txtDisc21, Me.txtDisc22, Me.txtDisc23, Me.txtDisc24, Me.txtDisc25, Me.txtDisc26, Me.txtDisc27, Me.txtDisc28, Me.TextBox269, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171, Me.TextBox172, Me.TextBox173, Me.TextBox192, Me.TextBox195, Me.TextBox196, Me.TextBox197})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        tableGroup39.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup39.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(tableGroup39)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Visible = False
        '
        'GroupFooterSection9
        '
        Me.GroupFooterSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.GroupFooterSection9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.GroupFooterSection9.Name = "GroupFooterSection9"
        Me.GroupFooterSection9.Visible = False
        '
        'TextBox198
        '
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.Font.Bold = True
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "N.º"
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "= Fields.NumOrdem"
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox200.Style.Font.Bold = True
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "Processo"
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Value = "= Fields.NumProcesso"
        '
        'TextBox243
        '
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox243.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox243.Style.Font.Bold = True
        Me.TextBox243.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox243.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox243.Value = "Nome"
        '
        'TextBox244
        '
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox244.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox244.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox244.Value = "= Fields.Nome"
        '
        'TextBox245
        '
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox245.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox245.Style.Font.Bold = True
        Me.TextBox245.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox245.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox245.Value = "Idade"
        '
        'TextBox246
        '
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox246.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox246.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox246.Value = "= Fields.Idade"
        '
        'TextBox247
        '
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox247.Style.Font.Bold = True
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "ASE"
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "= Fields.ASE"
        '
        'TextBox248
        '
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox248.Style.Font.Bold = True
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = "NEE"
        '
        'TextBox249
        '
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = "= Fields.NEE"
        '
        'TextBox250
        '
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox250.Style.Font.Bold = True
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = "Rep."
        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "= Fields.Repetente"
        '
        'txtDisc1_
        '
        Me.txtDisc1_.Name = "txtDisc1_"
        Me.txtDisc1_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_.Style.Font.Bold = True
        Me.txtDisc1_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_.Value = ""
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "= Fields.Disc1"
        '
        'txtDisc2_
        '
        Me.txtDisc2_.Name = "txtDisc2_"
        Me.txtDisc2_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_.Style.Font.Bold = True
        Me.txtDisc2_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_.Value = ""
        '
        'TextBox285
        '
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "= Fields.Disc2"
        '
        'txtDisc3_
        '
        Me.txtDisc3_.Name = "txtDisc3_"
        Me.txtDisc3_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_.Style.Font.Bold = True
        Me.txtDisc3_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_.Value = ""
        '
        'TextBox287
        '
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "= Fields.Disc3"
        '
        'txtDisc4_
        '
        Me.txtDisc4_.Name = "txtDisc4_"
        Me.txtDisc4_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_.Style.Font.Bold = True
        Me.txtDisc4_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_.Value = ""
        '
        'TextBox634
        '
        Me.TextBox634.Name = "TextBox634"
        Me.TextBox634.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox634.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox634.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox634.Value = "= Fields.Disc4"
        '
        'txtDisc5_
        '
        Me.txtDisc5_.Name = "txtDisc5_"
        Me.txtDisc5_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_.Style.Font.Bold = True
        Me.txtDisc5_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_.Value = ""
        '
        'TextBox635
        '
        Me.TextBox635.Name = "TextBox635"
        Me.TextBox635.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox635.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox635.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox635.Value = "= Fields.Disc5"
        '
        'txtDisc6_
        '
        Me.txtDisc6_.Name = "txtDisc6_"
        Me.txtDisc6_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_.Style.Font.Bold = True
        Me.txtDisc6_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_.Value = ""
        '
        'TextBox636
        '
        Me.TextBox636.Name = "TextBox636"
        Me.TextBox636.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox636.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox636.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox636.Value = "= Fields.Disc6"
        '
        'txtDisc7_
        '
        Me.txtDisc7_.Name = "txtDisc7_"
        Me.txtDisc7_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_.Style.Font.Bold = True
        Me.txtDisc7_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_.Value = ""
        '
        'TextBox637
        '
        Me.TextBox637.Name = "TextBox637"
        Me.TextBox637.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox637.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox637.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox637.Value = "= Fields.Disc7"
        '
        'txtDisc8_
        '
        Me.txtDisc8_.Name = "txtDisc8_"
        Me.txtDisc8_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_.Style.Font.Bold = True
        Me.txtDisc8_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_.Value = ""
        '
        'TextBox638
        '
        Me.TextBox638.Name = "TextBox638"
        Me.TextBox638.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox638.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox638.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox638.Value = "= Fields.Disc8"
        '
        'txtDisc9_
        '
        Me.txtDisc9_.Name = "txtDisc9_"
        Me.txtDisc9_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_.Style.Font.Bold = True
        Me.txtDisc9_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_.Value = ""
        '
        'TextBox639
        '
        Me.TextBox639.Name = "TextBox639"
        Me.TextBox639.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox639.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox639.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox639.Value = "= Fields.Disc9"
        '
        'txtDisc10_
        '
        Me.txtDisc10_.Name = "txtDisc10_"
        Me.txtDisc10_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_.Style.Font.Bold = True
        Me.txtDisc10_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_.Value = ""
        '
        'TextBox640
        '
        Me.TextBox640.Name = "TextBox640"
        Me.TextBox640.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox640.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox640.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox640.Value = "= Fields.Disc10"
        '
        'txtDisc11_
        '
        Me.txtDisc11_.Name = "txtDisc11_"
        Me.txtDisc11_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_.Style.Font.Bold = True
        Me.txtDisc11_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_.Value = ""
        '
        'TextBox641
        '
        Me.TextBox641.Name = "TextBox641"
        Me.TextBox641.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox641.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox641.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox641.Value = "= Fields.Disc11"
        '
        'txtDisc12_
        '
        Me.txtDisc12_.Name = "txtDisc12_"
        Me.txtDisc12_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_.Style.Font.Bold = True
        Me.txtDisc12_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_.Value = ""
        '
        'TextBox642
        '
        Me.TextBox642.Name = "TextBox642"
        Me.TextBox642.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox642.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox642.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox642.Value = "= Fields.Disc12"
        '
        'txtDisc13_
        '
        Me.txtDisc13_.Name = "txtDisc13_"
        Me.txtDisc13_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_.Style.Font.Bold = True
        Me.txtDisc13_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_.Value = ""
        '
        'TextBox643
        '
        Me.TextBox643.Name = "TextBox643"
        Me.TextBox643.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox643.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox643.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox643.Value = "= Fields.Disc13"
        '
        'txtDisc14_
        '
        Me.txtDisc14_.Name = "txtDisc14_"
        Me.txtDisc14_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_.Style.Font.Bold = True
        Me.txtDisc14_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_.Value = ""
        '
        'TextBox644
        '
        Me.TextBox644.Name = "TextBox644"
        Me.TextBox644.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox644.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox644.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox644.Value = "= Fields.Disc14"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox199)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox201)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox244)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox246)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox286)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox249)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox288)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox284)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox285)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox287)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox634)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox635)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox636)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox637)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox638)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox639)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox640)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox641)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox642)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox643)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox644)
        tableGroup40.Name = "group40"
        tableGroup40.ReportItem = Me.TextBox198
        Me.Table3.ColumnGroups.Add(tableGroup40)
        tableGroup41.Name = "group41"
        tableGroup41.ReportItem = Me.TextBox200
        Me.Table3.ColumnGroups.Add(tableGroup41)
        tableGroup42.Name = "group42"
        tableGroup42.ReportItem = Me.TextBox243
        Me.Table3.ColumnGroups.Add(tableGroup42)
        tableGroup43.Name = "group43"
        tableGroup43.ReportItem = Me.TextBox245
        Me.Table3.ColumnGroups.Add(tableGroup43)
        tableGroup44.Name = "group44"
        tableGroup44.ReportItem = Me.TextBox247
        Me.Table3.ColumnGroups.Add(tableGroup44)
        tableGroup45.Name = "group45"
        tableGroup45.ReportItem = Me.TextBox248
        Me.Table3.ColumnGroups.Add(tableGroup45)
        tableGroup46.Name = "group46"
        tableGroup46.ReportItem = Me.TextBox250
        Me.Table3.ColumnGroups.Add(tableGroup46)
        tableGroup47.Name = "group47"
        tableGroup47.ReportItem = Me.txtDisc1_
        Me.Table3.ColumnGroups.Add(tableGroup47)
        tableGroup48.Name = "group48"
        tableGroup48.ReportItem = Me.txtDisc2_
        Me.Table3.ColumnGroups.Add(tableGroup48)
        tableGroup49.Name = "group49"
        tableGroup49.ReportItem = Me.txtDisc3_
        Me.Table3.ColumnGroups.Add(tableGroup49)
        tableGroup50.Name = "group50"
        tableGroup50.ReportItem = Me.txtDisc4_
        Me.Table3.ColumnGroups.Add(tableGroup50)
        tableGroup51.Name = "group51"
        tableGroup51.ReportItem = Me.txtDisc5_
        Me.Table3.ColumnGroups.Add(tableGroup51)
        tableGroup52.Name = "group52"
        tableGroup52.ReportItem = Me.txtDisc6_
        Me.Table3.ColumnGroups.Add(tableGroup52)
        tableGroup53.Name = "group53"
        tableGroup53.ReportItem = Me.txtDisc7_
        Me.Table3.ColumnGroups.Add(tableGroup53)
        tableGroup54.Name = "group54"
        tableGroup54.ReportItem = Me.txtDisc8_
        Me.Table3.ColumnGroups.Add(tableGroup54)
        tableGroup55.Name = "group55"
        tableGroup55.ReportItem = Me.txtDisc9_
        Me.Table3.ColumnGroups.Add(tableGroup55)
        tableGroup56.Name = "group56"
        tableGroup56.ReportItem = Me.txtDisc10_
        Me.Table3.ColumnGroups.Add(tableGroup56)
        tableGroup57.Name = "group57"
        tableGroup57.ReportItem = Me.txtDisc11_
        Me.Table3.ColumnGroups.Add(tableGroup57)
        tableGroup58.Name = "group58"
        tableGroup58.ReportItem = Me.txtDisc12_
        Me.Table3.ColumnGroups.Add(tableGroup58)
        tableGroup59.Name = "group59"
        tableGroup59.ReportItem = Me.txtDisc13_
        Me.Table3.ColumnGroups.Add(tableGroup59)
        tableGroup60.Name = "group60"
        tableGroup60.ReportItem = Me.txtDisc14_
        Me.Table3.ColumnGroups.Add(tableGroup60)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox198, Me.TextBox200, Me.TextBox243, Me.TextBox245, Me.TextBox247, Me.TextBox248, Me.TextBox250, Me.txtDisc1_, Me.txtDisc2_, Me.txtDisc3_, Me.txtDisc4_, Me.txtDisc5_, Me.txtDisc6_, Me.txtDisc7_, Me.txtDisc8_, Me.txtDisc9_, Me.txtDisc10_, Me.txtDisc11_, Me.txtDisc12_, Me.txtDisc13_, Me.txtDisc14_, Me.TextBox199, Me.TextBox201, Me.TextBox244, Me.TextBox246, Me.TextBox286, Me.TextBox249, Me.TextBox288, Me.TextBox284, Me.TextBox285, Me.TextBox287, Me.TextBox634, Me.TextBox635, Me.TextBox636, Me.TextBox637, Me.TextBox638, Me.TextBox639, Me.TextBox640, Me.TextBox641, Me.TextBox642, Me.TextBox643, Me.TextBox644})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table3.Name = "Table3"
        tableGroup61.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup61.Name = "detailTableGroup"
        Me.Table3.RowGroups.Add(tableGroup61)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox645
        '
        Me.TextBox645.Name = "TextBox645"
        Me.TextBox645.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox645.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox645.Style.Font.Bold = True
        Me.TextBox645.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox645.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox645.Value = "N.º"
        '
        'TextBox646
        '
        Me.TextBox646.Name = "TextBox646"
        Me.TextBox646.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox646.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox646.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox646.Value = "= Fields.NumOrdem"
        '
        'TextBox647
        '
        Me.TextBox647.Name = "TextBox647"
        Me.TextBox647.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox647.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox647.Style.Font.Bold = True
        Me.TextBox647.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox647.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox647.Value = "Nome"
        '
        'TextBox648
        '
        Me.TextBox648.Name = "TextBox648"
        Me.TextBox648.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox648.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox648.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox648.Value = "= Fields.Nome"
        '
        'txtDisc15_
        '
        Me.txtDisc15_.Name = "txtDisc15_"
        Me.txtDisc15_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc15_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc15_.Style.Font.Bold = True
        Me.txtDisc15_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15_.Value = ""
        '
        'TextBox649
        '
        Me.TextBox649.Name = "TextBox649"
        Me.TextBox649.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox649.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox649.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox649.Value = "= Fields.Disc15"
        '
        'txtDisc16_
        '
        Me.txtDisc16_.Name = "txtDisc16_"
        Me.txtDisc16_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc16_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc16_.Style.Font.Bold = True
        Me.txtDisc16_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16_.Value = ""
        '
        'TextBox650
        '
        Me.TextBox650.Name = "TextBox650"
        Me.TextBox650.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox650.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox650.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox650.Value = "= Fields.Disc16"
        '
        'txtDisc17_
        '
        Me.txtDisc17_.Name = "txtDisc17_"
        Me.txtDisc17_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc17_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc17_.Style.Font.Bold = True
        Me.txtDisc17_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc17_.Value = ""
        '
        'TextBox651
        '
        Me.TextBox651.Name = "TextBox651"
        Me.TextBox651.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox651.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox651.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox651.Value = "= Fields.Disc17"
        '
        'txtDisc18_
        '
        Me.txtDisc18_.Name = "txtDisc18_"
        Me.txtDisc18_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc18_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18_.Style.Font.Bold = True
        Me.txtDisc18_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc18_.Value = ""
        '
        'TextBox652
        '
        Me.TextBox652.Name = "TextBox652"
        Me.TextBox652.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox652.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox652.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox652.Value = "= Fields.Disc18"
        '
        'txtDisc19_
        '
        Me.txtDisc19_.Name = "txtDisc19_"
        Me.txtDisc19_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc19_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19_.Style.Font.Bold = True
        Me.txtDisc19_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19_.Value = ""
        '
        'TextBox653
        '
        Me.TextBox653.Name = "TextBox653"
        Me.TextBox653.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox653.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox653.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox653.Value = "= Fields.Disc19"
        '
        'txtDisc20_
        '
        Me.txtDisc20_.Name = "txtDisc20_"
        Me.txtDisc20_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc20_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20_.Style.Font.Bold = True
        Me.txtDisc20_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc20_.Value = ""
        '
        'TextBox654
        '
        Me.TextBox654.Name = "TextBox654"
        Me.TextBox654.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox654.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox654.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox654.Value = "= Fields.Disc20"
        '
        'txtDisc21_
        '
        Me.txtDisc21_.Name = "txtDisc21_"
        Me.txtDisc21_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc21_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21_.Style.Font.Bold = True
        Me.txtDisc21_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc21_.Value = ""
        '
        'TextBox655
        '
        Me.TextBox655.Name = "TextBox655"
        Me.TextBox655.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox655.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox655.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox655.Value = "= Fields.Disc21"
        '
        'txtDisc22_
        '
        Me.txtDisc22_.Name = "txtDisc22_"
        Me.txtDisc22_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc22_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22_.Style.Font.Bold = True
        Me.txtDisc22_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22_.Value = ""
        '
        'TextBox656
        '
        Me.TextBox656.Name = "TextBox656"
        Me.TextBox656.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox656.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox656.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox656.Value = "= Fields.Disc22"
        '
        'txtDisc23_
        '
        Me.txtDisc23_.Name = "txtDisc23_"
        Me.txtDisc23_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc23_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23_.Style.Font.Bold = True
        Me.txtDisc23_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23_.Value = ""
        '
        'TextBox671
        '
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox671.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox671.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox671.Value = "= Fields.Disc23"
        '
        'txtDisc24_
        '
        Me.txtDisc24_.Name = "txtDisc24_"
        Me.txtDisc24_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24_.Style.Font.Bold = True
        Me.txtDisc24_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24_.Value = ""
        '
        'TextBox672
        '
        Me.TextBox672.Name = "TextBox672"
        Me.TextBox672.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox672.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox672.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox672.Value = "= Fields.Disc24"
        '
        'txtDisc25_
        '
        Me.txtDisc25_.Name = "txtDisc25_"
        Me.txtDisc25_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc25_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25_.Style.Font.Bold = True
        Me.txtDisc25_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25_.Value = ""
        '
        'TextBox673
        '
        Me.TextBox673.Name = "TextBox673"
        Me.TextBox673.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox673.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox673.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox673.Value = "= Fields.Disc25"
        '
        'txtDisc26_
        '
        Me.txtDisc26_.Name = "txtDisc26_"
        Me.txtDisc26_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc26_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26_.Style.Font.Bold = True
        Me.txtDisc26_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26_.Value = ""
        '
        'TextBox674
        '
        Me.TextBox674.Name = "TextBox674"
        Me.TextBox674.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox674.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox674.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox674.Value = "= Fields.Disc26"
        '
        'txtDisc27_
        '
        Me.txtDisc27_.Name = "txtDisc27_"
        Me.txtDisc27_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc27_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27_.Style.Font.Bold = True
        Me.txtDisc27_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27_.Value = ""
        '
        'TextBox675
        '
        Me.TextBox675.Name = "TextBox675"
        Me.TextBox675.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox675.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox675.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox675.Value = "= Fields.Disc27"
        '
        'txtDisc28_
        '
        Me.txtDisc28_.Name = "txtDisc28_"
        Me.txtDisc28_.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc28_.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28_.Style.Font.Bold = True
        Me.txtDisc28_.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28_.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28_.Value = ""
        '
        'TextBox676
        '
        Me.TextBox676.Name = "TextBox676"
        Me.TextBox676.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox676.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox676.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox676.Value = "= Fields.Disc28"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox646)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox648)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox649)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox650)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox651)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox652)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox653)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox654)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox655)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox656)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox671)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox672)
        Me.Table4.Body.SetCellContent(0, 12, Me.TextBox673)
        Me.Table4.Body.SetCellContent(0, 13, Me.TextBox674)
        Me.Table4.Body.SetCellContent(0, 14, Me.TextBox675)
        Me.Table4.Body.SetCellContent(0, 15, Me.TextBox676)
        tableGroup62.Name = "group62"
        tableGroup62.ReportItem = Me.TextBox645
        Me.Table4.ColumnGroups.Add(tableGroup62)
        tableGroup63.Name = "group63"
        tableGroup63.ReportItem = Me.TextBox647
        Me.Table4.ColumnGroups.Add(tableGroup63)
        tableGroup64.Name = "group64"
        tableGroup64.ReportItem = Me.txtDisc15_
        Me.Table4.ColumnGroups.Add(tableGroup64)
        tableGroup65.Name = "group65"
        tableGroup65.ReportItem = Me.txtDisc16_
        Me.Table4.ColumnGroups.Add(tableGroup65)
        tableGroup66.Name = "group66"
        tableGroup66.ReportItem = Me.txtDisc17_
        Me.Table4.ColumnGroups.Add(tableGroup66)
        tableGroup67.Name = "group67"
        tableGroup67.ReportItem = Me.txtDisc18_
        Me.Table4.ColumnGroups.Add(tableGroup67)
        tableGroup68.Name = "group68"
        tableGroup68.ReportItem = Me.txtDisc19_
        Me.Table4.ColumnGroups.Add(tableGroup68)
        tableGroup69.Name = "group69"
        tableGroup69.ReportItem = Me.txtDisc20_
        Me.Table4.ColumnGroups.Add(tableGroup69)
        tableGroup70.Name = "group70"
        tableGroup70.ReportItem = Me.txtDisc21_
        Me.Table4.ColumnGroups.Add(tableGroup70)
        tableGroup71.Name = "group71"
        tableGroup71.ReportItem = Me.txtDisc22_
        Me.Table4.ColumnGroups.Add(tableGroup71)
        tableGroup72.Name = "group72"
        tableGroup72.ReportItem = Me.txtDisc23_
        Me.Table4.ColumnGroups.Add(tableGroup72)
        tableGroup73.Name = "group73"
        tableGroup73.ReportItem = Me.txtDisc24_
        Me.Table4.ColumnGroups.Add(tableGroup73)
        tableGroup74.Name = "group74"
        tableGroup74.ReportItem = Me.txtDisc25_
        Me.Table4.ColumnGroups.Add(tableGroup74)
        tableGroup75.Name = "group75"
        tableGroup75.ReportItem = Me.txtDisc26_
        Me.Table4.ColumnGroups.Add(tableGroup75)
        tableGroup76.Name = "group76"
        tableGroup76.ReportItem = Me.txtDisc27_
        Me.Table4.ColumnGroups.Add(tableGroup76)
        tableGroup77.Name = "group77"
        tableGroup77.ReportItem = Me.txtDisc28_
        Me.Table4.ColumnGroups.Add(tableGroup77)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox645, Me.TextBox647, Me.txtDisc15_, Me.txtDisc16_, Me.txtDisc17_, Me.txtDisc18_, Me.txtDisc19_, Me.txtDisc20_, Me.txtDisc21_, Me.txtDisc22_, Me.txtDisc23_, Me.txtDisc24_, Me.txtDisc25_, Me.txtDisc26_, Me.txtDisc27_, Me.txtDisc28_, Me.TextBox646, Me.TextBox648, Me.TextBox649, Me.TextBox650, Me.TextBox651, Me.TextBox652, Me.TextBox653, Me.TextBox654, Me.TextBox655, Me.TextBox656, Me.TextBox671, Me.TextBox672, Me.TextBox673, Me.TextBox674, Me.TextBox675, Me.TextBox676})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table4.Name = "Table4"
        tableGroup78.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup78.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(tableGroup78)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Visible = False
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table4})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Visible = False
        '
        'TextBox677
        '
        Me.TextBox677.Name = "TextBox677"
        Me.TextBox677.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox677.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox677.Style.Font.Bold = True
        Me.TextBox677.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox677.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox677.Value = "N.º"
        '
        'TextBox678
        '
        Me.TextBox678.Name = "TextBox678"
        Me.TextBox678.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox678.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox678.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox678.Value = "= Fields.NumOrdem"
        '
        'TextBox679
        '
        Me.TextBox679.Name = "TextBox679"
        Me.TextBox679.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox679.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox679.Style.Font.Bold = True
        Me.TextBox679.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox679.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox679.Value = "Processo"
        '
        'TextBox680
        '
        Me.TextBox680.Name = "TextBox680"
        Me.TextBox680.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox680.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox680.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox680.Value = "= Fields.NumProcesso"
        '
        'TextBox681
        '
        Me.TextBox681.Name = "TextBox681"
        Me.TextBox681.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox681.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox681.Style.Font.Bold = True
        Me.TextBox681.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox681.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox681.Value = "Nome"
        '
        'TextBox682
        '
        Me.TextBox682.Name = "TextBox682"
        Me.TextBox682.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox682.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox682.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox682.Value = "= Fields.Nome"
        '
        'TextBox683
        '
        Me.TextBox683.Name = "TextBox683"
        Me.TextBox683.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox683.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox683.Style.Font.Bold = True
        Me.TextBox683.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox683.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox683.Value = "Idade"
        '
        'TextBox684
        '
        Me.TextBox684.Name = "TextBox684"
        Me.TextBox684.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox684.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox684.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox684.Value = "= Fields.Idade"
        '
        'TextBox685
        '
        Me.TextBox685.Name = "TextBox685"
        Me.TextBox685.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox685.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox685.Style.Font.Bold = True
        Me.TextBox685.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox685.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox685.Value = "ASE"
        '
        'TextBox686
        '
        Me.TextBox686.Name = "TextBox686"
        Me.TextBox686.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox686.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox686.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox686.Value = "= Fields.ASE"
        '
        'TextBox687
        '
        Me.TextBox687.Name = "TextBox687"
        Me.TextBox687.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox687.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox687.Style.Font.Bold = True
        Me.TextBox687.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox687.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox687.Value = "NEE"
        '
        'TextBox688
        '
        Me.TextBox688.Name = "TextBox688"
        Me.TextBox688.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox688.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox688.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox688.Value = "= Fields.NEE"
        '
        'TextBox689
        '
        Me.TextBox689.Name = "TextBox689"
        Me.TextBox689.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox689.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox689.Style.Font.Bold = True
        Me.TextBox689.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox689.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox689.Value = "Rep."
        '
        'TextBox690
        '
        Me.TextBox690.Name = "TextBox690"
        Me.TextBox690.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox690.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox690.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox690.Value = "= Fields.Repetente"
        '
        'txtDisc1_2
        '
        Me.txtDisc1_2.Name = "txtDisc1_2"
        Me.txtDisc1_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_2.Style.Font.Bold = True
        Me.txtDisc1_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_2.Value = ""
        '
        'TextBox692
        '
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox692.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox692.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox692.Value = "= Fields.Disc1"
        '
        'txtDisc2_2
        '
        Me.txtDisc2_2.Name = "txtDisc2_2"
        Me.txtDisc2_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_2.Style.Font.Bold = True
        Me.txtDisc2_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_2.Value = ""
        '
        'TextBox693
        '
        Me.TextBox693.Name = "TextBox693"
        Me.TextBox693.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox693.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox693.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox693.Value = "= Fields.Disc2"
        '
        'txtDisc3_2
        '
        Me.txtDisc3_2.Name = "txtDisc3_2"
        Me.txtDisc3_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_2.Style.Font.Bold = True
        Me.txtDisc3_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_2.Value = ""
        '
        'TextBox694
        '
        Me.TextBox694.Name = "TextBox694"
        Me.TextBox694.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox694.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox694.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox694.Value = "= Fields.Disc3"
        '
        'txtDisc4_2
        '
        Me.txtDisc4_2.Name = "txtDisc4_2"
        Me.txtDisc4_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_2.Style.Font.Bold = True
        Me.txtDisc4_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_2.Value = ""
        '
        'TextBox695
        '
        Me.TextBox695.Name = "TextBox695"
        Me.TextBox695.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox695.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox695.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox695.Value = "= Fields.Disc4"
        '
        'txtDisc5_2
        '
        Me.txtDisc5_2.Name = "txtDisc5_2"
        Me.txtDisc5_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_2.Style.Font.Bold = True
        Me.txtDisc5_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_2.Value = ""
        '
        'TextBox696
        '
        Me.TextBox696.Name = "TextBox696"
        Me.TextBox696.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox696.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox696.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox696.Value = "= Fields.Disc5"
        '
        'txtDisc6_2
        '
        Me.txtDisc6_2.Name = "txtDisc6_2"
        Me.txtDisc6_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_2.Style.Font.Bold = True
        Me.txtDisc6_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_2.Value = ""
        '
        'TextBox711
        '
        Me.TextBox711.Name = "TextBox711"
        Me.TextBox711.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox711.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox711.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox711.Value = "= Fields.Disc6"
        '
        'txtDisc7_2
        '
        Me.txtDisc7_2.Name = "txtDisc7_2"
        Me.txtDisc7_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_2.Style.Font.Bold = True
        Me.txtDisc7_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_2.Value = ""
        '
        'TextBox712
        '
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox712.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox712.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox712.Value = "= Fields.Disc7"
        '
        'txtDisc8_2
        '
        Me.txtDisc8_2.Name = "txtDisc8_2"
        Me.txtDisc8_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_2.Style.Font.Bold = True
        Me.txtDisc8_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_2.Value = ""
        '
        'TextBox713
        '
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox713.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox713.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox713.Value = "= Fields.Disc8"
        '
        'txtDisc9_2
        '
        Me.txtDisc9_2.Name = "txtDisc9_2"
        Me.txtDisc9_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_2.Style.Font.Bold = True
        Me.txtDisc9_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_2.Value = ""
        '
        'TextBox714
        '
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox714.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox714.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox714.Value = "= Fields.Disc9"
        '
        'txtDisc10_2
        '
        Me.txtDisc10_2.Name = "txtDisc10_2"
        Me.txtDisc10_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_2.Style.Font.Bold = True
        Me.txtDisc10_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_2.Value = ""
        '
        'TextBox715
        '
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox715.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox715.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox715.Value = "= Fields.Disc10"
        '
        'txtDisc11_2
        '
        Me.txtDisc11_2.Name = "txtDisc11_2"
        Me.txtDisc11_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_2.Style.Font.Bold = True
        Me.txtDisc11_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_2.Value = ""
        '
        'TextBox289
        '
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.Value = "= Fields.Disc11"
        '
        'txtDisc12_2
        '
        Me.txtDisc12_2.Name = "txtDisc12_2"
        Me.txtDisc12_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_2.Style.Font.Bold = True
        Me.txtDisc12_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_2.Value = ""
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = "= Fields.Disc12"
        '
        'txtDisc13_2
        '
        Me.txtDisc13_2.Name = "txtDisc13_2"
        Me.txtDisc13_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_2.Style.Font.Bold = True
        Me.txtDisc13_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_2.Value = ""
        '
        'TextBox291
        '
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "= Fields.Disc13"
        '
        'txtDisc14_2
        '
        Me.txtDisc14_2.Name = "txtDisc14_2"
        Me.txtDisc14_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_2.Style.Font.Bold = True
        Me.txtDisc14_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_2.Value = ""
        '
        'TextBox292
        '
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = "= Fields.Disc14"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox678)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox680)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox682)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox684)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox686)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox688)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox690)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox692)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox693)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox694)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox695)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox696)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox711)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox712)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox713)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox714)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox715)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox289)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox290)
        Me.Table5.Body.SetCellContent(0, 19, Me.TextBox291)
        Me.Table5.Body.SetCellContent(0, 20, Me.TextBox292)
        tableGroup79.Name = "group79"
        tableGroup79.ReportItem = Me.TextBox677
        Me.Table5.ColumnGroups.Add(tableGroup79)
        tableGroup80.Name = "group80"
        tableGroup80.ReportItem = Me.TextBox679
        Me.Table5.ColumnGroups.Add(tableGroup80)
        tableGroup81.Name = "group81"
        tableGroup81.ReportItem = Me.TextBox681
        Me.Table5.ColumnGroups.Add(tableGroup81)
        tableGroup82.Name = "group82"
        tableGroup82.ReportItem = Me.TextBox683
        Me.Table5.ColumnGroups.Add(tableGroup82)
        tableGroup83.Name = "group83"
        tableGroup83.ReportItem = Me.TextBox685
        Me.Table5.ColumnGroups.Add(tableGroup83)
        tableGroup84.Name = "group84"
        tableGroup84.ReportItem = Me.TextBox687
        Me.Table5.ColumnGroups.Add(tableGroup84)
        tableGroup85.Name = "group85"
        tableGroup85.ReportItem = Me.TextBox689
        Me.Table5.ColumnGroups.Add(tableGroup85)
        tableGroup86.Name = "group86"
        tableGroup86.ReportItem = Me.txtDisc1_2
        Me.Table5.ColumnGroups.Add(tableGroup86)
        tableGroup87.Name = "group87"
        tableGroup87.ReportItem = Me.txtDisc2_2
        Me.Table5.ColumnGroups.Add(tableGroup87)
        tableGroup88.Name = "group88"
        tableGroup88.ReportItem = Me.txtDisc3_2
        Me.Table5.ColumnGroups.Add(tableGroup88)
        tableGroup89.Name = "group89"
        tableGroup89.ReportItem = Me.txtDisc4_2
        Me.Table5.ColumnGroups.Add(tableGroup89)
        tableGroup90.Name = "group90"
        tableGroup90.ReportItem = Me.txtDisc5_2
        Me.Table5.ColumnGroups.Add(tableGroup90)
        tableGroup91.Name = "group91"
        tableGroup91.ReportItem = Me.txtDisc6_2
        Me.Table5.ColumnGroups.Add(tableGroup91)
        tableGroup92.Name = "group92"
        tableGroup92.ReportItem = Me.txtDisc7_2
        Me.Table5.ColumnGroups.Add(tableGroup92)
        tableGroup93.Name = "group93"
        tableGroup93.ReportItem = Me.txtDisc8_2
        Me.Table5.ColumnGroups.Add(tableGroup93)
        tableGroup94.Name = "group94"
        tableGroup94.ReportItem = Me.txtDisc9_2
        Me.Table5.ColumnGroups.Add(tableGroup94)
        tableGroup95.Name = "group95"
        tableGroup95.ReportItem = Me.txtDisc10_2
        Me.Table5.ColumnGroups.Add(tableGroup95)
        tableGroup96.Name = "group96"
        tableGroup96.ReportItem = Me.txtDisc11_2
        Me.Table5.ColumnGroups.Add(tableGroup96)
        tableGroup97.Name = "group97"
        tableGroup97.ReportItem = Me.txtDisc12_2
        Me.Table5.ColumnGroups.Add(tableGroup97)
        tableGroup98.Name = "group98"
        tableGroup98.ReportItem = Me.txtDisc13_2
        Me.Table5.ColumnGroups.Add(tableGroup98)
        tableGroup99.Name = "group99"
        tableGroup99.ReportItem = Me.txtDisc14_2
        Me.Table5.ColumnGroups.Add(tableGroup99)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox677, Me.TextBox679, Me.TextBox681, Me.TextBox683, Me.TextBox685, Me.TextBox687, Me.TextBox689, Me.txtDisc1_2, Me.txtDisc2_2, Me.txtDisc3_2, Me.txtDisc4_2, Me.txtDisc5_2, Me.txtDisc6_2, Me.txtDisc7_2, Me.txtDisc8_2, Me.txtDisc9_2, Me.txtDisc10_2, Me.txtDisc11_2, Me.txtDisc12_2, Me.txtDisc13_2, Me.txtDisc14_2, Me.TextBox678, Me.TextBox680, Me.TextBox682, Me.TextBox684, Me.TextBox686, Me.TextBox688, Me.TextBox690, Me.TextBox692, Me.TextBox693, Me.TextBox694, Me.TextBox695, Me.TextBox696, Me.TextBox711, Me.TextBox712, Me.TextBox713, Me.TextBox714, Me.TextBox715, Me.TextBox289, Me.TextBox290, Me.TextBox291, Me.TextBox292})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table5.Name = "Table5"
        tableGroup100.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup100.Name = "detailTableGroup"
        Me.Table5.RowGroups.Add(tableGroup100)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox293.Style.Font.Bold = True
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "N.º"
        '
        'TextBox294
        '
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "= Fields.NumOrdem"
        '
        'TextBox295
        '
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox295.Style.Font.Bold = True
        Me.TextBox295.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "Nome"
        '
        'TextBox296
        '
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "= Fields.Nome"
        '
        'txtDisc15_2
        '
        Me.txtDisc15_2.Name = "txtDisc15_2"
        Me.txtDisc15_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc15_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc15_2.Style.Font.Bold = True
        Me.txtDisc15_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15_2.Value = ""
        '
        'TextBox297
        '
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "= Fields.Disc15"
        '
        'txtDisc16_2
        '
        Me.txtDisc16_2.Name = "txtDisc16_2"
        Me.txtDisc16_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc16_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc16_2.Style.Font.Bold = True
        Me.txtDisc16_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16_2.Value = ""
        '
        'TextBox298
        '
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "= Fields.Disc16"
        '
        'txtDisc17_2
        '
        Me.txtDisc17_2.Name = "txtDisc17_2"
        Me.txtDisc17_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc17_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc17_2.Style.Font.Bold = True
        Me.txtDisc17_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc17_2.Value = ""
        '
        'TextBox299
        '
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "= Fields.Disc17"
        '
        'txtDisc18_2
        '
        Me.txtDisc18_2.Name = "txtDisc18_2"
        Me.txtDisc18_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc18_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18_2.Style.Font.Bold = True
        Me.txtDisc18_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc18_2.Value = ""
        '
        'TextBox300
        '
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox300.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox300.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox300.Value = "= Fields.Disc18"
        '
        'txtDisc19_2
        '
        Me.txtDisc19_2.Name = "txtDisc19_2"
        Me.txtDisc19_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc19_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19_2.Style.Font.Bold = True
        Me.txtDisc19_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19_2.Value = ""
        '
        'TextBox301
        '
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox301.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox301.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox301.Value = "= Fields.Disc19"
        '
        'txtDisc20_2
        '
        Me.txtDisc20_2.Name = "txtDisc20_2"
        Me.txtDisc20_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc20_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20_2.Style.Font.Bold = True
        Me.txtDisc20_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc20_2.Value = ""
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox302.Value = "= Fields.Disc20"
        '
        'txtDisc21_2
        '
        Me.txtDisc21_2.Name = "txtDisc21_2"
        Me.txtDisc21_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc21_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21_2.Style.Font.Bold = True
        Me.txtDisc21_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc21_2.Value = ""
        '
        'TextBox303
        '
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = "= Fields.Disc21"
        '
        'txtDisc22_2
        '
        Me.txtDisc22_2.Name = "txtDisc22_2"
        Me.txtDisc22_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc22_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22_2.Style.Font.Bold = True
        Me.txtDisc22_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22_2.Value = ""
        '
        'TextBox304
        '
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox304.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox304.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox304.Value = "= Fields.Disc22"
        '
        'txtDisc23_2
        '
        Me.txtDisc23_2.Name = "txtDisc23_2"
        Me.txtDisc23_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc23_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23_2.Style.Font.Bold = True
        Me.txtDisc23_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23_2.Value = ""
        '
        'TextBox305
        '
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox305.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox305.Value = "= Fields.Disc23"
        '
        'txtDisc24_2
        '
        Me.txtDisc24_2.Name = "txtDisc24_2"
        Me.txtDisc24_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24_2.Style.Font.Bold = True
        Me.txtDisc24_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24_2.Value = ""
        '
        'TextBox306
        '
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox306.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox306.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox306.Value = "= Fields.Disc24"
        '
        'txtDisc25_2
        '
        Me.txtDisc25_2.Name = "txtDisc25_2"
        Me.txtDisc25_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc25_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25_2.Style.Font.Bold = True
        Me.txtDisc25_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25_2.Value = ""
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox307.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox307.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox307.Value = "= Fields.Disc25"
        '
        'txtDisc26_2
        '
        Me.txtDisc26_2.Name = "txtDisc26_2"
        Me.txtDisc26_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc26_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26_2.Style.Font.Bold = True
        Me.txtDisc26_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26_2.Value = ""
        '
        'TextBox308
        '
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "= Fields.Disc26"
        '
        'txtDisc27_2
        '
        Me.txtDisc27_2.Name = "txtDisc27_2"
        Me.txtDisc27_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc27_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27_2.Style.Font.Bold = True
        Me.txtDisc27_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27_2.Value = ""
        '
        'TextBox309
        '
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox309.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox309.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox309.Value = "= Fields.Disc27"
        '
        'txtDisc28_2
        '
        Me.txtDisc28_2.Name = "txtDisc28_2"
        Me.txtDisc28_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc28_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28_2.Style.Font.Bold = True
        Me.txtDisc28_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28_2.Value = ""
        '
        'TextBox310
        '
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox310.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox310.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox310.Value = "= Fields.Disc28"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox294)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox296)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox297)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox298)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox299)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox300)
        Me.Table6.Body.SetCellContent(0, 6, Me.TextBox301)
        Me.Table6.Body.SetCellContent(0, 7, Me.TextBox302)
        Me.Table6.Body.SetCellContent(0, 8, Me.TextBox303)
        Me.Table6.Body.SetCellContent(0, 9, Me.TextBox304)
        Me.Table6.Body.SetCellContent(0, 10, Me.TextBox305)
        Me.Table6.Body.SetCellContent(0, 11, Me.TextBox306)
        Me.Table6.Body.SetCellContent(0, 12, Me.TextBox307)
        Me.Table6.Body.SetCellContent(0, 13, Me.TextBox308)
        Me.Table6.Body.SetCellContent(0, 14, Me.TextBox309)
        Me.Table6.Body.SetCellContent(0, 15, Me.TextBox310)
        tableGroup101.Name = "group101"
        tableGroup101.ReportItem = Me.TextBox293
        Me.Table6.ColumnGroups.Add(tableGroup101)
        tableGroup102.Name = "group102"
        tableGroup102.ReportItem = Me.TextBox295
        Me.Table6.ColumnGroups.Add(tableGroup102)
        tableGroup103.Name = "group103"
        tableGroup103.ReportItem = Me.txtDisc15_2
        Me.Table6.ColumnGroups.Add(tableGroup103)
        tableGroup104.Name = "group104"
        tableGroup104.ReportItem = Me.txtDisc16_2
        Me.Table6.ColumnGroups.Add(tableGroup104)
        tableGroup105.Name = "group105"
        tableGroup105.ReportItem = Me.txtDisc17_2
        Me.Table6.ColumnGroups.Add(tableGroup105)
        tableGroup106.Name = "group106"
        tableGroup106.ReportItem = Me.txtDisc18_2
        Me.Table6.ColumnGroups.Add(tableGroup106)
        tableGroup107.Name = "group107"
        tableGroup107.ReportItem = Me.txtDisc19_2
        Me.Table6.ColumnGroups.Add(tableGroup107)
        tableGroup108.Name = "group108"
        tableGroup108.ReportItem = Me.txtDisc20_2
        Me.Table6.ColumnGroups.Add(tableGroup108)
        tableGroup109.Name = "group109"
        tableGroup109.ReportItem = Me.txtDisc21_2
        Me.Table6.ColumnGroups.Add(tableGroup109)
        tableGroup110.Name = "group110"
        tableGroup110.ReportItem = Me.txtDisc22_2
        Me.Table6.ColumnGroups.Add(tableGroup110)
        tableGroup111.Name = "group111"
        tableGroup111.ReportItem = Me.txtDisc23_2
        Me.Table6.ColumnGroups.Add(tableGroup111)
        tableGroup112.Name = "group112"
        tableGroup112.ReportItem = Me.txtDisc24_2
        Me.Table6.ColumnGroups.Add(tableGroup112)
        tableGroup113.Name = "group113"
        tableGroup113.ReportItem = Me.txtDisc25_2
        Me.Table6.ColumnGroups.Add(tableGroup113)
        tableGroup114.Name = "group114"
        tableGroup114.ReportItem = Me.txtDisc26_2
        Me.Table6.ColumnGroups.Add(tableGroup114)
        tableGroup115.Name = "group115"
        tableGroup115.ReportItem = Me.txtDisc27_2
        Me.Table6.ColumnGroups.Add(tableGroup115)
        tableGroup116.Name = "group116"
        tableGroup116.ReportItem = Me.txtDisc28_2
        Me.Table6.ColumnGroups.Add(tableGroup116)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox293, Me.TextBox295, Me.txtDisc15_2, Me.txtDisc16_2, Me.txtDisc17_2, Me.txtDisc18_2, Me.txtDisc19_2, Me.txtDisc20_2, Me.txtDisc21_2, Me.txtDisc22_2, Me.txtDisc23_2, Me.txtDisc24_2, Me.txtDisc25_2, Me.txtDisc26_2, Me.txtDisc27_2, Me.txtDisc28_2, Me.TextBox294, Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.TextBox299, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox306, Me.TextBox307, Me.TextBox308, Me.TextBox309, Me.TextBox310})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table6.Name = "Table6"
        tableGroup117.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup117.Name = "detailTableGroup"
        Me.Table6.RowGroups.Add(tableGroup117)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'GroupHeaderSection6
        '
        Me.GroupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.GroupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.GroupHeaderSection6.Name = "GroupHeaderSection6"
        Me.GroupHeaderSection6.Visible = False
        '
        'GroupFooterSection6
        '
        Me.GroupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.GroupFooterSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table6})
        Me.GroupFooterSection6.Name = "GroupFooterSection6"
        Me.GroupFooterSection6.Visible = False
        '
        'TextBox311
        '
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox311.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox311.Style.Font.Bold = True
        Me.TextBox311.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox311.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox311.Value = "N.º"
        '
        'TextBox312
        '
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.Value = "= Fields.NumOrdem"
        '
        'TextBox313
        '
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox313.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox313.Style.Font.Bold = True
        Me.TextBox313.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox313.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox313.Value = "Processo"
        '
        'TextBox314
        '
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox314.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox314.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox314.Value = "= Fields.NumProcesso"
        '
        'TextBox315
        '
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox315.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox315.Style.Font.Bold = True
        Me.TextBox315.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox315.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox315.Value = "Nome"
        '
        'TextBox316
        '
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "= Fields.Nome"
        '
        'TextBox317
        '
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox317.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox317.Style.Font.Bold = True
        Me.TextBox317.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox317.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox317.Value = "Idade"
        '
        'TextBox318
        '
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox318.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox318.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox318.Value = "= Fields.Idade"
        '
        'TextBox319
        '
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox319.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox319.Style.Font.Bold = True
        Me.TextBox319.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox319.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox319.Value = "ASE"
        '
        'TextBox320
        '
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.Value = "= Fields.ASE"
        '
        'TextBox321
        '
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox321.Style.Font.Bold = True
        Me.TextBox321.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.Value = "NEE"
        '
        'TextBox322
        '
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox322.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox322.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox322.Value = "= Fields.NEE"
        '
        'TextBox323
        '
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox323.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox323.Style.Font.Bold = True
        Me.TextBox323.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox323.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox323.Value = "Rep."
        '
        'TextBox324
        '
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "= Fields.Repetente"
        '
        'txtDisc1_3
        '
        Me.txtDisc1_3.Name = "txtDisc1_3"
        Me.txtDisc1_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_3.Style.Font.Bold = True
        Me.txtDisc1_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_3.Value = ""
        '
        'TextBox325
        '
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "= Fields.Disc1"
        '
        'txtDisc2_3
        '
        Me.txtDisc2_3.Name = "txtDisc2_3"
        Me.txtDisc2_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_3.Style.Font.Bold = True
        Me.txtDisc2_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_3.Value = ""
        '
        'TextBox326
        '
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox326.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox326.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox326.Value = "= Fields.Disc2"
        '
        'txtDisc3_3
        '
        Me.txtDisc3_3.Name = "txtDisc3_3"
        Me.txtDisc3_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_3.Style.Font.Bold = True
        Me.txtDisc3_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_3.Value = ""
        '
        'TextBox327
        '
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox327.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox327.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox327.Value = "= Fields.Disc3"
        '
        'txtDisc4_3
        '
        Me.txtDisc4_3.Name = "txtDisc4_3"
        Me.txtDisc4_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_3.Style.Font.Bold = True
        Me.txtDisc4_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_3.Value = ""
        '
        'TextBox342
        '
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.Value = "= Fields.Disc4"
        '
        'txtDisc5_3
        '
        Me.txtDisc5_3.Name = "txtDisc5_3"
        Me.txtDisc5_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_3.Style.Font.Bold = True
        Me.txtDisc5_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_3.Value = ""
        '
        'TextBox343
        '
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.Value = "= Fields.Disc5"
        '
        'txtDisc6_3
        '
        Me.txtDisc6_3.Name = "txtDisc6_3"
        Me.txtDisc6_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_3.Style.Font.Bold = True
        Me.txtDisc6_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_3.Value = ""
        '
        'TextBox344
        '
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "= Fields.Disc6"
        '
        'txtDisc7_3
        '
        Me.txtDisc7_3.Name = "txtDisc7_3"
        Me.txtDisc7_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_3.Style.Font.Bold = True
        Me.txtDisc7_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_3.Value = ""
        '
        'TextBox345
        '
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "= Fields.Disc7"
        '
        'txtDisc8_3
        '
        Me.txtDisc8_3.Name = "txtDisc8_3"
        Me.txtDisc8_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_3.Style.Font.Bold = True
        Me.txtDisc8_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_3.Value = ""
        '
        'TextBox346
        '
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "= Fields.Disc8"
        '
        'txtDisc9_3
        '
        Me.txtDisc9_3.Name = "txtDisc9_3"
        Me.txtDisc9_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_3.Style.Font.Bold = True
        Me.txtDisc9_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_3.Value = ""
        '
        'TextBox347
        '
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "= Fields.Disc9"
        '
        'txtDisc10_3
        '
        Me.txtDisc10_3.Name = "txtDisc10_3"
        Me.txtDisc10_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_3.Style.Font.Bold = True
        Me.txtDisc10_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_3.Value = ""
        '
        'TextBox348
        '
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "= Fields.Disc10"
        '
        'txtDisc11_3
        '
        Me.txtDisc11_3.Name = "txtDisc11_3"
        Me.txtDisc11_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_3.Style.Font.Bold = True
        Me.txtDisc11_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_3.Value = ""
        '
        'TextBox349
        '
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "= Fields.Disc11"
        '
        'txtDisc12_3
        '
        Me.txtDisc12_3.Name = "txtDisc12_3"
        Me.txtDisc12_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_3.Style.Font.Bold = True
        Me.txtDisc12_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_3.Value = ""
        '
        'TextBox350
        '
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "= Fields.Disc12"
        '
        'txtDisc13_3
        '
        Me.txtDisc13_3.Name = "txtDisc13_3"
        Me.txtDisc13_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_3.Style.Font.Bold = True
        Me.txtDisc13_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_3.Value = ""
        '
        'TextBox351
        '
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "= Fields.Disc13"
        '
        'txtDisc14_3
        '
        Me.txtDisc14_3.Name = "txtDisc14_3"
        Me.txtDisc14_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_3.Style.Font.Bold = True
        Me.txtDisc14_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_3.Value = ""
        '
        'TextBox352
        '
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "= Fields.Disc14"
        '
        'Table7
        '
        Me.Table7.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table7.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table7.Body.SetCellContent(0, 0, Me.TextBox312)
        Me.Table7.Body.SetCellContent(0, 1, Me.TextBox314)
        Me.Table7.Body.SetCellContent(0, 2, Me.TextBox316)
        Me.Table7.Body.SetCellContent(0, 3, Me.TextBox318)
        Me.Table7.Body.SetCellContent(0, 4, Me.TextBox320)
        Me.Table7.Body.SetCellContent(0, 5, Me.TextBox322)
        Me.Table7.Body.SetCellContent(0, 6, Me.TextBox324)
        Me.Table7.Body.SetCellContent(0, 7, Me.TextBox325)
        Me.Table7.Body.SetCellContent(0, 8, Me.TextBox326)
        Me.Table7.Body.SetCellContent(0, 9, Me.TextBox327)
        Me.Table7.Body.SetCellContent(0, 10, Me.TextBox342)
        Me.Table7.Body.SetCellContent(0, 11, Me.TextBox343)
        Me.Table7.Body.SetCellContent(0, 12, Me.TextBox344)
        Me.Table7.Body.SetCellContent(0, 13, Me.TextBox345)
        Me.Table7.Body.SetCellContent(0, 14, Me.TextBox346)
        Me.Table7.Body.SetCellContent(0, 15, Me.TextBox347)
        Me.Table7.Body.SetCellContent(0, 16, Me.TextBox348)
        Me.Table7.Body.SetCellContent(0, 17, Me.TextBox349)
        Me.Table7.Body.SetCellContent(0, 18, Me.TextBox350)
        Me.Table7.Body.SetCellContent(0, 19, Me.TextBox351)
        Me.Table7.Body.SetCellContent(0, 20, Me.TextBox352)
        tableGroup118.Name = "group118"
        tableGroup118.ReportItem = Me.TextBox311
        Me.Table7.ColumnGroups.Add(tableGroup118)
        tableGroup119.Name = "group119"
        tableGroup119.ReportItem = Me.TextBox313
        Me.Table7.ColumnGroups.Add(tableGroup119)
        tableGroup120.Name = "group120"
        tableGroup120.ReportItem = Me.TextBox315
        Me.Table7.ColumnGroups.Add(tableGroup120)
        tableGroup121.Name = "group121"
        tableGroup121.ReportItem = Me.TextBox317
        Me.Table7.ColumnGroups.Add(tableGroup121)
        tableGroup122.Name = "group122"
        tableGroup122.ReportItem = Me.TextBox319
        Me.Table7.ColumnGroups.Add(tableGroup122)
        tableGroup123.Name = "group123"
        tableGroup123.ReportItem = Me.TextBox321
        Me.Table7.ColumnGroups.Add(tableGroup123)
        tableGroup124.Name = "group124"
        tableGroup124.ReportItem = Me.TextBox323
        Me.Table7.ColumnGroups.Add(tableGroup124)
        tableGroup125.Name = "group125"
        tableGroup125.ReportItem = Me.txtDisc1_3
        Me.Table7.ColumnGroups.Add(tableGroup125)
        tableGroup126.Name = "group126"
        tableGroup126.ReportItem = Me.txtDisc2_3
        Me.Table7.ColumnGroups.Add(tableGroup126)
        tableGroup127.Name = "group127"
        tableGroup127.ReportItem = Me.txtDisc3_3
        Me.Table7.ColumnGroups.Add(tableGroup127)
        tableGroup128.Name = "group128"
        tableGroup128.ReportItem = Me.txtDisc4_3
        Me.Table7.ColumnGroups.Add(tableGroup128)
        tableGroup129.Name = "group129"
        tableGroup129.ReportItem = Me.txtDisc5_3
        Me.Table7.ColumnGroups.Add(tableGroup129)
        tableGroup130.Name = "group130"
        tableGroup130.ReportItem = Me.txtDisc6_3
        Me.Table7.ColumnGroups.Add(tableGroup130)
        tableGroup131.Name = "group131"
        tableGroup131.ReportItem = Me.txtDisc7_3
        Me.Table7.ColumnGroups.Add(tableGroup131)
        tableGroup132.Name = "group132"
        tableGroup132.ReportItem = Me.txtDisc8_3
        Me.Table7.ColumnGroups.Add(tableGroup132)
        tableGroup133.Name = "group133"
        tableGroup133.ReportItem = Me.txtDisc9_3
        Me.Table7.ColumnGroups.Add(tableGroup133)
        tableGroup134.Name = "group134"
        tableGroup134.ReportItem = Me.txtDisc10_3
        Me.Table7.ColumnGroups.Add(tableGroup134)
        tableGroup135.Name = "group135"
        tableGroup135.ReportItem = Me.txtDisc11_3
        Me.Table7.ColumnGroups.Add(tableGroup135)
        tableGroup136.Name = "group136"
        tableGroup136.ReportItem = Me.txtDisc12_3
        Me.Table7.ColumnGroups.Add(tableGroup136)
        tableGroup137.Name = "group137"
        tableGroup137.ReportItem = Me.txtDisc13_3
        Me.Table7.ColumnGroups.Add(tableGroup137)
        tableGroup138.Name = "group138"
        tableGroup138.ReportItem = Me.txtDisc14_3
        Me.Table7.ColumnGroups.Add(tableGroup138)
        Me.Table7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox311, Me.TextBox313, Me.TextBox315, Me.TextBox317, Me.TextBox319, Me.TextBox321, Me.TextBox323, Me.txtDisc1_3, Me.txtDisc2_3, Me.txtDisc3_3, Me.txtDisc4_3, Me.txtDisc5_3, Me.txtDisc6_3, Me.txtDisc7_3, Me.txtDisc8_3, Me.txtDisc9_3, Me.txtDisc10_3, Me.txtDisc11_3, Me.txtDisc12_3, Me.txtDisc13_3, Me.txtDisc14_3, Me.TextBox312, Me.TextBox314, Me.TextBox316, Me.TextBox318, Me.TextBox320, Me.TextBox322, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox342, Me.TextBox343, Me.TextBox344, Me.TextBox345, Me.TextBox346, Me.TextBox347, Me.TextBox348, Me.TextBox349, Me.TextBox350, Me.TextBox351, Me.TextBox352})
        Me.Table7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table7.Name = "Table7"
        tableGroup139.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup139.Name = "detailTableGroup"
        Me.Table7.RowGroups.Add(tableGroup139)
        Me.Table7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox353
        '
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox353.Style.Font.Bold = True
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "N.º"
        '
        'TextBox354
        '
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = "= Fields.NumOrdem"
        '
        'TextBox355
        '
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox355.Style.Font.Bold = True
        Me.TextBox355.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "Nome"
        '
        'TextBox356
        '
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = "= Fields.Nome"
        '
        'txtDisc15_3
        '
        Me.txtDisc15_3.Name = "txtDisc15_3"
        Me.txtDisc15_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc15_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc15_3.Style.Font.Bold = True
        Me.txtDisc15_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15_3.Value = ""
        '
        'TextBox357
        '
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox357.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox357.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox357.Value = "= Fields.Disc15"
        '
        'txtDisc16_3
        '
        Me.txtDisc16_3.Name = "txtDisc16_3"
        Me.txtDisc16_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc16_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc16_3.Style.Font.Bold = True
        Me.txtDisc16_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16_3.Value = ""
        '
        'TextBox358
        '
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox358.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox358.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox358.Value = "= Fields.Disc16"
        '
        'txtDisc17_3
        '
        Me.txtDisc17_3.Name = "txtDisc17_3"
        Me.txtDisc17_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc17_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc17_3.Style.Font.Bold = True
        Me.txtDisc17_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc17_3.Value = ""
        '
        'TextBox359
        '
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox359.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox359.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox359.Value = "= Fields.Disc17"
        '
        'txtDisc18_3
        '
        Me.txtDisc18_3.Name = "txtDisc18_3"
        Me.txtDisc18_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc18_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18_3.Style.Font.Bold = True
        Me.txtDisc18_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc18_3.Value = ""
        '
        'TextBox360
        '
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "= Fields.Disc18"
        '
        'txtDisc19_3
        '
        Me.txtDisc19_3.Name = "txtDisc19_3"
        Me.txtDisc19_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc19_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19_3.Style.Font.Bold = True
        Me.txtDisc19_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19_3.Value = ""
        '
        'TextBox361
        '
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox361.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox361.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox361.Value = "= Fields.Disc19"
        '
        'txtDisc20_3
        '
        Me.txtDisc20_3.Name = "txtDisc20_3"
        Me.txtDisc20_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc20_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20_3.Style.Font.Bold = True
        Me.txtDisc20_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc20_3.Value = ""
        '
        'TextBox401
        '
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox401.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox401.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox401.Value = "= Fields.Disc20"
        '
        'txtDisc21_3
        '
        Me.txtDisc21_3.Name = "txtDisc21_3"
        Me.txtDisc21_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc21_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21_3.Style.Font.Bold = True
        Me.txtDisc21_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc21_3.Value = ""
        '
        'TextBox400
        '
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox400.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox400.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox400.Value = "= Fields.Disc21"
        '
        'txtDisc22_3
        '
        Me.txtDisc22_3.Name = "txtDisc22_3"
        Me.txtDisc22_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc22_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22_3.Style.Font.Bold = True
        Me.txtDisc22_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22_3.Value = ""
        '
        'TextBox399
        '
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "= Fields.Disc22"
        '
        'txtDisc23_3
        '
        Me.txtDisc23_3.Name = "txtDisc23_3"
        Me.txtDisc23_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc23_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23_3.Style.Font.Bold = True
        Me.txtDisc23_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23_3.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.Disc23"
        '
        'txtDisc24_3
        '
        Me.txtDisc24_3.Name = "txtDisc24_3"
        Me.txtDisc24_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24_3.Style.Font.Bold = True
        Me.txtDisc24_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24_3.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Disc24"
        '
        'txtDisc25_3
        '
        Me.txtDisc25_3.Name = "txtDisc25_3"
        Me.txtDisc25_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc25_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25_3.Style.Font.Bold = True
        Me.txtDisc25_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25_3.Value = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Disc25"
        '
        'txtDisc26_3
        '
        Me.txtDisc26_3.Name = "txtDisc26_3"
        Me.txtDisc26_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc26_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26_3.Style.Font.Bold = True
        Me.txtDisc26_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26_3.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.Disc26"
        '
        'txtDisc27_3
        '
        Me.txtDisc27_3.Name = "txtDisc27_3"
        Me.txtDisc27_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc27_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27_3.Style.Font.Bold = True
        Me.txtDisc27_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27_3.Value = ""
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Disc27"
        '
        'txtDisc28_3
        '
        Me.txtDisc28_3.Name = "txtDisc28_3"
        Me.txtDisc28_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc28_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28_3.Style.Font.Bold = True
        Me.txtDisc28_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28_3.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.Disc28"
        '
        'Table8
        '
        Me.Table8.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table8.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table8.Body.SetCellContent(0, 0, Me.TextBox354)
        Me.Table8.Body.SetCellContent(0, 1, Me.TextBox356)
        Me.Table8.Body.SetCellContent(0, 2, Me.TextBox357)
        Me.Table8.Body.SetCellContent(0, 3, Me.TextBox358)
        Me.Table8.Body.SetCellContent(0, 4, Me.TextBox359)
        Me.Table8.Body.SetCellContent(0, 5, Me.TextBox360)
        Me.Table8.Body.SetCellContent(0, 6, Me.TextBox361)
        Me.Table8.Body.SetCellContent(0, 7, Me.TextBox401)
        Me.Table8.Body.SetCellContent(0, 8, Me.TextBox400)
        Me.Table8.Body.SetCellContent(0, 9, Me.TextBox399)
        Me.Table8.Body.SetCellContent(0, 10, Me.TextBox3)
        Me.Table8.Body.SetCellContent(0, 11, Me.TextBox4)
        Me.Table8.Body.SetCellContent(0, 12, Me.TextBox9)
        Me.Table8.Body.SetCellContent(0, 13, Me.TextBox10)
        Me.Table8.Body.SetCellContent(0, 14, Me.TextBox11)
        Me.Table8.Body.SetCellContent(0, 15, Me.TextBox13)
        tableGroup140.Name = "group140"
        tableGroup140.ReportItem = Me.TextBox353
        Me.Table8.ColumnGroups.Add(tableGroup140)
        tableGroup141.Name = "group141"
        tableGroup141.ReportItem = Me.TextBox355
        Me.Table8.ColumnGroups.Add(tableGroup141)
        tableGroup142.Name = "group142"
        tableGroup142.ReportItem = Me.txtDisc15_3
        Me.Table8.ColumnGroups.Add(tableGroup142)
        tableGroup143.Name = "group143"
        tableGroup143.ReportItem = Me.txtDisc16_3
        Me.Table8.ColumnGroups.Add(tableGroup143)
        tableGroup144.Name = "group144"
        tableGroup144.ReportItem = Me.txtDisc17_3
        Me.Table8.ColumnGroups.Add(tableGroup144)
        tableGroup145.Name = "group145"
        tableGroup145.ReportItem = Me.txtDisc18_3
        Me.Table8.ColumnGroups.Add(tableGroup145)
        tableGroup146.Name = "group146"
        tableGroup146.ReportItem = Me.txtDisc19_3
        Me.Table8.ColumnGroups.Add(tableGroup146)
        tableGroup147.Name = "group147"
        tableGroup147.ReportItem = Me.txtDisc20_3
        Me.Table8.ColumnGroups.Add(tableGroup147)
        tableGroup148.Name = "group148"
        tableGroup148.ReportItem = Me.txtDisc21_3
        Me.Table8.ColumnGroups.Add(tableGroup148)
        tableGroup149.Name = "group149"
        tableGroup149.ReportItem = Me.txtDisc22_3
        Me.Table8.ColumnGroups.Add(tableGroup149)
        tableGroup150.Name = "group150"
        tableGroup150.ReportItem = Me.txtDisc23_3
        Me.Table8.ColumnGroups.Add(tableGroup150)
        tableGroup151.Name = "group151"
        tableGroup151.ReportItem = Me.txtDisc24_3
        Me.Table8.ColumnGroups.Add(tableGroup151)
        tableGroup152.Name = "group152"
        tableGroup152.ReportItem = Me.txtDisc25_3
        Me.Table8.ColumnGroups.Add(tableGroup152)
        tableGroup153.Name = "group153"
        tableGroup153.ReportItem = Me.txtDisc26_3
        Me.Table8.ColumnGroups.Add(tableGroup153)
        tableGroup154.Name = "group154"
        tableGroup154.ReportItem = Me.txtDisc27_3
        Me.Table8.ColumnGroups.Add(tableGroup154)
        tableGroup155.Name = "group155"
        tableGroup155.ReportItem = Me.txtDisc28_3
        Me.Table8.ColumnGroups.Add(tableGroup155)
        Me.Table8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox353, Me.TextBox355, Me.txtDisc15_3, Me.txtDisc16_3, Me.txtDisc17_3, Me.txtDisc18_3, Me.txtDisc19_3, Me.txtDisc20_3, Me.txtDisc21_3, Me.txtDisc22_3, Me.txtDisc23_3, Me.txtDisc24_3, Me.txtDisc25_3, Me.txtDisc26_3, Me.txtDisc27_3, Me.txtDisc28_3, Me.TextBox354, Me.TextBox356, Me.TextBox357, Me.TextBox358, Me.TextBox359, Me.TextBox360, Me.TextBox361, Me.TextBox401, Me.TextBox400, Me.TextBox399, Me.TextBox3, Me.TextBox4, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox13})
        Me.Table8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table8.Name = "Table8"
        tableGroup156.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup156.Name = "detailTableGroup"
        Me.Table8.RowGroups.Add(tableGroup156)
        Me.Table8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table8.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table7})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Visible = False
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table8})
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "N.º"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.NumOrdem"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Processo"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.NumProcesso"
        '
        'TextBox40
        '
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Nome"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Nome"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Idade"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.Idade"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "ASE"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.ASE"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "NEE"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= Fields.NEE"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Rep."
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Repetente"
        '
        'txtDisc1_4
        '
        Me.txtDisc1_4.Name = "txtDisc1_4"
        Me.txtDisc1_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_4.Style.Font.Bold = True
        Me.txtDisc1_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_4.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Disc1"
        '
        'txtDisc2_4
        '
        Me.txtDisc2_4.Name = "txtDisc2_4"
        Me.txtDisc2_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_4.Style.Font.Bold = True
        Me.txtDisc2_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_4.Value = ""
        '
        'TextBox39
        '
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Fields.Disc2"
        '
        'txtDisc3_4
        '
        Me.txtDisc3_4.Name = "txtDisc3_4"
        Me.txtDisc3_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_4.Style.Font.Bold = True
        Me.txtDisc3_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_4.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.Disc3"
        '
        'txtDisc4_4
        '
        Me.txtDisc4_4.Name = "txtDisc4_4"
        Me.txtDisc4_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_4.Style.Font.Bold = True
        Me.txtDisc4_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_4.Value = ""
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= Fields.Disc4"
        '
        'txtDisc5_4
        '
        Me.txtDisc5_4.Name = "txtDisc5_4"
        Me.txtDisc5_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_4.Style.Font.Bold = True
        Me.txtDisc5_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_4.Value = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.Disc5"
        '
        'txtDisc6_4
        '
        Me.txtDisc6_4.Name = "txtDisc6_4"
        Me.txtDisc6_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_4.Style.Font.Bold = True
        Me.txtDisc6_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_4.Value = ""
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.Disc6"
        '
        'txtDisc7_4
        '
        Me.txtDisc7_4.Name = "txtDisc7_4"
        Me.txtDisc7_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_4.Style.Font.Bold = True
        Me.txtDisc7_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_4.Value = ""
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Disc7"
        '
        'txtDisc8_4
        '
        Me.txtDisc8_4.Name = "txtDisc8_4"
        Me.txtDisc8_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_4.Style.Font.Bold = True
        Me.txtDisc8_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_4.Value = ""
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= Fields.Disc8"
        '
        'txtDisc9_4
        '
        Me.txtDisc9_4.Name = "txtDisc9_4"
        Me.txtDisc9_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_4.Style.Font.Bold = True
        Me.txtDisc9_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_4.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= Fields.Disc9"
        '
        'txtDisc10_4
        '
        Me.txtDisc10_4.Name = "txtDisc10_4"
        Me.txtDisc10_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_4.Style.Font.Bold = True
        Me.txtDisc10_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_4.Value = ""
        '
        'TextBox52
        '
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= Fields.Disc10"
        '
        'txtDisc11_4
        '
        Me.txtDisc11_4.Name = "txtDisc11_4"
        Me.txtDisc11_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_4.Style.Font.Bold = True
        Me.txtDisc11_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_4.Value = ""
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.Disc11"
        '
        'txtDisc12_4
        '
        Me.txtDisc12_4.Name = "txtDisc12_4"
        Me.txtDisc12_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_4.Style.Font.Bold = True
        Me.txtDisc12_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_4.Value = ""
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.Disc12"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = ""
        '
        'TextBox56
        '
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= Fields.Disc13"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "= Fields.Disc14"
        '
        'Table9
        '
        Me.Table9.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table9.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table9.Body.SetCellContent(0, 0, Me.TextBox21)
        Me.Table9.Body.SetCellContent(0, 1, Me.TextBox33)
        Me.Table9.Body.SetCellContent(0, 2, Me.TextBox15)
        Me.Table9.Body.SetCellContent(0, 3, Me.TextBox25)
        Me.Table9.Body.SetCellContent(0, 4, Me.TextBox29)
        Me.Table9.Body.SetCellContent(0, 5, Me.TextBox35)
        Me.Table9.Body.SetCellContent(0, 6, Me.TextBox6)
        Me.Table9.Body.SetCellContent(0, 7, Me.TextBox8)
        Me.Table9.Body.SetCellContent(0, 8, Me.TextBox39)
        Me.Table9.Body.SetCellContent(0, 9, Me.TextBox44)
        Me.Table9.Body.SetCellContent(0, 10, Me.TextBox45)
        Me.Table9.Body.SetCellContent(0, 11, Me.TextBox46)
        Me.Table9.Body.SetCellContent(0, 12, Me.TextBox47)
        Me.Table9.Body.SetCellContent(0, 13, Me.TextBox48)
        Me.Table9.Body.SetCellContent(0, 14, Me.TextBox49)
        Me.Table9.Body.SetCellContent(0, 15, Me.TextBox51)
        Me.Table9.Body.SetCellContent(0, 16, Me.TextBox52)
        Me.Table9.Body.SetCellContent(0, 17, Me.TextBox53)
        Me.Table9.Body.SetCellContent(0, 18, Me.TextBox54)
        Me.Table9.Body.SetCellContent(0, 19, Me.TextBox56)
        Me.Table9.Body.SetCellContent(0, 20, Me.TextBox58)
        tableGroup157.Name = "group157"
        tableGroup157.ReportItem = Me.TextBox19
        Me.Table9.ColumnGroups.Add(tableGroup157)
        tableGroup158.Name = "group158"
        tableGroup158.ReportItem = Me.TextBox23
        Me.Table9.ColumnGroups.Add(tableGroup158)
        tableGroup159.Name = "group159"
        tableGroup159.ReportItem = Me.TextBox40
        Me.Table9.ColumnGroups.Add(tableGroup159)
        tableGroup160.Name = "group160"
        tableGroup160.ReportItem = Me.TextBox17
        Me.Table9.ColumnGroups.Add(tableGroup160)
        tableGroup161.Name = "group161"
        tableGroup161.ReportItem = Me.TextBox27
        Me.Table9.ColumnGroups.Add(tableGroup161)
        tableGroup162.Name = "group162"
        tableGroup162.ReportItem = Me.TextBox31
        Me.Table9.ColumnGroups.Add(tableGroup162)
        tableGroup163.Name = "group163"
        tableGroup163.ReportItem = Me.TextBox37
        Me.Table9.ColumnGroups.Add(tableGroup163)
        tableGroup164.Name = "group164"
        tableGroup164.ReportItem = Me.txtDisc1_4
        Me.Table9.ColumnGroups.Add(tableGroup164)
        tableGroup165.Name = "group165"
        tableGroup165.ReportItem = Me.txtDisc2_4
        Me.Table9.ColumnGroups.Add(tableGroup165)
        tableGroup166.Name = "group166"
        tableGroup166.ReportItem = Me.txtDisc3_4
        Me.Table9.ColumnGroups.Add(tableGroup166)
        tableGroup167.Name = "group167"
        tableGroup167.ReportItem = Me.txtDisc4_4
        Me.Table9.ColumnGroups.Add(tableGroup167)
        tableGroup168.Name = "group168"
        tableGroup168.ReportItem = Me.txtDisc5_4
        Me.Table9.ColumnGroups.Add(tableGroup168)
        tableGroup169.Name = "group169"
        tableGroup169.ReportItem = Me.txtDisc6_4
        Me.Table9.ColumnGroups.Add(tableGroup169)
        tableGroup170.Name = "group170"
        tableGroup170.ReportItem = Me.txtDisc7_4
        Me.Table9.ColumnGroups.Add(tableGroup170)
        tableGroup171.Name = "group171"
        tableGroup171.ReportItem = Me.txtDisc8_4
        Me.Table9.ColumnGroups.Add(tableGroup171)
        tableGroup172.Name = "group172"
        tableGroup172.ReportItem = Me.txtDisc9_4
        Me.Table9.ColumnGroups.Add(tableGroup172)
        tableGroup173.Name = "group173"
        tableGroup173.ReportItem = Me.txtDisc10_4
        Me.Table9.ColumnGroups.Add(tableGroup173)
        tableGroup174.Name = "group174"
        tableGroup174.ReportItem = Me.txtDisc11_4
        Me.Table9.ColumnGroups.Add(tableGroup174)
        tableGroup175.Name = "group175"
        tableGroup175.ReportItem = Me.txtDisc12_4
        Me.Table9.ColumnGroups.Add(tableGroup175)
        tableGroup176.Name = "group176"
        tableGroup176.ReportItem = Me.TextBox55
        Me.Table9.ColumnGroups.Add(tableGroup176)
        tableGroup177.Name = "group177"
        tableGroup177.ReportItem = Me.TextBox57
        Me.Table9.ColumnGroups.Add(tableGroup177)
        Me.Table9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, Me.TextBox23, Me.TextBox40, Me.TextBox17, Me.TextBox27, Me.TextBox31, Me.TextBox37, Me.txtDisc1_4, Me.txtDisc2_4, Me.txtDisc3_4, Me.txtDisc4_4, Me.txtDisc5_4, Me.txtDisc6_4, Me.txtDisc7_4, Me.txtDisc8_4, Me.txtDisc9_4, Me.txtDisc10_4, Me.txtDisc11_4, Me.txtDisc12_4, Me.TextBox55, Me.TextBox57, Me.TextBox21, Me.TextBox33, Me.TextBox15, Me.TextBox25, Me.TextBox29, Me.TextBox35, Me.TextBox6, Me.TextBox8, Me.TextBox39, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox56, Me.TextBox58})
        Me.Table9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table9.Name = "Table9"
        tableGroup178.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup178.Name = "detailTableGroup"
        Me.Table9.RowGroups.Add(tableGroup178)
        Me.Table9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "N.º"
        '
        'TextBox60
        '
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Fields.NumOrdem"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "Nome"
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "= Fields.Nome"
        '
        'txtDisc1_11
        '
        Me.txtDisc1_11.Name = "txtDisc1_11"
        Me.txtDisc1_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_11.Style.Font.Bold = True
        Me.txtDisc1_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_11.Value = ""
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "= Fields.Disc15"
        '
        'txtDisc2_11
        '
        Me.txtDisc2_11.Name = "txtDisc2_11"
        Me.txtDisc2_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_11.Style.Font.Bold = True
        Me.txtDisc2_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_11.Value = ""
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "= Fields.Disc16"
        '
        'txtDisc3_11
        '
        Me.txtDisc3_11.Name = "txtDisc3_11"
        Me.txtDisc3_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_11.Style.Font.Bold = True
        Me.txtDisc3_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_11.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Fields.Disc17"
        '
        'txtDisc4_11
        '
        Me.txtDisc4_11.Name = "txtDisc4_11"
        Me.txtDisc4_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_11.Style.Font.Bold = True
        Me.txtDisc4_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_11.Value = ""
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= Fields.Disc18"
        '
        'txtDisc5_11
        '
        Me.txtDisc5_11.Name = "txtDisc5_11"
        Me.txtDisc5_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_11.Style.Font.Bold = True
        Me.txtDisc5_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_11.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Disc19"
        '
        'txtDisc6_11
        '
        Me.txtDisc6_11.Name = "txtDisc6_11"
        Me.txtDisc6_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_11.Style.Font.Bold = True
        Me.txtDisc6_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_11.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Disc20"
        '
        'txtDisc7_11
        '
        Me.txtDisc7_11.Name = "txtDisc7_11"
        Me.txtDisc7_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_11.Style.Font.Bold = True
        Me.txtDisc7_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_11.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Disc21"
        '
        'txtDisc8_11
        '
        Me.txtDisc8_11.Name = "txtDisc8_11"
        Me.txtDisc8_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_11.Style.Font.Bold = True
        Me.txtDisc8_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_11.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "= Fields.Disc22"
        '
        'txtDisc9_11
        '
        Me.txtDisc9_11.Name = "txtDisc9_11"
        Me.txtDisc9_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_11.Style.Font.Bold = True
        Me.txtDisc9_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_11.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Disc23"
        '
        'txtDisc10_11
        '
        Me.txtDisc10_11.Name = "txtDisc10_11"
        Me.txtDisc10_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_11.Style.Font.Bold = True
        Me.txtDisc10_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_11.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "= Fields.Disc24"
        '
        'txtDisc11_11
        '
        Me.txtDisc11_11.Name = "txtDisc11_11"
        Me.txtDisc11_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_11.Style.Font.Bold = True
        Me.txtDisc11_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_11.Value = ""
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "= Fields.Disc25"
        '
        'txtDisc12_11
        '
        Me.txtDisc12_11.Name = "txtDisc12_11"
        Me.txtDisc12_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_11.Style.Font.Bold = True
        Me.txtDisc12_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_11.Value = ""
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "= Fields.Disc26"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.Font.Bold = True
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "= Fields.Disc27"
        '
        'TextBox71
        '
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = ""
        '
        'TextBox72
        '
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "= Fields.Disc28"
        '
        'Table10
        '
        Me.Table10.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table10.Body.SetCellContent(0, 0, Me.TextBox60)
        Me.Table10.Body.SetCellContent(0, 1, Me.TextBox62)
        Me.Table10.Body.SetCellContent(0, 2, Me.TextBox77)
        Me.Table10.Body.SetCellContent(0, 3, Me.TextBox156)
        Me.Table10.Body.SetCellContent(0, 4, Me.TextBox38)
        Me.Table10.Body.SetCellContent(0, 5, Me.TextBox41)
        Me.Table10.Body.SetCellContent(0, 6, Me.TextBox1)
        Me.Table10.Body.SetCellContent(0, 7, Me.TextBox2)
        Me.Table10.Body.SetCellContent(0, 8, Me.TextBox5)
        Me.Table10.Body.SetCellContent(0, 9, Me.TextBox43)
        Me.Table10.Body.SetCellContent(0, 10, Me.TextBox7)
        Me.Table10.Body.SetCellContent(0, 11, Me.TextBox66)
        Me.Table10.Body.SetCellContent(0, 12, Me.TextBox67)
        Me.Table10.Body.SetCellContent(0, 13, Me.TextBox68)
        Me.Table10.Body.SetCellContent(0, 14, Me.TextBox70)
        Me.Table10.Body.SetCellContent(0, 15, Me.TextBox72)
        tableGroup179.Name = "group179"
        tableGroup179.ReportItem = Me.TextBox59
        Me.Table10.ColumnGroups.Add(tableGroup179)
        tableGroup180.Name = "group180"
        tableGroup180.ReportItem = Me.TextBox61
        Me.Table10.ColumnGroups.Add(tableGroup180)
        tableGroup181.Name = "group181"
        tableGroup181.ReportItem = Me.txtDisc1_11
        Me.Table10.ColumnGroups.Add(tableGroup181)
        tableGroup182.Name = "group182"
        tableGroup182.ReportItem = Me.txtDisc2_11
        Me.Table10.ColumnGroups.Add(tableGroup182)
        tableGroup183.Name = "group183"
        tableGroup183.ReportItem = Me.txtDisc3_11
        Me.Table10.ColumnGroups.Add(tableGroup183)
        tableGroup184.Name = "group184"
        tableGroup184.ReportItem = Me.txtDisc4_11
        Me.Table10.ColumnGroups.Add(tableGroup184)
        tableGroup185.Name = "group185"
        tableGroup185.ReportItem = Me.txtDisc5_11
        Me.Table10.ColumnGroups.Add(tableGroup185)
        tableGroup186.Name = "group186"
        tableGroup186.ReportItem = Me.txtDisc6_11
        Me.Table10.ColumnGroups.Add(tableGroup186)
        tableGroup187.Name = "group187"
        tableGroup187.ReportItem = Me.txtDisc7_11
        Me.Table10.ColumnGroups.Add(tableGroup187)
        tableGroup188.Name = "group188"
        tableGroup188.ReportItem = Me.txtDisc8_11
        Me.Table10.ColumnGroups.Add(tableGroup188)
        tableGroup189.Name = "group189"
        tableGroup189.ReportItem = Me.txtDisc9_11
        Me.Table10.ColumnGroups.Add(tableGroup189)
        tableGroup190.Name = "group190"
        tableGroup190.ReportItem = Me.txtDisc10_11
        Me.Table10.ColumnGroups.Add(tableGroup190)
        tableGroup191.Name = "group191"
        tableGroup191.ReportItem = Me.txtDisc11_11
        Me.Table10.ColumnGroups.Add(tableGroup191)
        tableGroup192.Name = "group192"
        tableGroup192.ReportItem = Me.txtDisc12_11
        Me.Table10.ColumnGroups.Add(tableGroup192)
        tableGroup193.Name = "group193"
        tableGroup193.ReportItem = Me.TextBox69
        Me.Table10.ColumnGroups.Add(tableGroup193)
        tableGroup194.Name = "group194"
        tableGroup194.ReportItem = Me.TextBox71
        Me.Table10.ColumnGroups.Add(tableGroup194)
        Me.Table10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.TextBox61, Me.txtDisc1_11, Me.txtDisc2_11, Me.txtDisc3_11, Me.txtDisc4_11, Me.txtDisc5_11, Me.txtDisc6_11, Me.txtDisc7_11, Me.txtDisc8_11, Me.txtDisc9_11, Me.txtDisc10_11, Me.txtDisc11_11, Me.txtDisc12_11, Me.TextBox69, Me.TextBox71, Me.TextBox60, Me.TextBox62, Me.TextBox77, Me.TextBox156, Me.TextBox38, Me.TextBox41, Me.TextBox1, Me.TextBox2, Me.TextBox5, Me.TextBox43, Me.TextBox7, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox70, Me.TextBox72})
        Me.Table10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table10.Name = "Table10"
        tableGroup195.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup195.Name = "detailTableGroup"
        Me.Table10.RowGroups.Add(tableGroup195)
        Me.Table10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table10.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table9})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Visible = False
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table10})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Visible = False
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.Font.Bold = True
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "N.º"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "= Fields.NumOrdem"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.Font.Bold = True
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "Processo"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "= Fields.NumProcesso"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "Nome"
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Fields.Nome"
        '
        'TextBox80
        '
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.Font.Bold = True
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Idade"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "= Fields.Idade"
        '
        'TextBox82
        '
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.Font.Bold = True
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "ASE"
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.ASE"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "NEE"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Fields.NEE"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Rep."
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.Repetente"
        '
        'txtDisc1_5
        '
        Me.txtDisc1_5.Name = "txtDisc1_5"
        Me.txtDisc1_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_5.Style.Font.Bold = True
        Me.txtDisc1_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_5.Value = ""
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.Disc1"
        '
        'txtDisc2_5
        '
        Me.txtDisc2_5.Name = "txtDisc2_5"
        Me.txtDisc2_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_5.Style.Font.Bold = True
        Me.txtDisc2_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_5.Value = ""
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.Disc2"
        '
        'txtDisc3_5
        '
        Me.txtDisc3_5.Name = "txtDisc3_5"
        Me.txtDisc3_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_5.Style.Font.Bold = True
        Me.txtDisc3_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_5.Value = ""
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= Fields.Disc3"
        '
        'txtDisc4_5
        '
        Me.txtDisc4_5.Name = "txtDisc4_5"
        Me.txtDisc4_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_5.Style.Font.Bold = True
        Me.txtDisc4_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_5.Value = ""
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "= Fields.Disc4"
        '
        'txtDisc5_5
        '
        Me.txtDisc5_5.Name = "txtDisc5_5"
        Me.txtDisc5_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_5.Style.Font.Bold = True
        Me.txtDisc5_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_5.Value = ""
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.Disc5"
        '
        'txtDisc6_5
        '
        Me.txtDisc6_5.Name = "txtDisc6_5"
        Me.txtDisc6_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_5.Style.Font.Bold = True
        Me.txtDisc6_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_5.Value = ""
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.Disc6"
        '
        'txtDisc7_5
        '
        Me.txtDisc7_5.Name = "txtDisc7_5"
        Me.txtDisc7_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_5.Style.Font.Bold = True
        Me.txtDisc7_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_5.Value = ""
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.Disc7"
        '
        'txtDisc8_5
        '
        Me.txtDisc8_5.Name = "txtDisc8_5"
        Me.txtDisc8_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_5.Style.Font.Bold = True
        Me.txtDisc8_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_5.Value = ""
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.Disc8"
        '
        'txtDisc9_5
        '
        Me.txtDisc9_5.Name = "txtDisc9_5"
        Me.txtDisc9_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_5.Style.Font.Bold = True
        Me.txtDisc9_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_5.Value = ""
        '
        'TextBox42
        '
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= Fields.Disc9"
        '
        'txtDisc10_5
        '
        Me.txtDisc10_5.Name = "txtDisc10_5"
        Me.txtDisc10_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_5.Style.Font.Bold = True
        Me.txtDisc10_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_5.Value = ""
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.Disc10"
        '
        'txtDisc11_5
        '
        Me.txtDisc11_5.Name = "txtDisc11_5"
        Me.txtDisc11_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_5.Style.Font.Bold = True
        Me.txtDisc11_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_5.Value = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "= Fields.Disc11"
        '
        'txtDisc12_5
        '
        Me.txtDisc12_5.Name = "txtDisc12_5"
        Me.txtDisc12_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_5.Style.Font.Bold = True
        Me.txtDisc12_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_5.Value = ""
        '
        'TextBox64
        '
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "= Fields.Disc12"
        '
        'txtDisc13_5
        '
        Me.txtDisc13_5.Name = "txtDisc13_5"
        Me.txtDisc13_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_5.Style.Font.Bold = True
        Me.txtDisc13_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_5.Value = ""
        '
        'TextBox65
        '
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "= Fields.Disc13"
        '
        'txtDisc14_5
        '
        Me.txtDisc14_5.Name = "txtDisc14_5"
        Me.txtDisc14_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_5.Style.Font.Bold = True
        Me.txtDisc14_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_5.Value = ""
        '
        'TextBox83
        '
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "= Fields.Disc14"
        '
        'Table11
        '
        Me.Table11.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table11.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table11.Body.SetCellContent(0, 0, Me.TextBox74)
        Me.Table11.Body.SetCellContent(0, 1, Me.TextBox76)
        Me.Table11.Body.SetCellContent(0, 2, Me.TextBox79)
        Me.Table11.Body.SetCellContent(0, 3, Me.TextBox81)
        Me.Table11.Body.SetCellContent(0, 4, Me.TextBox12)
        Me.Table11.Body.SetCellContent(0, 5, Me.TextBox16)
        Me.Table11.Body.SetCellContent(0, 6, Me.TextBox20)
        Me.Table11.Body.SetCellContent(0, 7, Me.TextBox22)
        Me.Table11.Body.SetCellContent(0, 8, Me.TextBox24)
        Me.Table11.Body.SetCellContent(0, 9, Me.TextBox26)
        Me.Table11.Body.SetCellContent(0, 10, Me.TextBox28)
        Me.Table11.Body.SetCellContent(0, 11, Me.TextBox30)
        Me.Table11.Body.SetCellContent(0, 12, Me.TextBox32)
        Me.Table11.Body.SetCellContent(0, 13, Me.TextBox34)
        Me.Table11.Body.SetCellContent(0, 14, Me.TextBox36)
        Me.Table11.Body.SetCellContent(0, 15, Me.TextBox42)
        Me.Table11.Body.SetCellContent(0, 16, Me.TextBox50)
        Me.Table11.Body.SetCellContent(0, 17, Me.TextBox63)
        Me.Table11.Body.SetCellContent(0, 18, Me.TextBox64)
        Me.Table11.Body.SetCellContent(0, 19, Me.TextBox65)
        Me.Table11.Body.SetCellContent(0, 20, Me.TextBox83)
        tableGroup196.Name = "group196"
        tableGroup196.ReportItem = Me.TextBox73
        Me.Table11.ColumnGroups.Add(tableGroup196)
        tableGroup197.Name = "group197"
        tableGroup197.ReportItem = Me.TextBox75
        Me.Table11.ColumnGroups.Add(tableGroup197)
        tableGroup198.Name = "group198"
        tableGroup198.ReportItem = Me.TextBox78
        Me.Table11.ColumnGroups.Add(tableGroup198)
        tableGroup199.Name = "group199"
        tableGroup199.ReportItem = Me.TextBox80
        Me.Table11.ColumnGroups.Add(tableGroup199)
        tableGroup200.Name = "group200"
        tableGroup200.ReportItem = Me.TextBox82
        Me.Table11.ColumnGroups.Add(tableGroup200)
        tableGroup201.Name = "group201"
        tableGroup201.ReportItem = Me.TextBox14
        Me.Table11.ColumnGroups.Add(tableGroup201)
        tableGroup202.Name = "group202"
        tableGroup202.ReportItem = Me.TextBox18
        Me.Table11.ColumnGroups.Add(tableGroup202)
        tableGroup203.Name = "group203"
        tableGroup203.ReportItem = Me.txtDisc1_5
        Me.Table11.ColumnGroups.Add(tableGroup203)
        tableGroup204.Name = "group204"
        tableGroup204.ReportItem = Me.txtDisc2_5
        Me.Table11.ColumnGroups.Add(tableGroup204)
        tableGroup205.Name = "group205"
        tableGroup205.ReportItem = Me.txtDisc3_5
        Me.Table11.ColumnGroups.Add(tableGroup205)
        tableGroup206.Name = "group206"
        tableGroup206.ReportItem = Me.txtDisc4_5
        Me.Table11.ColumnGroups.Add(tableGroup206)
        tableGroup207.Name = "group207"
        tableGroup207.ReportItem = Me.txtDisc5_5
        Me.Table11.ColumnGroups.Add(tableGroup207)
        tableGroup208.Name = "group208"
        tableGroup208.ReportItem = Me.txtDisc6_5
        Me.Table11.ColumnGroups.Add(tableGroup208)
        tableGroup209.Name = "group209"
        tableGroup209.ReportItem = Me.txtDisc7_5
        Me.Table11.ColumnGroups.Add(tableGroup209)
        tableGroup210.Name = "group210"
        tableGroup210.ReportItem = Me.txtDisc8_5
        Me.Table11.ColumnGroups.Add(tableGroup210)
        tableGroup211.Name = "group211"
        tableGroup211.ReportItem = Me.txtDisc9_5
        Me.Table11.ColumnGroups.Add(tableGroup211)
        tableGroup212.Name = "group212"
        tableGroup212.ReportItem = Me.txtDisc10_5
        Me.Table11.ColumnGroups.Add(tableGroup212)
        tableGroup213.Name = "group213"
        tableGroup213.ReportItem = Me.txtDisc11_5
        Me.Table11.ColumnGroups.Add(tableGroup213)
        tableGroup214.Name = "group214"
        tableGroup214.ReportItem = Me.txtDisc12_5
        Me.Table11.ColumnGroups.Add(tableGroup214)
        tableGroup215.Name = "group215"
        tableGroup215.ReportItem = Me.txtDisc13_5
        Me.Table11.ColumnGroups.Add(tableGroup215)
        tableGroup216.Name = "group216"
        tableGroup216.ReportItem = Me.txtDisc14_5
        Me.Table11.ColumnGroups.Add(tableGroup216)
        Me.Table11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox73, Me.TextBox75, Me.TextBox78, Me.TextBox80, Me.TextBox82, Me.TextBox14, Me.TextBox18, Me.txtDisc1_5, Me.txtDisc2_5, Me.txtDisc3_5, Me.txtDisc4_5, Me.txtDisc5_5, Me.txtDisc6_5, Me.txtDisc7_5, Me.txtDisc8_5, Me.txtDisc9_5, Me.txtDisc10_5, Me.txtDisc11_5, Me.txtDisc12_5, Me.txtDisc13_5, Me.txtDisc14_5, Me.TextBox74, Me.TextBox76, Me.TextBox79, Me.TextBox81, Me.TextBox12, Me.TextBox16, Me.TextBox20, Me.TextBox22, Me.TextBox24, Me.TextBox26, Me.TextBox28, Me.TextBox30, Me.TextBox32, Me.TextBox34, Me.TextBox36, Me.TextBox42, Me.TextBox50, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox83})
        Me.Table11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table11.Name = "Table11"
        tableGroup217.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup217.Name = "detailTableGroup"
        Me.Table11.RowGroups.Add(tableGroup217)
        Me.Table11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox84
        '
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.Font.Bold = True
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "N.º"
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "= Fields.NumOrdem"
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.Font.Bold = True
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "Nome"
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "= Fields.Nome"
        '
        'txtDisc1_8
        '
        Me.txtDisc1_8.Name = "txtDisc1_8"
        Me.txtDisc1_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_8.Style.Font.Bold = True
        Me.txtDisc1_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_8.Value = ""
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= Fields.Disc15"
        '
        'txtDisc2_8
        '
        Me.txtDisc2_8.Name = "txtDisc2_8"
        Me.txtDisc2_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_8.Style.Font.Bold = True
        Me.txtDisc2_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_8.Value = ""
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "= Fields.Disc16"
        '
        'txtDisc3_8
        '
        Me.txtDisc3_8.Name = "txtDisc3_8"
        Me.txtDisc3_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_8.Style.Font.Bold = True
        Me.txtDisc3_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_8.Value = ""
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= Fields.Disc17"
        '
        'txtDisc4_8
        '
        Me.txtDisc4_8.Name = "txtDisc4_8"
        Me.txtDisc4_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_8.Style.Font.Bold = True
        Me.txtDisc4_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_8.Value = ""
        '
        'TextBox91
        '
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.Disc18"
        '
        'txtDisc5_8
        '
        Me.txtDisc5_8.Name = "txtDisc5_8"
        Me.txtDisc5_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_8.Style.Font.Bold = True
        Me.txtDisc5_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_8.Value = ""
        '
        'TextBox92
        '
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= Fields.Disc19"
        '
        'txtDisc6_8
        '
        Me.txtDisc6_8.Name = "txtDisc6_8"
        Me.txtDisc6_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_8.Style.Font.Bold = True
        Me.txtDisc6_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_8.Value = ""
        '
        'TextBox93
        '
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.Disc20"
        '
        'txtDisc7_8
        '
        Me.txtDisc7_8.Name = "txtDisc7_8"
        Me.txtDisc7_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_8.Style.Font.Bold = True
        Me.txtDisc7_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_8.Value = ""
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= Fields.Disc21"
        '
        'txtDisc8_8
        '
        Me.txtDisc8_8.Name = "txtDisc8_8"
        Me.txtDisc8_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_8.Style.Font.Bold = True
        Me.txtDisc8_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_8.Value = ""
        '
        'TextBox95
        '
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "= Fields.Disc22"
        '
        'txtDisc9_8
        '
        Me.txtDisc9_8.Name = "txtDisc9_8"
        Me.txtDisc9_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_8.Style.Font.Bold = True
        Me.txtDisc9_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_8.Value = ""
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.Disc23"
        '
        'txtDisc10_8
        '
        Me.txtDisc10_8.Name = "txtDisc10_8"
        Me.txtDisc10_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_8.Style.Font.Bold = True
        Me.txtDisc10_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_8.Value = ""
        '
        'TextBox97
        '
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= Fields.Disc24"
        '
        'txtDisc11_8
        '
        Me.txtDisc11_8.Name = "txtDisc11_8"
        Me.txtDisc11_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_8.Style.Font.Bold = True
        Me.txtDisc11_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_8.Value = ""
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= Fields.Disc25"
        '
        'txtDisc12_8
        '
        Me.txtDisc12_8.Name = "txtDisc12_8"
        Me.txtDisc12_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_8.Style.Font.Bold = True
        Me.txtDisc12_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_8.Value = ""
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= Fields.Disc26"
        '
        'txtDisc13_8
        '
        Me.txtDisc13_8.Name = "txtDisc13_8"
        Me.txtDisc13_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_8.Style.Font.Bold = True
        Me.txtDisc13_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_8.Value = ""
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= Fields.Disc27"
        '
        'txtDisc14_8
        '
        Me.txtDisc14_8.Name = "txtDisc14_8"
        Me.txtDisc14_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_8.Style.Font.Bold = True
        Me.txtDisc14_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_8.Value = ""
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "= Fields.Disc28"
        '
        'Table12
        '
        Me.Table12.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table12.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table12.Body.SetCellContent(0, 0, Me.TextBox85)
        Me.Table12.Body.SetCellContent(0, 1, Me.TextBox87)
        Me.Table12.Body.SetCellContent(0, 2, Me.TextBox88)
        Me.Table12.Body.SetCellContent(0, 3, Me.TextBox89)
        Me.Table12.Body.SetCellContent(0, 4, Me.TextBox90)
        Me.Table12.Body.SetCellContent(0, 5, Me.TextBox91)
        Me.Table12.Body.SetCellContent(0, 6, Me.TextBox92)
        Me.Table12.Body.SetCellContent(0, 7, Me.TextBox93)
        Me.Table12.Body.SetCellContent(0, 8, Me.TextBox94)
        Me.Table12.Body.SetCellContent(0, 9, Me.TextBox95)
        Me.Table12.Body.SetCellContent(0, 10, Me.TextBox96)
        Me.Table12.Body.SetCellContent(0, 11, Me.TextBox97)
        Me.Table12.Body.SetCellContent(0, 12, Me.TextBox98)
        Me.Table12.Body.SetCellContent(0, 13, Me.TextBox99)
        Me.Table12.Body.SetCellContent(0, 14, Me.TextBox100)
        Me.Table12.Body.SetCellContent(0, 15, Me.TextBox101)
        tableGroup218.Name = "group218"
        tableGroup218.ReportItem = Me.TextBox84
        Me.Table12.ColumnGroups.Add(tableGroup218)
        tableGroup219.Name = "group219"
        tableGroup219.ReportItem = Me.TextBox86
        Me.Table12.ColumnGroups.Add(tableGroup219)
        tableGroup220.Name = "group220"
        tableGroup220.ReportItem = Me.txtDisc1_8
        Me.Table12.ColumnGroups.Add(tableGroup220)
        tableGroup221.Name = "group221"
        tableGroup221.ReportItem = Me.txtDisc2_8
        Me.Table12.ColumnGroups.Add(tableGroup221)
        tableGroup222.Name = "group222"
        tableGroup222.ReportItem = Me.txtDisc3_8
        Me.Table12.ColumnGroups.Add(tableGroup222)
        tableGroup223.Name = "group223"
        tableGroup223.ReportItem = Me.txtDisc4_8
        Me.Table12.ColumnGroups.Add(tableGroup223)
        tableGroup224.Name = "group224"
        tableGroup224.ReportItem = Me.txtDisc5_8
        Me.Table12.ColumnGroups.Add(tableGroup224)
        tableGroup225.Name = "group225"
        tableGroup225.ReportItem = Me.txtDisc6_8
        Me.Table12.ColumnGroups.Add(tableGroup225)
        tableGroup226.Name = "group226"
        tableGroup226.ReportItem = Me.txtDisc7_8
        Me.Table12.ColumnGroups.Add(tableGroup226)
        tableGroup227.Name = "group227"
        tableGroup227.ReportItem = Me.txtDisc8_8
        Me.Table12.ColumnGroups.Add(tableGroup227)
        tableGroup228.Name = "group228"
        tableGroup228.ReportItem = Me.txtDisc9_8
        Me.Table12.ColumnGroups.Add(tableGroup228)
        tableGroup229.Name = "group229"
        tableGroup229.ReportItem = Me.txtDisc10_8
        Me.Table12.ColumnGroups.Add(tableGroup229)
        tableGroup230.Name = "group230"
        tableGroup230.ReportItem = Me.txtDisc11_8
        Me.Table12.ColumnGroups.Add(tableGroup230)
        tableGroup231.Name = "group231"
        tableGroup231.ReportItem = Me.txtDisc12_8
        Me.Table12.ColumnGroups.Add(tableGroup231)
        tableGroup232.Name = "group232"
        tableGroup232.ReportItem = Me.txtDisc13_8
        Me.Table12.ColumnGroups.Add(tableGroup232)
        tableGroup233.Name = "group233"
        tableGroup233.ReportItem = Me.txtDisc14_8
        Me.Table12.ColumnGroups.Add(tableGroup233)
        Me.Table12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox84, Me.TextBox86, Me.txtDisc1_8, Me.txtDisc2_8, Me.txtDisc3_8, Me.txtDisc4_8, Me.txtDisc5_8, Me.txtDisc6_8, Me.txtDisc7_8, Me.txtDisc8_8, Me.txtDisc9_8, Me.txtDisc10_8, Me.txtDisc11_8, Me.txtDisc12_8, Me.txtDisc13_8, Me.txtDisc14_8, Me.TextBox85, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox101})
        Me.Table12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table12.Name = "Table12"
        tableGroup234.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup234.Name = "detailTableGroup"
        Me.Table12.RowGroups.Add(tableGroup234)
        Me.Table12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table12.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table11})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.Visible = False
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table12})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Visible = False
        '
        'TextBox553
        '
        Me.TextBox553.Name = "TextBox553"
        Me.TextBox553.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox553.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox553.Style.Font.Bold = True
        Me.TextBox553.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox553.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox553.Value = "N.º"
        '
        'TextBox554
        '
        Me.TextBox554.Name = "TextBox554"
        Me.TextBox554.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox554.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox554.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox554.Value = "= Fields.NumOrdem"
        '
        'TextBox555
        '
        Me.TextBox555.Name = "TextBox555"
        Me.TextBox555.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox555.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox555.Style.Font.Bold = True
        Me.TextBox555.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox555.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox555.Value = "Processo"
        '
        'TextBox557
        '
        Me.TextBox557.Name = "TextBox557"
        Me.TextBox557.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox557.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox557.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox557.Value = "= Fields.NumProcesso"
        '
        'TextBox559
        '
        Me.TextBox559.Name = "TextBox559"
        Me.TextBox559.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox559.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox559.Style.Font.Bold = True
        Me.TextBox559.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox559.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox559.Value = "Nome"
        '
        'TextBox560
        '
        Me.TextBox560.Name = "TextBox560"
        Me.TextBox560.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox560.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox560.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox560.Value = "= Fields.Nome"
        '
        'TextBox561
        '
        Me.TextBox561.Name = "TextBox561"
        Me.TextBox561.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox561.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox561.Style.Font.Bold = True
        Me.TextBox561.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox561.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox561.Value = "Idade"
        '
        'TextBox562
        '
        Me.TextBox562.Name = "TextBox562"
        Me.TextBox562.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox562.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox562.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox562.Value = "= Fields.Idade"
        '
        'TextBox563
        '
        Me.TextBox563.Name = "TextBox563"
        Me.TextBox563.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox563.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox563.Style.Font.Bold = True
        Me.TextBox563.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox563.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox563.Value = "ASE"
        '
        'TextBox564
        '
        Me.TextBox564.Name = "TextBox564"
        Me.TextBox564.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox564.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox564.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox564.Value = "= Fields.ASE"
        '
        'TextBox565
        '
        Me.TextBox565.Name = "TextBox565"
        Me.TextBox565.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox565.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox565.Style.Font.Bold = True
        Me.TextBox565.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox565.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox565.Value = "NEE"
        '
        'TextBox566
        '
        Me.TextBox566.Name = "TextBox566"
        Me.TextBox566.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox566.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox566.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox566.Value = "= Fields.NEE"
        '
        'TextBox567
        '
        Me.TextBox567.Name = "TextBox567"
        Me.TextBox567.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox567.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox567.Style.Font.Bold = True
        Me.TextBox567.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox567.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox567.Value = "Rep."
        '
        'TextBox568
        '
        Me.TextBox568.Name = "TextBox568"
        Me.TextBox568.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox568.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox568.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox568.Value = "= Fields.Repetente"
        '
        'txtDisc1_6
        '
        Me.txtDisc1_6.Name = "txtDisc1_6"
        Me.txtDisc1_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_6.Style.Font.Bold = True
        Me.txtDisc1_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_6.Value = ""
        '
        'TextBox569
        '
        Me.TextBox569.Name = "TextBox569"
        Me.TextBox569.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox569.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox569.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox569.Value = "= Fields.Disc1"
        '
        'txtDisc2_6
        '
        Me.txtDisc2_6.Name = "txtDisc2_6"
        Me.txtDisc2_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_6.Style.Font.Bold = True
        Me.txtDisc2_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_6.Value = ""
        '
        'TextBox570
        '
        Me.TextBox570.Name = "TextBox570"
        Me.TextBox570.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox570.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox570.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox570.Value = "= Fields.Disc2"
        '
        'txtDisc3_6
        '
        Me.txtDisc3_6.Name = "txtDisc3_6"
        Me.txtDisc3_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_6.Style.Font.Bold = True
        Me.txtDisc3_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_6.Value = ""
        '
        'TextBox571
        '
        Me.TextBox571.Name = "TextBox571"
        Me.TextBox571.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox571.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox571.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox571.Value = "= Fields.Disc3"
        '
        'txtDisc4_6
        '
        Me.txtDisc4_6.Name = "txtDisc4_6"
        Me.txtDisc4_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_6.Style.Font.Bold = True
        Me.txtDisc4_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_6.Value = ""
        '
        'TextBox572
        '
        Me.TextBox572.Name = "TextBox572"
        Me.TextBox572.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox572.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox572.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox572.Value = "= Fields.Disc4"
        '
        'txtDisc5_6
        '
        Me.txtDisc5_6.Name = "txtDisc5_6"
        Me.txtDisc5_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_6.Style.Font.Bold = True
        Me.txtDisc5_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_6.Value = ""
        '
        'TextBox573
        '
        Me.TextBox573.Name = "TextBox573"
        Me.TextBox573.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox573.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox573.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox573.Value = "= Fields.Disc5"
        '
        'txtDisc6_6
        '
        Me.txtDisc6_6.Name = "txtDisc6_6"
        Me.txtDisc6_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_6.Style.Font.Bold = True
        Me.txtDisc6_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_6.Value = ""
        '
        'TextBox574
        '
        Me.TextBox574.Name = "TextBox574"
        Me.TextBox574.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox574.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox574.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox574.Value = "= Fields.Disc6"
        '
        'txtDisc7_6
        '
        Me.txtDisc7_6.Name = "txtDisc7_6"
        Me.txtDisc7_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_6.Style.Font.Bold = True
        Me.txtDisc7_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_6.Value = ""
        '
        'TextBox575
        '
        Me.TextBox575.Name = "TextBox575"
        Me.TextBox575.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox575.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox575.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox575.Value = "= Fields.Disc7"
        '
        'txtDisc8_6
        '
        Me.txtDisc8_6.Name = "txtDisc8_6"
        Me.txtDisc8_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_6.Style.Font.Bold = True
        Me.txtDisc8_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_6.Value = ""
        '
        'TextBox576
        '
        Me.TextBox576.Name = "TextBox576"
        Me.TextBox576.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox576.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox576.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox576.Value = "= Fields.Disc8"
        '
        'txtDisc9_6
        '
        Me.txtDisc9_6.Name = "txtDisc9_6"
        Me.txtDisc9_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_6.Style.Font.Bold = True
        Me.txtDisc9_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_6.Value = ""
        '
        'TextBox577
        '
        Me.TextBox577.Name = "TextBox577"
        Me.TextBox577.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox577.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox577.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox577.Value = "= Fields.Disc9"
        '
        'txtDisc10_6
        '
        Me.txtDisc10_6.Name = "txtDisc10_6"
        Me.txtDisc10_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_6.Style.Font.Bold = True
        Me.txtDisc10_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_6.Value = ""
        '
        'TextBox578
        '
        Me.TextBox578.Name = "TextBox578"
        Me.TextBox578.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox578.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox578.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox578.Value = "= Fields.Disc10"
        '
        'txtDisc11_6
        '
        Me.txtDisc11_6.Name = "txtDisc11_6"
        Me.txtDisc11_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_6.Style.Font.Bold = True
        Me.txtDisc11_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_6.Value = ""
        '
        'TextBox579
        '
        Me.TextBox579.Name = "TextBox579"
        Me.TextBox579.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox579.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox579.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox579.Value = "= Fields.Disc11"
        '
        'txtDisc12_6
        '
        Me.txtDisc12_6.Name = "txtDisc12_6"
        Me.txtDisc12_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_6.Style.Font.Bold = True
        Me.txtDisc12_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_6.Value = ""
        '
        'TextBox580
        '
        Me.TextBox580.Name = "TextBox580"
        Me.TextBox580.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox580.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox580.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox580.Value = "= Fields.Disc12"
        '
        'txtDisc13_6
        '
        Me.txtDisc13_6.Name = "txtDisc13_6"
        Me.txtDisc13_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_6.Style.Font.Bold = True
        Me.txtDisc13_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_6.Value = ""
        '
        'TextBox581
        '
        Me.TextBox581.Name = "TextBox581"
        Me.TextBox581.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox581.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox581.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox581.Value = "= Fields.Disc13"
        '
        'txtDisc14_6
        '
        Me.txtDisc14_6.Name = "txtDisc14_6"
        Me.txtDisc14_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_6.Style.Font.Bold = True
        Me.txtDisc14_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_6.Value = ""
        '
        'TextBox582
        '
        Me.TextBox582.Name = "TextBox582"
        Me.TextBox582.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox582.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox582.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox582.Value = "= Fields.Disc14"
        '
        'Table13
        '
        Me.Table13.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table13.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table13.Body.SetCellContent(0, 0, Me.TextBox554)
        Me.Table13.Body.SetCellContent(0, 1, Me.TextBox557)
        Me.Table13.Body.SetCellContent(0, 2, Me.TextBox560)
        Me.Table13.Body.SetCellContent(0, 3, Me.TextBox562)
        Me.Table13.Body.SetCellContent(0, 4, Me.TextBox564)
        Me.Table13.Body.SetCellContent(0, 5, Me.TextBox566)
        Me.Table13.Body.SetCellContent(0, 6, Me.TextBox568)
        Me.Table13.Body.SetCellContent(0, 7, Me.TextBox569)
        Me.Table13.Body.SetCellContent(0, 8, Me.TextBox570)
        Me.Table13.Body.SetCellContent(0, 9, Me.TextBox571)
        Me.Table13.Body.SetCellContent(0, 10, Me.TextBox572)
        Me.Table13.Body.SetCellContent(0, 11, Me.TextBox573)
        Me.Table13.Body.SetCellContent(0, 12, Me.TextBox574)
        Me.Table13.Body.SetCellContent(0, 13, Me.TextBox575)
        Me.Table13.Body.SetCellContent(0, 14, Me.TextBox576)
        Me.Table13.Body.SetCellContent(0, 15, Me.TextBox577)
        Me.Table13.Body.SetCellContent(0, 16, Me.TextBox578)
        Me.Table13.Body.SetCellContent(0, 17, Me.TextBox579)
        Me.Table13.Body.SetCellContent(0, 18, Me.TextBox580)
        Me.Table13.Body.SetCellContent(0, 19, Me.TextBox581)
        Me.Table13.Body.SetCellContent(0, 20, Me.TextBox582)
        tableGroup235.Name = "group235"
        tableGroup235.ReportItem = Me.TextBox553
        Me.Table13.ColumnGroups.Add(tableGroup235)
        tableGroup236.Name = "group236"
        tableGroup236.ReportItem = Me.TextBox555
        Me.Table13.ColumnGroups.Add(tableGroup236)
        tableGroup237.Name = "group237"
        tableGroup237.ReportItem = Me.TextBox559
        Me.Table13.ColumnGroups.Add(tableGroup237)
        tableGroup238.Name = "group238"
        tableGroup238.ReportItem = Me.TextBox561
        Me.Table13.ColumnGroups.Add(tableGroup238)
        tableGroup239.Name = "group239"
        tableGroup239.ReportItem = Me.TextBox563
        Me.Table13.ColumnGroups.Add(tableGroup239)
        tableGroup240.Name = "group240"
        tableGroup240.ReportItem = Me.TextBox565
        Me.Table13.ColumnGroups.Add(tableGroup240)
        tableGroup241.Name = "group241"
        tableGroup241.ReportItem = Me.TextBox567
        Me.Table13.ColumnGroups.Add(tableGroup241)
        tableGroup242.Name = "group242"
        tableGroup242.ReportItem = Me.txtDisc1_6
        Me.Table13.ColumnGroups.Add(tableGroup242)
        tableGroup243.Name = "group243"
        tableGroup243.ReportItem = Me.txtDisc2_6
        Me.Table13.ColumnGroups.Add(tableGroup243)
        tableGroup244.Name = "group244"
        tableGroup244.ReportItem = Me.txtDisc3_6
        Me.Table13.ColumnGroups.Add(tableGroup244)
        tableGroup245.Name = "group245"
        tableGroup245.ReportItem = Me.txtDisc4_6
        Me.Table13.ColumnGroups.Add(tableGroup245)
        tableGroup246.Name = "group246"
        tableGroup246.ReportItem = Me.txtDisc5_6
        Me.Table13.ColumnGroups.Add(tableGroup246)
        tableGroup247.Name = "group247"
        tableGroup247.ReportItem = Me.txtDisc6_6
        Me.Table13.ColumnGroups.Add(tableGroup247)
        tableGroup248.Name = "group248"
        tableGroup248.ReportItem = Me.txtDisc7_6
        Me.Table13.ColumnGroups.Add(tableGroup248)
        tableGroup249.Name = "group249"
        tableGroup249.ReportItem = Me.txtDisc8_6
        Me.Table13.ColumnGroups.Add(tableGroup249)
        tableGroup250.Name = "group250"
        tableGroup250.ReportItem = Me.txtDisc9_6
        Me.Table13.ColumnGroups.Add(tableGroup250)
        tableGroup251.Name = "group251"
        tableGroup251.ReportItem = Me.txtDisc10_6
        Me.Table13.ColumnGroups.Add(tableGroup251)
        tableGroup252.Name = "group252"
        tableGroup252.ReportItem = Me.txtDisc11_6
        Me.Table13.ColumnGroups.Add(tableGroup252)
        tableGroup253.Name = "group253"
        tableGroup253.ReportItem = Me.txtDisc12_6
        Me.Table13.ColumnGroups.Add(tableGroup253)
        tableGroup254.Name = "group254"
        tableGroup254.ReportItem = Me.txtDisc13_6
        Me.Table13.ColumnGroups.Add(tableGroup254)
        tableGroup255.Name = "group255"
        tableGroup255.ReportItem = Me.txtDisc14_6
        Me.Table13.ColumnGroups.Add(tableGroup255)
        Me.Table13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox553, Me.TextBox555, Me.TextBox559, Me.TextBox561, Me.TextBox563, Me.TextBox565, Me.TextBox567, Me.txtDisc1_6, Me.txtDisc2_6, Me.txtDisc3_6, Me.txtDisc4_6, Me.txtDisc5_6, Me.txtDisc6_6, Me.txtDisc7_6, Me.txtDisc8_6, Me.txtDisc9_6, Me.txtDisc10_6, Me.txtDisc11_6, Me.txtDisc12_6, Me.txtDisc13_6, Me.txtDisc14_6, Me.TextBox554, Me.TextBox557, Me.TextBox560, Me.TextBox562, Me.TextBox564, Me.TextBox566, Me.TextBox568, Me.TextBox569, Me.TextBox570, Me.TextBox571, Me.TextBox572, Me.TextBox573, Me.TextBox574, Me.TextBox575, Me.TextBox576, Me.TextBox577, Me.TextBox578, Me.TextBox579, Me.TextBox580, Me.TextBox581, Me.TextBox582})
        Me.Table13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table13.Name = "Table13"
        tableGroup256.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup256.Name = "detailTableGroup"
        Me.Table13.RowGroups.Add(tableGroup256)
        Me.Table13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox583
        '
        Me.TextBox583.Name = "TextBox583"
        Me.TextBox583.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox583.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox583.Style.Font.Bold = True
        Me.TextBox583.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox583.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox583.Value = "N.º"
        '
        'TextBox584
        '
        Me.TextBox584.Name = "TextBox584"
        Me.TextBox584.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox584.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox584.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox584.Value = "= Fields.NumOrdem"
        '
        'TextBox585
        '
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox585.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox585.Style.Font.Bold = True
        Me.TextBox585.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox585.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox585.Value = "Nome"
        '
        'TextBox586
        '
        Me.TextBox586.Name = "TextBox586"
        Me.TextBox586.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox586.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox586.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox586.Value = "= Fields.Nome"
        '
        'txtDisc1_9
        '
        Me.txtDisc1_9.Name = "txtDisc1_9"
        Me.txtDisc1_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_9.Style.Font.Bold = True
        Me.txtDisc1_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_9.Value = ""
        '
        'TextBox587
        '
        Me.TextBox587.Name = "TextBox587"
        Me.TextBox587.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox587.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox587.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox587.Value = "= Fields.Disc15"
        '
        'txtDisc2_9
        '
        Me.txtDisc2_9.Name = "txtDisc2_9"
        Me.txtDisc2_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_9.Style.Font.Bold = True
        Me.txtDisc2_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_9.Value = ""
        '
        'TextBox588
        '
        Me.TextBox588.Name = "TextBox588"
        Me.TextBox588.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox588.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox588.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox588.Value = "= Fields.Disc16"
        '
        'txtDisc3_9
        '
        Me.txtDisc3_9.Name = "txtDisc3_9"
        Me.txtDisc3_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_9.Style.Font.Bold = True
        Me.txtDisc3_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_9.Value = ""
        '
        'TextBox589
        '
        Me.TextBox589.Name = "TextBox589"
        Me.TextBox589.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox589.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox589.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox589.Value = "= Fields.Disc17"
        '
        'txtDisc4_9
        '
        Me.txtDisc4_9.Name = "txtDisc4_9"
        Me.txtDisc4_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_9.Style.Font.Bold = True
        Me.txtDisc4_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_9.Value = ""
        '
        'TextBox590
        '
        Me.TextBox590.Name = "TextBox590"
        Me.TextBox590.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox590.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox590.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox590.Value = "= Fields.Disc18"
        '
        'txtDisc5_9
        '
        Me.txtDisc5_9.Name = "txtDisc5_9"
        Me.txtDisc5_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_9.Style.Font.Bold = True
        Me.txtDisc5_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_9.Value = ""
        '
        'TextBox591
        '
        Me.TextBox591.Name = "TextBox591"
        Me.TextBox591.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox591.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox591.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox591.Value = "= Fields.Disc19"
        '
        'txtDisc6_9
        '
        Me.txtDisc6_9.Name = "txtDisc6_9"
        Me.txtDisc6_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_9.Style.Font.Bold = True
        Me.txtDisc6_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_9.Value = ""
        '
        'TextBox592
        '
        Me.TextBox592.Name = "TextBox592"
        Me.TextBox592.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox592.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox592.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox592.Value = "= Fields.Disc20"
        '
        'txtDisc7_9
        '
        Me.txtDisc7_9.Name = "txtDisc7_9"
        Me.txtDisc7_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_9.Style.Font.Bold = True
        Me.txtDisc7_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_9.Value = ""
        '
        'TextBox593
        '
        Me.TextBox593.Name = "TextBox593"
        Me.TextBox593.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox593.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox593.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox593.Value = "= Fields.Disc21"
        '
        'txtDisc8_9
        '
        Me.txtDisc8_9.Name = "txtDisc8_9"
        Me.txtDisc8_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_9.Style.Font.Bold = True
        Me.txtDisc8_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_9.Value = ""
        '
        'TextBox595
        '
        Me.TextBox595.Name = "TextBox595"
        Me.TextBox595.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox595.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox595.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox595.Value = "= Fields.Disc22"
        '
        'txtDisc9_9
        '
        Me.txtDisc9_9.Name = "txtDisc9_9"
        Me.txtDisc9_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_9.Style.Font.Bold = True
        Me.txtDisc9_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_9.Value = ""
        '
        'TextBox596
        '
        Me.TextBox596.Name = "TextBox596"
        Me.TextBox596.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox596.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox596.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox596.Value = "= Fields.Disc23"
        '
        'txtDisc10_9
        '
        Me.txtDisc10_9.Name = "txtDisc10_9"
        Me.txtDisc10_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_9.Style.Font.Bold = True
        Me.txtDisc10_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_9.Value = ""
        '
        'TextBox597
        '
        Me.TextBox597.Name = "TextBox597"
        Me.TextBox597.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox597.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox597.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox597.Value = "= Fields.Disc24"
        '
        'txtDisc11_9
        '
        Me.txtDisc11_9.Name = "txtDisc11_9"
        Me.txtDisc11_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_9.Style.Font.Bold = True
        Me.txtDisc11_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_9.Value = ""
        '
        'TextBox598
        '
        Me.TextBox598.Name = "TextBox598"
        Me.TextBox598.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox598.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox598.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox598.Value = "= Fields.Disc25"
        '
        'txtDisc12_9
        '
        Me.txtDisc12_9.Name = "txtDisc12_9"
        Me.txtDisc12_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_9.Style.Font.Bold = True
        Me.txtDisc12_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_9.Value = ""
        '
        'TextBox599
        '
        Me.TextBox599.Name = "TextBox599"
        Me.TextBox599.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox599.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox599.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox599.Value = "= Fields.Disc26"
        '
        'txtDisc13_9
        '
        Me.txtDisc13_9.Name = "txtDisc13_9"
        Me.txtDisc13_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_9.Style.Font.Bold = True
        Me.txtDisc13_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_9.Value = ""
        '
        'TextBox614
        '
        Me.TextBox614.Name = "TextBox614"
        Me.TextBox614.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox614.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox614.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox614.Value = "= Fields.Disc27"
        '
        'txtDisc14_9
        '
        Me.txtDisc14_9.Name = "txtDisc14_9"
        Me.txtDisc14_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_9.Style.Font.Bold = True
        Me.txtDisc14_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_9.Value = ""
        '
        'TextBox615
        '
        Me.TextBox615.Name = "TextBox615"
        Me.TextBox615.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox615.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox615.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox615.Value = "= Fields.Disc28"
        '
        'Table14
        '
        Me.Table14.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table14.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table14.Body.SetCellContent(0, 0, Me.TextBox584)
        Me.Table14.Body.SetCellContent(0, 1, Me.TextBox586)
        Me.Table14.Body.SetCellContent(0, 2, Me.TextBox587)
        Me.Table14.Body.SetCellContent(0, 3, Me.TextBox588)
        Me.Table14.Body.SetCellContent(0, 4, Me.TextBox589)
        Me.Table14.Body.SetCellContent(0, 5, Me.TextBox590)
        Me.Table14.Body.SetCellContent(0, 6, Me.TextBox591)
        Me.Table14.Body.SetCellContent(0, 7, Me.TextBox592)
        Me.Table14.Body.SetCellContent(0, 8, Me.TextBox593)
        Me.Table14.Body.SetCellContent(0, 9, Me.TextBox595)
        Me.Table14.Body.SetCellContent(0, 10, Me.TextBox596)
        Me.Table14.Body.SetCellContent(0, 11, Me.TextBox597)
        Me.Table14.Body.SetCellContent(0, 12, Me.TextBox598)
        Me.Table14.Body.SetCellContent(0, 13, Me.TextBox599)
        Me.Table14.Body.SetCellContent(0, 14, Me.TextBox614)
        Me.Table14.Body.SetCellContent(0, 15, Me.TextBox615)
        tableGroup257.Name = "group257"
        tableGroup257.ReportItem = Me.TextBox583
        Me.Table14.ColumnGroups.Add(tableGroup257)
        tableGroup258.Name = "group258"
        tableGroup258.ReportItem = Me.TextBox585
        Me.Table14.ColumnGroups.Add(tableGroup258)
        tableGroup259.Name = "group259"
        tableGroup259.ReportItem = Me.txtDisc1_9
        Me.Table14.ColumnGroups.Add(tableGroup259)
        tableGroup260.Name = "group260"
        tableGroup260.ReportItem = Me.txtDisc2_9
        Me.Table14.ColumnGroups.Add(tableGroup260)
        tableGroup261.Name = "group261"
        tableGroup261.ReportItem = Me.txtDisc3_9
        Me.Table14.ColumnGroups.Add(tableGroup261)
        tableGroup262.Name = "group262"
        tableGroup262.ReportItem = Me.txtDisc4_9
        Me.Table14.ColumnGroups.Add(tableGroup262)
        tableGroup263.Name = "group263"
        tableGroup263.ReportItem = Me.txtDisc5_9
        Me.Table14.ColumnGroups.Add(tableGroup263)
        tableGroup264.Name = "group264"
        tableGroup264.ReportItem = Me.txtDisc6_9
        Me.Table14.ColumnGroups.Add(tableGroup264)
        tableGroup265.Name = "group265"
        tableGroup265.ReportItem = Me.txtDisc7_9
        Me.Table14.ColumnGroups.Add(tableGroup265)
        tableGroup266.Name = "group266"
        tableGroup266.ReportItem = Me.txtDisc8_9
        Me.Table14.ColumnGroups.Add(tableGroup266)
        tableGroup267.Name = "group267"
        tableGroup267.ReportItem = Me.txtDisc9_9
        Me.Table14.ColumnGroups.Add(tableGroup267)
        tableGroup268.Name = "group268"
        tableGroup268.ReportItem = Me.txtDisc10_9
        Me.Table14.ColumnGroups.Add(tableGroup268)
        tableGroup269.Name = "group269"
        tableGroup269.ReportItem = Me.txtDisc11_9
        Me.Table14.ColumnGroups.Add(tableGroup269)
        tableGroup270.Name = "group270"
        tableGroup270.ReportItem = Me.txtDisc12_9
        Me.Table14.ColumnGroups.Add(tableGroup270)
        tableGroup271.Name = "group271"
        tableGroup271.ReportItem = Me.txtDisc13_9
        Me.Table14.ColumnGroups.Add(tableGroup271)
        tableGroup272.Name = "group272"
        tableGroup272.ReportItem = Me.txtDisc14_9
        Me.Table14.ColumnGroups.Add(tableGroup272)
        Me.Table14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox583, Me.TextBox585, Me.txtDisc1_9, Me.txtDisc2_9, Me.txtDisc3_9, Me.txtDisc4_9, Me.txtDisc5_9, Me.txtDisc6_9, Me.txtDisc7_9, Me.txtDisc8_9, Me.txtDisc9_9, Me.txtDisc10_9, Me.txtDisc11_9, Me.txtDisc12_9, Me.txtDisc13_9, Me.txtDisc14_9, Me.TextBox584, Me.TextBox586, Me.TextBox587, Me.TextBox588, Me.TextBox589, Me.TextBox590, Me.TextBox591, Me.TextBox592, Me.TextBox593, Me.TextBox595, Me.TextBox596, Me.TextBox597, Me.TextBox598, Me.TextBox599, Me.TextBox614, Me.TextBox615})
        Me.Table14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table14.Name = "Table14"
        tableGroup273.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup273.Name = "detailTableGroup"
        Me.Table14.RowGroups.Add(tableGroup273)
        Me.Table14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table14.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table13})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.Visible = False
        '
        'groupFooterSection4
        '
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table14})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Visible = False
        '
        'TextBox616
        '
        Me.TextBox616.Name = "TextBox616"
        Me.TextBox616.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox616.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox616.Style.Font.Bold = True
        Me.TextBox616.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox616.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox616.Value = "N.º"
        '
        'TextBox617
        '
        Me.TextBox617.Name = "TextBox617"
        Me.TextBox617.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox617.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox617.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox617.Value = "= Fields.NumOrdem"
        '
        'TextBox618
        '
        Me.TextBox618.Name = "TextBox618"
        Me.TextBox618.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox618.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox618.Style.Font.Bold = True
        Me.TextBox618.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox618.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox618.Value = "Processo"
        '
        'TextBox619
        '
        Me.TextBox619.Name = "TextBox619"
        Me.TextBox619.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox619.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox619.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox619.Value = "= Fields.NumProcesso"
        '
        'TextBox620
        '
        Me.TextBox620.Name = "TextBox620"
        Me.TextBox620.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox620.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox620.Style.Font.Bold = True
        Me.TextBox620.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox620.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox620.Value = "Nome"
        '
        'TextBox621
        '
        Me.TextBox621.Name = "TextBox621"
        Me.TextBox621.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox621.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox621.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox621.Value = "= Fields.Nome"
        '
        'TextBox622
        '
        Me.TextBox622.Name = "TextBox622"
        Me.TextBox622.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox622.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox622.Style.Font.Bold = True
        Me.TextBox622.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox622.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox622.Value = "Idade"
        '
        'TextBox623
        '
        Me.TextBox623.Name = "TextBox623"
        Me.TextBox623.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox623.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox623.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox623.Value = "= Fields.Idade"
        '
        'TextBox624
        '
        Me.TextBox624.Name = "TextBox624"
        Me.TextBox624.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox624.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox624.Style.Font.Bold = True
        Me.TextBox624.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox624.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox624.Value = "ASE"
        '
        'TextBox625
        '
        Me.TextBox625.Name = "TextBox625"
        Me.TextBox625.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox625.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox625.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox625.Value = "= Fields.ASE"
        '
        'TextBox626
        '
        Me.TextBox626.Name = "TextBox626"
        Me.TextBox626.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox626.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox626.Style.Font.Bold = True
        Me.TextBox626.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox626.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox626.Value = "NEE"
        '
        'TextBox627
        '
        Me.TextBox627.Name = "TextBox627"
        Me.TextBox627.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox627.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox627.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox627.Value = "= Fields.NEE"
        '
        'TextBox628
        '
        Me.TextBox628.Name = "TextBox628"
        Me.TextBox628.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox628.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox628.Style.Font.Bold = True
        Me.TextBox628.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox628.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox628.Value = "Rep."
        '
        'TextBox629
        '
        Me.TextBox629.Name = "TextBox629"
        Me.TextBox629.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox629.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox629.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox629.Value = "= Fields.Repetente"
        '
        'txtDisc1_7
        '
        Me.txtDisc1_7.Name = "txtDisc1_7"
        Me.txtDisc1_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_7.Style.Font.Bold = True
        Me.txtDisc1_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_7.Value = ""
        '
        'TextBox630
        '
        Me.TextBox630.Name = "TextBox630"
        Me.TextBox630.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox630.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox630.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox630.Value = "= Fields.Disc1"
        '
        'txtDisc2_7
        '
        Me.txtDisc2_7.Name = "txtDisc2_7"
        Me.txtDisc2_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_7.Style.Font.Bold = True
        Me.txtDisc2_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_7.Value = ""
        '
        'TextBox631
        '
        Me.TextBox631.Name = "TextBox631"
        Me.TextBox631.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox631.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox631.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox631.Value = "= Fields.Disc2"
        '
        'txtDisc3_7
        '
        Me.txtDisc3_7.Name = "txtDisc3_7"
        Me.txtDisc3_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_7.Style.Font.Bold = True
        Me.txtDisc3_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_7.Value = ""
        '
        'TextBox632
        '
        Me.TextBox632.Name = "TextBox632"
        Me.TextBox632.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox632.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox632.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox632.Value = "= Fields.Disc3"
        '
        'txtDisc4_7
        '
        Me.txtDisc4_7.Name = "txtDisc4_7"
        Me.txtDisc4_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_7.Style.Font.Bold = True
        Me.txtDisc4_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_7.Value = ""
        '
        'TextBox633
        '
        Me.TextBox633.Name = "TextBox633"
        Me.TextBox633.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox633.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox633.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox633.Value = "= Fields.Disc4"
        '
        'txtDisc5_7
        '
        Me.txtDisc5_7.Name = "txtDisc5_7"
        Me.txtDisc5_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_7.Style.Font.Bold = True
        Me.txtDisc5_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_7.Value = ""
        '
        'TextBox605
        '
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox605.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox605.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox605.Value = "= Fields.Disc5"
        '
        'txtDisc6_7
        '
        Me.txtDisc6_7.Name = "txtDisc6_7"
        Me.txtDisc6_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_7.Style.Font.Bold = True
        Me.txtDisc6_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_7.Value = ""
        '
        'TextBox606
        '
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox606.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox606.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox606.Value = "= Fields.Disc6"
        '
        'txtDisc7_7
        '
        Me.txtDisc7_7.Name = "txtDisc7_7"
        Me.txtDisc7_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_7.Style.Font.Bold = True
        Me.txtDisc7_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_7.Value = ""
        '
        'TextBox607
        '
        Me.TextBox607.Name = "TextBox607"
        Me.TextBox607.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox607.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox607.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox607.Value = "= Fields.Disc7"
        '
        'txtDisc8_7
        '
        Me.txtDisc8_7.Name = "txtDisc8_7"
        Me.txtDisc8_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_7.Style.Font.Bold = True
        Me.txtDisc8_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_7.Value = ""
        '
        'TextBox608
        '
        Me.TextBox608.Name = "TextBox608"
        Me.TextBox608.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox608.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox608.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox608.Value = "= Fields.Disc8"
        '
        'txtDisc9_7
        '
        Me.txtDisc9_7.Name = "txtDisc9_7"
        Me.txtDisc9_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_7.Style.Font.Bold = True
        Me.txtDisc9_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_7.Value = ""
        '
        'TextBox609
        '
        Me.TextBox609.Name = "TextBox609"
        Me.TextBox609.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox609.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox609.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox609.Value = "= Fields.Disc9"
        '
        'txtDisc10_7
        '
        Me.txtDisc10_7.Name = "txtDisc10_7"
        Me.txtDisc10_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_7.Style.Font.Bold = True
        Me.txtDisc10_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_7.Value = ""
        '
        'TextBox610
        '
        Me.TextBox610.Name = "TextBox610"
        Me.TextBox610.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox610.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox610.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox610.Value = "= Fields.Disc10"
        '
        'txtDisc11_7
        '
        Me.txtDisc11_7.Name = "txtDisc11_7"
        Me.txtDisc11_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_7.Style.Font.Bold = True
        Me.txtDisc11_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_7.Value = ""
        '
        'TextBox374
        '
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox374.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox374.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox374.Value = "= Fields.Disc11"
        '
        'txtDisc12_7
        '
        Me.txtDisc12_7.Name = "txtDisc12_7"
        Me.txtDisc12_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_7.Style.Font.Bold = True
        Me.txtDisc12_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_7.Value = ""
        '
        'TextBox375
        '
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox375.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox375.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox375.Value = "= Fields.Disc12"
        '
        'txtDisc13_7
        '
        Me.txtDisc13_7.Name = "txtDisc13_7"
        Me.txtDisc13_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_7.Style.Font.Bold = True
        Me.txtDisc13_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_7.Value = ""
        '
        'TextBox376
        '
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox376.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox376.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox376.Value = "= Fields.Disc13"
        '
        'txtDisc14_7
        '
        Me.txtDisc14_7.Name = "txtDisc14_7"
        Me.txtDisc14_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_7.Style.Font.Bold = True
        Me.txtDisc14_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_7.Value = ""
        '
        'TextBox377
        '
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "= Fields.Disc14"
        '
        'Table15
        '
        Me.Table15.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table15.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table15.Body.SetCellContent(0, 0, Me.TextBox617)
        Me.Table15.Body.SetCellContent(0, 1, Me.TextBox619)
        Me.Table15.Body.SetCellContent(0, 2, Me.TextBox621)
        Me.Table15.Body.SetCellContent(0, 3, Me.TextBox623)
        Me.Table15.Body.SetCellContent(0, 4, Me.TextBox625)
        Me.Table15.Body.SetCellContent(0, 5, Me.TextBox627)
        Me.Table15.Body.SetCellContent(0, 6, Me.TextBox629)
        Me.Table15.Body.SetCellContent(0, 7, Me.TextBox630)
        Me.Table15.Body.SetCellContent(0, 8, Me.TextBox631)
        Me.Table15.Body.SetCellContent(0, 9, Me.TextBox632)
        Me.Table15.Body.SetCellContent(0, 10, Me.TextBox633)
        Me.Table15.Body.SetCellContent(0, 11, Me.TextBox605)
        Me.Table15.Body.SetCellContent(0, 12, Me.TextBox606)
        Me.Table15.Body.SetCellContent(0, 13, Me.TextBox607)
        Me.Table15.Body.SetCellContent(0, 14, Me.TextBox608)
        Me.Table15.Body.SetCellContent(0, 15, Me.TextBox609)
        Me.Table15.Body.SetCellContent(0, 16, Me.TextBox610)
        Me.Table15.Body.SetCellContent(0, 17, Me.TextBox374)
        Me.Table15.Body.SetCellContent(0, 18, Me.TextBox375)
        Me.Table15.Body.SetCellContent(0, 19, Me.TextBox376)
        Me.Table15.Body.SetCellContent(0, 20, Me.TextBox377)
        tableGroup274.Name = "group274"
        tableGroup274.ReportItem = Me.TextBox616
        Me.Table15.ColumnGroups.Add(tableGroup274)
        tableGroup275.Name = "group275"
        tableGroup275.ReportItem = Me.TextBox618
        Me.Table15.ColumnGroups.Add(tableGroup275)
        tableGroup276.Name = "group276"
        tableGroup276.ReportItem = Me.TextBox620
        Me.Table15.ColumnGroups.Add(tableGroup276)
        tableGroup277.Name = "group277"
        tableGroup277.ReportItem = Me.TextBox622
        Me.Table15.ColumnGroups.Add(tableGroup277)
        tableGroup278.Name = "group278"
        tableGroup278.ReportItem = Me.TextBox624
        Me.Table15.ColumnGroups.Add(tableGroup278)
        tableGroup279.Name = "group279"
        tableGroup279.ReportItem = Me.TextBox626
        Me.Table15.ColumnGroups.Add(tableGroup279)
        tableGroup280.Name = "group280"
        tableGroup280.ReportItem = Me.TextBox628
        Me.Table15.ColumnGroups.Add(tableGroup280)
        tableGroup281.Name = "group281"
        tableGroup281.ReportItem = Me.txtDisc1_7
        Me.Table15.ColumnGroups.Add(tableGroup281)
        tableGroup282.Name = "group282"
        tableGroup282.ReportItem = Me.txtDisc2_7
        Me.Table15.ColumnGroups.Add(tableGroup282)
        tableGroup283.Name = "group283"
        tableGroup283.ReportItem = Me.txtDisc3_7
        Me.Table15.ColumnGroups.Add(tableGroup283)
        tableGroup284.Name = "group284"
        tableGroup284.ReportItem = Me.txtDisc4_7
        Me.Table15.ColumnGroups.Add(tableGroup284)
        tableGroup285.Name = "group285"
        tableGroup285.ReportItem = Me.txtDisc5_7
        Me.Table15.ColumnGroups.Add(tableGroup285)
        tableGroup286.Name = "group286"
        tableGroup286.ReportItem = Me.txtDisc6_7
        Me.Table15.ColumnGroups.Add(tableGroup286)
        tableGroup287.Name = "group287"
        tableGroup287.ReportItem = Me.txtDisc7_7
        Me.Table15.ColumnGroups.Add(tableGroup287)
        tableGroup288.Name = "group288"
        tableGroup288.ReportItem = Me.txtDisc8_7
        Me.Table15.ColumnGroups.Add(tableGroup288)
        tableGroup289.Name = "group289"
        tableGroup289.ReportItem = Me.txtDisc9_7
        Me.Table15.ColumnGroups.Add(tableGroup289)
        tableGroup290.Name = "group290"
        tableGroup290.ReportItem = Me.txtDisc10_7
        Me.Table15.ColumnGroups.Add(tableGroup290)
        tableGroup291.Name = "group291"
        tableGroup291.ReportItem = Me.txtDisc11_7
        Me.Table15.ColumnGroups.Add(tableGroup291)
        tableGroup292.Name = "group292"
        tableGroup292.ReportItem = Me.txtDisc12_7
        Me.Table15.ColumnGroups.Add(tableGroup292)
        tableGroup293.Name = "group293"
        tableGroup293.ReportItem = Me.txtDisc13_7
        Me.Table15.ColumnGroups.Add(tableGroup293)
        tableGroup294.Name = "group294"
        tableGroup294.ReportItem = Me.txtDisc14_7
        Me.Table15.ColumnGroups.Add(tableGroup294)
        Me.Table15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox616, Me.TextBox618, Me.TextBox620, Me.TextBox622, Me.TextBox624, Me.TextBox626, Me.TextBox628, Me.txtDisc1_7, Me.txtDisc2_7, Me.txtDisc3_7, Me.txtDisc4_7, Me.txtDisc5_7, Me.txtDisc6_7, Me.txtDisc7_7, Me.txtDisc8_7, Me.txtDisc9_7, Me.txtDisc10_7, Me.txtDisc11_7, Me.txtDisc12_7, Me.txtDisc13_7, Me.txtDisc14_7, Me.TextBox617, Me.TextBox619, Me.TextBox621, Me.TextBox623, Me.TextBox625, Me.TextBox627, Me.TextBox629, Me.TextBox630, Me.TextBox631, Me.TextBox632, Me.TextBox633, Me.TextBox605, Me.TextBox606, Me.TextBox607, Me.TextBox608, Me.TextBox609, Me.TextBox610, Me.TextBox374, Me.TextBox375, Me.TextBox376, Me.TextBox377})
        Me.Table15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table15.Name = "Table15"
        tableGroup295.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup295.Name = "detailTableGroup"
        Me.Table15.RowGroups.Add(tableGroup295)
        Me.Table15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox378
        '
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox378.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox378.Style.Font.Bold = True
        Me.TextBox378.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox378.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox378.Value = "N.º"
        '
        'TextBox379
        '
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox379.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox379.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox379.Value = "= Fields.NumOrdem"
        '
        'TextBox380
        '
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox380.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox380.Style.Font.Bold = True
        Me.TextBox380.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox380.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox380.Value = "Nome"
        '
        'TextBox381
        '
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "= Fields.Nome"
        '
        'txtDisc1_10
        '
        Me.txtDisc1_10.Name = "txtDisc1_10"
        Me.txtDisc1_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1_10.Style.Font.Bold = True
        Me.txtDisc1_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1_10.Value = ""
        '
        'TextBox382
        '
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "= Fields.Disc15"
        '
        'txtDisc2_10
        '
        Me.txtDisc2_10.Name = "txtDisc2_10"
        Me.txtDisc2_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2_10.Style.Font.Bold = True
        Me.txtDisc2_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2_10.Value = ""
        '
        'TextBox383
        '
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox383.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox383.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox383.Value = "= Fields.Disc16"
        '
        'txtDisc3_10
        '
        Me.txtDisc3_10.Name = "txtDisc3_10"
        Me.txtDisc3_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3_10.Style.Font.Bold = True
        Me.txtDisc3_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3_10.Value = ""
        '
        'TextBox384
        '
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox384.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox384.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox384.Value = "= Fields.Disc17"
        '
        'txtDisc4_10
        '
        Me.txtDisc4_10.Name = "txtDisc4_10"
        Me.txtDisc4_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4_10.Style.Font.Bold = True
        Me.txtDisc4_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4_10.Value = ""
        '
        'TextBox385
        '
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox385.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox385.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox385.Value = "= Fields.Disc18"
        '
        'txtDisc5_10
        '
        Me.txtDisc5_10.Name = "txtDisc5_10"
        Me.txtDisc5_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5_10.Style.Font.Bold = True
        Me.txtDisc5_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5_10.Value = ""
        '
        'TextBox427
        '
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox427.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox427.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox427.Value = "= Fields.Disc19"
        '
        'txtDisc6_10
        '
        Me.txtDisc6_10.Name = "txtDisc6_10"
        Me.txtDisc6_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6_10.Style.Font.Bold = True
        Me.txtDisc6_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6_10.Value = ""
        '
        'TextBox428
        '
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox428.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox428.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox428.Value = "= Fields.Disc20"
        '
        'txtDisc7_10
        '
        Me.txtDisc7_10.Name = "txtDisc7_10"
        Me.txtDisc7_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7_10.Style.Font.Bold = True
        Me.txtDisc7_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7_10.Value = ""
        '
        'TextBox429
        '
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "= Fields.Disc21"
        '
        'txtDisc8_10
        '
        Me.txtDisc8_10.Name = "txtDisc8_10"
        Me.txtDisc8_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8_10.Style.Font.Bold = True
        Me.txtDisc8_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8_10.Value = ""
        '
        'TextBox331
        '
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox331.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox331.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox331.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox331.Value = "= Fields.Disc22"
        '
        'txtDisc9_10
        '
        Me.txtDisc9_10.Name = "txtDisc9_10"
        Me.txtDisc9_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9_10.Style.Font.Bold = True
        Me.txtDisc9_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9_10.Value = ""
        '
        'TextBox332
        '
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "= Fields.Disc23"
        '
        'txtDisc10_10
        '
        Me.txtDisc10_10.Name = "txtDisc10_10"
        Me.txtDisc10_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10_10.Style.Font.Bold = True
        Me.txtDisc10_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10_10.Value = ""
        '
        'TextBox333
        '
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox333.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox333.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox333.Value = "= Fields.Disc24"
        '
        'txtDisc11_10
        '
        Me.txtDisc11_10.Name = "txtDisc11_10"
        Me.txtDisc11_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11_10.Style.Font.Bold = True
        Me.txtDisc11_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11_10.Value = ""
        '
        'TextBox334
        '
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.Value = "= Fields.Disc25"
        '
        'txtDisc12_10
        '
        Me.txtDisc12_10.Name = "txtDisc12_10"
        Me.txtDisc12_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12_10.Style.Font.Bold = True
        Me.txtDisc12_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12_10.Value = ""
        '
        'TextBox335
        '
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox335.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox335.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox335.Value = "= Fields.Disc26"
        '
        'txtDisc13_10
        '
        Me.txtDisc13_10.Name = "txtDisc13_10"
        Me.txtDisc13_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13_10.Style.Font.Bold = True
        Me.txtDisc13_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13_10.Value = ""
        '
        'TextBox336
        '
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.Value = "= Fields.Disc27"
        '
        'txtDisc14_10
        '
        Me.txtDisc14_10.Name = "txtDisc14_10"
        Me.txtDisc14_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14_10.Style.Font.Bold = True
        Me.txtDisc14_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14_10.Value = ""
        '
        'TextBox337
        '
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.Value = "= Fields.Disc28"
        '
        'Table16
        '
        Me.Table16.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.0R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1R)))
        Me.Table16.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table16.Body.SetCellContent(0, 0, Me.TextBox379)
        Me.Table16.Body.SetCellContent(0, 1, Me.TextBox381)
        Me.Table16.Body.SetCellContent(0, 2, Me.TextBox382)
        Me.Table16.Body.SetCellContent(0, 3, Me.TextBox383)
        Me.Table16.Body.SetCellContent(0, 4, Me.TextBox384)
        Me.Table16.Body.SetCellContent(0, 5, Me.TextBox385)
        Me.Table16.Body.SetCellContent(0, 6, Me.TextBox427)
        Me.Table16.Body.SetCellContent(0, 7, Me.TextBox428)
        Me.Table16.Body.SetCellContent(0, 8, Me.TextBox429)
        Me.Table16.Body.SetCellContent(0, 9, Me.TextBox331)
        Me.Table16.Body.SetCellContent(0, 10, Me.TextBox332)
        Me.Table16.Body.SetCellContent(0, 11, Me.TextBox333)
        Me.Table16.Body.SetCellContent(0, 12, Me.TextBox334)
        Me.Table16.Body.SetCellContent(0, 13, Me.TextBox335)
        Me.Table16.Body.SetCellContent(0, 14, Me.TextBox336)
        Me.Table16.Body.SetCellContent(0, 15, Me.TextBox337)
        tableGroup296.Name = "group296"
        tableGroup296.ReportItem = Me.TextBox378
        Me.Table16.ColumnGroups.Add(tableGroup296)
        tableGroup297.Name = "group297"
        tableGroup297.ReportItem = Me.TextBox380
        Me.Table16.ColumnGroups.Add(tableGroup297)
        tableGroup298.Name = "group298"
        tableGroup298.ReportItem = Me.txtDisc1_10
        Me.Table16.ColumnGroups.Add(tableGroup298)
        tableGroup299.Name = "group299"
        tableGroup299.ReportItem = Me.txtDisc2_10
        Me.Table16.ColumnGroups.Add(tableGroup299)
        tableGroup300.Name = "group300"
        tableGroup300.ReportItem = Me.txtDisc3_10
        Me.Table16.ColumnGroups.Add(tableGroup300)
        tableGroup301.Name = "group301"
        tableGroup301.ReportItem = Me.txtDisc4_10
        Me.Table16.ColumnGroups.Add(tableGroup301)
        tableGroup302.Name = "group302"
        tableGroup302.ReportItem = Me.txtDisc5_10
        Me.Table16.ColumnGroups.Add(tableGroup302)
        tableGroup303.Name = "group303"
        tableGroup303.ReportItem = Me.txtDisc6_10
        Me.Table16.ColumnGroups.Add(tableGroup303)
        tableGroup304.Name = "group304"
        tableGroup304.ReportItem = Me.txtDisc7_10
        Me.Table16.ColumnGroups.Add(tableGroup304)
        tableGroup305.Name = "group305"
        tableGroup305.ReportItem = Me.txtDisc8_10
        Me.Table16.ColumnGroups.Add(tableGroup305)
        tableGroup306.Name = "group306"
        tableGroup306.ReportItem = Me.txtDisc9_10
        Me.Table16.ColumnGroups.Add(tableGroup306)
        tableGroup307.Name = "group307"
        tableGroup307.ReportItem = Me.txtDisc10_10
        Me.Table16.ColumnGroups.Add(tableGroup307)
        tableGroup308.Name = "group308"
        tableGroup308.ReportItem = Me.txtDisc11_10
        Me.Table16.ColumnGroups.Add(tableGroup308)
        tableGroup309.Name = "group309"
        tableGroup309.ReportItem = Me.txtDisc12_10
        Me.Table16.ColumnGroups.Add(tableGroup309)
        tableGroup310.Name = "group310"
        tableGroup310.ReportItem = Me.txtDisc13_10
        Me.Table16.ColumnGroups.Add(tableGroup310)
        tableGroup311.Name = "group311"
        tableGroup311.ReportItem = Me.txtDisc14_10
        Me.Table16.ColumnGroups.Add(tableGroup311)
        Me.Table16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox378, Me.TextBox380, Me.txtDisc1_10, Me.txtDisc2_10, Me.txtDisc3_10, Me.txtDisc4_10, Me.txtDisc5_10, Me.txtDisc6_10, Me.txtDisc7_10, Me.txtDisc8_10, Me.txtDisc9_10, Me.txtDisc10_10, Me.txtDisc11_10, Me.txtDisc12_10, Me.txtDisc13_10, Me.txtDisc14_10, Me.TextBox379, Me.TextBox381, Me.TextBox382, Me.TextBox383, Me.TextBox384, Me.TextBox385, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox331, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337})
        Me.Table16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table16.Name = "Table16"
        tableGroup312.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup312.Name = "detailTableGroup"
        Me.Table16.RowGroups.Add(tableGroup312)
        Me.Table16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(22.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Table16.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.MostraSegundaTabela"))
        '
        'groupHeaderSection5
        '
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table15})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupHeaderSection5.Visible = False
        '
        'groupFooterSection5
        '
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.groupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table16})
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Visible = False
        '
        'GroupHeaderSection9
        '
        Me.GroupHeaderSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.GroupHeaderSection9.Name = "GroupHeaderSection9"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P04_RelacaoTurma.Relatorio.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Group1.GroupFooter = Me.GroupFooterSection9
        Me.Group1.GroupHeader = Me.GroupHeaderSection9
        Me.Group1.Name = "group9"
        group2.GroupFooter = Me.groupFooterSection
        group2.GroupHeader = Me.groupHeaderSection
        group2.Name = "group2"
        group3.GroupFooter = Me.GroupFooterSection6
        group3.GroupHeader = Me.GroupHeaderSection6
        group3.Name = "group3"
        Me.Group4.GroupFooter = Me.groupFooterSection3
        Me.Group4.GroupHeader = Me.groupHeaderSection3
        Me.Group4.Name = "group4"
        group5.GroupFooter = Me.groupFooterSection1
        group5.GroupHeader = Me.groupHeaderSection1
        group5.Name = "group5"
        group6.GroupFooter = Me.groupFooterSection2
        group6.GroupHeader = Me.groupHeaderSection2
        group6.Name = "group6"
        group7.GroupFooter = Me.groupFooterSection4
        group7.GroupHeader = Me.groupHeaderSection4
        group7.Name = "group7"
        group8.GroupFooter = Me.groupFooterSection5
        group8.GroupHeader = Me.groupHeaderSection5
        group8.Name = "group8"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1, group2, group3, Me.Group4, group5, group6, group7, group8})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.GroupFooterSection9, Me.groupHeaderSection, Me.groupFooterSection, Me.GroupHeaderSection6, Me.GroupFooterSection6, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.GroupHeaderSection9, Me.pageFooterSection1})
        Me.Name = "Relatorio"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.Landscape = True
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
