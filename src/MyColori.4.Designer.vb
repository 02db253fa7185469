Partial Friend Class MyColori
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.Crea = New System.Windows.Forms.ToolStripMenuItem
        Me.NoteApplicazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog
        Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me._Picture2_1 = New System.Windows.Forms.Panel
        Me._Colori_240 = New System.Windows.Forms.Button
        Me._Colori_0 = New System.Windows.Forms.Button
        Me._Colori_1 = New System.Windows.Forms.Button
        Me._Colori_2 = New System.Windows.Forms.Button
        Me._Colori_3 = New System.Windows.Forms.Button
        Me._Colori_4 = New System.Windows.Forms.Button
        Me._Colori_5 = New System.Windows.Forms.Button
        Me._Colori_6 = New System.Windows.Forms.Button
        Me._Colori_7 = New System.Windows.Forms.Button
        Me._Colori_8 = New System.Windows.Forms.Button
        Me._Colori_9 = New System.Windows.Forms.Button
        Me._Colori_10 = New System.Windows.Forms.Button
        Me._Colori_11 = New System.Windows.Forms.Button
        Me._Colori_12 = New System.Windows.Forms.Button
        Me._Colori_13 = New System.Windows.Forms.Button
        Me._Colori_14 = New System.Windows.Forms.Button
        Me._Colori_15 = New System.Windows.Forms.Button
        Me._Colori_16 = New System.Windows.Forms.Button
        Me._Colori_17 = New System.Windows.Forms.Button
        Me._Colori_18 = New System.Windows.Forms.Button
        Me._Colori_19 = New System.Windows.Forms.Button
        Me._Colori_20 = New System.Windows.Forms.Button
        Me._Colori_21 = New System.Windows.Forms.Button
        Me._Colori_22 = New System.Windows.Forms.Button
        Me._Colori_23 = New System.Windows.Forms.Button
        Me._Colori_24 = New System.Windows.Forms.Button
        Me._Colori_25 = New System.Windows.Forms.Button
        Me._Colori_26 = New System.Windows.Forms.Button
        Me._Colori_27 = New System.Windows.Forms.Button
        Me._Colori_28 = New System.Windows.Forms.Button
        Me._Colori_29 = New System.Windows.Forms.Button
        Me._Colori_30 = New System.Windows.Forms.Button
        Me._Colori_31 = New System.Windows.Forms.Button
        Me._Colori_32 = New System.Windows.Forms.Button
        Me._Colori_33 = New System.Windows.Forms.Button
        Me._Colori_34 = New System.Windows.Forms.Button
        Me._Colori_35 = New System.Windows.Forms.Button
        Me._Colori_36 = New System.Windows.Forms.Button
        Me._Colori_37 = New System.Windows.Forms.Button
        Me._Colori_38 = New System.Windows.Forms.Button
        Me._Colori_39 = New System.Windows.Forms.Button
        Me._Colori_40 = New System.Windows.Forms.Button
        Me._Colori_41 = New System.Windows.Forms.Button
        Me._Colori_42 = New System.Windows.Forms.Button
        Me._Colori_43 = New System.Windows.Forms.Button
        Me._Colori_44 = New System.Windows.Forms.Button
        Me._Colori_45 = New System.Windows.Forms.Button
        Me._Colori_46 = New System.Windows.Forms.Button
        Me._Colori_47 = New System.Windows.Forms.Button
        Me._Colori_48 = New System.Windows.Forms.Button
        Me._Colori_49 = New System.Windows.Forms.Button
        Me._Colori_50 = New System.Windows.Forms.Button
        Me._Colori_51 = New System.Windows.Forms.Button
        Me._Colori_52 = New System.Windows.Forms.Button
        Me._Colori_53 = New System.Windows.Forms.Button
        Me._Colori_54 = New System.Windows.Forms.Button
        Me._Colori_55 = New System.Windows.Forms.Button
        Me._Colori_56 = New System.Windows.Forms.Button
        Me._Colori_57 = New System.Windows.Forms.Button
        Me._Colori_58 = New System.Windows.Forms.Button
        Me._Colori_59 = New System.Windows.Forms.Button
        Me._Colori_60 = New System.Windows.Forms.Button
        Me._Colori_61 = New System.Windows.Forms.Button
        Me._Colori_62 = New System.Windows.Forms.Button
        Me._Colori_63 = New System.Windows.Forms.Button
        Me._Colori_64 = New System.Windows.Forms.Button
        Me._Colori_65 = New System.Windows.Forms.Button
        Me._Colori_66 = New System.Windows.Forms.Button
        Me._Colori_67 = New System.Windows.Forms.Button
        Me._Colori_68 = New System.Windows.Forms.Button
        Me._Colori_69 = New System.Windows.Forms.Button
        Me._Colori_70 = New System.Windows.Forms.Button
        Me._Colori_71 = New System.Windows.Forms.Button
        Me._Colori_72 = New System.Windows.Forms.Button
        Me._Colori_73 = New System.Windows.Forms.Button
        Me._Colori_74 = New System.Windows.Forms.Button
        Me._Colori_75 = New System.Windows.Forms.Button
        Me._Colori_76 = New System.Windows.Forms.Button
        Me._Colori_77 = New System.Windows.Forms.Button
        Me._Colori_78 = New System.Windows.Forms.Button
        Me._Colori_79 = New System.Windows.Forms.Button
        Me._Colori_80 = New System.Windows.Forms.Button
        Me._Colori_81 = New System.Windows.Forms.Button
        Me._Colori_82 = New System.Windows.Forms.Button
        Me._Colori_83 = New System.Windows.Forms.Button
        Me._Colori_84 = New System.Windows.Forms.Button
        Me._Colori_85 = New System.Windows.Forms.Button
        Me._Colori_86 = New System.Windows.Forms.Button
        Me._Colori_87 = New System.Windows.Forms.Button
        Me._Colori_88 = New System.Windows.Forms.Button
        Me._Colori_89 = New System.Windows.Forms.Button
        Me._Colori_90 = New System.Windows.Forms.Button
        Me._Colori_91 = New System.Windows.Forms.Button
        Me._Colori_92 = New System.Windows.Forms.Button
        Me._Colori_93 = New System.Windows.Forms.Button
        Me._Colori_94 = New System.Windows.Forms.Button
        Me._Colori_95 = New System.Windows.Forms.Button
        Me._Colori_96 = New System.Windows.Forms.Button
        Me._Colori_97 = New System.Windows.Forms.Button
        Me._Colori_98 = New System.Windows.Forms.Button
        Me._Colori_99 = New System.Windows.Forms.Button
        Me._Colori_100 = New System.Windows.Forms.Button
        Me._Colori_101 = New System.Windows.Forms.Button
        Me._Colori_102 = New System.Windows.Forms.Button
        Me._Colori_103 = New System.Windows.Forms.Button
        Me._Colori_104 = New System.Windows.Forms.Button
        Me._Colori_105 = New System.Windows.Forms.Button
        Me._Colori_106 = New System.Windows.Forms.Button
        Me._Colori_107 = New System.Windows.Forms.Button
        Me._Colori_108 = New System.Windows.Forms.Button
        Me._Colori_109 = New System.Windows.Forms.Button
        Me._Colori_110 = New System.Windows.Forms.Button
        Me._Colori_111 = New System.Windows.Forms.Button
        Me._Colori_112 = New System.Windows.Forms.Button
        Me._Colori_113 = New System.Windows.Forms.Button
        Me._Colori_114 = New System.Windows.Forms.Button
        Me._Colori_115 = New System.Windows.Forms.Button
        Me._Colori_116 = New System.Windows.Forms.Button
        Me._Colori_117 = New System.Windows.Forms.Button
        Me._Colori_118 = New System.Windows.Forms.Button
        Me._Colori_119 = New System.Windows.Forms.Button
        Me._Colori_120 = New System.Windows.Forms.Button
        Me._Colori_121 = New System.Windows.Forms.Button
        Me._Colori_122 = New System.Windows.Forms.Button
        Me._Colori_123 = New System.Windows.Forms.Button
        Me._Colori_124 = New System.Windows.Forms.Button
        Me._Colori_125 = New System.Windows.Forms.Button
        Me._Colori_126 = New System.Windows.Forms.Button
        Me._Colori_127 = New System.Windows.Forms.Button
        Me._Colori_128 = New System.Windows.Forms.Button
        Me._Colori_129 = New System.Windows.Forms.Button
        Me._Colori_130 = New System.Windows.Forms.Button
        Me._Colori_131 = New System.Windows.Forms.Button
        Me._Colori_132 = New System.Windows.Forms.Button
        Me._Colori_133 = New System.Windows.Forms.Button
        Me._Colori_134 = New System.Windows.Forms.Button
        Me._Colori_135 = New System.Windows.Forms.Button
        Me._Colori_136 = New System.Windows.Forms.Button
        Me._Colori_137 = New System.Windows.Forms.Button
        Me._Colori_138 = New System.Windows.Forms.Button
        Me._Colori_139 = New System.Windows.Forms.Button
        Me._Colori_140 = New System.Windows.Forms.Button
        Me._Colori_141 = New System.Windows.Forms.Button
        Me._Colori_142 = New System.Windows.Forms.Button
        Me._Colori_143 = New System.Windows.Forms.Button
        Me._Colori_144 = New System.Windows.Forms.Button
        Me._Colori_145 = New System.Windows.Forms.Button
        Me._Colori_146 = New System.Windows.Forms.Button
        Me._Colori_147 = New System.Windows.Forms.Button
        Me._Colori_148 = New System.Windows.Forms.Button
        Me._Colori_149 = New System.Windows.Forms.Button
        Me._Colori_150 = New System.Windows.Forms.Button
        Me._Colori_151 = New System.Windows.Forms.Button
        Me._Colori_152 = New System.Windows.Forms.Button
        Me._Colori_153 = New System.Windows.Forms.Button
        Me._Colori_154 = New System.Windows.Forms.Button
        Me._Colori_155 = New System.Windows.Forms.Button
        Me._Colori_156 = New System.Windows.Forms.Button
        Me._Colori_157 = New System.Windows.Forms.Button
        Me._Colori_158 = New System.Windows.Forms.Button
        Me._Colori_159 = New System.Windows.Forms.Button
        Me._Colori_160 = New System.Windows.Forms.Button
        Me._Colori_161 = New System.Windows.Forms.Button
        Me._Colori_162 = New System.Windows.Forms.Button
        Me._Colori_163 = New System.Windows.Forms.Button
        Me._Colori_164 = New System.Windows.Forms.Button
        Me._Colori_165 = New System.Windows.Forms.Button
        Me._Colori_166 = New System.Windows.Forms.Button
        Me._Colori_167 = New System.Windows.Forms.Button
        Me._Colori_168 = New System.Windows.Forms.Button
        Me._Colori_169 = New System.Windows.Forms.Button
        Me._Colori_170 = New System.Windows.Forms.Button
        Me._Colori_171 = New System.Windows.Forms.Button
        Me._Colori_172 = New System.Windows.Forms.Button
        Me._Colori_173 = New System.Windows.Forms.Button
        Me._Colori_174 = New System.Windows.Forms.Button
        Me._Colori_175 = New System.Windows.Forms.Button
        Me._Colori_176 = New System.Windows.Forms.Button
        Me._Colori_177 = New System.Windows.Forms.Button
        Me._Colori_178 = New System.Windows.Forms.Button
        Me._Colori_179 = New System.Windows.Forms.Button
        Me._Colori_180 = New System.Windows.Forms.Button
        Me._Colori_181 = New System.Windows.Forms.Button
        Me._Colori_182 = New System.Windows.Forms.Button
        Me._Colori_183 = New System.Windows.Forms.Button
        Me._Colori_184 = New System.Windows.Forms.Button
        Me._Colori_185 = New System.Windows.Forms.Button
        Me._Colori_186 = New System.Windows.Forms.Button
        Me._Colori_187 = New System.Windows.Forms.Button
        Me._Colori_188 = New System.Windows.Forms.Button
        Me._Colori_189 = New System.Windows.Forms.Button
        Me._Colori_190 = New System.Windows.Forms.Button
        Me._Colori_191 = New System.Windows.Forms.Button
        Me._Colori_192 = New System.Windows.Forms.Button
        Me._Colori_193 = New System.Windows.Forms.Button
        Me._Colori_194 = New System.Windows.Forms.Button
        Me._Colori_195 = New System.Windows.Forms.Button
        Me._Colori_196 = New System.Windows.Forms.Button
        Me._Colori_197 = New System.Windows.Forms.Button
        Me._Colori_198 = New System.Windows.Forms.Button
        Me._Colori_199 = New System.Windows.Forms.Button
        Me._Colori_200 = New System.Windows.Forms.Button
        Me._Colori_201 = New System.Windows.Forms.Button
        Me._Colori_202 = New System.Windows.Forms.Button
        Me._Colori_203 = New System.Windows.Forms.Button
        Me._Colori_204 = New System.Windows.Forms.Button
        Me._Colori_205 = New System.Windows.Forms.Button
        Me._Colori_206 = New System.Windows.Forms.Button
        Me._Colori_207 = New System.Windows.Forms.Button
        Me._Colori_208 = New System.Windows.Forms.Button
        Me._Colori_209 = New System.Windows.Forms.Button
        Me._Colori_210 = New System.Windows.Forms.Button
        Me._Colori_211 = New System.Windows.Forms.Button
        Me._Colori_212 = New System.Windows.Forms.Button
        Me._Colori_213 = New System.Windows.Forms.Button
        Me._Colori_214 = New System.Windows.Forms.Button
        Me._Colori_215 = New System.Windows.Forms.Button
        Me._Colori_216 = New System.Windows.Forms.Button
        Me._Colori_217 = New System.Windows.Forms.Button
        Me._Colori_218 = New System.Windows.Forms.Button
        Me._Colori_219 = New System.Windows.Forms.Button
        Me._Colori_220 = New System.Windows.Forms.Button
        Me._Colori_221 = New System.Windows.Forms.Button
        Me._Colori_222 = New System.Windows.Forms.Button
        Me._Colori_223 = New System.Windows.Forms.Button
        Me._Colori_224 = New System.Windows.Forms.Button
        Me._Colori_225 = New System.Windows.Forms.Button
        Me._Colori_226 = New System.Windows.Forms.Button
        Me._Colori_227 = New System.Windows.Forms.Button
        Me._Colori_228 = New System.Windows.Forms.Button
        Me._Colori_229 = New System.Windows.Forms.Button
        Me._Colori_230 = New System.Windows.Forms.Button
        Me._Colori_231 = New System.Windows.Forms.Button
        Me._Colori_232 = New System.Windows.Forms.Button
        Me._Colori_233 = New System.Windows.Forms.Button
        Me._Colori_234 = New System.Windows.Forms.Button
        Me._Colori_235 = New System.Windows.Forms.Button
        Me._Colori_236 = New System.Windows.Forms.Button
        Me._Colori_237 = New System.Windows.Forms.Button
        Me._Colori_238 = New System.Windows.Forms.Button
        Me._Colori_239 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Colori = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Grigio = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Picture2 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.ColoriPuntaMouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainMenu1.SuspendLayout()
        Me._Picture2_1.SuspendLayout()
        CType(Me.Colori, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grigio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Crea, Me.NoteApplicazioneToolStripMenuItem, Me.ColoriPuntaMouseToolStripMenuItem})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(616, 25)
        Me.MainMenu1.TabIndex = 294
        '
        'Crea
        '
        Me.Crea.Name = "Crea"
        Me.Crea.Size = New System.Drawing.Size(149, 21)
        Me.Crea.Text = "Pagina HTML Colori"
        '
        'NoteApplicazioneToolStripMenuItem
        '
        Me.NoteApplicazioneToolStripMenuItem.Name = "NoteApplicazioneToolStripMenuItem"
        Me.NoteApplicazioneToolStripMenuItem.Size = New System.Drawing.Size(139, 21)
        Me.NoteApplicazioneToolStripMenuItem.Text = "Note Applicazione"
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(271, 400)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(95, 31)
        Me.Command2.TabIndex = 277
        Me.Command2.Text = "Chiudi"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Enabled = False
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(393, 400)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(211, 31)
        Me.Command1.TabIndex = 276
        Me.Command1.Text = "Scrivi LOG e salva"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_Picture2_1
        '
        Me._Picture2_1.BackColor = System.Drawing.Color.White
        Me._Picture2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture2_1.Controls.Add(Me._Colori_240)
        Me._Picture2_1.Controls.Add(Me._Colori_0)
        Me._Picture2_1.Controls.Add(Me._Colori_1)
        Me._Picture2_1.Controls.Add(Me._Colori_2)
        Me._Picture2_1.Controls.Add(Me._Colori_3)
        Me._Picture2_1.Controls.Add(Me._Colori_4)
        Me._Picture2_1.Controls.Add(Me._Colori_5)
        Me._Picture2_1.Controls.Add(Me._Colori_6)
        Me._Picture2_1.Controls.Add(Me._Colori_7)
        Me._Picture2_1.Controls.Add(Me._Colori_8)
        Me._Picture2_1.Controls.Add(Me._Colori_9)
        Me._Picture2_1.Controls.Add(Me._Colori_10)
        Me._Picture2_1.Controls.Add(Me._Colori_11)
        Me._Picture2_1.Controls.Add(Me._Colori_12)
        Me._Picture2_1.Controls.Add(Me._Colori_13)
        Me._Picture2_1.Controls.Add(Me._Colori_14)
        Me._Picture2_1.Controls.Add(Me._Colori_15)
        Me._Picture2_1.Controls.Add(Me._Colori_16)
        Me._Picture2_1.Controls.Add(Me._Colori_17)
        Me._Picture2_1.Controls.Add(Me._Colori_18)
        Me._Picture2_1.Controls.Add(Me._Colori_19)
        Me._Picture2_1.Controls.Add(Me._Colori_20)
        Me._Picture2_1.Controls.Add(Me._Colori_21)
        Me._Picture2_1.Controls.Add(Me._Colori_22)
        Me._Picture2_1.Controls.Add(Me._Colori_23)
        Me._Picture2_1.Controls.Add(Me._Colori_24)
        Me._Picture2_1.Controls.Add(Me._Colori_25)
        Me._Picture2_1.Controls.Add(Me._Colori_26)
        Me._Picture2_1.Controls.Add(Me._Colori_27)
        Me._Picture2_1.Controls.Add(Me._Colori_28)
        Me._Picture2_1.Controls.Add(Me._Colori_29)
        Me._Picture2_1.Controls.Add(Me._Colori_30)
        Me._Picture2_1.Controls.Add(Me._Colori_31)
        Me._Picture2_1.Controls.Add(Me._Colori_32)
        Me._Picture2_1.Controls.Add(Me._Colori_33)
        Me._Picture2_1.Controls.Add(Me._Colori_34)
        Me._Picture2_1.Controls.Add(Me._Colori_35)
        Me._Picture2_1.Controls.Add(Me._Colori_36)
        Me._Picture2_1.Controls.Add(Me._Colori_37)
        Me._Picture2_1.Controls.Add(Me._Colori_38)
        Me._Picture2_1.Controls.Add(Me._Colori_39)
        Me._Picture2_1.Controls.Add(Me._Colori_40)
        Me._Picture2_1.Controls.Add(Me._Colori_41)
        Me._Picture2_1.Controls.Add(Me._Colori_42)
        Me._Picture2_1.Controls.Add(Me._Colori_43)
        Me._Picture2_1.Controls.Add(Me._Colori_44)
        Me._Picture2_1.Controls.Add(Me._Colori_45)
        Me._Picture2_1.Controls.Add(Me._Colori_46)
        Me._Picture2_1.Controls.Add(Me._Colori_47)
        Me._Picture2_1.Controls.Add(Me._Colori_48)
        Me._Picture2_1.Controls.Add(Me._Colori_49)
        Me._Picture2_1.Controls.Add(Me._Colori_50)
        Me._Picture2_1.Controls.Add(Me._Colori_51)
        Me._Picture2_1.Controls.Add(Me._Colori_52)
        Me._Picture2_1.Controls.Add(Me._Colori_53)
        Me._Picture2_1.Controls.Add(Me._Colori_54)
        Me._Picture2_1.Controls.Add(Me._Colori_55)
        Me._Picture2_1.Controls.Add(Me._Colori_56)
        Me._Picture2_1.Controls.Add(Me._Colori_57)
        Me._Picture2_1.Controls.Add(Me._Colori_58)
        Me._Picture2_1.Controls.Add(Me._Colori_59)
        Me._Picture2_1.Controls.Add(Me._Colori_60)
        Me._Picture2_1.Controls.Add(Me._Colori_61)
        Me._Picture2_1.Controls.Add(Me._Colori_62)
        Me._Picture2_1.Controls.Add(Me._Colori_63)
        Me._Picture2_1.Controls.Add(Me._Colori_64)
        Me._Picture2_1.Controls.Add(Me._Colori_65)
        Me._Picture2_1.Controls.Add(Me._Colori_66)
        Me._Picture2_1.Controls.Add(Me._Colori_67)
        Me._Picture2_1.Controls.Add(Me._Colori_68)
        Me._Picture2_1.Controls.Add(Me._Colori_69)
        Me._Picture2_1.Controls.Add(Me._Colori_70)
        Me._Picture2_1.Controls.Add(Me._Colori_71)
        Me._Picture2_1.Controls.Add(Me._Colori_72)
        Me._Picture2_1.Controls.Add(Me._Colori_73)
        Me._Picture2_1.Controls.Add(Me._Colori_74)
        Me._Picture2_1.Controls.Add(Me._Colori_75)
        Me._Picture2_1.Controls.Add(Me._Colori_76)
        Me._Picture2_1.Controls.Add(Me._Colori_77)
        Me._Picture2_1.Controls.Add(Me._Colori_78)
        Me._Picture2_1.Controls.Add(Me._Colori_79)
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
        Me._Picture2_1.Controls.Add(Me.Label2)
        Me._Picture2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture2.SetIndex(Me._Picture2_1, CType(1, Short))
        Me._Picture2_1.Location = New System.Drawing.Point(12, 46)
        Me._Picture2_1.Name = "_Picture2_1"
        Me._Picture2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture2_1.Size = New System.Drawing.Size(249, 376)
        Me._Picture2_1.TabIndex = 0
        Me._Picture2_1.TabStop = True
        '
        '_Colori_240
        '
        Me._Colori_240.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Colori_240.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_240, CType(240, Short))
        Me._Colori_240.Location = New System.Drawing.Point(196, 8)
        Me._Colori_240.Name = "_Colori_240"
        Me._Colori_240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_240.Size = New System.Drawing.Size(35, 16)
        Me._Colori_240.TabIndex = 267
        Me._Colori_240.UseVisualStyleBackColor = False
        '
        '_Colori_0
        '
        Me._Colori_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_0, CType(0, Short))
        Me._Colori_0.Location = New System.Drawing.Point(1, 0)
        Me._Colori_0.Name = "_Colori_0"
        Me._Colori_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_0.Size = New System.Drawing.Size(15, 13)
        Me._Colori_0.TabIndex = 265
        Me._Colori_0.Tag = "245"
        Me._Colori_0.UseVisualStyleBackColor = False
        '
        '_Colori_1
        '
        Me._Colori_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_1, CType(1, Short))
        Me._Colori_1.Location = New System.Drawing.Point(17, 0)
        Me._Colori_1.Name = "_Colori_1"
        Me._Colori_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_1.Size = New System.Drawing.Size(15, 13)
        Me._Colori_1.TabIndex = 264
        Me._Colori_1.UseVisualStyleBackColor = False
        '
        '_Colori_2
        '
        Me._Colori_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_2, CType(2, Short))
        Me._Colori_2.Location = New System.Drawing.Point(35, 0)
        Me._Colori_2.Name = "_Colori_2"
        Me._Colori_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_2.Size = New System.Drawing.Size(15, 13)
        Me._Colori_2.TabIndex = 263
        Me._Colori_2.UseVisualStyleBackColor = False
        '
        '_Colori_3
        '
        Me._Colori_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_3, CType(3, Short))
        Me._Colori_3.Location = New System.Drawing.Point(56, 0)
        Me._Colori_3.Name = "_Colori_3"
        Me._Colori_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_3.Size = New System.Drawing.Size(15, 13)
        Me._Colori_3.TabIndex = 262
        Me._Colori_3.UseVisualStyleBackColor = False
        '
        '_Colori_4
        '
        Me._Colori_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_4, CType(4, Short))
        Me._Colori_4.Location = New System.Drawing.Point(74, 0)
        Me._Colori_4.Name = "_Colori_4"
        Me._Colori_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_4.Size = New System.Drawing.Size(15, 13)
        Me._Colori_4.TabIndex = 261
        Me._Colori_4.UseVisualStyleBackColor = False
        '
        '_Colori_5
        '
        Me._Colori_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_5, CType(5, Short))
        Me._Colori_5.Location = New System.Drawing.Point(92, 0)
        Me._Colori_5.Name = "_Colori_5"
        Me._Colori_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_5.Size = New System.Drawing.Size(15, 13)
        Me._Colori_5.TabIndex = 260
        Me._Colori_5.UseVisualStyleBackColor = False
        '
        '_Colori_6
        '
        Me._Colori_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_6, CType(6, Short))
        Me._Colori_6.Location = New System.Drawing.Point(110, 0)
        Me._Colori_6.Name = "_Colori_6"
        Me._Colori_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_6.Size = New System.Drawing.Size(15, 13)
        Me._Colori_6.TabIndex = 259
        Me._Colori_6.UseVisualStyleBackColor = False
        '
        '_Colori_7
        '
        Me._Colori_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_7, CType(7, Short))
        Me._Colori_7.Location = New System.Drawing.Point(128, 0)
        Me._Colori_7.Name = "_Colori_7"
        Me._Colori_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_7.Size = New System.Drawing.Size(15, 13)
        Me._Colori_7.TabIndex = 258
        Me._Colori_7.UseVisualStyleBackColor = False
        '
        '_Colori_8
        '
        Me._Colori_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_8, CType(8, Short))
        Me._Colori_8.Location = New System.Drawing.Point(146, 0)
        Me._Colori_8.Name = "_Colori_8"
        Me._Colori_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_8.Size = New System.Drawing.Size(15, 13)
        Me._Colori_8.TabIndex = 257
        Me._Colori_8.UseVisualStyleBackColor = False
        '
        '_Colori_9
        '
        Me._Colori_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_9, CType(9, Short))
        Me._Colori_9.Location = New System.Drawing.Point(164, 0)
        Me._Colori_9.Name = "_Colori_9"
        Me._Colori_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_9.Size = New System.Drawing.Size(15, 13)
        Me._Colori_9.TabIndex = 256
        Me._Colori_9.UseVisualStyleBackColor = False
        '
        '_Colori_10
        '
        Me._Colori_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_10, CType(10, Short))
        Me._Colori_10.Location = New System.Drawing.Point(2, 16)
        Me._Colori_10.Name = "_Colori_10"
        Me._Colori_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_10.Size = New System.Drawing.Size(15, 13)
        Me._Colori_10.TabIndex = 254
        Me._Colori_10.UseVisualStyleBackColor = False
        '
        '_Colori_11
        '
        Me._Colori_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_11, CType(11, Short))
        Me._Colori_11.Location = New System.Drawing.Point(17, 16)
        Me._Colori_11.Name = "_Colori_11"
        Me._Colori_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_11.Size = New System.Drawing.Size(15, 13)
        Me._Colori_11.TabIndex = 253
        Me._Colori_11.UseVisualStyleBackColor = False
        '
        '_Colori_12
        '
        Me._Colori_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_12, CType(12, Short))
        Me._Colori_12.Location = New System.Drawing.Point(35, 16)
        Me._Colori_12.Name = "_Colori_12"
        Me._Colori_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_12.Size = New System.Drawing.Size(15, 13)
        Me._Colori_12.TabIndex = 252
        Me._Colori_12.UseVisualStyleBackColor = False
        '
        '_Colori_13
        '
        Me._Colori_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_13, CType(13, Short))
        Me._Colori_13.Location = New System.Drawing.Point(56, 16)
        Me._Colori_13.Name = "_Colori_13"
        Me._Colori_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_13.Size = New System.Drawing.Size(15, 13)
        Me._Colori_13.TabIndex = 251
        Me._Colori_13.UseVisualStyleBackColor = False
        '
        '_Colori_14
        '
        Me._Colori_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_14, CType(14, Short))
        Me._Colori_14.Location = New System.Drawing.Point(74, 16)
        Me._Colori_14.Name = "_Colori_14"
        Me._Colori_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_14.Size = New System.Drawing.Size(15, 13)
        Me._Colori_14.TabIndex = 250
        Me._Colori_14.UseVisualStyleBackColor = False
        '
        '_Colori_15
        '
        Me._Colori_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_15, CType(15, Short))
        Me._Colori_15.Location = New System.Drawing.Point(92, 16)
        Me._Colori_15.Name = "_Colori_15"
        Me._Colori_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_15.Size = New System.Drawing.Size(15, 13)
        Me._Colori_15.TabIndex = 249
        Me._Colori_15.UseVisualStyleBackColor = False
        '
        '_Colori_16
        '
        Me._Colori_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_16, CType(16, Short))
        Me._Colori_16.Location = New System.Drawing.Point(110, 16)
        Me._Colori_16.Name = "_Colori_16"
        Me._Colori_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_16.Size = New System.Drawing.Size(15, 13)
        Me._Colori_16.TabIndex = 248
        Me._Colori_16.UseVisualStyleBackColor = False
        '
        '_Colori_17
        '
        Me._Colori_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(137, Byte), Integer))
        Me._Colori_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_17, CType(17, Short))
        Me._Colori_17.Location = New System.Drawing.Point(128, 16)
        Me._Colori_17.Name = "_Colori_17"
        Me._Colori_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_17.Size = New System.Drawing.Size(15, 13)
        Me._Colori_17.TabIndex = 247
        Me._Colori_17.UseVisualStyleBackColor = False
        '
        '_Colori_18
        '
        Me._Colori_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_18, CType(18, Short))
        Me._Colori_18.Location = New System.Drawing.Point(146, 16)
        Me._Colori_18.Name = "_Colori_18"
        Me._Colori_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_18.Size = New System.Drawing.Size(15, 13)
        Me._Colori_18.TabIndex = 246
        Me._Colori_18.UseVisualStyleBackColor = False
        '
        '_Colori_19
        '
        Me._Colori_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_19, CType(19, Short))
        Me._Colori_19.Location = New System.Drawing.Point(164, 16)
        Me._Colori_19.Name = "_Colori_19"
        Me._Colori_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_19.Size = New System.Drawing.Size(15, 13)
        Me._Colori_19.TabIndex = 245
        Me._Colori_19.UseVisualStyleBackColor = False
        '
        '_Colori_20
        '
        Me._Colori_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_20, CType(20, Short))
        Me._Colori_20.Location = New System.Drawing.Point(2, 32)
        Me._Colori_20.Name = "_Colori_20"
        Me._Colori_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_20.Size = New System.Drawing.Size(15, 13)
        Me._Colori_20.TabIndex = 243
        Me._Colori_20.UseVisualStyleBackColor = False
        '
        '_Colori_21
        '
        Me._Colori_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_21, CType(21, Short))
        Me._Colori_21.Location = New System.Drawing.Point(17, 32)
        Me._Colori_21.Name = "_Colori_21"
        Me._Colori_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_21.Size = New System.Drawing.Size(15, 13)
        Me._Colori_21.TabIndex = 242
        Me._Colori_21.UseVisualStyleBackColor = False
        '
        '_Colori_22
        '
        Me._Colori_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_22, CType(22, Short))
        Me._Colori_22.Location = New System.Drawing.Point(35, 32)
        Me._Colori_22.Name = "_Colori_22"
        Me._Colori_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_22.Size = New System.Drawing.Size(15, 13)
        Me._Colori_22.TabIndex = 241
        Me._Colori_22.UseVisualStyleBackColor = False
        '
        '_Colori_23
        '
        Me._Colori_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_23.Cursor = System.Windows.Forms.Cursors.Default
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
        Me._Colori_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_29, CType(29, Short))
        Me._Colori_29.Location = New System.Drawing.Point(164, 32)
        Me._Colori_29.Name = "_Colori_29"
        Me._Colori_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_29.Size = New System.Drawing.Size(15, 13)
        Me._Colori_29.TabIndex = 234
        Me._Colori_29.UseVisualStyleBackColor = False
        '
        '_Colori_30
        '
        Me._Colori_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_30, CType(30, Short))
        Me._Colori_30.Location = New System.Drawing.Point(2, 48)
        Me._Colori_30.Name = "_Colori_30"
        Me._Colori_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_30.Size = New System.Drawing.Size(15, 13)
        Me._Colori_30.TabIndex = 232
        Me._Colori_30.UseVisualStyleBackColor = False
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
	End Sub
#End Region
End Class
