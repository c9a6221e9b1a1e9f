Partial Class FrmMenuRidotto
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.CheckBox68 = New System.Windows.Forms.CheckBox
        Me.CheckBox69 = New System.Windows.Forms.CheckBox
        Me.CheckBox70 = New System.Windows.Forms.CheckBox
        Me.CheckBox71 = New System.Windows.Forms.CheckBox
        Me.CheckBox72 = New System.Windows.Forms.CheckBox
        Me.CheckBox73 = New System.Windows.Forms.CheckBox
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.CheckBox75 = New System.Windows.Forms.CheckBox
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.CheckBox80 = New System.Windows.Forms.CheckBox
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.CheckBox82 = New System.Windows.Forms.CheckBox
        Me.CheckBox83 = New System.Windows.Forms.CheckBox
        Me.CheckBox84 = New System.Windows.Forms.CheckBox
        Me.CheckBox85 = New System.Windows.Forms.CheckBox
        Me.CheckBox86 = New System.Windows.Forms.CheckBox
        Me.CheckBox87 = New System.Windows.Forms.CheckBox
        Me.CheckBox88 = New System.Windows.Forms.CheckBox
        Me.CheckBox89 = New System.Windows.Forms.CheckBox
        Me.CheckBox90 = New System.Windows.Forms.CheckBox
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.CheckBox92 = New System.Windows.Forms.CheckBox
        Me.CheckBox93 = New System.Windows.Forms.CheckBox
        Me.CheckBox94 = New System.Windows.Forms.CheckBox
        Me.CheckBox95 = New System.Windows.Forms.CheckBox
        Me.CheckBox96 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox97 = New System.Windows.Forms.CheckBox
        Me.CheckBox98 = New System.Windows.Forms.CheckBox
        Me.CheckBox99 = New System.Windows.Forms.CheckBox
        Me.CheckBox100 = New System.Windows.Forms.CheckBox
        Me.CheckBox101 = New System.Windows.Forms.CheckBox
        Me.CheckBox102 = New System.Windows.Forms.CheckBox
        Me.CheckBox103 = New System.Windows.Forms.CheckBox
        Me.CheckBox104 = New System.Windows.Forms.CheckBox
        Me.CheckBox105 = New System.Windows.Forms.CheckBox
        Me.CheckBox106 = New System.Windows.Forms.CheckBox
        Me.CheckBox107 = New System.Windows.Forms.CheckBox
        Me.CheckBox108 = New System.Windows.Forms.CheckBox
        Me.CheckBox109 = New System.Windows.Forms.CheckBox
        Me.CheckBox110 = New System.Windows.Forms.CheckBox
        Me.CheckBox111 = New System.Windows.Forms.CheckBox
        Me.CheckBox112 = New System.Windows.Forms.CheckBox
        Me.CheckBox113 = New System.Windows.Forms.CheckBox
        Me.CheckBox114 = New System.Windows.Forms.CheckBox
        Me.CheckBox115 = New System.Windows.Forms.CheckBox
        Me.CheckBox116 = New System.Windows.Forms.CheckBox
        Me.CheckBox117 = New System.Windows.Forms.CheckBox
        Me.CheckBox118 = New System.Windows.Forms.CheckBox
        Me.CheckBox119 = New System.Windows.Forms.CheckBox
        Me.CheckBox120 = New System.Windows.Forms.CheckBox
        Me.CheckBox121 = New System.Windows.Forms.CheckBox
        Me.CheckBox122 = New System.Windows.Forms.CheckBox
        Me.CheckBox123 = New System.Windows.Forms.CheckBox
        Me.CheckBox124 = New System.Windows.Forms.CheckBox
        Me.CheckBox125 = New System.Windows.Forms.CheckBox
        Me.CheckBox126 = New System.Windows.Forms.CheckBox
        Me.CheckBox127 = New System.Windows.Forms.CheckBox
        Me.CheckBox128 = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox129 = New System.Windows.Forms.CheckBox
        Me.CheckBox130 = New System.Windows.Forms.CheckBox
        Me.CheckBox131 = New System.Windows.Forms.CheckBox
        Me.CheckBox132 = New System.Windows.Forms.CheckBox
        Me.CheckBox133 = New System.Windows.Forms.CheckBox
        Me.CheckBox134 = New System.Windows.Forms.CheckBox
        Me.CheckBox135 = New System.Windows.Forms.CheckBox
        Me.CheckBox136 = New System.Windows.Forms.CheckBox
        Me.CheckBox137 = New System.Windows.Forms.CheckBox
        Me.CheckBox138 = New System.Windows.Forms.CheckBox
        Me.CheckBox139 = New System.Windows.Forms.CheckBox
        Me.CheckBox140 = New System.Windows.Forms.CheckBox
        Me.CheckBox141 = New System.Windows.Forms.CheckBox
        Me.CheckBox142 = New System.Windows.Forms.CheckBox
        Me.CheckBox143 = New System.Windows.Forms.CheckBox
        Me.CheckBox144 = New System.Windows.Forms.CheckBox
        Me.CheckBox145 = New System.Windows.Forms.CheckBox
        Me.CheckBox146 = New System.Windows.Forms.CheckBox
        Me.CheckBox147 = New System.Windows.Forms.CheckBox
        Me.CheckBox148 = New System.Windows.Forms.CheckBox
        Me.CheckBox149 = New System.Windows.Forms.CheckBox
        Me.CheckBox150 = New System.Windows.Forms.CheckBox
        Me.CheckBox151 = New System.Windows.Forms.CheckBox
        Me.CheckBox152 = New System.Windows.Forms.CheckBox
        Me.CheckBox153 = New System.Windows.Forms.CheckBox
        Me.CheckBox154 = New System.Windows.Forms.CheckBox
        Me.CheckBox155 = New System.Windows.Forms.CheckBox
        Me.CheckBox156 = New System.Windows.Forms.CheckBox
        Me.CheckBox157 = New System.Windows.Forms.CheckBox
        Me.CheckBox158 = New System.Windows.Forms.CheckBox
        Me.CheckBox159 = New System.Windows.Forms.CheckBox
        Me.CheckBox160 = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox161 = New System.Windows.Forms.CheckBox
        Me.CheckBox162 = New System.Windows.Forms.CheckBox
        Me.CheckBox163 = New System.Windows.Forms.CheckBox
        Me.CheckBox164 = New System.Windows.Forms.CheckBox
        Me.CheckBox165 = New System.Windows.Forms.CheckBox
        Me.CheckBox166 = New System.Windows.Forms.CheckBox
        Me.CheckBox167 = New System.Windows.Forms.CheckBox
        Me.CheckBox168 = New System.Windows.Forms.CheckBox
        Me.CheckBox169 = New System.Windows.Forms.CheckBox
        Me.CheckBox170 = New System.Windows.Forms.CheckBox
        Me.CheckBox171 = New System.Windows.Forms.CheckBox
        Me.CheckBox172 = New System.Windows.Forms.CheckBox
        Me.CheckBox173 = New System.Windows.Forms.CheckBox
        Me.CheckBox174 = New System.Windows.Forms.CheckBox
        Me.CheckBox175 = New System.Windows.Forms.CheckBox
        Me.CheckBox176 = New System.Windows.Forms.CheckBox
        Me.CheckBox177 = New System.Windows.Forms.CheckBox
        Me.CheckBox178 = New System.Windows.Forms.CheckBox
        Me.CheckBox179 = New System.Windows.Forms.CheckBox
        Me.CheckBox180 = New System.Windows.Forms.CheckBox
        Me.CheckBox181 = New System.Windows.Forms.CheckBox
        Me.CheckBox182 = New System.Windows.Forms.CheckBox
        Me.CheckBox183 = New System.Windows.Forms.CheckBox
        Me.CheckBox184 = New System.Windows.Forms.CheckBox
        Me.CheckBox185 = New System.Windows.Forms.CheckBox
        Me.CheckBox186 = New System.Windows.Forms.CheckBox
        Me.CheckBox187 = New System.Windows.Forms.CheckBox
        Me.CheckBox188 = New System.Windows.Forms.CheckBox
        Me.CheckBox189 = New System.Windows.Forms.CheckBox
        Me.CheckBox190 = New System.Windows.Forms.CheckBox
        Me.CheckBox191 = New System.Windows.Forms.CheckBox
        Me.CheckBox192 = New System.Windows.Forms.CheckBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox193 = New System.Windows.Forms.CheckBox
        Me.CheckBox194 = New System.Windows.Forms.CheckBox
        Me.CheckBox195 = New System.Windows.Forms.CheckBox
        Me.CheckBox196 = New System.Windows.Forms.CheckBox
        Me.CheckBox197 = New System.Windows.Forms.CheckBox
        Me.CheckBox198 = New System.Windows.Forms.CheckBox
        Me.CheckBox199 = New System.Windows.Forms.CheckBox
        Me.CheckBox200 = New System.Windows.Forms.CheckBox
        Me.CheckBox201 = New System.Windows.Forms.CheckBox
        Me.CheckBox202 = New System.Windows.Forms.CheckBox
        Me.CheckBox203 = New System.Windows.Forms.CheckBox
        Me.CheckBox204 = New System.Windows.Forms.CheckBox
        Me.CheckBox205 = New System.Windows.Forms.CheckBox
        Me.CheckBox206 = New System.Windows.Forms.CheckBox
        Me.CheckBox207 = New System.Windows.Forms.CheckBox
        Me.CheckBox208 = New System.Windows.Forms.CheckBox
        Me.CheckBox209 = New System.Windows.Forms.CheckBox
        Me.CheckBox210 = New System.Windows.Forms.CheckBox
        Me.CheckBox211 = New System.Windows.Forms.CheckBox
        Me.CheckBox212 = New System.Windows.Forms.CheckBox
        Me.CheckBox213 = New System.Windows.Forms.CheckBox
        Me.CheckBox214 = New System.Windows.Forms.CheckBox
        Me.CheckBox215 = New System.Windows.Forms.CheckBox
        Me.CheckBox216 = New System.Windows.Forms.CheckBox
        Me.CheckBox217 = New System.Windows.Forms.CheckBox
        Me.CheckBox218 = New System.Windows.Forms.CheckBox
        Me.CheckBox219 = New System.Windows.Forms.CheckBox
        Me.CheckBox220 = New System.Windows.Forms.CheckBox
        Me.CheckBox221 = New System.Windows.Forms.CheckBox
        Me.CheckBox222 = New System.Windows.Forms.CheckBox
        Me.CheckBox223 = New System.Windows.Forms.CheckBox
        Me.CheckBox224 = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBox225 = New System.Windows.Forms.CheckBox
        Me.CheckBox226 = New System.Windows.Forms.CheckBox
        Me.CheckBox227 = New System.Windows.Forms.CheckBox
        Me.CheckBox228 = New System.Windows.Forms.CheckBox
        Me.CheckBox229 = New System.Windows.Forms.CheckBox
        Me.CheckBox230 = New System.Windows.Forms.CheckBox
        Me.CheckBox231 = New System.Windows.Forms.CheckBox
        Me.CheckBox232 = New System.Windows.Forms.CheckBox
        Me.CheckBox233 = New System.Windows.Forms.CheckBox
        Me.CheckBox234 = New System.Windows.Forms.CheckBox
        Me.CheckBox235 = New System.Windows.Forms.CheckBox
        Me.CheckBox236 = New System.Windows.Forms.CheckBox
        Me.CheckBox237 = New System.Windows.Forms.CheckBox
        Me.CheckBox238 = New System.Windows.Forms.CheckBox
        Me.CheckBox239 = New System.Windows.Forms.CheckBox
        Me.CheckBox240 = New System.Windows.Forms.CheckBox
        Me.CheckBox241 = New System.Windows.Forms.CheckBox
        Me.CheckBox242 = New System.Windows.Forms.CheckBox
        Me.CheckBox243 = New System.Windows.Forms.CheckBox
        Me.CheckBox244 = New System.Windows.Forms.CheckBox
        Me.CheckBox245 = New System.Windows.Forms.CheckBox
        Me.CheckBox246 = New System.Windows.Forms.CheckBox
        Me.CheckBox247 = New System.Windows.Forms.CheckBox
        Me.CheckBox248 = New System.Windows.Forms.CheckBox
        Me.CheckBox249 = New System.Windows.Forms.CheckBox
        Me.CheckBox250 = New System.Windows.Forms.CheckBox
        Me.CheckBox251 = New System.Windows.Forms.CheckBox
        Me.CheckBox252 = New System.Windows.Forms.CheckBox
        Me.CheckBox253 = New System.Windows.Forms.CheckBox
        Me.CheckBox254 = New System.Windows.Forms.CheckBox
        Me.CheckBox255 = New System.Windows.Forms.CheckBox
        Me.CheckBox256 = New System.Windows.Forms.CheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CheckBox257 = New System.Windows.Forms.CheckBox
        Me.CheckBox258 = New System.Windows.Forms.CheckBox
        Me.CheckBox259 = New System.Windows.Forms.CheckBox
        Me.CheckBox260 = New System.Windows.Forms.CheckBox
        Me.CheckBox261 = New System.Windows.Forms.CheckBox
        Me.CheckBox262 = New System.Windows.Forms.CheckBox
        Me.CheckBox263 = New System.Windows.Forms.CheckBox
        Me.CheckBox264 = New System.Windows.Forms.CheckBox
        Me.CheckBox265 = New System.Windows.Forms.CheckBox
        Me.CheckBox266 = New System.Windows.Forms.CheckBox
        Me.CheckBox267 = New System.Windows.Forms.CheckBox
        Me.CheckBox268 = New System.Windows.Forms.CheckBox
        Me.CheckBox269 = New System.Windows.Forms.CheckBox
        Me.CheckBox270 = New System.Windows.Forms.CheckBox
        Me.CheckBox271 = New System.Windows.Forms.CheckBox
        Me.CheckBox272 = New System.Windows.Forms.CheckBox
        Me.CheckBox273 = New System.Windows.Forms.CheckBox
        Me.CheckBox274 = New System.Windows.Forms.CheckBox
        Me.CheckBox275 = New System.Windows.Forms.CheckBox
        Me.CheckBox276 = New System.Windows.Forms.CheckBox
        Me.CheckBox277 = New System.Windows.Forms.CheckBox
        Me.CheckBox278 = New System.Windows.Forms.CheckBox
        Me.CheckBox279 = New System.Windows.Forms.CheckBox
        Me.CheckBox280 = New System.Windows.Forms.CheckBox
        Me.CheckBox281 = New System.Windows.Forms.CheckBox
        Me.CheckBox282 = New System.Windows.Forms.CheckBox
        Me.CheckBox283 = New System.Windows.Forms.CheckBox
        Me.CheckBox284 = New System.Windows.Forms.CheckBox
        Me.CheckBox285 = New System.Windows.Forms.CheckBox
        Me.CheckBox286 = New System.Windows.Forms.CheckBox
        Me.CheckBox287 = New System.Windows.Forms.CheckBox
        Me.CheckBox288 = New System.Windows.Forms.CheckBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox289 = New System.Windows.Forms.CheckBox
        Me.CheckBox290 = New System.Windows.Forms.CheckBox
        Me.CheckBox291 = New System.Windows.Forms.CheckBox
        Me.CheckBox292 = New System.Windows.Forms.CheckBox
        Me.CheckBox293 = New System.Windows.Forms.CheckBox
        Me.CheckBox294 = New System.Windows.Forms.CheckBox
        Me.CheckBox295 = New System.Windows.Forms.CheckBox
        Me.CheckBox296 = New System.Windows.Forms.CheckBox
        Me.CheckBox297 = New System.Windows.Forms.CheckBox
        Me.CheckBox298 = New System.Windows.Forms.CheckBox
        Me.CheckBox299 = New System.Windows.Forms.CheckBox
        Me.CheckBox300 = New System.Windows.Forms.CheckBox
        Me.CheckBox301 = New System.Windows.Forms.CheckBox
        Me.CheckBox302 = New System.Windows.Forms.CheckBox
        Me.CheckBox303 = New System.Windows.Forms.CheckBox
        Me.CheckBox304 = New System.Windows.Forms.CheckBox
        Me.CheckBox305 = New System.Windows.Forms.CheckBox
        Me.CheckBox306 = New System.Windows.Forms.CheckBox
        Me.CheckBox307 = New System.Windows.Forms.CheckBox
        Me.CheckBox308 = New System.Windows.Forms.CheckBox
        Me.CheckBox309 = New System.Windows.Forms.CheckBox
        Me.CheckBox310 = New System.Windows.Forms.CheckBox
        Me.CheckBox311 = New System.Windows.Forms.CheckBox
        Me.CheckBox312 = New System.Windows.Forms.CheckBox
        Me.CheckBox313 = New System.Windows.Forms.CheckBox
        Me.CheckBox314 = New System.Windows.Forms.CheckBox
        Me.CheckBox315 = New System.Windows.Forms.CheckBox
        Me.CheckBox316 = New System.Windows.Forms.CheckBox
        Me.CheckBox317 = New System.Windows.Forms.CheckBox
        Me.CheckBox318 = New System.Windows.Forms.CheckBox
        Me.CheckBox319 = New System.Windows.Forms.CheckBox
        Me.CheckBox320 = New System.Windows.Forms.CheckBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.CheckBox321 = New System.Windows.Forms.CheckBox
        Me.CheckBox322 = New System.Windows.Forms.CheckBox
        Me.CheckBox323 = New System.Windows.Forms.CheckBox
        Me.CheckBox324 = New System.Windows.Forms.CheckBox
        Me.CheckBox325 = New System.Windows.Forms.CheckBox
        Me.CheckBox326 = New System.Windows.Forms.CheckBox
        Me.CheckBox327 = New System.Windows.Forms.CheckBox
        Me.CheckBox328 = New System.Windows.Forms.CheckBox
        Me.CheckBox329 = New System.Windows.Forms.CheckBox
        Me.CheckBox330 = New System.Windows.Forms.CheckBox
        Me.CheckBox331 = New System.Windows.Forms.CheckBox
        Me.CheckBox332 = New System.Windows.Forms.CheckBox
        Me.CheckBox333 = New System.Windows.Forms.CheckBox
        Me.CheckBox334 = New System.Windows.Forms.CheckBox
        Me.CheckBox335 = New System.Windows.Forms.CheckBox
        Me.CheckBox336 = New System.Windows.Forms.CheckBox
        Me.CheckBox337 = New System.Windows.Forms.CheckBox
        Me.CheckBox338 = New System.Windows.Forms.CheckBox
        Me.CheckBox339 = New System.Windows.Forms.CheckBox
        Me.CheckBox340 = New System.Windows.Forms.CheckBox
        Me.CheckBox341 = New System.Windows.Forms.CheckBox
        Me.CheckBox342 = New System.Windows.Forms.CheckBox
        Me.CheckBox343 = New System.Windows.Forms.CheckBox
        Me.CheckBox344 = New System.Windows.Forms.CheckBox
        Me.CheckBox345 = New System.Windows.Forms.CheckBox
        Me.CheckBox346 = New System.Windows.Forms.CheckBox
        Me.CheckBox347 = New System.Windows.Forms.CheckBox
        Me.CheckBox348 = New System.Windows.Forms.CheckBox
        Me.CheckBox349 = New System.Windows.Forms.CheckBox
        Me.CheckBox350 = New System.Windows.Forms.CheckBox
        Me.CheckBox351 = New System.Windows.Forms.CheckBox
        Me.CheckBox352 = New System.Windows.Forms.CheckBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.CheckBox353 = New System.Windows.Forms.CheckBox
        Me.CheckBox354 = New System.Windows.Forms.CheckBox
        Me.CheckBox355 = New System.Windows.Forms.CheckBox
        Me.CheckBox356 = New System.Windows.Forms.CheckBox
        Me.CheckBox357 = New System.Windows.Forms.CheckBox
        Me.CheckBox358 = New System.Windows.Forms.CheckBox
        Me.CheckBox359 = New System.Windows.Forms.CheckBox
        Me.CheckBox360 = New System.Windows.Forms.CheckBox
        Me.CheckBox361 = New System.Windows.Forms.CheckBox
        Me.CheckBox362 = New System.Windows.Forms.CheckBox
        Me.CheckBox363 = New System.Windows.Forms.CheckBox
        Me.CheckBox364 = New System.Windows.Forms.CheckBox
        Me.CheckBox365 = New System.Windows.Forms.CheckBox
        Me.CheckBox366 = New System.Windows.Forms.CheckBox
        Me.CheckBox367 = New System.Windows.Forms.CheckBox
        Me.CheckBox368 = New System.Windows.Forms.CheckBox
        Me.CheckBox369 = New System.Windows.Forms.CheckBox
        Me.CheckBox370 = New System.Windows.Forms.CheckBox
        Me.CheckBox371 = New System.Windows.Forms.CheckBox
        Me.CheckBox372 = New System.Windows.Forms.CheckBox
        Me.CheckBox373 = New System.Windows.Forms.CheckBox
        Me.CheckBox374 = New System.Windows.Forms.CheckBox
        Me.CheckBox375 = New System.Windows.Forms.CheckBox
        Me.CheckBox376 = New System.Windows.Forms.CheckBox
        Me.CheckBox377 = New System.Windows.Forms.CheckBox
        Me.CheckBox378 = New System.Windows.Forms.CheckBox
        Me.CheckBox379 = New System.Windows.Forms.CheckBox
        Me.CheckBox380 = New System.Windows.Forms.CheckBox
        Me.CheckBox381 = New System.Windows.Forms.CheckBox
        Me.CheckBox382 = New System.Windows.Forms.CheckBox
        Me.CheckBox383 = New System.Windows.Forms.CheckBox
        Me.CheckBox384 = New System.Windows.Forms.CheckBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.CheckBox385 = New System.Windows.Forms.CheckBox
        Me.CheckBox386 = New System.Windows.Forms.CheckBox
        Me.CheckBox387 = New System.Windows.Forms.CheckBox
        Me.CheckBox388 = New System.Windows.Forms.CheckBox
        Me.CheckBox389 = New System.Windows.Forms.CheckBox
        Me.CheckBox390 = New System.Windows.Forms.CheckBox
        Me.CheckBox391 = New System.Windows.Forms.CheckBox
        Me.CheckBox392 = New System.Windows.Forms.CheckBox
        Me.CheckBox393 = New System.Windows.Forms.CheckBox
        Me.CheckBox394 = New System.Windows.Forms.CheckBox
        Me.CheckBox395 = New System.Windows.Forms.CheckBox
        Me.CheckBox396 = New System.Windows.Forms.CheckBox
        Me.CheckBox397 = New System.Windows.Forms.CheckBox
        Me.CheckBox398 = New System.Windows.Forms.CheckBox
        Me.CheckBox399 = New System.Windows.Forms.CheckBox
        Me.CheckBox400 = New System.Windows.Forms.CheckBox
        Me.CheckBox401 = New System.Windows.Forms.CheckBox
        Me.CheckBox402 = New System.Windows.Forms.CheckBox
        Me.CheckBox403 = New System.Windows.Forms.CheckBox
        Me.CheckBox404 = New System.Windows.Forms.CheckBox
        Me.CheckBox405 = New System.Windows.Forms.CheckBox
        Me.CheckBox406 = New System.Windows.Forms.CheckBox
        Me.CheckBox407 = New System.Windows.Forms.CheckBox
        Me.CheckBox408 = New System.Windows.Forms.CheckBox
        Me.CheckBox409 = New System.Windows.Forms.CheckBox
        Me.CheckBox410 = New System.Windows.Forms.CheckBox
        Me.CheckBox411 = New System.Windows.Forms.CheckBox
        Me.CheckBox412 = New System.Windows.Forms.CheckBox
        Me.CheckBox413 = New System.Windows.Forms.CheckBox
        Me.CheckBox414 = New System.Windows.Forms.CheckBox
        Me.CheckBox415 = New System.Windows.Forms.CheckBox
        Me.CheckBox416 = New System.Windows.Forms.CheckBox
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.CheckBox417 = New System.Windows.Forms.CheckBox
        Me.CheckBox418 = New System.Windows.Forms.CheckBox
        Me.CheckBox419 = New System.Windows.Forms.CheckBox
        Me.CheckBox420 = New System.Windows.Forms.CheckBox
        Me.CheckBox421 = New System.Windows.Forms.CheckBox
        Me.CheckBox422 = New System.Windows.Forms.CheckBox
        Me.CheckBox423 = New System.Windows.Forms.CheckBox
        Me.CheckBox424 = New System.Windows.Forms.CheckBox
        Me.CheckBox425 = New System.Windows.Forms.CheckBox
        Me.CheckBox426 = New System.Windows.Forms.CheckBox
        Me.CheckBox427 = New System.Windows.Forms.CheckBox
        Me.CheckBox428 = New System.Windows.Forms.CheckBox
        Me.CheckBox429 = New System.Windows.Forms.CheckBox
        Me.CheckBox430 = New System.Windows.Forms.CheckBox
        Me.CheckBox431 = New System.Windows.Forms.CheckBox
        Me.CheckBox432 = New System.Windows.Forms.CheckBox
        Me.CheckBox433 = New System.Windows.Forms.CheckBox
        Me.CheckBox434 = New System.Windows.Forms.CheckBox
        Me.CheckBox435 = New System.Windows.Forms.CheckBox
        Me.CheckBox436 = New System.Windows.Forms.CheckBox
        Me.CheckBox437 = New System.Windows.Forms.CheckBox
        Me.CheckBox438 = New System.Windows.Forms.CheckBox
        Me.CheckBox439 = New System.Windows.Forms.CheckBox
        Me.CheckBox440 = New System.Windows.Forms.CheckBox
        Me.CheckBox441 = New System.Windows.Forms.CheckBox
        Me.CheckBox442 = New System.Windows.Forms.CheckBox
        Me.CheckBox443 = New System.Windows.Forms.CheckBox
        Me.CheckBox444 = New System.Windows.Forms.CheckBox
        Me.CheckBox445 = New System.Windows.Forms.CheckBox
        Me.CheckBox446 = New System.Windows.Forms.CheckBox
        Me.CheckBox447 = New System.Windows.Forms.CheckBox
        Me.CheckBox448 = New System.Windows.Forms.CheckBox
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.CheckBox449 = New System.Windows.Forms.CheckBox
        Me.CheckBox450 = New System.Windows.Forms.CheckBox
        Me.CheckBox451 = New System.Windows.Forms.CheckBox
        Me.CheckBox452 = New System.Windows.Forms.CheckBox
        Me.CheckBox453 = New System.Windows.Forms.CheckBox
        Me.CheckBox454 = New System.Windows.Forms.CheckBox
        Me.CheckBox455 = New System.Windows.Forms.CheckBox
        Me.CheckBox456 = New System.Windows.Forms.CheckBox
        Me.CheckBox457 = New System.Windows.Forms.CheckBox
        Me.CheckBox458 = New System.Windows.Forms.CheckBox
        Me.CheckBox459 = New System.Windows.Forms.CheckBox
        Me.CheckBox460 = New System.Windows.Forms.CheckBox
        Me.CheckBox461 = New System.Windows.Forms.CheckBox
        Me.CheckBox462 = New System.Windows.Forms.CheckBox
        Me.CheckBox463 = New System.Windows.Forms.CheckBox
        Me.CheckBox464 = New System.Windows.Forms.CheckBox
        Me.CheckBox465 = New System.Windows.Forms.CheckBox
        Me.CheckBox466 = New System.Windows.Forms.CheckBox
        Me.CheckBox467 = New System.Windows.Forms.CheckBox
        Me.CheckBox468 = New System.Windows.Forms.CheckBox
        Me.CheckBox469 = New System.Windows.Forms.CheckBox
        Me.CheckBox470 = New System.Windows.Forms.CheckBox
        Me.CheckBox471 = New System.Windows.Forms.CheckBox
        Me.CheckBox472 = New System.Windows.Forms.CheckBox
        Me.CheckBox473 = New System.Windows.Forms.CheckBox
        Me.CheckBox474 = New System.Windows.Forms.CheckBox
        Me.CheckBox475 = New System.Windows.Forms.CheckBox
        Me.CheckBox476 = New System.Windows.Forms.CheckBox
        Me.CheckBox477 = New System.Windows.Forms.CheckBox
        Me.CheckBox478 = New System.Windows.Forms.CheckBox
        Me.CheckBox479 = New System.Windows.Forms.CheckBox
        Me.CheckBox480 = New System.Windows.Forms.CheckBox
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.CheckBox481 = New System.Windows.Forms.CheckBox
        Me.CheckBox482 = New System.Windows.Forms.CheckBox
        Me.CheckBox483 = New System.Windows.Forms.CheckBox
        Me.CheckBox484 = New System.Windows.Forms.CheckBox
        Me.CheckBox485 = New System.Windows.Forms.CheckBox
        Me.CheckBox486 = New System.Windows.Forms.CheckBox
        Me.CheckBox487 = New System.Windows.Forms.CheckBox
        Me.CheckBox488 = New System.Windows.Forms.CheckBox
        Me.CheckBox489 = New System.Windows.Forms.CheckBox
        Me.CheckBox490 = New System.Windows.Forms.CheckBox
        Me.CheckBox491 = New System.Windows.Forms.CheckBox
        Me.CheckBox492 = New System.Windows.Forms.CheckBox
        Me.CheckBox493 = New System.Windows.Forms.CheckBox
        Me.CheckBox494 = New System.Windows.Forms.CheckBox
        Me.CheckBox495 = New System.Windows.Forms.CheckBox
        Me.CheckBox496 = New System.Windows.Forms.CheckBox
        Me.CheckBox497 = New System.Windows.Forms.CheckBox
        Me.CheckBox498 = New System.Windows.Forms.CheckBox
        Me.CheckBox499 = New System.Windows.Forms.CheckBox
        Me.CheckBox500 = New System.Windows.Forms.CheckBox
        Me.CheckBox501 = New System.Windows.Forms.CheckBox
        Me.CheckBox502 = New System.Windows.Forms.CheckBox
        Me.CheckBox503 = New System.Windows.Forms.CheckBox
        Me.CheckBox504 = New System.Windows.Forms.CheckBox
        Me.CheckBox505 = New System.Windows.Forms.CheckBox
        Me.CheckBox506 = New System.Windows.Forms.CheckBox
        Me.CheckBox507 = New System.Windows.Forms.CheckBox
        Me.CheckBox508 = New System.Windows.Forms.CheckBox
        Me.CheckBox509 = New System.Windows.Forms.CheckBox
        Me.CheckBox510 = New System.Windows.Forms.CheckBox
        Me.CheckBox511 = New System.Windows.Forms.CheckBox
        Me.CheckBox512 = New System.Windows.Forms.CheckBox
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.CheckBox513 = New System.Windows.Forms.CheckBox
        Me.CheckBox514 = New System.Windows.Forms.CheckBox
        Me.CheckBox515 = New System.Windows.Forms.CheckBox
        Me.CheckBox516 = New System.Windows.Forms.CheckBox
        Me.CheckBox517 = New System.Windows.Forms.CheckBox
        Me.CheckBox518 = New System.Windows.Forms.CheckBox
        Me.CheckBox519 = New System.Windows.Forms.CheckBox
        Me.CheckBox520 = New System.Windows.Forms.CheckBox
        Me.CheckBox521 = New System.Windows.Forms.CheckBox
        Me.CheckBox522 = New System.Windows.Forms.CheckBox
        Me.CheckBox523 = New System.Windows.Forms.CheckBox
        Me.CheckBox524 = New System.Windows.Forms.CheckBox
        Me.CheckBox525 = New System.Windows.Forms.CheckBox
        Me.CheckBox526 = New System.Windows.Forms.CheckBox
        Me.CheckBox527 = New System.Windows.Forms.CheckBox
        Me.CheckBox528 = New System.Windows.Forms.CheckBox
        Me.CheckBox529 = New System.Windows.Forms.CheckBox
        Me.CheckBox530 = New System.Windows.Forms.CheckBox
        Me.CheckBox531 = New System.Windows.Forms.CheckBox
        Me.CheckBox532 = New System.Windows.Forms.CheckBox
        Me.CheckBox533 = New System.Windows.Forms.CheckBox
        Me.CheckBox534 = New System.Windows.Forms.CheckBox
        Me.CheckBox535 = New System.Windows.Forms.CheckBox
        Me.CheckBox536 = New System.Windows.Forms.CheckBox
        Me.CheckBox537 = New System.Windows.Forms.CheckBox
        Me.CheckBox538 = New System.Windows.Forms.CheckBox
        Me.CheckBox539 = New System.Windows.Forms.CheckBox
        Me.CheckBox540 = New System.Windows.Forms.CheckBox
        Me.CheckBox541 = New System.Windows.Forms.CheckBox
        Me.CheckBox542 = New System.Windows.Forms.CheckBox
        Me.CheckBox543 = New System.Windows.Forms.CheckBox
        Me.CheckBox544 = New System.Windows.Forms.CheckBox
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.CheckBox545 = New System.Windows.Forms.CheckBox
        Me.CheckBox546 = New System.Windows.Forms.CheckBox
        Me.CheckBox547 = New System.Windows.Forms.CheckBox
        Me.CheckBox548 = New System.Windows.Forms.CheckBox
        Me.CheckBox549 = New System.Windows.Forms.CheckBox
        Me.CheckBox550 = New System.Windows.Forms.CheckBox
        Me.CheckBox551 = New System.Windows.Forms.CheckBox
        Me.CheckBox552 = New System.Windows.Forms.CheckBox
        Me.CheckBox553 = New System.Windows.Forms.CheckBox
        Me.CheckBox554 = New System.Windows.Forms.CheckBox
        Me.CheckBox555 = New System.Windows.Forms.CheckBox
        Me.CheckBox556 = New System.Windows.Forms.CheckBox
        Me.CheckBox557 = New System.Windows.Forms.CheckBox
        Me.CheckBox558 = New System.Windows.Forms.CheckBox
        Me.CheckBox559 = New System.Windows.Forms.CheckBox
        Me.CheckBox560 = New System.Windows.Forms.CheckBox
        Me.CheckBox561 = New System.Windows.Forms.CheckBox
        Me.CheckBox562 = New System.Windows.Forms.CheckBox
        Me.CheckBox563 = New System.Windows.Forms.CheckBox
        Me.CheckBox564 = New System.Windows.Forms.CheckBox
        Me.CheckBox565 = New System.Windows.Forms.CheckBox
        Me.CheckBox566 = New System.Windows.Forms.CheckBox
        Me.CheckBox567 = New System.Windows.Forms.CheckBox
        Me.CheckBox568 = New System.Windows.Forms.CheckBox
        Me.CheckBox569 = New System.Windows.Forms.CheckBox
        Me.CheckBox570 = New System.Windows.Forms.CheckBox
        Me.CheckBox571 = New System.Windows.Forms.CheckBox
        Me.CheckBox572 = New System.Windows.Forms.CheckBox
        Me.CheckBox573 = New System.Windows.Forms.CheckBox
        Me.CheckBox574 = New System.Windows.Forms.CheckBox
        Me.CheckBox575 = New System.Windows.Forms.CheckBox
        Me.CheckBox576 = New System.Windows.Forms.CheckBox
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.CheckBox577 = New System.Windows.Forms.CheckBox
        Me.CheckBox578 = New System.Windows.Forms.CheckBox
        Me.CheckBox579 = New System.Windows.Forms.CheckBox
        Me.CheckBox580 = New System.Windows.Forms.CheckBox
        Me.CheckBox581 = New System.Windows.Forms.CheckBox
        Me.CheckBox582 = New System.Windows.Forms.CheckBox
        Me.CheckBox583 = New System.Windows.Forms.CheckBox
        Me.CheckBox584 = New System.Windows.Forms.CheckBox
        Me.CheckBox585 = New System.Windows.Forms.CheckBox
        Me.CheckBox586 = New System.Windows.Forms.CheckBox
        Me.CheckBox587 = New System.Windows.Forms.CheckBox
        Me.CheckBox588 = New System.Windows.Forms.CheckBox
        Me.CheckBox589 = New System.Windows.Forms.CheckBox
        Me.CheckBox590 = New System.Windows.Forms.CheckBox
        Me.CheckBox591 = New System.Windows.Forms.CheckBox
        Me.CheckBox592 = New System.Windows.Forms.CheckBox
        Me.CheckBox593 = New System.Windows.Forms.CheckBox
        Me.CheckBox594 = New System.Windows.Forms.CheckBox
        Me.CheckBox595 = New System.Windows.Forms.CheckBox
        Me.CheckBox596 = New System.Windows.Forms.CheckBox
        Me.CheckBox597 = New System.Windows.Forms.CheckBox
        Me.CheckBox598 = New System.Windows.Forms.CheckBox
        Me.CheckBox599 = New System.Windows.Forms.CheckBox
        Me.CheckBox600 = New System.Windows.Forms.CheckBox
        Me.CheckBox601 = New System.Windows.Forms.CheckBox
        Me.CheckBox602 = New System.Windows.Forms.CheckBox
        Me.CheckBox603 = New System.Windows.Forms.CheckBox
        Me.CheckBox604 = New System.Windows.Forms.CheckBox
        Me.CheckBox605 = New System.Windows.Forms.CheckBox
        Me.CheckBox606 = New System.Windows.Forms.CheckBox
        Me.CheckBox607 = New System.Windows.Forms.CheckBox
        Me.CheckBox608 = New System.Windows.Forms.CheckBox
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.CheckBox609 = New System.Windows.Forms.CheckBox
        Me.CheckBox610 = New System.Windows.Forms.CheckBox
        Me.CheckBox611 = New System.Windows.Forms.CheckBox
        Me.CheckBox612 = New System.Windows.Forms.CheckBox
        Me.CheckBox613 = New System.Windows.Forms.CheckBox
        Me.CheckBox614 = New System.Windows.Forms.CheckBox
        Me.CheckBox615 = New System.Windows.Forms.CheckBox
        Me.CheckBox616 = New System.Windows.Forms.CheckBox
        Me.CheckBox617 = New System.Windows.Forms.CheckBox
        Me.CheckBox618 = New System.Windows.Forms.CheckBox
        Me.CheckBox619 = New System.Windows.Forms.CheckBox
        Me.CheckBox620 = New System.Windows.Forms.CheckBox
        Me.CheckBox621 = New System.Windows.Forms.CheckBox
        Me.CheckBox622 = New System.Windows.Forms.CheckBox
        Me.CheckBox623 = New System.Windows.Forms.CheckBox
        Me.CheckBox624 = New System.Windows.Forms.CheckBox
        Me.CheckBox625 = New System.Windows.Forms.CheckBox
        Me.CheckBox626 = New System.Windows.Forms.CheckBox
        Me.CheckBox627 = New System.Windows.Forms.CheckBox
        Me.CheckBox628 = New System.Windows.Forms.CheckBox
        Me.CheckBox629 = New System.Windows.Forms.CheckBox
        Me.CheckBox630 = New System.Windows.Forms.CheckBox
        Me.CheckBox631 = New System.Windows.Forms.CheckBox
        Me.CheckBox632 = New System.Windows.Forms.CheckBox
        Me.CheckBox633 = New System.Windows.Forms.CheckBox
        Me.CheckBox634 = New System.Windows.Forms.CheckBox
        Me.CheckBox635 = New System.Windows.Forms.CheckBox
        Me.CheckBox636 = New System.Windows.Forms.CheckBox
        Me.CheckBox637 = New System.Windows.Forms.CheckBox
        Me.CheckBox638 = New System.Windows.Forms.CheckBox
        Me.CheckBox639 = New System.Windows.Forms.CheckBox
        Me.CheckBox640 = New System.Windows.Forms.CheckBox
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.CheckBox641 = New System.Windows.Forms.CheckBox
        Me.CheckBox642 = New System.Windows.Forms.CheckBox
        Me.CheckBox643 = New System.Windows.Forms.CheckBox
        Me.CheckBox644 = New System.Windows.Forms.CheckBox
        Me.CheckBox645 = New System.Windows.Forms.CheckBox
        Me.CheckBox646 = New System.Windows.Forms.CheckBox
        Me.CheckBox647 = New System.Windows.Forms.CheckBox
        Me.CheckBox648 = New System.Windows.Forms.CheckBox
        Me.CheckBox649 = New System.Windows.Forms.CheckBox
        Me.CheckBox650 = New System.Windows.Forms.CheckBox
        Me.CheckBox651 = New System.Windows.Forms.CheckBox
        Me.CheckBox652 = New System.Windows.Forms.CheckBox
        Me.CheckBox653 = New System.Windows.Forms.CheckBox
        Me.CheckBox654 = New System.Windows.Forms.CheckBox
        Me.CheckBox655 = New System.Windows.Forms.CheckBox
        Me.CheckBox656 = New System.Windows.Forms.CheckBox
        Me.CheckBox657 = New System.Windows.Forms.CheckBox
        Me.CheckBox658 = New System.Windows.Forms.CheckBox
        Me.CheckBox659 = New System.Windows.Forms.CheckBox
        Me.CheckBox660 = New System.Windows.Forms.CheckBox
        Me.CheckBox661 = New System.Windows.Forms.CheckBox
        Me.CheckBox662 = New System.Windows.Forms.CheckBox
        Me.CheckBox663 = New System.Windows.Forms.CheckBox
        Me.CheckBox664 = New System.Windows.Forms.CheckBox
        Me.CheckBox665 = New System.Windows.Forms.CheckBox
        Me.CheckBox666 = New System.Windows.Forms.CheckBox
        Me.CheckBox667 = New System.Windows.Forms.CheckBox
        Me.CheckBox668 = New System.Windows.Forms.CheckBox
        Me.CheckBox669 = New System.Windows.Forms.CheckBox
        Me.CheckBox670 = New System.Windows.Forms.CheckBox
        Me.CheckBox671 = New System.Windows.Forms.CheckBox
        Me.CheckBox672 = New System.Windows.Forms.CheckBox
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.CheckBox673 = New System.Windows.Forms.CheckBox
        Me.CheckBox674 = New System.Windows.Forms.CheckBox
        Me.CheckBox675 = New System.Windows.Forms.CheckBox
        Me.CheckBox676 = New System.Windows.Forms.CheckBox
        Me.CheckBox677 = New System.Windows.Forms.CheckBox
        Me.CheckBox678 = New System.Windows.Forms.CheckBox
        Me.CheckBox679 = New System.Windows.Forms.CheckBox
        Me.CheckBox680 = New System.Windows.Forms.CheckBox
        Me.CheckBox681 = New System.Windows.Forms.CheckBox
        Me.CheckBox682 = New System.Windows.Forms.CheckBox
        Me.CheckBox683 = New System.Windows.Forms.CheckBox
        Me.CheckBox684 = New System.Windows.Forms.CheckBox
        Me.CheckBox685 = New System.Windows.Forms.CheckBox
        Me.CheckBox686 = New System.Windows.Forms.CheckBox
        Me.CheckBox687 = New System.Windows.Forms.CheckBox
        Me.CheckBox688 = New System.Windows.Forms.CheckBox
        Me.CheckBox689 = New System.Windows.Forms.CheckBox
        Me.CheckBox690 = New System.Windows.Forms.CheckBox
        Me.CheckBox691 = New System.Windows.Forms.CheckBox
        Me.CheckBox692 = New System.Windows.Forms.CheckBox
        Me.CheckBox693 = New System.Windows.Forms.CheckBox
        Me.CheckBox694 = New System.Windows.Forms.CheckBox
        Me.CheckBox695 = New System.Windows.Forms.CheckBox
        Me.CheckBox696 = New System.Windows.Forms.CheckBox
        Me.CheckBox697 = New System.Windows.Forms.CheckBox
        Me.CheckBox698 = New System.Windows.Forms.CheckBox
        Me.CheckBox699 = New System.Windows.Forms.CheckBox
        Me.CheckBox700 = New System.Windows.Forms.CheckBox
        Me.CheckBox701 = New System.Windows.Forms.CheckBox
        Me.CheckBox702 = New System.Windows.Forms.CheckBox
        Me.CheckBox703 = New System.Windows.Forms.CheckBox
        Me.CheckBox704 = New System.Windows.Forms.CheckBox
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.CheckBox705 = New System.Windows.Forms.CheckBox
        Me.CheckBox707 = New System.Windows.Forms.CheckBox
        Me.CheckBox709 = New System.Windows.Forms.CheckBox
        Me.CheckBox711 = New System.Windows.Forms.CheckBox
        Me.CheckBox713 = New System.Windows.Forms.CheckBox
        Me.CheckBox715 = New System.Windows.Forms.CheckBox
        Me.CheckBox717 = New System.Windows.Forms.CheckBox
        Me.CheckBox719 = New System.Windows.Forms.CheckBox
        Me.CheckBox720 = New System.Windows.Forms.CheckBox
        Me.CheckBox724 = New System.Windows.Forms.CheckBox
        Me.CheckBox726 = New System.Windows.Forms.CheckBox
        Me.CheckBox728 = New System.Windows.Forms.CheckBox
        Me.CheckBox730 = New System.Windows.Forms.CheckBox
        Me.CheckBox732 = New System.Windows.Forms.CheckBox
        Me.CheckBox734 = New System.Windows.Forms.CheckBox
        Me.CheckBox736 = New System.Windows.Forms.CheckBox
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.CheckBox769 = New System.Windows.Forms.CheckBox
        Me.CheckBox770 = New System.Windows.Forms.CheckBox
        Me.CheckBox771 = New System.Windows.Forms.CheckBox
        Me.CheckBox772 = New System.Windows.Forms.CheckBox
        Me.CheckBox773 = New System.Windows.Forms.CheckBox
        Me.CheckBox774 = New System.Windows.Forms.CheckBox
        Me.CheckBox775 = New System.Windows.Forms.CheckBox
        Me.CheckBox776 = New System.Windows.Forms.CheckBox
        Me.CheckBox777 = New System.Windows.Forms.CheckBox
        Me.CheckBox778 = New System.Windows.Forms.CheckBox
        Me.CheckBox779 = New System.Windows.Forms.CheckBox
        Me.CheckBox780 = New System.Windows.Forms.CheckBox
        Me.CheckBox781 = New System.Windows.Forms.CheckBox
        Me.CheckBox782 = New System.Windows.Forms.CheckBox
        Me.CheckBox783 = New System.Windows.Forms.CheckBox
        Me.CheckBox784 = New System.Windows.Forms.CheckBox
        Me.CheckBox737 = New System.Windows.Forms.CheckBox
        Me.CheckBox738 = New System.Windows.Forms.CheckBox
        Me.CheckBox739 = New System.Windows.Forms.CheckBox
        Me.CheckBox740 = New System.Windows.Forms.CheckBox
        Me.CheckBox741 = New System.Windows.Forms.CheckBox
        Me.CheckBox742 = New System.Windows.Forms.CheckBox
        Me.CheckBox743 = New System.Windows.Forms.CheckBox
        Me.CheckBox744 = New System.Windows.Forms.CheckBox
        Me.CheckBox745 = New System.Windows.Forms.CheckBox
        Me.CheckBox746 = New System.Windows.Forms.CheckBox
        Me.CheckBox747 = New System.Windows.Forms.CheckBox
        Me.CheckBox748 = New System.Windows.Forms.CheckBox
        Me.CheckBox749 = New System.Windows.Forms.CheckBox
        Me.CheckBox750 = New System.Windows.Forms.CheckBox
        Me.CheckBox751 = New System.Windows.Forms.CheckBox
        Me.CheckBox752 = New System.Windows.Forms.CheckBox
        Me.CheckBox753 = New System.Windows.Forms.CheckBox
        Me.CheckBox754 = New System.Windows.Forms.CheckBox
        Me.CheckBox755 = New System.Windows.Forms.CheckBox
        Me.CheckBox756 = New System.Windows.Forms.CheckBox
        Me.CheckBox757 = New System.Windows.Forms.CheckBox
        Me.CheckBox758 = New System.Windows.Forms.CheckBox
        Me.CheckBox759 = New System.Windows.Forms.CheckBox
        Me.CheckBox760 = New System.Windows.Forms.CheckBox
        Me.CheckBox761 = New System.Windows.Forms.CheckBox
        Me.CheckBox762 = New System.Windows.Forms.CheckBox
        Me.CheckBox763 = New System.Windows.Forms.CheckBox
        Me.CheckBox764 = New System.Windows.Forms.CheckBox
        Me.CheckBox765 = New System.Windows.Forms.CheckBox
        Me.CheckBox766 = New System.Windows.Forms.CheckBox
        Me.CheckBox767 = New System.Windows.Forms.CheckBox
        Me.CheckBox768 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.Add(Me.TabPage19)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Controls.Add(Me.TabPage22)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(10, 6)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(873, 570)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(865, 526)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Tag = "2"
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox31)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox32)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.CheckBox30)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox26)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox27)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox28)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox29)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox18)
        Me.GroupBox1.Controls.Add(Me.CheckBox17)
        Me.GroupBox1.Controls.Add(Me.CheckBox19)
        Me.GroupBox1.Controls.Add(Me.CheckBox16)
        Me.GroupBox1.Controls.Add(Me.CheckBox20)
        Me.GroupBox1.Controls.Add(Me.CheckBox15)
        Me.GroupBox1.Controls.Add(Me.CheckBox21)
        Me.GroupBox1.Controls.Add(Me.CheckBox14)
        Me.GroupBox1.Controls.Add(Me.CheckBox22)
        Me.GroupBox1.Controls.Add(Me.CheckBox13)
        Me.GroupBox1.Controls.Add(Me.CheckBox23)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Controls.Add(Me.CheckBox24)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox25)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Location = New System.Drawing.Point(111, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 399)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleDescription = "0"
        Me.CheckBox1.AccessibleName = "0"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 100
        Me.CheckBox1.Tag = " "
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AccessibleDescription = "3"
        Me.CheckBox31.AccessibleName = "6"
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox31.Location = New System.Drawing.Point(331, 344)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox31.TabIndex = 107
        Me.CheckBox31.Tag = " "
        Me.CheckBox31.Text = " "
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleDescription = "1"
        Me.CheckBox9.AccessibleName = "0"
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(22, 206)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox9.TabIndex = 76
        Me.CheckBox9.Tag = " "
        Me.CheckBox9.Text = " "
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AccessibleDescription = "3"
        Me.CheckBox32.AccessibleName = "7"
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox32.Location = New System.Drawing.Point(331, 367)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox32.TabIndex = 106
        Me.CheckBox32.Tag = " "
        Me.CheckBox32.Text = " "
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleDescription = "0"
        Me.CheckBox8.AccessibleName = "7"
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(22, 183)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox8.TabIndex = 77
        Me.CheckBox8.Tag = " "
        Me.CheckBox8.Text = " "
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AccessibleDescription = "3"
        Me.CheckBox30.AccessibleName = "5"
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox30.Location = New System.Drawing.Point(331, 321)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox30.TabIndex = 105
        Me.CheckBox30.Tag = " "
        Me.CheckBox30.Text = " "
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleDescription = "0"
        Me.CheckBox7.AccessibleName = "6"
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(22, 160)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox7.TabIndex = 78
        Me.CheckBox7.Tag = " "
        Me.CheckBox7.Text = " "
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AccessibleDescription = "3"
        Me.CheckBox26.AccessibleName = "1"
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox26.Location = New System.Drawing.Point(331, 229)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 104
        Me.CheckBox26.Tag = " "
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleDescription = "0"
        Me.CheckBox6.AccessibleName = "5"
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(22, 137)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox6.TabIndex = 79
        Me.CheckBox6.Tag = " "
        Me.CheckBox6.Text = " "
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AccessibleDescription = "3"
        Me.CheckBox27.AccessibleName = "2"
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox27.Location = New System.Drawing.Point(331, 252)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(29, 17)
        Me.CheckBox27.TabIndex = 103
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()

    End Sub
End Class
