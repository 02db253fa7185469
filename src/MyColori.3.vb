Partial Class MyColori
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._Colori_116.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(230, Byte),  _
		CType(212, Byte))
		Me._Colori_116.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_116.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_116, CType(116, Short))
		Me._Colori_116.Location = New System.Drawing.Point(110, 176)
		Me._Colori_116.Name = "_Colori_116"
		Me._Colori_116.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_116.Size = New System.Drawing.Size(15, 13)
		Me._Colori_116.TabIndex = 138
		Me._Colori_116.UseVisualStyleBackColor = False
		Me._Colori_117.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(205, Byte),  _
		CType(190, Byte))
		Me._Colori_117.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_117.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_117, CType(117, Short))
		Me._Colori_117.Location = New System.Drawing.Point(128, 176)
		Me._Colori_117.Name = "_Colori_117"
		Me._Colori_117.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_117.Size = New System.Drawing.Size(15, 13)
		Me._Colori_117.TabIndex = 137
		Me._Colori_117.UseVisualStyleBackColor = False
		Me._Colori_118.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(168, Byte),  _
		CType(156, Byte))
		Me._Colori_118.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_118.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_118, CType(118, Short))
		Me._Colori_118.Location = New System.Drawing.Point(146, 176)
		Me._Colori_118.Name = "_Colori_118"
		Me._Colori_118.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_118.Size = New System.Drawing.Size(15, 13)
		Me._Colori_118.TabIndex = 136
		Me._Colori_118.UseVisualStyleBackColor = False
		Me._Colori_119.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(126, Byte),  _
		CType(117, Byte))
		Me._Colori_119.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_119.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_119, CType(119, Short))
		Me._Colori_119.Location = New System.Drawing.Point(164, 176)
		Me._Colori_119.Name = "_Colori_119"
		Me._Colori_119.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_119.Size = New System.Drawing.Size(15, 13)
		Me._Colori_119.TabIndex = 135
		Me._Colori_119.UseVisualStyleBackColor = False
		Me._Colori_120.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(245, Byte),  _
		CType(245, Byte))
		Me._Colori_120.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_120.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_120, CType(120, Short))
		Me._Colori_120.Location = New System.Drawing.Point(2, 192)
		Me._Colori_120.Name = "_Colori_120"
		Me._Colori_120.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_120.Size = New System.Drawing.Size(15, 13)
		Me._Colori_120.TabIndex = 133
		Me._Colori_120.UseVisualStyleBackColor = False
		Me._Colori_121.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(230, Byte),  _
		CType(230, Byte))
		Me._Colori_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_121.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_121, CType(121, Short))
		Me._Colori_121.Location = New System.Drawing.Point(17, 192)
		Me._Colori_121.Name = "_Colori_121"
		Me._Colori_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_121.Size = New System.Drawing.Size(15, 13)
		Me._Colori_121.TabIndex = 132
		Me._Colori_121.UseVisualStyleBackColor = False
		Me._Colori_122.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(205, Byte),  _
		CType(205, Byte))
		Me._Colori_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_122.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_122, CType(122, Short))
		Me._Colori_122.Location = New System.Drawing.Point(35, 192)
		Me._Colori_122.Name = "_Colori_122"
		Me._Colori_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_122.Size = New System.Drawing.Size(15, 13)
		Me._Colori_122.TabIndex = 131
		Me._Colori_122.UseVisualStyleBackColor = False
		Me._Colori_123.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(168, Byte),  _
		CType(168, Byte))
		Me._Colori_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_123.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_123, CType(123, Short))
		Me._Colori_123.Location = New System.Drawing.Point(56, 192)
		Me._Colori_123.Name = "_Colori_123"
		Me._Colori_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_123.Size = New System.Drawing.Size(15, 13)
		Me._Colori_123.TabIndex = 130
		Me._Colori_123.UseVisualStyleBackColor = False
		Me._Colori_124.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(126, Byte),  _
		CType(126, Byte))
		Me._Colori_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_124.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_124, CType(124, Short))
		Me._Colori_124.Location = New System.Drawing.Point(74, 192)
		Me._Colori_124.Name = "_Colori_124"
		Me._Colori_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_124.Size = New System.Drawing.Size(15, 13)
		Me._Colori_124.TabIndex = 129
		Me._Colori_124.UseVisualStyleBackColor = False
		Me._Colori_125.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(255, Byte),  _
		CType(255, Byte))
		Me._Colori_125.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_125.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_125, CType(125, Short))
		Me._Colori_125.Location = New System.Drawing.Point(92, 192)
		Me._Colori_125.Name = "_Colori_125"
		Me._Colori_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_125.Size = New System.Drawing.Size(15, 13)
		Me._Colori_125.TabIndex = 128
		Me._Colori_125.UseVisualStyleBackColor = False
		Me._Colori_126.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(230, Byte),  _
		CType(230, Byte))
		Me._Colori_126.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_126.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_126, CType(126, Short))
		Me._Colori_126.Location = New System.Drawing.Point(110, 192)
		Me._Colori_126.Name = "_Colori_126"
		Me._Colori_126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_126.Size = New System.Drawing.Size(15, 13)
		Me._Colori_126.TabIndex = 127
		Me._Colori_126.UseVisualStyleBackColor = False
		Me._Colori_127.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(205, Byte),  _
		CType(205, Byte))
		Me._Colori_127.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_127.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_127, CType(127, Short))
		Me._Colori_127.Location = New System.Drawing.Point(128, 192)
		Me._Colori_127.Name = "_Colori_127"
		Me._Colori_127.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_127.Size = New System.Drawing.Size(15, 13)
		Me._Colori_127.TabIndex = 126
		Me._Colori_127.UseVisualStyleBackColor = False
		Me._Colori_128.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(168, Byte),  _
		CType(168, Byte))
		Me._Colori_128.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_128.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_128, CType(128, Short))
		Me._Colori_128.Location = New System.Drawing.Point(146, 192)
		Me._Colori_128.Name = "_Colori_128"
		Me._Colori_128.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_128.Size = New System.Drawing.Size(15, 13)
		Me._Colori_128.TabIndex = 125
		Me._Colori_128.UseVisualStyleBackColor = False
		Me._Colori_129.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(126, Byte),  _
		CType(126, Byte))
		Me._Colori_129.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_129.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_129, CType(129, Short))
		Me._Colori_129.Location = New System.Drawing.Point(164, 192)
		Me._Colori_129.Name = "_Colori_129"
		Me._Colori_129.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_129.Size = New System.Drawing.Size(15, 13)
		Me._Colori_129.TabIndex = 124
		Me._Colori_129.UseVisualStyleBackColor = False
		Me._Colori_130.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(214, Byte),  _
		CType(255, Byte))
		Me._Colori_130.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_130.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_130, CType(130, Short))
		Me._Colori_130.Location = New System.Drawing.Point(2, 208)
		Me._Colori_130.Name = "_Colori_130"
		Me._Colori_130.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_130.Size = New System.Drawing.Size(15, 13)
		Me._Colori_130.TabIndex = 122
		Me._Colori_130.UseVisualStyleBackColor = False
		Me._Colori_131.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(194, Byte),  _
		CType(230, Byte))
		Me._Colori_131.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_131.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_131, CType(131, Short))
		Me._Colori_131.Location = New System.Drawing.Point(17, 208)
		Me._Colori_131.Name = "_Colori_131"
		Me._Colori_131.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_131.Size = New System.Drawing.Size(15, 13)
		Me._Colori_131.TabIndex = 121
		Me._Colori_131.UseVisualStyleBackColor = False
		Me._Colori_132.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(173, Byte),  _
		CType(205, Byte))
		Me._Colori_132.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_132.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_132, CType(132, Short))
		Me._Colori_132.Location = New System.Drawing.Point(35, 208)
		Me._Colori_132.Name = "_Colori_132"
		Me._Colori_132.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_132.Size = New System.Drawing.Size(15, 13)
		Me._Colori_132.TabIndex = 120
		Me._Colori_132.UseVisualStyleBackColor = False
		Me._Colori_133.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(143, Byte),  _
		CType(168, Byte))
		Me._Colori_133.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_133.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_133, CType(133, Short))
		Me._Colori_133.Location = New System.Drawing.Point(56, 208)
		Me._Colori_133.Name = "_Colori_133"
		Me._Colori_133.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_133.Size = New System.Drawing.Size(15, 13)
		Me._Colori_133.TabIndex = 119
		Me._Colori_133.UseVisualStyleBackColor = False
		Me._Colori_134.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(109, Byte),  _
		CType(126, Byte))
		Me._Colori_134.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_134.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_134, CType(134, Short))
		Me._Colori_134.Location = New System.Drawing.Point(74, 208)
		Me._Colori_134.Name = "_Colori_134"
		Me._Colori_134.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_134.Size = New System.Drawing.Size(15, 13)
		Me._Colori_134.TabIndex = 118
		Me._Colori_134.UseVisualStyleBackColor = False
		Me._Colori_135.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(235, Byte),  _
		CType(255, Byte))
		Me._Colori_135.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_135.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_135, CType(135, Short))
		Me._Colori_135.Location = New System.Drawing.Point(92, 208)
		Me._Colori_135.Name = "_Colori_135"
		Me._Colori_135.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_135.Size = New System.Drawing.Size(15, 13)
		Me._Colori_135.TabIndex = 117
		Me._Colori_135.UseVisualStyleBackColor = False
		Me._Colori_136.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(212, Byte),  _
		CType(230, Byte))
		Me._Colori_136.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_136.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_136, CType(136, Short))
		Me._Colori_136.Location = New System.Drawing.Point(110, 208)
		Me._Colori_136.Name = "_Colori_136"
		Me._Colori_136.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_136.Size = New System.Drawing.Size(15, 13)
		Me._Colori_136.TabIndex = 116
		Me._Colori_136.UseVisualStyleBackColor = False
		Me._Colori_137.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(190, Byte),  _
		CType(205, Byte))
		Me._Colori_137.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_137.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_137, CType(137, Short))
		Me._Colori_137.Location = New System.Drawing.Point(128, 208)
		Me._Colori_137.Name = "_Colori_137"
		Me._Colori_137.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_137.Size = New System.Drawing.Size(15, 13)
		Me._Colori_137.TabIndex = 115
		Me._Colori_137.UseVisualStyleBackColor = False
		Me._Colori_138.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(156, Byte),  _
		CType(168, Byte))
		Me._Colori_138.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_138.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_138, CType(138, Short))
		Me._Colori_138.Location = New System.Drawing.Point(146, 208)
		Me._Colori_138.Name = "_Colori_138"
		Me._Colori_138.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_138.Size = New System.Drawing.Size(15, 13)
		Me._Colori_138.TabIndex = 114
		Me._Colori_138.UseVisualStyleBackColor = False
		Me._Colori_139.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(117, Byte),  _
		CType(126, Byte))
		Me._Colori_139.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_139.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_139, CType(139, Short))
		Me._Colori_139.Location = New System.Drawing.Point(164, 208)
		Me._Colori_139.Name = "_Colori_139"
		Me._Colori_139.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_139.Size = New System.Drawing.Size(15, 13)
		Me._Colori_139.TabIndex = 113
		Me._Colori_139.UseVisualStyleBackColor = False
		Me._Colori_140.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(168, Byte),  _
		CType(255, Byte))
		Me._Colori_140.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_140.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_140, CType(140, Short))
		Me._Colori_140.Location = New System.Drawing.Point(2, 224)
		Me._Colori_140.Name = "_Colori_140"
		Me._Colori_140.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_140.Size = New System.Drawing.Size(15, 13)
		Me._Colori_140.TabIndex = 111
		Me._Colori_140.UseVisualStyleBackColor = False
		Me._Colori_141.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(153, Byte),  _
		CType(230, Byte))
		Me._Colori_141.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_141.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_141, CType(141, Short))
		Me._Colori_141.Location = New System.Drawing.Point(17, 224)
		Me._Colori_141.Name = "_Colori_141"
		Me._Colori_141.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_141.Size = New System.Drawing.Size(15, 13)
		Me._Colori_141.TabIndex = 110
		Me._Colori_141.UseVisualStyleBackColor = False
		Me._Colori_142.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(137, Byte),  _
		CType(205, Byte))
		Me._Colori_142.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_142.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_142, CType(142, Short))
		Me._Colori_142.Location = New System.Drawing.Point(35, 224)
		Me._Colori_142.Name = "_Colori_142"
		Me._Colori_142.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_142.Size = New System.Drawing.Size(15, 13)
		Me._Colori_142.TabIndex = 109
		Me._Colori_142.UseVisualStyleBackColor = False
		Me._Colori_143.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(115, Byte),  _
		CType(168, Byte))
		Me._Colori_143.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_143.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_143, CType(143, Short))
		Me._Colori_143.Location = New System.Drawing.Point(56, 224)
		Me._Colori_143.Name = "_Colori_143"
		Me._Colori_143.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_143.Size = New System.Drawing.Size(15, 13)
		Me._Colori_143.TabIndex = 108
		Me._Colori_143.UseVisualStyleBackColor = False
		Me._Colori_144.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(89, Byte),  _
		CType(126, Byte))
		Me._Colori_144.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_144.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_144, CType(144, Short))
		Me._Colori_144.Location = New System.Drawing.Point(74, 224)
		Me._Colori_144.Name = "_Colori_144"
		Me._Colori_144.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_144.Size = New System.Drawing.Size(15, 13)
		Me._Colori_144.TabIndex = 107
		Me._Colori_144.UseVisualStyleBackColor = False
		Me._Colori_145.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(214, Byte),  _
		CType(255, Byte))
		Me._Colori_145.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_145.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_145, CType(145, Short))
		Me._Colori_145.Location = New System.Drawing.Point(92, 224)
		Me._Colori_145.Name = "_Colori_145"
		Me._Colori_145.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_145.Size = New System.Drawing.Size(15, 13)
		Me._Colori_145.TabIndex = 106
		Me._Colori_145.UseVisualStyleBackColor = False
		Me._Colori_146.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(194, Byte),  _
		CType(230, Byte))
		Me._Colori_146.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_146.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_146, CType(146, Short))
		Me._Colori_146.Location = New System.Drawing.Point(110, 224)
		Me._Colori_146.Name = "_Colori_146"
		Me._Colori_146.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_146.Size = New System.Drawing.Size(15, 13)
		Me._Colori_146.TabIndex = 105
		Me._Colori_146.UseVisualStyleBackColor = False
		Me._Colori_147.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(173, Byte),  _
		CType(205, Byte))
		Me._Colori_147.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_147.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_147, CType(147, Short))
		Me._Colori_147.Location = New System.Drawing.Point(128, 224)
		Me._Colori_147.Name = "_Colori_147"
		Me._Colori_147.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_147.Size = New System.Drawing.Size(15, 13)
		Me._Colori_147.TabIndex = 104
		Me._Colori_147.UseVisualStyleBackColor = False
		Me._Colori_148.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(143, Byte),  _
		CType(168, Byte))
		Me._Colori_148.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_148.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_148, CType(148, Short))
		Me._Colori_148.Location = New System.Drawing.Point(146, 224)
		Me._Colori_148.Name = "_Colori_148"
		Me._Colori_148.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_148.Size = New System.Drawing.Size(15, 13)
		Me._Colori_148.TabIndex = 103
		Me._Colori_148.UseVisualStyleBackColor = False
		Me._Colori_149.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(109, Byte),  _
		CType(126, Byte))
		Me._Colori_149.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_149.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_149, CType(149, Short))
		Me._Colori_149.Location = New System.Drawing.Point(164, 224)
		Me._Colori_149.Name = "_Colori_149"
		Me._Colori_149.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_149.Size = New System.Drawing.Size(15, 13)
		Me._Colori_149.TabIndex = 102
		Me._Colori_149.UseVisualStyleBackColor = False
		Me._Colori_150.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(115, Byte),  _
		CType(255, Byte))
		Me._Colori_150.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_150.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_150, CType(150, Short))
		Me._Colori_150.Location = New System.Drawing.Point(2, 240)
		Me._Colori_150.Name = "_Colori_150"
		Me._Colori_150.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_150.Size = New System.Drawing.Size(15, 13)
		Me._Colori_150.TabIndex = 100
		Me._Colori_150.UseVisualStyleBackColor = False
		Me._Colori_151.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(105, Byte),  _
		CType(230, Byte))
		Me._Colori_151.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_151.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_151, CType(151, Short))
		Me._Colori_151.Location = New System.Drawing.Point(17, 240)
		Me._Colori_151.Name = "_Colori_151"
		Me._Colori_151.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_151.Size = New System.Drawing.Size(15, 13)
		Me._Colori_151.TabIndex = 99
		Me._Colori_151.UseVisualStyleBackColor = False
		Me._Colori_152.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(96, Byte),  _
		CType(205, Byte))
		Me._Colori_152.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_152.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_152, CType(152, Short))
		Me._Colori_152.Location = New System.Drawing.Point(35, 240)
		Me._Colori_152.Name = "_Colori_152"
		Me._Colori_152.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_152.Size = New System.Drawing.Size(15, 13)
		Me._Colori_152.TabIndex = 98
		Me._Colori_152.UseVisualStyleBackColor = False
		Me._Colori_153.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(81, Byte),  _
		CType(168, Byte))
		Me._Colori_153.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_153.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_153, CType(153, Short))
		Me._Colori_153.Location = New System.Drawing.Point(56, 240)
		Me._Colori_153.Name = "_Colori_153"
		Me._Colori_153.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_153.Size = New System.Drawing.Size(15, 13)
		Me._Colori_153.TabIndex = 97
		Me._Colori_153.UseVisualStyleBackColor = False
		Me._Colori_154.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(65, Byte),  _
		CType(126, Byte))
		Me._Colori_154.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_154.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_154, CType(154, Short))
		Me._Colori_154.Location = New System.Drawing.Point(74, 240)
		Me._Colori_154.Name = "_Colori_154"
		Me._Colori_154.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_154.Size = New System.Drawing.Size(15, 13)
		Me._Colori_154.TabIndex = 96
		Me._Colori_154.UseVisualStyleBackColor = False
		Me._Colori_155.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(192, Byte),  _
		CType(255, Byte))
		Me._Colori_155.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_155.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_155, CType(155, Short))
		Me._Colori_155.Location = New System.Drawing.Point(92, 240)
		Me._Colori_155.Name = "_Colori_155"
		Me._Colori_155.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_155.Size = New System.Drawing.Size(15, 13)
		Me._Colori_155.TabIndex = 95
		Me._Colori_155.UseVisualStyleBackColor = False
		Me._Colori_156.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(174, Byte),  _
		CType(230, Byte))
		Me._Colori_156.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_156.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_156, CType(156, Short))
		Me._Colori_156.Location = New System.Drawing.Point(110, 240)
		Me._Colori_156.Name = "_Colori_156"
		Me._Colori_156.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_156.Size = New System.Drawing.Size(15, 13)
		Me._Colori_156.TabIndex = 94
		Me._Colori_156.UseVisualStyleBackColor = False
		Me._Colori_157.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(156, Byte),  _
		CType(205, Byte))
		Me._Colori_157.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_157.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_157, CType(157, Short))
		Me._Colori_157.Location = New System.Drawing.Point(128, 240)
		Me._Colori_157.Name = "_Colori_157"
		Me._Colori_157.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_157.Size = New System.Drawing.Size(15, 13)
		Me._Colori_157.TabIndex = 93
		Me._Colori_157.UseVisualStyleBackColor = False
		Me._Colori_158.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(129, Byte),  _
		CType(168, Byte))
		Me._Colori_158.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_158.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_158, CType(158, Short))
		Me._Colori_158.Location = New System.Drawing.Point(146, 240)
		Me._Colori_158.Name = "_Colori_158"
		Me._Colori_158.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_158.Size = New System.Drawing.Size(15, 13)
		Me._Colori_158.TabIndex = 92
		Me._Colori_158.UseVisualStyleBackColor = False
		Me._Colori_159.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(99, Byte),  _
		CType(126, Byte))
		Me._Colori_159.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_159.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_159, CType(159, Short))
		Me._Colori_159.Location = New System.Drawing.Point(164, 240)
		Me._Colori_159.Name = "_Colori_159"
		Me._Colori_159.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_159.Size = New System.Drawing.Size(15, 13)
		Me._Colori_159.TabIndex = 91
		Me._Colori_159.UseVisualStyleBackColor = False
		Me._Colori_160.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte),  _
		CType(245, Byte))
		Me._Colori_160.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_160.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_160, CType(160, Short))
		Me._Colori_160.Location = New System.Drawing.Point(2, 256)
		Me._Colori_160.Name = "_Colori_160"
		Me._Colori_160.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_160.Size = New System.Drawing.Size(15, 13)
		Me._Colori_160.TabIndex = 89
		Me._Colori_160.UseVisualStyleBackColor = False
		Me._Colori_161.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte),  _
		CType(230, Byte))
		Me._Colori_161.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_161.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_161, CType(161, Short))
		Me._Colori_161.Location = New System.Drawing.Point(17, 256)
		Me._Colori_161.Name = "_Colori_161"
		Me._Colori_161.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_161.Size = New System.Drawing.Size(15, 13)
		Me._Colori_161.TabIndex = 88
		Me._Colori_161.UseVisualStyleBackColor = False
		Me._Colori_162.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte),  _
		CType(205, Byte))
		Me._Colori_162.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_162.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_162, CType(162, Short))
		Me._Colori_162.Location = New System.Drawing.Point(35, 256)
		Me._Colori_162.Name = "_Colori_162"
		Me._Colori_162.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_162.Size = New System.Drawing.Size(15, 13)
		Me._Colori_162.TabIndex = 87
		Me._Colori_162.UseVisualStyleBackColor = False
		Me._Colori_163.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte),  _
		CType(168, Byte))
		Me._Colori_163.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_163.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_163, CType(163, Short))
		Me._Colori_163.Location = New System.Drawing.Point(56, 256)
		Me._Colori_163.Name = "_Colori_163"
		Me._Colori_163.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_163.Size = New System.Drawing.Size(15, 13)
		Me._Colori_163.TabIndex = 86
		Me._Colori_163.UseVisualStyleBackColor = False
		Me._Colori_164.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte),  _
		CType(126, Byte))
		Me._Colori_164.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_164.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_164, CType(164, Short))
		Me._Colori_164.Location = New System.Drawing.Point(74, 256)
		Me._Colori_164.Name = "_Colori_164"
		Me._Colori_164.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_164.Size = New System.Drawing.Size(15, 13)
		Me._Colori_164.TabIndex = 85
		Me._Colori_164.UseVisualStyleBackColor = False
		Me._Colori_165.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte),  _
		CType(255, Byte))
		Me._Colori_165.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_165.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_165, CType(165, Short))
		Me._Colori_165.Location = New System.Drawing.Point(92, 256)
		Me._Colori_165.Name = "_Colori_165"
		Me._Colori_165.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_165.Size = New System.Drawing.Size(15, 13)
		Me._Colori_165.TabIndex = 84
		Me._Colori_165.UseVisualStyleBackColor = False
		Me._Colori_166.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(153, Byte),  _
		CType(230, Byte))
		Me._Colori_166.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_166.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_166, CType(166, Short))
		Me._Colori_166.Location = New System.Drawing.Point(110, 256)
		Me._Colori_166.Name = "_Colori_166"
		Me._Colori_166.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_166.Size = New System.Drawing.Size(15, 13)
		Me._Colori_166.TabIndex = 83
		Me._Colori_166.UseVisualStyleBackColor = False
		Me._Colori_167.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(137, Byte),  _
		CType(205, Byte))
		Me._Colori_167.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_167.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_167, CType(167, Short))
		Me._Colori_167.Location = New System.Drawing.Point(128, 256)
		Me._Colori_167.Name = "_Colori_167"
		Me._Colori_167.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_167.Size = New System.Drawing.Size(15, 13)
		Me._Colori_167.TabIndex = 82
		Me._Colori_167.UseVisualStyleBackColor = False
		Me._Colori_168.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(115, Byte),  _
		CType(168, Byte))
		Me._Colori_168.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_168.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_168, CType(168, Short))
		Me._Colori_168.Location = New System.Drawing.Point(146, 256)
		Me._Colori_168.Name = "_Colori_168"
		Me._Colori_168.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_168.Size = New System.Drawing.Size(15, 13)
		Me._Colori_168.TabIndex = 81
		Me._Colori_168.UseVisualStyleBackColor = False
		Me._Colori_169.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(89, Byte),  _
		CType(126, Byte))
		Me._Colori_169.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_169.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_169, CType(169, Short))
		Me._Colori_169.Location = New System.Drawing.Point(164, 256)
		Me._Colori_169.Name = "_Colori_169"
		Me._Colori_169.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_169.Size = New System.Drawing.Size(15, 13)
		Me._Colori_169.TabIndex = 80
		Me._Colori_169.UseVisualStyleBackColor = False
		Me._Colori_170.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(0, Byte),  _
		CType(255, Byte))
		Me._Colori_170.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_170.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_170, CType(170, Short))
		Me._Colori_170.Location = New System.Drawing.Point(2, 272)
		Me._Colori_170.Name = "_Colori_170"
		Me._Colori_170.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_170.Size = New System.Drawing.Size(15, 13)
		Me._Colori_170.TabIndex = 78
		Me._Colori_170.UseVisualStyleBackColor = False
		Me._Colori_171.BackColor = System.Drawing.Color.FromArgb(CType(105, Byte), CType(0, Byte),  _
		CType(230, Byte))
		Me._Colori_171.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_171.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_171, CType(171, Short))
		Me._Colori_171.Location = New System.Drawing.Point(17, 272)
		Me._Colori_171.Name = "_Colori_171"
		Me._Colori_171.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_171.Size = New System.Drawing.Size(15, 13)
		Me._Colori_171.TabIndex = 77
		Me._Colori_171.UseVisualStyleBackColor = False
		Me._Colori_172.BackColor = System.Drawing.Color.FromArgb(CType(96, Byte), CType(0, Byte),  _
		CType(205, Byte))
		Me._Colori_172.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_172.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_172, CType(172, Short))
		Me._Colori_172.Location = New System.Drawing.Point(35, 272)
		Me._Colori_172.Name = "_Colori_172"
		Me._Colori_172.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_172.Size = New System.Drawing.Size(15, 13)
		Me._Colori_172.TabIndex = 76
		Me._Colori_172.UseVisualStyleBackColor = False
		Me._Colori_173.BackColor = System.Drawing.Color.FromArgb(CType(81, Byte), CType(0, Byte),  _
		CType(168, Byte))
		Me._Colori_173.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_173.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_173, CType(173, Short))
		Me._Colori_173.Location = New System.Drawing.Point(56, 272)
		Me._Colori_173.Name = "_Colori_173"
		Me._Colori_173.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_173.Size = New System.Drawing.Size(15, 13)
		Me._Colori_173.TabIndex = 75
		Me._Colori_173.UseVisualStyleBackColor = False
		Me._Colori_174.BackColor = System.Drawing.Color.FromArgb(CType(65, Byte), CType(0, Byte),  _
		CType(126, Byte))
		Me._Colori_174.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_174.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_174, CType(174, Short))
		Me._Colori_174.Location = New System.Drawing.Point(74, 272)
		Me._Colori_174.Name = "_Colori_174"
		Me._Colori_174.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_174.Size = New System.Drawing.Size(15, 13)
		Me._Colori_174.TabIndex = 74
		Me._Colori_174.UseVisualStyleBackColor = False
		Me._Colori_175.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(168, Byte),  _
		CType(255, Byte))
		Me._Colori_175.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_175.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_175, CType(175, Short))
		Me._Colori_175.Location = New System.Drawing.Point(92, 272)
		Me._Colori_175.Name = "_Colori_175"
		Me._Colori_175.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_175.Size = New System.Drawing.Size(15, 13)
		Me._Colori_175.TabIndex = 73
		Me._Colori_175.UseVisualStyleBackColor = False
		Me._Colori_176.BackColor = System.Drawing.Color.FromArgb(CType(174, Byte), CType(153, Byte),  _
		CType(230, Byte))
		Me._Colori_176.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_176.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_176, CType(176, Short))
		Me._Colori_176.Location = New System.Drawing.Point(110, 272)
		Me._Colori_176.Name = "_Colori_176"
		Me._Colori_176.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_176.Size = New System.Drawing.Size(15, 13)
		Me._Colori_176.TabIndex = 72
		Me._Colori_176.UseVisualStyleBackColor = False
		Me._Colori_177.BackColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(137, Byte),  _
		CType(205, Byte))
		Me._Colori_177.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_177.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_177, CType(177, Short))
		Me._Colori_177.Location = New System.Drawing.Point(128, 272)
		Me._Colori_177.Name = "_Colori_177"
		Me._Colori_177.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_177.Size = New System.Drawing.Size(15, 13)
		Me._Colori_177.TabIndex = 71
		Me._Colori_177.UseVisualStyleBackColor = False
		Me._Colori_178.BackColor = System.Drawing.Color.FromArgb(CType(129, Byte), CType(115, Byte),  _
		CType(168, Byte))
		Me._Colori_178.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_178.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_178, CType(178, Short))
		Me._Colori_178.Location = New System.Drawing.Point(146, 272)
		Me._Colori_178.Name = "_Colori_178"
		Me._Colori_178.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_178.Size = New System.Drawing.Size(15, 13)
		Me._Colori_178.TabIndex = 70
		Me._Colori_178.UseVisualStyleBackColor = False
		Me._Colori_179.BackColor = System.Drawing.Color.FromArgb(CType(99, Byte), CType(89, Byte),  _
		CType(126, Byte))
		Me._Colori_179.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_179.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_179, CType(179, Short))
		Me._Colori_179.Location = New System.Drawing.Point(164, 272)
		Me._Colori_179.Name = "_Colori_179"
		Me._Colori_179.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_179.Size = New System.Drawing.Size(15, 13)
		Me._Colori_179.TabIndex = 69
		Me._Colori_179.UseVisualStyleBackColor = False
		Me._Colori_180.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(0, Byte),  _
		CType(255, Byte))
		Me._Colori_180.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_180.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_180, CType(180, Short))
		Me._Colori_180.Location = New System.Drawing.Point(2, 288)
		Me._Colori_180.Name = "_Colori_180"
		Me._Colori_180.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_180.Size = New System.Drawing.Size(15, 13)
		Me._Colori_180.TabIndex = 67
		Me._Colori_180.UseVisualStyleBackColor = False
		Me._Colori_181.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(0, Byte),  _
		CType(230, Byte))
		Me._Colori_181.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_181.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_181, CType(181, Short))
		Me._Colori_181.Location = New System.Drawing.Point(17, 288)
		Me._Colori_181.Name = "_Colori_181"
		Me._Colori_181.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_181.Size = New System.Drawing.Size(15, 13)
		Me._Colori_181.TabIndex = 66
		Me._Colori_181.UseVisualStyleBackColor = False
		Me._Colori_182.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(0, Byte),  _
		CType(205, Byte))
		Me._Colori_182.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_182.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_182, CType(182, Short))
		Me._Colori_182.Location = New System.Drawing.Point(35, 288)
		Me._Colori_182.Name = "_Colori_182"
		Me._Colori_182.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_182.Size = New System.Drawing.Size(15, 13)
		Me._Colori_182.TabIndex = 65
		Me._Colori_182.UseVisualStyleBackColor = False
		Me._Colori_183.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(0, Byte),  _
		CType(168, Byte))
		Me._Colori_183.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_183.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_183, CType(183, Short))
		Me._Colori_183.Location = New System.Drawing.Point(56, 288)
		Me._Colori_183.Name = "_Colori_183"
		Me._Colori_183.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_183.Size = New System.Drawing.Size(15, 13)
		Me._Colori_183.TabIndex = 64
		Me._Colori_183.UseVisualStyleBackColor = False
		Me._Colori_184.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(0, Byte),  _
		CType(126, Byte))
		Me._Colori_184.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_184.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_184, CType(184, Short))
		Me._Colori_184.Location = New System.Drawing.Point(74, 288)
		Me._Colori_184.Name = "_Colori_184"
		Me._Colori_184.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_184.Size = New System.Drawing.Size(15, 13)
		Me._Colori_184.TabIndex = 63
		Me._Colori_184.UseVisualStyleBackColor = False
		Me._Colori_185.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(168, Byte),  _
		CType(255, Byte))
		Me._Colori_185.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_185.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_185, CType(185, Short))
		Me._Colori_185.Location = New System.Drawing.Point(92, 288)
		Me._Colori_185.Name = "_Colori_185"
		Me._Colori_185.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_185.Size = New System.Drawing.Size(15, 13)
		Me._Colori_185.TabIndex = 62
		Me._Colori_185.UseVisualStyleBackColor = False
		Me._Colori_186.BackColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(153, Byte),  _
		CType(230, Byte))
		Me._Colori_186.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_186.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_186, CType(186, Short))
		Me._Colori_186.Location = New System.Drawing.Point(110, 288)
		Me._Colori_186.Name = "_Colori_186"
		Me._Colori_186.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_186.Size = New System.Drawing.Size(15, 13)
		Me._Colori_186.TabIndex = 61
		Me._Colori_186.UseVisualStyleBackColor = False
		Me._Colori_187.BackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(137, Byte),  _
		CType(205, Byte))
		Me._Colori_187.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_187.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_187, CType(187, Short))
		Me._Colori_187.Location = New System.Drawing.Point(128, 288)
		Me._Colori_187.Name = "_Colori_187"
		Me._Colori_187.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_187.Size = New System.Drawing.Size(15, 13)
		Me._Colori_187.TabIndex = 60
		Me._Colori_187.UseVisualStyleBackColor = False
		Me._Colori_188.BackColor = System.Drawing.Color.FromArgb(CType(143, Byte), CType(115, Byte),  _
		CType(168, Byte))
		Me._Colori_188.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_188.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_188, CType(188, Short))
		Me._Colori_188.Location = New System.Drawing.Point(146, 288)
		Me._Colori_188.Name = "_Colori_188"
		Me._Colori_188.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_188.Size = New System.Drawing.Size(15, 13)
		Me._Colori_188.TabIndex = 59
		Me._Colori_188.UseVisualStyleBackColor = False
		Me._Colori_189.BackColor = System.Drawing.Color.FromArgb(CType(109, Byte), CType(89, Byte),  _
		CType(126, Byte))
		Me._Colori_189.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_189.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_189, CType(189, Short))
		Me._Colori_189.Location = New System.Drawing.Point(164, 288)
		Me._Colori_189.Name = "_Colori_189"
		Me._Colori_189.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_189.Size = New System.Drawing.Size(15, 13)
		Me._Colori_189.TabIndex = 58
		Me._Colori_189.UseVisualStyleBackColor = False
		Me._Colori_190.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(0, Byte),  _
		CType(255, Byte))
		Me._Colori_190.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_190.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_190, CType(190, Short))
		Me._Colori_190.Location = New System.Drawing.Point(2, 304)
		Me._Colori_190.Name = "_Colori_190"
		Me._Colori_190.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_190.Size = New System.Drawing.Size(15, 13)
		Me._Colori_190.TabIndex = 56
		Me._Colori_190.UseVisualStyleBackColor = False
		Me._Colori_191.BackColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(0, Byte),  _
		CType(230, Byte))
		Me._Colori_191.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_191.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_191, CType(191, Short))
		Me._Colori_191.Location = New System.Drawing.Point(17, 304)
		Me._Colori_191.Name = "_Colori_191"
		Me._Colori_191.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_191.Size = New System.Drawing.Size(15, 13)
		Me._Colori_191.TabIndex = 55
		Me._Colori_191.UseVisualStyleBackColor = False
		Me._Colori_192.BackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(0, Byte),  _
		CType(205, Byte))
		Me._Colori_192.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_192.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_192, CType(192, Short))
		Me._Colori_192.Location = New System.Drawing.Point(35, 304)
		Me._Colori_192.Name = "_Colori_192"
		Me._Colori_192.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_192.Size = New System.Drawing.Size(15, 13)
		Me._Colori_192.TabIndex = 54
		Me._Colori_192.UseVisualStyleBackColor = False
		Me._Colori_193.BackColor = System.Drawing.Color.FromArgb(CType(143, Byte), CType(0, Byte),  _
		CType(168, Byte))
		Me._Colori_193.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_193.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_193, CType(193, Short))
		Me._Colori_193.Location = New System.Drawing.Point(56, 304)
		Me._Colori_193.Name = "_Colori_193"
		Me._Colori_193.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_193.Size = New System.Drawing.Size(15, 13)
		Me._Colori_193.TabIndex = 53
		Me._Colori_193.UseVisualStyleBackColor = False
		Me._Colori_194.BackColor = System.Drawing.Color.FromArgb(CType(109, Byte), CType(0, Byte),  _
		CType(126, Byte))
		Me._Colori_194.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_194.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_194, CType(194, Short))
		Me._Colori_194.Location = New System.Drawing.Point(74, 304)
		Me._Colori_194.Name = "_Colori_194"
		Me._Colori_194.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_194.Size = New System.Drawing.Size(15, 13)
		Me._Colori_194.TabIndex = 52
		Me._Colori_194.UseVisualStyleBackColor = False
		Me._Colori_195.BackColor = System.Drawing.Color.FromArgb(CType(235, Byte), CType(168, Byte),  _
		CType(255, Byte))
		Me._Colori_195.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_195.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_195, CType(195, Short))
		Me._Colori_195.Location = New System.Drawing.Point(92, 304)
		Me._Colori_195.Name = "_Colori_195"
		Me._Colori_195.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_195.Size = New System.Drawing.Size(15, 13)
		Me._Colori_195.TabIndex = 51
		Me._Colori_195.UseVisualStyleBackColor = False
		Me._Colori_196.BackColor = System.Drawing.Color.FromArgb(CType(212, Byte), CType(153, Byte),  _
		CType(230, Byte))
		Me._Colori_196.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_196.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_196, CType(196, Short))
		Me._Colori_196.Location = New System.Drawing.Point(110, 304)
		Me._Colori_196.Name = "_Colori_196"
		Me._Colori_196.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_196.Size = New System.Drawing.Size(15, 13)
		Me._Colori_196.TabIndex = 50
		Me._Colori_196.UseVisualStyleBackColor = False
		Me._Colori_197.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(137, Byte),  _
		CType(205, Byte))
		Me._Colori_197.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_197.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_197, CType(197, Short))
		Me._Colori_197.Location = New System.Drawing.Point(128, 304)
		Me._Colori_197.Name = "_Colori_197"
		Me._Colori_197.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_197.Size = New System.Drawing.Size(15, 13)
		Me._Colori_197.TabIndex = 49
		Me._Colori_197.UseVisualStyleBackColor = False
		Me._Colori_198.BackColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(115, Byte),  _
		CType(168, Byte))
		Me._Colori_198.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_198.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_198, CType(198, Short))
		Me._Colori_198.Location = New System.Drawing.Point(146, 304)
		Me._Colori_198.Name = "_Colori_198"
		Me._Colori_198.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_198.Size = New System.Drawing.Size(15, 13)
		Me._Colori_198.TabIndex = 48
		Me._Colori_198.UseVisualStyleBackColor = False
		Me._Colori_199.BackColor = System.Drawing.Color.FromArgb(CType(117, Byte), CType(89, Byte),  _
		CType(126, Byte))
		Me._Colori_199.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_199.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_199, CType(199, Short))
		Me._Colori_199.Location = New System.Drawing.Point(164, 304)
		Me._Colori_199.Name = "_Colori_199"
		Me._Colori_199.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_199.Size = New System.Drawing.Size(15, 13)
		Me._Colori_199.TabIndex = 47
	End Sub
#End Region 
End Class
