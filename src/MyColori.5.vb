' Fills a colour-palette form with its default swatch data and handles two menu items.
' LeggiDefault paints a gray strip on swatches 225 to 240 and writes a readable hex-and-RGB label
' into the Tag of every swatch from 0 to 240. One menu handler shows an information message and
' the other opens a separate modal dialog. LeggiDefault only writes properties, so the swatch
' controls must already exist when it runs. Its steps are ordered: the grays are painted first,
' then the hue labels are written, and a final block rewrites the gray swatches' Tags so each
' label matches the colour actually shown.
Partial Friend Class MyColori
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Writes properties on swatch controls that must already be created, since any swatch that is
  ''' still Nothing makes its property write throw a NullReferenceException. It returns nothing, and
  ''' a second call writes the same values again, giving the same end state.
  ''' </summary>
  Public Sub LeggiDefault()

    ' Only swatches 225 to 240 receive a BackColor here: a falling gray ramp from 247 down to 47
    ' per channel, followed by a dark blue, black and white. The three-argument FromArgb gives a
    ' fully opaque colour.
    _Colori_225.BackColor = System.Drawing.Color.FromArgb(247, 247, 247)
    _Colori_226.BackColor = System.Drawing.Color.FromArgb(239, 239, 239)
    _Colori_227.BackColor = System.Drawing.Color.FromArgb(225, 225, 225)
    _Colori_228.BackColor = System.Drawing.Color.FromArgb(210, 210, 210)
    _Colori_229.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
    _Colori_230.BackColor = System.Drawing.Color.FromArgb(178, 178, 178)
    _Colori_231.BackColor = System.Drawing.Color.FromArgb(162, 162, 162)
    _Colori_232.BackColor = System.Drawing.Color.FromArgb(143, 143, 143)
    _Colori_233.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
    _Colori_234.BackColor = System.Drawing.Color.FromArgb(95, 95, 95)
    _Colori_235.BackColor = System.Drawing.Color.FromArgb(79, 79, 79)
    _Colori_236.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
    _Colori_237.BackColor = System.Drawing.Color.FromArgb(47, 47, 47)
    ' This is the only entry in the strip that is not gray: red and green are 0 and blue is 50,
    ' which its later Tag #000032 mirrors (0x32 = 3*16+2 = 50).
    _Colori_238.BackColor = System.Drawing.Color.FromArgb(0, 0, 50)
    _Colori_239.BackColor = System.Drawing.Color.FromArgb(0, 0, 0)
    _Colori_240.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)

    ' Each Tag holds the same colour twice: a six-digit hex code #RRGGBB, then the separator " -/-
    ' ", then the decimal channels as RGB(r.g.b) with dots between them. For example, #F50000
    ' reads as F5 = 15*16+5 = 245, 00, 00, matching RGB(245.0.0). These lines only store text and
    ' set no BackColor.
    _Colori_0.Tag = "#F50000 -/- RGB(245.0.0)"
    _Colori_1.Tag = "#E60000 -/- RGB(230.0.0)"
    _Colori_2.Tag = "#CD0000 -/- RGB(205.0.0)"
    _Colori_3.Tag = "#A80000 -/- RGB(168.0.0)"
    _Colori_4.Tag = "#7E0000 -/- RGB(126.0.0)"

    ' These five are the pale form of the hue above. The strongest channel keeps roughly the same
    ' brightness steps, while the weaker channels are raised. For example, the weak channel starts
    ' at 168 and falls to 153, 137, 115 and 89 in step with the leading channel.
    _Colori_5.Tag = "#FFA8A8 -/- RGB(255.168.168)"
    _Colori_6.Tag = "#E69999 -/- RGB(230.153.153)"
    _Colori_7.Tag = "#CD8989 -/- RGB(205.137.137)"
    _Colori_8.Tag = "#A87373 -/- RGB(168.115.115)"
    _Colori_9.Tag = "#7E5959 -/- RGB(126.89.89)"

    ' The layout repeats around the colour wheel for swatches 0 to 224. Each hue gets ten
    ' swatches, a saturated five followed by a pale five, so index \ 10 picks the hue, index Mod
    ' 10 below 5 means saturated, and index Mod 5 picks the brightness step.
    _Colori_10.Tag = "#FF7300 -/- RGB(255.115.0)"
    _Colori_11.Tag = "#E66900 -/- RGB(230.105.0)"
    _Colori_12.Tag = "#CD6000 -/- RGB(205.96.0)"
    _Colori_13.Tag = "#A85100 -/- RGB(168.81.0)"
    _Colori_14.Tag = "#7E4100 -/- RGB(126.65.0)"

    _Colori_15.Tag = "#FFC0A8 -/- RGB(255.192.168)"
    _Colori_16.Tag = "#E6AE99 -/- RGB(230.174.153)"
    _Colori_17.Tag = "#CD9C89 -/- RGB(205.156.137)"
    _Colori_18.Tag = "#A88173 -/- RGB(168.129.115)"
    _Colori_19.Tag = "#7E6359 -/- RGB(126.99.89)"

    _Colori_20.Tag = "#FFA800 -/- RGB(255.168.0)"
    _Colori_21.Tag = "#E69900 -/- RGB(230.153.0)"
    _Colori_22.Tag = "#CD8900 -/- RGB(205.137.0)"
    _Colori_23.Tag = "#A87300 -/- RGB(168.115.0)"
    _Colori_24.Tag = "#7E5900 -/- RGB(126.89.0)"

    _Colori_25.Tag = "#FFD6A8 -/- RGB(255.214.168)"
    _Colori_26.Tag = "#E6C299 -/- RGB(230.194.153)"
    _Colori_27.Tag = "#CDAD89 -/- RGB(205.173.137)"
    _Colori_28.Tag = "#A88F73 -/- RGB(168.143.115)"
    _Colori_29.Tag = "#7E6D59 -/- RGB(126.109.89)"

    _Colori_30.Tag = "#FFD600 -/- RGB(255.214.0)"
    _Colori_31.Tag = "#E6C200 -/- RGB(230.194.0)"
    _Colori_32.Tag = "#CDAD00 -/- RGB(205.173.0)"
    _Colori_33.Tag = "#A88F00 -/- RGB(168.143.0)"
    _Colori_34.Tag = "#7E6D00 -/- RGB(126.109.0)"

    _Colori_35.Tag = "#FFEBA8 -/- RGB(255.235.168)"
    _Colori_36.Tag = "#E6D499 -/- RGB(230.212.153)"
    _Colori_37.Tag = "#CDBE89 -/- RGB(205.190.137)"
    _Colori_38.Tag = "#A89C73 -/- RGB(168.156.115)"
    _Colori_39.Tag = "#7E7559 -/- RGB(126.117.89)"

    _Colori_40.Tag = "#F5F500 -/- RGB(245.245.0)"
    _Colori_41.Tag = "#E6E600 -/- RGB(230.230.0)"
    _Colori_42.Tag = "#CDCD00 -/- RGB(205.205.0)"
    _Colori_43.Tag = "#A8A800 -/- RGB(168.168.0)"
    _Colori_44.Tag = "#7E7E00 -/- RGB(126.126.0)"

    _Colori_45.Tag = "#FFFFA8 -/- RGB(255.255.168)"
    _Colori_46.Tag = "#E6E699 -/- RGB(230.230.153)"
    ' Worked example of the layout: swatch 47 gives 47 \ 10 = 4 (the yellow pair 40 to 49), 47 Mod
    ' 10 = 7 (pale) and 47 Mod 5 = 2 (third step), and its Tag above is #CDCD89 =
    ' RGB(205.205.137).
    _Colori_47.Tag = "#CDCD89 -/- RGB(205.205.137)"
    _Colori_48.Tag = "#A8A873 -/- RGB(168.168.115)"
    _Colori_49.Tag = "#7E7E59 -/- RGB(126.126.89)"

    _Colori_50.Tag = "#D6FF00 -/- RGB(214.255.0)"
    _Colori_51.Tag = "#C2E600 -/- RGB(194.230.0)"
    _Colori_52.Tag = "#ADCD00 -/- RGB(173.205.0)"
    _Colori_53.Tag = "#8FA800 -/- RGB(143.168.0)"
    _Colori_54.Tag = "#6D7E00 -/- RGB(109.126.0)"

    _Colori_55.Tag = "#EBFFA8 -/- RGB(235.255.168)"
    _Colori_56.Tag = "#D4E699 -/- RGB(212.230.153)"
    _Colori_57.Tag = "#BECD89 -/- RGB(190.205.137)"
    _Colori_58.Tag = "#9CA873 -/- RGB(156.168.115)"
    _Colori_59.Tag = "#757E59 -/- RGB(117.126.89)"

    _Colori_60.Tag = "#A8FF00 -/- RGB(168.255.0)"
    _Colori_61.Tag = "#99E600 -/- RGB(153.230.0)"
    _Colori_62.Tag = "#89CD00 -/- RGB(137.205.0)"
    _Colori_63.Tag = "#73A800 -/- RGB(115.168.0)"
    _Colori_64.Tag = "#597E00 -/- RGB(89.126.0)"

    _Colori_65.Tag = "#D6FFA8 -/- RGB(214.255.168)"
    _Colori_66.Tag = "#C2E699 -/- RGB(194.230.153)"
    _Colori_67.Tag = "#ADCD89 -/- RGB(173.205.137)"
    _Colori_68.Tag = "#8FA873 -/- RGB(143.168.115)"
    _Colori_69.Tag = "#6D7E59 -/- RGB(109.126.89)"

    _Colori_70.Tag = "#73FF00 -/- RGB(115.255.0)"
    _Colori_71.Tag = "#69E600 -/- RGB(105.230.0)"
    _Colori_72.Tag = "#60CD00 -/- RGB(96.205.0)"
    _Colori_73.Tag = "#51A800 -/- RGB(81.168.0)"
    _Colori_74.Tag = "#417E00 -/- RGB(65.126.0)"

    _Colori_75.Tag = "#C0FFA8 -/- RGB(192.255.168)"
    _Colori_76.Tag = "#AEE699 -/- RGB(174.230.153)"
    _Colori_77.Tag = "#9CCD89 -/- RGB(156.205.137)"
    _Colori_78.Tag = "#81A873 -/- RGB(129.168.115)"
    _Colori_79.Tag = "#637E59 -/- RGB(99.126.89)"

    ' The pure hues at 0, 40, 80, 120, 160 and 200 (red, yellow, green, cyan, blue, magenta) start
    ' from 245, as in #00F500 = RGB(0.245.0). The hues between them start from 255, as in #00FF73
    ' just below.
    _Colori_80.Tag = "#00F500 -/- RGB(0.245.0)"
    _Colori_81.Tag = "#00E600 -/- RGB(0.230.0)"
    _Colori_82.Tag = "#00CD00 -/- RGB(0.205.0)"
    _Colori_83.Tag = "#00A800 -/- RGB(0.168.0)"
    _Colori_84.Tag = "#007E00 -/- RGB(0.126.0)"

    _Colori_85.Tag = "#A8FFA8 -/- RGB(168.255.168)"
    _Colori_86.Tag = "#99E699 -/- RGB(153.230.153)"
    _Colori_87.Tag = "#89CD89 -/- RGB(137.205.137)"
    _Colori_88.Tag = "#73A873 -/- RGB(115.168.115)"
    _Colori_89.Tag = "#597E59 -/- RGB(89.126.89)"

    _Colori_90.Tag = "#00FF73 -/- RGB(0.255.115)"
    _Colori_91.Tag = "#00E669 -/- RGB(0.230.105)"
    _Colori_92.Tag = "#00CD60 -/- RGB(0.205.96)"
    _Colori_93.Tag = "#00A851 -/- RGB(0.168.81)"
    _Colori_94.Tag = "#007E41 -/- RGB(0.126.65)"

    _Colori_95.Tag = "#A8FFC0 -/- RGB(168.255.192)"
    _Colori_96.Tag = "#99E6AE -/- RGB(153.230.174)"
    _Colori_97.Tag = "#89CD9C -/- RGB(137.205.156)"
    _Colori_98.Tag = "#73A881 -/- RGB(115.168.129)"
    _Colori_99.Tag = "#597E63 -/- RGB(89.126.99)"

    _Colori_100.Tag = "#00FFA8 -/- RGB(0.255.168)"
    _Colori_101.Tag = "#00E699 -/- RGB(0.230.153)"
    _Colori_102.Tag = "#00CD89 -/- RGB(0.205.137)"
    _Colori_103.Tag = "#00A873 -/- RGB(0.168.115)"
    _Colori_104.Tag = "#007E59 -/- RGB(0.126.89)"

    _Colori_105.Tag = "#A8FFD6 -/- RGB(168.255.214)"
    _Colori_106.Tag = "#99E6C2 -/- RGB(153.230.194)"
    _Colori_107.Tag = "#89CDAD -/- RGB(137.205.173)"
    _Colori_108.Tag = "#73A88F -/- RGB(115.168.143)"
    _Colori_109.Tag = "#597E6D -/- RGB(89.126.109)"

    _Colori_110.Tag = "#00FFD6 -/- RGB(0.255.214)"
    _Colori_111.Tag = "#00E6C2 -/- RGB(0.230.194)"
    _Colori_112.Tag = "#00CDAD -/- RGB(0.205.173)"
    _Colori_113.Tag = "#00A88F -/- RGB(0.168.143)"
    _Colori_114.Tag = "#007E6D -/- RGB(0.126.109)"

    _Colori_115.Tag = "#A8FFEB -/- RGB(168.255.235)"
    _Colori_116.Tag = "#99E6D4 -/- RGB(153.230.212)"
    _Colori_117.Tag = "#89CDBE -/- RGB(137.205.190)"
    _Colori_118.Tag = "#73A89C -/- RGB(115.168.156)"
    _Colori_119.Tag = "#597E75 -/- RGB(89.126.117)"

    _Colori_120.Tag = "#00F5F5 -/- RGB(0.245.245)"
    _Colori_121.Tag = "#00E6E6 -/- RGB(0.230.230)"
    _Colori_122.Tag = "#00CDCD -/- RGB(0.205.205)"
    _Colori_123.Tag = "#00A8A8 -/- RGB(0.168.168)"
    _Colori_124.Tag = "#007E7E -/- RGB(0.126.126)"

    _Colori_125.Tag = "#A8FFFF -/- RGB(168.255.255)"
    _Colori_126.Tag = "#99E6E6 -/- RGB(153.230.230)"
    _Colori_127.Tag = "#89CDCD -/- RGB(137.205.205)"
    _Colori_128.Tag = "#73A8A8 -/- RGB(115.168.168)"
    _Colori_129.Tag = "#597E7E -/- RGB(89.126.126)"

    _Colori_130.Tag = "#00D6FF -/- RGB(0.214.255)"
    _Colori_131.Tag = "#00C2E6 -/- RGB(0.194.230)"
    _Colori_132.Tag = "#00ADCD -/- RGB(0.173.205)"
    _Colori_133.Tag = "#008FA8 -/- RGB(0.143.168)"
    _Colori_134.Tag = "#006D7E -/- RGB(0.109.126)"

    _Colori_135.Tag = "#A8EBFF -/- RGB(168.235.255)"
    _Colori_136.Tag = "#99D4E6 -/- RGB(153.212.230)"
    _Colori_137.Tag = "#89BECD -/- RGB(137.190.205)"
    _Colori_138.Tag = "#739CA8 -/- RGB(115.156.168)"
    _Colori_139.Tag = "#59757E -/- RGB(89.117.126)"

    _Colori_140.Tag = "#00A8FF -/- RGB(0.168.255)"
    _Colori_141.Tag = "#0099E6 -/- RGB(0.153.230)"
    _Colori_142.Tag = "#0089CD -/- RGB(0.137.205)"
    _Colori_143.Tag = "#0073A8 -/- RGB(0.115.168)"
    _Colori_144.Tag = "#00597E -/- RGB(0.89.126)"

    _Colori_145.Tag = "#A8D6FF -/- RGB(168.214.255)"
    _Colori_146.Tag = "#99C2E6 -/- RGB(153.194.230)"
    _Colori_147.Tag = "#89ADCD -/- RGB(137.173.205)"
    _Colori_148.Tag = "#738FA8 -/- RGB(115.143.168)"
    _Colori_149.Tag = "#596D7E -/- RGB(89.109.126)"

    _Colori_150.Tag = "#0073FF -/- RGB(0.115.255)"
    _Colori_151.Tag = "#0069E6 -/- RGB(0.105.230)"
    _Colori_152.Tag = "#0060CD -/- RGB(0.96.205)"
    _Colori_153.Tag = "#0051A8 -/- RGB(0.81.168)"
    _Colori_154.Tag = "#00417E -/- RGB(0.65.126)"

    _Colori_155.Tag = "#A8C0FF -/- RGB(168.192.255)"
    _Colori_156.Tag = "#99AEE6 -/- RGB(153.174.230)"
    _Colori_157.Tag = "#899CCD -/- RGB(137.156.205)"
    _Colori_158.Tag = "#7381A8 -/- RGB(115.129.168)"
    _Colori_159.Tag = "#59637E -/- RGB(89.99.126)"

    _Colori_160.Tag = "#0000F5 -/- RGB(0.0.245)"
    _Colori_161.Tag = "#0000E6 -/- RGB(0.0.230)"
    _Colori_162.Tag = "#0000CD -/- RGB(0.0.205)"
    _Colori_163.Tag = "#0000A8 -/- RGB(0.0.168)"
    _Colori_164.Tag = "#00007E -/- RGB(0.0.126)"

    _Colori_165.Tag = "#A8A8FF -/- RGB(168.168.255)"
    _Colori_166.Tag = "#9999E6 -/- RGB(153.153.230)"
    _Colori_167.Tag = "#8989CD -/- RGB(137.137.205)"
    _Colori_168.Tag = "#7373A8 -/- RGB(115.115.168)"
    _Colori_169.Tag = "#59597E -/- RGB(89.89.126)"

    _Colori_170.Tag = "#7300FF -/- RGB(115.0.255)"
    _Colori_171.Tag = "#6900E6 -/- RGB(105.0.230)"
    _Colori_172.Tag = "#6000CD -/- RGB(96.0.205)"
    _Colori_173.Tag = "#5100A8 -/- RGB(81.0.168)"
    _Colori_174.Tag = "#41007E -/- RGB(65.0.126)"

    _Colori_175.Tag = "#C0A8FF -/- RGB(192.168.255)"
    _Colori_176.Tag = "#AE99E6 -/- RGB(174.153.230)"
    _Colori_177.Tag = "#9C89CD -/- RGB(156.137.205)"
    _Colori_178.Tag = "#8173A8 -/- RGB(129.115.168)"
    _Colori_179.Tag = "#63597E -/- RGB(99.89.126)"

    _Colori_180.Tag = "#A800FF -/- RGB(168.0.255)"
    _Colori_181.Tag = "#9900E6 -/- RGB(153.0.230)"
    _Colori_182.Tag = "#8900CD -/- RGB(137.0.205)"
    _Colori_183.Tag = "#7300A8 -/- RGB(115.0.168)"
    _Colori_184.Tag = "#59007E -/- RGB(89.0.126)"

    _Colori_185.Tag = "#D6A8FF -/- RGB(214.168.255)"
    _Colori_186.Tag = "#C299E6 -/- RGB(194.153.230)"
    _Colori_187.Tag = "#AD89CD -/- RGB(173.137.205)"
    _Colori_188.Tag = "#8F73A8 -/- RGB(143.115.168)"
    _Colori_189.Tag = "#6D597E -/- RGB(109.89.126)"

    _Colori_190.Tag = "#D600FF -/- RGB(214.0.255)"
    _Colori_191.Tag = "#C200E6 -/- RGB(194.0.230)"
    _Colori_192.Tag = "#AD00CD -/- RGB(173.0.205)"
    _Colori_193.Tag = "#8F00A8 -/- RGB(143.0.168)"
    _Colori_194.Tag = "#6D007E -/- RGB(109.0.126)"

    _Colori_195.Tag = "#EBA8FF -/- RGB(235.168.255)"
    _Colori_196.Tag = "#D499E6 -/- RGB(212.153.230)"
    _Colori_197.Tag = "#BE89CD -/- RGB(190.137.205)"
    _Colori_198.Tag = "#9C73A8 -/- RGB(156.115.168)"
    _Colori_199.Tag = "#75597E -/- RGB(117.89.126)"

    _Colori_200.Tag = "#F500F5 -/- RGB(245.0.245)"
    _Colori_201.Tag = "#E600E6 -/- RGB(230.0.230)"
    _Colori_202.Tag = "#CD00CD -/- RGB(205.0.205)"
    _Colori_203.Tag = "#A800A8 -/- RGB(168.0.168)"
    _Colori_204.Tag = "#7E007E -/- RGB(126.0.126)"

    _Colori_205.Tag = "#FFA8FF -/- RGB(255.168.255)"
    _Colori_206.Tag = "#E699E6 -/- RGB(230.153.230)"
    _Colori_207.Tag = "#CD89CD -/- RGB(205.137.205)"
    _Colori_208.Tag = "#A873A8 -/- RGB(168.115.168)"
    _Colori_209.Tag = "#7E597E -/- RGB(126.89.126)"

    _Colori_210.Tag = "#FF00D6 -/- RGB(255.0.214)"
    _Colori_211.Tag = "#E600C2 -/- RGB(230.0.194)"
    _Colori_212.Tag = "#CD00AD -/- RGB(205.0.173)"
    _Colori_213.Tag = "#A8008F -/- RGB(168.0.143)"
    _Colori_214.Tag = "#7E006D -/- RGB(126.0.109)"

    _Colori_215.Tag = "#FFA8EB -/- RGB(255.168.235)"
    _Colori_216.Tag = "#E699D4 -/- RGB(230.153.212)"
    _Colori_217.Tag = "#CD89BE -/- RGB(205.137.190)"
    _Colori_218.Tag = "#A8739C -/- RGB(168.115.156)"
    _Colori_219.Tag = "#7E5975 -/- RGB(126.89.117)"

    _Colori_220.Tag = "#FF00A8 -/- RGB(255.0.168)"
    _Colori_221.Tag = "#E60099 -/- RGB(230.0.153)"
    _Colori_222.Tag = "#CD0089 -/- RGB(205.0.137)"
    _Colori_223.Tag = "#A80073 -/- RGB(168.0.115)"
    _Colori_224.Tag = "#7E0059 -/- RGB(126.0.89)"

    ' The Tags written for 225 to 238 in this block and the next ones are replaced by the gray
    ' block below, because the later assignment to the same Tag wins. Only that final text reaches
    ' any code that reads these Tags.
    _Colori_225.Tag = "#FFA8D6 -/- RGB(255.168.214)"
    _Colori_226.Tag = "#E699C2 -/- RGB(230.153.194)"
    _Colori_227.Tag = "#CD89AD -/- RGB(205.137.173)"
    _Colori_228.Tag = "#A8738F -/- RGB(168.115.143)"
    _Colori_229.Tag = "#7E596D -/- RGB(126.89.109)"

    _Colori_230.Tag = "#FF0073 -/- RGB(255.0.115)"
    _Colori_231.Tag = "#E60069 -/- RGB(230.0.105)"
    _Colori_232.Tag = "#CD0060 -/- RGB(205.0.96)"
    _Colori_233.Tag = "#A80051 -/- RGB(168.0.81)"
    _Colori_234.Tag = "#7E0041 -/- RGB(126.0.65)"

    _Colori_235.Tag = "#FFA8C0 -/- RGB(255.168.192)"
    _Colori_236.Tag = "#E699AE -/- RGB(230.153.174)"
    _Colori_237.Tag = "#CD899C -/- RGB(205.137.156)"
    _Colori_238.Tag = "#A87381 -/- RGB(168.115.129)"

    ' Rewrites the labels of swatches 225 to 240 to match the BackColor set at the top. For
    ' example, 192 = 0xC0 gives #C0C0C0 for swatch 229. Swatches 239 and 240 get their only Tag
    ' here.
    _Colori_225.Tag = "#F7F7F7 -/- RGB(247.247.247)"
    _Colori_226.Tag = "#EFEFEF -/- RGB(239.239.239)"
    _Colori_227.Tag = "#E1E1E1 -/- RGB(225.225.225)"
    _Colori_228.Tag = "#D2D2D2 -/- RGB(210.210.210)"
    _Colori_229.Tag = "#C0C0C0 -/- RGB(192.192.192)"
    _Colori_230.Tag = "#B2B2B2 -/- RGB(178.178.178)"
    _Colori_231.Tag = "#A2A2A2 -/- RGB(162.162.162)"
    _Colori_232.Tag = "#8F8F8F -/- RGB(143.143.143)"
    _Colori_233.Tag = "#808080 -/- RGB(128.128.128)"
    _Colori_234.Tag = "#5F5F5F -/- RGB(95.95.95)"
    ' From here on each string ends with a space after the closing parenthesis. Code that compares
    ' or splits these Tags exactly therefore sees one extra character compared with the other
    ' swatches, for example "RGB(79.79.79) " after splitting on " -/- ".
    _Colori_235.Tag = "#4F4F4F -/- RGB(79.79.79) "
    _Colori_236.Tag = "#404040 -/- RGB(64.64.64) "
    _Colori_237.Tag = "#2F2F2F -/- RGB(47.47.47) "
    _Colori_238.Tag = "#000032 -/- RGB(0.0.50) "
    _Colori_239.Tag = "#000000 -/- RGB(0.0.0) "
    _Colori_240.Tag = "#FFFFFF -/- RGB(255.255.255) "

  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


  End Sub

  ''' <summary>
  ''' Shows a modal information box that returns only after the user closes it. The third argument,
  ''' "OK", becomes the window title, not a button label.
  ''' </summary>
  Private Sub NoteApplicazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteApplicazioneToolStripMenuItem.Click
    MsgBox("L'applicazione ColoriNew è compilato in formato VB.net e i sorgenti sono nelle procedure nella directory ColoriNEW ", MsgBoxStyle.Information, "OK")

  End Sub

  Private Sub ColoriPuntaMouseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColoriPuntaMouseToolStripMenuItem.Click
    ' ShowDialog blocks this handler until the dialog is closed, so the reference below is cleared
    ' only after the user has finished with it.
    ColoriNewPuntaMouse.ShowDialog()
    ' Assigning Nothing drops this reference. If the name is the project's default form instance,
    ' Visual Basic disposes it and builds a new form on the next access, so each menu click opens
    ' a fresh dialog.
    ColoriNewPuntaMouse = Nothing
  End Sub
End Class
