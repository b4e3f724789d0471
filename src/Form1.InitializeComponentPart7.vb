Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'E528
        '
        Me.E528.Name = "E528"
        Me.E528.Size = New System.Drawing.Size(22, 22)
        Me.E528.TabIndex = 395
        Me.E528.TabStop = False
        '
        'E521
        '
        Me.E521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E521.Image = CType(resources.GetObject("E521.Image"), System.Drawing.Image)
        Me.E521.Location = New System.Drawing.Point(48, 48)
        Me.E521.Name = "E521"
        Me.E521.Size = New System.Drawing.Size(22, 22)
        Me.E521.TabIndex = 394
        Me.E521.TabStop = False
        '
        'E520
        '
        Me.E520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E520.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E520.Image = CType(resources.GetObject("E520.Image"), System.Drawing.Image)
        Me.E520.Location = New System.Drawing.Point(24, 48)
        Me.E520.Name = "E520"
        Me.E520.Size = New System.Drawing.Size(22, 22)
        Me.E520.TabIndex = 393
        Me.E520.TabStop = False
        '
        'E51F
        '
        Me.E51F.BackColor = System.Drawing.SystemColors.Control
        Me.E51F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E51F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E51F.Image = CType(resources.GetObject("E51F.Image"), System.Drawing.Image)
        Me.E51F.Location = New System.Drawing.Point(0, 48)
        Me.E51F.Name = "E51F"
        Me.E51F.Size = New System.Drawing.Size(22, 22)
        Me.E51F.TabIndex = 392
        Me.E51F.TabStop = False
        '
        'E51A
        '
        Me.E51A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E51A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E51A.Image = CType(resources.GetObject("E51A.Image"), System.Drawing.Image)
        Me.E51A.Location = New System.Drawing.Point(240, 24)
        Me.E51A.Name = "E51A"
        Me.E51A.Size = New System.Drawing.Size(22, 22)
        Me.E51A.TabIndex = 391
        Me.E51A.TabStop = False
        '
        'E51B
        '
        Me.E51B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E51B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E51B.Image = CType(resources.GetObject("E51B.Image"), System.Drawing.Image)
        Me.E51B.Location = New System.Drawing.Point(264, 24)
        Me.E51B.Name = "E51B"
        Me.E51B.Size = New System.Drawing.Size(22, 22)
        Me.E51B.TabIndex = 390
        Me.E51B.TabStop = False
        '
        'E51C
        '
        Me.E51C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E51C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E51C.Image = CType(resources.GetObject("E51C.Image"), System.Drawing.Image)
        Me.E51C.Location = New System.Drawing.Point(288, 24)
        Me.E51C.Name = "E51C"
        Me.E51C.Size = New System.Drawing.Size(22, 22)
        Me.E51C.TabIndex = 389
        Me.E51C.TabStop = False
        '
        'E51D
        '
        Me.E51D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E51D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E51D.Image = CType(resources.GetObject("E51D.Image"), System.Drawing.Image)
        Me.E51D.Location = New System.Drawing.Point(312, 24)
        Me.E51D.Name = "E51D"
        Me.E51D.Size = New System.Drawing.Size(22, 22)
        Me.E51D.TabIndex = 388
        Me.E51D.TabStop = False
        '
        'E51E
        '
        Me.E51E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E51E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E51E.Image = CType(resources.GetObject("E51E.Image"), System.Drawing.Image)
        Me.E51E.Location = New System.Drawing.Point(336, 24)
        Me.E51E.Name = "E51E"
        Me.E51E.Size = New System.Drawing.Size(22, 22)
        Me.E51E.TabIndex = 387
        Me.E51E.TabStop = False
        '
        'E513
        '
        Me.E513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E513.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E513.Image = CType(resources.GetObject("E513.Image"), System.Drawing.Image)
        Me.E513.Location = New System.Drawing.Point(72, 24)
        Me.E513.Name = "E513"
        Me.E513.Size = New System.Drawing.Size(22, 22)
        Me.E513.TabIndex = 386
        Me.E513.TabStop = False
        '
        'E514
        '
        Me.E514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E514.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E514.Image = CType(resources.GetObject("E514.Image"), System.Drawing.Image)
        Me.E514.Location = New System.Drawing.Point(96, 24)
        Me.E514.Name = "E514"
        Me.E514.Size = New System.Drawing.Size(22, 22)
        Me.E514.TabIndex = 385
        Me.E514.TabStop = False
        '
        'E515
        '
        Me.E515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E515.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E515.Image = CType(resources.GetObject("E515.Image"), System.Drawing.Image)
        Me.E515.Location = New System.Drawing.Point(120, 24)
        Me.E515.Name = "E515"
        Me.E515.Size = New System.Drawing.Size(22, 22)
        Me.E515.TabIndex = 384
        Me.E515.TabStop = False
        '
        'E516
        '
        Me.E516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E516.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E516.Image = CType(resources.GetObject("E516.Image"), System.Drawing.Image)
        Me.E516.Location = New System.Drawing.Point(144, 24)
        Me.E516.Name = "E516"
        Me.E516.Size = New System.Drawing.Size(22, 22)
        Me.E516.TabIndex = 383
        Me.E516.TabStop = False
        '
        'E517
        '
        Me.E517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E517.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E517.Image = CType(resources.GetObject("E517.Image"), System.Drawing.Image)
        Me.E517.Location = New System.Drawing.Point(168, 24)
        Me.E517.Name = "E517"
        Me.E517.Size = New System.Drawing.Size(22, 22)
        Me.E517.TabIndex = 382
        Me.E517.TabStop = False
        '
        'E518
        '
        Me.E518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E518.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E518.Image = CType(resources.GetObject("E518.Image"), System.Drawing.Image)
        Me.E518.Location = New System.Drawing.Point(192, 24)
        Me.E518.Name = "E518"
        Me.E518.Size = New System.Drawing.Size(22, 22)
        Me.E518.TabIndex = 381
        Me.E518.TabStop = False
        '
        'E519
        '
        Me.E519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E519.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E519.Image = CType(resources.GetObject("E519.Image"), System.Drawing.Image)
        Me.E519.Location = New System.Drawing.Point(216, 24)
        Me.E519.Name = "E519"
        Me.E519.Size = New System.Drawing.Size(22, 22)
        Me.E519.TabIndex = 380
        Me.E519.TabStop = False
        '
        'E512
        '
        Me.E512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E512.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E512.Image = CType(resources.GetObject("E512.Image"), System.Drawing.Image)
        Me.E512.Location = New System.Drawing.Point(48, 24)
        Me.E512.Name = "E512"
        Me.E512.Size = New System.Drawing.Size(22, 22)
        Me.E512.TabIndex = 379
        Me.E512.TabStop = False
        '
        'E511
        '
        Me.E511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E511.Image = CType(resources.GetObject("E511.Image"), System.Drawing.Image)
        Me.E511.Location = New System.Drawing.Point(24, 24)
        Me.E511.Name = "E511"
        Me.E511.Size = New System.Drawing.Size(22, 22)
        Me.E511.TabIndex = 378
        Me.E511.TabStop = False
        '
        'E510
        '
        Me.E510.BackColor = System.Drawing.SystemColors.Control
        Me.E510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E510.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E510.Image = CType(resources.GetObject("E510.Image"), System.Drawing.Image)
        Me.E510.Location = New System.Drawing.Point(0, 24)
        Me.E510.Name = "E510"
        Me.E510.Size = New System.Drawing.Size(22, 22)
        Me.E510.TabIndex = 377
        Me.E510.TabStop = False
        '
        'E50B
        '
        Me.E50B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E50B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E50B.Image = CType(resources.GetObject("E50B.Image"), System.Drawing.Image)
        Me.E50B.Location = New System.Drawing.Point(240, 0)
        Me.E50B.Name = "E50B"
        Me.E50B.Size = New System.Drawing.Size(22, 22)
        Me.E50B.TabIndex = 376
        Me.E50B.TabStop = False
        '
        'E50C
        '
        Me.E50C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E50C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E50C.Image = CType(resources.GetObject("E50C.Image"), System.Drawing.Image)
        Me.E50C.Location = New System.Drawing.Point(264, 0)
        Me.E50C.Name = "E50C"
        Me.E50C.Size = New System.Drawing.Size(22, 22)
        Me.E50C.TabIndex = 375
        Me.E50C.TabStop = False
        '
        'E50D
        '
        Me.E50D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E50D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E50D.Image = CType(resources.GetObject("E50D.Image"), System.Drawing.Image)
        Me.E50D.Location = New System.Drawing.Point(288, 0)
        Me.E50D.Name = "E50D"
        Me.E50D.Size = New System.Drawing.Size(22, 22)
        Me.E50D.TabIndex = 374
        Me.E50D.TabStop = False
        '
        'E50E
        '
        Me.E50E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E50E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E50E.Image = CType(resources.GetObject("E50E.Image"), System.Drawing.Image)
        Me.E50E.Location = New System.Drawing.Point(312, 0)
        Me.E50E.Name = "E50E"
        Me.E50E.Size = New System.Drawing.Size(22, 22)
        Me.E50E.TabIndex = 373
        Me.E50E.TabStop = False
        '
        'E50F
        '
        Me.E50F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E50F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E50F.Image = CType(resources.GetObject("E50F.Image"), System.Drawing.Image)
        Me.E50F.Location = New System.Drawing.Point(336, 0)
        Me.E50F.Name = "E50F"
        Me.E50F.Size = New System.Drawing.Size(22, 22)
        Me.E50F.TabIndex = 372
        Me.E50F.TabStop = False
        '
        'E504
        '
        Me.E504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E504.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E504.Image = CType(resources.GetObject("E504.Image"), System.Drawing.Image)
        Me.E504.Location = New System.Drawing.Point(72, 0)
        Me.E504.Name = "E504"
        Me.E504.Size = New System.Drawing.Size(22, 22)
        Me.E504.TabIndex = 371
        Me.E504.TabStop = False
        '
        'E505
        '
        Me.E505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E505.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E505.Image = CType(resources.GetObject("E505.Image"), System.Drawing.Image)
        Me.E505.Location = New System.Drawing.Point(96, 0)
        Me.E505.Name = "E505"
        Me.E505.Size = New System.Drawing.Size(22, 22)
        Me.E505.TabIndex = 370
        Me.E505.TabStop = False
        '
        'E506
        '
        Me.E506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E506.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E506.Image = CType(resources.GetObject("E506.Image"), System.Drawing.Image)
        Me.E506.Location = New System.Drawing.Point(120, 0)
        Me.E506.Name = "E506"
        Me.E506.Size = New System.Drawing.Size(22, 22)
        Me.E506.TabIndex = 369
        Me.E506.TabStop = False
        '
        'E507
        '
        Me.E507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E507.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E507.Image = CType(resources.GetObject("E507.Image"), System.Drawing.Image)
        Me.E507.Location = New System.Drawing.Point(144, 0)
        Me.E507.Name = "E507"
        Me.E507.Size = New System.Drawing.Size(22, 22)
        Me.E507.TabIndex = 368
        Me.E507.TabStop = False
        '
        'E508
        '
        Me.E508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E508.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E508.Image = CType(resources.GetObject("E508.Image"), System.Drawing.Image)
        Me.E508.Location = New System.Drawing.Point(168, 0)
        Me.E508.Name = "E508"
        Me.E508.Size = New System.Drawing.Size(22, 22)
        Me.E508.TabIndex = 367
        Me.E508.TabStop = False
        '
        'E509
        '
        Me.E509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E509.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E509.Image = CType(resources.GetObject("E509.Image"), System.Drawing.Image)
        Me.E509.Location = New System.Drawing.Point(192, 0)
        Me.E509.Name = "E509"
        Me.E509.Size = New System.Drawing.Size(22, 22)
        Me.E509.TabIndex = 366
        Me.E509.TabStop = False
        '
        'E50A
        '
        Me.E50A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E50A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E50A.Image = CType(resources.GetObject("E50A.Image"), System.Drawing.Image)
        Me.E50A.Location = New System.Drawing.Point(216, 0)
        Me.E50A.Name = "E50A"
        Me.E50A.Size = New System.Drawing.Size(22, 22)
        Me.E50A.TabIndex = 365
        Me.E50A.TabStop = False
        '
        'E503
        '
        Me.E503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E503.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E503.Image = CType(resources.GetObject("E503.Image"), System.Drawing.Image)
        Me.E503.Location = New System.Drawing.Point(48, 0)
        Me.E503.Name = "E503"
        Me.E503.Size = New System.Drawing.Size(22, 22)
        Me.E503.TabIndex = 364
        Me.E503.TabStop = False
        '
        'E502
        '
        Me.E502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E502.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E502.Image = CType(resources.GetObject("E502.Image"), System.Drawing.Image)
        Me.E502.Location = New System.Drawing.Point(24, 0)
        Me.E502.Name = "E502"
        Me.E502.Size = New System.Drawing.Size(22, 22)
        Me.E502.TabIndex = 363
        Me.E502.TabStop = False
        '
        'E501
        '
        Me.E501.BackColor = System.Drawing.SystemColors.Control
        Me.E501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E501.Cursor = System.Windows.Forms.Cursors.Hand
        Me.E501.Image = CType(resources.GetObject("E501.Image"), System.Drawing.Image)
        Me.E501.Location = New System.Drawing.Point(0, 0)
        Me.E501.Name = "E501"
        Me.E501.Size = New System.Drawing.Size(22, 22)
        Me.E501.TabIndex = 362
        Me.E501.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(368, 174)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "絵文字 for iPhone"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
