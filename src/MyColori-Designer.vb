Partial Class MyColori
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MyColori))
		_Colori_199.UseVisualStyleBackColor = False
		_Colori_200.BackColor = System.Drawing.Color.FromARGB(245, 0, 245)
		_Colori_200.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_200.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_200, CType(200, Short))
		_Colori_200.Location = New System.Drawing.Point(2, 320)
		_Colori_200.Name = "_Colori_200"
		_Colori_200.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_200.Size = New System.Drawing.Size(15, 13)
		_Colori_200.TabIndex = 45
		_Colori_200.UseVisualStyleBackColor = False
		_Colori_201.BackColor = System.Drawing.Color.FromARGB(230, 0, 230)
		_Colori_201.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_201.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_201, CType(201, Short))
		_Colori_201.Location = New System.Drawing.Point(17, 320)
		_Colori_201.Name = "_Colori_201"
		_Colori_201.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_201.Size = New System.Drawing.Size(15, 13)
		_Colori_201.TabIndex = 44
		_Colori_201.UseVisualStyleBackColor = False
		_Colori_202.BackColor = System.Drawing.Color.FromARGB(205, 0, 205)
		_Colori_202.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_202.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_202, CType(202, Short))
		_Colori_202.Location = New System.Drawing.Point(35, 320)
		_Colori_202.Name = "_Colori_202"
		_Colori_202.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_202.Size = New System.Drawing.Size(15, 13)
		_Colori_202.TabIndex = 43
		_Colori_202.UseVisualStyleBackColor = False
		_Colori_203.BackColor = System.Drawing.Color.FromARGB(168, 0, 168)
		_Colori_203.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_203.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_203, CType(203, Short))
		_Colori_203.Location = New System.Drawing.Point(56, 320)
		_Colori_203.Name = "_Colori_203"
		_Colori_203.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_203.Size = New System.Drawing.Size(15, 13)
		_Colori_203.TabIndex = 42
		_Colori_203.UseVisualStyleBackColor = False
		_Colori_204.BackColor = System.Drawing.Color.FromARGB(126, 0, 126)
		_Colori_204.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_204.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_204, CType(204, Short))
		_Colori_204.Location = New System.Drawing.Point(74, 320)
		_Colori_204.Name = "_Colori_204"
		_Colori_204.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_204.Size = New System.Drawing.Size(15, 13)
		_Colori_204.TabIndex = 41
		_Colori_204.UseVisualStyleBackColor = False
		_Colori_205.BackColor = System.Drawing.Color.FromARGB(255, 168, 255)
		_Colori_205.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_205.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_205, CType(205, Short))
		_Colori_205.Location = New System.Drawing.Point(92, 320)
		_Colori_205.Name = "_Colori_205"
		_Colori_205.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_205.Size = New System.Drawing.Size(15, 13)
		_Colori_205.TabIndex = 40
		_Colori_205.UseVisualStyleBackColor = False
		_Colori_206.BackColor = System.Drawing.Color.FromARGB(230, 153, 230)
		_Colori_206.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_206.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_206, CType(206, Short))
		_Colori_206.Location = New System.Drawing.Point(110, 320)
		_Colori_206.Name = "_Colori_206"
		_Colori_206.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_206.Size = New System.Drawing.Size(15, 13)
		_Colori_206.TabIndex = 39
		_Colori_206.UseVisualStyleBackColor = False
		_Colori_207.BackColor = System.Drawing.Color.FromARGB(205, 137, 205)
		_Colori_207.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_207.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_207, CType(207, Short))
		_Colori_207.Location = New System.Drawing.Point(128, 320)
		_Colori_207.Name = "_Colori_207"
		_Colori_207.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_207.Size = New System.Drawing.Size(15, 13)
		_Colori_207.TabIndex = 38
		_Colori_207.UseVisualStyleBackColor = False
		_Colori_208.BackColor = System.Drawing.Color.FromARGB(168, 115, 168)
		_Colori_208.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_208.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_208, CType(208, Short))
		_Colori_208.Location = New System.Drawing.Point(146, 320)
		_Colori_208.Name = "_Colori_208"
		_Colori_208.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_208.Size = New System.Drawing.Size(15, 13)
		_Colori_208.TabIndex = 37
		_Colori_208.UseVisualStyleBackColor = False
		_Colori_209.BackColor = System.Drawing.Color.FromARGB(126, 89, 126)
		_Colori_209.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_209.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_209, CType(209, Short))
		_Colori_209.Location = New System.Drawing.Point(164, 320)
		_Colori_209.Name = "_Colori_209"
		_Colori_209.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_209.Size = New System.Drawing.Size(15, 13)
		_Colori_209.TabIndex = 36
		_Colori_209.UseVisualStyleBackColor = False
		_Colori_210.BackColor = System.Drawing.Color.FromARGB(255, 0, 214)
		_Colori_210.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_210.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_210, CType(210, Short))
		_Colori_210.Location = New System.Drawing.Point(2, 336)
		_Colori_210.Name = "_Colori_210"
		_Colori_210.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_210.Size = New System.Drawing.Size(15, 13)
		_Colori_210.TabIndex = 34
		_Colori_210.UseVisualStyleBackColor = False
		_Colori_211.BackColor = System.Drawing.Color.FromARGB(230, 0, 194)
		_Colori_211.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_211.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_211, CType(211, Short))
		_Colori_211.Location = New System.Drawing.Point(17, 336)
		_Colori_211.Name = "_Colori_211"
		_Colori_211.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_211.Size = New System.Drawing.Size(15, 13)
		_Colori_211.TabIndex = 33
		_Colori_211.UseVisualStyleBackColor = False
		_Colori_212.BackColor = System.Drawing.Color.FromARGB(205, 0, 173)
		_Colori_212.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_212.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_212, CType(212, Short))
		_Colori_212.Location = New System.Drawing.Point(35, 336)
		_Colori_212.Name = "_Colori_212"
		_Colori_212.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_212.Size = New System.Drawing.Size(15, 13)
		_Colori_212.TabIndex = 32
		_Colori_212.UseVisualStyleBackColor = False
		_Colori_213.BackColor = System.Drawing.Color.FromARGB(168, 0, 143)
		_Colori_213.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_213.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_213, CType(213, Short))
		_Colori_213.Location = New System.Drawing.Point(56, 336)
		_Colori_213.Name = "_Colori_213"
		_Colori_213.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_213.Size = New System.Drawing.Size(15, 13)
		_Colori_213.TabIndex = 31
		_Colori_213.UseVisualStyleBackColor = False
		_Colori_214.BackColor = System.Drawing.Color.FromARGB(126, 0, 109)
		_Colori_214.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_214.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_214, CType(214, Short))
		_Colori_214.Location = New System.Drawing.Point(74, 336)
		_Colori_214.Name = "_Colori_214"
		_Colori_214.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_214.Size = New System.Drawing.Size(15, 13)
		_Colori_214.TabIndex = 30
		_Colori_214.UseVisualStyleBackColor = False
		_Colori_215.BackColor = System.Drawing.Color.FromARGB(255, 168, 235)
		_Colori_215.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_215.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_215, CType(215, Short))
		_Colori_215.Location = New System.Drawing.Point(92, 336)
		_Colori_215.Name = "_Colori_215"
		_Colori_215.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_215.Size = New System.Drawing.Size(15, 13)
		_Colori_215.TabIndex = 29
		_Colori_215.UseVisualStyleBackColor = False
		_Colori_216.BackColor = System.Drawing.Color.FromARGB(230, 153, 212)
		_Colori_216.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_216.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_216, CType(216, Short))
		_Colori_216.Location = New System.Drawing.Point(110, 336)
		_Colori_216.Name = "_Colori_216"
		_Colori_216.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_216.Size = New System.Drawing.Size(15, 13)
		_Colori_216.TabIndex = 28
		_Colori_216.UseVisualStyleBackColor = False
		_Colori_217.BackColor = System.Drawing.Color.FromARGB(205, 137, 190)
		_Colori_217.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_217.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_217, CType(217, Short))
		_Colori_217.Location = New System.Drawing.Point(128, 336)
		_Colori_217.Name = "_Colori_217"
		_Colori_217.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_217.Size = New System.Drawing.Size(15, 13)
		_Colori_217.TabIndex = 27
		_Colori_217.UseVisualStyleBackColor = False
		_Colori_218.BackColor = System.Drawing.Color.FromARGB(168, 115, 156)
		_Colori_218.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_218.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_218, CType(218, Short))
		_Colori_218.Location = New System.Drawing.Point(146, 336)
		_Colori_218.Name = "_Colori_218"
		_Colori_218.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_218.Size = New System.Drawing.Size(15, 13)
		_Colori_218.TabIndex = 26
		_Colori_218.UseVisualStyleBackColor = False
		_Colori_219.BackColor = System.Drawing.Color.FromARGB(126, 89, 117)
		_Colori_219.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_219.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_219, CType(219, Short))
		_Colori_219.Location = New System.Drawing.Point(164, 336)
		_Colori_219.Name = "_Colori_219"
		_Colori_219.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_219.Size = New System.Drawing.Size(15, 13)
		_Colori_219.TabIndex = 25
		_Colori_219.UseVisualStyleBackColor = False
		_Colori_220.BackColor = System.Drawing.Color.FromARGB(255, 0, 168)
		_Colori_220.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_220.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_220, CType(220, Short))
		_Colori_220.Location = New System.Drawing.Point(2, 352)
		_Colori_220.Name = "_Colori_220"
		_Colori_220.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_220.Size = New System.Drawing.Size(15, 13)
		_Colori_220.TabIndex = 23
		_Colori_220.UseVisualStyleBackColor = False
		_Colori_221.BackColor = System.Drawing.Color.FromARGB(230, 0, 153)
		_Colori_221.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_221.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_221, CType(221, Short))
		_Colori_221.Location = New System.Drawing.Point(17, 352)
		_Colori_221.Name = "_Colori_221"
		_Colori_221.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_221.Size = New System.Drawing.Size(15, 13)
		_Colori_221.TabIndex = 22
		_Colori_221.UseVisualStyleBackColor = False
		_Colori_222.BackColor = System.Drawing.Color.FromARGB(205, 0, 137)
		_Colori_222.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_222.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_222, CType(222, Short))
		_Colori_222.Location = New System.Drawing.Point(35, 352)
		_Colori_222.Name = "_Colori_222"
		_Colori_222.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_222.Size = New System.Drawing.Size(15, 13)
		_Colori_222.TabIndex = 21
		_Colori_222.UseVisualStyleBackColor = False
		_Colori_223.BackColor = System.Drawing.Color.FromARGB(168, 0, 115)
		_Colori_223.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_223.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_223, CType(223, Short))
		_Colori_223.Location = New System.Drawing.Point(56, 352)
		_Colori_223.Name = "_Colori_223"
		_Colori_223.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_223.Size = New System.Drawing.Size(15, 13)
		_Colori_223.TabIndex = 20
		_Colori_223.UseVisualStyleBackColor = False
		_Colori_224.BackColor = System.Drawing.Color.FromARGB(126, 0, 89)
		_Colori_224.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_224.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_224, CType(224, Short))
		_Colori_224.Location = New System.Drawing.Point(74, 352)
		_Colori_224.Name = "_Colori_224"
		_Colori_224.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_224.Size = New System.Drawing.Size(15, 13)
		_Colori_224.TabIndex = 19
		_Colori_224.UseVisualStyleBackColor = False
		_Colori_225.BackColor = System.Drawing.Color.FromARGB(255, 168, 214)
		_Colori_225.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_225.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_225, CType(225, Short))
		_Colori_225.Location = New System.Drawing.Point(196, 30)
		_Colori_225.Name = "_Colori_225"
		_Colori_225.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_225.Size = New System.Drawing.Size(35, 16)
		_Colori_225.TabIndex = 18
		_Colori_225.UseVisualStyleBackColor = False
		_Colori_226.BackColor = System.Drawing.Color.FromARGB(230, 153, 194)
		_Colori_226.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_226.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_226, CType(226, Short))
		_Colori_226.Location = New System.Drawing.Point(196, 49)
		_Colori_226.Name = "_Colori_226"
		_Colori_226.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_226.Size = New System.Drawing.Size(35, 16)
		_Colori_226.TabIndex = 17
		_Colori_226.UseVisualStyleBackColor = False
		_Colori_227.BackColor = System.Drawing.Color.FromARGB(205, 137, 173)
		_Colori_227.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_227.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_227, CType(227, Short))
		_Colori_227.Location = New System.Drawing.Point(196, 68)
		_Colori_227.Name = "_Colori_227"
		_Colori_227.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_227.Size = New System.Drawing.Size(35, 16)
		_Colori_227.TabIndex = 16
		_Colori_227.UseVisualStyleBackColor = False
		_Colori_228.BackColor = System.Drawing.Color.FromARGB(168, 115, 143)
		_Colori_228.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_228.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_228, CType(228, Short))
		_Colori_228.Location = New System.Drawing.Point(196, 87)
		_Colori_228.Name = "_Colori_228"
		_Colori_228.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_228.Size = New System.Drawing.Size(35, 16)
		_Colori_228.TabIndex = 15
		_Colori_228.UseVisualStyleBackColor = False
		_Colori_229.BackColor = System.Drawing.Color.FromARGB(126, 89, 109)
		_Colori_229.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_229.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_229, CType(229, Short))
		_Colori_229.Location = New System.Drawing.Point(196, 106)
		_Colori_229.Name = "_Colori_229"
		_Colori_229.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_229.Size = New System.Drawing.Size(35, 16)
		_Colori_229.TabIndex = 14
		_Colori_229.UseVisualStyleBackColor = False
		_Colori_230.BackColor = System.Drawing.Color.FromARGB(255, 0, 115)
		_Colori_230.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_230.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_230, CType(230, Short))
		_Colori_230.Location = New System.Drawing.Point(196, 128)
		_Colori_230.Name = "_Colori_230"
		_Colori_230.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_230.Size = New System.Drawing.Size(35, 16)
		_Colori_230.TabIndex = 12
		_Colori_230.UseVisualStyleBackColor = False
		_Colori_231.BackColor = System.Drawing.Color.FromARGB(230, 0, 105)
		_Colori_231.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_231.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_231, CType(231, Short))
		_Colori_231.Location = New System.Drawing.Point(196, 147)
		_Colori_231.Name = "_Colori_231"
		_Colori_231.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_231.Size = New System.Drawing.Size(35, 16)
		_Colori_231.TabIndex = 11
		_Colori_231.UseVisualStyleBackColor = False
		_Colori_232.BackColor = System.Drawing.Color.FromARGB(205, 0, 96)
		_Colori_232.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_232.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_232, CType(232, Short))
		_Colori_232.Location = New System.Drawing.Point(196, 166)
		_Colori_232.Name = "_Colori_232"
		_Colori_232.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_232.Size = New System.Drawing.Size(35, 16)
		_Colori_232.TabIndex = 10
		_Colori_232.UseVisualStyleBackColor = False
		_Colori_233.BackColor = System.Drawing.Color.FromARGB(168, 0, 81)
		_Colori_233.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_233.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_233, CType(233, Short))
		_Colori_233.Location = New System.Drawing.Point(196, 185)
		_Colori_233.Name = "_Colori_233"
		_Colori_233.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_233.Size = New System.Drawing.Size(35, 16)
		_Colori_233.TabIndex = 9
		_Colori_233.UseVisualStyleBackColor = False
		_Colori_234.BackColor = System.Drawing.Color.FromARGB(126, 0, 65)
		_Colori_234.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_234.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_234, CType(234, Short))
		_Colori_234.Location = New System.Drawing.Point(196, 208)
		_Colori_234.Name = "_Colori_234"
		_Colori_234.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_234.Size = New System.Drawing.Size(35, 16)
		_Colori_234.TabIndex = 8
		_Colori_234.UseVisualStyleBackColor = False
		_Colori_235.BackColor = System.Drawing.Color.FromARGB(255, 168, 192)
		_Colori_235.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_235.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_235, CType(235, Short))
		_Colori_235.Location = New System.Drawing.Point(196, 227)
		_Colori_235.Name = "_Colori_235"
		_Colori_235.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_235.Size = New System.Drawing.Size(35, 16)
		_Colori_235.TabIndex = 7
		_Colori_235.UseVisualStyleBackColor = False
		_Colori_236.BackColor = System.Drawing.Color.FromARGB(230, 153, 174)
		_Colori_236.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_236.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_236, CType(236, Short))
		_Colori_236.Location = New System.Drawing.Point(196, 246)
		_Colori_236.Name = "_Colori_236"
		_Colori_236.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_236.Size = New System.Drawing.Size(35, 16)
		_Colori_236.TabIndex = 6
		_Colori_236.UseVisualStyleBackColor = False
		_Colori_237.BackColor = System.Drawing.Color.FromARGB(205, 137, 156)
		_Colori_237.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_237.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_237, CType(237, Short))
		_Colori_237.Location = New System.Drawing.Point(196, 265)
		_Colori_237.Name = "_Colori_237"
		_Colori_237.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_237.Size = New System.Drawing.Size(35, 16)
		_Colori_237.TabIndex = 5
		_Colori_237.UseVisualStyleBackColor = False
		_Colori_238.BackColor = System.Drawing.Color.FromARGB(168, 115, 129)
		_Colori_238.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_238.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_238, CType(238, Short))
		_Colori_238.Location = New System.Drawing.Point(196, 288)
		_Colori_238.Name = "_Colori_238"
		_Colori_238.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_238.Size = New System.Drawing.Size(35, 16)
		_Colori_238.TabIndex = 4
		_Colori_238.UseVisualStyleBackColor = False
		_Colori_239.BackColor = System.Drawing.Color.Black
		_Colori_239.Cursor = System.Windows.Forms.Cursors.Default
		_Colori_239.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(_Colori_239, CType(239, Short))
		_Colori_239.Location = New System.Drawing.Point(196, 307)
		_Colori_239.Name = "_Colori_239"
		_Colori_239.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Colori_239.Size = New System.Drawing.Size(35, 16)
		_Colori_239.TabIndex = 3
		_Colori_239.UseVisualStyleBackColor = False
		Label2.BackColor = System.Drawing.Color.Transparent
		Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label2.Cursor = System.Windows.Forms.Cursors.Default
		Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label2.ForeColor = System.Drawing.Color.FromARGB(0, 0, 192)
		Label2.Location = New System.Drawing.Point(2, 384)
		Label2.Name = "Label2"
		Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2.Size = New System.Drawing.Size(245, 25)
		Label2.TabIndex = 266
		Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label2.Visible = False
		Label1.BackColor = System.Drawing.Color.Transparent
		Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label1.ForeColor = System.Drawing.Color.FromARGB(0, 0, 192)
		Label1.Location = New System.Drawing.Point(272, 329)
		Label1.Name = "Label1"
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.Size = New System.Drawing.Size(332, 25)
		Label1.TabIndex = 295
		Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Label3.BackColor = System.Drawing.Color.White
		Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Label3.Cursor = System.Windows.Forms.Cursors.Default
		Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label3.ForeColor = System.Drawing.Color.FromARGB(0, 0, 192)
		Label3.Location = New System.Drawing.Point(272, 361)
		Label3.Name = "Label3"
		Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3.Size = New System.Drawing.Size(332, 25)
		Label3.TabIndex = 296
		Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		TextBox1.BackColor = System.Drawing.Color.White
		TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox1.Location = New System.Drawing.Point(271, 64)
		TextBox1.Multiline = True
		TextBox1.Name = "TextBox1"
		TextBox1.Size = New System.Drawing.Size(334, 36)
		TextBox1.TabIndex = 301
		TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		TextBox2.BackColor = System.Drawing.Color.White
		TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox2.Location = New System.Drawing.Point(272, 146)
		TextBox2.Multiline = True
		TextBox2.Name = "TextBox2"
		TextBox2.Size = New System.Drawing.Size(334, 33)
		TextBox2.TabIndex = 302
		TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button1.Location = New System.Drawing.Point(269, 27)
		Button1.Name = "Button1"
		Button1.Size = New System.Drawing.Size(132, 31)
		Button1.TabIndex = 303
		Button1.Text = "Prima Riga"
		Button1.UseVisualStyleBackColor = True
		Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button2.Location = New System.Drawing.Point(271, 111)
		Button2.Name = "Button2"
		Button2.Size = New System.Drawing.Size(130, 31)
		Button2.TabIndex = 304
		Button2.Text = "Seconda Riga"
		Button2.UseVisualStyleBackColor = True
		CheckBox1.AutoSize = True
		CheckBox1.Location = New System.Drawing.Point(428, 36)
		CheckBox1.Name = "CheckBox1"
		CheckBox1.Size = New System.Drawing.Size(86, 17)
		CheckBox1.TabIndex = 305
		CheckBox1.Text = "Testo Chiaro"
		CheckBox1.ThreeState = True
		CheckBox1.UseVisualStyleBackColor = True
		CheckBox2.AutoSize = True
		CheckBox2.Location = New System.Drawing.Point(428, 120)
		CheckBox2.Name = "CheckBox2"
		CheckBox2.Size = New System.Drawing.Size(86, 17)
		CheckBox2.TabIndex = 306
		CheckBox2.Text = "Testo Chiaro"
		CheckBox2.ThreeState = True
		CheckBox2.UseVisualStyleBackColor = True
		Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label4.Location = New System.Drawing.Point(278, 192)
		Label4.Name = "Label4"
		Label4.Size = New System.Drawing.Size(327, 16)
		Label4.TabIndex = 307
		Label4.Text = "Label4"
		Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label5.Location = New System.Drawing.Point(278, 207)
		Label5.Name = "Label5"
		Label5.Size = New System.Drawing.Size(327, 16)
		Label5.TabIndex = 308
		Label5.Text = "Label5"
		Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label6.Location = New System.Drawing.Point(278, 221)
		Label6.Name = "Label6"
		Label6.Size = New System.Drawing.Size(327, 16)
		Label6.TabIndex = 309
		Label6.Text = "Label6"
		Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label7.Location = New System.Drawing.Point(278, 237)
		Label7.Name = "Label7"
		Label7.Size = New System.Drawing.Size(327, 16)
		Label7.TabIndex = 310
		Label7.Text = "Label7"
		Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label8.Location = New System.Drawing.Point(278, 253)
		Label8.Name = "Label8"
		Label8.Size = New System.Drawing.Size(327, 16)
		Label8.TabIndex = 311
		Label8.Text = "Label8"
		Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label9.Location = New System.Drawing.Point(278, 269)
		Label9.Name = "Label9"
		Label9.Size = New System.Drawing.Size(327, 16)
		Label9.TabIndex = 312
		Label9.Text = "Label9"
		Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label10.Location = New System.Drawing.Point(278, 285)
		Label10.Name = "Label10"
		Label10.Size = New System.Drawing.Size(327, 16)
		Label10.TabIndex = 313
		Label10.Text = "Label10"
		Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label11.Location = New System.Drawing.Point(278, 301)
		Label11.Name = "Label11"
		Label11.Size = New System.Drawing.Size(327, 16)
		Label11.TabIndex = 314
		Label11.Text = "Label11"
		ColoriPuntaMouseToolStripMenuItem.Name = "ColoriPuntaMouseToolStripMenuItem"
		ColoriPuntaMouseToolStripMenuItem.Size = New System.Drawing.Size(146, 21)
		ColoriPuntaMouseToolStripMenuItem.Text = "Colori Punta Mouse"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(616, 454)
		Me.Controls.Add(Label11)
		Me.Controls.Add(Label10)
		Me.Controls.Add(Label9)
		Me.Controls.Add(Label8)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label5)
		Me.Controls.Add(Label4)
		Me.Controls.Add(CheckBox2)
		Me.Controls.Add(CheckBox1)
		Me.Controls.Add(Button2)
		Me.Controls.Add(Button1)
		Me.Controls.Add(TextBox2)
		Me.Controls.Add(TextBox1)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Command2)
		Me.Controls.Add(Command1)
		Me.Controls.Add(_Picture2_1)
		Me.Controls.Add(MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(845, 323)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "MyColori"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Seleziona il Colore e clicca"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me._Picture2_1.ResumeLayout(False)
		CType(Me.Colori, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Grigio, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
