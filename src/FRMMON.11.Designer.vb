Partial Class frmMon
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'IOPLED458
        '
        IOPLED458.TabIndex = 1321
        IOPLED458.TabStop = False
        '
        'IOPLED457
        '
        IOPLED457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED457.Location = New System.Drawing.Point(272, 459)
        IOPLED457.Name = "IOPLED457"
        IOPLED457.Size = New System.Drawing.Size(11, 11)
        IOPLED457.TabIndex = 1324
        IOPLED457.TabStop = False
        '
        'IOPLED456
        '
        IOPLED456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED456.Location = New System.Drawing.Point(288, 459)
        IOPLED456.Name = "IOPLED456"
        IOPLED456.Size = New System.Drawing.Size(11, 11)
        IOPLED456.TabIndex = 1323
        IOPLED456.TabStop = False
        '
        'IOPLED454
        '
        IOPLED454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED454.Location = New System.Drawing.Point(324, 459)
        IOPLED454.Name = "IOPLED454"
        IOPLED454.Size = New System.Drawing.Size(11, 11)
        IOPLED454.TabIndex = 1322
        IOPLED454.TabStop = False
        '
        'IOPLED453
        '
        IOPLED453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED453.Location = New System.Drawing.Point(340, 459)
        IOPLED453.Name = "IOPLED453"
        IOPLED453.Size = New System.Drawing.Size(11, 11)
        IOPLED453.TabIndex = 1317
        IOPLED453.TabStop = False
        '
        'IOPLED452
        '
        IOPLED452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED452.Location = New System.Drawing.Point(356, 459)
        IOPLED452.Name = "IOPLED452"
        IOPLED452.Size = New System.Drawing.Size(11, 11)
        IOPLED452.TabIndex = 1312
        IOPLED452.TabStop = False
        '
        'IOPLED451
        '
        IOPLED451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED451.Location = New System.Drawing.Point(372, 459)
        IOPLED451.Name = "IOPLED451"
        IOPLED451.Size = New System.Drawing.Size(11, 11)
        IOPLED451.TabIndex = 1311
        IOPLED451.TabStop = False
        '
        'IOPLED450
        '
        IOPLED450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED450.Location = New System.Drawing.Point(388, 459)
        IOPLED450.Name = "IOPLED450"
        IOPLED450.Size = New System.Drawing.Size(11, 11)
        IOPLED450.TabIndex = 1310
        IOPLED450.TabStop = False
        '
        'IOPLED449
        '
        IOPLED449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED449.Location = New System.Drawing.Point(404, 459)
        IOPLED449.Name = "IOPLED449"
        IOPLED449.Size = New System.Drawing.Size(11, 11)
        IOPLED449.TabIndex = 1313
        IOPLED449.TabStop = False
        '
        'IOPLED448
        '
        IOPLED448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED448.Location = New System.Drawing.Point(420, 459)
        IOPLED448.Name = "IOPLED448"
        IOPLED448.Size = New System.Drawing.Size(11, 11)
        IOPLED448.TabIndex = 1316
        IOPLED448.TabStop = False
        '
        'IOPLED447
        '
        IOPLED447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED447.Location = New System.Drawing.Point(176, 447)
        IOPLED447.Name = "IOPLED447"
        IOPLED447.Size = New System.Drawing.Size(11, 11)
        IOPLED447.TabIndex = 1315
        IOPLED447.TabStop = False
        '
        'IOPLED446
        '
        IOPLED446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED446.Location = New System.Drawing.Point(192, 447)
        IOPLED446.Name = "IOPLED446"
        IOPLED446.Size = New System.Drawing.Size(11, 11)
        IOPLED446.TabIndex = 1314
        IOPLED446.TabStop = False
        '
        'IOPLED445
        '
        IOPLED445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED445.Location = New System.Drawing.Point(208, 447)
        IOPLED445.Name = "IOPLED445"
        IOPLED445.Size = New System.Drawing.Size(11, 11)
        IOPLED445.TabIndex = 1325
        IOPLED445.TabStop = False
        '
        'IOPLED444
        '
        IOPLED444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED444.Location = New System.Drawing.Point(224, 447)
        IOPLED444.Name = "IOPLED444"
        IOPLED444.Size = New System.Drawing.Size(11, 11)
        IOPLED444.TabIndex = 1336
        IOPLED444.TabStop = False
        '
        'IOPLED443
        '
        IOPLED443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED443.Location = New System.Drawing.Point(240, 447)
        IOPLED443.Name = "IOPLED443"
        IOPLED443.Size = New System.Drawing.Size(11, 11)
        IOPLED443.TabIndex = 1335
        IOPLED443.TabStop = False
        '
        'IOPLED442
        '
        IOPLED442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED442.Location = New System.Drawing.Point(256, 447)
        IOPLED442.Name = "IOPLED442"
        IOPLED442.Size = New System.Drawing.Size(11, 11)
        IOPLED442.TabIndex = 1334
        IOPLED442.TabStop = False
        '
        'IOPLED441
        '
        IOPLED441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED441.Location = New System.Drawing.Point(272, 447)
        IOPLED441.Name = "IOPLED441"
        IOPLED441.Size = New System.Drawing.Size(11, 11)
        IOPLED441.TabIndex = 1337
        IOPLED441.TabStop = False
        '
        'IOPLED440
        '
        IOPLED440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED440.Location = New System.Drawing.Point(288, 447)
        IOPLED440.Name = "IOPLED440"
        IOPLED440.Size = New System.Drawing.Size(11, 11)
        IOPLED440.TabIndex = 1340
        IOPLED440.TabStop = False
        '
        'IOPLED439
        '
        IOPLED439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED439.Location = New System.Drawing.Point(308, 447)
        IOPLED439.Name = "IOPLED439"
        IOPLED439.Size = New System.Drawing.Size(11, 11)
        IOPLED439.TabIndex = 1339
        IOPLED439.TabStop = False
        '
        'IOPLED438
        '
        IOPLED438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED438.Location = New System.Drawing.Point(324, 447)
        IOPLED438.Name = "IOPLED438"
        IOPLED438.Size = New System.Drawing.Size(11, 11)
        IOPLED438.TabIndex = 1338
        IOPLED438.TabStop = False
        '
        'IOPLED437
        '
        IOPLED437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED437.Location = New System.Drawing.Point(340, 447)
        IOPLED437.Name = "IOPLED437"
        IOPLED437.Size = New System.Drawing.Size(11, 11)
        IOPLED437.TabIndex = 1333
        IOPLED437.TabStop = False
        '
        'IOPLED436
        '
        IOPLED436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED436.Location = New System.Drawing.Point(356, 447)
        IOPLED436.Name = "IOPLED436"
        IOPLED436.Size = New System.Drawing.Size(11, 11)
        IOPLED436.TabIndex = 1328
        IOPLED436.TabStop = False
        '
        'IOPLED435
        '
        IOPLED435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED435.Location = New System.Drawing.Point(372, 447)
        IOPLED435.Name = "IOPLED435"
        IOPLED435.Size = New System.Drawing.Size(11, 11)
        IOPLED435.TabIndex = 1327
        IOPLED435.TabStop = False
        '
        'IOPLED434
        '
        IOPLED434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED434.Location = New System.Drawing.Point(388, 447)
        IOPLED434.Name = "IOPLED434"
        IOPLED434.Size = New System.Drawing.Size(11, 11)
        IOPLED434.TabIndex = 1326
        IOPLED434.TabStop = False
        '
        'IOPLED433
        '
        IOPLED433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED433.Location = New System.Drawing.Point(404, 447)
        IOPLED433.Name = "IOPLED433"
        IOPLED433.Size = New System.Drawing.Size(11, 11)
        IOPLED433.TabIndex = 1329
        IOPLED433.TabStop = False
        '
        'IOPLED432
        '
        IOPLED432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED432.Location = New System.Drawing.Point(420, 447)
        IOPLED432.Name = "IOPLED432"
        IOPLED432.Size = New System.Drawing.Size(11, 11)
        IOPLED432.TabIndex = 1332
        IOPLED432.TabStop = False
        '
        'IOPLED431
        '
        IOPLED431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED431.Location = New System.Drawing.Point(176, 435)
        IOPLED431.Name = "IOPLED431"
        IOPLED431.Size = New System.Drawing.Size(11, 11)
        IOPLED431.TabIndex = 1331
        IOPLED431.TabStop = False
        '
        'IOPLED430
        '
        IOPLED430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED430.Location = New System.Drawing.Point(192, 435)
        IOPLED430.Name = "IOPLED430"
        IOPLED430.Size = New System.Drawing.Size(11, 11)
        IOPLED430.TabIndex = 1330
        IOPLED430.TabStop = False
        '
        'IOPLED429
        '
        IOPLED429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED429.Location = New System.Drawing.Point(208, 435)
        IOPLED429.Name = "IOPLED429"
        IOPLED429.Size = New System.Drawing.Size(11, 11)
        IOPLED429.TabIndex = 1289
        IOPLED429.TabStop = False
        '
        'IOPLED428
        '
        IOPLED428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED428.Location = New System.Drawing.Point(224, 435)
        IOPLED428.Name = "IOPLED428"
        IOPLED428.Size = New System.Drawing.Size(11, 11)
        IOPLED428.TabIndex = 1288
        IOPLED428.TabStop = False
        '
        'IOPLED427
        '
        IOPLED427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED427.Location = New System.Drawing.Point(240, 435)
        IOPLED427.Name = "IOPLED427"
        IOPLED427.Size = New System.Drawing.Size(11, 11)
        IOPLED427.TabIndex = 1287
        IOPLED427.TabStop = False
        '
        'IOPLED426
        '
        IOPLED426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED426.Location = New System.Drawing.Point(256, 435)
        IOPLED426.Name = "IOPLED426"
        IOPLED426.Size = New System.Drawing.Size(11, 11)
        IOPLED426.TabIndex = 1290
        IOPLED426.TabStop = False
        '
        'IOPLED425
        '
        IOPLED425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED425.Location = New System.Drawing.Point(272, 435)
        IOPLED425.Name = "IOPLED425"
        IOPLED425.Size = New System.Drawing.Size(11, 11)
        IOPLED425.TabIndex = 1293
        IOPLED425.TabStop = False
        '
        'IOPLED424
        '
        IOPLED424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED424.Location = New System.Drawing.Point(288, 435)
        IOPLED424.Name = "IOPLED424"
        IOPLED424.Size = New System.Drawing.Size(11, 11)
        IOPLED424.TabIndex = 1292
        IOPLED424.TabStop = False
        '
        'IOPLED423
        '
        IOPLED423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED423.Location = New System.Drawing.Point(308, 435)
        IOPLED423.Name = "IOPLED423"
        IOPLED423.Size = New System.Drawing.Size(11, 11)
        IOPLED423.TabIndex = 1291
        IOPLED423.TabStop = False
        '
        'IOPLED422
        '
        IOPLED422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED422.Location = New System.Drawing.Point(324, 435)
        IOPLED422.Name = "IOPLED422"
        IOPLED422.Size = New System.Drawing.Size(11, 11)
        IOPLED422.TabIndex = 1286
        IOPLED422.TabStop = False
        '
        'IOPLED421
        '
        IOPLED421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED421.Location = New System.Drawing.Point(340, 435)
        IOPLED421.Name = "IOPLED421"
        IOPLED421.Size = New System.Drawing.Size(11, 11)
        IOPLED421.TabIndex = 1281
        IOPLED421.TabStop = False
        '
        'IOPLED420
        '
        IOPLED420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED420.Location = New System.Drawing.Point(356, 435)
        IOPLED420.Name = "IOPLED420"
        IOPLED420.Size = New System.Drawing.Size(11, 11)
        IOPLED420.TabIndex = 1280
        IOPLED420.TabStop = False
        '
        'IOPLED419
        '
        IOPLED419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED419.Location = New System.Drawing.Point(372, 435)
        IOPLED419.Name = "IOPLED419"
        IOPLED419.Size = New System.Drawing.Size(11, 11)
        IOPLED419.TabIndex = 1279
        IOPLED419.TabStop = False
        '
        'IOPLED418
        '
        IOPLED418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED418.Location = New System.Drawing.Point(388, 435)
        IOPLED418.Name = "IOPLED418"
        IOPLED418.Size = New System.Drawing.Size(11, 11)
        IOPLED418.TabIndex = 1282
        IOPLED418.TabStop = False
        '
        'IOPLED417
        '
        IOPLED417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED417.Location = New System.Drawing.Point(404, 435)
        IOPLED417.Name = "IOPLED417"
        IOPLED417.Size = New System.Drawing.Size(11, 11)
        IOPLED417.TabIndex = 1285
        IOPLED417.TabStop = False
        '
        'IOPLED416
        '
        IOPLED416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED416.Location = New System.Drawing.Point(420, 435)
        IOPLED416.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        IOPLED416.Name = "IOPLED416"
        IOPLED416.Size = New System.Drawing.Size(11, 11)
        IOPLED416.TabIndex = 1284
        IOPLED416.TabStop = False
        '
        'IOPLED415
        '
        IOPLED415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED415.Location = New System.Drawing.Point(176, 423)
        IOPLED415.Name = "IOPLED415"
        IOPLED415.Size = New System.Drawing.Size(11, 11)
        IOPLED415.TabIndex = 1283
        IOPLED415.TabStop = False
        '
        'IOPLED414
        '
        IOPLED414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED414.Location = New System.Drawing.Point(192, 423)
        IOPLED414.Name = "IOPLED414"
        IOPLED414.Size = New System.Drawing.Size(11, 11)
        IOPLED414.TabIndex = 1294
        IOPLED414.TabStop = False
        '
        'IOPLED413
        '
        IOPLED413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED413.Location = New System.Drawing.Point(208, 423)
        IOPLED413.Name = "IOPLED413"
        IOPLED413.Size = New System.Drawing.Size(11, 11)
        IOPLED413.TabIndex = 1305
        IOPLED413.TabStop = False
        '
        'IOPLED412
        '
        IOPLED412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED412.Location = New System.Drawing.Point(224, 423)
        IOPLED412.Name = "IOPLED412"
        IOPLED412.Size = New System.Drawing.Size(11, 11)
        IOPLED412.TabIndex = 1304
        IOPLED412.TabStop = False
        '
        'IOPLED411
        '
        IOPLED411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED411.Location = New System.Drawing.Point(240, 423)
        IOPLED411.Name = "IOPLED411"
        IOPLED411.Size = New System.Drawing.Size(11, 11)
        IOPLED411.TabIndex = 1303
        IOPLED411.TabStop = False
        '
        'IOPLED410
        '
        IOPLED410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED410.Location = New System.Drawing.Point(256, 423)
        IOPLED410.Name = "IOPLED410"
        IOPLED410.Size = New System.Drawing.Size(11, 11)
        IOPLED410.TabIndex = 1306
        IOPLED410.TabStop = False
        '
        'IOPLED409
        '
        IOPLED409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED409.Location = New System.Drawing.Point(272, 423)
        IOPLED409.Name = "IOPLED409"
        IOPLED409.Size = New System.Drawing.Size(11, 11)
        IOPLED409.TabIndex = 1309
        IOPLED409.TabStop = False
        '
        'IOPLED408
        '
        IOPLED408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED408.Location = New System.Drawing.Point(288, 423)
        IOPLED408.Name = "IOPLED408"
        IOPLED408.Size = New System.Drawing.Size(11, 11)
        IOPLED408.TabIndex = 1308
        IOPLED408.TabStop = False
        '
        'IOPLED407
        '
        IOPLED407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED407.Location = New System.Drawing.Point(308, 423)
        IOPLED407.Name = "IOPLED407"
        IOPLED407.Size = New System.Drawing.Size(11, 11)
        IOPLED407.TabIndex = 1307
        IOPLED407.TabStop = False
        '
        'IOPLED406
        '
        IOPLED406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED406.Location = New System.Drawing.Point(324, 423)
        IOPLED406.Name = "IOPLED406"
        IOPLED406.Size = New System.Drawing.Size(11, 11)
        IOPLED406.TabIndex = 1302
        IOPLED406.TabStop = False
        '
        'IOPLED405
        '
        IOPLED405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED405.Location = New System.Drawing.Point(340, 423)
        IOPLED405.Name = "IOPLED405"
        IOPLED405.Size = New System.Drawing.Size(11, 11)
        IOPLED405.TabIndex = 1297
        IOPLED405.TabStop = False
        '
        'IOPLED404
        '
        IOPLED404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED404.Location = New System.Drawing.Point(356, 423)
        IOPLED404.Name = "IOPLED404"
        IOPLED404.Size = New System.Drawing.Size(11, 11)
        IOPLED404.TabIndex = 1296
        IOPLED404.TabStop = False
        '
        'IOPLED403
        '
        IOPLED403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED403.Location = New System.Drawing.Point(372, 423)
        IOPLED403.Name = "IOPLED403"
        IOPLED403.Size = New System.Drawing.Size(11, 11)
        IOPLED403.TabIndex = 1295
        IOPLED403.TabStop = False
        '
        'IOPLED402
        '
        IOPLED402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED402.Location = New System.Drawing.Point(388, 423)
        IOPLED402.Name = "IOPLED402"
        IOPLED402.Size = New System.Drawing.Size(11, 11)
        IOPLED402.TabIndex = 1298
        IOPLED402.TabStop = False
        '
        'IOPLED401
        '
        IOPLED401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED401.Location = New System.Drawing.Point(404, 423)
        IOPLED401.Name = "IOPLED401"
        IOPLED401.Size = New System.Drawing.Size(11, 11)
        IOPLED401.TabIndex = 1301
        IOPLED401.TabStop = False
        '
        'IOPLED400
        '
        IOPLED400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED400.Location = New System.Drawing.Point(420, 423)
        IOPLED400.Name = "IOPLED400"
        IOPLED400.Size = New System.Drawing.Size(11, 11)
        IOPLED400.TabIndex = 1300
        IOPLED400.TabStop = False
        '
        'IOPLED455
        '
        IOPLED455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED455.Location = New System.Drawing.Point(308, 459)
        IOPLED455.Name = "IOPLED455"
        IOPLED455.Size = New System.Drawing.Size(11, 11)
        IOPLED455.TabIndex = 1341
        IOPLED455.TabStop = False
        '
        'IOPLED463
        '
        IOPLED463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED463.Location = New System.Drawing.Point(176, 459)
        IOPLED463.Name = "IOPLED463"
        IOPLED463.Size = New System.Drawing.Size(11, 11)
        IOPLED463.TabIndex = 1342
        IOPLED463.TabStop = False
        '
        'IOPLED511
        '
        IOPLED511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED511.Location = New System.Drawing.Point(176, 495)
        IOPLED511.Name = "IOPLED511"
        IOPLED511.Size = New System.Drawing.Size(11, 11)
        IOPLED511.TabIndex = 1373
        IOPLED511.TabStop = False
        '
        'IOPLED510
        '
        IOPLED510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED510.Location = New System.Drawing.Point(192, 495)
        IOPLED510.Name = "IOPLED510"
        IOPLED510.Size = New System.Drawing.Size(11, 11)
        IOPLED510.TabIndex = 1372
        IOPLED510.TabStop = False
        '
        'IOPLED509
        '
        IOPLED509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED509.Location = New System.Drawing.Point(208, 495)
        IOPLED509.Name = "IOPLED509"
        IOPLED509.Size = New System.Drawing.Size(11, 11)
        IOPLED509.TabIndex = 1374
        IOPLED509.TabStop = False
        '
        'IOPLED508
        '
        IOPLED508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED508.Location = New System.Drawing.Point(224, 495)
        IOPLED508.Name = "IOPLED508"
        IOPLED508.Size = New System.Drawing.Size(11, 11)
        IOPLED508.TabIndex = 1376
        IOPLED508.TabStop = False
        '
        'IOPLED507
        '
        IOPLED507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED507.Location = New System.Drawing.Point(240, 495)
        IOPLED507.Name = "IOPLED507"
        IOPLED507.Size = New System.Drawing.Size(11, 11)
        IOPLED507.TabIndex = 1375
        IOPLED507.TabStop = False
        '
        'IOPLED506
        '
        IOPLED506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED506.Location = New System.Drawing.Point(256, 495)
        IOPLED506.Name = "IOPLED506"
        IOPLED506.Size = New System.Drawing.Size(11, 11)
        IOPLED506.TabIndex = 1371
        IOPLED506.TabStop = False
        '
        'IOPLED505
        '
        IOPLED505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED505.Location = New System.Drawing.Point(272, 495)
        IOPLED505.Name = "IOPLED505"
        IOPLED505.Size = New System.Drawing.Size(11, 11)
        IOPLED505.TabIndex = 1367
        IOPLED505.TabStop = False
        '
        'IOPLED504
        '
        IOPLED504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED504.Location = New System.Drawing.Point(288, 495)
        IOPLED504.Name = "IOPLED504"
        IOPLED504.Size = New System.Drawing.Size(11, 11)
        IOPLED504.TabIndex = 1366
        IOPLED504.TabStop = False
        '
        'IOPLED503
        '
        IOPLED503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED503.Location = New System.Drawing.Point(308, 495)
        IOPLED503.Name = "IOPLED503"
        IOPLED503.Size = New System.Drawing.Size(11, 11)
        IOPLED503.TabIndex = 1368
        IOPLED503.TabStop = False
        '
        'IOPLED502
        '
        IOPLED502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED502.Location = New System.Drawing.Point(324, 495)
        IOPLED502.Name = "IOPLED502"
        IOPLED502.Size = New System.Drawing.Size(11, 11)
        IOPLED502.TabIndex = 1370
        IOPLED502.TabStop = False
        '
        'IOPLED501
        '
        IOPLED501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED501.Location = New System.Drawing.Point(340, 495)
        IOPLED501.Name = "IOPLED501"
        IOPLED501.Size = New System.Drawing.Size(11, 11)
        IOPLED501.TabIndex = 1369
        IOPLED501.TabStop = False
        '
        'IOPLED500
        '
        IOPLED500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED500.Location = New System.Drawing.Point(356, 495)
        IOPLED500.Name = "IOPLED500"
        IOPLED500.Size = New System.Drawing.Size(11, 11)
        IOPLED500.TabIndex = 1377
        IOPLED500.TabStop = False
        '
        'IOPLED499
        '
        IOPLED499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED499.Location = New System.Drawing.Point(372, 495)
        IOPLED499.Name = "IOPLED499"
        IOPLED499.Size = New System.Drawing.Size(11, 11)
        IOPLED499.TabIndex = 1385
        IOPLED499.TabStop = False
        '
        'IOPLED498
        '
        IOPLED498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED498.Location = New System.Drawing.Point(388, 495)
        IOPLED498.Name = "IOPLED498"
        IOPLED498.Size = New System.Drawing.Size(11, 11)
        IOPLED498.TabIndex = 1384
        IOPLED498.TabStop = False
        '
        'IOPLED497
        '
        IOPLED497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED497.Location = New System.Drawing.Point(404, 495)
        IOPLED497.Name = "IOPLED497"
        IOPLED497.Size = New System.Drawing.Size(11, 11)
        IOPLED497.TabIndex = 1386
        IOPLED497.TabStop = False
        '
        'IOPLED496
        '
        IOPLED496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED496.Location = New System.Drawing.Point(420, 495)
        IOPLED496.Name = "IOPLED496"
        IOPLED496.Size = New System.Drawing.Size(11, 11)
        IOPLED496.TabIndex = 1388
        IOPLED496.TabStop = False
        '
        'IOPLED495
        '
        IOPLED495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED495.Location = New System.Drawing.Point(176, 483)
        IOPLED495.Name = "IOPLED495"
        IOPLED495.Size = New System.Drawing.Size(11, 11)
        IOPLED495.TabIndex = 1387
        IOPLED495.TabStop = False
        '
        'IOPLED494
        '
        IOPLED494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED494.Location = New System.Drawing.Point(192, 483)
        IOPLED494.Name = "IOPLED494"
        IOPLED494.Size = New System.Drawing.Size(11, 11)
        IOPLED494.TabIndex = 1383
        IOPLED494.TabStop = False
        '
        'IOPLED493
        '
        IOPLED493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED493.Location = New System.Drawing.Point(208, 483)
        IOPLED493.Name = "IOPLED493"
        IOPLED493.Size = New System.Drawing.Size(11, 11)
        IOPLED493.TabIndex = 1379
        IOPLED493.TabStop = False
        '
        'IOPLED492
        '
        IOPLED492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED492.Location = New System.Drawing.Point(224, 483)
        IOPLED492.Name = "IOPLED492"
        IOPLED492.Size = New System.Drawing.Size(11, 11)
        IOPLED492.TabIndex = 1378
        IOPLED492.TabStop = False
        '
        'IOPLED491
        '
        IOPLED491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED491.Location = New System.Drawing.Point(240, 483)
        IOPLED491.Name = "IOPLED491"
        IOPLED491.Size = New System.Drawing.Size(11, 11)
        IOPLED491.TabIndex = 1380
        IOPLED491.TabStop = False
        '
        'IOPLED490
        '
        IOPLED490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED490.Location = New System.Drawing.Point(256, 483)
        IOPLED490.Name = "IOPLED490"
        IOPLED490.Size = New System.Drawing.Size(11, 11)
        IOPLED490.TabIndex = 1382
        IOPLED490.TabStop = False
        '
        'IOPLED489
        '
        IOPLED489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED489.Location = New System.Drawing.Point(272, 483)
        IOPLED489.Name = "IOPLED489"
        IOPLED489.Size = New System.Drawing.Size(11, 11)
        IOPLED489.TabIndex = 1381
        IOPLED489.TabStop = False
        '
        'IOPLED488
        '
        IOPLED488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED488.Location = New System.Drawing.Point(288, 483)
        IOPLED488.Name = "IOPLED488"
        IOPLED488.Size = New System.Drawing.Size(11, 11)
        IOPLED488.TabIndex = 1350
        IOPLED488.TabStop = False
        '
        'IOPLED487
        '
        IOPLED487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED487.Location = New System.Drawing.Point(308, 483)
        IOPLED487.Name = "IOPLED487"
        IOPLED487.Size = New System.Drawing.Size(11, 11)
        IOPLED487.TabIndex = 1349
        IOPLED487.TabStop = False
        '
        'IOPLED485
        '
        IOPLED485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED485.Location = New System.Drawing.Point(340, 483)
        IOPLED485.Name = "IOPLED485"
        IOPLED485.Size = New System.Drawing.Size(11, 11)
        IOPLED485.TabIndex = 1351
        IOPLED485.TabStop = False
        '
        'IOPLED484
        '
        IOPLED484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED484.Location = New System.Drawing.Point(356, 483)
        IOPLED484.Name = "IOPLED484"
        IOPLED484.Size = New System.Drawing.Size(11, 11)
        IOPLED484.TabIndex = 1353
        IOPLED484.TabStop = False
        '
        'IOPLED483
        '
        IOPLED483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED483.Location = New System.Drawing.Point(372, 483)
        IOPLED483.Name = "IOPLED483"
        IOPLED483.Size = New System.Drawing.Size(11, 11)
        IOPLED483.TabIndex = 1352
        IOPLED483.TabStop = False
        '
        'IOPLED482
        '
        IOPLED482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED482.Location = New System.Drawing.Point(388, 483)
        IOPLED482.Name = "IOPLED482"
        IOPLED482.Size = New System.Drawing.Size(11, 11)
        IOPLED482.TabIndex = 1348
        IOPLED482.TabStop = False
        '
        'IOPLED481
        '
        IOPLED481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED481.Location = New System.Drawing.Point(404, 483)
        IOPLED481.Name = "IOPLED481"
        IOPLED481.Size = New System.Drawing.Size(11, 11)
        IOPLED481.TabIndex = 1344
        IOPLED481.TabStop = False
        '
        'IOPLED480
        '
        IOPLED480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED480.Location = New System.Drawing.Point(420, 483)
        IOPLED480.Name = "IOPLED480"
        IOPLED480.Size = New System.Drawing.Size(11, 11)
        IOPLED480.TabIndex = 1343
        IOPLED480.TabStop = False
        '
        'IOPLED479
        '
        IOPLED479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED479.Location = New System.Drawing.Point(176, 471)
        IOPLED479.Name = "IOPLED479"
        IOPLED479.Size = New System.Drawing.Size(11, 11)
        IOPLED479.TabIndex = 1345
        IOPLED479.TabStop = False
        '
        'IOPLED478
        '
        IOPLED478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED478.Location = New System.Drawing.Point(192, 471)
        IOPLED478.Name = "IOPLED478"
        IOPLED478.Size = New System.Drawing.Size(11, 11)
        IOPLED478.TabIndex = 1347
        IOPLED478.TabStop = False
        '
        'IOPLED477
        '
        IOPLED477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED477.Location = New System.Drawing.Point(208, 471)
        IOPLED477.Name = "IOPLED477"
        IOPLED477.Size = New System.Drawing.Size(11, 11)
        IOPLED477.TabIndex = 1346
        IOPLED477.TabStop = False
        '
        'IOPLED476
        '
        IOPLED476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED476.Location = New System.Drawing.Point(224, 471)
        IOPLED476.Name = "IOPLED476"
        IOPLED476.Size = New System.Drawing.Size(11, 11)
        IOPLED476.TabIndex = 1354
        IOPLED476.TabStop = False
        '
        'IOPLED475
        '
        IOPLED475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED475.Location = New System.Drawing.Point(240, 471)
        IOPLED475.Name = "IOPLED475"
        IOPLED475.Size = New System.Drawing.Size(11, 11)
        IOPLED475.TabIndex = 1362
        IOPLED475.TabStop = False
        '
        'IOPLED474
        '
        IOPLED474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED474.Location = New System.Drawing.Point(256, 471)
        IOPLED474.Name = "IOPLED474"
        IOPLED474.Size = New System.Drawing.Size(11, 11)
        IOPLED474.TabIndex = 1361
        IOPLED474.TabStop = False
        '
        'IOPLED473
        '
        IOPLED473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED473.Location = New System.Drawing.Point(272, 471)
        IOPLED473.Name = "IOPLED473"
        IOPLED473.Size = New System.Drawing.Size(11, 11)
        IOPLED473.TabIndex = 1363
        IOPLED473.TabStop = False
        '
        'IOPLED472
        '
        IOPLED472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED472.Location = New System.Drawing.Point(288, 471)
        IOPLED472.Name = "IOPLED472"
        IOPLED472.Size = New System.Drawing.Size(11, 11)
        IOPLED472.TabIndex = 1365
        IOPLED472.TabStop = False
        '
        'IOPLED471
        '
        IOPLED471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED471.Location = New System.Drawing.Point(308, 471)
        IOPLED471.Name = "IOPLED471"
        IOPLED471.Size = New System.Drawing.Size(11, 11)
        IOPLED471.TabIndex = 1364
        IOPLED471.TabStop = False
        '
        'IOPLED469
        '
        IOPLED469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED469.Location = New System.Drawing.Point(340, 471)
        IOPLED469.Name = "IOPLED469"
        IOPLED469.Size = New System.Drawing.Size(11, 11)
        IOPLED469.TabIndex = 1360
        IOPLED469.TabStop = False
        '
        'IOPLED468
        '
        IOPLED468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED468.Location = New System.Drawing.Point(356, 471)
        IOPLED468.Name = "IOPLED468"
        IOPLED468.Size = New System.Drawing.Size(11, 11)
        IOPLED468.TabIndex = 1356
        IOPLED468.TabStop = False
        '
        'IOPLED467
        '
        IOPLED467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED467.Location = New System.Drawing.Point(372, 471)
        IOPLED467.Name = "IOPLED467"
        IOPLED467.Size = New System.Drawing.Size(11, 11)
        IOPLED467.TabIndex = 1355
        IOPLED467.TabStop = False
        '
        'IOPLED466
        '
        IOPLED466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED466.Location = New System.Drawing.Point(388, 471)
        IOPLED466.Name = "IOPLED466"
        IOPLED466.Size = New System.Drawing.Size(11, 11)
        IOPLED466.TabIndex = 1357
        IOPLED466.TabStop = False
        '
        'IOPLED465
        '
        IOPLED465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED465.Location = New System.Drawing.Point(404, 471)
        IOPLED465.Name = "IOPLED465"
        IOPLED465.Size = New System.Drawing.Size(11, 11)
        IOPLED465.TabIndex = 1359
        IOPLED465.TabStop = False
        '
        'IOPLED464
        '
        IOPLED464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED464.Location = New System.Drawing.Point(420, 471)
        IOPLED464.Name = "IOPLED464"
        IOPLED464.Size = New System.Drawing.Size(11, 11)
        IOPLED464.TabIndex = 1358
        IOPLED464.TabStop = False
        '
        'IOPLED470
        '
        IOPLED470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED470.Location = New System.Drawing.Point(324, 471)
        IOPLED470.Name = "IOPLED470"
        IOPLED470.Size = New System.Drawing.Size(11, 11)
        IOPLED470.TabIndex = 1389
        IOPLED470.TabStop = False
        '
        'IOPLED486
        '
        IOPLED486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED486.Location = New System.Drawing.Point(324, 483)
        IOPLED486.Name = "IOPLED486"
        IOPLED486.Size = New System.Drawing.Size(11, 11)
        IOPLED486.TabIndex = 1390
        IOPLED486.TabStop = False
        '
        'IOPLED287
        '
        IOPLED287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED287.Location = New System.Drawing.Point(176, 323)
        IOPLED287.Name = "IOPLED287"
        IOPLED287.Size = New System.Drawing.Size(11, 11)
        IOPLED287.TabIndex = 1396
        IOPLED287.TabStop = False
        '
        'IOPLED286
        '
        IOPLED286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED286.Location = New System.Drawing.Point(192, 323)
        IOPLED286.Name = "IOPLED286"
        IOPLED286.Size = New System.Drawing.Size(11, 11)
        IOPLED286.TabIndex = 1402
        IOPLED286.TabStop = False
        '
        'IOPLED285
        '
        IOPLED285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED285.Location = New System.Drawing.Point(208, 323)
        IOPLED285.Name = "IOPLED285"
        IOPLED285.Size = New System.Drawing.Size(11, 11)
        IOPLED285.TabIndex = 1401
        IOPLED285.TabStop = False
        '
        'IOPLED284
        '
        IOPLED284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED284.Location = New System.Drawing.Point(224, 323)
        IOPLED284.Name = "IOPLED284"
        IOPLED284.Size = New System.Drawing.Size(11, 11)
        IOPLED284.TabIndex = 1400
        IOPLED284.TabStop = False
        '
        'IOPLED283
        '
        IOPLED283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED283.Location = New System.Drawing.Point(240, 323)
        IOPLED283.Name = "IOPLED283"
        IOPLED283.Size = New System.Drawing.Size(11, 11)
        IOPLED283.TabIndex = 1403
        IOPLED283.TabStop = False
        '
        'IOPLED282
        '
        IOPLED282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED282.Location = New System.Drawing.Point(256, 323)
        IOPLED282.Name = "IOPLED282"
        IOPLED282.Size = New System.Drawing.Size(11, 11)
        IOPLED282.TabIndex = 1406
        IOPLED282.TabStop = False
        '
        'IOPLED281
        '
        IOPLED281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED281.Location = New System.Drawing.Point(272, 323)
        IOPLED281.Name = "IOPLED281"
        IOPLED281.Size = New System.Drawing.Size(11, 11)
        IOPLED281.TabIndex = 1405
        IOPLED281.TabStop = False
        '
        'IOPLED280
        '
        IOPLED280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED280.Location = New System.Drawing.Point(288, 323)
        IOPLED280.Name = "IOPLED280"
        IOPLED280.Size = New System.Drawing.Size(11, 11)
        IOPLED280.TabIndex = 1404
        IOPLED280.TabStop = False
        '
        'IOPLED278
        '
        IOPLED278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED278.Location = New System.Drawing.Point(324, 323)
        IOPLED278.Name = "IOPLED278"
        IOPLED278.Size = New System.Drawing.Size(11, 11)
        IOPLED278.TabIndex = 1399
        IOPLED278.TabStop = False
        '
        'IOPLED277
        '
        IOPLED277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED277.Location = New System.Drawing.Point(340, 323)
        IOPLED277.Name = "IOPLED277"
        IOPLED277.Size = New System.Drawing.Size(11, 11)
        IOPLED277.TabIndex = 1394
        IOPLED277.TabStop = False
        '
        'IOPLED276
        '
        IOPLED276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED276.Location = New System.Drawing.Point(356, 323)
        IOPLED276.Name = "IOPLED276"
        IOPLED276.Size = New System.Drawing.Size(11, 11)
        IOPLED276.TabIndex = 1393
        IOPLED276.TabStop = False
        '
        'IOPLED275
        '
        IOPLED275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED275.Location = New System.Drawing.Point(372, 323)
        IOPLED275.Name = "IOPLED275"
        IOPLED275.Size = New System.Drawing.Size(11, 11)
        IOPLED275.TabIndex = 1392
        IOPLED275.TabStop = False
        '
        'IOPLED274
        '
        IOPLED274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED274.Location = New System.Drawing.Point(388, 323)
        IOPLED274.Name = "IOPLED274"
        IOPLED274.Size = New System.Drawing.Size(11, 11)
        IOPLED274.TabIndex = 1395
        IOPLED274.TabStop = False
        '
        'IOPLED273
        '
        IOPLED273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED273.Location = New System.Drawing.Point(404, 323)
        IOPLED273.Name = "IOPLED273"
        IOPLED273.Size = New System.Drawing.Size(11, 11)
        IOPLED273.TabIndex = 1398
        IOPLED273.TabStop = False
        '
        'IOPLED272
        '
        IOPLED272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED272.Location = New System.Drawing.Point(420, 323)
        IOPLED272.Name = "IOPLED272"
        IOPLED272.Size = New System.Drawing.Size(11, 11)
        IOPLED272.TabIndex = 1397
        IOPLED272.TabStop = False
        '
        'IOPLED279
        '
        IOPLED279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED279.Location = New System.Drawing.Point(308, 323)
        IOPLED279.Name = "IOPLED279"
        IOPLED279.Size = New System.Drawing.Size(11, 11)
        IOPLED279.TabIndex = 1407
        IOPLED279.TabStop = False
        '
        'IOPLED319
        '
        IOPLED319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED319.Location = New System.Drawing.Point(176, 347)
        IOPLED319.Name = "IOPLED319"
        IOPLED319.Size = New System.Drawing.Size(11, 11)
        IOPLED319.TabIndex = 1429
        IOPLED319.TabStop = False
        '
        'IOPLED318
        '
        IOPLED318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED318.Location = New System.Drawing.Point(192, 347)
        IOPLED318.Name = "IOPLED318"
        IOPLED318.Size = New System.Drawing.Size(11, 11)
        IOPLED318.TabIndex = 1428
        IOPLED318.TabStop = False
        '
        'IOPLED317
        '
        IOPLED317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED317.Location = New System.Drawing.Point(208, 347)
        IOPLED317.Name = "IOPLED317"
        IOPLED317.Size = New System.Drawing.Size(11, 11)
        IOPLED317.TabIndex = 1431
        IOPLED317.TabStop = False
        '
        'IOPLED316
        '
        IOPLED316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED316.Location = New System.Drawing.Point(224, 347)
        IOPLED316.Name = "IOPLED316"
        IOPLED316.Size = New System.Drawing.Size(11, 11)
        IOPLED316.TabIndex = 1430
        IOPLED316.TabStop = False
        '
        'IOPLED315
        '
        IOPLED315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED315.Location = New System.Drawing.Point(240, 347)
        IOPLED315.Name = "IOPLED315"
        IOPLED315.Size = New System.Drawing.Size(11, 11)
        IOPLED315.TabIndex = 1425
        IOPLED315.TabStop = False
        '
        'IOPLED314
        '
        IOPLED314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED314.Location = New System.Drawing.Point(256, 347)
        IOPLED314.Name = "IOPLED314"
        IOPLED314.Size = New System.Drawing.Size(11, 11)
        IOPLED314.TabIndex = 1424
        IOPLED314.TabStop = False
        '
        'IOPLED313
        '
        IOPLED313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED313.Location = New System.Drawing.Point(272, 347)
        IOPLED313.Name = "IOPLED313"
        IOPLED313.Size = New System.Drawing.Size(11, 11)
        IOPLED313.TabIndex = 1427
        IOPLED313.TabStop = False
        '
        'IOPLED312
        '
        IOPLED312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED312.Location = New System.Drawing.Point(288, 347)
        IOPLED312.Name = "IOPLED312"
        IOPLED312.Size = New System.Drawing.Size(11, 11)
        IOPLED312.TabIndex = 1426
        IOPLED312.TabStop = False
        '
        'IOPLED311
        '
        IOPLED311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED311.Location = New System.Drawing.Point(308, 347)
        IOPLED311.Name = "IOPLED311"
        IOPLED311.Size = New System.Drawing.Size(11, 11)
        IOPLED311.TabIndex = 1437
        IOPLED311.TabStop = False
        '
        'IOPLED310
        '
        IOPLED310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED310.Location = New System.Drawing.Point(324, 347)
        IOPLED310.Name = "IOPLED310"
        IOPLED310.Size = New System.Drawing.Size(11, 11)
        IOPLED310.TabIndex = 1436
        IOPLED310.TabStop = False
        '
        'IOPLED309
        '
        IOPLED309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED309.Location = New System.Drawing.Point(340, 347)
        IOPLED309.Name = "IOPLED309"
        IOPLED309.Size = New System.Drawing.Size(11, 11)
        IOPLED309.TabIndex = 1439
        IOPLED309.TabStop = False
        '
        'IOPLED308
        '
        IOPLED308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED308.Location = New System.Drawing.Point(356, 347)
        IOPLED308.Name = "IOPLED308"
        IOPLED308.Size = New System.Drawing.Size(11, 11)
        IOPLED308.TabIndex = 1438
        IOPLED308.TabStop = False
        '
        'IOPLED307
        '
        IOPLED307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED307.Location = New System.Drawing.Point(372, 347)
        IOPLED307.Name = "IOPLED307"
        IOPLED307.Size = New System.Drawing.Size(11, 11)
        IOPLED307.TabIndex = 1433
        IOPLED307.TabStop = False
        '
        'IOPLED306
        '
        IOPLED306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED306.Location = New System.Drawing.Point(388, 347)
        IOPLED306.Name = "IOPLED306"
        IOPLED306.Size = New System.Drawing.Size(11, 11)
        IOPLED306.TabIndex = 1432
        IOPLED306.TabStop = False
        '
        'IOPLED305
        '
        IOPLED305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED305.Location = New System.Drawing.Point(404, 347)
        IOPLED305.Name = "IOPLED305"
        IOPLED305.Size = New System.Drawing.Size(11, 11)
        IOPLED305.TabIndex = 1435
        IOPLED305.TabStop = False
        '
        'IOPLED304
        '
        IOPLED304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED304.Location = New System.Drawing.Point(420, 347)
        IOPLED304.Name = "IOPLED304"
        IOPLED304.Size = New System.Drawing.Size(11, 11)
        IOPLED304.TabIndex = 1434
        IOPLED304.TabStop = False
        '
        'IOPLED303
        '
        IOPLED303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED303.Location = New System.Drawing.Point(176, 335)
        IOPLED303.Name = "IOPLED303"
        IOPLED303.Size = New System.Drawing.Size(11, 11)
        IOPLED303.TabIndex = 1413
        IOPLED303.TabStop = False
        '
        'IOPLED302
        '
        IOPLED302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED302.Location = New System.Drawing.Point(192, 335)
        IOPLED302.Name = "IOPLED302"
        IOPLED302.Size = New System.Drawing.Size(11, 11)
        IOPLED302.TabIndex = 1412
        IOPLED302.TabStop = False
        '
        'IOPLED301
        '
        IOPLED301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED301.Location = New System.Drawing.Point(208, 335)
        IOPLED301.Name = "IOPLED301"
        IOPLED301.Size = New System.Drawing.Size(11, 11)
        IOPLED301.TabIndex = 1415
        IOPLED301.TabStop = False
        '
        'IOPLED300
        '
        IOPLED300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED300.Location = New System.Drawing.Point(224, 335)
        IOPLED300.Name = "IOPLED300"
        IOPLED300.Size = New System.Drawing.Size(11, 11)
        IOPLED300.TabIndex = 1414
        IOPLED300.TabStop = False
        '
        'IOPLED299
        '
        IOPLED299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED299.Location = New System.Drawing.Point(240, 335)
        IOPLED299.Name = "IOPLED299"
        IOPLED299.Size = New System.Drawing.Size(11, 11)
        IOPLED299.TabIndex = 1409
        IOPLED299.TabStop = False
        '
        'IOPLED298
        '
        IOPLED298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED298.Location = New System.Drawing.Point(256, 335)
        IOPLED298.Name = "IOPLED298"
        IOPLED298.Size = New System.Drawing.Size(11, 11)
        IOPLED298.TabIndex = 1408
        IOPLED298.TabStop = False
        '
        'IOPLED297
        '
        IOPLED297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED297.Location = New System.Drawing.Point(272, 335)
        IOPLED297.Name = "IOPLED297"
        IOPLED297.Size = New System.Drawing.Size(11, 11)
        IOPLED297.TabIndex = 1411
        IOPLED297.TabStop = False
        '
        'IOPLED296
        '
        IOPLED296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED296.Location = New System.Drawing.Point(288, 335)
        IOPLED296.Name = "IOPLED296"
        IOPLED296.Size = New System.Drawing.Size(11, 11)
        IOPLED296.TabIndex = 1410
        IOPLED296.TabStop = False
        '
        'IOPLED295
        '
        IOPLED295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED295.Location = New System.Drawing.Point(308, 335)
        IOPLED295.Name = "IOPLED295"
        IOPLED295.Size = New System.Drawing.Size(11, 11)
        IOPLED295.TabIndex = 1421
        IOPLED295.TabStop = False
        '
        'IOPLED294
        '
        IOPLED294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED294.Location = New System.Drawing.Point(324, 335)
        IOPLED294.Name = "IOPLED294"
        IOPLED294.Size = New System.Drawing.Size(11, 11)
        IOPLED294.TabIndex = 1420
        IOPLED294.TabStop = False
        '
        'IOPLED293
        '
        IOPLED293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED293.Location = New System.Drawing.Point(340, 335)
        IOPLED293.Name = "IOPLED293"
        IOPLED293.Size = New System.Drawing.Size(11, 11)
        IOPLED293.TabIndex = 1423
        IOPLED293.TabStop = False
        '
        'IOPLED292
        '
        IOPLED292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED292.Location = New System.Drawing.Point(356, 335)
        IOPLED292.Name = "IOPLED292"
        IOPLED292.Size = New System.Drawing.Size(11, 11)
        IOPLED292.TabIndex = 1422
        IOPLED292.TabStop = False
        '
        'IOPLED291
        '
        IOPLED291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED291.Location = New System.Drawing.Point(372, 335)
        IOPLED291.Name = "IOPLED291"
        IOPLED291.Size = New System.Drawing.Size(11, 11)
        IOPLED291.TabIndex = 1417
        IOPLED291.TabStop = False
        '
        'IOPLED290
        '
        IOPLED290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED290.Location = New System.Drawing.Point(388, 335)
        IOPLED290.Name = "IOPLED290"
        IOPLED290.Size = New System.Drawing.Size(11, 11)
        IOPLED290.TabIndex = 1416
        IOPLED290.TabStop = False
        '
        'IOPLED289
        '
        IOPLED289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED289.Location = New System.Drawing.Point(404, 335)
        IOPLED289.Name = "IOPLED289"
        IOPLED289.Size = New System.Drawing.Size(11, 11)
        IOPLED289.TabIndex = 1419
        IOPLED289.TabStop = False
        '
        'IOPLED288
        '
        IOPLED288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED288.Location = New System.Drawing.Point(420, 335)
        IOPLED288.Name = "IOPLED288"
        IOPLED288.Size = New System.Drawing.Size(11, 11)
        IOPLED288.TabIndex = 1418
        IOPLED288.TabStop = False
        '
        'IOPLED367
        '
        IOPLED367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED367.Location = New System.Drawing.Point(176, 383)
        IOPLED367.Name = "IOPLED367"
        IOPLED367.Size = New System.Drawing.Size(11, 11)
        IOPLED367.TabIndex = 1456
        IOPLED367.TabStop = False
        '
        'IOPLED366
        '
        IOPLED366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED366.Location = New System.Drawing.Point(192, 383)
        IOPLED366.Name = "IOPLED366"
        IOPLED366.Size = New System.Drawing.Size(11, 11)
        IOPLED366.TabIndex = 1472
        IOPLED366.TabStop = False
        '
        'IOPLED365
        '
        IOPLED365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED365.Location = New System.Drawing.Point(208, 383)
        IOPLED365.Name = "IOPLED365"
        IOPLED365.Size = New System.Drawing.Size(11, 11)
        IOPLED365.TabIndex = 1471
        IOPLED365.TabStop = False
        '
        'IOPLED364
        '
        IOPLED364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED364.Location = New System.Drawing.Point(224, 383)
        IOPLED364.Name = "IOPLED364"
        IOPLED364.Size = New System.Drawing.Size(11, 11)
        IOPLED364.TabIndex = 1473
        IOPLED364.TabStop = False
        '
        'IOPLED363
        '
        IOPLED363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED363.Location = New System.Drawing.Point(240, 383)
        IOPLED363.Name = "IOPLED363"
        IOPLED363.Size = New System.Drawing.Size(11, 11)
        IOPLED363.TabIndex = 1475
        IOPLED363.TabStop = False
        '
        'IOPLED362
        '
        IOPLED362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED362.Location = New System.Drawing.Point(256, 383)
        IOPLED362.Name = "IOPLED362"
        IOPLED362.Size = New System.Drawing.Size(11, 11)
        IOPLED362.TabIndex = 1474
        IOPLED362.TabStop = False
        '
        'IOPLED361
        '
        IOPLED361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED361.Location = New System.Drawing.Point(272, 383)
        IOPLED361.Name = "IOPLED361"
        IOPLED361.Size = New System.Drawing.Size(11, 11)
        IOPLED361.TabIndex = 1470
        IOPLED361.TabStop = False
        '
        'IOPLED360
        '
        IOPLED360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED360.Location = New System.Drawing.Point(288, 383)
        IOPLED360.Name = "IOPLED360"
        IOPLED360.Size = New System.Drawing.Size(11, 11)
        IOPLED360.TabIndex = 1466
        IOPLED360.TabStop = False
        '
        'IOPLED359
        '
        IOPLED359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED359.Location = New System.Drawing.Point(308, 383)
        IOPLED359.Name = "IOPLED359"
        IOPLED359.Size = New System.Drawing.Size(11, 11)
        IOPLED359.TabIndex = 1465
        IOPLED359.TabStop = False
        '
        'IOPLED358
        '
        IOPLED358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED358.Location = New System.Drawing.Point(324, 383)
        IOPLED358.Name = "IOPLED358"
        IOPLED358.Size = New System.Drawing.Size(11, 11)
        IOPLED358.TabIndex = 1467
        IOPLED358.TabStop = False
        '
        'IOPLED357
        '
        IOPLED357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED357.Location = New System.Drawing.Point(340, 383)
        IOPLED357.Name = "IOPLED357"
        IOPLED357.Size = New System.Drawing.Size(11, 11)
        IOPLED357.TabIndex = 1469
        IOPLED357.TabStop = False
        '
        'IOPLED356
        '
        IOPLED356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED356.Location = New System.Drawing.Point(356, 383)
        IOPLED356.Name = "IOPLED356"
        IOPLED356.Size = New System.Drawing.Size(11, 11)
        IOPLED356.TabIndex = 1468
        IOPLED356.TabStop = False
        '
        'IOPLED355
        '
        IOPLED355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED355.Location = New System.Drawing.Point(372, 383)
        IOPLED355.Name = "IOPLED355"
        IOPLED355.Size = New System.Drawing.Size(11, 11)
        IOPLED355.TabIndex = 1476
        IOPLED355.TabStop = False
        '
        'IOPLED354
        '
        IOPLED354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED354.Location = New System.Drawing.Point(388, 383)
        IOPLED354.Name = "IOPLED354"
        IOPLED354.Size = New System.Drawing.Size(11, 11)
        IOPLED354.TabIndex = 1484
        IOPLED354.TabStop = False
        '
        'IOPLED353
        '
        IOPLED353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED353.Location = New System.Drawing.Point(404, 383)
        IOPLED353.Name = "IOPLED353"
        IOPLED353.Size = New System.Drawing.Size(11, 11)
        IOPLED353.TabIndex = 1483
        IOPLED353.TabStop = False
        '
        'IOPLED352
        '
        IOPLED352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED352.Location = New System.Drawing.Point(420, 383)
        IOPLED352.Name = "IOPLED352"
        IOPLED352.Size = New System.Drawing.Size(11, 11)
        IOPLED352.TabIndex = 1485
        IOPLED352.TabStop = False
        '
        'IOPLED351
        '
        IOPLED351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED351.Location = New System.Drawing.Point(176, 371)
        IOPLED351.Name = "IOPLED351"
        IOPLED351.Size = New System.Drawing.Size(11, 11)
        IOPLED351.TabIndex = 1487
        IOPLED351.TabStop = False
        '
        'IOPLED350
        '
        IOPLED350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED350.Location = New System.Drawing.Point(192, 371)
        IOPLED350.Name = "IOPLED350"
        IOPLED350.Size = New System.Drawing.Size(11, 11)
        IOPLED350.TabIndex = 1486
        IOPLED350.TabStop = False
        '
        'IOPLED349
        '
        IOPLED349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED349.Location = New System.Drawing.Point(208, 371)
        IOPLED349.Name = "IOPLED349"
        IOPLED349.Size = New System.Drawing.Size(11, 11)
        IOPLED349.TabIndex = 1482
        IOPLED349.TabStop = False
        '
        'IOPLED348
        '
        IOPLED348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED348.Location = New System.Drawing.Point(224, 371)
        IOPLED348.Name = "IOPLED348"
        IOPLED348.Size = New System.Drawing.Size(11, 11)
        IOPLED348.TabIndex = 1478
        IOPLED348.TabStop = False
        '
        'IOPLED347
        '
        IOPLED347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED347.Location = New System.Drawing.Point(240, 371)
        IOPLED347.Name = "IOPLED347"
        IOPLED347.Size = New System.Drawing.Size(11, 11)
        IOPLED347.TabIndex = 1477
        IOPLED347.TabStop = False
        '
        'IOPLED346
        '
        IOPLED346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED346.Location = New System.Drawing.Point(256, 371)
        IOPLED346.Name = "IOPLED346"
        IOPLED346.Size = New System.Drawing.Size(11, 11)
        IOPLED346.TabIndex = 1479
        IOPLED346.TabStop = False
        '
        'IOPLED345
        '
        IOPLED345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED345.Location = New System.Drawing.Point(272, 371)
        IOPLED345.Name = "IOPLED345"
        IOPLED345.Size = New System.Drawing.Size(11, 11)
        IOPLED345.TabIndex = 1481
        IOPLED345.TabStop = False
        '
        'IOPLED344
        '
        IOPLED344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        IOPLED344.Location = New System.Drawing.Point(288, 371)
        IOPLED344.Name = "IOPLED344"
        IOPLED344.Size = New System.Drawing.Size(11, 11)
        IOPLED344.TabIndex = 1480
        IOPLED344.TabStop = False
        '
        'IOPLED343
        '
        IOPLED343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
