Partial Class FrmCaldaiaL1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCaldaiaL1))
        '
        'DUD_S_Max2
        '
        Me.DUD_S_Max2.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Max2.Items.Add("200 °C")
        Me.DUD_S_Max2.Items.Add("199 °C")
        Me.DUD_S_Max2.Items.Add("198 °C")
        Me.DUD_S_Max2.Items.Add("197 °C")
        Me.DUD_S_Max2.Items.Add("196 °C")
        Me.DUD_S_Max2.Items.Add("195 °C")
        Me.DUD_S_Max2.Items.Add("194 °C")
        Me.DUD_S_Max2.Items.Add("193 °C")
        Me.DUD_S_Max2.Items.Add("192 °C")
        Me.DUD_S_Max2.Items.Add("191 °C")
        Me.DUD_S_Max2.Items.Add("190 °C")
        Me.DUD_S_Max2.Items.Add("189 °C")
        Me.DUD_S_Max2.Items.Add("188 °C")
        Me.DUD_S_Max2.Items.Add("187 °C")
        Me.DUD_S_Max2.Items.Add("186 °C")
        Me.DUD_S_Max2.Items.Add("185 °C")
        Me.DUD_S_Max2.Items.Add("184 °C")
        Me.DUD_S_Max2.Items.Add("183 °C")
        Me.DUD_S_Max2.Items.Add("182 °C")
        Me.DUD_S_Max2.Items.Add("181 °C")
        Me.DUD_S_Max2.Items.Add("180 °C")
        Me.DUD_S_Max2.Items.Add("179 °C")
        Me.DUD_S_Max2.Items.Add("178 °C")
        Me.DUD_S_Max2.Items.Add("177 °C")
        Me.DUD_S_Max2.Items.Add("176 °C")
        Me.DUD_S_Max2.Items.Add("175 °C")
        Me.DUD_S_Max2.Items.Add("174 °C")
        Me.DUD_S_Max2.Items.Add("173 °C")
        Me.DUD_S_Max2.Items.Add("172 °C")
        Me.DUD_S_Max2.Items.Add("171 °C")
        Me.DUD_S_Max2.Items.Add("170 °C")
        Me.DUD_S_Max2.Items.Add("169 °C")
        Me.DUD_S_Max2.Items.Add("168 °C")
        Me.DUD_S_Max2.Items.Add("167 °C")
        Me.DUD_S_Max2.Items.Add("166 °C")
        Me.DUD_S_Max2.Items.Add("165 °C")
        Me.DUD_S_Max2.Items.Add("164 °C")
        Me.DUD_S_Max2.Items.Add("163 °C")
        Me.DUD_S_Max2.Items.Add("162 °C")
        Me.DUD_S_Max2.Items.Add("161 °C")
        Me.DUD_S_Max2.Items.Add("160 °C")
        Me.DUD_S_Max2.Items.Add("159 °C")
        Me.DUD_S_Max2.Items.Add("158 °C")
        Me.DUD_S_Max2.Items.Add("157 °C")
        Me.DUD_S_Max2.Items.Add("156 °C")
        Me.DUD_S_Max2.Items.Add("155 °C")
        Me.DUD_S_Max2.Items.Add("154 °C")
        Me.DUD_S_Max2.Items.Add("153 °C")
        Me.DUD_S_Max2.Items.Add("152 °C")
        Me.DUD_S_Max2.Items.Add("151 °C")
        Me.DUD_S_Max2.Items.Add("150 °C")
        Me.DUD_S_Max2.Items.Add("149 °C")
        Me.DUD_S_Max2.Items.Add("148 °C")
        Me.DUD_S_Max2.Items.Add("147 °C")
        Me.DUD_S_Max2.Items.Add("146 °C")
        Me.DUD_S_Max2.Items.Add("145 °C")
        Me.DUD_S_Max2.Items.Add("144 °C")
        Me.DUD_S_Max2.Items.Add("143 °C")
        Me.DUD_S_Max2.Items.Add("142 °C")
        Me.DUD_S_Max2.Items.Add("141 °C")
        Me.DUD_S_Max2.Items.Add("140 °C")
        Me.DUD_S_Max2.Items.Add("139 °C")
        Me.DUD_S_Max2.Items.Add("138 °C")
        Me.DUD_S_Max2.Items.Add("137 °C")
        Me.DUD_S_Max2.Items.Add("136 °C")
        Me.DUD_S_Max2.Items.Add("135 °C")
        Me.DUD_S_Max2.Items.Add("134 °C")
        Me.DUD_S_Max2.Items.Add("133 °C")
        Me.DUD_S_Max2.Items.Add("132 °C")
        Me.DUD_S_Max2.Items.Add("131 °C")
        Me.DUD_S_Max2.Items.Add("130 °C")
        Me.DUD_S_Max2.Items.Add("129 °C")
        Me.DUD_S_Max2.Items.Add("128 °C")
        Me.DUD_S_Max2.Items.Add("127 °C")
        Me.DUD_S_Max2.Items.Add("126 °C")
        Me.DUD_S_Max2.Items.Add("125 °C")
        Me.DUD_S_Max2.Items.Add("124 °C")
        Me.DUD_S_Max2.Items.Add("123 °C")
        Me.DUD_S_Max2.Items.Add("122 °C")
        Me.DUD_S_Max2.Items.Add("121 °C")
        Me.DUD_S_Max2.Items.Add("120 °C")
        Me.DUD_S_Max2.Items.Add("119 °C")
        Me.DUD_S_Max2.Items.Add("118 °C")
        Me.DUD_S_Max2.Items.Add("117 °C")
        Me.DUD_S_Max2.Items.Add("116 °C")
        Me.DUD_S_Max2.Items.Add("115 °C")
        Me.DUD_S_Max2.Items.Add("114 °C")
        Me.DUD_S_Max2.Items.Add("113 °C")
        Me.DUD_S_Max2.Items.Add("112 °C")
        Me.DUD_S_Max2.Items.Add("111 °C")
        Me.DUD_S_Max2.Items.Add("110 °C")
        Me.DUD_S_Max2.Items.Add("109 °C")
        Me.DUD_S_Max2.Items.Add("108 °C")
        Me.DUD_S_Max2.Items.Add("107 °C")
        Me.DUD_S_Max2.Items.Add("106 °C")
        Me.DUD_S_Max2.Items.Add("105 °C")
        Me.DUD_S_Max2.Items.Add("104 °C")
        Me.DUD_S_Max2.Items.Add("103 °C")
        Me.DUD_S_Max2.Items.Add("102 °C")
        Me.DUD_S_Max2.Items.Add("101 °C")
        Me.DUD_S_Max2.Items.Add("100 °C")
        Me.DUD_S_Max2.Items.Add("99 °C")
        Me.DUD_S_Max2.Items.Add("98 °C")
        Me.DUD_S_Max2.Items.Add("97 °C")
        Me.DUD_S_Max2.Items.Add("96 °C")
        Me.DUD_S_Max2.Items.Add("95 °C")
        Me.DUD_S_Max2.Items.Add("94 °C")
        Me.DUD_S_Max2.Items.Add("93 °C")
        Me.DUD_S_Max2.Items.Add("92 °C")
        Me.DUD_S_Max2.Items.Add("91 °C")
        Me.DUD_S_Max2.Items.Add("90 °C")
        Me.DUD_S_Max2.Items.Add("89 °C")
        Me.DUD_S_Max2.Items.Add("88 °C")
        Me.DUD_S_Max2.Items.Add("87 °C")
        Me.DUD_S_Max2.Items.Add("86 °C")
        Me.DUD_S_Max2.Items.Add("85 °C")
        Me.DUD_S_Max2.Items.Add("84 °C")
        Me.DUD_S_Max2.Items.Add("83 °C")
        Me.DUD_S_Max2.Items.Add("82 °C")
        Me.DUD_S_Max2.Items.Add("81 °C")
        Me.DUD_S_Max2.Items.Add("80 °C")
        Me.DUD_S_Max2.Items.Add("79 °C")
        Me.DUD_S_Max2.Items.Add("78 °C")
        Me.DUD_S_Max2.Items.Add("77 °C")
        Me.DUD_S_Max2.Items.Add("76 °C")
        Me.DUD_S_Max2.Items.Add("75 °C")
        Me.DUD_S_Max2.Items.Add("74 °C")
        Me.DUD_S_Max2.Items.Add("73 °C")
        Me.DUD_S_Max2.Items.Add("72 °C")
        Me.DUD_S_Max2.Items.Add("71 °C")
        Me.DUD_S_Max2.Items.Add("70 °C")
        Me.DUD_S_Max2.Items.Add("69 °C")
        Me.DUD_S_Max2.Items.Add("68 °C")
        Me.DUD_S_Max2.Items.Add("67 °C")
        Me.DUD_S_Max2.Items.Add("66 °C")
        Me.DUD_S_Max2.Items.Add("65 °C")
        Me.DUD_S_Max2.Items.Add("64 °C")
        Me.DUD_S_Max2.Items.Add("63 °C")
        Me.DUD_S_Max2.Items.Add("62 °C")
        Me.DUD_S_Max2.Items.Add("61 °C")
        Me.DUD_S_Max2.Items.Add("60 °C")
        Me.DUD_S_Max2.Items.Add("59 °C")
        Me.DUD_S_Max2.Items.Add("58 °C")
        Me.DUD_S_Max2.Items.Add("57 °C")
        Me.DUD_S_Max2.Items.Add("56 °C")
        Me.DUD_S_Max2.Items.Add("55 °C")
        Me.DUD_S_Max2.Items.Add("54 °C")
        Me.DUD_S_Max2.Items.Add("53 °C")
        Me.DUD_S_Max2.Items.Add("52 °C")
        Me.DUD_S_Max2.Items.Add("51 °C")
        Me.DUD_S_Max2.Items.Add("50 °C")
        Me.DUD_S_Max2.Items.Add("49 °C")
        Me.DUD_S_Max2.Items.Add("48 °C")
        Me.DUD_S_Max2.Items.Add("47 °C")
        Me.DUD_S_Max2.Items.Add("46 °C")
        Me.DUD_S_Max2.Items.Add("45 °C")
        Me.DUD_S_Max2.Items.Add("44 °C")
        Me.DUD_S_Max2.Items.Add("43 °C")
        Me.DUD_S_Max2.Items.Add("42 °C")
        Me.DUD_S_Max2.Items.Add("41 °C")
        Me.DUD_S_Max2.Items.Add("40 °C")
        Me.DUD_S_Max2.Items.Add("39 °C")
        Me.DUD_S_Max2.Items.Add("38 °C")
        Me.DUD_S_Max2.Items.Add("37 °C")
        Me.DUD_S_Max2.Items.Add("36 °C")
        Me.DUD_S_Max2.Items.Add("35 °C")
        Me.DUD_S_Max2.Items.Add("34 °C")
        Me.DUD_S_Max2.Items.Add("33 °C")
        Me.DUD_S_Max2.Items.Add("32 °C")
        Me.DUD_S_Max2.Items.Add("31 °C")
        Me.DUD_S_Max2.Items.Add("30 °C")
        Me.DUD_S_Max2.Items.Add("29 °C")
        Me.DUD_S_Max2.Items.Add("28 °C")
        Me.DUD_S_Max2.Items.Add("27 °C")
        Me.DUD_S_Max2.Items.Add("26 °C")
        Me.DUD_S_Max2.Items.Add("25 °C")
        Me.DUD_S_Max2.Items.Add("24 °C")
        Me.DUD_S_Max2.Items.Add("23 °C")
        Me.DUD_S_Max2.Items.Add("22 °C")
        Me.DUD_S_Max2.Items.Add("21 °C")
        Me.DUD_S_Max2.Items.Add("20 °C")
        Me.DUD_S_Max2.Items.Add("19 °C")
        Me.DUD_S_Max2.Items.Add("18 °C")
        Me.DUD_S_Max2.Items.Add("17 °C")
        Me.DUD_S_Max2.Items.Add("16 °C")
        Me.DUD_S_Max2.Items.Add("15 °C")
        Me.DUD_S_Max2.Items.Add("14 °C")
        Me.DUD_S_Max2.Items.Add("13 °C")
        Me.DUD_S_Max2.Items.Add("12 °C")
        Me.DUD_S_Max2.Items.Add("11 °C")
        Me.DUD_S_Max2.Items.Add("10 °C")
        Me.DUD_S_Max2.Items.Add("9 °C")
        Me.DUD_S_Max2.Items.Add("8 °C")
        Me.DUD_S_Max2.Items.Add("7 °C")
        Me.DUD_S_Max2.Items.Add("6 °C")
        Me.DUD_S_Max2.Items.Add("5 °C")
        Me.DUD_S_Max2.Items.Add("4 °C")
        Me.DUD_S_Max2.Items.Add("3 °C")
        Me.DUD_S_Max2.Items.Add("2 °C")
        Me.DUD_S_Max2.Items.Add("1 °C")
        Me.DUD_S_Max2.Items.Add("0 °C")
        Me.DUD_S_Max2.Items.Add("-1 °C")
        Me.DUD_S_Max2.Items.Add("-2 °C")
        Me.DUD_S_Max2.Items.Add("-3 °C")
        Me.DUD_S_Max2.Items.Add("-4 °C")
        Me.DUD_S_Max2.Items.Add("-5 °C")
        Me.DUD_S_Max2.Items.Add("OFF")
        Me.DUD_S_Max2.Location = New System.Drawing.Point(426, 187)
        Me.DUD_S_Max2.Name = "DUD_S_Max2"
        Me.DUD_S_Max2.ReadOnly = True
        Me.DUD_S_Max2.Size = New System.Drawing.Size(70, 18)
        Me.DUD_S_Max2.TabIndex = 586
        Me.DUD_S_Max2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_S_Max2.Visible = False
        '
        'CB_SMS6
        '
        Me.CB_SMS6.AutoSize = True
        Me.CB_SMS6.Location = New System.Drawing.Point(395, 262)
        Me.CB_SMS6.Name = "CB_SMS6"
        Me.CB_SMS6.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS6.TabIndex = 547
        Me.CB_SMS6.UseVisualStyleBackColor = True
        '
        'Label256
        '
        Me.Label256.AutoEllipsis = True
        Me.Label256.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.Location = New System.Drawing.Point(955, 86)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(78, 12)
        Me.Label256.TabIndex = 924
        Me.Label256.Tag = "158"
        Me.Label256.Text = "ESTATE"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_S_Min1
        '
        Me.DUD_S_Min1.BackColor = System.Drawing.Color.White
        Me.DUD_S_Min1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Min1.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Min1.Items.Add("300 °C")
        Me.DUD_S_Min1.Items.Add("299 °C")
        Me.DUD_S_Min1.Items.Add("298 °C")
        Me.DUD_S_Min1.Items.Add("297 °C")
        Me.DUD_S_Min1.Items.Add("296 °C")
        Me.DUD_S_Min1.Items.Add("295 °C")
        Me.DUD_S_Min1.Items.Add("294 °C")
        Me.DUD_S_Min1.Items.Add("293 °C")
        Me.DUD_S_Min1.Items.Add("292 °C")
        Me.DUD_S_Min1.Items.Add("291 °C")
        Me.DUD_S_Min1.Items.Add("290 °C")
        Me.DUD_S_Min1.Items.Add("289 °C")
        Me.DUD_S_Min1.Items.Add("288 °C")
        Me.DUD_S_Min1.Items.Add("287 °C")
        Me.DUD_S_Min1.Items.Add("286 °C")
        Me.DUD_S_Min1.Items.Add("285 °C")
        Me.DUD_S_Min1.Items.Add("284 °C")
        Me.DUD_S_Min1.Items.Add("283 °C")
        Me.DUD_S_Min1.Items.Add("282 °C")
        Me.DUD_S_Min1.Items.Add("281 °C")
        Me.DUD_S_Min1.Items.Add("280 °C")
        Me.DUD_S_Min1.Items.Add("279 °C")
        Me.DUD_S_Min1.Items.Add("278 °C")
        Me.DUD_S_Min1.Items.Add("277 °C")
        Me.DUD_S_Min1.Items.Add("276 °C")
        Me.DUD_S_Min1.Items.Add("275 °C")
        Me.DUD_S_Min1.Items.Add("274 °C")
        Me.DUD_S_Min1.Items.Add("273 °C")
        Me.DUD_S_Min1.Items.Add("272 °C")
        Me.DUD_S_Min1.Items.Add("271 °C")
        Me.DUD_S_Min1.Items.Add("270 °C")
        Me.DUD_S_Min1.Items.Add("269 °C")
        Me.DUD_S_Min1.Items.Add("268 °C")
        Me.DUD_S_Min1.Items.Add("267 °C")
        Me.DUD_S_Min1.Items.Add("266 °C")
        Me.DUD_S_Min1.Items.Add("265 °C")
        Me.DUD_S_Min1.Items.Add("264 °C")
        Me.DUD_S_Min1.Items.Add("263 °C")
        Me.DUD_S_Min1.Items.Add("262 °C")
        Me.DUD_S_Min1.Items.Add("261 °C")
        Me.DUD_S_Min1.Items.Add("260 °C")
        Me.DUD_S_Min1.Items.Add("259 °C")
        Me.DUD_S_Min1.Items.Add("258 °C")
        Me.DUD_S_Min1.Items.Add("257 °C")
        Me.DUD_S_Min1.Items.Add("256 °C")
        Me.DUD_S_Min1.Items.Add("255 °C")
        Me.DUD_S_Min1.Items.Add("254 °C")
        Me.DUD_S_Min1.Items.Add("253 °C")
        Me.DUD_S_Min1.Items.Add("252 °C")
        Me.DUD_S_Min1.Items.Add("251 °C")
        Me.DUD_S_Min1.Items.Add("250 °C")
        Me.DUD_S_Min1.Items.Add("249 °C")
        Me.DUD_S_Min1.Items.Add("248 °C")
        Me.DUD_S_Min1.Items.Add("247 °C")
        Me.DUD_S_Min1.Items.Add("246 °C")
        Me.DUD_S_Min1.Items.Add("245 °C")
        Me.DUD_S_Min1.Items.Add("244 °C")
        Me.DUD_S_Min1.Items.Add("243 °C")
        Me.DUD_S_Min1.Items.Add("242 °C")
        Me.DUD_S_Min1.Items.Add("241 °C")
        Me.DUD_S_Min1.Items.Add("240 °C")
        Me.DUD_S_Min1.Items.Add("239 °C")
        Me.DUD_S_Min1.Items.Add("238 °C")
        Me.DUD_S_Min1.Items.Add("237 °C")
        Me.DUD_S_Min1.Items.Add("236 °C")
        Me.DUD_S_Min1.Items.Add("235 °C")
        Me.DUD_S_Min1.Items.Add("234 °C")
        Me.DUD_S_Min1.Items.Add("233 °C")
        Me.DUD_S_Min1.Items.Add("232 °C")
        Me.DUD_S_Min1.Items.Add("231 °C")
        Me.DUD_S_Min1.Items.Add("230 °C")
        Me.DUD_S_Min1.Items.Add("229 °C")
        Me.DUD_S_Min1.Items.Add("228 °C")
        Me.DUD_S_Min1.Items.Add("227 °C")
        Me.DUD_S_Min1.Items.Add("226 °C")
        Me.DUD_S_Min1.Items.Add("225 °C")
        Me.DUD_S_Min1.Items.Add("224 °C")
        Me.DUD_S_Min1.Items.Add("223 °C")
        Me.DUD_S_Min1.Items.Add("222 °C")
        Me.DUD_S_Min1.Items.Add("221 °C")
        Me.DUD_S_Min1.Items.Add("220 °C")
        Me.DUD_S_Min1.Items.Add("219 °C")
        Me.DUD_S_Min1.Items.Add("218 °C")
        Me.DUD_S_Min1.Items.Add("217 °C")
        Me.DUD_S_Min1.Items.Add("216 °C")
        Me.DUD_S_Min1.Items.Add("215 °C")
        Me.DUD_S_Min1.Items.Add("214 °C")
        Me.DUD_S_Min1.Items.Add("213 °C")
        Me.DUD_S_Min1.Items.Add("212 °C")
        Me.DUD_S_Min1.Items.Add("211 °C")
        Me.DUD_S_Min1.Items.Add("210 °C")
        Me.DUD_S_Min1.Items.Add("209 °C")
        Me.DUD_S_Min1.Items.Add("208 °C")
        Me.DUD_S_Min1.Items.Add("207 °C")
        Me.DUD_S_Min1.Items.Add("206 °C")
        Me.DUD_S_Min1.Items.Add("205 °C")
        Me.DUD_S_Min1.Items.Add("204 °C")
        Me.DUD_S_Min1.Items.Add("203 °C")
        Me.DUD_S_Min1.Items.Add("202 °C")
        Me.DUD_S_Min1.Items.Add("201 °C")
        Me.DUD_S_Min1.Items.Add("200 °C")
        Me.DUD_S_Min1.Items.Add("199 °C")
        Me.DUD_S_Min1.Items.Add("198 °C")
        Me.DUD_S_Min1.Items.Add("197 °C")
        Me.DUD_S_Min1.Items.Add("196 °C")
        Me.DUD_S_Min1.Items.Add("195 °C")
        Me.DUD_S_Min1.Items.Add("194 °C")
        Me.DUD_S_Min1.Items.Add("193 °C")
        Me.DUD_S_Min1.Items.Add("192 °C")
        Me.DUD_S_Min1.Items.Add("191 °C")
        Me.DUD_S_Min1.Items.Add("190 °C")
        Me.DUD_S_Min1.Items.Add("189 °C")
        Me.DUD_S_Min1.Items.Add("188 °C")
        Me.DUD_S_Min1.Items.Add("187 °C")
        Me.DUD_S_Min1.Items.Add("186 °C")
        Me.DUD_S_Min1.Items.Add("185 °C")
        Me.DUD_S_Min1.Items.Add("184 °C")
        Me.DUD_S_Min1.Items.Add("183 °C")
        Me.DUD_S_Min1.Items.Add("182 °C")
        Me.DUD_S_Min1.Items.Add("181 °C")
        Me.DUD_S_Min1.Items.Add("180 °C")
        Me.DUD_S_Min1.Items.Add("179 °C")
        Me.DUD_S_Min1.Items.Add("178 °C")
        Me.DUD_S_Min1.Items.Add("177 °C")
        Me.DUD_S_Min1.Items.Add("176 °C")
        Me.DUD_S_Min1.Items.Add("175 °C")
        Me.DUD_S_Min1.Items.Add("174 °C")
        Me.DUD_S_Min1.Items.Add("173 °C")
        Me.DUD_S_Min1.Items.Add("172 °C")
        Me.DUD_S_Min1.Items.Add("171 °C")
        Me.DUD_S_Min1.Items.Add("170 °C")
        Me.DUD_S_Min1.Items.Add("169 °C")
        Me.DUD_S_Min1.Items.Add("168 °C")
        Me.DUD_S_Min1.Items.Add("167 °C")
        Me.DUD_S_Min1.Items.Add("166 °C")
        Me.DUD_S_Min1.Items.Add("165 °C")
        Me.DUD_S_Min1.Items.Add("164 °C")
        Me.DUD_S_Min1.Items.Add("163 °C")
        Me.DUD_S_Min1.Items.Add("162 °C")
        Me.DUD_S_Min1.Items.Add("161 °C")
        Me.DUD_S_Min1.Items.Add("160 °C")
        Me.DUD_S_Min1.Items.Add("159 °C")
        Me.DUD_S_Min1.Items.Add("158 °C")
        Me.DUD_S_Min1.Items.Add("157 °C")
        Me.DUD_S_Min1.Items.Add("156 °C")
        Me.DUD_S_Min1.Items.Add("155 °C")
        Me.DUD_S_Min1.Items.Add("154 °C")
        Me.DUD_S_Min1.Items.Add("153 °C")
        Me.DUD_S_Min1.Items.Add("152 °C")
        Me.DUD_S_Min1.Items.Add("151 °C")
        Me.DUD_S_Min1.Items.Add("150 °C")
        Me.DUD_S_Min1.Items.Add("149 °C")
        Me.DUD_S_Min1.Items.Add("148 °C")
        Me.DUD_S_Min1.Items.Add("147 °C")
        Me.DUD_S_Min1.Items.Add("146 °C")
        Me.DUD_S_Min1.Items.Add("145 °C")
        Me.DUD_S_Min1.Items.Add("144 °C")
        Me.DUD_S_Min1.Items.Add("143 °C")
        Me.DUD_S_Min1.Items.Add("142 °C")
        Me.DUD_S_Min1.Items.Add("141 °C")
        Me.DUD_S_Min1.Items.Add("140 °C")
        Me.DUD_S_Min1.Items.Add("139 °C")
        Me.DUD_S_Min1.Items.Add("138 °C")
        Me.DUD_S_Min1.Items.Add("137 °C")
        Me.DUD_S_Min1.Items.Add("136 °C")
        Me.DUD_S_Min1.Items.Add("135 °C")
        Me.DUD_S_Min1.Items.Add("134 °C")
        Me.DUD_S_Min1.Items.Add("133 °C")
        Me.DUD_S_Min1.Items.Add("132 °C")
        Me.DUD_S_Min1.Items.Add("131 °C")
        Me.DUD_S_Min1.Items.Add("130 °C")
        Me.DUD_S_Min1.Items.Add("129 °C")
        Me.DUD_S_Min1.Items.Add("128 °C")
        Me.DUD_S_Min1.Items.Add("127 °C")
        Me.DUD_S_Min1.Items.Add("126 °C")
        Me.DUD_S_Min1.Items.Add("125 °C")
        Me.DUD_S_Min1.Items.Add("124 °C")
        Me.DUD_S_Min1.Items.Add("123 °C")
        Me.DUD_S_Min1.Items.Add("122 °C")
        Me.DUD_S_Min1.Items.Add("121 °C")
        Me.DUD_S_Min1.Items.Add("120 °C")
        Me.DUD_S_Min1.Items.Add("119 °C")
        Me.DUD_S_Min1.Items.Add("118 °C")
        Me.DUD_S_Min1.Items.Add("117 °C")
        Me.DUD_S_Min1.Items.Add("116 °C")
        Me.DUD_S_Min1.Items.Add("115 °C")
        Me.DUD_S_Min1.Items.Add("114 °C")
        Me.DUD_S_Min1.Items.Add("113 °C")
        Me.DUD_S_Min1.Items.Add("112 °C")
        Me.DUD_S_Min1.Items.Add("111 °C")
        Me.DUD_S_Min1.Items.Add("110 °C")
        Me.DUD_S_Min1.Items.Add("109 °C")
        Me.DUD_S_Min1.Items.Add("108 °C")
        Me.DUD_S_Min1.Items.Add("107 °C")
        Me.DUD_S_Min1.Items.Add("106 °C")
        Me.DUD_S_Min1.Items.Add("105 °C")
        Me.DUD_S_Min1.Items.Add("104 °C")
        Me.DUD_S_Min1.Items.Add("103 °C")
        Me.DUD_S_Min1.Items.Add("102 °C")
        Me.DUD_S_Min1.Items.Add("101 °C")
        Me.DUD_S_Min1.Items.Add("100 °C")
        Me.DUD_S_Min1.Items.Add("99 °C")
        Me.DUD_S_Min1.Items.Add("98 °C")
        Me.DUD_S_Min1.Items.Add("97 °C")
        Me.DUD_S_Min1.Items.Add("96 °C")
        Me.DUD_S_Min1.Items.Add("95 °C")
        Me.DUD_S_Min1.Items.Add("94 °C")
        Me.DUD_S_Min1.Items.Add("93 °C")
        Me.DUD_S_Min1.Items.Add("92 °C")
        Me.DUD_S_Min1.Items.Add("91 °C")
        Me.DUD_S_Min1.Items.Add("90 °C")
        Me.DUD_S_Min1.Items.Add("89 °C")
        Me.DUD_S_Min1.Items.Add("88 °C")
        Me.DUD_S_Min1.Items.Add("87 °C")
        Me.DUD_S_Min1.Items.Add("86 °C")
        Me.DUD_S_Min1.Items.Add("85 °C")
        Me.DUD_S_Min1.Items.Add("84 °C")
        Me.DUD_S_Min1.Items.Add("83 °C")
        Me.DUD_S_Min1.Items.Add("82 °C")
        Me.DUD_S_Min1.Items.Add("81 °C")
        Me.DUD_S_Min1.Items.Add("80 °C")
        Me.DUD_S_Min1.Items.Add("79 °C")
        Me.DUD_S_Min1.Items.Add("78 °C")
        Me.DUD_S_Min1.Items.Add("77 °C")
        Me.DUD_S_Min1.Items.Add("76 °C")
        Me.DUD_S_Min1.Items.Add("75 °C")
        Me.DUD_S_Min1.Items.Add("74 °C")
        Me.DUD_S_Min1.Items.Add("73 °C")
        Me.DUD_S_Min1.Items.Add("72 °C")
        Me.DUD_S_Min1.Items.Add("71 °C")
        Me.DUD_S_Min1.Items.Add("70 °C")
        Me.DUD_S_Min1.Items.Add("69 °C")
        Me.DUD_S_Min1.Items.Add("68 °C")
        Me.DUD_S_Min1.Items.Add("67 °C")
        Me.DUD_S_Min1.Items.Add("66 °C")
        Me.DUD_S_Min1.Items.Add("65 °C")
        Me.DUD_S_Min1.Items.Add("64 °C")
        Me.DUD_S_Min1.Items.Add("63 °C")
        Me.DUD_S_Min1.Items.Add("62 °C")
        Me.DUD_S_Min1.Items.Add("61 °C")
        Me.DUD_S_Min1.Items.Add("60 °C")
        Me.DUD_S_Min1.Items.Add("59 °C")
        Me.DUD_S_Min1.Items.Add("58 °C")
        Me.DUD_S_Min1.Items.Add("57 °C")
        Me.DUD_S_Min1.Items.Add("56 °C")
        Me.DUD_S_Min1.Items.Add("55 °C")
        Me.DUD_S_Min1.Items.Add("54 °C")
        Me.DUD_S_Min1.Items.Add("53 °C")
        Me.DUD_S_Min1.Items.Add("52 °C")
        Me.DUD_S_Min1.Items.Add("51 °C")
        Me.DUD_S_Min1.Items.Add("50 °C")
        Me.DUD_S_Min1.Items.Add("49 °C")
        Me.DUD_S_Min1.Items.Add("48 °C")
        Me.DUD_S_Min1.Items.Add("47 °C")
        Me.DUD_S_Min1.Items.Add("46 °C")
        Me.DUD_S_Min1.Items.Add("45 °C")
        Me.DUD_S_Min1.Items.Add("44 °C")
        Me.DUD_S_Min1.Items.Add("43 °C")
        Me.DUD_S_Min1.Items.Add("42 °C")
        Me.DUD_S_Min1.Items.Add("41 °C")
        Me.DUD_S_Min1.Items.Add("40 °C")
        Me.DUD_S_Min1.Items.Add("39 °C")
        Me.DUD_S_Min1.Items.Add("38 °C")
        Me.DUD_S_Min1.Items.Add("37 °C")
        Me.DUD_S_Min1.Items.Add("36 °C")
        Me.DUD_S_Min1.Items.Add("35 °C")
        Me.DUD_S_Min1.Items.Add("34 °C")
        Me.DUD_S_Min1.Items.Add("33 °C")
        Me.DUD_S_Min1.Items.Add("32 °C")
        Me.DUD_S_Min1.Items.Add("31 °C")
        Me.DUD_S_Min1.Items.Add("30 °C")
        Me.DUD_S_Min1.Items.Add("29 °C")
        Me.DUD_S_Min1.Items.Add("28 °C")
        Me.DUD_S_Min1.Items.Add("27 °C")
        Me.DUD_S_Min1.Items.Add("26 °C")
        Me.DUD_S_Min1.Items.Add("25 °C")
        Me.DUD_S_Min1.Items.Add("24 °C")
        Me.DUD_S_Min1.Items.Add("23 °C")
        Me.DUD_S_Min1.Items.Add("22 °C")
        Me.DUD_S_Min1.Items.Add("21 °C")
        Me.DUD_S_Min1.Items.Add("20 °C")
        Me.DUD_S_Min1.Items.Add("19 °C")
        Me.DUD_S_Min1.Items.Add("18 °C")
        Me.DUD_S_Min1.Items.Add("17 °C")
        Me.DUD_S_Min1.Items.Add("16 °C")
        Me.DUD_S_Min1.Items.Add("15 °C")
        Me.DUD_S_Min1.Items.Add("14 °C")
        Me.DUD_S_Min1.Items.Add("13 °C")
        Me.DUD_S_Min1.Items.Add("12 °C")
        Me.DUD_S_Min1.Items.Add("11 °C")
        Me.DUD_S_Min1.Items.Add("10 °C")
        Me.DUD_S_Min1.Items.Add("9 °C")
        Me.DUD_S_Min1.Items.Add("8 °C")
        Me.DUD_S_Min1.Items.Add("7 °C")
        Me.DUD_S_Min1.Items.Add("6 °C")
        Me.DUD_S_Min1.Items.Add("5 °C")
        Me.DUD_S_Min1.Items.Add("4 °C")
        Me.DUD_S_Min1.Items.Add("3 °C")
        Me.DUD_S_Min1.Items.Add("2 °C")
        Me.DUD_S_Min1.Items.Add("1 °C")
        Me.DUD_S_Min1.Items.Add("0 °C")
        Me.DUD_S_Min1.Items.Add("-1 °C")
        Me.DUD_S_Min1.Items.Add("-2 °C")
        Me.DUD_S_Min1.Items.Add("-3 °C")
        Me.DUD_S_Min1.Items.Add("-4 °C")
        Me.DUD_S_Min1.Items.Add("-5 °C")
        Me.DUD_S_Min1.Items.Add("OFF")
        Me.DUD_S_Min1.Location = New System.Drawing.Point(315, 115)
        Me.DUD_S_Min1.Name = "DUD_S_Min1"
        Me.DUD_S_Min1.ReadOnly = True
        Me.DUD_S_Min1.Size = New System.Drawing.Size(70, 18)
        Me.DUD_S_Min1.TabIndex = 580
        Me.DUD_S_Min1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label257
        '
        Me.Label257.AutoEllipsis = True
        Me.Label257.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Black
        Me.Label257.Location = New System.Drawing.Point(878, 86)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(78, 12)
        Me.Label257.TabIndex = 923
        Me.Label257.Tag = "226"
        Me.Label257.Text = "INTERMEDIA"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label242
        '
        Me.Label242.AutoEllipsis = True
        Me.Label242.BackColor = System.Drawing.Color.Gainsboro
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label242.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(500, 32)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(30, 36)
        Me.Label242.TabIndex = 615
        Me.Label242.Text = "SMS"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.AutoEllipsis = True
        Me.Label258.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.Location = New System.Drawing.Point(801, 86)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(78, 12)
        Me.Label258.TabIndex = 922
        Me.Label258.Tag = "159"
        Me.Label258.Text = "INVERNO"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_SMS5
        '
        Me.CB_SMS5.AutoSize = True
        Me.CB_SMS5.Location = New System.Drawing.Point(395, 213)
        Me.CB_SMS5.Name = "CB_SMS5"
        Me.CB_SMS5.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS5.TabIndex = 546
        Me.CB_SMS5.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label259)
        Me.GroupBox17.Controls.Add(Me.Label_H_OI)
        Me.GroupBox17.Controls.Add(Me.DTP_OI)
        Me.GroupBox17.Controls.Add(Me.CB_RAT)
        Me.GroupBox17.Controls.Add(Me.Label231)
        Me.GroupBox17.Location = New System.Drawing.Point(810, 253)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(307, 60)
        Me.GroupBox17.TabIndex = 623
        Me.GroupBox17.TabStop = False
        '
        'Label259
        '
        Me.Label259.AutoEllipsis = True
        Me.Label259.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(26, 34)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(205, 13)
        Me.Label259.TabIndex = 948
        Me.Label259.Tag = "185"
        Me.Label259.Text = "REGISTRAZIONE TEMPORIZZATA"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_H_OI
        '
        Me.Label_H_OI.BackColor = System.Drawing.Color.Red
        Me.Label_H_OI.Location = New System.Drawing.Point(236, 33)
        Me.Label_H_OI.Name = "Label_H_OI"
        Me.Label_H_OI.Size = New System.Drawing.Size(39, 17)
        Me.Label_H_OI.TabIndex = 953
        Me.Label_H_OI.Visible = False
        '
        'DTP_OI
        '
        Me.DTP_OI.CustomFormat = "HH:mm"
        Me.DTP_OI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_OI.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTP_OI.Location = New System.Drawing.Point(234, 31)
        Me.DTP_OI.Name = "DTP_OI"
        Me.DTP_OI.ShowUpDown = True
        Me.DTP_OI.Size = New System.Drawing.Size(60, 21)
        Me.DTP_OI.TabIndex = 952
        Me.DTP_OI.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'CB_RAT
        '
        Me.CB_RAT.AutoEllipsis = True
        Me.CB_RAT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_RAT.Location = New System.Drawing.Point(12, 33)
        Me.CB_RAT.Name = "CB_RAT"
        Me.CB_RAT.Size = New System.Drawing.Size(13, 17)
        Me.CB_RAT.TabIndex = 550
        Me.CB_RAT.Tag = ""
        Me.CB_RAT.UseVisualStyleBackColor = True
        '
        'Label231
        '
        Me.Label231.AutoEllipsis = True
        Me.Label231.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(225, 16)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(76, 12)
        Me.Label231.TabIndex = 552
        Me.Label231.Tag = "186"
        Me.Label231.Text = "Ore - Min."
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.AutoEllipsis = True
        Me.Label127.BackColor = System.Drawing.Color.Gainsboro
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(387, 32)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(30, 36)
        Me.Label127.TabIndex = 614
        Me.Label127.Text = "SMS"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_SMS4
        '
        Me.CB_SMS4.AutoSize = True
        Me.CB_SMS4.Location = New System.Drawing.Point(395, 165)
        Me.CB_SMS4.Name = "CB_SMS4"
        Me.CB_SMS4.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS4.TabIndex = 545
        Me.CB_SMS4.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoEllipsis = True
        Me.Label116.BackColor = System.Drawing.Color.Gainsboro
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(423, 32)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(75, 36)
        Me.Label116.TabIndex = 613
        Me.Label116.Tag = "179"
        Me.Label116.Text = "SOGLIA MAX"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label248
        '
        Me.Label248.AutoEllipsis = True
        Me.Label248.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(16, 190)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(79, 13)
        Me.Label248.TabIndex = 663
        Me.Label248.Tag = "169"
        Me.Label248.Text = "IN NTC"
        '
        'Label264
        '
        Me.Label264.AutoEllipsis = True
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Black
        Me.Label264.Location = New System.Drawing.Point(669, 86)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(12, 12)
        Me.Label264.TabIndex = 912
        Me.Label264.Text = "3"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_SMS3
        '
        Me.CB_SMS3.AutoSize = True
        Me.CB_SMS3.Location = New System.Drawing.Point(395, 141)
        Me.CB_SMS3.Name = "CB_SMS3"
        Me.CB_SMS3.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS3.TabIndex = 544
        Me.CB_SMS3.UseVisualStyleBackColor = True
        '
        'Label265
        '
        Me.Label265.AutoEllipsis = True
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.Location = New System.Drawing.Point(651, 86)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(12, 12)
        Me.Label265.TabIndex = 911
        Me.Label265.Text = "2"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.AutoEllipsis = True
        Me.Label202.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(16, 214)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(79, 13)
        Me.Label202.TabIndex = 664
        Me.Label202.Tag = "172"
        Me.Label202.Text = "IN 0-10V"
        '
        'Label266
        '
        Me.Label266.AutoEllipsis = True
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.Location = New System.Drawing.Point(633, 86)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(12, 12)
        Me.Label266.TabIndex = 910
        Me.Label266.Text = "1"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CB_SMS2
        '
        Me.CB_SMS2.AutoSize = True
        Me.CB_SMS2.Location = New System.Drawing.Point(395, 189)
        Me.CB_SMS2.Name = "CB_SMS2"
        Me.CB_SMS2.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS2.TabIndex = 543
        Me.CB_SMS2.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.AutoEllipsis = True
        Me.Label112.BackColor = System.Drawing.Color.Gainsboro
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(312, 32)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(73, 36)
        Me.Label112.TabIndex = 612
        Me.Label112.Tag = "178"
        Me.Label112.Text = "SOGLIA MIN/DGT"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.AutoEllipsis = True
        Me.Label198.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(16, 142)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(79, 13)
        Me.Label198.TabIndex = 665
        Me.Label198.Tag = "170"
        Me.Label198.Text = "IN PT2"
        '
        'Label250
        '
        Me.Label250.AutoEllipsis = True
        Me.Label250.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(16, 288)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(267, 13)
        Me.Label250.TabIndex = 669
        Me.Label250.Tag = "174"
        Me.Label250.Text = "ALIMENTAZIONE BRUCIATORE"
        '
        'Label191
        '
        Me.Label191.AutoEllipsis = True
        Me.Label191.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(16, 166)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(79, 13)
        Me.Label191.TabIndex = 666
        Me.Label191.Tag = "171"
        Me.Label191.Text = "IN PT3"
        '
        'Label255
        '
        Me.Label255.AutoEllipsis = True
        Me.Label255.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(16, 263)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(267, 13)
        Me.Label255.TabIndex = 668
        Me.Label255.Tag = "173"
        Me.Label255.Text = "ALLARME BLOCCO BRUCIATORE"
        '
        'CB_SMS1
        '
        Me.CB_SMS1.AutoSize = True
        Me.CB_SMS1.Location = New System.Drawing.Point(395, 117)
        Me.CB_SMS1.Name = "CB_SMS1"
        Me.CB_SMS1.Size = New System.Drawing.Size(15, 14)
        Me.CB_SMS1.TabIndex = 542
        Me.CB_SMS1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Button_RDB_A)
        Me.Panel5.Controls.Add(Me.ButtonM_A)
        Me.Panel5.Controls.Add(Me.ButtonS_A)
        Me.Panel5.Controls.Add(Me.ButtonL_A)
        Me.Panel5.Controls.Add(Me.ButtonA_A)
        Me.Panel5.Controls.Add(Me.ButtonI_A)
        Me.Panel5.Location = New System.Drawing.Point(10, 482)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1134, 36)
        Me.Panel5.TabIndex = 946
        '
        'Button_RDB_A
        '
        Me.Button_RDB_A.BackColor = System.Drawing.Color.White
        Me.Button_RDB_A.BackgroundImage = CType(resources.GetObject("Button_RDB_A.BackgroundImage"), System.Drawing.Image)
        Me.Button_RDB_A.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_RDB_A.Enabled = False
        Me.Button_RDB_A.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_RDB_A.Location = New System.Drawing.Point(322, 4)
        Me.Button_RDB_A.Name = "Button_RDB_A"
        Me.Button_RDB_A.Size = New System.Drawing.Size(28, 28)
        Me.Button_RDB_A.TabIndex = 924
        Me.Button_RDB_A.UseVisualStyleBackColor = False
        '
        'ButtonM_A
        '
        Me.ButtonM_A.AutoEllipsis = True
        Me.ButtonM_A.BackColor = System.Drawing.Color.White
        Me.ButtonM_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonM_A.Image = CType(resources.GetObject("ButtonM_A.Image"), System.Drawing.Image)
        Me.ButtonM_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonM_A.Location = New System.Drawing.Point(19, 4)
        Me.ButtonM_A.Name = "ButtonM_A"
        Me.ButtonM_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonM_A.TabIndex = 921
        Me.ButtonM_A.Tag = "34"
        Me.ButtonM_A.Text = "MODIFICA"
        Me.ButtonM_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonM_A.UseVisualStyleBackColor = False
        '
        'ButtonS_A
        '
        Me.ButtonS_A.AutoEllipsis = True
        Me.ButtonS_A.BackColor = System.Drawing.Color.White
        Me.ButtonS_A.Enabled = False
        Me.ButtonS_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS_A.Image = CType(resources.GetObject("ButtonS_A.Image"), System.Drawing.Image)
        Me.ButtonS_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonS_A.Location = New System.Drawing.Point(221, 4)
        Me.ButtonS_A.Name = "ButtonS_A"
        Me.ButtonS_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonS_A.TabIndex = 923
        Me.ButtonS_A.Tag = "36"
        Me.ButtonS_A.Text = "SALVA"
        Me.ButtonS_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonS_A.UseVisualStyleBackColor = False
        '
        'ButtonL_A
        '
        Me.ButtonL_A.AutoEllipsis = True
        Me.ButtonL_A.BackColor = System.Drawing.Color.White
        Me.ButtonL_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonL_A.Image = CType(resources.GetObject("ButtonL_A.Image"), System.Drawing.Image)
        Me.ButtonL_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonL_A.Location = New System.Drawing.Point(921, 4)
        Me.ButtonL_A.Name = "ButtonL_A"
        Me.ButtonL_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonL_A.TabIndex = 920
        Me.ButtonL_A.Tag = "32"
        Me.ButtonL_A.Text = "LEGGI"
        Me.ButtonL_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonL_A.UseVisualStyleBackColor = False
        '
        'ButtonA_A
        '
        Me.ButtonA_A.AutoEllipsis = True
        Me.ButtonA_A.BackColor = System.Drawing.Color.White
        Me.ButtonA_A.Enabled = False
        Me.ButtonA_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonA_A.Image = CType(resources.GetObject("ButtonA_A.Image"), System.Drawing.Image)
        Me.ButtonA_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonA_A.Location = New System.Drawing.Point(120, 4)
        Me.ButtonA_A.Name = "ButtonA_A"
        Me.ButtonA_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonA_A.TabIndex = 922
        Me.ButtonA_A.Tag = "35"
        Me.ButtonA_A.Text = "ANNULLA"
        Me.ButtonA_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonA_A.UseVisualStyleBackColor = False
        '
        'ButtonI_A
        '
        Me.ButtonI_A.AutoEllipsis = True
        Me.ButtonI_A.BackColor = System.Drawing.Color.White
        Me.ButtonI_A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonI_A.Image = CType(resources.GetObject("ButtonI_A.Image"), System.Drawing.Image)
        Me.ButtonI_A.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonI_A.Location = New System.Drawing.Point(1022, 4)
        Me.ButtonI_A.Name = "ButtonI_A"
        Me.ButtonI_A.Size = New System.Drawing.Size(95, 28)
        Me.ButtonI_A.TabIndex = 624
        Me.ButtonI_A.Tag = "33"
        Me.ButtonI_A.Text = "INVIA"
        Me.ButtonI_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonI_A.UseVisualStyleBackColor = False
        '
        'TP4
        '
        Me.TP4.AutoScroll = True
        Me.TP4.BackColor = System.Drawing.Color.Lavender
        Me.TP4.Controls.Add(Me.GIFW)
        Me.TP4.Controls.Add(Me.B__M)
        Me.TP4.Controls.Add(Me.LabelMonitor)
        Me.TP4.Controls.Add(Me.GB_Rec)
        Me.TP4.Controls.Add(Me.GroupBoxS)
        Me.TP4.Controls.Add(Me.B__L)
        Me.TP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TP4.Location = New System.Drawing.Point(4, 22)
        Me.TP4.Name = "TP4"
        Me.TP4.Size = New System.Drawing.Size(1154, 617)
        Me.TP4.TabIndex = 6
        Me.TP4.Tag = "7"
        Me.TP4.Text = "STATO - ALLARMI - FORZATURE"
        '
        'GIFW
        '
        Me.GIFW.Image = CType(resources.GetObject("GIFW.Image"), System.Drawing.Image)
        Me.GIFW.Location = New System.Drawing.Point(-311, 127)
        Me.GIFW.Name = "GIFW"
        Me.GIFW.Size = New System.Drawing.Size(317, 317)
        Me.GIFW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GIFW.TabIndex = 650
        Me.GIFW.TabStop = False
        Me.GIFW.Visible = False
        '
        'B__M
        '
        Me.B__M.BackColor = System.Drawing.Color.White
        Me.B__M.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B__M.Location = New System.Drawing.Point(1065, 555)
        Me.B__M.Name = "B__M"
        Me.B__M.Size = New System.Drawing.Size(76, 27)
        Me.B__M.TabIndex = 644
        Me.B__M.Tag = "142"
        Me.B__M.Text = "MONITOR"
        Me.B__M.UseVisualStyleBackColor = False
        '
        'LabelMonitor
        '
        Me.LabelMonitor.BackColor = System.Drawing.Color.Lime
        Me.LabelMonitor.Location = New System.Drawing.Point(1061, 551)
        Me.LabelMonitor.Name = "LabelMonitor"
        Me.LabelMonitor.Size = New System.Drawing.Size(84, 35)
        Me.LabelMonitor.TabIndex = 643
        Me.LabelMonitor.Visible = False
        '
        'GB_Rec
        '
        Me.GB_Rec.Controls.Add(Me.GroupBox16)
        Me.GB_Rec.Controls.Add(Me.B_Excel)
        Me.GB_Rec.Controls.Add(Me.Button_Esci)
        Me.GB_Rec.Controls.Add(Me.B_Delete)
        Me.GB_Rec.Controls.Add(Me.DGV_R)
        Me.GB_Rec.Controls.Add(Me.B__R)
        Me.GB_Rec.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_Rec.Location = New System.Drawing.Point(983, 6)
        Me.GB_Rec.Name = "GB_Rec"
        Me.GB_Rec.Size = New System.Drawing.Size(158, 539)
        Me.GB_Rec.TabIndex = 496
        Me.GB_Rec.TabStop = False
        Me.GB_Rec.Tag = "141"
        Me.GB_Rec.Text = "REGISTRAZIONI"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PanelStop)
        Me.GroupBox16.Controls.Add(Me.RadioButton2)
        Me.GroupBox16.Controls.Add(Me.RadioButton1)
        Me.GroupBox16.Controls.Add(Me.B__LR_Stop)
        Me.GroupBox16.Controls.Add(Me.B__LR)
        Me.GroupBox16.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(5, 457)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(148, 78)
        Me.GroupBox16.TabIndex = 615
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Tag = "231"
        Me.GroupBox16.Text = "IMPORTA FOTO"
        '
        'PanelStop
        '
        Me.PanelStop.Controls.Add(Me.Label285)
        Me.PanelStop.Controls.Add(Me.DTPS)
        Me.PanelStop.Location = New System.Drawing.Point(3, 51)
        Me.PanelStop.Name = "PanelStop"
        Me.PanelStop.Size = New System.Drawing.Size(143, 22)
        Me.PanelStop.TabIndex = 648
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(7, 5)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(28, 12)
        Me.Label285.TabIndex = 619
        Me.Label285.Text = "Stop"
        '
        'DTPS
        '
        Me.DTPS.Checked = False
        Me.DTPS.CustomFormat = "dd/MM/yyyy"
        Me.DTPS.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPS.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPS.Location = New System.Drawing.Point(40, 2)
        Me.DTPS.Name = "DTPS"
        Me.DTPS.ShowCheckBox = True
        Me.DTPS.Size = New System.Drawing.Size(100, 18)
        Me.DTPS.TabIndex = 618
        Me.DTPS.Value = New Date(2000, 1, 1, 0, 0, 0, 0)
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoEllipsis = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(44, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton2.TabIndex = 616
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Tag = "232"
        Me.RadioButton2.Text = "PER ALLARMI"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoEllipsis = True
        Me.RadioButton1.Location = New System.Drawing.Point(44, 34)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 14)
        Me.RadioButton1.TabIndex = 617
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Tag = "233"
        Me.RadioButton1.Text = "PROGRAMM."
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'B__LR_Stop
        '
        Me.B__LR_Stop.BackColor = System.Drawing.Color.White
        Me.B__LR_Stop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
    End Sub
End Class
