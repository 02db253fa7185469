Partial Class MyColori
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'_Colori_31
		'
		Me._Colori_31.BackColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(194, Byte), CType(0, Byte))
		Me._Colori_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_31.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_31, CType(31, Short))
		Me._Colori_31.Location = New System.Drawing.Point(17, 48)
		Me._Colori_31.Name = "_Colori_31"
		Me._Colori_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_31.Size = New System.Drawing.Size(15, 13)
		Me._Colori_31.TabIndex = 231
		Me._Colori_31.UseVisualStyleBackColor = False
		'
		'_Colori_32
		'
		Me._Colori_32.BackColor = System.Drawing.Color.FromArgb(CType(205, Byte), CType(173, Byte), CType(0, Byte))
		Me._Colori_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_32.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_32, CType(32, Short))
		Me._Colori_32.Location = New System.Drawing.Point(35, 48)
		Me._Colori_32.Name = "_Colori_32"
		Me._Colori_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_32.Size = New System.Drawing.Size(15, 13)
		Me._Colori_32.TabIndex = 230
		Me._Colori_32.UseVisualStyleBackColor = False
		'
		'_Colori_33
		'
		Me._Colori_33.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(143, Byte), CType(0, Byte))
		Me._Colori_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_33.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_33, CType(33, Short))
		Me._Colori_33.Location = New System.Drawing.Point(56, 48)
		Me._Colori_33.Name = "_Colori_33"
		Me._Colori_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_33.Size = New System.Drawing.Size(15, 13)
		Me._Colori_33.TabIndex = 229
		Me._Colori_33.UseVisualStyleBackColor = False
		'
		'_Colori_34
		'
		Me._Colori_34.BackColor = System.Drawing.Color.FromArgb(CType(126, Byte), CType(109, Byte), CType(0, Byte))
		Me._Colori_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_34.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_34, CType(34, Short))
		Me._Colori_34.Location = New System.Drawing.Point(74, 48)
		Me._Colori_34.Name = "_Colori_34"
		Me._Colori_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_34.Size = New System.Drawing.Size(15, 13)
		Me._Colori_34.TabIndex = 228
		Me._Colori_34.UseVisualStyleBackColor = False
		'
		'_Colori_35
		'
		Me._Colori_35.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(235, Byte), CType(168, Byte))
		Me._Colori_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_35.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_35, CType(35, Short))
		Me._Colori_35.Location = New System.Drawing.Point(92, 48)
		Me._Colori_35.Name = "_Colori_35"
		Me._Colori_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_35.Size = New System.Drawing.Size(15, 13)
		Me._Colori_35.TabIndex = 227
		Me._Colori_35.UseVisualStyleBackColor = False
		'
		'_Colori_36
		'
		Me._Colori_36.BackColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(212, Byte), CType(153, Byte))
		Me._Colori_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_36.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_36, CType(36, Short))
		Me._Colori_36.Location = New System.Drawing.Point(110, 48)
		Me._Colori_36.Name = "_Colori_36"
		Me._Colori_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_36.Size = New System.Drawing.Size(15, 13)
		Me._Colori_36.TabIndex = 226
		Me._Colori_36.UseVisualStyleBackColor = False
		'
		'_Colori_37
		'
		Me._Colori_37.BackColor = System.Drawing.Color.FromArgb(CType(205, Byte), CType(190, Byte), CType(137, Byte))
		Me._Colori_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_37.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_37, CType(37, Short))
		Me._Colori_37.Location = New System.Drawing.Point(128, 48)
		Me._Colori_37.Name = "_Colori_37"
		Me._Colori_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_37.Size = New System.Drawing.Size(15, 13)
		Me._Colori_37.TabIndex = 225
		Me._Colori_37.UseVisualStyleBackColor = False
		'
		'_Colori_38
		'
		Me._Colori_38.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(156, Byte), CType(115, Byte))
		Me._Colori_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_38.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_38, CType(38, Short))
		Me._Colori_38.Location = New System.Drawing.Point(146, 48)
		Me._Colori_38.Name = "_Colori_38"
		Me._Colori_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_38.Size = New System.Drawing.Size(15, 13)
		Me._Colori_38.TabIndex = 224
		Me._Colori_38.UseVisualStyleBackColor = False
		'
		'_Colori_39
		'
		Me._Colori_39.BackColor = System.Drawing.Color.FromArgb(CType(126, Byte), CType(117, Byte), CType(89, Byte))
		Me._Colori_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_39.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_39, CType(39, Short))
		Me._Colori_39.Location = New System.Drawing.Point(164, 48)
		Me._Colori_39.Name = "_Colori_39"
		Me._Colori_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_39.Size = New System.Drawing.Size(15, 13)
		Me._Colori_39.TabIndex = 223
		Me._Colori_39.UseVisualStyleBackColor = False
		'
		'_Colori_40
		'
		Me._Colori_40.BackColor = System.Drawing.Color.FromArgb(CType(245, Byte), CType(245, Byte), CType(0, Byte))
		Me._Colori_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_40.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_40, CType(40, Short))
		Me._Colori_40.Location = New System.Drawing.Point(2, 64)
		Me._Colori_40.Name = "_Colori_40"
		Me._Colori_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_40.Size = New System.Drawing.Size(15, 13)
		Me._Colori_40.TabIndex = 221
		Me._Colori_40.UseVisualStyleBackColor = False
		'
		'_Colori_41
		'
		Me._Colori_41.BackColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(230, Byte), CType(0, Byte))
		Me._Colori_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_41.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_41, CType(41, Short))
		Me._Colori_41.Location = New System.Drawing.Point(17, 64)
		Me._Colori_41.Name = "_Colori_41"
		Me._Colori_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_41.Size = New System.Drawing.Size(15, 13)
		Me._Colori_41.TabIndex = 220
		Me._Colori_41.UseVisualStyleBackColor = False
		'
		'_Colori_42
		'
		Me._Colori_42.BackColor = System.Drawing.Color.FromArgb(CType(205, Byte), CType(205, Byte), CType(0, Byte))
		Me._Colori_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_42.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_42, CType(42, Short))
		Me._Colori_42.Location = New System.Drawing.Point(35, 64)
		Me._Colori_42.Name = "_Colori_42"
		Me._Colori_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_42.Size = New System.Drawing.Size(15, 13)
		Me._Colori_42.TabIndex = 219
		Me._Colori_42.UseVisualStyleBackColor = False
		'
		'_Colori_43
		'
		Me._Colori_43.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(0, Byte))
		Me._Colori_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_43.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_43, CType(43, Short))
		Me._Colori_43.Location = New System.Drawing.Point(56, 64)
		Me._Colori_43.Name = "_Colori_43"
		Me._Colori_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_43.Size = New System.Drawing.Size(15, 13)
		Me._Colori_43.TabIndex = 218
		Me._Colori_43.UseVisualStyleBackColor = False
		'
		'_Colori_44
		'
		Me._Colori_44.BackColor = System.Drawing.Color.FromArgb(CType(126, Byte), CType(126, Byte), CType(0, Byte))
		Me._Colori_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_44.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_44, CType(44, Short))
		Me._Colori_44.Location = New System.Drawing.Point(74, 64)
		Me._Colori_44.Name = "_Colori_44"
		Me._Colori_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_44.Size = New System.Drawing.Size(15, 13)
		Me._Colori_44.TabIndex = 217
		Me._Colori_44.UseVisualStyleBackColor = False
		'
		'_Colori_45
		'
		Me._Colori_45.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(168, Byte))
		Me._Colori_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_45.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_45, CType(45, Short))
		Me._Colori_45.Location = New System.Drawing.Point(92, 64)
		Me._Colori_45.Name = "_Colori_45"
		Me._Colori_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_45.Size = New System.Drawing.Size(15, 13)
		Me._Colori_45.TabIndex = 216
		Me._Colori_45.UseVisualStyleBackColor = False
		'
		'_Colori_46
		'
		Me._Colori_46.BackColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(230, Byte), CType(153, Byte))
		Me._Colori_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_46.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_46, CType(46, Short))
		Me._Colori_46.Location = New System.Drawing.Point(110, 64)
		Me._Colori_46.Name = "_Colori_46"
		Me._Colori_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_46.Size = New System.Drawing.Size(15, 13)
		Me._Colori_46.TabIndex = 215
		Me._Colori_46.UseVisualStyleBackColor = False
		'
		'_Colori_47
		'
		Me._Colori_47.BackColor = System.Drawing.Color.FromArgb(CType(205, Byte), CType(205, Byte), CType(137, Byte))
		Me._Colori_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_47.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_47, CType(47, Short))
		Me._Colori_47.Location = New System.Drawing.Point(128, 64)
		Me._Colori_47.Name = "_Colori_47"
		Me._Colori_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_47.Size = New System.Drawing.Size(15, 13)
		Me._Colori_47.TabIndex = 214
		Me._Colori_47.UseVisualStyleBackColor = False
		'
		'_Colori_48
		'
		Me._Colori_48.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(115, Byte))
		Me._Colori_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_48.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_48, CType(48, Short))
		Me._Colori_48.Location = New System.Drawing.Point(146, 64)
		Me._Colori_48.Name = "_Colori_48"
		Me._Colori_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_48.Size = New System.Drawing.Size(15, 13)
		Me._Colori_48.TabIndex = 213
		Me._Colori_48.UseVisualStyleBackColor = False
		'
		'_Colori_49
		'
		Me._Colori_49.BackColor = System.Drawing.Color.FromArgb(CType(126, Byte), CType(126, Byte), CType(89, Byte))
		Me._Colori_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_49.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_49, CType(49, Short))
		Me._Colori_49.Location = New System.Drawing.Point(164, 64)
		Me._Colori_49.Name = "_Colori_49"
		Me._Colori_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_49.Size = New System.Drawing.Size(15, 13)
		Me._Colori_49.TabIndex = 212
		Me._Colori_49.UseVisualStyleBackColor = False
		'
		'_Colori_50
		'
		Me._Colori_50.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(255, Byte), CType(0, Byte))
		Me._Colori_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_50.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_50, CType(50, Short))
		Me._Colori_50.Location = New System.Drawing.Point(2, 80)
		Me._Colori_50.Name = "_Colori_50"
		Me._Colori_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_50.Size = New System.Drawing.Size(15, 13)
		Me._Colori_50.TabIndex = 210
		Me._Colori_50.UseVisualStyleBackColor = False
		'
		'_Colori_51
		'
		Me._Colori_51.BackColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(230, Byte), CType(0, Byte))
		Me._Colori_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_51.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_51, CType(51, Short))
		Me._Colori_51.Location = New System.Drawing.Point(17, 80)
		Me._Colori_51.Name = "_Colori_51"
		Me._Colori_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_51.Size = New System.Drawing.Size(15, 13)
		Me._Colori_51.TabIndex = 209
		Me._Colori_51.UseVisualStyleBackColor = False
		'
		'_Colori_52
		'
		Me._Colori_52.BackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(205, Byte), CType(0, Byte))
		Me._Colori_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_52.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_52, CType(52, Short))
		Me._Colori_52.Location = New System.Drawing.Point(35, 80)
		Me._Colori_52.Name = "_Colori_52"
		Me._Colori_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_52.Size = New System.Drawing.Size(15, 13)
		Me._Colori_52.TabIndex = 208
		Me._Colori_52.UseVisualStyleBackColor = False
		'
		'_Colori_53
		'
		Me._Colori_53.BackColor = System.Drawing.Color.FromArgb(CType(143, Byte), CType(168, Byte), CType(0, Byte))
		Me._Colori_53.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_53.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_53, CType(53, Short))
		Me._Colori_53.Location = New System.Drawing.Point(56, 80)
		Me._Colori_53.Name = "_Colori_53"
		Me._Colori_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_53.Size = New System.Drawing.Size(15, 13)
		Me._Colori_53.TabIndex = 207
		Me._Colori_53.UseVisualStyleBackColor = False
		'
		'_Colori_54
		'
		Me._Colori_54.BackColor = System.Drawing.Color.FromArgb(CType(109, Byte), CType(126, Byte), CType(0, Byte))
		Me._Colori_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_54.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_54, CType(54, Short))
		Me._Colori_54.Location = New System.Drawing.Point(74, 80)
		Me._Colori_54.Name = "_Colori_54"
		Me._Colori_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_54.Size = New System.Drawing.Size(15, 13)
		Me._Colori_54.TabIndex = 206
		Me._Colori_54.UseVisualStyleBackColor = False
		'
		'_Colori_55
		'
		Me._Colori_55.BackColor = System.Drawing.Color.FromArgb(CType(235, Byte), CType(255, Byte), CType(168, Byte))
		Me._Colori_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_55.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_55, CType(55, Short))
		Me._Colori_55.Location = New System.Drawing.Point(92, 80)
		Me._Colori_55.Name = "_Colori_55"
		Me._Colori_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_55.Size = New System.Drawing.Size(15, 13)
		Me._Colori_55.TabIndex = 205
		Me._Colori_55.UseVisualStyleBackColor = False
		'
		'_Colori_56
		'
		Me._Colori_56.BackColor = System.Drawing.Color.FromArgb(CType(212, Byte), CType(230, Byte), CType(153, Byte))
		Me._Colori_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_56.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_56, CType(56, Short))
		Me._Colori_56.Location = New System.Drawing.Point(110, 80)
		Me._Colori_56.Name = "_Colori_56"
		Me._Colori_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_56.Size = New System.Drawing.Size(15, 13)
		Me._Colori_56.TabIndex = 204
		Me._Colori_56.UseVisualStyleBackColor = False
		'
		'_Colori_57
		'
		Me._Colori_57.BackColor = System.Drawing.Color.FromArgb(CType(190, Byte), CType(205, Byte), CType(137, Byte))
		Me._Colori_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_57.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_57, CType(57, Short))
		Me._Colori_57.Location = New System.Drawing.Point(128, 80)
		Me._Colori_57.Name = "_Colori_57"
		Me._Colori_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_57.Size = New System.Drawing.Size(15, 13)
		Me._Colori_57.TabIndex = 203
		Me._Colori_57.UseVisualStyleBackColor = False
		'
		'_Colori_58
		'
		Me._Colori_58.BackColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(168, Byte), CType(115, Byte))
		Me._Colori_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_58.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_58, CType(58, Short))
		Me._Colori_58.Location = New System.Drawing.Point(146, 80)
		Me._Colori_58.Name = "_Colori_58"
		Me._Colori_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_58.Size = New System.Drawing.Size(15, 13)
		Me._Colori_58.TabIndex = 202
		Me._Colori_58.UseVisualStyleBackColor = False
		'
		'_Colori_59
		'
		Me._Colori_59.BackColor = System.Drawing.Color.FromArgb(CType(117, Byte), CType(126, Byte), CType(89, Byte))
		Me._Colori_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_59.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_59, CType(59, Short))
		Me._Colori_59.Location = New System.Drawing.Point(164, 80)
		Me._Colori_59.Name = "_Colori_59"
		Me._Colori_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_59.Size = New System.Drawing.Size(15, 13)
		Me._Colori_59.TabIndex = 201
		Me._Colori_59.UseVisualStyleBackColor = False
		'
		'_Colori_60
		'
		Me._Colori_60.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(255, Byte), CType(0, Byte))
		Me._Colori_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_60.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_60, CType(60, Short))
		Me._Colori_60.Location = New System.Drawing.Point(2, 96)
		Me._Colori_60.Name = "_Colori_60"
		Me._Colori_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_60.Size = New System.Drawing.Size(15, 13)
		Me._Colori_60.TabIndex = 199
		Me._Colori_60.UseVisualStyleBackColor = False
		'
		'_Colori_61
		'
		Me._Colori_61.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(230, Byte), CType(0, Byte))
		Me._Colori_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_61.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_61, CType(61, Short))
		Me._Colori_61.Location = New System.Drawing.Point(17, 96)
		Me._Colori_61.Name = "_Colori_61"
		Me._Colori_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_61.Size = New System.Drawing.Size(15, 13)
		Me._Colori_61.TabIndex = 198
		Me._Colori_61.UseVisualStyleBackColor = False
		'
		'_Colori_62
		'
		Me._Colori_62.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(205, Byte), CType(0, Byte))
		Me._Colori_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_62.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_62, CType(62, Short))
		Me._Colori_62.Location = New System.Drawing.Point(35, 96)
		Me._Colori_62.Name = "_Colori_62"
		Me._Colori_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_62.Size = New System.Drawing.Size(15, 13)
		Me._Colori_62.TabIndex = 197
		Me._Colori_62.UseVisualStyleBackColor = False
		'
		'_Colori_63
		'
		Me._Colori_63.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(168, Byte), CType(0, Byte))
		Me._Colori_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_63.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_63, CType(63, Short))
		Me._Colori_63.Location = New System.Drawing.Point(56, 96)
		Me._Colori_63.Name = "_Colori_63"
		Me._Colori_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_63.Size = New System.Drawing.Size(15, 13)
		Me._Colori_63.TabIndex = 196
		Me._Colori_63.UseVisualStyleBackColor = False
		'
		'_Colori_64
		'
		Me._Colori_64.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(126, Byte), CType(0, Byte))
		Me._Colori_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_64.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_64, CType(64, Short))
		Me._Colori_64.Location = New System.Drawing.Point(74, 96)
		Me._Colori_64.Name = "_Colori_64"
		Me._Colori_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_64.Size = New System.Drawing.Size(15, 13)
		Me._Colori_64.TabIndex = 195
		Me._Colori_64.UseVisualStyleBackColor = False
		'
		'_Colori_65
		'
		Me._Colori_65.BackColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(255, Byte), CType(168, Byte))
		Me._Colori_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_65.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_65, CType(65, Short))
		Me._Colori_65.Location = New System.Drawing.Point(92, 96)
		Me._Colori_65.Name = "_Colori_65"
		Me._Colori_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_65.Size = New System.Drawing.Size(15, 13)
		Me._Colori_65.TabIndex = 194
		Me._Colori_65.UseVisualStyleBackColor = False
		'
		'_Colori_66
		'
		Me._Colori_66.BackColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(230, Byte), CType(153, Byte))
		Me._Colori_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_66.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_66, CType(66, Short))
		Me._Colori_66.Location = New System.Drawing.Point(110, 96)
		Me._Colori_66.Name = "_Colori_66"
		Me._Colori_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_66.Size = New System.Drawing.Size(15, 13)
		Me._Colori_66.TabIndex = 193
		Me._Colori_66.UseVisualStyleBackColor = False
		'
		'_Colori_67
		'
		Me._Colori_67.BackColor = System.Drawing.Color.FromArgb(CType(173, Byte), CType(205, Byte), CType(137, Byte))
		Me._Colori_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_67.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_67, CType(67, Short))
		Me._Colori_67.Location = New System.Drawing.Point(128, 96)
		Me._Colori_67.Name = "_Colori_67"
		Me._Colori_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_67.Size = New System.Drawing.Size(15, 13)
		Me._Colori_67.TabIndex = 192
		Me._Colori_67.UseVisualStyleBackColor = False
		'
		'_Colori_68
		'
		Me._Colori_68.BackColor = System.Drawing.Color.FromArgb(CType(143, Byte), CType(168, Byte), CType(115, Byte))
		Me._Colori_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_68.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_68, CType(68, Short))
		Me._Colori_68.Location = New System.Drawing.Point(146, 96)
		Me._Colori_68.Name = "_Colori_68"
		Me._Colori_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_68.Size = New System.Drawing.Size(15, 13)
		Me._Colori_68.TabIndex = 191
		Me._Colori_68.UseVisualStyleBackColor = False
		'
		'_Colori_69
		'
		Me._Colori_69.BackColor = System.Drawing.Color.FromArgb(CType(109, Byte), CType(126, Byte), CType(89, Byte))
		Me._Colori_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_69.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_69, CType(69, Short))
		Me._Colori_69.Location = New System.Drawing.Point(164, 96)
		Me._Colori_69.Name = "_Colori_69"
		Me._Colori_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_69.Size = New System.Drawing.Size(15, 13)
		Me._Colori_69.TabIndex = 190
		Me._Colori_69.UseVisualStyleBackColor = False
		'
		'_Colori_70
		'
		Me._Colori_70.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(255, Byte), CType(0, Byte))
		Me._Colori_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_70.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_70, CType(70, Short))
		Me._Colori_70.Location = New System.Drawing.Point(2, 112)
		Me._Colori_70.Name = "_Colori_70"
		Me._Colori_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_70.Size = New System.Drawing.Size(15, 13)
		Me._Colori_70.TabIndex = 188
		Me._Colori_70.UseVisualStyleBackColor = False
		'
		'_Colori_71
		'
		Me._Colori_71.BackColor = System.Drawing.Color.FromArgb(CType(105, Byte), CType(230, Byte), CType(0, Byte))
		Me._Colori_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_71.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_71, CType(71, Short))
		Me._Colori_71.Location = New System.Drawing.Point(17, 112)
		Me._Colori_71.Name = "_Colori_71"
		Me._Colori_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_71.Size = New System.Drawing.Size(15, 13)
		Me._Colori_71.TabIndex = 187
		Me._Colori_71.UseVisualStyleBackColor = False
		'
		'_Colori_72
		'
		Me._Colori_72.BackColor = System.Drawing.Color.FromArgb(CType(96, Byte), CType(205, Byte), CType(0, Byte))
		Me._Colori_72.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_72.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_72, CType(72, Short))
		Me._Colori_72.Location = New System.Drawing.Point(35, 112)
		Me._Colori_72.Name = "_Colori_72"
		Me._Colori_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_72.Size = New System.Drawing.Size(15, 13)
		Me._Colori_72.TabIndex = 186
		Me._Colori_72.UseVisualStyleBackColor = False
		'
		'_Colori_73
		'
		Me._Colori_73.BackColor = System.Drawing.Color.FromArgb(CType(81, Byte), CType(168, Byte), CType(0, Byte))
		Me._Colori_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_73.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_73, CType(73, Short))
		Me._Colori_73.Location = New System.Drawing.Point(56, 112)
		Me._Colori_73.Name = "_Colori_73"
		Me._Colori_73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_73.Size = New System.Drawing.Size(15, 13)
		Me._Colori_73.TabIndex = 185
		Me._Colori_73.UseVisualStyleBackColor = False
		'
		'_Colori_74
		'
		Me._Colori_74.BackColor = System.Drawing.Color.FromArgb(CType(65, Byte), CType(126, Byte), CType(0, Byte))
		Me._Colori_74.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_74.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_74, CType(74, Short))
		Me._Colori_74.Location = New System.Drawing.Point(74, 112)
		Me._Colori_74.Name = "_Colori_74"
		Me._Colori_74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_74.Size = New System.Drawing.Size(15, 13)
		Me._Colori_74.TabIndex = 184
		Me._Colori_74.UseVisualStyleBackColor = False
		'
		'_Colori_75
		'
		Me._Colori_75.BackColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(255, Byte), CType(168, Byte))
		Me._Colori_75.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_75.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_75, CType(75, Short))
		Me._Colori_75.Location = New System.Drawing.Point(92, 112)
		Me._Colori_75.Name = "_Colori_75"
		Me._Colori_75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_75.Size = New System.Drawing.Size(15, 13)
		Me._Colori_75.TabIndex = 183
		Me._Colori_75.UseVisualStyleBackColor = False
		'
		'_Colori_76
		'
		Me._Colori_76.BackColor = System.Drawing.Color.FromArgb(CType(174, Byte), CType(230, Byte), CType(153, Byte))
		Me._Colori_76.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_76.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_76, CType(76, Short))
		Me._Colori_76.Location = New System.Drawing.Point(110, 112)
		Me._Colori_76.Name = "_Colori_76"
		Me._Colori_76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_76.Size = New System.Drawing.Size(15, 13)
		Me._Colori_76.TabIndex = 182
		Me._Colori_76.UseVisualStyleBackColor = False
		'
		'_Colori_77
		'
		Me._Colori_77.BackColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(205, Byte), CType(137, Byte))
		Me._Colori_77.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_77.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_77, CType(77, Short))
		Me._Colori_77.Location = New System.Drawing.Point(128, 112)
		Me._Colori_77.Name = "_Colori_77"
		Me._Colori_77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_77.Size = New System.Drawing.Size(15, 13)
		Me._Colori_77.TabIndex = 181
		Me._Colori_77.UseVisualStyleBackColor = False
		'
		'_Colori_78
		'
		Me._Colori_78.BackColor = System.Drawing.Color.FromArgb(CType(129, Byte), CType(168, Byte), CType(115, Byte))
		Me._Colori_78.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_78.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_78, CType(78, Short))
		Me._Colori_78.Location = New System.Drawing.Point(146, 112)
		Me._Colori_78.Name = "_Colori_78"
		Me._Colori_78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_78.Size = New System.Drawing.Size(15, 13)
		Me._Colori_78.TabIndex = 180
		Me._Colori_78.UseVisualStyleBackColor = False
		'
		'_Colori_79
		'
		Me._Colori_79.BackColor = System.Drawing.Color.FromArgb(CType(99, Byte), CType(126, Byte), CType(89, Byte))
		Me._Colori_79.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_79.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_79, CType(79, Short))
		Me._Colori_79.Location = New System.Drawing.Point(164, 112)
		Me._Colori_79.Name = "_Colori_79"
		Me._Colori_79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_79.Size = New System.Drawing.Size(15, 13)
		Me._Colori_79.TabIndex = 179
		Me._Colori_79.UseVisualStyleBackColor = False
		'
		'_Colori_80
		'
		Me._Colori_80.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(245, Byte), CType(0, Byte))
		Me._Colori_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_80.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_80, CType(80, Short))
		Me._Colori_80.Location = New System.Drawing.Point(2, 128)
		Me._Colori_80.Name = "_Colori_80"
		Me._Colori_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_80.Size = New System.Drawing.Size(15, 13)
		Me._Colori_80.TabIndex = 177
		Me._Colori_80.UseVisualStyleBackColor = False
		'
		'_Colori_81
		'
		Me._Colori_81.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(230, Byte), CType(0, Byte))
		Me._Colori_81.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_81.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_81, CType(81, Short))
		Me._Colori_81.Location = New System.Drawing.Point(17, 128)
		Me._Colori_81.Name = "_Colori_81"
		Me._Colori_81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_81.Size = New System.Drawing.Size(15, 13)
		Me._Colori_81.TabIndex = 176
		Me._Colori_81.UseVisualStyleBackColor = False
		'
		'_Colori_82
		'
		Me._Colori_82.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(205, Byte), CType(0, Byte))
		Me._Colori_82.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_82.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_82, CType(82, Short))
		Me._Colori_82.Location = New System.Drawing.Point(35, 128)
		Me._Colori_82.Name = "_Colori_82"
		Me._Colori_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_82.Size = New System.Drawing.Size(15, 13)
		Me._Colori_82.TabIndex = 175
		Me._Colori_82.UseVisualStyleBackColor = False
		'
		'_Colori_83
		'
		Me._Colori_83.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(168, Byte), CType(0, Byte))
		Me._Colori_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_83.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_83, CType(83, Short))
		Me._Colori_83.Location = New System.Drawing.Point(56, 128)
		Me._Colori_83.Name = "_Colori_83"
		Me._Colori_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_83.Size = New System.Drawing.Size(15, 13)
		Me._Colori_83.TabIndex = 174
		Me._Colori_83.UseVisualStyleBackColor = False
		'
		'_Colori_84
		'
		Me._Colori_84.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(126, Byte), CType(0, Byte))
		Me._Colori_84.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_84.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_84, CType(84, Short))
		Me._Colori_84.Location = New System.Drawing.Point(74, 128)
		Me._Colori_84.Name = "_Colori_84"
		Me._Colori_84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_84.Size = New System.Drawing.Size(15, 13)
		Me._Colori_84.TabIndex = 173
		Me._Colori_84.UseVisualStyleBackColor = False
		'
		'_Colori_85
		'
		Me._Colori_85.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(255, Byte), CType(168, Byte))
		Me._Colori_85.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_85.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_85, CType(85, Short))
		Me._Colori_85.Location = New System.Drawing.Point(92, 128)
		Me._Colori_85.Name = "_Colori_85"
		Me._Colori_85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_85.Size = New System.Drawing.Size(15, 13)
		Me._Colori_85.TabIndex = 172
		Me._Colori_85.UseVisualStyleBackColor = False
		'
		'_Colori_86
		'
		Me._Colori_86.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(230, Byte), CType(153, Byte))
		Me._Colori_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_86.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_86, CType(86, Short))
		Me._Colori_86.Location = New System.Drawing.Point(110, 128)
		Me._Colori_86.Name = "_Colori_86"
		Me._Colori_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_86.Size = New System.Drawing.Size(15, 13)
		Me._Colori_86.TabIndex = 171
		Me._Colori_86.UseVisualStyleBackColor = False
		'
		'_Colori_87
		'
		Me._Colori_87.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(205, Byte), CType(137, Byte))
		Me._Colori_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_87.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_87, CType(87, Short))
		Me._Colori_87.Location = New System.Drawing.Point(128, 128)
		Me._Colori_87.Name = "_Colori_87"
		Me._Colori_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_87.Size = New System.Drawing.Size(15, 13)
		Me._Colori_87.TabIndex = 170
		Me._Colori_87.UseVisualStyleBackColor = False
		'
		'_Colori_88
		'
		Me._Colori_88.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(168, Byte), CType(115, Byte))
		Me._Colori_88.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_88.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_88, CType(88, Short))
		Me._Colori_88.Location = New System.Drawing.Point(146, 128)
		Me._Colori_88.Name = "_Colori_88"
		Me._Colori_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_88.Size = New System.Drawing.Size(15, 13)
		Me._Colori_88.TabIndex = 169
		Me._Colori_88.UseVisualStyleBackColor = False
		'
		'_Colori_89
		'
		Me._Colori_89.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(126, Byte), CType(89, Byte))
		Me._Colori_89.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_89.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_89, CType(89, Short))
		Me._Colori_89.Location = New System.Drawing.Point(164, 128)
		Me._Colori_89.Name = "_Colori_89"
		Me._Colori_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_89.Size = New System.Drawing.Size(15, 13)
		Me._Colori_89.TabIndex = 168
		Me._Colori_89.UseVisualStyleBackColor = False
		'
		'_Colori_90
		'
		Me._Colori_90.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(255, Byte), CType(115, Byte))
		Me._Colori_90.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_90.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_90, CType(90, Short))
		Me._Colori_90.Location = New System.Drawing.Point(2, 144)
		Me._Colori_90.Name = "_Colori_90"
		Me._Colori_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_90.Size = New System.Drawing.Size(15, 13)
		Me._Colori_90.TabIndex = 166
		Me._Colori_90.UseVisualStyleBackColor = False
		'
		'_Colori_91
		'
		Me._Colori_91.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(230, Byte), CType(105, Byte))
		Me._Colori_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_91.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_91, CType(91, Short))
		Me._Colori_91.Location = New System.Drawing.Point(17, 144)
		Me._Colori_91.Name = "_Colori_91"
		Me._Colori_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_91.Size = New System.Drawing.Size(15, 13)
		Me._Colori_91.TabIndex = 165
		Me._Colori_91.UseVisualStyleBackColor = False
		'
		'_Colori_92
		'
		Me._Colori_92.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(205, Byte), CType(96, Byte))
		Me._Colori_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_92.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_92, CType(92, Short))
		Me._Colori_92.Location = New System.Drawing.Point(35, 144)
		Me._Colori_92.Name = "_Colori_92"
		Me._Colori_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_92.Size = New System.Drawing.Size(15, 13)
		Me._Colori_92.TabIndex = 164
		Me._Colori_92.UseVisualStyleBackColor = False
		'
		'_Colori_93
		'
		Me._Colori_93.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(168, Byte), CType(81, Byte))
		Me._Colori_93.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_93.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_93, CType(93, Short))
		Me._Colori_93.Location = New System.Drawing.Point(56, 144)
		Me._Colori_93.Name = "_Colori_93"
		Me._Colori_93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_93.Size = New System.Drawing.Size(15, 13)
		Me._Colori_93.TabIndex = 163
		Me._Colori_93.UseVisualStyleBackColor = False
		'
		'_Colori_94
		'
		Me._Colori_94.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(126, Byte), CType(65, Byte))
		Me._Colori_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_94.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_94, CType(94, Short))
		Me._Colori_94.Location = New System.Drawing.Point(74, 144)
		Me._Colori_94.Name = "_Colori_94"
		Me._Colori_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_94.Size = New System.Drawing.Size(15, 13)
		Me._Colori_94.TabIndex = 162
		Me._Colori_94.UseVisualStyleBackColor = False
		'
		'_Colori_95
		'
		Me._Colori_95.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(255, Byte), CType(192, Byte))
		Me._Colori_95.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_95.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_95, CType(95, Short))
		Me._Colori_95.Location = New System.Drawing.Point(92, 144)
		Me._Colori_95.Name = "_Colori_95"
		Me._Colori_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_95.Size = New System.Drawing.Size(15, 13)
		Me._Colori_95.TabIndex = 161
		Me._Colori_95.UseVisualStyleBackColor = False
		'
		'_Colori_96
		'
		Me._Colori_96.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(230, Byte), CType(174, Byte))
		Me._Colori_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_96.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_96, CType(96, Short))
		Me._Colori_96.Location = New System.Drawing.Point(110, 144)
		Me._Colori_96.Name = "_Colori_96"
		Me._Colori_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_96.Size = New System.Drawing.Size(15, 13)
		Me._Colori_96.TabIndex = 160
		Me._Colori_96.UseVisualStyleBackColor = False
		'
		'_Colori_97
		'
		Me._Colori_97.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(205, Byte), CType(156, Byte))
		Me._Colori_97.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_97.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_97, CType(97, Short))
		Me._Colori_97.Location = New System.Drawing.Point(128, 144)
		Me._Colori_97.Name = "_Colori_97"
		Me._Colori_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_97.Size = New System.Drawing.Size(15, 13)
		Me._Colori_97.TabIndex = 159
		Me._Colori_97.UseVisualStyleBackColor = False
		'
		'_Colori_98
		'
		Me._Colori_98.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(168, Byte), CType(129, Byte))
		Me._Colori_98.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_98.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_98, CType(98, Short))
		Me._Colori_98.Location = New System.Drawing.Point(146, 144)
		Me._Colori_98.Name = "_Colori_98"
		Me._Colori_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_98.Size = New System.Drawing.Size(15, 13)
		Me._Colori_98.TabIndex = 158
		Me._Colori_98.UseVisualStyleBackColor = False
		'
		'_Colori_99
		'
		Me._Colori_99.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(126, Byte), CType(99, Byte))
		Me._Colori_99.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_99.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_99, CType(99, Short))
		Me._Colori_99.Location = New System.Drawing.Point(164, 144)
		Me._Colori_99.Name = "_Colori_99"
		Me._Colori_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_99.Size = New System.Drawing.Size(15, 13)
		Me._Colori_99.TabIndex = 157
		Me._Colori_99.UseVisualStyleBackColor = False
		'
		'_Colori_100
		'
		Me._Colori_100.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(255, Byte), CType(168, Byte))
		Me._Colori_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_100.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_100, CType(100, Short))
		Me._Colori_100.Location = New System.Drawing.Point(2, 160)
		Me._Colori_100.Name = "_Colori_100"
		Me._Colori_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_100.Size = New System.Drawing.Size(15, 13)
		Me._Colori_100.TabIndex = 155
		Me._Colori_100.UseVisualStyleBackColor = False
		'
		'_Colori_101
		'
		Me._Colori_101.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(230, Byte), CType(153, Byte))
		Me._Colori_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_101.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_101, CType(101, Short))
		Me._Colori_101.Location = New System.Drawing.Point(17, 160)
		Me._Colori_101.Name = "_Colori_101"
		Me._Colori_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_101.Size = New System.Drawing.Size(15, 13)
		Me._Colori_101.TabIndex = 154
		Me._Colori_101.UseVisualStyleBackColor = False
		'
		'_Colori_102
		'
		Me._Colori_102.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(205, Byte), CType(137, Byte))
		Me._Colori_102.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_102.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_102, CType(102, Short))
		Me._Colori_102.Location = New System.Drawing.Point(35, 160)
		Me._Colori_102.Name = "_Colori_102"
		Me._Colori_102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_102.Size = New System.Drawing.Size(15, 13)
		Me._Colori_102.TabIndex = 153
		Me._Colori_102.UseVisualStyleBackColor = False
		'
		'_Colori_103
		'
		Me._Colori_103.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(168, Byte), CType(115, Byte))
		Me._Colori_103.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_103.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_103, CType(103, Short))
		Me._Colori_103.Location = New System.Drawing.Point(56, 160)
		Me._Colori_103.Name = "_Colori_103"
		Me._Colori_103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_103.Size = New System.Drawing.Size(15, 13)
		Me._Colori_103.TabIndex = 152
		Me._Colori_103.UseVisualStyleBackColor = False
		'
		'_Colori_104
		'
		Me._Colori_104.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(126, Byte), CType(89, Byte))
		Me._Colori_104.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_104.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_104, CType(104, Short))
		Me._Colori_104.Location = New System.Drawing.Point(74, 160)
		Me._Colori_104.Name = "_Colori_104"
		Me._Colori_104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_104.Size = New System.Drawing.Size(15, 13)
		Me._Colori_104.TabIndex = 151
		Me._Colori_104.UseVisualStyleBackColor = False
		'
		'_Colori_105
		'
		Me._Colori_105.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(255, Byte), CType(214, Byte))
		Me._Colori_105.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_105.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_105, CType(105, Short))
		Me._Colori_105.Location = New System.Drawing.Point(92, 160)
		Me._Colori_105.Name = "_Colori_105"
		Me._Colori_105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_105.Size = New System.Drawing.Size(15, 13)
		Me._Colori_105.TabIndex = 150
		Me._Colori_105.UseVisualStyleBackColor = False
		'
		'_Colori_106
		'
		Me._Colori_106.BackColor = System.Drawing.Color.FromArgb(CType(153, Byte), CType(230, Byte), CType(194, Byte))
		Me._Colori_106.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_106.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_106, CType(106, Short))
		Me._Colori_106.Location = New System.Drawing.Point(110, 160)
		Me._Colori_106.Name = "_Colori_106"
		Me._Colori_106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_106.Size = New System.Drawing.Size(15, 13)
		Me._Colori_106.TabIndex = 149
		Me._Colori_106.UseVisualStyleBackColor = False
		'
		'_Colori_107
		'
		Me._Colori_107.BackColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(205, Byte), CType(173, Byte))
		Me._Colori_107.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_107.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_107, CType(107, Short))
		Me._Colori_107.Location = New System.Drawing.Point(128, 160)
		Me._Colori_107.Name = "_Colori_107"
		Me._Colori_107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_107.Size = New System.Drawing.Size(15, 13)
		Me._Colori_107.TabIndex = 148
		Me._Colori_107.UseVisualStyleBackColor = False
		'
		'_Colori_108
		'
		Me._Colori_108.BackColor = System.Drawing.Color.FromArgb(CType(115, Byte), CType(168, Byte), CType(143, Byte))
		Me._Colori_108.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_108.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_108, CType(108, Short))
		Me._Colori_108.Location = New System.Drawing.Point(146, 160)
		Me._Colori_108.Name = "_Colori_108"
		Me._Colori_108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_108.Size = New System.Drawing.Size(15, 13)
		Me._Colori_108.TabIndex = 147
		Me._Colori_108.UseVisualStyleBackColor = False
		'
		'_Colori_109
		'
		Me._Colori_109.BackColor = System.Drawing.Color.FromArgb(CType(89, Byte), CType(126, Byte), CType(109, Byte))
		Me._Colori_109.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_109.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_109, CType(109, Short))
		Me._Colori_109.Location = New System.Drawing.Point(164, 160)
		Me._Colori_109.Name = "_Colori_109"
		Me._Colori_109.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_109.Size = New System.Drawing.Size(15, 13)
		Me._Colori_109.TabIndex = 146
		Me._Colori_109.UseVisualStyleBackColor = False
		'
		'_Colori_110
		'
		Me._Colori_110.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(255, Byte), CType(214, Byte))
		Me._Colori_110.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_110.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_110, CType(110, Short))
		Me._Colori_110.Location = New System.Drawing.Point(2, 176)
		Me._Colori_110.Name = "_Colori_110"
		Me._Colori_110.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_110.Size = New System.Drawing.Size(15, 13)
		Me._Colori_110.TabIndex = 144
		Me._Colori_110.UseVisualStyleBackColor = False
		'
		'_Colori_111
		'
		Me._Colori_111.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(230, Byte), CType(194, Byte))
		Me._Colori_111.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_111.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_111, CType(111, Short))
		Me._Colori_111.Location = New System.Drawing.Point(17, 176)
		Me._Colori_111.Name = "_Colori_111"
		Me._Colori_111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_111.Size = New System.Drawing.Size(15, 13)
		Me._Colori_111.TabIndex = 143
		Me._Colori_111.UseVisualStyleBackColor = False
		'
		'_Colori_112
		'
		Me._Colori_112.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(205, Byte), CType(173, Byte))
		Me._Colori_112.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_112.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_112, CType(112, Short))
		Me._Colori_112.Location = New System.Drawing.Point(35, 176)
		Me._Colori_112.Name = "_Colori_112"
		Me._Colori_112.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_112.Size = New System.Drawing.Size(15, 13)
		Me._Colori_112.TabIndex = 142
		Me._Colori_112.UseVisualStyleBackColor = False
		'
		'_Colori_113
		'
		Me._Colori_113.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(168, Byte), CType(143, Byte))
		Me._Colori_113.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_113.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_113, CType(113, Short))
		Me._Colori_113.Location = New System.Drawing.Point(56, 176)
		Me._Colori_113.Name = "_Colori_113"
		Me._Colori_113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_113.Size = New System.Drawing.Size(15, 13)
		Me._Colori_113.TabIndex = 141
		Me._Colori_113.UseVisualStyleBackColor = False
		'
		'_Colori_114
		'
		Me._Colori_114.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(126, Byte), CType(109, Byte))
		Me._Colori_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_114.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_114, CType(114, Short))
		Me._Colori_114.Location = New System.Drawing.Point(74, 176)
		Me._Colori_114.Name = "_Colori_114"
		Me._Colori_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_114.Size = New System.Drawing.Size(15, 13)
		Me._Colori_114.TabIndex = 140
		Me._Colori_114.UseVisualStyleBackColor = False
		'
		'_Colori_115
		'
		Me._Colori_115.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(255, Byte), CType(235, Byte))
		Me._Colori_115.Cursor = System.Windows.Forms.Cursors.Default
		Me._Colori_115.ForeColor = System.Drawing.SystemColors.ControlText
		Colori.SetIndex(Me._Colori_115, CType(115, Short))
		Me._Colori_115.Location = New System.Drawing.Point(92, 176)
		Me._Colori_115.Name = "_Colori_115"
		Me._Colori_115.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Colori_115.Size = New System.Drawing.Size(15, 13)
		Me._Colori_115.TabIndex = 139
		Me._Colori_115.UseVisualStyleBackColor = False
	End Sub
#End Region 
End Class
