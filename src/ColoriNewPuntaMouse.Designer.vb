Partial Class ColoriNewPuntaMouse
    Inherits System.Windows.Forms.Form
#Region "Codice generato da Progettazione Windows Form"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ColoriNewPuntaMouse))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button13 = New System.Windows.Forms.Button
        Me._Colori_1 = New System.Windows.Forms.Button
        Me._Colori_2 = New System.Windows.Forms.Button
        Me._Colori_0 = New System.Windows.Forms.Button
        Me._ColoriRGB_2 = New System.Windows.Forms.PictureBox
        Me._ColoriRGB_1 = New System.Windows.Forms.PictureBox
        Me._ColoriRGB_0 = New System.Windows.Forms.PictureBox
        Me.Tempo = New System.Windows.Forms.Timer(Me.components)
        Me.ColorePixel = New System.Windows.Forms.PictureBox
        Me.Colore = New System.Windows.Forms.Label
        Me._NumeriRGB_2 = New System.Windows.Forms.Label
        Me._NumeriRGB_1 = New System.Windows.Forms.Label
        Me._NumeriRGB_0 = New System.Windows.Forms.Label
        Me.ColoriRGB = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.NumeriRGB = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.ButtonUscita = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me._Colori_4 = New System.Windows.Forms.Button
        Me.ButtonAnnulla = New System.Windows.Forms.Button
        Me._Colori_3 = New System.Windows.Forms.Button
        Me._Colori_5 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._Colori_6 = New System.Windows.Forms.Button
        Me._Colori_7 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me._Colori_8 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Colori_9 = New System.Windows.Forms.Button
        Me._Grigio_0 = New System.Windows.Forms.Button
        Me.PictureBoxArray1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me._Colori_10 = New System.Windows.Forms.Button
        Me._Colori_11 = New System.Windows.Forms.Button
        Me._Colori_12 = New System.Windows.Forms.Button
        Me.LabelArray1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me._Colori_13 = New System.Windows.Forms.Button
        Me._Colori_14 = New System.Windows.Forms.Button
        Me._Colori_15 = New System.Windows.Forms.Button
        Me._Colori_16 = New System.Windows.Forms.Button
        Me._Colori_17 = New System.Windows.Forms.Button
        Me._Colori_19 = New System.Windows.Forms.Button
        Me._Colori_18 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me._Grigio_1 = New System.Windows.Forms.Button
        Me._Colori_20 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me._Colori_21 = New System.Windows.Forms.Button
        Me._Colori_22 = New System.Windows.Forms.Button
        Me.Picture2 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me._Picture2_1 = New System.Windows.Forms.Panel
        Me._Colori_23 = New System.Windows.Forms.Button
        Me._Colori_24 = New System.Windows.Forms.Button
        Me._Colori_25 = New System.Windows.Forms.Button
        Me._Colori_26 = New System.Windows.Forms.Button
        Me._Colori_27 = New System.Windows.Forms.Button
        Me._Colori_28 = New System.Windows.Forms.Button
        Me._Colori_29 = New System.Windows.Forms.Button
        Me._Grigio_2 = New System.Windows.Forms.Button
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
        Me._Grigio_3 = New System.Windows.Forms.Button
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
        Me._Grigio_4 = New System.Windows.Forms.Button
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
        Me._Grigio_5 = New System.Windows.Forms.Button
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
        Me._Grigio_6 = New System.Windows.Forms.Button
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
        Me._Grigio_7 = New System.Windows.Forms.Button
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
        Me._Grigio_8 = New System.Windows.Forms.Button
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
        Me._Grigio_9 = New System.Windows.Forms.Button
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
        Me._Grigio_10 = New System.Windows.Forms.Button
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
        Me._Grigio_11 = New System.Windows.Forms.Button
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
        Me._Grigio_12 = New System.Windows.Forms.Button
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
        Me._Grigio_13 = New System.Windows.Forms.Button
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
        Me._Grigio_14 = New System.Windows.Forms.Button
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
        Me._Grigio_15 = New System.Windows.Forms.Button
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
        Me._Grigio_16 = New System.Windows.Forms.Button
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
        Me._Grigio_17 = New System.Windows.Forms.Button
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
        Me._Grigio_18 = New System.Windows.Forms.Button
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
        Me._Grigio_19 = New System.Windows.Forms.Button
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
        Me._Grigio_20 = New System.Windows.Forms.Button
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
        Me._Grigio_21 = New System.Windows.Forms.Button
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
        Me._Grigio_22 = New System.Windows.Forms.Button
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
        Me._Grigio_23 = New System.Windows.Forms.Button
        Me._Grigio_24 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Grigio = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Colori = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Button12 = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        CType(Me._ColoriRGB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ColoriRGB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ColoriRGB_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorePixel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColoriRGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumeriRGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxArray1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelArray1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Picture2_1.SuspendLayout()
        CType(Me.Grigio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Colori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(454, 21)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(123, 34)
        Me.Button13.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.Button13, "clicca per Selezionare il  Colore")
        Me.Button13.UseVisualStyleBackColor = True
        '
        '_Colori_1
        '
        Me._Colori_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_1.FlatAppearance.BorderSize = 0
        Me._Colori_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_1, CType(1, Short))
        Me._Colori_1.Location = New System.Drawing.Point(20, 0)
        Me._Colori_1.Name = "_Colori_1"
        Me._Colori_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_1.Size = New System.Drawing.Size(15, 13)
        Me._Colori_1.TabIndex = 264
        Me.ToolTip1.SetToolTip(Me._Colori_1, "230; 0; 0")
        Me._Colori_1.UseVisualStyleBackColor = False
        '
        '_Colori_2
        '
        Me._Colori_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_2.FlatAppearance.BorderSize = 0
        Me._Colori_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_2, CType(2, Short))
        Me._Colori_2.Location = New System.Drawing.Point(38, 0)
        Me._Colori_2.Name = "_Colori_2"
        Me._Colori_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_2.Size = New System.Drawing.Size(15, 13)
        Me._Colori_2.TabIndex = 263
        Me.ToolTip1.SetToolTip(Me._Colori_2, "200; 0; 0")
        Me._Colori_2.UseVisualStyleBackColor = False
        '
        '_Colori_0
        '
        Me._Colori_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_0.FlatAppearance.BorderSize = 0
        Me._Colori_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Colori_0.Location = New System.Drawing.Point(2, 0)
        Me._Colori_0.Name = "_Colori_0"
        Me._Colori_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_0.Size = New System.Drawing.Size(15, 13)
        Me._Colori_0.TabIndex = 265
        Me._Colori_0.Tag = "245"
        Me.ToolTip1.SetToolTip(Me._Colori_0, "245; 0; 0")
        Me._Colori_0.UseVisualStyleBackColor = False
        '
        '_ColoriRGB_2
        '
        Me._ColoriRGB_2.BackColor = System.Drawing.Color.Blue
        Me._ColoriRGB_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._ColoriRGB_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ColoriRGB_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ColoriRGB.SetIndex(Me._ColoriRGB_2, CType(2, Short))
        Me._ColoriRGB_2.Location = New System.Drawing.Point(485, 618)
        Me._ColoriRGB_2.Name = "_ColoriRGB_2"
        Me._ColoriRGB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ColoriRGB_2.Size = New System.Drawing.Size(17, 56)
        Me._ColoriRGB_2.TabIndex = 3
        Me._ColoriRGB_2.TabStop = False
        Me._ColoriRGB_2.Visible = False
        '
        '_ColoriRGB_1
        '
        Me._ColoriRGB_1.BackColor = System.Drawing.Color.Green
        Me._ColoriRGB_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._ColoriRGB_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ColoriRGB_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ColoriRGB.SetIndex(Me._ColoriRGB_1, CType(1, Short))
        Me._ColoriRGB_1.Location = New System.Drawing.Point(486, 641)
        Me._ColoriRGB_1.Name = "_ColoriRGB_1"
        Me._ColoriRGB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ColoriRGB_1.Size = New System.Drawing.Size(17, 56)
        Me._ColoriRGB_1.TabIndex = 2
        Me._ColoriRGB_1.TabStop = False
        Me._ColoriRGB_1.Visible = False
        '
        '_ColoriRGB_0
        '
        Me._ColoriRGB_0.BackColor = System.Drawing.Color.Red
        Me._ColoriRGB_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._ColoriRGB_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._ColoriRGB_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ColoriRGB.SetIndex(Me._ColoriRGB_0, CType(0, Short))
        Me._ColoriRGB_0.Location = New System.Drawing.Point(485, 644)
        Me._ColoriRGB_0.Name = "_ColoriRGB_0"
        Me._ColoriRGB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ColoriRGB_0.Size = New System.Drawing.Size(17, 56)
        Me._ColoriRGB_0.TabIndex = 1
        Me._ColoriRGB_0.TabStop = False
        Me._ColoriRGB_0.Visible = False
        '
        'Tempo
        '
        Me.Tempo.Enabled = True
        Me.Tempo.Interval = 300
        '
        'ColorePixel
        '
        Me.ColorePixel.BackColor = System.Drawing.SystemColors.Control
        Me.ColorePixel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ColorePixel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ColorePixel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ColorePixel.Location = New System.Drawing.Point(390, 630)
        Me.ColorePixel.Name = "ColorePixel"
        Me.ColorePixel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColorePixel.Size = New System.Drawing.Size(89, 116)
        Me.ColorePixel.TabIndex = 0
        Me.ColorePixel.TabStop = False
        Me.ColorePixel.Visible = False
        '
        'Colore
        '
        Me.Colore.BackColor = System.Drawing.SystemColors.Control
        Me.Colore.Cursor = System.Windows.Forms.Cursors.Default
        Me.Colore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colore.Location = New System.Drawing.Point(490, 630)
        Me.Colore.Name = "Colore"
        Me.Colore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Colore.Size = New System.Drawing.Size(89, 24)
        Me.Colore.TabIndex = 7
        Me.Colore.Text = "Colore"
        Me.Colore.Visible = False
        '
        '_NumeriRGB_2
        '
        Me._NumeriRGB_2.AutoSize = True
        Me._NumeriRGB_2.BackColor = System.Drawing.SystemColors.Control
        Me._NumeriRGB_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumeriRGB_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumeriRGB_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumeriRGB.SetIndex(Me._NumeriRGB_2, CType(2, Short))
        Me._NumeriRGB_2.Location = New System.Drawing.Point(509, 620)
        Me._NumeriRGB_2.Name = "_NumeriRGB_2"
        Me._NumeriRGB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumeriRGB_2.Size = New System.Drawing.Size(40, 20)
        Me._NumeriRGB_2.TabIndex = 6
        Me._NumeriRGB_2.Text = "Blu:"
        Me._NumeriRGB_2.Visible = False
        '
        '_NumeriRGB_1
        '
        Me._NumeriRGB_1.AutoSize = True
        Me._NumeriRGB_1.BackColor = System.Drawing.SystemColors.Control
        Me._NumeriRGB_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumeriRGB_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumeriRGB_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumeriRGB.SetIndex(Me._NumeriRGB_1, CType(1, Short))
        Me._NumeriRGB_1.Location = New System.Drawing.Point(510, 643)
        Me._NumeriRGB_1.Name = "_NumeriRGB_1"
        Me._NumeriRGB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumeriRGB_1.Size = New System.Drawing.Size(67, 20)
        Me._NumeriRGB_1.TabIndex = 5
        Me._NumeriRGB_1.Text = "Verde: "
        Me._NumeriRGB_1.Visible = False
        '
        '_NumeriRGB_0
        '
        Me._NumeriRGB_0.AutoSize = True
        Me._NumeriRGB_0.BackColor = System.Drawing.SystemColors.Control
        Me._NumeriRGB_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NumeriRGB_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NumeriRGB_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumeriRGB.SetIndex(Me._NumeriRGB_0, CType(0, Short))
        Me._NumeriRGB_0.Location = New System.Drawing.Point(509, 646)
        Me._NumeriRGB_0.Name = "_NumeriRGB_0"
        Me._NumeriRGB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NumeriRGB_0.Size = New System.Drawing.Size(70, 20)
        Me._NumeriRGB_0.TabIndex = 4
        Me._NumeriRGB_0.Text = "Rosso: "
        Me._NumeriRGB_0.Visible = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(222, 3)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(20, 394)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture1.TabIndex = 268
        Me.Picture1.TabStop = False
        '
        'ButtonUscita
        '
        Me.ButtonUscita.BackColor = System.Drawing.Color.White
        Me.ButtonUscita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUscita.Location = New System.Drawing.Point(415, 393)
        Me.ButtonUscita.Name = "ButtonUscita"
        Me.ButtonUscita.Size = New System.Drawing.Size(162, 36)
        Me.ButtonUscita.TabIndex = 23
        Me.ButtonUscita.Text = "Seleziona Colore"
        Me.ButtonUscita.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(27, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 30)
        Me.Label3.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(27, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 30)
        Me.Label4.TabIndex = 8
        '
        '_Colori_4
        '
        Me._Colori_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_4.FlatAppearance.BorderSize = 0
        Me._Colori_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_4, CType(4, Short))
        Me._Colori_4.Location = New System.Drawing.Point(74, 0)
        Me._Colori_4.Name = "_Colori_4"
        Me._Colori_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_4.Size = New System.Drawing.Size(15, 13)
        Me._Colori_4.TabIndex = 261
        Me._Colori_4.UseVisualStyleBackColor = False
        '
        'ButtonAnnulla
        '
        Me.ButtonAnnulla.BackColor = System.Drawing.Color.White
        Me.ButtonAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAnnulla.Location = New System.Drawing.Point(306, 393)
        Me.ButtonAnnulla.Name = "ButtonAnnulla"
        Me.ButtonAnnulla.Size = New System.Drawing.Size(99, 35)
        Me.ButtonAnnulla.TabIndex = 24
        Me.ButtonAnnulla.Text = "Annulla"
        Me.ButtonAnnulla.UseVisualStyleBackColor = False
        '
        '_Colori_3
        '
        Me._Colori_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_3.FlatAppearance.BorderSize = 0
        Me._Colori_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_3, CType(3, Short))
        Me._Colori_3.Location = New System.Drawing.Point(56, 0)
        Me._Colori_3.Name = "_Colori_3"
        Me._Colori_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_3.Size = New System.Drawing.Size(15, 13)
        Me._Colori_3.TabIndex = 262
        Me._Colori_3.UseVisualStyleBackColor = False
        '
        '_Colori_5
        '
        Me._Colori_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(168, Byte), Integer))
        Me._Colori_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_5.FlatAppearance.BorderSize = 0
        Me._Colori_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_5, CType(5, Short))
        Me._Colori_5.Location = New System.Drawing.Point(92, 0)
        Me._Colori_5.Name = "_Colori_5"
        Me._Colori_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_5.Size = New System.Drawing.Size(15, 13)
        Me._Colori_5.TabIndex = 260
        Me._Colori_5.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        '_Colori_6
        '
        Me._Colori_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me._Colori_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_6.FlatAppearance.BorderSize = 0
        Me._Colori_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me._Colori_7.FlatAppearance.BorderSize = 0
        Me._Colori_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_7, CType(7, Short))
        Me._Colori_7.Location = New System.Drawing.Point(128, 0)
        Me._Colori_7.Name = "_Colori_7"
        Me._Colori_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_7.Size = New System.Drawing.Size(15, 13)
        Me._Colori_7.TabIndex = 258
        Me._Colori_7.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(27, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(216, 30)
        Me.Label5.TabIndex = 9
        '
        '_Colori_8
        '
        Me._Colori_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_8.FlatAppearance.BorderSize = 0
        Me._Colori_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_8, CType(8, Short))
        Me._Colori_8.Location = New System.Drawing.Point(146, 0)
        Me._Colori_8.Name = "_Colori_8"
        Me._Colori_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_8.Size = New System.Drawing.Size(15, 13)
        Me._Colori_8.TabIndex = 257
        Me._Colori_8.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(27, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(216, 30)
        Me.Label6.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(27, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(216, 30)
        Me.Label7.TabIndex = 11
        '
        '_Colori_9
        '
        Me._Colori_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_9.FlatAppearance.BorderSize = 0
        Me._Colori_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_9, CType(9, Short))
        Me._Colori_9.Location = New System.Drawing.Point(164, 0)
        Me._Colori_9.Name = "_Colori_9"
        Me._Colori_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_9.Size = New System.Drawing.Size(15, 13)
        Me._Colori_9.TabIndex = 256
        Me._Colori_9.UseVisualStyleBackColor = False
        '
        '_Grigio_0
        '
        Me._Grigio_0.BackColor = System.Drawing.Color.White
        Me._Grigio_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_0, CType(0, Short))
        Me._Grigio_0.Location = New System.Drawing.Point(182, 0)
        Me._Grigio_0.Name = "_Grigio_0"
        Me._Grigio_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_0.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_0.TabIndex = 255
        Me._Grigio_0.UseVisualStyleBackColor = False
        '
        '_Colori_10
        '
        Me._Colori_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_10.FlatAppearance.BorderSize = 0
        Me._Colori_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me._Colori_11.FlatAppearance.BorderSize = 0
        Me._Colori_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_11, CType(11, Short))
        Me._Colori_11.Location = New System.Drawing.Point(20, 16)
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
        Me._Colori_12.FlatAppearance.BorderSize = 0
        Me._Colori_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_12, CType(12, Short))
        Me._Colori_12.Location = New System.Drawing.Point(38, 16)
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
        Me._Colori_13.FlatAppearance.BorderSize = 0
        Me._Colori_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me._Colori_14.FlatAppearance.BorderSize = 0
        Me._Colori_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me._Colori_15.FlatAppearance.BorderSize = 0
        Me._Colori_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me._Colori_16.FlatAppearance.BorderSize = 0
        Me._Colori_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me._Colori_17.FlatAppearance.BorderSize = 0
        Me._Colori_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_17, CType(17, Short))
        Me._Colori_17.Location = New System.Drawing.Point(128, 16)
        Me._Colori_17.Name = "_Colori_17"
        Me._Colori_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_17.Size = New System.Drawing.Size(15, 13)
        Me._Colori_17.TabIndex = 247
        Me._Colori_17.UseVisualStyleBackColor = False
        '
        '_Colori_19
        '
        Me._Colori_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(89, Byte), Integer))
        Me._Colori_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_19.FlatAppearance.BorderSize = 0
        Me._Colori_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_19, CType(19, Short))
        Me._Colori_19.Location = New System.Drawing.Point(164, 16)
        Me._Colori_19.Name = "_Colori_19"
        Me._Colori_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_19.Size = New System.Drawing.Size(15, 13)
        Me._Colori_19.TabIndex = 245
        Me._Colori_19.UseVisualStyleBackColor = False
        '
        '_Colori_18
        '
        Me._Colori_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(115, Byte), Integer))
        Me._Colori_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_18.FlatAppearance.BorderSize = 0
        Me._Colori_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_18, CType(18, Short))
        Me._Colori_18.Location = New System.Drawing.Point(146, 16)
        Me._Colori_18.Name = "_Colori_18"
        Me._Colori_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_18.Size = New System.Drawing.Size(15, 13)
        Me._Colori_18.TabIndex = 246
        Me._Colori_18.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(27, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(216, 30)
        Me.Label8.TabIndex = 12
        '
        '_Grigio_1
        '
        Me._Grigio_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me._Grigio_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Grigio_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Grigio_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grigio.SetIndex(Me._Grigio_1, CType(1, Short))
        Me._Grigio_1.Location = New System.Drawing.Point(182, 16)
        Me._Grigio_1.Name = "_Grigio_1"
        Me._Grigio_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Grigio_1.Size = New System.Drawing.Size(35, 13)
        Me._Grigio_1.TabIndex = 244
        Me._Grigio_1.UseVisualStyleBackColor = False
        '
        '_Colori_20
        '
        Me._Colori_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_20.FlatAppearance.BorderSize = 0
        Me._Colori_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_20, CType(20, Short))
        Me._Colori_20.Location = New System.Drawing.Point(2, 32)
        Me._Colori_20.Name = "_Colori_20"
        Me._Colori_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_20.Size = New System.Drawing.Size(15, 13)
        Me._Colori_20.TabIndex = 243
        Me._Colori_20.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(306, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 301)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "   T e s t   "
        '
        '_Colori_21
        '
        Me._Colori_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Colori_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Colori_21.FlatAppearance.BorderSize = 0
        Me._Colori_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_21, CType(21, Short))
        Me._Colori_21.Location = New System.Drawing.Point(20, 32)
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
        Me._Colori_22.FlatAppearance.BorderSize = 0
        Me._Colori_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Colori_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Colori.SetIndex(Me._Colori_22, CType(22, Short))
        Me._Colori_22.Location = New System.Drawing.Point(38, 32)
        Me._Colori_22.Name = "_Colori_22"
        Me._Colori_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Colori_22.Size = New System.Drawing.Size(15, 13)
        Me._Colori_22.TabIndex = 241
        Me._Colori_22.UseVisualStyleBackColor = False
        '
        '_Picture2_1
        '
        Me._Picture2_1.BackColor = System.Drawing.Color.White
        Me._Picture2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture2_1.Controls.Add(Me.Picture1)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_0)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_1)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_2)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_3)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_4)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_5)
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
        Me._Picture2_1.Controls.Add(Me._Grigio_6)
        Me._Picture2_1.Controls.Add(Me._Colori_70)
        Me._Picture2_1.Controls.Add(Me._Colori_71)
        Me._Picture2_1.Controls.Add(Me._Colori_72)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region
End Class
