Namespace _8085_Simulator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Main2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Main1 = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.TextBox203 = New System.Windows.Forms.TextBox()
        Me.TextBox204 = New System.Windows.Forms.TextBox()
        Me.TextBox205 = New System.Windows.Forms.TextBox()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.TextBox210 = New System.Windows.Forms.TextBox()
        Me.TextBox211 = New System.Windows.Forms.TextBox()
        Me.TextBox212 = New System.Windows.Forms.TextBox()
        Me.TextBox213 = New System.Windows.Forms.TextBox()
        Me.TextBox214 = New System.Windows.Forms.TextBox()
        Me.TextBox215 = New System.Windows.Forms.TextBox()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.TextBox217 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.TextBox219 = New System.Windows.Forms.TextBox()
        Me.TextBox220 = New System.Windows.Forms.TextBox()
        Me.TextBox221 = New System.Windows.Forms.TextBox()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.TextBox224 = New System.Windows.Forms.TextBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.TextBox226 = New System.Windows.Forms.TextBox()
        Me.TextBox227 = New System.Windows.Forms.TextBox()
        Me.TextBox228 = New System.Windows.Forms.TextBox()
        Me.TextBox229 = New System.Windows.Forms.TextBox()
        Me.TextBox230 = New System.Windows.Forms.TextBox()
        Me.TextBox231 = New System.Windows.Forms.TextBox()
        Me.TextBox232 = New System.Windows.Forms.TextBox()
        Me.TextBox233 = New System.Windows.Forms.TextBox()
        Me.TextBox234 = New System.Windows.Forms.TextBox()
        Me.TextBox235 = New System.Windows.Forms.TextBox()
        Me.TextBox236 = New System.Windows.Forms.TextBox()
        Me.TextBox237 = New System.Windows.Forms.TextBox()
        Me.TextBox238 = New System.Windows.Forms.TextBox()
        Me.TextBox239 = New System.Windows.Forms.TextBox()
        Me.TextBox240 = New System.Windows.Forms.TextBox()
        Me.TextBox241 = New System.Windows.Forms.TextBox()
        Me.TextBox242 = New System.Windows.Forms.TextBox()
        Me.TextBox243 = New System.Windows.Forms.TextBox()
        Me.TextBox244 = New System.Windows.Forms.TextBox()
        Me.TextBox245 = New System.Windows.Forms.TextBox()
        Me.TextBox246 = New System.Windows.Forms.TextBox()
        Me.TextBox247 = New System.Windows.Forms.TextBox()
        Me.TextBox248 = New System.Windows.Forms.TextBox()
        Me.TextBox249 = New System.Windows.Forms.TextBox()
        Me.TextBox250 = New System.Windows.Forms.TextBox()
        Me.TextBox251 = New System.Windows.Forms.TextBox()
        Me.TextBox252 = New System.Windows.Forms.TextBox()
        Me.TextBox253 = New System.Windows.Forms.TextBox()
        Me.TextBox254 = New System.Windows.Forms.TextBox()
        Me.TextBox255 = New System.Windows.Forms.TextBox()
        Me.TextBox256 = New System.Windows.Forms.TextBox()
        Me.TextBox257 = New System.Windows.Forms.TextBox()
        Me.TextBox258 = New System.Windows.Forms.TextBox()
        Me.TextBox259 = New System.Windows.Forms.TextBox()
        Me.TextBox260 = New System.Windows.Forms.TextBox()
        Me.TextBox261 = New System.Windows.Forms.TextBox()
        Me.TextBox262 = New System.Windows.Forms.TextBox()
        Me.TextBox263 = New System.Windows.Forms.TextBox()
        Me.TextBox264 = New System.Windows.Forms.TextBox()
        Me.TextBox265 = New System.Windows.Forms.TextBox()
        Me.TextBox266 = New System.Windows.Forms.TextBox()
        Me.TextBox267 = New System.Windows.Forms.TextBox()
        Me.TextBox268 = New System.Windows.Forms.TextBox()
        Me.TextBox269 = New System.Windows.Forms.TextBox()
        Me.TextBox270 = New System.Windows.Forms.TextBox()
        Me.TextBox271 = New System.Windows.Forms.TextBox()
        Me.TextBox272 = New System.Windows.Forms.TextBox()
        Me.TextBox273 = New System.Windows.Forms.TextBox()
        Me.TextBox274 = New System.Windows.Forms.TextBox()
        Me.TextBox275 = New System.Windows.Forms.TextBox()
        Me.TextBox276 = New System.Windows.Forms.TextBox()
        Me.TextBox277 = New System.Windows.Forms.TextBox()
        Me.TextBox278 = New System.Windows.Forms.TextBox()
        Me.TextBox279 = New System.Windows.Forms.TextBox()
        Me.TextBox280 = New System.Windows.Forms.TextBox()
        Me.TextBox281 = New System.Windows.Forms.TextBox()
        Me.TextBox282 = New System.Windows.Forms.TextBox()
        Me.TextBox283 = New System.Windows.Forms.TextBox()
        Me.TextBox284 = New System.Windows.Forms.TextBox()
        Me.TextBox285 = New System.Windows.Forms.TextBox()
        Me.TextBox286 = New System.Windows.Forms.TextBox()
        Me.TextBox287 = New System.Windows.Forms.TextBox()
        Me.TextBox288 = New System.Windows.Forms.TextBox()
        Me.TextBox289 = New System.Windows.Forms.TextBox()
        Me.TextBox290 = New System.Windows.Forms.TextBox()
        Me.TextBox291 = New System.Windows.Forms.TextBox()
        Me.TextBox292 = New System.Windows.Forms.TextBox()
        Me.TextBox293 = New System.Windows.Forms.TextBox()
        Me.TextBox294 = New System.Windows.Forms.TextBox()
        Me.TextBox295 = New System.Windows.Forms.TextBox()
        Me.TextBox296 = New System.Windows.Forms.TextBox()
        Me.TextBox297 = New System.Windows.Forms.TextBox()
        Me.TextBox298 = New System.Windows.Forms.TextBox()
        Me.TextBox299 = New System.Windows.Forms.TextBox()
        Me.TextBox300 = New System.Windows.Forms.TextBox()
        Me.TextBox301 = New System.Windows.Forms.TextBox()
        Me.TextBox302 = New System.Windows.Forms.TextBox()
        Me.TextBox303 = New System.Windows.Forms.TextBox()
        Me.TextBox304 = New System.Windows.Forms.TextBox()
        Me.TextBox305 = New System.Windows.Forms.TextBox()
        Me.TextBox306 = New System.Windows.Forms.TextBox()
        Me.TextBox307 = New System.Windows.Forms.TextBox()
        Me.TextBox308 = New System.Windows.Forms.TextBox()
        Me.TextBox309 = New System.Windows.Forms.TextBox()
        Me.TextBox310 = New System.Windows.Forms.TextBox()
        Me.TextBox311 = New System.Windows.Forms.TextBox()
        Me.TextBox312 = New System.Windows.Forms.TextBox()
        Me.TextBox313 = New System.Windows.Forms.TextBox()
        Me.TextBox314 = New System.Windows.Forms.TextBox()
        Me.TextBox315 = New System.Windows.Forms.TextBox()
        Me.TextBox316 = New System.Windows.Forms.TextBox()
        Me.TextBox317 = New System.Windows.Forms.TextBox()
        Me.TextBox318 = New System.Windows.Forms.TextBox()
        Me.TextBox319 = New System.Windows.Forms.TextBox()
        Me.TextBox320 = New System.Windows.Forms.TextBox()
        Me.TextBox321 = New System.Windows.Forms.TextBox()
        Me.TextBox322 = New System.Windows.Forms.TextBox()
        Me.TextBox323 = New System.Windows.Forms.TextBox()
        Me.TextBox324 = New System.Windows.Forms.TextBox()
        Me.TextBox325 = New System.Windows.Forms.TextBox()
        Me.TextBox326 = New System.Windows.Forms.TextBox()
        Me.TextBox327 = New System.Windows.Forms.TextBox()
        Me.TextBox328 = New System.Windows.Forms.TextBox()
        Me.TextBox329 = New System.Windows.Forms.TextBox()
        Me.TextBox330 = New System.Windows.Forms.TextBox()
        Me.TextBox331 = New System.Windows.Forms.TextBox()
        Me.TextBox332 = New System.Windows.Forms.TextBox()
        Me.TextBox333 = New System.Windows.Forms.TextBox()
        Me.TextBox334 = New System.Windows.Forms.TextBox()
        Me.TextBox335 = New System.Windows.Forms.TextBox()
        Me.TextBox336 = New System.Windows.Forms.TextBox()
        Me.TextBox337 = New System.Windows.Forms.TextBox()
        Me.TextBox338 = New System.Windows.Forms.TextBox()
        Me.TextBox339 = New System.Windows.Forms.TextBox()
        Me.TextBox340 = New System.Windows.Forms.TextBox()
        Me.TextBox341 = New System.Windows.Forms.TextBox()
        Me.TextBox342 = New System.Windows.Forms.TextBox()
        Me.TextBox343 = New System.Windows.Forms.TextBox()
        Me.TextBox344 = New System.Windows.Forms.TextBox()
        Me.TextBox345 = New System.Windows.Forms.TextBox()
        Me.TextBox346 = New System.Windows.Forms.TextBox()
        Me.TextBox347 = New System.Windows.Forms.TextBox()
        Me.TextBox348 = New System.Windows.Forms.TextBox()
        Me.TextBox349 = New System.Windows.Forms.TextBox()
        Me.TextBox350 = New System.Windows.Forms.TextBox()
        Me.TextBox351 = New System.Windows.Forms.TextBox()
        Me.TextBox352 = New System.Windows.Forms.TextBox()
        Me.TextBox353 = New System.Windows.Forms.TextBox()
        Me.TextBox354 = New System.Windows.Forms.TextBox()
        Me.TextBox355 = New System.Windows.Forms.TextBox()
        Me.TextBox356 = New System.Windows.Forms.TextBox()
        Me.TextBox357 = New System.Windows.Forms.TextBox()
        Me.TextBox358 = New System.Windows.Forms.TextBox()
        Me.TextBox359 = New System.Windows.Forms.TextBox()
        Me.TextBox360 = New System.Windows.Forms.TextBox()
        Me.TextBox361 = New System.Windows.Forms.TextBox()
        Me.TextBox362 = New System.Windows.Forms.TextBox()
        Me.TextBox363 = New System.Windows.Forms.TextBox()
        Me.TextBox364 = New System.Windows.Forms.TextBox()
        Me.TextBox365 = New System.Windows.Forms.TextBox()
        Me.TextBox366 = New System.Windows.Forms.TextBox()
        Me.TextBox367 = New System.Windows.Forms.TextBox()
        Me.TextBox368 = New System.Windows.Forms.TextBox()
        Me.TextBox369 = New System.Windows.Forms.TextBox()
        Me.TextBox370 = New System.Windows.Forms.TextBox()
        Me.TextBox371 = New System.Windows.Forms.TextBox()
        Me.TextBox372 = New System.Windows.Forms.TextBox()
        Me.TextBox373 = New System.Windows.Forms.TextBox()
        Me.TextBox374 = New System.Windows.Forms.TextBox()
        Me.TextBox375 = New System.Windows.Forms.TextBox()
        Me.TextBox376 = New System.Windows.Forms.TextBox()
        Me.TextBox377 = New System.Windows.Forms.TextBox()
        Me.TextBox378 = New System.Windows.Forms.TextBox()
        Me.TextBox379 = New System.Windows.Forms.TextBox()
        Me.TextBox380 = New System.Windows.Forms.TextBox()
        Me.TextBox381 = New System.Windows.Forms.TextBox()
        Me.TextBox382 = New System.Windows.Forms.TextBox()
        Me.TextBox383 = New System.Windows.Forms.TextBox()
        Me.TextBox384 = New System.Windows.Forms.TextBox()
        Me.TextBox385 = New System.Windows.Forms.TextBox()
        Me.TextBox386 = New System.Windows.Forms.TextBox()
        Me.TextBox387 = New System.Windows.Forms.TextBox()
        Me.TextBox388 = New System.Windows.Forms.TextBox()
        Me.TextBox389 = New System.Windows.Forms.TextBox()
        Me.TextBox390 = New System.Windows.Forms.TextBox()
        Me.TextBox391 = New System.Windows.Forms.TextBox()
        Me.TextBox392 = New System.Windows.Forms.TextBox()
        Me.TextBox393 = New System.Windows.Forms.TextBox()
        Me.TextBox394 = New System.Windows.Forms.TextBox()
        Me.TextBox395 = New System.Windows.Forms.TextBox()
        Me.TextBox396 = New System.Windows.Forms.TextBox()
        Me.TextBox397 = New System.Windows.Forms.TextBox()
        Me.TextBox398 = New System.Windows.Forms.TextBox()
        Me.TextBox399 = New System.Windows.Forms.TextBox()
        Me.TextBox400 = New System.Windows.Forms.TextBox()
        Me.TextBox401 = New System.Windows.Forms.TextBox()
        Me.TextBox402 = New System.Windows.Forms.TextBox()
        Me.TextBox403 = New System.Windows.Forms.TextBox()
        Me.TextBox404 = New System.Windows.Forms.TextBox()
        Me.TextBox405 = New System.Windows.Forms.TextBox()
        Me.TextBox406 = New System.Windows.Forms.TextBox()
        Me.TextBox407 = New System.Windows.Forms.TextBox()
        Me.TextBox408 = New System.Windows.Forms.TextBox()
        Me.TextBox409 = New System.Windows.Forms.TextBox()
        Me.TextBox410 = New System.Windows.Forms.TextBox()
        Me.TextBox411 = New System.Windows.Forms.TextBox()
        Me.TextBox412 = New System.Windows.Forms.TextBox()
        Me.TextBox413 = New System.Windows.Forms.TextBox()
        Me.TextBox414 = New System.Windows.Forms.TextBox()
        Me.TextBox415 = New System.Windows.Forms.TextBox()
        Me.TextBox416 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBox417 = New System.Windows.Forms.TextBox()
        Me.TextBox418 = New System.Windows.Forms.TextBox()
        Me.TextBox419 = New System.Windows.Forms.TextBox()
        Me.TextBox420 = New System.Windows.Forms.TextBox()
        Me.TextBox421 = New System.Windows.Forms.TextBox()
        Me.TextBox422 = New System.Windows.Forms.TextBox()
        Me.TextBox423 = New System.Windows.Forms.TextBox()
        Me.TextBox424 = New System.Windows.Forms.TextBox()
        Me.TextBox425 = New System.Windows.Forms.TextBox()
        Me.TextBox426 = New System.Windows.Forms.TextBox()
        Me.TextBox427 = New System.Windows.Forms.TextBox()
        Me.TextBox428 = New System.Windows.Forms.TextBox()
        Me.TextBox429 = New System.Windows.Forms.TextBox()
        Me.TextBox430 = New System.Windows.Forms.TextBox()
        Me.TextBox431 = New System.Windows.Forms.TextBox()
        Me.TextBox432 = New System.Windows.Forms.TextBox()
        Me.TextBox433 = New System.Windows.Forms.TextBox()
        Me.TextBox434 = New System.Windows.Forms.TextBox()
        Me.TextBox435 = New System.Windows.Forms.TextBox()
        Me.TextBox436 = New System.Windows.Forms.TextBox()
        Me.TextBox437 = New System.Windows.Forms.TextBox()
        Me.TextBox438 = New System.Windows.Forms.TextBox()
        Me.TextBox439 = New System.Windows.Forms.TextBox()
        Me.TextBox440 = New System.Windows.Forms.TextBox()
        Me.TextBox441 = New System.Windows.Forms.TextBox()
        Me.TextBox442 = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBox443 = New System.Windows.Forms.TextBox()
        Me.TextBox444 = New System.Windows.Forms.TextBox()
        Me.TextBox445 = New System.Windows.Forms.TextBox()
        Me.TextBox446 = New System.Windows.Forms.TextBox()
        Me.TextBox447 = New System.Windows.Forms.TextBox()
        Me.TextBox448 = New System.Windows.Forms.TextBox()
        Me.TextBox449 = New System.Windows.Forms.TextBox()
        Me.TextBox450 = New System.Windows.Forms.TextBox()
        Me.TextBox451 = New System.Windows.Forms.TextBox()
        Me.TextBox452 = New System.Windows.Forms.TextBox()
        Me.TextBox453 = New System.Windows.Forms.TextBox()
        Me.TextBox454 = New System.Windows.Forms.TextBox()
        Me.TextBox455 = New System.Windows.Forms.TextBox()
        Me.TextBox456 = New System.Windows.Forms.TextBox()
        Me.TextBox457 = New System.Windows.Forms.TextBox()
        Me.TextBox458 = New System.Windows.Forms.TextBox()
        Me.TextBox459 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox487 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBox460 = New System.Windows.Forms.TextBox()
        Me.TextBox461 = New System.Windows.Forms.TextBox()
        Me.TextBox462 = New System.Windows.Forms.TextBox()
        Me.TextBox463 = New System.Windows.Forms.TextBox()
        Me.TextBox464 = New System.Windows.Forms.TextBox()
        Me.TextBox465 = New System.Windows.Forms.TextBox()
        Me.TextBox466 = New System.Windows.Forms.TextBox()
        Me.TextBox467 = New System.Windows.Forms.TextBox()
        Me.TextBox468 = New System.Windows.Forms.TextBox()
        Me.TextBox469 = New System.Windows.Forms.TextBox()
        Me.TextBox470 = New System.Windows.Forms.TextBox()
        Me.TextBox471 = New System.Windows.Forms.TextBox()
        Me.TextBox472 = New System.Windows.Forms.TextBox()
        Me.TextBox473 = New System.Windows.Forms.TextBox()
        Me.TextBox474 = New System.Windows.Forms.TextBox()
        Me.TextBox475 = New System.Windows.Forms.TextBox()
        Me.TextBox476 = New System.Windows.Forms.TextBox()
        Me.TextBox477 = New System.Windows.Forms.TextBox()
        Me.TextBox478 = New System.Windows.Forms.TextBox()
        Me.TextBox479 = New System.Windows.Forms.TextBox()
        Me.TextBox480 = New System.Windows.Forms.TextBox()
        Me.TextBox481 = New System.Windows.Forms.TextBox()
        Me.TextBox482 = New System.Windows.Forms.TextBox()
        Me.TextBox483 = New System.Windows.Forms.TextBox()
        Me.TextBox484 = New System.Windows.Forms.TextBox()
        Me.TextBox485 = New System.Windows.Forms.TextBox()
        Me.TextBox486 = New System.Windows.Forms.TextBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Main2
        '
        Me.Main2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main2.Location = New System.Drawing.Point(6, 100)
        Me.Main2.Name = "Main2"
        Me.Main2.Size = New System.Drawing.Size(429, 29)
        Me.Main2.TabIndex = 1
        Me.Main2.Text = "#"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(264, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 58)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "RES"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(337, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 58)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "INT"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(244, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Main1
        '
        Me.Main1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main1.Location = New System.Drawing.Point(6, 71)
        Me.Main1.Name = "Main1"
        Me.Main1.Size = New System.Drawing.Size(429, 29)
        Me.Main1.TabIndex = 6
        Me.Main1.Text = "Micro 85 EB"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox4)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox5)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox6)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox7)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox8)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox9)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox10)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox11)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox12)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox13)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox14)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox15)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox16)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox17)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox18)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox19)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox20)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox21)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox22)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox23)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox24)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox25)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox26)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox27)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox28)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox29)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox30)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox31)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox32)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox33)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox34)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox35)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox36)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox37)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox38)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox39)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox40)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox41)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox42)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox43)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox44)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox45)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox46)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox47)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox48)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox49)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox50)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox51)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox52)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox53)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox54)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox55)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox56)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox57)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox58)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox59)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox60)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox61)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox62)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox63)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox64)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox65)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox66)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox67)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox68)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox69)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox70)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox71)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox72)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox73)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox74)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox75)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox76)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox77)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox78)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox79)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox80)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox81)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox82)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox83)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox84)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox85)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox86)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox87)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox88)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox89)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox90)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox91)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox92)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox93)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox94)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox95)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox96)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox97)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox98)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox99)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox100)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox101)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox102)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox103)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox104)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox105)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox106)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox107)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox108)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox109)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox110)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox111)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox112)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox113)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox114)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox115)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox116)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox117)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox118)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox119)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox120)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox121)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox122)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox123)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox124)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox125)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox126)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox127)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox128)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox129)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox130)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox131)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox132)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox133)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox134)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox135)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox136)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox137)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox138)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox139)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox140)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox141)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox142)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox143)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox144)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox145)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox146)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox147)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox148)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox149)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox150)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox151)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox152)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox153)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox154)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox155)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox156)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox157)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox158)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox159)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox160)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox161)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox162)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox163)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox164)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox165)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox166)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox167)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox168)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox169)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox170)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox171)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox172)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox173)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox174)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox175)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox176)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox177)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox178)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox179)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox180)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox181)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox182)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox183)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox184)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox185)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox186)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox187)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox188)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox189)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox190)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox191)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox192)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox193)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox194)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox195)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox196)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox197)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox198)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox199)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox200)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox201)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox202)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox203)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox204)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox205)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox206)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox207)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox208)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox209)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox210)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox211)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox212)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox213)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox214)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox215)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox216)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox217)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox218)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox219)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox220)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox221)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox222)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox223)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox224)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox225)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox226)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox227)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox228)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox229)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox230)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox231)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox232)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox233)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox234)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox235)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox236)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox237)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox238)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox239)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox240)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox241)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox242)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox243)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox244)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox245)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox246)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox247)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox248)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox249)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox250)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox251)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox252)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox253)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox254)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox255)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox256)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox257)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox258)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox259)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox260)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox261)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox262)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox263)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox264)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox265)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox266)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox267)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox268)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox269)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox270)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox271)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox272)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox273)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox274)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox275)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox276)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox277)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox278)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox279)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox280)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox281)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox282)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox283)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox284)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox285)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox286)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox287)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox288)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox289)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox290)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox291)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox292)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox293)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox294)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox295)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox296)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox297)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox298)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox299)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox300)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox301)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox302)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox303)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox304)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox305)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox306)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox307)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox308)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox309)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox310)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox311)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox312)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox313)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox314)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox315)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox316)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox317)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox318)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox319)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox320)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox321)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox322)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox323)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox324)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox325)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox326)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox327)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox328)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox329)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox330)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox331)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox332)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox333)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox334)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox335)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox336)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox337)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox338)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox339)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox340)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox341)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox342)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox343)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox344)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox345)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox346)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox347)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox348)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox349)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox350)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox351)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox352)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox353)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox354)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox355)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox356)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox357)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox358)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox359)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox360)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox361)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox362)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox363)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox364)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox365)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox366)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox367)
        Me.FlowLayoutPanel1.Controls.Add(Me.TextBox368)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses. Assigning a new TextBox to the field
    ''' moves those handlers to the new instance, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Main2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Main1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A FlowLayoutPanel places its children in the order of its Controls collection, so the order
    ''' they are added sets their on-screen order.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
#Region " 1D array "
    ''' <summary>
    ''' These forty-three cells are separate fields, not an array, so code that walks them must name
    ''' each one or reach them through a Controls collection. Renaming or removing one breaks every
    ''' Handles clause that lists it.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox

#End Region

    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox208 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox220 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox230 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox233 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox234 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox235 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox236 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox237 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox238 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox243 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox253 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox254 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox255 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox257 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox258 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox259 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox260 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox261 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox262 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox263 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox264 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox265 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox266 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox267 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox268 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox269 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox270 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox271 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox272 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox273 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox274 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox275 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox276 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox277 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox278 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox279 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox289 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox290 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox291 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox292 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox293 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox294 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox296 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox297 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox328 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox329 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox330 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox331 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox332 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox333 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox334 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox335 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox336 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox337 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox338 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox339 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox340 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox341 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox343 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox344 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox345 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox346 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox347 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox348 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox349 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox350 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox351 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox352 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox354 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox355 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox356 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox357 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox358 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox359 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox360 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox361 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox362 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox363 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox364 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox365 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox366 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox367 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox368 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox369 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox370 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox371 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox372 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox373 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox374 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox375 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox376 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox377 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox378 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox379 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new TextBox to one detaches its
    ''' Handles-clause handlers from the old control and attaches them to the new one. Replacing the
    ''' control by any other route leaves those handlers unwired.
    ''' </summary>
    Friend WithEvents TextBox380 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox381 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox382 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox383 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox384 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox385 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox386 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox387 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox388 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox389 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox390 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox391 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox392 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox393 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox394 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox395 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox396 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox397 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox398 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox399 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox400 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox401 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox402 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox403 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox404 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox405 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox406 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox407 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox408 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox409 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox410 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox411 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox412 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox413 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox414 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox415 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox416 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is a Windows Forms timer, so Tick runs on the UI thread. A tick handler can update
    ''' these text boxes directly, but the window stays unresponsive until each tick returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A FlowLayoutPanel positions its children in the order they were added, so changing that
    ''' order moves the fields on screen.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TextBox417 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox418 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox419 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox420 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox421 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox422 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox423 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox424 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox425 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox426 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox427 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox428 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox429 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox430 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox431 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox432 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox433 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox434 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox435 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox436 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox437 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox438 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox439 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox440 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox441 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox442 As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TextBox443 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox444 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox445 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox446 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox447 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox448 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox449 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox450 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox451 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox452 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox453 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox454 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox455 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox456 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox457 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox458 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox459 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TextBox460 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox461 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox462 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox463 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox464 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox465 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox466 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox467 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox468 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox469 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox470 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox471 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox472 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox473 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox474 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox475 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox476 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox477 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox478 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox479 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox480 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox481 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox482 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox483 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox484 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox485 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox486 As System.Windows.Forms.TextBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox487 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
End Class
End Namespace
