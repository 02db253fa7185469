Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        '_Colori_200
        '
        Me._Colori_200.Location = New System.Drawing.Point(2, 320)
        Me._Colori_200.Name = "_Colori_200"
        Me._Colori_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_200.Size = New System.Drawing.Size(15, 13)
        Me._Colori_200.TabIndex = 45
        Me._Colori_200.UseVisualStyleBackColor = False
        '
        '_Colori_201
        '
        Me._Colori_201.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Colori_201.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_201.FlatAppearance.BorderSize = 0
        Me._Colori_201.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_201, CType(201, Short))
        Me._Colori_201.Location = New System.Drawing.Point(20, 320)
        Me._Colori_201.Name = "_Colori_201"
        Me._Colori_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_201.Size = New System.Drawing.Size(15, 13)
        Me._Colori_201.TabIndex = 44
        Me._Colori_201.UseVisualStyleBackColor = False
        '
        '_Colori_202
        '
        Me._Colori_202.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(205, Byte), Integer))
        Me._Colori_202.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_202.FlatAppearance.BorderSize = 0
        Me._Colori_202.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_202, CType(202, Short))
        Me._Colori_202.Location = New System.Drawing.Point(38, 320)
        Me._Colori_202.Name = "_Colori_202"
        Me._Colori_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_202.Size = New System.Drawing.Size(15, 13)
        Me._Colori_202.TabIndex = 43
        Me._Colori_202.UseVisualStyleBackColor = False
        '
        '_Colori_203
        '
        Me._Colori_203.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_203.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_203.FlatAppearance.BorderSize = 0
        Me._Colori_203.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_203, CType(203, Short))
        Me._Colori_203.Location = New System.Drawing.Point(56, 320)
        Me._Colori_203.Name = "_Colori_203"
        Me._Colori_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_203.Size = New System.Drawing.Size(15, 13)
        Me._Colori_203.TabIndex = 42
        Me._Colori_203.UseVisualStyleBackColor = False
        '
        '_Colori_204
        '
        Me._Colori_204.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer))
        Me._Colori_204.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_204.FlatAppearance.BorderSize = 0
        Me._Colori_204.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_204, CType(204, Short))
        Me._Colori_204.Location = New System.Drawing.Point(74, 320)
        Me._Colori_204.Name = "_Colori_204"
        Me._Colori_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_204.Size = New System.Drawing.Size(15, 13)
        Me._Colori_204.TabIndex = 41
        Me._Colori_204.UseVisualStyleBackColor = False
        '
        '_Colori_205
        '
        Me._Colori_205.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Colori_205.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_205.FlatAppearance.BorderSize = 0
        Me._Colori_205.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_205, CType(205, Short))
        Me._Colori_205.Location = New System.Drawing.Point(92, 320)
        Me._Colori_205.Name = "_Colori_205"
        Me._Colori_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_205.Size = New System.Drawing.Size(15, 13)
        Me._Colori_205.TabIndex = 40
        Me._Colori_205.UseVisualStyleBackColor = False
        '
        '_Colori_206
        '
        Me._Colori_206.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Colori_206.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_206.FlatAppearance.BorderSize = 0
        Me._Colori_206.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_206, CType(206, Short))
        Me._Colori_206.Location = New System.Drawing.Point(110, 320)
        Me._Colori_206.Name = "_Colori_206"
        Me._Colori_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_206.Size = New System.Drawing.Size(15, 13)
        Me._Colori_206.TabIndex = 39
        Me._Colori_206.UseVisualStyleBackColor = False
        '
        '_Colori_207
        '
        Me._Colori_207.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(205, Byte), Integer))
        Me._Colori_207.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_207.FlatAppearance.BorderSize = 0
        Me._Colori_207.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_207, CType(207, Short))
        Me._Colori_207.Location = New System.Drawing.Point(128, 320)
        Me._Colori_207.Name = "_Colori_207"
        Me._Colori_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_207.Size = New System.Drawing.Size(15, 13)
        Me._Colori_207.TabIndex = 38
        Me._Colori_207.UseVisualStyleBackColor = False
        '
        '_Colori_208
        '
        Me._Colori_208.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_208.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_208.FlatAppearance.BorderSize = 0
        Me._Colori_208.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_208, CType(208, Short))
        Me._Colori_208.Location = New System.Drawing.Point(146, 320)
        Me._Colori_208.Name = "_Colori_208"
        Me._Colori_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_208.Size = New System.Drawing.Size(15, 13)
        Me._Colori_208.TabIndex = 37
        Me._Colori_208.UseVisualStyleBackColor = False
        '
        '_Colori_209
        '
        Me._Colori_209.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(126, Byte), Integer))
        Me._Colori_209.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_209.FlatAppearance.BorderSize = 0
        Me._Colori_209.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_209, CType(209, Short))
        Me._Colori_209.Location = New System.Drawing.Point(164, 320)
        Me._Colori_209.Name = "_Colori_209"
        Me._Colori_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_209.Size = New System.Drawing.Size(15, 13)
        Me._Colori_209.TabIndex = 36
        Me._Colori_209.UseVisualStyleBackColor = False
        '
        '_Grigio_20
        '
        Me._Grigio_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me._Grigio_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_20.FlatAppearance.BorderSize = 0
        Me._Grigio_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_20, CType(20, Short))
        Me._Grigio_20.Location = New System.Drawing.Point(182, 320)
        Me._Grigio_20.Name = "_Grigio_20"
        Me._Grigio_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_20.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_20.TabIndex = 35
        Me._Grigio_20.UseVisualStyleBackColor = False
        '
        '_Colori_210
        '
        Me._Colori_210.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(214, Byte), Integer))
        Me._Colori_210.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_210.FlatAppearance.BorderSize = 0
        Me._Colori_210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_210, CType(210, Short))
        Me._Colori_210.Location = New System.Drawing.Point(2, 336)
        Me._Colori_210.Name = "_Colori_210"
        Me._Colori_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_210.Size = New System.Drawing.Size(15, 13)
        Me._Colori_210.TabIndex = 34
        Me._Colori_210.UseVisualStyleBackColor = False
        '
        '_Colori_211
        '
        Me._Colori_211.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(194, Byte), Integer))
        Me._Colori_211.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_211.FlatAppearance.BorderSize = 0
        Me._Colori_211.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_211, CType(211, Short))
        Me._Colori_211.Location = New System.Drawing.Point(20, 336)
        Me._Colori_211.Name = "_Colori_211"
        Me._Colori_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_211.Size = New System.Drawing.Size(15, 13)
        Me._Colori_211.TabIndex = 33
        Me._Colori_211.UseVisualStyleBackColor = False
        '
        '_Colori_212
        '
        Me._Colori_212.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer))
        Me._Colori_212.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_212.FlatAppearance.BorderSize = 0
        Me._Colori_212.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_212, CType(212, Short))
        Me._Colori_212.Location = New System.Drawing.Point(38, 336)
        Me._Colori_212.Name = "_Colori_212"
        Me._Colori_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_212.Size = New System.Drawing.Size(15, 13)
        Me._Colori_212.TabIndex = 32
        Me._Colori_212.UseVisualStyleBackColor = False
        '
        '_Colori_213
        '
        Me._Colori_213.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(143, Byte), Integer))
        Me._Colori_213.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_213.FlatAppearance.BorderSize = 0
        Me._Colori_213.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_213, CType(213, Short))
        Me._Colori_213.Location = New System.Drawing.Point(56, 336)
        Me._Colori_213.Name = "_Colori_213"
        Me._Colori_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_213.Size = New System.Drawing.Size(15, 13)
        Me._Colori_213.TabIndex = 31
        Me._Colori_213.UseVisualStyleBackColor = False
        '
        '_Colori_214
        '
        Me._Colori_214.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(109, Byte), Integer))
        Me._Colori_214.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_214.FlatAppearance.BorderSize = 0
        Me._Colori_214.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_214, CType(214, Short))
        Me._Colori_214.Location = New System.Drawing.Point(74, 336)
        Me._Colori_214.Name = "_Colori_214"
        Me._Colori_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_214.Size = New System.Drawing.Size(15, 13)
        Me._Colori_214.TabIndex = 30
        Me._Colori_214.UseVisualStyleBackColor = False
        '
        '_Colori_215
        '
        Me._Colori_215.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(235, Byte), Integer))
        Me._Colori_215.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_215.FlatAppearance.BorderSize = 0
        Me._Colori_215.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_215, CType(215, Short))
        Me._Colori_215.Location = New System.Drawing.Point(92, 336)
        Me._Colori_215.Name = "_Colori_215"
        Me._Colori_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_215.Size = New System.Drawing.Size(15, 13)
        Me._Colori_215.TabIndex = 29
        Me._Colori_215.UseVisualStyleBackColor = False
        '
        '_Colori_216
        '
        Me._Colori_216.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(212, Byte), Integer))
        Me._Colori_216.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_216.FlatAppearance.BorderSize = 0
        Me._Colori_216.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_216, CType(216, Short))
        Me._Colori_216.Location = New System.Drawing.Point(110, 336)
        Me._Colori_216.Name = "_Colori_216"
        Me._Colori_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_216.Size = New System.Drawing.Size(15, 13)
        Me._Colori_216.TabIndex = 28
        Me._Colori_216.UseVisualStyleBackColor = False
        '
        '_Colori_217
        '
        Me._Colori_217.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(190, Byte), Integer))
        Me._Colori_217.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_217.FlatAppearance.BorderSize = 0
        Me._Colori_217.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_217, CType(217, Short))
        Me._Colori_217.Location = New System.Drawing.Point(128, 336)
        Me._Colori_217.Name = "_Colori_217"
        Me._Colori_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_217.Size = New System.Drawing.Size(15, 13)
        Me._Colori_217.TabIndex = 27
        Me._Colori_217.UseVisualStyleBackColor = False
        '
        '_Colori_218
        '
        Me._Colori_218.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(156, Byte), Integer))
        Me._Colori_218.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_218.FlatAppearance.BorderSize = 0
        Me._Colori_218.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_218, CType(218, Short))
        Me._Colori_218.Location = New System.Drawing.Point(146, 336)
        Me._Colori_218.Name = "_Colori_218"
        Me._Colori_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_218.Size = New System.Drawing.Size(15, 13)
        Me._Colori_218.TabIndex = 26
        Me._Colori_218.UseVisualStyleBackColor = False
        '
        '_Colori_219
        '
        Me._Colori_219.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(117, Byte), Integer))
        Me._Colori_219.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_219.FlatAppearance.BorderSize = 0
        Me._Colori_219.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_219, CType(219, Short))
        Me._Colori_219.Location = New System.Drawing.Point(164, 336)
        Me._Colori_219.Name = "_Colori_219"
        Me._Colori_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_219.Size = New System.Drawing.Size(15, 13)
        Me._Colori_219.TabIndex = 25
        Me._Colori_219.UseVisualStyleBackColor = False
        '
        '_Grigio_21
        '
        Me._Grigio_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me._Grigio_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_21.FlatAppearance.BorderSize = 0
        Me._Grigio_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_21, CType(21, Short))
        Me._Grigio_21.Location = New System.Drawing.Point(182, 336)
        Me._Grigio_21.Name = "_Grigio_21"
        Me._Grigio_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_21.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_21.TabIndex = 24
        Me._Grigio_21.UseVisualStyleBackColor = False
        '
        '_Colori_220
        '
        Me._Colori_220.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_220.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_220.FlatAppearance.BorderSize = 0
        Me._Colori_220.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_220, CType(220, Short))
        Me._Colori_220.Location = New System.Drawing.Point(2, 352)
        Me._Colori_220.Name = "_Colori_220"
        Me._Colori_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_220.Size = New System.Drawing.Size(15, 13)
        Me._Colori_220.TabIndex = 23
        Me._Colori_220.UseVisualStyleBackColor = False
        '
        '_Colori_221
        '
        Me._Colori_221.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_221.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_221.FlatAppearance.BorderSize = 0
        Me._Colori_221.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_221, CType(221, Short))
        Me._Colori_221.Location = New System.Drawing.Point(20, 352)
        Me._Colori_221.Name = "_Colori_221"
        Me._Colori_221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_221.Size = New System.Drawing.Size(15, 13)
        Me._Colori_221.TabIndex = 22
        Me._Colori_221.UseVisualStyleBackColor = False
        '
        '_Colori_222
        '
        Me._Colori_222.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_222.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_222.FlatAppearance.BorderSize = 0
        Me._Colori_222.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_222, CType(222, Short))
        Me._Colori_222.Location = New System.Drawing.Point(38, 352)
        Me._Colori_222.Name = "_Colori_222"
        Me._Colori_222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_222.Size = New System.Drawing.Size(15, 13)
        Me._Colori_222.TabIndex = 21
        Me._Colori_222.UseVisualStyleBackColor = False
        '
        '_Colori_223
        '
        Me._Colori_223.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_223.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_223.FlatAppearance.BorderSize = 0
        Me._Colori_223.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_223, CType(223, Short))
        Me._Colori_223.Location = New System.Drawing.Point(56, 352)
        Me._Colori_223.Name = "_Colori_223"
        Me._Colori_223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_223.Size = New System.Drawing.Size(15, 13)
        Me._Colori_223.TabIndex = 20
        Me._Colori_223.UseVisualStyleBackColor = False
        '
        '_Colori_224
        '
        Me._Colori_224.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_224.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_224.FlatAppearance.BorderSize = 0
        Me._Colori_224.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_224, CType(224, Short))
        Me._Colori_224.Location = New System.Drawing.Point(74, 352)
        Me._Colori_224.Name = "_Colori_224"
        Me._Colori_224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_224.Size = New System.Drawing.Size(15, 13)
        Me._Colori_224.TabIndex = 19
        Me._Colori_224.UseVisualStyleBackColor = False
        '
        '_Colori_225
        '
        Me._Colori_225.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(214, Byte), Integer))
        Me._Colori_225.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_225.FlatAppearance.BorderSize = 0
        Me._Colori_225.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_225, CType(225, Short))
        Me._Colori_225.Location = New System.Drawing.Point(92, 352)
        Me._Colori_225.Name = "_Colori_225"
        Me._Colori_225.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_225.Size = New System.Drawing.Size(15, 13)
        Me._Colori_225.TabIndex = 18
        Me._Colori_225.UseVisualStyleBackColor = False
        '
        '_Colori_226
        '
        Me._Colori_226.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(194, Byte), Integer))
        Me._Colori_226.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_226.FlatAppearance.BorderSize = 0
        Me._Colori_226.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_226, CType(226, Short))
        Me._Colori_226.Location = New System.Drawing.Point(110, 352)
        Me._Colori_226.Name = "_Colori_226"
        Me._Colori_226.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_226.Size = New System.Drawing.Size(15, 13)
        Me._Colori_226.TabIndex = 17
        Me._Colori_226.UseVisualStyleBackColor = False
        '
        '_Colori_227
        '
        Me._Colori_227.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(173, Byte), Integer))
        Me._Colori_227.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_227.FlatAppearance.BorderSize = 0
        Me._Colori_227.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_227, CType(227, Short))
        Me._Colori_227.Location = New System.Drawing.Point(128, 352)
        Me._Colori_227.Name = "_Colori_227"
        Me._Colori_227.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_227.Size = New System.Drawing.Size(15, 13)
        Me._Colori_227.TabIndex = 16
        Me._Colori_227.UseVisualStyleBackColor = False
        '
        '_Colori_228
        '
        Me._Colori_228.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(143, Byte), Integer))
        Me._Colori_228.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_228.FlatAppearance.BorderSize = 0
        Me._Colori_228.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_228, CType(228, Short))
        Me._Colori_228.Location = New System.Drawing.Point(146, 352)
        Me._Colori_228.Name = "_Colori_228"
        Me._Colori_228.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_228.Size = New System.Drawing.Size(15, 13)
        Me._Colori_228.TabIndex = 15
        Me._Colori_228.UseVisualStyleBackColor = False
        '
        '_Colori_229
        '
        Me._Colori_229.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(109, Byte), Integer))
        Me._Colori_229.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_229.FlatAppearance.BorderSize = 0
        Me._Colori_229.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_229, CType(229, Short))
        Me._Colori_229.Location = New System.Drawing.Point(164, 352)
        Me._Colori_229.Name = "_Colori_229"
        Me._Colori_229.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_229.Size = New System.Drawing.Size(15, 13)
        Me._Colori_229.TabIndex = 14
        Me._Colori_229.UseVisualStyleBackColor = False
        '
        '_Grigio_22
        '
        Me._Grigio_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(21, Byte), Integer))
        Me._Grigio_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_22, CType(22, Short))
        Me._Grigio_22.Location = New System.Drawing.Point(182, 352)
        Me._Grigio_22.Name = "_Grigio_22"
        Me._Grigio_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_22.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_22.TabIndex = 13
        Me._Grigio_22.UseVisualStyleBackColor = False
        '
        '_Colori_230
        '
        Me._Colori_230.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_230.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_230.FlatAppearance.BorderSize = 0
        Me._Colori_230.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_230, CType(230, Short))
        Me._Colori_230.Location = New System.Drawing.Point(2, 368)
        Me._Colori_230.Name = "_Colori_230"
        Me._Colori_230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_230.Size = New System.Drawing.Size(15, 13)
        Me._Colori_230.TabIndex = 12
        Me._Colori_230.UseVisualStyleBackColor = False
        '
        '_Colori_231
        '
        Me._Colori_231.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(105, Byte), Integer))
        Me._Colori_231.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_231.FlatAppearance.BorderSize = 0
        Me._Colori_231.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_231, CType(231, Short))
        Me._Colori_231.Location = New System.Drawing.Point(20, 368)
        Me._Colori_231.Name = "_Colori_231"
        Me._Colori_231.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_231.Size = New System.Drawing.Size(15, 13)
        Me._Colori_231.TabIndex = 11
        Me._Colori_231.UseVisualStyleBackColor = False
        '
        '_Colori_232
        '
        Me._Colori_232.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(96, Byte), Integer))
        Me._Colori_232.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_232.FlatAppearance.BorderSize = 0
        Me._Colori_232.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_232, CType(232, Short))
        Me._Colori_232.Location = New System.Drawing.Point(38, 368)
        Me._Colori_232.Name = "_Colori_232"
        Me._Colori_232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_232.Size = New System.Drawing.Size(15, 13)
        Me._Colori_232.TabIndex = 10
        Me._Colori_232.UseVisualStyleBackColor = False
        '
        '_Colori_233
        '
        Me._Colori_233.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._Colori_233.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_233.FlatAppearance.BorderSize = 0
        Me._Colori_233.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_233, CType(233, Short))
        Me._Colori_233.Location = New System.Drawing.Point(56, 368)
        Me._Colori_233.Name = "_Colori_233"
        Me._Colori_233.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_233.Size = New System.Drawing.Size(15, 13)
        Me._Colori_233.TabIndex = 9
        Me._Colori_233.UseVisualStyleBackColor = False
        '
        '_Colori_234
        '
        Me._Colori_234.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(65, Byte), Integer))
        Me._Colori_234.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_234.FlatAppearance.BorderSize = 0
        Me._Colori_234.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_234, CType(234, Short))
        Me._Colori_234.Location = New System.Drawing.Point(74, 368)
        Me._Colori_234.Name = "_Colori_234"
        Me._Colori_234.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_234.Size = New System.Drawing.Size(15, 13)
        Me._Colori_234.TabIndex = 8
        Me._Colori_234.UseVisualStyleBackColor = False
        '
        '_Colori_235
        '
        Me._Colori_235.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Colori_235.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_235.FlatAppearance.BorderSize = 0
        Me._Colori_235.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_235, CType(235, Short))
        Me._Colori_235.Location = New System.Drawing.Point(92, 368)
        Me._Colori_235.Name = "_Colori_235"
        Me._Colori_235.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_235.Size = New System.Drawing.Size(15, 13)
        Me._Colori_235.TabIndex = 7
        Me._Colori_235.UseVisualStyleBackColor = False
        '
        '_Colori_236
        '
        Me._Colori_236.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(174, Byte), Integer))
        Me._Colori_236.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_236.FlatAppearance.BorderSize = 0
        Me._Colori_236.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_236.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_236, CType(236, Short))
        Me._Colori_236.Location = New System.Drawing.Point(110, 368)
        Me._Colori_236.Name = "_Colori_236"
        Me._Colori_236.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_236.Size = New System.Drawing.Size(15, 13)
        Me._Colori_236.TabIndex = 6
        Me._Colori_236.UseVisualStyleBackColor = False
        '
        '_Colori_237
        '
        Me._Colori_237.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(156, Byte), Integer))
        Me._Colori_237.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_237.FlatAppearance.BorderSize = 0
        Me._Colori_237.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_237.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_237, CType(237, Short))
        Me._Colori_237.Location = New System.Drawing.Point(128, 368)
        Me._Colori_237.Name = "_Colori_237"
        Me._Colori_237.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_237.Size = New System.Drawing.Size(15, 13)
        Me._Colori_237.TabIndex = 5
        Me._Colori_237.UseVisualStyleBackColor = False
        '
        '_Colori_238
        '
        Me._Colori_238.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(129, Byte), Integer))
        Me._Colori_238.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_238.FlatAppearance.BorderSize = 0
        Me._Colori_238.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_238.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_238, CType(238, Short))
        Me._Colori_238.Location = New System.Drawing.Point(146, 368)
        Me._Colori_238.Name = "_Colori_238"
        Me._Colori_238.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_238.Size = New System.Drawing.Size(15, 13)
        Me._Colori_238.TabIndex = 4
        Me._Colori_238.UseVisualStyleBackColor = False
        '
        '_Colori_239
        '
        Me._Colori_239.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(99, Byte), Integer))
        Me._Colori_239.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_239.FlatAppearance.BorderSize = 0
        Me._Colori_239.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_239, CType(239, Short))
        Me._Colori_239.Location = New System.Drawing.Point(164, 368)
        Me._Colori_239.Name = "_Colori_239"
        Me._Colori_239.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_239.Size = New System.Drawing.Size(15, 13)
        Me._Colori_239.TabIndex = 3
        Me._Colori_239.UseVisualStyleBackColor = False
        '
        '_Grigio_23
        '
        Me._Grigio_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me._Grigio_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_23, CType(23, Short))
        Me._Grigio_23.Location = New System.Drawing.Point(182, 368)
        Me._Grigio_23.Name = "_Grigio_23"
        Me._Grigio_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_23.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_23.TabIndex = 2
        Me._Grigio_23.UseVisualStyleBackColor = False
        '
        '_Grigio_24
        '
        Me._Grigio_24.BackColor = System.Drawing.Color.Black
        Me._Grigio_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_24, CType(24, Short))
        Me._Grigio_24.Location = New System.Drawing.Point(182, 384)
        Me._Grigio_24.Name = "_Grigio_24"
        Me._Grigio_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_24.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_24.TabIndex = 1
        Me._Grigio_24.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(0, 485)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(289, 104)
        Me.Label2.TabIndex = 267
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(24, 487)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(55, 45)
        Me.Label9.TabIndex = 266
        Me.Label9.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(248, 452)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 49)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Crea procedure"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Location = New System.Drawing.Point(100, 623)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 112)
        Me.Panel1.TabIndex = 25
        Me.Panel1.Visible = False
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(122, 70)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(126, 33)
        Me.Button9.TabIndex = 27
        Me.Button9.Text = "Trova RGB"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(220, 44)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(19, 20)
        Me.Button7.TabIndex = 60
        Me.Button7.Text = "+"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(179, 44)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(19, 20)
        Me.Button6.TabIndex = 59
        Me.Button6.Text = "+"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(138, 44)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(19, 20)
        Me.Button5.TabIndex = 58
        Me.Button5.Text = "+"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(204, 44)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(19, 20)
        Me.Button4.TabIndex = 57
        Me.Button4.Text = "-"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(163, 44)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(19, 20)
        Me.Button3.TabIndex = 56
        Me.Button3.Text = "-"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(122, 44)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(19, 20)
        Me.Button2.TabIndex = 55
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(220, 9)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(43, 29)
        Me.TextBox9.TabIndex = 54
        Me.TextBox9.Text = "255"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(163, 9)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(43, 29)
        Me.TextBox8.TabIndex = 53
        Me.TextBox8.Text = "255"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(104, 9)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(43, 29)
        Me.TextBox7.TabIndex = 52
        Me.TextBox7.Text = "255"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(466, 507)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(111, 55)
        Me.Button8.TabIndex = 26
        Me.Button8.Text = "Blocca acquisizione colore"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(403, 453)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(134, 48)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "Scrivi DB"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(28, 452)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(207, 48)
        Me.Button11.TabIndex = 28
        Me.Button11.Text = "Scrive 2 HTML colori per Html ed Hex"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(306, 20)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(128, 35)
        Me.Button12.TabIndex = 29
        Me.Button12.Text = "Controllo colore"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(113, 517)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(297, 13)
        Me.LinkLabel1.TabIndex = 267
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.sitopersonale.example/palette/palette.html"
        '
        'ColoriNewPuntaMouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(591, 608)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonUscita)
        Me.Controls.Add(Me.ButtonAnnulla)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me._Picture2_1)
        Me.Controls.Add(Me._ColoriRGB_2)
        Me.Controls.Add(Me._ColoriRGB_1)
        Me.Controls.Add(Me._ColoriRGB_0)
        Me.Controls.Add(Me.ColorePixel)
        Me.Controls.Add(Me.Colore)
        Me.Controls.Add(Me._NumeriRGB_2)
        Me.Controls.Add(Me._NumeriRGB_1)
        Me.Controls.Add(Me._NumeriRGB_0)
        Me.Controls.Add(Me.Label9)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "ColoriNewPuntaMouse"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colore del pixel"
        CType(Me._ColoriRGB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ColoriRGB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ColoriRGB_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorePixel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColoriRGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumeriRGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxArray1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelArray1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Picture2_1.ResumeLayout(False)
        CType(Me.Grigio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Colori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
