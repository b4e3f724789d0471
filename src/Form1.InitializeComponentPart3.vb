Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.E436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E436.Image = CType(resources.GetObject("E436.Image"), System.Drawing.Image)
        Me.E436.Location = New System.Drawing.Point(192, 72)
        Me.E436.Name = "E436"
        Me.E436.Size = New System.Drawing.Size(22, 22)
        Me.E436.TabIndex = 336
        Me.E436.TabStop = False
        Me.E437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E437.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E437.Image = CType(resources.GetObject("E437.Image"), System.Drawing.Image)
        Me.E437.Location = New System.Drawing.Point(216, 72)
        Me.E437.Name = "E437"
        Me.E437.Size = New System.Drawing.Size(22, 22)
        Me.E437.TabIndex = 335
        Me.E437.TabStop = False
        Me.E430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E430.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E430.Image = CType(resources.GetObject("E430.Image"), System.Drawing.Image)
        Me.E430.Location = New System.Drawing.Point(48, 72)
        Me.E430.Name = "E430"
        Me.E430.Size = New System.Drawing.Size(22, 22)
        Me.E430.TabIndex = 334
        Me.E430.TabStop = False
        Me.E42F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E42F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E42F.Image = CType(resources.GetObject("E42F.Image"), System.Drawing.Image)
        Me.E42F.Location = New System.Drawing.Point(24, 72)
        Me.E42F.Name = "E42F"
        Me.E42F.Size = New System.Drawing.Size(22, 22)
        Me.E42F.TabIndex = 333
        Me.E42F.TabStop = False
        Me.E42E.BackColor = System.Drawing.SystemColors.Control
        Me.E42E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E42E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E42E.Image = CType(resources.GetObject("E42E.Image"), System.Drawing.Image)
        Me.E42E.Location = New System.Drawing.Point(0, 72)
        Me.E42E.Name = "E42E"
        Me.E42E.Size = New System.Drawing.Size(22, 22)
        Me.E42E.TabIndex = 332
        Me.E42E.TabStop = False
        Me.E429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E429.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E429.Image = CType(resources.GetObject("E429.Image"), System.Drawing.Image)
        Me.E429.Location = New System.Drawing.Point(240, 48)
        Me.E429.Name = "E429"
        Me.E429.Size = New System.Drawing.Size(22, 22)
        Me.E429.TabIndex = 331
        Me.E429.TabStop = False
        Me.E42A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E42A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E42A.Image = CType(resources.GetObject("E42A.Image"), System.Drawing.Image)
        Me.E42A.Location = New System.Drawing.Point(264, 48)
        Me.E42A.Name = "E42A"
        Me.E42A.Size = New System.Drawing.Size(22, 22)
        Me.E42A.TabIndex = 330
        Me.E42A.TabStop = False
        Me.E42B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E42B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E42B.Image = CType(resources.GetObject("E42B.Image"), System.Drawing.Image)
        Me.E42B.Location = New System.Drawing.Point(288, 48)
        Me.E42B.Name = "E42B"
        Me.E42B.Size = New System.Drawing.Size(22, 22)
        Me.E42B.TabIndex = 329
        Me.E42B.TabStop = False
        Me.E42C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E42C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E42C.Image = CType(resources.GetObject("E42C.Image"), System.Drawing.Image)
        Me.E42C.Location = New System.Drawing.Point(312, 48)
        Me.E42C.Name = "E42C"
        Me.E42C.Size = New System.Drawing.Size(22, 22)
        Me.E42C.TabIndex = 328
        Me.E42C.TabStop = False
        Me.E42D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E42D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E42D.Image = CType(resources.GetObject("E42D.Image"), System.Drawing.Image)
        Me.E42D.Location = New System.Drawing.Point(336, 48)
        Me.E42D.Name = "E42D"
        Me.E42D.Size = New System.Drawing.Size(22, 22)
        Me.E42D.TabIndex = 327
        Me.E42D.TabStop = False
        Me.E422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E422.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E422.Image = CType(resources.GetObject("E422.Image"), System.Drawing.Image)
        Me.E422.Location = New System.Drawing.Point(72, 48)
        Me.E422.Name = "E422"
        Me.E422.Size = New System.Drawing.Size(22, 22)
        Me.E422.TabIndex = 326
        Me.E422.TabStop = False
        Me.E423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E423.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E423.Image = CType(resources.GetObject("E423.Image"), System.Drawing.Image)
        Me.E423.Location = New System.Drawing.Point(96, 48)
        Me.E423.Name = "E423"
        Me.E423.Size = New System.Drawing.Size(22, 22)
        Me.E423.TabIndex = 325
        Me.E423.TabStop = False
        Me.E424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E424.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E424.Image = CType(resources.GetObject("E424.Image"), System.Drawing.Image)
        Me.E424.Location = New System.Drawing.Point(120, 48)
        Me.E424.Name = "E424"
        Me.E424.Size = New System.Drawing.Size(22, 22)
        Me.E424.TabIndex = 324
        Me.E424.TabStop = False
        Me.E425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E425.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E425.Image = CType(resources.GetObject("E425.Image"), System.Drawing.Image)
        Me.E425.Location = New System.Drawing.Point(144, 48)
        Me.E425.Name = "E425"
        Me.E425.Size = New System.Drawing.Size(22, 22)
        Me.E425.TabIndex = 323
        Me.E425.TabStop = False
        Me.E426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E426.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E426.Image = CType(resources.GetObject("E426.Image"), System.Drawing.Image)
        Me.E426.Location = New System.Drawing.Point(168, 48)
        Me.E426.Name = "E426"
        Me.E426.Size = New System.Drawing.Size(22, 22)
        Me.E426.TabIndex = 322
        Me.E426.TabStop = False
        Me.E427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E427.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E427.Image = CType(resources.GetObject("E427.Image"), System.Drawing.Image)
        Me.E427.Location = New System.Drawing.Point(192, 48)
        Me.E427.Name = "E427"
        Me.E427.Size = New System.Drawing.Size(22, 22)
        Me.E427.TabIndex = 321
        Me.E427.TabStop = False
        Me.E428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E428.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E428.Image = CType(resources.GetObject("E428.Image"), System.Drawing.Image)
        Me.E428.Location = New System.Drawing.Point(216, 48)
        Me.E428.Name = "E428"
        Me.E428.Size = New System.Drawing.Size(22, 22)
        Me.E428.TabIndex = 320
        Me.E428.TabStop = False
        Me.E421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E421.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E421.Image = CType(resources.GetObject("E421.Image"), System.Drawing.Image)
        Me.E421.Location = New System.Drawing.Point(48, 48)
        Me.E421.Name = "E421"
        Me.E421.Size = New System.Drawing.Size(22, 22)
        Me.E421.TabIndex = 319
        Me.E421.TabStop = False
        Me.E420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E420.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E420.Image = CType(resources.GetObject("E420.Image"), System.Drawing.Image)
        Me.E420.Location = New System.Drawing.Point(24, 48)
        Me.E420.Name = "E420"
        Me.E420.Size = New System.Drawing.Size(22, 22)
        Me.E420.TabIndex = 318
        Me.E420.TabStop = False
        Me.E41F.BackColor = System.Drawing.SystemColors.Control
        Me.E41F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E41F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E41F.Image = CType(resources.GetObject("E41F.Image"), System.Drawing.Image)
        Me.E41F.Location = New System.Drawing.Point(0, 48)
        Me.E41F.Name = "E41F"
        Me.E41F.Size = New System.Drawing.Size(22, 22)
        Me.E41F.TabIndex = 317
        Me.E41F.TabStop = False
        Me.E41A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E41A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E41A.Image = CType(resources.GetObject("E41A.Image"), System.Drawing.Image)
        Me.E41A.Location = New System.Drawing.Point(240, 24)
        Me.E41A.Name = "E41A"
        Me.E41A.Size = New System.Drawing.Size(22, 22)
        Me.E41A.TabIndex = 316
        Me.E41A.TabStop = False
        Me.E41B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E41B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E41B.Image = CType(resources.GetObject("E41B.Image"), System.Drawing.Image)
        Me.E41B.Location = New System.Drawing.Point(264, 24)
        Me.E41B.Name = "E41B"
        Me.E41B.Size = New System.Drawing.Size(22, 22)
        Me.E41B.TabIndex = 315
        Me.E41B.TabStop = False
        Me.E41C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E41C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E41C.Image = CType(resources.GetObject("E41C.Image"), System.Drawing.Image)
        Me.E41C.Location = New System.Drawing.Point(288, 24)
        Me.E41C.Name = "E41C"
        Me.E41C.Size = New System.Drawing.Size(22, 22)
        Me.E41C.TabIndex = 314
        Me.E41C.TabStop = False
        Me.E41D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E41D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E41D.Image = CType(resources.GetObject("E41D.Image"), System.Drawing.Image)
        Me.E41D.Location = New System.Drawing.Point(312, 24)
        Me.E41D.Name = "E41D"
        Me.E41D.Size = New System.Drawing.Size(22, 22)
        Me.E41D.TabIndex = 313
        Me.E41D.TabStop = False
        Me.E41E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E41E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E41E.Image = CType(resources.GetObject("E41E.Image"), System.Drawing.Image)
        Me.E41E.Location = New System.Drawing.Point(336, 24)
        Me.E41E.Name = "E41E"
        Me.E41E.Size = New System.Drawing.Size(22, 22)
        Me.E41E.TabIndex = 312
        Me.E41E.TabStop = False
        Me.E413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E413.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E413.Image = CType(resources.GetObject("E413.Image"), System.Drawing.Image)
        Me.E413.Location = New System.Drawing.Point(72, 24)
        Me.E413.Name = "E413"
        Me.E413.Size = New System.Drawing.Size(22, 22)
        Me.E413.TabIndex = 311
        Me.E413.TabStop = False
        Me.E414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E414.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E414.Image = CType(resources.GetObject("E414.Image"), System.Drawing.Image)
        Me.E414.Location = New System.Drawing.Point(96, 24)
        Me.E414.Name = "E414"
        Me.E414.Size = New System.Drawing.Size(22, 22)
        Me.E414.TabIndex = 310
        Me.E414.TabStop = False
        Me.E415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E415.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E415.Image = CType(resources.GetObject("E415.Image"), System.Drawing.Image)
        Me.E415.Location = New System.Drawing.Point(120, 24)
        Me.E415.Name = "E415"
        Me.E415.Size = New System.Drawing.Size(22, 22)
        Me.E415.TabIndex = 309
        Me.E415.TabStop = False
        Me.E416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E416.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E416.Image = CType(resources.GetObject("E416.Image"), System.Drawing.Image)
        Me.E416.Location = New System.Drawing.Point(144, 24)
        Me.E416.Name = "E416"
        Me.E416.Size = New System.Drawing.Size(22, 22)
        Me.E416.TabIndex = 308
        Me.E416.TabStop = False
        Me.E417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E417.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E417.Image = CType(resources.GetObject("E417.Image"), System.Drawing.Image)
        Me.E417.Location = New System.Drawing.Point(168, 24)
        Me.E417.Name = "E417"
        Me.E417.Size = New System.Drawing.Size(22, 22)
        Me.E417.TabIndex = 307
        Me.E417.TabStop = False
        Me.E418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E418.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E418.Image = CType(resources.GetObject("E418.Image"), System.Drawing.Image)
        Me.E418.Location = New System.Drawing.Point(192, 24)
        Me.E418.Name = "E418"
        Me.E418.Size = New System.Drawing.Size(22, 22)
        Me.E418.TabIndex = 306
        Me.E418.TabStop = False
        Me.E419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E419.Image = CType(resources.GetObject("E419.Image"), System.Drawing.Image)
        Me.E419.Location = New System.Drawing.Point(216, 24)
        Me.E419.Name = "E419"
        Me.E419.Size = New System.Drawing.Size(22, 22)
        Me.E419.TabIndex = 305
        Me.E419.TabStop = False
        Me.E412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E412.Image = CType(resources.GetObject("E412.Image"), System.Drawing.Image)
        Me.E412.Location = New System.Drawing.Point(48, 24)
        Me.E412.Name = "E412"
        Me.E412.Size = New System.Drawing.Size(22, 22)
        Me.E412.TabIndex = 304
        Me.E412.TabStop = False
        Me.E411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E411.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E411.Image = CType(resources.GetObject("E411.Image"), System.Drawing.Image)
        Me.E411.Location = New System.Drawing.Point(24, 24)
        Me.E411.Name = "E411"
        Me.E411.Size = New System.Drawing.Size(22, 22)
        Me.E411.TabIndex = 303
        Me.E411.TabStop = False
        Me.E410.BackColor = System.Drawing.SystemColors.Control
        Me.E410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E410.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E410.Image = CType(resources.GetObject("E410.Image"), System.Drawing.Image)
        Me.E410.Location = New System.Drawing.Point(0, 24)
        Me.E410.Name = "E410"
        Me.E410.Size = New System.Drawing.Size(22, 22)
        Me.E410.TabIndex = 302
        Me.E410.TabStop = False
        Me.E40B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E40B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E40B.Image = CType(resources.GetObject("E40B.Image"), System.Drawing.Image)
        Me.E40B.Location = New System.Drawing.Point(240, 0)
        Me.E40B.Name = "E40B"
        Me.E40B.Size = New System.Drawing.Size(22, 22)
        Me.E40B.TabIndex = 301
        Me.E40B.TabStop = False
        Me.E40C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E40C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E40C.Image = CType(resources.GetObject("E40C.Image"), System.Drawing.Image)
        Me.E40C.Location = New System.Drawing.Point(264, 0)
        Me.E40C.Name = "E40C"
        Me.E40C.Size = New System.Drawing.Size(22, 22)
        Me.E40C.TabIndex = 300
        Me.E40C.TabStop = False
        Me.E40D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E40D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E40D.Image = CType(resources.GetObject("E40D.Image"), System.Drawing.Image)
        Me.E40D.Location = New System.Drawing.Point(288, 0)
        Me.E40D.Name = "E40D"
        Me.E40D.Size = New System.Drawing.Size(22, 22)
        Me.E40D.TabIndex = 299
        Me.E40D.TabStop = False
        Me.E40E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E40E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E40E.Image = CType(resources.GetObject("E40E.Image"), System.Drawing.Image)
        Me.E40E.Location = New System.Drawing.Point(312, 0)
        Me.E40E.Name = "E40E"
        Me.E40E.Size = New System.Drawing.Size(22, 22)
        Me.E40E.TabIndex = 298
        Me.E40E.TabStop = False
        Me.E40F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E40F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E40F.Image = CType(resources.GetObject("E40F.Image"), System.Drawing.Image)
        Me.E40F.Location = New System.Drawing.Point(336, 0)
        Me.E40F.Name = "E40F"
        Me.E40F.Size = New System.Drawing.Size(22, 22)
        Me.E40F.TabIndex = 297
        Me.E40F.TabStop = False
        Me.E404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E404.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E404.Image = CType(resources.GetObject("E404.Image"), System.Drawing.Image)
        Me.E404.Location = New System.Drawing.Point(72, 0)
        Me.E404.Name = "E404"
        Me.E404.Size = New System.Drawing.Size(22, 22)
        Me.E404.TabIndex = 296
        Me.E404.TabStop = False
        Me.E405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E405.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E405.Image = CType(resources.GetObject("E405.Image"), System.Drawing.Image)
        Me.E405.Location = New System.Drawing.Point(96, 0)
        Me.E405.Name = "E405"
        Me.E405.Size = New System.Drawing.Size(22, 22)
        Me.E405.TabIndex = 295
        Me.E405.TabStop = False
        Me.E406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E406.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E406.Image = CType(resources.GetObject("E406.Image"), System.Drawing.Image)
        Me.E406.Location = New System.Drawing.Point(120, 0)
        Me.E406.Name = "E406"
        Me.E406.Size = New System.Drawing.Size(22, 22)
        Me.E406.TabIndex = 294
        Me.E406.TabStop = False
        Me.E407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E407.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E407.Image = CType(resources.GetObject("E407.Image"), System.Drawing.Image)
        Me.E407.Location = New System.Drawing.Point(144, 0)
        Me.E407.Name = "E407"
        Me.E407.Size = New System.Drawing.Size(22, 22)
        Me.E407.TabIndex = 293
        Me.E407.TabStop = False
        Me.E408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E408.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E408.Image = CType(resources.GetObject("E408.Image"), System.Drawing.Image)
        Me.E408.Location = New System.Drawing.Point(168, 0)
        Me.E408.Name = "E408"
        Me.E408.Size = New System.Drawing.Size(22, 22)
        Me.E408.TabIndex = 292
        Me.E408.TabStop = False
        Me.E409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E409.Image = CType(resources.GetObject("E409.Image"), System.Drawing.Image)
        Me.E409.Location = New System.Drawing.Point(192, 0)
        Me.E409.Name = "E409"
        Me.E409.Size = New System.Drawing.Size(22, 22)
        Me.E409.TabIndex = 291
        Me.E409.TabStop = False
        Me.E40A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E40A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E40A.Image = CType(resources.GetObject("E40A.Image"), System.Drawing.Image)
        Me.E40A.Location = New System.Drawing.Point(216, 0)
        Me.E40A.Name = "E40A"
        Me.E40A.Size = New System.Drawing.Size(22, 22)
        Me.E40A.TabIndex = 290
        Me.E40A.TabStop = False
        Me.E403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E403.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E403.Image = CType(resources.GetObject("E403.Image"), System.Drawing.Image)
        Me.E403.Location = New System.Drawing.Point(48, 0)
        Me.E403.Name = "E403"
        Me.E403.Size = New System.Drawing.Size(22, 22)
        Me.E403.TabIndex = 289
        Me.E403.TabStop = False
        Me.E402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E402.Image = CType(resources.GetObject("E402.Image"), System.Drawing.Image)
        Me.E402.Location = New System.Drawing.Point(24, 0)
        Me.E402.Name = "E402"
        Me.E402.Size = New System.Drawing.Size(22, 22)
        Me.E402.TabIndex = 288
        Me.E402.TabStop = False
        Me.E401.BackColor = System.Drawing.SystemColors.Control
        Me.E401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E401.Image = CType(resources.GetObject("E401.Image"), System.Drawing.Image)
        Me.E401.Location = New System.Drawing.Point(0, 0)
        Me.E401.Name = "E401"
        Me.E401.Size = New System.Drawing.Size(22, 22)
        Me.E401.TabIndex = 287
        Me.E401.TabStop = False
        Me.TabPage2.Controls.Add(Me.E156)
        Me.TabPage2.Controls.Add(Me.E157)
        Me.TabPage2.Controls.Add(Me.E158)
        Me.TabPage2.Controls.Add(Me.E159)
        Me.TabPage2.Controls.Add(Me.E15A)
        Me.TabPage2.Controls.Add(Me.E14F)
        Me.TabPage2.Controls.Add(Me.E150)
        Me.TabPage2.Controls.Add(Me.E151)
        Me.TabPage2.Controls.Add(Me.E152)
        Me.TabPage2.Controls.Add(Me.E153)
        Me.TabPage2.Controls.Add(Me.E154)
        Me.TabPage2.Controls.Add(Me.E155)
        Me.TabPage2.Controls.Add(Me.E14E)
        Me.TabPage2.Controls.Add(Me.E14D)
        Me.TabPage2.Controls.Add(Me.E14C)
        Me.TabPage2.Controls.Add(Me.E147)
        Me.TabPage2.Controls.Add(Me.E148)
        Me.TabPage2.Controls.Add(Me.E149)
        Me.TabPage2.Controls.Add(Me.E14A)
        Me.TabPage2.Controls.Add(Me.E14B)
        Me.TabPage2.Controls.Add(Me.E140)
        Me.TabPage2.Controls.Add(Me.E141)
        Me.TabPage2.Controls.Add(Me.E142)
        Me.TabPage2.Controls.Add(Me.E143)
        Me.TabPage2.Controls.Add(Me.E144)
        Me.TabPage2.Controls.Add(Me.E145)
        Me.TabPage2.Controls.Add(Me.E146)
        Me.TabPage2.Controls.Add(Me.E13F)
        Me.TabPage2.Controls.Add(Me.E13E)
        Me.TabPage2.Controls.Add(Me.E13D)
        Me.TabPage2.Controls.Add(Me.E138)
        Me.TabPage2.Controls.Add(Me.E139)
        Me.TabPage2.Controls.Add(Me.E13A)
        Me.TabPage2.Controls.Add(Me.E13B)
        Me.TabPage2.Controls.Add(Me.E13C)
        Me.TabPage2.Controls.Add(Me.E131)
        Me.TabPage2.Controls.Add(Me.E132)
        Me.TabPage2.Controls.Add(Me.E133)
        Me.TabPage2.Controls.Add(Me.E134)
        Me.TabPage2.Controls.Add(Me.E135)
        Me.TabPage2.Controls.Add(Me.E136)
        Me.TabPage2.Controls.Add(Me.E137)
        Me.TabPage2.Controls.Add(Me.E130)
        Me.TabPage2.Controls.Add(Me.E12F)
        Me.TabPage2.Controls.Add(Me.E12E)
        Me.TabPage2.Controls.Add(Me.E129)
        Me.TabPage2.Controls.Add(Me.E12A)
        Me.TabPage2.Controls.Add(Me.E12B)
        Me.TabPage2.Controls.Add(Me.E12C)
        Me.TabPage2.Controls.Add(Me.E12D)
        Me.TabPage2.Controls.Add(Me.E122)
        Me.TabPage2.Controls.Add(Me.E123)
        Me.TabPage2.Controls.Add(Me.E124)
        Me.TabPage2.Controls.Add(Me.E125)
        Me.TabPage2.Controls.Add(Me.E126)
        Me.TabPage2.Controls.Add(Me.E127)
        Me.TabPage2.Controls.Add(Me.E128)
        Me.TabPage2.Controls.Add(Me.E121)
        Me.TabPage2.Controls.Add(Me.E120)
        Me.TabPage2.Controls.Add(Me.E11F)
        Me.TabPage2.Controls.Add(Me.E11A)
        Me.TabPage2.Controls.Add(Me.E11B)
        Me.TabPage2.Controls.Add(Me.E11C)
        Me.TabPage2.Controls.Add(Me.E11D)
        Me.TabPage2.Controls.Add(Me.E11E)
        Me.TabPage2.Controls.Add(Me.E113)
        Me.TabPage2.Controls.Add(Me.E114)
        Me.TabPage2.Controls.Add(Me.E115)
        Me.TabPage2.Controls.Add(Me.E116)
        Me.TabPage2.Controls.Add(Me.E117)
        Me.TabPage2.Controls.Add(Me.E118)
        Me.TabPage2.Controls.Add(Me.E119)
        Me.TabPage2.Controls.Add(Me.E112)
        Me.TabPage2.Controls.Add(Me.E111)
        Me.TabPage2.Controls.Add(Me.E110)
        Me.TabPage2.Controls.Add(Me.E10B)
        Me.TabPage2.Controls.Add(Me.E10C)
        Me.TabPage2.Controls.Add(Me.E10D)
        Me.TabPage2.Controls.Add(Me.E10E)
        Me.TabPage2.Controls.Add(Me.E10F)
        Me.TabPage2.Controls.Add(Me.E104)
        Me.TabPage2.Controls.Add(Me.E105)
        Me.TabPage2.Controls.Add(Me.E106)
        Me.TabPage2.Controls.Add(Me.E107)
        Me.TabPage2.Controls.Add(Me.E108)
        Me.TabPage2.Controls.Add(Me.E109)
        Me.TabPage2.Controls.Add(Me.E10A)
        Me.TabPage2.Controls.Add(Me.E103)
        Me.TabPage2.Controls.Add(Me.E102)
        Me.TabPage2.Controls.Add(Me.E101)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(360, 148)
        Me.TabPage2.TabIndex = 1
        Me.E156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E156.Image = CType(resources.GetObject("E156.Image"), System.Drawing.Image)
        Me.E156.Location = New System.Drawing.Point(240, 120)
        Me.E156.Name = "E156"
        Me.E156.Size = New System.Drawing.Size(22, 22)
        Me.E156.TabIndex = 196
        Me.E156.TabStop = False
        Me.E157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E157.Image = CType(resources.GetObject("E157.Image"), System.Drawing.Image)
        Me.E157.Location = New System.Drawing.Point(264, 120)
        Me.E157.Name = "E157"
        Me.E157.Size = New System.Drawing.Size(22, 22)
        Me.E157.TabIndex = 195
        Me.E157.TabStop = False
        Me.E158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E158.Image = CType(resources.GetObject("E158.Image"), System.Drawing.Image)
        Me.E158.Location = New System.Drawing.Point(288, 120)
        Me.E158.Name = "E158"
        Me.E158.Size = New System.Drawing.Size(22, 22)
        Me.E158.TabIndex = 194
        Me.E158.TabStop = False
        Me.E159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E159.Image = CType(resources.GetObject("E159.Image"), System.Drawing.Image)
        Me.E159.Location = New System.Drawing.Point(312, 120)
        Me.E159.Name = "E159"
        Me.E159.Size = New System.Drawing.Size(22, 22)
        Me.E159.TabIndex = 193
        Me.E159.TabStop = False
        Me.E15A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E15A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E15A.Image = CType(resources.GetObject("E15A.Image"), System.Drawing.Image)
        Me.E15A.Location = New System.Drawing.Point(336, 120)
        Me.E15A.Name = "E15A"
        Me.E15A.Size = New System.Drawing.Size(22, 22)
        Me.E15A.TabIndex = 192
        Me.E15A.TabStop = False
        Me.E14F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E14F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E14F.Image = CType(resources.GetObject("E14F.Image"), System.Drawing.Image)
        Me.E14F.Location = New System.Drawing.Point(72, 120)
        Me.E14F.Name = "E14F"
        Me.E14F.Size = New System.Drawing.Size(22, 22)
        Me.E14F.TabIndex = 191
        Me.E14F.TabStop = False
        Me.E150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E150.Image = CType(resources.GetObject("E150.Image"), System.Drawing.Image)
        Me.E150.Location = New System.Drawing.Point(96, 120)
        Me.E150.Name = "E150"
        Me.E150.Size = New System.Drawing.Size(22, 22)
        Me.E150.TabIndex = 190
        Me.E150.TabStop = False
        Me.E151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E151.Image = CType(resources.GetObject("E151.Image"), System.Drawing.Image)
        Me.E151.Location = New System.Drawing.Point(120, 120)
        Me.E151.Name = "E151"
        Me.E151.Size = New System.Drawing.Size(22, 22)
        Me.E151.TabIndex = 189
        Me.E151.TabStop = False
        Me.E152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E152.Image = CType(resources.GetObject("E152.Image"), System.Drawing.Image)
        Me.E152.Location = New System.Drawing.Point(144, 120)
        Me.E152.Name = "E152"
        Me.E152.Size = New System.Drawing.Size(22, 22)
        Me.E152.TabIndex = 188
        Me.E152.TabStop = False
        Me.E153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E153.Image = CType(resources.GetObject("E153.Image"), System.Drawing.Image)
        Me.E153.Location = New System.Drawing.Point(168, 120)
        Me.E153.Name = "E153"
        Me.E153.Size = New System.Drawing.Size(22, 22)
        Me.E153.TabIndex = 187
        Me.E153.TabStop = False
        Me.E154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E154.Image = CType(resources.GetObject("E154.Image"), System.Drawing.Image)
        Me.E154.Location = New System.Drawing.Point(192, 120)
        Me.E154.Name = "E154"
        Me.E154.Size = New System.Drawing.Size(22, 22)
        Me.E154.TabIndex = 186
        Me.E154.TabStop = False
        Me.E155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E155.Image = CType(resources.GetObject("E155.Image"), System.Drawing.Image)
        Me.E155.Location = New System.Drawing.Point(216, 120)
        Me.E155.Name = "E155"
        Me.E155.Size = New System.Drawing.Size(22, 22)
        Me.E155.TabIndex = 185
        Me.E155.TabStop = False
        Me.E14E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E14E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E14E.Image = CType(resources.GetObject("E14E.Image"), System.Drawing.Image)
        Me.E14E.Location = New System.Drawing.Point(48, 120)
        Me.E14E.Name = "E14E"
        Me.E14E.Size = New System.Drawing.Size(22, 22)
        Me.E14E.TabIndex = 184
        Me.E14E.TabStop = False
        Me.E14D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E14D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E14D.Image = CType(resources.GetObject("E14D.Image"), System.Drawing.Image)
        Me.E14D.Location = New System.Drawing.Point(24, 120)
        Me.E14D.Name = "E14D"
        Me.E14D.Size = New System.Drawing.Size(22, 22)
        Me.E14D.TabIndex = 183
        Me.E14D.TabStop = False
        Me.E14C.BackColor = System.Drawing.SystemColors.Control
        Me.E14C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E14C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E14C.Image = CType(resources.GetObject("E14C.Image"), System.Drawing.Image)
        Me.E14C.Location = New System.Drawing.Point(0, 120)
        Me.E14C.Name = "E14C"
        Me.E14C.Size = New System.Drawing.Size(22, 22)
        Me.E14C.TabIndex = 182
        Me.E14C.TabStop = False
        Me.E147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E147.Image = CType(resources.GetObject("E147.Image"), System.Drawing.Image)
        Me.E147.Location = New System.Drawing.Point(240, 96)
        Me.E147.Name = "E147"
        Me.E147.Size = New System.Drawing.Size(22, 22)
        Me.E147.TabIndex = 181
        Me.E147.TabStop = False
        Me.E148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E148.Image = CType(resources.GetObject("E148.Image"), System.Drawing.Image)
        Me.E148.Location = New System.Drawing.Point(264, 96)
        Me.E148.Name = "E148"
        Me.E148.Size = New System.Drawing.Size(22, 22)
        Me.E148.TabIndex = 180
        Me.E148.TabStop = False
        Me.E149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E149.Image = CType(resources.GetObject("E149.Image"), System.Drawing.Image)
        Me.E149.Location = New System.Drawing.Point(288, 96)
        Me.E149.Name = "E149"
        Me.E149.Size = New System.Drawing.Size(22, 22)
        Me.E149.TabIndex = 179
        Me.E149.TabStop = False
        Me.E14A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E14A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E14A.Image = CType(resources.GetObject("E14A.Image"), System.Drawing.Image)
        Me.E14A.Location = New System.Drawing.Point(312, 96)
        Me.E14A.Name = "E14A"
        Me.E14A.Size = New System.Drawing.Size(22, 22)
        Me.E14A.TabIndex = 178
        Me.E14A.TabStop = False
        Me.E14B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E14B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E14B.Image = CType(resources.GetObject("E14B.Image"), System.Drawing.Image)
        Me.E14B.Location = New System.Drawing.Point(336, 96)
        Me.E14B.Name = "E14B"
        Me.E14B.Size = New System.Drawing.Size(22, 22)
        Me.E14B.TabIndex = 177
        Me.E14B.TabStop = False
        Me.E140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E140.Image = CType(resources.GetObject("E140.Image"), System.Drawing.Image)
        Me.E140.Location = New System.Drawing.Point(72, 96)
        Me.E140.Name = "E140"
        Me.E140.Size = New System.Drawing.Size(22, 22)
        Me.E140.TabIndex = 176
        Me.E140.TabStop = False
        Me.E141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E141.Image = CType(resources.GetObject("E141.Image"), System.Drawing.Image)
        Me.E141.Location = New System.Drawing.Point(96, 96)
        Me.E141.Name = "E141"
        Me.E141.Size = New System.Drawing.Size(22, 22)
        Me.E141.TabIndex = 175
        Me.E141.TabStop = False
        Me.E142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E142.Image = CType(resources.GetObject("E142.Image"), System.Drawing.Image)
        Me.E142.Location = New System.Drawing.Point(120, 96)
        Me.E142.Name = "E142"
        Me.E142.Size = New System.Drawing.Size(22, 22)
        Me.E142.TabIndex = 174
        Me.E142.TabStop = False
        Me.E143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E143.Image = CType(resources.GetObject("E143.Image"), System.Drawing.Image)
        Me.E143.Location = New System.Drawing.Point(144, 96)
        Me.E143.Name = "E143"
        Me.E143.Size = New System.Drawing.Size(22, 22)
        Me.E143.TabIndex = 173
        Me.E143.TabStop = False
        Me.E144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E144.Image = CType(resources.GetObject("E144.Image"), System.Drawing.Image)
        Me.E144.Location = New System.Drawing.Point(168, 96)
        Me.E144.Name = "E144"
        Me.E144.Size = New System.Drawing.Size(22, 22)
        Me.E144.TabIndex = 172
        Me.E144.TabStop = False
        Me.E145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E145.Image = CType(resources.GetObject("E145.Image"), System.Drawing.Image)
        Me.E145.Location = New System.Drawing.Point(192, 96)
        Me.E145.Name = "E145"
        Me.E145.Size = New System.Drawing.Size(22, 22)
        Me.E145.TabIndex = 171
        Me.E145.TabStop = False
        Me.E146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E146.Image = CType(resources.GetObject("E146.Image"), System.Drawing.Image)
        Me.E146.Location = New System.Drawing.Point(216, 96)
        Me.E146.Name = "E146"
        Me.E146.Size = New System.Drawing.Size(22, 22)
        Me.E146.TabIndex = 170
        Me.E146.TabStop = False
        Me.E13F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E13F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E13F.Image = CType(resources.GetObject("E13F.Image"), System.Drawing.Image)
        Me.E13F.Location = New System.Drawing.Point(48, 96)
        Me.E13F.Name = "E13F"
        Me.E13F.Size = New System.Drawing.Size(22, 22)
        Me.E13F.TabIndex = 169
        Me.E13F.TabStop = False
        Me.E13E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E13E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E13E.Image = CType(resources.GetObject("E13E.Image"), System.Drawing.Image)
        Me.E13E.Location = New System.Drawing.Point(24, 96)
    End Sub
End Class
