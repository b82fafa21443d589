<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form58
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form58))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Button372 = New System.Windows.Forms.Button()
        Me.Button373 = New System.Windows.Forms.Button()
        Me.Button374 = New System.Windows.Forms.Button()
        Me.Button375 = New System.Windows.Forms.Button()
        Me.Button376 = New System.Windows.Forms.Button()
        Me.Button377 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Button289 = New System.Windows.Forms.Button()
        Me.Button290 = New System.Windows.Forms.Button()
        Me.Button291 = New System.Windows.Forms.Button()
        Me.Button292 = New System.Windows.Forms.Button()
        Me.Button293 = New System.Windows.Forms.Button()
        Me.Button294 = New System.Windows.Forms.Button()
        Me.Button295 = New System.Windows.Forms.Button()
        Me.Button296 = New System.Windows.Forms.Button()
        Me.Button297 = New System.Windows.Forms.Button()
        Me.Button298 = New System.Windows.Forms.Button()
        Me.Button299 = New System.Windows.Forms.Button()
        Me.Button300 = New System.Windows.Forms.Button()
        Me.Button301 = New System.Windows.Forms.Button()
        Me.Button302 = New System.Windows.Forms.Button()
        Me.Button303 = New System.Windows.Forms.Button()
        Me.Button304 = New System.Windows.Forms.Button()
        Me.Button305 = New System.Windows.Forms.Button()
        Me.Button306 = New System.Windows.Forms.Button()
        Me.Button307 = New System.Windows.Forms.Button()
        Me.Button308 = New System.Windows.Forms.Button()
        Me.Button309 = New System.Windows.Forms.Button()
        Me.Button310 = New System.Windows.Forms.Button()
        Me.Button311 = New System.Windows.Forms.Button()
        Me.Button312 = New System.Windows.Forms.Button()
        Me.Button313 = New System.Windows.Forms.Button()
        Me.Button314 = New System.Windows.Forms.Button()
        Me.Button315 = New System.Windows.Forms.Button()
        Me.Button316 = New System.Windows.Forms.Button()
        Me.Button317 = New System.Windows.Forms.Button()
        Me.Button318 = New System.Windows.Forms.Button()
        Me.Button319 = New System.Windows.Forms.Button()
        Me.Button320 = New System.Windows.Forms.Button()
        Me.Button321 = New System.Windows.Forms.Button()
        Me.Button322 = New System.Windows.Forms.Button()
        Me.Button323 = New System.Windows.Forms.Button()
        Me.Button324 = New System.Windows.Forms.Button()
        Me.Button325 = New System.Windows.Forms.Button()
        Me.Button326 = New System.Windows.Forms.Button()
        Me.Button327 = New System.Windows.Forms.Button()
        Me.Button328 = New System.Windows.Forms.Button()
        Me.Button329 = New System.Windows.Forms.Button()
        Me.Button330 = New System.Windows.Forms.Button()
        Me.Button331 = New System.Windows.Forms.Button()
        Me.Button332 = New System.Windows.Forms.Button()
        Me.Button333 = New System.Windows.Forms.Button()
        Me.Button334 = New System.Windows.Forms.Button()
        Me.Button335 = New System.Windows.Forms.Button()
        Me.Button336 = New System.Windows.Forms.Button()
        Me.Button337 = New System.Windows.Forms.Button()
        Me.Button338 = New System.Windows.Forms.Button()
        Me.Button339 = New System.Windows.Forms.Button()
        Me.Button340 = New System.Windows.Forms.Button()
        Me.Button341 = New System.Windows.Forms.Button()
        Me.Button342 = New System.Windows.Forms.Button()
        Me.Button343 = New System.Windows.Forms.Button()
        Me.Button344 = New System.Windows.Forms.Button()
        Me.Button345 = New System.Windows.Forms.Button()
        Me.Button346 = New System.Windows.Forms.Button()
        Me.Button347 = New System.Windows.Forms.Button()
        Me.Button348 = New System.Windows.Forms.Button()
        Me.Button349 = New System.Windows.Forms.Button()
        Me.Button350 = New System.Windows.Forms.Button()
        Me.Button351 = New System.Windows.Forms.Button()
        Me.Button352 = New System.Windows.Forms.Button()
        Me.Button353 = New System.Windows.Forms.Button()
        Me.Button354 = New System.Windows.Forms.Button()
        Me.Button355 = New System.Windows.Forms.Button()
        Me.Button356 = New System.Windows.Forms.Button()
        Me.Button357 = New System.Windows.Forms.Button()
        Me.Button358 = New System.Windows.Forms.Button()
        Me.Button359 = New System.Windows.Forms.Button()
        Me.Button360 = New System.Windows.Forms.Button()
        Me.Button193 = New System.Windows.Forms.Button()
        Me.Button194 = New System.Windows.Forms.Button()
        Me.Button195 = New System.Windows.Forms.Button()
        Me.Button196 = New System.Windows.Forms.Button()
        Me.Button197 = New System.Windows.Forms.Button()
        Me.Button198 = New System.Windows.Forms.Button()
        Me.Button199 = New System.Windows.Forms.Button()
        Me.Button200 = New System.Windows.Forms.Button()
        Me.Button201 = New System.Windows.Forms.Button()
        Me.Button202 = New System.Windows.Forms.Button()
        Me.Button203 = New System.Windows.Forms.Button()
        Me.Button204 = New System.Windows.Forms.Button()
        Me.Button205 = New System.Windows.Forms.Button()
        Me.Button206 = New System.Windows.Forms.Button()
        Me.Button207 = New System.Windows.Forms.Button()
        Me.Button208 = New System.Windows.Forms.Button()
        Me.Button209 = New System.Windows.Forms.Button()
        Me.Button210 = New System.Windows.Forms.Button()
        Me.Button211 = New System.Windows.Forms.Button()
        Me.Button212 = New System.Windows.Forms.Button()
        Me.Button213 = New System.Windows.Forms.Button()
        Me.Button214 = New System.Windows.Forms.Button()
        Me.Button215 = New System.Windows.Forms.Button()
        Me.Button216 = New System.Windows.Forms.Button()
        Me.Button217 = New System.Windows.Forms.Button()
        Me.Button218 = New System.Windows.Forms.Button()
        Me.Button219 = New System.Windows.Forms.Button()
        Me.Button220 = New System.Windows.Forms.Button()
        Me.Button221 = New System.Windows.Forms.Button()
        Me.Button222 = New System.Windows.Forms.Button()
        Me.Button223 = New System.Windows.Forms.Button()
        Me.Button224 = New System.Windows.Forms.Button()
        Me.Button225 = New System.Windows.Forms.Button()
        Me.Button226 = New System.Windows.Forms.Button()
        Me.Button227 = New System.Windows.Forms.Button()
        Me.Button228 = New System.Windows.Forms.Button()
        Me.Button229 = New System.Windows.Forms.Button()
        Me.Button230 = New System.Windows.Forms.Button()
        Me.Button231 = New System.Windows.Forms.Button()
        Me.Button232 = New System.Windows.Forms.Button()
        Me.Button233 = New System.Windows.Forms.Button()
        Me.Button234 = New System.Windows.Forms.Button()
        Me.Button235 = New System.Windows.Forms.Button()
        Me.Button236 = New System.Windows.Forms.Button()
        Me.Button237 = New System.Windows.Forms.Button()
        Me.Button238 = New System.Windows.Forms.Button()
        Me.Button239 = New System.Windows.Forms.Button()
        Me.Button240 = New System.Windows.Forms.Button()
        Me.Button241 = New System.Windows.Forms.Button()
        Me.Button242 = New System.Windows.Forms.Button()
        Me.Button243 = New System.Windows.Forms.Button()
        Me.Button244 = New System.Windows.Forms.Button()
        Me.Button245 = New System.Windows.Forms.Button()
        Me.Button246 = New System.Windows.Forms.Button()
        Me.Button247 = New System.Windows.Forms.Button()
        Me.Button248 = New System.Windows.Forms.Button()
        Me.Button249 = New System.Windows.Forms.Button()
        Me.Button250 = New System.Windows.Forms.Button()
        Me.Button251 = New System.Windows.Forms.Button()
        Me.Button252 = New System.Windows.Forms.Button()
        Me.Button253 = New System.Windows.Forms.Button()
        Me.Button254 = New System.Windows.Forms.Button()
        Me.Button255 = New System.Windows.Forms.Button()
        Me.Button256 = New System.Windows.Forms.Button()
        Me.Button257 = New System.Windows.Forms.Button()
        Me.Button258 = New System.Windows.Forms.Button()
        Me.Button259 = New System.Windows.Forms.Button()
        Me.Button260 = New System.Windows.Forms.Button()
        Me.Button261 = New System.Windows.Forms.Button()
        Me.Button262 = New System.Windows.Forms.Button()
        Me.Button263 = New System.Windows.Forms.Button()
        Me.Button264 = New System.Windows.Forms.Button()
        Me.Button265 = New System.Windows.Forms.Button()
        Me.Button266 = New System.Windows.Forms.Button()
        Me.Button267 = New System.Windows.Forms.Button()
        Me.Button268 = New System.Windows.Forms.Button()
        Me.Button269 = New System.Windows.Forms.Button()
        Me.Button270 = New System.Windows.Forms.Button()
        Me.Button271 = New System.Windows.Forms.Button()
        Me.Button272 = New System.Windows.Forms.Button()
        Me.Button273 = New System.Windows.Forms.Button()
        Me.Button274 = New System.Windows.Forms.Button()
        Me.Button275 = New System.Windows.Forms.Button()
        Me.Button276 = New System.Windows.Forms.Button()
        Me.Button277 = New System.Windows.Forms.Button()
        Me.Button278 = New System.Windows.Forms.Button()
        Me.Button279 = New System.Windows.Forms.Button()
        Me.Button280 = New System.Windows.Forms.Button()
        Me.Button281 = New System.Windows.Forms.Button()
        Me.Button282 = New System.Windows.Forms.Button()
        Me.Button283 = New System.Windows.Forms.Button()
        Me.Button284 = New System.Windows.Forms.Button()
        Me.Button285 = New System.Windows.Forms.Button()
        Me.Button286 = New System.Windows.Forms.Button()
        Me.Button287 = New System.Windows.Forms.Button()
        Me.Button288 = New System.Windows.Forms.Button()
        Me.Button145 = New System.Windows.Forms.Button()
        Me.Button146 = New System.Windows.Forms.Button()
        Me.Button147 = New System.Windows.Forms.Button()
        Me.Button148 = New System.Windows.Forms.Button()
        Me.Button149 = New System.Windows.Forms.Button()
        Me.Button150 = New System.Windows.Forms.Button()
        Me.Button151 = New System.Windows.Forms.Button()
        Me.Button152 = New System.Windows.Forms.Button()
        Me.Button153 = New System.Windows.Forms.Button()
        Me.Button154 = New System.Windows.Forms.Button()
        Me.Button155 = New System.Windows.Forms.Button()
        Me.Button156 = New System.Windows.Forms.Button()
        Me.Button157 = New System.Windows.Forms.Button()
        Me.Button158 = New System.Windows.Forms.Button()
        Me.Button159 = New System.Windows.Forms.Button()
        Me.Button160 = New System.Windows.Forms.Button()
        Me.Button161 = New System.Windows.Forms.Button()
        Me.Button162 = New System.Windows.Forms.Button()
        Me.Button163 = New System.Windows.Forms.Button()
        Me.Button164 = New System.Windows.Forms.Button()
        Me.Button165 = New System.Windows.Forms.Button()
        Me.Button166 = New System.Windows.Forms.Button()
        Me.Button167 = New System.Windows.Forms.Button()
        Me.Button168 = New System.Windows.Forms.Button()
        Me.Button169 = New System.Windows.Forms.Button()
        Me.Button170 = New System.Windows.Forms.Button()
        Me.Button171 = New System.Windows.Forms.Button()
        Me.Button172 = New System.Windows.Forms.Button()
        Me.Button173 = New System.Windows.Forms.Button()
        Me.Button174 = New System.Windows.Forms.Button()
        Me.Button175 = New System.Windows.Forms.Button()
        Me.Button176 = New System.Windows.Forms.Button()
        Me.Button177 = New System.Windows.Forms.Button()
        Me.Button178 = New System.Windows.Forms.Button()
        Me.Button179 = New System.Windows.Forms.Button()
        Me.Button180 = New System.Windows.Forms.Button()
        Me.Button181 = New System.Windows.Forms.Button()
        Me.Button182 = New System.Windows.Forms.Button()
        Me.Button183 = New System.Windows.Forms.Button()
        Me.Button184 = New System.Windows.Forms.Button()
        Me.Button185 = New System.Windows.Forms.Button()
        Me.Button186 = New System.Windows.Forms.Button()
        Me.Button187 = New System.Windows.Forms.Button()
        Me.Button188 = New System.Windows.Forms.Button()
        Me.Button189 = New System.Windows.Forms.Button()
        Me.Button190 = New System.Windows.Forms.Button()
        Me.Button191 = New System.Windows.Forms.Button()
        Me.Button192 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button130 = New System.Windows.Forms.Button()
        Me.Button131 = New System.Windows.Forms.Button()
        Me.Button132 = New System.Windows.Forms.Button()
        Me.Button133 = New System.Windows.Forms.Button()
        Me.Button134 = New System.Windows.Forms.Button()
        Me.Button135 = New System.Windows.Forms.Button()
        Me.Button136 = New System.Windows.Forms.Button()
        Me.Button137 = New System.Windows.Forms.Button()
        Me.Button138 = New System.Windows.Forms.Button()
        Me.Button139 = New System.Windows.Forms.Button()
        Me.Button140 = New System.Windows.Forms.Button()
        Me.Button141 = New System.Windows.Forms.Button()
        Me.Button142 = New System.Windows.Forms.Button()
        Me.Button143 = New System.Windows.Forms.Button()
        Me.Button144 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button361 = New System.Windows.Forms.Button()
        Me.Button362 = New System.Windows.Forms.Button()
        Me.Button363 = New System.Windows.Forms.Button()
        Me.Button364 = New System.Windows.Forms.Button()
        Me.Button365 = New System.Windows.Forms.Button()
        Me.Button366 = New System.Windows.Forms.Button()
        Me.Button367 = New System.Windows.Forms.Button()
        Me.Button368 = New System.Windows.Forms.Button()
        Me.Button369 = New System.Windows.Forms.Button()
        Me.Button370 = New System.Windows.Forms.Button()
        Me.Button371 = New System.Windows.Forms.Button()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckboxC960 = New dravevia.checkboxC()
        Me.CheckboxC1321 = New dravevia.checkboxC()
        Me.CheckboxC1322 = New dravevia.checkboxC()
        Me.CheckboxC1323 = New dravevia.checkboxC()
        Me.CheckboxC1324 = New dravevia.checkboxC()
        Me.CheckboxC1325 = New dravevia.checkboxC()
        Me.CheckboxC1326 = New dravevia.checkboxC()
        Me.CheckboxC1327 = New dravevia.checkboxC()
        Me.CheckboxC1328 = New dravevia.checkboxC()
        Me.CheckboxC1329 = New dravevia.checkboxC()
        Me.CheckboxC1330 = New dravevia.checkboxC()
        Me.CheckboxC1331 = New dravevia.checkboxC()
        Me.CheckboxC1332 = New dravevia.checkboxC()
        Me.CheckboxC1333 = New dravevia.checkboxC()
        Me.CheckboxC1334 = New dravevia.checkboxC()
        Me.CheckboxC1335 = New dravevia.checkboxC()
        Me.CheckboxC1336 = New dravevia.checkboxC()
        Me.CheckboxC1337 = New dravevia.checkboxC()
        Me.CheckboxC1338 = New dravevia.checkboxC()
        Me.CheckboxC1339 = New dravevia.checkboxC()
        Me.CheckboxC1340 = New dravevia.checkboxC()
        Me.CheckboxC1341 = New dravevia.checkboxC()
        Me.CheckboxC1342 = New dravevia.checkboxC()
        Me.CheckboxC1343 = New dravevia.checkboxC()
        Me.CheckboxC1344 = New dravevia.checkboxC()
        Me.CheckboxC1345 = New dravevia.checkboxC()
        Me.CheckboxC1346 = New dravevia.checkboxC()
        Me.CheckboxC1347 = New dravevia.checkboxC()
        Me.CheckboxC1348 = New dravevia.checkboxC()
        Me.CheckboxC1349 = New dravevia.checkboxC()
        Me.CheckboxC1350 = New dravevia.checkboxC()
        Me.CheckboxC1351 = New dravevia.checkboxC()
        Me.CheckboxC1352 = New dravevia.checkboxC()
        Me.CheckboxC1353 = New dravevia.checkboxC()
        Me.CheckboxC1354 = New dravevia.checkboxC()
        Me.CheckboxC1355 = New dravevia.checkboxC()
        Me.CheckboxC1356 = New dravevia.checkboxC()
        Me.CheckboxC1357 = New dravevia.checkboxC()
        Me.CheckboxC1358 = New dravevia.checkboxC()
        Me.CheckboxC1359 = New dravevia.checkboxC()
        Me.CheckboxC1001 = New dravevia.checkboxC()
        Me.CheckboxC1002 = New dravevia.checkboxC()
        Me.CheckboxC1003 = New dravevia.checkboxC()
        Me.CheckboxC1004 = New dravevia.checkboxC()
        Me.CheckboxC1005 = New dravevia.checkboxC()
        Me.CheckboxC1006 = New dravevia.checkboxC()
        Me.CheckboxC1007 = New dravevia.checkboxC()
        Me.CheckboxC1008 = New dravevia.checkboxC()
        Me.CheckboxC1009 = New dravevia.checkboxC()
        Me.CheckboxC1010 = New dravevia.checkboxC()
        Me.CheckboxC1011 = New dravevia.checkboxC()
        Me.CheckboxC1012 = New dravevia.checkboxC()
        Me.CheckboxC1013 = New dravevia.checkboxC()
        Me.CheckboxC1014 = New dravevia.checkboxC()
        Me.CheckboxC1015 = New dravevia.checkboxC()
        Me.CheckboxC1277 = New dravevia.checkboxC()
        Me.CheckboxC1278 = New dravevia.checkboxC()
        Me.CheckboxC1279 = New dravevia.checkboxC()
        Me.CheckboxC961 = New dravevia.checkboxC()
        Me.CheckboxC962 = New dravevia.checkboxC()
        Me.CheckboxC963 = New dravevia.checkboxC()
        Me.CheckboxC964 = New dravevia.checkboxC()
        Me.CheckboxC965 = New dravevia.checkboxC()
        Me.CheckboxC966 = New dravevia.checkboxC()
        Me.CheckboxC967 = New dravevia.checkboxC()
        Me.CheckboxC968 = New dravevia.checkboxC()
        Me.CheckboxC969 = New dravevia.checkboxC()
        Me.CheckboxC970 = New dravevia.checkboxC()
        Me.CheckboxC971 = New dravevia.checkboxC()
        Me.CheckboxC972 = New dravevia.checkboxC()
        Me.CheckboxC973 = New dravevia.checkboxC()
        Me.CheckboxC974 = New dravevia.checkboxC()
        Me.CheckboxC975 = New dravevia.checkboxC()
        Me.CheckboxC997 = New dravevia.checkboxC()
        Me.CheckboxC998 = New dravevia.checkboxC()
        Me.CheckboxC999 = New dravevia.checkboxC()
        Me.CheckboxC921 = New dravevia.checkboxC()
        Me.CheckboxC922 = New dravevia.checkboxC()
        Me.CheckboxC923 = New dravevia.checkboxC()
        Me.CheckboxC924 = New dravevia.checkboxC()
        Me.CheckboxC925 = New dravevia.checkboxC()
        Me.CheckboxC926 = New dravevia.checkboxC()
        Me.CheckboxC927 = New dravevia.checkboxC()
        Me.CheckboxC928 = New dravevia.checkboxC()
        Me.CheckboxC929 = New dravevia.checkboxC()
        Me.CheckboxC930 = New dravevia.checkboxC()
        Me.CheckboxC931 = New dravevia.checkboxC()
        Me.CheckboxC932 = New dravevia.checkboxC()
        Me.CheckboxC933 = New dravevia.checkboxC()
        Me.CheckboxC934 = New dravevia.checkboxC()
        Me.CheckboxC935 = New dravevia.checkboxC()
        Me.CheckboxC957 = New dravevia.checkboxC()
        Me.CheckboxC958 = New dravevia.checkboxC()
        Me.CheckboxC959 = New dravevia.checkboxC()
        Me.CheckboxC882 = New dravevia.checkboxC()
        Me.CheckboxC883 = New dravevia.checkboxC()
        Me.CheckboxC884 = New dravevia.checkboxC()
        Me.CheckboxC885 = New dravevia.checkboxC()
        Me.CheckboxC886 = New dravevia.checkboxC()
        Me.CheckboxC887 = New dravevia.checkboxC()
        Me.CheckboxC888 = New dravevia.checkboxC()
        Me.CheckboxC889 = New dravevia.checkboxC()
        Me.CheckboxC890 = New dravevia.checkboxC()
        Me.CheckboxC891 = New dravevia.checkboxC()
        Me.CheckboxC892 = New dravevia.checkboxC()
        Me.CheckboxC893 = New dravevia.checkboxC()
        Me.CheckboxC894 = New dravevia.checkboxC()
        Me.CheckboxC895 = New dravevia.checkboxC()
        Me.CheckboxC896 = New dravevia.checkboxC()
        Me.CheckboxC918 = New dravevia.checkboxC()
        Me.CheckboxC919 = New dravevia.checkboxC()
        Me.CheckboxC920 = New dravevia.checkboxC()
        Me.CheckboxC442 = New dravevia.checkboxC()
        Me.CheckboxC443 = New dravevia.checkboxC()
        Me.CheckboxC444 = New dravevia.checkboxC()
        Me.CheckboxC485 = New dravevia.checkboxC()
        Me.CheckboxC486 = New dravevia.checkboxC()
        Me.CheckboxC487 = New dravevia.checkboxC()
        Me.CheckboxC488 = New dravevia.checkboxC()
        Me.CheckboxC529 = New dravevia.checkboxC()
        Me.CheckboxC530 = New dravevia.checkboxC()
        Me.CheckboxC531 = New dravevia.checkboxC()
        Me.CheckboxC532 = New dravevia.checkboxC()
        Me.CheckboxC573 = New dravevia.checkboxC()
        Me.CheckboxC574 = New dravevia.checkboxC()
        Me.CheckboxC575 = New dravevia.checkboxC()
        Me.CheckboxC576 = New dravevia.checkboxC()
        Me.CheckboxC838 = New dravevia.checkboxC()
        Me.CheckboxC839 = New dravevia.checkboxC()
        Me.CheckboxC840 = New dravevia.checkboxC()
        Me.CheckboxC38 = New dravevia.checkboxC()
        Me.CheckboxC39 = New dravevia.checkboxC()
        Me.CheckboxC40 = New dravevia.checkboxC()
        Me.CheckboxC41 = New dravevia.checkboxC()
        Me.CheckboxC46 = New dravevia.checkboxC()
        Me.CheckboxC47 = New dravevia.checkboxC()
        Me.CheckboxC48 = New dravevia.checkboxC()
        Me.CheckboxC89 = New dravevia.checkboxC()
        Me.CheckboxC90 = New dravevia.checkboxC()
        Me.CheckboxC91 = New dravevia.checkboxC()
        Me.CheckboxC92 = New dravevia.checkboxC()
        Me.CheckboxC133 = New dravevia.checkboxC()
        Me.CheckboxC134 = New dravevia.checkboxC()
        Me.CheckboxC135 = New dravevia.checkboxC()
        Me.CheckboxC136 = New dravevia.checkboxC()
        Me.CheckboxC398 = New dravevia.checkboxC()
        Me.CheckboxC399 = New dravevia.checkboxC()
        Me.CheckboxC400 = New dravevia.checkboxC()
        Me.CheckboxC1018 = New dravevia.checkboxC()
        Me.CheckboxC1019 = New dravevia.checkboxC()
        Me.CheckboxC1020 = New dravevia.checkboxC()
        Me.CheckboxC1021 = New dravevia.checkboxC()
        Me.CheckboxC1022 = New dravevia.checkboxC()
        Me.CheckboxC1023 = New dravevia.checkboxC()
        Me.CheckboxC1024 = New dravevia.checkboxC()
        Me.CheckboxC1025 = New dravevia.checkboxC()
        Me.CheckboxC1026 = New dravevia.checkboxC()
        Me.CheckboxC1027 = New dravevia.checkboxC()
        Me.CheckboxC1028 = New dravevia.checkboxC()
        Me.CheckboxC1029 = New dravevia.checkboxC()
        Me.CheckboxC1030 = New dravevia.checkboxC()
        Me.CheckboxC1031 = New dravevia.checkboxC()
        Me.CheckboxC1032 = New dravevia.checkboxC()
        Me.CheckboxC1054 = New dravevia.checkboxC()
        Me.CheckboxC1055 = New dravevia.checkboxC()
        Me.CheckboxC1056 = New dravevia.checkboxC()
        Me.CheckboxC1062 = New dravevia.checkboxC()
        Me.CheckboxC1063 = New dravevia.checkboxC()
        Me.CheckboxC1064 = New dravevia.checkboxC()
        Me.CheckboxC1065 = New dravevia.checkboxC()
        Me.CheckboxC1066 = New dravevia.checkboxC()
        Me.CheckboxC1067 = New dravevia.checkboxC()
        Me.CheckboxC1068 = New dravevia.checkboxC()
        Me.CheckboxC1069 = New dravevia.checkboxC()
        Me.CheckboxC1070 = New dravevia.checkboxC()
        Me.CheckboxC1071 = New dravevia.checkboxC()
        Me.CheckboxC1072 = New dravevia.checkboxC()
        Me.CheckboxC1073 = New dravevia.checkboxC()
        Me.CheckboxC1074 = New dravevia.checkboxC()
        Me.CheckboxC1075 = New dravevia.checkboxC()
        Me.CheckboxC1076 = New dravevia.checkboxC()
        Me.CheckboxC1098 = New dravevia.checkboxC()
        Me.CheckboxC1099 = New dravevia.checkboxC()
        Me.CheckboxC1100 = New dravevia.checkboxC()
        Me.CheckboxC1106 = New dravevia.checkboxC()
        Me.CheckboxC1107 = New dravevia.checkboxC()
        Me.CheckboxC1108 = New dravevia.checkboxC()
        Me.CheckboxC1109 = New dravevia.checkboxC()
        Me.CheckboxC1110 = New dravevia.checkboxC()
        Me.CheckboxC1111 = New dravevia.checkboxC()
        Me.CheckboxC1112 = New dravevia.checkboxC()
        Me.CheckboxC1113 = New dravevia.checkboxC()
        Me.CheckboxC1114 = New dravevia.checkboxC()
        Me.CheckboxC1115 = New dravevia.checkboxC()
        Me.CheckboxC1116 = New dravevia.checkboxC()
        Me.CheckboxC1117 = New dravevia.checkboxC()
        Me.CheckboxC1118 = New dravevia.checkboxC()
        Me.CheckboxC1119 = New dravevia.checkboxC()
        Me.CheckboxC1120 = New dravevia.checkboxC()
        Me.CheckboxC1142 = New dravevia.checkboxC()
        Me.CheckboxC1143 = New dravevia.checkboxC()
        Me.CheckboxC1144 = New dravevia.checkboxC()
        Me.CheckboxC1150 = New dravevia.checkboxC()
        Me.CheckboxC1151 = New dravevia.checkboxC()
        Me.CheckboxC1152 = New dravevia.checkboxC()
        Me.CheckboxC1153 = New dravevia.checkboxC()
        Me.CheckboxC1154 = New dravevia.checkboxC()
        Me.CheckboxC1155 = New dravevia.checkboxC()
        Me.CheckboxC1156 = New dravevia.checkboxC()
        Me.CheckboxC1157 = New dravevia.checkboxC()
        Me.CheckboxC1158 = New dravevia.checkboxC()
        Me.CheckboxC1159 = New dravevia.checkboxC()
        Me.CheckboxC1160 = New dravevia.checkboxC()
        Me.CheckboxC1161 = New dravevia.checkboxC()
        Me.CheckboxC1162 = New dravevia.checkboxC()
        Me.CheckboxC1163 = New dravevia.checkboxC()
        Me.CheckboxC1164 = New dravevia.checkboxC()
        Me.CheckboxC1186 = New dravevia.checkboxC()
        Me.CheckboxC1187 = New dravevia.checkboxC()
        Me.CheckboxC1188 = New dravevia.checkboxC()
        Me.CheckboxC1194 = New dravevia.checkboxC()
        Me.CheckboxC1195 = New dravevia.checkboxC()
        Me.CheckboxC1196 = New dravevia.checkboxC()
        Me.CheckboxC1197 = New dravevia.checkboxC()
        Me.CheckboxC1198 = New dravevia.checkboxC()
        Me.CheckboxC1199 = New dravevia.checkboxC()
        Me.CheckboxC1200 = New dravevia.checkboxC()
        Me.CheckboxC1201 = New dravevia.checkboxC()
        Me.CheckboxC1202 = New dravevia.checkboxC()
        Me.CheckboxC1203 = New dravevia.checkboxC()
        Me.CheckboxC1204 = New dravevia.checkboxC()
        Me.CheckboxC1205 = New dravevia.checkboxC()
        Me.CheckboxC1206 = New dravevia.checkboxC()
        Me.CheckboxC1207 = New dravevia.checkboxC()
        Me.CheckboxC1208 = New dravevia.checkboxC()
        Me.CheckboxC1230 = New dravevia.checkboxC()
        Me.CheckboxC1231 = New dravevia.checkboxC()
        Me.CheckboxC1232 = New dravevia.checkboxC()
        Me.CheckboxC1238 = New dravevia.checkboxC()
        Me.CheckboxC1239 = New dravevia.checkboxC()
        Me.CheckboxC1240 = New dravevia.checkboxC()
        Me.CheckboxC1241 = New dravevia.checkboxC()
        Me.CheckboxC1242 = New dravevia.checkboxC()
        Me.CheckboxC1243 = New dravevia.checkboxC()
        Me.CheckboxC1244 = New dravevia.checkboxC()
        Me.CheckboxC1245 = New dravevia.checkboxC()
        Me.CheckboxC1246 = New dravevia.checkboxC()
        Me.CheckboxC1247 = New dravevia.checkboxC()
        Me.CheckboxC1248 = New dravevia.checkboxC()
        Me.CheckboxC1249 = New dravevia.checkboxC()
        Me.CheckboxC1250 = New dravevia.checkboxC()
        Me.CheckboxC1251 = New dravevia.checkboxC()
        Me.CheckboxC1252 = New dravevia.checkboxC()
        Me.CheckboxC1274 = New dravevia.checkboxC()
        Me.CheckboxC1275 = New dravevia.checkboxC()
        Me.CheckboxC1276 = New dravevia.checkboxC()
        Me.CheckboxC1282 = New dravevia.checkboxC()
        Me.CheckboxC1283 = New dravevia.checkboxC()
        Me.CheckboxC1284 = New dravevia.checkboxC()
        Me.CheckboxC1285 = New dravevia.checkboxC()
        Me.CheckboxC1286 = New dravevia.checkboxC()
        Me.CheckboxC1287 = New dravevia.checkboxC()
        Me.CheckboxC1288 = New dravevia.checkboxC()
        Me.CheckboxC1289 = New dravevia.checkboxC()
        Me.CheckboxC1290 = New dravevia.checkboxC()
        Me.CheckboxC1291 = New dravevia.checkboxC()
        Me.CheckboxC1292 = New dravevia.checkboxC()
        Me.CheckboxC1293 = New dravevia.checkboxC()
        Me.CheckboxC1294 = New dravevia.checkboxC()
        Me.CheckboxC1295 = New dravevia.checkboxC()
        Me.CheckboxC1296 = New dravevia.checkboxC()
        Me.CheckboxC1318 = New dravevia.checkboxC()
        Me.CheckboxC1319 = New dravevia.checkboxC()
        Me.CheckboxC1320 = New dravevia.checkboxC()
        Me.CheckboxC446 = New dravevia.checkboxC()
        Me.CheckboxC447 = New dravevia.checkboxC()
        Me.CheckboxC448 = New dravevia.checkboxC()
        Me.CheckboxC449 = New dravevia.checkboxC()
        Me.CheckboxC450 = New dravevia.checkboxC()
        Me.CheckboxC451 = New dravevia.checkboxC()
        Me.CheckboxC452 = New dravevia.checkboxC()
        Me.CheckboxC453 = New dravevia.checkboxC()
        Me.CheckboxC454 = New dravevia.checkboxC()
        Me.CheckboxC455 = New dravevia.checkboxC()
        Me.CheckboxC456 = New dravevia.checkboxC()
        Me.CheckboxC457 = New dravevia.checkboxC()
        Me.CheckboxC458 = New dravevia.checkboxC()
        Me.CheckboxC459 = New dravevia.checkboxC()
        Me.CheckboxC460 = New dravevia.checkboxC()
        Me.CheckboxC482 = New dravevia.checkboxC()
        Me.CheckboxC483 = New dravevia.checkboxC()
        Me.CheckboxC484 = New dravevia.checkboxC()
        Me.CheckboxC490 = New dravevia.checkboxC()
        Me.CheckboxC491 = New dravevia.checkboxC()
        Me.CheckboxC492 = New dravevia.checkboxC()
        Me.CheckboxC493 = New dravevia.checkboxC()
        Me.CheckboxC494 = New dravevia.checkboxC()
        Me.CheckboxC495 = New dravevia.checkboxC()
        Me.CheckboxC496 = New dravevia.checkboxC()
        Me.CheckboxC497 = New dravevia.checkboxC()
        Me.CheckboxC498 = New dravevia.checkboxC()
        Me.CheckboxC499 = New dravevia.checkboxC()
        Me.CheckboxC500 = New dravevia.checkboxC()
        Me.CheckboxC501 = New dravevia.checkboxC()
        Me.CheckboxC502 = New dravevia.checkboxC()
        Me.CheckboxC503 = New dravevia.checkboxC()
        Me.CheckboxC504 = New dravevia.checkboxC()
        Me.CheckboxC526 = New dravevia.checkboxC()
        Me.CheckboxC527 = New dravevia.checkboxC()
        Me.CheckboxC528 = New dravevia.checkboxC()
        Me.CheckboxC534 = New dravevia.checkboxC()
        Me.CheckboxC535 = New dravevia.checkboxC()
        Me.CheckboxC536 = New dravevia.checkboxC()
        Me.CheckboxC537 = New dravevia.checkboxC()
        Me.CheckboxC538 = New dravevia.checkboxC()
        Me.CheckboxC539 = New dravevia.checkboxC()
        Me.CheckboxC540 = New dravevia.checkboxC()
        Me.CheckboxC541 = New dravevia.checkboxC()
        Me.CheckboxC542 = New dravevia.checkboxC()
        Me.CheckboxC543 = New dravevia.checkboxC()
        Me.CheckboxC544 = New dravevia.checkboxC()
        Me.CheckboxC545 = New dravevia.checkboxC()
        Me.CheckboxC546 = New dravevia.checkboxC()
        Me.CheckboxC547 = New dravevia.checkboxC()
        Me.CheckboxC548 = New dravevia.checkboxC()
        Me.CheckboxC570 = New dravevia.checkboxC()
        Me.CheckboxC571 = New dravevia.checkboxC()
        Me.CheckboxC572 = New dravevia.checkboxC()
        Me.CheckboxC578 = New dravevia.checkboxC()
        Me.CheckboxC579 = New dravevia.checkboxC()
        Me.CheckboxC580 = New dravevia.checkboxC()
        Me.CheckboxC581 = New dravevia.checkboxC()
        Me.CheckboxC582 = New dravevia.checkboxC()
        Me.CheckboxC583 = New dravevia.checkboxC()
        Me.CheckboxC584 = New dravevia.checkboxC()
        Me.CheckboxC585 = New dravevia.checkboxC()
        Me.CheckboxC586 = New dravevia.checkboxC()
        Me.CheckboxC587 = New dravevia.checkboxC()
        Me.CheckboxC588 = New dravevia.checkboxC()
        Me.CheckboxC589 = New dravevia.checkboxC()
        Me.CheckboxC590 = New dravevia.checkboxC()
        Me.CheckboxC591 = New dravevia.checkboxC()
        Me.CheckboxC592 = New dravevia.checkboxC()
        Me.CheckboxC614 = New dravevia.checkboxC()
        Me.CheckboxC615 = New dravevia.checkboxC()
        Me.CheckboxC616 = New dravevia.checkboxC()
        Me.CheckboxC622 = New dravevia.checkboxC()
        Me.CheckboxC623 = New dravevia.checkboxC()
        Me.CheckboxC624 = New dravevia.checkboxC()
        Me.CheckboxC625 = New dravevia.checkboxC()
        Me.CheckboxC626 = New dravevia.checkboxC()
        Me.CheckboxC627 = New dravevia.checkboxC()
        Me.CheckboxC628 = New dravevia.checkboxC()
        Me.CheckboxC629 = New dravevia.checkboxC()
        Me.CheckboxC630 = New dravevia.checkboxC()
        Me.CheckboxC631 = New dravevia.checkboxC()
        Me.CheckboxC632 = New dravevia.checkboxC()
        Me.CheckboxC633 = New dravevia.checkboxC()
        Me.CheckboxC634 = New dravevia.checkboxC()
        Me.CheckboxC635 = New dravevia.checkboxC()
        Me.CheckboxC636 = New dravevia.checkboxC()
        Me.CheckboxC658 = New dravevia.checkboxC()
        Me.CheckboxC659 = New dravevia.checkboxC()
        Me.CheckboxC660 = New dravevia.checkboxC()
        Me.CheckboxC666 = New dravevia.checkboxC()
        Me.CheckboxC667 = New dravevia.checkboxC()
        Me.CheckboxC668 = New dravevia.checkboxC()
        Me.CheckboxC669 = New dravevia.checkboxC()
        Me.CheckboxC670 = New dravevia.checkboxC()
        Me.CheckboxC671 = New dravevia.checkboxC()
        Me.CheckboxC672 = New dravevia.checkboxC()
        Me.CheckboxC673 = New dravevia.checkboxC()
        Me.CheckboxC674 = New dravevia.checkboxC()
        Me.CheckboxC675 = New dravevia.checkboxC()
        Me.CheckboxC676 = New dravevia.checkboxC()
        Me.CheckboxC677 = New dravevia.checkboxC()
        Me.CheckboxC678 = New dravevia.checkboxC()
        Me.CheckboxC679 = New dravevia.checkboxC()
        Me.CheckboxC680 = New dravevia.checkboxC()
        Me.CheckboxC702 = New dravevia.checkboxC()
        Me.CheckboxC703 = New dravevia.checkboxC()
        Me.CheckboxC704 = New dravevia.checkboxC()
        Me.CheckboxC710 = New dravevia.checkboxC()
        Me.CheckboxC711 = New dravevia.checkboxC()
        Me.CheckboxC712 = New dravevia.checkboxC()
        Me.CheckboxC713 = New dravevia.checkboxC()
        Me.CheckboxC714 = New dravevia.checkboxC()
        Me.CheckboxC715 = New dravevia.checkboxC()
        Me.CheckboxC716 = New dravevia.checkboxC()
        Me.CheckboxC717 = New dravevia.checkboxC()
        Me.CheckboxC718 = New dravevia.checkboxC()
        Me.CheckboxC719 = New dravevia.checkboxC()
        Me.CheckboxC720 = New dravevia.checkboxC()
        Me.CheckboxC721 = New dravevia.checkboxC()
        Me.CheckboxC722 = New dravevia.checkboxC()
        Me.CheckboxC723 = New dravevia.checkboxC()
        Me.CheckboxC724 = New dravevia.checkboxC()
        Me.CheckboxC746 = New dravevia.checkboxC()
        Me.CheckboxC747 = New dravevia.checkboxC()
        Me.CheckboxC748 = New dravevia.checkboxC()
        Me.CheckboxC754 = New dravevia.checkboxC()
        Me.CheckboxC755 = New dravevia.checkboxC()
        Me.CheckboxC756 = New dravevia.checkboxC()
        Me.CheckboxC757 = New dravevia.checkboxC()
        Me.CheckboxC758 = New dravevia.checkboxC()
        Me.CheckboxC759 = New dravevia.checkboxC()
        Me.CheckboxC760 = New dravevia.checkboxC()
        Me.CheckboxC761 = New dravevia.checkboxC()
        Me.CheckboxC762 = New dravevia.checkboxC()
        Me.CheckboxC763 = New dravevia.checkboxC()
        Me.CheckboxC764 = New dravevia.checkboxC()
        Me.CheckboxC765 = New dravevia.checkboxC()
        Me.CheckboxC766 = New dravevia.checkboxC()
        Me.CheckboxC767 = New dravevia.checkboxC()
        Me.CheckboxC768 = New dravevia.checkboxC()
        Me.CheckboxC790 = New dravevia.checkboxC()
        Me.CheckboxC791 = New dravevia.checkboxC()
        Me.CheckboxC792 = New dravevia.checkboxC()
        Me.CheckboxC798 = New dravevia.checkboxC()
        Me.CheckboxC799 = New dravevia.checkboxC()
        Me.CheckboxC800 = New dravevia.checkboxC()
        Me.CheckboxC801 = New dravevia.checkboxC()
        Me.CheckboxC802 = New dravevia.checkboxC()
        Me.CheckboxC803 = New dravevia.checkboxC()
        Me.CheckboxC804 = New dravevia.checkboxC()
        Me.CheckboxC805 = New dravevia.checkboxC()
        Me.CheckboxC806 = New dravevia.checkboxC()
        Me.CheckboxC807 = New dravevia.checkboxC()
        Me.CheckboxC808 = New dravevia.checkboxC()
        Me.CheckboxC809 = New dravevia.checkboxC()
        Me.CheckboxC810 = New dravevia.checkboxC()
        Me.CheckboxC811 = New dravevia.checkboxC()
        Me.CheckboxC812 = New dravevia.checkboxC()
        Me.CheckboxC834 = New dravevia.checkboxC()
        Me.CheckboxC835 = New dravevia.checkboxC()
        Me.CheckboxC836 = New dravevia.checkboxC()
        Me.CheckboxC842 = New dravevia.checkboxC()
        Me.CheckboxC843 = New dravevia.checkboxC()
        Me.CheckboxC844 = New dravevia.checkboxC()
        Me.CheckboxC845 = New dravevia.checkboxC()
        Me.CheckboxC846 = New dravevia.checkboxC()
        Me.CheckboxC847 = New dravevia.checkboxC()
        Me.CheckboxC848 = New dravevia.checkboxC()
        Me.CheckboxC849 = New dravevia.checkboxC()
        Me.CheckboxC850 = New dravevia.checkboxC()
        Me.CheckboxC851 = New dravevia.checkboxC()
        Me.CheckboxC852 = New dravevia.checkboxC()
        Me.CheckboxC853 = New dravevia.checkboxC()
        Me.CheckboxC854 = New dravevia.checkboxC()
        Me.CheckboxC855 = New dravevia.checkboxC()
        Me.CheckboxC856 = New dravevia.checkboxC()
        Me.CheckboxC878 = New dravevia.checkboxC()
        Me.CheckboxC879 = New dravevia.checkboxC()
        Me.CheckboxC880 = New dravevia.checkboxC()
        Me.CheckboxC226 = New dravevia.checkboxC()
        Me.CheckboxC227 = New dravevia.checkboxC()
        Me.CheckboxC228 = New dravevia.checkboxC()
        Me.CheckboxC229 = New dravevia.checkboxC()
        Me.CheckboxC230 = New dravevia.checkboxC()
        Me.CheckboxC231 = New dravevia.checkboxC()
        Me.CheckboxC232 = New dravevia.checkboxC()
        Me.CheckboxC233 = New dravevia.checkboxC()
        Me.CheckboxC234 = New dravevia.checkboxC()
        Me.CheckboxC235 = New dravevia.checkboxC()
        Me.CheckboxC236 = New dravevia.checkboxC()
        Me.CheckboxC237 = New dravevia.checkboxC()
        Me.CheckboxC238 = New dravevia.checkboxC()
        Me.CheckboxC239 = New dravevia.checkboxC()
        Me.CheckboxC240 = New dravevia.checkboxC()
        Me.CheckboxC262 = New dravevia.checkboxC()
        Me.CheckboxC263 = New dravevia.checkboxC()
        Me.CheckboxC264 = New dravevia.checkboxC()
        Me.CheckboxC270 = New dravevia.checkboxC()
        Me.CheckboxC271 = New dravevia.checkboxC()
        Me.CheckboxC272 = New dravevia.checkboxC()
        Me.CheckboxC273 = New dravevia.checkboxC()
        Me.CheckboxC274 = New dravevia.checkboxC()
        Me.CheckboxC275 = New dravevia.checkboxC()
        Me.CheckboxC276 = New dravevia.checkboxC()
        Me.CheckboxC277 = New dravevia.checkboxC()
        Me.CheckboxC278 = New dravevia.checkboxC()
        Me.CheckboxC279 = New dravevia.checkboxC()
        Me.CheckboxC280 = New dravevia.checkboxC()
        Me.CheckboxC281 = New dravevia.checkboxC()
        Me.CheckboxC282 = New dravevia.checkboxC()
        Me.CheckboxC283 = New dravevia.checkboxC()
        Me.CheckboxC284 = New dravevia.checkboxC()
        Me.CheckboxC306 = New dravevia.checkboxC()
        Me.CheckboxC307 = New dravevia.checkboxC()
        Me.CheckboxC308 = New dravevia.checkboxC()
        Me.CheckboxC314 = New dravevia.checkboxC()
        Me.CheckboxC315 = New dravevia.checkboxC()
        Me.CheckboxC316 = New dravevia.checkboxC()
        Me.CheckboxC317 = New dravevia.checkboxC()
        Me.CheckboxC318 = New dravevia.checkboxC()
        Me.CheckboxC319 = New dravevia.checkboxC()
        Me.CheckboxC320 = New dravevia.checkboxC()
        Me.CheckboxC321 = New dravevia.checkboxC()
        Me.CheckboxC322 = New dravevia.checkboxC()
        Me.CheckboxC323 = New dravevia.checkboxC()
        Me.CheckboxC324 = New dravevia.checkboxC()
        Me.CheckboxC325 = New dravevia.checkboxC()
        Me.CheckboxC326 = New dravevia.checkboxC()
        Me.CheckboxC327 = New dravevia.checkboxC()
        Me.CheckboxC328 = New dravevia.checkboxC()
        Me.CheckboxC350 = New dravevia.checkboxC()
        Me.CheckboxC351 = New dravevia.checkboxC()
        Me.CheckboxC352 = New dravevia.checkboxC()
        Me.CheckboxC358 = New dravevia.checkboxC()
        Me.CheckboxC359 = New dravevia.checkboxC()
        Me.CheckboxC360 = New dravevia.checkboxC()
        Me.CheckboxC361 = New dravevia.checkboxC()
        Me.CheckboxC362 = New dravevia.checkboxC()
        Me.CheckboxC363 = New dravevia.checkboxC()
        Me.CheckboxC364 = New dravevia.checkboxC()
        Me.CheckboxC365 = New dravevia.checkboxC()
        Me.CheckboxC366 = New dravevia.checkboxC()
        Me.CheckboxC367 = New dravevia.checkboxC()
        Me.CheckboxC368 = New dravevia.checkboxC()
        Me.CheckboxC369 = New dravevia.checkboxC()
        Me.CheckboxC370 = New dravevia.checkboxC()
        Me.CheckboxC371 = New dravevia.checkboxC()
        Me.CheckboxC372 = New dravevia.checkboxC()
        Me.CheckboxC394 = New dravevia.checkboxC()
        Me.CheckboxC395 = New dravevia.checkboxC()
        Me.CheckboxC396 = New dravevia.checkboxC()
        Me.CheckboxC402 = New dravevia.checkboxC()
        Me.CheckboxC403 = New dravevia.checkboxC()
        Me.CheckboxC404 = New dravevia.checkboxC()
        Me.CheckboxC405 = New dravevia.checkboxC()
        Me.CheckboxC406 = New dravevia.checkboxC()
        Me.CheckboxC407 = New dravevia.checkboxC()
        Me.CheckboxC408 = New dravevia.checkboxC()
        Me.CheckboxC409 = New dravevia.checkboxC()
        Me.CheckboxC410 = New dravevia.checkboxC()
        Me.CheckboxC411 = New dravevia.checkboxC()
        Me.CheckboxC412 = New dravevia.checkboxC()
        Me.CheckboxC413 = New dravevia.checkboxC()
        Me.CheckboxC414 = New dravevia.checkboxC()
        Me.CheckboxC415 = New dravevia.checkboxC()
        Me.CheckboxC416 = New dravevia.checkboxC()
        Me.CheckboxC438 = New dravevia.checkboxC()
        Me.CheckboxC439 = New dravevia.checkboxC()
        Me.CheckboxC440 = New dravevia.checkboxC()
        Me.CheckboxC182 = New dravevia.checkboxC()
        Me.CheckboxC183 = New dravevia.checkboxC()
        Me.CheckboxC184 = New dravevia.checkboxC()
        Me.CheckboxC185 = New dravevia.checkboxC()
        Me.CheckboxC186 = New dravevia.checkboxC()
        Me.CheckboxC187 = New dravevia.checkboxC()
        Me.CheckboxC188 = New dravevia.checkboxC()
        Me.CheckboxC189 = New dravevia.checkboxC()
        Me.CheckboxC190 = New dravevia.checkboxC()
        Me.CheckboxC191 = New dravevia.checkboxC()
        Me.CheckboxC192 = New dravevia.checkboxC()
        Me.CheckboxC193 = New dravevia.checkboxC()
        Me.CheckboxC194 = New dravevia.checkboxC()
        Me.CheckboxC195 = New dravevia.checkboxC()
        Me.CheckboxC196 = New dravevia.checkboxC()
        Me.CheckboxC218 = New dravevia.checkboxC()
        Me.CheckboxC219 = New dravevia.checkboxC()
        Me.CheckboxC220 = New dravevia.checkboxC()
        Me.CheckboxC138 = New dravevia.checkboxC()
        Me.CheckboxC139 = New dravevia.checkboxC()
        Me.CheckboxC140 = New dravevia.checkboxC()
        Me.CheckboxC141 = New dravevia.checkboxC()
        Me.CheckboxC142 = New dravevia.checkboxC()
        Me.CheckboxC143 = New dravevia.checkboxC()
        Me.CheckboxC144 = New dravevia.checkboxC()
        Me.CheckboxC145 = New dravevia.checkboxC()
        Me.CheckboxC146 = New dravevia.checkboxC()
        Me.CheckboxC147 = New dravevia.checkboxC()
        Me.CheckboxC148 = New dravevia.checkboxC()
        Me.CheckboxC149 = New dravevia.checkboxC()
        Me.CheckboxC150 = New dravevia.checkboxC()
        Me.CheckboxC151 = New dravevia.checkboxC()
        Me.CheckboxC152 = New dravevia.checkboxC()
        Me.CheckboxC174 = New dravevia.checkboxC()
        Me.CheckboxC175 = New dravevia.checkboxC()
        Me.CheckboxC176 = New dravevia.checkboxC()
        Me.CheckboxC94 = New dravevia.checkboxC()
        Me.CheckboxC95 = New dravevia.checkboxC()
        Me.CheckboxC96 = New dravevia.checkboxC()
        Me.CheckboxC97 = New dravevia.checkboxC()
        Me.CheckboxC98 = New dravevia.checkboxC()
        Me.CheckboxC99 = New dravevia.checkboxC()
        Me.CheckboxC100 = New dravevia.checkboxC()
        Me.CheckboxC101 = New dravevia.checkboxC()
        Me.CheckboxC102 = New dravevia.checkboxC()
        Me.CheckboxC103 = New dravevia.checkboxC()
        Me.CheckboxC104 = New dravevia.checkboxC()
        Me.CheckboxC105 = New dravevia.checkboxC()
        Me.CheckboxC106 = New dravevia.checkboxC()
        Me.CheckboxC107 = New dravevia.checkboxC()
        Me.CheckboxC108 = New dravevia.checkboxC()
        Me.CheckboxC130 = New dravevia.checkboxC()
        Me.CheckboxC131 = New dravevia.checkboxC()
        Me.CheckboxC132 = New dravevia.checkboxC()
        Me.CheckboxC50 = New dravevia.checkboxC()
        Me.CheckboxC51 = New dravevia.checkboxC()
        Me.CheckboxC52 = New dravevia.checkboxC()
        Me.CheckboxC53 = New dravevia.checkboxC()
        Me.CheckboxC54 = New dravevia.checkboxC()
        Me.CheckboxC55 = New dravevia.checkboxC()
        Me.CheckboxC56 = New dravevia.checkboxC()
        Me.CheckboxC57 = New dravevia.checkboxC()
        Me.CheckboxC58 = New dravevia.checkboxC()
        Me.CheckboxC59 = New dravevia.checkboxC()
        Me.CheckboxC60 = New dravevia.checkboxC()
        Me.CheckboxC61 = New dravevia.checkboxC()
        Me.CheckboxC62 = New dravevia.checkboxC()
        Me.CheckboxC63 = New dravevia.checkboxC()
        Me.CheckboxC64 = New dravevia.checkboxC()
        Me.CheckboxC86 = New dravevia.checkboxC()
        Me.CheckboxC87 = New dravevia.checkboxC()
        Me.CheckboxC88 = New dravevia.checkboxC()
        Me.CheckboxC42 = New dravevia.checkboxC()
        Me.CheckboxC43 = New dravevia.checkboxC()
        Me.CheckboxC44 = New dravevia.checkboxC()
        Me.CheckboxC45 = New dravevia.checkboxC()
        Me.CheckboxC28 = New dravevia.checkboxC()
        Me.CheckboxC29 = New dravevia.checkboxC()
        Me.CheckboxC30 = New dravevia.checkboxC()
        Me.CheckboxC31 = New dravevia.checkboxC()
        Me.CheckboxC32 = New dravevia.checkboxC()
        Me.CheckboxC33 = New dravevia.checkboxC()
        Me.CheckboxC34 = New dravevia.checkboxC()
        Me.CheckboxC35 = New dravevia.checkboxC()
        Me.CheckboxC36 = New dravevia.checkboxC()
        Me.CheckboxC19 = New dravevia.checkboxC()
        Me.CheckboxC20 = New dravevia.checkboxC()
        Me.CheckboxC21 = New dravevia.checkboxC()
        Me.CheckboxC22 = New dravevia.checkboxC()
        Me.CheckboxC23 = New dravevia.checkboxC()
        Me.CheckboxC24 = New dravevia.checkboxC()
        Me.CheckboxC25 = New dravevia.checkboxC()
        Me.CheckboxC26 = New dravevia.checkboxC()
        Me.CheckboxC27 = New dravevia.checkboxC()
        Me.CheckboxC10 = New dravevia.checkboxC()
        Me.CheckboxC11 = New dravevia.checkboxC()
        Me.CheckboxC12 = New dravevia.checkboxC()
        Me.CheckboxC13 = New dravevia.checkboxC()
        Me.CheckboxC14 = New dravevia.checkboxC()
        Me.CheckboxC15 = New dravevia.checkboxC()
        Me.CheckboxC16 = New dravevia.checkboxC()
        Me.CheckboxC17 = New dravevia.checkboxC()
        Me.CheckboxC18 = New dravevia.checkboxC()
        Me.CheckboxC9 = New dravevia.checkboxC()
        Me.CheckboxC6 = New dravevia.checkboxC()
        Me.CheckboxC7 = New dravevia.checkboxC()
        Me.CheckboxC8 = New dravevia.checkboxC()
        Me.CheckboxC5 = New dravevia.checkboxC()
        Me.CheckboxC4 = New dravevia.checkboxC()
        Me.CheckboxC3 = New dravevia.checkboxC()
        Me.CheckboxC2 = New dravevia.checkboxC()
        Me.CheckboxC1 = New dravevia.checkboxC()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(213, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 19)
        Me.Label8.TabIndex = 5823
        Me.Label8.Text = "תוכנייה"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(188, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 15)
        Me.Label7.TabIndex = 5822
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(203, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 15)
        Me.Label6.TabIndex = 5821
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(218, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 15)
        Me.Label5.TabIndex = 5820
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(233, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 15)
        Me.Label4.TabIndex = 5819
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(247, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 15)
        Me.Label3.TabIndex = 5818
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(263, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 15)
        Me.Label2.TabIndex = 5817
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(277, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 15)
        Me.Label1.TabIndex = 5816
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(127, 150)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(57, 14)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
    End Sub

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Button289 As System.Windows.Forms.Button
    Friend WithEvents Button290 As System.Windows.Forms.Button
    Friend WithEvents Button291 As System.Windows.Forms.Button
    Friend WithEvents Button292 As System.Windows.Forms.Button
    Friend WithEvents Button293 As System.Windows.Forms.Button
    Friend WithEvents Button294 As System.Windows.Forms.Button
    Friend WithEvents Button295 As System.Windows.Forms.Button
    Friend WithEvents Button296 As System.Windows.Forms.Button
    Friend WithEvents Button297 As System.Windows.Forms.Button
    Friend WithEvents Button298 As System.Windows.Forms.Button
    Friend WithEvents Button299 As System.Windows.Forms.Button
    Friend WithEvents Button300 As System.Windows.Forms.Button
    Friend WithEvents Button301 As System.Windows.Forms.Button
    Friend WithEvents Button302 As System.Windows.Forms.Button
    Friend WithEvents Button303 As System.Windows.Forms.Button
    Friend WithEvents Button304 As System.Windows.Forms.Button
    Friend WithEvents Button305 As System.Windows.Forms.Button
    Friend WithEvents Button306 As System.Windows.Forms.Button
    Friend WithEvents Button307 As System.Windows.Forms.Button
    Friend WithEvents Button308 As System.Windows.Forms.Button
    Friend WithEvents Button309 As System.Windows.Forms.Button
    Friend WithEvents Button310 As System.Windows.Forms.Button
    Friend WithEvents Button311 As System.Windows.Forms.Button
    Friend WithEvents Button312 As System.Windows.Forms.Button
    Friend WithEvents Button313 As System.Windows.Forms.Button
    Friend WithEvents Button314 As System.Windows.Forms.Button
    Friend WithEvents Button315 As System.Windows.Forms.Button
    Friend WithEvents Button316 As System.Windows.Forms.Button
    Friend WithEvents Button317 As System.Windows.Forms.Button
    Friend WithEvents Button318 As System.Windows.Forms.Button
    Friend WithEvents Button319 As System.Windows.Forms.Button
    Friend WithEvents Button320 As System.Windows.Forms.Button
    Friend WithEvents Button321 As System.Windows.Forms.Button
    Friend WithEvents Button322 As System.Windows.Forms.Button
    Friend WithEvents Button323 As System.Windows.Forms.Button
    Friend WithEvents Button324 As System.Windows.Forms.Button
    Friend WithEvents Button325 As System.Windows.Forms.Button
    Friend WithEvents Button326 As System.Windows.Forms.Button
    Friend WithEvents Button327 As System.Windows.Forms.Button
    Friend WithEvents Button328 As System.Windows.Forms.Button
    Friend WithEvents Button329 As System.Windows.Forms.Button
    Friend WithEvents Button330 As System.Windows.Forms.Button
    Friend WithEvents Button331 As System.Windows.Forms.Button
    Friend WithEvents Button332 As System.Windows.Forms.Button
    Friend WithEvents Button333 As System.Windows.Forms.Button
    Friend WithEvents Button334 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents CheckboxC960 As dravevia.checkboxC
    Friend WithEvents CheckboxC1321 As dravevia.checkboxC
    Friend WithEvents CheckboxC1322 As dravevia.checkboxC
    Friend WithEvents CheckboxC1323 As dravevia.checkboxC
    Friend WithEvents CheckboxC1324 As dravevia.checkboxC
    Friend WithEvents CheckboxC1325 As dravevia.checkboxC
    Friend WithEvents CheckboxC1326 As dravevia.checkboxC
    Friend WithEvents CheckboxC1327 As dravevia.checkboxC
    Friend WithEvents CheckboxC1328 As dravevia.checkboxC
    Friend WithEvents CheckboxC1329 As dravevia.checkboxC
    Friend WithEvents CheckboxC1330 As dravevia.checkboxC
    Friend WithEvents CheckboxC1331 As dravevia.checkboxC
    Friend WithEvents CheckboxC1332 As dravevia.checkboxC
    Friend WithEvents CheckboxC1333 As dravevia.checkboxC
    Friend WithEvents CheckboxC1334 As dravevia.checkboxC
    Friend WithEvents CheckboxC1335 As dravevia.checkboxC
    Friend WithEvents CheckboxC1336 As dravevia.checkboxC
    Friend WithEvents CheckboxC1337 As dravevia.checkboxC
    Friend WithEvents CheckboxC1338 As dravevia.checkboxC
    Friend WithEvents CheckboxC1339 As dravevia.checkboxC
    Friend WithEvents CheckboxC1340 As dravevia.checkboxC
    Friend WithEvents CheckboxC1341 As dravevia.checkboxC
    Friend WithEvents CheckboxC1342 As dravevia.checkboxC
    Friend WithEvents CheckboxC1343 As dravevia.checkboxC
    Friend WithEvents CheckboxC1344 As dravevia.checkboxC
    Friend WithEvents CheckboxC1345 As dravevia.checkboxC
    Friend WithEvents CheckboxC1346 As dravevia.checkboxC
    Friend WithEvents CheckboxC1347 As dravevia.checkboxC
    Friend WithEvents CheckboxC1348 As dravevia.checkboxC
    Friend WithEvents CheckboxC1349 As dravevia.checkboxC
    Friend WithEvents CheckboxC1350 As dravevia.checkboxC
    Friend WithEvents CheckboxC1351 As dravevia.checkboxC
    Friend WithEvents CheckboxC1352 As dravevia.checkboxC
    Friend WithEvents CheckboxC1353 As dravevia.checkboxC
    Friend WithEvents CheckboxC1354 As dravevia.checkboxC
    Friend WithEvents CheckboxC1355 As dravevia.checkboxC
    Friend WithEvents CheckboxC1356 As dravevia.checkboxC
    Friend WithEvents CheckboxC1357 As dravevia.checkboxC
    Friend WithEvents CheckboxC1358 As dravevia.checkboxC
    Friend WithEvents CheckboxC1359 As dravevia.checkboxC
    Friend WithEvents CheckboxC1001 As dravevia.checkboxC
    Friend WithEvents CheckboxC1002 As dravevia.checkboxC
    Friend WithEvents CheckboxC1003 As dravevia.checkboxC
    Friend WithEvents CheckboxC1004 As dravevia.checkboxC
    Friend WithEvents CheckboxC1005 As dravevia.checkboxC
    Friend WithEvents CheckboxC1006 As dravevia.checkboxC
    Friend WithEvents CheckboxC1007 As dravevia.checkboxC
    Friend WithEvents CheckboxC1008 As dravevia.checkboxC
    Friend WithEvents CheckboxC1009 As dravevia.checkboxC
    Friend WithEvents CheckboxC1010 As dravevia.checkboxC
    Friend WithEvents CheckboxC1011 As dravevia.checkboxC
    Friend WithEvents CheckboxC1012 As dravevia.checkboxC
    Friend WithEvents CheckboxC1013 As dravevia.checkboxC
    Friend WithEvents CheckboxC1014 As dravevia.checkboxC
    Friend WithEvents CheckboxC1015 As dravevia.checkboxC
    Friend WithEvents CheckboxC1277 As dravevia.checkboxC
    Friend WithEvents CheckboxC1278 As dravevia.checkboxC
    Friend WithEvents CheckboxC1279 As dravevia.checkboxC
    Friend WithEvents CheckboxC961 As dravevia.checkboxC
    Friend WithEvents CheckboxC962 As dravevia.checkboxC
    Friend WithEvents CheckboxC963 As dravevia.checkboxC
    Friend WithEvents CheckboxC964 As dravevia.checkboxC
    Friend WithEvents CheckboxC965 As dravevia.checkboxC
    Friend WithEvents CheckboxC966 As dravevia.checkboxC
    Friend WithEvents CheckboxC967 As dravevia.checkboxC
    Friend WithEvents CheckboxC968 As dravevia.checkboxC
    Friend WithEvents CheckboxC969 As dravevia.checkboxC
    Friend WithEvents CheckboxC970 As dravevia.checkboxC
    Friend WithEvents CheckboxC971 As dravevia.checkboxC
    Friend WithEvents CheckboxC972 As dravevia.checkboxC
    Friend WithEvents CheckboxC973 As dravevia.checkboxC
    Friend WithEvents CheckboxC974 As dravevia.checkboxC
    Friend WithEvents CheckboxC975 As dravevia.checkboxC
    Friend WithEvents CheckboxC997 As dravevia.checkboxC
    Friend WithEvents CheckboxC998 As dravevia.checkboxC
    Friend WithEvents CheckboxC999 As dravevia.checkboxC
    Friend WithEvents CheckboxC921 As dravevia.checkboxC
    Friend WithEvents CheckboxC922 As dravevia.checkboxC
    Friend WithEvents CheckboxC923 As dravevia.checkboxC
    Friend WithEvents CheckboxC924 As dravevia.checkboxC
    Friend WithEvents CheckboxC925 As dravevia.checkboxC
    Friend WithEvents CheckboxC926 As dravevia.checkboxC
    Friend WithEvents CheckboxC927 As dravevia.checkboxC
    Friend WithEvents CheckboxC928 As dravevia.checkboxC
    Friend WithEvents CheckboxC929 As dravevia.checkboxC
    Friend WithEvents CheckboxC930 As dravevia.checkboxC
    Friend WithEvents CheckboxC931 As dravevia.checkboxC
    Friend WithEvents CheckboxC932 As dravevia.checkboxC
    Friend WithEvents CheckboxC933 As dravevia.checkboxC
    Friend WithEvents CheckboxC934 As dravevia.checkboxC
    Friend WithEvents CheckboxC935 As dravevia.checkboxC
    Friend WithEvents CheckboxC957 As dravevia.checkboxC
    Friend WithEvents CheckboxC958 As dravevia.checkboxC
    Friend WithEvents CheckboxC959 As dravevia.checkboxC
    Friend WithEvents CheckboxC882 As dravevia.checkboxC
    Friend WithEvents CheckboxC883 As dravevia.checkboxC
    Friend WithEvents CheckboxC884 As dravevia.checkboxC
    Friend WithEvents CheckboxC885 As dravevia.checkboxC
    Friend WithEvents CheckboxC886 As dravevia.checkboxC
    Friend WithEvents CheckboxC887 As dravevia.checkboxC
    Friend WithEvents CheckboxC888 As dravevia.checkboxC
    Friend WithEvents CheckboxC889 As dravevia.checkboxC
    Friend WithEvents CheckboxC890 As dravevia.checkboxC
    Friend WithEvents CheckboxC891 As dravevia.checkboxC
    Friend WithEvents CheckboxC892 As dravevia.checkboxC
    Friend WithEvents CheckboxC893 As dravevia.checkboxC
    Friend WithEvents CheckboxC894 As dravevia.checkboxC
    Friend WithEvents CheckboxC895 As dravevia.checkboxC
    Friend WithEvents CheckboxC896 As dravevia.checkboxC
    Friend WithEvents CheckboxC918 As dravevia.checkboxC
    Friend WithEvents CheckboxC919 As dravevia.checkboxC
    Friend WithEvents CheckboxC920 As dravevia.checkboxC
    Friend WithEvents CheckboxC442 As dravevia.checkboxC
    Friend WithEvents CheckboxC443 As dravevia.checkboxC
    Friend WithEvents CheckboxC444 As dravevia.checkboxC
    Friend WithEvents CheckboxC485 As dravevia.checkboxC
    Friend WithEvents CheckboxC486 As dravevia.checkboxC
    Friend WithEvents CheckboxC487 As dravevia.checkboxC
    Friend WithEvents CheckboxC488 As dravevia.checkboxC
    Friend WithEvents CheckboxC529 As dravevia.checkboxC
    Friend WithEvents CheckboxC530 As dravevia.checkboxC
    Friend WithEvents CheckboxC531 As dravevia.checkboxC
    Friend WithEvents CheckboxC532 As dravevia.checkboxC
    Friend WithEvents CheckboxC573 As dravevia.checkboxC
    Friend WithEvents CheckboxC574 As dravevia.checkboxC
    Friend WithEvents CheckboxC575 As dravevia.checkboxC
    Friend WithEvents CheckboxC576 As dravevia.checkboxC
    Friend WithEvents CheckboxC838 As dravevia.checkboxC
    Friend WithEvents CheckboxC839 As dravevia.checkboxC
    Friend WithEvents CheckboxC840 As dravevia.checkboxC
    Friend WithEvents CheckboxC457 As dravevia.checkboxC
    Friend WithEvents CheckboxC458 As dravevia.checkboxC
    Friend WithEvents CheckboxC459 As dravevia.checkboxC
    Friend WithEvents CheckboxC460 As dravevia.checkboxC
    Friend WithEvents CheckboxC482 As dravevia.checkboxC
    Friend WithEvents CheckboxC483 As dravevia.checkboxC
    Friend WithEvents CheckboxC484 As dravevia.checkboxC
    Friend WithEvents CheckboxC490 As dravevia.checkboxC
    Friend WithEvents CheckboxC491 As dravevia.checkboxC
    Friend WithEvents CheckboxC492 As dravevia.checkboxC
    Friend WithEvents CheckboxC493 As dravevia.checkboxC
    Friend WithEvents CheckboxC494 As dravevia.checkboxC
    Friend WithEvents CheckboxC495 As dravevia.checkboxC
    Friend WithEvents CheckboxC496 As dravevia.checkboxC
    Friend WithEvents CheckboxC497 As dravevia.checkboxC
    Friend WithEvents CheckboxC498 As dravevia.checkboxC
    Friend WithEvents CheckboxC499 As dravevia.checkboxC
    Friend WithEvents CheckboxC500 As dravevia.checkboxC
    Friend WithEvents CheckboxC501 As dravevia.checkboxC
    Friend WithEvents CheckboxC502 As dravevia.checkboxC
    Friend WithEvents CheckboxC503 As dravevia.checkboxC
    Friend WithEvents CheckboxC504 As dravevia.checkboxC
    Friend WithEvents CheckboxC526 As dravevia.checkboxC
    Friend WithEvents CheckboxC527 As dravevia.checkboxC
    Friend WithEvents CheckboxC528 As dravevia.checkboxC
    Friend WithEvents CheckboxC534 As dravevia.checkboxC
    Friend WithEvents CheckboxC535 As dravevia.checkboxC
    Friend WithEvents CheckboxC536 As dravevia.checkboxC
    Friend WithEvents CheckboxC537 As dravevia.checkboxC
    Friend WithEvents CheckboxC538 As dravevia.checkboxC
    Friend WithEvents CheckboxC539 As dravevia.checkboxC
    Friend WithEvents CheckboxC540 As dravevia.checkboxC
    Friend WithEvents CheckboxC541 As dravevia.checkboxC
    Friend WithEvents CheckboxC542 As dravevia.checkboxC
    Friend WithEvents CheckboxC543 As dravevia.checkboxC
    Friend WithEvents CheckboxC544 As dravevia.checkboxC
    Friend WithEvents CheckboxC545 As dravevia.checkboxC
    Friend WithEvents CheckboxC546 As dravevia.checkboxC
    Friend WithEvents CheckboxC547 As dravevia.checkboxC
    Friend WithEvents CheckboxC548 As dravevia.checkboxC
    Friend WithEvents CheckboxC570 As dravevia.checkboxC
    Friend WithEvents CheckboxC571 As dravevia.checkboxC
    Friend WithEvents CheckboxC572 As dravevia.checkboxC
    Friend WithEvents CheckboxC578 As dravevia.checkboxC
    Friend WithEvents CheckboxC579 As dravevia.checkboxC
    Friend WithEvents CheckboxC580 As dravevia.checkboxC
    Friend WithEvents CheckboxC581 As dravevia.checkboxC
    Friend WithEvents CheckboxC582 As dravevia.checkboxC
    Friend WithEvents CheckboxC583 As dravevia.checkboxC
    Friend WithEvents CheckboxC584 As dravevia.checkboxC
    Friend WithEvents CheckboxC585 As dravevia.checkboxC
    Friend WithEvents CheckboxC586 As dravevia.checkboxC
    Friend WithEvents CheckboxC587 As dravevia.checkboxC
    Friend WithEvents CheckboxC588 As dravevia.checkboxC
    Friend WithEvents CheckboxC589 As dravevia.checkboxC
    Friend WithEvents CheckboxC590 As dravevia.checkboxC
    Friend WithEvents CheckboxC591 As dravevia.checkboxC
    Friend WithEvents CheckboxC592 As dravevia.checkboxC
    Friend WithEvents CheckboxC614 As dravevia.checkboxC
    Friend WithEvents CheckboxC615 As dravevia.checkboxC
    Friend WithEvents CheckboxC616 As dravevia.checkboxC
    Friend WithEvents CheckboxC622 As dravevia.checkboxC
    Friend WithEvents CheckboxC623 As dravevia.checkboxC
    Friend WithEvents CheckboxC624 As dravevia.checkboxC
    Friend WithEvents CheckboxC625 As dravevia.checkboxC
    Friend WithEvents CheckboxC626 As dravevia.checkboxC
    Friend WithEvents CheckboxC627 As dravevia.checkboxC
    Friend WithEvents CheckboxC628 As dravevia.checkboxC
    Friend WithEvents CheckboxC629 As dravevia.checkboxC
    Friend WithEvents CheckboxC630 As dravevia.checkboxC
    Friend WithEvents CheckboxC631 As dravevia.checkboxC
    Friend WithEvents CheckboxC632 As dravevia.checkboxC
    Friend WithEvents CheckboxC633 As dravevia.checkboxC
    Friend WithEvents CheckboxC634 As dravevia.checkboxC
    Friend WithEvents CheckboxC635 As dravevia.checkboxC
    Friend WithEvents CheckboxC636 As dravevia.checkboxC
    Friend WithEvents CheckboxC658 As dravevia.checkboxC
    Friend WithEvents CheckboxC659 As dravevia.checkboxC
    Friend WithEvents CheckboxC660 As dravevia.checkboxC
    Friend WithEvents CheckboxC666 As dravevia.checkboxC
    Friend WithEvents CheckboxC667 As dravevia.checkboxC
    Friend WithEvents CheckboxC668 As dravevia.checkboxC
    Friend WithEvents CheckboxC669 As dravevia.checkboxC
    Friend WithEvents CheckboxC670 As dravevia.checkboxC
    Friend WithEvents CheckboxC671 As dravevia.checkboxC
    Friend WithEvents CheckboxC672 As dravevia.checkboxC
    Friend WithEvents CheckboxC673 As dravevia.checkboxC
    Friend WithEvents CheckboxC674 As dravevia.checkboxC
    Friend WithEvents CheckboxC675 As dravevia.checkboxC
    Friend WithEvents CheckboxC676 As dravevia.checkboxC
    Friend WithEvents CheckboxC677 As dravevia.checkboxC
    Friend WithEvents CheckboxC678 As dravevia.checkboxC
    Friend WithEvents CheckboxC679 As dravevia.checkboxC
    Friend WithEvents CheckboxC680 As dravevia.checkboxC
    Friend WithEvents CheckboxC702 As dravevia.checkboxC
    Friend WithEvents CheckboxC703 As dravevia.checkboxC
    Friend WithEvents CheckboxC704 As dravevia.checkboxC
    Friend WithEvents CheckboxC710 As dravevia.checkboxC
    Friend WithEvents CheckboxC711 As dravevia.checkboxC
    Friend WithEvents CheckboxC712 As dravevia.checkboxC
    Friend WithEvents CheckboxC713 As dravevia.checkboxC
    Friend WithEvents CheckboxC714 As dravevia.checkboxC
    Friend WithEvents CheckboxC715 As dravevia.checkboxC
    Friend WithEvents CheckboxC716 As dravevia.checkboxC
    Friend WithEvents CheckboxC717 As dravevia.checkboxC
    Friend WithEvents CheckboxC718 As dravevia.checkboxC
    Friend WithEvents CheckboxC719 As dravevia.checkboxC
    Friend WithEvents CheckboxC720 As dravevia.checkboxC
    Friend WithEvents CheckboxC721 As dravevia.checkboxC
    Friend WithEvents CheckboxC722 As dravevia.checkboxC
    Friend WithEvents CheckboxC723 As dravevia.checkboxC
    Friend WithEvents CheckboxC724 As dravevia.checkboxC
    Friend WithEvents CheckboxC746 As dravevia.checkboxC
    Friend WithEvents CheckboxC747 As dravevia.checkboxC
    Friend WithEvents CheckboxC748 As dravevia.checkboxC
    Friend WithEvents CheckboxC754 As dravevia.checkboxC
    Friend WithEvents CheckboxC755 As dravevia.checkboxC
    Friend WithEvents CheckboxC756 As dravevia.checkboxC
    Friend WithEvents CheckboxC757 As dravevia.checkboxC
    Friend WithEvents CheckboxC758 As dravevia.checkboxC
    Friend WithEvents CheckboxC759 As dravevia.checkboxC
    Friend WithEvents CheckboxC760 As dravevia.checkboxC
    Friend WithEvents CheckboxC761 As dravevia.checkboxC
    Friend WithEvents CheckboxC762 As dravevia.checkboxC
    Friend WithEvents CheckboxC763 As dravevia.checkboxC
    Friend WithEvents CheckboxC764 As dravevia.checkboxC
    Friend WithEvents CheckboxC765 As dravevia.checkboxC
    Friend WithEvents CheckboxC766 As dravevia.checkboxC
    Friend WithEvents CheckboxC767 As dravevia.checkboxC
    Friend WithEvents CheckboxC768 As dravevia.checkboxC
    Friend WithEvents CheckboxC790 As dravevia.checkboxC
    Friend WithEvents CheckboxC791 As dravevia.checkboxC
    Friend WithEvents CheckboxC792 As dravevia.checkboxC
    Friend WithEvents CheckboxC798 As dravevia.checkboxC
    Friend WithEvents CheckboxC799 As dravevia.checkboxC
    Friend WithEvents CheckboxC800 As dravevia.checkboxC
    Friend WithEvents CheckboxC801 As dravevia.checkboxC
    Friend WithEvents CheckboxC802 As dravevia.checkboxC
    Friend WithEvents CheckboxC803 As dravevia.checkboxC
    Friend WithEvents CheckboxC804 As dravevia.checkboxC
    Friend WithEvents CheckboxC805 As dravevia.checkboxC
    Friend WithEvents CheckboxC806 As dravevia.checkboxC
    Friend WithEvents CheckboxC807 As dravevia.checkboxC
    Friend WithEvents CheckboxC808 As dravevia.checkboxC
    Friend WithEvents CheckboxC809 As dravevia.checkboxC
    Friend WithEvents CheckboxC810 As dravevia.checkboxC
    Friend WithEvents CheckboxC811 As dravevia.checkboxC
    Friend WithEvents CheckboxC812 As dravevia.checkboxC
    Friend WithEvents CheckboxC834 As dravevia.checkboxC
    Friend WithEvents CheckboxC835 As dravevia.checkboxC
    Friend WithEvents CheckboxC836 As dravevia.checkboxC
    Friend WithEvents CheckboxC842 As dravevia.checkboxC
    Friend WithEvents CheckboxC843 As dravevia.checkboxC
    Friend WithEvents CheckboxC844 As dravevia.checkboxC
    Friend WithEvents CheckboxC845 As dravevia.checkboxC
    Friend WithEvents CheckboxC846 As dravevia.checkboxC
    Friend WithEvents CheckboxC847 As dravevia.checkboxC
    Friend WithEvents CheckboxC848 As dravevia.checkboxC
    Friend WithEvents CheckboxC849 As dravevia.checkboxC
    Friend WithEvents CheckboxC850 As dravevia.checkboxC
    Friend WithEvents CheckboxC851 As dravevia.checkboxC
    Friend WithEvents CheckboxC852 As dravevia.checkboxC
    Friend WithEvents CheckboxC853 As dravevia.checkboxC
    Friend WithEvents CheckboxC854 As dravevia.checkboxC
    Friend WithEvents CheckboxC855 As dravevia.checkboxC
    Friend WithEvents CheckboxC856 As dravevia.checkboxC
    Friend WithEvents CheckboxC878 As dravevia.checkboxC
    Friend WithEvents CheckboxC879 As dravevia.checkboxC
    Friend WithEvents CheckboxC880 As dravevia.checkboxC
    Friend WithEvents CheckboxC226 As dravevia.checkboxC
    Friend WithEvents CheckboxC416 As dravevia.checkboxC
    Friend WithEvents CheckboxC438 As dravevia.checkboxC
    Friend WithEvents CheckboxC439 As dravevia.checkboxC
    Friend WithEvents CheckboxC440 As dravevia.checkboxC
    Friend WithEvents CheckboxC182 As dravevia.checkboxC
    Friend WithEvents CheckboxC183 As dravevia.checkboxC
    Friend WithEvents CheckboxC184 As dravevia.checkboxC
    Friend WithEvents CheckboxC185 As dravevia.checkboxC
    Friend WithEvents CheckboxC186 As dravevia.checkboxC
    Friend WithEvents CheckboxC187 As dravevia.checkboxC
    Friend WithEvents CheckboxC188 As dravevia.checkboxC
    Friend WithEvents CheckboxC189 As dravevia.checkboxC
    Friend WithEvents CheckboxC190 As dravevia.checkboxC
    Friend WithEvents CheckboxC191 As dravevia.checkboxC
    Friend WithEvents CheckboxC192 As dravevia.checkboxC
    Friend WithEvents CheckboxC193 As dravevia.checkboxC
    Friend WithEvents CheckboxC194 As dravevia.checkboxC
    Friend WithEvents CheckboxC195 As dravevia.checkboxC
    Friend WithEvents CheckboxC196 As dravevia.checkboxC
    Friend WithEvents CheckboxC218 As dravevia.checkboxC
    Friend WithEvents CheckboxC219 As dravevia.checkboxC
    Friend WithEvents CheckboxC220 As dravevia.checkboxC
    Friend WithEvents CheckboxC138 As dravevia.checkboxC
    Friend WithEvents CheckboxC139 As dravevia.checkboxC
    Friend WithEvents CheckboxC140 As dravevia.checkboxC
    Friend WithEvents CheckboxC141 As dravevia.checkboxC
    Friend WithEvents CheckboxC142 As dravevia.checkboxC
    Friend WithEvents CheckboxC143 As dravevia.checkboxC
    Friend WithEvents CheckboxC144 As dravevia.checkboxC
    Friend WithEvents CheckboxC145 As dravevia.checkboxC
    Friend WithEvents CheckboxC146 As dravevia.checkboxC
    Friend WithEvents CheckboxC147 As dravevia.checkboxC
    Friend WithEvents CheckboxC148 As dravevia.checkboxC
    Friend WithEvents CheckboxC149 As dravevia.checkboxC
    Friend WithEvents CheckboxC150 As dravevia.checkboxC
    Friend WithEvents CheckboxC151 As dravevia.checkboxC
    Friend WithEvents CheckboxC152 As dravevia.checkboxC
    Friend WithEvents CheckboxC174 As dravevia.checkboxC
    Friend WithEvents CheckboxC175 As dravevia.checkboxC
    Friend WithEvents CheckboxC176 As dravevia.checkboxC
    Friend WithEvents CheckboxC94 As dravevia.checkboxC
    Friend WithEvents CheckboxC95 As dravevia.checkboxC
    Friend WithEvents CheckboxC96 As dravevia.checkboxC
    Friend WithEvents CheckboxC97 As dravevia.checkboxC
    Friend WithEvents CheckboxC98 As dravevia.checkboxC
    Friend WithEvents CheckboxC99 As dravevia.checkboxC
    Friend WithEvents CheckboxC100 As dravevia.checkboxC
    Friend WithEvents CheckboxC101 As dravevia.checkboxC
    Friend WithEvents CheckboxC102 As dravevia.checkboxC
    Friend WithEvents CheckboxC103 As dravevia.checkboxC
    Friend WithEvents CheckboxC104 As dravevia.checkboxC
    Friend WithEvents CheckboxC105 As dravevia.checkboxC
    Friend WithEvents CheckboxC106 As dravevia.checkboxC
    Friend WithEvents CheckboxC107 As dravevia.checkboxC
    Friend WithEvents CheckboxC108 As dravevia.checkboxC
    Friend WithEvents CheckboxC130 As dravevia.checkboxC
    Friend WithEvents CheckboxC131 As dravevia.checkboxC
    Friend WithEvents CheckboxC132 As dravevia.checkboxC
    Friend WithEvents CheckboxC50 As dravevia.checkboxC
    Friend WithEvents CheckboxC51 As dravevia.checkboxC
    Friend WithEvents CheckboxC52 As dravevia.checkboxC
    Friend WithEvents CheckboxC53 As dravevia.checkboxC
    Friend WithEvents CheckboxC54 As dravevia.checkboxC
    Friend WithEvents CheckboxC55 As dravevia.checkboxC
    Friend WithEvents CheckboxC56 As dravevia.checkboxC
    Friend WithEvents CheckboxC57 As dravevia.checkboxC
    Friend WithEvents CheckboxC58 As dravevia.checkboxC
    Friend WithEvents CheckboxC59 As dravevia.checkboxC
    Friend WithEvents CheckboxC60 As dravevia.checkboxC
    Friend WithEvents CheckboxC61 As dravevia.checkboxC
    Friend WithEvents CheckboxC62 As dravevia.checkboxC
    Friend WithEvents CheckboxC63 As dravevia.checkboxC
    Friend WithEvents CheckboxC64 As dravevia.checkboxC
    Friend WithEvents CheckboxC86 As dravevia.checkboxC
    Friend WithEvents CheckboxC87 As dravevia.checkboxC
    Friend WithEvents CheckboxC88 As dravevia.checkboxC
    Friend WithEvents CheckboxC42 As dravevia.checkboxC
    Friend WithEvents CheckboxC43 As dravevia.checkboxC
    Friend WithEvents CheckboxC44 As dravevia.checkboxC
    Friend WithEvents CheckboxC45 As dravevia.checkboxC
    Friend WithEvents CheckboxC28 As dravevia.checkboxC
    Friend WithEvents CheckboxC29 As dravevia.checkboxC
    Friend WithEvents CheckboxC30 As dravevia.checkboxC
    Friend WithEvents CheckboxC31 As dravevia.checkboxC
    Friend WithEvents CheckboxC32 As dravevia.checkboxC
    Friend WithEvents CheckboxC33 As dravevia.checkboxC
    Friend WithEvents CheckboxC34 As dravevia.checkboxC
    Friend WithEvents CheckboxC35 As dravevia.checkboxC
    Friend WithEvents CheckboxC36 As dravevia.checkboxC
    Friend WithEvents CheckboxC19 As dravevia.checkboxC
    Friend WithEvents CheckboxC20 As dravevia.checkboxC
    Friend WithEvents CheckboxC21 As dravevia.checkboxC
    Friend WithEvents CheckboxC22 As dravevia.checkboxC
    Friend WithEvents CheckboxC23 As dravevia.checkboxC
    Friend WithEvents CheckboxC24 As dravevia.checkboxC
    Friend WithEvents CheckboxC25 As dravevia.checkboxC
    Friend WithEvents CheckboxC26 As dravevia.checkboxC
    Friend WithEvents CheckboxC27 As dravevia.checkboxC
    Friend WithEvents CheckboxC10 As dravevia.checkboxC
    Friend WithEvents CheckboxC11 As dravevia.checkboxC
    Friend WithEvents CheckboxC12 As dravevia.checkboxC
    Friend WithEvents CheckboxC13 As dravevia.checkboxC
    Friend WithEvents CheckboxC14 As dravevia.checkboxC
    Friend WithEvents CheckboxC15 As dravevia.checkboxC
    Friend WithEvents CheckboxC16 As dravevia.checkboxC
    Friend WithEvents CheckboxC17 As dravevia.checkboxC
    Friend WithEvents CheckboxC18 As dravevia.checkboxC
    Friend WithEvents CheckboxC9 As dravevia.checkboxC
    Friend WithEvents CheckboxC6 As dravevia.checkboxC
    Friend WithEvents CheckboxC7 As dravevia.checkboxC
    Friend WithEvents CheckboxC8 As dravevia.checkboxC
    Friend WithEvents CheckboxC5 As dravevia.checkboxC
    Friend WithEvents CheckboxC4 As dravevia.checkboxC
    Friend WithEvents CheckboxC3 As dravevia.checkboxC
    Friend WithEvents CheckboxC2 As dravevia.checkboxC
    Friend WithEvents CheckboxC1 As dravevia.checkboxC
End Class
