<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ngrowth
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _label1_0 As System.Windows.Forms.TextBox
	Public WithEvents _label1_1 As System.Windows.Forms.TextBox
	Public WithEvents _label1_2 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_0 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_1 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_2 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_3 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_4 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_5 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_6 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_7 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_8 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_9 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_10 As System.Windows.Forms.TextBox
	Public WithEvents _grhead_11 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_0 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_0 As System.Windows.Forms.TextBox
	Public WithEvents _grate_0 As System.Windows.Forms.TextBox
	Public WithEvents _grate_1 As System.Windows.Forms.TextBox
	Public WithEvents _grate_2 As System.Windows.Forms.TextBox
	Public WithEvents _grate_3 As System.Windows.Forms.TextBox
	Public WithEvents _grate_4 As System.Windows.Forms.TextBox
	Public WithEvents _grate_5 As System.Windows.Forms.TextBox
	Public WithEvents _grate_6 As System.Windows.Forms.TextBox
	Public WithEvents _grate_7 As System.Windows.Forms.TextBox
	Public WithEvents _grate_8 As System.Windows.Forms.TextBox
	Public WithEvents _grate_9 As System.Windows.Forms.TextBox
	Public WithEvents _grate_10 As System.Windows.Forms.TextBox
	Public WithEvents _grate_11 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_1 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_1 As System.Windows.Forms.TextBox
	Public WithEvents _grate_12 As System.Windows.Forms.TextBox
	Public WithEvents _grate_13 As System.Windows.Forms.TextBox
	Public WithEvents _grate_14 As System.Windows.Forms.TextBox
	Public WithEvents _grate_15 As System.Windows.Forms.TextBox
	Public WithEvents _grate_16 As System.Windows.Forms.TextBox
	Public WithEvents _grate_17 As System.Windows.Forms.TextBox
	Public WithEvents _grate_18 As System.Windows.Forms.TextBox
	Public WithEvents _grate_19 As System.Windows.Forms.TextBox
	Public WithEvents _grate_20 As System.Windows.Forms.TextBox
	Public WithEvents _grate_21 As System.Windows.Forms.TextBox
	Public WithEvents _grate_22 As System.Windows.Forms.TextBox
	Public WithEvents _grate_23 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_2 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_2 As System.Windows.Forms.TextBox
	Public WithEvents _grate_24 As System.Windows.Forms.TextBox
	Public WithEvents _grate_25 As System.Windows.Forms.TextBox
	Public WithEvents _grate_26 As System.Windows.Forms.TextBox
	Public WithEvents _grate_27 As System.Windows.Forms.TextBox
	Public WithEvents _grate_28 As System.Windows.Forms.TextBox
	Public WithEvents _grate_29 As System.Windows.Forms.TextBox
	Public WithEvents _grate_30 As System.Windows.Forms.TextBox
	Public WithEvents _grate_31 As System.Windows.Forms.TextBox
	Public WithEvents _grate_32 As System.Windows.Forms.TextBox
	Public WithEvents _grate_33 As System.Windows.Forms.TextBox
	Public WithEvents _grate_34 As System.Windows.Forms.TextBox
	Public WithEvents _grate_35 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_3 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_3 As System.Windows.Forms.TextBox
	Public WithEvents _grate_36 As System.Windows.Forms.TextBox
	Public WithEvents _grate_37 As System.Windows.Forms.TextBox
	Public WithEvents _grate_38 As System.Windows.Forms.TextBox
	Public WithEvents _grate_39 As System.Windows.Forms.TextBox
	Public WithEvents _grate_40 As System.Windows.Forms.TextBox
	Public WithEvents _grate_41 As System.Windows.Forms.TextBox
	Public WithEvents _grate_42 As System.Windows.Forms.TextBox
	Public WithEvents _grate_43 As System.Windows.Forms.TextBox
	Public WithEvents _grate_44 As System.Windows.Forms.TextBox
	Public WithEvents _grate_45 As System.Windows.Forms.TextBox
	Public WithEvents _grate_46 As System.Windows.Forms.TextBox
	Public WithEvents _grate_47 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_4 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_4 As System.Windows.Forms.TextBox
	Public WithEvents _grate_48 As System.Windows.Forms.TextBox
	Public WithEvents _grate_49 As System.Windows.Forms.TextBox
	Public WithEvents _grate_50 As System.Windows.Forms.TextBox
	Public WithEvents _grate_51 As System.Windows.Forms.TextBox
	Public WithEvents _grate_52 As System.Windows.Forms.TextBox
	Public WithEvents _grate_53 As System.Windows.Forms.TextBox
	Public WithEvents _grate_54 As System.Windows.Forms.TextBox
	Public WithEvents _grate_55 As System.Windows.Forms.TextBox
	Public WithEvents _grate_56 As System.Windows.Forms.TextBox
	Public WithEvents _grate_57 As System.Windows.Forms.TextBox
	Public WithEvents _grate_58 As System.Windows.Forms.TextBox
	Public WithEvents _grate_59 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_5 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_5 As System.Windows.Forms.TextBox
	Public WithEvents _grate_60 As System.Windows.Forms.TextBox
	Public WithEvents _grate_61 As System.Windows.Forms.TextBox
	Public WithEvents _grate_62 As System.Windows.Forms.TextBox
	Public WithEvents _grate_63 As System.Windows.Forms.TextBox
	Public WithEvents _grate_64 As System.Windows.Forms.TextBox
	Public WithEvents _grate_65 As System.Windows.Forms.TextBox
	Public WithEvents _grate_66 As System.Windows.Forms.TextBox
	Public WithEvents _grate_67 As System.Windows.Forms.TextBox
	Public WithEvents _grate_68 As System.Windows.Forms.TextBox
	Public WithEvents _grate_69 As System.Windows.Forms.TextBox
	Public WithEvents _grate_70 As System.Windows.Forms.TextBox
	Public WithEvents _grate_71 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_6 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_6 As System.Windows.Forms.TextBox
	Public WithEvents _grate_72 As System.Windows.Forms.TextBox
	Public WithEvents _grate_73 As System.Windows.Forms.TextBox
	Public WithEvents _grate_74 As System.Windows.Forms.TextBox
	Public WithEvents _grate_75 As System.Windows.Forms.TextBox
	Public WithEvents _grate_76 As System.Windows.Forms.TextBox
	Public WithEvents _grate_77 As System.Windows.Forms.TextBox
	Public WithEvents _grate_78 As System.Windows.Forms.TextBox
	Public WithEvents _grate_79 As System.Windows.Forms.TextBox
	Public WithEvents _grate_80 As System.Windows.Forms.TextBox
	Public WithEvents _grate_81 As System.Windows.Forms.TextBox
	Public WithEvents _grate_82 As System.Windows.Forms.TextBox
	Public WithEvents _grate_83 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_7 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_7 As System.Windows.Forms.TextBox
	Public WithEvents _grate_84 As System.Windows.Forms.TextBox
	Public WithEvents _grate_85 As System.Windows.Forms.TextBox
	Public WithEvents _grate_86 As System.Windows.Forms.TextBox
	Public WithEvents _grate_87 As System.Windows.Forms.TextBox
	Public WithEvents _grate_88 As System.Windows.Forms.TextBox
	Public WithEvents _grate_89 As System.Windows.Forms.TextBox
	Public WithEvents _grate_90 As System.Windows.Forms.TextBox
	Public WithEvents _grate_91 As System.Windows.Forms.TextBox
	Public WithEvents _grate_92 As System.Windows.Forms.TextBox
	Public WithEvents _grate_93 As System.Windows.Forms.TextBox
	Public WithEvents _grate_94 As System.Windows.Forms.TextBox
	Public WithEvents _grate_95 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_8 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_8 As System.Windows.Forms.TextBox
	Public WithEvents _grate_96 As System.Windows.Forms.TextBox
	Public WithEvents _grate_97 As System.Windows.Forms.TextBox
	Public WithEvents _grate_98 As System.Windows.Forms.TextBox
	Public WithEvents _grate_99 As System.Windows.Forms.TextBox
	Public WithEvents _grate_100 As System.Windows.Forms.TextBox
	Public WithEvents _grate_101 As System.Windows.Forms.TextBox
	Public WithEvents _grate_102 As System.Windows.Forms.TextBox
	Public WithEvents _grate_103 As System.Windows.Forms.TextBox
	Public WithEvents _grate_104 As System.Windows.Forms.TextBox
	Public WithEvents _grate_105 As System.Windows.Forms.TextBox
	Public WithEvents _grate_106 As System.Windows.Forms.TextBox
	Public WithEvents _grate_107 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_9 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_9 As System.Windows.Forms.TextBox
	Public WithEvents _grate_108 As System.Windows.Forms.TextBox
	Public WithEvents _grate_109 As System.Windows.Forms.TextBox
	Public WithEvents _grate_110 As System.Windows.Forms.TextBox
	Public WithEvents _grate_111 As System.Windows.Forms.TextBox
	Public WithEvents _grate_112 As System.Windows.Forms.TextBox
	Public WithEvents _grate_113 As System.Windows.Forms.TextBox
	Public WithEvents _grate_114 As System.Windows.Forms.TextBox
	Public WithEvents _grate_115 As System.Windows.Forms.TextBox
	Public WithEvents _grate_116 As System.Windows.Forms.TextBox
	Public WithEvents _grate_117 As System.Windows.Forms.TextBox
	Public WithEvents _grate_118 As System.Windows.Forms.TextBox
	Public WithEvents _grate_119 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_10 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_10 As System.Windows.Forms.TextBox
	Public WithEvents _grate_120 As System.Windows.Forms.TextBox
	Public WithEvents _grate_121 As System.Windows.Forms.TextBox
	Public WithEvents _grate_122 As System.Windows.Forms.TextBox
	Public WithEvents _grate_123 As System.Windows.Forms.TextBox
	Public WithEvents _grate_124 As System.Windows.Forms.TextBox
	Public WithEvents _grate_125 As System.Windows.Forms.TextBox
	Public WithEvents _grate_126 As System.Windows.Forms.TextBox
	Public WithEvents _grate_127 As System.Windows.Forms.TextBox
	Public WithEvents _grate_128 As System.Windows.Forms.TextBox
	Public WithEvents _grate_129 As System.Windows.Forms.TextBox
	Public WithEvents _grate_130 As System.Windows.Forms.TextBox
	Public WithEvents _grate_131 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_11 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_11 As System.Windows.Forms.TextBox
	Public WithEvents _grate_132 As System.Windows.Forms.TextBox
	Public WithEvents _grate_133 As System.Windows.Forms.TextBox
	Public WithEvents _grate_134 As System.Windows.Forms.TextBox
	Public WithEvents _grate_135 As System.Windows.Forms.TextBox
	Public WithEvents _grate_136 As System.Windows.Forms.TextBox
	Public WithEvents _grate_137 As System.Windows.Forms.TextBox
	Public WithEvents _grate_138 As System.Windows.Forms.TextBox
	Public WithEvents _grate_139 As System.Windows.Forms.TextBox
	Public WithEvents _grate_140 As System.Windows.Forms.TextBox
	Public WithEvents _grate_141 As System.Windows.Forms.TextBox
	Public WithEvents _grate_142 As System.Windows.Forms.TextBox
	Public WithEvents _grate_143 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_12 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_12 As System.Windows.Forms.TextBox
	Public WithEvents _grate_144 As System.Windows.Forms.TextBox
	Public WithEvents _grate_145 As System.Windows.Forms.TextBox
	Public WithEvents _grate_146 As System.Windows.Forms.TextBox
	Public WithEvents _grate_147 As System.Windows.Forms.TextBox
	Public WithEvents _grate_148 As System.Windows.Forms.TextBox
	Public WithEvents _grate_149 As System.Windows.Forms.TextBox
	Public WithEvents _grate_150 As System.Windows.Forms.TextBox
	Public WithEvents _grate_151 As System.Windows.Forms.TextBox
	Public WithEvents _grate_152 As System.Windows.Forms.TextBox
	Public WithEvents _grate_153 As System.Windows.Forms.TextBox
	Public WithEvents _grate_154 As System.Windows.Forms.TextBox
	Public WithEvents _grate_155 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_13 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_13 As System.Windows.Forms.TextBox
	Public WithEvents _grate_156 As System.Windows.Forms.TextBox
	Public WithEvents _grate_157 As System.Windows.Forms.TextBox
	Public WithEvents _grate_158 As System.Windows.Forms.TextBox
	Public WithEvents _grate_159 As System.Windows.Forms.TextBox
	Public WithEvents _grate_160 As System.Windows.Forms.TextBox
	Public WithEvents _grate_161 As System.Windows.Forms.TextBox
	Public WithEvents _grate_162 As System.Windows.Forms.TextBox
	Public WithEvents _grate_163 As System.Windows.Forms.TextBox
	Public WithEvents _grate_164 As System.Windows.Forms.TextBox
	Public WithEvents _grate_165 As System.Windows.Forms.TextBox
	Public WithEvents _grate_166 As System.Windows.Forms.TextBox
	Public WithEvents _grate_167 As System.Windows.Forms.TextBox
	Public WithEvents _LPNUM_14 As System.Windows.Forms.TextBox
	Public WithEvents _lpnm_14 As System.Windows.Forms.TextBox
	Public WithEvents _grate_168 As System.Windows.Forms.TextBox
	Public WithEvents _grate_169 As System.Windows.Forms.TextBox
	Public WithEvents _grate_170 As System.Windows.Forms.TextBox
	Public WithEvents _grate_171 As System.Windows.Forms.TextBox
	Public WithEvents _grate_172 As System.Windows.Forms.TextBox
	Public WithEvents _grate_173 As System.Windows.Forms.TextBox
	Public WithEvents _grate_174 As System.Windows.Forms.TextBox
	Public WithEvents _grate_175 As System.Windows.Forms.TextBox
	Public WithEvents _grate_176 As System.Windows.Forms.TextBox
	Public WithEvents _grate_177 As System.Windows.Forms.TextBox
	Public WithEvents _grate_178 As System.Windows.Forms.TextBox
	Public WithEvents _grate_179 As System.Windows.Forms.TextBox
	Public WithEvents back As System.Windows.Forms.Button
	Public WithEvents NextButton As System.Windows.Forms.Button
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents cancel As System.Windows.Forms.Button
	Public WithEvents label1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents grhead As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents LPNUM As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents lpnm As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents grate As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._label1_0 = New System.Windows.Forms.TextBox
		Me._label1_1 = New System.Windows.Forms.TextBox
		Me._label1_2 = New System.Windows.Forms.TextBox
		Me._grhead_0 = New System.Windows.Forms.TextBox
		Me._grhead_1 = New System.Windows.Forms.TextBox
		Me._grhead_2 = New System.Windows.Forms.TextBox
		Me._grhead_3 = New System.Windows.Forms.TextBox
		Me._grhead_4 = New System.Windows.Forms.TextBox
		Me._grhead_5 = New System.Windows.Forms.TextBox
		Me._grhead_6 = New System.Windows.Forms.TextBox
		Me._grhead_7 = New System.Windows.Forms.TextBox
		Me._grhead_8 = New System.Windows.Forms.TextBox
		Me._grhead_9 = New System.Windows.Forms.TextBox
		Me._grhead_10 = New System.Windows.Forms.TextBox
		Me._grhead_11 = New System.Windows.Forms.TextBox
		Me._LPNUM_0 = New System.Windows.Forms.TextBox
		Me._lpnm_0 = New System.Windows.Forms.TextBox
		Me._grate_0 = New System.Windows.Forms.TextBox
		Me._grate_1 = New System.Windows.Forms.TextBox
		Me._grate_2 = New System.Windows.Forms.TextBox
		Me._grate_3 = New System.Windows.Forms.TextBox
		Me._grate_4 = New System.Windows.Forms.TextBox
		Me._grate_5 = New System.Windows.Forms.TextBox
		Me._grate_6 = New System.Windows.Forms.TextBox
		Me._grate_7 = New System.Windows.Forms.TextBox
		Me._grate_8 = New System.Windows.Forms.TextBox
		Me._grate_9 = New System.Windows.Forms.TextBox
		Me._grate_10 = New System.Windows.Forms.TextBox
		Me._grate_11 = New System.Windows.Forms.TextBox
		Me._LPNUM_1 = New System.Windows.Forms.TextBox
		Me._lpnm_1 = New System.Windows.Forms.TextBox
		Me._grate_12 = New System.Windows.Forms.TextBox
		Me._grate_13 = New System.Windows.Forms.TextBox
		Me._grate_14 = New System.Windows.Forms.TextBox
		Me._grate_15 = New System.Windows.Forms.TextBox
		Me._grate_16 = New System.Windows.Forms.TextBox
		Me._grate_17 = New System.Windows.Forms.TextBox
		Me._grate_18 = New System.Windows.Forms.TextBox
		Me._grate_19 = New System.Windows.Forms.TextBox
		Me._grate_20 = New System.Windows.Forms.TextBox
		Me._grate_21 = New System.Windows.Forms.TextBox
		Me._grate_22 = New System.Windows.Forms.TextBox
		Me._grate_23 = New System.Windows.Forms.TextBox
		Me._LPNUM_2 = New System.Windows.Forms.TextBox
		Me._lpnm_2 = New System.Windows.Forms.TextBox
		Me._grate_24 = New System.Windows.Forms.TextBox
		Me._grate_25 = New System.Windows.Forms.TextBox
		Me._grate_26 = New System.Windows.Forms.TextBox
		Me._grate_27 = New System.Windows.Forms.TextBox
		Me._grate_28 = New System.Windows.Forms.TextBox
		Me._grate_29 = New System.Windows.Forms.TextBox
		Me._grate_30 = New System.Windows.Forms.TextBox
		Me._grate_31 = New System.Windows.Forms.TextBox
		Me._grate_32 = New System.Windows.Forms.TextBox
		Me._grate_33 = New System.Windows.Forms.TextBox
		Me._grate_34 = New System.Windows.Forms.TextBox
		Me._grate_35 = New System.Windows.Forms.TextBox
		Me._LPNUM_3 = New System.Windows.Forms.TextBox
		Me._lpnm_3 = New System.Windows.Forms.TextBox
		Me._grate_36 = New System.Windows.Forms.TextBox
		Me._grate_37 = New System.Windows.Forms.TextBox
		Me._grate_38 = New System.Windows.Forms.TextBox
		Me._grate_39 = New System.Windows.Forms.TextBox
		Me._grate_40 = New System.Windows.Forms.TextBox
		Me._grate_41 = New System.Windows.Forms.TextBox
		Me._grate_42 = New System.Windows.Forms.TextBox
		Me._grate_43 = New System.Windows.Forms.TextBox
		Me._grate_44 = New System.Windows.Forms.TextBox
		Me._grate_45 = New System.Windows.Forms.TextBox
		Me._grate_46 = New System.Windows.Forms.TextBox
		Me._grate_47 = New System.Windows.Forms.TextBox
		Me._LPNUM_4 = New System.Windows.Forms.TextBox
		Me._lpnm_4 = New System.Windows.Forms.TextBox
		Me._grate_48 = New System.Windows.Forms.TextBox
		Me._grate_49 = New System.Windows.Forms.TextBox
		Me._grate_50 = New System.Windows.Forms.TextBox
		Me._grate_51 = New System.Windows.Forms.TextBox
		Me._grate_52 = New System.Windows.Forms.TextBox
		Me._grate_53 = New System.Windows.Forms.TextBox
		Me._grate_54 = New System.Windows.Forms.TextBox
		Me._grate_55 = New System.Windows.Forms.TextBox
		Me._grate_56 = New System.Windows.Forms.TextBox
		Me._grate_57 = New System.Windows.Forms.TextBox
		Me._grate_58 = New System.Windows.Forms.TextBox
		Me._grate_59 = New System.Windows.Forms.TextBox
		Me._LPNUM_5 = New System.Windows.Forms.TextBox
		Me._lpnm_5 = New System.Windows.Forms.TextBox
		Me._grate_60 = New System.Windows.Forms.TextBox
		Me._grate_61 = New System.Windows.Forms.TextBox
		Me._grate_62 = New System.Windows.Forms.TextBox
		Me._grate_63 = New System.Windows.Forms.TextBox
		Me._grate_64 = New System.Windows.Forms.TextBox
		Me._grate_65 = New System.Windows.Forms.TextBox
		Me._grate_66 = New System.Windows.Forms.TextBox
		Me._grate_67 = New System.Windows.Forms.TextBox
		Me._grate_68 = New System.Windows.Forms.TextBox
		Me._grate_69 = New System.Windows.Forms.TextBox
		Me._grate_70 = New System.Windows.Forms.TextBox
		Me._grate_71 = New System.Windows.Forms.TextBox
		Me._LPNUM_6 = New System.Windows.Forms.TextBox
		Me._lpnm_6 = New System.Windows.Forms.TextBox
		Me._grate_72 = New System.Windows.Forms.TextBox
		Me._grate_73 = New System.Windows.Forms.TextBox
		Me._grate_74 = New System.Windows.Forms.TextBox
		Me._grate_75 = New System.Windows.Forms.TextBox
		Me._grate_76 = New System.Windows.Forms.TextBox
		Me._grate_77 = New System.Windows.Forms.TextBox
		Me._grate_78 = New System.Windows.Forms.TextBox
		Me._grate_79 = New System.Windows.Forms.TextBox
		Me._grate_80 = New System.Windows.Forms.TextBox
		Me._grate_81 = New System.Windows.Forms.TextBox
		Me._grate_82 = New System.Windows.Forms.TextBox
		Me._grate_83 = New System.Windows.Forms.TextBox
		Me._LPNUM_7 = New System.Windows.Forms.TextBox
		Me._lpnm_7 = New System.Windows.Forms.TextBox
		Me._grate_84 = New System.Windows.Forms.TextBox
		Me._grate_85 = New System.Windows.Forms.TextBox
		Me._grate_86 = New System.Windows.Forms.TextBox
		Me._grate_87 = New System.Windows.Forms.TextBox
		Me._grate_88 = New System.Windows.Forms.TextBox
		Me._grate_89 = New System.Windows.Forms.TextBox
		Me._grate_90 = New System.Windows.Forms.TextBox
		Me._grate_91 = New System.Windows.Forms.TextBox
		Me._grate_92 = New System.Windows.Forms.TextBox
		Me._grate_93 = New System.Windows.Forms.TextBox
		Me._grate_94 = New System.Windows.Forms.TextBox
		Me._grate_95 = New System.Windows.Forms.TextBox
		Me._LPNUM_8 = New System.Windows.Forms.TextBox
		Me._lpnm_8 = New System.Windows.Forms.TextBox
		Me._grate_96 = New System.Windows.Forms.TextBox
		Me._grate_97 = New System.Windows.Forms.TextBox
		Me._grate_98 = New System.Windows.Forms.TextBox
		Me._grate_99 = New System.Windows.Forms.TextBox
		Me._grate_100 = New System.Windows.Forms.TextBox
		Me._grate_101 = New System.Windows.Forms.TextBox
		Me._grate_102 = New System.Windows.Forms.TextBox
		Me._grate_103 = New System.Windows.Forms.TextBox
		Me._grate_104 = New System.Windows.Forms.TextBox
		Me._grate_105 = New System.Windows.Forms.TextBox
		Me._grate_106 = New System.Windows.Forms.TextBox
		Me._grate_107 = New System.Windows.Forms.TextBox
		Me._LPNUM_9 = New System.Windows.Forms.TextBox
		Me._lpnm_9 = New System.Windows.Forms.TextBox
		Me._grate_108 = New System.Windows.Forms.TextBox
		Me._grate_109 = New System.Windows.Forms.TextBox
		Me._grate_110 = New System.Windows.Forms.TextBox
		Me._grate_111 = New System.Windows.Forms.TextBox
		Me._grate_112 = New System.Windows.Forms.TextBox
		Me._grate_113 = New System.Windows.Forms.TextBox
		Me._grate_114 = New System.Windows.Forms.TextBox
		Me._grate_115 = New System.Windows.Forms.TextBox
		Me._grate_116 = New System.Windows.Forms.TextBox
		Me._grate_117 = New System.Windows.Forms.TextBox
		Me._grate_118 = New System.Windows.Forms.TextBox
		Me._grate_119 = New System.Windows.Forms.TextBox
		Me._LPNUM_10 = New System.Windows.Forms.TextBox
		Me._lpnm_10 = New System.Windows.Forms.TextBox
		Me._grate_120 = New System.Windows.Forms.TextBox
		Me._grate_121 = New System.Windows.Forms.TextBox
		Me._grate_122 = New System.Windows.Forms.TextBox
		Me._grate_123 = New System.Windows.Forms.TextBox
		Me._grate_124 = New System.Windows.Forms.TextBox
		Me._grate_125 = New System.Windows.Forms.TextBox
		Me._grate_126 = New System.Windows.Forms.TextBox
		Me._grate_127 = New System.Windows.Forms.TextBox
		Me._grate_128 = New System.Windows.Forms.TextBox
		Me._grate_129 = New System.Windows.Forms.TextBox
		Me._grate_130 = New System.Windows.Forms.TextBox
		Me._grate_131 = New System.Windows.Forms.TextBox
		Me._LPNUM_11 = New System.Windows.Forms.TextBox
		Me._lpnm_11 = New System.Windows.Forms.TextBox
		Me._grate_132 = New System.Windows.Forms.TextBox
		Me._grate_133 = New System.Windows.Forms.TextBox
		Me._grate_134 = New System.Windows.Forms.TextBox
		Me._grate_135 = New System.Windows.Forms.TextBox
		Me._grate_136 = New System.Windows.Forms.TextBox
		Me._grate_137 = New System.Windows.Forms.TextBox
		Me._grate_138 = New System.Windows.Forms.TextBox
		Me._grate_139 = New System.Windows.Forms.TextBox
		Me._grate_140 = New System.Windows.Forms.TextBox
		Me._grate_141 = New System.Windows.Forms.TextBox
		Me._grate_142 = New System.Windows.Forms.TextBox
		Me._grate_143 = New System.Windows.Forms.TextBox
		Me._LPNUM_12 = New System.Windows.Forms.TextBox
		Me._lpnm_12 = New System.Windows.Forms.TextBox
		Me._grate_144 = New System.Windows.Forms.TextBox
		Me._grate_145 = New System.Windows.Forms.TextBox
		Me._grate_146 = New System.Windows.Forms.TextBox
		Me._grate_147 = New System.Windows.Forms.TextBox
		Me._grate_148 = New System.Windows.Forms.TextBox
		Me._grate_149 = New System.Windows.Forms.TextBox
		Me._grate_150 = New System.Windows.Forms.TextBox
		Me._grate_151 = New System.Windows.Forms.TextBox
		Me._grate_152 = New System.Windows.Forms.TextBox
		Me._grate_153 = New System.Windows.Forms.TextBox
		Me._grate_154 = New System.Windows.Forms.TextBox
		Me._grate_155 = New System.Windows.Forms.TextBox
		Me._LPNUM_13 = New System.Windows.Forms.TextBox
		Me._lpnm_13 = New System.Windows.Forms.TextBox
		Me._grate_156 = New System.Windows.Forms.TextBox
		Me._grate_157 = New System.Windows.Forms.TextBox
		Me._grate_158 = New System.Windows.Forms.TextBox
		Me._grate_159 = New System.Windows.Forms.TextBox
		Me._grate_160 = New System.Windows.Forms.TextBox
		Me._grate_161 = New System.Windows.Forms.TextBox
		Me._grate_162 = New System.Windows.Forms.TextBox
		Me._grate_163 = New System.Windows.Forms.TextBox
		Me._grate_164 = New System.Windows.Forms.TextBox
		Me._grate_165 = New System.Windows.Forms.TextBox
		Me._grate_166 = New System.Windows.Forms.TextBox
		Me._grate_167 = New System.Windows.Forms.TextBox
		Me._LPNUM_14 = New System.Windows.Forms.TextBox
		Me._lpnm_14 = New System.Windows.Forms.TextBox
		Me._grate_168 = New System.Windows.Forms.TextBox
		Me._grate_169 = New System.Windows.Forms.TextBox
		Me._grate_170 = New System.Windows.Forms.TextBox
		Me._grate_171 = New System.Windows.Forms.TextBox
		Me._grate_172 = New System.Windows.Forms.TextBox
		Me._grate_173 = New System.Windows.Forms.TextBox
		Me._grate_174 = New System.Windows.Forms.TextBox
		Me._grate_175 = New System.Windows.Forms.TextBox
		Me._grate_176 = New System.Windows.Forms.TextBox
		Me._grate_177 = New System.Windows.Forms.TextBox
		Me._grate_178 = New System.Windows.Forms.TextBox
		Me._grate_179 = New System.Windows.Forms.TextBox
		Me.back = New System.Windows.Forms.Button
		Me.NextButton = New System.Windows.Forms.Button
		Me.OK = New System.Windows.Forms.Button
		Me.cancel = New System.Windows.Forms.Button
		Me.label1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.grhead = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.LPNUM = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.lpnm = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.grate = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		CType(Me.label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grhead, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_label1_0
		'
		Me._label1_0.AcceptsReturn = True
		Me._label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_0.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_0, CType(0, Short))
		Me._label1_0.Location = New System.Drawing.Point(8, 8)
		Me._label1_0.MaxLength = 80
		Me._label1_0.Name = "_label1_0"
		Me._label1_0.ReadOnly = True
		Me._label1_0.Size = New System.Drawing.Size(700, 18)
		Me._label1_0.TabIndex = 1
		Me._label1_0.TabStop = False
		Me._label1_0.Text = "Enter the Growth Rate (%) of each LPAR for each Growth Rate #"
		'
		'_label1_1
		'
		Me._label1_1.AcceptsReturn = True
		Me._label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_1.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_1, CType(1, Short))
		Me._label1_1.Location = New System.Drawing.Point(8, 40)
		Me._label1_1.MaxLength = 80
		Me._label1_1.Name = "_label1_1"
		Me._label1_1.ReadOnly = True
		Me._label1_1.Size = New System.Drawing.Size(41, 18)
		Me._label1_1.TabIndex = 2
		Me._label1_1.TabStop = False
		Me._label1_1.Text = "LPAR #"
		'
		'_label1_2
		'
		Me._label1_2.AcceptsReturn = True
		Me._label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._label1_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._label1_2.ForeColor = System.Drawing.Color.Red
		Me.label1.SetIndex(Me._label1_2, CType(2, Short))
		Me._label1_2.Location = New System.Drawing.Point(56, 40)
		Me._label1_2.MaxLength = 80
		Me._label1_2.Name = "_label1_2"
		Me._label1_2.ReadOnly = True
		Me._label1_2.Size = New System.Drawing.Size(129, 18)
		Me._label1_2.TabIndex = 3
		Me._label1_2.TabStop = False
		Me._label1_2.Text = "LPAR Name"
		'
		'_grhead_0
		'
		Me._grhead_0.AcceptsReturn = True
		Me._grhead_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_0.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_0.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_0, CType(0, Short))
		Me._grhead_0.Location = New System.Drawing.Point(192, 40)
		Me._grhead_0.MaxLength = 80
		Me._grhead_0.Name = "_grhead_0"
		Me._grhead_0.ReadOnly = True
		Me._grhead_0.Size = New System.Drawing.Size(52, 18)
		Me._grhead_0.TabIndex = 4
		Me._grhead_0.TabStop = False
		Me._grhead_0.Text = "Rate 1"
		Me._grhead_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_1
		'
		Me._grhead_1.AcceptsReturn = True
		Me._grhead_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_1.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_1, CType(1, Short))
		Me._grhead_1.Location = New System.Drawing.Point(248, 40)
		Me._grhead_1.MaxLength = 80
		Me._grhead_1.Name = "_grhead_1"
		Me._grhead_1.ReadOnly = True
		Me._grhead_1.Size = New System.Drawing.Size(52, 18)
		Me._grhead_1.TabIndex = 5
		Me._grhead_1.TabStop = False
		Me._grhead_1.Text = "Rate 2"
		Me._grhead_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_2
		'
		Me._grhead_2.AcceptsReturn = True
		Me._grhead_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_2.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_2, CType(2, Short))
		Me._grhead_2.Location = New System.Drawing.Point(304, 40)
		Me._grhead_2.MaxLength = 80
		Me._grhead_2.Name = "_grhead_2"
		Me._grhead_2.ReadOnly = True
		Me._grhead_2.Size = New System.Drawing.Size(52, 18)
		Me._grhead_2.TabIndex = 6
		Me._grhead_2.TabStop = False
		Me._grhead_2.Text = "Rate 3"
		Me._grhead_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_3
		'
		Me._grhead_3.AcceptsReturn = True
		Me._grhead_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_3.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_3.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_3, CType(3, Short))
		Me._grhead_3.Location = New System.Drawing.Point(360, 40)
		Me._grhead_3.MaxLength = 80
		Me._grhead_3.Name = "_grhead_3"
		Me._grhead_3.ReadOnly = True
		Me._grhead_3.Size = New System.Drawing.Size(52, 18)
		Me._grhead_3.TabIndex = 7
		Me._grhead_3.TabStop = False
		Me._grhead_3.Text = "Rate 4"
		Me._grhead_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_4
		'
		Me._grhead_4.AcceptsReturn = True
		Me._grhead_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_4.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_4.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_4, CType(4, Short))
		Me._grhead_4.Location = New System.Drawing.Point(416, 40)
		Me._grhead_4.MaxLength = 80
		Me._grhead_4.Name = "_grhead_4"
		Me._grhead_4.ReadOnly = True
		Me._grhead_4.Size = New System.Drawing.Size(52, 18)
		Me._grhead_4.TabIndex = 8
		Me._grhead_4.TabStop = False
		Me._grhead_4.Text = "Rate 5"
		Me._grhead_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_5
		'
		Me._grhead_5.AcceptsReturn = True
		Me._grhead_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_5.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_5.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_5, CType(5, Short))
		Me._grhead_5.Location = New System.Drawing.Point(472, 40)
		Me._grhead_5.MaxLength = 80
		Me._grhead_5.Name = "_grhead_5"
		Me._grhead_5.ReadOnly = True
		Me._grhead_5.Size = New System.Drawing.Size(52, 18)
		Me._grhead_5.TabIndex = 9
		Me._grhead_5.TabStop = False
		Me._grhead_5.Text = "Rate 6"
		Me._grhead_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_6
		'
		Me._grhead_6.AcceptsReturn = True
		Me._grhead_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_6.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_6.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_6, CType(6, Short))
		Me._grhead_6.Location = New System.Drawing.Point(528, 40)
		Me._grhead_6.MaxLength = 80
		Me._grhead_6.Name = "_grhead_6"
		Me._grhead_6.ReadOnly = True
		Me._grhead_6.Size = New System.Drawing.Size(52, 18)
		Me._grhead_6.TabIndex = 10
		Me._grhead_6.TabStop = False
		Me._grhead_6.Text = "Rate 7"
		Me._grhead_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_7
		'
		Me._grhead_7.AcceptsReturn = True
		Me._grhead_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_7.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_7.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_7, CType(7, Short))
		Me._grhead_7.Location = New System.Drawing.Point(584, 40)
		Me._grhead_7.MaxLength = 80
		Me._grhead_7.Name = "_grhead_7"
		Me._grhead_7.ReadOnly = True
		Me._grhead_7.Size = New System.Drawing.Size(52, 18)
		Me._grhead_7.TabIndex = 11
		Me._grhead_7.TabStop = False
		Me._grhead_7.Text = "Rate 8"
		Me._grhead_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_8
		'
		Me._grhead_8.AcceptsReturn = True
		Me._grhead_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_8.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_8.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_8, CType(8, Short))
		Me._grhead_8.Location = New System.Drawing.Point(640, 40)
		Me._grhead_8.MaxLength = 80
		Me._grhead_8.Name = "_grhead_8"
		Me._grhead_8.ReadOnly = True
		Me._grhead_8.Size = New System.Drawing.Size(52, 18)
		Me._grhead_8.TabIndex = 12
		Me._grhead_8.TabStop = False
		Me._grhead_8.Text = "Rate 9"
		Me._grhead_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_9
		'
		Me._grhead_9.AcceptsReturn = True
		Me._grhead_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_9.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_9.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_9, CType(9, Short))
		Me._grhead_9.Location = New System.Drawing.Point(696, 40)
		Me._grhead_9.MaxLength = 80
		Me._grhead_9.Name = "_grhead_9"
		Me._grhead_9.ReadOnly = True
		Me._grhead_9.Size = New System.Drawing.Size(52, 18)
		Me._grhead_9.TabIndex = 13
		Me._grhead_9.TabStop = False
		Me._grhead_9.Text = "Rate 10"
		Me._grhead_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_10
		'
		Me._grhead_10.AcceptsReturn = True
		Me._grhead_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_10.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_10, CType(10, Short))
		Me._grhead_10.Location = New System.Drawing.Point(752, 40)
		Me._grhead_10.MaxLength = 80
		Me._grhead_10.Name = "_grhead_10"
		Me._grhead_10.ReadOnly = True
		Me._grhead_10.Size = New System.Drawing.Size(52, 18)
		Me._grhead_10.TabIndex = 14
		Me._grhead_10.TabStop = False
		Me._grhead_10.Text = "Rate 11"
		Me._grhead_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grhead_11
		'
		Me._grhead_11.AcceptsReturn = True
		Me._grhead_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._grhead_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._grhead_11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me._grhead_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grhead_11.ForeColor = System.Drawing.Color.Red
		Me.grhead.SetIndex(Me._grhead_11, CType(11, Short))
		Me._grhead_11.Location = New System.Drawing.Point(808, 40)
		Me._grhead_11.MaxLength = 80
		Me._grhead_11.Name = "_grhead_11"
		Me._grhead_11.ReadOnly = True
		Me._grhead_11.Size = New System.Drawing.Size(52, 18)
		Me._grhead_11.TabIndex = 15
		Me._grhead_11.TabStop = False
		Me._grhead_11.Text = "Rate 12"
		Me._grhead_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_0
		'
		Me._LPNUM_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_0.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_0, CType(0, Short))
		Me._LPNUM_0.Location = New System.Drawing.Point(8, 64)
		Me._LPNUM_0.MaxLength = 8
		Me._LPNUM_0.Name = "_LPNUM_0"
		Me._LPNUM_0.ReadOnly = True
		Me._LPNUM_0.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_0.TabIndex = 16
		Me._LPNUM_0.TabStop = False
		Me._LPNUM_0.Text = "1"
		Me._LPNUM_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_0
		'
		Me._lpnm_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_0.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_0, CType(0, Short))
		Me._lpnm_0.Location = New System.Drawing.Point(56, 64)
		Me._lpnm_0.MaxLength = 8
		Me._lpnm_0.Name = "_lpnm_0"
		Me._lpnm_0.ReadOnly = True
		Me._lpnm_0.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_0.TabIndex = 17
		Me._lpnm_0.TabStop = False
		Me._lpnm_0.Text = ""
		Me._lpnm_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_0
		'
		Me._grate_0.BackColor = System.Drawing.SystemColors.Window
		Me._grate_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_0.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_0, CType(0, Short))
		Me._grate_0.Location = New System.Drawing.Point(192, 64)
		Me._grate_0.MaxLength = 8
		Me._grate_0.Name = "_grate_0"
		Me._grate_0.Size = New System.Drawing.Size(52, 22)
		Me._grate_0.TabIndex = 18
		Me._grate_0.Text = "0.0"
		Me._grate_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_1
		'
		Me._grate_1.BackColor = System.Drawing.SystemColors.Window
		Me._grate_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_1.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_1, CType(1, Short))
		Me._grate_1.Location = New System.Drawing.Point(248, 64)
		Me._grate_1.MaxLength = 8
		Me._grate_1.Name = "_grate_1"
		Me._grate_1.Size = New System.Drawing.Size(52, 22)
		Me._grate_1.TabIndex = 19
		Me._grate_1.Text = "0.0"
		Me._grate_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_2
		'
		Me._grate_2.BackColor = System.Drawing.SystemColors.Window
		Me._grate_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_2.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_2, CType(2, Short))
		Me._grate_2.Location = New System.Drawing.Point(304, 64)
		Me._grate_2.MaxLength = 8
		Me._grate_2.Name = "_grate_2"
		Me._grate_2.Size = New System.Drawing.Size(52, 22)
		Me._grate_2.TabIndex = 20
		Me._grate_2.Text = "0.0"
		Me._grate_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_3
		'
		Me._grate_3.BackColor = System.Drawing.SystemColors.Window
		Me._grate_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_3.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_3, CType(3, Short))
		Me._grate_3.Location = New System.Drawing.Point(360, 64)
		Me._grate_3.MaxLength = 8
		Me._grate_3.Name = "_grate_3"
		Me._grate_3.Size = New System.Drawing.Size(52, 22)
		Me._grate_3.TabIndex = 21
		Me._grate_3.Text = "0.0"
		Me._grate_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_4
		'
		Me._grate_4.BackColor = System.Drawing.SystemColors.Window
		Me._grate_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_4.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_4, CType(4, Short))
		Me._grate_4.Location = New System.Drawing.Point(416, 64)
		Me._grate_4.MaxLength = 8
		Me._grate_4.Name = "_grate_4"
		Me._grate_4.Size = New System.Drawing.Size(52, 22)
		Me._grate_4.TabIndex = 22
		Me._grate_4.Text = "0.0"
		Me._grate_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_5
		'
		Me._grate_5.BackColor = System.Drawing.SystemColors.Window
		Me._grate_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_5.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_5, CType(5, Short))
		Me._grate_5.Location = New System.Drawing.Point(472, 64)
		Me._grate_5.MaxLength = 8
		Me._grate_5.Name = "_grate_5"
		Me._grate_5.Size = New System.Drawing.Size(52, 22)
		Me._grate_5.TabIndex = 23
		Me._grate_5.Text = "0.0"
		Me._grate_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_6
		'
		Me._grate_6.BackColor = System.Drawing.SystemColors.Window
		Me._grate_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_6.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_6, CType(6, Short))
		Me._grate_6.Location = New System.Drawing.Point(528, 64)
		Me._grate_6.MaxLength = 8
		Me._grate_6.Name = "_grate_6"
		Me._grate_6.Size = New System.Drawing.Size(52, 22)
		Me._grate_6.TabIndex = 24
		Me._grate_6.Text = "0.0"
		Me._grate_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_7
		'
		Me._grate_7.BackColor = System.Drawing.SystemColors.Window
		Me._grate_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_7.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_7, CType(7, Short))
		Me._grate_7.Location = New System.Drawing.Point(584, 64)
		Me._grate_7.MaxLength = 8
		Me._grate_7.Name = "_grate_7"
		Me._grate_7.Size = New System.Drawing.Size(52, 22)
		Me._grate_7.TabIndex = 25
		Me._grate_7.Text = "0.0"
		Me._grate_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_8
		'
		Me._grate_8.BackColor = System.Drawing.SystemColors.Window
		Me._grate_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_8.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_8, CType(8, Short))
		Me._grate_8.Location = New System.Drawing.Point(640, 64)
		Me._grate_8.MaxLength = 8
		Me._grate_8.Name = "_grate_8"
		Me._grate_8.Size = New System.Drawing.Size(52, 22)
		Me._grate_8.TabIndex = 26
		Me._grate_8.Text = "0.0"
		Me._grate_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_9
		'
		Me._grate_9.BackColor = System.Drawing.SystemColors.Window
		Me._grate_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_9.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_9, CType(9, Short))
		Me._grate_9.Location = New System.Drawing.Point(696, 64)
		Me._grate_9.MaxLength = 8
		Me._grate_9.Name = "_grate_9"
		Me._grate_9.Size = New System.Drawing.Size(52, 22)
		Me._grate_9.TabIndex = 27
		Me._grate_9.Text = "0.0"
		Me._grate_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_10
		'
		Me._grate_10.BackColor = System.Drawing.SystemColors.Window
		Me._grate_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_10.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_10, CType(10, Short))
		Me._grate_10.Location = New System.Drawing.Point(752, 64)
		Me._grate_10.MaxLength = 8
		Me._grate_10.Name = "_grate_10"
		Me._grate_10.Size = New System.Drawing.Size(52, 22)
		Me._grate_10.TabIndex = 28
		Me._grate_10.Text = "0.0"
		Me._grate_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_11
		'
		Me._grate_11.BackColor = System.Drawing.SystemColors.Window
		Me._grate_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_11.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_11, CType(11, Short))
		Me._grate_11.Location = New System.Drawing.Point(808, 64)
		Me._grate_11.MaxLength = 8
		Me._grate_11.Name = "_grate_11"
		Me._grate_11.Size = New System.Drawing.Size(52, 22)
		Me._grate_11.TabIndex = 29
		Me._grate_11.Text = "0.0"
		Me._grate_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_1
		'
		Me._LPNUM_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_1.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_1, CType(1, Short))
		Me._LPNUM_1.Location = New System.Drawing.Point(8, 88)
		Me._LPNUM_1.MaxLength = 8
		Me._LPNUM_1.Name = "_LPNUM_1"
		Me._LPNUM_1.ReadOnly = True
		Me._LPNUM_1.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_1.TabIndex = 30
		Me._LPNUM_1.TabStop = False
		Me._LPNUM_1.Text = "2"
		Me._LPNUM_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_1
		'
		Me._lpnm_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_1.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_1, CType(1, Short))
		Me._lpnm_1.Location = New System.Drawing.Point(56, 88)
		Me._lpnm_1.MaxLength = 8
		Me._lpnm_1.Name = "_lpnm_1"
		Me._lpnm_1.ReadOnly = True
		Me._lpnm_1.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_1.TabIndex = 31
		Me._lpnm_1.TabStop = False
		Me._lpnm_1.Text = ""
		Me._lpnm_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_12
		'
		Me._grate_12.BackColor = System.Drawing.SystemColors.Window
		Me._grate_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_12.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_12, CType(12, Short))
		Me._grate_12.Location = New System.Drawing.Point(192, 88)
		Me._grate_12.MaxLength = 8
		Me._grate_12.Name = "_grate_12"
		Me._grate_12.Size = New System.Drawing.Size(52, 22)
		Me._grate_12.TabIndex = 32
		Me._grate_12.Text = "0.0"
		Me._grate_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_13
		'
		Me._grate_13.BackColor = System.Drawing.SystemColors.Window
		Me._grate_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_13.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_13, CType(13, Short))
		Me._grate_13.Location = New System.Drawing.Point(248, 88)
		Me._grate_13.MaxLength = 8
		Me._grate_13.Name = "_grate_13"
		Me._grate_13.Size = New System.Drawing.Size(52, 22)
		Me._grate_13.TabIndex = 33
		Me._grate_13.Text = "0.0"
		Me._grate_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_14
		'
		Me._grate_14.BackColor = System.Drawing.SystemColors.Window
		Me._grate_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_14.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_14, CType(14, Short))
		Me._grate_14.Location = New System.Drawing.Point(304, 88)
		Me._grate_14.MaxLength = 8
		Me._grate_14.Name = "_grate_14"
		Me._grate_14.Size = New System.Drawing.Size(52, 22)
		Me._grate_14.TabIndex = 34
		Me._grate_14.Text = "0.0"
		Me._grate_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_15
		'
		Me._grate_15.BackColor = System.Drawing.SystemColors.Window
		Me._grate_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_15.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_15, CType(15, Short))
		Me._grate_15.Location = New System.Drawing.Point(360, 88)
		Me._grate_15.MaxLength = 8
		Me._grate_15.Name = "_grate_15"
		Me._grate_15.Size = New System.Drawing.Size(52, 22)
		Me._grate_15.TabIndex = 35
		Me._grate_15.Text = "0.0"
		Me._grate_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_16
		'
		Me._grate_16.BackColor = System.Drawing.SystemColors.Window
		Me._grate_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_16.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_16, CType(16, Short))
		Me._grate_16.Location = New System.Drawing.Point(416, 88)
		Me._grate_16.MaxLength = 8
		Me._grate_16.Name = "_grate_16"
		Me._grate_16.Size = New System.Drawing.Size(52, 22)
		Me._grate_16.TabIndex = 36
		Me._grate_16.Text = "0.0"
		Me._grate_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_17
		'
		Me._grate_17.BackColor = System.Drawing.SystemColors.Window
		Me._grate_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_17.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_17, CType(17, Short))
		Me._grate_17.Location = New System.Drawing.Point(472, 88)
		Me._grate_17.MaxLength = 8
		Me._grate_17.Name = "_grate_17"
		Me._grate_17.Size = New System.Drawing.Size(52, 22)
		Me._grate_17.TabIndex = 37
		Me._grate_17.Text = "0.0"
		Me._grate_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_18
		'
		Me._grate_18.BackColor = System.Drawing.SystemColors.Window
		Me._grate_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_18.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_18, CType(18, Short))
		Me._grate_18.Location = New System.Drawing.Point(528, 88)
		Me._grate_18.MaxLength = 8
		Me._grate_18.Name = "_grate_18"
		Me._grate_18.Size = New System.Drawing.Size(52, 22)
		Me._grate_18.TabIndex = 38
		Me._grate_18.Text = "0.0"
		Me._grate_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_19
		'
		Me._grate_19.BackColor = System.Drawing.SystemColors.Window
		Me._grate_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_19.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_19, CType(19, Short))
		Me._grate_19.Location = New System.Drawing.Point(584, 88)
		Me._grate_19.MaxLength = 8
		Me._grate_19.Name = "_grate_19"
		Me._grate_19.Size = New System.Drawing.Size(52, 22)
		Me._grate_19.TabIndex = 39
		Me._grate_19.Text = "0.0"
		Me._grate_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_20
		'
		Me._grate_20.BackColor = System.Drawing.SystemColors.Window
		Me._grate_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_20.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_20, CType(20, Short))
		Me._grate_20.Location = New System.Drawing.Point(640, 88)
		Me._grate_20.MaxLength = 8
		Me._grate_20.Name = "_grate_20"
		Me._grate_20.Size = New System.Drawing.Size(52, 22)
		Me._grate_20.TabIndex = 40
		Me._grate_20.Text = "0.0"
		Me._grate_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_21
		'
		Me._grate_21.BackColor = System.Drawing.SystemColors.Window
		Me._grate_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_21.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_21, CType(21, Short))
		Me._grate_21.Location = New System.Drawing.Point(696, 88)
		Me._grate_21.MaxLength = 8
		Me._grate_21.Name = "_grate_21"
		Me._grate_21.Size = New System.Drawing.Size(52, 22)
		Me._grate_21.TabIndex = 41
		Me._grate_21.Text = "0.0"
		Me._grate_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_22
		'
		Me._grate_22.BackColor = System.Drawing.SystemColors.Window
		Me._grate_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_22.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_22, CType(22, Short))
		Me._grate_22.Location = New System.Drawing.Point(752, 88)
		Me._grate_22.MaxLength = 8
		Me._grate_22.Name = "_grate_22"
		Me._grate_22.Size = New System.Drawing.Size(52, 22)
		Me._grate_22.TabIndex = 42
		Me._grate_22.Text = "0.0"
		Me._grate_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_23
		'
		Me._grate_23.BackColor = System.Drawing.SystemColors.Window
		Me._grate_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_23.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_23, CType(23, Short))
		Me._grate_23.Location = New System.Drawing.Point(808, 88)
		Me._grate_23.MaxLength = 8
		Me._grate_23.Name = "_grate_23"
		Me._grate_23.Size = New System.Drawing.Size(52, 22)
		Me._grate_23.TabIndex = 43
		Me._grate_23.Text = "0.0"
		Me._grate_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_2
		'
		Me._LPNUM_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_2.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_2, CType(2, Short))
		Me._LPNUM_2.Location = New System.Drawing.Point(8, 112)
		Me._LPNUM_2.MaxLength = 8
		Me._LPNUM_2.Name = "_LPNUM_2"
		Me._LPNUM_2.ReadOnly = True
		Me._LPNUM_2.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_2.TabIndex = 44
		Me._LPNUM_2.TabStop = False
		Me._LPNUM_2.Text = "3"
		Me._LPNUM_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_2
		'
		Me._lpnm_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_2.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_2, CType(2, Short))
		Me._lpnm_2.Location = New System.Drawing.Point(56, 112)
		Me._lpnm_2.MaxLength = 8
		Me._lpnm_2.Name = "_lpnm_2"
		Me._lpnm_2.ReadOnly = True
		Me._lpnm_2.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_2.TabIndex = 45
		Me._lpnm_2.TabStop = False
		Me._lpnm_2.Text = ""
		Me._lpnm_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_24
		'
		Me._grate_24.BackColor = System.Drawing.SystemColors.Window
		Me._grate_24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_24.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_24, CType(24, Short))
		Me._grate_24.Location = New System.Drawing.Point(192, 112)
		Me._grate_24.MaxLength = 8
		Me._grate_24.Name = "_grate_24"
		Me._grate_24.Size = New System.Drawing.Size(52, 22)
		Me._grate_24.TabIndex = 46
		Me._grate_24.Text = "0.0"
		Me._grate_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_25
		'
		Me._grate_25.BackColor = System.Drawing.SystemColors.Window
		Me._grate_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_25.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_25, CType(25, Short))
		Me._grate_25.Location = New System.Drawing.Point(248, 112)
		Me._grate_25.MaxLength = 8
		Me._grate_25.Name = "_grate_25"
		Me._grate_25.Size = New System.Drawing.Size(52, 22)
		Me._grate_25.TabIndex = 47
		Me._grate_25.Text = "0.0"
		Me._grate_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_26
		'
		Me._grate_26.BackColor = System.Drawing.SystemColors.Window
		Me._grate_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_26.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_26, CType(26, Short))
		Me._grate_26.Location = New System.Drawing.Point(304, 112)
		Me._grate_26.MaxLength = 8
		Me._grate_26.Name = "_grate_26"
		Me._grate_26.Size = New System.Drawing.Size(52, 22)
		Me._grate_26.TabIndex = 48
		Me._grate_26.Text = "0.0"
		Me._grate_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_27
		'
		Me._grate_27.BackColor = System.Drawing.SystemColors.Window
		Me._grate_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_27.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_27, CType(27, Short))
		Me._grate_27.Location = New System.Drawing.Point(360, 112)
		Me._grate_27.MaxLength = 8
		Me._grate_27.Name = "_grate_27"
		Me._grate_27.Size = New System.Drawing.Size(52, 22)
		Me._grate_27.TabIndex = 49
		Me._grate_27.Text = "0.0"
		Me._grate_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_28
		'
		Me._grate_28.BackColor = System.Drawing.SystemColors.Window
		Me._grate_28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_28.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_28, CType(28, Short))
		Me._grate_28.Location = New System.Drawing.Point(416, 112)
		Me._grate_28.MaxLength = 8
		Me._grate_28.Name = "_grate_28"
		Me._grate_28.Size = New System.Drawing.Size(52, 22)
		Me._grate_28.TabIndex = 50
		Me._grate_28.Text = "0.0"
		Me._grate_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_29
		'
		Me._grate_29.BackColor = System.Drawing.SystemColors.Window
		Me._grate_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_29.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_29, CType(29, Short))
		Me._grate_29.Location = New System.Drawing.Point(472, 112)
		Me._grate_29.MaxLength = 8
		Me._grate_29.Name = "_grate_29"
		Me._grate_29.Size = New System.Drawing.Size(52, 22)
		Me._grate_29.TabIndex = 51
		Me._grate_29.Text = "0.0"
		Me._grate_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_30
		'
		Me._grate_30.BackColor = System.Drawing.SystemColors.Window
		Me._grate_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_30.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_30, CType(30, Short))
		Me._grate_30.Location = New System.Drawing.Point(528, 112)
		Me._grate_30.MaxLength = 8
		Me._grate_30.Name = "_grate_30"
		Me._grate_30.Size = New System.Drawing.Size(52, 22)
		Me._grate_30.TabIndex = 52
		Me._grate_30.Text = "0.0"
		Me._grate_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_31
		'
		Me._grate_31.BackColor = System.Drawing.SystemColors.Window
		Me._grate_31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_31.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_31, CType(31, Short))
		Me._grate_31.Location = New System.Drawing.Point(584, 112)
		Me._grate_31.MaxLength = 8
		Me._grate_31.Name = "_grate_31"
		Me._grate_31.Size = New System.Drawing.Size(52, 22)
		Me._grate_31.TabIndex = 53
		Me._grate_31.Text = "0.0"
		Me._grate_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_32
		'
		Me._grate_32.BackColor = System.Drawing.SystemColors.Window
		Me._grate_32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_32.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_32, CType(32, Short))
		Me._grate_32.Location = New System.Drawing.Point(640, 112)
		Me._grate_32.MaxLength = 8
		Me._grate_32.Name = "_grate_32"
		Me._grate_32.Size = New System.Drawing.Size(52, 22)
		Me._grate_32.TabIndex = 54
		Me._grate_32.Text = "0.0"
		Me._grate_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_33
		'
		Me._grate_33.BackColor = System.Drawing.SystemColors.Window
		Me._grate_33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_33.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_33, CType(33, Short))
		Me._grate_33.Location = New System.Drawing.Point(696, 112)
		Me._grate_33.MaxLength = 8
		Me._grate_33.Name = "_grate_33"
		Me._grate_33.Size = New System.Drawing.Size(52, 22)
		Me._grate_33.TabIndex = 55
		Me._grate_33.Text = "0.0"
		Me._grate_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_34
		'
		Me._grate_34.BackColor = System.Drawing.SystemColors.Window
		Me._grate_34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_34.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_34, CType(34, Short))
		Me._grate_34.Location = New System.Drawing.Point(752, 112)
		Me._grate_34.MaxLength = 8
		Me._grate_34.Name = "_grate_34"
		Me._grate_34.Size = New System.Drawing.Size(52, 22)
		Me._grate_34.TabIndex = 56
		Me._grate_34.Text = "0.0"
		Me._grate_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_35
		'
		Me._grate_35.BackColor = System.Drawing.SystemColors.Window
		Me._grate_35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_35.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_35, CType(35, Short))
		Me._grate_35.Location = New System.Drawing.Point(808, 112)
		Me._grate_35.MaxLength = 8
		Me._grate_35.Name = "_grate_35"
		Me._grate_35.Size = New System.Drawing.Size(52, 22)
		Me._grate_35.TabIndex = 57
		Me._grate_35.Text = "0.0"
		Me._grate_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_3
		'
		Me._LPNUM_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_3.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_3, CType(3, Short))
		Me._LPNUM_3.Location = New System.Drawing.Point(8, 136)
		Me._LPNUM_3.MaxLength = 8
		Me._LPNUM_3.Name = "_LPNUM_3"
		Me._LPNUM_3.ReadOnly = True
		Me._LPNUM_3.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_3.TabIndex = 58
		Me._LPNUM_3.TabStop = False
		Me._LPNUM_3.Text = "4"
		Me._LPNUM_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_3
		'
		Me._lpnm_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_3.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_3, CType(3, Short))
		Me._lpnm_3.Location = New System.Drawing.Point(56, 136)
		Me._lpnm_3.MaxLength = 8
		Me._lpnm_3.Name = "_lpnm_3"
		Me._lpnm_3.ReadOnly = True
		Me._lpnm_3.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_3.TabIndex = 59
		Me._lpnm_3.TabStop = False
		Me._lpnm_3.Text = ""
		Me._lpnm_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_36
		'
		Me._grate_36.BackColor = System.Drawing.SystemColors.Window
		Me._grate_36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_36.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_36, CType(36, Short))
		Me._grate_36.Location = New System.Drawing.Point(192, 136)
		Me._grate_36.MaxLength = 8
		Me._grate_36.Name = "_grate_36"
		Me._grate_36.Size = New System.Drawing.Size(52, 22)
		Me._grate_36.TabIndex = 60
		Me._grate_36.Text = "0.0"
		Me._grate_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_37
		'
		Me._grate_37.BackColor = System.Drawing.SystemColors.Window
		Me._grate_37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_37.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_37, CType(37, Short))
		Me._grate_37.Location = New System.Drawing.Point(248, 136)
		Me._grate_37.MaxLength = 8
		Me._grate_37.Name = "_grate_37"
		Me._grate_37.Size = New System.Drawing.Size(52, 22)
		Me._grate_37.TabIndex = 61
		Me._grate_37.Text = "0.0"
		Me._grate_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_38
		'
		Me._grate_38.BackColor = System.Drawing.SystemColors.Window
		Me._grate_38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_38.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_38, CType(38, Short))
		Me._grate_38.Location = New System.Drawing.Point(304, 136)
		Me._grate_38.MaxLength = 8
		Me._grate_38.Name = "_grate_38"
		Me._grate_38.Size = New System.Drawing.Size(52, 22)
		Me._grate_38.TabIndex = 62
		Me._grate_38.Text = "0.0"
		Me._grate_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_39
		'
		Me._grate_39.BackColor = System.Drawing.SystemColors.Window
		Me._grate_39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_39.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_39, CType(39, Short))
		Me._grate_39.Location = New System.Drawing.Point(360, 136)
		Me._grate_39.MaxLength = 8
		Me._grate_39.Name = "_grate_39"
		Me._grate_39.Size = New System.Drawing.Size(52, 22)
		Me._grate_39.TabIndex = 63
		Me._grate_39.Text = "0.0"
		Me._grate_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_40
		'
		Me._grate_40.BackColor = System.Drawing.SystemColors.Window
		Me._grate_40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_40.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_40, CType(40, Short))
		Me._grate_40.Location = New System.Drawing.Point(416, 136)
		Me._grate_40.MaxLength = 8
		Me._grate_40.Name = "_grate_40"
		Me._grate_40.Size = New System.Drawing.Size(52, 22)
		Me._grate_40.TabIndex = 64
		Me._grate_40.Text = "0.0"
		Me._grate_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_41
		'
		Me._grate_41.BackColor = System.Drawing.SystemColors.Window
		Me._grate_41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_41.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_41, CType(41, Short))
		Me._grate_41.Location = New System.Drawing.Point(472, 136)
		Me._grate_41.MaxLength = 8
		Me._grate_41.Name = "_grate_41"
		Me._grate_41.Size = New System.Drawing.Size(52, 22)
		Me._grate_41.TabIndex = 65
		Me._grate_41.Text = "0.0"
		Me._grate_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_42
		'
		Me._grate_42.BackColor = System.Drawing.SystemColors.Window
		Me._grate_42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_42.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_42, CType(42, Short))
		Me._grate_42.Location = New System.Drawing.Point(528, 136)
		Me._grate_42.MaxLength = 8
		Me._grate_42.Name = "_grate_42"
		Me._grate_42.Size = New System.Drawing.Size(52, 22)
		Me._grate_42.TabIndex = 66
		Me._grate_42.Text = "0.0"
		Me._grate_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_43
		'
		Me._grate_43.BackColor = System.Drawing.SystemColors.Window
		Me._grate_43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_43.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_43, CType(43, Short))
		Me._grate_43.Location = New System.Drawing.Point(584, 136)
		Me._grate_43.MaxLength = 8
		Me._grate_43.Name = "_grate_43"
		Me._grate_43.Size = New System.Drawing.Size(52, 22)
		Me._grate_43.TabIndex = 67
		Me._grate_43.Text = "0.0"
		Me._grate_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_44
		'
		Me._grate_44.BackColor = System.Drawing.SystemColors.Window
		Me._grate_44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_44.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_44, CType(44, Short))
		Me._grate_44.Location = New System.Drawing.Point(640, 136)
		Me._grate_44.MaxLength = 8
		Me._grate_44.Name = "_grate_44"
		Me._grate_44.Size = New System.Drawing.Size(52, 22)
		Me._grate_44.TabIndex = 68
		Me._grate_44.Text = "0.0"
		Me._grate_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_45
		'
		Me._grate_45.BackColor = System.Drawing.SystemColors.Window
		Me._grate_45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_45.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_45, CType(45, Short))
		Me._grate_45.Location = New System.Drawing.Point(696, 136)
		Me._grate_45.MaxLength = 8
		Me._grate_45.Name = "_grate_45"
		Me._grate_45.Size = New System.Drawing.Size(52, 22)
		Me._grate_45.TabIndex = 69
		Me._grate_45.Text = "0.0"
		Me._grate_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_46
		'
		Me._grate_46.BackColor = System.Drawing.SystemColors.Window
		Me._grate_46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_46.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_46, CType(46, Short))
		Me._grate_46.Location = New System.Drawing.Point(752, 136)
		Me._grate_46.MaxLength = 8
		Me._grate_46.Name = "_grate_46"
		Me._grate_46.Size = New System.Drawing.Size(52, 22)
		Me._grate_46.TabIndex = 70
		Me._grate_46.Text = "0.0"
		Me._grate_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_47
		'
		Me._grate_47.BackColor = System.Drawing.SystemColors.Window
		Me._grate_47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_47.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_47, CType(47, Short))
		Me._grate_47.Location = New System.Drawing.Point(808, 136)
		Me._grate_47.MaxLength = 8
		Me._grate_47.Name = "_grate_47"
		Me._grate_47.Size = New System.Drawing.Size(52, 22)
		Me._grate_47.TabIndex = 71
		Me._grate_47.Text = "0.0"
		Me._grate_47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_4
		'
		Me._LPNUM_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_4.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_4, CType(4, Short))
		Me._LPNUM_4.Location = New System.Drawing.Point(8, 160)
		Me._LPNUM_4.MaxLength = 8
		Me._LPNUM_4.Name = "_LPNUM_4"
		Me._LPNUM_4.ReadOnly = True
		Me._LPNUM_4.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_4.TabIndex = 72
		Me._LPNUM_4.TabStop = False
		Me._LPNUM_4.Text = "5"
		Me._LPNUM_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_4
		'
		Me._lpnm_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_4.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_4, CType(4, Short))
		Me._lpnm_4.Location = New System.Drawing.Point(56, 160)
		Me._lpnm_4.MaxLength = 8
		Me._lpnm_4.Name = "_lpnm_4"
		Me._lpnm_4.ReadOnly = True
		Me._lpnm_4.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_4.TabIndex = 73
		Me._lpnm_4.TabStop = False
		Me._lpnm_4.Text = ""
		Me._lpnm_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_48
		'
		Me._grate_48.BackColor = System.Drawing.SystemColors.Window
		Me._grate_48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_48.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_48, CType(48, Short))
		Me._grate_48.Location = New System.Drawing.Point(192, 160)
		Me._grate_48.MaxLength = 8
		Me._grate_48.Name = "_grate_48"
		Me._grate_48.Size = New System.Drawing.Size(52, 22)
		Me._grate_48.TabIndex = 74
		Me._grate_48.Text = "0.0"
		Me._grate_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_49
		'
		Me._grate_49.BackColor = System.Drawing.SystemColors.Window
		Me._grate_49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_49.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_49, CType(49, Short))
		Me._grate_49.Location = New System.Drawing.Point(248, 160)
		Me._grate_49.MaxLength = 8
		Me._grate_49.Name = "_grate_49"
		Me._grate_49.Size = New System.Drawing.Size(52, 22)
		Me._grate_49.TabIndex = 75
		Me._grate_49.Text = "0.0"
		Me._grate_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_50
		'
		Me._grate_50.BackColor = System.Drawing.SystemColors.Window
		Me._grate_50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_50.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_50, CType(50, Short))
		Me._grate_50.Location = New System.Drawing.Point(304, 160)
		Me._grate_50.MaxLength = 8
		Me._grate_50.Name = "_grate_50"
		Me._grate_50.Size = New System.Drawing.Size(52, 22)
		Me._grate_50.TabIndex = 76
		Me._grate_50.Text = "0.0"
		Me._grate_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_51
		'
		Me._grate_51.BackColor = System.Drawing.SystemColors.Window
		Me._grate_51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_51.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_51, CType(51, Short))
		Me._grate_51.Location = New System.Drawing.Point(360, 160)
		Me._grate_51.MaxLength = 8
		Me._grate_51.Name = "_grate_51"
		Me._grate_51.Size = New System.Drawing.Size(52, 22)
		Me._grate_51.TabIndex = 77
		Me._grate_51.Text = "0.0"
		Me._grate_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_52
		'
		Me._grate_52.BackColor = System.Drawing.SystemColors.Window
		Me._grate_52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_52.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_52, CType(52, Short))
		Me._grate_52.Location = New System.Drawing.Point(416, 160)
		Me._grate_52.MaxLength = 8
		Me._grate_52.Name = "_grate_52"
		Me._grate_52.Size = New System.Drawing.Size(52, 22)
		Me._grate_52.TabIndex = 78
		Me._grate_52.Text = "0.0"
		Me._grate_52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_53
		'
		Me._grate_53.BackColor = System.Drawing.SystemColors.Window
		Me._grate_53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_53.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_53, CType(53, Short))
		Me._grate_53.Location = New System.Drawing.Point(472, 160)
		Me._grate_53.MaxLength = 8
		Me._grate_53.Name = "_grate_53"
		Me._grate_53.Size = New System.Drawing.Size(52, 22)
		Me._grate_53.TabIndex = 79
		Me._grate_53.Text = "0.0"
		Me._grate_53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_54
		'
		Me._grate_54.BackColor = System.Drawing.SystemColors.Window
		Me._grate_54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_54.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_54, CType(54, Short))
		Me._grate_54.Location = New System.Drawing.Point(528, 160)
		Me._grate_54.MaxLength = 8
		Me._grate_54.Name = "_grate_54"
		Me._grate_54.Size = New System.Drawing.Size(52, 22)
		Me._grate_54.TabIndex = 80
		Me._grate_54.Text = "0.0"
		Me._grate_54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_55
		'
		Me._grate_55.BackColor = System.Drawing.SystemColors.Window
		Me._grate_55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_55.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_55, CType(55, Short))
		Me._grate_55.Location = New System.Drawing.Point(584, 160)
		Me._grate_55.MaxLength = 8
		Me._grate_55.Name = "_grate_55"
		Me._grate_55.Size = New System.Drawing.Size(52, 22)
		Me._grate_55.TabIndex = 81
		Me._grate_55.Text = "0.0"
		Me._grate_55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_56
		'
		Me._grate_56.BackColor = System.Drawing.SystemColors.Window
		Me._grate_56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_56.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_56, CType(56, Short))
		Me._grate_56.Location = New System.Drawing.Point(640, 160)
		Me._grate_56.MaxLength = 8
		Me._grate_56.Name = "_grate_56"
		Me._grate_56.Size = New System.Drawing.Size(52, 22)
		Me._grate_56.TabIndex = 82
		Me._grate_56.Text = "0.0"
		Me._grate_56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_57
		'
		Me._grate_57.BackColor = System.Drawing.SystemColors.Window
		Me._grate_57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_57.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_57, CType(57, Short))
		Me._grate_57.Location = New System.Drawing.Point(696, 160)
		Me._grate_57.MaxLength = 8
		Me._grate_57.Name = "_grate_57"
		Me._grate_57.Size = New System.Drawing.Size(52, 22)
		Me._grate_57.TabIndex = 83
		Me._grate_57.Text = "0.0"
		Me._grate_57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_58
		'
		Me._grate_58.BackColor = System.Drawing.SystemColors.Window
		Me._grate_58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_58.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_58, CType(58, Short))
		Me._grate_58.Location = New System.Drawing.Point(752, 160)
		Me._grate_58.MaxLength = 8
		Me._grate_58.Name = "_grate_58"
		Me._grate_58.Size = New System.Drawing.Size(52, 22)
		Me._grate_58.TabIndex = 84
		Me._grate_58.Text = "0.0"
		Me._grate_58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_59
		'
		Me._grate_59.BackColor = System.Drawing.SystemColors.Window
		Me._grate_59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_59.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_59, CType(59, Short))
		Me._grate_59.Location = New System.Drawing.Point(808, 160)
		Me._grate_59.MaxLength = 8
		Me._grate_59.Name = "_grate_59"
		Me._grate_59.Size = New System.Drawing.Size(52, 22)
		Me._grate_59.TabIndex = 85
		Me._grate_59.Text = "0.0"
		Me._grate_59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_5
		'
		Me._LPNUM_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_5.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_5, CType(5, Short))
		Me._LPNUM_5.Location = New System.Drawing.Point(8, 184)
		Me._LPNUM_5.MaxLength = 8
		Me._LPNUM_5.Name = "_LPNUM_5"
		Me._LPNUM_5.ReadOnly = True
		Me._LPNUM_5.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_5.TabIndex = 86
		Me._LPNUM_5.TabStop = False
		Me._LPNUM_5.Text = "6"
		Me._LPNUM_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_5
		'
		Me._lpnm_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_5.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_5, CType(5, Short))
		Me._lpnm_5.Location = New System.Drawing.Point(56, 184)
		Me._lpnm_5.MaxLength = 8
		Me._lpnm_5.Name = "_lpnm_5"
		Me._lpnm_5.ReadOnly = True
		Me._lpnm_5.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_5.TabIndex = 87
		Me._lpnm_5.TabStop = False
		Me._lpnm_5.Text = ""
		Me._lpnm_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_60
		'
		Me._grate_60.BackColor = System.Drawing.SystemColors.Window
		Me._grate_60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_60.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_60, CType(60, Short))
		Me._grate_60.Location = New System.Drawing.Point(192, 184)
		Me._grate_60.MaxLength = 8
		Me._grate_60.Name = "_grate_60"
		Me._grate_60.Size = New System.Drawing.Size(52, 22)
		Me._grate_60.TabIndex = 88
		Me._grate_60.Text = "0.0"
		Me._grate_60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_61
		'
		Me._grate_61.BackColor = System.Drawing.SystemColors.Window
		Me._grate_61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_61.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_61, CType(61, Short))
		Me._grate_61.Location = New System.Drawing.Point(248, 184)
		Me._grate_61.MaxLength = 8
		Me._grate_61.Name = "_grate_61"
		Me._grate_61.Size = New System.Drawing.Size(52, 22)
		Me._grate_61.TabIndex = 89
		Me._grate_61.Text = "0.0"
		Me._grate_61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_62
		'
		Me._grate_62.BackColor = System.Drawing.SystemColors.Window
		Me._grate_62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_62.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_62, CType(62, Short))
		Me._grate_62.Location = New System.Drawing.Point(304, 184)
		Me._grate_62.MaxLength = 8
		Me._grate_62.Name = "_grate_62"
		Me._grate_62.Size = New System.Drawing.Size(52, 22)
		Me._grate_62.TabIndex = 90
		Me._grate_62.Text = "0.0"
		Me._grate_62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_63
		'
		Me._grate_63.BackColor = System.Drawing.SystemColors.Window
		Me._grate_63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_63.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_63, CType(63, Short))
		Me._grate_63.Location = New System.Drawing.Point(360, 184)
		Me._grate_63.MaxLength = 8
		Me._grate_63.Name = "_grate_63"
		Me._grate_63.Size = New System.Drawing.Size(52, 22)
		Me._grate_63.TabIndex = 91
		Me._grate_63.Text = "0.0"
		Me._grate_63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_64
		'
		Me._grate_64.BackColor = System.Drawing.SystemColors.Window
		Me._grate_64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_64.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_64, CType(64, Short))
		Me._grate_64.Location = New System.Drawing.Point(416, 184)
		Me._grate_64.MaxLength = 8
		Me._grate_64.Name = "_grate_64"
		Me._grate_64.Size = New System.Drawing.Size(52, 22)
		Me._grate_64.TabIndex = 92
		Me._grate_64.Text = "0.0"
		Me._grate_64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_65
		'
		Me._grate_65.BackColor = System.Drawing.SystemColors.Window
		Me._grate_65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_65.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_65, CType(65, Short))
		Me._grate_65.Location = New System.Drawing.Point(472, 184)
		Me._grate_65.MaxLength = 8
		Me._grate_65.Name = "_grate_65"
		Me._grate_65.Size = New System.Drawing.Size(52, 22)
		Me._grate_65.TabIndex = 93
		Me._grate_65.Text = "0.0"
		Me._grate_65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_66
		'
		Me._grate_66.BackColor = System.Drawing.SystemColors.Window
		Me._grate_66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_66.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_66, CType(66, Short))
		Me._grate_66.Location = New System.Drawing.Point(528, 184)
		Me._grate_66.MaxLength = 8
		Me._grate_66.Name = "_grate_66"
		Me._grate_66.Size = New System.Drawing.Size(52, 22)
		Me._grate_66.TabIndex = 94
		Me._grate_66.Text = "0.0"
		Me._grate_66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_67
		'
		Me._grate_67.BackColor = System.Drawing.SystemColors.Window
		Me._grate_67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_67.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_67, CType(67, Short))
		Me._grate_67.Location = New System.Drawing.Point(584, 184)
		Me._grate_67.MaxLength = 8
		Me._grate_67.Name = "_grate_67"
		Me._grate_67.Size = New System.Drawing.Size(52, 22)
		Me._grate_67.TabIndex = 95
		Me._grate_67.Text = "0.0"
		Me._grate_67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_68
		'
		Me._grate_68.BackColor = System.Drawing.SystemColors.Window
		Me._grate_68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_68.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_68, CType(68, Short))
		Me._grate_68.Location = New System.Drawing.Point(640, 184)
		Me._grate_68.MaxLength = 8
		Me._grate_68.Name = "_grate_68"
		Me._grate_68.Size = New System.Drawing.Size(52, 22)
		Me._grate_68.TabIndex = 96
		Me._grate_68.Text = "0.0"
		Me._grate_68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_69
		'
		Me._grate_69.BackColor = System.Drawing.SystemColors.Window
		Me._grate_69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_69.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_69, CType(69, Short))
		Me._grate_69.Location = New System.Drawing.Point(696, 184)
		Me._grate_69.MaxLength = 8
		Me._grate_69.Name = "_grate_69"
		Me._grate_69.Size = New System.Drawing.Size(52, 22)
		Me._grate_69.TabIndex = 97
		Me._grate_69.Text = "0.0"
		Me._grate_69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_70
		'
		Me._grate_70.BackColor = System.Drawing.SystemColors.Window
		Me._grate_70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_70.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_70, CType(70, Short))
		Me._grate_70.Location = New System.Drawing.Point(752, 184)
		Me._grate_70.MaxLength = 8
		Me._grate_70.Name = "_grate_70"
		Me._grate_70.Size = New System.Drawing.Size(52, 22)
		Me._grate_70.TabIndex = 98
		Me._grate_70.Text = "0.0"
		Me._grate_70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_71
		'
		Me._grate_71.BackColor = System.Drawing.SystemColors.Window
		Me._grate_71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_71.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_71, CType(71, Short))
		Me._grate_71.Location = New System.Drawing.Point(808, 184)
		Me._grate_71.MaxLength = 8
		Me._grate_71.Name = "_grate_71"
		Me._grate_71.Size = New System.Drawing.Size(52, 22)
		Me._grate_71.TabIndex = 99
		Me._grate_71.Text = "0.0"
		Me._grate_71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_6
		'
		Me._LPNUM_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_6.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_6, CType(6, Short))
		Me._LPNUM_6.Location = New System.Drawing.Point(8, 208)
		Me._LPNUM_6.MaxLength = 8
		Me._LPNUM_6.Name = "_LPNUM_6"
		Me._LPNUM_6.ReadOnly = True
		Me._LPNUM_6.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_6.TabIndex = 100
		Me._LPNUM_6.TabStop = False
		Me._LPNUM_6.Text = "7"
		Me._LPNUM_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_6
		'
		Me._lpnm_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_6.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_6, CType(6, Short))
		Me._lpnm_6.Location = New System.Drawing.Point(56, 208)
		Me._lpnm_6.MaxLength = 8
		Me._lpnm_6.Name = "_lpnm_6"
		Me._lpnm_6.ReadOnly = True
		Me._lpnm_6.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_6.TabIndex = 101
		Me._lpnm_6.TabStop = False
		Me._lpnm_6.Text = ""
		Me._lpnm_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_72
		'
		Me._grate_72.BackColor = System.Drawing.SystemColors.Window
		Me._grate_72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_72.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_72, CType(72, Short))
		Me._grate_72.Location = New System.Drawing.Point(192, 208)
		Me._grate_72.MaxLength = 8
		Me._grate_72.Name = "_grate_72"
		Me._grate_72.Size = New System.Drawing.Size(52, 22)
		Me._grate_72.TabIndex = 102
		Me._grate_72.Text = "0.0"
		Me._grate_72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_73
		'
		Me._grate_73.BackColor = System.Drawing.SystemColors.Window
		Me._grate_73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_73.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_73, CType(73, Short))
		Me._grate_73.Location = New System.Drawing.Point(248, 208)
		Me._grate_73.MaxLength = 8
		Me._grate_73.Name = "_grate_73"
		Me._grate_73.Size = New System.Drawing.Size(52, 22)
		Me._grate_73.TabIndex = 103
		Me._grate_73.Text = "0.0"
		Me._grate_73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_74
		'
		Me._grate_74.BackColor = System.Drawing.SystemColors.Window
		Me._grate_74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_74.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_74, CType(74, Short))
		Me._grate_74.Location = New System.Drawing.Point(304, 208)
		Me._grate_74.MaxLength = 8
		Me._grate_74.Name = "_grate_74"
		Me._grate_74.Size = New System.Drawing.Size(52, 22)
		Me._grate_74.TabIndex = 104
		Me._grate_74.Text = "0.0"
		Me._grate_74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_75
		'
		Me._grate_75.BackColor = System.Drawing.SystemColors.Window
		Me._grate_75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_75.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_75, CType(75, Short))
		Me._grate_75.Location = New System.Drawing.Point(360, 208)
		Me._grate_75.MaxLength = 8
		Me._grate_75.Name = "_grate_75"
		Me._grate_75.Size = New System.Drawing.Size(52, 22)
		Me._grate_75.TabIndex = 105
		Me._grate_75.Text = "0.0"
		Me._grate_75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_76
		'
		Me._grate_76.BackColor = System.Drawing.SystemColors.Window
		Me._grate_76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_76.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_76, CType(76, Short))
		Me._grate_76.Location = New System.Drawing.Point(416, 208)
		Me._grate_76.MaxLength = 8
		Me._grate_76.Name = "_grate_76"
		Me._grate_76.Size = New System.Drawing.Size(52, 22)
		Me._grate_76.TabIndex = 106
		Me._grate_76.Text = "0.0"
		Me._grate_76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_77
		'
		Me._grate_77.BackColor = System.Drawing.SystemColors.Window
		Me._grate_77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_77.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_77, CType(77, Short))
		Me._grate_77.Location = New System.Drawing.Point(472, 208)
		Me._grate_77.MaxLength = 8
		Me._grate_77.Name = "_grate_77"
		Me._grate_77.Size = New System.Drawing.Size(52, 22)
		Me._grate_77.TabIndex = 107
		Me._grate_77.Text = "0.0"
		Me._grate_77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_78
		'
		Me._grate_78.BackColor = System.Drawing.SystemColors.Window
		Me._grate_78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_78.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_78, CType(78, Short))
		Me._grate_78.Location = New System.Drawing.Point(528, 208)
		Me._grate_78.MaxLength = 8
		Me._grate_78.Name = "_grate_78"
		Me._grate_78.Size = New System.Drawing.Size(52, 22)
		Me._grate_78.TabIndex = 108
		Me._grate_78.Text = "0.0"
		Me._grate_78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_79
		'
		Me._grate_79.BackColor = System.Drawing.SystemColors.Window
		Me._grate_79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_79.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_79, CType(79, Short))
		Me._grate_79.Location = New System.Drawing.Point(584, 208)
		Me._grate_79.MaxLength = 8
		Me._grate_79.Name = "_grate_79"
		Me._grate_79.Size = New System.Drawing.Size(52, 22)
		Me._grate_79.TabIndex = 109
		Me._grate_79.Text = "0.0"
		Me._grate_79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_80
		'
		Me._grate_80.BackColor = System.Drawing.SystemColors.Window
		Me._grate_80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_80.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_80, CType(80, Short))
		Me._grate_80.Location = New System.Drawing.Point(640, 208)
		Me._grate_80.MaxLength = 8
		Me._grate_80.Name = "_grate_80"
		Me._grate_80.Size = New System.Drawing.Size(52, 22)
		Me._grate_80.TabIndex = 110
		Me._grate_80.Text = "0.0"
		Me._grate_80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_81
		'
		Me._grate_81.BackColor = System.Drawing.SystemColors.Window
		Me._grate_81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_81.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_81, CType(81, Short))
		Me._grate_81.Location = New System.Drawing.Point(696, 208)
		Me._grate_81.MaxLength = 8
		Me._grate_81.Name = "_grate_81"
		Me._grate_81.Size = New System.Drawing.Size(52, 22)
		Me._grate_81.TabIndex = 111
		Me._grate_81.Text = "0.0"
		Me._grate_81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_82
		'
		Me._grate_82.BackColor = System.Drawing.SystemColors.Window
		Me._grate_82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_82.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_82, CType(82, Short))
		Me._grate_82.Location = New System.Drawing.Point(752, 208)
		Me._grate_82.MaxLength = 8
		Me._grate_82.Name = "_grate_82"
		Me._grate_82.Size = New System.Drawing.Size(52, 22)
		Me._grate_82.TabIndex = 112
		Me._grate_82.Text = "0.0"
		Me._grate_82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_83
		'
		Me._grate_83.BackColor = System.Drawing.SystemColors.Window
		Me._grate_83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_83.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_83, CType(83, Short))
		Me._grate_83.Location = New System.Drawing.Point(808, 208)
		Me._grate_83.MaxLength = 8
		Me._grate_83.Name = "_grate_83"
		Me._grate_83.Size = New System.Drawing.Size(52, 22)
		Me._grate_83.TabIndex = 113
		Me._grate_83.Text = "0.0"
		Me._grate_83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_7
		'
		Me._LPNUM_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_7.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_7, CType(7, Short))
		Me._LPNUM_7.Location = New System.Drawing.Point(8, 232)
		Me._LPNUM_7.MaxLength = 8
		Me._LPNUM_7.Name = "_LPNUM_7"
		Me._LPNUM_7.ReadOnly = True
		Me._LPNUM_7.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_7.TabIndex = 114
		Me._LPNUM_7.TabStop = False
		Me._LPNUM_7.Text = "8"
		Me._LPNUM_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_7
		'
		Me._lpnm_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_7.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_7, CType(7, Short))
		Me._lpnm_7.Location = New System.Drawing.Point(56, 232)
		Me._lpnm_7.MaxLength = 8
		Me._lpnm_7.Name = "_lpnm_7"
		Me._lpnm_7.ReadOnly = True
		Me._lpnm_7.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_7.TabIndex = 115
		Me._lpnm_7.TabStop = False
		Me._lpnm_7.Text = ""
		Me._lpnm_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_84
		'
		Me._grate_84.BackColor = System.Drawing.SystemColors.Window
		Me._grate_84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_84.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_84, CType(84, Short))
		Me._grate_84.Location = New System.Drawing.Point(192, 232)
		Me._grate_84.MaxLength = 8
		Me._grate_84.Name = "_grate_84"
		Me._grate_84.Size = New System.Drawing.Size(52, 22)
		Me._grate_84.TabIndex = 116
		Me._grate_84.Text = "0.0"
		Me._grate_84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_85
		'
		Me._grate_85.BackColor = System.Drawing.SystemColors.Window
		Me._grate_85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_85.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_85, CType(85, Short))
		Me._grate_85.Location = New System.Drawing.Point(248, 232)
		Me._grate_85.MaxLength = 8
		Me._grate_85.Name = "_grate_85"
		Me._grate_85.Size = New System.Drawing.Size(52, 22)
		Me._grate_85.TabIndex = 117
		Me._grate_85.Text = "0.0"
		Me._grate_85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_86
		'
		Me._grate_86.BackColor = System.Drawing.SystemColors.Window
		Me._grate_86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_86.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_86, CType(86, Short))
		Me._grate_86.Location = New System.Drawing.Point(304, 232)
		Me._grate_86.MaxLength = 8
		Me._grate_86.Name = "_grate_86"
		Me._grate_86.Size = New System.Drawing.Size(52, 22)
		Me._grate_86.TabIndex = 118
		Me._grate_86.Text = "0.0"
		Me._grate_86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_87
		'
		Me._grate_87.BackColor = System.Drawing.SystemColors.Window
		Me._grate_87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_87.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_87, CType(87, Short))
		Me._grate_87.Location = New System.Drawing.Point(360, 232)
		Me._grate_87.MaxLength = 8
		Me._grate_87.Name = "_grate_87"
		Me._grate_87.Size = New System.Drawing.Size(52, 22)
		Me._grate_87.TabIndex = 119
		Me._grate_87.Text = "0.0"
		Me._grate_87.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_88
		'
		Me._grate_88.BackColor = System.Drawing.SystemColors.Window
		Me._grate_88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_88.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_88, CType(88, Short))
		Me._grate_88.Location = New System.Drawing.Point(416, 232)
		Me._grate_88.MaxLength = 8
		Me._grate_88.Name = "_grate_88"
		Me._grate_88.Size = New System.Drawing.Size(52, 22)
		Me._grate_88.TabIndex = 120
		Me._grate_88.Text = "0.0"
		Me._grate_88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_89
		'
		Me._grate_89.BackColor = System.Drawing.SystemColors.Window
		Me._grate_89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_89.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_89, CType(89, Short))
		Me._grate_89.Location = New System.Drawing.Point(472, 232)
		Me._grate_89.MaxLength = 8
		Me._grate_89.Name = "_grate_89"
		Me._grate_89.Size = New System.Drawing.Size(52, 22)
		Me._grate_89.TabIndex = 121
		Me._grate_89.Text = "0.0"
		Me._grate_89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_90
		'
		Me._grate_90.BackColor = System.Drawing.SystemColors.Window
		Me._grate_90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_90.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_90, CType(90, Short))
		Me._grate_90.Location = New System.Drawing.Point(528, 232)
		Me._grate_90.MaxLength = 8
		Me._grate_90.Name = "_grate_90"
		Me._grate_90.Size = New System.Drawing.Size(52, 22)
		Me._grate_90.TabIndex = 122
		Me._grate_90.Text = "0.0"
		Me._grate_90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_91
		'
		Me._grate_91.BackColor = System.Drawing.SystemColors.Window
		Me._grate_91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_91.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_91, CType(91, Short))
		Me._grate_91.Location = New System.Drawing.Point(584, 232)
		Me._grate_91.MaxLength = 8
		Me._grate_91.Name = "_grate_91"
		Me._grate_91.Size = New System.Drawing.Size(52, 22)
		Me._grate_91.TabIndex = 123
		Me._grate_91.Text = "0.0"
		Me._grate_91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_92
		'
		Me._grate_92.BackColor = System.Drawing.SystemColors.Window
		Me._grate_92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_92.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_92, CType(92, Short))
		Me._grate_92.Location = New System.Drawing.Point(640, 232)
		Me._grate_92.MaxLength = 8
		Me._grate_92.Name = "_grate_92"
		Me._grate_92.Size = New System.Drawing.Size(52, 22)
		Me._grate_92.TabIndex = 124
		Me._grate_92.Text = "0.0"
		Me._grate_92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_93
		'
		Me._grate_93.BackColor = System.Drawing.SystemColors.Window
		Me._grate_93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_93.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_93, CType(93, Short))
		Me._grate_93.Location = New System.Drawing.Point(696, 232)
		Me._grate_93.MaxLength = 8
		Me._grate_93.Name = "_grate_93"
		Me._grate_93.Size = New System.Drawing.Size(52, 22)
		Me._grate_93.TabIndex = 125
		Me._grate_93.Text = "0.0"
		Me._grate_93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_94
		'
		Me._grate_94.BackColor = System.Drawing.SystemColors.Window
		Me._grate_94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_94.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_94, CType(94, Short))
		Me._grate_94.Location = New System.Drawing.Point(752, 232)
		Me._grate_94.MaxLength = 8
		Me._grate_94.Name = "_grate_94"
		Me._grate_94.Size = New System.Drawing.Size(52, 22)
		Me._grate_94.TabIndex = 126
		Me._grate_94.Text = "0.0"
		Me._grate_94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_95
		'
		Me._grate_95.BackColor = System.Drawing.SystemColors.Window
		Me._grate_95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_95.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_95, CType(95, Short))
		Me._grate_95.Location = New System.Drawing.Point(808, 232)
		Me._grate_95.MaxLength = 8
		Me._grate_95.Name = "_grate_95"
		Me._grate_95.Size = New System.Drawing.Size(52, 22)
		Me._grate_95.TabIndex = 127
		Me._grate_95.Text = "0.0"
		Me._grate_95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_8
		'
		Me._LPNUM_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_8.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_8, CType(8, Short))
		Me._LPNUM_8.Location = New System.Drawing.Point(8, 256)
		Me._LPNUM_8.MaxLength = 8
		Me._LPNUM_8.Name = "_LPNUM_8"
		Me._LPNUM_8.ReadOnly = True
		Me._LPNUM_8.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_8.TabIndex = 128
		Me._LPNUM_8.TabStop = False
		Me._LPNUM_8.Text = "9"
		Me._LPNUM_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_8
		'
		Me._lpnm_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_8.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_8, CType(8, Short))
		Me._lpnm_8.Location = New System.Drawing.Point(56, 256)
		Me._lpnm_8.MaxLength = 8
		Me._lpnm_8.Name = "_lpnm_8"
		Me._lpnm_8.ReadOnly = True
		Me._lpnm_8.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_8.TabIndex = 129
		Me._lpnm_8.TabStop = False
		Me._lpnm_8.Text = ""
		Me._lpnm_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_96
		'
		Me._grate_96.BackColor = System.Drawing.SystemColors.Window
		Me._grate_96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_96.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_96, CType(96, Short))
		Me._grate_96.Location = New System.Drawing.Point(192, 256)
		Me._grate_96.MaxLength = 8
		Me._grate_96.Name = "_grate_96"
		Me._grate_96.Size = New System.Drawing.Size(52, 22)
		Me._grate_96.TabIndex = 130
		Me._grate_96.Text = "0.0"
		Me._grate_96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_97
		'
		Me._grate_97.BackColor = System.Drawing.SystemColors.Window
		Me._grate_97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_97.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_97, CType(97, Short))
		Me._grate_97.Location = New System.Drawing.Point(248, 256)
		Me._grate_97.MaxLength = 8
		Me._grate_97.Name = "_grate_97"
		Me._grate_97.Size = New System.Drawing.Size(52, 22)
		Me._grate_97.TabIndex = 131
		Me._grate_97.Text = "0.0"
		Me._grate_97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_98
		'
		Me._grate_98.BackColor = System.Drawing.SystemColors.Window
		Me._grate_98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_98.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_98, CType(98, Short))
		Me._grate_98.Location = New System.Drawing.Point(304, 256)
		Me._grate_98.MaxLength = 8
		Me._grate_98.Name = "_grate_98"
		Me._grate_98.Size = New System.Drawing.Size(52, 22)
		Me._grate_98.TabIndex = 132
		Me._grate_98.Text = "0.0"
		Me._grate_98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_99
		'
		Me._grate_99.BackColor = System.Drawing.SystemColors.Window
		Me._grate_99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_99.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_99, CType(99, Short))
		Me._grate_99.Location = New System.Drawing.Point(360, 256)
		Me._grate_99.MaxLength = 8
		Me._grate_99.Name = "_grate_99"
		Me._grate_99.Size = New System.Drawing.Size(52, 22)
		Me._grate_99.TabIndex = 133
		Me._grate_99.Text = "0.0"
		Me._grate_99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_100
		'
		Me._grate_100.BackColor = System.Drawing.SystemColors.Window
		Me._grate_100.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_100.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_100, CType(100, Short))
		Me._grate_100.Location = New System.Drawing.Point(416, 256)
		Me._grate_100.MaxLength = 8
		Me._grate_100.Name = "_grate_100"
		Me._grate_100.Size = New System.Drawing.Size(52, 22)
		Me._grate_100.TabIndex = 134
		Me._grate_100.Text = "0.0"
		Me._grate_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_101
		'
		Me._grate_101.BackColor = System.Drawing.SystemColors.Window
		Me._grate_101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_101.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_101, CType(101, Short))
		Me._grate_101.Location = New System.Drawing.Point(472, 256)
		Me._grate_101.MaxLength = 8
		Me._grate_101.Name = "_grate_101"
		Me._grate_101.Size = New System.Drawing.Size(52, 22)
		Me._grate_101.TabIndex = 135
		Me._grate_101.Text = "0.0"
		Me._grate_101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_102
		'
		Me._grate_102.BackColor = System.Drawing.SystemColors.Window
		Me._grate_102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_102.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_102, CType(102, Short))
		Me._grate_102.Location = New System.Drawing.Point(528, 256)
		Me._grate_102.MaxLength = 8
		Me._grate_102.Name = "_grate_102"
		Me._grate_102.Size = New System.Drawing.Size(52, 22)
		Me._grate_102.TabIndex = 136
		Me._grate_102.Text = "0.0"
		Me._grate_102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_103
		'
		Me._grate_103.BackColor = System.Drawing.SystemColors.Window
		Me._grate_103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_103.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_103, CType(103, Short))
		Me._grate_103.Location = New System.Drawing.Point(584, 256)
		Me._grate_103.MaxLength = 8
		Me._grate_103.Name = "_grate_103"
		Me._grate_103.Size = New System.Drawing.Size(52, 22)
		Me._grate_103.TabIndex = 137
		Me._grate_103.Text = "0.0"
		Me._grate_103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_104
		'
		Me._grate_104.BackColor = System.Drawing.SystemColors.Window
		Me._grate_104.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_104.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_104, CType(104, Short))
		Me._grate_104.Location = New System.Drawing.Point(640, 256)
		Me._grate_104.MaxLength = 8
		Me._grate_104.Name = "_grate_104"
		Me._grate_104.Size = New System.Drawing.Size(52, 22)
		Me._grate_104.TabIndex = 138
		Me._grate_104.Text = "0.0"
		Me._grate_104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_105
		'
		Me._grate_105.BackColor = System.Drawing.SystemColors.Window
		Me._grate_105.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_105.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_105, CType(105, Short))
		Me._grate_105.Location = New System.Drawing.Point(696, 256)
		Me._grate_105.MaxLength = 8
		Me._grate_105.Name = "_grate_105"
		Me._grate_105.Size = New System.Drawing.Size(52, 22)
		Me._grate_105.TabIndex = 139
		Me._grate_105.Text = "0.0"
		Me._grate_105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_106
		'
		Me._grate_106.BackColor = System.Drawing.SystemColors.Window
		Me._grate_106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_106.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_106, CType(106, Short))
		Me._grate_106.Location = New System.Drawing.Point(752, 256)
		Me._grate_106.MaxLength = 8
		Me._grate_106.Name = "_grate_106"
		Me._grate_106.Size = New System.Drawing.Size(52, 22)
		Me._grate_106.TabIndex = 140
		Me._grate_106.Text = "0.0"
		Me._grate_106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_107
		'
		Me._grate_107.BackColor = System.Drawing.SystemColors.Window
		Me._grate_107.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_107.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_107, CType(107, Short))
		Me._grate_107.Location = New System.Drawing.Point(808, 256)
		Me._grate_107.MaxLength = 8
		Me._grate_107.Name = "_grate_107"
		Me._grate_107.Size = New System.Drawing.Size(52, 22)
		Me._grate_107.TabIndex = 141
		Me._grate_107.Text = "0.0"
		Me._grate_107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_9
		'
		Me._LPNUM_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_9.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_9, CType(9, Short))
		Me._LPNUM_9.Location = New System.Drawing.Point(8, 280)
		Me._LPNUM_9.MaxLength = 8
		Me._LPNUM_9.Name = "_LPNUM_9"
		Me._LPNUM_9.ReadOnly = True
		Me._LPNUM_9.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_9.TabIndex = 142
		Me._LPNUM_9.TabStop = False
		Me._LPNUM_9.Text = "10"
		Me._LPNUM_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_9
		'
		Me._lpnm_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_9.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_9, CType(9, Short))
		Me._lpnm_9.Location = New System.Drawing.Point(56, 280)
		Me._lpnm_9.MaxLength = 8
		Me._lpnm_9.Name = "_lpnm_9"
		Me._lpnm_9.ReadOnly = True
		Me._lpnm_9.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_9.TabIndex = 143
		Me._lpnm_9.TabStop = False
		Me._lpnm_9.Text = ""
		Me._lpnm_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_108
		'
		Me._grate_108.BackColor = System.Drawing.SystemColors.Window
		Me._grate_108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_108.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_108, CType(108, Short))
		Me._grate_108.Location = New System.Drawing.Point(192, 280)
		Me._grate_108.MaxLength = 8
		Me._grate_108.Name = "_grate_108"
		Me._grate_108.Size = New System.Drawing.Size(52, 22)
		Me._grate_108.TabIndex = 144
		Me._grate_108.Text = "0.0"
		Me._grate_108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_109
		'
		Me._grate_109.BackColor = System.Drawing.SystemColors.Window
		Me._grate_109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_109.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_109, CType(109, Short))
		Me._grate_109.Location = New System.Drawing.Point(248, 280)
		Me._grate_109.MaxLength = 8
		Me._grate_109.Name = "_grate_109"
		Me._grate_109.Size = New System.Drawing.Size(52, 22)
		Me._grate_109.TabIndex = 145
		Me._grate_109.Text = "0.0"
		Me._grate_109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_110
		'
		Me._grate_110.BackColor = System.Drawing.SystemColors.Window
		Me._grate_110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_110.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_110, CType(110, Short))
		Me._grate_110.Location = New System.Drawing.Point(304, 280)
		Me._grate_110.MaxLength = 8
		Me._grate_110.Name = "_grate_110"
		Me._grate_110.Size = New System.Drawing.Size(52, 22)
		Me._grate_110.TabIndex = 146
		Me._grate_110.Text = "0.0"
		Me._grate_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_111
		'
		Me._grate_111.BackColor = System.Drawing.SystemColors.Window
		Me._grate_111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_111.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_111, CType(111, Short))
		Me._grate_111.Location = New System.Drawing.Point(360, 280)
		Me._grate_111.MaxLength = 8
		Me._grate_111.Name = "_grate_111"
		Me._grate_111.Size = New System.Drawing.Size(52, 22)
		Me._grate_111.TabIndex = 147
		Me._grate_111.Text = "0.0"
		Me._grate_111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_112
		'
		Me._grate_112.BackColor = System.Drawing.SystemColors.Window
		Me._grate_112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_112.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_112, CType(112, Short))
		Me._grate_112.Location = New System.Drawing.Point(416, 280)
		Me._grate_112.MaxLength = 8
		Me._grate_112.Name = "_grate_112"
		Me._grate_112.Size = New System.Drawing.Size(52, 22)
		Me._grate_112.TabIndex = 148
		Me._grate_112.Text = "0.0"
		Me._grate_112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_113
		'
		Me._grate_113.BackColor = System.Drawing.SystemColors.Window
		Me._grate_113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_113.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_113, CType(113, Short))
		Me._grate_113.Location = New System.Drawing.Point(472, 280)
		Me._grate_113.MaxLength = 8
		Me._grate_113.Name = "_grate_113"
		Me._grate_113.Size = New System.Drawing.Size(52, 22)
		Me._grate_113.TabIndex = 149
		Me._grate_113.Text = "0.0"
		Me._grate_113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_114
		'
		Me._grate_114.BackColor = System.Drawing.SystemColors.Window
		Me._grate_114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_114.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_114, CType(114, Short))
		Me._grate_114.Location = New System.Drawing.Point(528, 280)
		Me._grate_114.MaxLength = 8
		Me._grate_114.Name = "_grate_114"
		Me._grate_114.Size = New System.Drawing.Size(52, 22)
		Me._grate_114.TabIndex = 150
		Me._grate_114.Text = "0.0"
		Me._grate_114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_115
		'
		Me._grate_115.BackColor = System.Drawing.SystemColors.Window
		Me._grate_115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_115.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_115, CType(115, Short))
		Me._grate_115.Location = New System.Drawing.Point(584, 280)
		Me._grate_115.MaxLength = 8
		Me._grate_115.Name = "_grate_115"
		Me._grate_115.Size = New System.Drawing.Size(52, 22)
		Me._grate_115.TabIndex = 151
		Me._grate_115.Text = "0.0"
		Me._grate_115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_116
		'
		Me._grate_116.BackColor = System.Drawing.SystemColors.Window
		Me._grate_116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_116.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_116, CType(116, Short))
		Me._grate_116.Location = New System.Drawing.Point(640, 280)
		Me._grate_116.MaxLength = 8
		Me._grate_116.Name = "_grate_116"
		Me._grate_116.Size = New System.Drawing.Size(52, 22)
		Me._grate_116.TabIndex = 152
		Me._grate_116.Text = "0.0"
		Me._grate_116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_117
		'
		Me._grate_117.BackColor = System.Drawing.SystemColors.Window
		Me._grate_117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_117.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_117, CType(117, Short))
		Me._grate_117.Location = New System.Drawing.Point(696, 280)
		Me._grate_117.MaxLength = 8
		Me._grate_117.Name = "_grate_117"
		Me._grate_117.Size = New System.Drawing.Size(52, 22)
		Me._grate_117.TabIndex = 153
		Me._grate_117.Text = "0.0"
		Me._grate_117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_118
		'
		Me._grate_118.BackColor = System.Drawing.SystemColors.Window
		Me._grate_118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_118.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_118, CType(118, Short))
		Me._grate_118.Location = New System.Drawing.Point(752, 280)
		Me._grate_118.MaxLength = 8
		Me._grate_118.Name = "_grate_118"
		Me._grate_118.Size = New System.Drawing.Size(52, 22)
		Me._grate_118.TabIndex = 154
		Me._grate_118.Text = "0.0"
		Me._grate_118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_119
		'
		Me._grate_119.BackColor = System.Drawing.SystemColors.Window
		Me._grate_119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_119.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_119, CType(119, Short))
		Me._grate_119.Location = New System.Drawing.Point(808, 280)
		Me._grate_119.MaxLength = 8
		Me._grate_119.Name = "_grate_119"
		Me._grate_119.Size = New System.Drawing.Size(52, 22)
		Me._grate_119.TabIndex = 155
		Me._grate_119.Text = "0.0"
		Me._grate_119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_10
		'
		Me._LPNUM_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_10.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_10, CType(10, Short))
		Me._LPNUM_10.Location = New System.Drawing.Point(8, 304)
		Me._LPNUM_10.MaxLength = 8
		Me._LPNUM_10.Name = "_LPNUM_10"
		Me._LPNUM_10.ReadOnly = True
		Me._LPNUM_10.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_10.TabIndex = 156
		Me._LPNUM_10.TabStop = False
		Me._LPNUM_10.Text = "11"
		Me._LPNUM_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_10
		'
		Me._lpnm_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_10.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_10, CType(10, Short))
		Me._lpnm_10.Location = New System.Drawing.Point(56, 304)
		Me._lpnm_10.MaxLength = 8
		Me._lpnm_10.Name = "_lpnm_10"
		Me._lpnm_10.ReadOnly = True
		Me._lpnm_10.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_10.TabIndex = 157
		Me._lpnm_10.TabStop = False
		Me._lpnm_10.Text = ""
		Me._lpnm_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_120
		'
		Me._grate_120.BackColor = System.Drawing.SystemColors.Window
		Me._grate_120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_120.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_120, CType(120, Short))
		Me._grate_120.Location = New System.Drawing.Point(192, 304)
		Me._grate_120.MaxLength = 8
		Me._grate_120.Name = "_grate_120"
		Me._grate_120.Size = New System.Drawing.Size(52, 22)
		Me._grate_120.TabIndex = 158
		Me._grate_120.Text = "0.0"
		Me._grate_120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_121
		'
		Me._grate_121.BackColor = System.Drawing.SystemColors.Window
		Me._grate_121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_121.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_121, CType(121, Short))
		Me._grate_121.Location = New System.Drawing.Point(248, 304)
		Me._grate_121.MaxLength = 8
		Me._grate_121.Name = "_grate_121"
		Me._grate_121.Size = New System.Drawing.Size(52, 22)
		Me._grate_121.TabIndex = 159
		Me._grate_121.Text = "0.0"
		Me._grate_121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_122
		'
		Me._grate_122.BackColor = System.Drawing.SystemColors.Window
		Me._grate_122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_122.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_122, CType(122, Short))
		Me._grate_122.Location = New System.Drawing.Point(304, 304)
		Me._grate_122.MaxLength = 8
		Me._grate_122.Name = "_grate_122"
		Me._grate_122.Size = New System.Drawing.Size(52, 22)
		Me._grate_122.TabIndex = 160
		Me._grate_122.Text = "0.0"
		Me._grate_122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_123
		'
		Me._grate_123.BackColor = System.Drawing.SystemColors.Window
		Me._grate_123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_123.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_123, CType(123, Short))
		Me._grate_123.Location = New System.Drawing.Point(360, 304)
		Me._grate_123.MaxLength = 8
		Me._grate_123.Name = "_grate_123"
		Me._grate_123.Size = New System.Drawing.Size(52, 22)
		Me._grate_123.TabIndex = 161
		Me._grate_123.Text = "0.0"
		Me._grate_123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_124
		'
		Me._grate_124.BackColor = System.Drawing.SystemColors.Window
		Me._grate_124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_124.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_124, CType(124, Short))
		Me._grate_124.Location = New System.Drawing.Point(416, 304)
		Me._grate_124.MaxLength = 8
		Me._grate_124.Name = "_grate_124"
		Me._grate_124.Size = New System.Drawing.Size(52, 22)
		Me._grate_124.TabIndex = 162
		Me._grate_124.Text = "0.0"
		Me._grate_124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_125
		'
		Me._grate_125.BackColor = System.Drawing.SystemColors.Window
		Me._grate_125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_125.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_125, CType(125, Short))
		Me._grate_125.Location = New System.Drawing.Point(472, 304)
		Me._grate_125.MaxLength = 8
		Me._grate_125.Name = "_grate_125"
		Me._grate_125.Size = New System.Drawing.Size(52, 22)
		Me._grate_125.TabIndex = 163
		Me._grate_125.Text = "0.0"
		Me._grate_125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_126
		'
		Me._grate_126.BackColor = System.Drawing.SystemColors.Window
		Me._grate_126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_126.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_126, CType(126, Short))
		Me._grate_126.Location = New System.Drawing.Point(528, 304)
		Me._grate_126.MaxLength = 8
		Me._grate_126.Name = "_grate_126"
		Me._grate_126.Size = New System.Drawing.Size(52, 22)
		Me._grate_126.TabIndex = 164
		Me._grate_126.Text = "0.0"
		Me._grate_126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_127
		'
		Me._grate_127.BackColor = System.Drawing.SystemColors.Window
		Me._grate_127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_127.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_127, CType(127, Short))
		Me._grate_127.Location = New System.Drawing.Point(584, 304)
		Me._grate_127.MaxLength = 8
		Me._grate_127.Name = "_grate_127"
		Me._grate_127.Size = New System.Drawing.Size(52, 22)
		Me._grate_127.TabIndex = 165
		Me._grate_127.Text = "0.0"
		Me._grate_127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_128
		'
		Me._grate_128.BackColor = System.Drawing.SystemColors.Window
		Me._grate_128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_128.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_128, CType(128, Short))
		Me._grate_128.Location = New System.Drawing.Point(640, 304)
		Me._grate_128.MaxLength = 8
		Me._grate_128.Name = "_grate_128"
		Me._grate_128.Size = New System.Drawing.Size(52, 22)
		Me._grate_128.TabIndex = 166
		Me._grate_128.Text = "0.0"
		Me._grate_128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_129
		'
		Me._grate_129.BackColor = System.Drawing.SystemColors.Window
		Me._grate_129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_129.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_129, CType(129, Short))
		Me._grate_129.Location = New System.Drawing.Point(696, 304)
		Me._grate_129.MaxLength = 8
		Me._grate_129.Name = "_grate_129"
		Me._grate_129.Size = New System.Drawing.Size(52, 22)
		Me._grate_129.TabIndex = 167
		Me._grate_129.Text = "0.0"
		Me._grate_129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_130
		'
		Me._grate_130.BackColor = System.Drawing.SystemColors.Window
		Me._grate_130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_130.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_130, CType(130, Short))
		Me._grate_130.Location = New System.Drawing.Point(752, 304)
		Me._grate_130.MaxLength = 8
		Me._grate_130.Name = "_grate_130"
		Me._grate_130.Size = New System.Drawing.Size(52, 22)
		Me._grate_130.TabIndex = 168
		Me._grate_130.Text = "0.0"
		Me._grate_130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_131
		'
		Me._grate_131.BackColor = System.Drawing.SystemColors.Window
		Me._grate_131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_131.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_131, CType(131, Short))
		Me._grate_131.Location = New System.Drawing.Point(808, 304)
		Me._grate_131.MaxLength = 8
		Me._grate_131.Name = "_grate_131"
		Me._grate_131.Size = New System.Drawing.Size(52, 22)
		Me._grate_131.TabIndex = 169
		Me._grate_131.Text = "0.0"
		Me._grate_131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_11
		'
		Me._LPNUM_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_11.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_11, CType(11, Short))
		Me._LPNUM_11.Location = New System.Drawing.Point(8, 328)
		Me._LPNUM_11.MaxLength = 8
		Me._LPNUM_11.Name = "_LPNUM_11"
		Me._LPNUM_11.ReadOnly = True
		Me._LPNUM_11.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_11.TabIndex = 170
		Me._LPNUM_11.TabStop = False
		Me._LPNUM_11.Text = "12"
		Me._LPNUM_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_11
		'
		Me._lpnm_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_11.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_11, CType(11, Short))
		Me._lpnm_11.Location = New System.Drawing.Point(56, 328)
		Me._lpnm_11.MaxLength = 8
		Me._lpnm_11.Name = "_lpnm_11"
		Me._lpnm_11.ReadOnly = True
		Me._lpnm_11.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_11.TabIndex = 171
		Me._lpnm_11.TabStop = False
		Me._lpnm_11.Text = ""
		Me._lpnm_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_132
		'
		Me._grate_132.BackColor = System.Drawing.SystemColors.Window
		Me._grate_132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_132.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_132, CType(132, Short))
		Me._grate_132.Location = New System.Drawing.Point(192, 328)
		Me._grate_132.MaxLength = 8
		Me._grate_132.Name = "_grate_132"
		Me._grate_132.Size = New System.Drawing.Size(52, 22)
		Me._grate_132.TabIndex = 172
		Me._grate_132.Text = "0.0"
		Me._grate_132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_133
		'
		Me._grate_133.BackColor = System.Drawing.SystemColors.Window
		Me._grate_133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_133.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_133, CType(133, Short))
		Me._grate_133.Location = New System.Drawing.Point(248, 328)
		Me._grate_133.MaxLength = 8
		Me._grate_133.Name = "_grate_133"
		Me._grate_133.Size = New System.Drawing.Size(52, 22)
		Me._grate_133.TabIndex = 173
		Me._grate_133.Text = "0.0"
		Me._grate_133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_134
		'
		Me._grate_134.BackColor = System.Drawing.SystemColors.Window
		Me._grate_134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_134.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_134, CType(134, Short))
		Me._grate_134.Location = New System.Drawing.Point(304, 328)
		Me._grate_134.MaxLength = 8
		Me._grate_134.Name = "_grate_134"
		Me._grate_134.Size = New System.Drawing.Size(52, 22)
		Me._grate_134.TabIndex = 174
		Me._grate_134.Text = "0.0"
		Me._grate_134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_135
		'
		Me._grate_135.BackColor = System.Drawing.SystemColors.Window
		Me._grate_135.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_135.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_135, CType(135, Short))
		Me._grate_135.Location = New System.Drawing.Point(360, 328)
		Me._grate_135.MaxLength = 8
		Me._grate_135.Name = "_grate_135"
		Me._grate_135.Size = New System.Drawing.Size(52, 22)
		Me._grate_135.TabIndex = 175
		Me._grate_135.Text = "0.0"
		Me._grate_135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_136
		'
		Me._grate_136.BackColor = System.Drawing.SystemColors.Window
		Me._grate_136.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_136.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_136, CType(136, Short))
		Me._grate_136.Location = New System.Drawing.Point(416, 328)
		Me._grate_136.MaxLength = 8
		Me._grate_136.Name = "_grate_136"
		Me._grate_136.Size = New System.Drawing.Size(52, 22)
		Me._grate_136.TabIndex = 176
		Me._grate_136.Text = "0.0"
		Me._grate_136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_137
		'
		Me._grate_137.BackColor = System.Drawing.SystemColors.Window
		Me._grate_137.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_137.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_137, CType(137, Short))
		Me._grate_137.Location = New System.Drawing.Point(472, 328)
		Me._grate_137.MaxLength = 8
		Me._grate_137.Name = "_grate_137"
		Me._grate_137.Size = New System.Drawing.Size(52, 22)
		Me._grate_137.TabIndex = 177
		Me._grate_137.Text = "0.0"
		Me._grate_137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_138
		'
		Me._grate_138.BackColor = System.Drawing.SystemColors.Window
		Me._grate_138.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_138.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_138, CType(138, Short))
		Me._grate_138.Location = New System.Drawing.Point(528, 328)
		Me._grate_138.MaxLength = 8
		Me._grate_138.Name = "_grate_138"
		Me._grate_138.Size = New System.Drawing.Size(52, 22)
		Me._grate_138.TabIndex = 178
		Me._grate_138.Text = "0.0"
		Me._grate_138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_139
		'
		Me._grate_139.BackColor = System.Drawing.SystemColors.Window
		Me._grate_139.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_139.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_139, CType(139, Short))
		Me._grate_139.Location = New System.Drawing.Point(584, 328)
		Me._grate_139.MaxLength = 8
		Me._grate_139.Name = "_grate_139"
		Me._grate_139.Size = New System.Drawing.Size(52, 22)
		Me._grate_139.TabIndex = 179
		Me._grate_139.Text = "0.0"
		Me._grate_139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_140
		'
		Me._grate_140.BackColor = System.Drawing.SystemColors.Window
		Me._grate_140.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_140.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_140, CType(140, Short))
		Me._grate_140.Location = New System.Drawing.Point(640, 328)
		Me._grate_140.MaxLength = 8
		Me._grate_140.Name = "_grate_140"
		Me._grate_140.Size = New System.Drawing.Size(52, 22)
		Me._grate_140.TabIndex = 180
		Me._grate_140.Text = "0.0"
		Me._grate_140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_141
		'
		Me._grate_141.BackColor = System.Drawing.SystemColors.Window
		Me._grate_141.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_141.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_141, CType(141, Short))
		Me._grate_141.Location = New System.Drawing.Point(696, 328)
		Me._grate_141.MaxLength = 8
		Me._grate_141.Name = "_grate_141"
		Me._grate_141.Size = New System.Drawing.Size(52, 22)
		Me._grate_141.TabIndex = 181
		Me._grate_141.Text = "0.0"
		Me._grate_141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_142
		'
		Me._grate_142.BackColor = System.Drawing.SystemColors.Window
		Me._grate_142.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_142.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_142, CType(142, Short))
		Me._grate_142.Location = New System.Drawing.Point(752, 328)
		Me._grate_142.MaxLength = 8
		Me._grate_142.Name = "_grate_142"
		Me._grate_142.Size = New System.Drawing.Size(52, 22)
		Me._grate_142.TabIndex = 182
		Me._grate_142.Text = "0.0"
		Me._grate_142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_143
		'
		Me._grate_143.BackColor = System.Drawing.SystemColors.Window
		Me._grate_143.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_143.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_143, CType(143, Short))
		Me._grate_143.Location = New System.Drawing.Point(808, 328)
		Me._grate_143.MaxLength = 8
		Me._grate_143.Name = "_grate_143"
		Me._grate_143.Size = New System.Drawing.Size(52, 22)
		Me._grate_143.TabIndex = 183
		Me._grate_143.Text = "0.0"
		Me._grate_143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_12
		'
		Me._LPNUM_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_12.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_12, CType(12, Short))
		Me._LPNUM_12.Location = New System.Drawing.Point(8, 352)
		Me._LPNUM_12.MaxLength = 8
		Me._LPNUM_12.Name = "_LPNUM_12"
		Me._LPNUM_12.ReadOnly = True
		Me._LPNUM_12.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_12.TabIndex = 184
		Me._LPNUM_12.TabStop = False
		Me._LPNUM_12.Text = "13"
		Me._LPNUM_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_12
		'
		Me._lpnm_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_12.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_12, CType(12, Short))
		Me._lpnm_12.Location = New System.Drawing.Point(56, 352)
		Me._lpnm_12.MaxLength = 8
		Me._lpnm_12.Name = "_lpnm_12"
		Me._lpnm_12.ReadOnly = True
		Me._lpnm_12.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_12.TabIndex = 185
		Me._lpnm_12.TabStop = False
		Me._lpnm_12.Text = ""
		Me._lpnm_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_144
		'
		Me._grate_144.BackColor = System.Drawing.SystemColors.Window
		Me._grate_144.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_144.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_144, CType(144, Short))
		Me._grate_144.Location = New System.Drawing.Point(192, 352)
		Me._grate_144.MaxLength = 8
		Me._grate_144.Name = "_grate_144"
		Me._grate_144.Size = New System.Drawing.Size(52, 22)
		Me._grate_144.TabIndex = 186
		Me._grate_144.Text = "0.0"
		Me._grate_144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_145
		'
		Me._grate_145.BackColor = System.Drawing.SystemColors.Window
		Me._grate_145.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_145.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_145, CType(145, Short))
		Me._grate_145.Location = New System.Drawing.Point(248, 352)
		Me._grate_145.MaxLength = 8
		Me._grate_145.Name = "_grate_145"
		Me._grate_145.Size = New System.Drawing.Size(52, 22)
		Me._grate_145.TabIndex = 187
		Me._grate_145.Text = "0.0"
		Me._grate_145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_146
		'
		Me._grate_146.BackColor = System.Drawing.SystemColors.Window
		Me._grate_146.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_146.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_146, CType(146, Short))
		Me._grate_146.Location = New System.Drawing.Point(304, 352)
		Me._grate_146.MaxLength = 8
		Me._grate_146.Name = "_grate_146"
		Me._grate_146.Size = New System.Drawing.Size(52, 22)
		Me._grate_146.TabIndex = 188
		Me._grate_146.Text = "0.0"
		Me._grate_146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_147
		'
		Me._grate_147.BackColor = System.Drawing.SystemColors.Window
		Me._grate_147.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_147.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_147, CType(147, Short))
		Me._grate_147.Location = New System.Drawing.Point(360, 352)
		Me._grate_147.MaxLength = 8
		Me._grate_147.Name = "_grate_147"
		Me._grate_147.Size = New System.Drawing.Size(52, 22)
		Me._grate_147.TabIndex = 189
		Me._grate_147.Text = "0.0"
		Me._grate_147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_148
		'
		Me._grate_148.BackColor = System.Drawing.SystemColors.Window
		Me._grate_148.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_148.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_148, CType(148, Short))
		Me._grate_148.Location = New System.Drawing.Point(416, 352)
		Me._grate_148.MaxLength = 8
		Me._grate_148.Name = "_grate_148"
		Me._grate_148.Size = New System.Drawing.Size(52, 22)
		Me._grate_148.TabIndex = 190
		Me._grate_148.Text = "0.0"
		Me._grate_148.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_149
		'
		Me._grate_149.BackColor = System.Drawing.SystemColors.Window
		Me._grate_149.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_149.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_149, CType(149, Short))
		Me._grate_149.Location = New System.Drawing.Point(472, 352)
		Me._grate_149.MaxLength = 8
		Me._grate_149.Name = "_grate_149"
		Me._grate_149.Size = New System.Drawing.Size(52, 22)
		Me._grate_149.TabIndex = 191
		Me._grate_149.Text = "0.0"
		Me._grate_149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_150
		'
		Me._grate_150.BackColor = System.Drawing.SystemColors.Window
		Me._grate_150.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_150.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_150, CType(150, Short))
		Me._grate_150.Location = New System.Drawing.Point(528, 352)
		Me._grate_150.MaxLength = 8
		Me._grate_150.Name = "_grate_150"
		Me._grate_150.Size = New System.Drawing.Size(52, 22)
		Me._grate_150.TabIndex = 192
		Me._grate_150.Text = "0.0"
		Me._grate_150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_151
		'
		Me._grate_151.BackColor = System.Drawing.SystemColors.Window
		Me._grate_151.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_151.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_151, CType(151, Short))
		Me._grate_151.Location = New System.Drawing.Point(584, 352)
		Me._grate_151.MaxLength = 8
		Me._grate_151.Name = "_grate_151"
		Me._grate_151.Size = New System.Drawing.Size(52, 22)
		Me._grate_151.TabIndex = 193
		Me._grate_151.Text = "0.0"
		Me._grate_151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_152
		'
		Me._grate_152.BackColor = System.Drawing.SystemColors.Window
		Me._grate_152.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_152.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_152, CType(152, Short))
		Me._grate_152.Location = New System.Drawing.Point(640, 352)
		Me._grate_152.MaxLength = 8
		Me._grate_152.Name = "_grate_152"
		Me._grate_152.Size = New System.Drawing.Size(52, 22)
		Me._grate_152.TabIndex = 194
		Me._grate_152.Text = "0.0"
		Me._grate_152.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_153
		'
		Me._grate_153.BackColor = System.Drawing.SystemColors.Window
		Me._grate_153.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_153.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_153, CType(153, Short))
		Me._grate_153.Location = New System.Drawing.Point(696, 352)
		Me._grate_153.MaxLength = 8
		Me._grate_153.Name = "_grate_153"
		Me._grate_153.Size = New System.Drawing.Size(52, 22)
		Me._grate_153.TabIndex = 195
		Me._grate_153.Text = "0.0"
		Me._grate_153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_154
		'
		Me._grate_154.BackColor = System.Drawing.SystemColors.Window
		Me._grate_154.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_154.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_154, CType(154, Short))
		Me._grate_154.Location = New System.Drawing.Point(752, 352)
		Me._grate_154.MaxLength = 8
		Me._grate_154.Name = "_grate_154"
		Me._grate_154.Size = New System.Drawing.Size(52, 22)
		Me._grate_154.TabIndex = 196
		Me._grate_154.Text = "0.0"
		Me._grate_154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_155
		'
		Me._grate_155.BackColor = System.Drawing.SystemColors.Window
		Me._grate_155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_155.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_155, CType(155, Short))
		Me._grate_155.Location = New System.Drawing.Point(808, 352)
		Me._grate_155.MaxLength = 8
		Me._grate_155.Name = "_grate_155"
		Me._grate_155.Size = New System.Drawing.Size(52, 22)
		Me._grate_155.TabIndex = 197
		Me._grate_155.Text = "0.0"
		Me._grate_155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_13
		'
		Me._LPNUM_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_13.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_13, CType(13, Short))
		Me._LPNUM_13.Location = New System.Drawing.Point(8, 376)
		Me._LPNUM_13.MaxLength = 8
		Me._LPNUM_13.Name = "_LPNUM_13"
		Me._LPNUM_13.ReadOnly = True
		Me._LPNUM_13.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_13.TabIndex = 198
		Me._LPNUM_13.TabStop = False
		Me._LPNUM_13.Text = "14"
		Me._LPNUM_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_13
		'
		Me._lpnm_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_13.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_13, CType(13, Short))
		Me._lpnm_13.Location = New System.Drawing.Point(56, 376)
		Me._lpnm_13.MaxLength = 8
		Me._lpnm_13.Name = "_lpnm_13"
		Me._lpnm_13.ReadOnly = True
		Me._lpnm_13.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_13.TabIndex = 199
		Me._lpnm_13.TabStop = False
		Me._lpnm_13.Text = ""
		Me._lpnm_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_156
		'
		Me._grate_156.BackColor = System.Drawing.SystemColors.Window
		Me._grate_156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_156.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_156, CType(156, Short))
		Me._grate_156.Location = New System.Drawing.Point(192, 376)
		Me._grate_156.MaxLength = 8
		Me._grate_156.Name = "_grate_156"
		Me._grate_156.Size = New System.Drawing.Size(52, 22)
		Me._grate_156.TabIndex = 200
		Me._grate_156.Text = "0.0"
		Me._grate_156.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_157
		'
		Me._grate_157.BackColor = System.Drawing.SystemColors.Window
		Me._grate_157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_157.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_157, CType(157, Short))
		Me._grate_157.Location = New System.Drawing.Point(248, 376)
		Me._grate_157.MaxLength = 8
		Me._grate_157.Name = "_grate_157"
		Me._grate_157.Size = New System.Drawing.Size(52, 22)
		Me._grate_157.TabIndex = 201
		Me._grate_157.Text = "0.0"
		Me._grate_157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_158
		'
		Me._grate_158.BackColor = System.Drawing.SystemColors.Window
		Me._grate_158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_158.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_158, CType(158, Short))
		Me._grate_158.Location = New System.Drawing.Point(304, 376)
		Me._grate_158.MaxLength = 8
		Me._grate_158.Name = "_grate_158"
		Me._grate_158.Size = New System.Drawing.Size(52, 22)
		Me._grate_158.TabIndex = 202
		Me._grate_158.Text = "0.0"
		Me._grate_158.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_159
		'
		Me._grate_159.BackColor = System.Drawing.SystemColors.Window
		Me._grate_159.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_159.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_159, CType(159, Short))
		Me._grate_159.Location = New System.Drawing.Point(360, 376)
		Me._grate_159.MaxLength = 8
		Me._grate_159.Name = "_grate_159"
		Me._grate_159.Size = New System.Drawing.Size(52, 22)
		Me._grate_159.TabIndex = 203
		Me._grate_159.Text = "0.0"
		Me._grate_159.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_160
		'
		Me._grate_160.BackColor = System.Drawing.SystemColors.Window
		Me._grate_160.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_160.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_160, CType(160, Short))
		Me._grate_160.Location = New System.Drawing.Point(416, 376)
		Me._grate_160.MaxLength = 8
		Me._grate_160.Name = "_grate_160"
		Me._grate_160.Size = New System.Drawing.Size(52, 22)
		Me._grate_160.TabIndex = 204
		Me._grate_160.Text = "0.0"
		Me._grate_160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_161
		'
		Me._grate_161.BackColor = System.Drawing.SystemColors.Window
		Me._grate_161.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_161.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_161, CType(161, Short))
		Me._grate_161.Location = New System.Drawing.Point(472, 376)
		Me._grate_161.MaxLength = 8
		Me._grate_161.Name = "_grate_161"
		Me._grate_161.Size = New System.Drawing.Size(52, 22)
		Me._grate_161.TabIndex = 205
		Me._grate_161.Text = "0.0"
		Me._grate_161.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_162
		'
		Me._grate_162.BackColor = System.Drawing.SystemColors.Window
		Me._grate_162.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_162.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_162, CType(162, Short))
		Me._grate_162.Location = New System.Drawing.Point(528, 376)
		Me._grate_162.MaxLength = 8
		Me._grate_162.Name = "_grate_162"
		Me._grate_162.Size = New System.Drawing.Size(52, 22)
		Me._grate_162.TabIndex = 206
		Me._grate_162.Text = "0.0"
		Me._grate_162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_163
		'
		Me._grate_163.BackColor = System.Drawing.SystemColors.Window
		Me._grate_163.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_163.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_163, CType(163, Short))
		Me._grate_163.Location = New System.Drawing.Point(584, 376)
		Me._grate_163.MaxLength = 8
		Me._grate_163.Name = "_grate_163"
		Me._grate_163.Size = New System.Drawing.Size(52, 22)
		Me._grate_163.TabIndex = 207
		Me._grate_163.Text = "0.0"
		Me._grate_163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_164
		'
		Me._grate_164.BackColor = System.Drawing.SystemColors.Window
		Me._grate_164.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_164.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_164, CType(164, Short))
		Me._grate_164.Location = New System.Drawing.Point(640, 376)
		Me._grate_164.MaxLength = 8
		Me._grate_164.Name = "_grate_164"
		Me._grate_164.Size = New System.Drawing.Size(52, 22)
		Me._grate_164.TabIndex = 208
		Me._grate_164.Text = "0.0"
		Me._grate_164.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_165
		'
		Me._grate_165.BackColor = System.Drawing.SystemColors.Window
		Me._grate_165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_165.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_165, CType(165, Short))
		Me._grate_165.Location = New System.Drawing.Point(696, 376)
		Me._grate_165.MaxLength = 8
		Me._grate_165.Name = "_grate_165"
		Me._grate_165.Size = New System.Drawing.Size(52, 22)
		Me._grate_165.TabIndex = 209
		Me._grate_165.Text = "0.0"
		Me._grate_165.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_166
		'
		Me._grate_166.BackColor = System.Drawing.SystemColors.Window
		Me._grate_166.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_166.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_166, CType(166, Short))
		Me._grate_166.Location = New System.Drawing.Point(752, 376)
		Me._grate_166.MaxLength = 8
		Me._grate_166.Name = "_grate_166"
		Me._grate_166.Size = New System.Drawing.Size(52, 22)
		Me._grate_166.TabIndex = 210
		Me._grate_166.Text = "0.0"
		Me._grate_166.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_167
		'
		Me._grate_167.BackColor = System.Drawing.SystemColors.Window
		Me._grate_167.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_167.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_167, CType(167, Short))
		Me._grate_167.Location = New System.Drawing.Point(808, 376)
		Me._grate_167.MaxLength = 8
		Me._grate_167.Name = "_grate_167"
		Me._grate_167.Size = New System.Drawing.Size(52, 22)
		Me._grate_167.TabIndex = 211
		Me._grate_167.Text = "0.0"
		Me._grate_167.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_LPNUM_14
		'
		Me._LPNUM_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._LPNUM_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._LPNUM_14.ForeColor = System.Drawing.Color.Black
		Me.LPNUM.SetIndex(Me._LPNUM_14, CType(14, Short))
		Me._LPNUM_14.Location = New System.Drawing.Point(8, 400)
		Me._LPNUM_14.MaxLength = 8
		Me._LPNUM_14.Name = "_LPNUM_14"
		Me._LPNUM_14.ReadOnly = True
		Me._LPNUM_14.Size = New System.Drawing.Size(41, 22)
		Me._LPNUM_14.TabIndex = 212
		Me._LPNUM_14.TabStop = False
		Me._LPNUM_14.Text = "15"
		Me._LPNUM_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_lpnm_14
		'
		Me._lpnm_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._lpnm_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lpnm_14.ForeColor = System.Drawing.Color.Black
		Me.lpnm.SetIndex(Me._lpnm_14, CType(14, Short))
		Me._lpnm_14.Location = New System.Drawing.Point(56, 400)
		Me._lpnm_14.MaxLength = 8
		Me._lpnm_14.Name = "_lpnm_14"
		Me._lpnm_14.ReadOnly = True
		Me._lpnm_14.Size = New System.Drawing.Size(129, 22)
		Me._lpnm_14.TabIndex = 213
		Me._lpnm_14.TabStop = False
		Me._lpnm_14.Text = ""
		Me._lpnm_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		'
		'_grate_168
		'
		Me._grate_168.BackColor = System.Drawing.SystemColors.Window
		Me._grate_168.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_168.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_168, CType(168, Short))
		Me._grate_168.Location = New System.Drawing.Point(192, 400)
		Me._grate_168.MaxLength = 8
		Me._grate_168.Name = "_grate_168"
		Me._grate_168.Size = New System.Drawing.Size(52, 22)
		Me._grate_168.TabIndex = 214
		Me._grate_168.Text = "0.0"
		Me._grate_168.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_169
		'
		Me._grate_169.BackColor = System.Drawing.SystemColors.Window
		Me._grate_169.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_169.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_169, CType(169, Short))
		Me._grate_169.Location = New System.Drawing.Point(248, 400)
		Me._grate_169.MaxLength = 8
		Me._grate_169.Name = "_grate_169"
		Me._grate_169.Size = New System.Drawing.Size(52, 22)
		Me._grate_169.TabIndex = 215
		Me._grate_169.Text = "0.0"
		Me._grate_169.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_170
		'
		Me._grate_170.BackColor = System.Drawing.SystemColors.Window
		Me._grate_170.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_170.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_170, CType(170, Short))
		Me._grate_170.Location = New System.Drawing.Point(304, 400)
		Me._grate_170.MaxLength = 8
		Me._grate_170.Name = "_grate_170"
		Me._grate_170.Size = New System.Drawing.Size(52, 22)
		Me._grate_170.TabIndex = 216
		Me._grate_170.Text = "0.0"
		Me._grate_170.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_171
		'
		Me._grate_171.BackColor = System.Drawing.SystemColors.Window
		Me._grate_171.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_171.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_171, CType(171, Short))
		Me._grate_171.Location = New System.Drawing.Point(360, 400)
		Me._grate_171.MaxLength = 8
		Me._grate_171.Name = "_grate_171"
		Me._grate_171.Size = New System.Drawing.Size(52, 22)
		Me._grate_171.TabIndex = 217
		Me._grate_171.Text = "0.0"
		Me._grate_171.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_172
		'
		Me._grate_172.BackColor = System.Drawing.SystemColors.Window
		Me._grate_172.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_172.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_172, CType(172, Short))
		Me._grate_172.Location = New System.Drawing.Point(416, 400)
		Me._grate_172.MaxLength = 8
		Me._grate_172.Name = "_grate_172"
		Me._grate_172.Size = New System.Drawing.Size(52, 22)
		Me._grate_172.TabIndex = 218
		Me._grate_172.Text = "0.0"
		Me._grate_172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_173
		'
		Me._grate_173.BackColor = System.Drawing.SystemColors.Window
		Me._grate_173.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_173.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_173, CType(173, Short))
		Me._grate_173.Location = New System.Drawing.Point(472, 400)
		Me._grate_173.MaxLength = 8
		Me._grate_173.Name = "_grate_173"
		Me._grate_173.Size = New System.Drawing.Size(52, 22)
		Me._grate_173.TabIndex = 219
		Me._grate_173.Text = "0.0"
		Me._grate_173.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_174
		'
		Me._grate_174.BackColor = System.Drawing.SystemColors.Window
		Me._grate_174.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_174.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_174, CType(174, Short))
		Me._grate_174.Location = New System.Drawing.Point(528, 400)
		Me._grate_174.MaxLength = 8
		Me._grate_174.Name = "_grate_174"
		Me._grate_174.Size = New System.Drawing.Size(52, 22)
		Me._grate_174.TabIndex = 220
		Me._grate_174.Text = "0.0"
		Me._grate_174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_175
		'
		Me._grate_175.BackColor = System.Drawing.SystemColors.Window
		Me._grate_175.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_175.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_175, CType(175, Short))
		Me._grate_175.Location = New System.Drawing.Point(584, 400)
		Me._grate_175.MaxLength = 8
		Me._grate_175.Name = "_grate_175"
		Me._grate_175.Size = New System.Drawing.Size(52, 22)
		Me._grate_175.TabIndex = 221
		Me._grate_175.Text = "0.0"
		Me._grate_175.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_176
		'
		Me._grate_176.BackColor = System.Drawing.SystemColors.Window
		Me._grate_176.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_176.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_176, CType(176, Short))
		Me._grate_176.Location = New System.Drawing.Point(640, 400)
		Me._grate_176.MaxLength = 8
		Me._grate_176.Name = "_grate_176"
		Me._grate_176.Size = New System.Drawing.Size(52, 22)
		Me._grate_176.TabIndex = 222
		Me._grate_176.Text = "0.0"
		Me._grate_176.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_177
		'
		Me._grate_177.BackColor = System.Drawing.SystemColors.Window
		Me._grate_177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_177.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_177, CType(177, Short))
		Me._grate_177.Location = New System.Drawing.Point(696, 400)
		Me._grate_177.MaxLength = 8
		Me._grate_177.Name = "_grate_177"
		Me._grate_177.Size = New System.Drawing.Size(52, 22)
		Me._grate_177.TabIndex = 223
		Me._grate_177.Text = "0.0"
		Me._grate_177.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_178
		'
		Me._grate_178.BackColor = System.Drawing.SystemColors.Window
		Me._grate_178.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_178.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_178, CType(178, Short))
		Me._grate_178.Location = New System.Drawing.Point(752, 400)
		Me._grate_178.MaxLength = 8
		Me._grate_178.Name = "_grate_178"
		Me._grate_178.Size = New System.Drawing.Size(52, 22)
		Me._grate_178.TabIndex = 224
		Me._grate_178.Text = "0.0"
		Me._grate_178.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_grate_179
		'
		Me._grate_179.BackColor = System.Drawing.SystemColors.Window
		Me._grate_179.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._grate_179.ForeColor = System.Drawing.Color.Blue
		Me.grate.SetIndex(Me._grate_179, CType(179, Short))
		Me._grate_179.Location = New System.Drawing.Point(808, 400)
		Me._grate_179.MaxLength = 8
		Me._grate_179.Name = "_grate_179"
		Me._grate_179.Size = New System.Drawing.Size(52, 22)
		Me._grate_179.TabIndex = 225
		Me._grate_179.Text = "0.0"
		Me._grate_179.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'back
		'
		Me.back.BackColor = System.Drawing.SystemColors.Control
		Me.back.Cursor = System.Windows.Forms.Cursors.Default
		Me.back.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.back.ForeColor = System.Drawing.SystemColors.ControlText
		Me.back.Location = New System.Drawing.Point(8, 440)
		Me.back.Name = "back"
		Me.back.Size = New System.Drawing.Size(65, 25)
		Me.back.TabIndex = 226
		Me.back.Text = "Back"
		Me.ToolTip1.SetToolTip(Me.back, "Select or press the Enter Key to display the previous 15 LPARs")
		Me.back.UseVisualStyleBackColor = False
		'
		'NextButton
		'
		Me.NextButton.BackColor = System.Drawing.SystemColors.Control
		Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.NextButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NextButton.Location = New System.Drawing.Point(80, 440)
		Me.NextButton.Name = "NextButton"
		Me.NextButton.Size = New System.Drawing.Size(65, 25)
		Me.NextButton.TabIndex = 227
		Me.NextButton.Text = "Next"
		Me.ToolTip1.SetToolTip(Me.NextButton, "Select or press the Enter Key to display the next 15 LPARs")
		Me.NextButton.UseVisualStyleBackColor = False
		'
		'OK
		'
		Me.OK.BackColor = System.Drawing.SystemColors.Control
		Me.OK.Cursor = System.Windows.Forms.Cursors.Default
		Me.OK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OK.Location = New System.Drawing.Point(328, 440)
		Me.OK.Name = "OK"
		Me.OK.Size = New System.Drawing.Size(73, 33)
		Me.OK.TabIndex = 228
		Me.OK.Text = "OK"
		Me.OK.UseVisualStyleBackColor = False
		'
		'cancel
		'
		Me.cancel.BackColor = System.Drawing.SystemColors.Control
		Me.cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cancel.Location = New System.Drawing.Point(424, 440)
		Me.cancel.Name = "cancel"
		Me.cancel.Size = New System.Drawing.Size(73, 33)
		Me.cancel.TabIndex = 229
		Me.cancel.Text = "Cancel"
		Me.cancel.UseVisualStyleBackColor = False
		'
		'ngrowth
		'
		Me.AcceptButton = Me.OK
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(872, 489)
		Me.Controls.Add(Me._label1_0)
		Me.Controls.Add(Me._label1_1)
		Me.Controls.Add(Me._label1_2)
		Me.Controls.Add(Me._grhead_0)
		Me.Controls.Add(Me._grhead_1)
		Me.Controls.Add(Me._grhead_2)
		Me.Controls.Add(Me._grhead_3)
		Me.Controls.Add(Me._grhead_4)
		Me.Controls.Add(Me._grhead_5)
		Me.Controls.Add(Me._grhead_6)
		Me.Controls.Add(Me._grhead_7)
		Me.Controls.Add(Me._grhead_8)
		Me.Controls.Add(Me._grhead_9)
		Me.Controls.Add(Me._grhead_10)
		Me.Controls.Add(Me._grhead_11)
		Me.Controls.Add(Me._LPNUM_0)
		Me.Controls.Add(Me._lpnm_0)
		Me.Controls.Add(Me._grate_0)
		Me.Controls.Add(Me._grate_1)
		Me.Controls.Add(Me._grate_2)
		Me.Controls.Add(Me._grate_3)
		Me.Controls.Add(Me._grate_4)
		Me.Controls.Add(Me._grate_5)
		Me.Controls.Add(Me._grate_6)
		Me.Controls.Add(Me._grate_7)
		Me.Controls.Add(Me._grate_8)
		Me.Controls.Add(Me._grate_9)
		Me.Controls.Add(Me._grate_10)
		Me.Controls.Add(Me._grate_11)
		Me.Controls.Add(Me._LPNUM_1)
		Me.Controls.Add(Me._lpnm_1)
		Me.Controls.Add(Me._grate_12)
		Me.Controls.Add(Me._grate_13)
		Me.Controls.Add(Me._grate_14)
		Me.Controls.Add(Me._grate_15)
		Me.Controls.Add(Me._grate_16)
		Me.Controls.Add(Me._grate_17)
		Me.Controls.Add(Me._grate_18)
		Me.Controls.Add(Me._grate_19)
		Me.Controls.Add(Me._grate_20)
		Me.Controls.Add(Me._grate_21)
		Me.Controls.Add(Me._grate_22)
		Me.Controls.Add(Me._grate_23)
		Me.Controls.Add(Me._LPNUM_2)
		Me.Controls.Add(Me._lpnm_2)
		Me.Controls.Add(Me._grate_24)
		Me.Controls.Add(Me._grate_25)
		Me.Controls.Add(Me._grate_26)
		Me.Controls.Add(Me._grate_27)
		Me.Controls.Add(Me._grate_28)
		Me.Controls.Add(Me._grate_29)
		Me.Controls.Add(Me._grate_30)
		Me.Controls.Add(Me._grate_31)
		Me.Controls.Add(Me._grate_32)
		Me.Controls.Add(Me._grate_33)
		Me.Controls.Add(Me._grate_34)
		Me.Controls.Add(Me._grate_35)
		Me.Controls.Add(Me._LPNUM_3)
		Me.Controls.Add(Me._lpnm_3)
		Me.Controls.Add(Me._grate_36)
		Me.Controls.Add(Me._grate_37)
		Me.Controls.Add(Me._grate_38)
		Me.Controls.Add(Me._grate_39)
		Me.Controls.Add(Me._grate_40)
		Me.Controls.Add(Me._grate_41)
		Me.Controls.Add(Me._grate_42)
		Me.Controls.Add(Me._grate_43)
		Me.Controls.Add(Me._grate_44)
		Me.Controls.Add(Me._grate_45)
		Me.Controls.Add(Me._grate_46)
		Me.Controls.Add(Me._grate_47)
		Me.Controls.Add(Me._LPNUM_4)
		Me.Controls.Add(Me._lpnm_4)
		Me.Controls.Add(Me._grate_48)
		Me.Controls.Add(Me._grate_49)
		Me.Controls.Add(Me._grate_50)
		Me.Controls.Add(Me._grate_51)
		Me.Controls.Add(Me._grate_52)
		Me.Controls.Add(Me._grate_53)
		Me.Controls.Add(Me._grate_54)
		Me.Controls.Add(Me._grate_55)
		Me.Controls.Add(Me._grate_56)
		Me.Controls.Add(Me._grate_57)
		Me.Controls.Add(Me._grate_58)
		Me.Controls.Add(Me._grate_59)
		Me.Controls.Add(Me._LPNUM_5)
		Me.Controls.Add(Me._lpnm_5)
		Me.Controls.Add(Me._grate_60)
		Me.Controls.Add(Me._grate_61)
		Me.Controls.Add(Me._grate_62)
		Me.Controls.Add(Me._grate_63)
		Me.Controls.Add(Me._grate_64)
		Me.Controls.Add(Me._grate_65)
		Me.Controls.Add(Me._grate_66)
		Me.Controls.Add(Me._grate_67)
		Me.Controls.Add(Me._grate_68)
		Me.Controls.Add(Me._grate_69)
		Me.Controls.Add(Me._grate_70)
		Me.Controls.Add(Me._grate_71)
		Me.Controls.Add(Me._LPNUM_6)
		Me.Controls.Add(Me._lpnm_6)
		Me.Controls.Add(Me._grate_72)
		Me.Controls.Add(Me._grate_73)
		Me.Controls.Add(Me._grate_74)
		Me.Controls.Add(Me._grate_75)
		Me.Controls.Add(Me._grate_76)
		Me.Controls.Add(Me._grate_77)
		Me.Controls.Add(Me._grate_78)
		Me.Controls.Add(Me._grate_79)
		Me.Controls.Add(Me._grate_80)
		Me.Controls.Add(Me._grate_81)
		Me.Controls.Add(Me._grate_82)
		Me.Controls.Add(Me._grate_83)
		Me.Controls.Add(Me._LPNUM_7)
		Me.Controls.Add(Me._lpnm_7)
		Me.Controls.Add(Me._grate_84)
		Me.Controls.Add(Me._grate_85)
		Me.Controls.Add(Me._grate_86)
		Me.Controls.Add(Me._grate_87)
		Me.Controls.Add(Me._grate_88)
		Me.Controls.Add(Me._grate_89)
		Me.Controls.Add(Me._grate_90)
		Me.Controls.Add(Me._grate_91)
		Me.Controls.Add(Me._grate_92)
		Me.Controls.Add(Me._grate_93)
		Me.Controls.Add(Me._grate_94)
		Me.Controls.Add(Me._grate_95)
		Me.Controls.Add(Me._LPNUM_8)
		Me.Controls.Add(Me._lpnm_8)
		Me.Controls.Add(Me._grate_96)
		Me.Controls.Add(Me._grate_97)
		Me.Controls.Add(Me._grate_98)
		Me.Controls.Add(Me._grate_99)
		Me.Controls.Add(Me._grate_100)
		Me.Controls.Add(Me._grate_101)
		Me.Controls.Add(Me._grate_102)
		Me.Controls.Add(Me._grate_103)
		Me.Controls.Add(Me._grate_104)
		Me.Controls.Add(Me._grate_105)
		Me.Controls.Add(Me._grate_106)
		Me.Controls.Add(Me._grate_107)
		Me.Controls.Add(Me._LPNUM_9)
		Me.Controls.Add(Me._lpnm_9)
		Me.Controls.Add(Me._grate_108)
		Me.Controls.Add(Me._grate_109)
		Me.Controls.Add(Me._grate_110)
		Me.Controls.Add(Me._grate_111)
		Me.Controls.Add(Me._grate_112)
		Me.Controls.Add(Me._grate_113)
		Me.Controls.Add(Me._grate_114)
		Me.Controls.Add(Me._grate_115)
		Me.Controls.Add(Me._grate_116)
		Me.Controls.Add(Me._grate_117)
		Me.Controls.Add(Me._grate_118)
		Me.Controls.Add(Me._grate_119)
		Me.Controls.Add(Me._LPNUM_10)
		Me.Controls.Add(Me._lpnm_10)
		Me.Controls.Add(Me._grate_120)
		Me.Controls.Add(Me._grate_121)
		Me.Controls.Add(Me._grate_122)
		Me.Controls.Add(Me._grate_123)
		Me.Controls.Add(Me._grate_124)
		Me.Controls.Add(Me._grate_125)
		Me.Controls.Add(Me._grate_126)
		Me.Controls.Add(Me._grate_127)
		Me.Controls.Add(Me._grate_128)
		Me.Controls.Add(Me._grate_129)
		Me.Controls.Add(Me._grate_130)
		Me.Controls.Add(Me._grate_131)
		Me.Controls.Add(Me._LPNUM_11)
		Me.Controls.Add(Me._lpnm_11)
		Me.Controls.Add(Me._grate_132)
		Me.Controls.Add(Me._grate_133)
		Me.Controls.Add(Me._grate_134)
		Me.Controls.Add(Me._grate_135)
		Me.Controls.Add(Me._grate_136)
		Me.Controls.Add(Me._grate_137)
		Me.Controls.Add(Me._grate_138)
		Me.Controls.Add(Me._grate_139)
		Me.Controls.Add(Me._grate_140)
		Me.Controls.Add(Me._grate_141)
		Me.Controls.Add(Me._grate_142)
		Me.Controls.Add(Me._grate_143)
		Me.Controls.Add(Me._LPNUM_12)
		Me.Controls.Add(Me._lpnm_12)
		Me.Controls.Add(Me._grate_144)
		Me.Controls.Add(Me._grate_145)
		Me.Controls.Add(Me._grate_146)
		Me.Controls.Add(Me._grate_147)
		Me.Controls.Add(Me._grate_148)
		Me.Controls.Add(Me._grate_149)
		Me.Controls.Add(Me._grate_150)
		Me.Controls.Add(Me._grate_151)
		Me.Controls.Add(Me._grate_152)
		Me.Controls.Add(Me._grate_153)
		Me.Controls.Add(Me._grate_154)
		Me.Controls.Add(Me._grate_155)
		Me.Controls.Add(Me._LPNUM_13)
		Me.Controls.Add(Me._lpnm_13)
		Me.Controls.Add(Me._grate_156)
		Me.Controls.Add(Me._grate_157)
		Me.Controls.Add(Me._grate_158)
		Me.Controls.Add(Me._grate_159)
		Me.Controls.Add(Me._grate_160)
		Me.Controls.Add(Me._grate_161)
		Me.Controls.Add(Me._grate_162)
		Me.Controls.Add(Me._grate_163)
		Me.Controls.Add(Me._grate_164)
		Me.Controls.Add(Me._grate_165)
		Me.Controls.Add(Me._grate_166)
		Me.Controls.Add(Me._grate_167)
		Me.Controls.Add(Me._LPNUM_14)
		Me.Controls.Add(Me._lpnm_14)
		Me.Controls.Add(Me._grate_168)
		Me.Controls.Add(Me._grate_169)
		Me.Controls.Add(Me._grate_170)
		Me.Controls.Add(Me._grate_171)
		Me.Controls.Add(Me._grate_172)
		Me.Controls.Add(Me._grate_173)
		Me.Controls.Add(Me._grate_174)
		Me.Controls.Add(Me._grate_175)
		Me.Controls.Add(Me._grate_176)
		Me.Controls.Add(Me._grate_177)
		Me.Controls.Add(Me._grate_178)
		Me.Controls.Add(Me._grate_179)
		Me.Controls.Add(Me.back)
		Me.Controls.Add(Me.NextButton)
		Me.Controls.Add(Me.OK)
		Me.Controls.Add(Me.cancel)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(60, 60)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "ngrowth"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "LPAR Growth Rates"
		CType(Me.label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grhead, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LPNUM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpnm, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grate, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
