Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._Picture2_1.Controls.Add(Me._Colori_73)
        Me._Picture2_1.Controls.Add(Me._Colori_74)
        Me._Picture2_1.Controls.Add(Me._Colori_75)
        Me._Picture2_1.Controls.Add(Me._Colori_76)
        Me._Picture2_1.Controls.Add(Me._Colori_77)
        Me._Picture2_1.Controls.Add(Me._Colori_78)
        Me._Picture2_1.Controls.Add(Me._Colori_79)
        Me._Picture2_1.Controls.Add(Me._Grigio_7)
        Me._Picture2_1.Controls.Add(Me._Colori_80)
        Me._Picture2_1.Controls.Add(Me._Colori_81)
        Me._Picture2_1.Controls.Add(Me._Colori_82)
        Me._Picture2_1.Controls.Add(Me._Colori_83)
        Me._Picture2_1.Controls.Add(Me._Colori_84)
        Me._Picture2_1.Controls.Add(Me._Colori_85)
        Me._Picture2_1.Controls.Add(Me._Colori_86)
        Me._Picture2_1.Controls.Add(Me._Colori_87)
        Me._Picture2_1.Controls.Add(Me._Colori_88)
        Me._Picture2_1.Controls.Add(Me._Colori_89)
        Me._Picture2_1.Controls.Add(Me._Grigio_8)
        Me._Picture2_1.Controls.Add(Me._Colori_90)
        Me._Picture2_1.Controls.Add(Me._Colori_91)
        Me._Picture2_1.Controls.Add(Me._Colori_92)
        Me._Picture2_1.Controls.Add(Me._Colori_93)
        Me._Picture2_1.Controls.Add(Me._Colori_94)
        Me._Picture2_1.Controls.Add(Me._Colori_95)
        Me._Picture2_1.Controls.Add(Me._Colori_96)
        Me._Picture2_1.Controls.Add(Me._Colori_97)
        Me._Picture2_1.Controls.Add(Me._Colori_98)
        Me._Picture2_1.Controls.Add(Me._Colori_99)
        Me._Picture2_1.Controls.Add(Me._Grigio_9)
        Me._Picture2_1.Controls.Add(Me._Colori_100)
        Me._Picture2_1.Controls.Add(Me._Colori_101)
        Me._Picture2_1.Controls.Add(Me._Colori_102)
        Me._Picture2_1.Controls.Add(Me._Colori_103)
        Me._Picture2_1.Controls.Add(Me._Colori_104)
        Me._Picture2_1.Controls.Add(Me._Colori_105)
        Me._Picture2_1.Controls.Add(Me._Colori_106)
        Me._Picture2_1.Controls.Add(Me._Colori_107)
        Me._Picture2_1.Controls.Add(Me._Colori_108)
        Me._Picture2_1.Controls.Add(Me._Colori_109)
        Me._Picture2_1.Controls.Add(Me._Grigio_10)
        Me._Picture2_1.Controls.Add(Me._Colori_110)
        Me._Picture2_1.Controls.Add(Me._Colori_111)
        Me._Picture2_1.Controls.Add(Me._Colori_112)
        Me._Picture2_1.Controls.Add(Me._Colori_113)
        Me._Picture2_1.Controls.Add(Me._Colori_114)
        Me._Picture2_1.Controls.Add(Me._Colori_115)
        Me._Picture2_1.Controls.Add(Me._Colori_116)
        Me._Picture2_1.Controls.Add(Me._Colori_117)
        Me._Picture2_1.Controls.Add(Me._Colori_118)
        Me._Picture2_1.Controls.Add(Me._Colori_119)
        Me._Picture2_1.Controls.Add(Me._Grigio_11)
        Me._Picture2_1.Controls.Add(Me._Colori_120)
        Me._Picture2_1.Controls.Add(Me._Colori_121)
        Me._Picture2_1.Controls.Add(Me._Colori_122)
        Me._Picture2_1.Controls.Add(Me._Colori_123)
        Me._Picture2_1.Controls.Add(Me._Colori_124)
        Me._Picture2_1.Controls.Add(Me._Colori_125)
        Me._Picture2_1.Controls.Add(Me._Colori_126)
        Me._Picture2_1.Controls.Add(Me._Colori_127)
        Me._Picture2_1.Controls.Add(Me._Colori_128)
        Me._Picture2_1.Controls.Add(Me._Colori_129)
        Me._Picture2_1.Controls.Add(Me._Grigio_12)
        Me._Picture2_1.Controls.Add(Me._Colori_130)
        Me._Picture2_1.Controls.Add(Me._Colori_131)
        Me._Picture2_1.Controls.Add(Me._Colori_132)
        Me._Picture2_1.Controls.Add(Me._Colori_133)
        Me._Picture2_1.Controls.Add(Me._Colori_134)
        Me._Picture2_1.Controls.Add(Me._Colori_135)
        Me._Picture2_1.Controls.Add(Me._Colori_136)
        Me._Picture2_1.Controls.Add(Me._Colori_137)
        Me._Picture2_1.Controls.Add(Me._Colori_138)
        Me._Picture2_1.Controls.Add(Me._Colori_139)
        Me._Picture2_1.Controls.Add(Me._Grigio_13)
        Me._Picture2_1.Controls.Add(Me._Colori_140)
        Me._Picture2_1.Controls.Add(Me._Colori_141)
        Me._Picture2_1.Controls.Add(Me._Colori_142)
        Me._Picture2_1.Controls.Add(Me._Colori_143)
        Me._Picture2_1.Controls.Add(Me._Colori_144)
        Me._Picture2_1.Controls.Add(Me._Colori_145)
        Me._Picture2_1.Controls.Add(Me._Colori_146)
        Me._Picture2_1.Controls.Add(Me._Colori_147)
        Me._Picture2_1.Controls.Add(Me._Colori_148)
        Me._Picture2_1.Controls.Add(Me._Colori_149)
        Me._Picture2_1.Controls.Add(Me._Grigio_14)
        Me._Picture2_1.Controls.Add(Me._Colori_150)
        Me._Picture2_1.Controls.Add(Me._Colori_151)
        Me._Picture2_1.Controls.Add(Me._Colori_152)
        Me._Picture2_1.Controls.Add(Me._Colori_153)
        Me._Picture2_1.Controls.Add(Me._Colori_154)
        Me._Picture2_1.Controls.Add(Me._Colori_155)
        Me._Picture2_1.Controls.Add(Me._Colori_156)
        Me._Picture2_1.Controls.Add(Me._Colori_157)
        Me._Picture2_1.Controls.Add(Me._Colori_158)
        Me._Picture2_1.Controls.Add(Me._Colori_159)
        Me._Picture2_1.Controls.Add(Me._Grigio_15)
        Me._Picture2_1.Controls.Add(Me._Colori_160)
        Me._Picture2_1.Controls.Add(Me._Colori_161)
        Me._Picture2_1.Controls.Add(Me._Colori_162)
        Me._Picture2_1.Controls.Add(Me._Colori_163)
        Me._Picture2_1.Controls.Add(Me._Colori_164)
        Me._Picture2_1.Controls.Add(Me._Colori_165)
        Me._Picture2_1.Controls.Add(Me._Colori_166)
        Me._Picture2_1.Controls.Add(Me._Colori_167)
        Me._Picture2_1.Controls.Add(Me._Colori_168)
        Me._Picture2_1.Controls.Add(Me._Colori_169)
        Me._Picture2_1.Controls.Add(Me._Grigio_16)
        Me._Picture2_1.Controls.Add(Me._Colori_170)
        Me._Picture2_1.Controls.Add(Me._Colori_171)
        Me._Picture2_1.Controls.Add(Me._Colori_172)
        Me._Picture2_1.Controls.Add(Me._Colori_173)
        Me._Picture2_1.Controls.Add(Me._Colori_174)
        Me._Picture2_1.Controls.Add(Me._Colori_175)
        Me._Picture2_1.Controls.Add(Me._Colori_176)
        Me._Picture2_1.Controls.Add(Me._Colori_177)
        Me._Picture2_1.Controls.Add(Me._Colori_178)
        Me._Picture2_1.Controls.Add(Me._Colori_179)
        Me._Picture2_1.Controls.Add(Me._Grigio_17)
        Me._Picture2_1.Controls.Add(Me._Colori_180)
        Me._Picture2_1.Controls.Add(Me._Colori_181)
        Me._Picture2_1.Controls.Add(Me._Colori_182)
        Me._Picture2_1.Controls.Add(Me._Colori_183)
        Me._Picture2_1.Controls.Add(Me._Colori_184)
        Me._Picture2_1.Controls.Add(Me._Colori_185)
        Me._Picture2_1.Controls.Add(Me._Colori_186)
        Me._Picture2_1.Controls.Add(Me._Colori_187)
        Me._Picture2_1.Controls.Add(Me._Colori_188)
        Me._Picture2_1.Controls.Add(Me._Colori_189)
        Me._Picture2_1.Controls.Add(Me._Grigio_18)
        Me._Picture2_1.Controls.Add(Me._Colori_190)
        Me._Picture2_1.Controls.Add(Me._Colori_191)
        Me._Picture2_1.Controls.Add(Me._Colori_192)
        Me._Picture2_1.Controls.Add(Me._Colori_193)
        Me._Picture2_1.Controls.Add(Me._Colori_194)
        Me._Picture2_1.Controls.Add(Me._Colori_195)
        Me._Picture2_1.Controls.Add(Me._Colori_196)
        Me._Picture2_1.Controls.Add(Me._Colori_197)
        Me._Picture2_1.Controls.Add(Me._Colori_198)
        Me._Picture2_1.Controls.Add(Me._Colori_199)
        Me._Picture2_1.Controls.Add(Me._Grigio_19)
        Me._Picture2_1.Controls.Add(Me._Colori_200)
        Me._Picture2_1.Controls.Add(Me._Colori_201)
        Me._Picture2_1.Controls.Add(Me._Colori_202)
        Me._Picture2_1.Controls.Add(Me._Colori_203)
        Me._Picture2_1.Controls.Add(Me._Colori_204)
        Me._Picture2_1.Controls.Add(Me._Colori_205)
        Me._Picture2_1.Controls.Add(Me._Colori_206)
        Me._Picture2_1.Controls.Add(Me._Colori_207)
        Me._Picture2_1.Controls.Add(Me._Colori_208)
        Me._Picture2_1.Controls.Add(Me._Colori_209)
        Me._Picture2_1.Controls.Add(Me._Grigio_20)
        Me._Picture2_1.Controls.Add(Me._Colori_210)
        Me._Picture2_1.Controls.Add(Me._Colori_211)
        Me._Picture2_1.Controls.Add(Me._Colori_212)
        Me._Picture2_1.Controls.Add(Me._Colori_213)
        Me._Picture2_1.Controls.Add(Me._Colori_214)
        Me._Picture2_1.Controls.Add(Me._Colori_215)
        Me._Picture2_1.Controls.Add(Me._Colori_216)
        Me._Picture2_1.Controls.Add(Me._Colori_217)
        Me._Picture2_1.Controls.Add(Me._Colori_218)
        Me._Picture2_1.Controls.Add(Me._Colori_219)
        Me._Picture2_1.Controls.Add(Me._Grigio_21)
        Me._Picture2_1.Controls.Add(Me._Colori_220)
        Me._Picture2_1.Controls.Add(Me._Colori_221)
        Me._Picture2_1.Controls.Add(Me._Colori_222)
        Me._Picture2_1.Controls.Add(Me._Colori_223)
        Me._Picture2_1.Controls.Add(Me._Colori_224)
        Me._Picture2_1.Controls.Add(Me._Colori_225)
        Me._Picture2_1.Controls.Add(Me._Colori_226)
        Me._Picture2_1.Controls.Add(Me._Colori_227)
        Me._Picture2_1.Controls.Add(Me._Colori_228)
        Me._Picture2_1.Controls.Add(Me._Colori_229)
        Me._Picture2_1.Controls.Add(Me._Grigio_22)
        Me._Picture2_1.Controls.Add(Me._Colori_230)
        Me._Picture2_1.Controls.Add(Me._Colori_231)
        Me._Picture2_1.Controls.Add(Me._Colori_232)
        Me._Picture2_1.Controls.Add(Me._Colori_233)
        Me._Picture2_1.Controls.Add(Me._Colori_234)
        Me._Picture2_1.Controls.Add(Me._Colori_235)
        Me._Picture2_1.Controls.Add(Me._Colori_236)
        Me._Picture2_1.Controls.Add(Me._Colori_237)
        Me._Picture2_1.Controls.Add(Me._Colori_238)
        Me._Picture2_1.Controls.Add(Me._Colori_239)
        Me._Picture2_1.Controls.Add(Me._Grigio_23)
        Me._Picture2_1.Controls.Add(Me._Grigio_24)
        Me._Picture2_1.Controls.Add(Me.Label2)
        Me._Picture2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.SetIndex(Me._Picture2_1, CType(1, Short))
        Me._Picture2_1.Location = New System.Drawing.Point(24, 29)
        Me._Picture2_1.Name = "_Picture2_1"
        Me._Picture2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture2_1.Size = New System.Drawing.Size(249, 406)
        Me._Picture2_1.TabIndex = 20
        Me._Picture2_1.TabStop = True
        '
        '_Colori_23
        '
        Me._Colori_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_23.FlatAppearance.BorderSize = 0
        Me._Colori_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_23, CType(23, Short))
        Me._Colori_23.Location = New System.Drawing.Point(56, 32)
        Me._Colori_23.Name = "_Colori_23"
        Me._Colori_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_23.Size = New System.Drawing.Size(15, 13)
        Me._Colori_23.TabIndex = 240
        Me._Colori_23.UseVisualStyleBackColor = False
        '
        '_Colori_24
        '
        Me._Colori_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_24.FlatAppearance.BorderSize = 0
        Me._Colori_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_24, CType(24, Short))
        Me._Colori_24.Location = New System.Drawing.Point(74, 32)
        Me._Colori_24.Name = "_Colori_24"
        Me._Colori_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_24.Size = New System.Drawing.Size(15, 13)
        Me._Colori_24.TabIndex = 239
        Me._Colori_24.UseVisualStyleBackColor = False
        '
        '_Colori_25
        '
        Me._Colori_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_25.FlatAppearance.BorderSize = 0
        Me._Colori_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_25, CType(25, Short))
        Me._Colori_25.Location = New System.Drawing.Point(92, 32)
        Me._Colori_25.Name = "_Colori_25"
        Me._Colori_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_25.Size = New System.Drawing.Size(15, 13)
        Me._Colori_25.TabIndex = 238
        Me._Colori_25.UseVisualStyleBackColor = False
        '
        '_Colori_26
        '
        Me._Colori_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_26.FlatAppearance.BorderSize = 0
        Me._Colori_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_26, CType(26, Short))
        Me._Colori_26.Location = New System.Drawing.Point(110, 32)
        Me._Colori_26.Name = "_Colori_26"
        Me._Colori_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_26.Size = New System.Drawing.Size(15, 13)
        Me._Colori_26.TabIndex = 237
        Me._Colori_26.UseVisualStyleBackColor = False
        '
        '_Colori_27
        '
        Me._Colori_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_27.FlatAppearance.BorderSize = 0
        Me._Colori_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_27, CType(27, Short))
        Me._Colori_27.Location = New System.Drawing.Point(128, 32)
        Me._Colori_27.Name = "_Colori_27"
        Me._Colori_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_27.Size = New System.Drawing.Size(15, 13)
        Me._Colori_27.TabIndex = 236
        Me._Colori_27.UseVisualStyleBackColor = False
        '
        '_Colori_28
        '
        Me._Colori_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_28.FlatAppearance.BorderSize = 0
        Me._Colori_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_28, CType(28, Short))
        Me._Colori_28.Location = New System.Drawing.Point(146, 32)
        Me._Colori_28.Name = "_Colori_28"
        Me._Colori_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_28.Size = New System.Drawing.Size(15, 13)
        Me._Colori_28.TabIndex = 235
        Me._Colori_28.UseVisualStyleBackColor = False
        '
        '_Colori_29
        '
        Me._Colori_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_29.FlatAppearance.BorderSize = 0
        Me._Colori_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_29, CType(29, Short))
        Me._Colori_29.Location = New System.Drawing.Point(164, 32)
        Me._Colori_29.Name = "_Colori_29"
        Me._Colori_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_29.Size = New System.Drawing.Size(15, 13)
        Me._Colori_29.TabIndex = 234
        Me._Colori_29.UseVisualStyleBackColor = False
        '
        '_Grigio_2
        '
        Me._Grigio_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer))
        Me._Grigio_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_2.FlatAppearance.BorderSize = 0
        Me._Grigio_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_2, CType(2, Short))
        Me._Grigio_2.Location = New System.Drawing.Point(182, 32)
        Me._Grigio_2.Name = "_Grigio_2"
        Me._Grigio_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_2.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_2.TabIndex = 233
        Me._Grigio_2.UseVisualStyleBackColor = False
        '
        '_Colori_30
        '
        Me._Colori_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_30.FlatAppearance.BorderSize = 0
        Me._Colori_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_30, CType(30, Short))
        Me._Colori_30.Location = New System.Drawing.Point(2, 48)
        Me._Colori_30.Name = "_Colori_30"
        Me._Colori_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_30.Size = New System.Drawing.Size(15, 13)
        Me._Colori_30.TabIndex = 232
        Me._Colori_30.UseVisualStyleBackColor = False
        '
        '_Colori_31
        '
        Me._Colori_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_31.FlatAppearance.BorderSize = 0
        Me._Colori_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_31, CType(31, Short))
        Me._Colori_31.Location = New System.Drawing.Point(20, 48)
        Me._Colori_31.Name = "_Colori_31"
        Me._Colori_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_31.Size = New System.Drawing.Size(15, 13)
        Me._Colori_31.TabIndex = 231
        Me._Colori_31.UseVisualStyleBackColor = False
        '
        '_Colori_32
        '
        Me._Colori_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_32.FlatAppearance.BorderSize = 0
        Me._Colori_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_32, CType(32, Short))
        Me._Colori_32.Location = New System.Drawing.Point(38, 48)
        Me._Colori_32.Name = "_Colori_32"
        Me._Colori_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_32.Size = New System.Drawing.Size(15, 13)
        Me._Colori_32.TabIndex = 230
        Me._Colori_32.UseVisualStyleBackColor = False
        '
        '_Colori_33
        '
        Me._Colori_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_33.FlatAppearance.BorderSize = 0
        Me._Colori_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_33, CType(33, Short))
        Me._Colori_33.Location = New System.Drawing.Point(56, 48)
        Me._Colori_33.Name = "_Colori_33"
        Me._Colori_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_33.Size = New System.Drawing.Size(15, 13)
        Me._Colori_33.TabIndex = 229
        Me._Colori_33.UseVisualStyleBackColor = False
        '
        '_Colori_34
        '
        Me._Colori_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_34.FlatAppearance.BorderSize = 0
        Me._Colori_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_34, CType(34, Short))
        Me._Colori_34.Location = New System.Drawing.Point(74, 48)
        Me._Colori_34.Name = "_Colori_34"
        Me._Colori_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_34.Size = New System.Drawing.Size(15, 13)
        Me._Colori_34.TabIndex = 228
        Me._Colori_34.UseVisualStyleBackColor = False
        '
        '_Colori_35
        '
        Me._Colori_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_35.FlatAppearance.BorderSize = 0
        Me._Colori_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_35, CType(35, Short))
        Me._Colori_35.Location = New System.Drawing.Point(92, 48)
        Me._Colori_35.Name = "_Colori_35"
        Me._Colori_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_35.Size = New System.Drawing.Size(15, 13)
        Me._Colori_35.TabIndex = 227
        Me._Colori_35.UseVisualStyleBackColor = False
        '
        '_Colori_36
        '
        Me._Colori_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_36.FlatAppearance.BorderSize = 0
        Me._Colori_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_36, CType(36, Short))
        Me._Colori_36.Location = New System.Drawing.Point(110, 48)
        Me._Colori_36.Name = "_Colori_36"
        Me._Colori_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_36.Size = New System.Drawing.Size(15, 13)
        Me._Colori_36.TabIndex = 226
        Me._Colori_36.UseVisualStyleBackColor = False
        '
        '_Colori_37
        '
        Me._Colori_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_37.FlatAppearance.BorderSize = 0
        Me._Colori_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_37, CType(37, Short))
        Me._Colori_37.Location = New System.Drawing.Point(128, 48)
        Me._Colori_37.Name = "_Colori_37"
        Me._Colori_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_37.Size = New System.Drawing.Size(15, 13)
        Me._Colori_37.TabIndex = 225
        Me._Colori_37.UseVisualStyleBackColor = False
        '
        '_Colori_38
        '
        Me._Colori_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_38.FlatAppearance.BorderSize = 0
        Me._Colori_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_38, CType(38, Short))
        Me._Colori_38.Location = New System.Drawing.Point(146, 48)
        Me._Colori_38.Name = "_Colori_38"
        Me._Colori_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_38.Size = New System.Drawing.Size(15, 13)
        Me._Colori_38.TabIndex = 224
        Me._Colori_38.UseVisualStyleBackColor = False
        '
        '_Colori_39
        '
        Me._Colori_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_39.FlatAppearance.BorderSize = 0
        Me._Colori_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_39, CType(39, Short))
        Me._Colori_39.Location = New System.Drawing.Point(164, 48)
        Me._Colori_39.Name = "_Colori_39"
        Me._Colori_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_39.Size = New System.Drawing.Size(15, 13)
        Me._Colori_39.TabIndex = 223
        Me._Colori_39.UseVisualStyleBackColor = False
        '
        '_Grigio_3
        '
        Me._Grigio_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me._Grigio_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_3.FlatAppearance.BorderSize = 0
        Me._Grigio_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_3, CType(3, Short))
        Me._Grigio_3.Location = New System.Drawing.Point(182, 48)
        Me._Grigio_3.Name = "_Grigio_3"
        Me._Grigio_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_3.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_3.TabIndex = 222
        Me._Grigio_3.UseVisualStyleBackColor = False
        '
        '_Colori_40
        '
        Me._Colori_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_40.FlatAppearance.BorderSize = 0
        Me._Colori_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_40, CType(40, Short))
        Me._Colori_40.Location = New System.Drawing.Point(2, 64)
        Me._Colori_40.Name = "_Colori_40"
        Me._Colori_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_40.Size = New System.Drawing.Size(15, 13)
        Me._Colori_40.TabIndex = 221
        Me._Colori_40.UseVisualStyleBackColor = False
        '
        '_Colori_41
        '
        Me._Colori_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_41.FlatAppearance.BorderSize = 0
        Me._Colori_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_41, CType(41, Short))
        Me._Colori_41.Location = New System.Drawing.Point(20, 64)
        Me._Colori_41.Name = "_Colori_41"
        Me._Colori_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_41.Size = New System.Drawing.Size(15, 13)
        Me._Colori_41.TabIndex = 220
        Me._Colori_41.UseVisualStyleBackColor = False
        '
        '_Colori_42
        '
        Me._Colori_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_42.FlatAppearance.BorderSize = 0
        Me._Colori_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_42, CType(42, Short))
        Me._Colori_42.Location = New System.Drawing.Point(38, 64)
        Me._Colori_42.Name = "_Colori_42"
        Me._Colori_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_42.Size = New System.Drawing.Size(15, 13)
        Me._Colori_42.TabIndex = 219
        Me._Colori_42.UseVisualStyleBackColor = False
        '
        '_Colori_43
        '
        Me._Colori_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_43.FlatAppearance.BorderSize = 0
        Me._Colori_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_43, CType(43, Short))
        Me._Colori_43.Location = New System.Drawing.Point(56, 64)
        Me._Colori_43.Name = "_Colori_43"
        Me._Colori_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_43.Size = New System.Drawing.Size(15, 13)
        Me._Colori_43.TabIndex = 218
        Me._Colori_43.UseVisualStyleBackColor = False
        '
        '_Colori_44
        '
        Me._Colori_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_44.FlatAppearance.BorderSize = 0
        Me._Colori_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_44, CType(44, Short))
        Me._Colori_44.Location = New System.Drawing.Point(74, 64)
        Me._Colori_44.Name = "_Colori_44"
        Me._Colori_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_44.Size = New System.Drawing.Size(15, 13)
        Me._Colori_44.TabIndex = 217
        Me._Colori_44.UseVisualStyleBackColor = False
        '
        '_Colori_45
        '
        Me._Colori_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_45.FlatAppearance.BorderSize = 0
        Me._Colori_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_45, CType(45, Short))
        Me._Colori_45.Location = New System.Drawing.Point(92, 64)
        Me._Colori_45.Name = "_Colori_45"
        Me._Colori_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_45.Size = New System.Drawing.Size(15, 13)
        Me._Colori_45.TabIndex = 216
        Me._Colori_45.UseVisualStyleBackColor = False
        '
        '_Colori_46
        '
        Me._Colori_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_46.FlatAppearance.BorderSize = 0
        Me._Colori_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_46, CType(46, Short))
        Me._Colori_46.Location = New System.Drawing.Point(110, 64)
        Me._Colori_46.Name = "_Colori_46"
        Me._Colori_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_46.Size = New System.Drawing.Size(15, 13)
        Me._Colori_46.TabIndex = 215
        Me._Colori_46.UseVisualStyleBackColor = False
        '
        '_Colori_47
        '
        Me._Colori_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_47.FlatAppearance.BorderSize = 0
        Me._Colori_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_47, CType(47, Short))
        Me._Colori_47.Location = New System.Drawing.Point(128, 64)
        Me._Colori_47.Name = "_Colori_47"
        Me._Colori_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_47.Size = New System.Drawing.Size(15, 13)
        Me._Colori_47.TabIndex = 214
        Me._Colori_47.UseVisualStyleBackColor = False
        '
        '_Colori_48
        '
        Me._Colori_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_48.FlatAppearance.BorderSize = 0
        Me._Colori_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_48, CType(48, Short))
        Me._Colori_48.Location = New System.Drawing.Point(146, 64)
        Me._Colori_48.Name = "_Colori_48"
        Me._Colori_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_48.Size = New System.Drawing.Size(15, 13)
        Me._Colori_48.TabIndex = 213
        Me._Colori_48.UseVisualStyleBackColor = False
        '
        '_Colori_49
        '
        Me._Colori_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_49.FlatAppearance.BorderSize = 0
        Me._Colori_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_49, CType(49, Short))
        Me._Colori_49.Location = New System.Drawing.Point(164, 64)
        Me._Colori_49.Name = "_Colori_49"
        Me._Colori_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_49.Size = New System.Drawing.Size(15, 13)
        Me._Colori_49.TabIndex = 212
        Me._Colori_49.UseVisualStyleBackColor = False
        '
        '_Grigio_4
        '
        Me._Grigio_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me._Grigio_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_4.FlatAppearance.BorderSize = 0
        Me._Grigio_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_4, CType(4, Short))
        Me._Grigio_4.Location = New System.Drawing.Point(182, 64)
        Me._Grigio_4.Name = "_Grigio_4"
        Me._Grigio_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_4.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_4.TabIndex = 211
        Me._Grigio_4.UseVisualStyleBackColor = False
        '
        '_Colori_50
        '
        Me._Colori_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_50.FlatAppearance.BorderSize = 0
        Me._Colori_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_50, CType(50, Short))
        Me._Colori_50.Location = New System.Drawing.Point(2, 80)
        Me._Colori_50.Name = "_Colori_50"
        Me._Colori_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_50.Size = New System.Drawing.Size(15, 13)
        Me._Colori_50.TabIndex = 210
        Me._Colori_50.UseVisualStyleBackColor = False
        '
        '_Colori_51
        '
        Me._Colori_51.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_51.FlatAppearance.BorderSize = 0
        Me._Colori_51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_51, CType(51, Short))
        Me._Colori_51.Location = New System.Drawing.Point(20, 80)
        Me._Colori_51.Name = "_Colori_51"
        Me._Colori_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_51.Size = New System.Drawing.Size(15, 13)
        Me._Colori_51.TabIndex = 209
        Me._Colori_51.UseVisualStyleBackColor = False
        '
        '_Colori_52
        '
        Me._Colori_52.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_52.FlatAppearance.BorderSize = 0
        Me._Colori_52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_52, CType(52, Short))
        Me._Colori_52.Location = New System.Drawing.Point(38, 80)
        Me._Colori_52.Name = "_Colori_52"
        Me._Colori_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_52.Size = New System.Drawing.Size(15, 13)
        Me._Colori_52.TabIndex = 208
        Me._Colori_52.UseVisualStyleBackColor = False
        '
        '_Colori_53
        '
        Me._Colori_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_53.FlatAppearance.BorderSize = 0
        Me._Colori_53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_53, CType(53, Short))
        Me._Colori_53.Location = New System.Drawing.Point(56, 80)
        Me._Colori_53.Name = "_Colori_53"
        Me._Colori_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_53.Size = New System.Drawing.Size(15, 13)
        Me._Colori_53.TabIndex = 207
        Me._Colori_53.UseVisualStyleBackColor = False
        '
        '_Colori_54
        '
        Me._Colori_54.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_54.FlatAppearance.BorderSize = 0
        Me._Colori_54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_54, CType(54, Short))
        Me._Colori_54.Location = New System.Drawing.Point(74, 80)
        Me._Colori_54.Name = "_Colori_54"
        Me._Colori_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_54.Size = New System.Drawing.Size(15, 13)
        Me._Colori_54.TabIndex = 206
        Me._Colori_54.UseVisualStyleBackColor = False
        '
        '_Colori_55
        '
        Me._Colori_55.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_55.FlatAppearance.BorderSize = 0
        Me._Colori_55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_55, CType(55, Short))
        Me._Colori_55.Location = New System.Drawing.Point(92, 80)
        Me._Colori_55.Name = "_Colori_55"
        Me._Colori_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_55.Size = New System.Drawing.Size(15, 13)
        Me._Colori_55.TabIndex = 205
        Me._Colori_55.UseVisualStyleBackColor = False
        '
        '_Colori_56
        '
        Me._Colori_56.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_56.FlatAppearance.BorderSize = 0
        Me._Colori_56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_56, CType(56, Short))
        Me._Colori_56.Location = New System.Drawing.Point(110, 80)
        Me._Colori_56.Name = "_Colori_56"
        Me._Colori_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_56.Size = New System.Drawing.Size(15, 13)
        Me._Colori_56.TabIndex = 204
        Me._Colori_56.UseVisualStyleBackColor = False
        '
        '_Colori_57
        '
        Me._Colori_57.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_57.FlatAppearance.BorderSize = 0
        Me._Colori_57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_57, CType(57, Short))
        Me._Colori_57.Location = New System.Drawing.Point(128, 80)
        Me._Colori_57.Name = "_Colori_57"
        Me._Colori_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_57.Size = New System.Drawing.Size(15, 13)
        Me._Colori_57.TabIndex = 203
        Me._Colori_57.UseVisualStyleBackColor = False
        '
        '_Colori_58
        '
        Me._Colori_58.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_58.FlatAppearance.BorderSize = 0
        Me._Colori_58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_58, CType(58, Short))
        Me._Colori_58.Location = New System.Drawing.Point(146, 80)
        Me._Colori_58.Name = "_Colori_58"
        Me._Colori_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_58.Size = New System.Drawing.Size(15, 13)
        Me._Colori_58.TabIndex = 202
        Me._Colori_58.UseVisualStyleBackColor = False
        '
        '_Colori_59
        '
        Me._Colori_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_59.FlatAppearance.BorderSize = 0
        Me._Colori_59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_59, CType(59, Short))
        Me._Colori_59.Location = New System.Drawing.Point(164, 80)
        Me._Colori_59.Name = "_Colori_59"
        Me._Colori_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_59.Size = New System.Drawing.Size(15, 13)
        Me._Colori_59.TabIndex = 201
        Me._Colori_59.UseVisualStyleBackColor = False
        '
        '_Grigio_5
        '
        Me._Grigio_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer))
        Me._Grigio_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_5.FlatAppearance.BorderSize = 0
        Me._Grigio_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_5, CType(5, Short))
        Me._Grigio_5.Location = New System.Drawing.Point(182, 80)
        Me._Grigio_5.Name = "_Grigio_5"
        Me._Grigio_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_5.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_5.TabIndex = 200
        Me._Grigio_5.UseVisualStyleBackColor = False
        '
        '_Colori_60
        '
        Me._Colori_60.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_60.FlatAppearance.BorderSize = 0
        Me._Colori_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_60, CType(60, Short))
        Me._Colori_60.Location = New System.Drawing.Point(2, 96)
        Me._Colori_60.Name = "_Colori_60"
        Me._Colori_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_60.Size = New System.Drawing.Size(15, 13)
        Me._Colori_60.TabIndex = 199
        Me._Colori_60.UseVisualStyleBackColor = False
        '
        '_Colori_61
        '
        Me._Colori_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_61.FlatAppearance.BorderSize = 0
        Me._Colori_61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_61, CType(61, Short))
        Me._Colori_61.Location = New System.Drawing.Point(20, 96)
        Me._Colori_61.Name = "_Colori_61"
        Me._Colori_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_61.Size = New System.Drawing.Size(15, 13)
        Me._Colori_61.TabIndex = 198
        Me._Colori_61.UseVisualStyleBackColor = False
        '
        '_Colori_62
        '
        Me._Colori_62.BackColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_62.FlatAppearance.BorderSize = 0
        Me._Colori_62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_62, CType(62, Short))
        Me._Colori_62.Location = New System.Drawing.Point(38, 96)
        Me._Colori_62.Name = "_Colori_62"
        Me._Colori_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_62.Size = New System.Drawing.Size(15, 13)
        Me._Colori_62.TabIndex = 197
        Me._Colori_62.UseVisualStyleBackColor = False
        '
        '_Colori_63
        '
        Me._Colori_63.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_63.FlatAppearance.BorderSize = 0
        Me._Colori_63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_63, CType(63, Short))
        Me._Colori_63.Location = New System.Drawing.Point(56, 96)
        Me._Colori_63.Name = "_Colori_63"
        Me._Colori_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_63.Size = New System.Drawing.Size(15, 13)
        Me._Colori_63.TabIndex = 196
        Me._Colori_63.UseVisualStyleBackColor = False
        '
        '_Colori_64
        '
        Me._Colori_64.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_64.FlatAppearance.BorderSize = 0
        Me._Colori_64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_64, CType(64, Short))
        Me._Colori_64.Location = New System.Drawing.Point(74, 96)
        Me._Colori_64.Name = "_Colori_64"
        Me._Colori_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_64.Size = New System.Drawing.Size(15, 13)
        Me._Colori_64.TabIndex = 195
        Me._Colori_64.UseVisualStyleBackColor = False
        '
        '_Colori_65
        '
        Me._Colori_65.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_65.FlatAppearance.BorderSize = 0
        Me._Colori_65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_65, CType(65, Short))
        Me._Colori_65.Location = New System.Drawing.Point(92, 96)
        Me._Colori_65.Name = "_Colori_65"
        Me._Colori_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_65.Size = New System.Drawing.Size(15, 13)
        Me._Colori_65.TabIndex = 194
        Me._Colori_65.UseVisualStyleBackColor = False
        '
        '_Colori_66
        '
        Me._Colori_66.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_66.FlatAppearance.BorderSize = 0
        Me._Colori_66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_66, CType(66, Short))
        Me._Colori_66.Location = New System.Drawing.Point(110, 96)
        Me._Colori_66.Name = "_Colori_66"
        Me._Colori_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_66.Size = New System.Drawing.Size(15, 13)
        Me._Colori_66.TabIndex = 193
        Me._Colori_66.UseVisualStyleBackColor = False
        '
        '_Colori_67
        '
        Me._Colori_67.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_67.FlatAppearance.BorderSize = 0
        Me._Colori_67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_67, CType(67, Short))
        Me._Colori_67.Location = New System.Drawing.Point(128, 96)
        Me._Colori_67.Name = "_Colori_67"
        Me._Colori_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_67.Size = New System.Drawing.Size(15, 13)
        Me._Colori_67.TabIndex = 192
        Me._Colori_67.UseVisualStyleBackColor = False
        '
        '_Colori_68
        '
        Me._Colori_68.BackColor = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_68.FlatAppearance.BorderSize = 0
        Me._Colori_68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_68, CType(68, Short))
        Me._Colori_68.Location = New System.Drawing.Point(146, 96)
        Me._Colori_68.Name = "_Colori_68"
        Me._Colori_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_68.Size = New System.Drawing.Size(15, 13)
        Me._Colori_68.TabIndex = 191
        Me._Colori_68.UseVisualStyleBackColor = False
        '
        '_Colori_69
        '
        Me._Colori_69.BackColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_69.FlatAppearance.BorderSize = 0
        Me._Colori_69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_69, CType(69, Short))
        Me._Colori_69.Location = New System.Drawing.Point(164, 96)
        Me._Colori_69.Name = "_Colori_69"
        Me._Colori_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_69.Size = New System.Drawing.Size(15, 13)
        Me._Colori_69.TabIndex = 190
        Me._Colori_69.UseVisualStyleBackColor = False
        '
        '_Grigio_6
        '
        Me._Grigio_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        Me._Grigio_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_6.FlatAppearance.BorderSize = 0
        Me._Grigio_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_6, CType(6, Short))
        Me._Grigio_6.Location = New System.Drawing.Point(182, 96)
        Me._Grigio_6.Name = "_Grigio_6"
        Me._Grigio_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_6.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_6.TabIndex = 189
        Me._Grigio_6.UseVisualStyleBackColor = False
        '
        '_Colori_70
        '
        Me._Colori_70.BackColor = System.Drawing.Color.FromArgb(CType(CType(115, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_70.FlatAppearance.BorderSize = 0
        Me._Colori_70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_70, CType(70, Short))
        Me._Colori_70.Location = New System.Drawing.Point(2, 112)
        Me._Colori_70.Name = "_Colori_70"
        Me._Colori_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_70.Size = New System.Drawing.Size(15, 13)
        Me._Colori_70.TabIndex = 188
        Me._Colori_70.UseVisualStyleBackColor = False
        '
        '_Colori_71
        '
        Me._Colori_71.BackColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_71.FlatAppearance.BorderSize = 0
        Me._Colori_71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_71, CType(71, Short))
        Me._Colori_71.Location = New System.Drawing.Point(20, 112)
        Me._Colori_71.Name = "_Colori_71"
        Me._Colori_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_71.Size = New System.Drawing.Size(15, 13)
        Me._Colori_71.TabIndex = 187
    End Sub

End Class
