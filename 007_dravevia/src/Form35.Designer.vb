<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form35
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
        Dim resources__ As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form35))
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.Label343 = New System.Windows.Forms.Label()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label348 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Label335 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label351 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label369 = New System.Windows.Forms.Label()
        Me.Label350 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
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
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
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
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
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
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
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
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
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
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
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
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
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
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label349 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label332 = New System.Windows.Forms.Label()
        Me.Label333 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label334 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.Label353 = New System.Windows.Forms.Label()
        Me.Label356 = New System.Windows.Forms.Label()
        Me.Label359 = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.Label364 = New System.Windows.Forms.Label()
        Me.Label365 = New System.Windows.Forms.Label()
        Me.Label366 = New System.Windows.Forms.Label()
        Me.Label367 = New System.Windows.Forms.Label()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label381 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label354 = New System.Windows.Forms.Label()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.Label358 = New System.Windows.Forms.Label()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label373 = New System.Windows.Forms.Label()
        Me.Label374 = New System.Windows.Forms.Label()
        Me.Label375 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label377 = New System.Windows.Forms.Label()
        Me.Label378 = New System.Windows.Forms.Label()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.Label380 = New System.Windows.Forms.Label()
        Me.CheckboxC385 = New dravevia.checkboxC()
        Me.CheckboxC386 = New dravevia.checkboxC()
        Me.CheckboxC387 = New dravevia.checkboxC()
        Me.CheckboxC388 = New dravevia.checkboxC()
        Me.CheckboxC389 = New dravevia.checkboxC()
        Me.CheckboxC390 = New dravevia.checkboxC()
        Me.CheckboxC391 = New dravevia.checkboxC()
        Me.CheckboxC392 = New dravevia.checkboxC()
        Me.CheckboxC393 = New dravevia.checkboxC()
        Me.CheckboxC394 = New dravevia.checkboxC()
        Me.CheckboxC395 = New dravevia.checkboxC()
        Me.CheckboxC396 = New dravevia.checkboxC()
        Me.CheckboxC397 = New dravevia.checkboxC()
        Me.CheckboxC398 = New dravevia.checkboxC()
        Me.CheckboxC399 = New dravevia.checkboxC()
        Me.CheckboxC400 = New dravevia.checkboxC()
        Me.CheckboxC401 = New dravevia.checkboxC()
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
        Me.CheckboxC353 = New dravevia.checkboxC()
        Me.CheckboxC354 = New dravevia.checkboxC()
        Me.CheckboxC355 = New dravevia.checkboxC()
        Me.CheckboxC356 = New dravevia.checkboxC()
        Me.CheckboxC357 = New dravevia.checkboxC()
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
        Me.CheckboxC373 = New dravevia.checkboxC()
        Me.CheckboxC374 = New dravevia.checkboxC()
        Me.CheckboxC375 = New dravevia.checkboxC()
        Me.CheckboxC376 = New dravevia.checkboxC()
        Me.CheckboxC377 = New dravevia.checkboxC()
        Me.CheckboxC378 = New dravevia.checkboxC()
        Me.CheckboxC379 = New dravevia.checkboxC()
        Me.CheckboxC380 = New dravevia.checkboxC()
        Me.CheckboxC381 = New dravevia.checkboxC()
        Me.CheckboxC382 = New dravevia.checkboxC()
        Me.CheckboxC383 = New dravevia.checkboxC()
        Me.CheckboxC384 = New dravevia.checkboxC()
        Me.CheckboxC321 = New dravevia.checkboxC()
        Me.CheckboxC322 = New dravevia.checkboxC()
        Me.CheckboxC323 = New dravevia.checkboxC()
        Me.CheckboxC324 = New dravevia.checkboxC()
        Me.CheckboxC325 = New dravevia.checkboxC()
        Me.CheckboxC326 = New dravevia.checkboxC()
        Me.CheckboxC327 = New dravevia.checkboxC()
        Me.CheckboxC328 = New dravevia.checkboxC()
        Me.CheckboxC329 = New dravevia.checkboxC()
        Me.CheckboxC330 = New dravevia.checkboxC()
        Me.CheckboxC331 = New dravevia.checkboxC()
        Me.CheckboxC332 = New dravevia.checkboxC()
        Me.CheckboxC333 = New dravevia.checkboxC()
        Me.CheckboxC334 = New dravevia.checkboxC()
        Me.CheckboxC335 = New dravevia.checkboxC()
        Me.CheckboxC336 = New dravevia.checkboxC()
        Me.CheckboxC337 = New dravevia.checkboxC()
        Me.CheckboxC338 = New dravevia.checkboxC()
        Me.CheckboxC339 = New dravevia.checkboxC()
        Me.CheckboxC340 = New dravevia.checkboxC()
        Me.CheckboxC341 = New dravevia.checkboxC()
        Me.CheckboxC342 = New dravevia.checkboxC()
        Me.CheckboxC343 = New dravevia.checkboxC()
        Me.CheckboxC344 = New dravevia.checkboxC()
        Me.CheckboxC345 = New dravevia.checkboxC()
        Me.CheckboxC346 = New dravevia.checkboxC()
        Me.CheckboxC347 = New dravevia.checkboxC()
        Me.CheckboxC348 = New dravevia.checkboxC()
        Me.CheckboxC349 = New dravevia.checkboxC()
        Me.CheckboxC350 = New dravevia.checkboxC()
        Me.CheckboxC351 = New dravevia.checkboxC()
        Me.CheckboxC352 = New dravevia.checkboxC()
        Me.CheckboxC289 = New dravevia.checkboxC()
        Me.CheckboxC290 = New dravevia.checkboxC()
        Me.CheckboxC291 = New dravevia.checkboxC()
        Me.CheckboxC292 = New dravevia.checkboxC()
        Me.CheckboxC293 = New dravevia.checkboxC()
        Me.CheckboxC294 = New dravevia.checkboxC()
        Me.CheckboxC295 = New dravevia.checkboxC()
        Me.CheckboxC296 = New dravevia.checkboxC()
        Me.CheckboxC297 = New dravevia.checkboxC()
        Me.CheckboxC298 = New dravevia.checkboxC()
        Me.CheckboxC299 = New dravevia.checkboxC()
        Me.CheckboxC300 = New dravevia.checkboxC()
        Me.CheckboxC301 = New dravevia.checkboxC()
        Me.CheckboxC302 = New dravevia.checkboxC()
        Me.CheckboxC303 = New dravevia.checkboxC()
        Me.CheckboxC304 = New dravevia.checkboxC()
        Me.CheckboxC305 = New dravevia.checkboxC()
        Me.CheckboxC306 = New dravevia.checkboxC()
        Me.CheckboxC307 = New dravevia.checkboxC()
        Me.CheckboxC308 = New dravevia.checkboxC()
        Me.CheckboxC309 = New dravevia.checkboxC()
        Me.CheckboxC310 = New dravevia.checkboxC()
        Me.CheckboxC311 = New dravevia.checkboxC()
        Me.CheckboxC312 = New dravevia.checkboxC()
        Me.CheckboxC313 = New dravevia.checkboxC()
        Me.CheckboxC314 = New dravevia.checkboxC()
        Me.CheckboxC315 = New dravevia.checkboxC()
        Me.CheckboxC316 = New dravevia.checkboxC()
        Me.CheckboxC317 = New dravevia.checkboxC()
        Me.CheckboxC318 = New dravevia.checkboxC()
        Me.CheckboxC319 = New dravevia.checkboxC()
        Me.CheckboxC320 = New dravevia.checkboxC()
        Me.CheckboxC257 = New dravevia.checkboxC()
        Me.CheckboxC258 = New dravevia.checkboxC()
        Me.CheckboxC259 = New dravevia.checkboxC()
        Me.CheckboxC260 = New dravevia.checkboxC()
        Me.CheckboxC261 = New dravevia.checkboxC()
        Me.CheckboxC262 = New dravevia.checkboxC()
        Me.CheckboxC263 = New dravevia.checkboxC()
        Me.CheckboxC264 = New dravevia.checkboxC()
        Me.CheckboxC265 = New dravevia.checkboxC()
        Me.CheckboxC266 = New dravevia.checkboxC()
        Me.CheckboxC267 = New dravevia.checkboxC()
        Me.CheckboxC268 = New dravevia.checkboxC()
        Me.CheckboxC269 = New dravevia.checkboxC()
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
        Me.CheckboxC285 = New dravevia.checkboxC()
        Me.CheckboxC286 = New dravevia.checkboxC()
        Me.CheckboxC287 = New dravevia.checkboxC()
        Me.CheckboxC288 = New dravevia.checkboxC()
        Me.CheckboxC225 = New dravevia.checkboxC()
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
        Me.CheckboxC241 = New dravevia.checkboxC()
        Me.CheckboxC242 = New dravevia.checkboxC()
        Me.CheckboxC243 = New dravevia.checkboxC()
        Me.CheckboxC244 = New dravevia.checkboxC()
        Me.CheckboxC245 = New dravevia.checkboxC()
        Me.CheckboxC246 = New dravevia.checkboxC()
        Me.CheckboxC247 = New dravevia.checkboxC()
        Me.CheckboxC248 = New dravevia.checkboxC()
        Me.CheckboxC249 = New dravevia.checkboxC()
        Me.CheckboxC250 = New dravevia.checkboxC()
        Me.CheckboxC251 = New dravevia.checkboxC()
        Me.CheckboxC252 = New dravevia.checkboxC()
        Me.CheckboxC253 = New dravevia.checkboxC()
        Me.CheckboxC254 = New dravevia.checkboxC()
        Me.CheckboxC255 = New dravevia.checkboxC()
        Me.CheckboxC256 = New dravevia.checkboxC()
        Me.CheckboxC193 = New dravevia.checkboxC()
        Me.CheckboxC194 = New dravevia.checkboxC()
        Me.CheckboxC195 = New dravevia.checkboxC()
        Me.CheckboxC196 = New dravevia.checkboxC()
        Me.CheckboxC197 = New dravevia.checkboxC()
        Me.CheckboxC198 = New dravevia.checkboxC()
        Me.CheckboxC199 = New dravevia.checkboxC()
        Me.CheckboxC200 = New dravevia.checkboxC()
        Me.CheckboxC201 = New dravevia.checkboxC()
        Me.CheckboxC202 = New dravevia.checkboxC()
        Me.CheckboxC203 = New dravevia.checkboxC()
        Me.CheckboxC204 = New dravevia.checkboxC()
        Me.CheckboxC205 = New dravevia.checkboxC()
        Me.CheckboxC206 = New dravevia.checkboxC()
        Me.CheckboxC207 = New dravevia.checkboxC()
        Me.CheckboxC208 = New dravevia.checkboxC()
        Me.CheckboxC209 = New dravevia.checkboxC()
        Me.CheckboxC210 = New dravevia.checkboxC()
        Me.CheckboxC211 = New dravevia.checkboxC()
        Me.CheckboxC212 = New dravevia.checkboxC()
        Me.CheckboxC213 = New dravevia.checkboxC()
        Me.CheckboxC214 = New dravevia.checkboxC()
        Me.CheckboxC215 = New dravevia.checkboxC()
        Me.CheckboxC216 = New dravevia.checkboxC()
        Me.CheckboxC217 = New dravevia.checkboxC()
        Me.CheckboxC218 = New dravevia.checkboxC()
        Me.CheckboxC219 = New dravevia.checkboxC()
        Me.CheckboxC220 = New dravevia.checkboxC()
        Me.CheckboxC221 = New dravevia.checkboxC()
        Me.CheckboxC222 = New dravevia.checkboxC()
        Me.CheckboxC223 = New dravevia.checkboxC()
        Me.CheckboxC224 = New dravevia.checkboxC()
        Me.CheckboxC161 = New dravevia.checkboxC()
        Me.CheckboxC162 = New dravevia.checkboxC()
        Me.CheckboxC163 = New dravevia.checkboxC()
        Me.CheckboxC164 = New dravevia.checkboxC()
        Me.CheckboxC165 = New dravevia.checkboxC()
        Me.CheckboxC166 = New dravevia.checkboxC()
        Me.CheckboxC167 = New dravevia.checkboxC()
        Me.CheckboxC168 = New dravevia.checkboxC()
        Me.CheckboxC169 = New dravevia.checkboxC()
        Me.CheckboxC170 = New dravevia.checkboxC()
        Me.CheckboxC171 = New dravevia.checkboxC()
        Me.CheckboxC172 = New dravevia.checkboxC()
        Me.CheckboxC173 = New dravevia.checkboxC()
        Me.CheckboxC174 = New dravevia.checkboxC()
        Me.CheckboxC175 = New dravevia.checkboxC()
        Me.CheckboxC176 = New dravevia.checkboxC()
        Me.CheckboxC177 = New dravevia.checkboxC()
        Me.CheckboxC178 = New dravevia.checkboxC()
        Me.CheckboxC179 = New dravevia.checkboxC()
        Me.CheckboxC180 = New dravevia.checkboxC()
        Me.CheckboxC181 = New dravevia.checkboxC()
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
        Me.CheckboxC129 = New dravevia.checkboxC()
        Me.CheckboxC130 = New dravevia.checkboxC()
        Me.CheckboxC131 = New dravevia.checkboxC()
        Me.CheckboxC132 = New dravevia.checkboxC()
        Me.CheckboxC133 = New dravevia.checkboxC()
        Me.CheckboxC134 = New dravevia.checkboxC()
        Me.CheckboxC135 = New dravevia.checkboxC()
        Me.CheckboxC136 = New dravevia.checkboxC()
        Me.CheckboxC137 = New dravevia.checkboxC()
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
        Me.CheckboxC153 = New dravevia.checkboxC()
        Me.CheckboxC154 = New dravevia.checkboxC()
        Me.CheckboxC155 = New dravevia.checkboxC()
        Me.CheckboxC156 = New dravevia.checkboxC()
        Me.CheckboxC157 = New dravevia.checkboxC()
        Me.CheckboxC158 = New dravevia.checkboxC()
        Me.CheckboxC159 = New dravevia.checkboxC()
        Me.CheckboxC160 = New dravevia.checkboxC()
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
        Me.CheckboxC109 = New dravevia.checkboxC()
        Me.CheckboxC110 = New dravevia.checkboxC()
        Me.CheckboxC111 = New dravevia.checkboxC()
        Me.CheckboxC112 = New dravevia.checkboxC()
        Me.CheckboxC113 = New dravevia.checkboxC()
        Me.CheckboxC114 = New dravevia.checkboxC()
        Me.CheckboxC115 = New dravevia.checkboxC()
        Me.CheckboxC116 = New dravevia.checkboxC()
        Me.CheckboxC117 = New dravevia.checkboxC()
        Me.CheckboxC118 = New dravevia.checkboxC()
        Me.CheckboxC119 = New dravevia.checkboxC()
        Me.CheckboxC120 = New dravevia.checkboxC()
        Me.CheckboxC121 = New dravevia.checkboxC()
        Me.CheckboxC122 = New dravevia.checkboxC()
        Me.CheckboxC123 = New dravevia.checkboxC()
        Me.CheckboxC124 = New dravevia.checkboxC()
        Me.CheckboxC125 = New dravevia.checkboxC()
        Me.CheckboxC126 = New dravevia.checkboxC()
        Me.CheckboxC127 = New dravevia.checkboxC()
        Me.CheckboxC128 = New dravevia.checkboxC()
        Me.CheckboxC65 = New dravevia.checkboxC()
        Me.CheckboxC66 = New dravevia.checkboxC()
        Me.CheckboxC67 = New dravevia.checkboxC()
        Me.CheckboxC68 = New dravevia.checkboxC()
        Me.CheckboxC69 = New dravevia.checkboxC()
        Me.CheckboxC70 = New dravevia.checkboxC()
        Me.CheckboxC71 = New dravevia.checkboxC()
        Me.CheckboxC72 = New dravevia.checkboxC()
        Me.CheckboxC73 = New dravevia.checkboxC()
        Me.CheckboxC74 = New dravevia.checkboxC()
        Me.CheckboxC75 = New dravevia.checkboxC()
        Me.CheckboxC76 = New dravevia.checkboxC()
        Me.CheckboxC77 = New dravevia.checkboxC()
        Me.CheckboxC78 = New dravevia.checkboxC()
        Me.CheckboxC79 = New dravevia.checkboxC()
        Me.CheckboxC80 = New dravevia.checkboxC()
        Me.CheckboxC81 = New dravevia.checkboxC()
        Me.CheckboxC82 = New dravevia.checkboxC()
        Me.CheckboxC83 = New dravevia.checkboxC()
        Me.CheckboxC84 = New dravevia.checkboxC()
        Me.CheckboxC85 = New dravevia.checkboxC()
        Me.CheckboxC86 = New dravevia.checkboxC()
        Me.CheckboxC87 = New dravevia.checkboxC()
        Me.CheckboxC88 = New dravevia.checkboxC()
        Me.CheckboxC89 = New dravevia.checkboxC()
        Me.CheckboxC90 = New dravevia.checkboxC()
        Me.CheckboxC91 = New dravevia.checkboxC()
        Me.CheckboxC92 = New dravevia.checkboxC()
        Me.CheckboxC93 = New dravevia.checkboxC()
        Me.CheckboxC94 = New dravevia.checkboxC()
        Me.CheckboxC95 = New dravevia.checkboxC()
        Me.CheckboxC96 = New dravevia.checkboxC()
        Me.CheckboxC33 = New dravevia.checkboxC()
        Me.CheckboxC34 = New dravevia.checkboxC()
        Me.CheckboxC35 = New dravevia.checkboxC()
        Me.CheckboxC36 = New dravevia.checkboxC()
        Me.CheckboxC37 = New dravevia.checkboxC()
        Me.CheckboxC38 = New dravevia.checkboxC()
        Me.CheckboxC39 = New dravevia.checkboxC()
        Me.CheckboxC40 = New dravevia.checkboxC()
        Me.CheckboxC41 = New dravevia.checkboxC()
        Me.CheckboxC42 = New dravevia.checkboxC()
        Me.CheckboxC43 = New dravevia.checkboxC()
        Me.CheckboxC44 = New dravevia.checkboxC()
        Me.CheckboxC45 = New dravevia.checkboxC()
        Me.CheckboxC46 = New dravevia.checkboxC()
        Me.CheckboxC47 = New dravevia.checkboxC()
        Me.CheckboxC48 = New dravevia.checkboxC()
        Me.CheckboxC49 = New dravevia.checkboxC()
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
        Me.CheckboxC32 = New dravevia.checkboxC()
        Me.CheckboxC31 = New dravevia.checkboxC()
        Me.CheckboxC30 = New dravevia.checkboxC()
        Me.CheckboxC29 = New dravevia.checkboxC()
        Me.CheckboxC28 = New dravevia.checkboxC()
        Me.CheckboxC27 = New dravevia.checkboxC()
        Me.CheckboxC26 = New dravevia.checkboxC()
        Me.CheckboxC25 = New dravevia.checkboxC()
        Me.CheckboxC24 = New dravevia.checkboxC()
        Me.CheckboxC23 = New dravevia.checkboxC()
        Me.CheckboxC22 = New dravevia.checkboxC()
        Me.CheckboxC21 = New dravevia.checkboxC()
        Me.CheckboxC20 = New dravevia.checkboxC()
        Me.CheckboxC19 = New dravevia.checkboxC()
        Me.CheckboxC18 = New dravevia.checkboxC()
        Me.CheckboxC17 = New dravevia.checkboxC()
        Me.CheckboxC16 = New dravevia.checkboxC()
        Me.CheckboxC15 = New dravevia.checkboxC()
        Me.CheckboxC14 = New dravevia.checkboxC()
        Me.CheckboxC13 = New dravevia.checkboxC()
        Me.CheckboxC12 = New dravevia.checkboxC()
        Me.CheckboxC11 = New dravevia.checkboxC()
        Me.CheckboxC10 = New dravevia.checkboxC()
        Me.CheckboxC9 = New dravevia.checkboxC()
        Me.CheckboxC8 = New dravevia.checkboxC()
        Me.CheckboxC7 = New dravevia.checkboxC()
        Me.CheckboxC6 = New dravevia.checkboxC()
        Me.CheckboxC5 = New dravevia.checkboxC()
        Me.CheckboxC4 = New dravevia.checkboxC()
        Me.CheckboxC3 = New dravevia.checkboxC()
        Me.CheckboxC2 = New dravevia.checkboxC()
        Me.CheckboxC1 = New dravevia.checkboxC()
        Me.SuspendLayout()
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(118, 25)
        Me.Button8.TabIndex = 1952
        Me.Button8.Text = "הערות/הסברים"
        Me.ToolTip1.SetToolTip(Me.Button8, "ניתן לספח לתוכנית הערות והסברים, או לקרוא" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "הערות והסברים שסופחו לתוכנית, כמו למשל" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".הסכם בדבר שותפות של מספר חב" & _
        "רים בתוכנית")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Green
        Me.Button6.Location = New System.Drawing.Point(123, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(102, 25)
        Me.Button6.TabIndex = 1951
        Me.Button6.Text = "הדפס בסיס"
        Me.ToolTip1.SetToolTip(Me.Button6, ".הדפס תוכנית בסיס")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(558, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 25)
        Me.Button4.TabIndex = 1950
        Me.Button4.Text = "נקה"
        Me.ToolTip1.SetToolTip(Me.Button4, ".נקה את כל הסימונים לשם מילוי מחדש")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(425, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 25)
        Me.Button2.TabIndex = 1949
        Me.Button2.Text = "רענן"
        Me.ToolTip1.SetToolTip(Me.Button2, "רענן את התוכנית לאחר מילוי/תיקון/שינוי" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(621, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 25)
        Me.Button1.TabIndex = 1948
        Me.Button1.Text = "בטל"
        Me.ToolTip1.SetToolTip(Me.Button1, "בטל את התוכנית")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(71, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 25)
        Me.Label3.TabIndex = 2686
        Me.Label3.Text = "עדיפות"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label3, resources__.GetString("Label3.ToolTip"))
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(3, 38)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(53, 23)
        Me.Button3.TabIndex = 2685
        Me.Button3.Text = "בדיקה"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.Blue
        Me.Label339.Location = New System.Drawing.Point(215, 43)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(38, 19)
        Me.Label339.TabIndex = 2691
        Me.Label339.Text = ":קינו"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label339, ".סמן לביצוע שיטת קינו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".סמן בהתאם למחיר הרצוי לכל טופס בשיטה")
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label338.ForeColor = System.Drawing.Color.Blue
        Me.Label338.Location = New System.Drawing.Point(334, 43)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(42, 19)
        Me.Label338.TabIndex = 2690
        Me.Label338.Text = ":777"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label338, ".סמן לביצוע שיטת 777" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".סמן 3 לביצוע רגיל של 3 טבלאות בטופס" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".סמן 1 לביצוע טבלה אחת בכל טופס" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label337.ForeColor = System.Drawing.Color.Blue
        Me.Label337.Location = New System.Drawing.Point(436, 43)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(80, 19)
        Me.Label337.TabIndex = 2689
        Me.Label337.Text = ":דאבל לוטו"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label337, ".סמן לביצוע שיטת דאבל לוטו")
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.Blue
        Me.Label336.Location = New System.Drawing.Point(536, 43)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(41, 19)
        Me.Label336.TabIndex = 2688
        Me.Label336.Text = ":לוטו"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label336, ".סמן לביצוע שיטת לוטו")
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.Blue
        Me.Label345.Location = New System.Drawing.Point(144, 35)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(14, 13)
        Me.Label345.TabIndex = 2697
        Me.Label345.Text = "2"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Blue
        Me.Label344.Location = New System.Drawing.Point(165, 35)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(14, 13)
        Me.Label344.TabIndex = 2696
        Me.Label344.Text = "3"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.Blue
        Me.Label343.Location = New System.Drawing.Point(184, 35)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(14, 13)
        Me.Label343.TabIndex = 2695
        Me.Label343.Text = "5"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.Blue
        Me.Label342.Location = New System.Drawing.Point(204, 35)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(14, 13)
        Me.Label342.TabIndex = 2694
        Me.Label342.Text = "7"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.Blue
        Me.Label341.Location = New System.Drawing.Point(303, 35)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(14, 13)
        Me.Label341.TabIndex = 2693
        Me.Label341.Text = "1"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.Blue
        Me.Label340.Location = New System.Drawing.Point(322, 35)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(14, 13)
        Me.Label340.TabIndex = 2692
        Me.Label340.Text = "3"
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Blue
        Me.Label268.Location = New System.Drawing.Point(616, 71)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(66, 25)
        Me.Label268.TabIndex = 2700
        Me.Label268.Text = "חזק"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label268, ".סמן את המספרים החזקים הרצויים בשיטת לוטו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".אם לא מסמנים כלום, כל 7 החזקים משת" & _
        "תפים" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".אופן הופעתם של החזקים בהתאם לבחירה, אקראי, עולה או מכפיל" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Arial", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(251, 64)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(125, 33)
        Me.Label91.TabIndex = 2699
        Me.Label91.Text = "  בסיס  "
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label91, resources__.GetString("Label91.ToolTip"))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(491, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 25)
        Me.Label2.TabIndex = 2698
        Me.Label2.Text = "העמדה"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label2, "מספרים שיסומנו גם בטבלת ההעמדה לא יהוו חלק מהשיטה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".אלא יופיעו כמספרים קבועים בכל ט" & _
        "בלאות התוכנית" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "מספר המספרים שיסומנו כעומדים והמספרים לטבלה, יקבעו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".את מספר המשחקים בכל צירוף נטו בשיטה עצמה")
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Blue
        Me.Label348.Location = New System.Drawing.Point(640, 294)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(44, 16)
        Me.Label348.TabIndex = 2703
        Me.Label348.Text = ":מכפיל"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label348, ".סמן להכפלת השיטה במספר החזקים שסומנו או בכל ה-7 אם לא סומנו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".סימון זה מייקר את השיטה אך מבטיח שלא תהייה נפילה במספר החזק")
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Blue
        Me.Label347.Location = New System.Drawing.Point(640, 261)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(37, 16)
        Me.Label347.TabIndex = 2702
        Me.Label347.Text = ":עולה"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label347, ".סמן להופעת כל החזקים שסומנו לפי סדר עולה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".אם לא סומנו חזקים כל החזקים יופי" & _
        "עו בסדר עולה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Blue
        Me.Label346.Location = New System.Drawing.Point(640, 231)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(47, 16)
        Me.Label346.TabIndex = 2701
        Me.Label346.Text = ":אקראי"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label346, ".סמן לבחירה אקראית של מספר חזק בלוטו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".הבחירה מתוך החזקים שסומנו או מכו" & _
        "לם אם לא סומנו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label335
        '
        Me.Label335.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.Blue
        Me.Label335.Location = New System.Drawing.Point(501, 314)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(120, 22)
        Me.Label335.TabIndex = 2704
        Me.Label335.Text = "מספרים לטבלה"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label335, ".סמן את מספר המספרים הרצויים בכל טבלה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".ללוטו ולדאבל לוטו רגילים סמן 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".לקינו ול-777 רגילים סמן 7")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(399, 350)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 19)
        Me.Label6.TabIndex = 2705
        Me.Label6.Text = ":נחש/קבל"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label6, resources__.GetString("Label6.ToolTip"))
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(240, 385)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(63, 19)
        Me.Label10.TabIndex = 2706
        Me.Label10.Text = "2 ברצף:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label10, resources__.GetString("Label10.ToolTip"))
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Green
        Me.Label323.Location = New System.Drawing.Point(200, 422)
        Me.Label323.Name = "Label323"
        Me.Label323.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label323.Size = New System.Drawing.Size(63, 19)
        Me.Label323.TabIndex = 2708
        Me.Label323.Text = "4 ברצף:"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label323, resources__.GetString("Label323.ToolTip"))
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Green
        Me.Label90.Location = New System.Drawing.Point(291, 476)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(100, 18)
        Me.Label90.TabIndex = 2709
        Me.Label90.Text = "בחירה אקראית"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label90, ".ניתן להגריל את המספרים בתוכנית באופן אקראי" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".יש לסמן את מספר המספרים הרצוי ול" & _
        "רענן")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(577, 421)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(63, 19)
        Me.Label11.TabIndex = 2710
        Me.Label11.Text = "3 ברצף:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label11, resources__.GetString("Label11.ToolTip"))
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Blue
        Me.Label351.Location = New System.Drawing.Point(630, 527)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(51, 16)
        Me.Label351.TabIndex = 2712
        Me.Label351.Text = "EXTRA"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label351, ".EXTRA   סמן להשתתפות כל טופסי השיטה בהגרלת ")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(643, 494)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 2711
        Me.Label8.Text = "70"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Green
        Me.Label369.Location = New System.Drawing.Point(515, 524)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(103, 18)
        Me.Label369.TabIndex = 2713
        Me.Label369.Text = "הכפלת כל טופס"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label369, ".סמן להכפלת כל טופסי השיטה בקינו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "מחיר ההכפלה לא יבוא לידי ביטוי בתוכנ" & _
        "ה, אלא" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".בעת השליחה ובהתאם להכפלה שתיקבע")
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label345 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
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
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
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
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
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
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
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
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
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
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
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
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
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
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label349 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents CheckboxC225 As dravevia.checkboxC
    Friend WithEvents CheckboxC226 As dravevia.checkboxC
    Friend WithEvents CheckboxC227 As dravevia.checkboxC
    Friend WithEvents CheckboxC228 As dravevia.checkboxC
    Friend WithEvents CheckboxC229 As dravevia.checkboxC
    Friend WithEvents CheckboxC230 As dravevia.checkboxC
    Friend WithEvents CheckboxC231 As dravevia.checkboxC
    Friend WithEvents CheckboxC232 As dravevia.checkboxC
    Friend WithEvents CheckboxC233 As dravevia.checkboxC
    Friend WithEvents CheckboxC234 As dravevia.checkboxC
    Friend WithEvents CheckboxC235 As dravevia.checkboxC
    Friend WithEvents CheckboxC236 As dravevia.checkboxC
    Friend WithEvents CheckboxC237 As dravevia.checkboxC
    Friend WithEvents CheckboxC238 As dravevia.checkboxC
    Friend WithEvents CheckboxC239 As dravevia.checkboxC
    Friend WithEvents CheckboxC240 As dravevia.checkboxC
    Friend WithEvents CheckboxC241 As dravevia.checkboxC
    Friend WithEvents CheckboxC242 As dravevia.checkboxC
    Friend WithEvents CheckboxC243 As dravevia.checkboxC
    Friend WithEvents CheckboxC244 As dravevia.checkboxC
    Friend WithEvents CheckboxC245 As dravevia.checkboxC
    Friend WithEvents CheckboxC246 As dravevia.checkboxC
    Friend WithEvents CheckboxC247 As dravevia.checkboxC
    Friend WithEvents CheckboxC248 As dravevia.checkboxC
    Friend WithEvents CheckboxC249 As dravevia.checkboxC
    Friend WithEvents CheckboxC250 As dravevia.checkboxC
    Friend WithEvents CheckboxC251 As dravevia.checkboxC
    Friend WithEvents CheckboxC252 As dravevia.checkboxC
    Friend WithEvents CheckboxC253 As dravevia.checkboxC
    Friend WithEvents CheckboxC254 As dravevia.checkboxC
    Friend WithEvents CheckboxC255 As dravevia.checkboxC
    Friend WithEvents CheckboxC193 As dravevia.checkboxC
    Friend WithEvents CheckboxC194 As dravevia.checkboxC
    Friend WithEvents CheckboxC195 As dravevia.checkboxC
    Friend WithEvents CheckboxC196 As dravevia.checkboxC
    Friend WithEvents CheckboxC197 As dravevia.checkboxC
    Friend WithEvents CheckboxC198 As dravevia.checkboxC
    Friend WithEvents CheckboxC199 As dravevia.checkboxC
    Friend WithEvents CheckboxC200 As dravevia.checkboxC
    Friend WithEvents CheckboxC201 As dravevia.checkboxC
    Friend WithEvents CheckboxC202 As dravevia.checkboxC
    Friend WithEvents CheckboxC203 As dravevia.checkboxC
    Friend WithEvents CheckboxC204 As dravevia.checkboxC
    Friend WithEvents CheckboxC205 As dravevia.checkboxC
    Friend WithEvents CheckboxC206 As dravevia.checkboxC
    Friend WithEvents CheckboxC207 As dravevia.checkboxC
    Friend WithEvents CheckboxC208 As dravevia.checkboxC
    Friend WithEvents CheckboxC209 As dravevia.checkboxC
    Friend WithEvents CheckboxC210 As dravevia.checkboxC
    Friend WithEvents CheckboxC211 As dravevia.checkboxC
    Friend WithEvents CheckboxC212 As dravevia.checkboxC
    Friend WithEvents CheckboxC213 As dravevia.checkboxC
    Friend WithEvents CheckboxC214 As dravevia.checkboxC
    Friend WithEvents CheckboxC215 As dravevia.checkboxC
    Friend WithEvents CheckboxC216 As dravevia.checkboxC
    Friend WithEvents CheckboxC217 As dravevia.checkboxC
    Friend WithEvents CheckboxC218 As dravevia.checkboxC
    Friend WithEvents CheckboxC219 As dravevia.checkboxC
    Friend WithEvents CheckboxC220 As dravevia.checkboxC
    Friend WithEvents CheckboxC221 As dravevia.checkboxC
    Friend WithEvents CheckboxC222 As dravevia.checkboxC
    Friend WithEvents CheckboxC223 As dravevia.checkboxC
    Friend WithEvents CheckboxC224 As dravevia.checkboxC
    Friend WithEvents CheckboxC171 As dravevia.checkboxC
    Friend WithEvents CheckboxC172 As dravevia.checkboxC
    Friend WithEvents CheckboxC173 As dravevia.checkboxC
    Friend WithEvents CheckboxC174 As dravevia.checkboxC
    Friend WithEvents CheckboxC175 As dravevia.checkboxC
    Friend WithEvents CheckboxC176 As dravevia.checkboxC
    Friend WithEvents CheckboxC177 As dravevia.checkboxC
    Friend WithEvents CheckboxC178 As dravevia.checkboxC
    Friend WithEvents CheckboxC179 As dravevia.checkboxC
    Friend WithEvents CheckboxC180 As dravevia.checkboxC
    Friend WithEvents CheckboxC181 As dravevia.checkboxC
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
    Friend WithEvents CheckboxC65 As dravevia.checkboxC
    Friend WithEvents CheckboxC66 As dravevia.checkboxC
    Friend WithEvents CheckboxC67 As dravevia.checkboxC
    Friend WithEvents CheckboxC68 As dravevia.checkboxC
    Friend WithEvents CheckboxC69 As dravevia.checkboxC
    Friend WithEvents CheckboxC70 As dravevia.checkboxC
    Friend WithEvents CheckboxC71 As dravevia.checkboxC
    Friend WithEvents CheckboxC72 As dravevia.checkboxC
    Friend WithEvents CheckboxC73 As dravevia.checkboxC
    Friend WithEvents CheckboxC74 As dravevia.checkboxC
    Friend WithEvents CheckboxC75 As dravevia.checkboxC
    Friend WithEvents CheckboxC76 As dravevia.checkboxC
    Friend WithEvents CheckboxC77 As dravevia.checkboxC
    Friend WithEvents CheckboxC78 As dravevia.checkboxC
    Friend WithEvents CheckboxC79 As dravevia.checkboxC
    Friend WithEvents CheckboxC80 As dravevia.checkboxC
    Friend WithEvents CheckboxC81 As dravevia.checkboxC
    Friend WithEvents CheckboxC82 As dravevia.checkboxC
    Friend WithEvents CheckboxC83 As dravevia.checkboxC
    Friend WithEvents CheckboxC84 As dravevia.checkboxC
    Friend WithEvents CheckboxC85 As dravevia.checkboxC
    Friend WithEvents CheckboxC33 As dravevia.checkboxC
    Friend WithEvents CheckboxC34 As dravevia.checkboxC
    Friend WithEvents CheckboxC35 As dravevia.checkboxC
    Friend WithEvents CheckboxC36 As dravevia.checkboxC
    Friend WithEvents CheckboxC37 As dravevia.checkboxC
    Friend WithEvents CheckboxC38 As dravevia.checkboxC
    Friend WithEvents CheckboxC39 As dravevia.checkboxC
    Friend WithEvents CheckboxC40 As dravevia.checkboxC
    Friend WithEvents CheckboxC41 As dravevia.checkboxC
    Friend WithEvents CheckboxC42 As dravevia.checkboxC
    Friend WithEvents CheckboxC43 As dravevia.checkboxC
    Friend WithEvents CheckboxC44 As dravevia.checkboxC
    Friend WithEvents CheckboxC45 As dravevia.checkboxC
    Friend WithEvents CheckboxC46 As dravevia.checkboxC
    Friend WithEvents CheckboxC47 As dravevia.checkboxC
    Friend WithEvents CheckboxC48 As dravevia.checkboxC
    Friend WithEvents CheckboxC49 As dravevia.checkboxC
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
    Friend WithEvents CheckboxC32 As dravevia.checkboxC
    Friend WithEvents CheckboxC31 As dravevia.checkboxC
    Friend WithEvents CheckboxC30 As dravevia.checkboxC
    Friend WithEvents CheckboxC29 As dravevia.checkboxC
    Friend WithEvents CheckboxC28 As dravevia.checkboxC
    Friend WithEvents CheckboxC27 As dravevia.checkboxC
    Friend WithEvents CheckboxC26 As dravevia.checkboxC
    Friend WithEvents CheckboxC25 As dravevia.checkboxC
    Friend WithEvents CheckboxC24 As dravevia.checkboxC
    Friend WithEvents CheckboxC23 As dravevia.checkboxC
    Friend WithEvents CheckboxC22 As dravevia.checkboxC
    Friend WithEvents CheckboxC21 As dravevia.checkboxC
    Friend WithEvents CheckboxC20 As dravevia.checkboxC
    Friend WithEvents CheckboxC19 As dravevia.checkboxC
    Friend WithEvents CheckboxC18 As dravevia.checkboxC
    Friend WithEvents CheckboxC17 As dravevia.checkboxC
    Friend WithEvents CheckboxC16 As dravevia.checkboxC
    Friend WithEvents CheckboxC15 As dravevia.checkboxC
    Friend WithEvents CheckboxC14 As dravevia.checkboxC
    Friend WithEvents CheckboxC13 As dravevia.checkboxC
    Friend WithEvents CheckboxC12 As dravevia.checkboxC
    Friend WithEvents CheckboxC11 As dravevia.checkboxC
    Friend WithEvents CheckboxC10 As dravevia.checkboxC
    Friend WithEvents CheckboxC9 As dravevia.checkboxC
    Friend WithEvents CheckboxC8 As dravevia.checkboxC
    Friend WithEvents CheckboxC7 As dravevia.checkboxC
    Friend WithEvents CheckboxC6 As dravevia.checkboxC
    Friend WithEvents CheckboxC5 As dravevia.checkboxC
    Friend WithEvents CheckboxC4 As dravevia.checkboxC
    Friend WithEvents CheckboxC3 As dravevia.checkboxC
    Friend WithEvents CheckboxC2 As dravevia.checkboxC
    Friend WithEvents CheckboxC1 As dravevia.checkboxC
End Class
