Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.E056 = New System.Windows.Forms.PictureBox()
		Me.E057 = New System.Windows.Forms.PictureBox()
		Me.E058 = New System.Windows.Forms.PictureBox()
		Me.E059 = New System.Windows.Forms.PictureBox()
		Me.E05A = New System.Windows.Forms.PictureBox()
		Me.E04F = New System.Windows.Forms.PictureBox()
		Me.E050 = New System.Windows.Forms.PictureBox()
		Me.E051 = New System.Windows.Forms.PictureBox()
		Me.E052 = New System.Windows.Forms.PictureBox()
		Me.E053 = New System.Windows.Forms.PictureBox()
		Me.E054 = New System.Windows.Forms.PictureBox()
		Me.E055 = New System.Windows.Forms.PictureBox()
		Me.E04E = New System.Windows.Forms.PictureBox()
		Me.E04D = New System.Windows.Forms.PictureBox()
		Me.E04C = New System.Windows.Forms.PictureBox()
		Me.E047 = New System.Windows.Forms.PictureBox()
		Me.E048 = New System.Windows.Forms.PictureBox()
		Me.E049 = New System.Windows.Forms.PictureBox()
		Me.E04A = New System.Windows.Forms.PictureBox()
		Me.E04B = New System.Windows.Forms.PictureBox()
		Me.E040 = New System.Windows.Forms.PictureBox()
		Me.E041 = New System.Windows.Forms.PictureBox()
		Me.E042 = New System.Windows.Forms.PictureBox()
		Me.E043 = New System.Windows.Forms.PictureBox()
		Me.E044 = New System.Windows.Forms.PictureBox()
		Me.E045 = New System.Windows.Forms.PictureBox()
		Me.E046 = New System.Windows.Forms.PictureBox()
		Me.E03F = New System.Windows.Forms.PictureBox()
		Me.E03E = New System.Windows.Forms.PictureBox()
		Me.E03D = New System.Windows.Forms.PictureBox()
		Me.E038 = New System.Windows.Forms.PictureBox()
		Me.E039 = New System.Windows.Forms.PictureBox()
		Me.E03A = New System.Windows.Forms.PictureBox()
		Me.E03B = New System.Windows.Forms.PictureBox()
		Me.E03C = New System.Windows.Forms.PictureBox()
		Me.E031 = New System.Windows.Forms.PictureBox()
		Me.E032 = New System.Windows.Forms.PictureBox()
		Me.E033 = New System.Windows.Forms.PictureBox()
		Me.E034 = New System.Windows.Forms.PictureBox()
		Me.E035 = New System.Windows.Forms.PictureBox()
		Me.E036 = New System.Windows.Forms.PictureBox()
		Me.E037 = New System.Windows.Forms.PictureBox()
		Me.E030 = New System.Windows.Forms.PictureBox()
		Me.E02F = New System.Windows.Forms.PictureBox()
		Me.E02E = New System.Windows.Forms.PictureBox()
		Me.E029 = New System.Windows.Forms.PictureBox()
		Me.E02A = New System.Windows.Forms.PictureBox()
		Me.E02B = New System.Windows.Forms.PictureBox()
		Me.E02C = New System.Windows.Forms.PictureBox()
		Me.E02D = New System.Windows.Forms.PictureBox()
		Me.E022 = New System.Windows.Forms.PictureBox()
		Me.E023 = New System.Windows.Forms.PictureBox()
		Me.E024 = New System.Windows.Forms.PictureBox()
		Me.E025 = New System.Windows.Forms.PictureBox()
		Me.E026 = New System.Windows.Forms.PictureBox()
		Me.E027 = New System.Windows.Forms.PictureBox()
		Me.E028 = New System.Windows.Forms.PictureBox()
		Me.E021 = New System.Windows.Forms.PictureBox()
		Me.E020 = New System.Windows.Forms.PictureBox()
		Me.E01F = New System.Windows.Forms.PictureBox()
		Me.E01A = New System.Windows.Forms.PictureBox()
		Me.E01B = New System.Windows.Forms.PictureBox()
		Me.E01C = New System.Windows.Forms.PictureBox()
		Me.E01D = New System.Windows.Forms.PictureBox()
		Me.E01E = New System.Windows.Forms.PictureBox()
		Me.E013 = New System.Windows.Forms.PictureBox()
		Me.E014 = New System.Windows.Forms.PictureBox()
		Me.E015 = New System.Windows.Forms.PictureBox()
		Me.E016 = New System.Windows.Forms.PictureBox()
		Me.E017 = New System.Windows.Forms.PictureBox()
		Me.E018 = New System.Windows.Forms.PictureBox()
		Me.E019 = New System.Windows.Forms.PictureBox()
		Me.E012 = New System.Windows.Forms.PictureBox()
		Me.E011 = New System.Windows.Forms.PictureBox()
		Me.E010 = New System.Windows.Forms.PictureBox()
		Me.E00B = New System.Windows.Forms.PictureBox()
		Me.E00C = New System.Windows.Forms.PictureBox()
		Me.E00D = New System.Windows.Forms.PictureBox()
		Me.E00E = New System.Windows.Forms.PictureBox()
		Me.E00F = New System.Windows.Forms.PictureBox()
		Me.E004 = New System.Windows.Forms.PictureBox()
		Me.E005 = New System.Windows.Forms.PictureBox()
		Me.E006 = New System.Windows.Forms.PictureBox()
		Me.E007 = New System.Windows.Forms.PictureBox()
		Me.E008 = New System.Windows.Forms.PictureBox()
		Me.E009 = New System.Windows.Forms.PictureBox()
		Me.E00A = New System.Windows.Forms.PictureBox()
		Me.E003 = New System.Windows.Forms.PictureBox()
		Me.E002 = New System.Windows.Forms.PictureBox()
		Me.E001 = New System.Windows.Forms.PictureBox()
		Me.TabPage5 = New System.Windows.Forms.TabPage()
		Me.E44C = New System.Windows.Forms.PictureBox()
		Me.E447 = New System.Windows.Forms.PictureBox()
		Me.E448 = New System.Windows.Forms.PictureBox()
		Me.E449 = New System.Windows.Forms.PictureBox()
		Me.E44A = New System.Windows.Forms.PictureBox()
		Me.E44B = New System.Windows.Forms.PictureBox()
		Me.E440 = New System.Windows.Forms.PictureBox()
		Me.E441 = New System.Windows.Forms.PictureBox()
		Me.E442 = New System.Windows.Forms.PictureBox()
		Me.E443 = New System.Windows.Forms.PictureBox()
		Me.E444 = New System.Windows.Forms.PictureBox()
		Me.E445 = New System.Windows.Forms.PictureBox()
		Me.E446 = New System.Windows.Forms.PictureBox()
		Me.E43F = New System.Windows.Forms.PictureBox()
		Me.E43E = New System.Windows.Forms.PictureBox()
		Me.E43D = New System.Windows.Forms.PictureBox()
		Me.E438 = New System.Windows.Forms.PictureBox()
		Me.E439 = New System.Windows.Forms.PictureBox()
		Me.E43A = New System.Windows.Forms.PictureBox()
		Me.E43B = New System.Windows.Forms.PictureBox()
		Me.E43C = New System.Windows.Forms.PictureBox()
		Me.E431 = New System.Windows.Forms.PictureBox()
		Me.E432 = New System.Windows.Forms.PictureBox()
		Me.E433 = New System.Windows.Forms.PictureBox()
		Me.E434 = New System.Windows.Forms.PictureBox()
		Me.E435 = New System.Windows.Forms.PictureBox()
		Me.E436 = New System.Windows.Forms.PictureBox()
		Me.E437 = New System.Windows.Forms.PictureBox()
		Me.E430 = New System.Windows.Forms.PictureBox()
		Me.E42F = New System.Windows.Forms.PictureBox()
		Me.E42E = New System.Windows.Forms.PictureBox()
		Me.E429 = New System.Windows.Forms.PictureBox()
		Me.E42A = New System.Windows.Forms.PictureBox()
		Me.E42B = New System.Windows.Forms.PictureBox()
		Me.E42C = New System.Windows.Forms.PictureBox()
		Me.E42D = New System.Windows.Forms.PictureBox()
		Me.E422 = New System.Windows.Forms.PictureBox()
		Me.E423 = New System.Windows.Forms.PictureBox()
		Me.E424 = New System.Windows.Forms.PictureBox()
		Me.E425 = New System.Windows.Forms.PictureBox()
		Me.E426 = New System.Windows.Forms.PictureBox()
		Me.E427 = New System.Windows.Forms.PictureBox()
		Me.E428 = New System.Windows.Forms.PictureBox()
		Me.E421 = New System.Windows.Forms.PictureBox()
		Me.E420 = New System.Windows.Forms.PictureBox()
		Me.E41F = New System.Windows.Forms.PictureBox()
		Me.E41A = New System.Windows.Forms.PictureBox()
		Me.E41B = New System.Windows.Forms.PictureBox()
		Me.E41C = New System.Windows.Forms.PictureBox()
		Me.E41D = New System.Windows.Forms.PictureBox()
		Me.E41E = New System.Windows.Forms.PictureBox()
		Me.E413 = New System.Windows.Forms.PictureBox()
		Me.E414 = New System.Windows.Forms.PictureBox()
		Me.E415 = New System.Windows.Forms.PictureBox()
		Me.E416 = New System.Windows.Forms.PictureBox()
		Me.E417 = New System.Windows.Forms.PictureBox()
		Me.E418 = New System.Windows.Forms.PictureBox()
		Me.E419 = New System.Windows.Forms.PictureBox()
		Me.E412 = New System.Windows.Forms.PictureBox()
		Me.E411 = New System.Windows.Forms.PictureBox()
		Me.E410 = New System.Windows.Forms.PictureBox()
		Me.E40B = New System.Windows.Forms.PictureBox()
		Me.E40C = New System.Windows.Forms.PictureBox()
		Me.E40D = New System.Windows.Forms.PictureBox()
		Me.E40E = New System.Windows.Forms.PictureBox()
		Me.E40F = New System.Windows.Forms.PictureBox()
		Me.E404 = New System.Windows.Forms.PictureBox()
		Me.E405 = New System.Windows.Forms.PictureBox()
		Me.E406 = New System.Windows.Forms.PictureBox()
		Me.E407 = New System.Windows.Forms.PictureBox()
		Me.E408 = New System.Windows.Forms.PictureBox()
		Me.E409 = New System.Windows.Forms.PictureBox()
		Me.E40A = New System.Windows.Forms.PictureBox()
		Me.E403 = New System.Windows.Forms.PictureBox()
		Me.E402 = New System.Windows.Forms.PictureBox()
		Me.E401 = New System.Windows.Forms.PictureBox()
		Me.TabPage2 = New System.Windows.Forms.TabPage()
		Me.E156 = New System.Windows.Forms.PictureBox()
		Me.E157 = New System.Windows.Forms.PictureBox()
		Me.E158 = New System.Windows.Forms.PictureBox()
		Me.E159 = New System.Windows.Forms.PictureBox()
		Me.E15A = New System.Windows.Forms.PictureBox()
		Me.E14F = New System.Windows.Forms.PictureBox()
		Me.E150 = New System.Windows.Forms.PictureBox()
		Me.E151 = New System.Windows.Forms.PictureBox()
		Me.E152 = New System.Windows.Forms.PictureBox()
		Me.E153 = New System.Windows.Forms.PictureBox()
		Me.E154 = New System.Windows.Forms.PictureBox()
		Me.E155 = New System.Windows.Forms.PictureBox()
		Me.E14E = New System.Windows.Forms.PictureBox()
		Me.E14D = New System.Windows.Forms.PictureBox()
		Me.E14C = New System.Windows.Forms.PictureBox()
		Me.E147 = New System.Windows.Forms.PictureBox()
		Me.E148 = New System.Windows.Forms.PictureBox()
		Me.E149 = New System.Windows.Forms.PictureBox()
		Me.E14A = New System.Windows.Forms.PictureBox()
		Me.E14B = New System.Windows.Forms.PictureBox()
		Me.E140 = New System.Windows.Forms.PictureBox()
		Me.E141 = New System.Windows.Forms.PictureBox()
		Me.E142 = New System.Windows.Forms.PictureBox()
		Me.E143 = New System.Windows.Forms.PictureBox()
		Me.E144 = New System.Windows.Forms.PictureBox()
		Me.E145 = New System.Windows.Forms.PictureBox()
		Me.E146 = New System.Windows.Forms.PictureBox()
		Me.E13F = New System.Windows.Forms.PictureBox()
		Me.E13E = New System.Windows.Forms.PictureBox()
		Me.E13D = New System.Windows.Forms.PictureBox()
		Me.E138 = New System.Windows.Forms.PictureBox()
		Me.E139 = New System.Windows.Forms.PictureBox()
		Me.E13A = New System.Windows.Forms.PictureBox()
		Me.E13B = New System.Windows.Forms.PictureBox()
		Me.E13C = New System.Windows.Forms.PictureBox()
		Me.E131 = New System.Windows.Forms.PictureBox()
		Me.E132 = New System.Windows.Forms.PictureBox()
		Me.E133 = New System.Windows.Forms.PictureBox()
		Me.E134 = New System.Windows.Forms.PictureBox()
		Me.E135 = New System.Windows.Forms.PictureBox()
		Me.E136 = New System.Windows.Forms.PictureBox()
		Me.E137 = New System.Windows.Forms.PictureBox()
		Me.E130 = New System.Windows.Forms.PictureBox()
		Me.E12F = New System.Windows.Forms.PictureBox()
		Me.E12E = New System.Windows.Forms.PictureBox()
		Me.E129 = New System.Windows.Forms.PictureBox()
		Me.E12A = New System.Windows.Forms.PictureBox()
		Me.E12B = New System.Windows.Forms.PictureBox()
		Me.E12C = New System.Windows.Forms.PictureBox()
		Me.E12D = New System.Windows.Forms.PictureBox()
		Me.E122 = New System.Windows.Forms.PictureBox()
		Me.E123 = New System.Windows.Forms.PictureBox()
		Me.E124 = New System.Windows.Forms.PictureBox()
		Me.E125 = New System.Windows.Forms.PictureBox()
		Me.E126 = New System.Windows.Forms.PictureBox()
		Me.E127 = New System.Windows.Forms.PictureBox()
		Me.E128 = New System.Windows.Forms.PictureBox()
		Me.E121 = New System.Windows.Forms.PictureBox()
		Me.E120 = New System.Windows.Forms.PictureBox()
		Me.E11F = New System.Windows.Forms.PictureBox()
		Me.E11A = New System.Windows.Forms.PictureBox()
		Me.E11B = New System.Windows.Forms.PictureBox()
		Me.E11C = New System.Windows.Forms.PictureBox()
		Me.E11D = New System.Windows.Forms.PictureBox()
		Me.E11E = New System.Windows.Forms.PictureBox()
		Me.E113 = New System.Windows.Forms.PictureBox()
		Me.E114 = New System.Windows.Forms.PictureBox()
		Me.E115 = New System.Windows.Forms.PictureBox()
		Me.E116 = New System.Windows.Forms.PictureBox()
		Me.E117 = New System.Windows.Forms.PictureBox()
		Me.E118 = New System.Windows.Forms.PictureBox()
		Me.E119 = New System.Windows.Forms.PictureBox()
		Me.E112 = New System.Windows.Forms.PictureBox()
		Me.E111 = New System.Windows.Forms.PictureBox()
		Me.E110 = New System.Windows.Forms.PictureBox()
		Me.E10B = New System.Windows.Forms.PictureBox()
		Me.E10C = New System.Windows.Forms.PictureBox()
		Me.E10D = New System.Windows.Forms.PictureBox()
		Me.E10E = New System.Windows.Forms.PictureBox()
		Me.E10F = New System.Windows.Forms.PictureBox()
		Me.E104 = New System.Windows.Forms.PictureBox()
		Me.E105 = New System.Windows.Forms.PictureBox()
		Me.E106 = New System.Windows.Forms.PictureBox()
		Me.E107 = New System.Windows.Forms.PictureBox()
		Me.E108 = New System.Windows.Forms.PictureBox()
		Me.E109 = New System.Windows.Forms.PictureBox()
		Me.E10A = New System.Windows.Forms.PictureBox()
		Me.E103 = New System.Windows.Forms.PictureBox()
		Me.E102 = New System.Windows.Forms.PictureBox()
		Me.E101 = New System.Windows.Forms.PictureBox()
		Me.TabPage3 = New System.Windows.Forms.TabPage()
		Me.E24F = New System.Windows.Forms.PictureBox()
		Me.E250 = New System.Windows.Forms.PictureBox()
		Me.E251 = New System.Windows.Forms.PictureBox()
		Me.E252 = New System.Windows.Forms.PictureBox()
		Me.E253 = New System.Windows.Forms.PictureBox()
		Me.E24E = New System.Windows.Forms.PictureBox()
		Me.E24D = New System.Windows.Forms.PictureBox()
		Me.E24C = New System.Windows.Forms.PictureBox()
		Me.E247 = New System.Windows.Forms.PictureBox()
		Me.E248 = New System.Windows.Forms.PictureBox()
		Me.E249 = New System.Windows.Forms.PictureBox()
		Me.E24A = New System.Windows.Forms.PictureBox()
		Me.E24B = New System.Windows.Forms.PictureBox()
		Me.E240 = New System.Windows.Forms.PictureBox()
		Me.E241 = New System.Windows.Forms.PictureBox()
		Me.E242 = New System.Windows.Forms.PictureBox()
		Me.E243 = New System.Windows.Forms.PictureBox()
		Me.E244 = New System.Windows.Forms.PictureBox()
		Me.E245 = New System.Windows.Forms.PictureBox()
		Me.E246 = New System.Windows.Forms.PictureBox()
		Me.E23F = New System.Windows.Forms.PictureBox()
		Me.E23E = New System.Windows.Forms.PictureBox()
		Me.E23D = New System.Windows.Forms.PictureBox()
		Me.E238 = New System.Windows.Forms.PictureBox()
		Me.E239 = New System.Windows.Forms.PictureBox()
		Me.E23A = New System.Windows.Forms.PictureBox()
		Me.E23B = New System.Windows.Forms.PictureBox()
		Me.E23C = New System.Windows.Forms.PictureBox()
		Me.E231 = New System.Windows.Forms.PictureBox()
		Me.E232 = New System.Windows.Forms.PictureBox()
		Me.E233 = New System.Windows.Forms.PictureBox()
		Me.E234 = New System.Windows.Forms.PictureBox()
		Me.E235 = New System.Windows.Forms.PictureBox()
		Me.E236 = New System.Windows.Forms.PictureBox()
		Me.E237 = New System.Windows.Forms.PictureBox()
		Me.E230 = New System.Windows.Forms.PictureBox()
		Me.E22F = New System.Windows.Forms.PictureBox()
		Me.E22E = New System.Windows.Forms.PictureBox()
		Me.E229 = New System.Windows.Forms.PictureBox()
		Me.E22A = New System.Windows.Forms.PictureBox()
		Me.E22B = New System.Windows.Forms.PictureBox()
		Me.E22C = New System.Windows.Forms.PictureBox()
		Me.E22D = New System.Windows.Forms.PictureBox()
		Me.E222 = New System.Windows.Forms.PictureBox()
		Me.E223 = New System.Windows.Forms.PictureBox()
		Me.E224 = New System.Windows.Forms.PictureBox()
		Me.E225 = New System.Windows.Forms.PictureBox()
		Me.E226 = New System.Windows.Forms.PictureBox()
		Me.E227 = New System.Windows.Forms.PictureBox()
		Me.E228 = New System.Windows.Forms.PictureBox()
		Me.E221 = New System.Windows.Forms.PictureBox()
		Me.E220 = New System.Windows.Forms.PictureBox()
		Me.E21F = New System.Windows.Forms.PictureBox()
		Me.E21A = New System.Windows.Forms.PictureBox()
		Me.E21B = New System.Windows.Forms.PictureBox()
		Me.E21C = New System.Windows.Forms.PictureBox()
		Me.E21D = New System.Windows.Forms.PictureBox()
		Me.E21E = New System.Windows.Forms.PictureBox()
		Me.E213 = New System.Windows.Forms.PictureBox()
		Me.E214 = New System.Windows.Forms.PictureBox()
		Me.E215 = New System.Windows.Forms.PictureBox()
		Me.E216 = New System.Windows.Forms.PictureBox()
		Me.E217 = New System.Windows.Forms.PictureBox()
		Me.E218 = New System.Windows.Forms.PictureBox()
		Me.E219 = New System.Windows.Forms.PictureBox()
		Me.E212 = New System.Windows.Forms.PictureBox()
		Me.E211 = New System.Windows.Forms.PictureBox()
		Me.E210 = New System.Windows.Forms.PictureBox()
		Me.E20B = New System.Windows.Forms.PictureBox()
		Me.E20C = New System.Windows.Forms.PictureBox()
		Me.E20D = New System.Windows.Forms.PictureBox()
		Me.E20E = New System.Windows.Forms.PictureBox()
		Me.E20F = New System.Windows.Forms.PictureBox()
		Me.E204 = New System.Windows.Forms.PictureBox()
		Me.E205 = New System.Windows.Forms.PictureBox()
		Me.E206 = New System.Windows.Forms.PictureBox()
		Me.E207 = New System.Windows.Forms.PictureBox()
		Me.E208 = New System.Windows.Forms.PictureBox()
		Me.E209 = New System.Windows.Forms.PictureBox()
		Me.E20A = New System.Windows.Forms.PictureBox()
		Me.E203 = New System.Windows.Forms.PictureBox()
		Me.E202 = New System.Windows.Forms.PictureBox()
		Me.E201 = New System.Windows.Forms.PictureBox()
		Me.TabPage4 = New System.Windows.Forms.TabPage()
		Me.E34D = New System.Windows.Forms.PictureBox()
		Me.E34C = New System.Windows.Forms.PictureBox()
		Me.E347 = New System.Windows.Forms.PictureBox()
		Me.E348 = New System.Windows.Forms.PictureBox()
		Me.E349 = New System.Windows.Forms.PictureBox()
		Me.E34A = New System.Windows.Forms.PictureBox()
		Me.E34B = New System.Windows.Forms.PictureBox()
		Me.E340 = New System.Windows.Forms.PictureBox()
		Me.E341 = New System.Windows.Forms.PictureBox()
		Me.E342 = New System.Windows.Forms.PictureBox()
		Me.E343 = New System.Windows.Forms.PictureBox()
		Me.E344 = New System.Windows.Forms.PictureBox()
		Me.E345 = New System.Windows.Forms.PictureBox()
		Me.E346 = New System.Windows.Forms.PictureBox()
		Me.E33F = New System.Windows.Forms.PictureBox()
		Me.E33E = New System.Windows.Forms.PictureBox()
		Me.E33D = New System.Windows.Forms.PictureBox()
		Me.E338 = New System.Windows.Forms.PictureBox()
		Me.E339 = New System.Windows.Forms.PictureBox()
		Me.E33A = New System.Windows.Forms.PictureBox()
		Me.E33B = New System.Windows.Forms.PictureBox()
		Me.E33C = New System.Windows.Forms.PictureBox()
		Me.E331 = New System.Windows.Forms.PictureBox()
		Me.E332 = New System.Windows.Forms.PictureBox()
		Me.E333 = New System.Windows.Forms.PictureBox()
		Me.E334 = New System.Windows.Forms.PictureBox()
		Me.E335 = New System.Windows.Forms.PictureBox()
		Me.E336 = New System.Windows.Forms.PictureBox()
		Me.E337 = New System.Windows.Forms.PictureBox()
		Me.E330 = New System.Windows.Forms.PictureBox()
		Me.E32F = New System.Windows.Forms.PictureBox()
		Me.E32E = New System.Windows.Forms.PictureBox()
		Me.E329 = New System.Windows.Forms.PictureBox()
		Me.E32A = New System.Windows.Forms.PictureBox()
		Me.E32B = New System.Windows.Forms.PictureBox()
		Me.E32C = New System.Windows.Forms.PictureBox()
		Me.E32D = New System.Windows.Forms.PictureBox()
		Me.E322 = New System.Windows.Forms.PictureBox()
		Me.E323 = New System.Windows.Forms.PictureBox()
		Me.E324 = New System.Windows.Forms.PictureBox()
		Me.E325 = New System.Windows.Forms.PictureBox()
		Me.E326 = New System.Windows.Forms.PictureBox()
		Me.E327 = New System.Windows.Forms.PictureBox()
		Me.E328 = New System.Windows.Forms.PictureBox()
		Me.E321 = New System.Windows.Forms.PictureBox()
		Me.E320 = New System.Windows.Forms.PictureBox()
		Me.E31F = New System.Windows.Forms.PictureBox()
		Me.E31A = New System.Windows.Forms.PictureBox()
		Me.E31B = New System.Windows.Forms.PictureBox()
		Me.E31C = New System.Windows.Forms.PictureBox()
		Me.E31D = New System.Windows.Forms.PictureBox()
		Me.E31E = New System.Windows.Forms.PictureBox()
		Me.E313 = New System.Windows.Forms.PictureBox()
		Me.E314 = New System.Windows.Forms.PictureBox()
		Me.E315 = New System.Windows.Forms.PictureBox()
		Me.E316 = New System.Windows.Forms.PictureBox()
		Me.E317 = New System.Windows.Forms.PictureBox()
		Me.E318 = New System.Windows.Forms.PictureBox()
		Me.E319 = New System.Windows.Forms.PictureBox()
		Me.E312 = New System.Windows.Forms.PictureBox()
		Me.E311 = New System.Windows.Forms.PictureBox()
		Me.E310 = New System.Windows.Forms.PictureBox()
		Me.E30B = New System.Windows.Forms.PictureBox()
		Me.E30C = New System.Windows.Forms.PictureBox()
		Me.E30D = New System.Windows.Forms.PictureBox()
		Me.E30E = New System.Windows.Forms.PictureBox()
		Me.E30F = New System.Windows.Forms.PictureBox()
		Me.E304 = New System.Windows.Forms.PictureBox()
		Me.E305 = New System.Windows.Forms.PictureBox()
		Me.E306 = New System.Windows.Forms.PictureBox()
		Me.E307 = New System.Windows.Forms.PictureBox()
		Me.E308 = New System.Windows.Forms.PictureBox()
		Me.E309 = New System.Windows.Forms.PictureBox()
		Me.E30A = New System.Windows.Forms.PictureBox()
		Me.E303 = New System.Windows.Forms.PictureBox()
		Me.E302 = New System.Windows.Forms.PictureBox()
		Me.E301 = New System.Windows.Forms.PictureBox()
		Me.TabPage6 = New System.Windows.Forms.TabPage()
		Me.E531 = New System.Windows.Forms.PictureBox()
		Me.E532 = New System.Windows.Forms.PictureBox()
		Me.E533 = New System.Windows.Forms.PictureBox()
		Me.E534 = New System.Windows.Forms.PictureBox()
		Me.E535 = New System.Windows.Forms.PictureBox()
		Me.E536 = New System.Windows.Forms.PictureBox()
		Me.E537 = New System.Windows.Forms.PictureBox()
		Me.E530 = New System.Windows.Forms.PictureBox()
		Me.E52F = New System.Windows.Forms.PictureBox()
		Me.E52E = New System.Windows.Forms.PictureBox()
		Me.E529 = New System.Windows.Forms.PictureBox()
		Me.E52A = New System.Windows.Forms.PictureBox()
		Me.E52B = New System.Windows.Forms.PictureBox()
		Me.E52C = New System.Windows.Forms.PictureBox()
		Me.E52D = New System.Windows.Forms.PictureBox()
		Me.E522 = New System.Windows.Forms.PictureBox()
		Me.E523 = New System.Windows.Forms.PictureBox()
		Me.E524 = New System.Windows.Forms.PictureBox()
		Me.E525 = New System.Windows.Forms.PictureBox()
		Me.E526 = New System.Windows.Forms.PictureBox()
		Me.E527 = New System.Windows.Forms.PictureBox()
		Me.E528 = New System.Windows.Forms.PictureBox()
		Me.E521 = New System.Windows.Forms.PictureBox()
		Me.E520 = New System.Windows.Forms.PictureBox()
		Me.E51F = New System.Windows.Forms.PictureBox()
		Me.E51A = New System.Windows.Forms.PictureBox()
		Me.E51B = New System.Windows.Forms.PictureBox()
		Me.E51C = New System.Windows.Forms.PictureBox()
		Me.E51D = New System.Windows.Forms.PictureBox()
		Me.E51E = New System.Windows.Forms.PictureBox()
		Me.E513 = New System.Windows.Forms.PictureBox()
		Me.E514 = New System.Windows.Forms.PictureBox()
		Me.E515 = New System.Windows.Forms.PictureBox()
		Me.E516 = New System.Windows.Forms.PictureBox()
		Me.E517 = New System.Windows.Forms.PictureBox()
		Me.E518 = New System.Windows.Forms.PictureBox()
		Me.E519 = New System.Windows.Forms.PictureBox()
		Me.E512 = New System.Windows.Forms.PictureBox()
		Me.E511 = New System.Windows.Forms.PictureBox()
		Me.E510 = New System.Windows.Forms.PictureBox()
		Me.E50B = New System.Windows.Forms.PictureBox()
		Me.E50C = New System.Windows.Forms.PictureBox()
		Me.E50D = New System.Windows.Forms.PictureBox()
		Me.E50E = New System.Windows.Forms.PictureBox()
		Me.E50F = New System.Windows.Forms.PictureBox()
		Me.E504 = New System.Windows.Forms.PictureBox()
		Me.E505 = New System.Windows.Forms.PictureBox()
		Me.E506 = New System.Windows.Forms.PictureBox()
		Me.E507 = New System.Windows.Forms.PictureBox()
		Me.E508 = New System.Windows.Forms.PictureBox()
		Me.E509 = New System.Windows.Forms.PictureBox()
		Me.E50A = New System.Windows.Forms.PictureBox()
		Me.E503 = New System.Windows.Forms.PictureBox()
		Me.E502 = New System.Windows.Forms.PictureBox()
		Me.E501 = New System.Windows.Forms.PictureBox()
		Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		Me.SuspendLayout()
		'
		'TabControl1
		'
		Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Controls.Add(Me.TabPage4)
		Me.TabControl1.Controls.Add(Me.TabPage5)
		Me.TabControl1.Controls.Add(Me.TabPage6)
		Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TabControl1.HotTrack = True
		Me.TabControl1.ImageList = Me.ImageList1
		Me.TabControl1.ItemSize = New System.Drawing.Size(18, 18)
		Me.TabControl1.Location = New System.Drawing.Point(0, 0)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.Padding = New System.Drawing.Point(10, 3)
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(368, 174)
		Me.TabControl1.TabIndex = 0
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.E056)
		Me.TabPage1.Controls.Add(Me.E057)
		Me.TabPage1.Controls.Add(Me.E058)
		Me.TabPage1.Controls.Add(Me.E059)
		Me.TabPage1.Controls.Add(Me.E05A)
		Me.TabPage1.Controls.Add(Me.E04F)
		Me.TabPage1.Controls.Add(Me.E050)
		Me.TabPage1.Controls.Add(Me.E051)
		Me.TabPage1.Controls.Add(Me.E052)
		Me.TabPage1.Controls.Add(Me.E053)
		Me.TabPage1.Controls.Add(Me.E054)
		Me.TabPage1.Controls.Add(Me.E055)
		Me.TabPage1.Controls.Add(Me.E04E)
		Me.TabPage1.Controls.Add(Me.E04D)
		Me.TabPage1.Controls.Add(Me.E04C)
		Me.TabPage1.Controls.Add(Me.E047)
		Me.TabPage1.Controls.Add(Me.E048)
		Me.TabPage1.Controls.Add(Me.E049)
		Me.TabPage1.Controls.Add(Me.E04A)
		Me.TabPage1.Controls.Add(Me.E04B)
		Me.TabPage1.Controls.Add(Me.E040)
		Me.TabPage1.Controls.Add(Me.E041)
		Me.TabPage1.Controls.Add(Me.E042)
		Me.TabPage1.Controls.Add(Me.E043)
		Me.TabPage1.Controls.Add(Me.E044)
		Me.TabPage1.Controls.Add(Me.E045)
		Me.TabPage1.Controls.Add(Me.E046)
		Me.TabPage1.Controls.Add(Me.E03F)
		Me.TabPage1.Controls.Add(Me.E03E)
		Me.TabPage1.Controls.Add(Me.E03D)
		Me.TabPage1.Controls.Add(Me.E038)
		Me.TabPage1.Controls.Add(Me.E039)
		Me.TabPage1.Controls.Add(Me.E03A)
		Me.TabPage1.Controls.Add(Me.E03B)
		Me.TabPage1.Controls.Add(Me.E03C)
		Me.TabPage1.Controls.Add(Me.E031)
		Me.TabPage1.Controls.Add(Me.E032)
		Me.TabPage1.Controls.Add(Me.E033)
		Me.TabPage1.Controls.Add(Me.E034)
		Me.TabPage1.Controls.Add(Me.E035)
		Me.TabPage1.Controls.Add(Me.E036)
		Me.TabPage1.Controls.Add(Me.E037)
		Me.TabPage1.Controls.Add(Me.E030)
		Me.TabPage1.Controls.Add(Me.E02F)
		Me.TabPage1.Controls.Add(Me.E02E)
		Me.TabPage1.Controls.Add(Me.E029)
		Me.TabPage1.Controls.Add(Me.E02A)
		Me.TabPage1.Controls.Add(Me.E02B)
		Me.TabPage1.Controls.Add(Me.E02C)
		Me.TabPage1.Controls.Add(Me.E02D)
		Me.TabPage1.Controls.Add(Me.E022)
		Me.TabPage1.Controls.Add(Me.E023)
		Me.TabPage1.Controls.Add(Me.E024)
		Me.TabPage1.Controls.Add(Me.E025)
		Me.TabPage1.Controls.Add(Me.E026)
		Me.TabPage1.Controls.Add(Me.E027)
		Me.TabPage1.Controls.Add(Me.E028)
		Me.TabPage1.Controls.Add(Me.E021)
		Me.TabPage1.Controls.Add(Me.E020)
		Me.TabPage1.Controls.Add(Me.E01F)
		Me.TabPage1.Controls.Add(Me.E01A)
		Me.TabPage1.Controls.Add(Me.E01B)
		Me.TabPage1.Controls.Add(Me.E01C)
		Me.TabPage1.Controls.Add(Me.E01D)
		Me.TabPage1.Controls.Add(Me.E01E)
		Me.TabPage1.Controls.Add(Me.E013)
		Me.TabPage1.Controls.Add(Me.E014)
		Me.TabPage1.Controls.Add(Me.E015)
		Me.TabPage1.Controls.Add(Me.E016)
		Me.TabPage1.Controls.Add(Me.E017)
		Me.TabPage1.Controls.Add(Me.E018)
		Me.TabPage1.Controls.Add(Me.E019)
		Me.TabPage1.Controls.Add(Me.E012)
		Me.TabPage1.Controls.Add(Me.E011)
		Me.TabPage1.Controls.Add(Me.E010)
		Me.TabPage1.Controls.Add(Me.E00B)
		Me.TabPage1.Controls.Add(Me.E00C)
		Me.TabPage1.Controls.Add(Me.E00D)
		Me.TabPage1.Controls.Add(Me.E00E)
		Me.TabPage1.Controls.Add(Me.E00F)
		Me.TabPage1.Controls.Add(Me.E004)
		Me.TabPage1.Controls.Add(Me.E005)
		Me.TabPage1.Controls.Add(Me.E006)
		Me.TabPage1.Controls.Add(Me.E007)
		Me.TabPage1.Controls.Add(Me.E008)
		Me.TabPage1.Controls.Add(Me.E009)
		Me.TabPage1.Controls.Add(Me.E00A)
		Me.TabPage1.Controls.Add(Me.E003)
		Me.TabPage1.Controls.Add(Me.E002)
		Me.TabPage1.Controls.Add(Me.E001)
		Me.TabPage1.ImageIndex = 0
		Me.TabPage1.Location = New System.Drawing.Point(4, 4)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(360, 148)
		Me.TabPage1.TabIndex = 0
		'
		'E056
		'
		Me.E056.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E056.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E056.Image = CType(resources.GetObject("E056.Image"), System.Drawing.Image)
		Me.E056.Location = New System.Drawing.Point(240, 120)
		Me.E056.Name = "E056"
		Me.E056.Size = New System.Drawing.Size(22, 22)
		Me.E056.TabIndex = 91
		Me.E056.TabStop = False
		'
		'E057
		'
		Me.E057.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E057.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E057.Image = CType(resources.GetObject("E057.Image"), System.Drawing.Image)
		Me.E057.Location = New System.Drawing.Point(264, 120)
		Me.E057.Name = "E057"
		Me.E057.Size = New System.Drawing.Size(22, 22)
		Me.E057.TabIndex = 90
		Me.E057.TabStop = False
		'
		'E058
		'
		Me.E058.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E058.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E058.Image = CType(resources.GetObject("E058.Image"), System.Drawing.Image)
		Me.E058.Location = New System.Drawing.Point(288, 120)
		Me.E058.Name = "E058"
		Me.E058.Size = New System.Drawing.Size(22, 22)
		Me.E058.TabIndex = 89
		Me.E058.TabStop = False
		'
		'E059
		'
		Me.E059.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E059.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E059.Image = CType(resources.GetObject("E059.Image"), System.Drawing.Image)
		Me.E059.Location = New System.Drawing.Point(312, 120)
		Me.E059.Name = "E059"
		Me.E059.Size = New System.Drawing.Size(22, 22)
		Me.E059.TabIndex = 88
		Me.E059.TabStop = False
		'
		'E05A
		'
		Me.E05A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E05A.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E05A.Image = CType(resources.GetObject("E05A.Image"), System.Drawing.Image)
		Me.E05A.Location = New System.Drawing.Point(336, 120)
		Me.E05A.Name = "E05A"
		Me.E05A.Size = New System.Drawing.Size(22, 22)
		Me.E05A.TabIndex = 87
		Me.E05A.TabStop = False
		'
		'E04F
		'
		Me.E04F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E04F.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E04F.Image = CType(resources.GetObject("E04F.Image"), System.Drawing.Image)
		Me.E04F.Location = New System.Drawing.Point(72, 120)
		Me.E04F.Name = "E04F"
		Me.E04F.Size = New System.Drawing.Size(22, 22)
		Me.E04F.TabIndex = 86
		Me.E04F.TabStop = False
		'
		'E050
		'
		Me.E050.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E050.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E050.Image = CType(resources.GetObject("E050.Image"), System.Drawing.Image)
		Me.E050.Location = New System.Drawing.Point(96, 120)
		Me.E050.Name = "E050"
		Me.E050.Size = New System.Drawing.Size(22, 22)
		Me.E050.TabIndex = 85
		Me.E050.TabStop = False
		'
		'E051
		'
		Me.E051.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E051.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E051.Image = CType(resources.GetObject("E051.Image"), System.Drawing.Image)
		Me.E051.Location = New System.Drawing.Point(120, 120)
		Me.E051.Name = "E051"
		Me.E051.Size = New System.Drawing.Size(22, 22)
		Me.E051.TabIndex = 84
		Me.E051.TabStop = False
		'
		'E052
		'
		Me.E052.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E052.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E052.Image = CType(resources.GetObject("E052.Image"), System.Drawing.Image)
		Me.E052.Location = New System.Drawing.Point(144, 120)
		Me.E052.Name = "E052"
		Me.E052.Size = New System.Drawing.Size(22, 22)
		Me.E052.TabIndex = 83
		Me.E052.TabStop = False
		'
		'E053
		'
		Me.E053.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E053.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E053.Image = CType(resources.GetObject("E053.Image"), System.Drawing.Image)
		Me.E053.Location = New System.Drawing.Point(168, 120)
		Me.E053.Name = "E053"
		Me.E053.Size = New System.Drawing.Size(22, 22)
		Me.E053.TabIndex = 82
		Me.E053.TabStop = False
		'
		'E054
		'
		Me.E054.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E054.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E054.Image = CType(resources.GetObject("E054.Image"), System.Drawing.Image)
		Me.E054.Location = New System.Drawing.Point(192, 120)
		Me.E054.Name = "E054"
		Me.E054.Size = New System.Drawing.Size(22, 22)
		Me.E054.TabIndex = 81
		Me.E054.TabStop = False
		'
		'E055
		'
		Me.E055.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E055.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E055.Image = CType(resources.GetObject("E055.Image"), System.Drawing.Image)
		Me.E055.Location = New System.Drawing.Point(216, 120)
		Me.E055.Name = "E055"
		Me.E055.Size = New System.Drawing.Size(22, 22)
		Me.E055.TabIndex = 80
		Me.E055.TabStop = False
		'
		'E04E
		'
		Me.E04E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E04E.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E04E.Image = CType(resources.GetObject("E04E.Image"), System.Drawing.Image)
		Me.E04E.Location = New System.Drawing.Point(48, 120)
		Me.E04E.Name = "E04E"
		Me.E04E.Size = New System.Drawing.Size(22, 22)
		Me.E04E.TabIndex = 79
		Me.E04E.TabStop = False
		'
		'E04D
		'
		Me.E04D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E04D.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E04D.Image = CType(resources.GetObject("E04D.Image"), System.Drawing.Image)
		Me.E04D.Location = New System.Drawing.Point(24, 120)
		Me.E04D.Name = "E04D"
		Me.E04D.Size = New System.Drawing.Size(22, 22)
		Me.E04D.TabIndex = 78
		Me.E04D.TabStop = False
		'
		'E04C
		'
		Me.E04C.BackColor = System.Drawing.SystemColors.Control
		Me.E04C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E04C.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E04C.Image = CType(resources.GetObject("E04C.Image"), System.Drawing.Image)
		Me.E04C.Location = New System.Drawing.Point(0, 120)
		Me.E04C.Name = "E04C"
		Me.E04C.Size = New System.Drawing.Size(22, 22)
		Me.E04C.TabIndex = 77
		Me.E04C.TabStop = False
		'
		'E047
		'
		Me.E047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E047.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E047.Image = CType(resources.GetObject("E047.Image"), System.Drawing.Image)
		Me.E047.Location = New System.Drawing.Point(240, 96)
		Me.E047.Name = "E047"
		Me.E047.Size = New System.Drawing.Size(22, 22)
		Me.E047.TabIndex = 76
		Me.E047.TabStop = False
		'
		'E048
		'
		Me.E048.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E048.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E048.Image = CType(resources.GetObject("E048.Image"), System.Drawing.Image)
		Me.E048.Location = New System.Drawing.Point(264, 96)
		Me.E048.Name = "E048"
		Me.E048.Size = New System.Drawing.Size(22, 22)
		Me.E048.TabIndex = 75
		Me.E048.TabStop = False
		'
		'E049
		'
		Me.E049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E049.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E049.Image = CType(resources.GetObject("E049.Image"), System.Drawing.Image)
		Me.E049.Location = New System.Drawing.Point(288, 96)
		Me.E049.Name = "E049"
		Me.E049.Size = New System.Drawing.Size(22, 22)
		Me.E049.TabIndex = 74
		Me.E049.TabStop = False
		'
		'E04A
		'
		Me.E04A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E04A.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E04A.Image = CType(resources.GetObject("E04A.Image"), System.Drawing.Image)
		Me.E04A.Location = New System.Drawing.Point(312, 96)
		Me.E04A.Name = "E04A"
		Me.E04A.Size = New System.Drawing.Size(22, 22)
		Me.E04A.TabIndex = 73
		Me.E04A.TabStop = False
		'
		'E04B
		'
		Me.E04B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E04B.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E04B.Image = CType(resources.GetObject("E04B.Image"), System.Drawing.Image)
		Me.E04B.Location = New System.Drawing.Point(336, 96)
		Me.E04B.Name = "E04B"
		Me.E04B.Size = New System.Drawing.Size(22, 22)
		Me.E04B.TabIndex = 72
		Me.E04B.TabStop = False
		'
		'E040
		'
		Me.E040.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E040.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E040.Image = CType(resources.GetObject("E040.Image"), System.Drawing.Image)
		Me.E040.Location = New System.Drawing.Point(72, 96)
		Me.E040.Name = "E040"
		Me.E040.Size = New System.Drawing.Size(22, 22)
		Me.E040.TabIndex = 71
		Me.E040.TabStop = False
		'
		'E041
		'
		Me.E041.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E041.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E041.Image = CType(resources.GetObject("E041.Image"), System.Drawing.Image)
		Me.E041.Location = New System.Drawing.Point(96, 96)
		Me.E041.Name = "E041"
		Me.E041.Size = New System.Drawing.Size(22, 22)
		Me.E041.TabIndex = 70
		Me.E041.TabStop = False
		'
		'E042
		'
		Me.E042.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E042.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E042.Image = CType(resources.GetObject("E042.Image"), System.Drawing.Image)
		Me.E042.Location = New System.Drawing.Point(120, 96)
		Me.E042.Name = "E042"
		Me.E042.Size = New System.Drawing.Size(22, 22)
		Me.E042.TabIndex = 69
		Me.E042.TabStop = False
		'
		'E043
		'
		Me.E043.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E043.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E043.Image = CType(resources.GetObject("E043.Image"), System.Drawing.Image)
		Me.E043.Location = New System.Drawing.Point(144, 96)
		Me.E043.Name = "E043"
		Me.E043.Size = New System.Drawing.Size(22, 22)
		Me.E043.TabIndex = 68
		Me.E043.TabStop = False
		'
		'E044
		'
		Me.E044.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E044.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E044.Image = CType(resources.GetObject("E044.Image"), System.Drawing.Image)
		Me.E044.Location = New System.Drawing.Point(168, 96)
		Me.E044.Name = "E044"
		Me.E044.Size = New System.Drawing.Size(22, 22)
		Me.E044.TabIndex = 67
		Me.E044.TabStop = False
		'
		'E045
		'
		Me.E045.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E045.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E045.Image = CType(resources.GetObject("E045.Image"), System.Drawing.Image)
		Me.E045.Location = New System.Drawing.Point(192, 96)
		Me.E045.Name = "E045"
		Me.E045.Size = New System.Drawing.Size(22, 22)
		Me.E045.TabIndex = 66
		Me.E045.TabStop = False
		'
		'E046
		'
		Me.E046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E046.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E046.Image = CType(resources.GetObject("E046.Image"), System.Drawing.Image)
		Me.E046.Location = New System.Drawing.Point(216, 96)
		Me.E046.Name = "E046"
		Me.E046.Size = New System.Drawing.Size(22, 22)
		Me.E046.TabIndex = 65
		Me.E046.TabStop = False
		'
		'E03F
		'
		Me.E03F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E03F.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E03F.Image = CType(resources.GetObject("E03F.Image"), System.Drawing.Image)
		Me.E03F.Location = New System.Drawing.Point(48, 96)
		Me.E03F.Name = "E03F"
		Me.E03F.Size = New System.Drawing.Size(22, 22)
		Me.E03F.TabIndex = 64
		Me.E03F.TabStop = False
		'
		'E03E
		'
		Me.E03E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E03E.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E03E.Image = CType(resources.GetObject("E03E.Image"), System.Drawing.Image)
		Me.E03E.Location = New System.Drawing.Point(24, 96)
		Me.E03E.Name = "E03E"
		Me.E03E.Size = New System.Drawing.Size(22, 22)
		Me.E03E.TabIndex = 63
		Me.E03E.TabStop = False
		'
		'E03D
		'
		Me.E03D.BackColor = System.Drawing.SystemColors.Control
		Me.E03D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E03D.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E03D.Image = CType(resources.GetObject("E03D.Image"), System.Drawing.Image)
		Me.E03D.Location = New System.Drawing.Point(0, 96)
		Me.E03D.Name = "E03D"
		Me.E03D.Size = New System.Drawing.Size(22, 22)
		Me.E03D.TabIndex = 62
		Me.E03D.TabStop = False
		'
		'E038
		'
		Me.E038.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E038.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E038.Image = CType(resources.GetObject("E038.Image"), System.Drawing.Image)
		Me.E038.Location = New System.Drawing.Point(240, 72)
		Me.E038.Name = "E038"
		Me.E038.Size = New System.Drawing.Size(22, 22)
		Me.E038.TabIndex = 61
		Me.E038.TabStop = False
		'
		'E039
		'
		Me.E039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E039.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E039.Image = CType(resources.GetObject("E039.Image"), System.Drawing.Image)
		Me.E039.Location = New System.Drawing.Point(264, 72)
		Me.E039.Name = "E039"
		Me.E039.Size = New System.Drawing.Size(22, 22)
		Me.E039.TabIndex = 60
		Me.E039.TabStop = False
		'
		'E03A
		'
		Me.E03A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E03A.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E03A.Image = CType(resources.GetObject("E03A.Image"), System.Drawing.Image)
		Me.E03A.Location = New System.Drawing.Point(288, 72)
		Me.E03A.Name = "E03A"
		Me.E03A.Size = New System.Drawing.Size(22, 22)
		Me.E03A.TabIndex = 59
		Me.E03A.TabStop = False
		'
		'E03B
		'
		Me.E03B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E03B.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E03B.Image = CType(resources.GetObject("E03B.Image"), System.Drawing.Image)
		Me.E03B.Location = New System.Drawing.Point(312, 72)
		Me.E03B.Name = "E03B"
		Me.E03B.Size = New System.Drawing.Size(22, 22)
		Me.E03B.TabIndex = 58
		Me.E03B.TabStop = False
		'
		'E03C
		'
		Me.E03C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E03C.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E03C.Image = CType(resources.GetObject("E03C.Image"), System.Drawing.Image)
		Me.E03C.Location = New System.Drawing.Point(336, 72)
		Me.E03C.Name = "E03C"
		Me.E03C.Size = New System.Drawing.Size(22, 22)
		Me.E03C.TabIndex = 57
		Me.E03C.TabStop = False
		'
		'E031
		'
		Me.E031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.E031.Cursor = System.Windows.Forms.Cursors.Hand
		Me.E031.Image = CType(resources.GetObject("E031.Image"), System.Drawing.Image)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
	End Sub
End Class
