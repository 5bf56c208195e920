Partial Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'flag_39a
        '
        Me.flag_39a.TabStop = False
        '
        'lbl_No39
        '
        Me.lbl_No39.AutoSize = True
        Me.lbl_No39.Location = New System.Drawing.Point(12, 2456)
        Me.lbl_No39.Name = "lbl_No39"
        Me.lbl_No39.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No39.TabIndex = 1234
        Me.lbl_No39.Text = "39"
        '
        'ln39
        '
        Me.ln39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln39.Location = New System.Drawing.Point(12, 2489)
        Me.ln39.Name = "ln39"
        Me.ln39.Size = New System.Drawing.Size(250, 1)
        Me.ln39.TabIndex = 1233
        '
        'lbl_Name38b
        '
        Me.lbl_Name38b.AutoSize = True
        Me.lbl_Name38b.Location = New System.Drawing.Point(69, 2409)
        Me.lbl_Name38b.Name = "lbl_Name38b"
        Me.lbl_Name38b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name38b.TabIndex = 1232
        Me.lbl_Name38b.Text = "Name 38b"
        '
        'flag_38b
        '
        Me.flag_38b.Location = New System.Drawing.Point(31, 2402)
        Me.flag_38b.Name = "flag_38b"
        Me.flag_38b.Size = New System.Drawing.Size(32, 20)
        Me.flag_38b.TabIndex = 1231
        Me.flag_38b.TabStop = False
        '
        'lbl_Name38a
        '
        Me.lbl_Name38a.AutoSize = True
        Me.lbl_Name38a.Location = New System.Drawing.Point(69, 2386)
        Me.lbl_Name38a.Name = "lbl_Name38a"
        Me.lbl_Name38a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name38a.TabIndex = 1230
        Me.lbl_Name38a.Text = "Name 38a"
        '
        'flag_38a
        '
        Me.flag_38a.Location = New System.Drawing.Point(31, 2379)
        Me.flag_38a.Name = "flag_38a"
        Me.flag_38a.Size = New System.Drawing.Size(32, 20)
        Me.flag_38a.TabIndex = 1229
        Me.flag_38a.TabStop = False
        '
        'lbl_No38
        '
        Me.lbl_No38.AutoSize = True
        Me.lbl_No38.Location = New System.Drawing.Point(12, 2393)
        Me.lbl_No38.Name = "lbl_No38"
        Me.lbl_No38.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No38.TabIndex = 1228
        Me.lbl_No38.Text = "38"
        '
        'ln38
        '
        Me.ln38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln38.Location = New System.Drawing.Point(12, 2426)
        Me.ln38.Name = "ln38"
        Me.ln38.Size = New System.Drawing.Size(250, 1)
        Me.ln38.TabIndex = 1227
        '
        'lbl_Name37b
        '
        Me.lbl_Name37b.AutoSize = True
        Me.lbl_Name37b.Location = New System.Drawing.Point(69, 2345)
        Me.lbl_Name37b.Name = "lbl_Name37b"
        Me.lbl_Name37b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name37b.TabIndex = 1226
        Me.lbl_Name37b.Text = "Name 37b"
        '
        'flag_37b
        '
        Me.flag_37b.Location = New System.Drawing.Point(31, 2338)
        Me.flag_37b.Name = "flag_37b"
        Me.flag_37b.Size = New System.Drawing.Size(32, 20)
        Me.flag_37b.TabIndex = 1225
        Me.flag_37b.TabStop = False
        '
        'ln83
        '
        Me.ln83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln83.Location = New System.Drawing.Point(263, 2395)
        Me.ln83.Name = "ln83"
        Me.ln83.Size = New System.Drawing.Size(250, 1)
        Me.ln83.TabIndex = 1224
        '
        'h19
        '
        Me.h19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h19.Location = New System.Drawing.Point(262, 2362)
        Me.h19.Name = "h19"
        Me.h19.Size = New System.Drawing.Size(1, 65)
        Me.h19.TabIndex = 1223
        '
        'lbl_Name37a
        '
        Me.lbl_Name37a.AutoSize = True
        Me.lbl_Name37a.Location = New System.Drawing.Point(69, 2322)
        Me.lbl_Name37a.Name = "lbl_Name37a"
        Me.lbl_Name37a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name37a.TabIndex = 1222
        Me.lbl_Name37a.Text = "Name 37a"
        '
        'flag_37a
        '
        Me.flag_37a.Location = New System.Drawing.Point(31, 2315)
        Me.flag_37a.Name = "flag_37a"
        Me.flag_37a.Size = New System.Drawing.Size(32, 20)
        Me.flag_37a.TabIndex = 1221
        Me.flag_37a.TabStop = False
        '
        'lbl_No37
        '
        Me.lbl_No37.AutoSize = True
        Me.lbl_No37.Location = New System.Drawing.Point(12, 2329)
        Me.lbl_No37.Name = "lbl_No37"
        Me.lbl_No37.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No37.TabIndex = 1220
        Me.lbl_No37.Text = "37"
        '
        'ln37
        '
        Me.ln37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln37.Location = New System.Drawing.Point(12, 2362)
        Me.ln37.Name = "ln37"
        Me.ln37.Size = New System.Drawing.Size(250, 1)
        Me.ln37.TabIndex = 1219
        '
        'h41
        '
        Me.h41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h41.Location = New System.Drawing.Point(512, 2141)
        Me.h41.Name = "h41"
        Me.h41.Size = New System.Drawing.Size(1, 127)
        Me.h41.TabIndex = 1179
        '
        'sc82
        '
        Me.sc82.AutoSize = True
        Me.sc82.Location = New System.Drawing.Point(279, 2275)
        Me.sc82.Name = "sc82"
        Me.sc82.Size = New System.Drawing.Size(94, 13)
        Me.sc82.TabIndex = 1178
        Me.sc82.Text = "21-11 11-21 21-19"
        '
        'lbl_Name82b
        '
        Me.lbl_Name82b.AutoSize = True
        Me.lbl_Name82b.Location = New System.Drawing.Point(317, 2248)
        Me.lbl_Name82b.Name = "lbl_Name82b"
        Me.lbl_Name82b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name82b.TabIndex = 1177
        Me.lbl_Name82b.Text = "Name 82b"
        '
        'flag_82b
        '
        Me.flag_82b.Location = New System.Drawing.Point(279, 2241)
        Me.flag_82b.Name = "flag_82b"
        Me.flag_82b.Size = New System.Drawing.Size(32, 20)
        Me.flag_82b.TabIndex = 1176
        Me.flag_82b.TabStop = False
        '
        'lbl_Name82a
        '
        Me.lbl_Name82a.AutoSize = True
        Me.lbl_Name82a.Location = New System.Drawing.Point(317, 2225)
        Me.lbl_Name82a.Name = "lbl_Name82a"
        Me.lbl_Name82a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name82a.TabIndex = 1175
        Me.lbl_Name82a.Text = "Name 82a"
        '
        'flag_82a
        '
        Me.flag_82a.Location = New System.Drawing.Point(279, 2218)
        Me.flag_82a.Name = "flag_82a"
        Me.flag_82a.Size = New System.Drawing.Size(32, 20)
        Me.flag_82a.TabIndex = 1174
        Me.flag_82a.TabStop = False
        '
        'sc81
        '
        Me.sc81.AutoSize = True
        Me.sc81.Location = New System.Drawing.Point(276, 2148)
        Me.sc81.Name = "sc81"
        Me.sc81.Size = New System.Drawing.Size(94, 13)
        Me.sc81.TabIndex = 1173
        Me.sc81.Text = "21-11 11-21 21-19"
        '
        'lbl_Name81b
        '
        Me.lbl_Name81b.AutoSize = True
        Me.lbl_Name81b.Location = New System.Drawing.Point(317, 2121)
        Me.lbl_Name81b.Name = "lbl_Name81b"
        Me.lbl_Name81b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name81b.TabIndex = 1172
        Me.lbl_Name81b.Text = "Name 81b"
        '
        'flag_81b
        '
        Me.flag_81b.Location = New System.Drawing.Point(279, 2114)
        Me.flag_81b.Name = "flag_81b"
        Me.flag_81b.Size = New System.Drawing.Size(32, 20)
        Me.flag_81b.TabIndex = 1171
        Me.flag_81b.TabStop = False
        '
        'lbl_Name81a
        '
        Me.lbl_Name81a.AutoSize = True
        Me.lbl_Name81a.Location = New System.Drawing.Point(317, 2098)
        Me.lbl_Name81a.Name = "lbl_Name81a"
        Me.lbl_Name81a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name81a.TabIndex = 1170
        Me.lbl_Name81a.Text = "Name 81a"
        '
        'flag_81a
        '
        Me.flag_81a.Location = New System.Drawing.Point(279, 2091)
        Me.flag_81a.Name = "flag_81a"
        Me.flag_81a.Size = New System.Drawing.Size(32, 20)
        Me.flag_81a.TabIndex = 1169
        Me.flag_81a.TabStop = False
        '
        'lbl_Name36b
        '
        Me.lbl_Name36b.AutoSize = True
        Me.lbl_Name36b.Location = New System.Drawing.Point(69, 2282)
        Me.lbl_Name36b.Name = "lbl_Name36b"
        Me.lbl_Name36b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name36b.TabIndex = 1168
        Me.lbl_Name36b.Text = "Name 36b"
        '
        'flag_36b
        '
        Me.flag_36b.Location = New System.Drawing.Point(31, 2275)
        Me.flag_36b.Name = "flag_36b"
        Me.flag_36b.Size = New System.Drawing.Size(32, 20)
        Me.flag_36b.TabIndex = 1167
        Me.flag_36b.TabStop = False
        '
        'lbl_Name36a
        '
        Me.lbl_Name36a.AutoSize = True
        Me.lbl_Name36a.Location = New System.Drawing.Point(69, 2259)
        Me.lbl_Name36a.Name = "lbl_Name36a"
        Me.lbl_Name36a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name36a.TabIndex = 1166
        Me.lbl_Name36a.Text = "Name 36a"
        '
        'flag_36a
        '
        Me.flag_36a.Location = New System.Drawing.Point(31, 2252)
        Me.flag_36a.Name = "flag_36a"
        Me.flag_36a.Size = New System.Drawing.Size(32, 20)
        Me.flag_36a.TabIndex = 1165
        Me.flag_36a.TabStop = False
        '
        'lbl_No36
        '
        Me.lbl_No36.AutoSize = True
        Me.lbl_No36.Location = New System.Drawing.Point(12, 2266)
        Me.lbl_No36.Name = "lbl_No36"
        Me.lbl_No36.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No36.TabIndex = 1164
        Me.lbl_No36.Text = "36"
        '
        'ln36
        '
        Me.ln36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln36.Location = New System.Drawing.Point(12, 2299)
        Me.ln36.Name = "ln36"
        Me.ln36.Size = New System.Drawing.Size(250, 1)
        Me.ln36.TabIndex = 1163
        '
        'lbl_Name35b
        '
        Me.lbl_Name35b.AutoSize = True
        Me.lbl_Name35b.Location = New System.Drawing.Point(69, 2218)
        Me.lbl_Name35b.Name = "lbl_Name35b"
        Me.lbl_Name35b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name35b.TabIndex = 1162
        Me.lbl_Name35b.Text = "Name 35b"
        '
        'flag_35b
        '
        Me.flag_35b.Location = New System.Drawing.Point(31, 2211)
        Me.flag_35b.Name = "flag_35b"
        Me.flag_35b.Size = New System.Drawing.Size(32, 20)
        Me.flag_35b.TabIndex = 1161
        Me.flag_35b.TabStop = False
        '
        'ln82
        '
        Me.ln82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln82.Location = New System.Drawing.Point(263, 2268)
        Me.ln82.Name = "ln82"
        Me.ln82.Size = New System.Drawing.Size(250, 1)
        Me.ln82.TabIndex = 1160
        '
        'h18
        '
        Me.h18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h18.Location = New System.Drawing.Point(262, 2235)
        Me.h18.Name = "h18"
        Me.h18.Size = New System.Drawing.Size(1, 65)
        Me.h18.TabIndex = 1159
        '
        'lbl_Name35a
        '
        Me.lbl_Name35a.AutoSize = True
        Me.lbl_Name35a.Location = New System.Drawing.Point(69, 2195)
        Me.lbl_Name35a.Name = "lbl_Name35a"
        Me.lbl_Name35a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name35a.TabIndex = 1158
        Me.lbl_Name35a.Text = "Name 35a"
        '
        'flag_35a
        '
        Me.flag_35a.Location = New System.Drawing.Point(31, 2188)
        Me.flag_35a.Name = "flag_35a"
        Me.flag_35a.Size = New System.Drawing.Size(32, 20)
        Me.flag_35a.TabIndex = 1157
        Me.flag_35a.TabStop = False
        '
        'lbl_No35
        '
        Me.lbl_No35.AutoSize = True
        Me.lbl_No35.Location = New System.Drawing.Point(12, 2202)
        Me.lbl_No35.Name = "lbl_No35"
        Me.lbl_No35.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No35.TabIndex = 1156
        Me.lbl_No35.Text = "35"
        '
        'ln35
        '
        Me.ln35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln35.Location = New System.Drawing.Point(12, 2235)
        Me.ln35.Name = "ln35"
        Me.ln35.Size = New System.Drawing.Size(250, 1)
        Me.ln35.TabIndex = 1155
        '
        'lbl_Name34b
        '
        Me.lbl_Name34b.AutoSize = True
        Me.lbl_Name34b.Location = New System.Drawing.Point(69, 2155)
        Me.lbl_Name34b.Name = "lbl_Name34b"
        Me.lbl_Name34b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name34b.TabIndex = 1154
        Me.lbl_Name34b.Text = "Name 34b"
        '
        'flag_34b
        '
        Me.flag_34b.Location = New System.Drawing.Point(31, 2148)
        Me.flag_34b.Name = "flag_34b"
        Me.flag_34b.Size = New System.Drawing.Size(32, 20)
        Me.flag_34b.TabIndex = 1153
        Me.flag_34b.TabStop = False
        '
        'lbl_Name34a
        '
        Me.lbl_Name34a.AutoSize = True
        Me.lbl_Name34a.Location = New System.Drawing.Point(69, 2132)
        Me.lbl_Name34a.Name = "lbl_Name34a"
        Me.lbl_Name34a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name34a.TabIndex = 1152
        Me.lbl_Name34a.Text = "Name 34a"
        '
        'flag_34a
        '
        Me.flag_34a.Location = New System.Drawing.Point(31, 2125)
        Me.flag_34a.Name = "flag_34a"
        Me.flag_34a.Size = New System.Drawing.Size(32, 20)
        Me.flag_34a.TabIndex = 1151
        Me.flag_34a.TabStop = False
        '
        'lbl_No34
        '
        Me.lbl_No34.AutoSize = True
        Me.lbl_No34.Location = New System.Drawing.Point(12, 2139)
        Me.lbl_No34.Name = "lbl_No34"
        Me.lbl_No34.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No34.TabIndex = 1150
        Me.lbl_No34.Text = "34"
        '
        'ln34
        '
        Me.ln34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln34.Location = New System.Drawing.Point(12, 2172)
        Me.ln34.Name = "ln34"
        Me.ln34.Size = New System.Drawing.Size(250, 1)
        Me.ln34.TabIndex = 1149
        '
        'lbl_Name33b
        '
        Me.lbl_Name33b.AutoSize = True
        Me.lbl_Name33b.Location = New System.Drawing.Point(69, 2091)
        Me.lbl_Name33b.Name = "lbl_Name33b"
        Me.lbl_Name33b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name33b.TabIndex = 1148
        Me.lbl_Name33b.Text = "Name 33b"
        '
        'flag_33b
        '
        Me.flag_33b.Location = New System.Drawing.Point(31, 2084)
        Me.flag_33b.Name = "flag_33b"
        Me.flag_33b.Size = New System.Drawing.Size(32, 20)
        Me.flag_33b.TabIndex = 1147
        Me.flag_33b.TabStop = False
        '
        'ln81
        '
        Me.ln81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln81.Location = New System.Drawing.Point(263, 2141)
        Me.ln81.Name = "ln81"
        Me.ln81.Size = New System.Drawing.Size(250, 1)
        Me.ln81.TabIndex = 1146
        '
        'h17
        '
        Me.h17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h17.Location = New System.Drawing.Point(262, 2108)
        Me.h17.Name = "h17"
        Me.h17.Size = New System.Drawing.Size(1, 65)
        Me.h17.TabIndex = 1145
        '
        'lbl_Name33a
        '
        Me.lbl_Name33a.AutoSize = True
        Me.lbl_Name33a.Location = New System.Drawing.Point(69, 2068)
        Me.lbl_Name33a.Name = "lbl_Name33a"
        Me.lbl_Name33a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name33a.TabIndex = 1144
        Me.lbl_Name33a.Text = "Name 33a"
        '
        'flag_33a
        '
        Me.flag_33a.Location = New System.Drawing.Point(31, 2061)
        Me.flag_33a.Name = "flag_33a"
        Me.flag_33a.Size = New System.Drawing.Size(32, 20)
        Me.flag_33a.TabIndex = 1143
        Me.flag_33a.TabStop = False
        '
        'lbl_No33
        '
        Me.lbl_No33.AutoSize = True
        Me.lbl_No33.Location = New System.Drawing.Point(12, 2075)
        Me.lbl_No33.Name = "lbl_No33"
        Me.lbl_No33.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No33.TabIndex = 1142
        Me.lbl_No33.Text = "33"
        '
        'ln33
        '
        Me.ln33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln33.Location = New System.Drawing.Point(12, 2108)
        Me.ln33.Name = "ln33"
        Me.ln33.Size = New System.Drawing.Size(250, 1)
        Me.ln33.TabIndex = 1141
        '
        'h40
        '
        Me.h40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h40.Location = New System.Drawing.Point(512, 1888)
        Me.h40.Name = "h40"
        Me.h40.Size = New System.Drawing.Size(1, 127)
        Me.h40.TabIndex = 1101
        '
        'sc80
        '
        Me.sc80.AutoSize = True
        Me.sc80.Location = New System.Drawing.Point(279, 2022)
        Me.sc80.Name = "sc80"
        Me.sc80.Size = New System.Drawing.Size(94, 13)
        Me.sc80.TabIndex = 1100
        Me.sc80.Text = "21-11 11-21 21-19"
        '
        'lbl_Name80b
        '
        Me.lbl_Name80b.AutoSize = True
        Me.lbl_Name80b.Location = New System.Drawing.Point(317, 1995)
        Me.lbl_Name80b.Name = "lbl_Name80b"
        Me.lbl_Name80b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name80b.TabIndex = 1099
        Me.lbl_Name80b.Text = "Name 80b"
        '
        'flag_80b
        '
        Me.flag_80b.Location = New System.Drawing.Point(279, 1988)
        Me.flag_80b.Name = "flag_80b"
        Me.flag_80b.Size = New System.Drawing.Size(32, 20)
        Me.flag_80b.TabIndex = 1098
        Me.flag_80b.TabStop = False
        '
        'lbl_Name80a
        '
        Me.lbl_Name80a.AutoSize = True
        Me.lbl_Name80a.Location = New System.Drawing.Point(317, 1972)
        Me.lbl_Name80a.Name = "lbl_Name80a"
        Me.lbl_Name80a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name80a.TabIndex = 1097
        Me.lbl_Name80a.Text = "Name 80a"
        '
        'flag_80a
        '
        Me.flag_80a.Location = New System.Drawing.Point(279, 1965)
        Me.flag_80a.Name = "flag_80a"
        Me.flag_80a.Size = New System.Drawing.Size(32, 20)
        Me.flag_80a.TabIndex = 1096
        Me.flag_80a.TabStop = False
        '
        'sc79
        '
        Me.sc79.AutoSize = True
        Me.sc79.Location = New System.Drawing.Point(276, 1895)
        Me.sc79.Name = "sc79"
        Me.sc79.Size = New System.Drawing.Size(94, 13)
        Me.sc79.TabIndex = 1095
        Me.sc79.Text = "21-11 11-21 21-19"
        '
        'lbl_Name79b
        '
        Me.lbl_Name79b.AutoSize = True
        Me.lbl_Name79b.Location = New System.Drawing.Point(317, 1868)
        Me.lbl_Name79b.Name = "lbl_Name79b"
        Me.lbl_Name79b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name79b.TabIndex = 1094
        Me.lbl_Name79b.Text = "Name 79b"
        '
        'flag_79b
        '
        Me.flag_79b.Location = New System.Drawing.Point(279, 1861)
        Me.flag_79b.Name = "flag_79b"
        Me.flag_79b.Size = New System.Drawing.Size(32, 20)
        Me.flag_79b.TabIndex = 1093
        Me.flag_79b.TabStop = False
        '
        'lbl_Name79a
        '
        Me.lbl_Name79a.AutoSize = True
        Me.lbl_Name79a.Location = New System.Drawing.Point(317, 1845)
        Me.lbl_Name79a.Name = "lbl_Name79a"
        Me.lbl_Name79a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name79a.TabIndex = 1092
        Me.lbl_Name79a.Text = "Name 79a"
        '
        'flag_79a
        '
        Me.flag_79a.Location = New System.Drawing.Point(279, 1838)
        Me.flag_79a.Name = "flag_79a"
        Me.flag_79a.Size = New System.Drawing.Size(32, 20)
        Me.flag_79a.TabIndex = 1091
        Me.flag_79a.TabStop = False
        '
        'lbl_Name32b
        '
        Me.lbl_Name32b.AutoSize = True
        Me.lbl_Name32b.Location = New System.Drawing.Point(69, 2029)
        Me.lbl_Name32b.Name = "lbl_Name32b"
        Me.lbl_Name32b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name32b.TabIndex = 1090
        Me.lbl_Name32b.Text = "Name 32b"
        '
        'flag_32b
        '
        Me.flag_32b.Location = New System.Drawing.Point(31, 2022)
        Me.flag_32b.Name = "flag_32b"
        Me.flag_32b.Size = New System.Drawing.Size(32, 20)
        Me.flag_32b.TabIndex = 1089
        Me.flag_32b.TabStop = False
        '
        'lbl_Name32a
        '
        Me.lbl_Name32a.AutoSize = True
        Me.lbl_Name32a.Location = New System.Drawing.Point(69, 2006)
        Me.lbl_Name32a.Name = "lbl_Name32a"
        Me.lbl_Name32a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name32a.TabIndex = 1088
        Me.lbl_Name32a.Text = "Name 32a"
        '
        'flag_32a
        '
        Me.flag_32a.Location = New System.Drawing.Point(31, 1999)
        Me.flag_32a.Name = "flag_32a"
        Me.flag_32a.Size = New System.Drawing.Size(32, 20)
        Me.flag_32a.TabIndex = 1087
        Me.flag_32a.TabStop = False
        '
        'lbl_No32
        '
        Me.lbl_No32.AutoSize = True
        Me.lbl_No32.Location = New System.Drawing.Point(12, 2013)
        Me.lbl_No32.Name = "lbl_No32"
        Me.lbl_No32.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No32.TabIndex = 1086
        Me.lbl_No32.Text = "32"
        '
        'ln32
        '
        Me.ln32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln32.Location = New System.Drawing.Point(12, 2046)
        Me.ln32.Name = "ln32"
        Me.ln32.Size = New System.Drawing.Size(250, 1)
        Me.ln32.TabIndex = 1085
        '
        'lbl_Name31b
        '
        Me.lbl_Name31b.AutoSize = True
        Me.lbl_Name31b.Location = New System.Drawing.Point(69, 1965)
        Me.lbl_Name31b.Name = "lbl_Name31b"
        Me.lbl_Name31b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name31b.TabIndex = 1084
        Me.lbl_Name31b.Text = "Name 31b"
        '
        'flag_31b
        '
        Me.flag_31b.Location = New System.Drawing.Point(31, 1958)
        Me.flag_31b.Name = "flag_31b"
        Me.flag_31b.Size = New System.Drawing.Size(32, 20)
        Me.flag_31b.TabIndex = 1083
        Me.flag_31b.TabStop = False
        '
        'ln80
        '
        Me.ln80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln80.Location = New System.Drawing.Point(263, 2015)
        Me.ln80.Name = "ln80"
        Me.ln80.Size = New System.Drawing.Size(250, 1)
        Me.ln80.TabIndex = 1082
        '
        'h16
        '
        Me.h16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h16.Location = New System.Drawing.Point(262, 1982)
        Me.h16.Name = "h16"
        Me.h16.Size = New System.Drawing.Size(1, 65)
        Me.h16.TabIndex = 1081
        '
        'lbl_Name31a
        '
        Me.lbl_Name31a.AutoSize = True
        Me.lbl_Name31a.Location = New System.Drawing.Point(69, 1942)
        Me.lbl_Name31a.Name = "lbl_Name31a"
        Me.lbl_Name31a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name31a.TabIndex = 1080
        Me.lbl_Name31a.Text = "Name 31a"
        '
        'flag_31a
        '
        Me.flag_31a.Location = New System.Drawing.Point(31, 1935)
        Me.flag_31a.Name = "flag_31a"
        Me.flag_31a.Size = New System.Drawing.Size(32, 20)
        Me.flag_31a.TabIndex = 1079
        Me.flag_31a.TabStop = False
        '
        'lbl_No31
        '
        Me.lbl_No31.AutoSize = True
        Me.lbl_No31.Location = New System.Drawing.Point(12, 1949)
        Me.lbl_No31.Name = "lbl_No31"
        Me.lbl_No31.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No31.TabIndex = 1078
        Me.lbl_No31.Text = "31"
        '
        'ln31
        '
        Me.ln31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln31.Location = New System.Drawing.Point(12, 1982)
        Me.ln31.Name = "ln31"
        Me.ln31.Size = New System.Drawing.Size(250, 1)
        Me.ln31.TabIndex = 1077
        '
        'lbl_Name30b
        '
        Me.lbl_Name30b.AutoSize = True
        Me.lbl_Name30b.Location = New System.Drawing.Point(69, 1902)
        Me.lbl_Name30b.Name = "lbl_Name30b"
        Me.lbl_Name30b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name30b.TabIndex = 1076
        Me.lbl_Name30b.Text = "Name 30b"
        '
        'flag_30b
        '
        Me.flag_30b.Location = New System.Drawing.Point(31, 1895)
        Me.flag_30b.Name = "flag_30b"
        Me.flag_30b.Size = New System.Drawing.Size(32, 20)
        Me.flag_30b.TabIndex = 1075
        Me.flag_30b.TabStop = False
        '
        'lbl_Name30a
        '
        Me.lbl_Name30a.AutoSize = True
        Me.lbl_Name30a.Location = New System.Drawing.Point(69, 1879)
        Me.lbl_Name30a.Name = "lbl_Name30a"
        Me.lbl_Name30a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name30a.TabIndex = 1074
        Me.lbl_Name30a.Text = "Name 30a"
        '
        'flag_30a
        '
        Me.flag_30a.Location = New System.Drawing.Point(31, 1872)
        Me.flag_30a.Name = "flag_30a"
        Me.flag_30a.Size = New System.Drawing.Size(32, 20)
        Me.flag_30a.TabIndex = 1073
        Me.flag_30a.TabStop = False
        '
        'lbl_No30
        '
        Me.lbl_No30.AutoSize = True
        Me.lbl_No30.Location = New System.Drawing.Point(12, 1886)
        Me.lbl_No30.Name = "lbl_No30"
        Me.lbl_No30.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No30.TabIndex = 1072
        Me.lbl_No30.Text = "30"
        '
        'ln30
        '
        Me.ln30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln30.Location = New System.Drawing.Point(12, 1919)
        Me.ln30.Name = "ln30"
        Me.ln30.Size = New System.Drawing.Size(250, 1)
        Me.ln30.TabIndex = 1071
        '
        'lbl_Name29b
        '
        Me.lbl_Name29b.AutoSize = True
        Me.lbl_Name29b.Location = New System.Drawing.Point(69, 1838)
        Me.lbl_Name29b.Name = "lbl_Name29b"
        Me.lbl_Name29b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name29b.TabIndex = 1070
        Me.lbl_Name29b.Text = "Name 29b"
        '
        'flag_29b
        '
        Me.flag_29b.Location = New System.Drawing.Point(31, 1831)
        Me.flag_29b.Name = "flag_29b"
        Me.flag_29b.Size = New System.Drawing.Size(32, 20)
        Me.flag_29b.TabIndex = 1069
        Me.flag_29b.TabStop = False
        '
        'ln79
        '
        Me.ln79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln79.Location = New System.Drawing.Point(263, 1888)
        Me.ln79.Name = "ln79"
        Me.ln79.Size = New System.Drawing.Size(250, 1)
        Me.ln79.TabIndex = 1068
        '
        'h15
        '
        Me.h15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h15.Location = New System.Drawing.Point(262, 1855)
        Me.h15.Name = "h15"
        Me.h15.Size = New System.Drawing.Size(1, 65)
        Me.h15.TabIndex = 1067
        '
        'lbl_Name29a
        '
        Me.lbl_Name29a.AutoSize = True
        Me.lbl_Name29a.Location = New System.Drawing.Point(69, 1815)
        Me.lbl_Name29a.Name = "lbl_Name29a"
        Me.lbl_Name29a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name29a.TabIndex = 1066
        Me.lbl_Name29a.Text = "Name 29a"
        '
        'flag_29a
        '
        Me.flag_29a.Location = New System.Drawing.Point(31, 1808)
        Me.flag_29a.Name = "flag_29a"
        Me.flag_29a.Size = New System.Drawing.Size(32, 20)
        Me.flag_29a.TabIndex = 1065
        Me.flag_29a.TabStop = False
        '
        'lbl_No29
        '
        Me.lbl_No29.AutoSize = True
        Me.lbl_No29.Location = New System.Drawing.Point(12, 1822)
        Me.lbl_No29.Name = "lbl_No29"
        Me.lbl_No29.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No29.TabIndex = 1064
        Me.lbl_No29.Text = "29"
        '
        'ln29
        '
        Me.ln29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln29.Location = New System.Drawing.Point(12, 1855)
        Me.ln29.Name = "ln29"
        Me.ln29.Size = New System.Drawing.Size(250, 1)
        Me.ln29.TabIndex = 1063
        '
        'h39
        '
        Me.h39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h39.Location = New System.Drawing.Point(512, 1635)
        Me.h39.Name = "h39"
        Me.h39.Size = New System.Drawing.Size(1, 127)
        Me.h39.TabIndex = 984
        '
        'sc78
        '
        Me.sc78.AutoSize = True
        Me.sc78.Location = New System.Drawing.Point(279, 1769)
        Me.sc78.Name = "sc78"
        Me.sc78.Size = New System.Drawing.Size(94, 13)
        Me.sc78.TabIndex = 983
        Me.sc78.Text = "21-11 11-21 21-19"
        '
        'lbl_Name78b
        '
        Me.lbl_Name78b.AutoSize = True
        Me.lbl_Name78b.Location = New System.Drawing.Point(317, 1742)
        Me.lbl_Name78b.Name = "lbl_Name78b"
        Me.lbl_Name78b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name78b.TabIndex = 982
        Me.lbl_Name78b.Text = "Name 78b"
        '
        'flag_78b
        '
        Me.flag_78b.Location = New System.Drawing.Point(279, 1735)
        Me.flag_78b.Name = "flag_78b"
        Me.flag_78b.Size = New System.Drawing.Size(32, 20)
        Me.flag_78b.TabIndex = 981
        Me.flag_78b.TabStop = False
        '
        'lbl_Name78a
        '
        Me.lbl_Name78a.AutoSize = True
        Me.lbl_Name78a.Location = New System.Drawing.Point(317, 1719)
        Me.lbl_Name78a.Name = "lbl_Name78a"
        Me.lbl_Name78a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name78a.TabIndex = 980
        Me.lbl_Name78a.Text = "Name 78a"
        '
        'flag_78a
        '
        Me.flag_78a.Location = New System.Drawing.Point(279, 1712)
        Me.flag_78a.Name = "flag_78a"
        Me.flag_78a.Size = New System.Drawing.Size(32, 20)
        Me.flag_78a.TabIndex = 979
        Me.flag_78a.TabStop = False
        '
        'sc77
        '
        Me.sc77.AutoSize = True
        Me.sc77.Location = New System.Drawing.Point(276, 1642)
        Me.sc77.Name = "sc77"
        Me.sc77.Size = New System.Drawing.Size(94, 13)
        Me.sc77.TabIndex = 978
        Me.sc77.Text = "21-11 11-21 21-19"
        '
        'lbl_Name77b
        '
        Me.lbl_Name77b.AutoSize = True
        Me.lbl_Name77b.Location = New System.Drawing.Point(317, 1615)
        Me.lbl_Name77b.Name = "lbl_Name77b"
        Me.lbl_Name77b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name77b.TabIndex = 977
        Me.lbl_Name77b.Text = "Name 77b"
        '
        'flag_77b
        '
        Me.flag_77b.Location = New System.Drawing.Point(279, 1608)
        Me.flag_77b.Name = "flag_77b"
        Me.flag_77b.Size = New System.Drawing.Size(32, 20)
        Me.flag_77b.TabIndex = 976
        Me.flag_77b.TabStop = False
        '
        'lbl_Name77a
        '
        Me.lbl_Name77a.AutoSize = True
        Me.lbl_Name77a.Location = New System.Drawing.Point(317, 1592)
        Me.lbl_Name77a.Name = "lbl_Name77a"
        Me.lbl_Name77a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name77a.TabIndex = 975
        Me.lbl_Name77a.Text = "Name 77a"
        '
        'flag_77a
        '
        Me.flag_77a.Location = New System.Drawing.Point(279, 1585)
        Me.flag_77a.Name = "flag_77a"
        Me.flag_77a.Size = New System.Drawing.Size(32, 20)
        Me.flag_77a.TabIndex = 974
        Me.flag_77a.TabStop = False
        '
        'lbl_Name28b
        '
        Me.lbl_Name28b.AutoSize = True
        Me.lbl_Name28b.Location = New System.Drawing.Point(69, 1776)
        Me.lbl_Name28b.Name = "lbl_Name28b"
        Me.lbl_Name28b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name28b.TabIndex = 973
        Me.lbl_Name28b.Text = "Name 28b"
        '
        'flag_28b
        '
        Me.flag_28b.Location = New System.Drawing.Point(31, 1769)
        Me.flag_28b.Name = "flag_28b"
        Me.flag_28b.Size = New System.Drawing.Size(32, 20)
        Me.flag_28b.TabIndex = 972
        Me.flag_28b.TabStop = False
        '
        'lbl_Name28a
        '
        Me.lbl_Name28a.AutoSize = True
        Me.lbl_Name28a.Location = New System.Drawing.Point(69, 1753)
        Me.lbl_Name28a.Name = "lbl_Name28a"
        Me.lbl_Name28a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name28a.TabIndex = 971
        Me.lbl_Name28a.Text = "Name 28a"
        '
        'flag_28a
        '
        Me.flag_28a.Location = New System.Drawing.Point(31, 1746)
        Me.flag_28a.Name = "flag_28a"
        Me.flag_28a.Size = New System.Drawing.Size(32, 20)
        Me.flag_28a.TabIndex = 970
        Me.flag_28a.TabStop = False
        '
        'lbl_No28
        '
        Me.lbl_No28.AutoSize = True
        Me.lbl_No28.Location = New System.Drawing.Point(12, 1760)
        Me.lbl_No28.Name = "lbl_No28"
        Me.lbl_No28.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No28.TabIndex = 969
        Me.lbl_No28.Text = "28"
        '
        'ln28
        '
        Me.ln28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln28.Location = New System.Drawing.Point(12, 1793)
        Me.ln28.Name = "ln28"
        Me.ln28.Size = New System.Drawing.Size(250, 1)
        Me.ln28.TabIndex = 968
        '
        'lbl_Name27b
        '
        Me.lbl_Name27b.AutoSize = True
        Me.lbl_Name27b.Location = New System.Drawing.Point(69, 1712)
        Me.lbl_Name27b.Name = "lbl_Name27b"
        Me.lbl_Name27b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name27b.TabIndex = 967
        Me.lbl_Name27b.Text = "Name 27b"
        '
        'flag_27b
        '
        Me.flag_27b.Location = New System.Drawing.Point(31, 1705)
        Me.flag_27b.Name = "flag_27b"
        Me.flag_27b.Size = New System.Drawing.Size(32, 20)
        Me.flag_27b.TabIndex = 966
        Me.flag_27b.TabStop = False
        '
        'ln78
        '
        Me.ln78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln78.Location = New System.Drawing.Point(263, 1762)
        Me.ln78.Name = "ln78"
        Me.ln78.Size = New System.Drawing.Size(250, 1)
        Me.ln78.TabIndex = 965
        '
        'h14
        '
        Me.h14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h14.Location = New System.Drawing.Point(262, 1729)
        Me.h14.Name = "h14"
        Me.h14.Size = New System.Drawing.Size(1, 65)
        Me.h14.TabIndex = 964
        '
        'lbl_Name27a
        '
        Me.lbl_Name27a.AutoSize = True
        Me.lbl_Name27a.Location = New System.Drawing.Point(69, 1689)
        Me.lbl_Name27a.Name = "lbl_Name27a"
        Me.lbl_Name27a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name27a.TabIndex = 963
        Me.lbl_Name27a.Text = "Name 27a"
        '
        'flag_27a
        '
        Me.flag_27a.Location = New System.Drawing.Point(31, 1682)
        Me.flag_27a.Name = "flag_27a"
        Me.flag_27a.Size = New System.Drawing.Size(32, 20)
        Me.flag_27a.TabIndex = 962
        Me.flag_27a.TabStop = False
        '
        'lbl_No27
        '
        Me.lbl_No27.AutoSize = True
        Me.lbl_No27.Location = New System.Drawing.Point(12, 1696)
        Me.lbl_No27.Name = "lbl_No27"
        Me.lbl_No27.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No27.TabIndex = 961
        Me.lbl_No27.Text = "27"
        '
        'ln27
        '
        Me.ln27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln27.Location = New System.Drawing.Point(12, 1729)
        Me.ln27.Name = "ln27"
        Me.ln27.Size = New System.Drawing.Size(250, 1)
        Me.ln27.TabIndex = 960
        '
        'lbl_Name26b
        '
        Me.lbl_Name26b.AutoSize = True
        Me.lbl_Name26b.Location = New System.Drawing.Point(69, 1649)
        Me.lbl_Name26b.Name = "lbl_Name26b"
        Me.lbl_Name26b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name26b.TabIndex = 959
        Me.lbl_Name26b.Text = "Name 26b"
        '
        'flag_26b
        '
        Me.flag_26b.Location = New System.Drawing.Point(31, 1642)
        Me.flag_26b.Name = "flag_26b"
        Me.flag_26b.Size = New System.Drawing.Size(32, 20)
        Me.flag_26b.TabIndex = 958
        Me.flag_26b.TabStop = False
        '
        'lbl_Name26a
        '
        Me.lbl_Name26a.AutoSize = True
        Me.lbl_Name26a.Location = New System.Drawing.Point(69, 1626)
        Me.lbl_Name26a.Name = "lbl_Name26a"
        Me.lbl_Name26a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name26a.TabIndex = 957
        Me.lbl_Name26a.Text = "Name 26a"
        '
        'flag_26a
        '
        Me.flag_26a.Location = New System.Drawing.Point(31, 1619)
        Me.flag_26a.Name = "flag_26a"
        Me.flag_26a.Size = New System.Drawing.Size(32, 20)
        Me.flag_26a.TabIndex = 956
        Me.flag_26a.TabStop = False
        '
        'lbl_No26
        '
        Me.lbl_No26.AutoSize = True
        Me.lbl_No26.Location = New System.Drawing.Point(12, 1633)
        Me.lbl_No26.Name = "lbl_No26"
        Me.lbl_No26.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No26.TabIndex = 955
        Me.lbl_No26.Text = "26"
        '
        'ln26
        '
        Me.ln26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln26.Location = New System.Drawing.Point(12, 1666)
        Me.ln26.Name = "ln26"
        Me.ln26.Size = New System.Drawing.Size(250, 1)
        Me.ln26.TabIndex = 954
        '
        'lbl_Name25b
        '
        Me.lbl_Name25b.AutoSize = True
        Me.lbl_Name25b.Location = New System.Drawing.Point(69, 1585)
        Me.lbl_Name25b.Name = "lbl_Name25b"
        Me.lbl_Name25b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name25b.TabIndex = 953
        Me.lbl_Name25b.Text = "Name 25b"
        '
        'flag_25b
        '
        Me.flag_25b.Location = New System.Drawing.Point(31, 1578)
        Me.flag_25b.Name = "flag_25b"
        Me.flag_25b.Size = New System.Drawing.Size(32, 20)
        Me.flag_25b.TabIndex = 952
        Me.flag_25b.TabStop = False
        '
        'ln77
        '
        Me.ln77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln77.Location = New System.Drawing.Point(263, 1635)
        Me.ln77.Name = "ln77"
        Me.ln77.Size = New System.Drawing.Size(250, 1)
        Me.ln77.TabIndex = 951
        '
        'h13
        '
        Me.h13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h13.Location = New System.Drawing.Point(262, 1602)
        Me.h13.Name = "h13"
        Me.h13.Size = New System.Drawing.Size(1, 65)
        Me.h13.TabIndex = 950
        '
        'lbl_Name25a
        '
        Me.lbl_Name25a.AutoSize = True
        Me.lbl_Name25a.Location = New System.Drawing.Point(69, 1562)
        Me.lbl_Name25a.Name = "lbl_Name25a"
        Me.lbl_Name25a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name25a.TabIndex = 949
        Me.lbl_Name25a.Text = "Name 25a"
        '
        'flag_25a
        '
        Me.flag_25a.Location = New System.Drawing.Point(31, 1555)
        Me.flag_25a.Name = "flag_25a"
        Me.flag_25a.Size = New System.Drawing.Size(32, 20)
        Me.flag_25a.TabIndex = 948
        Me.flag_25a.TabStop = False
        '
        'lbl_No25
        '
        Me.lbl_No25.AutoSize = True
        Me.lbl_No25.Location = New System.Drawing.Point(12, 1569)
        Me.lbl_No25.Name = "lbl_No25"
        Me.lbl_No25.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No25.TabIndex = 947
        Me.lbl_No25.Text = "25"
        '
        'ln25
        '
        Me.ln25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln25.Location = New System.Drawing.Point(12, 1602)
        Me.ln25.Name = "ln25"
        Me.ln25.Size = New System.Drawing.Size(250, 1)
        Me.ln25.TabIndex = 946
        '
        'h38
        '
        Me.h38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h38.Location = New System.Drawing.Point(512, 1382)
        Me.h38.Name = "h38"
        Me.h38.Size = New System.Drawing.Size(1, 127)
        Me.h38.TabIndex = 906
        '
        'sc76
        '
        Me.sc76.AutoSize = True
        Me.sc76.Location = New System.Drawing.Point(279, 1516)
        Me.sc76.Name = "sc76"
        Me.sc76.Size = New System.Drawing.Size(94, 13)
        Me.sc76.TabIndex = 905
        Me.sc76.Text = "21-11 11-21 21-19"
        '
        'lbl_Name76b
        '
        Me.lbl_Name76b.AutoSize = True
        Me.lbl_Name76b.Location = New System.Drawing.Point(317, 1489)
        Me.lbl_Name76b.Name = "lbl_Name76b"
        Me.lbl_Name76b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name76b.TabIndex = 904
        Me.lbl_Name76b.Text = "Name 76b"
        '
        'flag_76b
        '
        Me.flag_76b.Location = New System.Drawing.Point(279, 1482)
        Me.flag_76b.Name = "flag_76b"
        Me.flag_76b.Size = New System.Drawing.Size(32, 20)
        Me.flag_76b.TabIndex = 903
        Me.flag_76b.TabStop = False
        '
        'lbl_Name76a
        '
        Me.lbl_Name76a.AutoSize = True
        Me.lbl_Name76a.Location = New System.Drawing.Point(317, 1466)
        Me.lbl_Name76a.Name = "lbl_Name76a"
        Me.lbl_Name76a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name76a.TabIndex = 902
        Me.lbl_Name76a.Text = "Name 76a"
        '
        'flag_76a
        '
        Me.flag_76a.Location = New System.Drawing.Point(279, 1459)
        Me.flag_76a.Name = "flag_76a"
        Me.flag_76a.Size = New System.Drawing.Size(32, 20)
        Me.flag_76a.TabIndex = 901
        Me.flag_76a.TabStop = False
        '
        'sc75
        '
        Me.sc75.AutoSize = True
        Me.sc75.Location = New System.Drawing.Point(276, 1389)
        Me.sc75.Name = "sc75"
        Me.sc75.Size = New System.Drawing.Size(94, 13)
        Me.sc75.TabIndex = 900
        Me.sc75.Text = "21-11 11-21 21-19"
        '
        'lbl_Name75b
        '
        Me.lbl_Name75b.AutoSize = True
        Me.lbl_Name75b.Location = New System.Drawing.Point(317, 1362)
        Me.lbl_Name75b.Name = "lbl_Name75b"
        Me.lbl_Name75b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name75b.TabIndex = 899
        Me.lbl_Name75b.Text = "Name 75b"
        '
        'flag_75b
        '
        Me.flag_75b.Location = New System.Drawing.Point(279, 1355)
        Me.flag_75b.Name = "flag_75b"
        Me.flag_75b.Size = New System.Drawing.Size(32, 20)
        Me.flag_75b.TabIndex = 898
        Me.flag_75b.TabStop = False
        '
        'lbl_Name75a
        '
        Me.lbl_Name75a.AutoSize = True
        Me.lbl_Name75a.Location = New System.Drawing.Point(317, 1339)
        Me.lbl_Name75a.Name = "lbl_Name75a"
        Me.lbl_Name75a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name75a.TabIndex = 897
        Me.lbl_Name75a.Text = "Name 75a"
        '
        'flag_75a
        '
        Me.flag_75a.Location = New System.Drawing.Point(279, 1332)
        Me.flag_75a.Name = "flag_75a"
        Me.flag_75a.Size = New System.Drawing.Size(32, 20)
        Me.flag_75a.TabIndex = 896
        Me.flag_75a.TabStop = False
        '
        'lbl_Name24b
        '
        Me.lbl_Name24b.AutoSize = True
        Me.lbl_Name24b.Location = New System.Drawing.Point(69, 1523)
        Me.lbl_Name24b.Name = "lbl_Name24b"
        Me.lbl_Name24b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name24b.TabIndex = 895
        Me.lbl_Name24b.Text = "Name 24b"
        '
        'flag_24b
        '
        Me.flag_24b.Location = New System.Drawing.Point(31, 1516)
        Me.flag_24b.Name = "flag_24b"
        Me.flag_24b.Size = New System.Drawing.Size(32, 20)
        Me.flag_24b.TabIndex = 894
        Me.flag_24b.TabStop = False
        '
        'lbl_Name24a
        '
        Me.lbl_Name24a.AutoSize = True
        Me.lbl_Name24a.Location = New System.Drawing.Point(69, 1500)
        Me.lbl_Name24a.Name = "lbl_Name24a"
        Me.lbl_Name24a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name24a.TabIndex = 893
        Me.lbl_Name24a.Text = "Name 24a"
        '
        'flag_24a
        '
        Me.flag_24a.Location = New System.Drawing.Point(31, 1493)
        Me.flag_24a.Name = "flag_24a"
        Me.flag_24a.Size = New System.Drawing.Size(32, 20)
        Me.flag_24a.TabIndex = 892
        Me.flag_24a.TabStop = False
        '
        'lbl_No24
        '
        Me.lbl_No24.AutoSize = True
        Me.lbl_No24.Location = New System.Drawing.Point(12, 1507)
        Me.lbl_No24.Name = "lbl_No24"
        Me.lbl_No24.Size = New System.Drawing.Size(19, 13)
        Me.lbl_No24.TabIndex = 891
        Me.lbl_No24.Text = "24"
        '
        'ln24
        '
        Me.ln24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln24.Location = New System.Drawing.Point(12, 1540)
        Me.ln24.Name = "ln24"
        Me.ln24.Size = New System.Drawing.Size(250, 1)
        Me.ln24.TabIndex = 890
        '
        'lbl_Name23b
        '
        Me.lbl_Name23b.AutoSize = True
        Me.lbl_Name23b.Location = New System.Drawing.Point(69, 1459)
        Me.lbl_Name23b.Name = "lbl_Name23b"
        Me.lbl_Name23b.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name23b.TabIndex = 889
        Me.lbl_Name23b.Text = "Name 23b"
        '
        'flag_23b
        '
        Me.flag_23b.Location = New System.Drawing.Point(31, 1452)
        Me.flag_23b.Name = "flag_23b"
        Me.flag_23b.Size = New System.Drawing.Size(32, 20)
        Me.flag_23b.TabIndex = 888
        Me.flag_23b.TabStop = False
        '
        'ln76
        '
        Me.ln76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ln76.Location = New System.Drawing.Point(263, 1509)
        Me.ln76.Name = "ln76"
        Me.ln76.Size = New System.Drawing.Size(250, 1)
        Me.ln76.TabIndex = 887
        '
        'h12
        '
        Me.h12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.h12.Location = New System.Drawing.Point(262, 1476)
        Me.h12.Name = "h12"
        Me.h12.Size = New System.Drawing.Size(1, 65)
        Me.h12.TabIndex = 886
        '
        'lbl_Name23a
        '
        Me.lbl_Name23a.AutoSize = True
        Me.lbl_Name23a.Location = New System.Drawing.Point(69, 1436)
        Me.lbl_Name23a.Name = "lbl_Name23a"
        Me.lbl_Name23a.Size = New System.Drawing.Size(56, 13)
        Me.lbl_Name23a.TabIndex = 885
        Me.lbl_Name23a.Text = "Name 23a"
        '
        'flag_23a
        '
        Me.flag_23a.Location = New System.Drawing.Point(31, 1429)
        Me.flag_23a.Name = "flag_23a"
        Me.flag_23a.Size = New System.Drawing.Size(32, 20)
        Me.flag_23a.TabIndex = 884
        Me.flag_23a.TabStop = False
        '
        'lbl_No23
        '
        Me.lbl_No23.AutoSize = True
        Me.lbl_No23.Location = New System.Drawing.Point(12, 1443)
        Me.lbl_No23.Name = "lbl_No23"
    End Sub
End Class
