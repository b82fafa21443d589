Partial Class Form35
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'CheckboxC239
        '
        Me.CheckboxC239.Location = New System.Drawing.Point(296, 234)
        Me.CheckboxC239.Name = "CheckboxC239"
        Me.CheckboxC239.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC239.TabIndex = 241
        Me.CheckboxC239.UseVisualStyleBackColor = True
        '
        'CheckboxC240
        '
        Me.CheckboxC240.AutoSize = True
        Me.CheckboxC240.Location = New System.Drawing.Point(316, 234)
        Me.CheckboxC240.Name = "CheckboxC240"
        Me.CheckboxC240.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC240.TabIndex = 240
        Me.CheckboxC240.UseVisualStyleBackColor = True
        '
        'CheckboxC241
        '
        Me.CheckboxC241.AutoSize = True
        Me.CheckboxC241.Location = New System.Drawing.Point(336, 234)
        Me.CheckboxC241.Name = "CheckboxC241"
        Me.CheckboxC241.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC241.TabIndex = 239
        Me.CheckboxC241.UseVisualStyleBackColor = True
        '
        'CheckboxC242
        '
        Me.CheckboxC242.AutoSize = True
        Me.CheckboxC242.Location = New System.Drawing.Point(356, 234)
        Me.CheckboxC242.Name = "CheckboxC242"
        Me.CheckboxC242.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC242.TabIndex = 238
        Me.CheckboxC242.UseVisualStyleBackColor = True
        '
        'CheckboxC243
        '
        Me.CheckboxC243.AutoSize = True
        Me.CheckboxC243.Location = New System.Drawing.Point(376, 234)
        Me.CheckboxC243.Name = "CheckboxC243"
        Me.CheckboxC243.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC243.TabIndex = 237
        Me.CheckboxC243.UseVisualStyleBackColor = True
        '
        'CheckboxC244
        '
        Me.CheckboxC244.AutoSize = True
        Me.CheckboxC244.Location = New System.Drawing.Point(396, 234)
        Me.CheckboxC244.Name = "CheckboxC244"
        Me.CheckboxC244.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC244.TabIndex = 236
        Me.CheckboxC244.UseVisualStyleBackColor = True
        '
        'CheckboxC245
        '
        Me.CheckboxC245.AutoSize = True
        Me.CheckboxC245.Location = New System.Drawing.Point(426, 234)
        Me.CheckboxC245.Name = "CheckboxC245"
        Me.CheckboxC245.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC245.TabIndex = 235
        Me.CheckboxC245.UseVisualStyleBackColor = True
        '
        'CheckboxC246
        '
        Me.CheckboxC246.AutoSize = True
        Me.CheckboxC246.Location = New System.Drawing.Point(446, 234)
        Me.CheckboxC246.Name = "CheckboxC246"
        Me.CheckboxC246.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC246.TabIndex = 234
        Me.CheckboxC246.UseVisualStyleBackColor = True
        '
        'CheckboxC247
        '
        Me.CheckboxC247.AutoSize = True
        Me.CheckboxC247.Location = New System.Drawing.Point(466, 234)
        Me.CheckboxC247.Name = "CheckboxC247"
        Me.CheckboxC247.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC247.TabIndex = 233
        Me.CheckboxC247.UseVisualStyleBackColor = True
        '
        'CheckboxC248
        '
        Me.CheckboxC248.AutoSize = True
        Me.CheckboxC248.Location = New System.Drawing.Point(486, 234)
        Me.CheckboxC248.Name = "CheckboxC248"
        Me.CheckboxC248.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC248.TabIndex = 232
        Me.CheckboxC248.UseVisualStyleBackColor = True
        '
        'CheckboxC249
        '
        Me.CheckboxC249.AutoSize = True
        Me.CheckboxC249.Location = New System.Drawing.Point(506, 234)
        Me.CheckboxC249.Name = "CheckboxC249"
        Me.CheckboxC249.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC249.TabIndex = 231
        Me.CheckboxC249.UseVisualStyleBackColor = True
        '
        'CheckboxC250
        '
        Me.CheckboxC250.AutoSize = True
        Me.CheckboxC250.Location = New System.Drawing.Point(526, 234)
        Me.CheckboxC250.Name = "CheckboxC250"
        Me.CheckboxC250.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC250.TabIndex = 230
        Me.CheckboxC250.UseVisualStyleBackColor = True
        '
        'CheckboxC251
        '
        Me.CheckboxC251.AutoSize = True
        Me.CheckboxC251.Location = New System.Drawing.Point(546, 234)
        Me.CheckboxC251.Name = "CheckboxC251"
        Me.CheckboxC251.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC251.TabIndex = 229
        Me.CheckboxC251.UseVisualStyleBackColor = True
        '
        'CheckboxC252
        '
        Me.CheckboxC252.AutoSize = True
        Me.CheckboxC252.Location = New System.Drawing.Point(566, 234)
        Me.CheckboxC252.Name = "CheckboxC252"
        Me.CheckboxC252.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC252.TabIndex = 228
        Me.CheckboxC252.UseVisualStyleBackColor = True
        '
        'CheckboxC253
        '
        Me.CheckboxC253.AutoSize = True
        Me.CheckboxC253.Location = New System.Drawing.Point(586, 234)
        Me.CheckboxC253.Name = "CheckboxC253"
        Me.CheckboxC253.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC253.TabIndex = 227
        Me.CheckboxC253.UseVisualStyleBackColor = True
        '
        'CheckboxC254
        '
        Me.CheckboxC254.AutoSize = True
        Me.CheckboxC254.Location = New System.Drawing.Point(606, 234)
        Me.CheckboxC254.Name = "CheckboxC254"
        Me.CheckboxC254.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC254.TabIndex = 226
        Me.CheckboxC254.UseVisualStyleBackColor = True
        '
        'CheckboxC255
        '
        Me.CheckboxC255.AutoSize = True
        Me.CheckboxC255.Location = New System.Drawing.Point(629, 234)
        Me.CheckboxC255.Name = "CheckboxC255"
        Me.CheckboxC255.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC255.TabIndex = 225
        Me.CheckboxC255.UseVisualStyleBackColor = True
        '
        'CheckboxC256
        '
        Me.CheckboxC256.AutoSize = True
        Me.CheckboxC256.Location = New System.Drawing.Point(647, 223)
        Me.CheckboxC256.Name = "CheckboxC256"
        Me.CheckboxC256.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC256.TabIndex = 224
        Me.CheckboxC256.UseVisualStyleBackColor = True
        Me.CheckboxC256.Visible = False
        '
        'CheckboxC193
        '
        Me.CheckboxC193.AutoSize = True
        Me.CheckboxC193.Location = New System.Drawing.Point(3, 264)
        Me.CheckboxC193.Name = "CheckboxC193"
        Me.CheckboxC193.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC193.TabIndex = 223
        Me.CheckboxC193.UseVisualStyleBackColor = True
        '
        'CheckboxC194
        '
        Me.CheckboxC194.AutoSize = True
        Me.CheckboxC194.Location = New System.Drawing.Point(23, 264)
        Me.CheckboxC194.Name = "CheckboxC194"
        Me.CheckboxC194.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC194.TabIndex = 222
        Me.CheckboxC194.UseVisualStyleBackColor = True
        '
        'CheckboxC195
        '
        Me.CheckboxC195.AutoSize = True
        Me.CheckboxC195.Location = New System.Drawing.Point(43, 264)
        Me.CheckboxC195.Name = "CheckboxC195"
        Me.CheckboxC195.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC195.TabIndex = 221
        Me.CheckboxC195.UseVisualStyleBackColor = True
        '
        'CheckboxC196
        '
        Me.CheckboxC196.AutoSize = True
        Me.CheckboxC196.Location = New System.Drawing.Point(63, 264)
        Me.CheckboxC196.Name = "CheckboxC196"
        Me.CheckboxC196.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC196.TabIndex = 220
        Me.CheckboxC196.UseVisualStyleBackColor = True
        '
        'CheckboxC197
        '
        Me.CheckboxC197.AutoSize = True
        Me.CheckboxC197.Location = New System.Drawing.Point(83, 264)
        Me.CheckboxC197.Name = "CheckboxC197"
        Me.CheckboxC197.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC197.TabIndex = 219
        Me.CheckboxC197.UseVisualStyleBackColor = True
        '
        'CheckboxC198
        '
        Me.CheckboxC198.AutoSize = True
        Me.CheckboxC198.Location = New System.Drawing.Point(103, 264)
        Me.CheckboxC198.Name = "CheckboxC198"
        Me.CheckboxC198.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC198.TabIndex = 218
        Me.CheckboxC198.UseVisualStyleBackColor = True
        '
        'CheckboxC199
        '
        Me.CheckboxC199.AutoSize = True
        Me.CheckboxC199.Location = New System.Drawing.Point(123, 264)
        Me.CheckboxC199.Name = "CheckboxC199"
        Me.CheckboxC199.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC199.TabIndex = 217
        Me.CheckboxC199.UseVisualStyleBackColor = True
        '
        'CheckboxC200
        '
        Me.CheckboxC200.AutoSize = True
        Me.CheckboxC200.Location = New System.Drawing.Point(143, 264)
        Me.CheckboxC200.Name = "CheckboxC200"
        Me.CheckboxC200.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC200.TabIndex = 216
        Me.CheckboxC200.UseVisualStyleBackColor = True
        '
        'CheckboxC201
        '
        Me.CheckboxC201.AutoSize = True
        Me.CheckboxC201.Location = New System.Drawing.Point(163, 264)
        Me.CheckboxC201.Name = "CheckboxC201"
        Me.CheckboxC201.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC201.TabIndex = 215
        Me.CheckboxC201.UseVisualStyleBackColor = True
        '
        'CheckboxC202
        '
        Me.CheckboxC202.AutoSize = True
        Me.CheckboxC202.Location = New System.Drawing.Point(183, 264)
        Me.CheckboxC202.Name = "CheckboxC202"
        Me.CheckboxC202.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC202.TabIndex = 214
        Me.CheckboxC202.UseVisualStyleBackColor = True
        '
        'CheckboxC203
        '
        Me.CheckboxC203.AutoSize = True
        Me.CheckboxC203.Location = New System.Drawing.Point(216, 264)
        Me.CheckboxC203.Name = "CheckboxC203"
        Me.CheckboxC203.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC203.TabIndex = 213
        Me.CheckboxC203.UseVisualStyleBackColor = True
        '
        'CheckboxC204
        '
        Me.CheckboxC204.AutoSize = True
        Me.CheckboxC204.Location = New System.Drawing.Point(236, 264)
        Me.CheckboxC204.Name = "CheckboxC204"
        Me.CheckboxC204.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC204.TabIndex = 212
        Me.CheckboxC204.UseVisualStyleBackColor = True
        '
        'CheckboxC205
        '
        Me.CheckboxC205.AutoSize = True
        Me.CheckboxC205.Location = New System.Drawing.Point(256, 264)
        Me.CheckboxC205.Name = "CheckboxC205"
        Me.CheckboxC205.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC205.TabIndex = 211
        Me.CheckboxC205.UseVisualStyleBackColor = True
        '
        'CheckboxC206
        '
        Me.CheckboxC206.AutoSize = True
        Me.CheckboxC206.Location = New System.Drawing.Point(276, 264)
        Me.CheckboxC206.Name = "CheckboxC206"
        Me.CheckboxC206.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC206.TabIndex = 210
        Me.CheckboxC206.UseVisualStyleBackColor = True
        '
        'CheckboxC207
        '
        Me.CheckboxC207.AutoSize = True
        Me.CheckboxC207.Location = New System.Drawing.Point(296, 264)
        Me.CheckboxC207.Name = "CheckboxC207"
        Me.CheckboxC207.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC207.TabIndex = 209
        Me.CheckboxC207.UseVisualStyleBackColor = True
        '
        'CheckboxC208
        '
        Me.CheckboxC208.AutoSize = True
        Me.CheckboxC208.Location = New System.Drawing.Point(316, 264)
        Me.CheckboxC208.Name = "CheckboxC208"
        Me.CheckboxC208.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC208.TabIndex = 208
        Me.CheckboxC208.UseVisualStyleBackColor = True
        '
        'CheckboxC209
        '
        Me.CheckboxC209.AutoSize = True
        Me.CheckboxC209.Location = New System.Drawing.Point(336, 264)
        Me.CheckboxC209.Name = "CheckboxC209"
        Me.CheckboxC209.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC209.TabIndex = 207
        Me.CheckboxC209.UseVisualStyleBackColor = True
        '
        'CheckboxC210
        '
        Me.CheckboxC210.AutoSize = True
        Me.CheckboxC210.Location = New System.Drawing.Point(356, 264)
        Me.CheckboxC210.Name = "CheckboxC210"
        Me.CheckboxC210.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC210.TabIndex = 206
        Me.CheckboxC210.UseVisualStyleBackColor = True
        '
        'CheckboxC211
        '
        Me.CheckboxC211.AutoSize = True
        Me.CheckboxC211.Location = New System.Drawing.Point(376, 264)
        Me.CheckboxC211.Name = "CheckboxC211"
        Me.CheckboxC211.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC211.TabIndex = 205
        Me.CheckboxC211.UseVisualStyleBackColor = True
        '
        'CheckboxC212
        '
        Me.CheckboxC212.AutoSize = True
        Me.CheckboxC212.Location = New System.Drawing.Point(396, 264)
        Me.CheckboxC212.Name = "CheckboxC212"
        Me.CheckboxC212.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC212.TabIndex = 204
        Me.CheckboxC212.UseVisualStyleBackColor = True
        '
        'CheckboxC213
        '
        Me.CheckboxC213.AutoSize = True
        Me.CheckboxC213.Location = New System.Drawing.Point(426, 264)
        Me.CheckboxC213.Name = "CheckboxC213"
        Me.CheckboxC213.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC213.TabIndex = 203
        Me.CheckboxC213.UseVisualStyleBackColor = True
        '
        'CheckboxC214
        '
        Me.CheckboxC214.AutoSize = True
        Me.CheckboxC214.Location = New System.Drawing.Point(446, 264)
        Me.CheckboxC214.Name = "CheckboxC214"
        Me.CheckboxC214.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC214.TabIndex = 202
        Me.CheckboxC214.UseVisualStyleBackColor = True
        '
        'CheckboxC215
        '
        Me.CheckboxC215.AutoSize = True
        Me.CheckboxC215.Location = New System.Drawing.Point(466, 264)
        Me.CheckboxC215.Name = "CheckboxC215"
        Me.CheckboxC215.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC215.TabIndex = 201
        Me.CheckboxC215.UseVisualStyleBackColor = True
        '
        'CheckboxC216
        '
        Me.CheckboxC216.AutoSize = True
        Me.CheckboxC216.Location = New System.Drawing.Point(486, 264)
        Me.CheckboxC216.Name = "CheckboxC216"
        Me.CheckboxC216.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC216.TabIndex = 200
        Me.CheckboxC216.UseVisualStyleBackColor = True
        '
        'CheckboxC217
        '
        Me.CheckboxC217.AutoSize = True
        Me.CheckboxC217.Location = New System.Drawing.Point(506, 264)
        Me.CheckboxC217.Name = "CheckboxC217"
        Me.CheckboxC217.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC217.TabIndex = 199
        Me.CheckboxC217.UseVisualStyleBackColor = True
        '
        'CheckboxC218
        '
        Me.CheckboxC218.AutoSize = True
        Me.CheckboxC218.Location = New System.Drawing.Point(526, 264)
        Me.CheckboxC218.Name = "CheckboxC218"
        Me.CheckboxC218.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC218.TabIndex = 198
        Me.CheckboxC218.UseVisualStyleBackColor = True
        '
        'CheckboxC219
        '
        Me.CheckboxC219.AutoSize = True
        Me.CheckboxC219.Location = New System.Drawing.Point(546, 264)
        Me.CheckboxC219.Name = "CheckboxC219"
        Me.CheckboxC219.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC219.TabIndex = 197
        Me.CheckboxC219.UseVisualStyleBackColor = True
        '
        'CheckboxC220
        '
        Me.CheckboxC220.AutoSize = True
        Me.CheckboxC220.Location = New System.Drawing.Point(566, 264)
        Me.CheckboxC220.Name = "CheckboxC220"
        Me.CheckboxC220.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC220.TabIndex = 196
        Me.CheckboxC220.UseVisualStyleBackColor = True
        '
        'CheckboxC221
        '
        Me.CheckboxC221.AutoSize = True
        Me.CheckboxC221.Location = New System.Drawing.Point(586, 264)
        Me.CheckboxC221.Name = "CheckboxC221"
        Me.CheckboxC221.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC221.TabIndex = 195
        Me.CheckboxC221.UseVisualStyleBackColor = True
        '
        'CheckboxC222
        '
        Me.CheckboxC222.AutoSize = True
        Me.CheckboxC222.Location = New System.Drawing.Point(606, 264)
        Me.CheckboxC222.Name = "CheckboxC222"
        Me.CheckboxC222.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC222.TabIndex = 194
        Me.CheckboxC222.UseVisualStyleBackColor = True
        '
        'CheckboxC223
        '
        Me.CheckboxC223.AutoSize = True
        Me.CheckboxC223.Location = New System.Drawing.Point(629, 264)
        Me.CheckboxC223.Name = "CheckboxC223"
        Me.CheckboxC223.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC223.TabIndex = 193
        Me.CheckboxC223.UseVisualStyleBackColor = True
        '
        'CheckboxC224
        '
        Me.CheckboxC224.AutoSize = True
        Me.CheckboxC224.Location = New System.Drawing.Point(647, 251)
        Me.CheckboxC224.Name = "CheckboxC224"
        Me.CheckboxC224.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC224.TabIndex = 192
        Me.CheckboxC224.UseVisualStyleBackColor = True
        Me.CheckboxC224.Visible = False
        '
        'CheckboxC161
        '
        Me.CheckboxC161.AutoSize = True
        Me.CheckboxC161.Location = New System.Drawing.Point(3, 297)
        Me.CheckboxC161.Name = "CheckboxC161"
        Me.CheckboxC161.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC161.TabIndex = 191
        Me.CheckboxC161.UseVisualStyleBackColor = True
        '
        'CheckboxC162
        '
        Me.CheckboxC162.AutoSize = True
        Me.CheckboxC162.Location = New System.Drawing.Point(23, 297)
        Me.CheckboxC162.Name = "CheckboxC162"
        Me.CheckboxC162.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC162.TabIndex = 190
        Me.CheckboxC162.UseVisualStyleBackColor = True
        '
        'CheckboxC163
        '
        Me.CheckboxC163.AutoSize = True
        Me.CheckboxC163.Location = New System.Drawing.Point(43, 297)
        Me.CheckboxC163.Name = "CheckboxC163"
        Me.CheckboxC163.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC163.TabIndex = 189
        Me.CheckboxC163.UseVisualStyleBackColor = True
        '
        'CheckboxC164
        '
        Me.CheckboxC164.AutoSize = True
        Me.CheckboxC164.Location = New System.Drawing.Point(63, 297)
        Me.CheckboxC164.Name = "CheckboxC164"
        Me.CheckboxC164.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC164.TabIndex = 188
        Me.CheckboxC164.UseVisualStyleBackColor = True
        '
        'CheckboxC165
        '
        Me.CheckboxC165.AutoSize = True
        Me.CheckboxC165.Location = New System.Drawing.Point(83, 297)
        Me.CheckboxC165.Name = "CheckboxC165"
        Me.CheckboxC165.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC165.TabIndex = 187
        Me.CheckboxC165.UseVisualStyleBackColor = True
        '
        'CheckboxC166
        '
        Me.CheckboxC166.AutoSize = True
        Me.CheckboxC166.Location = New System.Drawing.Point(103, 297)
        Me.CheckboxC166.Name = "CheckboxC166"
        Me.CheckboxC166.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC166.TabIndex = 186
        Me.CheckboxC166.UseVisualStyleBackColor = True
        '
        'CheckboxC167
        '
        Me.CheckboxC167.AutoSize = True
        Me.CheckboxC167.Location = New System.Drawing.Point(123, 297)
        Me.CheckboxC167.Name = "CheckboxC167"
        Me.CheckboxC167.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC167.TabIndex = 185
        Me.CheckboxC167.UseVisualStyleBackColor = True
        '
        'CheckboxC168
        '
        Me.CheckboxC168.AutoSize = True
        Me.CheckboxC168.Location = New System.Drawing.Point(143, 297)
        Me.CheckboxC168.Name = "CheckboxC168"
        Me.CheckboxC168.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC168.TabIndex = 184
        Me.CheckboxC168.UseVisualStyleBackColor = True
        '
        'CheckboxC169
        '
        Me.CheckboxC169.AutoSize = True
        Me.CheckboxC169.Location = New System.Drawing.Point(163, 297)
        Me.CheckboxC169.Name = "CheckboxC169"
        Me.CheckboxC169.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC169.TabIndex = 183
        Me.CheckboxC169.UseVisualStyleBackColor = True
        '
        'CheckboxC170
        '
        Me.CheckboxC170.AutoSize = True
        Me.CheckboxC170.Location = New System.Drawing.Point(183, 297)
        Me.CheckboxC170.Name = "CheckboxC170"
        Me.CheckboxC170.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC170.TabIndex = 182
        Me.CheckboxC170.UseVisualStyleBackColor = True
        '
        'CheckboxC171
        '
        Me.CheckboxC171.AutoSize = True
        Me.CheckboxC171.Location = New System.Drawing.Point(216, 297)
        Me.CheckboxC171.Name = "CheckboxC171"
        Me.CheckboxC171.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC171.TabIndex = 181
        Me.CheckboxC171.UseVisualStyleBackColor = True
        '
        'CheckboxC172
        '
        Me.CheckboxC172.AutoSize = True
        Me.CheckboxC172.Location = New System.Drawing.Point(236, 297)
        Me.CheckboxC172.Name = "CheckboxC172"
        Me.CheckboxC172.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC172.TabIndex = 180
        Me.CheckboxC172.UseVisualStyleBackColor = True
        '
        'CheckboxC173
        '
        Me.CheckboxC173.AutoSize = True
        Me.CheckboxC173.Location = New System.Drawing.Point(256, 297)
        Me.CheckboxC173.Name = "CheckboxC173"
        Me.CheckboxC173.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC173.TabIndex = 179
        Me.CheckboxC173.UseVisualStyleBackColor = True
        '
        'CheckboxC174
        '
        Me.CheckboxC174.AutoSize = True
        Me.CheckboxC174.Location = New System.Drawing.Point(276, 297)
        Me.CheckboxC174.Name = "CheckboxC174"
        Me.CheckboxC174.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC174.TabIndex = 178
        Me.CheckboxC174.UseVisualStyleBackColor = True
        '
        'CheckboxC175
        '
        Me.CheckboxC175.AutoSize = True
        Me.CheckboxC175.Location = New System.Drawing.Point(296, 297)
        Me.CheckboxC175.Name = "CheckboxC175"
        Me.CheckboxC175.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC175.TabIndex = 177
        Me.CheckboxC175.UseVisualStyleBackColor = True
        '
        'CheckboxC176
        '
        Me.CheckboxC176.AutoSize = True
        Me.CheckboxC176.Location = New System.Drawing.Point(316, 297)
        Me.CheckboxC176.Name = "CheckboxC176"
        Me.CheckboxC176.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC176.TabIndex = 176
        Me.CheckboxC176.UseVisualStyleBackColor = True
        '
        'CheckboxC177
        '
        Me.CheckboxC177.AutoSize = True
        Me.CheckboxC177.Location = New System.Drawing.Point(336, 297)
        Me.CheckboxC177.Name = "CheckboxC177"
        Me.CheckboxC177.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC177.TabIndex = 175
        Me.CheckboxC177.UseVisualStyleBackColor = True
        '
        'CheckboxC178
        '
        Me.CheckboxC178.AutoSize = True
        Me.CheckboxC178.Location = New System.Drawing.Point(356, 297)
        Me.CheckboxC178.Name = "CheckboxC178"
        Me.CheckboxC178.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC178.TabIndex = 174
        Me.CheckboxC178.UseVisualStyleBackColor = True
        '
        'CheckboxC179
        '
        Me.CheckboxC179.AutoSize = True
        Me.CheckboxC179.Location = New System.Drawing.Point(376, 297)
        Me.CheckboxC179.Name = "CheckboxC179"
        Me.CheckboxC179.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC179.TabIndex = 173
        Me.CheckboxC179.UseVisualStyleBackColor = True
        '
        'CheckboxC180
        '
        Me.CheckboxC180.AutoSize = True
        Me.CheckboxC180.Location = New System.Drawing.Point(396, 297)
        Me.CheckboxC180.Name = "CheckboxC180"
        Me.CheckboxC180.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC180.TabIndex = 172
        Me.CheckboxC180.UseVisualStyleBackColor = True
        '
        'CheckboxC181
        '
        Me.CheckboxC181.AutoSize = True
        Me.CheckboxC181.Location = New System.Drawing.Point(426, 297)
        Me.CheckboxC181.Name = "CheckboxC181"
        Me.CheckboxC181.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC181.TabIndex = 171
        Me.CheckboxC181.UseVisualStyleBackColor = True
        '
        'CheckboxC182
        '
        Me.CheckboxC182.AutoSize = True
        Me.CheckboxC182.Location = New System.Drawing.Point(446, 297)
        Me.CheckboxC182.Name = "CheckboxC182"
        Me.CheckboxC182.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC182.TabIndex = 170
        Me.CheckboxC182.UseVisualStyleBackColor = True
        '
        'CheckboxC183
        '
        Me.CheckboxC183.AutoSize = True
        Me.CheckboxC183.Location = New System.Drawing.Point(466, 297)
        Me.CheckboxC183.Name = "CheckboxC183"
        Me.CheckboxC183.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC183.TabIndex = 169
        Me.CheckboxC183.UseVisualStyleBackColor = True
        '
        'CheckboxC184
        '
        Me.CheckboxC184.AutoSize = True
        Me.CheckboxC184.Location = New System.Drawing.Point(486, 297)
        Me.CheckboxC184.Name = "CheckboxC184"
        Me.CheckboxC184.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC184.TabIndex = 168
        Me.CheckboxC184.UseVisualStyleBackColor = True
        '
        'CheckboxC185
        '
        Me.CheckboxC185.AutoSize = True
        Me.CheckboxC185.Location = New System.Drawing.Point(506, 297)
        Me.CheckboxC185.Name = "CheckboxC185"
        Me.CheckboxC185.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC185.TabIndex = 167
        Me.CheckboxC185.UseVisualStyleBackColor = True
        '
        'CheckboxC186
        '
        Me.CheckboxC186.AutoSize = True
        Me.CheckboxC186.Location = New System.Drawing.Point(526, 297)
        Me.CheckboxC186.Name = "CheckboxC186"
        Me.CheckboxC186.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC186.TabIndex = 166
        Me.CheckboxC186.UseVisualStyleBackColor = True
        '
        'CheckboxC187
        '
        Me.CheckboxC187.AutoSize = True
        Me.CheckboxC187.Location = New System.Drawing.Point(546, 297)
        Me.CheckboxC187.Name = "CheckboxC187"
        Me.CheckboxC187.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC187.TabIndex = 165
        Me.CheckboxC187.UseVisualStyleBackColor = True
        '
        'CheckboxC188
        '
        Me.CheckboxC188.AutoSize = True
        Me.CheckboxC188.Location = New System.Drawing.Point(566, 297)
        Me.CheckboxC188.Name = "CheckboxC188"
        Me.CheckboxC188.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC188.TabIndex = 164
        Me.CheckboxC188.UseVisualStyleBackColor = True
        '
        'CheckboxC189
        '
        Me.CheckboxC189.AutoSize = True
        Me.CheckboxC189.Location = New System.Drawing.Point(586, 297)
        Me.CheckboxC189.Name = "CheckboxC189"
        Me.CheckboxC189.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC189.TabIndex = 163
        Me.CheckboxC189.UseVisualStyleBackColor = True
        '
        'CheckboxC190
        '
        Me.CheckboxC190.AutoSize = True
        Me.CheckboxC190.Location = New System.Drawing.Point(606, 297)
        Me.CheckboxC190.Name = "CheckboxC190"
        Me.CheckboxC190.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC190.TabIndex = 162
        Me.CheckboxC190.UseVisualStyleBackColor = True
        '
        'CheckboxC191
        '
        Me.CheckboxC191.AutoSize = True
        Me.CheckboxC191.Location = New System.Drawing.Point(629, 297)
        Me.CheckboxC191.Name = "CheckboxC191"
        Me.CheckboxC191.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC191.TabIndex = 161
        Me.CheckboxC191.UseVisualStyleBackColor = True
        '
        'CheckboxC192
        '
        Me.CheckboxC192.AutoSize = True
        Me.CheckboxC192.Location = New System.Drawing.Point(647, 281)
        Me.CheckboxC192.Name = "CheckboxC192"
        Me.CheckboxC192.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC192.TabIndex = 160
        Me.CheckboxC192.UseVisualStyleBackColor = True
        Me.CheckboxC192.Visible = False
        '
        'CheckboxC129
        '
        Me.CheckboxC129.AutoSize = True
        Me.CheckboxC129.Location = New System.Drawing.Point(3, 353)
        Me.CheckboxC129.Name = "CheckboxC129"
        Me.CheckboxC129.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC129.TabIndex = 159
        Me.CheckboxC129.UseVisualStyleBackColor = True
        '
        'CheckboxC130
        '
        Me.CheckboxC130.AutoSize = True
        Me.CheckboxC130.Location = New System.Drawing.Point(23, 353)
        Me.CheckboxC130.Name = "CheckboxC130"
        Me.CheckboxC130.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC130.TabIndex = 158
        Me.CheckboxC130.UseVisualStyleBackColor = True
        '
        'CheckboxC131
        '
        Me.CheckboxC131.AutoSize = True
        Me.CheckboxC131.Location = New System.Drawing.Point(43, 353)
        Me.CheckboxC131.Name = "CheckboxC131"
        Me.CheckboxC131.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC131.TabIndex = 157
        Me.CheckboxC131.UseVisualStyleBackColor = True
        '
        'CheckboxC132
        '
        Me.CheckboxC132.AutoSize = True
        Me.CheckboxC132.Location = New System.Drawing.Point(63, 353)
        Me.CheckboxC132.Name = "CheckboxC132"
        Me.CheckboxC132.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC132.TabIndex = 156
        Me.CheckboxC132.UseVisualStyleBackColor = True
        '
        'CheckboxC133
        '
        Me.CheckboxC133.AutoSize = True
        Me.CheckboxC133.Location = New System.Drawing.Point(83, 353)
        Me.CheckboxC133.Name = "CheckboxC133"
        Me.CheckboxC133.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC133.TabIndex = 155
        Me.CheckboxC133.UseVisualStyleBackColor = True
        '
        'CheckboxC134
        '
        Me.CheckboxC134.AutoSize = True
        Me.CheckboxC134.Location = New System.Drawing.Point(103, 353)
        Me.CheckboxC134.Name = "CheckboxC134"
        Me.CheckboxC134.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC134.TabIndex = 154
        Me.CheckboxC134.UseVisualStyleBackColor = True
        '
        'CheckboxC135
        '
        Me.CheckboxC135.AutoSize = True
        Me.CheckboxC135.Location = New System.Drawing.Point(123, 353)
        Me.CheckboxC135.Name = "CheckboxC135"
        Me.CheckboxC135.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC135.TabIndex = 153
        Me.CheckboxC135.UseVisualStyleBackColor = True
        '
        'CheckboxC136
        '
        Me.CheckboxC136.AutoSize = True
        Me.CheckboxC136.Location = New System.Drawing.Point(143, 353)
        Me.CheckboxC136.Name = "CheckboxC136"
        Me.CheckboxC136.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC136.TabIndex = 152
        Me.CheckboxC136.UseVisualStyleBackColor = True
        '
        'CheckboxC137
        '
        Me.CheckboxC137.AutoSize = True
        Me.CheckboxC137.Location = New System.Drawing.Point(163, 353)
        Me.CheckboxC137.Name = "CheckboxC137"
        Me.CheckboxC137.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC137.TabIndex = 151
        Me.CheckboxC137.UseVisualStyleBackColor = True
        '
        'CheckboxC138
        '
        Me.CheckboxC138.AutoSize = True
        Me.CheckboxC138.Location = New System.Drawing.Point(183, 353)
        Me.CheckboxC138.Name = "CheckboxC138"
        Me.CheckboxC138.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC138.TabIndex = 150
        Me.CheckboxC138.UseVisualStyleBackColor = True
        '
        'CheckboxC139
        '
        Me.CheckboxC139.AutoSize = True
        Me.CheckboxC139.Location = New System.Drawing.Point(203, 353)
        Me.CheckboxC139.Name = "CheckboxC139"
        Me.CheckboxC139.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC139.TabIndex = 149
        Me.CheckboxC139.UseVisualStyleBackColor = True
        '
        'CheckboxC140
        '
        Me.CheckboxC140.AutoSize = True
        Me.CheckboxC140.Location = New System.Drawing.Point(223, 353)
        Me.CheckboxC140.Name = "CheckboxC140"
        Me.CheckboxC140.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC140.TabIndex = 148
        Me.CheckboxC140.UseVisualStyleBackColor = True
        '
        'CheckboxC141
        '
        Me.CheckboxC141.AutoSize = True
        Me.CheckboxC141.Location = New System.Drawing.Point(243, 353)
        Me.CheckboxC141.Name = "CheckboxC141"
        Me.CheckboxC141.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC141.TabIndex = 147
        Me.CheckboxC141.UseVisualStyleBackColor = True
        '
        'CheckboxC142
        '
        Me.CheckboxC142.AutoSize = True
        Me.CheckboxC142.Location = New System.Drawing.Point(263, 353)
        Me.CheckboxC142.Name = "CheckboxC142"
        Me.CheckboxC142.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC142.TabIndex = 146
        Me.CheckboxC142.UseVisualStyleBackColor = True
        '
        'CheckboxC143
        '
        Me.CheckboxC143.AutoSize = True
        Me.CheckboxC143.Location = New System.Drawing.Point(283, 353)
        Me.CheckboxC143.Name = "CheckboxC143"
        Me.CheckboxC143.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC143.TabIndex = 145
        Me.CheckboxC143.UseVisualStyleBackColor = True
        '
        'CheckboxC144
        '
        Me.CheckboxC144.AutoSize = True
        Me.CheckboxC144.Location = New System.Drawing.Point(303, 353)
        Me.CheckboxC144.Name = "CheckboxC144"
        Me.CheckboxC144.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC144.TabIndex = 144
        Me.CheckboxC144.UseVisualStyleBackColor = True
        '
        'CheckboxC145
        '
        Me.CheckboxC145.AutoSize = True
        Me.CheckboxC145.Location = New System.Drawing.Point(323, 353)
        Me.CheckboxC145.Name = "CheckboxC145"
        Me.CheckboxC145.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC145.TabIndex = 143
        Me.CheckboxC145.UseVisualStyleBackColor = True
        '
        'CheckboxC146
        '
        Me.CheckboxC146.AutoSize = True
        Me.CheckboxC146.Location = New System.Drawing.Point(343, 353)
        Me.CheckboxC146.Name = "CheckboxC146"
        Me.CheckboxC146.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC146.TabIndex = 142
        Me.CheckboxC146.UseVisualStyleBackColor = True
        '
        'CheckboxC147
        '
        Me.CheckboxC147.AutoSize = True
        Me.CheckboxC147.Location = New System.Drawing.Point(363, 353)
        Me.CheckboxC147.Name = "CheckboxC147"
        Me.CheckboxC147.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC147.TabIndex = 141
        Me.CheckboxC147.UseVisualStyleBackColor = True
        '
        'CheckboxC148
        '
        Me.CheckboxC148.AutoSize = True
        Me.CheckboxC148.Location = New System.Drawing.Point(383, 353)
        Me.CheckboxC148.Name = "CheckboxC148"
        Me.CheckboxC148.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC148.TabIndex = 140
        Me.CheckboxC148.UseVisualStyleBackColor = True
        '
        'CheckboxC149
        '
        Me.CheckboxC149.AutoSize = True
        Me.CheckboxC149.Location = New System.Drawing.Point(404, 317)
        Me.CheckboxC149.Name = "CheckboxC149"
        Me.CheckboxC149.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC149.TabIndex = 139
        Me.CheckboxC149.UseVisualStyleBackColor = True
        Me.CheckboxC149.Visible = False
        '
        'CheckboxC150
        '
        Me.CheckboxC150.AutoSize = True
        Me.CheckboxC150.Location = New System.Drawing.Point(424, 317)
        Me.CheckboxC150.Name = "CheckboxC150"
        Me.CheckboxC150.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC150.TabIndex = 138
        Me.CheckboxC150.UseVisualStyleBackColor = True
        Me.CheckboxC150.Visible = False
        '
        'CheckboxC151
        '
        Me.CheckboxC151.AutoSize = True
        Me.CheckboxC151.Location = New System.Drawing.Point(444, 317)
        Me.CheckboxC151.Name = "CheckboxC151"
        Me.CheckboxC151.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC151.TabIndex = 137
        Me.CheckboxC151.UseVisualStyleBackColor = True
        Me.CheckboxC151.Visible = False
        '
        'CheckboxC152
        '
        Me.CheckboxC152.AutoSize = True
        Me.CheckboxC152.Location = New System.Drawing.Point(464, 317)
        Me.CheckboxC152.Name = "CheckboxC152"
        Me.CheckboxC152.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC152.TabIndex = 136
        Me.CheckboxC152.UseVisualStyleBackColor = True
        Me.CheckboxC152.Visible = False
        '
        'CheckboxC153
        '
        Me.CheckboxC153.AutoSize = True
        Me.CheckboxC153.Location = New System.Drawing.Point(483, 353)
        Me.CheckboxC153.Name = "CheckboxC153"
        Me.CheckboxC153.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC153.TabIndex = 135
        Me.CheckboxC153.UseVisualStyleBackColor = True
        '
        'CheckboxC154
        '
        Me.CheckboxC154.AutoSize = True
        Me.CheckboxC154.Location = New System.Drawing.Point(503, 353)
        Me.CheckboxC154.Name = "CheckboxC154"
        Me.CheckboxC154.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC154.TabIndex = 134
        Me.CheckboxC154.UseVisualStyleBackColor = True
        '
        'CheckboxC155
        '
        Me.CheckboxC155.AutoSize = True
        Me.CheckboxC155.Location = New System.Drawing.Point(523, 353)
        Me.CheckboxC155.Name = "CheckboxC155"
        Me.CheckboxC155.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC155.TabIndex = 133
        Me.CheckboxC155.UseVisualStyleBackColor = True
        '
        'CheckboxC156
        '
        Me.CheckboxC156.AutoSize = True
        Me.CheckboxC156.Location = New System.Drawing.Point(543, 353)
        Me.CheckboxC156.Name = "CheckboxC156"
        Me.CheckboxC156.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC156.TabIndex = 132
        Me.CheckboxC156.UseVisualStyleBackColor = True
        '
        'CheckboxC157
        '
        Me.CheckboxC157.AutoSize = True
        Me.CheckboxC157.Location = New System.Drawing.Point(563, 353)
        Me.CheckboxC157.Name = "CheckboxC157"
        Me.CheckboxC157.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC157.TabIndex = 131
        Me.CheckboxC157.UseVisualStyleBackColor = True
        '
        'CheckboxC158
        '
        Me.CheckboxC158.AutoSize = True
        Me.CheckboxC158.Location = New System.Drawing.Point(583, 353)
        Me.CheckboxC158.Name = "CheckboxC158"
        Me.CheckboxC158.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC158.TabIndex = 130
        Me.CheckboxC158.UseVisualStyleBackColor = True
        '
        'CheckboxC159
        '
        Me.CheckboxC159.AutoSize = True
        Me.CheckboxC159.Location = New System.Drawing.Point(603, 353)
        Me.CheckboxC159.Name = "CheckboxC159"
        Me.CheckboxC159.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC159.TabIndex = 129
        Me.CheckboxC159.UseVisualStyleBackColor = True
        '
        'CheckboxC160
        '
        Me.CheckboxC160.AutoSize = True
        Me.CheckboxC160.Location = New System.Drawing.Point(623, 353)
        Me.CheckboxC160.Name = "CheckboxC160"
        Me.CheckboxC160.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC160.TabIndex = 128
        Me.CheckboxC160.UseVisualStyleBackColor = True
        '
        'CheckboxC97
        '
        Me.CheckboxC97.AutoSize = True
        Me.CheckboxC97.Location = New System.Drawing.Point(3, 389)
        Me.CheckboxC97.Name = "CheckboxC97"
        Me.CheckboxC97.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC97.TabIndex = 127
        Me.CheckboxC97.UseVisualStyleBackColor = True
        '
        'CheckboxC98
        '
        Me.CheckboxC98.AutoSize = True
        Me.CheckboxC98.Location = New System.Drawing.Point(23, 389)
        Me.CheckboxC98.Name = "CheckboxC98"
        Me.CheckboxC98.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC98.TabIndex = 126
        Me.CheckboxC98.UseVisualStyleBackColor = True
        '
        'CheckboxC99
        '
        Me.CheckboxC99.AutoSize = True
        Me.CheckboxC99.Location = New System.Drawing.Point(43, 389)
        Me.CheckboxC99.Name = "CheckboxC99"
        Me.CheckboxC99.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC99.TabIndex = 125
        Me.CheckboxC99.UseVisualStyleBackColor = True
        '
        'CheckboxC100
        '
        Me.CheckboxC100.AutoSize = True
        Me.CheckboxC100.Location = New System.Drawing.Point(63, 389)
        Me.CheckboxC100.Name = "CheckboxC100"
        Me.CheckboxC100.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC100.TabIndex = 124
        Me.CheckboxC100.UseVisualStyleBackColor = True
        '
        'CheckboxC101
        '
        Me.CheckboxC101.AutoSize = True
        Me.CheckboxC101.Location = New System.Drawing.Point(83, 389)
        Me.CheckboxC101.Name = "CheckboxC101"
        Me.CheckboxC101.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC101.TabIndex = 123
        Me.CheckboxC101.UseVisualStyleBackColor = True
        '
        'CheckboxC102
        '
        Me.CheckboxC102.AutoSize = True
        Me.CheckboxC102.Location = New System.Drawing.Point(103, 389)
        Me.CheckboxC102.Name = "CheckboxC102"
        Me.CheckboxC102.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC102.TabIndex = 122
        Me.CheckboxC102.UseVisualStyleBackColor = True
        '
        'CheckboxC103
        '
        Me.CheckboxC103.AutoSize = True
        Me.CheckboxC103.Location = New System.Drawing.Point(123, 389)
        Me.CheckboxC103.Name = "CheckboxC103"
        Me.CheckboxC103.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC103.TabIndex = 121
        Me.CheckboxC103.UseVisualStyleBackColor = True
        '
        'CheckboxC104
        '
        Me.CheckboxC104.AutoSize = True
        Me.CheckboxC104.Location = New System.Drawing.Point(143, 389)
        Me.CheckboxC104.Name = "CheckboxC104"
        Me.CheckboxC104.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC104.TabIndex = 120
        Me.CheckboxC104.UseVisualStyleBackColor = True
        '
        'CheckboxC105
        '
        Me.CheckboxC105.AutoSize = True
        Me.CheckboxC105.Location = New System.Drawing.Point(163, 389)
        Me.CheckboxC105.Name = "CheckboxC105"
        Me.CheckboxC105.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC105.TabIndex = 119
        Me.CheckboxC105.UseVisualStyleBackColor = True
        '
        'CheckboxC106
        '
        Me.CheckboxC106.AutoSize = True
        Me.CheckboxC106.Location = New System.Drawing.Point(183, 389)
        Me.CheckboxC106.Name = "CheckboxC106"
        Me.CheckboxC106.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC106.TabIndex = 118
        Me.CheckboxC106.UseVisualStyleBackColor = True
        '
        'CheckboxC107
        '
        Me.CheckboxC107.AutoSize = True
        Me.CheckboxC107.Location = New System.Drawing.Point(203, 389)
        Me.CheckboxC107.Name = "CheckboxC107"
        Me.CheckboxC107.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC107.TabIndex = 117
        Me.CheckboxC107.UseVisualStyleBackColor = True
        '
        'CheckboxC108
        '
        Me.CheckboxC108.AutoSize = True
        Me.CheckboxC108.Location = New System.Drawing.Point(223, 389)
        Me.CheckboxC108.Name = "CheckboxC108"
        Me.CheckboxC108.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC108.TabIndex = 116
        Me.CheckboxC108.UseVisualStyleBackColor = True
        '
        'CheckboxC109
        '
        Me.CheckboxC109.AutoSize = True
        Me.CheckboxC109.Location = New System.Drawing.Point(243, 372)
        Me.CheckboxC109.Name = "CheckboxC109"
        Me.CheckboxC109.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC109.TabIndex = 115
        Me.CheckboxC109.UseVisualStyleBackColor = True
        Me.CheckboxC109.Visible = False
        '
        'CheckboxC110
        '
        Me.CheckboxC110.AutoSize = True
        Me.CheckboxC110.Location = New System.Drawing.Point(263, 372)
        Me.CheckboxC110.Name = "CheckboxC110"
        Me.CheckboxC110.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC110.TabIndex = 114
        Me.CheckboxC110.UseVisualStyleBackColor = True
        Me.CheckboxC110.Visible = False
        '
        'CheckboxC111
        '
        Me.CheckboxC111.AutoSize = True
        Me.CheckboxC111.Location = New System.Drawing.Point(283, 372)
        Me.CheckboxC111.Name = "CheckboxC111"
        Me.CheckboxC111.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC111.TabIndex = 113
        Me.CheckboxC111.UseVisualStyleBackColor = True
        Me.CheckboxC111.Visible = False
        '
        'CheckboxC112
        '
        Me.CheckboxC112.AutoSize = True
        Me.CheckboxC112.Location = New System.Drawing.Point(303, 372)
        Me.CheckboxC112.Name = "CheckboxC112"
        Me.CheckboxC112.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC112.TabIndex = 112
        Me.CheckboxC112.UseVisualStyleBackColor = True
        Me.CheckboxC112.Visible = False
        '
        'CheckboxC113
        '
        Me.CheckboxC113.AutoSize = True
        Me.CheckboxC113.Location = New System.Drawing.Point(323, 372)
        Me.CheckboxC113.Name = "CheckboxC113"
        Me.CheckboxC113.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC113.TabIndex = 111
        Me.CheckboxC113.UseVisualStyleBackColor = True
        Me.CheckboxC113.Visible = False
        '
        'CheckboxC114
        '
        Me.CheckboxC114.AutoSize = True
        Me.CheckboxC114.Location = New System.Drawing.Point(343, 389)
        Me.CheckboxC114.Name = "CheckboxC114"
        Me.CheckboxC114.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC114.TabIndex = 110
        Me.CheckboxC114.UseVisualStyleBackColor = True
        '
        'CheckboxC115
        '
        Me.CheckboxC115.AutoSize = True
        Me.CheckboxC115.Location = New System.Drawing.Point(363, 389)
        Me.CheckboxC115.Name = "CheckboxC115"
        Me.CheckboxC115.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC115.TabIndex = 109
        Me.CheckboxC115.UseVisualStyleBackColor = True
        '
        'CheckboxC116
        '
        Me.CheckboxC116.AutoSize = True
        Me.CheckboxC116.Location = New System.Drawing.Point(383, 389)
        Me.CheckboxC116.Name = "CheckboxC116"
        Me.CheckboxC116.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC116.TabIndex = 108
        Me.CheckboxC116.UseVisualStyleBackColor = True
        '
        'CheckboxC117
        '
        Me.CheckboxC117.AutoSize = True
        Me.CheckboxC117.Location = New System.Drawing.Point(403, 389)
        Me.CheckboxC117.Name = "CheckboxC117"
        Me.CheckboxC117.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC117.TabIndex = 107
        Me.CheckboxC117.UseVisualStyleBackColor = True
        '
        'CheckboxC118
        '
        Me.CheckboxC118.AutoSize = True
        Me.CheckboxC118.Location = New System.Drawing.Point(423, 389)
        Me.CheckboxC118.Name = "CheckboxC118"
        Me.CheckboxC118.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC118.TabIndex = 106
        Me.CheckboxC118.UseVisualStyleBackColor = True
        '
        'CheckboxC119
        '
        Me.CheckboxC119.AutoSize = True
        Me.CheckboxC119.Location = New System.Drawing.Point(443, 389)
        Me.CheckboxC119.Name = "CheckboxC119"
        Me.CheckboxC119.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC119.TabIndex = 105
        Me.CheckboxC119.UseVisualStyleBackColor = True
        '
        'CheckboxC120
        '
        Me.CheckboxC120.AutoSize = True
        Me.CheckboxC120.Location = New System.Drawing.Point(463, 389)
        Me.CheckboxC120.Name = "CheckboxC120"
        Me.CheckboxC120.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC120.TabIndex = 104
        Me.CheckboxC120.UseVisualStyleBackColor = True
        '
        'CheckboxC121
        '
        Me.CheckboxC121.AutoSize = True
        Me.CheckboxC121.Location = New System.Drawing.Point(483, 389)
        Me.CheckboxC121.Name = "CheckboxC121"
        Me.CheckboxC121.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC121.TabIndex = 103
        Me.CheckboxC121.UseVisualStyleBackColor = True
        '
        'CheckboxC122
        '
        Me.CheckboxC122.AutoSize = True
        Me.CheckboxC122.Location = New System.Drawing.Point(503, 389)
        Me.CheckboxC122.Name = "CheckboxC122"
        Me.CheckboxC122.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC122.TabIndex = 102
        Me.CheckboxC122.UseVisualStyleBackColor = True
        '
        'CheckboxC123
        '
        Me.CheckboxC123.AutoSize = True
        Me.CheckboxC123.Location = New System.Drawing.Point(523, 389)
        Me.CheckboxC123.Name = "CheckboxC123"
        Me.CheckboxC123.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC123.TabIndex = 101
        Me.CheckboxC123.UseVisualStyleBackColor = True
        '
        'CheckboxC124
        '
        Me.CheckboxC124.AutoSize = True
        Me.CheckboxC124.Location = New System.Drawing.Point(543, 389)
        Me.CheckboxC124.Name = "CheckboxC124"
        Me.CheckboxC124.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC124.TabIndex = 100
        Me.CheckboxC124.UseVisualStyleBackColor = True
        '
        'CheckboxC125
        '
        Me.CheckboxC125.AutoSize = True
        Me.CheckboxC125.Location = New System.Drawing.Point(563, 389)
        Me.CheckboxC125.Name = "CheckboxC125"
        Me.CheckboxC125.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC125.TabIndex = 99
        Me.CheckboxC125.UseVisualStyleBackColor = True
        '
        'CheckboxC126
        '
        Me.CheckboxC126.AutoSize = True
        Me.CheckboxC126.Location = New System.Drawing.Point(583, 372)
        Me.CheckboxC126.Name = "CheckboxC126"
        Me.CheckboxC126.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC126.TabIndex = 98
        Me.CheckboxC126.UseVisualStyleBackColor = True
        Me.CheckboxC126.Visible = False
        '
        'CheckboxC127
        '
        Me.CheckboxC127.AutoSize = True
        Me.CheckboxC127.Location = New System.Drawing.Point(603, 372)
        Me.CheckboxC127.Name = "CheckboxC127"
        Me.CheckboxC127.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC127.TabIndex = 97
        Me.CheckboxC127.UseVisualStyleBackColor = True
        Me.CheckboxC127.Visible = False
        '
        'CheckboxC128
        '
        Me.CheckboxC128.AutoSize = True
        Me.CheckboxC128.Location = New System.Drawing.Point(623, 372)
        Me.CheckboxC128.Name = "CheckboxC128"
        Me.CheckboxC128.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC128.TabIndex = 96
        Me.CheckboxC128.UseVisualStyleBackColor = True
        Me.CheckboxC128.Visible = False
        '
        'CheckboxC65
        '
        Me.CheckboxC65.AutoSize = True
        Me.CheckboxC65.Location = New System.Drawing.Point(3, 426)
        Me.CheckboxC65.Name = "CheckboxC65"
        Me.CheckboxC65.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC65.TabIndex = 95
        Me.CheckboxC65.UseVisualStyleBackColor = True
        '
        'CheckboxC66
        '
        Me.CheckboxC66.AutoSize = True
        Me.CheckboxC66.Location = New System.Drawing.Point(23, 426)
        Me.CheckboxC66.Name = "CheckboxC66"
        Me.CheckboxC66.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC66.TabIndex = 94
        Me.CheckboxC66.UseVisualStyleBackColor = True
        '
        'CheckboxC67
        '
        Me.CheckboxC67.AutoSize = True
        Me.CheckboxC67.Location = New System.Drawing.Point(43, 426)
        Me.CheckboxC67.Name = "CheckboxC67"
        Me.CheckboxC67.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC67.TabIndex = 93
        Me.CheckboxC67.UseVisualStyleBackColor = True
        '
        'CheckboxC68
        '
        Me.CheckboxC68.AutoSize = True
        Me.CheckboxC68.Location = New System.Drawing.Point(63, 426)
        Me.CheckboxC68.Name = "CheckboxC68"
        Me.CheckboxC68.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC68.TabIndex = 92
        Me.CheckboxC68.UseVisualStyleBackColor = True
        '
        'CheckboxC69
        '
        Me.CheckboxC69.AutoSize = True
        Me.CheckboxC69.Location = New System.Drawing.Point(83, 426)
        Me.CheckboxC69.Name = "CheckboxC69"
        Me.CheckboxC69.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC69.TabIndex = 91
        Me.CheckboxC69.UseVisualStyleBackColor = True
        '
        'CheckboxC70
        '
        Me.CheckboxC70.AutoSize = True
        Me.CheckboxC70.Location = New System.Drawing.Point(103, 426)
        Me.CheckboxC70.Name = "CheckboxC70"
        Me.CheckboxC70.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC70.TabIndex = 90
        Me.CheckboxC70.UseVisualStyleBackColor = True
        '
        'CheckboxC71
        '
        Me.CheckboxC71.AutoSize = True
        Me.CheckboxC71.Location = New System.Drawing.Point(123, 426)
        Me.CheckboxC71.Name = "CheckboxC71"
        Me.CheckboxC71.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC71.TabIndex = 89
        Me.CheckboxC71.UseVisualStyleBackColor = True
        '
        'CheckboxC72
        '
        Me.CheckboxC72.AutoSize = True
        Me.CheckboxC72.Location = New System.Drawing.Point(143, 426)
        Me.CheckboxC72.Name = "CheckboxC72"
        Me.CheckboxC72.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC72.TabIndex = 88
        Me.CheckboxC72.UseVisualStyleBackColor = True
        '
        'CheckboxC73
        '
        Me.CheckboxC73.AutoSize = True
    End Sub
End Class
