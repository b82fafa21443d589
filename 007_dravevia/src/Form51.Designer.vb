<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form51
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form51))
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.CheckboxC363 = New checkboxC()
        Me.CheckboxC364 = New checkboxC()
        Me.CheckboxC365 = New checkboxC()
        Me.CheckboxC366 = New checkboxC()
        Me.CheckboxC367 = New checkboxC()
        Me.CheckboxC368 = New checkboxC()
        Me.CheckboxC369 = New checkboxC()
        Me.CheckboxC370 = New checkboxC()
        Me.CheckboxC371 = New checkboxC()
        Me.CheckboxC372 = New checkboxC()
        Me.CheckboxC331 = New checkboxC()
        Me.CheckboxC332 = New checkboxC()
        Me.CheckboxC333 = New checkboxC()
        Me.CheckboxC334 = New checkboxC()
        Me.CheckboxC335 = New checkboxC()
        Me.CheckboxC336 = New checkboxC()
        Me.CheckboxC337 = New checkboxC()
        Me.CheckboxC338 = New checkboxC()
        Me.CheckboxC339 = New checkboxC()
        Me.CheckboxC340 = New checkboxC()
        Me.CheckboxC299 = New checkboxC()
        Me.CheckboxC300 = New checkboxC()
        Me.CheckboxC301 = New checkboxC()
        Me.CheckboxC302 = New checkboxC()
        Me.CheckboxC303 = New checkboxC()
        Me.CheckboxC304 = New checkboxC()
        Me.CheckboxC305 = New checkboxC()
        Me.CheckboxC306 = New checkboxC()
        Me.CheckboxC307 = New checkboxC()
        Me.CheckboxC308 = New checkboxC()
        Me.CheckboxC267 = New checkboxC()
        Me.CheckboxC268 = New checkboxC()
        Me.CheckboxC269 = New checkboxC()
        Me.CheckboxC270 = New checkboxC()
        Me.CheckboxC271 = New checkboxC()
        Me.CheckboxC272 = New checkboxC()
        Me.CheckboxC273 = New checkboxC()
        Me.CheckboxC274 = New checkboxC()
        Me.CheckboxC275 = New checkboxC()
        Me.CheckboxC276 = New checkboxC()
        Me.CheckboxC235 = New checkboxC()
        Me.CheckboxC236 = New checkboxC()
        Me.CheckboxC237 = New checkboxC()
        Me.CheckboxC238 = New checkboxC()
        Me.CheckboxC239 = New checkboxC()
        Me.CheckboxC240 = New checkboxC()
        Me.CheckboxC241 = New checkboxC()
        Me.CheckboxC242 = New checkboxC()
        Me.CheckboxC243 = New checkboxC()
        Me.CheckboxC244 = New checkboxC()
        Me.CheckboxC203 = New checkboxC()
        Me.CheckboxC204 = New checkboxC()
        Me.CheckboxC205 = New checkboxC()
        Me.CheckboxC206 = New checkboxC()
        Me.CheckboxC207 = New checkboxC()
        Me.CheckboxC208 = New checkboxC()
        Me.CheckboxC209 = New checkboxC()
        Me.CheckboxC210 = New checkboxC()
        Me.CheckboxC211 = New checkboxC()
        Me.CheckboxC212 = New checkboxC()
        Me.CheckboxC171 = New checkboxC()
        Me.CheckboxC172 = New checkboxC()
        Me.CheckboxC173 = New checkboxC()
        Me.CheckboxC174 = New checkboxC()
        Me.CheckboxC175 = New checkboxC()
        Me.CheckboxC176 = New checkboxC()
        Me.CheckboxC177 = New checkboxC()
        Me.CheckboxC178 = New checkboxC()
        Me.CheckboxC179 = New checkboxC()
        Me.CheckboxC180 = New checkboxC()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Blue
        Me.Label248.Location = New System.Drawing.Point(202, 202)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(21, 13)
        Me.Label248.TabIndex = 3064
        Me.Label248.Text = "70"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Blue
        Me.Label249.Location = New System.Drawing.Point(182, 202)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(21, 13)
        Me.Label249.TabIndex = 3063
        Me.Label249.Text = "69"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.Blue
        Me.Label250.Location = New System.Drawing.Point(163, 202)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(21, 13)
        Me.Label250.TabIndex = 3062
        Me.Label250.Text = "68"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Blue
        Me.Label251.Location = New System.Drawing.Point(143, 202)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(21, 13)
        Me.Label251.TabIndex = 3061
        Me.Label251.Text = "67"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Blue
        Me.Label252.Location = New System.Drawing.Point(123, 202)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(21, 13)
        Me.Label252.TabIndex = 3060
        Me.Label252.Text = "66"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Blue
        Me.Label253.Location = New System.Drawing.Point(103, 202)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(21, 13)
        Me.Label253.TabIndex = 3059
        Me.Label253.Text = "65"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Blue
        Me.Label254.Location = New System.Drawing.Point(83, 202)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(21, 13)
        Me.Label254.TabIndex = 3058
        Me.Label254.Text = "64"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Blue
        Me.Label255.Location = New System.Drawing.Point(63, 202)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(21, 13)
        Me.Label255.TabIndex = 3057
        Me.Label255.Text = "63"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Blue
        Me.Label256.Location = New System.Drawing.Point(43, 202)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(21, 13)
        Me.Label256.TabIndex = 3056
        Me.Label256.Text = "62"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Blue
        Me.Label257.Location = New System.Drawing.Point(23, 202)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(21, 13)
        Me.Label257.TabIndex = 3055
        Me.Label257.Text = "61"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Blue
        Me.Label228.Location = New System.Drawing.Point(202, 169)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(21, 13)
        Me.Label228.TabIndex = 3054
        Me.Label228.Text = "60"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Blue
        Me.Label229.Location = New System.Drawing.Point(183, 169)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(21, 13)
        Me.Label229.TabIndex = 3053
        Me.Label229.Text = "59"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Blue
        Me.Label230.Location = New System.Drawing.Point(163, 169)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(21, 13)
        Me.Label230.TabIndex = 3052
        Me.Label230.Text = "58"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Blue
        Me.Label231.Location = New System.Drawing.Point(143, 169)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(21, 13)
        Me.Label231.TabIndex = 3051
        Me.Label231.Text = "57"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Blue
        Me.Label232.Location = New System.Drawing.Point(123, 169)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(21, 13)
        Me.Label232.TabIndex = 3050
        Me.Label232.Text = "56"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Blue
        Me.Label233.Location = New System.Drawing.Point(103, 169)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(21, 13)
        Me.Label233.TabIndex = 3049
        Me.Label233.Text = "55"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Blue
        Me.Label234.Location = New System.Drawing.Point(83, 169)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(21, 13)
        Me.Label234.TabIndex = 3048
        Me.Label234.Text = "54"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Blue
        Me.Label235.Location = New System.Drawing.Point(63, 169)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(21, 13)
        Me.Label235.TabIndex = 3047
        Me.Label235.Text = "53"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Blue
        Me.Label236.Location = New System.Drawing.Point(43, 169)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(21, 13)
        Me.Label236.TabIndex = 3046
        Me.Label236.Text = "52"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Blue
        Me.Label237.Location = New System.Drawing.Point(23, 169)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(21, 13)
        Me.Label237.TabIndex = 3045
        Me.Label237.Text = "51"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Blue
        Me.Label208.Location = New System.Drawing.Point(203, 139)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(21, 13)
        Me.Label208.TabIndex = 3044
        Me.Label208.Text = "50"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Blue
        Me.Label209.Location = New System.Drawing.Point(182, 139)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(21, 13)
        Me.Label209.TabIndex = 3043
        Me.Label209.Text = "49"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Blue
        Me.Label210.Location = New System.Drawing.Point(163, 139)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(21, 13)
        Me.Label210.TabIndex = 3042
        Me.Label210.Text = "48"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Blue
        Me.Label211.Location = New System.Drawing.Point(143, 139)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(21, 13)
        Me.Label211.TabIndex = 3041
        Me.Label211.Text = "47"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Blue
        Me.Label212.Location = New System.Drawing.Point(123, 139)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(21, 13)
        Me.Label212.TabIndex = 3040
        Me.Label212.Text = "46"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Blue
        Me.Label213.Location = New System.Drawing.Point(102, 139)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(21, 13)
        Me.Label213.TabIndex = 3039
        Me.Label213.Text = "45"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Blue
        Me.Label214.Location = New System.Drawing.Point(83, 139)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(21, 13)
        Me.Label214.TabIndex = 3038
        Me.Label214.Text = "44"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Blue
        Me.Label215.Location = New System.Drawing.Point(63, 139)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(21, 13)
        Me.Label215.TabIndex = 3037
        Me.Label215.Text = "43"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Blue
        Me.Label216.Location = New System.Drawing.Point(43, 139)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(21, 13)
        Me.Label216.TabIndex = 3036
        Me.Label216.Text = "42"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Blue
        Me.Label217.Location = New System.Drawing.Point(23, 139)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(21, 13)
        Me.Label217.TabIndex = 3035
        Me.Label217.Text = "41"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(203, 108)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(21, 13)
        Me.Label188.TabIndex = 3034
        Me.Label188.Text = "40"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Blue
        Me.Label189.Location = New System.Drawing.Point(183, 108)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(21, 13)
        Me.Label189.TabIndex = 3033
        Me.Label189.Text = "39"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Blue
        Me.Label190.Location = New System.Drawing.Point(163, 108)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(21, 13)
        Me.Label190.TabIndex = 3032
        Me.Label190.Text = "38"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(143, 108)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(21, 13)
        Me.Label191.TabIndex = 3031
        Me.Label191.Text = "37"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(123, 108)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(21, 13)
        Me.Label192.TabIndex = 3030
        Me.Label192.Text = "36"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(102, 108)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(21, 13)
        Me.Label193.TabIndex = 3029
        Me.Label193.Text = "35"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(83, 108)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(21, 13)
        Me.Label194.TabIndex = 3028
        Me.Label194.Text = "34"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Blue
        Me.Label195.Location = New System.Drawing.Point(23, 108)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(21, 13)
        Me.Label195.TabIndex = 3027
        Me.Label195.Text = "31"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Blue
        Me.Label196.Location = New System.Drawing.Point(63, 108)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(21, 13)
        Me.Label196.TabIndex = 3026
        Me.Label196.Text = "33"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Blue
        Me.Label197.Location = New System.Drawing.Point(43, 108)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(21, 13)
        Me.Label197.TabIndex = 3025
        Me.Label197.Text = "32"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(163, 79)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(21, 13)
        Me.Label168.TabIndex = 3024
        Me.Label168.Text = "28"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Blue
        Me.Label169.Location = New System.Drawing.Point(202, 79)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(21, 13)
        Me.Label169.TabIndex = 3023
        Me.Label169.Text = "30"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Blue
        Me.Label170.Location = New System.Drawing.Point(183, 79)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(21, 13)
        Me.Label170.TabIndex = 3022
        Me.Label170.Text = "29"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Blue
        Me.Label171.Location = New System.Drawing.Point(103, 79)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(21, 13)
        Me.Label171.TabIndex = 3021
        Me.Label171.Text = "25"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Blue
        Me.Label172.Location = New System.Drawing.Point(143, 79)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(21, 13)
        Me.Label172.TabIndex = 3020
        Me.Label172.Text = "27"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Location = New System.Drawing.Point(123, 79)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(21, 13)
        Me.Label173.TabIndex = 3019
        Me.Label173.Text = "26"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Blue
        Me.Label174.Location = New System.Drawing.Point(43, 79)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(21, 13)
        Me.Label174.TabIndex = 3018
        Me.Label174.Text = "22"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Blue
        Me.Label175.Location = New System.Drawing.Point(83, 79)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(21, 13)
        Me.Label175.TabIndex = 3017
        Me.Label175.Text = "24"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Blue
        Me.Label176.Location = New System.Drawing.Point(63, 79)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(21, 13)
        Me.Label176.TabIndex = 3016
        Me.Label176.Text = "23"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Blue
        Me.Label177.Location = New System.Drawing.Point(22, 79)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(21, 13)
        Me.Label177.TabIndex = 3015
        Me.Label177.Text = "21"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Blue
        Me.Label148.Location = New System.Drawing.Point(181, 48)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(21, 13)
        Me.Label148.TabIndex = 3014
        Me.Label148.Text = "19"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Blue
        Me.Label149.Location = New System.Drawing.Point(203, 48)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(21, 13)
        Me.Label149.TabIndex = 3013
        Me.Label149.Text = "20"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Blue
        Me.Label150.Location = New System.Drawing.Point(122, 48)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(21, 13)
        Me.Label150.TabIndex = 3012
        Me.Label150.Text = "16"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Blue
        Me.Label151.Location = New System.Drawing.Point(161, 48)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(21, 13)
        Me.Label151.TabIndex = 3011
        Me.Label151.Text = "18"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Blue
        Me.Label152.Location = New System.Drawing.Point(142, 48)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(21, 13)
        Me.Label152.TabIndex = 3010
        Me.Label152.Text = "17"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Blue
        Me.Label153.Location = New System.Drawing.Point(62, 48)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(21, 13)
        Me.Label153.TabIndex = 3009
        Me.Label153.Text = "13"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Blue
        Me.Label154.Location = New System.Drawing.Point(102, 48)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(21, 13)
        Me.Label154.TabIndex = 3008
        Me.Label154.Text = "15"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Blue
        Me.Label155.Location = New System.Drawing.Point(82, 48)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(21, 13)
        Me.Label155.TabIndex = 3007
        Me.Label155.Text = "14"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Blue
        Me.Label156.Location = New System.Drawing.Point(42, 48)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(21, 13)
        Me.Label156.TabIndex = 3006
        Me.Label156.Text = "12"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Blue
        Me.Label157.Location = New System.Drawing.Point(23, 48)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(21, 13)
        Me.Label157.TabIndex = 3005
        Me.Label157.Text = "11"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Blue
        Me.Label128.Location = New System.Drawing.Point(202, 19)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(21, 13)
        Me.Label128.TabIndex = 3004
        Me.Label128.Text = "10"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Blue
        Me.Label129.Location = New System.Drawing.Point(146, 19)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(14, 13)
        Me.Label129.TabIndex = 3003
        Me.Label129.Text = "7"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Blue
        Me.Label130.Location = New System.Drawing.Point(186, 19)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(14, 13)
        Me.Label130.TabIndex = 3002
        Me.Label130.Text = "9"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Blue
        Me.Label131.Location = New System.Drawing.Point(166, 19)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 3001
        Me.Label131.Text = "8"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Blue
        Me.Label132.Location = New System.Drawing.Point(86, 19)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(14, 13)
        Me.Label132.TabIndex = 3000
        Me.Label132.Text = "4"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Blue
        Me.Label133.Location = New System.Drawing.Point(126, 19)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(14, 13)
        Me.Label133.TabIndex = 2999
        Me.Label133.Text = "6"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Blue
        Me.Label134.Location = New System.Drawing.Point(106, 19)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(14, 13)
        Me.Label134.TabIndex = 2998
        Me.Label134.Text = "5"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(26, 19)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(14, 13)
        Me.Label135.TabIndex = 2997
        Me.Label135.Text = "1"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Blue
        Me.Label136.Location = New System.Drawing.Point(66, 19)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(14, 13)
        Me.Label136.TabIndex = 2996
        Me.Label136.Text = "3"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Blue
        Me.Label137.Location = New System.Drawing.Point(46, 19)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(14, 13)
        Me.Label137.TabIndex = 2995
        Me.Label137.Text = "2"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(45, -4)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(160, 22)
        Me.Label91.TabIndex = 2994
        Me.Label91.Text = "הזן מספרים זוכים"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(23, 229)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 25)
        Me.Button1.TabIndex = 3066
        Me.Button1.Text = "בדוק"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(23, 257)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Size = New System.Drawing.Size(200, 240)
        Me.DataGridView1.TabIndex = 3081
        '
        'DataGridView2
        '
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(23, 498)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.Size = New System.Drawing.Size(200, 110)
        Me.DataGridView2.TabIndex = 3082
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(84, 229)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 25)
        Me.Button2.TabIndex = 3083
        Me.Button2.Text = "הגרל ובדוק"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(183, 232)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown1.TabIndex = 3085
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckboxC363
        '
        Me.CheckboxC363.AutoSize = True
        Me.CheckboxC363.Location = New System.Drawing.Point(26, 31)
        Me.CheckboxC363.Name = "CheckboxC363"
        Me.CheckboxC363.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC363.TabIndex = 2993
        Me.CheckboxC363.UseVisualStyleBackColor = True
        '
        'CheckboxC364
        '
        Me.CheckboxC364.AutoSize = True
        Me.CheckboxC364.Location = New System.Drawing.Point(46, 31)
        Me.CheckboxC364.Name = "CheckboxC364"
        Me.CheckboxC364.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC364.TabIndex = 2992
        Me.CheckboxC364.UseVisualStyleBackColor = True
        '
        'CheckboxC365
        '
        Me.CheckboxC365.AutoSize = True
        Me.CheckboxC365.Location = New System.Drawing.Point(66, 31)
        Me.CheckboxC365.Name = "CheckboxC365"
        Me.CheckboxC365.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC365.TabIndex = 2991
        Me.CheckboxC365.UseVisualStyleBackColor = True
        '
        'CheckboxC366
        '
        Me.CheckboxC366.AutoSize = True
        Me.CheckboxC366.Location = New System.Drawing.Point(86, 31)
        Me.CheckboxC366.Name = "CheckboxC366"
        Me.CheckboxC366.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC366.TabIndex = 2990
        Me.CheckboxC366.UseVisualStyleBackColor = True
        '
        'CheckboxC367
        '
        Me.CheckboxC367.AutoSize = True
        Me.CheckboxC367.Location = New System.Drawing.Point(106, 31)
        Me.CheckboxC367.Name = "CheckboxC367"
        Me.CheckboxC367.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC367.TabIndex = 2989
        Me.CheckboxC367.UseVisualStyleBackColor = True
        '
        'CheckboxC368
        '
        Me.CheckboxC368.AutoSize = True
        Me.CheckboxC368.Location = New System.Drawing.Point(126, 31)
        Me.CheckboxC368.Name = "CheckboxC368"
        Me.CheckboxC368.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC368.TabIndex = 2988
        Me.CheckboxC368.UseVisualStyleBackColor = True
        '
        'CheckboxC369
        '
        Me.CheckboxC369.AutoSize = True
        Me.CheckboxC369.Location = New System.Drawing.Point(146, 31)
        Me.CheckboxC369.Name = "CheckboxC369"
        Me.CheckboxC369.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC369.TabIndex = 2987
        Me.CheckboxC369.UseVisualStyleBackColor = True
        '
        'CheckboxC370
        '
        Me.CheckboxC370.AutoSize = True
        Me.CheckboxC370.Location = New System.Drawing.Point(166, 31)
        Me.CheckboxC370.Name = "CheckboxC370"
        Me.CheckboxC370.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC370.TabIndex = 2986
        Me.CheckboxC370.UseVisualStyleBackColor = True
        '
        'CheckboxC371
        '
        Me.CheckboxC371.AutoSize = True
        Me.CheckboxC371.Location = New System.Drawing.Point(186, 31)
        Me.CheckboxC371.Name = "CheckboxC371"
        Me.CheckboxC371.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC371.TabIndex = 2985
        Me.CheckboxC371.UseVisualStyleBackColor = True
        '
        'CheckboxC372
        '
        Me.CheckboxC372.AutoSize = True
        Me.CheckboxC372.Location = New System.Drawing.Point(206, 31)
        Me.CheckboxC372.Name = "CheckboxC372"
        Me.CheckboxC372.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC372.TabIndex = 2984
        Me.CheckboxC372.UseVisualStyleBackColor = True
        '
        'CheckboxC331
        '
        Me.CheckboxC331.AutoSize = True
        Me.CheckboxC331.Location = New System.Drawing.Point(26, 60)
        Me.CheckboxC331.Name = "CheckboxC331"
        Me.CheckboxC331.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC331.TabIndex = 2983
        Me.CheckboxC331.UseVisualStyleBackColor = True
        '
        'CheckboxC332
        '
        Me.CheckboxC332.AutoSize = True
        Me.CheckboxC332.Location = New System.Drawing.Point(46, 60)
        Me.CheckboxC332.Name = "CheckboxC332"
        Me.CheckboxC332.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC332.TabIndex = 2982
        Me.CheckboxC332.UseVisualStyleBackColor = True
        '
        'CheckboxC333
        '
        Me.CheckboxC333.AutoSize = True
        Me.CheckboxC333.Location = New System.Drawing.Point(66, 60)
        Me.CheckboxC333.Name = "CheckboxC333"
        Me.CheckboxC333.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC333.TabIndex = 2981
        Me.CheckboxC333.UseVisualStyleBackColor = True
        '
        'CheckboxC334
        '
        Me.CheckboxC334.AutoSize = True
        Me.CheckboxC334.Location = New System.Drawing.Point(86, 60)
        Me.CheckboxC334.Name = "CheckboxC334"
        Me.CheckboxC334.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC334.TabIndex = 2980
        Me.CheckboxC334.UseVisualStyleBackColor = True
        '
        'CheckboxC335
        '
        Me.CheckboxC335.AutoSize = True
        Me.CheckboxC335.Location = New System.Drawing.Point(106, 60)
        Me.CheckboxC335.Name = "CheckboxC335"
        Me.CheckboxC335.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC335.TabIndex = 2979
        Me.CheckboxC335.UseVisualStyleBackColor = True
        '
        'CheckboxC336
        '
        Me.CheckboxC336.AutoSize = True
        Me.CheckboxC336.Location = New System.Drawing.Point(126, 60)
        Me.CheckboxC336.Name = "CheckboxC336"
        Me.CheckboxC336.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC336.TabIndex = 2978
        Me.CheckboxC336.UseVisualStyleBackColor = True
        '
        'CheckboxC337
        '
        Me.CheckboxC337.AutoSize = True
        Me.CheckboxC337.Location = New System.Drawing.Point(146, 60)
        Me.CheckboxC337.Name = "CheckboxC337"
        Me.CheckboxC337.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC337.TabIndex = 2977
        Me.CheckboxC337.UseVisualStyleBackColor = True
        '
        'CheckboxC338
        '
        Me.CheckboxC338.AutoSize = True
        Me.CheckboxC338.Location = New System.Drawing.Point(166, 60)
        Me.CheckboxC338.Name = "CheckboxC338"
        Me.CheckboxC338.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC338.TabIndex = 2976
        Me.CheckboxC338.UseVisualStyleBackColor = True
        '
        'CheckboxC339
        '
        Me.CheckboxC339.AutoSize = True
        Me.CheckboxC339.Location = New System.Drawing.Point(186, 60)
        Me.CheckboxC339.Name = "CheckboxC339"
        Me.CheckboxC339.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC339.TabIndex = 2975
        Me.CheckboxC339.UseVisualStyleBackColor = True
        '
        'CheckboxC340
        '
        Me.CheckboxC340.AutoSize = True
        Me.CheckboxC340.Location = New System.Drawing.Point(206, 60)
        Me.CheckboxC340.Name = "CheckboxC340"
        Me.CheckboxC340.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC340.TabIndex = 2974
        Me.CheckboxC340.UseVisualStyleBackColor = True
        '
        'CheckboxC299
        '
        Me.CheckboxC299.AutoSize = True
        Me.CheckboxC299.Location = New System.Drawing.Point(26, 91)
        Me.CheckboxC299.Name = "CheckboxC299"
        Me.CheckboxC299.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC299.TabIndex = 2973
        Me.CheckboxC299.UseVisualStyleBackColor = True
        '
        'CheckboxC300
        '
        Me.CheckboxC300.AutoSize = True
        Me.CheckboxC300.Location = New System.Drawing.Point(46, 91)
        Me.CheckboxC300.Name = "CheckboxC300"
        Me.CheckboxC300.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC300.TabIndex = 2972
        Me.CheckboxC300.UseVisualStyleBackColor = True
        '
        'CheckboxC301
        '
        Me.CheckboxC301.AutoSize = True
        Me.CheckboxC301.Location = New System.Drawing.Point(66, 91)
        Me.CheckboxC301.Name = "CheckboxC301"
        Me.CheckboxC301.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC301.TabIndex = 2971
        Me.CheckboxC301.UseVisualStyleBackColor = True
        '
        'CheckboxC302
        '
        Me.CheckboxC302.AutoSize = True
        Me.CheckboxC302.Location = New System.Drawing.Point(86, 91)
        Me.CheckboxC302.Name = "CheckboxC302"
        Me.CheckboxC302.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC302.TabIndex = 2970
        Me.CheckboxC302.UseVisualStyleBackColor = True
        '
        'CheckboxC303
        '
        Me.CheckboxC303.AutoSize = True
        Me.CheckboxC303.Location = New System.Drawing.Point(106, 91)
        Me.CheckboxC303.Name = "CheckboxC303"
        Me.CheckboxC303.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC303.TabIndex = 2969
        Me.CheckboxC303.UseVisualStyleBackColor = True
        '
        'CheckboxC304
        '
        Me.CheckboxC304.AutoSize = True
        Me.CheckboxC304.Location = New System.Drawing.Point(126, 91)
        Me.CheckboxC304.Name = "CheckboxC304"
        Me.CheckboxC304.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC304.TabIndex = 2968
        Me.CheckboxC304.UseVisualStyleBackColor = True
        '
        'CheckboxC305
        '
        Me.CheckboxC305.AutoSize = True
        Me.CheckboxC305.Location = New System.Drawing.Point(146, 91)
        Me.CheckboxC305.Name = "CheckboxC305"
        Me.CheckboxC305.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC305.TabIndex = 2967
        Me.CheckboxC305.UseVisualStyleBackColor = True
        '
        'CheckboxC306
        '
        Me.CheckboxC306.AutoSize = True
        Me.CheckboxC306.Location = New System.Drawing.Point(166, 91)
        Me.CheckboxC306.Name = "CheckboxC306"
        Me.CheckboxC306.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC306.TabIndex = 2966
        Me.CheckboxC306.UseVisualStyleBackColor = True
        '
        'CheckboxC307
        '
        Me.CheckboxC307.AutoSize = True
        Me.CheckboxC307.Location = New System.Drawing.Point(186, 91)
        Me.CheckboxC307.Name = "CheckboxC307"
        Me.CheckboxC307.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC307.TabIndex = 2965
        Me.CheckboxC307.UseVisualStyleBackColor = True
        '
        'CheckboxC308
        '
        Me.CheckboxC308.AutoSize = True
        Me.CheckboxC308.Location = New System.Drawing.Point(206, 91)
        Me.CheckboxC308.Name = "CheckboxC308"
        Me.CheckboxC308.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC308.TabIndex = 2964
        Me.CheckboxC308.UseVisualStyleBackColor = True
        '
        'CheckboxC267
        '
        Me.CheckboxC267.AutoSize = True
        Me.CheckboxC267.Location = New System.Drawing.Point(26, 120)
        Me.CheckboxC267.Name = "CheckboxC267"
        Me.CheckboxC267.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC267.TabIndex = 2963
        Me.CheckboxC267.UseVisualStyleBackColor = True
        '
        'CheckboxC268
        '
        Me.CheckboxC268.AutoSize = True
        Me.CheckboxC268.Location = New System.Drawing.Point(46, 120)
        Me.CheckboxC268.Name = "CheckboxC268"
        Me.CheckboxC268.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC268.TabIndex = 2962
        Me.CheckboxC268.UseVisualStyleBackColor = True
        '
        'CheckboxC269
        '
        Me.CheckboxC269.AutoSize = True
        Me.CheckboxC269.Location = New System.Drawing.Point(66, 120)
        Me.CheckboxC269.Name = "CheckboxC269"
        Me.CheckboxC269.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC269.TabIndex = 2961
        Me.CheckboxC269.UseVisualStyleBackColor = True
        '
        'CheckboxC270
        '
        Me.CheckboxC270.AutoSize = True
        Me.CheckboxC270.Location = New System.Drawing.Point(86, 120)
        Me.CheckboxC270.Name = "CheckboxC270"
        Me.CheckboxC270.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC270.TabIndex = 2960
        Me.CheckboxC270.UseVisualStyleBackColor = True
        '
        'CheckboxC271
        '
        Me.CheckboxC271.AutoSize = True
        Me.CheckboxC271.Location = New System.Drawing.Point(106, 120)
        Me.CheckboxC271.Name = "CheckboxC271"
        Me.CheckboxC271.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC271.TabIndex = 2959
        Me.CheckboxC271.UseVisualStyleBackColor = True
        '
        'CheckboxC272
        '
        Me.CheckboxC272.AutoSize = True
        Me.CheckboxC272.Location = New System.Drawing.Point(126, 120)
        Me.CheckboxC272.Name = "CheckboxC272"
        Me.CheckboxC272.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC272.TabIndex = 2958
        Me.CheckboxC272.UseVisualStyleBackColor = True
        '
        'CheckboxC273
        '
        Me.CheckboxC273.AutoSize = True
        Me.CheckboxC273.Location = New System.Drawing.Point(146, 120)
        Me.CheckboxC273.Name = "CheckboxC273"
        Me.CheckboxC273.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC273.TabIndex = 2957
        Me.CheckboxC273.UseVisualStyleBackColor = True
        '
        'CheckboxC274
        '
        Me.CheckboxC274.AutoSize = True
        Me.CheckboxC274.Location = New System.Drawing.Point(166, 120)
        Me.CheckboxC274.Name = "CheckboxC274"
        Me.CheckboxC274.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC274.TabIndex = 2956
        Me.CheckboxC274.UseVisualStyleBackColor = True
        '
        'CheckboxC275
        '
        Me.CheckboxC275.AutoSize = True
        Me.CheckboxC275.Location = New System.Drawing.Point(186, 120)
        Me.CheckboxC275.Name = "CheckboxC275"
        Me.CheckboxC275.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC275.TabIndex = 2955
        Me.CheckboxC275.UseVisualStyleBackColor = True
        '
        'CheckboxC276
        '
        Me.CheckboxC276.AutoSize = True
        Me.CheckboxC276.Location = New System.Drawing.Point(206, 120)
        Me.CheckboxC276.Name = "CheckboxC276"
        Me.CheckboxC276.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC276.TabIndex = 2954
        Me.CheckboxC276.UseVisualStyleBackColor = True
        '
        'CheckboxC235
        '
        Me.CheckboxC235.AutoSize = True
        Me.CheckboxC235.Location = New System.Drawing.Point(26, 151)
        Me.CheckboxC235.Name = "CheckboxC235"
        Me.CheckboxC235.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC235.TabIndex = 2953
        Me.CheckboxC235.UseVisualStyleBackColor = True
        '
        'CheckboxC236
        '
        Me.CheckboxC236.AutoSize = True
        Me.CheckboxC236.Location = New System.Drawing.Point(46, 151)
        Me.CheckboxC236.Name = "CheckboxC236"
        Me.CheckboxC236.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC236.TabIndex = 2952
        Me.CheckboxC236.UseVisualStyleBackColor = True
        '
        'CheckboxC237
        '
        Me.CheckboxC237.AutoSize = True
        Me.CheckboxC237.Location = New System.Drawing.Point(66, 151)
        Me.CheckboxC237.Name = "CheckboxC237"
        Me.CheckboxC237.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC237.TabIndex = 2951
        Me.CheckboxC237.UseVisualStyleBackColor = True
        '
        'CheckboxC238
        '
        Me.CheckboxC238.AutoSize = True
        Me.CheckboxC238.Location = New System.Drawing.Point(86, 151)
        Me.CheckboxC238.Name = "CheckboxC238"
        Me.CheckboxC238.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC238.TabIndex = 2950
        Me.CheckboxC238.UseVisualStyleBackColor = True
        '
        'CheckboxC239
        '
        Me.CheckboxC239.AutoSize = True
        Me.CheckboxC239.Location = New System.Drawing.Point(106, 151)
        Me.CheckboxC239.Name = "CheckboxC239"
        Me.CheckboxC239.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC239.TabIndex = 2949
        Me.CheckboxC239.UseVisualStyleBackColor = True
        '
        'CheckboxC240
        '
        Me.CheckboxC240.AutoSize = True
        Me.CheckboxC240.Location = New System.Drawing.Point(126, 151)
        Me.CheckboxC240.Name = "CheckboxC240"
        Me.CheckboxC240.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC240.TabIndex = 2948
        Me.CheckboxC240.UseVisualStyleBackColor = True
        '
        'CheckboxC241
        '
        Me.CheckboxC241.AutoSize = True
        Me.CheckboxC241.Location = New System.Drawing.Point(146, 151)
        Me.CheckboxC241.Name = "CheckboxC241"
        Me.CheckboxC241.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC241.TabIndex = 2947
        Me.CheckboxC241.UseVisualStyleBackColor = True
        '
        'CheckboxC242
        '
        Me.CheckboxC242.AutoSize = True
        Me.CheckboxC242.Location = New System.Drawing.Point(166, 151)
        Me.CheckboxC242.Name = "CheckboxC242"
        Me.CheckboxC242.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC242.TabIndex = 2946
        Me.CheckboxC242.UseVisualStyleBackColor = True
        '
        'CheckboxC243
        '
        Me.CheckboxC243.AutoSize = True
        Me.CheckboxC243.Location = New System.Drawing.Point(186, 151)
        Me.CheckboxC243.Name = "CheckboxC243"
        Me.CheckboxC243.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC243.TabIndex = 2945
        Me.CheckboxC243.UseVisualStyleBackColor = True
        '
        'CheckboxC244
        '
        Me.CheckboxC244.AutoSize = True
        Me.CheckboxC244.Location = New System.Drawing.Point(206, 151)
        Me.CheckboxC244.Name = "CheckboxC244"
        Me.CheckboxC244.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC244.TabIndex = 2944
        Me.CheckboxC244.UseVisualStyleBackColor = True
        '
        'CheckboxC203
        '
        Me.CheckboxC203.AutoSize = True
        Me.CheckboxC203.Location = New System.Drawing.Point(26, 181)
        Me.CheckboxC203.Name = "CheckboxC203"
        Me.CheckboxC203.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC203.TabIndex = 2943
        Me.CheckboxC203.UseVisualStyleBackColor = True
        '
        'CheckboxC204
        '
        Me.CheckboxC204.AutoSize = True
        Me.CheckboxC204.Location = New System.Drawing.Point(46, 181)
        Me.CheckboxC204.Name = "CheckboxC204"
        Me.CheckboxC204.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC204.TabIndex = 2942
        Me.CheckboxC204.UseVisualStyleBackColor = True
        '
        'CheckboxC205
        '
        Me.CheckboxC205.AutoSize = True
        Me.CheckboxC205.Location = New System.Drawing.Point(66, 181)
        Me.CheckboxC205.Name = "CheckboxC205"
        Me.CheckboxC205.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC205.TabIndex = 2941
        Me.CheckboxC205.UseVisualStyleBackColor = True
        '
        'CheckboxC206
        '
        Me.CheckboxC206.AutoSize = True
        Me.CheckboxC206.Location = New System.Drawing.Point(86, 181)
        Me.CheckboxC206.Name = "CheckboxC206"
        Me.CheckboxC206.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC206.TabIndex = 2940
        Me.CheckboxC206.UseVisualStyleBackColor = True
        '
        'CheckboxC207
        '
        Me.CheckboxC207.AutoSize = True
        Me.CheckboxC207.Location = New System.Drawing.Point(106, 181)
        Me.CheckboxC207.Name = "CheckboxC207"
        Me.CheckboxC207.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC207.TabIndex = 2939
        Me.CheckboxC207.UseVisualStyleBackColor = True
        '
        'CheckboxC208
        '
        Me.CheckboxC208.AutoSize = True
        Me.CheckboxC208.Location = New System.Drawing.Point(126, 181)
        Me.CheckboxC208.Name = "CheckboxC208"
        Me.CheckboxC208.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC208.TabIndex = 2938
        Me.CheckboxC208.UseVisualStyleBackColor = True
        '
        'CheckboxC209
        '
        Me.CheckboxC209.AutoSize = True
        Me.CheckboxC209.Location = New System.Drawing.Point(146, 181)
        Me.CheckboxC209.Name = "CheckboxC209"
        Me.CheckboxC209.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC209.TabIndex = 2937
        Me.CheckboxC209.UseVisualStyleBackColor = True
        '
        'CheckboxC210
        '
        Me.CheckboxC210.AutoSize = True
        Me.CheckboxC210.Location = New System.Drawing.Point(166, 181)
        Me.CheckboxC210.Name = "CheckboxC210"
        Me.CheckboxC210.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC210.TabIndex = 2936
        Me.CheckboxC210.UseVisualStyleBackColor = True
        '
        'CheckboxC211
        '
        Me.CheckboxC211.AutoSize = True
        Me.CheckboxC211.Location = New System.Drawing.Point(186, 181)
        Me.CheckboxC211.Name = "CheckboxC211"
        Me.CheckboxC211.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC211.TabIndex = 2935
        Me.CheckboxC211.UseVisualStyleBackColor = True
        '
        'CheckboxC212
        '
        Me.CheckboxC212.AutoSize = True
        Me.CheckboxC212.Location = New System.Drawing.Point(206, 181)
        Me.CheckboxC212.Name = "CheckboxC212"
        Me.CheckboxC212.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC212.TabIndex = 2934
        Me.CheckboxC212.UseVisualStyleBackColor = True
        '
        'CheckboxC171
        '
        Me.CheckboxC171.AutoSize = True
        Me.CheckboxC171.Location = New System.Drawing.Point(26, 214)
        Me.CheckboxC171.Name = "CheckboxC171"
        Me.CheckboxC171.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC171.TabIndex = 2933
        Me.CheckboxC171.UseVisualStyleBackColor = True
        '
        'CheckboxC172
        '
        Me.CheckboxC172.AutoSize = True
        Me.CheckboxC172.Location = New System.Drawing.Point(46, 214)
        Me.CheckboxC172.Name = "CheckboxC172"
        Me.CheckboxC172.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC172.TabIndex = 2932
        Me.CheckboxC172.UseVisualStyleBackColor = True
        '
        'CheckboxC173
        '
        Me.CheckboxC173.AutoSize = True
        Me.CheckboxC173.Location = New System.Drawing.Point(66, 214)
        Me.CheckboxC173.Name = "CheckboxC173"
        Me.CheckboxC173.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC173.TabIndex = 2931
        Me.CheckboxC173.UseVisualStyleBackColor = True
        '
        'CheckboxC174
        '
        Me.CheckboxC174.AutoSize = True
        Me.CheckboxC174.Location = New System.Drawing.Point(86, 214)
        Me.CheckboxC174.Name = "CheckboxC174"
        Me.CheckboxC174.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC174.TabIndex = 2930
        Me.CheckboxC174.UseVisualStyleBackColor = True
        '
        'CheckboxC175
        '
        Me.CheckboxC175.AutoSize = True
        Me.CheckboxC175.Location = New System.Drawing.Point(106, 214)
        Me.CheckboxC175.Name = "CheckboxC175"
        Me.CheckboxC175.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC175.TabIndex = 2929
        Me.CheckboxC175.UseVisualStyleBackColor = True
        '
        'CheckboxC176
        '
        Me.CheckboxC176.AutoSize = True
        Me.CheckboxC176.Location = New System.Drawing.Point(126, 214)
        Me.CheckboxC176.Name = "CheckboxC176"
        Me.CheckboxC176.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC176.TabIndex = 2928
        Me.CheckboxC176.UseVisualStyleBackColor = True
        '
        'CheckboxC177
        '
        Me.CheckboxC177.AutoSize = True
        Me.CheckboxC177.Location = New System.Drawing.Point(146, 214)
        Me.CheckboxC177.Name = "CheckboxC177"
        Me.CheckboxC177.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC177.TabIndex = 2927
        Me.CheckboxC177.UseVisualStyleBackColor = True
        '
        'CheckboxC178
        '
        Me.CheckboxC178.AutoSize = True
        Me.CheckboxC178.Location = New System.Drawing.Point(166, 214)
        Me.CheckboxC178.Name = "CheckboxC178"
        Me.CheckboxC178.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC178.TabIndex = 2926
        Me.CheckboxC178.UseVisualStyleBackColor = True
        '
        'CheckboxC179
        '
        Me.CheckboxC179.AutoSize = True
        Me.CheckboxC179.Location = New System.Drawing.Point(186, 214)
        Me.CheckboxC179.Name = "CheckboxC179"
        Me.CheckboxC179.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC179.TabIndex = 2925
        Me.CheckboxC179.UseVisualStyleBackColor = True
        '
        'CheckboxC180
        '
        Me.CheckboxC180.AutoSize = True
        Me.CheckboxC180.Location = New System.Drawing.Point(206, 214)
        Me.CheckboxC180.Name = "CheckboxC180"
        Me.CheckboxC180.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC180.TabIndex = 2924
        Me.CheckboxC180.UseVisualStyleBackColor = True
        '
        'Form51
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(246, 609)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckboxC363)
        Me.Controls.Add(Me.CheckboxC364)
        Me.Controls.Add(Me.CheckboxC365)
        Me.Controls.Add(Me.CheckboxC366)
        Me.Controls.Add(Me.CheckboxC367)
        Me.Controls.Add(Me.CheckboxC368)
        Me.Controls.Add(Me.CheckboxC369)
        Me.Controls.Add(Me.CheckboxC370)
        Me.Controls.Add(Me.CheckboxC371)
        Me.Controls.Add(Me.CheckboxC372)
        Me.Controls.Add(Me.CheckboxC331)
        Me.Controls.Add(Me.CheckboxC332)
        Me.Controls.Add(Me.CheckboxC333)
        Me.Controls.Add(Me.CheckboxC334)
        Me.Controls.Add(Me.CheckboxC335)
        Me.Controls.Add(Me.CheckboxC336)
        Me.Controls.Add(Me.CheckboxC337)
        Me.Controls.Add(Me.CheckboxC338)
        Me.Controls.Add(Me.CheckboxC339)
        Me.Controls.Add(Me.CheckboxC340)
        Me.Controls.Add(Me.CheckboxC299)
        Me.Controls.Add(Me.CheckboxC300)
        Me.Controls.Add(Me.CheckboxC301)
        Me.Controls.Add(Me.CheckboxC302)
        Me.Controls.Add(Me.CheckboxC303)
        Me.Controls.Add(Me.CheckboxC304)
        Me.Controls.Add(Me.CheckboxC305)
        Me.Controls.Add(Me.CheckboxC306)
        Me.Controls.Add(Me.CheckboxC307)
        Me.Controls.Add(Me.CheckboxC308)
        Me.Controls.Add(Me.CheckboxC267)
        Me.Controls.Add(Me.CheckboxC268)
        Me.Controls.Add(Me.CheckboxC269)
        Me.Controls.Add(Me.CheckboxC270)
        Me.Controls.Add(Me.CheckboxC271)
        Me.Controls.Add(Me.CheckboxC272)
        Me.Controls.Add(Me.CheckboxC273)
        Me.Controls.Add(Me.CheckboxC274)
        Me.Controls.Add(Me.CheckboxC275)
        Me.Controls.Add(Me.CheckboxC276)
        Me.Controls.Add(Me.CheckboxC235)
        Me.Controls.Add(Me.CheckboxC236)
        Me.Controls.Add(Me.CheckboxC237)
        Me.Controls.Add(Me.CheckboxC238)
        Me.Controls.Add(Me.CheckboxC239)
        Me.Controls.Add(Me.CheckboxC240)
        Me.Controls.Add(Me.CheckboxC241)
        Me.Controls.Add(Me.CheckboxC242)
        Me.Controls.Add(Me.CheckboxC243)
        Me.Controls.Add(Me.CheckboxC244)
        Me.Controls.Add(Me.CheckboxC203)
        Me.Controls.Add(Me.CheckboxC204)
        Me.Controls.Add(Me.CheckboxC205)
        Me.Controls.Add(Me.CheckboxC206)
        Me.Controls.Add(Me.CheckboxC207)
        Me.Controls.Add(Me.CheckboxC208)
        Me.Controls.Add(Me.CheckboxC209)
        Me.Controls.Add(Me.CheckboxC210)
        Me.Controls.Add(Me.CheckboxC211)
        Me.Controls.Add(Me.CheckboxC212)
        Me.Controls.Add(Me.CheckboxC171)
        Me.Controls.Add(Me.CheckboxC172)
        Me.Controls.Add(Me.CheckboxC173)
        Me.Controls.Add(Me.CheckboxC174)
        Me.Controls.Add(Me.CheckboxC175)
        Me.Controls.Add(Me.CheckboxC176)
        Me.Controls.Add(Me.CheckboxC177)
        Me.Controls.Add(Me.CheckboxC178)
        Me.Controls.Add(Me.CheckboxC179)
        Me.Controls.Add(Me.CheckboxC180)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.Label251)
        Me.Controls.Add(Me.Label252)
        Me.Controls.Add(Me.Label253)
        Me.Controls.Add(Me.Label254)
        Me.Controls.Add(Me.Label255)
        Me.Controls.Add(Me.Label256)
        Me.Controls.Add(Me.Label257)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.Label229)
        Me.Controls.Add(Me.Label230)
        Me.Controls.Add(Me.Label231)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.Label233)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label91)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(690, 85)
        Me.Name = "Form51"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "בדיקה"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckboxC363 As checkboxC
    Friend WithEvents CheckboxC364 As checkboxC
    Friend WithEvents CheckboxC365 As checkboxC
    Friend WithEvents CheckboxC366 As checkboxC
    Friend WithEvents CheckboxC367 As checkboxC
    Friend WithEvents CheckboxC368 As checkboxC
    Friend WithEvents CheckboxC369 As checkboxC
    Friend WithEvents CheckboxC370 As checkboxC
    Friend WithEvents CheckboxC371 As checkboxC
    Friend WithEvents CheckboxC372 As checkboxC
    Friend WithEvents CheckboxC331 As checkboxC
    Friend WithEvents CheckboxC332 As checkboxC
    Friend WithEvents CheckboxC333 As checkboxC
    Friend WithEvents CheckboxC334 As checkboxC
    Friend WithEvents CheckboxC335 As checkboxC
    Friend WithEvents CheckboxC336 As checkboxC
    Friend WithEvents CheckboxC337 As checkboxC
    Friend WithEvents CheckboxC338 As checkboxC
    Friend WithEvents CheckboxC339 As checkboxC
    Friend WithEvents CheckboxC340 As checkboxC
    Friend WithEvents CheckboxC299 As checkboxC
    Friend WithEvents CheckboxC300 As checkboxC
    Friend WithEvents CheckboxC301 As checkboxC
    Friend WithEvents CheckboxC302 As checkboxC
    Friend WithEvents CheckboxC303 As checkboxC
    Friend WithEvents CheckboxC304 As checkboxC
    Friend WithEvents CheckboxC305 As checkboxC
    Friend WithEvents CheckboxC306 As checkboxC
    Friend WithEvents CheckboxC307 As checkboxC
    Friend WithEvents CheckboxC308 As checkboxC
    Friend WithEvents CheckboxC267 As checkboxC
    Friend WithEvents CheckboxC268 As checkboxC
    Friend WithEvents CheckboxC269 As checkboxC
    Friend WithEvents CheckboxC270 As checkboxC
    Friend WithEvents CheckboxC271 As checkboxC
    Friend WithEvents CheckboxC272 As checkboxC
    Friend WithEvents CheckboxC273 As checkboxC
    Friend WithEvents CheckboxC274 As checkboxC
    Friend WithEvents CheckboxC275 As checkboxC
    Friend WithEvents CheckboxC276 As checkboxC
    Friend WithEvents CheckboxC235 As checkboxC
    Friend WithEvents CheckboxC236 As checkboxC
    Friend WithEvents CheckboxC237 As checkboxC
    Friend WithEvents CheckboxC238 As checkboxC
    Friend WithEvents CheckboxC239 As checkboxC
    Friend WithEvents CheckboxC240 As checkboxC
    Friend WithEvents CheckboxC241 As checkboxC
    Friend WithEvents CheckboxC242 As checkboxC
    Friend WithEvents CheckboxC243 As checkboxC
    Friend WithEvents CheckboxC244 As checkboxC
    Friend WithEvents CheckboxC203 As checkboxC
    Friend WithEvents CheckboxC204 As checkboxC
    Friend WithEvents CheckboxC205 As checkboxC
    Friend WithEvents CheckboxC206 As checkboxC
    Friend WithEvents CheckboxC207 As checkboxC
    Friend WithEvents CheckboxC208 As checkboxC
    Friend WithEvents CheckboxC209 As checkboxC
    Friend WithEvents CheckboxC210 As checkboxC
    Friend WithEvents CheckboxC211 As checkboxC
    Friend WithEvents CheckboxC212 As checkboxC
    Friend WithEvents CheckboxC171 As checkboxC
    Friend WithEvents CheckboxC172 As checkboxC
    Friend WithEvents CheckboxC173 As checkboxC
    Friend WithEvents CheckboxC174 As checkboxC
    Friend WithEvents CheckboxC175 As checkboxC
    Friend WithEvents CheckboxC176 As checkboxC
    Friend WithEvents CheckboxC177 As checkboxC
    Friend WithEvents CheckboxC178 As checkboxC
    Friend WithEvents CheckboxC179 As checkboxC
    Friend WithEvents CheckboxC180 As checkboxC
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
End Class
