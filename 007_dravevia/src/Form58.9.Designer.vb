Partial Class Form58
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.CheckboxC1110.Location = New System.Drawing.Point(65, 270)
        Me.CheckboxC1110.Name = "CheckboxC1110"
        Me.CheckboxC1110.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1110.TabIndex = 5209
        Me.CheckboxC1110.UseVisualStyleBackColor = True
        '
        'CheckboxC1111
        '
        Me.CheckboxC1111.AutoSize = True
        Me.CheckboxC1111.Location = New System.Drawing.Point(83, 270)
        Me.CheckboxC1111.Name = "CheckboxC1111"
        Me.CheckboxC1111.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1111.TabIndex = 5208
        Me.CheckboxC1111.UseVisualStyleBackColor = True
        '
        'CheckboxC1112
        '
        Me.CheckboxC1112.AutoSize = True
        Me.CheckboxC1112.Location = New System.Drawing.Point(98, 270)
        Me.CheckboxC1112.Name = "CheckboxC1112"
        Me.CheckboxC1112.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1112.TabIndex = 5207
        Me.CheckboxC1112.UseVisualStyleBackColor = True
        '
        'CheckboxC1113
        '
        Me.CheckboxC1113.AutoSize = True
        Me.CheckboxC1113.Location = New System.Drawing.Point(113, 270)
        Me.CheckboxC1113.Name = "CheckboxC1113"
        Me.CheckboxC1113.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1113.TabIndex = 5206
        Me.CheckboxC1113.UseVisualStyleBackColor = True
        '
        'CheckboxC1114
        '
        Me.CheckboxC1114.AutoSize = True
        Me.CheckboxC1114.Location = New System.Drawing.Point(187, 270)
        Me.CheckboxC1114.Name = "CheckboxC1114"
        Me.CheckboxC1114.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1114.TabIndex = 5205
        Me.CheckboxC1114.UseVisualStyleBackColor = True
        '
        'CheckboxC1115
        '
        Me.CheckboxC1115.AutoSize = True
        Me.CheckboxC1115.Location = New System.Drawing.Point(202, 270)
        Me.CheckboxC1115.Name = "CheckboxC1115"
        Me.CheckboxC1115.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1115.TabIndex = 5204
        Me.CheckboxC1115.UseVisualStyleBackColor = True
        '
        'CheckboxC1116
        '
        Me.CheckboxC1116.AutoSize = True
        Me.CheckboxC1116.Location = New System.Drawing.Point(217, 270)
        Me.CheckboxC1116.Name = "CheckboxC1116"
        Me.CheckboxC1116.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1116.TabIndex = 5203
        Me.CheckboxC1116.UseVisualStyleBackColor = True
        '
        'CheckboxC1117
        '
        Me.CheckboxC1117.AutoSize = True
        Me.CheckboxC1117.Location = New System.Drawing.Point(232, 270)
        Me.CheckboxC1117.Name = "CheckboxC1117"
        Me.CheckboxC1117.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1117.TabIndex = 5202
        Me.CheckboxC1117.UseVisualStyleBackColor = True
        '
        'CheckboxC1118
        '
        Me.CheckboxC1118.AutoSize = True
        Me.CheckboxC1118.Location = New System.Drawing.Point(247, 270)
        Me.CheckboxC1118.Name = "CheckboxC1118"
        Me.CheckboxC1118.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1118.TabIndex = 5201
        Me.CheckboxC1118.UseVisualStyleBackColor = True
        '
        'CheckboxC1119
        '
        Me.CheckboxC1119.AutoSize = True
        Me.CheckboxC1119.Location = New System.Drawing.Point(262, 270)
        Me.CheckboxC1119.Name = "CheckboxC1119"
        Me.CheckboxC1119.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1119.TabIndex = 5200
        Me.CheckboxC1119.UseVisualStyleBackColor = True
        '
        'CheckboxC1120
        '
        Me.CheckboxC1120.AutoSize = True
        Me.CheckboxC1120.Location = New System.Drawing.Point(277, 270)
        Me.CheckboxC1120.Name = "CheckboxC1120"
        Me.CheckboxC1120.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1120.TabIndex = 5199
        Me.CheckboxC1120.UseVisualStyleBackColor = True
        '
        'CheckboxC1142
        '
        Me.CheckboxC1142.AutoSize = True
        Me.CheckboxC1142.Location = New System.Drawing.Point(782, 270)
        Me.CheckboxC1142.Name = "CheckboxC1142"
        Me.CheckboxC1142.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1142.TabIndex = 5177
        Me.CheckboxC1142.UseVisualStyleBackColor = True
        Me.CheckboxC1142.Visible = False
        '
        'CheckboxC1143
        '
        Me.CheckboxC1143.AutoSize = True
        Me.CheckboxC1143.Location = New System.Drawing.Point(797, 270)
        Me.CheckboxC1143.Name = "CheckboxC1143"
        Me.CheckboxC1143.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1143.TabIndex = 5176
        Me.CheckboxC1143.UseVisualStyleBackColor = True
        '
        'CheckboxC1144
        '
        Me.CheckboxC1144.AutoSize = True
        Me.CheckboxC1144.Location = New System.Drawing.Point(812, 270)
        Me.CheckboxC1144.Name = "CheckboxC1144"
        Me.CheckboxC1144.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1144.TabIndex = 5175
        Me.CheckboxC1144.UseVisualStyleBackColor = True
        Me.CheckboxC1144.Visible = False
        '
        'CheckboxC1150
        '
        Me.CheckboxC1150.AutoSize = True
        Me.CheckboxC1150.Location = New System.Drawing.Point(2, 285)
        Me.CheckboxC1150.Name = "CheckboxC1150"
        Me.CheckboxC1150.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1150.TabIndex = 5173
        Me.CheckboxC1150.UseVisualStyleBackColor = True
        '
        'CheckboxC1151
        '
        Me.CheckboxC1151.AutoSize = True
        Me.CheckboxC1151.Location = New System.Drawing.Point(17, 285)
        Me.CheckboxC1151.Name = "CheckboxC1151"
        Me.CheckboxC1151.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1151.TabIndex = 5172
        Me.CheckboxC1151.UseVisualStyleBackColor = True
        '
        'CheckboxC1152
        '
        Me.CheckboxC1152.AutoSize = True
        Me.CheckboxC1152.Location = New System.Drawing.Point(32, 285)
        Me.CheckboxC1152.Name = "CheckboxC1152"
        Me.CheckboxC1152.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1152.TabIndex = 5171
        Me.CheckboxC1152.UseVisualStyleBackColor = True
        '
        'CheckboxC1153
        '
        Me.CheckboxC1153.AutoSize = True
        Me.CheckboxC1153.Location = New System.Drawing.Point(50, 285)
        Me.CheckboxC1153.Name = "CheckboxC1153"
        Me.CheckboxC1153.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1153.TabIndex = 5170
        Me.CheckboxC1153.UseVisualStyleBackColor = True
        '
        'CheckboxC1154
        '
        Me.CheckboxC1154.AutoSize = True
        Me.CheckboxC1154.Location = New System.Drawing.Point(65, 285)
        Me.CheckboxC1154.Name = "CheckboxC1154"
        Me.CheckboxC1154.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1154.TabIndex = 5169
        Me.CheckboxC1154.UseVisualStyleBackColor = True
        '
        'CheckboxC1155
        '
        Me.CheckboxC1155.AutoSize = True
        Me.CheckboxC1155.Location = New System.Drawing.Point(83, 285)
        Me.CheckboxC1155.Name = "CheckboxC1155"
        Me.CheckboxC1155.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1155.TabIndex = 5168
        Me.CheckboxC1155.UseVisualStyleBackColor = True
        '
        'CheckboxC1156
        '
        Me.CheckboxC1156.AutoSize = True
        Me.CheckboxC1156.Location = New System.Drawing.Point(98, 285)
        Me.CheckboxC1156.Name = "CheckboxC1156"
        Me.CheckboxC1156.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1156.TabIndex = 5167
        Me.CheckboxC1156.UseVisualStyleBackColor = True
        '
        'CheckboxC1157
        '
        Me.CheckboxC1157.AutoSize = True
        Me.CheckboxC1157.Location = New System.Drawing.Point(113, 285)
        Me.CheckboxC1157.Name = "CheckboxC1157"
        Me.CheckboxC1157.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1157.TabIndex = 5166
        Me.CheckboxC1157.UseVisualStyleBackColor = True
        '
        'CheckboxC1158
        '
        Me.CheckboxC1158.AutoSize = True
        Me.CheckboxC1158.Location = New System.Drawing.Point(187, 285)
        Me.CheckboxC1158.Name = "CheckboxC1158"
        Me.CheckboxC1158.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1158.TabIndex = 5165
        Me.CheckboxC1158.UseVisualStyleBackColor = True
        '
        'CheckboxC1159
        '
        Me.CheckboxC1159.AutoSize = True
        Me.CheckboxC1159.Location = New System.Drawing.Point(202, 285)
        Me.CheckboxC1159.Name = "CheckboxC1159"
        Me.CheckboxC1159.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1159.TabIndex = 5164
        Me.CheckboxC1159.UseVisualStyleBackColor = True
        '
        'CheckboxC1160
        '
        Me.CheckboxC1160.AutoSize = True
        Me.CheckboxC1160.Location = New System.Drawing.Point(217, 285)
        Me.CheckboxC1160.Name = "CheckboxC1160"
        Me.CheckboxC1160.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1160.TabIndex = 5163
        Me.CheckboxC1160.UseVisualStyleBackColor = True
        '
        'CheckboxC1161
        '
        Me.CheckboxC1161.AutoSize = True
        Me.CheckboxC1161.Location = New System.Drawing.Point(232, 285)
        Me.CheckboxC1161.Name = "CheckboxC1161"
        Me.CheckboxC1161.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1161.TabIndex = 5162
        Me.CheckboxC1161.UseVisualStyleBackColor = True
        '
        'CheckboxC1162
        '
        Me.CheckboxC1162.AutoSize = True
        Me.CheckboxC1162.Location = New System.Drawing.Point(247, 285)
        Me.CheckboxC1162.Name = "CheckboxC1162"
        Me.CheckboxC1162.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1162.TabIndex = 5161
        Me.CheckboxC1162.UseVisualStyleBackColor = True
        '
        'CheckboxC1163
        '
        Me.CheckboxC1163.AutoSize = True
        Me.CheckboxC1163.Location = New System.Drawing.Point(262, 285)
        Me.CheckboxC1163.Name = "CheckboxC1163"
        Me.CheckboxC1163.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1163.TabIndex = 5160
        Me.CheckboxC1163.UseVisualStyleBackColor = True
        '
        'CheckboxC1164
        '
        Me.CheckboxC1164.AutoSize = True
        Me.CheckboxC1164.Location = New System.Drawing.Point(277, 285)
        Me.CheckboxC1164.Name = "CheckboxC1164"
        Me.CheckboxC1164.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1164.TabIndex = 5159
        Me.CheckboxC1164.UseVisualStyleBackColor = True
        '
        'CheckboxC1186
        '
        Me.CheckboxC1186.AutoSize = True
        Me.CheckboxC1186.Location = New System.Drawing.Point(782, 285)
        Me.CheckboxC1186.Name = "CheckboxC1186"
        Me.CheckboxC1186.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1186.TabIndex = 5137
        Me.CheckboxC1186.UseVisualStyleBackColor = True
        Me.CheckboxC1186.Visible = False
        '
        'CheckboxC1187
        '
        Me.CheckboxC1187.AutoSize = True
        Me.CheckboxC1187.Location = New System.Drawing.Point(797, 285)
        Me.CheckboxC1187.Name = "CheckboxC1187"
        Me.CheckboxC1187.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1187.TabIndex = 5136
        Me.CheckboxC1187.UseVisualStyleBackColor = True
        '
        'CheckboxC1188
        '
        Me.CheckboxC1188.AutoSize = True
        Me.CheckboxC1188.Location = New System.Drawing.Point(812, 285)
        Me.CheckboxC1188.Name = "CheckboxC1188"
        Me.CheckboxC1188.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1188.TabIndex = 5135
        Me.CheckboxC1188.UseVisualStyleBackColor = True
        Me.CheckboxC1188.Visible = False
        '
        'CheckboxC1194
        '
        Me.CheckboxC1194.AutoSize = True
        Me.CheckboxC1194.Location = New System.Drawing.Point(2, 300)
        Me.CheckboxC1194.Name = "CheckboxC1194"
        Me.CheckboxC1194.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1194.TabIndex = 5133
        Me.CheckboxC1194.UseVisualStyleBackColor = True
        '
        'CheckboxC1195
        '
        Me.CheckboxC1195.AutoSize = True
        Me.CheckboxC1195.Location = New System.Drawing.Point(17, 300)
        Me.CheckboxC1195.Name = "CheckboxC1195"
        Me.CheckboxC1195.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1195.TabIndex = 5132
        Me.CheckboxC1195.UseVisualStyleBackColor = True
        '
        'CheckboxC1196
        '
        Me.CheckboxC1196.AutoSize = True
        Me.CheckboxC1196.Location = New System.Drawing.Point(32, 300)
        Me.CheckboxC1196.Name = "CheckboxC1196"
        Me.CheckboxC1196.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1196.TabIndex = 5131
        Me.CheckboxC1196.UseVisualStyleBackColor = True
        '
        'CheckboxC1197
        '
        Me.CheckboxC1197.AutoSize = True
        Me.CheckboxC1197.Location = New System.Drawing.Point(50, 300)
        Me.CheckboxC1197.Name = "CheckboxC1197"
        Me.CheckboxC1197.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1197.TabIndex = 5130
        Me.CheckboxC1197.UseVisualStyleBackColor = True
        '
        'CheckboxC1198
        '
        Me.CheckboxC1198.AutoSize = True
        Me.CheckboxC1198.Location = New System.Drawing.Point(65, 300)
        Me.CheckboxC1198.Name = "CheckboxC1198"
        Me.CheckboxC1198.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1198.TabIndex = 5129
        Me.CheckboxC1198.UseVisualStyleBackColor = True
        '
        'CheckboxC1199
        '
        Me.CheckboxC1199.AutoSize = True
        Me.CheckboxC1199.Location = New System.Drawing.Point(83, 300)
        Me.CheckboxC1199.Name = "CheckboxC1199"
        Me.CheckboxC1199.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1199.TabIndex = 5128
        Me.CheckboxC1199.UseVisualStyleBackColor = True
        '
        'CheckboxC1200
        '
        Me.CheckboxC1200.AutoSize = True
        Me.CheckboxC1200.Location = New System.Drawing.Point(98, 300)
        Me.CheckboxC1200.Name = "CheckboxC1200"
        Me.CheckboxC1200.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1200.TabIndex = 5127
        Me.CheckboxC1200.UseVisualStyleBackColor = True
        '
        'CheckboxC1201
        '
        Me.CheckboxC1201.AutoSize = True
        Me.CheckboxC1201.Location = New System.Drawing.Point(113, 300)
        Me.CheckboxC1201.Name = "CheckboxC1201"
        Me.CheckboxC1201.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1201.TabIndex = 5126
        Me.CheckboxC1201.UseVisualStyleBackColor = True
        '
        'CheckboxC1202
        '
        Me.CheckboxC1202.AutoSize = True
        Me.CheckboxC1202.Location = New System.Drawing.Point(187, 300)
        Me.CheckboxC1202.Name = "CheckboxC1202"
        Me.CheckboxC1202.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1202.TabIndex = 5125
        Me.CheckboxC1202.UseVisualStyleBackColor = True
        '
        'CheckboxC1203
        '
        Me.CheckboxC1203.AutoSize = True
        Me.CheckboxC1203.Location = New System.Drawing.Point(202, 300)
        Me.CheckboxC1203.Name = "CheckboxC1203"
        Me.CheckboxC1203.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1203.TabIndex = 5124
        Me.CheckboxC1203.UseVisualStyleBackColor = True
        '
        'CheckboxC1204
        '
        Me.CheckboxC1204.AutoSize = True
        Me.CheckboxC1204.Location = New System.Drawing.Point(217, 300)
        Me.CheckboxC1204.Name = "CheckboxC1204"
        Me.CheckboxC1204.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1204.TabIndex = 5123
        Me.CheckboxC1204.UseVisualStyleBackColor = True
        '
        'CheckboxC1205
        '
        Me.CheckboxC1205.AutoSize = True
        Me.CheckboxC1205.Location = New System.Drawing.Point(232, 300)
        Me.CheckboxC1205.Name = "CheckboxC1205"
        Me.CheckboxC1205.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1205.TabIndex = 5122
        Me.CheckboxC1205.UseVisualStyleBackColor = True
        '
        'CheckboxC1206
        '
        Me.CheckboxC1206.AutoSize = True
        Me.CheckboxC1206.Location = New System.Drawing.Point(247, 300)
        Me.CheckboxC1206.Name = "CheckboxC1206"
        Me.CheckboxC1206.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1206.TabIndex = 5121
        Me.CheckboxC1206.UseVisualStyleBackColor = True
        '
        'CheckboxC1207
        '
        Me.CheckboxC1207.AutoSize = True
        Me.CheckboxC1207.Location = New System.Drawing.Point(262, 300)
        Me.CheckboxC1207.Name = "CheckboxC1207"
        Me.CheckboxC1207.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1207.TabIndex = 5120
        Me.CheckboxC1207.UseVisualStyleBackColor = True
        '
        'CheckboxC1208
        '
        Me.CheckboxC1208.AutoSize = True
        Me.CheckboxC1208.Location = New System.Drawing.Point(277, 300)
        Me.CheckboxC1208.Name = "CheckboxC1208"
        Me.CheckboxC1208.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1208.TabIndex = 5119
        Me.CheckboxC1208.UseVisualStyleBackColor = True
        '
        'CheckboxC1230
        '
        Me.CheckboxC1230.AutoSize = True
        Me.CheckboxC1230.Location = New System.Drawing.Point(782, 300)
        Me.CheckboxC1230.Name = "CheckboxC1230"
        Me.CheckboxC1230.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1230.TabIndex = 5097
        Me.CheckboxC1230.UseVisualStyleBackColor = True
        Me.CheckboxC1230.Visible = False
        '
        'CheckboxC1231
        '
        Me.CheckboxC1231.AutoSize = True
        Me.CheckboxC1231.Location = New System.Drawing.Point(797, 300)
        Me.CheckboxC1231.Name = "CheckboxC1231"
        Me.CheckboxC1231.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1231.TabIndex = 5096
        Me.CheckboxC1231.UseVisualStyleBackColor = True
        '
        'CheckboxC1232
        '
        Me.CheckboxC1232.AutoSize = True
        Me.CheckboxC1232.Location = New System.Drawing.Point(812, 300)
        Me.CheckboxC1232.Name = "CheckboxC1232"
        Me.CheckboxC1232.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1232.TabIndex = 5095
        Me.CheckboxC1232.UseVisualStyleBackColor = True
        Me.CheckboxC1232.Visible = False
        '
        'CheckboxC1238
        '
        Me.CheckboxC1238.AutoSize = True
        Me.CheckboxC1238.Location = New System.Drawing.Point(2, 315)
        Me.CheckboxC1238.Name = "CheckboxC1238"
        Me.CheckboxC1238.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1238.TabIndex = 5093
        Me.CheckboxC1238.UseVisualStyleBackColor = True
        '
        'CheckboxC1239
        '
        Me.CheckboxC1239.AutoSize = True
        Me.CheckboxC1239.Location = New System.Drawing.Point(17, 315)
        Me.CheckboxC1239.Name = "CheckboxC1239"
        Me.CheckboxC1239.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1239.TabIndex = 5092
        Me.CheckboxC1239.UseVisualStyleBackColor = True
        '
        'CheckboxC1240
        '
        Me.CheckboxC1240.AutoSize = True
        Me.CheckboxC1240.Location = New System.Drawing.Point(32, 315)
        Me.CheckboxC1240.Name = "CheckboxC1240"
        Me.CheckboxC1240.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1240.TabIndex = 5091
        Me.CheckboxC1240.UseVisualStyleBackColor = True
        '
        'CheckboxC1241
        '
        Me.CheckboxC1241.AutoSize = True
        Me.CheckboxC1241.Location = New System.Drawing.Point(50, 315)
        Me.CheckboxC1241.Name = "CheckboxC1241"
        Me.CheckboxC1241.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1241.TabIndex = 5090
        Me.CheckboxC1241.UseVisualStyleBackColor = True
        '
        'CheckboxC1242
        '
        Me.CheckboxC1242.AutoSize = True
        Me.CheckboxC1242.Location = New System.Drawing.Point(65, 315)
        Me.CheckboxC1242.Name = "CheckboxC1242"
        Me.CheckboxC1242.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1242.TabIndex = 5089
        Me.CheckboxC1242.UseVisualStyleBackColor = True
        '
        'CheckboxC1243
        '
        Me.CheckboxC1243.AutoSize = True
        Me.CheckboxC1243.Location = New System.Drawing.Point(83, 315)
        Me.CheckboxC1243.Name = "CheckboxC1243"
        Me.CheckboxC1243.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1243.TabIndex = 5088
        Me.CheckboxC1243.UseVisualStyleBackColor = True
        '
        'CheckboxC1244
        '
        Me.CheckboxC1244.AutoSize = True
        Me.CheckboxC1244.Location = New System.Drawing.Point(98, 315)
        Me.CheckboxC1244.Name = "CheckboxC1244"
        Me.CheckboxC1244.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1244.TabIndex = 5087
        Me.CheckboxC1244.UseVisualStyleBackColor = True
        '
        'CheckboxC1245
        '
        Me.CheckboxC1245.AutoSize = True
        Me.CheckboxC1245.Location = New System.Drawing.Point(113, 315)
        Me.CheckboxC1245.Name = "CheckboxC1245"
        Me.CheckboxC1245.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1245.TabIndex = 5086
        Me.CheckboxC1245.UseVisualStyleBackColor = True
        '
        'CheckboxC1246
        '
        Me.CheckboxC1246.AutoSize = True
        Me.CheckboxC1246.Location = New System.Drawing.Point(187, 315)
        Me.CheckboxC1246.Name = "CheckboxC1246"
        Me.CheckboxC1246.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1246.TabIndex = 5085
        Me.CheckboxC1246.UseVisualStyleBackColor = True
        '
        'CheckboxC1247
        '
        Me.CheckboxC1247.AutoSize = True
        Me.CheckboxC1247.Location = New System.Drawing.Point(202, 315)
        Me.CheckboxC1247.Name = "CheckboxC1247"
        Me.CheckboxC1247.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1247.TabIndex = 5084
        Me.CheckboxC1247.UseVisualStyleBackColor = True
        '
        'CheckboxC1248
        '
        Me.CheckboxC1248.AutoSize = True
        Me.CheckboxC1248.Location = New System.Drawing.Point(217, 315)
        Me.CheckboxC1248.Name = "CheckboxC1248"
        Me.CheckboxC1248.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1248.TabIndex = 5083
        Me.CheckboxC1248.UseVisualStyleBackColor = True
        '
        'CheckboxC1249
        '
        Me.CheckboxC1249.AutoSize = True
        Me.CheckboxC1249.Location = New System.Drawing.Point(232, 315)
        Me.CheckboxC1249.Name = "CheckboxC1249"
        Me.CheckboxC1249.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1249.TabIndex = 5082
        Me.CheckboxC1249.UseVisualStyleBackColor = True
        '
        'CheckboxC1250
        '
        Me.CheckboxC1250.AutoSize = True
        Me.CheckboxC1250.Location = New System.Drawing.Point(247, 315)
        Me.CheckboxC1250.Name = "CheckboxC1250"
        Me.CheckboxC1250.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1250.TabIndex = 5081
        Me.CheckboxC1250.UseVisualStyleBackColor = True
        '
        'CheckboxC1251
        '
        Me.CheckboxC1251.AutoSize = True
        Me.CheckboxC1251.Location = New System.Drawing.Point(262, 315)
        Me.CheckboxC1251.Name = "CheckboxC1251"
        Me.CheckboxC1251.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1251.TabIndex = 5080
        Me.CheckboxC1251.UseVisualStyleBackColor = True
        '
        'CheckboxC1252
        '
        Me.CheckboxC1252.AutoSize = True
        Me.CheckboxC1252.Location = New System.Drawing.Point(277, 315)
        Me.CheckboxC1252.Name = "CheckboxC1252"
        Me.CheckboxC1252.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1252.TabIndex = 5079
        Me.CheckboxC1252.UseVisualStyleBackColor = True
        '
        'CheckboxC1274
        '
        Me.CheckboxC1274.AutoSize = True
        Me.CheckboxC1274.Location = New System.Drawing.Point(782, 315)
        Me.CheckboxC1274.Name = "CheckboxC1274"
        Me.CheckboxC1274.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1274.TabIndex = 5057
        Me.CheckboxC1274.UseVisualStyleBackColor = True
        Me.CheckboxC1274.Visible = False
        '
        'CheckboxC1275
        '
        Me.CheckboxC1275.AutoSize = True
        Me.CheckboxC1275.Location = New System.Drawing.Point(797, 315)
        Me.CheckboxC1275.Name = "CheckboxC1275"
        Me.CheckboxC1275.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1275.TabIndex = 5056
        Me.CheckboxC1275.UseVisualStyleBackColor = True
        Me.CheckboxC1275.Visible = False
        '
        'CheckboxC1276
        '
        Me.CheckboxC1276.AutoSize = True
        Me.CheckboxC1276.Location = New System.Drawing.Point(812, 315)
        Me.CheckboxC1276.Name = "CheckboxC1276"
        Me.CheckboxC1276.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1276.TabIndex = 5055
        Me.CheckboxC1276.UseVisualStyleBackColor = True
        Me.CheckboxC1276.Visible = False
        '
        'CheckboxC1282
        '
        Me.CheckboxC1282.AutoSize = True
        Me.CheckboxC1282.Location = New System.Drawing.Point(2, 330)
        Me.CheckboxC1282.Name = "CheckboxC1282"
        Me.CheckboxC1282.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1282.TabIndex = 5053
        Me.CheckboxC1282.UseVisualStyleBackColor = True
        '
        'CheckboxC1283
        '
        Me.CheckboxC1283.AutoSize = True
        Me.CheckboxC1283.Location = New System.Drawing.Point(17, 330)
        Me.CheckboxC1283.Name = "CheckboxC1283"
        Me.CheckboxC1283.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1283.TabIndex = 5052
        Me.CheckboxC1283.UseVisualStyleBackColor = True
        '
        'CheckboxC1284
        '
        Me.CheckboxC1284.AutoSize = True
        Me.CheckboxC1284.Location = New System.Drawing.Point(32, 330)
        Me.CheckboxC1284.Name = "CheckboxC1284"
        Me.CheckboxC1284.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1284.TabIndex = 5051
        Me.CheckboxC1284.UseVisualStyleBackColor = True
        '
        'CheckboxC1285
        '
        Me.CheckboxC1285.AutoSize = True
        Me.CheckboxC1285.Location = New System.Drawing.Point(50, 330)
        Me.CheckboxC1285.Name = "CheckboxC1285"
        Me.CheckboxC1285.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1285.TabIndex = 5050
        Me.CheckboxC1285.UseVisualStyleBackColor = True
        '
        'CheckboxC1286
        '
        Me.CheckboxC1286.AutoSize = True
        Me.CheckboxC1286.Location = New System.Drawing.Point(65, 330)
        Me.CheckboxC1286.Name = "CheckboxC1286"
        Me.CheckboxC1286.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1286.TabIndex = 5049
        Me.CheckboxC1286.UseVisualStyleBackColor = True
        '
        'CheckboxC1287
        '
        Me.CheckboxC1287.AutoSize = True
        Me.CheckboxC1287.Location = New System.Drawing.Point(83, 330)
        Me.CheckboxC1287.Name = "CheckboxC1287"
        Me.CheckboxC1287.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1287.TabIndex = 5048
        Me.CheckboxC1287.UseVisualStyleBackColor = True
        '
        'CheckboxC1288
        '
        Me.CheckboxC1288.AutoSize = True
        Me.CheckboxC1288.Location = New System.Drawing.Point(98, 330)
        Me.CheckboxC1288.Name = "CheckboxC1288"
        Me.CheckboxC1288.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1288.TabIndex = 5047
        Me.CheckboxC1288.UseVisualStyleBackColor = True
        '
        'CheckboxC1289
        '
        Me.CheckboxC1289.AutoSize = True
        Me.CheckboxC1289.Location = New System.Drawing.Point(113, 330)
        Me.CheckboxC1289.Name = "CheckboxC1289"
        Me.CheckboxC1289.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1289.TabIndex = 5046
        Me.CheckboxC1289.UseVisualStyleBackColor = True
        '
        'CheckboxC1290
        '
        Me.CheckboxC1290.AutoSize = True
        Me.CheckboxC1290.Location = New System.Drawing.Point(187, 330)
        Me.CheckboxC1290.Name = "CheckboxC1290"
        Me.CheckboxC1290.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1290.TabIndex = 5045
        Me.CheckboxC1290.UseVisualStyleBackColor = True
        '
        'CheckboxC1291
        '
        Me.CheckboxC1291.AutoSize = True
        Me.CheckboxC1291.Location = New System.Drawing.Point(202, 330)
        Me.CheckboxC1291.Name = "CheckboxC1291"
        Me.CheckboxC1291.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1291.TabIndex = 5044
        Me.CheckboxC1291.UseVisualStyleBackColor = True
        '
        'CheckboxC1292
        '
        Me.CheckboxC1292.AutoSize = True
        Me.CheckboxC1292.Location = New System.Drawing.Point(217, 330)
        Me.CheckboxC1292.Name = "CheckboxC1292"
        Me.CheckboxC1292.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1292.TabIndex = 5043
        Me.CheckboxC1292.UseVisualStyleBackColor = True
        '
        'CheckboxC1293
        '
        Me.CheckboxC1293.AutoSize = True
        Me.CheckboxC1293.Location = New System.Drawing.Point(232, 330)
        Me.CheckboxC1293.Name = "CheckboxC1293"
        Me.CheckboxC1293.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1293.TabIndex = 5042
        Me.CheckboxC1293.UseVisualStyleBackColor = True
        '
        'CheckboxC1294
        '
        Me.CheckboxC1294.AutoSize = True
        Me.CheckboxC1294.Location = New System.Drawing.Point(247, 330)
        Me.CheckboxC1294.Name = "CheckboxC1294"
        Me.CheckboxC1294.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1294.TabIndex = 5041
        Me.CheckboxC1294.UseVisualStyleBackColor = True
        '
        'CheckboxC1295
        '
        Me.CheckboxC1295.AutoSize = True
        Me.CheckboxC1295.Location = New System.Drawing.Point(262, 330)
        Me.CheckboxC1295.Name = "CheckboxC1295"
        Me.CheckboxC1295.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1295.TabIndex = 5040
        Me.CheckboxC1295.UseVisualStyleBackColor = True
        '
        'CheckboxC1296
        '
        Me.CheckboxC1296.AutoSize = True
        Me.CheckboxC1296.Location = New System.Drawing.Point(277, 330)
        Me.CheckboxC1296.Name = "CheckboxC1296"
        Me.CheckboxC1296.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1296.TabIndex = 5039
        Me.CheckboxC1296.UseVisualStyleBackColor = True
        '
        'CheckboxC1318
        '
        Me.CheckboxC1318.AutoSize = True
        Me.CheckboxC1318.Location = New System.Drawing.Point(782, 330)
        Me.CheckboxC1318.Name = "CheckboxC1318"
        Me.CheckboxC1318.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1318.TabIndex = 5017
        Me.CheckboxC1318.UseVisualStyleBackColor = True
        Me.CheckboxC1318.Visible = False
        '
        'CheckboxC1319
        '
        Me.CheckboxC1319.AutoSize = True
        Me.CheckboxC1319.Location = New System.Drawing.Point(797, 330)
        Me.CheckboxC1319.Name = "CheckboxC1319"
        Me.CheckboxC1319.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1319.TabIndex = 5016
        Me.CheckboxC1319.UseVisualStyleBackColor = True
        Me.CheckboxC1319.Visible = False
        '
        'CheckboxC1320
        '
        Me.CheckboxC1320.AutoSize = True
        Me.CheckboxC1320.Location = New System.Drawing.Point(812, 329)
        Me.CheckboxC1320.Name = "CheckboxC1320"
        Me.CheckboxC1320.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1320.TabIndex = 5015
        Me.CheckboxC1320.UseVisualStyleBackColor = True
        Me.CheckboxC1320.Visible = False
        '
        'CheckboxC446
        '
        Me.CheckboxC446.AutoSize = True
        Me.CheckboxC446.Location = New System.Drawing.Point(2, 345)
        Me.CheckboxC446.Name = "CheckboxC446"
        Me.CheckboxC446.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC446.TabIndex = 5013
        Me.CheckboxC446.UseVisualStyleBackColor = True
        '
        'CheckboxC447
        '
        Me.CheckboxC447.AutoSize = True
        Me.CheckboxC447.Location = New System.Drawing.Point(17, 345)
        Me.CheckboxC447.Name = "CheckboxC447"
        Me.CheckboxC447.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC447.TabIndex = 5012
        Me.CheckboxC447.UseVisualStyleBackColor = True
        '
        'CheckboxC448
        '
        Me.CheckboxC448.AutoSize = True
        Me.CheckboxC448.Location = New System.Drawing.Point(32, 345)
        Me.CheckboxC448.Name = "CheckboxC448"
        Me.CheckboxC448.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC448.TabIndex = 5011
        Me.CheckboxC448.UseVisualStyleBackColor = True
        '
        'CheckboxC449
        '
        Me.CheckboxC449.AutoSize = True
        Me.CheckboxC449.Location = New System.Drawing.Point(50, 345)
        Me.CheckboxC449.Name = "CheckboxC449"
        Me.CheckboxC449.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC449.TabIndex = 5010
        Me.CheckboxC449.UseVisualStyleBackColor = True
        '
        'CheckboxC450
        '
        Me.CheckboxC450.AutoSize = True
        Me.CheckboxC450.Location = New System.Drawing.Point(65, 345)
        Me.CheckboxC450.Name = "CheckboxC450"
        Me.CheckboxC450.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC450.TabIndex = 5009
        Me.CheckboxC450.UseVisualStyleBackColor = True
        '
        'CheckboxC451
        '
        Me.CheckboxC451.AutoSize = True
        Me.CheckboxC451.Location = New System.Drawing.Point(83, 345)
        Me.CheckboxC451.Name = "CheckboxC451"
        Me.CheckboxC451.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC451.TabIndex = 5008
        Me.CheckboxC451.UseVisualStyleBackColor = True
        '
        'CheckboxC452
        '
        Me.CheckboxC452.AutoSize = True
        Me.CheckboxC452.Location = New System.Drawing.Point(98, 345)
        Me.CheckboxC452.Name = "CheckboxC452"
        Me.CheckboxC452.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC452.TabIndex = 5007
        Me.CheckboxC452.UseVisualStyleBackColor = True
        '
        'CheckboxC453
        '
        Me.CheckboxC453.AutoSize = True
        Me.CheckboxC453.Location = New System.Drawing.Point(113, 345)
        Me.CheckboxC453.Name = "CheckboxC453"
        Me.CheckboxC453.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC453.TabIndex = 5006
        Me.CheckboxC453.UseVisualStyleBackColor = True
        '
        'CheckboxC454
        '
        Me.CheckboxC454.AutoSize = True
        Me.CheckboxC454.Location = New System.Drawing.Point(187, 345)
        Me.CheckboxC454.Name = "CheckboxC454"
        Me.CheckboxC454.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC454.TabIndex = 5005
        Me.CheckboxC454.UseVisualStyleBackColor = True
        '
        'CheckboxC455
        '
        Me.CheckboxC455.AutoSize = True
        Me.CheckboxC455.Location = New System.Drawing.Point(202, 345)
        Me.CheckboxC455.Name = "CheckboxC455"
        Me.CheckboxC455.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC455.TabIndex = 5004
        Me.CheckboxC455.UseVisualStyleBackColor = True
        '
        'CheckboxC456
        '
        Me.CheckboxC456.AutoSize = True
        Me.CheckboxC456.Location = New System.Drawing.Point(217, 345)
        Me.CheckboxC456.Name = "CheckboxC456"
        Me.CheckboxC456.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC456.TabIndex = 5003
        Me.CheckboxC456.UseVisualStyleBackColor = True
        '
        'CheckboxC457
        '
        Me.CheckboxC457.AutoSize = True
        Me.CheckboxC457.Location = New System.Drawing.Point(232, 345)
        Me.CheckboxC457.Name = "CheckboxC457"
        Me.CheckboxC457.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC457.TabIndex = 5002
        Me.CheckboxC457.UseVisualStyleBackColor = True
        '
        'CheckboxC458
        '
        Me.CheckboxC458.AutoSize = True
        Me.CheckboxC458.Location = New System.Drawing.Point(247, 345)
        Me.CheckboxC458.Name = "CheckboxC458"
        Me.CheckboxC458.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC458.TabIndex = 5001
        Me.CheckboxC458.UseVisualStyleBackColor = True
        '
        'CheckboxC459
        '
        Me.CheckboxC459.AutoSize = True
        Me.CheckboxC459.Location = New System.Drawing.Point(262, 345)
        Me.CheckboxC459.Name = "CheckboxC459"
        Me.CheckboxC459.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC459.TabIndex = 5000
        Me.CheckboxC459.UseVisualStyleBackColor = True
        '
        'CheckboxC460
        '
        Me.CheckboxC460.AutoSize = True
        Me.CheckboxC460.Location = New System.Drawing.Point(277, 345)
        Me.CheckboxC460.Name = "CheckboxC460"
        Me.CheckboxC460.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC460.TabIndex = 4999
        Me.CheckboxC460.UseVisualStyleBackColor = True
        '
        'CheckboxC482
        '
        Me.CheckboxC482.AutoSize = True
        Me.CheckboxC482.Location = New System.Drawing.Point(782, 345)
        Me.CheckboxC482.Name = "CheckboxC482"
        Me.CheckboxC482.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC482.TabIndex = 4977
        Me.CheckboxC482.UseVisualStyleBackColor = True
        Me.CheckboxC482.Visible = False
        '
        'CheckboxC483
        '
        Me.CheckboxC483.AutoSize = True
        Me.CheckboxC483.Location = New System.Drawing.Point(797, 345)
        Me.CheckboxC483.Name = "CheckboxC483"
        Me.CheckboxC483.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC483.TabIndex = 4976
        Me.CheckboxC483.UseVisualStyleBackColor = True
        Me.CheckboxC483.Visible = False
        '
        'CheckboxC484
        '
        Me.CheckboxC484.AutoSize = True
        Me.CheckboxC484.Location = New System.Drawing.Point(812, 345)
        Me.CheckboxC484.Name = "CheckboxC484"
        Me.CheckboxC484.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC484.TabIndex = 4975
        Me.CheckboxC484.UseVisualStyleBackColor = True
        Me.CheckboxC484.Visible = False
        '
        'CheckboxC490
        '
        Me.CheckboxC490.AutoSize = True
        Me.CheckboxC490.Location = New System.Drawing.Point(2, 360)
        Me.CheckboxC490.Name = "CheckboxC490"
        Me.CheckboxC490.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC490.TabIndex = 4973
        Me.CheckboxC490.UseVisualStyleBackColor = True
        '
        'CheckboxC491
        '
        Me.CheckboxC491.AutoSize = True
        Me.CheckboxC491.Location = New System.Drawing.Point(17, 360)
        Me.CheckboxC491.Name = "CheckboxC491"
        Me.CheckboxC491.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC491.TabIndex = 4972
        Me.CheckboxC491.UseVisualStyleBackColor = True
        '
        'CheckboxC492
        '
        Me.CheckboxC492.AutoSize = True
        Me.CheckboxC492.Location = New System.Drawing.Point(32, 360)
        Me.CheckboxC492.Name = "CheckboxC492"
        Me.CheckboxC492.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC492.TabIndex = 4971
        Me.CheckboxC492.UseVisualStyleBackColor = True
        '
        'CheckboxC493
        '
        Me.CheckboxC493.AutoSize = True
        Me.CheckboxC493.Location = New System.Drawing.Point(50, 360)
        Me.CheckboxC493.Name = "CheckboxC493"
        Me.CheckboxC493.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC493.TabIndex = 4970
        Me.CheckboxC493.UseVisualStyleBackColor = True
        '
        'CheckboxC494
        '
        Me.CheckboxC494.AutoSize = True
        Me.CheckboxC494.Location = New System.Drawing.Point(65, 360)
        Me.CheckboxC494.Name = "CheckboxC494"
        Me.CheckboxC494.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC494.TabIndex = 4969
        Me.CheckboxC494.UseVisualStyleBackColor = True
        '
        'CheckboxC495
        '
        Me.CheckboxC495.AutoSize = True
        Me.CheckboxC495.Location = New System.Drawing.Point(83, 360)
        Me.CheckboxC495.Name = "CheckboxC495"
        Me.CheckboxC495.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC495.TabIndex = 4968
        Me.CheckboxC495.UseVisualStyleBackColor = True
        '
        'CheckboxC496
        '
        Me.CheckboxC496.AutoSize = True
        Me.CheckboxC496.Location = New System.Drawing.Point(98, 360)
        Me.CheckboxC496.Name = "CheckboxC496"
        Me.CheckboxC496.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC496.TabIndex = 4967
        Me.CheckboxC496.UseVisualStyleBackColor = True
        '
        'CheckboxC497
        '
        Me.CheckboxC497.AutoSize = True
        Me.CheckboxC497.Location = New System.Drawing.Point(113, 360)
        Me.CheckboxC497.Name = "CheckboxC497"
        Me.CheckboxC497.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC497.TabIndex = 4966
        Me.CheckboxC497.UseVisualStyleBackColor = True
        '
        'CheckboxC498
        '
        Me.CheckboxC498.AutoSize = True
        Me.CheckboxC498.Location = New System.Drawing.Point(187, 360)
        Me.CheckboxC498.Name = "CheckboxC498"
        Me.CheckboxC498.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC498.TabIndex = 4965
        Me.CheckboxC498.UseVisualStyleBackColor = True
        '
        'CheckboxC499
        '
        Me.CheckboxC499.AutoSize = True
        Me.CheckboxC499.Location = New System.Drawing.Point(202, 360)
        Me.CheckboxC499.Name = "CheckboxC499"
        Me.CheckboxC499.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC499.TabIndex = 4964
        Me.CheckboxC499.UseVisualStyleBackColor = True
        '
        'CheckboxC500
        '
        Me.CheckboxC500.AutoSize = True
        Me.CheckboxC500.Location = New System.Drawing.Point(217, 360)
        Me.CheckboxC500.Name = "CheckboxC500"
        Me.CheckboxC500.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC500.TabIndex = 4963
        Me.CheckboxC500.UseVisualStyleBackColor = True
        '
        'CheckboxC501
        '
        Me.CheckboxC501.AutoSize = True
        Me.CheckboxC501.Location = New System.Drawing.Point(232, 360)
        Me.CheckboxC501.Name = "CheckboxC501"
        Me.CheckboxC501.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC501.TabIndex = 4962
        Me.CheckboxC501.UseVisualStyleBackColor = True
        '
        'CheckboxC502
        '
        Me.CheckboxC502.AutoSize = True
        Me.CheckboxC502.Location = New System.Drawing.Point(247, 360)
        Me.CheckboxC502.Name = "CheckboxC502"
        Me.CheckboxC502.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC502.TabIndex = 4961
        Me.CheckboxC502.UseVisualStyleBackColor = True
        '
        'CheckboxC503
        '
        Me.CheckboxC503.AutoSize = True
        Me.CheckboxC503.Location = New System.Drawing.Point(262, 360)
        Me.CheckboxC503.Name = "CheckboxC503"
        Me.CheckboxC503.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC503.TabIndex = 4960
        Me.CheckboxC503.UseVisualStyleBackColor = True
        '
        'CheckboxC504
        '
        Me.CheckboxC504.AutoSize = True
        Me.CheckboxC504.Location = New System.Drawing.Point(277, 360)
        Me.CheckboxC504.Name = "CheckboxC504"
        Me.CheckboxC504.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC504.TabIndex = 4959
        Me.CheckboxC504.UseVisualStyleBackColor = True
        '
        'CheckboxC526
        '
        Me.CheckboxC526.AutoSize = True
        Me.CheckboxC526.Location = New System.Drawing.Point(782, 360)
        Me.CheckboxC526.Name = "CheckboxC526"
        Me.CheckboxC526.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC526.TabIndex = 4937
        Me.CheckboxC526.UseVisualStyleBackColor = True
        '
        'CheckboxC527
        '
        Me.CheckboxC527.AutoSize = True
        Me.CheckboxC527.Location = New System.Drawing.Point(797, 360)
        Me.CheckboxC527.Name = "CheckboxC527"
        Me.CheckboxC527.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC527.TabIndex = 4936
        Me.CheckboxC527.UseVisualStyleBackColor = True
        '
        'CheckboxC528
        '
        Me.CheckboxC528.AutoSize = True
        Me.CheckboxC528.Location = New System.Drawing.Point(812, 360)
        Me.CheckboxC528.Name = "CheckboxC528"
        Me.CheckboxC528.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC528.TabIndex = 4935
        Me.CheckboxC528.UseVisualStyleBackColor = True
        '
        'CheckboxC534
        '
        Me.CheckboxC534.AutoSize = True
        Me.CheckboxC534.Location = New System.Drawing.Point(2, 375)
        Me.CheckboxC534.Name = "CheckboxC534"
        Me.CheckboxC534.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC534.TabIndex = 4933
        Me.CheckboxC534.UseVisualStyleBackColor = True
        '
        'CheckboxC535
        '
        Me.CheckboxC535.AutoSize = True
        Me.CheckboxC535.Location = New System.Drawing.Point(17, 375)
        Me.CheckboxC535.Name = "CheckboxC535"
        Me.CheckboxC535.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC535.TabIndex = 4932
        Me.CheckboxC535.UseVisualStyleBackColor = True
        '
        'CheckboxC536
        '
        Me.CheckboxC536.AutoSize = True
        Me.CheckboxC536.Location = New System.Drawing.Point(32, 375)
        Me.CheckboxC536.Name = "CheckboxC536"
        Me.CheckboxC536.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC536.TabIndex = 4931
        Me.CheckboxC536.UseVisualStyleBackColor = True
        '
        'CheckboxC537
        '
        Me.CheckboxC537.AutoSize = True
        Me.CheckboxC537.Location = New System.Drawing.Point(50, 375)
        Me.CheckboxC537.Name = "CheckboxC537"
        Me.CheckboxC537.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC537.TabIndex = 4930
        Me.CheckboxC537.UseVisualStyleBackColor = True
        '
        'CheckboxC538
        '
        Me.CheckboxC538.AutoSize = True
        Me.CheckboxC538.Location = New System.Drawing.Point(65, 375)
        Me.CheckboxC538.Name = "CheckboxC538"
        Me.CheckboxC538.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC538.TabIndex = 4929
        Me.CheckboxC538.UseVisualStyleBackColor = True
        '
        'CheckboxC539
        '
        Me.CheckboxC539.AutoSize = True
        Me.CheckboxC539.Location = New System.Drawing.Point(83, 375)
        Me.CheckboxC539.Name = "CheckboxC539"
        Me.CheckboxC539.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC539.TabIndex = 4928
        Me.CheckboxC539.UseVisualStyleBackColor = True
        '
        'CheckboxC540
        '
        Me.CheckboxC540.AutoSize = True
        Me.CheckboxC540.Location = New System.Drawing.Point(98, 375)
        Me.CheckboxC540.Name = "CheckboxC540"
        Me.CheckboxC540.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC540.TabIndex = 4927
        Me.CheckboxC540.UseVisualStyleBackColor = True
        '
        'CheckboxC541
        '
        Me.CheckboxC541.AutoSize = True
        Me.CheckboxC541.Location = New System.Drawing.Point(113, 375)
        Me.CheckboxC541.Name = "CheckboxC541"
        Me.CheckboxC541.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC541.TabIndex = 4926
        Me.CheckboxC541.UseVisualStyleBackColor = True
        '
        'CheckboxC542
        '
        Me.CheckboxC542.AutoSize = True
        Me.CheckboxC542.Location = New System.Drawing.Point(187, 375)
        Me.CheckboxC542.Name = "CheckboxC542"
        Me.CheckboxC542.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC542.TabIndex = 4925
        Me.CheckboxC542.UseVisualStyleBackColor = True
        '
        'CheckboxC543
        '
        Me.CheckboxC543.AutoSize = True
        Me.CheckboxC543.Location = New System.Drawing.Point(202, 375)
        Me.CheckboxC543.Name = "CheckboxC543"
        Me.CheckboxC543.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC543.TabIndex = 4924
        Me.CheckboxC543.UseVisualStyleBackColor = True
        '
        'CheckboxC544
        '
        Me.CheckboxC544.AutoSize = True
        Me.CheckboxC544.Location = New System.Drawing.Point(217, 375)
        Me.CheckboxC544.Name = "CheckboxC544"
        Me.CheckboxC544.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC544.TabIndex = 4923
        Me.CheckboxC544.UseVisualStyleBackColor = True
        '
        'CheckboxC545
        '
        Me.CheckboxC545.AutoSize = True
        Me.CheckboxC545.Location = New System.Drawing.Point(232, 375)
        Me.CheckboxC545.Name = "CheckboxC545"
        Me.CheckboxC545.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC545.TabIndex = 4922
        Me.CheckboxC545.UseVisualStyleBackColor = True
        '
        'CheckboxC546
        '
        Me.CheckboxC546.AutoSize = True
        Me.CheckboxC546.Location = New System.Drawing.Point(247, 375)
        Me.CheckboxC546.Name = "CheckboxC546"
        Me.CheckboxC546.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC546.TabIndex = 4921
        Me.CheckboxC546.UseVisualStyleBackColor = True
        '
        'CheckboxC547
        '
        Me.CheckboxC547.AutoSize = True
        Me.CheckboxC547.Location = New System.Drawing.Point(262, 375)
        Me.CheckboxC547.Name = "CheckboxC547"
        Me.CheckboxC547.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC547.TabIndex = 4920
        Me.CheckboxC547.UseVisualStyleBackColor = True
        '
        'CheckboxC548
        '
        Me.CheckboxC548.AutoSize = True
        Me.CheckboxC548.Location = New System.Drawing.Point(277, 375)
        Me.CheckboxC548.Name = "CheckboxC548"
        Me.CheckboxC548.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC548.TabIndex = 4919
        Me.CheckboxC548.UseVisualStyleBackColor = True
        '
        'CheckboxC570
        '
        Me.CheckboxC570.AutoSize = True
        Me.CheckboxC570.Location = New System.Drawing.Point(782, 375)
        Me.CheckboxC570.Name = "CheckboxC570"
        Me.CheckboxC570.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC570.TabIndex = 4897
        Me.CheckboxC570.UseVisualStyleBackColor = True
        '
        'CheckboxC571
        '
        Me.CheckboxC571.AutoSize = True
        Me.CheckboxC571.Location = New System.Drawing.Point(797, 375)
        Me.CheckboxC571.Name = "CheckboxC571"
        Me.CheckboxC571.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC571.TabIndex = 4896
        Me.CheckboxC571.UseVisualStyleBackColor = True
        '
        'CheckboxC572
        '
        Me.CheckboxC572.AutoSize = True
        Me.CheckboxC572.Location = New System.Drawing.Point(812, 375)
        Me.CheckboxC572.Name = "CheckboxC572"
        Me.CheckboxC572.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC572.TabIndex = 4895
        Me.CheckboxC572.UseVisualStyleBackColor = True
        '
        'CheckboxC578
        '
        Me.CheckboxC578.AutoSize = True
        Me.CheckboxC578.Location = New System.Drawing.Point(2, 390)
        Me.CheckboxC578.Name = "CheckboxC578"
        Me.CheckboxC578.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC578.TabIndex = 4893
        Me.CheckboxC578.UseVisualStyleBackColor = True
        '
        'CheckboxC579
        '
        Me.CheckboxC579.AutoSize = True
        Me.CheckboxC579.Location = New System.Drawing.Point(17, 390)
        Me.CheckboxC579.Name = "CheckboxC579"
        Me.CheckboxC579.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC579.TabIndex = 4892
        Me.CheckboxC579.UseVisualStyleBackColor = True
        '
        'CheckboxC580
        '
        Me.CheckboxC580.AutoSize = True
        Me.CheckboxC580.Location = New System.Drawing.Point(32, 390)
        Me.CheckboxC580.Name = "CheckboxC580"
        Me.CheckboxC580.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC580.TabIndex = 4891
        Me.CheckboxC580.UseVisualStyleBackColor = True
        '
        'CheckboxC581
        '
        Me.CheckboxC581.AutoSize = True
        Me.CheckboxC581.Location = New System.Drawing.Point(50, 390)
        Me.CheckboxC581.Name = "CheckboxC581"
        Me.CheckboxC581.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC581.TabIndex = 4890
        Me.CheckboxC581.UseVisualStyleBackColor = True
        '
        'CheckboxC582
        '
        Me.CheckboxC582.AutoSize = True
        Me.CheckboxC582.Location = New System.Drawing.Point(65, 390)
        Me.CheckboxC582.Name = "CheckboxC582"
        Me.CheckboxC582.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC582.TabIndex = 4889
        Me.CheckboxC582.UseVisualStyleBackColor = True
        '
        'CheckboxC583
        '
        Me.CheckboxC583.AutoSize = True
        Me.CheckboxC583.Location = New System.Drawing.Point(83, 390)
        Me.CheckboxC583.Name = "CheckboxC583"
        Me.CheckboxC583.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC583.TabIndex = 4888
        Me.CheckboxC583.UseVisualStyleBackColor = True
        '
        'CheckboxC584
        '
        Me.CheckboxC584.AutoSize = True
        Me.CheckboxC584.Location = New System.Drawing.Point(98, 390)
        Me.CheckboxC584.Name = "CheckboxC584"
        Me.CheckboxC584.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC584.TabIndex = 4887
        Me.CheckboxC584.UseVisualStyleBackColor = True
        '
        'CheckboxC585
        '
        Me.CheckboxC585.AutoSize = True
        Me.CheckboxC585.Location = New System.Drawing.Point(113, 390)
        Me.CheckboxC585.Name = "CheckboxC585"
        Me.CheckboxC585.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC585.TabIndex = 4886
        Me.CheckboxC585.UseVisualStyleBackColor = True
        '
        'CheckboxC586
        '
        Me.CheckboxC586.AutoSize = True
        Me.CheckboxC586.Location = New System.Drawing.Point(187, 390)
        Me.CheckboxC586.Name = "CheckboxC586"
        Me.CheckboxC586.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC586.TabIndex = 4885
        Me.CheckboxC586.UseVisualStyleBackColor = True
        '
        'CheckboxC587
        '
        Me.CheckboxC587.AutoSize = True
        Me.CheckboxC587.Location = New System.Drawing.Point(202, 390)
        Me.CheckboxC587.Name = "CheckboxC587"
        Me.CheckboxC587.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC587.TabIndex = 4884
        Me.CheckboxC587.UseVisualStyleBackColor = True
        '
        'CheckboxC588
        '
        Me.CheckboxC588.AutoSize = True
        Me.CheckboxC588.Location = New System.Drawing.Point(217, 390)
        Me.CheckboxC588.Name = "CheckboxC588"
        Me.CheckboxC588.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC588.TabIndex = 4883
        Me.CheckboxC588.UseVisualStyleBackColor = True
        '
        'CheckboxC589
        '
        Me.CheckboxC589.AutoSize = True
        Me.CheckboxC589.Location = New System.Drawing.Point(232, 390)
        Me.CheckboxC589.Name = "CheckboxC589"
        Me.CheckboxC589.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC589.TabIndex = 4882
        Me.CheckboxC589.UseVisualStyleBackColor = True
        '
        'CheckboxC590
        '
        Me.CheckboxC590.AutoSize = True
        Me.CheckboxC590.Location = New System.Drawing.Point(247, 390)
        Me.CheckboxC590.Name = "CheckboxC590"
        Me.CheckboxC590.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC590.TabIndex = 4881
        Me.CheckboxC590.UseVisualStyleBackColor = True
        '
        'CheckboxC591
        '
        Me.CheckboxC591.AutoSize = True
        Me.CheckboxC591.Location = New System.Drawing.Point(262, 390)
        Me.CheckboxC591.Name = "CheckboxC591"
        Me.CheckboxC591.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC591.TabIndex = 4880
        Me.CheckboxC591.UseVisualStyleBackColor = True
        '
        'CheckboxC592
        '
        Me.CheckboxC592.AutoSize = True
        Me.CheckboxC592.Location = New System.Drawing.Point(277, 390)
    End Sub
End Class
