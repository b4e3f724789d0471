Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.E031.Location = New System.Drawing.Point(72, 72)
        Me.E031.Name = "E031"
        Me.E031.Size = New System.Drawing.Size(22, 22)
        Me.E031.TabIndex = 56
        Me.E031.TabStop = False
        Me.E032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E032.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E032.Image = CType(resources.GetObject("E032.Image"), System.Drawing.Image)
        Me.E032.Location = New System.Drawing.Point(96, 72)
        Me.E032.Name = "E032"
        Me.E032.Size = New System.Drawing.Size(22, 22)
        Me.E032.TabIndex = 55
        Me.E032.TabStop = False
        Me.E033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E033.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E033.Image = CType(resources.GetObject("E033.Image"), System.Drawing.Image)
        Me.E033.Location = New System.Drawing.Point(120, 72)
        Me.E033.Name = "E033"
        Me.E033.Size = New System.Drawing.Size(22, 22)
        Me.E033.TabIndex = 54
        Me.E033.TabStop = False
        Me.E034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E034.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E034.Image = CType(resources.GetObject("E034.Image"), System.Drawing.Image)
        Me.E034.Location = New System.Drawing.Point(144, 72)
        Me.E034.Name = "E034"
        Me.E034.Size = New System.Drawing.Size(22, 22)
        Me.E034.TabIndex = 53
        Me.E034.TabStop = False
        Me.E035.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E035.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E035.Image = CType(resources.GetObject("E035.Image"), System.Drawing.Image)
        Me.E035.Location = New System.Drawing.Point(168, 72)
        Me.E035.Name = "E035"
        Me.E035.Size = New System.Drawing.Size(22, 22)
        Me.E035.TabIndex = 52
        Me.E035.TabStop = False
        Me.E036.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E036.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E036.Image = CType(resources.GetObject("E036.Image"), System.Drawing.Image)
        Me.E036.Location = New System.Drawing.Point(192, 72)
        Me.E036.Name = "E036"
        Me.E036.Size = New System.Drawing.Size(22, 22)
        Me.E036.TabIndex = 51
        Me.E036.TabStop = False
        Me.E037.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E037.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E037.Image = CType(resources.GetObject("E037.Image"), System.Drawing.Image)
        Me.E037.Location = New System.Drawing.Point(216, 72)
        Me.E037.Name = "E037"
        Me.E037.Size = New System.Drawing.Size(22, 22)
        Me.E037.TabIndex = 50
        Me.E037.TabStop = False
        Me.E030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E030.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E030.Image = CType(resources.GetObject("E030.Image"), System.Drawing.Image)
        Me.E030.Location = New System.Drawing.Point(48, 72)
        Me.E030.Name = "E030"
        Me.E030.Size = New System.Drawing.Size(22, 22)
        Me.E030.TabIndex = 49
        Me.E030.TabStop = False
        Me.E02F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E02F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E02F.Image = CType(resources.GetObject("E02F.Image"), System.Drawing.Image)
        Me.E02F.Location = New System.Drawing.Point(24, 72)
        Me.E02F.Name = "E02F"
        Me.E02F.Size = New System.Drawing.Size(22, 22)
        Me.E02F.TabIndex = 48
        Me.E02F.TabStop = False
        Me.E02E.BackColor = System.Drawing.SystemColors.Control
        Me.E02E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E02E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E02E.Image = CType(resources.GetObject("E02E.Image"), System.Drawing.Image)
        Me.E02E.Location = New System.Drawing.Point(0, 72)
        Me.E02E.Name = "E02E"
        Me.E02E.Size = New System.Drawing.Size(22, 22)
        Me.E02E.TabIndex = 47
        Me.E02E.TabStop = False
        Me.E029.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E029.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E029.Image = CType(resources.GetObject("E029.Image"), System.Drawing.Image)
        Me.E029.Location = New System.Drawing.Point(240, 48)
        Me.E029.Name = "E029"
        Me.E029.Size = New System.Drawing.Size(22, 22)
        Me.E029.TabIndex = 46
        Me.E029.TabStop = False
        Me.E02A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E02A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E02A.Image = CType(resources.GetObject("E02A.Image"), System.Drawing.Image)
        Me.E02A.Location = New System.Drawing.Point(264, 48)
        Me.E02A.Name = "E02A"
        Me.E02A.Size = New System.Drawing.Size(22, 22)
        Me.E02A.TabIndex = 45
        Me.E02A.TabStop = False
        Me.E02B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E02B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E02B.Image = CType(resources.GetObject("E02B.Image"), System.Drawing.Image)
        Me.E02B.Location = New System.Drawing.Point(288, 48)
        Me.E02B.Name = "E02B"
        Me.E02B.Size = New System.Drawing.Size(22, 22)
        Me.E02B.TabIndex = 44
        Me.E02B.TabStop = False
        Me.E02C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E02C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E02C.Image = CType(resources.GetObject("E02C.Image"), System.Drawing.Image)
        Me.E02C.Location = New System.Drawing.Point(312, 48)
        Me.E02C.Name = "E02C"
        Me.E02C.Size = New System.Drawing.Size(22, 22)
        Me.E02C.TabIndex = 43
        Me.E02C.TabStop = False
        Me.E02D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E02D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E02D.Image = CType(resources.GetObject("E02D.Image"), System.Drawing.Image)
        Me.E02D.Location = New System.Drawing.Point(336, 48)
        Me.E02D.Name = "E02D"
        Me.E02D.Size = New System.Drawing.Size(22, 22)
        Me.E02D.TabIndex = 42
        Me.E02D.TabStop = False
        Me.E022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E022.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E022.Image = CType(resources.GetObject("E022.Image"), System.Drawing.Image)
        Me.E022.Location = New System.Drawing.Point(72, 48)
        Me.E022.Name = "E022"
        Me.E022.Size = New System.Drawing.Size(22, 22)
        Me.E022.TabIndex = 41
        Me.E022.TabStop = False
        Me.E023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E023.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E023.Image = CType(resources.GetObject("E023.Image"), System.Drawing.Image)
        Me.E023.Location = New System.Drawing.Point(96, 48)
        Me.E023.Name = "E023"
        Me.E023.Size = New System.Drawing.Size(22, 22)
        Me.E023.TabIndex = 40
        Me.E023.TabStop = False
        Me.E024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E024.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E024.Image = CType(resources.GetObject("E024.Image"), System.Drawing.Image)
        Me.E024.Location = New System.Drawing.Point(120, 48)
        Me.E024.Name = "E024"
        Me.E024.Size = New System.Drawing.Size(22, 22)
        Me.E024.TabIndex = 39
        Me.E024.TabStop = False
        Me.E025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E025.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E025.Image = CType(resources.GetObject("E025.Image"), System.Drawing.Image)
        Me.E025.Location = New System.Drawing.Point(144, 48)
        Me.E025.Name = "E025"
        Me.E025.Size = New System.Drawing.Size(22, 22)
        Me.E025.TabIndex = 38
        Me.E025.TabStop = False
        Me.E026.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E026.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E026.Image = CType(resources.GetObject("E026.Image"), System.Drawing.Image)
        Me.E026.Location = New System.Drawing.Point(168, 48)
        Me.E026.Name = "E026"
        Me.E026.Size = New System.Drawing.Size(22, 22)
        Me.E026.TabIndex = 37
        Me.E026.TabStop = False
        Me.E027.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E027.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E027.Image = CType(resources.GetObject("E027.Image"), System.Drawing.Image)
        Me.E027.Location = New System.Drawing.Point(192, 48)
        Me.E027.Name = "E027"
        Me.E027.Size = New System.Drawing.Size(22, 22)
        Me.E027.TabIndex = 36
        Me.E027.TabStop = False
        Me.E028.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E028.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E028.Image = CType(resources.GetObject("E028.Image"), System.Drawing.Image)
        Me.E028.Location = New System.Drawing.Point(216, 48)
        Me.E028.Name = "E028"
        Me.E028.Size = New System.Drawing.Size(22, 22)
        Me.E028.TabIndex = 35
        Me.E028.TabStop = False
        Me.E021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E021.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E021.Image = CType(resources.GetObject("E021.Image"), System.Drawing.Image)
        Me.E021.Location = New System.Drawing.Point(48, 48)
        Me.E021.Name = "E021"
        Me.E021.Size = New System.Drawing.Size(22, 22)
        Me.E021.TabIndex = 34
        Me.E021.TabStop = False
        Me.E020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E020.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E020.Image = CType(resources.GetObject("E020.Image"), System.Drawing.Image)
        Me.E020.Location = New System.Drawing.Point(24, 48)
        Me.E020.Name = "E020"
        Me.E020.Size = New System.Drawing.Size(22, 22)
        Me.E020.TabIndex = 33
        Me.E020.TabStop = False
        Me.E01F.BackColor = System.Drawing.SystemColors.Control
        Me.E01F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E01F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E01F.Image = CType(resources.GetObject("E01F.Image"), System.Drawing.Image)
        Me.E01F.Location = New System.Drawing.Point(0, 48)
        Me.E01F.Name = "E01F"
        Me.E01F.Size = New System.Drawing.Size(22, 22)
        Me.E01F.TabIndex = 32
        Me.E01F.TabStop = False
        Me.E01A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E01A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E01A.Image = CType(resources.GetObject("E01A.Image"), System.Drawing.Image)
        Me.E01A.Location = New System.Drawing.Point(240, 24)
        Me.E01A.Name = "E01A"
        Me.E01A.Size = New System.Drawing.Size(22, 22)
        Me.E01A.TabIndex = 31
        Me.E01A.TabStop = False
        Me.E01B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E01B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E01B.Image = CType(resources.GetObject("E01B.Image"), System.Drawing.Image)
        Me.E01B.Location = New System.Drawing.Point(264, 24)
        Me.E01B.Name = "E01B"
        Me.E01B.Size = New System.Drawing.Size(22, 22)
        Me.E01B.TabIndex = 30
        Me.E01B.TabStop = False
        Me.E01C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E01C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E01C.Image = CType(resources.GetObject("E01C.Image"), System.Drawing.Image)
        Me.E01C.Location = New System.Drawing.Point(288, 24)
        Me.E01C.Name = "E01C"
        Me.E01C.Size = New System.Drawing.Size(22, 22)
        Me.E01C.TabIndex = 29
        Me.E01C.TabStop = False
        Me.E01D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E01D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E01D.Image = CType(resources.GetObject("E01D.Image"), System.Drawing.Image)
        Me.E01D.Location = New System.Drawing.Point(312, 24)
        Me.E01D.Name = "E01D"
        Me.E01D.Size = New System.Drawing.Size(22, 22)
        Me.E01D.TabIndex = 28
        Me.E01D.TabStop = False
        Me.E01E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E01E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E01E.Image = CType(resources.GetObject("E01E.Image"), System.Drawing.Image)
        Me.E01E.Location = New System.Drawing.Point(336, 24)
        Me.E01E.Name = "E01E"
        Me.E01E.Size = New System.Drawing.Size(22, 22)
        Me.E01E.TabIndex = 27
        Me.E01E.TabStop = False
        Me.E013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E013.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E013.Image = CType(resources.GetObject("E013.Image"), System.Drawing.Image)
        Me.E013.Location = New System.Drawing.Point(72, 24)
        Me.E013.Name = "E013"
        Me.E013.Size = New System.Drawing.Size(22, 22)
        Me.E013.TabIndex = 26
        Me.E013.TabStop = False
        Me.E014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E014.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E014.Image = CType(resources.GetObject("E014.Image"), System.Drawing.Image)
        Me.E014.Location = New System.Drawing.Point(96, 24)
        Me.E014.Name = "E014"
        Me.E014.Size = New System.Drawing.Size(22, 22)
        Me.E014.TabIndex = 25
        Me.E014.TabStop = False
        Me.E015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E015.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E015.Image = CType(resources.GetObject("E015.Image"), System.Drawing.Image)
        Me.E015.Location = New System.Drawing.Point(120, 24)
        Me.E015.Name = "E015"
        Me.E015.Size = New System.Drawing.Size(22, 22)
        Me.E015.TabIndex = 24
        Me.E015.TabStop = False
        Me.E016.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E016.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E016.Image = CType(resources.GetObject("E016.Image"), System.Drawing.Image)
        Me.E016.Location = New System.Drawing.Point(144, 24)
        Me.E016.Name = "E016"
        Me.E016.Size = New System.Drawing.Size(22, 22)
        Me.E016.TabIndex = 23
        Me.E016.TabStop = False
        Me.E017.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E017.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E017.Image = CType(resources.GetObject("E017.Image"), System.Drawing.Image)
        Me.E017.Location = New System.Drawing.Point(168, 24)
        Me.E017.Name = "E017"
        Me.E017.Size = New System.Drawing.Size(22, 22)
        Me.E017.TabIndex = 22
        Me.E017.TabStop = False
        Me.E018.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E018.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E018.Image = CType(resources.GetObject("E018.Image"), System.Drawing.Image)
        Me.E018.Location = New System.Drawing.Point(192, 24)
        Me.E018.Name = "E018"
        Me.E018.Size = New System.Drawing.Size(22, 22)
        Me.E018.TabIndex = 21
        Me.E018.TabStop = False
        Me.E019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E019.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E019.Image = CType(resources.GetObject("E019.Image"), System.Drawing.Image)
        Me.E019.Location = New System.Drawing.Point(216, 24)
        Me.E019.Name = "E019"
        Me.E019.Size = New System.Drawing.Size(22, 22)
        Me.E019.TabIndex = 20
        Me.E019.TabStop = False
        Me.E012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E012.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E012.Image = CType(resources.GetObject("E012.Image"), System.Drawing.Image)
        Me.E012.Location = New System.Drawing.Point(48, 24)
        Me.E012.Name = "E012"
        Me.E012.Size = New System.Drawing.Size(22, 22)
        Me.E012.TabIndex = 19
        Me.E012.TabStop = False
        Me.E011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E011.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E011.Image = CType(resources.GetObject("E011.Image"), System.Drawing.Image)
        Me.E011.Location = New System.Drawing.Point(24, 24)
        Me.E011.Name = "E011"
        Me.E011.Size = New System.Drawing.Size(22, 22)
        Me.E011.TabIndex = 18
        Me.E011.TabStop = False
        Me.E010.BackColor = System.Drawing.SystemColors.Control
        Me.E010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E010.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E010.Image = CType(resources.GetObject("E010.Image"), System.Drawing.Image)
        Me.E010.Location = New System.Drawing.Point(0, 24)
        Me.E010.Name = "E010"
        Me.E010.Size = New System.Drawing.Size(22, 22)
        Me.E010.TabIndex = 17
        Me.E010.TabStop = False
        Me.E00B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E00B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E00B.Image = CType(resources.GetObject("E00B.Image"), System.Drawing.Image)
        Me.E00B.Location = New System.Drawing.Point(240, 0)
        Me.E00B.Name = "E00B"
        Me.E00B.Size = New System.Drawing.Size(22, 22)
        Me.E00B.TabIndex = 16
        Me.E00B.TabStop = False
        Me.E00C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E00C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E00C.Image = CType(resources.GetObject("E00C.Image"), System.Drawing.Image)
        Me.E00C.Location = New System.Drawing.Point(264, 0)
        Me.E00C.Name = "E00C"
        Me.E00C.Size = New System.Drawing.Size(22, 22)
        Me.E00C.TabIndex = 15
        Me.E00C.TabStop = False
        Me.E00D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E00D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E00D.Image = CType(resources.GetObject("E00D.Image"), System.Drawing.Image)
        Me.E00D.Location = New System.Drawing.Point(288, 0)
        Me.E00D.Name = "E00D"
        Me.E00D.Size = New System.Drawing.Size(22, 22)
        Me.E00D.TabIndex = 14
        Me.E00D.TabStop = False
        Me.E00E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E00E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E00E.Image = CType(resources.GetObject("E00E.Image"), System.Drawing.Image)
        Me.E00E.Location = New System.Drawing.Point(312, 0)
        Me.E00E.Name = "E00E"
        Me.E00E.Size = New System.Drawing.Size(22, 22)
        Me.E00E.TabIndex = 13
        Me.E00E.TabStop = False
        Me.E00F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E00F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E00F.Image = CType(resources.GetObject("E00F.Image"), System.Drawing.Image)
        Me.E00F.Location = New System.Drawing.Point(336, 0)
        Me.E00F.Name = "E00F"
        Me.E00F.Size = New System.Drawing.Size(22, 22)
        Me.E00F.TabIndex = 12
        Me.E00F.TabStop = False
        Me.E004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E004.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E004.Image = CType(resources.GetObject("E004.Image"), System.Drawing.Image)
        Me.E004.Location = New System.Drawing.Point(72, 0)
        Me.E004.Name = "E004"
        Me.E004.Size = New System.Drawing.Size(22, 22)
        Me.E004.TabIndex = 11
        Me.E004.TabStop = False
        Me.E005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E005.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E005.Image = CType(resources.GetObject("E005.Image"), System.Drawing.Image)
        Me.E005.Location = New System.Drawing.Point(96, 0)
        Me.E005.Name = "E005"
        Me.E005.Size = New System.Drawing.Size(22, 22)
        Me.E005.TabIndex = 10
        Me.E005.TabStop = False
        Me.E006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E006.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E006.Image = CType(resources.GetObject("E006.Image"), System.Drawing.Image)
        Me.E006.Location = New System.Drawing.Point(120, 0)
        Me.E006.Name = "E006"
        Me.E006.Size = New System.Drawing.Size(22, 22)
        Me.E006.TabIndex = 9
        Me.E006.TabStop = False
        Me.E007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E007.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E007.Image = CType(resources.GetObject("E007.Image"), System.Drawing.Image)
        Me.E007.Location = New System.Drawing.Point(144, 0)
        Me.E007.Name = "E007"
        Me.E007.Size = New System.Drawing.Size(22, 22)
        Me.E007.TabIndex = 8
        Me.E007.TabStop = False
        Me.E008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E008.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E008.Image = CType(resources.GetObject("E008.Image"), System.Drawing.Image)
        Me.E008.Location = New System.Drawing.Point(168, 0)
        Me.E008.Name = "E008"
        Me.E008.Size = New System.Drawing.Size(22, 22)
        Me.E008.TabIndex = 7
        Me.E008.TabStop = False
        Me.E009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E009.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E009.Image = CType(resources.GetObject("E009.Image"), System.Drawing.Image)
        Me.E009.Location = New System.Drawing.Point(192, 0)
        Me.E009.Name = "E009"
        Me.E009.Size = New System.Drawing.Size(22, 22)
        Me.E009.TabIndex = 6
        Me.E009.TabStop = False
        Me.E00A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E00A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E00A.Image = CType(resources.GetObject("E00A.Image"), System.Drawing.Image)
        Me.E00A.Location = New System.Drawing.Point(216, 0)
        Me.E00A.Name = "E00A"
        Me.E00A.Size = New System.Drawing.Size(22, 22)
        Me.E00A.TabIndex = 5
        Me.E00A.TabStop = False
        Me.E003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E003.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E003.Image = CType(resources.GetObject("E003.Image"), System.Drawing.Image)
        Me.E003.Location = New System.Drawing.Point(48, 0)
        Me.E003.Name = "E003"
        Me.E003.Size = New System.Drawing.Size(22, 22)
        Me.E003.TabIndex = 4
        Me.E003.TabStop = False
        Me.E002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E002.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E002.Image = CType(resources.GetObject("E002.Image"), System.Drawing.Image)
        Me.E002.Location = New System.Drawing.Point(24, 0)
        Me.E002.Name = "E002"
        Me.E002.Size = New System.Drawing.Size(22, 22)
        Me.E002.TabIndex = 3
        Me.E002.TabStop = False
        Me.E001.BackColor = System.Drawing.SystemColors.Control
        Me.E001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E001.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E001.Image = CType(resources.GetObject("E001.Image"), System.Drawing.Image)
        Me.E001.Location = New System.Drawing.Point(0, 0)
        Me.E001.Name = "E001"
        Me.E001.Size = New System.Drawing.Size(22, 22)
        Me.E001.TabIndex = 2
        Me.E001.TabStop = False
        Me.TabPage5.Controls.Add(Me.E44C)
        Me.TabPage5.Controls.Add(Me.E447)
        Me.TabPage5.Controls.Add(Me.E448)
        Me.TabPage5.Controls.Add(Me.E449)
        Me.TabPage5.Controls.Add(Me.E44A)
        Me.TabPage5.Controls.Add(Me.E44B)
        Me.TabPage5.Controls.Add(Me.E440)
        Me.TabPage5.Controls.Add(Me.E441)
        Me.TabPage5.Controls.Add(Me.E442)
        Me.TabPage5.Controls.Add(Me.E443)
        Me.TabPage5.Controls.Add(Me.E444)
        Me.TabPage5.Controls.Add(Me.E445)
        Me.TabPage5.Controls.Add(Me.E446)
        Me.TabPage5.Controls.Add(Me.E43F)
        Me.TabPage5.Controls.Add(Me.E43E)
        Me.TabPage5.Controls.Add(Me.E43D)
        Me.TabPage5.Controls.Add(Me.E438)
        Me.TabPage5.Controls.Add(Me.E439)
        Me.TabPage5.Controls.Add(Me.E43A)
        Me.TabPage5.Controls.Add(Me.E43B)
        Me.TabPage5.Controls.Add(Me.E43C)
        Me.TabPage5.Controls.Add(Me.E431)
        Me.TabPage5.Controls.Add(Me.E432)
        Me.TabPage5.Controls.Add(Me.E433)
        Me.TabPage5.Controls.Add(Me.E434)
        Me.TabPage5.Controls.Add(Me.E435)
        Me.TabPage5.Controls.Add(Me.E436)
        Me.TabPage5.Controls.Add(Me.E437)
        Me.TabPage5.Controls.Add(Me.E430)
        Me.TabPage5.Controls.Add(Me.E42F)
        Me.TabPage5.Controls.Add(Me.E42E)
        Me.TabPage5.Controls.Add(Me.E429)
        Me.TabPage5.Controls.Add(Me.E42A)
        Me.TabPage5.Controls.Add(Me.E42B)
        Me.TabPage5.Controls.Add(Me.E42C)
        Me.TabPage5.Controls.Add(Me.E42D)
        Me.TabPage5.Controls.Add(Me.E422)
        Me.TabPage5.Controls.Add(Me.E423)
        Me.TabPage5.Controls.Add(Me.E424)
        Me.TabPage5.Controls.Add(Me.E425)
        Me.TabPage5.Controls.Add(Me.E426)
        Me.TabPage5.Controls.Add(Me.E427)
        Me.TabPage5.Controls.Add(Me.E428)
        Me.TabPage5.Controls.Add(Me.E421)
        Me.TabPage5.Controls.Add(Me.E420)
        Me.TabPage5.Controls.Add(Me.E41F)
        Me.TabPage5.Controls.Add(Me.E41A)
        Me.TabPage5.Controls.Add(Me.E41B)
        Me.TabPage5.Controls.Add(Me.E41C)
        Me.TabPage5.Controls.Add(Me.E41D)
        Me.TabPage5.Controls.Add(Me.E41E)
        Me.TabPage5.Controls.Add(Me.E413)
        Me.TabPage5.Controls.Add(Me.E414)
        Me.TabPage5.Controls.Add(Me.E415)
        Me.TabPage5.Controls.Add(Me.E416)
        Me.TabPage5.Controls.Add(Me.E417)
        Me.TabPage5.Controls.Add(Me.E418)
        Me.TabPage5.Controls.Add(Me.E419)
        Me.TabPage5.Controls.Add(Me.E412)
        Me.TabPage5.Controls.Add(Me.E411)
        Me.TabPage5.Controls.Add(Me.E410)
        Me.TabPage5.Controls.Add(Me.E40B)
        Me.TabPage5.Controls.Add(Me.E40C)
        Me.TabPage5.Controls.Add(Me.E40D)
        Me.TabPage5.Controls.Add(Me.E40E)
        Me.TabPage5.Controls.Add(Me.E40F)
        Me.TabPage5.Controls.Add(Me.E404)
        Me.TabPage5.Controls.Add(Me.E405)
        Me.TabPage5.Controls.Add(Me.E406)
        Me.TabPage5.Controls.Add(Me.E407)
        Me.TabPage5.Controls.Add(Me.E408)
        Me.TabPage5.Controls.Add(Me.E409)
        Me.TabPage5.Controls.Add(Me.E40A)
        Me.TabPage5.Controls.Add(Me.E403)
        Me.TabPage5.Controls.Add(Me.E402)
        Me.TabPage5.Controls.Add(Me.E401)
        Me.TabPage5.ImageIndex = 6
        Me.TabPage5.Location = New System.Drawing.Point(4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(360, 148)
        Me.TabPage5.TabIndex = 4
        Me.E44C.BackColor = System.Drawing.SystemColors.Control
        Me.E44C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E44C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E44C.Image = CType(resources.GetObject("E44C.Image"), System.Drawing.Image)
        Me.E44C.Location = New System.Drawing.Point(0, 120)
        Me.E44C.Name = "E44C"
        Me.E44C.Size = New System.Drawing.Size(22, 22)
        Me.E44C.TabIndex = 362
        Me.E44C.TabStop = False
        Me.E447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E447.Image = CType(resources.GetObject("E447.Image"), System.Drawing.Image)
        Me.E447.Location = New System.Drawing.Point(240, 96)
        Me.E447.Name = "E447"
        Me.E447.Size = New System.Drawing.Size(22, 22)
        Me.E447.TabIndex = 361
        Me.E447.TabStop = False
        Me.E448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E448.Image = CType(resources.GetObject("E448.Image"), System.Drawing.Image)
        Me.E448.Location = New System.Drawing.Point(264, 96)
        Me.E448.Name = "E448"
        Me.E448.Size = New System.Drawing.Size(22, 22)
        Me.E448.TabIndex = 360
        Me.E448.TabStop = False
        Me.E449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E449.Image = CType(resources.GetObject("E449.Image"), System.Drawing.Image)
        Me.E449.Location = New System.Drawing.Point(288, 96)
        Me.E449.Name = "E449"
        Me.E449.Size = New System.Drawing.Size(22, 22)
        Me.E449.TabIndex = 359
        Me.E449.TabStop = False
        Me.E44A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E44A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E44A.Image = CType(resources.GetObject("E44A.Image"), System.Drawing.Image)
        Me.E44A.Location = New System.Drawing.Point(312, 96)
        Me.E44A.Name = "E44A"
        Me.E44A.Size = New System.Drawing.Size(22, 22)
        Me.E44A.TabIndex = 358
        Me.E44A.TabStop = False
        Me.E44B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E44B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E44B.Image = CType(resources.GetObject("E44B.Image"), System.Drawing.Image)
        Me.E44B.Location = New System.Drawing.Point(336, 96)
        Me.E44B.Name = "E44B"
        Me.E44B.Size = New System.Drawing.Size(22, 22)
        Me.E44B.TabIndex = 357
        Me.E44B.TabStop = False
        Me.E440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E440.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E440.Image = CType(resources.GetObject("E440.Image"), System.Drawing.Image)
        Me.E440.Location = New System.Drawing.Point(72, 96)
        Me.E440.Name = "E440"
        Me.E440.Size = New System.Drawing.Size(22, 22)
        Me.E440.TabIndex = 356
        Me.E440.TabStop = False
        Me.E441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E441.Image = CType(resources.GetObject("E441.Image"), System.Drawing.Image)
        Me.E441.Location = New System.Drawing.Point(96, 96)
        Me.E441.Name = "E441"
        Me.E441.Size = New System.Drawing.Size(22, 22)
        Me.E441.TabIndex = 355
        Me.E441.TabStop = False
        Me.E442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E442.Image = CType(resources.GetObject("E442.Image"), System.Drawing.Image)
        Me.E442.Location = New System.Drawing.Point(120, 96)
        Me.E442.Name = "E442"
        Me.E442.Size = New System.Drawing.Size(22, 22)
        Me.E442.TabIndex = 354
        Me.E442.TabStop = False
        Me.E443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E443.Image = CType(resources.GetObject("E443.Image"), System.Drawing.Image)
        Me.E443.Location = New System.Drawing.Point(144, 96)
        Me.E443.Name = "E443"
        Me.E443.Size = New System.Drawing.Size(22, 22)
        Me.E443.TabIndex = 353
        Me.E443.TabStop = False
        Me.E444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E444.Image = CType(resources.GetObject("E444.Image"), System.Drawing.Image)
        Me.E444.Location = New System.Drawing.Point(168, 96)
        Me.E444.Name = "E444"
        Me.E444.Size = New System.Drawing.Size(22, 22)
        Me.E444.TabIndex = 352
        Me.E444.TabStop = False
        Me.E445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E445.Image = CType(resources.GetObject("E445.Image"), System.Drawing.Image)
        Me.E445.Location = New System.Drawing.Point(192, 96)
        Me.E445.Name = "E445"
        Me.E445.Size = New System.Drawing.Size(22, 22)
        Me.E445.TabIndex = 351
        Me.E445.TabStop = False
        Me.E446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E446.Image = CType(resources.GetObject("E446.Image"), System.Drawing.Image)
        Me.E446.Location = New System.Drawing.Point(216, 96)
        Me.E446.Name = "E446"
        Me.E446.Size = New System.Drawing.Size(22, 22)
        Me.E446.TabIndex = 350
        Me.E446.TabStop = False
        Me.E43F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E43F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E43F.Image = CType(resources.GetObject("E43F.Image"), System.Drawing.Image)
        Me.E43F.Location = New System.Drawing.Point(48, 96)
        Me.E43F.Name = "E43F"
        Me.E43F.Size = New System.Drawing.Size(22, 22)
        Me.E43F.TabIndex = 349
        Me.E43F.TabStop = False
        Me.E43E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E43E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E43E.Image = CType(resources.GetObject("E43E.Image"), System.Drawing.Image)
        Me.E43E.Location = New System.Drawing.Point(24, 96)
        Me.E43E.Name = "E43E"
        Me.E43E.Size = New System.Drawing.Size(22, 22)
        Me.E43E.TabIndex = 348
        Me.E43E.TabStop = False
        Me.E43D.BackColor = System.Drawing.SystemColors.Control
        Me.E43D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E43D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E43D.Image = CType(resources.GetObject("E43D.Image"), System.Drawing.Image)
        Me.E43D.Location = New System.Drawing.Point(0, 96)
        Me.E43D.Name = "E43D"
        Me.E43D.Size = New System.Drawing.Size(22, 22)
        Me.E43D.TabIndex = 347
        Me.E43D.TabStop = False
        Me.E438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E438.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E438.Image = CType(resources.GetObject("E438.Image"), System.Drawing.Image)
        Me.E438.Location = New System.Drawing.Point(240, 72)
        Me.E438.Name = "E438"
        Me.E438.Size = New System.Drawing.Size(22, 22)
        Me.E438.TabIndex = 346
        Me.E438.TabStop = False
        Me.E439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E439.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E439.Image = CType(resources.GetObject("E439.Image"), System.Drawing.Image)
        Me.E439.Location = New System.Drawing.Point(264, 72)
        Me.E439.Name = "E439"
        Me.E439.Size = New System.Drawing.Size(22, 22)
        Me.E439.TabIndex = 345
        Me.E439.TabStop = False
        Me.E43A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E43A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E43A.Image = CType(resources.GetObject("E43A.Image"), System.Drawing.Image)
        Me.E43A.Location = New System.Drawing.Point(288, 72)
        Me.E43A.Name = "E43A"
        Me.E43A.Size = New System.Drawing.Size(22, 22)
        Me.E43A.TabIndex = 344
        Me.E43A.TabStop = False
        Me.E43B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E43B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E43B.Image = CType(resources.GetObject("E43B.Image"), System.Drawing.Image)
        Me.E43B.Location = New System.Drawing.Point(312, 72)
        Me.E43B.Name = "E43B"
        Me.E43B.Size = New System.Drawing.Size(22, 22)
        Me.E43B.TabIndex = 343
        Me.E43B.TabStop = False
        Me.E43C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E43C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E43C.Image = CType(resources.GetObject("E43C.Image"), System.Drawing.Image)
        Me.E43C.Location = New System.Drawing.Point(336, 72)
        Me.E43C.Name = "E43C"
        Me.E43C.Size = New System.Drawing.Size(22, 22)
        Me.E43C.TabIndex = 342
        Me.E43C.TabStop = False
        Me.E431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E431.Image = CType(resources.GetObject("E431.Image"), System.Drawing.Image)
        Me.E431.Location = New System.Drawing.Point(72, 72)
        Me.E431.Name = "E431"
        Me.E431.Size = New System.Drawing.Size(22, 22)
        Me.E431.TabIndex = 341
        Me.E431.TabStop = False
        Me.E432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E432.Image = CType(resources.GetObject("E432.Image"), System.Drawing.Image)
        Me.E432.Location = New System.Drawing.Point(96, 72)
        Me.E432.Name = "E432"
        Me.E432.Size = New System.Drawing.Size(22, 22)
        Me.E432.TabIndex = 340
        Me.E432.TabStop = False
        Me.E433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E433.Image = CType(resources.GetObject("E433.Image"), System.Drawing.Image)
        Me.E433.Location = New System.Drawing.Point(120, 72)
        Me.E433.Name = "E433"
        Me.E433.Size = New System.Drawing.Size(22, 22)
        Me.E433.TabIndex = 339
        Me.E433.TabStop = False
        Me.E434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E434.Image = CType(resources.GetObject("E434.Image"), System.Drawing.Image)
        Me.E434.Location = New System.Drawing.Point(144, 72)
        Me.E434.Name = "E434"
        Me.E434.Size = New System.Drawing.Size(22, 22)
        Me.E434.TabIndex = 338
        Me.E434.TabStop = False
        Me.E435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E435.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E435.Image = CType(resources.GetObject("E435.Image"), System.Drawing.Image)
        Me.E435.Location = New System.Drawing.Point(168, 72)
        Me.E435.Name = "E435"
        Me.E435.Size = New System.Drawing.Size(22, 22)
        Me.E435.TabIndex = 337
        Me.E435.TabStop = False
    End Sub

End Class
