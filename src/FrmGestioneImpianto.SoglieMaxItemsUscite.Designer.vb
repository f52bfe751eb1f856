Partial Class FrmGestioneImpianto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart7()

        Me.DUD_S_Max2.Items.Add("265 °C")
        Me.DUD_S_Max2.Items.Add("264 °C")
        Me.DUD_S_Max2.Items.Add("263 °C")
        Me.DUD_S_Max2.Items.Add("262 °C")
        Me.DUD_S_Max2.Items.Add("261 °C")
        Me.DUD_S_Max2.Items.Add("260 °C")
        Me.DUD_S_Max2.Items.Add("259 °C")
        Me.DUD_S_Max2.Items.Add("258 °C")
        Me.DUD_S_Max2.Items.Add("257 °C")
        Me.DUD_S_Max2.Items.Add("256 °C")
        Me.DUD_S_Max2.Items.Add("255 °C")
        Me.DUD_S_Max2.Items.Add("254 °C")
        Me.DUD_S_Max2.Items.Add("253 °C")
        Me.DUD_S_Max2.Items.Add("252 °C")
        Me.DUD_S_Max2.Items.Add("251 °C")
        Me.DUD_S_Max2.Items.Add("250 °C")
        Me.DUD_S_Max2.Items.Add("249 °C")
        Me.DUD_S_Max2.Items.Add("248 °C")
        Me.DUD_S_Max2.Items.Add("247 °C")
        Me.DUD_S_Max2.Items.Add("246 °C")
        Me.DUD_S_Max2.Items.Add("245 °C")
        Me.DUD_S_Max2.Items.Add("244 °C")
        Me.DUD_S_Max2.Items.Add("243 °C")
        Me.DUD_S_Max2.Items.Add("242 °C")
        Me.DUD_S_Max2.Items.Add("241 °C")
        Me.DUD_S_Max2.Items.Add("240 °C")
        Me.DUD_S_Max2.Items.Add("239 °C")
        Me.DUD_S_Max2.Items.Add("238 °C")
        Me.DUD_S_Max2.Items.Add("237 °C")
        Me.DUD_S_Max2.Items.Add("236 °C")
        Me.DUD_S_Max2.Items.Add("235 °C")
        Me.DUD_S_Max2.Items.Add("234 °C")
        Me.DUD_S_Max2.Items.Add("233 °C")
        Me.DUD_S_Max2.Items.Add("232 °C")
        Me.DUD_S_Max2.Items.Add("231 °C")
        Me.DUD_S_Max2.Items.Add("230 °C")
        Me.DUD_S_Max2.Items.Add("229 °C")
        Me.DUD_S_Max2.Items.Add("228 °C")
        Me.DUD_S_Max2.Items.Add("227 °C")
        Me.DUD_S_Max2.Items.Add("226 °C")
        Me.DUD_S_Max2.Items.Add("225 °C")
        Me.DUD_S_Max2.Items.Add("224 °C")
        Me.DUD_S_Max2.Items.Add("223 °C")
        Me.DUD_S_Max2.Items.Add("222 °C")
        Me.DUD_S_Max2.Items.Add("221 °C")
        Me.DUD_S_Max2.Items.Add("220 °C")
        Me.DUD_S_Max2.Items.Add("219 °C")
        Me.DUD_S_Max2.Items.Add("218 °C")
        Me.DUD_S_Max2.Items.Add("217 °C")
        Me.DUD_S_Max2.Items.Add("216 °C")
        Me.DUD_S_Max2.Items.Add("215 °C")
        Me.DUD_S_Max2.Items.Add("214 °C")
        Me.DUD_S_Max2.Items.Add("213 °C")
        Me.DUD_S_Max2.Items.Add("212 °C")
        Me.DUD_S_Max2.Items.Add("211 °C")
        Me.DUD_S_Max2.Items.Add("210 °C")
        Me.DUD_S_Max2.Items.Add("209 °C")
        Me.DUD_S_Max2.Items.Add("208 °C")
        Me.DUD_S_Max2.Items.Add("207 °C")
        Me.DUD_S_Max2.Items.Add("206 °C")
        Me.DUD_S_Max2.Items.Add("205 °C")
        Me.DUD_S_Max2.Items.Add("204 °C")
        Me.DUD_S_Max2.Items.Add("203 °C")
        Me.DUD_S_Max2.Items.Add("202 °C")
        Me.DUD_S_Max2.Items.Add("201 °C")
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
        Me.DUD_S_Max2.Location = New System.Drawing.Point(436, 144)
        Me.DUD_S_Max2.Name = "DUD_S_Max2"
        Me.DUD_S_Max2.ReadOnly = True
        Me.DUD_S_Max2.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Max2.TabIndex = 610
        Me.DUD_S_Max2.Text = "OFF"
        Me.DUD_S_Max2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_S_Max2.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoEllipsis = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(19, 175)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(91, 13)
        Me.Label49.TabIndex = 617
        Me.Label49.Text = "PT3/DGT3"
        '
        'DUD_S_Max1
        '
        Me.DUD_S_Max1.BackColor = System.Drawing.Color.White
        Me.DUD_S_Max1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Max1.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Max1.Items.Add("300 °C")
        Me.DUD_S_Max1.Items.Add("299 °C")
        Me.DUD_S_Max1.Items.Add("298 °C")
        Me.DUD_S_Max1.Items.Add("297 °C")
        Me.DUD_S_Max1.Items.Add("296 °C")
        Me.DUD_S_Max1.Items.Add("295 °C")
        Me.DUD_S_Max1.Items.Add("294 °C")
        Me.DUD_S_Max1.Items.Add("293 °C")
        Me.DUD_S_Max1.Items.Add("292 °C")
        Me.DUD_S_Max1.Items.Add("291 °C")
        Me.DUD_S_Max1.Items.Add("290 °C")
        Me.DUD_S_Max1.Items.Add("289 °C")
        Me.DUD_S_Max1.Items.Add("288 °C")
        Me.DUD_S_Max1.Items.Add("287 °C")
        Me.DUD_S_Max1.Items.Add("286 °C")
        Me.DUD_S_Max1.Items.Add("285 °C")
        Me.DUD_S_Max1.Items.Add("284 °C")
        Me.DUD_S_Max1.Items.Add("283 °C")
        Me.DUD_S_Max1.Items.Add("282 °C")
        Me.DUD_S_Max1.Items.Add("281 °C")
        Me.DUD_S_Max1.Items.Add("280 °C")
        Me.DUD_S_Max1.Items.Add("279 °C")
        Me.DUD_S_Max1.Items.Add("278 °C")
        Me.DUD_S_Max1.Items.Add("277 °C")
        Me.DUD_S_Max1.Items.Add("276 °C")
        Me.DUD_S_Max1.Items.Add("275 °C")
        Me.DUD_S_Max1.Items.Add("274 °C")
        Me.DUD_S_Max1.Items.Add("273 °C")
        Me.DUD_S_Max1.Items.Add("272 °C")
        Me.DUD_S_Max1.Items.Add("271 °C")
        Me.DUD_S_Max1.Items.Add("270 °C")
        Me.DUD_S_Max1.Items.Add("269 °C")
        Me.DUD_S_Max1.Items.Add("268 °C")
        Me.DUD_S_Max1.Items.Add("267 °C")
        Me.DUD_S_Max1.Items.Add("266 °C")
        Me.DUD_S_Max1.Items.Add("265 °C")
        Me.DUD_S_Max1.Items.Add("264 °C")
        Me.DUD_S_Max1.Items.Add("263 °C")
        Me.DUD_S_Max1.Items.Add("262 °C")
        Me.DUD_S_Max1.Items.Add("261 °C")
        Me.DUD_S_Max1.Items.Add("260 °C")
        Me.DUD_S_Max1.Items.Add("259 °C")
        Me.DUD_S_Max1.Items.Add("258 °C")
        Me.DUD_S_Max1.Items.Add("257 °C")
        Me.DUD_S_Max1.Items.Add("256 °C")
        Me.DUD_S_Max1.Items.Add("255 °C")
        Me.DUD_S_Max1.Items.Add("254 °C")
        Me.DUD_S_Max1.Items.Add("253 °C")
        Me.DUD_S_Max1.Items.Add("252 °C")
        Me.DUD_S_Max1.Items.Add("251 °C")
        Me.DUD_S_Max1.Items.Add("250 °C")
        Me.DUD_S_Max1.Items.Add("249 °C")
        Me.DUD_S_Max1.Items.Add("248 °C")
        Me.DUD_S_Max1.Items.Add("247 °C")
        Me.DUD_S_Max1.Items.Add("246 °C")
        Me.DUD_S_Max1.Items.Add("245 °C")
        Me.DUD_S_Max1.Items.Add("244 °C")
        Me.DUD_S_Max1.Items.Add("243 °C")
        Me.DUD_S_Max1.Items.Add("242 °C")
        Me.DUD_S_Max1.Items.Add("241 °C")
        Me.DUD_S_Max1.Items.Add("240 °C")
        Me.DUD_S_Max1.Items.Add("239 °C")
        Me.DUD_S_Max1.Items.Add("238 °C")
        Me.DUD_S_Max1.Items.Add("237 °C")
        Me.DUD_S_Max1.Items.Add("236 °C")
        Me.DUD_S_Max1.Items.Add("235 °C")
        Me.DUD_S_Max1.Items.Add("234 °C")
        Me.DUD_S_Max1.Items.Add("233 °C")
        Me.DUD_S_Max1.Items.Add("232 °C")
        Me.DUD_S_Max1.Items.Add("231 °C")
        Me.DUD_S_Max1.Items.Add("230 °C")
        Me.DUD_S_Max1.Items.Add("229 °C")
        Me.DUD_S_Max1.Items.Add("228 °C")
        Me.DUD_S_Max1.Items.Add("227 °C")
        Me.DUD_S_Max1.Items.Add("226 °C")
        Me.DUD_S_Max1.Items.Add("225 °C")
        Me.DUD_S_Max1.Items.Add("224 °C")
        Me.DUD_S_Max1.Items.Add("223 °C")
        Me.DUD_S_Max1.Items.Add("222 °C")
        Me.DUD_S_Max1.Items.Add("221 °C")
        Me.DUD_S_Max1.Items.Add("220 °C")
        Me.DUD_S_Max1.Items.Add("219 °C")
        Me.DUD_S_Max1.Items.Add("218 °C")
        Me.DUD_S_Max1.Items.Add("217 °C")
        Me.DUD_S_Max1.Items.Add("216 °C")
        Me.DUD_S_Max1.Items.Add("215 °C")
        Me.DUD_S_Max1.Items.Add("214 °C")
        Me.DUD_S_Max1.Items.Add("213 °C")
        Me.DUD_S_Max1.Items.Add("212 °C")
        Me.DUD_S_Max1.Items.Add("211 °C")
        Me.DUD_S_Max1.Items.Add("210 °C")
        Me.DUD_S_Max1.Items.Add("209 °C")
        Me.DUD_S_Max1.Items.Add("208 °C")
        Me.DUD_S_Max1.Items.Add("207 °C")
        Me.DUD_S_Max1.Items.Add("206 °C")
        Me.DUD_S_Max1.Items.Add("205 °C")
        Me.DUD_S_Max1.Items.Add("204 °C")
        Me.DUD_S_Max1.Items.Add("203 °C")
        Me.DUD_S_Max1.Items.Add("202 °C")
        Me.DUD_S_Max1.Items.Add("201 °C")
        Me.DUD_S_Max1.Items.Add("200 °C")
        Me.DUD_S_Max1.Items.Add("199 °C")
        Me.DUD_S_Max1.Items.Add("198 °C")
        Me.DUD_S_Max1.Items.Add("197 °C")
        Me.DUD_S_Max1.Items.Add("196 °C")
        Me.DUD_S_Max1.Items.Add("195 °C")
        Me.DUD_S_Max1.Items.Add("194 °C")
        Me.DUD_S_Max1.Items.Add("193 °C")
        Me.DUD_S_Max1.Items.Add("192 °C")
        Me.DUD_S_Max1.Items.Add("191 °C")
        Me.DUD_S_Max1.Items.Add("190 °C")
        Me.DUD_S_Max1.Items.Add("189 °C")
        Me.DUD_S_Max1.Items.Add("188 °C")
        Me.DUD_S_Max1.Items.Add("187 °C")
        Me.DUD_S_Max1.Items.Add("186 °C")
        Me.DUD_S_Max1.Items.Add("185 °C")
        Me.DUD_S_Max1.Items.Add("184 °C")
        Me.DUD_S_Max1.Items.Add("183 °C")
        Me.DUD_S_Max1.Items.Add("182 °C")
        Me.DUD_S_Max1.Items.Add("181 °C")
        Me.DUD_S_Max1.Items.Add("180 °C")
        Me.DUD_S_Max1.Items.Add("179 °C")
        Me.DUD_S_Max1.Items.Add("178 °C")
        Me.DUD_S_Max1.Items.Add("177 °C")
        Me.DUD_S_Max1.Items.Add("176 °C")
        Me.DUD_S_Max1.Items.Add("175 °C")
        Me.DUD_S_Max1.Items.Add("174 °C")
        Me.DUD_S_Max1.Items.Add("173 °C")
        Me.DUD_S_Max1.Items.Add("172 °C")
        Me.DUD_S_Max1.Items.Add("171 °C")
        Me.DUD_S_Max1.Items.Add("170 °C")
        Me.DUD_S_Max1.Items.Add("169 °C")
        Me.DUD_S_Max1.Items.Add("168 °C")
        Me.DUD_S_Max1.Items.Add("167 °C")
        Me.DUD_S_Max1.Items.Add("166 °C")
        Me.DUD_S_Max1.Items.Add("165 °C")
        Me.DUD_S_Max1.Items.Add("164 °C")
        Me.DUD_S_Max1.Items.Add("163 °C")
        Me.DUD_S_Max1.Items.Add("162 °C")
        Me.DUD_S_Max1.Items.Add("161 °C")
        Me.DUD_S_Max1.Items.Add("160 °C")
        Me.DUD_S_Max1.Items.Add("159 °C")
        Me.DUD_S_Max1.Items.Add("158 °C")
        Me.DUD_S_Max1.Items.Add("157 °C")
        Me.DUD_S_Max1.Items.Add("156 °C")
        Me.DUD_S_Max1.Items.Add("155 °C")
        Me.DUD_S_Max1.Items.Add("154 °C")
        Me.DUD_S_Max1.Items.Add("153 °C")
        Me.DUD_S_Max1.Items.Add("152 °C")
        Me.DUD_S_Max1.Items.Add("151 °C")
        Me.DUD_S_Max1.Items.Add("150 °C")
        Me.DUD_S_Max1.Items.Add("149 °C")
        Me.DUD_S_Max1.Items.Add("148 °C")
        Me.DUD_S_Max1.Items.Add("147 °C")
        Me.DUD_S_Max1.Items.Add("146 °C")
        Me.DUD_S_Max1.Items.Add("145 °C")
        Me.DUD_S_Max1.Items.Add("144 °C")
        Me.DUD_S_Max1.Items.Add("143 °C")
        Me.DUD_S_Max1.Items.Add("142 °C")
        Me.DUD_S_Max1.Items.Add("141 °C")
        Me.DUD_S_Max1.Items.Add("140 °C")
        Me.DUD_S_Max1.Items.Add("139 °C")
        Me.DUD_S_Max1.Items.Add("138 °C")
        Me.DUD_S_Max1.Items.Add("137 °C")
        Me.DUD_S_Max1.Items.Add("136 °C")
        Me.DUD_S_Max1.Items.Add("135 °C")
        Me.DUD_S_Max1.Items.Add("134 °C")
        Me.DUD_S_Max1.Items.Add("133 °C")
        Me.DUD_S_Max1.Items.Add("132 °C")
        Me.DUD_S_Max1.Items.Add("131 °C")
        Me.DUD_S_Max1.Items.Add("130 °C")
        Me.DUD_S_Max1.Items.Add("129 °C")
        Me.DUD_S_Max1.Items.Add("128 °C")
        Me.DUD_S_Max1.Items.Add("127 °C")
        Me.DUD_S_Max1.Items.Add("126 °C")
        Me.DUD_S_Max1.Items.Add("125 °C")
        Me.DUD_S_Max1.Items.Add("124 °C")
        Me.DUD_S_Max1.Items.Add("123 °C")
        Me.DUD_S_Max1.Items.Add("122 °C")
        Me.DUD_S_Max1.Items.Add("121 °C")
        Me.DUD_S_Max1.Items.Add("120 °C")
        Me.DUD_S_Max1.Items.Add("119 °C")
        Me.DUD_S_Max1.Items.Add("118 °C")
        Me.DUD_S_Max1.Items.Add("117 °C")
        Me.DUD_S_Max1.Items.Add("116 °C")
        Me.DUD_S_Max1.Items.Add("115 °C")
        Me.DUD_S_Max1.Items.Add("114 °C")
        Me.DUD_S_Max1.Items.Add("113 °C")
        Me.DUD_S_Max1.Items.Add("112 °C")
        Me.DUD_S_Max1.Items.Add("111 °C")
        Me.DUD_S_Max1.Items.Add("110 °C")
        Me.DUD_S_Max1.Items.Add("109 °C")
        Me.DUD_S_Max1.Items.Add("108 °C")
        Me.DUD_S_Max1.Items.Add("107 °C")
        Me.DUD_S_Max1.Items.Add("106 °C")
        Me.DUD_S_Max1.Items.Add("105 °C")
        Me.DUD_S_Max1.Items.Add("104 °C")
        Me.DUD_S_Max1.Items.Add("103 °C")
        Me.DUD_S_Max1.Items.Add("102 °C")
        Me.DUD_S_Max1.Items.Add("101 °C")
        Me.DUD_S_Max1.Items.Add("100 °C")
        Me.DUD_S_Max1.Items.Add("99 °C")
        Me.DUD_S_Max1.Items.Add("98 °C")
        Me.DUD_S_Max1.Items.Add("97 °C")
        Me.DUD_S_Max1.Items.Add("96 °C")
        Me.DUD_S_Max1.Items.Add("95 °C")
        Me.DUD_S_Max1.Items.Add("94 °C")
        Me.DUD_S_Max1.Items.Add("93 °C")
        Me.DUD_S_Max1.Items.Add("92 °C")
        Me.DUD_S_Max1.Items.Add("91 °C")
        Me.DUD_S_Max1.Items.Add("90 °C")
        Me.DUD_S_Max1.Items.Add("89 °C")
        Me.DUD_S_Max1.Items.Add("88 °C")
        Me.DUD_S_Max1.Items.Add("87 °C")
        Me.DUD_S_Max1.Items.Add("86 °C")
        Me.DUD_S_Max1.Items.Add("85 °C")
        Me.DUD_S_Max1.Items.Add("84 °C")
        Me.DUD_S_Max1.Items.Add("83 °C")
        Me.DUD_S_Max1.Items.Add("82 °C")
        Me.DUD_S_Max1.Items.Add("81 °C")
        Me.DUD_S_Max1.Items.Add("80 °C")
        Me.DUD_S_Max1.Items.Add("79 °C")
        Me.DUD_S_Max1.Items.Add("78 °C")
        Me.DUD_S_Max1.Items.Add("77 °C")
        Me.DUD_S_Max1.Items.Add("76 °C")
        Me.DUD_S_Max1.Items.Add("75 °C")
        Me.DUD_S_Max1.Items.Add("74 °C")
        Me.DUD_S_Max1.Items.Add("73 °C")
        Me.DUD_S_Max1.Items.Add("72 °C")
        Me.DUD_S_Max1.Items.Add("71 °C")
        Me.DUD_S_Max1.Items.Add("70 °C")
        Me.DUD_S_Max1.Items.Add("69 °C")
        Me.DUD_S_Max1.Items.Add("68 °C")
        Me.DUD_S_Max1.Items.Add("67 °C")
        Me.DUD_S_Max1.Items.Add("66 °C")
        Me.DUD_S_Max1.Items.Add("65 °C")
        Me.DUD_S_Max1.Items.Add("64 °C")
        Me.DUD_S_Max1.Items.Add("63 °C")
        Me.DUD_S_Max1.Items.Add("62 °C")
        Me.DUD_S_Max1.Items.Add("61 °C")
        Me.DUD_S_Max1.Items.Add("60 °C")
        Me.DUD_S_Max1.Items.Add("59 °C")
        Me.DUD_S_Max1.Items.Add("58 °C")
        Me.DUD_S_Max1.Items.Add("57 °C")
        Me.DUD_S_Max1.Items.Add("56 °C")
        Me.DUD_S_Max1.Items.Add("55 °C")
        Me.DUD_S_Max1.Items.Add("54 °C")
        Me.DUD_S_Max1.Items.Add("53 °C")
        Me.DUD_S_Max1.Items.Add("52 °C")
        Me.DUD_S_Max1.Items.Add("51 °C")
        Me.DUD_S_Max1.Items.Add("50 °C")
        Me.DUD_S_Max1.Items.Add("49 °C")
        Me.DUD_S_Max1.Items.Add("48 °C")
        Me.DUD_S_Max1.Items.Add("47 °C")
        Me.DUD_S_Max1.Items.Add("46 °C")
        Me.DUD_S_Max1.Items.Add("45 °C")
        Me.DUD_S_Max1.Items.Add("44 °C")
        Me.DUD_S_Max1.Items.Add("43 °C")
        Me.DUD_S_Max1.Items.Add("42 °C")
        Me.DUD_S_Max1.Items.Add("41 °C")
        Me.DUD_S_Max1.Items.Add("40 °C")
        Me.DUD_S_Max1.Items.Add("39 °C")
        Me.DUD_S_Max1.Items.Add("38 °C")
        Me.DUD_S_Max1.Items.Add("37 °C")
        Me.DUD_S_Max1.Items.Add("36 °C")
        Me.DUD_S_Max1.Items.Add("35 °C")
        Me.DUD_S_Max1.Items.Add("34 °C")
        Me.DUD_S_Max1.Items.Add("33 °C")
        Me.DUD_S_Max1.Items.Add("32 °C")
        Me.DUD_S_Max1.Items.Add("31 °C")
        Me.DUD_S_Max1.Items.Add("30 °C")
        Me.DUD_S_Max1.Items.Add("29 °C")
        Me.DUD_S_Max1.Items.Add("28 °C")
        Me.DUD_S_Max1.Items.Add("27 °C")
        Me.DUD_S_Max1.Items.Add("26 °C")
        Me.DUD_S_Max1.Items.Add("25 °C")
        Me.DUD_S_Max1.Items.Add("24 °C")
        Me.DUD_S_Max1.Items.Add("23 °C")
        Me.DUD_S_Max1.Items.Add("22 °C")
        Me.DUD_S_Max1.Items.Add("21 °C")
        Me.DUD_S_Max1.Items.Add("20 °C")
        Me.DUD_S_Max1.Items.Add("19 °C")
        Me.DUD_S_Max1.Items.Add("18 °C")
        Me.DUD_S_Max1.Items.Add("17 °C")
        Me.DUD_S_Max1.Items.Add("16 °C")
        Me.DUD_S_Max1.Items.Add("15 °C")
        Me.DUD_S_Max1.Items.Add("14 °C")
        Me.DUD_S_Max1.Items.Add("13 °C")
        Me.DUD_S_Max1.Items.Add("12 °C")
        Me.DUD_S_Max1.Items.Add("11 °C")
        Me.DUD_S_Max1.Items.Add("10 °C")
        Me.DUD_S_Max1.Items.Add("9 °C")
        Me.DUD_S_Max1.Items.Add("8 °C")
        Me.DUD_S_Max1.Items.Add("7 °C")
        Me.DUD_S_Max1.Items.Add("6 °C")
        Me.DUD_S_Max1.Items.Add("5 °C")
        Me.DUD_S_Max1.Items.Add("4 °C")
        Me.DUD_S_Max1.Items.Add("3 °C")
        Me.DUD_S_Max1.Items.Add("2 °C")
        Me.DUD_S_Max1.Items.Add("1 °C")
        Me.DUD_S_Max1.Items.Add("0 °C")
        Me.DUD_S_Max1.Items.Add("-1 °C")
        Me.DUD_S_Max1.Items.Add("-2 °C")
        Me.DUD_S_Max1.Items.Add("-3 °C")
        Me.DUD_S_Max1.Items.Add("-4 °C")
        Me.DUD_S_Max1.Items.Add("-5 °C")
        Me.DUD_S_Max1.Items.Add("OFF")
        Me.DUD_S_Max1.Location = New System.Drawing.Point(436, 116)
        Me.DUD_S_Max1.Name = "DUD_S_Max1"
        Me.DUD_S_Max1.ReadOnly = True
        Me.DUD_S_Max1.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Max1.TabIndex = 609
        Me.DUD_S_Max1.Text = "OFF"
        Me.DUD_S_Max1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DUD_S_Max1.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoEllipsis = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(19, 203)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(91, 13)
        Me.Label50.TabIndex = 618
        Me.Label50.Text = "NTC/DGT4"
        '
        'DUD_S_Min5
        '
        Me.DUD_S_Min5.BackColor = System.Drawing.Color.White
        Me.DUD_S_Min5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Min5.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Min5.Items.Add("OFF")
        Me.DUD_S_Min5.Items.Add("OPEN")
        Me.DUD_S_Min5.Items.Add("CLOSED")
        Me.DUD_S_Min5.Location = New System.Drawing.Point(327, 228)
        Me.DUD_S_Min5.Name = "DUD_S_Min5"
        Me.DUD_S_Min5.ReadOnly = True
        Me.DUD_S_Min5.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Min5.TabIndex = 608
        Me.DUD_S_Min5.Text = "OPEN"
        Me.DUD_S_Min5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoEllipsis = True
        Me.Label53.BackColor = System.Drawing.Color.Gainsboro
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(112, 33)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(203, 36)
        Me.Label53.TabIndex = 619
        Me.Label53.Tag = "28"
        Me.Label53.Text = "DESCRIZIONE"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DUD_S_Min4
        '
        Me.DUD_S_Min4.BackColor = System.Drawing.Color.White
        Me.DUD_S_Min4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Min4.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Min4.Items.Add("OFF")
        Me.DUD_S_Min4.Items.Add("OPEN")
        Me.DUD_S_Min4.Items.Add("CLOSED")
        Me.DUD_S_Min4.Location = New System.Drawing.Point(327, 200)
        Me.DUD_S_Min4.Name = "DUD_S_Min4"
        Me.DUD_S_Min4.ReadOnly = True
        Me.DUD_S_Min4.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Min4.TabIndex = 607
        Me.DUD_S_Min4.Text = "OPEN"
        Me.DUD_S_Min4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoEllipsis = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(19, 259)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 13)
        Me.Label54.TabIndex = 620
        Me.Label54.Text = "4-20 mA"
        '
        'DUD_S_Min3
        '
        Me.DUD_S_Min3.BackColor = System.Drawing.Color.White
        Me.DUD_S_Min3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Min3.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Min3.Items.Add("OFF")
        Me.DUD_S_Min3.Items.Add("OPEN")
        Me.DUD_S_Min3.Items.Add("CLOSED")
        Me.DUD_S_Min3.Location = New System.Drawing.Point(327, 172)
        Me.DUD_S_Min3.Name = "DUD_S_Min3"
        Me.DUD_S_Min3.ReadOnly = True
        Me.DUD_S_Min3.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Min3.TabIndex = 606
        Me.DUD_S_Min3.Text = "OPEN"
        Me.DUD_S_Min3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoEllipsis = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(19, 231)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(91, 13)
        Me.Label55.TabIndex = 621
        Me.Label55.Text = "0-10 V/DGT5"
        '
        'DUD_S_Min2
        '
        Me.DUD_S_Min2.BackColor = System.Drawing.Color.White
        Me.DUD_S_Min2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Min2.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Min2.Items.Add("OFF")
        Me.DUD_S_Min2.Items.Add("OPEN")
        Me.DUD_S_Min2.Items.Add("CLOSED")
        Me.DUD_S_Min2.Location = New System.Drawing.Point(327, 144)
        Me.DUD_S_Min2.Name = "DUD_S_Min2"
        Me.DUD_S_Min2.ReadOnly = True
        Me.DUD_S_Min2.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Min2.TabIndex = 605
        Me.DUD_S_Min2.Text = "OPEN"
        Me.DUD_S_Min2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBA5
        '
        Me.TBA5.BackColor = System.Drawing.Color.Lavender
        Me.TBA5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBA5.ForeColor = System.Drawing.Color.Black
        Me.TBA5.Location = New System.Drawing.Point(114, 228)
        Me.TBA5.MaxLength = 14
        Me.TBA5.Name = "TBA5"
        Me.TBA5.ReadOnly = True
        Me.TBA5.Size = New System.Drawing.Size(201, 18)
        Me.TBA5.TabIndex = 622
        '
        'DUD_S_Min1
        '
        Me.DUD_S_Min1.BackColor = System.Drawing.Color.White
        Me.DUD_S_Min1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_S_Min1.ForeColor = System.Drawing.Color.Black
        Me.DUD_S_Min1.Items.Add("OFF")
        Me.DUD_S_Min1.Items.Add("OPEN")
        Me.DUD_S_Min1.Items.Add("CLOSED")
        Me.DUD_S_Min1.Location = New System.Drawing.Point(327, 116)
        Me.DUD_S_Min1.Name = "DUD_S_Min1"
        Me.DUD_S_Min1.ReadOnly = True
        Me.DUD_S_Min1.Size = New System.Drawing.Size(71, 18)
        Me.DUD_S_Min1.TabIndex = 604
        Me.DUD_S_Min1.Text = "OPEN"
        Me.DUD_S_Min1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBA6
        '
        Me.TBA6.BackColor = System.Drawing.Color.Lavender
        Me.TBA6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBA6.ForeColor = System.Drawing.Color.Black
        Me.TBA6.Location = New System.Drawing.Point(114, 256)
        Me.TBA6.MaxLength = 14
        Me.TBA6.Name = "TBA6"
        Me.TBA6.ReadOnly = True
        Me.TBA6.Size = New System.Drawing.Size(201, 18)
        Me.TBA6.TabIndex = 623
        '
        'CB_S_Max6
        '
        Me.CB_S_Max6.AutoSize = True
        Me.CB_S_Max6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Max6.Location = New System.Drawing.Point(517, 258)
        Me.CB_S_Max6.Name = "CB_S_Max6"
        Me.CB_S_Max6.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Max6.TabIndex = 587
        Me.CB_S_Max6.UseVisualStyleBackColor = True
        '
        'CB_S_Min6
        '
        Me.CB_S_Min6.AutoSize = True
        Me.CB_S_Min6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Min6.Location = New System.Drawing.Point(408, 258)
        Me.CB_S_Min6.Name = "CB_S_Min6"
        Me.CB_S_Min6.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Min6.TabIndex = 586
        Me.CB_S_Min6.UseVisualStyleBackColor = True
        '
        'CB_S_Max5
        '
        Me.CB_S_Max5.AutoSize = True
        Me.CB_S_Max5.Enabled = False
        Me.CB_S_Max5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Max5.Location = New System.Drawing.Point(517, 230)
        Me.CB_S_Max5.Name = "CB_S_Max5"
        Me.CB_S_Max5.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Max5.TabIndex = 577
        Me.CB_S_Max5.UseVisualStyleBackColor = True
        Me.CB_S_Max5.Visible = False
        '
        'CB_S_Max4
        '
        Me.CB_S_Max4.AutoSize = True
        Me.CB_S_Max4.Enabled = False
        Me.CB_S_Max4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Max4.Location = New System.Drawing.Point(517, 202)
        Me.CB_S_Max4.Name = "CB_S_Max4"
        Me.CB_S_Max4.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Max4.TabIndex = 576
        Me.CB_S_Max4.UseVisualStyleBackColor = True
        Me.CB_S_Max4.Visible = False
        '
        'CB_S_Max3
        '
        Me.CB_S_Max3.AutoSize = True
        Me.CB_S_Max3.Enabled = False
        Me.CB_S_Max3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Max3.Location = New System.Drawing.Point(517, 174)
        Me.CB_S_Max3.Name = "CB_S_Max3"
        Me.CB_S_Max3.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Max3.TabIndex = 575
        Me.CB_S_Max3.UseVisualStyleBackColor = True
        Me.CB_S_Max3.Visible = False
        '
        'CB_S_Max2
        '
        Me.CB_S_Max2.AutoSize = True
        Me.CB_S_Max2.Enabled = False
        Me.CB_S_Max2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Max2.Location = New System.Drawing.Point(517, 146)
        Me.CB_S_Max2.Name = "CB_S_Max2"
        Me.CB_S_Max2.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Max2.TabIndex = 574
        Me.CB_S_Max2.UseVisualStyleBackColor = True
        Me.CB_S_Max2.Visible = False
        '
        'CB_S_Max1
        '
        Me.CB_S_Max1.AutoSize = True
        Me.CB_S_Max1.Enabled = False
        Me.CB_S_Max1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Max1.Location = New System.Drawing.Point(517, 118)
        Me.CB_S_Max1.Name = "CB_S_Max1"
        Me.CB_S_Max1.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Max1.TabIndex = 573
        Me.CB_S_Max1.UseVisualStyleBackColor = True
        Me.CB_S_Max1.Visible = False
        '
        'CB_S_Min5
        '
        Me.CB_S_Min5.AutoSize = True
        Me.CB_S_Min5.Enabled = False
        Me.CB_S_Min5.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Min5.Location = New System.Drawing.Point(408, 230)
        Me.CB_S_Min5.Name = "CB_S_Min5"
        Me.CB_S_Min5.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Min5.TabIndex = 572
        Me.CB_S_Min5.UseVisualStyleBackColor = True
        '
        'CB_S_Min4
        '
        Me.CB_S_Min4.AutoSize = True
        Me.CB_S_Min4.Enabled = False
        Me.CB_S_Min4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Min4.Location = New System.Drawing.Point(408, 202)
        Me.CB_S_Min4.Name = "CB_S_Min4"
        Me.CB_S_Min4.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Min4.TabIndex = 571
        Me.CB_S_Min4.UseVisualStyleBackColor = True
        '
        'CB_S_Min3
        '
        Me.CB_S_Min3.AutoSize = True
        Me.CB_S_Min3.Enabled = False
        Me.CB_S_Min3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Min3.Location = New System.Drawing.Point(408, 174)
        Me.CB_S_Min3.Name = "CB_S_Min3"
        Me.CB_S_Min3.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Min3.TabIndex = 570
        Me.CB_S_Min3.UseVisualStyleBackColor = True
        '
        'CB_S_Min2
        '
        Me.CB_S_Min2.AutoSize = True
        Me.CB_S_Min2.Enabled = False
        Me.CB_S_Min2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Min2.Location = New System.Drawing.Point(408, 146)
        Me.CB_S_Min2.Name = "CB_S_Min2"
        Me.CB_S_Min2.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Min2.TabIndex = 569
        Me.CB_S_Min2.UseVisualStyleBackColor = True
        '
        'CB_S_Min1
        '
        Me.CB_S_Min1.AutoSize = True
        Me.CB_S_Min1.Enabled = False
        Me.CB_S_Min1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_S_Min1.Location = New System.Drawing.Point(408, 118)
        Me.CB_S_Min1.Name = "CB_S_Min1"
        Me.CB_S_Min1.Size = New System.Drawing.Size(15, 14)
        Me.CB_S_Min1.TabIndex = 568
        Me.CB_S_Min1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(327, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 36)
        Me.Label17.TabIndex = 564
        Me.Label17.Tag = "45"
        Me.Label17.Text = "SOGLIA MIN/DGT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(436, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 36)
        Me.Label2.TabIndex = 565
        Me.Label2.Tag = "46"
        Me.Label2.Text = "SOGLIA MAX"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(400, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 36)
        Me.Label3.TabIndex = 566
        Me.Label3.Text = "SMS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoEllipsis = True
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(509, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 36)
        Me.Label4.TabIndex = 567
        Me.Label4.Text = "SMS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Lavender
        Me.TabPage2.Controls.Add(Me.Panel_Cons_Allarme)
        Me.TabPage2.Controls.Add(Me.Label_DescrizioneUscita)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_PropN)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_Mod)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_ValvMix)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_DGT)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_PropAn)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_Gen)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_SogliaAn)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_RichiestaN)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_DeltaT)
        Me.TabPage2.Controls.Add(Me.Panel_Cons_SogliaT)
        Me.TabPage2.Controls.Add(Me.Panel_Out)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1177, 581)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Tag = "2"
        Me.TabPage2.Text = "CONFIGURAZIONE USCITE"
        '
        'Panel_Cons_Allarme
        '
        Me.Panel_Cons_Allarme.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_Allarme.Controls.Add(Me.Label1)
        Me.Panel_Cons_Allarme.Controls.Add(Me.DUD_C_Allarme)
        Me.Panel_Cons_Allarme.Enabled = False
        Me.Panel_Cons_Allarme.Location = New System.Drawing.Point(110, 542)
        Me.Panel_Cons_Allarme.Name = "Panel_Cons_Allarme"
        Me.Panel_Cons_Allarme.Size = New System.Drawing.Size(348, 33)
        Me.Panel_Cons_Allarme.TabIndex = 733
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(76, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 12)
        Me.Label1.TabIndex = 632
        Me.Label1.Tag = "132"
        Me.Label1.Text = "ALLARME"
        '
        'DUD_C_Allarme
        '
        Me.DUD_C_Allarme.BackColor = System.Drawing.Color.White
        Me.DUD_C_Allarme.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_Allarme.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_Allarme.Items.Add("OFF")
        Me.DUD_C_Allarme.Items.Add("ON")
        Me.DUD_C_Allarme.Location = New System.Drawing.Point(5, 8)
        Me.DUD_C_Allarme.Name = "DUD_C_Allarme"
        Me.DUD_C_Allarme.ReadOnly = True
        Me.DUD_C_Allarme.Size = New System.Drawing.Size(65, 18)
        Me.DUD_C_Allarme.TabIndex = 633
        Me.DUD_C_Allarme.Text = "OFF"
        Me.DUD_C_Allarme.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_DescrizioneUscita
        '
        Me.Label_DescrizioneUscita.AutoEllipsis = True
        Me.Label_DescrizioneUscita.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DescrizioneUscita.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label_DescrizioneUscita.Location = New System.Drawing.Point(107, 7)
        Me.Label_DescrizioneUscita.Name = "Label_DescrizioneUscita"
        Me.Label_DescrizioneUscita.Size = New System.Drawing.Size(574, 17)
        Me.Label_DescrizioneUscita.TabIndex = 732
        Me.Label_DescrizioneUscita.Text = "Configurazione uscita P1 :"
        '
        'Panel_Cons_PropN
        '
        Me.Panel_Cons_PropN.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel_Cons_PropN.Controls.Add(Me.Label_OutPropBririzo)
        Me.Panel_Cons_PropN.Controls.Add(Me.DUD_C_Out_Prop_Bririzo)
        Me.Panel_Cons_PropN.Controls.Add(Me.Pnl_Out_Prop_Bririzo)
        Me.Panel_Cons_PropN.Enabled = False
        Me.Panel_Cons_PropN.Location = New System.Drawing.Point(1170, 204)
        Me.Panel_Cons_PropN.Name = "Panel_Cons_PropN"
        Me.Panel_Cons_PropN.Size = New System.Drawing.Size(365, 146)
        Me.Panel_Cons_PropN.TabIndex = 731
        Me.Panel_Cons_PropN.Visible = False
        '
        'Label_OutPropBririzo
        '
        Me.Label_OutPropBririzo.AutoEllipsis = True
        Me.Label_OutPropBririzo.AutoSize = True
        Me.Label_OutPropBririzo.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutPropBririzo.Location = New System.Drawing.Point(74, 9)
        Me.Label_OutPropBririzo.Name = "Label_OutPropBririzo"
        Me.Label_OutPropBririzo.Size = New System.Drawing.Size(274, 12)
        Me.Label_OutPropBririzo.TabIndex = 632
        Me.Label_OutPropBririzo.Tag = "107"
        Me.Label_OutPropBririzo.Text = "USCITA PROPORZIONALE SU RICHIESTA BRIRIZO"
        '
        'DUD_C_Out_Prop_Bririzo
        '
        Me.DUD_C_Out_Prop_Bririzo.BackColor = System.Drawing.Color.White
        Me.DUD_C_Out_Prop_Bririzo.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUD_C_Out_Prop_Bririzo.ForeColor = System.Drawing.Color.Black
        Me.DUD_C_Out_Prop_Bririzo.Items.Add("OFF")
        Me.DUD_C_Out_Prop_Bririzo.Items.Add("ON")
    End Sub

End Class
