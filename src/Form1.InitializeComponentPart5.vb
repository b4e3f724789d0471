Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.E245.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E245.Image = CType(resources.GetObject("E245.Image"), System.Drawing.Image)
        Me.E245.Location = New System.Drawing.Point(192, 96)
        Me.E245.Name = "E245"
        Me.E245.Size = New System.Drawing.Size(22, 22)
        Me.E245.TabIndex = 261
        Me.E245.TabStop = False
        Me.E246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E246.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E246.Image = CType(resources.GetObject("E246.Image"), System.Drawing.Image)
        Me.E246.Location = New System.Drawing.Point(216, 96)
        Me.E246.Name = "E246"
        Me.E246.Size = New System.Drawing.Size(22, 22)
        Me.E246.TabIndex = 260
        Me.E246.TabStop = False
        Me.E23F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E23F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E23F.Image = CType(resources.GetObject("E23F.Image"), System.Drawing.Image)
        Me.E23F.Location = New System.Drawing.Point(48, 96)
        Me.E23F.Name = "E23F"
        Me.E23F.Size = New System.Drawing.Size(22, 22)
        Me.E23F.TabIndex = 259
        Me.E23F.TabStop = False
        Me.E23E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E23E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E23E.Image = CType(resources.GetObject("E23E.Image"), System.Drawing.Image)
        Me.E23E.Location = New System.Drawing.Point(24, 96)
        Me.E23E.Name = "E23E"
        Me.E23E.Size = New System.Drawing.Size(22, 22)
        Me.E23E.TabIndex = 258
        Me.E23E.TabStop = False
        Me.E23D.BackColor = System.Drawing.SystemColors.Control
        Me.E23D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E23D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E23D.Image = CType(resources.GetObject("E23D.Image"), System.Drawing.Image)
        Me.E23D.Location = New System.Drawing.Point(0, 96)
        Me.E23D.Name = "E23D"
        Me.E23D.Size = New System.Drawing.Size(22, 22)
        Me.E23D.TabIndex = 257
        Me.E23D.TabStop = False
        Me.E238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E238.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E238.Image = CType(resources.GetObject("E238.Image"), System.Drawing.Image)
        Me.E238.Location = New System.Drawing.Point(240, 72)
        Me.E238.Name = "E238"
        Me.E238.Size = New System.Drawing.Size(22, 22)
        Me.E238.TabIndex = 256
        Me.E238.TabStop = False
        Me.E239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E239.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E239.Image = CType(resources.GetObject("E239.Image"), System.Drawing.Image)
        Me.E239.Location = New System.Drawing.Point(264, 72)
        Me.E239.Name = "E239"
        Me.E239.Size = New System.Drawing.Size(22, 22)
        Me.E239.TabIndex = 255
        Me.E239.TabStop = False
        Me.E23A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E23A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E23A.Image = CType(resources.GetObject("E23A.Image"), System.Drawing.Image)
        Me.E23A.Location = New System.Drawing.Point(288, 72)
        Me.E23A.Name = "E23A"
        Me.E23A.Size = New System.Drawing.Size(22, 22)
        Me.E23A.TabIndex = 254
        Me.E23A.TabStop = False
        Me.E23B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E23B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E23B.Image = CType(resources.GetObject("E23B.Image"), System.Drawing.Image)
        Me.E23B.Location = New System.Drawing.Point(312, 72)
        Me.E23B.Name = "E23B"
        Me.E23B.Size = New System.Drawing.Size(22, 22)
        Me.E23B.TabIndex = 253
        Me.E23B.TabStop = False
        Me.E23C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E23C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E23C.Image = CType(resources.GetObject("E23C.Image"), System.Drawing.Image)
        Me.E23C.Location = New System.Drawing.Point(336, 72)
        Me.E23C.Name = "E23C"
        Me.E23C.Size = New System.Drawing.Size(22, 22)
        Me.E23C.TabIndex = 252
        Me.E23C.TabStop = False
        Me.E231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E231.Image = CType(resources.GetObject("E231.Image"), System.Drawing.Image)
        Me.E231.Location = New System.Drawing.Point(72, 72)
        Me.E231.Name = "E231"
        Me.E231.Size = New System.Drawing.Size(22, 22)
        Me.E231.TabIndex = 251
        Me.E231.TabStop = False
        Me.E232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E232.Image = CType(resources.GetObject("E232.Image"), System.Drawing.Image)
        Me.E232.Location = New System.Drawing.Point(96, 72)
        Me.E232.Name = "E232"
        Me.E232.Size = New System.Drawing.Size(22, 22)
        Me.E232.TabIndex = 250
        Me.E232.TabStop = False
        Me.E233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E233.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E233.Image = CType(resources.GetObject("E233.Image"), System.Drawing.Image)
        Me.E233.Location = New System.Drawing.Point(120, 72)
        Me.E233.Name = "E233"
        Me.E233.Size = New System.Drawing.Size(22, 22)
        Me.E233.TabIndex = 249
        Me.E233.TabStop = False
        Me.E234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E234.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E234.Image = CType(resources.GetObject("E234.Image"), System.Drawing.Image)
        Me.E234.Location = New System.Drawing.Point(144, 72)
        Me.E234.Name = "E234"
        Me.E234.Size = New System.Drawing.Size(22, 22)
        Me.E234.TabIndex = 248
        Me.E234.TabStop = False
        Me.E235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E235.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E235.Image = CType(resources.GetObject("E235.Image"), System.Drawing.Image)
        Me.E235.Location = New System.Drawing.Point(168, 72)
        Me.E235.Name = "E235"
        Me.E235.Size = New System.Drawing.Size(22, 22)
        Me.E235.TabIndex = 247
        Me.E235.TabStop = False
        Me.E236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E236.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E236.Image = CType(resources.GetObject("E236.Image"), System.Drawing.Image)
        Me.E236.Location = New System.Drawing.Point(192, 72)
        Me.E236.Name = "E236"
        Me.E236.Size = New System.Drawing.Size(22, 22)
        Me.E236.TabIndex = 246
        Me.E236.TabStop = False
        Me.E237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E237.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E237.Image = CType(resources.GetObject("E237.Image"), System.Drawing.Image)
        Me.E237.Location = New System.Drawing.Point(216, 72)
        Me.E237.Name = "E237"
        Me.E237.Size = New System.Drawing.Size(22, 22)
        Me.E237.TabIndex = 245
        Me.E237.TabStop = False
        Me.E230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E230.Image = CType(resources.GetObject("E230.Image"), System.Drawing.Image)
        Me.E230.Location = New System.Drawing.Point(48, 72)
        Me.E230.Name = "E230"
        Me.E230.Size = New System.Drawing.Size(22, 22)
        Me.E230.TabIndex = 244
        Me.E230.TabStop = False
        Me.E22F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E22F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E22F.Image = CType(resources.GetObject("E22F.Image"), System.Drawing.Image)
        Me.E22F.Location = New System.Drawing.Point(24, 72)
        Me.E22F.Name = "E22F"
        Me.E22F.Size = New System.Drawing.Size(22, 22)
        Me.E22F.TabIndex = 243
        Me.E22F.TabStop = False
        Me.E22E.BackColor = System.Drawing.SystemColors.Control
        Me.E22E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E22E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E22E.Image = CType(resources.GetObject("E22E.Image"), System.Drawing.Image)
        Me.E22E.Location = New System.Drawing.Point(0, 72)
        Me.E22E.Name = "E22E"
        Me.E22E.Size = New System.Drawing.Size(22, 22)
        Me.E22E.TabIndex = 242
        Me.E22E.TabStop = False
        Me.E229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E229.Image = CType(resources.GetObject("E229.Image"), System.Drawing.Image)
        Me.E229.Location = New System.Drawing.Point(240, 48)
        Me.E229.Name = "E229"
        Me.E229.Size = New System.Drawing.Size(22, 22)
        Me.E229.TabIndex = 241
        Me.E229.TabStop = False
        Me.E22A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E22A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E22A.Image = CType(resources.GetObject("E22A.Image"), System.Drawing.Image)
        Me.E22A.Location = New System.Drawing.Point(264, 48)
        Me.E22A.Name = "E22A"
        Me.E22A.Size = New System.Drawing.Size(22, 22)
        Me.E22A.TabIndex = 240
        Me.E22A.TabStop = False
        Me.E22B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E22B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E22B.Image = CType(resources.GetObject("E22B.Image"), System.Drawing.Image)
        Me.E22B.Location = New System.Drawing.Point(288, 48)
        Me.E22B.Name = "E22B"
        Me.E22B.Size = New System.Drawing.Size(22, 22)
        Me.E22B.TabIndex = 239
        Me.E22B.TabStop = False
        Me.E22C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E22C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E22C.Image = CType(resources.GetObject("E22C.Image"), System.Drawing.Image)
        Me.E22C.Location = New System.Drawing.Point(312, 48)
        Me.E22C.Name = "E22C"
        Me.E22C.Size = New System.Drawing.Size(22, 22)
        Me.E22C.TabIndex = 238
        Me.E22C.TabStop = False
        Me.E22D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E22D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E22D.Image = CType(resources.GetObject("E22D.Image"), System.Drawing.Image)
        Me.E22D.Location = New System.Drawing.Point(336, 48)
        Me.E22D.Name = "E22D"
        Me.E22D.Size = New System.Drawing.Size(22, 22)
        Me.E22D.TabIndex = 237
        Me.E22D.TabStop = False
        Me.E222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E222.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E222.Image = CType(resources.GetObject("E222.Image"), System.Drawing.Image)
        Me.E222.Location = New System.Drawing.Point(72, 48)
        Me.E222.Name = "E222"
        Me.E222.Size = New System.Drawing.Size(22, 22)
        Me.E222.TabIndex = 236
        Me.E222.TabStop = False
        Me.E223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E223.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E223.Image = CType(resources.GetObject("E223.Image"), System.Drawing.Image)
        Me.E223.Location = New System.Drawing.Point(96, 48)
        Me.E223.Name = "E223"
        Me.E223.Size = New System.Drawing.Size(22, 22)
        Me.E223.TabIndex = 235
        Me.E223.TabStop = False
        Me.E224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E224.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E224.Image = CType(resources.GetObject("E224.Image"), System.Drawing.Image)
        Me.E224.Location = New System.Drawing.Point(120, 48)
        Me.E224.Name = "E224"
        Me.E224.Size = New System.Drawing.Size(22, 22)
        Me.E224.TabIndex = 234
        Me.E224.TabStop = False
        Me.E225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E225.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E225.Image = CType(resources.GetObject("E225.Image"), System.Drawing.Image)
        Me.E225.Location = New System.Drawing.Point(144, 48)
        Me.E225.Name = "E225"
        Me.E225.Size = New System.Drawing.Size(22, 22)
        Me.E225.TabIndex = 233
        Me.E225.TabStop = False
        Me.E226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E226.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E226.Image = CType(resources.GetObject("E226.Image"), System.Drawing.Image)
        Me.E226.Location = New System.Drawing.Point(168, 48)
        Me.E226.Name = "E226"
        Me.E226.Size = New System.Drawing.Size(22, 22)
        Me.E226.TabIndex = 232
        Me.E226.TabStop = False
        Me.E227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E227.Image = CType(resources.GetObject("E227.Image"), System.Drawing.Image)
        Me.E227.Location = New System.Drawing.Point(192, 48)
        Me.E227.Name = "E227"
        Me.E227.Size = New System.Drawing.Size(22, 22)
        Me.E227.TabIndex = 231
        Me.E227.TabStop = False
        Me.E228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E228.Image = CType(resources.GetObject("E228.Image"), System.Drawing.Image)
        Me.E228.Location = New System.Drawing.Point(216, 48)
        Me.E228.Name = "E228"
        Me.E228.Size = New System.Drawing.Size(22, 22)
        Me.E228.TabIndex = 230
        Me.E228.TabStop = False
        Me.E221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E221.Image = CType(resources.GetObject("E221.Image"), System.Drawing.Image)
        Me.E221.Location = New System.Drawing.Point(48, 48)
        Me.E221.Name = "E221"
        Me.E221.Size = New System.Drawing.Size(22, 22)
        Me.E221.TabIndex = 229
        Me.E221.TabStop = False
        Me.E220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E220.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E220.Image = CType(resources.GetObject("E220.Image"), System.Drawing.Image)
        Me.E220.Location = New System.Drawing.Point(24, 48)
        Me.E220.Name = "E220"
        Me.E220.Size = New System.Drawing.Size(22, 22)
        Me.E220.TabIndex = 228
        Me.E220.TabStop = False
        Me.E21F.BackColor = System.Drawing.SystemColors.Control
        Me.E21F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E21F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E21F.Image = CType(resources.GetObject("E21F.Image"), System.Drawing.Image)
        Me.E21F.Location = New System.Drawing.Point(0, 48)
        Me.E21F.Name = "E21F"
        Me.E21F.Size = New System.Drawing.Size(22, 22)
        Me.E21F.TabIndex = 227
        Me.E21F.TabStop = False
        Me.E21A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E21A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E21A.Image = CType(resources.GetObject("E21A.Image"), System.Drawing.Image)
        Me.E21A.Location = New System.Drawing.Point(240, 24)
        Me.E21A.Name = "E21A"
        Me.E21A.Size = New System.Drawing.Size(22, 22)
        Me.E21A.TabIndex = 226
        Me.E21A.TabStop = False
        Me.E21B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E21B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E21B.Image = CType(resources.GetObject("E21B.Image"), System.Drawing.Image)
        Me.E21B.Location = New System.Drawing.Point(264, 24)
        Me.E21B.Name = "E21B"
        Me.E21B.Size = New System.Drawing.Size(22, 22)
        Me.E21B.TabIndex = 225
        Me.E21B.TabStop = False
        Me.E21C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E21C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E21C.Image = CType(resources.GetObject("E21C.Image"), System.Drawing.Image)
        Me.E21C.Location = New System.Drawing.Point(288, 24)
        Me.E21C.Name = "E21C"
        Me.E21C.Size = New System.Drawing.Size(22, 22)
        Me.E21C.TabIndex = 224
        Me.E21C.TabStop = False
        Me.E21D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E21D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E21D.Image = CType(resources.GetObject("E21D.Image"), System.Drawing.Image)
        Me.E21D.Location = New System.Drawing.Point(312, 24)
        Me.E21D.Name = "E21D"
        Me.E21D.Size = New System.Drawing.Size(22, 22)
        Me.E21D.TabIndex = 223
        Me.E21D.TabStop = False
        Me.E21E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E21E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E21E.Image = CType(resources.GetObject("E21E.Image"), System.Drawing.Image)
        Me.E21E.Location = New System.Drawing.Point(336, 24)
        Me.E21E.Name = "E21E"
        Me.E21E.Size = New System.Drawing.Size(22, 22)
        Me.E21E.TabIndex = 222
        Me.E21E.TabStop = False
        Me.E213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E213.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E213.Image = CType(resources.GetObject("E213.Image"), System.Drawing.Image)
        Me.E213.Location = New System.Drawing.Point(72, 24)
        Me.E213.Name = "E213"
        Me.E213.Size = New System.Drawing.Size(22, 22)
        Me.E213.TabIndex = 221
        Me.E213.TabStop = False
        Me.E214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E214.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E214.Image = CType(resources.GetObject("E214.Image"), System.Drawing.Image)
        Me.E214.Location = New System.Drawing.Point(96, 24)
        Me.E214.Name = "E214"
        Me.E214.Size = New System.Drawing.Size(22, 22)
        Me.E214.TabIndex = 220
        Me.E214.TabStop = False
        Me.E215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E215.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E215.Image = CType(resources.GetObject("E215.Image"), System.Drawing.Image)
        Me.E215.Location = New System.Drawing.Point(120, 24)
        Me.E215.Name = "E215"
        Me.E215.Size = New System.Drawing.Size(22, 22)
        Me.E215.TabIndex = 219
        Me.E215.TabStop = False
        Me.E216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E216.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E216.Image = CType(resources.GetObject("E216.Image"), System.Drawing.Image)
        Me.E216.Location = New System.Drawing.Point(144, 24)
        Me.E216.Name = "E216"
        Me.E216.Size = New System.Drawing.Size(22, 22)
        Me.E216.TabIndex = 218
        Me.E216.TabStop = False
        Me.E217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E217.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E217.Image = CType(resources.GetObject("E217.Image"), System.Drawing.Image)
        Me.E217.Location = New System.Drawing.Point(168, 24)
        Me.E217.Name = "E217"
        Me.E217.Size = New System.Drawing.Size(22, 22)
        Me.E217.TabIndex = 217
        Me.E217.TabStop = False
        Me.E218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E218.Image = CType(resources.GetObject("E218.Image"), System.Drawing.Image)
        Me.E218.Location = New System.Drawing.Point(192, 24)
        Me.E218.Name = "E218"
        Me.E218.Size = New System.Drawing.Size(22, 22)
        Me.E218.TabIndex = 216
        Me.E218.TabStop = False
        Me.E219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E219.Image = CType(resources.GetObject("E219.Image"), System.Drawing.Image)
        Me.E219.Location = New System.Drawing.Point(216, 24)
        Me.E219.Name = "E219"
        Me.E219.Size = New System.Drawing.Size(22, 22)
        Me.E219.TabIndex = 215
        Me.E219.TabStop = False
        Me.E212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E212.Image = CType(resources.GetObject("E212.Image"), System.Drawing.Image)
        Me.E212.Location = New System.Drawing.Point(48, 24)
        Me.E212.Name = "E212"
        Me.E212.Size = New System.Drawing.Size(22, 22)
        Me.E212.TabIndex = 214
        Me.E212.TabStop = False
        Me.E211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E211.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E211.Image = CType(resources.GetObject("E211.Image"), System.Drawing.Image)
        Me.E211.Location = New System.Drawing.Point(24, 24)
        Me.E211.Name = "E211"
        Me.E211.Size = New System.Drawing.Size(22, 22)
        Me.E211.TabIndex = 213
        Me.E211.TabStop = False
        Me.E210.BackColor = System.Drawing.SystemColors.Control
        Me.E210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E210.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E210.Image = CType(resources.GetObject("E210.Image"), System.Drawing.Image)
        Me.E210.Location = New System.Drawing.Point(0, 24)
        Me.E210.Name = "E210"
        Me.E210.Size = New System.Drawing.Size(22, 22)
        Me.E210.TabIndex = 212
        Me.E210.TabStop = False
        Me.E20B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E20B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E20B.Image = CType(resources.GetObject("E20B.Image"), System.Drawing.Image)
        Me.E20B.Location = New System.Drawing.Point(240, 0)
        Me.E20B.Name = "E20B"
        Me.E20B.Size = New System.Drawing.Size(22, 22)
        Me.E20B.TabIndex = 211
        Me.E20B.TabStop = False
        Me.E20C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E20C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E20C.Image = CType(resources.GetObject("E20C.Image"), System.Drawing.Image)
        Me.E20C.Location = New System.Drawing.Point(264, 0)
        Me.E20C.Name = "E20C"
        Me.E20C.Size = New System.Drawing.Size(22, 22)
        Me.E20C.TabIndex = 210
        Me.E20C.TabStop = False
        Me.E20D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E20D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E20D.Image = CType(resources.GetObject("E20D.Image"), System.Drawing.Image)
        Me.E20D.Location = New System.Drawing.Point(288, 0)
        Me.E20D.Name = "E20D"
        Me.E20D.Size = New System.Drawing.Size(22, 22)
        Me.E20D.TabIndex = 209
        Me.E20D.TabStop = False
        Me.E20E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E20E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E20E.Image = CType(resources.GetObject("E20E.Image"), System.Drawing.Image)
        Me.E20E.Location = New System.Drawing.Point(312, 0)
        Me.E20E.Name = "E20E"
        Me.E20E.Size = New System.Drawing.Size(22, 22)
        Me.E20E.TabIndex = 208
        Me.E20E.TabStop = False
        Me.E20F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E20F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E20F.Image = CType(resources.GetObject("E20F.Image"), System.Drawing.Image)
        Me.E20F.Location = New System.Drawing.Point(336, 0)
        Me.E20F.Name = "E20F"
        Me.E20F.Size = New System.Drawing.Size(22, 22)
        Me.E20F.TabIndex = 207
        Me.E20F.TabStop = False
        Me.E204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E204.Image = CType(resources.GetObject("E204.Image"), System.Drawing.Image)
        Me.E204.Location = New System.Drawing.Point(72, 0)
        Me.E204.Name = "E204"
        Me.E204.Size = New System.Drawing.Size(22, 22)
        Me.E204.TabIndex = 206
        Me.E204.TabStop = False
        Me.E205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E205.Image = CType(resources.GetObject("E205.Image"), System.Drawing.Image)
        Me.E205.Location = New System.Drawing.Point(96, 0)
        Me.E205.Name = "E205"
        Me.E205.Size = New System.Drawing.Size(22, 22)
        Me.E205.TabIndex = 205
        Me.E205.TabStop = False
        Me.E206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E206.Image = CType(resources.GetObject("E206.Image"), System.Drawing.Image)
        Me.E206.Location = New System.Drawing.Point(120, 0)
        Me.E206.Name = "E206"
        Me.E206.Size = New System.Drawing.Size(22, 22)
        Me.E206.TabIndex = 204
        Me.E206.TabStop = False
        Me.E207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E207.Image = CType(resources.GetObject("E207.Image"), System.Drawing.Image)
        Me.E207.Location = New System.Drawing.Point(144, 0)
        Me.E207.Name = "E207"
        Me.E207.Size = New System.Drawing.Size(22, 22)
        Me.E207.TabIndex = 203
        Me.E207.TabStop = False
        Me.E208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E208.Image = CType(resources.GetObject("E208.Image"), System.Drawing.Image)
        Me.E208.Location = New System.Drawing.Point(168, 0)
        Me.E208.Name = "E208"
        Me.E208.Size = New System.Drawing.Size(22, 22)
        Me.E208.TabIndex = 202
        Me.E208.TabStop = False
        Me.E209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E209.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E209.Image = CType(resources.GetObject("E209.Image"), System.Drawing.Image)
        Me.E209.Location = New System.Drawing.Point(192, 0)
        Me.E209.Name = "E209"
        Me.E209.Size = New System.Drawing.Size(22, 22)
        Me.E209.TabIndex = 201
        Me.E209.TabStop = False
        Me.E20A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E20A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E20A.Image = CType(resources.GetObject("E20A.Image"), System.Drawing.Image)
        Me.E20A.Location = New System.Drawing.Point(216, 0)
        Me.E20A.Name = "E20A"
        Me.E20A.Size = New System.Drawing.Size(22, 22)
        Me.E20A.TabIndex = 200
        Me.E20A.TabStop = False
        Me.E203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E203.Image = CType(resources.GetObject("E203.Image"), System.Drawing.Image)
        Me.E203.Location = New System.Drawing.Point(48, 0)
        Me.E203.Name = "E203"
        Me.E203.Size = New System.Drawing.Size(22, 22)
        Me.E203.TabIndex = 199
        Me.E203.TabStop = False
        Me.E202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E202.Image = CType(resources.GetObject("E202.Image"), System.Drawing.Image)
        Me.E202.Location = New System.Drawing.Point(24, 0)
        Me.E202.Name = "E202"
        Me.E202.Size = New System.Drawing.Size(22, 22)
        Me.E202.TabIndex = 198
        Me.E202.TabStop = False
        Me.E201.BackColor = System.Drawing.SystemColors.Control
        Me.E201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E201.Image = CType(resources.GetObject("E201.Image"), System.Drawing.Image)
        Me.E201.Location = New System.Drawing.Point(0, 0)
        Me.E201.Name = "E201"
        Me.E201.Size = New System.Drawing.Size(22, 22)
        Me.E201.TabIndex = 197
        Me.E201.TabStop = False
        Me.TabPage4.Controls.Add(Me.E34D)
        Me.TabPage4.Controls.Add(Me.E34C)
        Me.TabPage4.Controls.Add(Me.E347)
        Me.TabPage4.Controls.Add(Me.E348)
        Me.TabPage4.Controls.Add(Me.E349)
        Me.TabPage4.Controls.Add(Me.E34A)
        Me.TabPage4.Controls.Add(Me.E34B)
        Me.TabPage4.Controls.Add(Me.E340)
        Me.TabPage4.Controls.Add(Me.E341)
        Me.TabPage4.Controls.Add(Me.E342)
        Me.TabPage4.Controls.Add(Me.E343)
        Me.TabPage4.Controls.Add(Me.E344)
        Me.TabPage4.Controls.Add(Me.E345)
        Me.TabPage4.Controls.Add(Me.E346)
        Me.TabPage4.Controls.Add(Me.E33F)
        Me.TabPage4.Controls.Add(Me.E33E)
        Me.TabPage4.Controls.Add(Me.E33D)
        Me.TabPage4.Controls.Add(Me.E338)
        Me.TabPage4.Controls.Add(Me.E339)
        Me.TabPage4.Controls.Add(Me.E33A)
        Me.TabPage4.Controls.Add(Me.E33B)
        Me.TabPage4.Controls.Add(Me.E33C)
        Me.TabPage4.Controls.Add(Me.E331)
        Me.TabPage4.Controls.Add(Me.E332)
        Me.TabPage4.Controls.Add(Me.E333)
        Me.TabPage4.Controls.Add(Me.E334)
        Me.TabPage4.Controls.Add(Me.E335)
        Me.TabPage4.Controls.Add(Me.E336)
        Me.TabPage4.Controls.Add(Me.E337)
        Me.TabPage4.Controls.Add(Me.E330)
        Me.TabPage4.Controls.Add(Me.E32F)
        Me.TabPage4.Controls.Add(Me.E32E)
        Me.TabPage4.Controls.Add(Me.E329)
        Me.TabPage4.Controls.Add(Me.E32A)
        Me.TabPage4.Controls.Add(Me.E32B)
        Me.TabPage4.Controls.Add(Me.E32C)
        Me.TabPage4.Controls.Add(Me.E32D)
        Me.TabPage4.Controls.Add(Me.E322)
        Me.TabPage4.Controls.Add(Me.E323)
        Me.TabPage4.Controls.Add(Me.E324)
        Me.TabPage4.Controls.Add(Me.E325)
        Me.TabPage4.Controls.Add(Me.E326)
        Me.TabPage4.Controls.Add(Me.E327)
        Me.TabPage4.Controls.Add(Me.E328)
        Me.TabPage4.Controls.Add(Me.E321)
        Me.TabPage4.Controls.Add(Me.E320)
        Me.TabPage4.Controls.Add(Me.E31F)
        Me.TabPage4.Controls.Add(Me.E31A)
        Me.TabPage4.Controls.Add(Me.E31B)
        Me.TabPage4.Controls.Add(Me.E31C)
        Me.TabPage4.Controls.Add(Me.E31D)
        Me.TabPage4.Controls.Add(Me.E31E)
        Me.TabPage4.Controls.Add(Me.E313)
        Me.TabPage4.Controls.Add(Me.E314)
        Me.TabPage4.Controls.Add(Me.E315)
        Me.TabPage4.Controls.Add(Me.E316)
        Me.TabPage4.Controls.Add(Me.E317)
        Me.TabPage4.Controls.Add(Me.E318)
        Me.TabPage4.Controls.Add(Me.E319)
        Me.TabPage4.Controls.Add(Me.E312)
        Me.TabPage4.Controls.Add(Me.E311)
        Me.TabPage4.Controls.Add(Me.E310)
        Me.TabPage4.Controls.Add(Me.E30B)
        Me.TabPage4.Controls.Add(Me.E30C)
        Me.TabPage4.Controls.Add(Me.E30D)
        Me.TabPage4.Controls.Add(Me.E30E)
        Me.TabPage4.Controls.Add(Me.E30F)
        Me.TabPage4.Controls.Add(Me.E304)
        Me.TabPage4.Controls.Add(Me.E305)
        Me.TabPage4.Controls.Add(Me.E306)
        Me.TabPage4.Controls.Add(Me.E307)
        Me.TabPage4.Controls.Add(Me.E308)
        Me.TabPage4.Controls.Add(Me.E309)
        Me.TabPage4.Controls.Add(Me.E30A)
        Me.TabPage4.Controls.Add(Me.E303)
        Me.TabPage4.Controls.Add(Me.E302)
        Me.TabPage4.Controls.Add(Me.E301)
        Me.TabPage4.ImageIndex = 3
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(360, 148)
        Me.TabPage4.TabIndex = 3
        Me.E34D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E34D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E34D.Image = CType(resources.GetObject("E34D.Image"), System.Drawing.Image)
        Me.E34D.Location = New System.Drawing.Point(24, 120)
        Me.E34D.Name = "E34D"
        Me.E34D.Size = New System.Drawing.Size(22, 22)
        Me.E34D.TabIndex = 288
        Me.E34D.TabStop = False
        Me.E34C.BackColor = System.Drawing.SystemColors.Control
        Me.E34C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E34C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E34C.Image = CType(resources.GetObject("E34C.Image"), System.Drawing.Image)
        Me.E34C.Location = New System.Drawing.Point(0, 120)
        Me.E34C.Name = "E34C"
        Me.E34C.Size = New System.Drawing.Size(22, 22)
        Me.E34C.TabIndex = 287
        Me.E34C.TabStop = False
        Me.E347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E347.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E347.Image = CType(resources.GetObject("E347.Image"), System.Drawing.Image)
        Me.E347.Location = New System.Drawing.Point(240, 96)
        Me.E347.Name = "E347"
        Me.E347.Size = New System.Drawing.Size(22, 22)
        Me.E347.TabIndex = 286
        Me.E347.TabStop = False
        Me.E348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E348.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E348.Image = CType(resources.GetObject("E348.Image"), System.Drawing.Image)
        Me.E348.Location = New System.Drawing.Point(264, 96)
        Me.E348.Name = "E348"
        Me.E348.Size = New System.Drawing.Size(22, 22)
        Me.E348.TabIndex = 285
        Me.E348.TabStop = False
        Me.E349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E349.Image = CType(resources.GetObject("E349.Image"), System.Drawing.Image)
        Me.E349.Location = New System.Drawing.Point(288, 96)
        Me.E349.Name = "E349"
        Me.E349.Size = New System.Drawing.Size(22, 22)
        Me.E349.TabIndex = 284
        Me.E349.TabStop = False
        Me.E34A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E34A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E34A.Image = CType(resources.GetObject("E34A.Image"), System.Drawing.Image)
        Me.E34A.Location = New System.Drawing.Point(312, 96)
        Me.E34A.Name = "E34A"
        Me.E34A.Size = New System.Drawing.Size(22, 22)
        Me.E34A.TabIndex = 283
        Me.E34A.TabStop = False
        Me.E34B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E34B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E34B.Image = CType(resources.GetObject("E34B.Image"), System.Drawing.Image)
        Me.E34B.Location = New System.Drawing.Point(336, 96)
        Me.E34B.Name = "E34B"
        Me.E34B.Size = New System.Drawing.Size(22, 22)
        Me.E34B.TabIndex = 282
        Me.E34B.TabStop = False
        Me.E340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E340.Image = CType(resources.GetObject("E340.Image"), System.Drawing.Image)
        Me.E340.Location = New System.Drawing.Point(72, 96)
        Me.E340.Name = "E340"
        Me.E340.Size = New System.Drawing.Size(22, 22)
        Me.E340.TabIndex = 281
        Me.E340.TabStop = False
        Me.E341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E341.Image = CType(resources.GetObject("E341.Image"), System.Drawing.Image)
        Me.E341.Location = New System.Drawing.Point(96, 96)
        Me.E341.Name = "E341"
        Me.E341.Size = New System.Drawing.Size(22, 22)
        Me.E341.TabIndex = 280
        Me.E341.TabStop = False
        Me.E342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E342.Image = CType(resources.GetObject("E342.Image"), System.Drawing.Image)
        Me.E342.Location = New System.Drawing.Point(120, 96)
        Me.E342.Name = "E342"
        Me.E342.Size = New System.Drawing.Size(22, 22)
        Me.E342.TabIndex = 279
        Me.E342.TabStop = False
        Me.E343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E343.Image = CType(resources.GetObject("E343.Image"), System.Drawing.Image)
        Me.E343.Location = New System.Drawing.Point(144, 96)
        Me.E343.Name = "E343"
        Me.E343.Size = New System.Drawing.Size(22, 22)
        Me.E343.TabIndex = 278
        Me.E343.TabStop = False
        Me.E344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E344.Image = CType(resources.GetObject("E344.Image"), System.Drawing.Image)
        Me.E344.Location = New System.Drawing.Point(168, 96)
        Me.E344.Name = "E344"
        Me.E344.Size = New System.Drawing.Size(22, 22)
        Me.E344.TabIndex = 277
        Me.E344.TabStop = False
        Me.E345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E345.Image = CType(resources.GetObject("E345.Image"), System.Drawing.Image)
        Me.E345.Location = New System.Drawing.Point(192, 96)
        Me.E345.Name = "E345"
        Me.E345.Size = New System.Drawing.Size(22, 22)
        Me.E345.TabIndex = 276
        Me.E345.TabStop = False
        Me.E346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E346.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E346.Image = CType(resources.GetObject("E346.Image"), System.Drawing.Image)
        Me.E346.Location = New System.Drawing.Point(216, 96)
        Me.E346.Name = "E346"
        Me.E346.Size = New System.Drawing.Size(22, 22)
        Me.E346.TabIndex = 275
        Me.E346.TabStop = False
        Me.E33F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E33F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E33F.Image = CType(resources.GetObject("E33F.Image"), System.Drawing.Image)
        Me.E33F.Location = New System.Drawing.Point(48, 96)
        Me.E33F.Name = "E33F"
        Me.E33F.Size = New System.Drawing.Size(22, 22)
        Me.E33F.TabIndex = 274
        Me.E33F.TabStop = False
        Me.E33E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E33E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E33E.Image = CType(resources.GetObject("E33E.Image"), System.Drawing.Image)
    End Sub
End Class
