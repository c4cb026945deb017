Partial Class VerUP
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VerUP))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Text2_69 = New System.Windows.Forms.TextBox()
        Me._Text2_68 = New System.Windows.Forms.TextBox()
        Me._Text2_67 = New System.Windows.Forms.TextBox()
        Me._Text2_66 = New System.Windows.Forms.TextBox()
        Me._Text2_65 = New System.Windows.Forms.TextBox()
        Me._Text2_64 = New System.Windows.Forms.TextBox()
        Me._Text2_63 = New System.Windows.Forms.TextBox()
        Me._Text2_62 = New System.Windows.Forms.TextBox()
        Me._Text2_61 = New System.Windows.Forms.TextBox()
        Me._Text2_60 = New System.Windows.Forms.TextBox()
        Me._Text2_59 = New System.Windows.Forms.TextBox()
        Me._Text2_58 = New System.Windows.Forms.TextBox()
        Me._Text2_57 = New System.Windows.Forms.TextBox()
        Me._Text2_56 = New System.Windows.Forms.TextBox()
        Me._Text2_55 = New System.Windows.Forms.TextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me._Text2_54 = New System.Windows.Forms.TextBox()
        Me._Text2_53 = New System.Windows.Forms.TextBox()
        Me._Text2_52 = New System.Windows.Forms.TextBox()
        Me._Text2_51 = New System.Windows.Forms.TextBox()
        Me._Text2_50 = New System.Windows.Forms.TextBox()
        Me._Text2_49 = New System.Windows.Forms.TextBox()
        Me._Text2_48 = New System.Windows.Forms.TextBox()
        Me._Text2_47 = New System.Windows.Forms.TextBox()
        Me._Text2_46 = New System.Windows.Forms.TextBox()
        Me._Text2_45 = New System.Windows.Forms.TextBox()
        Me._Text2_44 = New System.Windows.Forms.TextBox()
        Me._Text2_43 = New System.Windows.Forms.TextBox()
        Me._Text2_42 = New System.Windows.Forms.TextBox()
        Me._Text2_41 = New System.Windows.Forms.TextBox()
        Me._Text2_40 = New System.Windows.Forms.TextBox()
        Me._Text2_39 = New System.Windows.Forms.TextBox()
        Me._Text2_38 = New System.Windows.Forms.TextBox()
        Me._Text2_37 = New System.Windows.Forms.TextBox()
        Me._Text2_36 = New System.Windows.Forms.TextBox()
        Me._Text2_35 = New System.Windows.Forms.TextBox()
        Me._Text2_34 = New System.Windows.Forms.TextBox()
        Me._Text2_33 = New System.Windows.Forms.TextBox()
        Me._Text2_32 = New System.Windows.Forms.TextBox()
        Me._Text2_31 = New System.Windows.Forms.TextBox()
        Me._Text2_30 = New System.Windows.Forms.TextBox()
        Me._Text2_29 = New System.Windows.Forms.TextBox()
        Me._Text2_28 = New System.Windows.Forms.TextBox()
        Me._Text2_27 = New System.Windows.Forms.TextBox()
        Me._Text2_26 = New System.Windows.Forms.TextBox()
        Me._Text2_25 = New System.Windows.Forms.TextBox()
        Me._Text2_24 = New System.Windows.Forms.TextBox()
        Me._Text2_23 = New System.Windows.Forms.TextBox()
        Me._Text2_22 = New System.Windows.Forms.TextBox()
        Me._Text2_21 = New System.Windows.Forms.TextBox()
        Me._Text2_20 = New System.Windows.Forms.TextBox()
        Me._Text2_19 = New System.Windows.Forms.TextBox()
        Me._Text2_18 = New System.Windows.Forms.TextBox()
        Me._Text2_17 = New System.Windows.Forms.TextBox()
        Me._Text2_16 = New System.Windows.Forms.TextBox()
        Me._Text2_15 = New System.Windows.Forms.TextBox()
        Me._Text2_14 = New System.Windows.Forms.TextBox()
        Me._Text2_13 = New System.Windows.Forms.TextBox()
        Me._Text2_12 = New System.Windows.Forms.TextBox()
        Me._Text2_11 = New System.Windows.Forms.TextBox()
        Me._Text2_10 = New System.Windows.Forms.TextBox()
        Me._Text2_9 = New System.Windows.Forms.TextBox()
        Me._Text2_8 = New System.Windows.Forms.TextBox()
        Me._Text2_7 = New System.Windows.Forms.TextBox()
        Me._Text2_6 = New System.Windows.Forms.TextBox()
        Me._Text2_5 = New System.Windows.Forms.TextBox()
        Me._Text2_4 = New System.Windows.Forms.TextBox()
        Me._Text2_3 = New System.Windows.Forms.TextBox()
        Me._Text2_2 = New System.Windows.Forms.TextBox()
        Me._Text2_1 = New System.Windows.Forms.TextBox()
        Me._Text2_0 = New System.Windows.Forms.TextBox()
        Me.Voice1 = New AxKsOCX.AxVoice()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AxVoice1 = New AxKsOCX.AxVoice()
        Me._Text2_70 = New System.Windows.Forms.TextBox()
        Me._Text2_71 = New System.Windows.Forms.TextBox()
        Me._Text2_72 = New System.Windows.Forms.TextBox()
        Me._Text2_73 = New System.Windows.Forms.TextBox()
        Me._Text2_74 = New System.Windows.Forms.TextBox()
        Me._Text2_75 = New System.Windows.Forms.TextBox()
        Me._Text2_76 = New System.Windows.Forms.TextBox()
        Me._Text2_77 = New System.Windows.Forms.TextBox()
        Me._Text2_78 = New System.Windows.Forms.TextBox()
        Me._Text2_79 = New System.Windows.Forms.TextBox()
        Me._Text2_80 = New System.Windows.Forms.TextBox()
        Me._Text2_81 = New System.Windows.Forms.TextBox()
        Me._Text2_82 = New System.Windows.Forms.TextBox()
        Me._Text2_83 = New System.Windows.Forms.TextBox()
        Me._Text2_84 = New System.Windows.Forms.TextBox()
        Me._Text2_85 = New System.Windows.Forms.TextBox()
        Me._Text2_86 = New System.Windows.Forms.TextBox()
        Me._Text2_87 = New System.Windows.Forms.TextBox()
        Me._Text2_88 = New System.Windows.Forms.TextBox()
        Me._Text2_89 = New System.Windows.Forms.TextBox()
        Me._Text2_90 = New System.Windows.Forms.TextBox()
        Me._Text2_91 = New System.Windows.Forms.TextBox()
        Me._Text2_92 = New System.Windows.Forms.TextBox()
        Me._Text2_93 = New System.Windows.Forms.TextBox()
        Me._Text2_94 = New System.Windows.Forms.TextBox()
        Me._Text2_95 = New System.Windows.Forms.TextBox()
        Me._Text2_96 = New System.Windows.Forms.TextBox()
        Me._Text2_97 = New System.Windows.Forms.TextBox()
        Me._Text2_98 = New System.Windows.Forms.TextBox()
        Me._Text2_99 = New System.Windows.Forms.TextBox()
        Me._Text2_100 = New System.Windows.Forms.TextBox()
        Me._Text2_101 = New System.Windows.Forms.TextBox()
        Me._Text2_102 = New System.Windows.Forms.TextBox()
        Me._Text2_103 = New System.Windows.Forms.TextBox()
        Me._Text2_124 = New System.Windows.Forms.TextBox()
        Me._Text2_117 = New System.Windows.Forms.TextBox()
        Me._Text2_116 = New System.Windows.Forms.TextBox()
        Me._Text2_115 = New System.Windows.Forms.TextBox()
        Me._Text2_114 = New System.Windows.Forms.TextBox()
        Me._Text2_113 = New System.Windows.Forms.TextBox()
        Me._Text2_112 = New System.Windows.Forms.TextBox()
        Me._Text2_111 = New System.Windows.Forms.TextBox()
        Me._Text2_110 = New System.Windows.Forms.TextBox()
        Me._Text2_109 = New System.Windows.Forms.TextBox()
        Me._Text2_108 = New System.Windows.Forms.TextBox()
        Me._Text2_107 = New System.Windows.Forms.TextBox()
        Me._Text2_106 = New System.Windows.Forms.TextBox()
        Me._Text2_105 = New System.Windows.Forms.TextBox()
        Me._Text2_104 = New System.Windows.Forms.TextBox()
        Me._Text2_123 = New System.Windows.Forms.TextBox()
        Me._Text2_122 = New System.Windows.Forms.TextBox()
        Me._Text2_121 = New System.Windows.Forms.TextBox()
        Me._Text2_120 = New System.Windows.Forms.TextBox()
        Me._Text2_119 = New System.Windows.Forms.TextBox()
        Me._Text2_118 = New System.Windows.Forms.TextBox()
        Me._Text2_125 = New System.Windows.Forms.TextBox()
        Me._Text2_126 = New System.Windows.Forms.TextBox()
        Me._Text2_149 = New System.Windows.Forms.TextBox()
        Me._Text2_148 = New System.Windows.Forms.TextBox()
        Me._Text2_146 = New System.Windows.Forms.TextBox()
        Me._Text2_145 = New System.Windows.Forms.TextBox()
        Me._Text2_144 = New System.Windows.Forms.TextBox()
        Me._Text2_143 = New System.Windows.Forms.TextBox()
        Me._Text2_142 = New System.Windows.Forms.TextBox()
        Me._Text2_141 = New System.Windows.Forms.TextBox()
        Me._Text2_140 = New System.Windows.Forms.TextBox()
        Me._Text2_139 = New System.Windows.Forms.TextBox()
        Me._Text2_138 = New System.Windows.Forms.TextBox()
        Me._Text2_137 = New System.Windows.Forms.TextBox()
        Me._Text2_136 = New System.Windows.Forms.TextBox()
        Me._Text2_135 = New System.Windows.Forms.TextBox()
        Me._Text2_134 = New System.Windows.Forms.TextBox()
        Me._Text2_133 = New System.Windows.Forms.TextBox()
        Me._Text2_132 = New System.Windows.Forms.TextBox()
        Me._Text2_131 = New System.Windows.Forms.TextBox()
        Me._Text2_130 = New System.Windows.Forms.TextBox()
        Me._Text2_129 = New System.Windows.Forms.TextBox()
        Me._Text2_128 = New System.Windows.Forms.TextBox()
        Me._Text2_127 = New System.Windows.Forms.TextBox()
        Me._Text2_147 = New System.Windows.Forms.TextBox()
        Me._Text2_150 = New System.Windows.Forms.TextBox()
        Me._Text2_151 = New System.Windows.Forms.TextBox()
        Me._Text2_152 = New System.Windows.Forms.TextBox()
        Me._Text2_153 = New System.Windows.Forms.TextBox()
        Me._Text2_154 = New System.Windows.Forms.TextBox()
        Me._Text2_155 = New System.Windows.Forms.TextBox()
        Me._Text2_156 = New System.Windows.Forms.TextBox()
        Me._Text2_157 = New System.Windows.Forms.TextBox()
        Me._Text2_158 = New System.Windows.Forms.TextBox()
        Me._Text2_159 = New System.Windows.Forms.TextBox()
        Me._Text2_160 = New System.Windows.Forms.TextBox()
        Me._Text2_161 = New System.Windows.Forms.TextBox()
        Me._Text2_162 = New System.Windows.Forms.TextBox()
        Me._Text2_163 = New System.Windows.Forms.TextBox()
        Me._Text2_164 = New System.Windows.Forms.TextBox()
        Me._Text2_165 = New System.Windows.Forms.TextBox()
        Me._Text2_166 = New System.Windows.Forms.TextBox()
        Me._Text2_167 = New System.Windows.Forms.TextBox()
        Me._Text2_168 = New System.Windows.Forms.TextBox()
        Me._Text2_169 = New System.Windows.Forms.TextBox()
        Me._Text2_170 = New System.Windows.Forms.TextBox()
        Me._Text2_171 = New System.Windows.Forms.TextBox()
        Me._Text2_181 = New System.Windows.Forms.TextBox()
        Me._Text2_180 = New System.Windows.Forms.TextBox()
        Me._Text2_179 = New System.Windows.Forms.TextBox()
        Me._Text2_178 = New System.Windows.Forms.TextBox()
        Me._Text2_177 = New System.Windows.Forms.TextBox()
        Me._Text2_176 = New System.Windows.Forms.TextBox()
        Me._Text2_175 = New System.Windows.Forms.TextBox()
        Me._Text2_174 = New System.Windows.Forms.TextBox()
        Me._Text2_173 = New System.Windows.Forms.TextBox()
        Me._Text2_172 = New System.Windows.Forms.TextBox()
        Me._Text2_182 = New System.Windows.Forms.TextBox()
        Me._Text2_183 = New System.Windows.Forms.TextBox()
        Me._Text2_184 = New System.Windows.Forms.TextBox()
        Me._Text2_185 = New System.Windows.Forms.TextBox()
        Me._Text2_186 = New System.Windows.Forms.TextBox()
        Me._Text2_187 = New System.Windows.Forms.TextBox()
        Me._Text2_188 = New System.Windows.Forms.TextBox()
        Me._Text2_189 = New System.Windows.Forms.TextBox()
        Me._Text2_190 = New System.Windows.Forms.TextBox()
        Me._Text2_191 = New System.Windows.Forms.TextBox()
        Me._Text2_192 = New System.Windows.Forms.TextBox()
        Me._Text2_193 = New System.Windows.Forms.TextBox()
        Me._Text2_194 = New System.Windows.Forms.TextBox()
        Me._Text2_195 = New System.Windows.Forms.TextBox()
        Me._Text2_196 = New System.Windows.Forms.TextBox()
        Me._Text2_197 = New System.Windows.Forms.TextBox()
        Me._Text2_198 = New System.Windows.Forms.TextBox()
        Me._Text2_199 = New System.Windows.Forms.TextBox()
        Me._Text2_200 = New System.Windows.Forms.TextBox()
        Me._Text2_201 = New System.Windows.Forms.TextBox()
        Me._Text2_202 = New System.Windows.Forms.TextBox()
        Me._Text2_203 = New System.Windows.Forms.TextBox()
        Me._Text2_204 = New System.Windows.Forms.TextBox()
        Me._Text2_205 = New System.Windows.Forms.TextBox()
        Me._Text2_206 = New System.Windows.Forms.TextBox()
        Me._Text2_207 = New System.Windows.Forms.TextBox()
        Me._Text2_208 = New System.Windows.Forms.TextBox()
        Me._Text2_209 = New System.Windows.Forms.TextBox()
        Me._Text2_210 = New System.Windows.Forms.TextBox()
        Me._Text2_211 = New System.Windows.Forms.TextBox()
        Me._Text2_212 = New System.Windows.Forms.TextBox()
        Me._Text2_213 = New System.Windows.Forms.TextBox()
        Me.Frame2.SuspendLayout()
        CType(Me.Voice1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        CType(Me.AxVoice1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Text2_69
        '
        Me._Text2_69.AcceptsReturn = True
        Me._Text2_69.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_69.Location = New System.Drawing.Point(990, 438)
        Me._Text2_69.MaxLength = 0
        Me._Text2_69.Name = "_Text2_69"
        Me._Text2_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_69.Size = New System.Drawing.Size(161, 19)
        Me._Text2_69.TabIndex = 84
        Me._Text2_69.Text = "Massage_670_27.PRP"
        Me._Text2_69.Visible = False
        '
        '_Text2_68
        '
        Me._Text2_68.AcceptsReturn = True
        Me._Text2_68.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_68.Location = New System.Drawing.Point(990, 416)
        Me._Text2_68.MaxLength = 0
        Me._Text2_68.Name = "_Text2_68"
        Me._Text2_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_68.Size = New System.Drawing.Size(161, 19)
        Me._Text2_68.TabIndex = 83
        Me._Text2_68.Text = "Massage_670_232.PRP"
        Me._Text2_68.Visible = False
        '
        '_Text2_67
        '
        Me._Text2_67.AcceptsReturn = True
        Me._Text2_67.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_67.Location = New System.Drawing.Point(990, 392)
        Me._Text2_67.MaxLength = 0
        Me._Text2_67.Name = "_Text2_67"
        Me._Text2_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_67.Size = New System.Drawing.Size(161, 19)
        Me._Text2_67.TabIndex = 82
        Me._Text2_67.Text = "Massage_670_23.PRP"
        Me._Text2_67.Visible = False
        '
        '_Text2_66
        '
        Me._Text2_66.AcceptsReturn = True
        Me._Text2_66.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_66.Location = New System.Drawing.Point(990, 369)
        Me._Text2_66.MaxLength = 0
        Me._Text2_66.Name = "_Text2_66"
        Me._Text2_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_66.Size = New System.Drawing.Size(161, 19)
        Me._Text2_66.TabIndex = 81
        Me._Text2_66.Text = "Massage_670_1724.PRP"
        Me._Text2_66.Visible = False
        '
        '_Text2_65
        '
        Me._Text2_65.AcceptsReturn = True
        Me._Text2_65.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_65.Location = New System.Drawing.Point(990, 345)
        Me._Text2_65.MaxLength = 0
        Me._Text2_65.Name = "_Text2_65"
        Me._Text2_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_65.Size = New System.Drawing.Size(161, 19)
        Me._Text2_65.TabIndex = 80
        Me._Text2_65.Text = "Massage_670_13.PRP"
        Me._Text2_65.Visible = False
        '
        '_Text2_64
        '
        Me._Text2_64.AcceptsReturn = True
        Me._Text2_64.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_64.Location = New System.Drawing.Point(990, 319)
        Me._Text2_64.MaxLength = 0
        Me._Text2_64.Name = "_Text2_64"
        Me._Text2_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_64.Size = New System.Drawing.Size(161, 19)
        Me._Text2_64.TabIndex = 79
        Me._Text2_64.Text = "Massage_670R_29.PRP"
        Me._Text2_64.Visible = False
        '
        '_Text2_63
        '
        Me._Text2_63.AcceptsReturn = True
        Me._Text2_63.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_63.Location = New System.Drawing.Point(990, 295)
        Me._Text2_63.MaxLength = 0
        Me._Text2_63.Name = "_Text2_63"
        Me._Text2_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_63.Size = New System.Drawing.Size(161, 19)
        Me._Text2_63.TabIndex = 78
        Me._Text2_63.Text = "Massage_670R_27.PRP"
        Me._Text2_63.Visible = False
        '
        '_Text2_62
        '
        Me._Text2_62.AcceptsReturn = True
        Me._Text2_62.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_62.Location = New System.Drawing.Point(990, 270)
        Me._Text2_62.MaxLength = 0
        Me._Text2_62.Name = "_Text2_62"
        Me._Text2_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_62.Size = New System.Drawing.Size(161, 19)
        Me._Text2_62.TabIndex = 77
        Me._Text2_62.Text = "Massage_670R_232.PRP"
        Me._Text2_62.Visible = False
        '
        '_Text2_61
        '
        Me._Text2_61.AcceptsReturn = True
        Me._Text2_61.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_61.Location = New System.Drawing.Point(990, 246)
        Me._Text2_61.MaxLength = 0
        Me._Text2_61.Name = "_Text2_61"
        Me._Text2_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_61.Size = New System.Drawing.Size(161, 19)
        Me._Text2_61.TabIndex = 76
        Me._Text2_61.Text = "Massage_670R_23.PRP"
        Me._Text2_61.Visible = False
        '
        '_Text2_60
        '
        Me._Text2_60.AcceptsReturn = True
        Me._Text2_60.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_60.Location = New System.Drawing.Point(990, 222)
        Me._Text2_60.MaxLength = 0
        Me._Text2_60.Name = "_Text2_60"
        Me._Text2_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_60.Size = New System.Drawing.Size(161, 19)
        Me._Text2_60.TabIndex = 75
        Me._Text2_60.Text = "Massage_670R_1724.PRP"
        Me._Text2_60.Visible = False
        '
        '_Text2_59
        '
        Me._Text2_59.AcceptsReturn = True
        Me._Text2_59.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_59.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_59.Location = New System.Drawing.Point(990, 198)
        Me._Text2_59.MaxLength = 0
        Me._Text2_59.Name = "_Text2_59"
        Me._Text2_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_59.Size = New System.Drawing.Size(161, 19)
        Me._Text2_59.TabIndex = 74
        Me._Text2_59.Text = "Massage_670R_13.PRP"
        Me._Text2_59.Visible = False
        '
        '_Text2_58
        '
        Me._Text2_58.AcceptsReturn = True
        Me._Text2_58.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_58.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_58.Location = New System.Drawing.Point(990, 174)
        Me._Text2_58.MaxLength = 0
        Me._Text2_58.Name = "_Text2_58"
        Me._Text2_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_58.Size = New System.Drawing.Size(161, 19)
        Me._Text2_58.TabIndex = 73
        Me._Text2_58.Text = "Massage_670R.PRP"
        Me._Text2_58.Visible = False
        '
        '_Text2_57
        '
        Me._Text2_57.AcceptsReturn = True
        Me._Text2_57.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_57.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_57.Location = New System.Drawing.Point(990, 150)
        Me._Text2_57.MaxLength = 0
        Me._Text2_57.Name = "_Text2_57"
        Me._Text2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_57.Size = New System.Drawing.Size(161, 19)
        Me._Text2_57.TabIndex = 72
        Me._Text2_57.Text = "Massage_670.PRP"
        Me._Text2_57.Visible = False
        '
        '_Text2_56
        '
        Me._Text2_56.AcceptsReturn = True
        Me._Text2_56.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_56.Location = New System.Drawing.Point(990, 126)
        Me._Text2_56.MaxLength = 0
        Me._Text2_56.Name = "_Text2_56"
        Me._Text2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_56.Size = New System.Drawing.Size(161, 19)
        Me._Text2_56.TabIndex = 71
        Me._Text2_56.Text = "Massage_550_29.PRP"
        Me._Text2_56.Visible = False
        '
        '_Text2_55
        '
        Me._Text2_55.AcceptsReturn = True
        Me._Text2_55.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_55.Location = New System.Drawing.Point(990, 102)
        Me._Text2_55.MaxLength = 0
        Me._Text2_55.Name = "_Text2_55"
        Me._Text2_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_55.Size = New System.Drawing.Size(161, 19)
        Me._Text2_55.TabIndex = 70
        Me._Text2_55.Text = "Massage_550_27.PRP"
        Me._Text2_55.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Frame2.Controls.Add(Me.Option2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(108, 165)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(399, 121)
        Me.Frame2.TabIndex = 69
        Me.Frame2.TabStop = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Option2.Checked = True
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(58, 49)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(311, 29)
        Me.Option2.TabIndex = 1
        Me.Option2.TabStop = True
        Me.Option2.Text = "　Ｖｅｒ ６．７０以降から、バージョンアップ。"
        Me.Option2.UseVisualStyleBackColor = False
        '
        '_Text2_54
        '
        Me._Text2_54.AcceptsReturn = True
        Me._Text2_54.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_54.Location = New System.Drawing.Point(990, 78)
        Me._Text2_54.MaxLength = 0
        Me._Text2_54.Name = "_Text2_54"
        Me._Text2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_54.Size = New System.Drawing.Size(161, 19)
        Me._Text2_54.TabIndex = 68
        Me._Text2_54.Text = "Massage_550_24.PRP"
        Me._Text2_54.Visible = False
        '
        '_Text2_53
        '
        Me._Text2_53.AcceptsReturn = True
        Me._Text2_53.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_53.Location = New System.Drawing.Point(990, 54)
        Me._Text2_53.MaxLength = 0
        Me._Text2_53.Name = "_Text2_53"
        Me._Text2_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_53.Size = New System.Drawing.Size(161, 19)
        Me._Text2_53.TabIndex = 67
        Me._Text2_53.Text = "Massage_550_232.PRP"
        Me._Text2_53.Visible = False
        '
        '_Text2_52
        '
        Me._Text2_52.AcceptsReturn = True
        Me._Text2_52.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_52.Location = New System.Drawing.Point(990, 32)
        Me._Text2_52.MaxLength = 0
        Me._Text2_52.Name = "_Text2_52"
        Me._Text2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_52.Size = New System.Drawing.Size(161, 19)
        Me._Text2_52.TabIndex = 66
        Me._Text2_52.Text = "Massage_550_23.PRP"
        Me._Text2_52.Visible = False
        '
        '_Text2_51
        '
        Me._Text2_51.AcceptsReturn = True
        Me._Text2_51.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_51.Location = New System.Drawing.Point(823, 636)
        Me._Text2_51.MaxLength = 0
        Me._Text2_51.Name = "_Text2_51"
        Me._Text2_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_51.Size = New System.Drawing.Size(161, 19)
        Me._Text2_51.TabIndex = 65
        Me._Text2_51.Text = "Massage_550_1724.PRP"
        Me._Text2_51.Visible = False
        '
        '_Text2_50
        '
        Me._Text2_50.AcceptsReturn = True
        Me._Text2_50.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_50.Location = New System.Drawing.Point(823, 611)
        Me._Text2_50.MaxLength = 0
        Me._Text2_50.Name = "_Text2_50"
        Me._Text2_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_50.Size = New System.Drawing.Size(161, 19)
        Me._Text2_50.TabIndex = 64
        Me._Text2_50.Text = "Massage_550_13.PRP"
        Me._Text2_50.Visible = False
        '
        '_Text2_49
        '
        Me._Text2_49.AcceptsReturn = True
        Me._Text2_49.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_49.Location = New System.Drawing.Point(823, 586)
        Me._Text2_49.MaxLength = 0
        Me._Text2_49.Name = "_Text2_49"
        Me._Text2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_49.Size = New System.Drawing.Size(161, 19)
        Me._Text2_49.TabIndex = 63
        Me._Text2_49.Text = "Massage_550.PRP"
        Me._Text2_49.Visible = False
        '
        '_Text2_48
        '
        Me._Text2_48.AcceptsReturn = True
        Me._Text2_48.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_48.Location = New System.Drawing.Point(823, 560)
        Me._Text2_48.MaxLength = 0
        Me._Text2_48.Name = "_Text2_48"
        Me._Text2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_48.Size = New System.Drawing.Size(161, 19)
        Me._Text2_48.TabIndex = 62
        Me._Text2_48.Text = "Massage_400_29.PRP"
        Me._Text2_48.Visible = False
        '
        '_Text2_47
        '
        Me._Text2_47.AcceptsReturn = True
        Me._Text2_47.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_47.Location = New System.Drawing.Point(823, 536)
        Me._Text2_47.MaxLength = 0
        Me._Text2_47.Name = "_Text2_47"
        Me._Text2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_47.Size = New System.Drawing.Size(161, 19)
        Me._Text2_47.TabIndex = 61
        Me._Text2_47.Text = "Massage_400_23.PRP"
        Me._Text2_47.Visible = False
        '
        '_Text2_46
        '
        Me._Text2_46.AcceptsReturn = True
        Me._Text2_46.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_46.Location = New System.Drawing.Point(823, 512)
        Me._Text2_46.MaxLength = 0
        Me._Text2_46.Name = "_Text2_46"
        Me._Text2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_46.Size = New System.Drawing.Size(161, 19)
        Me._Text2_46.TabIndex = 60
        Me._Text2_46.Text = "Massage_400_1724.PRP"
        Me._Text2_46.Visible = False
        '
        '_Text2_45
        '
        Me._Text2_45.AcceptsReturn = True
        Me._Text2_45.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_45.Location = New System.Drawing.Point(823, 488)
        Me._Text2_45.MaxLength = 0
        Me._Text2_45.Name = "_Text2_45"
        Me._Text2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_45.Size = New System.Drawing.Size(161, 19)
        Me._Text2_45.TabIndex = 59
        Me._Text2_45.Text = "Massage_400.PRP"
        Me._Text2_45.Visible = False
        '
        '_Text2_44
        '
        Me._Text2_44.AcceptsReturn = True
        Me._Text2_44.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_44.Location = New System.Drawing.Point(823, 464)
        Me._Text2_44.MaxLength = 0
        Me._Text2_44.Name = "_Text2_44"
        Me._Text2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_44.Size = New System.Drawing.Size(161, 19)
        Me._Text2_44.TabIndex = 58
        Me._Text2_44.Text = "Massage_1161.PRP"
        Me._Text2_44.Visible = False
        '
        '_Text2_43
        '
        Me._Text2_43.AcceptsReturn = True
        Me._Text2_43.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_43.Location = New System.Drawing.Point(823, 440)
        Me._Text2_43.MaxLength = 0
        Me._Text2_43.Name = "_Text2_43"
        Me._Text2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_43.Size = New System.Drawing.Size(161, 19)
        Me._Text2_43.TabIndex = 57
        Me._Text2_43.Text = "KOUTEI2_1.PRP"
        Me._Text2_43.Visible = False
        '
        '_Text2_42
        '
        Me._Text2_42.AcceptsReturn = True
        Me._Text2_42.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_42.Location = New System.Drawing.Point(823, 416)
        Me._Text2_42.MaxLength = 0
        Me._Text2_42.Name = "_Text2_42"
        Me._Text2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_42.Size = New System.Drawing.Size(161, 19)
        Me._Text2_42.TabIndex = 56
        Me._Text2_42.Text = "KOUTEI2.PRP"
        Me._Text2_42.Visible = False
        '
        '_Text2_41
        '
        Me._Text2_41.AcceptsReturn = True
        Me._Text2_41.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_41.Location = New System.Drawing.Point(823, 392)
        Me._Text2_41.MaxLength = 0
        Me._Text2_41.Name = "_Text2_41"
        Me._Text2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_41.Size = New System.Drawing.Size(161, 19)
        Me._Text2_41.TabIndex = 55
        Me._Text2_41.Text = "KOUTEI1_1.PRP"
        Me._Text2_41.Visible = False
        '
        '_Text2_40
        '
        Me._Text2_40.AcceptsReturn = True
        Me._Text2_40.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_40.Location = New System.Drawing.Point(823, 368)
        Me._Text2_40.MaxLength = 0
        Me._Text2_40.Name = "_Text2_40"
        Me._Text2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_40.Size = New System.Drawing.Size(161, 19)
        Me._Text2_40.TabIndex = 54
        Me._Text2_40.Text = "KOUTEI1.PRP"
        Me._Text2_40.Visible = False
        '
        '_Text2_39
        '
        Me._Text2_39.AcceptsReturn = True
        Me._Text2_39.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_39.Location = New System.Drawing.Point(823, 344)
        Me._Text2_39.MaxLength = 0
        Me._Text2_39.Name = "_Text2_39"
        Me._Text2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_39.Size = New System.Drawing.Size(161, 19)
        Me._Text2_39.TabIndex = 53
        Me._Text2_39.Text = "HELP.TXT"
        Me._Text2_39.Visible = False
        '
        '_Text2_38
        '
        Me._Text2_38.AcceptsReturn = True
        Me._Text2_38.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_38.Location = New System.Drawing.Point(823, 320)
        Me._Text2_38.MaxLength = 0
        Me._Text2_38.Name = "_Text2_38"
        Me._Text2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_38.Size = New System.Drawing.Size(161, 19)
        Me._Text2_38.TabIndex = 52
        Me._Text2_38.Text = "HELP.PDF"
        Me._Text2_38.Visible = False
        '
        '_Text2_37
        '
        Me._Text2_37.AcceptsReturn = True
        Me._Text2_37.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_37.Location = New System.Drawing.Point(823, 295)
        Me._Text2_37.MaxLength = 0
        Me._Text2_37.Name = "_Text2_37"
        Me._Text2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_37.Size = New System.Drawing.Size(161, 19)
        Me._Text2_37.TabIndex = 51
        Me._Text2_37.Text = "HARI_JS1_13.PRP"
        Me._Text2_37.Visible = False
        '
        '_Text2_36
        '
        Me._Text2_36.AcceptsReturn = True
        Me._Text2_36.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_36.Location = New System.Drawing.Point(823, 272)
        Me._Text2_36.MaxLength = 0
        Me._Text2_36.Name = "_Text2_36"
        Me._Text2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_36.Size = New System.Drawing.Size(161, 19)
        Me._Text2_36.TabIndex = 50
        Me._Text2_36.Text = "HARI_750_27.PRP"
        Me._Text2_36.Visible = False
        '
        '_Text2_35
        '
        Me._Text2_35.AcceptsReturn = True
        Me._Text2_35.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_35.Location = New System.Drawing.Point(823, 247)
        Me._Text2_35.MaxLength = 0
        Me._Text2_35.Name = "_Text2_35"
        Me._Text2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_35.Size = New System.Drawing.Size(161, 19)
        Me._Text2_35.TabIndex = 49
        Me._Text2_35.Text = "HARI_750_232.PRP"
        Me._Text2_35.Visible = False
        '
        '_Text2_34
        '
        Me._Text2_34.AcceptsReturn = True
        Me._Text2_34.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_34.Location = New System.Drawing.Point(823, 224)
        Me._Text2_34.MaxLength = 0
        Me._Text2_34.Name = "_Text2_34"
        Me._Text2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_34.Size = New System.Drawing.Size(161, 19)
        Me._Text2_34.TabIndex = 48
        Me._Text2_34.Text = "HARI_750_23.PRP"
        Me._Text2_34.Visible = False
        '
        '_Text2_33
        '
        Me._Text2_33.AcceptsReturn = True
        Me._Text2_33.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_33.Location = New System.Drawing.Point(823, 200)
        Me._Text2_33.MaxLength = 0
        Me._Text2_33.Name = "_Text2_33"
        Me._Text2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_33.Size = New System.Drawing.Size(161, 19)
        Me._Text2_33.TabIndex = 47
        Me._Text2_33.Text = "HARI_750.PRP"
        Me._Text2_33.Visible = False
        '
        '_Text2_32
        '
        Me._Text2_32.AcceptsReturn = True
        Me._Text2_32.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_32.Location = New System.Drawing.Point(823, 176)
        Me._Text2_32.MaxLength = 0
        Me._Text2_32.Name = "_Text2_32"
        Me._Text2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_32.Size = New System.Drawing.Size(161, 19)
        Me._Text2_32.TabIndex = 46
        Me._Text2_32.Text = "HARI_700_34.PRP"
        Me._Text2_32.Visible = False
        '
        '_Text2_31
        '
        Me._Text2_31.AcceptsReturn = True
        Me._Text2_31.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_31.Location = New System.Drawing.Point(823, 151)
        Me._Text2_31.MaxLength = 0
        Me._Text2_31.Name = "_Text2_31"
        Me._Text2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_31.Size = New System.Drawing.Size(161, 19)
        Me._Text2_31.TabIndex = 45
        Me._Text2_31.Text = "HARI_700_27.PRP"
        Me._Text2_31.Visible = False
        '
        '_Text2_30
        '
        Me._Text2_30.AcceptsReturn = True
        Me._Text2_30.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_30.Location = New System.Drawing.Point(823, 128)
        Me._Text2_30.MaxLength = 0
        Me._Text2_30.Name = "_Text2_30"
        Me._Text2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_30.Size = New System.Drawing.Size(161, 19)
        Me._Text2_30.TabIndex = 44
        Me._Text2_30.Text = "HARI_700_232.PRP"
        Me._Text2_30.Visible = False
        '
        '_Text2_29
        '
        Me._Text2_29.AcceptsReturn = True
        Me._Text2_29.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_29.Location = New System.Drawing.Point(823, 103)
        Me._Text2_29.MaxLength = 0
        Me._Text2_29.Name = "_Text2_29"
        Me._Text2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_29.Size = New System.Drawing.Size(161, 19)
        Me._Text2_29.TabIndex = 43
        Me._Text2_29.Text = "HARI_700.PRP"
        Me._Text2_29.Visible = False
        '
        '_Text2_28
        '
        Me._Text2_28.AcceptsReturn = True
        Me._Text2_28.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_28.Location = New System.Drawing.Point(823, 78)
        Me._Text2_28.MaxLength = 0
        Me._Text2_28.Name = "_Text2_28"
        Me._Text2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_28.Size = New System.Drawing.Size(161, 19)
        Me._Text2_28.TabIndex = 42
        Me._Text2_28.Text = "HARI_670_29.PRP"
        Me._Text2_28.Visible = False
        '
        '_Text2_27
        '
        Me._Text2_27.AcceptsReturn = True
        Me._Text2_27.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_27.Location = New System.Drawing.Point(823, 56)
        Me._Text2_27.MaxLength = 0
        Me._Text2_27.Name = "_Text2_27"
        Me._Text2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_27.Size = New System.Drawing.Size(161, 19)
        Me._Text2_27.TabIndex = 41
        Me._Text2_27.Text = "HARI_670_27.PRP"
        Me._Text2_27.Visible = False
        '
        '_Text2_26
        '
        Me._Text2_26.AcceptsReturn = True
        Me._Text2_26.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_26.Location = New System.Drawing.Point(823, 32)
        Me._Text2_26.MaxLength = 0
        Me._Text2_26.Name = "_Text2_26"
        Me._Text2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_26.Size = New System.Drawing.Size(161, 19)
        Me._Text2_26.TabIndex = 40
        Me._Text2_26.Text = "HARI_670_232.PRP"
        Me._Text2_26.Visible = False
        '
        '_Text2_25
        '
        Me._Text2_25.AcceptsReturn = True
        Me._Text2_25.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_25.Location = New System.Drawing.Point(656, 636)
        Me._Text2_25.MaxLength = 0
        Me._Text2_25.Name = "_Text2_25"
        Me._Text2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_25.Size = New System.Drawing.Size(161, 19)
        Me._Text2_25.TabIndex = 39
        Me._Text2_25.Text = "HARI_670_23.PRP"
        Me._Text2_25.Visible = False
        '
        '_Text2_24
        '
        Me._Text2_24.AcceptsReturn = True
        Me._Text2_24.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_24.Location = New System.Drawing.Point(656, 611)
        Me._Text2_24.MaxLength = 0
        Me._Text2_24.Name = "_Text2_24"
        Me._Text2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_24.Size = New System.Drawing.Size(161, 19)
        Me._Text2_24.TabIndex = 38
        Me._Text2_24.Text = "HARI_670_1724.PRP"
        Me._Text2_24.Visible = False
        '
        '_Text2_23
        '
        Me._Text2_23.AcceptsReturn = True
        Me._Text2_23.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_23.Location = New System.Drawing.Point(656, 586)
        Me._Text2_23.MaxLength = 0
        Me._Text2_23.Name = "_Text2_23"
        Me._Text2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_23.Size = New System.Drawing.Size(161, 19)
        Me._Text2_23.TabIndex = 37
        Me._Text2_23.Text = "HARI_670_13.PRP"
        Me._Text2_23.Visible = False
        '
        '_Text2_22
        '
        Me._Text2_22.AcceptsReturn = True
        Me._Text2_22.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_22.Location = New System.Drawing.Point(656, 561)
        Me._Text2_22.MaxLength = 0
        Me._Text2_22.Name = "_Text2_22"
        Me._Text2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_22.Size = New System.Drawing.Size(161, 19)
        Me._Text2_22.TabIndex = 36
        Me._Text2_22.Text = "HARI_670R_29.PRP"
        Me._Text2_22.Visible = False
        '
        '_Text2_21
        '
        Me._Text2_21.AcceptsReturn = True
        Me._Text2_21.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_21.Location = New System.Drawing.Point(656, 536)
        Me._Text2_21.MaxLength = 0
        Me._Text2_21.Name = "_Text2_21"
        Me._Text2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_21.Size = New System.Drawing.Size(161, 19)
        Me._Text2_21.TabIndex = 35
        Me._Text2_21.Text = "HARI_670R_27.PRP"
        Me._Text2_21.Visible = False
        '
        '_Text2_20
        '
        Me._Text2_20.AcceptsReturn = True
        Me._Text2_20.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_20.Location = New System.Drawing.Point(656, 512)
        Me._Text2_20.MaxLength = 0
        Me._Text2_20.Name = "_Text2_20"
        Me._Text2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_20.Size = New System.Drawing.Size(161, 19)
        Me._Text2_20.TabIndex = 34
        Me._Text2_20.Text = "HARI_670R_232.PRP"
        Me._Text2_20.Visible = False
        '
        '_Text2_19
        '
        Me._Text2_19.AcceptsReturn = True
        Me._Text2_19.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_19.Location = New System.Drawing.Point(656, 488)
        Me._Text2_19.MaxLength = 0
        Me._Text2_19.Name = "_Text2_19"
        Me._Text2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_19.Size = New System.Drawing.Size(161, 19)
        Me._Text2_19.TabIndex = 33
        Me._Text2_19.Text = "HARI_670R_23.PRP"
        Me._Text2_19.Visible = False
        '
        '_Text2_18
        '
        Me._Text2_18.AcceptsReturn = True
        Me._Text2_18.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_18.Location = New System.Drawing.Point(656, 464)
        Me._Text2_18.MaxLength = 0
        Me._Text2_18.Name = "_Text2_18"
        Me._Text2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_18.Size = New System.Drawing.Size(161, 19)
        Me._Text2_18.TabIndex = 32
        Me._Text2_18.Text = "HARI_670R_1724.PRP"
        Me._Text2_18.Visible = False
        '
        '_Text2_17
        '
        Me._Text2_17.AcceptsReturn = True
        Me._Text2_17.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_17.Location = New System.Drawing.Point(656, 440)
        Me._Text2_17.MaxLength = 0
        Me._Text2_17.Name = "_Text2_17"
        Me._Text2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_17.Size = New System.Drawing.Size(161, 19)
        Me._Text2_17.TabIndex = 31
        Me._Text2_17.Text = "HARI_670R_13.PRP"
        Me._Text2_17.Visible = False
        '
        '_Text2_16
        '
        Me._Text2_16.AcceptsReturn = True
        Me._Text2_16.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_16.Location = New System.Drawing.Point(656, 416)
        Me._Text2_16.MaxLength = 0
        Me._Text2_16.Name = "_Text2_16"
        Me._Text2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_16.Size = New System.Drawing.Size(161, 19)
        Me._Text2_16.TabIndex = 30
        Me._Text2_16.Text = "HARI_670R.PRP"
        Me._Text2_16.Visible = False
        '
        '_Text2_15
        '
        Me._Text2_15.AcceptsReturn = True
        Me._Text2_15.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_15.Location = New System.Drawing.Point(656, 392)
        Me._Text2_15.MaxLength = 0
        Me._Text2_15.Name = "_Text2_15"
        Me._Text2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_15.Size = New System.Drawing.Size(161, 19)
        Me._Text2_15.TabIndex = 29
        Me._Text2_15.Text = "HARI_670.PRP"
        Me._Text2_15.Visible = False
        '
        '_Text2_14
        '
        Me._Text2_14.AcceptsReturn = True
        Me._Text2_14.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_14.Location = New System.Drawing.Point(656, 368)
        Me._Text2_14.MaxLength = 0
        Me._Text2_14.Name = "_Text2_14"
        Me._Text2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_14.Size = New System.Drawing.Size(161, 19)
        Me._Text2_14.TabIndex = 28
        Me._Text2_14.Text = "HARI_550_29.PRP"
        Me._Text2_14.Visible = False
        '
        '_Text2_13
        '
        Me._Text2_13.AcceptsReturn = True
        Me._Text2_13.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_13.Location = New System.Drawing.Point(656, 344)
        Me._Text2_13.MaxLength = 0
        Me._Text2_13.Name = "_Text2_13"
        Me._Text2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_13.Size = New System.Drawing.Size(161, 19)
        Me._Text2_13.TabIndex = 27
        Me._Text2_13.Text = "HARI_550_27.PRP"
        Me._Text2_13.Visible = False
        '
        '_Text2_12
        '
        Me._Text2_12.AcceptsReturn = True
        Me._Text2_12.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_12.Location = New System.Drawing.Point(656, 320)
        Me._Text2_12.MaxLength = 0
        Me._Text2_12.Name = "_Text2_12"
        Me._Text2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_12.Size = New System.Drawing.Size(161, 19)
        Me._Text2_12.TabIndex = 26
        Me._Text2_12.Text = "HARI_550_24.PRP"
        Me._Text2_12.Visible = False
        '
        '_Text2_11
        '
        Me._Text2_11.AcceptsReturn = True
        Me._Text2_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_11.Location = New System.Drawing.Point(656, 296)
        Me._Text2_11.MaxLength = 0
        Me._Text2_11.Name = "_Text2_11"
        Me._Text2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_11.Size = New System.Drawing.Size(161, 19)
        Me._Text2_11.TabIndex = 25
        Me._Text2_11.Text = "HARI_550_232.PRP"
        Me._Text2_11.Visible = False
        '
        '_Text2_10
        '
        Me._Text2_10.AcceptsReturn = True
        Me._Text2_10.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_10.Location = New System.Drawing.Point(656, 272)
        Me._Text2_10.MaxLength = 0
        Me._Text2_10.Name = "_Text2_10"
        Me._Text2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_10.Size = New System.Drawing.Size(161, 19)
        Me._Text2_10.TabIndex = 24
        Me._Text2_10.Text = "HARI_550_23.PRP"
        Me._Text2_10.Visible = False
        '
        '_Text2_9
        '
        Me._Text2_9.AcceptsReturn = True
        Me._Text2_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_9.Location = New System.Drawing.Point(656, 248)
        Me._Text2_9.MaxLength = 0
        Me._Text2_9.Name = "_Text2_9"
        Me._Text2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_9.Size = New System.Drawing.Size(161, 19)
        Me._Text2_9.TabIndex = 23
        Me._Text2_9.Text = "HARI_550_1724.PRP"
        Me._Text2_9.Visible = False
        '
        '_Text2_8
        '
        Me._Text2_8.AcceptsReturn = True
        Me._Text2_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_8.Location = New System.Drawing.Point(656, 224)
        Me._Text2_8.MaxLength = 0
        Me._Text2_8.Name = "_Text2_8"
        Me._Text2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_8.Size = New System.Drawing.Size(161, 19)
        Me._Text2_8.TabIndex = 22
        Me._Text2_8.Text = "HARI_550_13.PRP"
        Me._Text2_8.Visible = False
        '
        '_Text2_7
        '
        Me._Text2_7.AcceptsReturn = True
        Me._Text2_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_7.Location = New System.Drawing.Point(656, 200)
        Me._Text2_7.MaxLength = 0
        Me._Text2_7.Name = "_Text2_7"
        Me._Text2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_7.Size = New System.Drawing.Size(161, 19)
        Me._Text2_7.TabIndex = 21
        Me._Text2_7.Text = "HARI_550.PRP"
        Me._Text2_7.Visible = False
        '
        '_Text2_6
        '
        Me._Text2_6.AcceptsReturn = True
        Me._Text2_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_6.Location = New System.Drawing.Point(656, 176)
        Me._Text2_6.MaxLength = 0
        Me._Text2_6.Name = "_Text2_6"
        Me._Text2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_6.Size = New System.Drawing.Size(161, 19)
        Me._Text2_6.TabIndex = 20
        Me._Text2_6.Text = "HARI_400_29.PRP"
        Me._Text2_6.Visible = False
        '
        '_Text2_5
        '
        Me._Text2_5.AcceptsReturn = True
        Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_5.Location = New System.Drawing.Point(656, 152)
        Me._Text2_5.MaxLength = 0
        Me._Text2_5.Name = "_Text2_5"
        Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_5.Size = New System.Drawing.Size(161, 19)
        Me._Text2_5.TabIndex = 19
        Me._Text2_5.Text = "HARI_400_23.PRP"
        Me._Text2_5.Visible = False
        '
        '_Text2_4
        '
        Me._Text2_4.AcceptsReturn = True
        Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_4.Location = New System.Drawing.Point(656, 128)
        Me._Text2_4.MaxLength = 0
        Me._Text2_4.Name = "_Text2_4"
        Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_4.Size = New System.Drawing.Size(161, 19)
        Me._Text2_4.TabIndex = 18
        Me._Text2_4.Text = "HARI_400_1724.PRP"
        Me._Text2_4.Visible = False
        '
        '_Text2_3
        '
        Me._Text2_3.AcceptsReturn = True
        Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_3.Location = New System.Drawing.Point(656, 104)
        Me._Text2_3.MaxLength = 0
        Me._Text2_3.Name = "_Text2_3"
        Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_3.Size = New System.Drawing.Size(161, 19)
        Me._Text2_3.TabIndex = 17
        Me._Text2_3.Text = "HARI_400.PRP"
        Me._Text2_3.Visible = False
        '
        '_Text2_2
        '
        Me._Text2_2.AcceptsReturn = True
        Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_2.Location = New System.Drawing.Point(656, 80)
        Me._Text2_2.MaxLength = 0
        Me._Text2_2.Name = "_Text2_2"
        Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_2.Size = New System.Drawing.Size(161, 19)
        Me._Text2_2.TabIndex = 16
        Me._Text2_2.Text = "HARI_1161.PRP"
        Me._Text2_2.Visible = False
        '
        '_Text2_1
        '
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_1.Location = New System.Drawing.Point(656, 56)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(161, 19)
        Me._Text2_1.TabIndex = 15
        Me._Text2_1.Text = "004karte.bmp"
        Me._Text2_1.Visible = False
        '
        '_Text2_0
        '
        Me._Text2_0.AcceptsReturn = True
        Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_0.Location = New System.Drawing.Point(656, 32)
        Me._Text2_0.MaxLength = 0
        Me._Text2_0.Name = "_Text2_0"
        Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_0.Size = New System.Drawing.Size(161, 19)
        Me._Text2_0.TabIndex = 14
        Me._Text2_0.Text = "002karte.bmp"
        Me._Text2_0.Visible = False
        '
        'Voice1
        '
        Me.Voice1.Enabled = True
        Me.Voice1.Location = New System.Drawing.Point(16, 16)
        Me.Voice1.Name = "Voice1"
        Me.Voice1.OcxState = CType(resources.GetObject("Voice1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Voice1.Size = New System.Drawing.Size(33, 32)
        Me.Voice1.TabIndex = 85
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Check4)
        Me.Frame1.Controls.Add(Me.Check3)
        Me.Frame1.Controls.Add(Me.Check2)
        Me.Frame1.Controls.Add(Me.Check1)
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(34, 304)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(568, 281)
        Me.Frame1.TabIndex = 9
        Me.Frame1.TabStop = False
        '
        'Check4
        '
        Me.Check4.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(23, 107)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(539, 28)
        Me.Check4.TabIndex = 14
        Me.Check4.Text = "　Cドライブの「Program Files (x86)」に「ＤＫシステム」のフォルダがある場合。"
        Me.Check4.UseVisualStyleBackColor = False
        '
        'Check3
        '
        Me.Check3.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(23, 148)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(393, 25)
        Me.Check3.TabIndex = 4
        Me.Check3.Text = "　上記以外に「ＤＫシステム」のフォルダがある場合。"
        Me.Check3.UseVisualStyleBackColor = False
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(23, 71)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(528, 26)
        Me.Check2.TabIndex = 3
        Me.Check2.Text = "　Cドライブの「Program Files」に「ＤＫシステム」のフォルダがある場合。"
        Me.Check2.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(24, 32)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(377, 25)
        Me.Check1.TabIndex = 2
        Me.Check1.Text = "　Cドライブに「ＤＫシステム」のフォルダがある場合。"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(321, 179)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(81, 25)
        Me.Command3.TabIndex = 6
        Me.Command3.Text = "参照"
        Me.Command3.UseVisualStyleBackColor = False
        Me.Command3.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(40, 179)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(253, 23)
        Me.Text1.TabIndex = 5
        Me.Text1.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(23, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(379, 25)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "「参照」をクリックした場合は、DKシステムのフォルダ内のファイルを１つクリックして、そのファイル名" & _
    "の部分は削除して下さい。"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(44, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(313, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "※　例　Ｄ：￥DKシステム　としてください。"
        Me.Label3.Visible = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(380, 591)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(97, 33)
        Me.Command2.TabIndex = 8
        Me.Command2.Text = "キャンセル"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(166, 591)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(97, 33)
        Me.Command1.TabIndex = 7
        Me.Command1.Text = "実行"
        Me.Command1.UseVisualStyleBackColor = False
        Me.Command1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(75, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(462, 33)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "※  ラジオボタンのどれかをチェックして、実行をクリックして下さい。"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(104, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(433, 33)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "ＤＫシステムを最新にバージョンアップします。"
        '
        'AxVoice1
        '
        Me.AxVoice1.Enabled = True
        Me.AxVoice1.Location = New System.Drawing.Point(16, 54)
        Me.AxVoice1.Name = "AxVoice1"
        Me.AxVoice1.OcxState = CType(resources.GetObject("AxVoice1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxVoice1.Size = New System.Drawing.Size(33, 32)
        Me.AxVoice1.TabIndex = 86
        '
        '_Text2_70
        '
        Me._Text2_70.AcceptsReturn = True
        Me._Text2_70.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_70.Location = New System.Drawing.Point(990, 463)
        Me._Text2_70.MaxLength = 0
        Me._Text2_70.Name = "_Text2_70"
        Me._Text2_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_70.Size = New System.Drawing.Size(161, 19)
        Me._Text2_70.TabIndex = 87
        Me._Text2_70.Text = "Massage_670_29.PRP"
        Me._Text2_70.Visible = False
        '
        '_Text2_71
        '
        Me._Text2_71.AcceptsReturn = True
        Me._Text2_71.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_71.Location = New System.Drawing.Point(990, 488)
        Me._Text2_71.MaxLength = 0
        Me._Text2_71.Name = "_Text2_71"
        Me._Text2_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_71.Size = New System.Drawing.Size(161, 19)
        Me._Text2_71.TabIndex = 88
        Me._Text2_71.Text = "Massage_700.PRP"
        Me._Text2_71.Visible = False
        '
        '_Text2_72
        '
        Me._Text2_72.AcceptsReturn = True
        Me._Text2_72.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_72.Location = New System.Drawing.Point(990, 513)
        Me._Text2_72.MaxLength = 0
        Me._Text2_72.Name = "_Text2_72"
        Me._Text2_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_72.Size = New System.Drawing.Size(161, 19)
        Me._Text2_72.TabIndex = 89
        Me._Text2_72.Text = "Massage_700_232.PRP"
        Me._Text2_72.Visible = False
        '
        '_Text2_73
        '
        Me._Text2_73.AcceptsReturn = True
        Me._Text2_73.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_73.Location = New System.Drawing.Point(990, 538)
        Me._Text2_73.MaxLength = 0
        Me._Text2_73.Name = "_Text2_73"
        Me._Text2_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_73.Size = New System.Drawing.Size(161, 19)
        Me._Text2_73.TabIndex = 90
        Me._Text2_73.Text = "Massage_700_27.PRP"
        Me._Text2_73.Visible = False
        '
        '_Text2_74
        '
        Me._Text2_74.AcceptsReturn = True
        Me._Text2_74.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_74.Location = New System.Drawing.Point(990, 561)
        Me._Text2_74.MaxLength = 0
        Me._Text2_74.Name = "_Text2_74"
        Me._Text2_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_74.Size = New System.Drawing.Size(161, 19)
        Me._Text2_74.TabIndex = 91
        Me._Text2_74.Text = "Massage_700_34.PRP"
        Me._Text2_74.Visible = False
        '
        '_Text2_75
        '
        Me._Text2_75.AcceptsReturn = True
        Me._Text2_75.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_75.Location = New System.Drawing.Point(990, 585)
        Me._Text2_75.MaxLength = 0
        Me._Text2_75.Name = "_Text2_75"
        Me._Text2_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_75.Size = New System.Drawing.Size(161, 19)
        Me._Text2_75.TabIndex = 92
        Me._Text2_75.Text = "Massage_750.PRP"
        Me._Text2_75.Visible = False
        '
        '_Text2_76
        '
        Me._Text2_76.AcceptsReturn = True
        Me._Text2_76.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_76.Location = New System.Drawing.Point(990, 609)
        Me._Text2_76.MaxLength = 0
        Me._Text2_76.Name = "_Text2_76"
        Me._Text2_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_76.Size = New System.Drawing.Size(161, 19)
        Me._Text2_76.TabIndex = 93
        Me._Text2_76.Text = "Massage_750_232.PRP"
        Me._Text2_76.Visible = False
        '
        '_Text2_77
        '
        Me._Text2_77.AcceptsReturn = True
        Me._Text2_77.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_77.Location = New System.Drawing.Point(990, 634)
        Me._Text2_77.MaxLength = 0
        Me._Text2_77.Name = "_Text2_77"
        Me._Text2_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_77.Size = New System.Drawing.Size(161, 19)
        Me._Text2_77.TabIndex = 94
        Me._Text2_77.Text = "Massage_750_27.PRP"
        Me._Text2_77.Visible = False
        '
        '_Text2_78
        '
        Me._Text2_78.AcceptsReturn = True
        Me._Text2_78.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_78.Location = New System.Drawing.Point(1157, 32)
        Me._Text2_78.MaxLength = 0
        Me._Text2_78.Name = "_Text2_78"
        Me._Text2_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_78.Size = New System.Drawing.Size(161, 19)
        Me._Text2_78.TabIndex = 95
        Me._Text2_78.Text = "Massage_JS1_13.PRP"
        Me._Text2_78.Visible = False
        '
        '_Text2_79
        '
        Me._Text2_79.AcceptsReturn = True
        Me._Text2_79.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_79.Location = New System.Drawing.Point(1157, 54)
        Me._Text2_79.MaxLength = 0
        Me._Text2_79.Name = "_Text2_79"
        Me._Text2_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_79.Size = New System.Drawing.Size(161, 19)
        Me._Text2_79.TabIndex = 96
        Me._Text2_79.Text = "old_only127.PRP"
        Me._Text2_79.Visible = False
        '
        '_Text2_80
        '
        Me._Text2_80.AcceptsReturn = True
        Me._Text2_80.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_80.Location = New System.Drawing.Point(1157, 78)
        Me._Text2_80.MaxLength = 0
        Me._Text2_80.Name = "_Text2_80"
        Me._Text2_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_80.Size = New System.Drawing.Size(161, 19)
        Me._Text2_80.TabIndex = 97
        Me._Text2_80.Text = "old_only1272.PRP"
        Me._Text2_80.Visible = False
        '
        '_Text2_81
        '
        Me._Text2_81.AcceptsReturn = True
        Me._Text2_81.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_81.Location = New System.Drawing.Point(1157, 102)
        Me._Text2_81.MaxLength = 0
        Me._Text2_81.Name = "_Text2_81"
        Me._Text2_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_81.Size = New System.Drawing.Size(161, 19)
        Me._Text2_81.TabIndex = 98
        Me._Text2_81.Text = "old_only227.PRP"
        Me._Text2_81.Visible = False
        '
        '_Text2_82
        '
        Me._Text2_82.AcceptsReturn = True
        Me._Text2_82.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_82.Location = New System.Drawing.Point(1157, 125)
        Me._Text2_82.MaxLength = 0
        Me._Text2_82.Name = "_Text2_82"
        Me._Text2_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_82.Size = New System.Drawing.Size(161, 19)
        Me._Text2_82.TabIndex = 99
        Me._Text2_82.Text = "old_only2272.PRP"
        Me._Text2_82.Visible = False
        '
        '_Text2_83
        '
        Me._Text2_83.AcceptsReturn = True
        Me._Text2_83.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_83.Location = New System.Drawing.Point(1157, 150)
        Me._Text2_83.MaxLength = 0
        Me._Text2_83.Name = "_Text2_83"
        Me._Text2_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_83.Size = New System.Drawing.Size(161, 19)
        Me._Text2_83.TabIndex = 100
        Me._Text2_83.Text = "OURYOUUCHIWAKE.PRP"
        Me._Text2_83.Visible = False
        '
        '_Text2_84
        '
        Me._Text2_84.AcceptsReturn = True
        Me._Text2_84.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_84.Location = New System.Drawing.Point(1157, 174)
        Me._Text2_84.MaxLength = 0
        Me._Text2_84.Name = "_Text2_84"
        Me._Text2_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_84.Size = New System.Drawing.Size(161, 19)
        Me._Text2_84.TabIndex = 101
        Me._Text2_84.Text = "RYOUSHUU.PRP"
        Me._Text2_84.Visible = False
        '
        '_Text2_85
        '
        Me._Text2_85.AcceptsReturn = True
        Me._Text2_85.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_85.Location = New System.Drawing.Point(1157, 199)
        Me._Text2_85.MaxLength = 0
        Me._Text2_85.Name = "_Text2_85"
        Me._Text2_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_85.Size = New System.Drawing.Size(161, 19)
        Me._Text2_85.TabIndex = 102
        Me._Text2_85.Text = "RYOUSHUU_1.PRP"
        Me._Text2_85.Visible = False
        '
        '_Text2_86
        '
        Me._Text2_86.AcceptsReturn = True
        Me._Text2_86.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_86.Location = New System.Drawing.Point(1157, 222)
        Me._Text2_86.MaxLength = 0
        Me._Text2_86.Name = "_Text2_86"
        Me._Text2_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_86.Size = New System.Drawing.Size(161, 19)
        Me._Text2_86.TabIndex = 103
        Me._Text2_86.Text = "RYOUSHUU_10.PRP"
        Me._Text2_86.Visible = False
        '
        '_Text2_87
        '
        Me._Text2_87.AcceptsReturn = True
        Me._Text2_87.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_87.Location = New System.Drawing.Point(1157, 246)
        Me._Text2_87.MaxLength = 0
        Me._Text2_87.Name = "_Text2_87"
        Me._Text2_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_87.Size = New System.Drawing.Size(161, 19)
        Me._Text2_87.TabIndex = 104
        Me._Text2_87.Text = "RYOUSHUU_2.PRP"
        Me._Text2_87.Visible = False
        '
        '_Text2_88
        '
        Me._Text2_88.AcceptsReturn = True
        Me._Text2_88.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_88.Location = New System.Drawing.Point(1157, 270)
        Me._Text2_88.MaxLength = 0
        Me._Text2_88.Name = "_Text2_88"
        Me._Text2_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_88.Size = New System.Drawing.Size(161, 19)
        Me._Text2_88.TabIndex = 105
        Me._Text2_88.Text = "RYOUSHUU_20.PRP"
        Me._Text2_88.Visible = False
        '
        '_Text2_89
        '
        Me._Text2_89.AcceptsReturn = True
        Me._Text2_89.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_89.Location = New System.Drawing.Point(1157, 295)
        Me._Text2_89.MaxLength = 0
        Me._Text2_89.Name = "_Text2_89"
        Me._Text2_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_89.Size = New System.Drawing.Size(161, 19)
        Me._Text2_89.TabIndex = 106
        Me._Text2_89.Text = "RYOUSHUU_2018h.PRP"
        Me._Text2_89.Visible = False
        '
        '_Text2_90
        '
        Me._Text2_90.AcceptsReturn = True
        Me._Text2_90.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_90.Location = New System.Drawing.Point(1157, 320)
        Me._Text2_90.MaxLength = 0
        Me._Text2_90.Name = "_Text2_90"
        Me._Text2_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_90.Size = New System.Drawing.Size(161, 19)
        Me._Text2_90.TabIndex = 107
        Me._Text2_90.Text = "RYOUSHUU_2018m.PRP"
        Me._Text2_90.Visible = False
        '
        '_Text2_91
        '
        Me._Text2_91.AcceptsReturn = True
        Me._Text2_91.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_91.Location = New System.Drawing.Point(1157, 346)
        Me._Text2_91.MaxLength = 0
        Me._Text2_91.Name = "_Text2_91"
        Me._Text2_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_91.Size = New System.Drawing.Size(161, 19)
        Me._Text2_91.TabIndex = 108
        Me._Text2_91.Text = "SA523.PRP"
        Me._Text2_91.Visible = False
        '
        '_Text2_92
        '
        Me._Text2_92.AcceptsReturn = True
        Me._Text2_92.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_92.Location = New System.Drawing.Point(1157, 371)
        Me._Text2_92.MaxLength = 0
        Me._Text2_92.Name = "_Text2_92"
        Me._Text2_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_92.Size = New System.Drawing.Size(161, 19)
        Me._Text2_92.TabIndex = 109
        Me._Text2_92.Text = "SA523_08.PRP"
        Me._Text2_92.Visible = False
        '
        '_Text2_93
        '
        Me._Text2_93.AcceptsReturn = True
        Me._Text2_93.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_93.Location = New System.Drawing.Point(1157, 394)
        Me._Text2_93.MaxLength = 0
        Me._Text2_93.Name = "_Text2_93"
        Me._Text2_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_93.Size = New System.Drawing.Size(161, 19)
        Me._Text2_93.TabIndex = 110
        Me._Text2_93.Text = "SA523_13.PRP"
        Me._Text2_93.Visible = False
        '
        '_Text2_94
        '
        Me._Text2_94.AcceptsReturn = True
        Me._Text2_94.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_94.Location = New System.Drawing.Point(1157, 416)
        Me._Text2_94.MaxLength = 0
        Me._Text2_94.Name = "_Text2_94"
        Me._Text2_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_94.Size = New System.Drawing.Size(161, 19)
        Me._Text2_94.TabIndex = 111
        Me._Text2_94.Text = "SA523_2.PRP"
        Me._Text2_94.Visible = False
        '
        '_Text2_95
        '
        Me._Text2_95.AcceptsReturn = True
        Me._Text2_95.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_95.Location = New System.Drawing.Point(1157, 438)
        Me._Text2_95.MaxLength = 0
        Me._Text2_95.Name = "_Text2_95"
        Me._Text2_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_95.Size = New System.Drawing.Size(161, 19)
        Me._Text2_95.TabIndex = 112
        Me._Text2_95.Text = "SA523_2R.PRP"
        Me._Text2_95.Visible = False
        '
        '_Text2_96
        '
        Me._Text2_96.AcceptsReturn = True
        Me._Text2_96.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_96.Location = New System.Drawing.Point(1157, 463)
        Me._Text2_96.MaxLength = 0
        Me._Text2_96.Name = "_Text2_96"
        Me._Text2_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_96.Size = New System.Drawing.Size(161, 19)
        Me._Text2_96.TabIndex = 113
        Me._Text2_96.Text = "SA523_R.PRP"
        Me._Text2_96.Visible = False
        '
        '_Text2_97
        '
        Me._Text2_97.AcceptsReturn = True
        Me._Text2_97.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_97.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_97.Location = New System.Drawing.Point(1157, 488)
        Me._Text2_97.MaxLength = 0
        Me._Text2_97.Name = "_Text2_97"
        Me._Text2_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_97.Size = New System.Drawing.Size(161, 19)
        Me._Text2_97.TabIndex = 114
        Me._Text2_97.Text = "SAMPLE08.PRP"
        Me._Text2_97.Visible = False
        '
        '_Text2_98
        '
        Me._Text2_98.AcceptsReturn = True
        Me._Text2_98.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_98.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_98.Location = New System.Drawing.Point(1157, 512)
        Me._Text2_98.MaxLength = 0
        Me._Text2_98.Name = "_Text2_98"
        Me._Text2_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_98.Size = New System.Drawing.Size(161, 19)
        Me._Text2_98.TabIndex = 115
        Me._Text2_98.Text = "SAMPLE08_R.PRP"
        Me._Text2_98.Visible = False
        '
        '_Text2_99
        '
        Me._Text2_99.AcceptsReturn = True
        Me._Text2_99.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_99.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_99.Location = New System.Drawing.Point(1157, 538)
        Me._Text2_99.MaxLength = 0
        Me._Text2_99.Name = "_Text2_99"
        Me._Text2_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_99.Size = New System.Drawing.Size(161, 19)
        Me._Text2_99.TabIndex = 116
        Me._Text2_99.Text = "SAMPLE10.PRP"
        Me._Text2_99.Visible = False
        '
        '_Text2_100
        '
        Me._Text2_100.AcceptsReturn = True
        Me._Text2_100.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_100.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_100.Location = New System.Drawing.Point(1157, 560)
        Me._Text2_100.MaxLength = 0
        Me._Text2_100.Name = "_Text2_100"
        Me._Text2_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_100.Size = New System.Drawing.Size(161, 19)
        Me._Text2_100.TabIndex = 117
        Me._Text2_100.Text = "SAMPLE10_R.PRP"
        Me._Text2_100.Visible = False
        '
        '_Text2_101
        '
        Me._Text2_101.AcceptsReturn = True
        Me._Text2_101.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_101.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_101.Location = New System.Drawing.Point(1157, 586)
        Me._Text2_101.MaxLength = 0
        Me._Text2_101.Name = "_Text2_101"
        Me._Text2_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_101.Size = New System.Drawing.Size(161, 19)
        Me._Text2_101.TabIndex = 118
        Me._Text2_101.Text = "SAMPLE11.PRP"
        Me._Text2_101.Visible = False
        '
        '_Text2_102
        '
        Me._Text2_102.AcceptsReturn = True
        Me._Text2_102.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_102.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_102.Location = New System.Drawing.Point(1157, 609)
        Me._Text2_102.MaxLength = 0
        Me._Text2_102.Name = "_Text2_102"
        Me._Text2_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_102.Size = New System.Drawing.Size(161, 19)
        Me._Text2_102.TabIndex = 119
        Me._Text2_102.Text = "SAMPLE11_2.PRP"
        Me._Text2_102.Visible = False
        '
        '_Text2_103
        '
        Me._Text2_103.AcceptsReturn = True
        Me._Text2_103.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_103.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_103.Location = New System.Drawing.Point(1157, 634)
        Me._Text2_103.MaxLength = 0
        Me._Text2_103.Name = "_Text2_103"
        Me._Text2_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_103.Size = New System.Drawing.Size(161, 19)
        Me._Text2_103.TabIndex = 120
        Me._Text2_103.Text = "SAMPLE12.PRP"
        Me._Text2_103.Visible = False
        '
        '_Text2_124
        '
        Me._Text2_124.AcceptsReturn = True
        Me._Text2_124.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_124.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_124.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_124.Location = New System.Drawing.Point(1324, 514)
        Me._Text2_124.MaxLength = 0
        Me._Text2_124.Name = "_Text2_124"
        Me._Text2_124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_124.Size = New System.Drawing.Size(161, 19)
        Me._Text2_124.TabIndex = 121
        Me._Text2_124.Text = "SEJUTU1_R.PRP"
        Me._Text2_124.Visible = False
        '
        '_Text2_117
        '
        Me._Text2_117.AcceptsReturn = True
        Me._Text2_117.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_117.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_117.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_117.Location = New System.Drawing.Point(1324, 346)
        Me._Text2_117.MaxLength = 0
        Me._Text2_117.Name = "_Text2_117"
        Me._Text2_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_117.Size = New System.Drawing.Size(161, 19)
        Me._Text2_117.TabIndex = 135
        Me._Text2_117.Text = "SAMPLE8_2.PRP"
        Me._Text2_117.Visible = False
        '
        '_Text2_116
        '
        Me._Text2_116.AcceptsReturn = True
        Me._Text2_116.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_116.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_116.Location = New System.Drawing.Point(1324, 320)
        Me._Text2_116.MaxLength = 0
        Me._Text2_116.Name = "_Text2_116"
        Me._Text2_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_116.Size = New System.Drawing.Size(161, 19)
        Me._Text2_116.TabIndex = 134
        Me._Text2_116.Text = "SAMPLE8.PRP"
        Me._Text2_116.Visible = False
        '
        '_Text2_115
        '
        Me._Text2_115.AcceptsReturn = True
        Me._Text2_115.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_115.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_115.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_115.Location = New System.Drawing.Point(1324, 295)
        Me._Text2_115.MaxLength = 0
        Me._Text2_115.Name = "_Text2_115"
        Me._Text2_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_115.Size = New System.Drawing.Size(161, 19)
        Me._Text2_115.TabIndex = 133
        Me._Text2_115.Text = "SAMPLE7_R.PRP"
        Me._Text2_115.Visible = False
        '
        '_Text2_114
        '
        Me._Text2_114.AcceptsReturn = True
        Me._Text2_114.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_114.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_114.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_114.Location = New System.Drawing.Point(1324, 270)
        Me._Text2_114.MaxLength = 0
        Me._Text2_114.Name = "_Text2_114"
        Me._Text2_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_114.Size = New System.Drawing.Size(161, 19)
        Me._Text2_114.TabIndex = 132
        Me._Text2_114.Text = "SAMPLE7_2R.PRP"
        Me._Text2_114.Visible = False
        '
        '_Text2_113
        '
        Me._Text2_113.AcceptsReturn = True
        Me._Text2_113.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_113.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_113.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_113.Location = New System.Drawing.Point(1324, 246)
        Me._Text2_113.MaxLength = 0
        Me._Text2_113.Name = "_Text2_113"
        Me._Text2_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_113.Size = New System.Drawing.Size(161, 19)
        Me._Text2_113.TabIndex = 131
        Me._Text2_113.Text = "SAMPLE7_2.PRP"
        Me._Text2_113.Visible = False
        '
        '_Text2_112
        '
        Me._Text2_112.AcceptsReturn = True
        Me._Text2_112.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_112.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_112.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_112.Location = New System.Drawing.Point(1324, 222)
        Me._Text2_112.MaxLength = 0
        Me._Text2_112.Name = "_Text2_112"
        Me._Text2_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_112.Size = New System.Drawing.Size(161, 19)
        Me._Text2_112.TabIndex = 130
        Me._Text2_112.Text = "SAMPLE7.PRP"
        Me._Text2_112.Visible = False
        '
        '_Text2_111
        '
        Me._Text2_111.AcceptsReturn = True
        Me._Text2_111.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_111.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_111.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_111.Location = New System.Drawing.Point(1324, 200)
        Me._Text2_111.MaxLength = 0
        Me._Text2_111.Name = "_Text2_111"
        Me._Text2_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_111.Size = New System.Drawing.Size(161, 19)
        Me._Text2_111.TabIndex = 129
        Me._Text2_111.Text = "SAMPLE6_R.PRP"
        Me._Text2_111.Visible = False
        '
        '_Text2_110
        '
        Me._Text2_110.AcceptsReturn = True
        Me._Text2_110.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_110.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_110.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_110.Location = New System.Drawing.Point(1324, 174)
        Me._Text2_110.MaxLength = 0
        Me._Text2_110.Name = "_Text2_110"
        Me._Text2_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_110.Size = New System.Drawing.Size(161, 19)
        Me._Text2_110.TabIndex = 128
        Me._Text2_110.Text = "SAMPLE6.PRP"
        Me._Text2_110.Visible = False
        '
        '_Text2_109
        '
        Me._Text2_109.AcceptsReturn = True
        Me._Text2_109.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_109.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_109.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_109.Location = New System.Drawing.Point(1324, 150)
        Me._Text2_109.MaxLength = 0
        Me._Text2_109.Name = "_Text2_109"
        Me._Text2_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_109.Size = New System.Drawing.Size(161, 19)
        Me._Text2_109.TabIndex = 127
        Me._Text2_109.Text = "SAMPLE5_R.PRP"
        Me._Text2_109.Visible = False
        '
        '_Text2_108
        '
        Me._Text2_108.AcceptsReturn = True
        Me._Text2_108.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_108.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_108.Location = New System.Drawing.Point(1324, 125)
        Me._Text2_108.MaxLength = 0
        Me._Text2_108.Name = "_Text2_108"
        Me._Text2_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_108.Size = New System.Drawing.Size(161, 19)
        Me._Text2_108.TabIndex = 126
        Me._Text2_108.Text = "SAMPLE5_2R.PRP"
        Me._Text2_108.Visible = False
        '
        '_Text2_107
        '
        Me._Text2_107.AcceptsReturn = True
        Me._Text2_107.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_107.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_107.Location = New System.Drawing.Point(1324, 102)
        Me._Text2_107.MaxLength = 0
        Me._Text2_107.Name = "_Text2_107"
        Me._Text2_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_107.Size = New System.Drawing.Size(161, 19)
        Me._Text2_107.TabIndex = 125
        Me._Text2_107.Text = "SAMPLE5_2.PRP"
        Me._Text2_107.Visible = False
        '
        '_Text2_106
        '
        Me._Text2_106.AcceptsReturn = True
        Me._Text2_106.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_106.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_106.Location = New System.Drawing.Point(1324, 79)
        Me._Text2_106.MaxLength = 0
        Me._Text2_106.Name = "_Text2_106"
        Me._Text2_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_106.Size = New System.Drawing.Size(161, 19)
        Me._Text2_106.TabIndex = 124
        Me._Text2_106.Text = "SAMPLE5.PRP"
        Me._Text2_106.Visible = False
        '
        '_Text2_105
        '
        Me._Text2_105.AcceptsReturn = True
        Me._Text2_105.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_105.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_105.Location = New System.Drawing.Point(1324, 54)
        Me._Text2_105.MaxLength = 0
        Me._Text2_105.Name = "_Text2_105"
        Me._Text2_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_105.Size = New System.Drawing.Size(161, 19)
        Me._Text2_105.TabIndex = 123
        Me._Text2_105.Text = "SAMPLE13_2.PRP"
        Me._Text2_105.Visible = False
        '
        '_Text2_104
        '
        Me._Text2_104.AcceptsReturn = True
        Me._Text2_104.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_104.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_104.Location = New System.Drawing.Point(1324, 32)
        Me._Text2_104.MaxLength = 0
        Me._Text2_104.Name = "_Text2_104"
        Me._Text2_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_104.Size = New System.Drawing.Size(161, 19)
        Me._Text2_104.TabIndex = 122
        Me._Text2_104.Text = "SAMPLE13_1.PRP"
        Me._Text2_104.Visible = False
        '
        '_Text2_123
        '
        Me._Text2_123.AcceptsReturn = True
        Me._Text2_123.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_123.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_123.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_123.Location = New System.Drawing.Point(1324, 488)
        Me._Text2_123.MaxLength = 0
        Me._Text2_123.Name = "_Text2_123"
        Me._Text2_123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_123.Size = New System.Drawing.Size(161, 19)
        Me._Text2_123.TabIndex = 141
        Me._Text2_123.Text = "SEJUTU1.PRP"
        Me._Text2_123.Visible = False
        '
        '_Text2_122
        '
        Me._Text2_122.AcceptsReturn = True
        Me._Text2_122.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_122.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_122.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_122.Location = New System.Drawing.Point(1324, 463)
        Me._Text2_122.MaxLength = 0
        Me._Text2_122.Name = "_Text2_122"
        Me._Text2_122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_122.Size = New System.Drawing.Size(161, 19)
        Me._Text2_122.TabIndex = 140
        Me._Text2_122.Text = "sejutu1.gif"
        Me._Text2_122.Visible = False
        '
        '_Text2_121
        '
        Me._Text2_121.AcceptsReturn = True
        Me._Text2_121.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_121.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_121.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_121.Location = New System.Drawing.Point(1324, 438)
        Me._Text2_121.MaxLength = 0
        Me._Text2_121.Name = "_Text2_121"
        Me._Text2_121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_121.Size = New System.Drawing.Size(161, 19)
        Me._Text2_121.TabIndex = 139
        Me._Text2_121.Text = "SAMPLE9_R.PRP"
        Me._Text2_121.Visible = False
        '
        '_Text2_120
        '
        Me._Text2_120.AcceptsReturn = True
        Me._Text2_120.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_120.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_120.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_120.Location = New System.Drawing.Point(1324, 416)
        Me._Text2_120.MaxLength = 0
        Me._Text2_120.Name = "_Text2_120"
        Me._Text2_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_120.Size = New System.Drawing.Size(161, 19)
        Me._Text2_120.TabIndex = 138
        Me._Text2_120.Text = "SAMPLE9_2R.PRP"
        Me._Text2_120.Visible = False
        '
        '_Text2_119
        '
        Me._Text2_119.AcceptsReturn = True
        Me._Text2_119.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_119.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_119.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_119.Location = New System.Drawing.Point(1324, 394)
        Me._Text2_119.MaxLength = 0
        Me._Text2_119.Name = "_Text2_119"
        Me._Text2_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_119.Size = New System.Drawing.Size(161, 19)
        Me._Text2_119.TabIndex = 137
        Me._Text2_119.Text = "SAMPLE9_2.PRP"
        Me._Text2_119.Visible = False
        '
        '_Text2_118
        '
        Me._Text2_118.AcceptsReturn = True
        Me._Text2_118.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_118.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_118.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_118.Location = New System.Drawing.Point(1324, 371)
        Me._Text2_118.MaxLength = 0
        Me._Text2_118.Name = "_Text2_118"
        Me._Text2_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_118.Size = New System.Drawing.Size(161, 19)
        Me._Text2_118.TabIndex = 136
        Me._Text2_118.Text = "SAMPLE9.PRP"
        Me._Text2_118.Visible = False
        '
        '_Text2_125
        '
        Me._Text2_125.AcceptsReturn = True
        Me._Text2_125.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_125.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_125.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_125.Location = New System.Drawing.Point(1324, 539)
        Me._Text2_125.MaxLength = 0
        Me._Text2_125.Name = "_Text2_125"
        Me._Text2_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_125.Size = New System.Drawing.Size(161, 19)
        Me._Text2_125.TabIndex = 142
        Me._Text2_125.Text = "sejutu2.gif"
        Me._Text2_125.Visible = False
        '
        '_Text2_126
        '
        Me._Text2_126.AcceptsReturn = True
        Me._Text2_126.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_126.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_126.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_126.Location = New System.Drawing.Point(1324, 560)
        Me._Text2_126.MaxLength = 0
        Me._Text2_126.Name = "_Text2_126"
        Me._Text2_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_126.Size = New System.Drawing.Size(161, 19)
        Me._Text2_126.TabIndex = 143
        Me._Text2_126.Text = "SEJUTU2.PRP"
        Me._Text2_126.Visible = False
        '
        '_Text2_149
        '
        Me._Text2_149.AcceptsReturn = True
        Me._Text2_149.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_149.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_149.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_149.Location = New System.Drawing.Point(1491, 488)
        Me._Text2_149.MaxLength = 0
        Me._Text2_149.Name = "_Text2_149"
        Me._Text2_149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_149.Size = New System.Drawing.Size(161, 19)
        Me._Text2_149.TabIndex = 166
        Me._Text2_149.Text = "臨床電子DK.exe"
        Me._Text2_149.Visible = False
        '
        '_Text2_148
        '
        Me._Text2_148.AcceptsReturn = True
        Me._Text2_148.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_148.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_148.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_148.Location = New System.Drawing.Point(1491, 463)
        Me._Text2_148.MaxLength = 0
        Me._Text2_148.Name = "_Text2_148"
        Me._Text2_148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_148.Size = New System.Drawing.Size(161, 19)
        Me._Text2_148.TabIndex = 165
        Me._Text2_148.Text = "Massage_750_23.PRP"
        Me._Text2_148.Visible = False
        '
        '_Text2_146
        '
        Me._Text2_146.AcceptsReturn = True
        Me._Text2_146.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_146.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_146.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_146.Location = New System.Drawing.Point(1491, 416)
        Me._Text2_146.MaxLength = 0
        Me._Text2_146.Name = "_Text2_146"
        Me._Text2_146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_146.Size = New System.Drawing.Size(161, 19)
        Me._Text2_146.TabIndex = 164
        Me._Text2_146.Text = "VB5DB.DLL"
        Me._Text2_146.Visible = False
        '
        '_Text2_145
        '
        Me._Text2_145.AcceptsReturn = True
        Me._Text2_145.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_145.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_145.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_145.Location = New System.Drawing.Point(1491, 393)
        Me._Text2_145.MaxLength = 0
        Me._Text2_145.Name = "_Text2_145"
        Me._Text2_145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_145.Size = New System.Drawing.Size(161, 19)
        Me._Text2_145.TabIndex = 163
        Me._Text2_145.Text = "dblist32.ocx"
        Me._Text2_145.Visible = False
        '
        '_Text2_144
        '
        Me._Text2_144.AcceptsReturn = True
        Me._Text2_144.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_144.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_144.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_144.Location = New System.Drawing.Point(1491, 368)
        Me._Text2_144.MaxLength = 0
        Me._Text2_144.Name = "_Text2_144"
        Me._Text2_144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_144.Size = New System.Drawing.Size(161, 19)
        Me._Text2_144.TabIndex = 162
        Me._Text2_144.Text = "DBGRID32.OCX"
        Me._Text2_144.Visible = False
        '
        '_Text2_143
        '
        Me._Text2_143.AcceptsReturn = True
        Me._Text2_143.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_143.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_143.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_143.Location = New System.Drawing.Point(1491, 346)
        Me._Text2_143.MaxLength = 0
        Me._Text2_143.Name = "_Text2_143"
        Me._Text2_143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_143.Size = New System.Drawing.Size(161, 19)
        Me._Text2_143.TabIndex = 161
        Me._Text2_143.Text = "COMDLG32.OCX"
        Me._Text2_143.Visible = False
        '
        '_Text2_142
        '
        Me._Text2_142.AcceptsReturn = True
        Me._Text2_142.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_142.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_142.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_142.Location = New System.Drawing.Point(1491, 319)
        Me._Text2_142.MaxLength = 0
        Me._Text2_142.Name = "_Text2_142"
        Me._Text2_142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_142.Size = New System.Drawing.Size(161, 19)
        Me._Text2_142.TabIndex = 160
        Me._Text2_142.Text = "料金設定o2018.mdb"
        Me._Text2_142.Visible = False
        '
        '_Text2_141
        '
        Me._Text2_141.AcceptsReturn = True
        Me._Text2_141.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_141.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_141.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_141.Location = New System.Drawing.Point(1491, 295)
        Me._Text2_141.MaxLength = 0
        Me._Text2_141.Name = "_Text2_141"
        Me._Text2_141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_141.Size = New System.Drawing.Size(161, 19)
        Me._Text2_141.TabIndex = 159
        Me._Text2_141.Text = "料金設定o2016.mdb"
        Me._Text2_141.Visible = False
        '
        '_Text2_140
        '
        Me._Text2_140.AcceptsReturn = True
        Me._Text2_140.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_140.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_140.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_140.Location = New System.Drawing.Point(1491, 272)
        Me._Text2_140.MaxLength = 0
        Me._Text2_140.Name = "_Text2_140"
        Me._Text2_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_140.Size = New System.Drawing.Size(161, 19)
        Me._Text2_140.TabIndex = 158
        Me._Text2_140.Text = "料金設定o2000.mdb"
        Me._Text2_140.Visible = False
        '
        '_Text2_139
        '
        Me._Text2_139.AcceptsReturn = True
        Me._Text2_139.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_139.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_139.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_139.Location = New System.Drawing.Point(1491, 246)
        Me._Text2_139.MaxLength = 0
        Me._Text2_139.Name = "_Text2_139"
        Me._Text2_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_139.Size = New System.Drawing.Size(161, 19)
        Me._Text2_139.TabIndex = 157
        Me._Text2_139.Text = "料金設定2018.mdb"
        Me._Text2_139.Visible = False
        '
        '_Text2_138
        '
        Me._Text2_138.AcceptsReturn = True
        Me._Text2_138.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_138.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_138.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_138.Location = New System.Drawing.Point(1491, 221)
        Me._Text2_138.MaxLength = 0
        Me._Text2_138.Name = "_Text2_138"
        Me._Text2_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_138.Size = New System.Drawing.Size(161, 19)
        Me._Text2_138.TabIndex = 156
        Me._Text2_138.Text = "料金設定2016.mdb"
        Me._Text2_138.Visible = False
        '
        '_Text2_137
        '
        Me._Text2_137.AcceptsReturn = True
        Me._Text2_137.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_137.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_137.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_137.Location = New System.Drawing.Point(1491, 200)
        Me._Text2_137.MaxLength = 0
        Me._Text2_137.Name = "_Text2_137"
        Me._Text2_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_137.Size = New System.Drawing.Size(161, 19)
        Me._Text2_137.TabIndex = 155
        Me._Text2_137.Text = "料金設定2013.mdb"
        Me._Text2_137.Visible = False
        '
        '_Text2_136
        '
        Me._Text2_136.AcceptsReturn = True
        Me._Text2_136.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_136.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_136.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_136.Location = New System.Drawing.Point(1491, 174)
        Me._Text2_136.MaxLength = 0
        Me._Text2_136.Name = "_Text2_136"
        Me._Text2_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_136.Size = New System.Drawing.Size(161, 19)
        Me._Text2_136.TabIndex = 154
        Me._Text2_136.Text = "料金設定2010.mdb"
        Me._Text2_136.Visible = False
        '
        '_Text2_135
        '
        Me._Text2_135.AcceptsReturn = True
        Me._Text2_135.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_135.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_135.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_135.Location = New System.Drawing.Point(1491, 150)
        Me._Text2_135.MaxLength = 0
        Me._Text2_135.Name = "_Text2_135"
        Me._Text2_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_135.Size = New System.Drawing.Size(161, 19)
        Me._Text2_135.TabIndex = 153
        Me._Text2_135.Text = "料金設定2000.mdb"
        Me._Text2_135.Visible = False
        '
        '_Text2_134
        '
        Me._Text2_134.AcceptsReturn = True
        Me._Text2_134.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_134.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_134.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_134.Location = New System.Drawing.Point(1491, 126)
        Me._Text2_134.MaxLength = 0
        Me._Text2_134.Name = "_Text2_134"
        Me._Text2_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_134.Size = New System.Drawing.Size(161, 19)
        Me._Text2_134.TabIndex = 152
        Me._Text2_134.Text = "soukatu_700_2.PRP"
        Me._Text2_134.Visible = False
        '
        '_Text2_133
        '
        Me._Text2_133.AcceptsReturn = True
        Me._Text2_133.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_133.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_133.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_133.Location = New System.Drawing.Point(1491, 104)
        Me._Text2_133.MaxLength = 0
        Me._Text2_133.Name = "_Text2_133"
        Me._Text2_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_133.Size = New System.Drawing.Size(161, 19)
        Me._Text2_133.TabIndex = 151
        Me._Text2_133.Text = "soukatu_700_1.PRP"
        Me._Text2_133.Visible = False
        '
        '_Text2_132
        '
        Me._Text2_132.AcceptsReturn = True
        Me._Text2_132.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_132.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_132.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_132.Location = New System.Drawing.Point(1491, 80)
        Me._Text2_132.MaxLength = 0
        Me._Text2_132.Name = "_Text2_132"
        Me._Text2_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_132.Size = New System.Drawing.Size(161, 19)
        Me._Text2_132.TabIndex = 150
        Me._Text2_132.Text = "SEJUTUHOUKOKU.PRP"
        Me._Text2_132.Visible = False
        '
        '_Text2_131
        '
        Me._Text2_131.AcceptsReturn = True
        Me._Text2_131.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_131.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_131.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_131.Location = New System.Drawing.Point(1491, 55)
        Me._Text2_131.MaxLength = 0
        Me._Text2_131.Name = "_Text2_131"
        Me._Text2_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_131.Size = New System.Drawing.Size(161, 19)
        Me._Text2_131.TabIndex = 149
        Me._Text2_131.Text = "SEJUTU4_R.PRP"
        Me._Text2_131.Visible = False
        '
        '_Text2_130
        '
        Me._Text2_130.AcceptsReturn = True
        Me._Text2_130.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_130.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_130.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_130.Location = New System.Drawing.Point(1491, 32)
        Me._Text2_130.MaxLength = 0
        Me._Text2_130.Name = "_Text2_130"
        Me._Text2_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_130.Size = New System.Drawing.Size(161, 19)
        Me._Text2_130.TabIndex = 148
        Me._Text2_130.Text = "SEJUTU4.PRP"
        Me._Text2_130.Visible = False
        '
        '_Text2_129
        '
        Me._Text2_129.AcceptsReturn = True
        Me._Text2_129.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_129.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_129.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_129.Location = New System.Drawing.Point(1324, 631)
        Me._Text2_129.MaxLength = 0
        Me._Text2_129.Name = "_Text2_129"
        Me._Text2_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_129.Size = New System.Drawing.Size(161, 19)
        Me._Text2_129.TabIndex = 147
        Me._Text2_129.Text = "SEJUTU3_R.PRP"
        Me._Text2_129.Visible = False
        '
        '_Text2_128
        '
        Me._Text2_128.AcceptsReturn = True
        Me._Text2_128.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_128.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_128.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_128.Location = New System.Drawing.Point(1324, 606)
        Me._Text2_128.MaxLength = 0
        Me._Text2_128.Name = "_Text2_128"
        Me._Text2_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_128.Size = New System.Drawing.Size(161, 19)
        Me._Text2_128.TabIndex = 146
        Me._Text2_128.Text = "SEJUTU3.PRP"
        Me._Text2_128.Visible = False
        '
        '_Text2_127
        '
        Me._Text2_127.AcceptsReturn = True
        Me._Text2_127.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_127.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_127.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_127.Location = New System.Drawing.Point(1324, 585)
        Me._Text2_127.MaxLength = 0
        Me._Text2_127.Name = "_Text2_127"
        Me._Text2_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_127.Size = New System.Drawing.Size(161, 19)
        Me._Text2_127.TabIndex = 145
        Me._Text2_127.Text = "SEJUTU2_R.PRP"
        Me._Text2_127.Visible = False
        '
        '_Text2_147
        '
        Me._Text2_147.AcceptsReturn = True
        Me._Text2_147.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_147.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_147.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_147.Location = New System.Drawing.Point(1491, 438)
        Me._Text2_147.MaxLength = 0
        Me._Text2_147.Name = "_Text2_147"
        Me._Text2_147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_147.Size = New System.Drawing.Size(161, 19)
        Me._Text2_147.TabIndex = 144
        Me._Text2_147.Text = "VB6JP.DLL"
        Me._Text2_147.Visible = False
        '
        '_Text2_150
        '
        Me._Text2_150.AcceptsReturn = True
        Me._Text2_150.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_150.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_150.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_150.Location = New System.Drawing.Point(1491, 512)
        Me._Text2_150.MaxLength = 0
        Me._Text2_150.Name = "_Text2_150"
        Me._Text2_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_150.Size = New System.Drawing.Size(161, 19)
        Me._Text2_150.TabIndex = 167
        Me._Text2_150.Text = "料金設定2019.mdb"
        Me._Text2_150.Visible = False
        '
        '_Text2_151
        '
        Me._Text2_151.AcceptsReturn = True
        Me._Text2_151.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_151.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_151.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_151.Location = New System.Drawing.Point(1491, 538)
        Me._Text2_151.MaxLength = 0
        Me._Text2_151.Name = "_Text2_151"
        Me._Text2_151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_151.Size = New System.Drawing.Size(161, 19)
        Me._Text2_151.TabIndex = 168
        Me._Text2_151.Text = "料金設定o2019.mdb"
        Me._Text2_151.Visible = False
        '
        '_Text2_152
        '
        Me._Text2_152.AcceptsReturn = True
        Me._Text2_152.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_152.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_152.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_152.Location = New System.Drawing.Point(1491, 560)
        Me._Text2_152.MaxLength = 0
        Me._Text2_152.Name = "_Text2_152"
        Me._Text2_152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_152.Size = New System.Drawing.Size(161, 19)
        Me._Text2_152.TabIndex = 169
        Me._Text2_152.Text = "kyouto_soukatu.PRP"
        Me._Text2_152.Visible = False
        '
        '_Text2_153
        '
        Me._Text2_153.AcceptsReturn = True
        Me._Text2_153.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_153.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_153.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_153.Location = New System.Drawing.Point(1491, 585)
        Me._Text2_153.MaxLength = 0
        Me._Text2_153.Name = "_Text2_153"
        Me._Text2_153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_153.Size = New System.Drawing.Size(161, 19)
        Me._Text2_153.TabIndex = 170
        Me._Text2_153.Text = "一部負担金施術日一覧.xls"
        Me._Text2_153.Visible = False
        '
        '_Text2_154
        '
        Me._Text2_154.AcceptsReturn = True
        Me._Text2_154.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_154.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_154.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_154.Location = New System.Drawing.Point(1658, 32)
        Me._Text2_154.MaxLength = 0
        Me._Text2_154.Name = "_Text2_154"
        Me._Text2_154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_154.Size = New System.Drawing.Size(161, 19)
        Me._Text2_154.TabIndex = 171
        Me._Text2_154.Text = "HARI_750_R.PRP"
        Me._Text2_154.Visible = False
        '
        '_Text2_155
        '
        Me._Text2_155.AcceptsReturn = True
        Me._Text2_155.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_155.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_155.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_155.Location = New System.Drawing.Point(1658, 56)
        Me._Text2_155.MaxLength = 0
        Me._Text2_155.Name = "_Text2_155"
        Me._Text2_155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_155.Size = New System.Drawing.Size(161, 19)
        Me._Text2_155.TabIndex = 172
        Me._Text2_155.Text = "HARI_750_23R.PRP"
        Me._Text2_155.Visible = False
        '
        '_Text2_156
        '
        Me._Text2_156.AcceptsReturn = True
        Me._Text2_156.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_156.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_156.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_156.Location = New System.Drawing.Point(1658, 81)
        Me._Text2_156.MaxLength = 0
        Me._Text2_156.Name = "_Text2_156"
        Me._Text2_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_156.Size = New System.Drawing.Size(161, 19)
        Me._Text2_156.TabIndex = 173
        Me._Text2_156.Text = "Massage_750_R.PRP"
        Me._Text2_156.Visible = False
        '
        '_Text2_157
        '
        Me._Text2_157.AcceptsReturn = True
        Me._Text2_157.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_157.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_157.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_157.Location = New System.Drawing.Point(1658, 104)
        Me._Text2_157.MaxLength = 0
        Me._Text2_157.Name = "_Text2_157"
        Me._Text2_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_157.Size = New System.Drawing.Size(161, 19)
        Me._Text2_157.TabIndex = 174
        Me._Text2_157.Text = "Massage_750_23R.PRP"
        Me._Text2_157.Visible = False
        '
        '_Text2_158
        '
        Me._Text2_158.AcceptsReturn = True
        Me._Text2_158.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_158.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_158.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_158.Location = New System.Drawing.Point(1658, 128)
        Me._Text2_158.MaxLength = 0
        Me._Text2_158.Name = "_Text2_158"
        Me._Text2_158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_158.Size = New System.Drawing.Size(161, 19)
        Me._Text2_158.TabIndex = 175
        Me._Text2_158.Text = "料金設定2020.mdb"
        Me._Text2_158.Visible = False
        '
        '_Text2_159
        '
        Me._Text2_159.AcceptsReturn = True
        Me._Text2_159.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_159.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_159.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_159.Location = New System.Drawing.Point(1658, 149)
        Me._Text2_159.MaxLength = 0
        Me._Text2_159.Name = "_Text2_159"
        Me._Text2_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_159.Size = New System.Drawing.Size(161, 19)
        Me._Text2_159.TabIndex = 176
        Me._Text2_159.Text = "DKDATEBACKUP.exe"
        Me._Text2_159.Visible = False
        '
        '_Text2_160
        '
        Me._Text2_160.AcceptsReturn = True
        Me._Text2_160.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_160.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_160.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_160.Location = New System.Drawing.Point(1658, 174)
        Me._Text2_160.MaxLength = 0
        Me._Text2_160.Name = "_Text2_160"
        Me._Text2_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_160.Size = New System.Drawing.Size(161, 19)
        Me._Text2_160.TabIndex = 177
        Me._Text2_160.Text = "DKDATHE.exe"
        Me._Text2_160.Visible = False
        '
        '_Text2_161
        '
        Me._Text2_161.AcceptsReturn = True
        Me._Text2_161.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_161.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_161.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_161.Location = New System.Drawing.Point(1658, 201)
        Me._Text2_161.MaxLength = 0
        Me._Text2_161.Name = "_Text2_161"
        Me._Text2_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_161.Size = New System.Drawing.Size(161, 19)
        Me._Text2_161.TabIndex = 178
        Me._Text2_161.Text = "HARI_810.PRP"
        Me._Text2_161.Visible = False
        '
        '_Text2_162
        '
        Me._Text2_162.AcceptsReturn = True
        Me._Text2_162.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_162.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_162.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_162.Location = New System.Drawing.Point(1658, 224)
        Me._Text2_162.MaxLength = 0
        Me._Text2_162.Name = "_Text2_162"
        Me._Text2_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_162.Size = New System.Drawing.Size(161, 19)
        Me._Text2_162.TabIndex = 179
        Me._Text2_162.Text = "HARI_810_23.PRP"
        Me._Text2_162.Visible = False
        '
        '_Text2_163
        '
        Me._Text2_163.AcceptsReturn = True
        Me._Text2_163.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_163.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_163.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_163.Location = New System.Drawing.Point(1658, 246)
        Me._Text2_163.MaxLength = 0
        Me._Text2_163.Name = "_Text2_163"
        Me._Text2_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_163.Size = New System.Drawing.Size(161, 19)
        Me._Text2_163.TabIndex = 180
        Me._Text2_163.Text = "HARI_810_232.PRP"
        Me._Text2_163.Visible = False
        '
        '_Text2_164
        '
        Me._Text2_164.AcceptsReturn = True
        Me._Text2_164.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_164.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_164.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_164.Location = New System.Drawing.Point(1658, 272)
        Me._Text2_164.MaxLength = 0
        Me._Text2_164.Name = "_Text2_164"
        Me._Text2_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_164.Size = New System.Drawing.Size(161, 19)
        Me._Text2_164.TabIndex = 181
        Me._Text2_164.Text = "HARI_810_23R.PRP"
        Me._Text2_164.Visible = False
        '
        '_Text2_165
        '
        Me._Text2_165.AcceptsReturn = True
        Me._Text2_165.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_165.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_165.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_165.Location = New System.Drawing.Point(1658, 295)
        Me._Text2_165.MaxLength = 0
        Me._Text2_165.Name = "_Text2_165"
        Me._Text2_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_165.Size = New System.Drawing.Size(161, 19)
        Me._Text2_165.TabIndex = 182
        Me._Text2_165.Text = "HARI_810_R.PRP"
        Me._Text2_165.Visible = False
        '
        '_Text2_166
        '
        Me._Text2_166.AcceptsReturn = True
        Me._Text2_166.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_166.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_166.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_166.Location = New System.Drawing.Point(1658, 319)
        Me._Text2_166.MaxLength = 0
        Me._Text2_166.Name = "_Text2_166"
        Me._Text2_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_166.Size = New System.Drawing.Size(161, 19)
        Me._Text2_166.TabIndex = 183
        Me._Text2_166.Text = "Massage_810.PRP"
        Me._Text2_166.Visible = False
        '
        '_Text2_167
        '
        Me._Text2_167.AcceptsReturn = True
        Me._Text2_167.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_167.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_167.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_167.Location = New System.Drawing.Point(1658, 346)
        Me._Text2_167.MaxLength = 0
        Me._Text2_167.Name = "_Text2_167"
        Me._Text2_167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_167.Size = New System.Drawing.Size(161, 19)
        Me._Text2_167.TabIndex = 184
        Me._Text2_167.Text = "Massage_810_23.PRP"
        Me._Text2_167.Visible = False
        '
        '_Text2_168
        '
        Me._Text2_168.AcceptsReturn = True
        Me._Text2_168.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_168.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_168.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_168.Location = New System.Drawing.Point(1658, 368)
        Me._Text2_168.MaxLength = 0
        Me._Text2_168.Name = "_Text2_168"
        Me._Text2_168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_168.Size = New System.Drawing.Size(161, 19)
        Me._Text2_168.TabIndex = 185
        Me._Text2_168.Text = "Massage_810_232.PRP"
        Me._Text2_168.Visible = False
        '
        '_Text2_169
        '
        Me._Text2_169.AcceptsReturn = True
        Me._Text2_169.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_169.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_169.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_169.Location = New System.Drawing.Point(1658, 394)
        Me._Text2_169.MaxLength = 0
        Me._Text2_169.Name = "_Text2_169"
        Me._Text2_169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_169.Size = New System.Drawing.Size(161, 19)
        Me._Text2_169.TabIndex = 186
        Me._Text2_169.Text = "Massage_810_23R.PRP"
        Me._Text2_169.Visible = False
        '
        '_Text2_170
        '
        Me._Text2_170.AcceptsReturn = True
        Me._Text2_170.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_170.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_170.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_170.Location = New System.Drawing.Point(1658, 416)
        Me._Text2_170.MaxLength = 0
        Me._Text2_170.Name = "_Text2_170"
        Me._Text2_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_170.Size = New System.Drawing.Size(161, 19)
        Me._Text2_170.TabIndex = 187
        Me._Text2_170.Text = "Massage_810_R.PRP"
        Me._Text2_170.Visible = False
        '
        '_Text2_171
        '
        Me._Text2_171.AcceptsReturn = True
        Me._Text2_171.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_171.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_171.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_171.Location = New System.Drawing.Point(1658, 438)
        Me._Text2_171.MaxLength = 0
        Me._Text2_171.Name = "_Text2_171"
        Me._Text2_171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_171.Size = New System.Drawing.Size(161, 19)
        Me._Text2_171.TabIndex = 188
        Me._Text2_171.Text = "sippei4.csv"
        Me._Text2_171.Visible = False
        '
        '_Text2_181
        '
        Me._Text2_181.AcceptsReturn = True
        Me._Text2_181.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_181.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_181.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_181.Location = New System.Drawing.Point(1658, 678)
        Me._Text2_181.MaxLength = 0
        Me._Text2_181.Name = "_Text2_181"
        Me._Text2_181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_181.Size = New System.Drawing.Size(161, 19)
        Me._Text2_181.TabIndex = 198
        Me._Text2_181.Text = "Massage_820_R.PRP"
        Me._Text2_181.Visible = False
        '
        '_Text2_180
        '
        Me._Text2_180.AcceptsReturn = True
        Me._Text2_180.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_180.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_180.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_180.Location = New System.Drawing.Point(1658, 656)
        Me._Text2_180.MaxLength = 0
        Me._Text2_180.Name = "_Text2_180"
        Me._Text2_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_180.Size = New System.Drawing.Size(161, 19)
        Me._Text2_180.TabIndex = 197
        Me._Text2_180.Text = "Massage_820_23R.PRP"
        Me._Text2_180.Visible = False
        '
        '_Text2_179
        '
        Me._Text2_179.AcceptsReturn = True
        Me._Text2_179.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_179.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_179.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_179.Location = New System.Drawing.Point(1658, 630)
        Me._Text2_179.MaxLength = 0
        Me._Text2_179.Name = "_Text2_179"
        Me._Text2_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_179.Size = New System.Drawing.Size(161, 19)
        Me._Text2_179.TabIndex = 196
        Me._Text2_179.Text = "Massage_820_232.PRP"
        Me._Text2_179.Visible = False
        '
        '_Text2_178
        '
        Me._Text2_178.AcceptsReturn = True
        Me._Text2_178.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_178.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_178.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_178.Location = New System.Drawing.Point(1658, 608)
        Me._Text2_178.MaxLength = 0
        Me._Text2_178.Name = "_Text2_178"
        Me._Text2_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_178.Size = New System.Drawing.Size(161, 19)
        Me._Text2_178.TabIndex = 195
        Me._Text2_178.Text = "Massage_820_23.PRP"
        Me._Text2_178.Visible = False
        '
        '_Text2_177
        '
        Me._Text2_177.AcceptsReturn = True
        Me._Text2_177.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_177.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_177.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_177.Location = New System.Drawing.Point(1658, 581)
        Me._Text2_177.MaxLength = 0
        Me._Text2_177.Name = "_Text2_177"
        Me._Text2_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_177.Size = New System.Drawing.Size(161, 19)
        Me._Text2_177.TabIndex = 194
        Me._Text2_177.Text = "Massage_820.PRP"
        Me._Text2_177.Visible = False
        '
        '_Text2_176
        '
        Me._Text2_176.AcceptsReturn = True
        Me._Text2_176.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_176.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_176.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_176.Location = New System.Drawing.Point(1658, 557)
        Me._Text2_176.MaxLength = 0
        Me._Text2_176.Name = "_Text2_176"
        Me._Text2_176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_176.Size = New System.Drawing.Size(161, 19)
        Me._Text2_176.TabIndex = 193
        Me._Text2_176.Text = "HARI_820_R.PRP"
        Me._Text2_176.Visible = False
        '
        '_Text2_175
        '
        Me._Text2_175.AcceptsReturn = True
        Me._Text2_175.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_175.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_175.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_175.Location = New System.Drawing.Point(1658, 534)
        Me._Text2_175.MaxLength = 0
        Me._Text2_175.Name = "_Text2_175"
        Me._Text2_175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_175.Size = New System.Drawing.Size(161, 19)
        Me._Text2_175.TabIndex = 192
        Me._Text2_175.Text = "HARI_820_23R.PRP"
        Me._Text2_175.Visible = False
        '
        '_Text2_174
        '
        Me._Text2_174.AcceptsReturn = True
        Me._Text2_174.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_174.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_174.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_174.Location = New System.Drawing.Point(1658, 508)
        Me._Text2_174.MaxLength = 0
        Me._Text2_174.Name = "_Text2_174"
        Me._Text2_174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_174.Size = New System.Drawing.Size(161, 19)
        Me._Text2_174.TabIndex = 191
        Me._Text2_174.Text = "HARI_820_232.PRP"
        Me._Text2_174.Visible = False
        '
        '_Text2_173
        '
        Me._Text2_173.AcceptsReturn = True
        Me._Text2_173.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_173.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_173.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_173.Location = New System.Drawing.Point(1658, 486)
        Me._Text2_173.MaxLength = 0
        Me._Text2_173.Name = "_Text2_173"
        Me._Text2_173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_173.Size = New System.Drawing.Size(161, 19)
        Me._Text2_173.TabIndex = 190
        Me._Text2_173.Text = "HARI_820_23.PRP"
        Me._Text2_173.Visible = False
        '
        '_Text2_172
        '
        Me._Text2_172.AcceptsReturn = True
        Me._Text2_172.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_172.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_172.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_172.Location = New System.Drawing.Point(1658, 463)
        Me._Text2_172.MaxLength = 0
        Me._Text2_172.Name = "_Text2_172"
        Me._Text2_172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_172.Size = New System.Drawing.Size(161, 19)
        Me._Text2_172.TabIndex = 189
        Me._Text2_172.Text = "HARI_820.PRP"
        Me._Text2_172.Visible = False
        '
        '_Text2_182
        '
        Me._Text2_182.AcceptsReturn = True
        Me._Text2_182.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_182.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_182.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_182.Location = New System.Drawing.Point(656, 678)
        Me._Text2_182.MaxLength = 0
        Me._Text2_182.Name = "_Text2_182"
        Me._Text2_182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_182.Size = New System.Drawing.Size(161, 19)
        Me._Text2_182.TabIndex = 204
        Me._Text2_182.Text = "DETAIL1.PRP"
        Me._Text2_182.Visible = False
        '
        '_Text2_183
        '
        Me._Text2_183.AcceptsReturn = True
        Me._Text2_183.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_183.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_183.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_183.Location = New System.Drawing.Point(823, 678)
        Me._Text2_183.MaxLength = 0
        Me._Text2_183.Name = "_Text2_183"
        Me._Text2_183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_183.Size = New System.Drawing.Size(161, 19)
        Me._Text2_183.TabIndex = 203
        Me._Text2_183.Text = "DETAIL2.PRP"
        Me._Text2_183.Visible = False
        '
        '_Text2_184
        '
        Me._Text2_184.AcceptsReturn = True
        Me._Text2_184.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_184.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_184.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_184.Location = New System.Drawing.Point(990, 678)
        Me._Text2_184.MaxLength = 0
        Me._Text2_184.Name = "_Text2_184"
        Me._Text2_184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_184.Size = New System.Drawing.Size(161, 19)
        Me._Text2_184.TabIndex = 202
        Me._Text2_184.Text = "HARI_820_13R.PRP"
        Me._Text2_184.Visible = False
        '
        '_Text2_185
        '
        Me._Text2_185.AcceptsReturn = True
        Me._Text2_185.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_185.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_185.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_185.Location = New System.Drawing.Point(1157, 678)
        Me._Text2_185.MaxLength = 0
        Me._Text2_185.Name = "_Text2_185"
        Me._Text2_185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_185.Size = New System.Drawing.Size(161, 19)
        Me._Text2_185.TabIndex = 201
        Me._Text2_185.Text = "Massage_820_13R.PRP"
        Me._Text2_185.Visible = False
        '
        '_Text2_186
        '
        Me._Text2_186.AcceptsReturn = True
        Me._Text2_186.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_186.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_186.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_186.Location = New System.Drawing.Point(1324, 678)
        Me._Text2_186.MaxLength = 0
        Me._Text2_186.Name = "_Text2_186"
        Me._Text2_186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_186.Size = New System.Drawing.Size(161, 19)
        Me._Text2_186.TabIndex = 200
        Me._Text2_186.Text = "kobetsukarute_jyouhou.doc"
        Me._Text2_186.Visible = False
        '
        '_Text2_187
        '
        Me._Text2_187.AcceptsReturn = True
        Me._Text2_187.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_187.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_187.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_187.Location = New System.Drawing.Point(1491, 678)
        Me._Text2_187.MaxLength = 0
        Me._Text2_187.Name = "_Text2_187"
        Me._Text2_187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_187.Size = New System.Drawing.Size(161, 19)
        Me._Text2_187.TabIndex = 199
        Me._Text2_187.Text = "zetsu.bmp"
        Me._Text2_187.Visible = False
        '
        '_Text2_188
        '
        Me._Text2_188.AcceptsReturn = True
        Me._Text2_188.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_188.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_188.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_188.Location = New System.Drawing.Point(656, 703)
        Me._Text2_188.MaxLength = 0
        Me._Text2_188.Name = "_Text2_188"
        Me._Text2_188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_188.Size = New System.Drawing.Size(161, 19)
        Me._Text2_188.TabIndex = 205
        Me._Text2_188.Text = "hinkai_RK_H.pdf"
        Me._Text2_188.Visible = False
        '
        '_Text2_189
        '
        Me._Text2_189.AcceptsReturn = True
        Me._Text2_189.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_189.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_189.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_189.Location = New System.Drawing.Point(823, 703)
        Me._Text2_189.MaxLength = 0
        Me._Text2_189.Name = "_Text2_189"
        Me._Text2_189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_189.Size = New System.Drawing.Size(161, 19)
        Me._Text2_189.TabIndex = 206
        Me._Text2_189.Text = "hinkai_RK_HR.pdf"
        Me._Text2_189.Visible = False
        '
        '_Text2_190
        '
        Me._Text2_190.AcceptsReturn = True
        Me._Text2_190.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_190.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_190.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_190.Location = New System.Drawing.Point(990, 703)
        Me._Text2_190.MaxLength = 0
        Me._Text2_190.Name = "_Text2_190"
        Me._Text2_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_190.Size = New System.Drawing.Size(161, 19)
        Me._Text2_190.TabIndex = 207
        Me._Text2_190.Text = "hinkai_RK_M.pdf"
        Me._Text2_190.Visible = False
        '
        '_Text2_191
        '
        Me._Text2_191.AcceptsReturn = True
        Me._Text2_191.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_191.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_191.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_191.Location = New System.Drawing.Point(1157, 703)
        Me._Text2_191.MaxLength = 0
        Me._Text2_191.Name = "_Text2_191"
        Me._Text2_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_191.Size = New System.Drawing.Size(161, 19)
        Me._Text2_191.TabIndex = 208
        Me._Text2_191.Text = "hinkai_RK_MR.pdf"
        Me._Text2_191.Visible = False
        '
        '_Text2_192
        '
        Me._Text2_192.AcceptsReturn = True
        Me._Text2_192.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_192.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_192.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_192.Location = New System.Drawing.Point(1324, 703)
        Me._Text2_192.MaxLength = 0
        Me._Text2_192.Name = "_Text2_192"
        Me._Text2_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_192.Size = New System.Drawing.Size(161, 19)
        Me._Text2_192.TabIndex = 209
        Me._Text2_192.Text = "HARI_1161_R3.PRP"
        Me._Text2_192.Visible = False
        '
        '_Text2_193
        '
        Me._Text2_193.AcceptsReturn = True
        Me._Text2_193.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_193.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_193.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_193.Location = New System.Drawing.Point(1491, 703)
        Me._Text2_193.MaxLength = 0
        Me._Text2_193.Name = "_Text2_193"
        Me._Text2_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_193.Size = New System.Drawing.Size(161, 19)
        Me._Text2_193.TabIndex = 210
        Me._Text2_193.Text = "Massage_1161_R3.PRP"
        Me._Text2_193.Visible = False
        '
        '_Text2_194
        '
        Me._Text2_194.AcceptsReturn = True
        Me._Text2_194.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_194.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_194.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_194.Location = New System.Drawing.Point(656, 728)
        Me._Text2_194.MaxLength = 0
        Me._Text2_194.Name = "_Text2_194"
        Me._Text2_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_194.Size = New System.Drawing.Size(161, 19)
        Me._Text2_194.TabIndex = 211
        Me._Text2_194.Text = "料金設定2022.mdb"
        Me._Text2_194.Visible = False
        '
        '_Text2_195
        '
        Me._Text2_195.AcceptsReturn = True
        Me._Text2_195.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_195.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_195.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_195.Location = New System.Drawing.Point(823, 728)
        Me._Text2_195.MaxLength = 0
        Me._Text2_195.Name = "_Text2_195"
        Me._Text2_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_195.Size = New System.Drawing.Size(161, 19)
        Me._Text2_195.TabIndex = 212
        Me._Text2_195.Text = "HARI_860_23.PRP"
        Me._Text2_195.Visible = False
        '
        '_Text2_196
        '
        Me._Text2_196.AcceptsReturn = True
        Me._Text2_196.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_196.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_196.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_196.Location = New System.Drawing.Point(990, 728)
        Me._Text2_196.MaxLength = 0
        Me._Text2_196.Name = "_Text2_196"
        Me._Text2_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_196.Size = New System.Drawing.Size(161, 19)
        Me._Text2_196.TabIndex = 213
        Me._Text2_196.Text = "Massage_860_23.PRP"
        Me._Text2_196.Visible = False
        '
        '_Text2_197
        '
        Me._Text2_197.AcceptsReturn = True
        Me._Text2_197.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_197.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_197.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_197.Location = New System.Drawing.Point(1157, 728)
        Me._Text2_197.MaxLength = 0
        Me._Text2_197.Name = "_Text2_197"
        Me._Text2_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_197.Size = New System.Drawing.Size(161, 19)
        Me._Text2_197.TabIndex = 214
        Me._Text2_197.Text = "料金設定2024.mdb"
        Me._Text2_197.Visible = False
        '
        '_Text2_198
        '
        Me._Text2_198.AcceptsReturn = True
        Me._Text2_198.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_198.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_198.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_198.Location = New System.Drawing.Point(1324, 728)
        Me._Text2_198.MaxLength = 0
        Me._Text2_198.Name = "_Text2_198"
        Me._Text2_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_198.Size = New System.Drawing.Size(161, 19)
        Me._Text2_198.TabIndex = 215
        Me._Text2_198.Text = "HARI_900.PRP"
        Me._Text2_198.Visible = False
        '
        '_Text2_199
        '
        Me._Text2_199.AcceptsReturn = True
        Me._Text2_199.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_199.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_199.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_199.Location = New System.Drawing.Point(1491, 728)
        Me._Text2_199.MaxLength = 0
        Me._Text2_199.Name = "_Text2_199"
        Me._Text2_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_199.Size = New System.Drawing.Size(161, 19)
        Me._Text2_199.TabIndex = 216
        Me._Text2_199.Text = "HARI_900_23R.PRP"
        Me._Text2_199.Visible = False
        '
        '_Text2_200
        '
        Me._Text2_200.AcceptsReturn = True
        Me._Text2_200.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_200.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_200.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_200.Location = New System.Drawing.Point(656, 753)
        Me._Text2_200.MaxLength = 0
        Me._Text2_200.Name = "_Text2_200"
        Me._Text2_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_200.Size = New System.Drawing.Size(161, 19)
        Me._Text2_200.TabIndex = 217
        Me._Text2_200.Text = "HARI_900_R.PRP"
        Me._Text2_200.Visible = False
        '
        '_Text2_201
        '
        Me._Text2_201.AcceptsReturn = True
        Me._Text2_201.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_201.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_201.Location = New System.Drawing.Point(823, 753)
        Me._Text2_201.MaxLength = 0
        Me._Text2_201.Name = "_Text2_201"
        Me._Text2_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_201.Size = New System.Drawing.Size(161, 19)
        Me._Text2_201.TabIndex = 218
        Me._Text2_201.Text = "Massage_900.PRP"
        Me._Text2_201.Visible = False
        '
        '_Text2_202
        '
        Me._Text2_202.AcceptsReturn = True
        Me._Text2_202.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_202.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_202.Location = New System.Drawing.Point(990, 753)
        Me._Text2_202.MaxLength = 0
        Me._Text2_202.Name = "_Text2_202"
        Me._Text2_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_202.Size = New System.Drawing.Size(161, 19)
        Me._Text2_202.TabIndex = 219
        Me._Text2_202.Text = "Massage_900_23R.PRP"
        Me._Text2_202.Visible = False
        '
        '_Text2_203
        '
        Me._Text2_203.AcceptsReturn = True
        Me._Text2_203.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_203.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_203.Location = New System.Drawing.Point(1157, 753)
        Me._Text2_203.MaxLength = 0
        Me._Text2_203.Name = "_Text2_203"
        Me._Text2_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_203.Size = New System.Drawing.Size(161, 19)
        Me._Text2_203.TabIndex = 220
        Me._Text2_203.Text = "Massage_900_R.PRP"
        Me._Text2_203.Visible = False
        '
        '_Text2_204
        '
        Me._Text2_204.AcceptsReturn = True
        Me._Text2_204.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_204.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_204.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_204.Location = New System.Drawing.Point(1324, 753)
        Me._Text2_204.MaxLength = 0
        Me._Text2_204.Name = "_Text2_204"
        Me._Text2_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_204.Size = New System.Drawing.Size(161, 19)
        Me._Text2_204.TabIndex = 221
        Me._Text2_204.Text = "SEJUTU2024_HR.PRP"
        Me._Text2_204.Visible = False
        '
        '_Text2_205
        '
        Me._Text2_205.AcceptsReturn = True
        Me._Text2_205.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_205.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_205.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_205.Location = New System.Drawing.Point(1491, 753)
        Me._Text2_205.MaxLength = 0
        Me._Text2_205.Name = "_Text2_205"
        Me._Text2_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_205.Size = New System.Drawing.Size(161, 19)
        Me._Text2_205.TabIndex = 222
        Me._Text2_205.Text = "SEJUTU2024_MR.PRP"
        Me._Text2_205.Visible = False
        '
        '_Text2_206
        '
        Me._Text2_206.AcceptsReturn = True
        Me._Text2_206.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_206.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_206.Location = New System.Drawing.Point(656, 778)
        Me._Text2_206.MaxLength = 0
        Me._Text2_206.Name = "_Text2_206"
        Me._Text2_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_206.Size = New System.Drawing.Size(161, 19)
        Me._Text2_206.TabIndex = 224
        Me._Text2_206.Text = "RYOUSHUU_2024m.PRP"
        Me._Text2_206.Visible = False
        '
        '_Text2_207
        '
        Me._Text2_207.AcceptsReturn = True
        Me._Text2_207.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_207.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_207.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_207.Location = New System.Drawing.Point(823, 778)
        Me._Text2_207.MaxLength = 0
        Me._Text2_207.Name = "_Text2_207"
        Me._Text2_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_207.Size = New System.Drawing.Size(161, 19)
        Me._Text2_207.TabIndex = 223
        Me._Text2_207.Text = "RYOUSHUU_2024h.PRP"
        Me._Text2_207.Visible = False
        '
        '_Text2_208
        '
        Me._Text2_208.AcceptsReturn = True
        Me._Text2_208.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_208.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_208.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_208.Location = New System.Drawing.Point(990, 778)
        Me._Text2_208.MaxLength = 0
        Me._Text2_208.Name = "_Text2_208"
        Me._Text2_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_208.Size = New System.Drawing.Size(161, 19)
        Me._Text2_208.TabIndex = 225
        Me._Text2_208.Text = "Massage_900_13R.PRP"
        Me._Text2_208.Visible = False
        '
        '_Text2_209
        '
        Me._Text2_209.AcceptsReturn = True
        Me._Text2_209.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_209.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_209.Location = New System.Drawing.Point(1157, 778)
        Me._Text2_209.MaxLength = 0
        Me._Text2_209.Name = "_Text2_209"
        Me._Text2_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_209.Size = New System.Drawing.Size(161, 19)
        Me._Text2_209.TabIndex = 226
        Me._Text2_209.Text = "HARI_900_13R.PRP"
        Me._Text2_209.Visible = False
        '
        '_Text2_210
        '
        Me._Text2_210.AcceptsReturn = True
        Me._Text2_210.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_210.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_210.Location = New System.Drawing.Point(1324, 778)
        Me._Text2_210.MaxLength = 0
        Me._Text2_210.Name = "_Text2_210"
        Me._Text2_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_210.Size = New System.Drawing.Size(161, 19)
        Me._Text2_210.TabIndex = 227
        Me._Text2_210.Text = "soukatu_700_hh1.PRP"
        Me._Text2_210.Visible = False
        '
        '_Text2_211
        '
        Me._Text2_211.AcceptsReturn = True
        Me._Text2_211.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_211.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_211.Location = New System.Drawing.Point(1491, 778)
        Me._Text2_211.MaxLength = 0
        Me._Text2_211.Name = "_Text2_211"
        Me._Text2_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_211.Size = New System.Drawing.Size(161, 19)
        Me._Text2_211.TabIndex = 228
        Me._Text2_211.Text = "soukatu_700_hh2.PRP"
        Me._Text2_211.Visible = False
        '
        '_Text2_212
        '
        Me._Text2_212.AcceptsReturn = True
        Me._Text2_212.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_212.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_212.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_212.Location = New System.Drawing.Point(656, 803)
        Me._Text2_212.MaxLength = 0
        Me._Text2_212.Name = "_Text2_212"
        Me._Text2_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_212.Size = New System.Drawing.Size(161, 19)
        Me._Text2_212.TabIndex = 229
        Me._Text2_212.Text = "soukatu_700_hm1.PRP"
        Me._Text2_212.Visible = False
        '
        '_Text2_213
        '
        Me._Text2_213.AcceptsReturn = True
        Me._Text2_213.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_213.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_213.Location = New System.Drawing.Point(823, 803)
        Me._Text2_213.MaxLength = 0
        Me._Text2_213.Name = "_Text2_213"
        Me._Text2_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_213.Size = New System.Drawing.Size(161, 19)
        Me._Text2_213.TabIndex = 230
        Me._Text2_213.Text = "soukatu_700_hm2.PRP"
        Me._Text2_213.Visible = False
        '
        'VerUP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(639, 696)
        Me.Controls.Add(Me._Text2_213)
        Me.Controls.Add(Me._Text2_212)
        Me.Controls.Add(Me._Text2_211)
        Me.Controls.Add(Me._Text2_210)
        Me.Controls.Add(Me._Text2_209)
        Me.Controls.Add(Me._Text2_208)
        Me.Controls.Add(Me._Text2_206)
        Me.Controls.Add(Me._Text2_207)
        Me.Controls.Add(Me._Text2_205)
        Me.Controls.Add(Me._Text2_204)
        Me.Controls.Add(Me._Text2_203)
        Me.Controls.Add(Me._Text2_202)
        Me.Controls.Add(Me._Text2_201)
        Me.Controls.Add(Me._Text2_200)
        Me.Controls.Add(Me._Text2_199)
        Me.Controls.Add(Me._Text2_198)
        Me.Controls.Add(Me._Text2_197)
        Me.Controls.Add(Me._Text2_196)
        Me.Controls.Add(Me._Text2_195)
        Me.Controls.Add(Me._Text2_194)
        Me.Controls.Add(Me._Text2_193)
        Me.Controls.Add(Me._Text2_192)
        Me.Controls.Add(Me._Text2_191)
        Me.Controls.Add(Me._Text2_190)
        Me.Controls.Add(Me._Text2_189)
        Me.Controls.Add(Me._Text2_188)
        Me.Controls.Add(Me._Text2_182)
        Me.Controls.Add(Me._Text2_183)
        Me.Controls.Add(Me._Text2_184)
        Me.Controls.Add(Me._Text2_185)
        Me.Controls.Add(Me._Text2_186)
        Me.Controls.Add(Me._Text2_187)
        Me.Controls.Add(Me._Text2_181)
        Me.Controls.Add(Me._Text2_180)
        Me.Controls.Add(Me._Text2_179)
        Me.Controls.Add(Me._Text2_178)
        Me.Controls.Add(Me._Text2_177)
        Me.Controls.Add(Me._Text2_176)
        Me.Controls.Add(Me._Text2_175)
        Me.Controls.Add(Me._Text2_174)
        Me.Controls.Add(Me._Text2_173)
        Me.Controls.Add(Me._Text2_172)
        Me.Controls.Add(Me._Text2_171)
        Me.Controls.Add(Me._Text2_170)
        Me.Controls.Add(Me._Text2_169)
        Me.Controls.Add(Me._Text2_168)
        Me.Controls.Add(Me._Text2_167)
        Me.Controls.Add(Me._Text2_166)
        Me.Controls.Add(Me._Text2_165)
        Me.Controls.Add(Me._Text2_164)
        Me.Controls.Add(Me._Text2_163)
        Me.Controls.Add(Me._Text2_162)
        Me.Controls.Add(Me._Text2_161)
        Me.Controls.Add(Me._Text2_160)
        Me.Controls.Add(Me._Text2_159)
        Me.Controls.Add(Me._Text2_158)
        Me.Controls.Add(Me._Text2_157)
        Me.Controls.Add(Me._Text2_156)
        Me.Controls.Add(Me._Text2_155)
        Me.Controls.Add(Me._Text2_154)
        Me.Controls.Add(Me._Text2_153)
        Me.Controls.Add(Me._Text2_152)
        Me.Controls.Add(Me._Text2_151)
        Me.Controls.Add(Me._Text2_150)
        Me.Controls.Add(Me._Text2_149)
        Me.Controls.Add(Me._Text2_148)
        Me.Controls.Add(Me._Text2_146)
        Me.Controls.Add(Me._Text2_145)
        Me.Controls.Add(Me._Text2_144)
        Me.Controls.Add(Me._Text2_143)
        Me.Controls.Add(Me._Text2_142)
        Me.Controls.Add(Me._Text2_141)
        Me.Controls.Add(Me._Text2_140)
        Me.Controls.Add(Me._Text2_139)
        Me.Controls.Add(Me._Text2_138)
        Me.Controls.Add(Me._Text2_137)
        Me.Controls.Add(Me._Text2_136)
        Me.Controls.Add(Me._Text2_135)
        Me.Controls.Add(Me._Text2_134)
        Me.Controls.Add(Me._Text2_133)
        Me.Controls.Add(Me._Text2_132)
        Me.Controls.Add(Me._Text2_131)
        Me.Controls.Add(Me._Text2_130)
        Me.Controls.Add(Me._Text2_129)
        Me.Controls.Add(Me._Text2_128)
        Me.Controls.Add(Me._Text2_127)
        Me.Controls.Add(Me._Text2_147)
        Me.Controls.Add(Me._Text2_126)
        Me.Controls.Add(Me._Text2_125)
        Me.Controls.Add(Me._Text2_123)
        Me.Controls.Add(Me._Text2_122)
        Me.Controls.Add(Me._Text2_121)
        Me.Controls.Add(Me._Text2_120)
        Me.Controls.Add(Me._Text2_119)
        Me.Controls.Add(Me._Text2_118)
        Me.Controls.Add(Me._Text2_117)
        Me.Controls.Add(Me._Text2_116)
        Me.Controls.Add(Me._Text2_115)
        Me.Controls.Add(Me._Text2_114)
        Me.Controls.Add(Me._Text2_113)
        Me.Controls.Add(Me._Text2_112)
        Me.Controls.Add(Me._Text2_111)
        Me.Controls.Add(Me._Text2_110)
        Me.Controls.Add(Me._Text2_109)
        Me.Controls.Add(Me._Text2_108)
        Me.Controls.Add(Me._Text2_107)
        Me.Controls.Add(Me._Text2_106)
        Me.Controls.Add(Me._Text2_105)
        Me.Controls.Add(Me._Text2_104)
        Me.Controls.Add(Me._Text2_124)
        Me.Controls.Add(Me._Text2_103)
        Me.Controls.Add(Me._Text2_102)
        Me.Controls.Add(Me._Text2_101)
        Me.Controls.Add(Me._Text2_100)
        Me.Controls.Add(Me._Text2_99)
        Me.Controls.Add(Me._Text2_98)
        Me.Controls.Add(Me._Text2_97)
        Me.Controls.Add(Me._Text2_96)
        Me.Controls.Add(Me._Text2_95)
        Me.Controls.Add(Me._Text2_94)
        Me.Controls.Add(Me._Text2_93)
        Me.Controls.Add(Me._Text2_92)
        Me.Controls.Add(Me._Text2_91)
        Me.Controls.Add(Me._Text2_90)
        Me.Controls.Add(Me._Text2_89)
        Me.Controls.Add(Me._Text2_88)
        Me.Controls.Add(Me._Text2_87)
        Me.Controls.Add(Me._Text2_86)
        Me.Controls.Add(Me._Text2_85)
        Me.Controls.Add(Me._Text2_84)
        Me.Controls.Add(Me._Text2_83)
        Me.Controls.Add(Me._Text2_82)
        Me.Controls.Add(Me._Text2_81)
        Me.Controls.Add(Me._Text2_80)
        Me.Controls.Add(Me._Text2_79)
        Me.Controls.Add(Me._Text2_78)
        Me.Controls.Add(Me._Text2_77)
        Me.Controls.Add(Me._Text2_76)
        Me.Controls.Add(Me._Text2_75)
        Me.Controls.Add(Me._Text2_74)
        Me.Controls.Add(Me._Text2_73)
        Me.Controls.Add(Me._Text2_72)
        Me.Controls.Add(Me._Text2_71)
        Me.Controls.Add(Me._Text2_70)
        Me.Controls.Add(Me.AxVoice1)
        Me.Controls.Add(Me._Text2_69)
        Me.Controls.Add(Me._Text2_68)
        Me.Controls.Add(Me._Text2_67)
        Me.Controls.Add(Me._Text2_66)
        Me.Controls.Add(Me._Text2_65)
        Me.Controls.Add(Me._Text2_64)
        Me.Controls.Add(Me._Text2_63)
        Me.Controls.Add(Me._Text2_62)
        Me.Controls.Add(Me._Text2_61)
        Me.Controls.Add(Me._Text2_60)
        Me.Controls.Add(Me._Text2_59)
        Me.Controls.Add(Me._Text2_58)
        Me.Controls.Add(Me._Text2_57)
        Me.Controls.Add(Me._Text2_56)
        Me.Controls.Add(Me._Text2_55)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me._Text2_54)
        Me.Controls.Add(Me._Text2_53)
        Me.Controls.Add(Me._Text2_52)
        Me.Controls.Add(Me._Text2_51)
        Me.Controls.Add(Me._Text2_50)
        Me.Controls.Add(Me._Text2_49)
        Me.Controls.Add(Me._Text2_48)
        Me.Controls.Add(Me._Text2_47)
        Me.Controls.Add(Me._Text2_46)
        Me.Controls.Add(Me._Text2_45)
        Me.Controls.Add(Me._Text2_44)
        Me.Controls.Add(Me._Text2_43)
        Me.Controls.Add(Me._Text2_42)
        Me.Controls.Add(Me._Text2_41)
        Me.Controls.Add(Me._Text2_40)
        Me.Controls.Add(Me._Text2_39)
        Me.Controls.Add(Me._Text2_38)
        Me.Controls.Add(Me._Text2_37)
        Me.Controls.Add(Me._Text2_36)
        Me.Controls.Add(Me._Text2_35)
        Me.Controls.Add(Me._Text2_34)
        Me.Controls.Add(Me._Text2_33)
        Me.Controls.Add(Me._Text2_32)
        Me.Controls.Add(Me._Text2_31)
        Me.Controls.Add(Me._Text2_30)
        Me.Controls.Add(Me._Text2_29)
        Me.Controls.Add(Me._Text2_28)
        Me.Controls.Add(Me._Text2_27)
        Me.Controls.Add(Me._Text2_26)
        Me.Controls.Add(Me._Text2_25)
        Me.Controls.Add(Me._Text2_24)
        Me.Controls.Add(Me._Text2_23)
        Me.Controls.Add(Me._Text2_22)
        Me.Controls.Add(Me._Text2_21)
        Me.Controls.Add(Me._Text2_20)
        Me.Controls.Add(Me._Text2_19)
        Me.Controls.Add(Me._Text2_18)
        Me.Controls.Add(Me._Text2_17)
        Me.Controls.Add(Me._Text2_16)
        Me.Controls.Add(Me._Text2_15)
        Me.Controls.Add(Me._Text2_14)
        Me.Controls.Add(Me._Text2_13)
        Me.Controls.Add(Me._Text2_12)
        Me.Controls.Add(Me._Text2_11)
        Me.Controls.Add(Me._Text2_10)
        Me.Controls.Add(Me._Text2_9)
        Me.Controls.Add(Me._Text2_8)
        Me.Controls.Add(Me._Text2_7)
        Me.Controls.Add(Me._Text2_6)
        Me.Controls.Add(Me._Text2_5)
        Me.Controls.Add(Me._Text2_4)
        Me.Controls.Add(Me._Text2_3)
        Me.Controls.Add(Me._Text2_2)
        Me.Controls.Add(Me._Text2_1)
        Me.Controls.Add(Me._Text2_0)
        Me.Controls.Add(Me.Voice1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VerUP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ＤＫシステムのアップデート"
        Me.Frame2.ResumeLayout(False)
        CType(Me.Voice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.AxVoice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
