Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox332.Location = New System.Drawing.Point(289, 523)
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New System.Drawing.Size(20, 20)
        Me.TextBox332.TabIndex = 331
        Me.TextBox332.Text = "EE"
        '
        'TextBox333
        '
        Me.TextBox333.Location = New System.Drawing.Point(315, 523)
        Me.TextBox333.Name = "TextBox333"
        Me.TextBox333.Size = New System.Drawing.Size(20, 20)
        Me.TextBox333.TabIndex = 332
        Me.TextBox333.Text = "EE"
        '
        'TextBox334
        '
        Me.TextBox334.Location = New System.Drawing.Point(341, 523)
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New System.Drawing.Size(20, 20)
        Me.TextBox334.TabIndex = 333
        Me.TextBox334.Text = "EE"
        '
        'TextBox335
        '
        Me.TextBox335.Location = New System.Drawing.Point(367, 523)
        Me.TextBox335.Name = "TextBox335"
        Me.TextBox335.Size = New System.Drawing.Size(20, 20)
        Me.TextBox335.TabIndex = 334
        Me.TextBox335.Text = "EE"
        '
        'TextBox336
        '
        Me.TextBox336.Location = New System.Drawing.Point(393, 523)
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New System.Drawing.Size(20, 20)
        Me.TextBox336.TabIndex = 335
        Me.TextBox336.Text = "EE"
        '
        'TextBox337
        '
        Me.TextBox337.Location = New System.Drawing.Point(3, 549)
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New System.Drawing.Size(20, 20)
        Me.TextBox337.TabIndex = 336
        Me.TextBox337.Text = "EE"
        '
        'TextBox338
        '
        Me.TextBox338.Location = New System.Drawing.Point(29, 549)
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New System.Drawing.Size(20, 20)
        Me.TextBox338.TabIndex = 337
        Me.TextBox338.Text = "EE"
        '
        'TextBox339
        '
        Me.TextBox339.Location = New System.Drawing.Point(55, 549)
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New System.Drawing.Size(20, 20)
        Me.TextBox339.TabIndex = 338
        Me.TextBox339.Text = "EE"
        '
        'TextBox340
        '
        Me.TextBox340.Location = New System.Drawing.Point(81, 549)
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New System.Drawing.Size(20, 20)
        Me.TextBox340.TabIndex = 339
        Me.TextBox340.Text = "EE"
        '
        'TextBox341
        '
        Me.TextBox341.Location = New System.Drawing.Point(107, 549)
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New System.Drawing.Size(20, 20)
        Me.TextBox341.TabIndex = 340
        Me.TextBox341.Text = "EE"
        '
        'TextBox342
        '
        Me.TextBox342.Location = New System.Drawing.Point(133, 549)
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New System.Drawing.Size(20, 20)
        Me.TextBox342.TabIndex = 341
        Me.TextBox342.Text = "EE"
        '
        'TextBox343
        '
        Me.TextBox343.Location = New System.Drawing.Point(159, 549)
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New System.Drawing.Size(20, 20)
        Me.TextBox343.TabIndex = 342
        Me.TextBox343.Text = "EE"
        '
        'TextBox344
        '
        Me.TextBox344.Location = New System.Drawing.Point(185, 549)
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New System.Drawing.Size(20, 20)
        Me.TextBox344.TabIndex = 343
        Me.TextBox344.Text = "EE"
        '
        'TextBox345
        '
        Me.TextBox345.Location = New System.Drawing.Point(211, 549)
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New System.Drawing.Size(20, 20)
        Me.TextBox345.TabIndex = 344
        Me.TextBox345.Text = "EE"
        '
        'TextBox346
        '
        Me.TextBox346.Location = New System.Drawing.Point(237, 549)
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New System.Drawing.Size(20, 20)
        Me.TextBox346.TabIndex = 345
        Me.TextBox346.Text = "EE"
        '
        'TextBox347
        '
        Me.TextBox347.Location = New System.Drawing.Point(263, 549)
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New System.Drawing.Size(20, 20)
        Me.TextBox347.TabIndex = 346
        Me.TextBox347.Text = "EE"
        '
        'TextBox348
        '
        Me.TextBox348.Location = New System.Drawing.Point(289, 549)
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New System.Drawing.Size(20, 20)
        Me.TextBox348.TabIndex = 347
        Me.TextBox348.Text = "EE"
        '
        'TextBox349
        '
        Me.TextBox349.Location = New System.Drawing.Point(315, 549)
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New System.Drawing.Size(20, 20)
        Me.TextBox349.TabIndex = 348
        Me.TextBox349.Text = "EE"
        '
        'TextBox350
        '
        Me.TextBox350.Location = New System.Drawing.Point(341, 549)
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New System.Drawing.Size(20, 20)
        Me.TextBox350.TabIndex = 349
        Me.TextBox350.Text = "EE"
        '
        'TextBox351
        '
        Me.TextBox351.Location = New System.Drawing.Point(367, 549)
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New System.Drawing.Size(20, 20)
        Me.TextBox351.TabIndex = 350
        Me.TextBox351.Text = "EE"
        '
        'TextBox352
        '
        Me.TextBox352.Location = New System.Drawing.Point(393, 549)
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New System.Drawing.Size(20, 20)
        Me.TextBox352.TabIndex = 351
        Me.TextBox352.Text = "EE"
        '
        'TextBox353
        '
        Me.TextBox353.Location = New System.Drawing.Point(3, 575)
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New System.Drawing.Size(20, 20)
        Me.TextBox353.TabIndex = 352
        Me.TextBox353.Text = "EE"
        '
        'TextBox354
        '
        Me.TextBox354.Location = New System.Drawing.Point(29, 575)
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New System.Drawing.Size(20, 20)
        Me.TextBox354.TabIndex = 353
        Me.TextBox354.Text = "EE"
        '
        'TextBox355
        '
        Me.TextBox355.Location = New System.Drawing.Point(55, 575)
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New System.Drawing.Size(20, 20)
        Me.TextBox355.TabIndex = 354
        Me.TextBox355.Text = "EE"
        '
        'TextBox356
        '
        Me.TextBox356.Location = New System.Drawing.Point(81, 575)
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New System.Drawing.Size(20, 20)
        Me.TextBox356.TabIndex = 355
        Me.TextBox356.Text = "EE"
        '
        'TextBox357
        '
        Me.TextBox357.Location = New System.Drawing.Point(107, 575)
        Me.TextBox357.Name = "TextBox357"
        Me.TextBox357.Size = New System.Drawing.Size(20, 20)
        Me.TextBox357.TabIndex = 356
        Me.TextBox357.Text = "EE"
        '
        'TextBox358
        '
        Me.TextBox358.Location = New System.Drawing.Point(133, 575)
        Me.TextBox358.Name = "TextBox358"
        Me.TextBox358.Size = New System.Drawing.Size(20, 20)
        Me.TextBox358.TabIndex = 357
        Me.TextBox358.Text = "EE"
        '
        'TextBox359
        '
        Me.TextBox359.Location = New System.Drawing.Point(159, 575)
        Me.TextBox359.Name = "TextBox359"
        Me.TextBox359.Size = New System.Drawing.Size(20, 20)
        Me.TextBox359.TabIndex = 358
        Me.TextBox359.Text = "EE"
        '
        'TextBox360
        '
        Me.TextBox360.Location = New System.Drawing.Point(185, 575)
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New System.Drawing.Size(20, 20)
        Me.TextBox360.TabIndex = 359
        Me.TextBox360.Text = "EE"
        '
        'TextBox361
        '
        Me.TextBox361.Location = New System.Drawing.Point(211, 575)
        Me.TextBox361.Name = "TextBox361"
        Me.TextBox361.Size = New System.Drawing.Size(20, 20)
        Me.TextBox361.TabIndex = 360
        Me.TextBox361.Text = "EE"
        '
        'TextBox362
        '
        Me.TextBox362.Location = New System.Drawing.Point(237, 575)
        Me.TextBox362.Name = "TextBox362"
        Me.TextBox362.Size = New System.Drawing.Size(20, 20)
        Me.TextBox362.TabIndex = 361
        Me.TextBox362.Text = "EE"
        '
        'TextBox363
        '
        Me.TextBox363.Location = New System.Drawing.Point(263, 575)
        Me.TextBox363.Name = "TextBox363"
        Me.TextBox363.Size = New System.Drawing.Size(20, 20)
        Me.TextBox363.TabIndex = 362
        Me.TextBox363.Text = "EE"
        '
        'TextBox364
        '
        Me.TextBox364.Location = New System.Drawing.Point(289, 575)
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New System.Drawing.Size(20, 20)
        Me.TextBox364.TabIndex = 363
        Me.TextBox364.Text = "EE"
        '
        'TextBox365
        '
        Me.TextBox365.Location = New System.Drawing.Point(315, 575)
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New System.Drawing.Size(20, 20)
        Me.TextBox365.TabIndex = 364
        Me.TextBox365.Text = "EE"
        '
        'TextBox366
        '
        Me.TextBox366.Location = New System.Drawing.Point(341, 575)
        Me.TextBox366.Name = "TextBox366"
        Me.TextBox366.Size = New System.Drawing.Size(20, 20)
        Me.TextBox366.TabIndex = 365
        Me.TextBox366.Text = "EE"
        '
        'TextBox367
        '
        Me.TextBox367.Location = New System.Drawing.Point(367, 575)
        Me.TextBox367.Name = "TextBox367"
        Me.TextBox367.Size = New System.Drawing.Size(20, 20)
        Me.TextBox367.TabIndex = 366
        Me.TextBox367.Text = "EE"
        '
        'TextBox368
        '
        Me.TextBox368.Location = New System.Drawing.Point(393, 575)
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New System.Drawing.Size(20, 20)
        Me.TextBox368.TabIndex = 367
        Me.TextBox368.Text = "EE"
        '
        'TextBox369
        '
        Me.TextBox369.Location = New System.Drawing.Point(3, 601)
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New System.Drawing.Size(20, 20)
        Me.TextBox369.TabIndex = 368
        Me.TextBox369.Text = "EE"
        '
        'TextBox370
        '
        Me.TextBox370.Location = New System.Drawing.Point(29, 601)
        Me.TextBox370.Name = "TextBox370"
        Me.TextBox370.Size = New System.Drawing.Size(20, 20)
        Me.TextBox370.TabIndex = 369
        Me.TextBox370.Text = "EE"
        '
        'TextBox371
        '
        Me.TextBox371.Location = New System.Drawing.Point(55, 601)
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.Size = New System.Drawing.Size(20, 20)
        Me.TextBox371.TabIndex = 370
        Me.TextBox371.Text = "EE"
        '
        'TextBox372
        '
        Me.TextBox372.Location = New System.Drawing.Point(81, 601)
        Me.TextBox372.Name = "TextBox372"
        Me.TextBox372.Size = New System.Drawing.Size(20, 20)
        Me.TextBox372.TabIndex = 371
        Me.TextBox372.Text = "EE"
        '
        'TextBox373
        '
        Me.TextBox373.Location = New System.Drawing.Point(107, 601)
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New System.Drawing.Size(20, 20)
        Me.TextBox373.TabIndex = 372
        Me.TextBox373.Text = "EE"
        '
        'TextBox374
        '
        Me.TextBox374.Location = New System.Drawing.Point(133, 601)
        Me.TextBox374.Name = "TextBox374"
        Me.TextBox374.Size = New System.Drawing.Size(20, 20)
        Me.TextBox374.TabIndex = 373
        Me.TextBox374.Text = "EE"
        '
        'TextBox375
        '
        Me.TextBox375.Location = New System.Drawing.Point(159, 601)
        Me.TextBox375.Name = "TextBox375"
        Me.TextBox375.Size = New System.Drawing.Size(20, 20)
        Me.TextBox375.TabIndex = 374
        Me.TextBox375.Text = "EE"
        '
        'TextBox376
        '
        Me.TextBox376.Location = New System.Drawing.Point(185, 601)
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.Size = New System.Drawing.Size(20, 20)
        Me.TextBox376.TabIndex = 375
        Me.TextBox376.Text = "EE"
        '
        'TextBox377
        '
        Me.TextBox377.Location = New System.Drawing.Point(211, 601)
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New System.Drawing.Size(20, 20)
        Me.TextBox377.TabIndex = 376
        Me.TextBox377.Text = "EE"
        '
        'TextBox378
        '
        Me.TextBox378.Location = New System.Drawing.Point(237, 601)
        Me.TextBox378.Name = "TextBox378"
        Me.TextBox378.Size = New System.Drawing.Size(20, 20)
        Me.TextBox378.TabIndex = 377
        Me.TextBox378.Text = "EE"
        '
        'TextBox379
        '
        Me.TextBox379.Location = New System.Drawing.Point(263, 601)
        Me.TextBox379.Name = "TextBox379"
        Me.TextBox379.Size = New System.Drawing.Size(20, 20)
        Me.TextBox379.TabIndex = 378
        Me.TextBox379.Text = "EE"
        '
        'TextBox380
        '
        Me.TextBox380.Location = New System.Drawing.Point(289, 601)
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.Size = New System.Drawing.Size(20, 20)
        Me.TextBox380.TabIndex = 379
        Me.TextBox380.Text = "EE"
        '
        'TextBox381
        '
        Me.TextBox381.Location = New System.Drawing.Point(315, 601)
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New System.Drawing.Size(20, 20)
        Me.TextBox381.TabIndex = 380
        Me.TextBox381.Text = "EE"
        '
        'TextBox382
        '
        Me.TextBox382.Location = New System.Drawing.Point(341, 601)
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New System.Drawing.Size(20, 20)
        Me.TextBox382.TabIndex = 381
        Me.TextBox382.Text = "EE"
        '
        'TextBox383
        '
        Me.TextBox383.Location = New System.Drawing.Point(367, 601)
        Me.TextBox383.Name = "TextBox383"
        Me.TextBox383.Size = New System.Drawing.Size(20, 20)
        Me.TextBox383.TabIndex = 382
        Me.TextBox383.Text = "EE"
        '
        'TextBox384
        '
        Me.TextBox384.Location = New System.Drawing.Point(393, 601)
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.Size = New System.Drawing.Size(20, 20)
        Me.TextBox384.TabIndex = 383
        Me.TextBox384.Text = "EE"
        '
        'TextBox385
        '
        Me.TextBox385.Location = New System.Drawing.Point(3, 627)
        Me.TextBox385.Name = "TextBox385"
        Me.TextBox385.Size = New System.Drawing.Size(20, 20)
        Me.TextBox385.TabIndex = 384
        Me.TextBox385.Text = "EE"
        '
        'TextBox386
        '
        Me.TextBox386.Location = New System.Drawing.Point(29, 627)
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New System.Drawing.Size(20, 20)
        Me.TextBox386.TabIndex = 385
        Me.TextBox386.Text = "EE"
        '
        'TextBox387
        '
        Me.TextBox387.Location = New System.Drawing.Point(55, 627)
        Me.TextBox387.Name = "TextBox387"
        Me.TextBox387.Size = New System.Drawing.Size(20, 20)
        Me.TextBox387.TabIndex = 386
        Me.TextBox387.Text = "EE"
        '
        'TextBox388
        '
        Me.TextBox388.Location = New System.Drawing.Point(81, 627)
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.Size = New System.Drawing.Size(20, 20)
        Me.TextBox388.TabIndex = 387
        Me.TextBox388.Text = "EE"
        '
        'TextBox389
        '
        Me.TextBox389.Location = New System.Drawing.Point(107, 627)
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New System.Drawing.Size(20, 20)
        Me.TextBox389.TabIndex = 388
        Me.TextBox389.Text = "EE"
        '
        'TextBox390
        '
        Me.TextBox390.Location = New System.Drawing.Point(133, 627)
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New System.Drawing.Size(20, 20)
        Me.TextBox390.TabIndex = 389
        Me.TextBox390.Text = "EE"
        '
        'TextBox391
        '
        Me.TextBox391.Location = New System.Drawing.Point(159, 627)
        Me.TextBox391.Name = "TextBox391"
        Me.TextBox391.Size = New System.Drawing.Size(20, 20)
        Me.TextBox391.TabIndex = 390
        Me.TextBox391.Text = "EE"
        '
        'TextBox392
        '
        Me.TextBox392.Location = New System.Drawing.Point(185, 627)
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Size = New System.Drawing.Size(20, 20)
        Me.TextBox392.TabIndex = 391
        Me.TextBox392.Text = "EE"
        '
        'TextBox393
        '
        Me.TextBox393.Location = New System.Drawing.Point(211, 627)
        Me.TextBox393.Name = "TextBox393"
        Me.TextBox393.Size = New System.Drawing.Size(20, 20)
        Me.TextBox393.TabIndex = 392
        Me.TextBox393.Text = "EE"
        '
        'TextBox394
        '
        Me.TextBox394.Location = New System.Drawing.Point(237, 627)
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New System.Drawing.Size(20, 20)
        Me.TextBox394.TabIndex = 393
        Me.TextBox394.Text = "EE"
        '
        'TextBox395
        '
        Me.TextBox395.Location = New System.Drawing.Point(263, 627)
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox395.Size = New System.Drawing.Size(20, 20)
        Me.TextBox395.TabIndex = 394
        Me.TextBox395.Text = "EE"
        '
        'TextBox396
        '
        Me.TextBox396.Location = New System.Drawing.Point(289, 627)
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.Size = New System.Drawing.Size(20, 20)
        Me.TextBox396.TabIndex = 395
        Me.TextBox396.Text = "EE"
        '
        'TextBox397
        '
        Me.TextBox397.Location = New System.Drawing.Point(315, 627)
        Me.TextBox397.Name = "TextBox397"
        Me.TextBox397.Size = New System.Drawing.Size(20, 20)
        Me.TextBox397.TabIndex = 396
        Me.TextBox397.Text = "EE"
        '
        'TextBox398
        '
        Me.TextBox398.Location = New System.Drawing.Point(341, 627)
        Me.TextBox398.Name = "TextBox398"
        Me.TextBox398.Size = New System.Drawing.Size(20, 20)
        Me.TextBox398.TabIndex = 397
        Me.TextBox398.Text = "EE"
        '
        'TextBox399
        '
        Me.TextBox399.Location = New System.Drawing.Point(367, 627)
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New System.Drawing.Size(20, 20)
        Me.TextBox399.TabIndex = 398
        Me.TextBox399.Text = "EE"
        '
        'TextBox400
        '
        Me.TextBox400.Location = New System.Drawing.Point(393, 627)
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.Size = New System.Drawing.Size(20, 20)
        Me.TextBox400.TabIndex = 399
        Me.TextBox400.Text = "EE"
        '
        'TextBox401
        '
        Me.TextBox401.Location = New System.Drawing.Point(3, 653)
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox401.Size = New System.Drawing.Size(20, 20)
        Me.TextBox401.TabIndex = 400
        Me.TextBox401.Text = "EE"
        '
        'TextBox402
        '
        Me.TextBox402.Location = New System.Drawing.Point(29, 653)
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox402.Size = New System.Drawing.Size(20, 20)
        Me.TextBox402.TabIndex = 401
        Me.TextBox402.Text = "EE"
        '
        'TextBox403
        '
        Me.TextBox403.Location = New System.Drawing.Point(55, 653)
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New System.Drawing.Size(20, 20)
        Me.TextBox403.TabIndex = 402
        Me.TextBox403.Text = "EE"
        '
        'TextBox404
        '
        Me.TextBox404.Location = New System.Drawing.Point(81, 653)
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.Size = New System.Drawing.Size(20, 20)
        Me.TextBox404.TabIndex = 403
        Me.TextBox404.Text = "EE"
        '
        'TextBox405
        '
        Me.TextBox405.Location = New System.Drawing.Point(107, 653)
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox405.Size = New System.Drawing.Size(20, 20)
        Me.TextBox405.TabIndex = 404
        Me.TextBox405.Text = "EE"
        '
        'TextBox406
        '
        Me.TextBox406.Location = New System.Drawing.Point(133, 653)
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox406.Size = New System.Drawing.Size(20, 20)
        Me.TextBox406.TabIndex = 405
        Me.TextBox406.Text = "EE"
        '
        'TextBox407
        '
        Me.TextBox407.Location = New System.Drawing.Point(159, 653)
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New System.Drawing.Size(20, 20)
        Me.TextBox407.TabIndex = 406
        Me.TextBox407.Text = "EE"
        '
        'TextBox408
        '
        Me.TextBox408.Location = New System.Drawing.Point(185, 653)
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox408.Size = New System.Drawing.Size(20, 20)
        Me.TextBox408.TabIndex = 407
        Me.TextBox408.Text = "EE"
        '
        'TextBox409
        '
        Me.TextBox409.Location = New System.Drawing.Point(211, 653)
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox409.Size = New System.Drawing.Size(20, 20)
        Me.TextBox409.TabIndex = 408
        Me.TextBox409.Text = "EE"
        '
        'TextBox410
        '
        Me.TextBox410.Location = New System.Drawing.Point(237, 653)
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox410.Size = New System.Drawing.Size(20, 20)
        Me.TextBox410.TabIndex = 409
        Me.TextBox410.Text = "EE"
        '
        'TextBox411
        '
        Me.TextBox411.Location = New System.Drawing.Point(263, 653)
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox411.Size = New System.Drawing.Size(20, 20)
        Me.TextBox411.TabIndex = 410
        Me.TextBox411.Text = "EE"
        '
        'TextBox412
        '
        Me.TextBox412.Location = New System.Drawing.Point(289, 653)
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New System.Drawing.Size(20, 20)
        Me.TextBox412.TabIndex = 411
        Me.TextBox412.Text = "EE"
        '
        'TextBox413
        '
        Me.TextBox413.Location = New System.Drawing.Point(315, 653)
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Size = New System.Drawing.Size(20, 20)
        Me.TextBox413.TabIndex = 412
        Me.TextBox413.Text = "EE"
        '
        'TextBox414
        '
        Me.TextBox414.Location = New System.Drawing.Point(341, 653)
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox414.Size = New System.Drawing.Size(20, 20)
        Me.TextBox414.TabIndex = 413
        Me.TextBox414.Text = "EE"
        '
        'TextBox415
        '
        Me.TextBox415.Location = New System.Drawing.Point(367, 653)
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox415.Size = New System.Drawing.Size(20, 20)
        Me.TextBox415.TabIndex = 414
        Me.TextBox415.Text = "EE"
        '
        'TextBox416
        '
        Me.TextBox416.Location = New System.Drawing.Point(393, 653)
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New System.Drawing.Size(20, 20)
        Me.TextBox416.TabIndex = 415
        Me.TextBox416.Text = "EE"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox417)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox418)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox419)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox420)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox421)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox422)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox423)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox424)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox425)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox426)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox427)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox428)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox429)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox430)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox431)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox432)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox433)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox434)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox435)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox436)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox437)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox438)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox439)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox440)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox441)
        Me.FlowLayoutPanel2.Controls.Add(Me.TextBox442)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(464, 25)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(41, 680)
        Me.FlowLayoutPanel2.TabIndex = 8
        '
        'TextBox417
        '
        Me.TextBox417.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox417.ForeColor = System.Drawing.Color.White
        Me.TextBox417.Location = New System.Drawing.Point(3, 3)
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox417.Size = New System.Drawing.Size(32, 20)
        Me.TextBox417.TabIndex = 416
        Me.TextBox417.Text = "500"
        '
        'TextBox418
        '
        Me.TextBox418.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox418.ForeColor = System.Drawing.Color.White
        Me.TextBox418.Location = New System.Drawing.Point(3, 29)
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox418.Size = New System.Drawing.Size(32, 20)
        Me.TextBox418.TabIndex = 417
        Me.TextBox418.Text = "EE"
        '
        'TextBox419
        '
        Me.TextBox419.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox419.ForeColor = System.Drawing.Color.White
        Me.TextBox419.Location = New System.Drawing.Point(3, 55)
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox419.Size = New System.Drawing.Size(32, 20)
        Me.TextBox419.TabIndex = 418
        Me.TextBox419.Text = "EE"
        '
        'TextBox420
        '
        Me.TextBox420.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox420.ForeColor = System.Drawing.Color.White
        Me.TextBox420.Location = New System.Drawing.Point(3, 81)
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New System.Drawing.Size(32, 20)
        Me.TextBox420.TabIndex = 419
        Me.TextBox420.Text = "EE"
        '
        'TextBox421
        '
        Me.TextBox421.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox421.ForeColor = System.Drawing.Color.White
        Me.TextBox421.Location = New System.Drawing.Point(3, 107)
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox421.Size = New System.Drawing.Size(32, 20)
        Me.TextBox421.TabIndex = 420
        Me.TextBox421.Text = "EE"
        '
        'TextBox422
        '
        Me.TextBox422.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox422.ForeColor = System.Drawing.Color.White
        Me.TextBox422.Location = New System.Drawing.Point(3, 133)
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox422.Size = New System.Drawing.Size(32, 20)
        Me.TextBox422.TabIndex = 421
        Me.TextBox422.Text = "EE"
        '
        'TextBox423
        '
        Me.TextBox423.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox423.ForeColor = System.Drawing.Color.White
        Me.TextBox423.Location = New System.Drawing.Point(3, 159)
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox423.Size = New System.Drawing.Size(32, 20)
        Me.TextBox423.TabIndex = 422
        Me.TextBox423.Text = "EE"
        '
        'TextBox424
        '
        Me.TextBox424.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox424.ForeColor = System.Drawing.Color.White
        Me.TextBox424.Location = New System.Drawing.Point(3, 185)
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox424.Size = New System.Drawing.Size(32, 20)
        Me.TextBox424.TabIndex = 423
        Me.TextBox424.Text = "EE"
        '
        'TextBox425
        '
        Me.TextBox425.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox425.ForeColor = System.Drawing.Color.White
        Me.TextBox425.Location = New System.Drawing.Point(3, 211)
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New System.Drawing.Size(32, 20)
        Me.TextBox425.TabIndex = 424
        Me.TextBox425.Text = "EE"
        '
        'TextBox426
        '
        Me.TextBox426.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox426.ForeColor = System.Drawing.Color.White
        Me.TextBox426.Location = New System.Drawing.Point(3, 237)
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox426.Size = New System.Drawing.Size(32, 20)
        Me.TextBox426.TabIndex = 425
        Me.TextBox426.Text = "EE"
        '
        'TextBox427
        '
        Me.TextBox427.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox427.ForeColor = System.Drawing.Color.White
        Me.TextBox427.Location = New System.Drawing.Point(3, 263)
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox427.Size = New System.Drawing.Size(32, 20)
        Me.TextBox427.TabIndex = 426
        Me.TextBox427.Text = "EE"
        '
        'TextBox428
        '
        Me.TextBox428.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox428.ForeColor = System.Drawing.Color.White
        Me.TextBox428.Location = New System.Drawing.Point(3, 289)
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox428.Size = New System.Drawing.Size(32, 20)
        Me.TextBox428.TabIndex = 427
        Me.TextBox428.Text = "EE"
        '
        'TextBox429
        '
        Me.TextBox429.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox429.ForeColor = System.Drawing.Color.White
        Me.TextBox429.Location = New System.Drawing.Point(3, 315)
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New System.Drawing.Size(32, 20)
        Me.TextBox429.TabIndex = 428
        Me.TextBox429.Text = "EE"
        '
        'TextBox430
        '
        Me.TextBox430.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox430.ForeColor = System.Drawing.Color.White
        Me.TextBox430.Location = New System.Drawing.Point(3, 341)
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox430.Size = New System.Drawing.Size(32, 20)
        Me.TextBox430.TabIndex = 429
        Me.TextBox430.Text = "EE"
        '
        'TextBox431
        '
        Me.TextBox431.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox431.ForeColor = System.Drawing.Color.White
        Me.TextBox431.Location = New System.Drawing.Point(3, 367)
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox431.Size = New System.Drawing.Size(32, 20)
        Me.TextBox431.TabIndex = 430
        Me.TextBox431.Text = "EE"
        '
        'TextBox432
        '
        Me.TextBox432.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox432.ForeColor = System.Drawing.Color.White
        Me.TextBox432.Location = New System.Drawing.Point(3, 393)
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox432.Size = New System.Drawing.Size(32, 20)
        Me.TextBox432.TabIndex = 431
        Me.TextBox432.Text = "EE"
        '
        'TextBox433
        '
        Me.TextBox433.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox433.ForeColor = System.Drawing.Color.White
        Me.TextBox433.Location = New System.Drawing.Point(3, 419)
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New System.Drawing.Size(32, 20)
        Me.TextBox433.TabIndex = 432
        Me.TextBox433.Text = "EE"
        '
        'TextBox434
        '
        Me.TextBox434.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox434.ForeColor = System.Drawing.Color.White
        Me.TextBox434.Location = New System.Drawing.Point(3, 445)
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Size = New System.Drawing.Size(32, 20)
        Me.TextBox434.TabIndex = 433
        Me.TextBox434.Text = "EE"
        '
        'TextBox435
        '
        Me.TextBox435.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox435.ForeColor = System.Drawing.Color.White
        Me.TextBox435.Location = New System.Drawing.Point(3, 471)
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox435.Size = New System.Drawing.Size(32, 20)
        Me.TextBox435.TabIndex = 434
        Me.TextBox435.Text = "EE"
        '
        'TextBox436
        '
        Me.TextBox436.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox436.ForeColor = System.Drawing.Color.White
        Me.TextBox436.Location = New System.Drawing.Point(3, 497)
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox436.Size = New System.Drawing.Size(32, 20)
        Me.TextBox436.TabIndex = 435
        Me.TextBox436.Text = "EE"
        '
        'TextBox437
        '
        Me.TextBox437.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox437.ForeColor = System.Drawing.Color.White
        Me.TextBox437.Location = New System.Drawing.Point(3, 523)
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox437.Size = New System.Drawing.Size(32, 20)
        Me.TextBox437.TabIndex = 436
        Me.TextBox437.Text = "EE"
        '
        'TextBox438
        '
        Me.TextBox438.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox438.ForeColor = System.Drawing.Color.White
        Me.TextBox438.Location = New System.Drawing.Point(3, 549)
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New System.Drawing.Size(32, 20)
        Me.TextBox438.TabIndex = 437
        Me.TextBox438.Text = "EE"
        '
        'TextBox439
        '
        Me.TextBox439.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox439.ForeColor = System.Drawing.Color.White
        Me.TextBox439.Location = New System.Drawing.Point(3, 575)
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox439.Size = New System.Drawing.Size(32, 20)
        Me.TextBox439.TabIndex = 438
        Me.TextBox439.Text = "EE"
        '
        'TextBox440
        '
        Me.TextBox440.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox440.ForeColor = System.Drawing.Color.White
        Me.TextBox440.Location = New System.Drawing.Point(3, 601)
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox440.Size = New System.Drawing.Size(32, 20)
        Me.TextBox440.TabIndex = 439
        Me.TextBox440.Text = "EE"
        '
        'TextBox441
        '
        Me.TextBox441.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox441.ForeColor = System.Drawing.Color.White
        Me.TextBox441.Location = New System.Drawing.Point(3, 627)
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox441.Size = New System.Drawing.Size(32, 20)
        Me.TextBox441.TabIndex = 440
        Me.TextBox441.Text = "EE"
        '
        'TextBox442
        '
        Me.TextBox442.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox442.ForeColor = System.Drawing.Color.White
        Me.TextBox442.Location = New System.Drawing.Point(3, 653)
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New System.Drawing.Size(32, 20)
        Me.TextBox442.TabIndex = 441
        Me.TextBox442.Text = "EE"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox443)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox444)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox445)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox446)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox447)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox448)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox449)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox450)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox451)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox452)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox453)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox454)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox455)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox456)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox457)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox458)
        Me.FlowLayoutPanel3.Controls.Add(Me.TextBox459)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(465, 1)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(466, 21)
        Me.FlowLayoutPanel3.TabIndex = 9
        '
        'TextBox443
        '
        Me.TextBox443.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox443.ForeColor = System.Drawing.Color.White
        Me.TextBox443.Location = New System.Drawing.Point(3, 3)
        Me.TextBox443.Name = "TextBox443"
        Me.TextBox443.Size = New System.Drawing.Size(32, 20)
        Me.TextBox443.TabIndex = 417
        Me.TextBox443.Text = "MEM"
        '
        'TextBox444
        '
        Me.TextBox444.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox444.ForeColor = System.Drawing.Color.White
        Me.TextBox444.Location = New System.Drawing.Point(41, 3)
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox444.Size = New System.Drawing.Size(20, 20)
        Me.TextBox444.TabIndex = 418
        Me.TextBox444.Text = "00"
        '
        'TextBox445
        '
        Me.TextBox445.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox445.ForeColor = System.Drawing.Color.White
        Me.TextBox445.Location = New System.Drawing.Point(67, 3)
        Me.TextBox445.Name = "TextBox445"
        Me.TextBox445.Size = New System.Drawing.Size(20, 20)
        Me.TextBox445.TabIndex = 419
        Me.TextBox445.Text = "01"
        '
        'TextBox446
        '
        Me.TextBox446.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox446.ForeColor = System.Drawing.Color.White
        Me.TextBox446.Location = New System.Drawing.Point(93, 3)
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New System.Drawing.Size(20, 20)
        Me.TextBox446.TabIndex = 420
        Me.TextBox446.Text = "02"
        '
        'TextBox447
        '
        Me.TextBox447.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox447.ForeColor = System.Drawing.Color.White
        Me.TextBox447.Location = New System.Drawing.Point(119, 3)
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox447.Size = New System.Drawing.Size(20, 20)
        Me.TextBox447.TabIndex = 421
        Me.TextBox447.Text = "03"
        '
        'TextBox448
        '
        Me.TextBox448.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox448.ForeColor = System.Drawing.Color.White
        Me.TextBox448.Location = New System.Drawing.Point(145, 3)
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox448.Size = New System.Drawing.Size(20, 20)
        Me.TextBox448.TabIndex = 422
        Me.TextBox448.Text = "04"
        '
        'TextBox449
        '
        Me.TextBox449.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox449.ForeColor = System.Drawing.Color.White
        Me.TextBox449.Location = New System.Drawing.Point(171, 3)
        Me.TextBox449.Name = "TextBox449"
        Me.TextBox449.Size = New System.Drawing.Size(20, 20)
        Me.TextBox449.TabIndex = 423
        Me.TextBox449.Text = "05"
        '
        'TextBox450
        '
        Me.TextBox450.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox450.ForeColor = System.Drawing.Color.White
        Me.TextBox450.Location = New System.Drawing.Point(197, 3)
        Me.TextBox450.Name = "TextBox450"
        Me.TextBox450.Size = New System.Drawing.Size(20, 20)
        Me.TextBox450.TabIndex = 424
        Me.TextBox450.Text = "06"
        '
        'TextBox451
        '
        Me.TextBox451.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox451.ForeColor = System.Drawing.Color.White
        Me.TextBox451.Location = New System.Drawing.Point(223, 3)
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New System.Drawing.Size(20, 20)
        Me.TextBox451.TabIndex = 425
        Me.TextBox451.Text = "07"
        '
        'TextBox452
        '
        Me.TextBox452.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox452.ForeColor = System.Drawing.Color.White
        Me.TextBox452.Location = New System.Drawing.Point(249, 3)
        Me.TextBox452.Name = "TextBox452"
        Me.TextBox452.Size = New System.Drawing.Size(20, 20)
        Me.TextBox452.TabIndex = 426
        Me.TextBox452.Text = "08"
        '
        'TextBox453
        '
        Me.TextBox453.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox453.ForeColor = System.Drawing.Color.White
        Me.TextBox453.Location = New System.Drawing.Point(275, 3)
        Me.TextBox453.Name = "TextBox453"
        Me.TextBox453.Size = New System.Drawing.Size(20, 20)
        Me.TextBox453.TabIndex = 427
        Me.TextBox453.Text = "09"
        '
        'TextBox454
        '
        Me.TextBox454.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox454.ForeColor = System.Drawing.Color.White
        Me.TextBox454.Location = New System.Drawing.Point(301, 3)
        Me.TextBox454.Name = "TextBox454"
        Me.TextBox454.Size = New System.Drawing.Size(20, 20)
        Me.TextBox454.TabIndex = 428
        Me.TextBox454.Text = "0A"
        '
        'TextBox455
        '
        Me.TextBox455.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox455.ForeColor = System.Drawing.Color.White
        Me.TextBox455.Location = New System.Drawing.Point(327, 3)
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New System.Drawing.Size(20, 20)
        Me.TextBox455.TabIndex = 429
        Me.TextBox455.Text = "0B"
        '
        'TextBox456
        '
        Me.TextBox456.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox456.ForeColor = System.Drawing.Color.White
        Me.TextBox456.Location = New System.Drawing.Point(353, 3)
        Me.TextBox456.Name = "TextBox456"
        Me.TextBox456.Size = New System.Drawing.Size(20, 20)
        Me.TextBox456.TabIndex = 430
        Me.TextBox456.Text = "0C"
        '
        'TextBox457
        '
        Me.TextBox457.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox457.ForeColor = System.Drawing.Color.White
        Me.TextBox457.Location = New System.Drawing.Point(379, 3)
        Me.TextBox457.Name = "TextBox457"
        Me.TextBox457.Size = New System.Drawing.Size(20, 20)
        Me.TextBox457.TabIndex = 431
        Me.TextBox457.Text = "0D"
        '
        'TextBox458
        '
        Me.TextBox458.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox458.ForeColor = System.Drawing.Color.White
        Me.TextBox458.Location = New System.Drawing.Point(405, 3)
        Me.TextBox458.Name = "TextBox458"
        Me.TextBox458.Size = New System.Drawing.Size(20, 20)
        Me.TextBox458.TabIndex = 432
        Me.TextBox458.Text = "0E"
        '
        'TextBox459
        '
        Me.TextBox459.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox459.ForeColor = System.Drawing.Color.White
        Me.TextBox459.Location = New System.Drawing.Point(431, 3)
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New System.Drawing.Size(20, 20)
        Me.TextBox459.TabIndex = 433
        Me.TextBox459.Text = "0F"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 16)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(429, 475)
        Me.DataGridView1.TabIndex = 10
        '
        'VScrollBar1
        '
        Me.VScrollBar1.LargeChange = 416
        Me.VScrollBar1.Location = New System.Drawing.Point(445, 4)
        Me.VScrollBar1.Maximum = 100000
        Me.VScrollBar1.Minimum = 16
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(20, 693)
        Me.VScrollBar1.SmallChange = 416
        Me.VScrollBar1.TabIndex = 11
        Me.VScrollBar1.Value = 416
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 10
        Me.ToolTip1.AutoPopDelay = 100000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 2
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(1150, 313)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(58, 58)
        Me.Button3.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Button3, "Load into memory")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(372, 500)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(58, 58)
        Me.Button5.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Button5, "Clear memory")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(184, 500)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(58, 58)
        Me.Button4.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button4, "Start Execution on given address")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(1150, 246)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(58, 58)
        Me.Button7.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Button7, "Start Execution on given address")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(1150, 148)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(58, 58)
        Me.Button8.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.Button8, "Start Execution on given address")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
End Namespace
