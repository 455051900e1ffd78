<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le concepteur Windows Form
    'elle peut être modifiée dans le concepteur Windows Form.  
    'Ne la modifiez pas dans l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(840, 15)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(267, 50)
        Me.Button4.TabIndex = 93
        Me.Button4.Text = "Step 4: Relative quantities"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(565, 15)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(267, 50)
        Me.Button3.TabIndex = 92
        Me.Button3.Text = "Step 3: Results / LPS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(291, 15)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(267, 50)
        Me.Button2.TabIndex = 91
        Me.Button2.Text = "Step 2: Connected services"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(16, 15)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(267, 50)
        Me.Button1.TabIndex = 90
        Me.Button1.Text = "Step 1: Building parameters"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(429, 71)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(253, 32)
        Me.Button5.TabIndex = 110
        Me.Button5.Text = "Click here to update"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(29, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(293, 28)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Structure valid factors"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(27, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 27)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "Td"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(27, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 27)
        Me.Label5.TabIndex = 114
        Me.Label5.Text = "Cd"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(27, 359)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 27)
        Me.Label11.TabIndex = 120
        Me.Label11.Text = "rt"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(27, 409)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 27)
        Me.Label13.TabIndex = 122
        Me.Label13.Text = "rp"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(27, 462)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 27)
        Me.Label15.TabIndex = 124
        Me.Label15.Text = "AD"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(27, 506)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 27)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "AM"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Blue
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(347, 114)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(303, 28)
        Me.Label29.TabIndex = 151
        Me.Label29.Text = "Service valid factors"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(347, 186)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(88, 39)
        Me.Label30.TabIndex = 152
        Me.Label30.Text = "Location factor Cdi"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(435, 146)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 39)
        Me.Label31.TabIndex = 153
        Me.Label31.Text = "Power line"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(492, 146)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 39)
        Me.Label32.TabIndex = 154
        Me.Label32.Text = "T/C line"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(541, 146)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 39)
        Me.Label33.TabIndex = 155
        Me.Label33.Text = "Data1"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(597, 146)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 39)
        Me.Label34.TabIndex = 156
        Me.Label34.Text = "Data2"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(347, 226)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 39)
        Me.Label44.TabIndex = 161
        Me.Label44.Text = "Environment factor Ce"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(347, 266)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 39)
        Me.Label49.TabIndex = 166
        Me.Label49.Text = "Installation factor Ci"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(347, 308)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 39)
        Me.Label54.TabIndex = 171
        Me.Label54.Text = "External line type Ct"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(347, 351)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(88, 39)
        Me.Label59.TabIndex = 176
        Me.Label59.Text = "Line length Lc"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(347, 391)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 39)
        Me.Label65.TabIndex = 181
        Me.Label65.Text = "Cld"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.ForeColor = System.Drawing.Color.Blue
        Me.Label70.Location = New System.Drawing.Point(347, 431)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(88, 39)
        Me.Label70.TabIndex = 186
        Me.Label70.Text = "Cli"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.Blue
        Me.Label75.Location = New System.Drawing.Point(347, 474)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(88, 39)
        Me.Label75.TabIndex = 191
        Me.Label75.Text = "Pld"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(347, 514)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(88, 39)
        Me.Label80.TabIndex = 196
        Me.Label80.Text = "Pli"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(347, 554)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(88, 39)
        Me.Label86.TabIndex = 201
        Me.Label86.Text = "Withstand voltage Uw"
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(347, 594)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(88, 39)
        Me.Label91.TabIndex = 206
        Me.Label91.Text = "Internal line type ks3"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(347, 634)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(88, 39)
        Me.Label96.TabIndex = 211
        Me.Label96.Text = "ks4"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.ForeColor = System.Drawing.Color.Blue
        Me.Label102.Location = New System.Drawing.Point(347, 674)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(88, 39)
        Me.Label102.TabIndex = 216
        Me.Label102.Text = "Collection area Adi"
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.ForeColor = System.Drawing.Color.Blue
        Me.Label107.Location = New System.Drawing.Point(347, 715)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(88, 39)
        Me.Label107.TabIndex = 221
        Me.Label107.Text = "Collection area AL"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(347, 753)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(88, 39)
        Me.Label112.TabIndex = 226
        Me.Label112.Text = "Collection area Ai"
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Blue
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(675, 114)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(323, 28)
        Me.Label113.TabIndex = 231
        Me.Label113.Text = "Typical relative mean values of loss"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(675, 251)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(105, 36)
        Me.Label118.TabIndex = 246
        Me.Label118.Text = "Internal system failure Lo"
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.ForeColor = System.Drawing.Color.Blue
        Me.Label124.Location = New System.Drawing.Point(675, 210)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(99, 36)
        Me.Label124.TabIndex = 241
        Me.Label124.Text = "Physical damage Lf"
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.ForeColor = System.Drawing.Color.Blue
        Me.Label133.Location = New System.Drawing.Point(675, 171)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(88, 32)
        Me.Label133.TabIndex = 232
        Me.Label133.Text = "Injuries Lt"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Blue
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(669, 295)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(327, 39)
        Me.Label147.TabIndex = 251
        Me.Label147.Text = "Structure relevant quantities"
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.ForeColor = System.Drawing.Color.Blue
        Me.Label144.Location = New System.Drawing.Point(672, 792)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(88, 39)
        Me.Label144.TabIndex = 302
        Me.Label144.Text = "Probability PZ"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.ForeColor = System.Drawing.Color.Blue
        Me.Label150.Location = New System.Drawing.Point(672, 751)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(88, 39)
        Me.Label150.TabIndex = 297
        Me.Label150.Text = "Probability PW"
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.ForeColor = System.Drawing.Color.Blue
        Me.Label155.Location = New System.Drawing.Point(672, 712)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(88, 39)
        Me.Label155.TabIndex = 292
        Me.Label155.Text = "Probability PV"
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.ForeColor = System.Drawing.Color.Blue
        Me.Label160.Location = New System.Drawing.Point(672, 669)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(88, 39)
        Me.Label160.TabIndex = 287
        Me.Label160.Text = "Probability PU"
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.ForeColor = System.Drawing.Color.Blue
        Me.Label166.Location = New System.Drawing.Point(672, 627)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(88, 39)
        Me.Label166.TabIndex = 282
        Me.Label166.Text = "Dangerous events Ni"
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.ForeColor = System.Drawing.Color.Blue
        Me.Label171.Location = New System.Drawing.Point(672, 587)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(88, 39)
        Me.Label171.TabIndex = 277
        Me.Label171.Text = "Dangerous events Nl"
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.ForeColor = System.Drawing.Color.Blue
        Me.Label180.Location = New System.Drawing.Point(672, 547)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(88, 39)
        Me.Label180.TabIndex = 268
        Me.Label180.Text = "Dangerous events Ndi"
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.Blue
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(668, 478)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(324, 36)
        Me.Label182.TabIndex = 267
        Me.Label182.Text = "Service relevant quantities"
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.ForeColor = System.Drawing.Color.Blue
        Me.Label187.Location = New System.Drawing.Point(1013, 251)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(109, 36)
        Me.Label187.TabIndex = 322
        Me.Label187.Text = "Internal system LC=LM=LW=LZ"
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(1013, 210)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(109, 36)
        Me.Label192.TabIndex = 317
        Me.Label192.Text = "Physical damage LB=LV"
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.ForeColor = System.Drawing.Color.Blue
        Me.Label202.Location = New System.Drawing.Point(1013, 171)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(109, 32)
        Me.Label202.TabIndex = 308
        Me.Label202.Text = "Injuries LA=LU"
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Blue
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(1013, 114)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(343, 28)
        Me.Label203.TabIndex = 307
        Me.Label203.Text = "Amount of loss"
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.ForeColor = System.Drawing.Color.Blue
        Me.Label208.Location = New System.Drawing.Point(1317, 420)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(40, 20)
        Me.Label208.TabIndex = 332
        Me.Label208.Text = "L4"
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.ForeColor = System.Drawing.Color.Blue
        Me.Label209.Location = New System.Drawing.Point(1252, 420)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(40, 20)
        Me.Label209.TabIndex = 331
        Me.Label209.Text = "L3"
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.ForeColor = System.Drawing.Color.Blue
        Me.Label210.Location = New System.Drawing.Point(1187, 420)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(40, 20)
        Me.Label210.TabIndex = 330
        Me.Label210.Text = "L2"
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.ForeColor = System.Drawing.Color.Blue
        Me.Label211.Location = New System.Drawing.Point(1123, 420)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(40, 20)
        Me.Label211.TabIndex = 329
        Me.Label211.Text = "L1"
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.Blue
        Me.Label212.ForeColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(1021, 449)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(93, 20)
        Me.Label212.TabIndex = 328
        Me.Label212.Text = "RA x 10E-6="
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Blue
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(1021, 386)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(355, 28)
        Me.Label213.TabIndex = 327
        Me.Label213.Text = "Risk components"
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Blue
        Me.Label218.ForeColor = System.Drawing.Color.White
        Me.Label218.Location = New System.Drawing.Point(1021, 489)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(93, 20)
        Me.Label218.TabIndex = 337
        Me.Label218.Text = "RB x 10E-6="
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.Blue
        Me.Label224.ForeColor = System.Drawing.Color.White
        Me.Label224.Location = New System.Drawing.Point(1021, 527)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(93, 20)
        Me.Label224.TabIndex = 342
        Me.Label224.Text = "RC x 10E-6="
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.Blue
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(1021, 569)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(93, 20)
        Me.Label229.TabIndex = 347
        Me.Label229.Text = "RM x 10E-6="
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(27, 260)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 27)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "hz"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(27, 311)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 27)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "rf"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(27, 559)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 27)
        Me.Label19.TabIndex = 128
        Me.Label19.Text = "PB"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(12, 634)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 20)
        Me.Label21.TabIndex = 130
        Me.Label21.Text = "P"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(16, 704)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 27)
        Me.Label23.TabIndex = 132
        Me.Label23.Text = "P"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(16, 747)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 28)
        Me.Label25.TabIndex = 134
        Me.Label25.Text = "P"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(27, 794)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 28)
        Me.Label27.TabIndex = 136
        Me.Label27.Text = "ks1"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.ForeColor = System.Drawing.Color.Blue
        Me.Label132.Location = New System.Drawing.Point(789, 146)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 20)
        Me.Label132.TabIndex = 233
        Me.Label132.Text = "L1"
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.ForeColor = System.Drawing.Color.Blue
        Me.Label131.Location = New System.Drawing.Point(844, 146)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(40, 20)
        Me.Label131.TabIndex = 234
        Me.Label131.Text = "L2"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.ForeColor = System.Drawing.Color.Blue
        Me.Label130.Location = New System.Drawing.Point(905, 146)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 20)
        Me.Label130.TabIndex = 235
        Me.Label130.Text = "L3"
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.ForeColor = System.Drawing.Color.Blue
        Me.Label200.Location = New System.Drawing.Point(1139, 146)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(40, 20)
        Me.Label200.TabIndex = 309
        Me.Label200.Text = "L1"
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.ForeColor = System.Drawing.Color.Blue
        Me.Label199.Location = New System.Drawing.Point(1204, 146)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(40, 20)
        Me.Label199.TabIndex = 310
        Me.Label199.Text = "L2"
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.ForeColor = System.Drawing.Color.Blue
        Me.Label198.Location = New System.Drawing.Point(1261, 146)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(40, 20)
        Me.Label198.TabIndex = 311
        Me.Label198.Text = "L3"
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.ForeColor = System.Drawing.Color.Blue
        Me.Label197.Location = New System.Drawing.Point(1317, 146)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(40, 20)
        Me.Label197.TabIndex = 312
        Me.Label197.Text = "L4"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.ForeColor = System.Drawing.Color.Blue
        Me.Label129.Location = New System.Drawing.Point(956, 146)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(40, 20)
        Me.Label129.TabIndex = 236
        Me.Label129.Text = "L4"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(69, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 39)
        Me.Label4.TabIndex = 313
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(69, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 39)
        Me.Label6.TabIndex = 314
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(68, 251)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 39)
        Me.Label8.TabIndex = 315
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(68, 299)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 39)
        Me.Label10.TabIndex = 316
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(68, 347)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 39)
        Me.Label12.TabIndex = 317
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(68, 395)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 39)
        Me.Label14.TabIndex = 318
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(68, 444)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 39)
        Me.Label16.TabIndex = 319
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(68, 492)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 39)
        Me.Label18.TabIndex = 320
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(68, 540)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 70)
        Me.Label20.TabIndex = 321
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(68, 615)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 70)
        Me.Label22.TabIndex = 322
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(68, 694)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 39)
        Me.Label24.TabIndex = 323
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(68, 742)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 39)
        Me.Label26.TabIndex = 324
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(68, 790)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 39)
        Me.Label28.TabIndex = 325
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(151, 153)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(171, 39)
        Me.Label41.TabIndex = 326
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(151, 201)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(171, 39)
        Me.Label61.TabIndex = 327
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(149, 251)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(171, 39)
        Me.Label81.TabIndex = 328
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(149, 299)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(171, 39)
        Me.Label101.TabIndex = 329
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.White
        Me.Label121.ForeColor = System.Drawing.Color.Blue
        Me.Label121.Location = New System.Drawing.Point(149, 347)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(171, 39)
        Me.Label121.TabIndex = 330
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.White
        Me.Label141.ForeColor = System.Drawing.Color.Blue
        Me.Label141.Location = New System.Drawing.Point(149, 395)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(171, 39)
        Me.Label141.TabIndex = 331
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.White
        Me.Label161.ForeColor = System.Drawing.Color.Blue
        Me.Label161.Location = New System.Drawing.Point(149, 444)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(171, 39)
        Me.Label161.TabIndex = 332
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.White
        Me.Label181.ForeColor = System.Drawing.Color.Blue
        Me.Label181.Location = New System.Drawing.Point(149, 492)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(171, 39)
        Me.Label181.TabIndex = 333
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.White
        Me.Label201.ForeColor = System.Drawing.Color.Blue
        Me.Label201.Location = New System.Drawing.Point(149, 540)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(171, 70)
        Me.Label201.TabIndex = 334
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.White
        Me.Label221.ForeColor = System.Drawing.Color.Blue
        Me.Label221.Location = New System.Drawing.Point(149, 615)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(171, 70)
        Me.Label221.TabIndex = 335
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.White
        Me.Label241.ForeColor = System.Drawing.Color.Blue
        Me.Label241.Location = New System.Drawing.Point(149, 694)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(171, 39)
        Me.Label241.TabIndex = 336
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.White
        Me.Label261.ForeColor = System.Drawing.Color.Blue
        Me.Label261.Location = New System.Drawing.Point(149, 742)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(171, 39)
        Me.Label261.TabIndex = 337
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.White
        Me.Label281.ForeColor = System.Drawing.Color.Blue
        Me.Label281.Location = New System.Drawing.Point(149, 790)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(171, 39)
        Me.Label281.TabIndex = 338
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(432, 186)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 36)
        Me.Label35.TabIndex = 339
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(485, 186)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(51, 36)
        Me.Label36.TabIndex = 340
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(541, 186)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 36)
        Me.Label37.TabIndex = 341
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(597, 186)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(51, 36)
        Me.Label38.TabIndex = 342
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(432, 226)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(51, 36)
        Me.Label39.TabIndex = 343
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(485, 226)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(51, 36)
        Me.Label40.TabIndex = 344
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(541, 226)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 36)
        Me.Label42.TabIndex = 345
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(597, 226)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(51, 36)
        Me.Label43.TabIndex = 346
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(432, 266)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(51, 36)
        Me.Label48.TabIndex = 347
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(485, 266)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(51, 36)
        Me.Label47.TabIndex = 348
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(541, 266)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 36)
        Me.Label46.TabIndex = 349
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(597, 266)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 36)
        Me.Label45.TabIndex = 350
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(432, 308)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(51, 36)
        Me.Label53.TabIndex = 351
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(485, 308)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(51, 36)
        Me.Label52.TabIndex = 352
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(541, 308)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 36)
        Me.Label51.TabIndex = 353
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(597, 308)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(51, 36)
        Me.Label50.TabIndex = 354
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(432, 351)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(51, 36)
        Me.Label58.TabIndex = 355
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(485, 351)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 36)
        Me.Label57.TabIndex = 356
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(541, 351)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 36)
        Me.Label56.TabIndex = 357
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(597, 351)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(51, 36)
        Me.Label55.TabIndex = 358
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(432, 391)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(51, 36)
        Me.Label64.TabIndex = 359
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(485, 391)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(51, 36)
        Me.Label63.TabIndex = 360
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(541, 391)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 36)
        Me.Label62.TabIndex = 361
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(597, 391)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(51, 36)
        Me.Label60.TabIndex = 362
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(432, 431)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(51, 36)
        Me.Label69.TabIndex = 363
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(485, 431)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(51, 36)
        Me.Label68.TabIndex = 364
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        Me.Label67.Location = New System.Drawing.Point(541, 431)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(51, 36)
        Me.Label67.TabIndex = 365
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.ForeColor = System.Drawing.Color.Blue
        Me.Label66.Location = New System.Drawing.Point(597, 431)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(51, 36)
        Me.Label66.TabIndex = 366
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.ForeColor = System.Drawing.Color.Blue
        Me.Label74.Location = New System.Drawing.Point(432, 474)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(51, 36)
        Me.Label74.TabIndex = 367
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.ForeColor = System.Drawing.Color.Blue
        Me.Label73.Location = New System.Drawing.Point(485, 474)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(51, 36)
        Me.Label73.TabIndex = 368
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.ForeColor = System.Drawing.Color.Blue
        Me.Label72.Location = New System.Drawing.Point(541, 474)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(51, 36)
        Me.Label72.TabIndex = 369
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.ForeColor = System.Drawing.Color.Blue
        Me.Label71.Location = New System.Drawing.Point(597, 474)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(51, 36)
        Me.Label71.TabIndex = 370
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(432, 514)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(51, 36)
        Me.Label79.TabIndex = 371
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(485, 514)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(51, 36)
        Me.Label78.TabIndex = 372
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.Location = New System.Drawing.Point(541, 514)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(51, 36)
        Me.Label77.TabIndex = 373
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.ForeColor = System.Drawing.Color.Blue
        Me.Label76.Location = New System.Drawing.Point(597, 514)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(51, 36)
        Me.Label76.TabIndex = 374
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(432, 554)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(51, 36)
        Me.Label85.TabIndex = 375
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.Location = New System.Drawing.Point(485, 554)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(51, 36)
        Me.Label84.TabIndex = 376
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        Me.Label83.Location = New System.Drawing.Point(541, 554)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(51, 36)
        Me.Label83.TabIndex = 377
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.ForeColor = System.Drawing.Color.Blue
        Me.Label82.Location = New System.Drawing.Point(597, 554)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(51, 36)
        Me.Label82.TabIndex = 378
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.White
        Me.Label90.ForeColor = System.Drawing.Color.Blue
        Me.Label90.Location = New System.Drawing.Point(432, 594)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(51, 36)
        Me.Label90.TabIndex = 379
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.ForeColor = System.Drawing.Color.Blue
        Me.Label89.Location = New System.Drawing.Point(485, 594)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(51, 36)
        Me.Label89.TabIndex = 380
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(541, 594)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(51, 36)
        Me.Label88.TabIndex = 381
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.Location = New System.Drawing.Point(597, 594)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(51, 36)
        Me.Label87.TabIndex = 382
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.ForeColor = System.Drawing.Color.Blue
        Me.Label95.Location = New System.Drawing.Point(432, 634)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(51, 36)
        Me.Label95.TabIndex = 383
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Location = New System.Drawing.Point(485, 634)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(51, 36)
        Me.Label94.TabIndex = 384
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Location = New System.Drawing.Point(541, 634)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(51, 36)
        Me.Label93.TabIndex = 385
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.ForeColor = System.Drawing.Color.Blue
        Me.Label92.Location = New System.Drawing.Point(597, 634)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(51, 36)
        Me.Label92.TabIndex = 386
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.White
        Me.Label100.ForeColor = System.Drawing.Color.Blue
        Me.Label100.Location = New System.Drawing.Point(432, 674)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 36)
        Me.Label100.TabIndex = 387
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.ForeColor = System.Drawing.Color.Blue
        Me.Label99.Location = New System.Drawing.Point(485, 674)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(51, 36)
        Me.Label99.TabIndex = 388
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(541, 674)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(51, 36)
        Me.Label98.TabIndex = 389
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(597, 674)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(51, 36)
        Me.Label97.TabIndex = 390
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.White
        Me.Label106.ForeColor = System.Drawing.Color.Blue
        Me.Label106.Location = New System.Drawing.Point(432, 715)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(51, 36)
        Me.Label106.TabIndex = 391
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.White
        Me.Label105.ForeColor = System.Drawing.Color.Blue
        Me.Label105.Location = New System.Drawing.Point(485, 715)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(51, 36)
        Me.Label105.TabIndex = 392
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.ForeColor = System.Drawing.Color.Blue
        Me.Label104.Location = New System.Drawing.Point(541, 715)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(51, 36)
        Me.Label104.TabIndex = 393
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.ForeColor = System.Drawing.Color.Blue
        Me.Label103.Location = New System.Drawing.Point(597, 715)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(51, 36)
        Me.Label103.TabIndex = 394
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.White
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(432, 753)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(51, 36)
        Me.Label111.TabIndex = 395
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.ForeColor = System.Drawing.Color.Blue
        Me.Label176.Location = New System.Drawing.Point(934, 514)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(59, 39)
        Me.Label176.TabIndex = 272
        Me.Label176.Text = "Gas line"
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.ForeColor = System.Drawing.Color.Blue
        Me.Label177.Location = New System.Drawing.Point(877, 514)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(59, 39)
        Me.Label177.TabIndex = 271
        Me.Label177.Text = "Data line"
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.ForeColor = System.Drawing.Color.Blue
        Me.Label178.Location = New System.Drawing.Point(829, 514)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(44, 39)
        Me.Label178.TabIndex = 270
        Me.Label178.Text = "T/C line"
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.ForeColor = System.Drawing.Color.Blue
        Me.Label179.Location = New System.Drawing.Point(772, 514)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(52, 38)
        Me.Label179.TabIndex = 269
        Me.Label179.Text = "Power line"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.White
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Blue
        Me.Label110.Location = New System.Drawing.Point(485, 753)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(51, 36)
        Me.Label110.TabIndex = 396
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Blue
        Me.Label109.Location = New System.Drawing.Point(541, 753)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(51, 36)
        Me.Label109.TabIndex = 397
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.White
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Blue
        Me.Label108.Location = New System.Drawing.Point(597, 753)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(51, 36)
        Me.Label108.TabIndex = 398
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.White
        Me.Label175.ForeColor = System.Drawing.Color.Blue
        Me.Label175.Location = New System.Drawing.Point(764, 551)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(51, 36)
        Me.Label175.TabIndex = 428
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.White
        Me.Label174.ForeColor = System.Drawing.Color.Blue
        Me.Label174.Location = New System.Drawing.Point(818, 551)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(51, 36)
        Me.Label174.TabIndex = 429
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.White
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Location = New System.Drawing.Point(874, 551)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(51, 36)
        Me.Label173.TabIndex = 430
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.ForeColor = System.Drawing.Color.Blue
        Me.Label172.Location = New System.Drawing.Point(930, 551)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(51, 36)
        Me.Label172.TabIndex = 431
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.ForeColor = System.Drawing.Color.Blue
        Me.Label170.Location = New System.Drawing.Point(764, 591)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(51, 36)
        Me.Label170.TabIndex = 432
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.White
        Me.Label169.ForeColor = System.Drawing.Color.Blue
        Me.Label169.Location = New System.Drawing.Point(818, 591)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(51, 36)
        Me.Label169.TabIndex = 433
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.White
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(874, 591)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(51, 36)
        Me.Label168.TabIndex = 434
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.ForeColor = System.Drawing.Color.Blue
        Me.Label167.Location = New System.Drawing.Point(930, 591)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(51, 36)
        Me.Label167.TabIndex = 435
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.White
        Me.Label165.ForeColor = System.Drawing.Color.Blue
        Me.Label165.Location = New System.Drawing.Point(764, 631)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(51, 36)
        Me.Label165.TabIndex = 436
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.ForeColor = System.Drawing.Color.Blue
        Me.Label164.Location = New System.Drawing.Point(818, 631)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(51, 36)
        Me.Label164.TabIndex = 437
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.White
        Me.Label163.ForeColor = System.Drawing.Color.Blue
        Me.Label163.Location = New System.Drawing.Point(874, 631)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(51, 36)
        Me.Label163.TabIndex = 438
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.White
        Me.Label162.ForeColor = System.Drawing.Color.Blue
        Me.Label162.Location = New System.Drawing.Point(930, 631)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(51, 36)
        Me.Label162.TabIndex = 439
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.White
        Me.Label159.ForeColor = System.Drawing.Color.Blue
        Me.Label159.Location = New System.Drawing.Point(764, 673)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(51, 36)
        Me.Label159.TabIndex = 440
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.White
        Me.Label158.ForeColor = System.Drawing.Color.Blue
        Me.Label158.Location = New System.Drawing.Point(818, 673)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(51, 36)
        Me.Label158.TabIndex = 441
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.ForeColor = System.Drawing.Color.Blue
        Me.Label157.Location = New System.Drawing.Point(874, 673)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(51, 36)
        Me.Label157.TabIndex = 442
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.ForeColor = System.Drawing.Color.Blue
        Me.Label156.Location = New System.Drawing.Point(930, 673)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(51, 36)
        Me.Label156.TabIndex = 443
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.White
        Me.Label154.ForeColor = System.Drawing.Color.Blue
        Me.Label154.Location = New System.Drawing.Point(764, 716)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(51, 36)
        Me.Label154.TabIndex = 444
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.White
        Me.Label153.ForeColor = System.Drawing.Color.Blue
        Me.Label153.Location = New System.Drawing.Point(818, 716)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(51, 36)
        Me.Label153.TabIndex = 445
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.White
        Me.Label152.ForeColor = System.Drawing.Color.Blue
        Me.Label152.Location = New System.Drawing.Point(874, 716)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(51, 36)
        Me.Label152.TabIndex = 446
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.White
        Me.Label151.ForeColor = System.Drawing.Color.Blue
        Me.Label151.Location = New System.Drawing.Point(930, 716)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(51, 36)
        Me.Label151.TabIndex = 447
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.White
        Me.Label149.ForeColor = System.Drawing.Color.Blue
        Me.Label149.Location = New System.Drawing.Point(764, 756)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(51, 36)
        Me.Label149.TabIndex = 448
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.ForeColor = System.Drawing.Color.Blue
        Me.Label148.Location = New System.Drawing.Point(818, 756)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(51, 36)
        Me.Label148.TabIndex = 449
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.White
        Me.Label146.ForeColor = System.Drawing.Color.Blue
        Me.Label146.Location = New System.Drawing.Point(874, 756)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(51, 36)
        Me.Label146.TabIndex = 450
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.White
        Me.Label145.ForeColor = System.Drawing.Color.Blue
        Me.Label145.Location = New System.Drawing.Point(930, 756)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(51, 36)
        Me.Label145.TabIndex = 451
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(764, 796)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(51, 36)
        Me.Label143.TabIndex = 452
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.White
        Me.Label142.ForeColor = System.Drawing.Color.Blue
        Me.Label142.Location = New System.Drawing.Point(818, 796)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(51, 36)
        Me.Label142.TabIndex = 453
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.White
        Me.Label140.ForeColor = System.Drawing.Color.Blue
        Me.Label140.Location = New System.Drawing.Point(874, 796)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(51, 36)
        Me.Label140.TabIndex = 454
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.White
        Me.Label139.ForeColor = System.Drawing.Color.Blue
        Me.Label139.Location = New System.Drawing.Point(930, 796)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(51, 36)
        Me.Label139.TabIndex = 455
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.White
        Me.Label207.ForeColor = System.Drawing.Color.Blue
        Me.Label207.Location = New System.Drawing.Point(1119, 441)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(60, 36)
        Me.Label207.TabIndex = 456
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.White
        Me.Label206.ForeColor = System.Drawing.Color.Blue
        Me.Label206.Location = New System.Drawing.Point(1184, 441)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(60, 36)
        Me.Label206.TabIndex = 457
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.White
        Me.Label205.ForeColor = System.Drawing.Color.Blue
        Me.Label205.Location = New System.Drawing.Point(1249, 441)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(60, 36)
        Me.Label205.TabIndex = 458
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.White
        Me.Label204.ForeColor = System.Drawing.Color.Blue
        Me.Label204.Location = New System.Drawing.Point(1315, 441)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(60, 36)
        Me.Label204.TabIndex = 459
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.White
        Me.Label217.ForeColor = System.Drawing.Color.Blue
        Me.Label217.Location = New System.Drawing.Point(1119, 479)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(60, 36)
        Me.Label217.TabIndex = 460
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.White
        Me.Label216.ForeColor = System.Drawing.Color.Blue
        Me.Label216.Location = New System.Drawing.Point(1184, 479)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(60, 36)
        Me.Label216.TabIndex = 461
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.White
        Me.Label215.ForeColor = System.Drawing.Color.Blue
        Me.Label215.Location = New System.Drawing.Point(1249, 479)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(60, 36)
        Me.Label215.TabIndex = 462
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.White
        Me.Label214.ForeColor = System.Drawing.Color.Blue
        Me.Label214.Location = New System.Drawing.Point(1315, 479)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(60, 36)
        Me.Label214.TabIndex = 463
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.White
        Me.Label223.ForeColor = System.Drawing.Color.Blue
        Me.Label223.Location = New System.Drawing.Point(1119, 518)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(60, 36)
        Me.Label223.TabIndex = 464
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.White
        Me.Label222.ForeColor = System.Drawing.Color.Blue
        Me.Label222.Location = New System.Drawing.Point(1184, 518)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(60, 36)
        Me.Label222.TabIndex = 465
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.ForeColor = System.Drawing.Color.Blue
        Me.Label220.Location = New System.Drawing.Point(1249, 518)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(60, 36)
        Me.Label220.TabIndex = 466
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.White
        Me.Label219.ForeColor = System.Drawing.Color.Blue
        Me.Label219.Location = New System.Drawing.Point(1315, 518)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(60, 36)
        Me.Label219.TabIndex = 467
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.White
        Me.Label228.ForeColor = System.Drawing.Color.Blue
        Me.Label228.Location = New System.Drawing.Point(1119, 558)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(60, 36)
        Me.Label228.TabIndex = 468
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.White
        Me.Label227.ForeColor = System.Drawing.Color.Blue
        Me.Label227.Location = New System.Drawing.Point(1184, 558)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(60, 36)
        Me.Label227.TabIndex = 469
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.White
        Me.Label226.ForeColor = System.Drawing.Color.Blue
        Me.Label226.Location = New System.Drawing.Point(1249, 558)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(60, 36)
        Me.Label226.TabIndex = 470
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.White
        Me.Label225.ForeColor = System.Drawing.Color.Blue
        Me.Label225.Location = New System.Drawing.Point(1315, 558)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(60, 36)
        Me.Label225.TabIndex = 471
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.White
        Me.Label233.ForeColor = System.Drawing.Color.Blue
        Me.Label233.Location = New System.Drawing.Point(1119, 597)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(60, 36)
        Me.Label233.TabIndex = 472
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.White
        Me.Label232.ForeColor = System.Drawing.Color.Blue
        Me.Label232.Location = New System.Drawing.Point(1184, 597)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(60, 36)
        Me.Label232.TabIndex = 473
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.White
        Me.Label231.ForeColor = System.Drawing.Color.Blue
        Me.Label231.Location = New System.Drawing.Point(1249, 597)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(60, 36)
        Me.Label231.TabIndex = 474
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.White
        Me.Label230.ForeColor = System.Drawing.Color.Blue
        Me.Label230.Location = New System.Drawing.Point(1315, 597)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(60, 36)
        Me.Label230.TabIndex = 475
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.White
        Me.Label238.ForeColor = System.Drawing.Color.Blue
        Me.Label238.Location = New System.Drawing.Point(1119, 636)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(60, 36)
        Me.Label238.TabIndex = 476
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.White
        Me.Label237.ForeColor = System.Drawing.Color.Blue
        Me.Label237.Location = New System.Drawing.Point(1184, 636)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(60, 36)
        Me.Label237.TabIndex = 477
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.White
        Me.Label236.ForeColor = System.Drawing.Color.Blue
        Me.Label236.Location = New System.Drawing.Point(1249, 636)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(60, 36)
        Me.Label236.TabIndex = 478
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.White
        Me.Label235.ForeColor = System.Drawing.Color.Blue
        Me.Label235.Location = New System.Drawing.Point(1315, 636)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(60, 36)
        Me.Label235.TabIndex = 479
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.White
        Me.Label244.ForeColor = System.Drawing.Color.Blue
        Me.Label244.Location = New System.Drawing.Point(1119, 674)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(60, 36)
        Me.Label244.TabIndex = 480
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.White
        Me.Label243.ForeColor = System.Drawing.Color.Blue
        Me.Label243.Location = New System.Drawing.Point(1184, 674)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(60, 36)
        Me.Label243.TabIndex = 481
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.White
        Me.Label242.ForeColor = System.Drawing.Color.Blue
        Me.Label242.Location = New System.Drawing.Point(1249, 674)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(60, 36)
        Me.Label242.TabIndex = 482
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.White
        Me.Label240.ForeColor = System.Drawing.Color.Blue
        Me.Label240.Location = New System.Drawing.Point(1315, 674)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(60, 36)
        Me.Label240.TabIndex = 483
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.ForeColor = System.Drawing.Color.Blue
        Me.Label249.Location = New System.Drawing.Point(1119, 715)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(60, 36)
        Me.Label249.TabIndex = 484
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.White
        Me.Label248.ForeColor = System.Drawing.Color.Blue
        Me.Label248.Location = New System.Drawing.Point(1184, 715)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(60, 36)
        Me.Label248.TabIndex = 485
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.White
        Me.Label247.ForeColor = System.Drawing.Color.Blue
        Me.Label247.Location = New System.Drawing.Point(1249, 715)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(60, 36)
        Me.Label247.TabIndex = 486
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.White
        Me.Label246.ForeColor = System.Drawing.Color.Blue
        Me.Label246.Location = New System.Drawing.Point(1315, 715)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(60, 36)
        Me.Label246.TabIndex = 487
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.White
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Blue
        Me.Label254.Location = New System.Drawing.Point(1119, 759)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(60, 36)
        Me.Label254.TabIndex = 488
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.White
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Blue
        Me.Label253.Location = New System.Drawing.Point(1184, 759)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(60, 36)
        Me.Label253.TabIndex = 489
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.White
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Blue
        Me.Label252.Location = New System.Drawing.Point(1249, 759)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(60, 36)
        Me.Label252.TabIndex = 490
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.White
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Blue
        Me.Label251.Location = New System.Drawing.Point(1315, 759)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(60, 36)
        Me.Label251.TabIndex = 491
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.ForeColor = System.Drawing.Color.Blue
        Me.Label128.Location = New System.Drawing.Point(776, 171)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(51, 36)
        Me.Label128.TabIndex = 411
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.White
        Me.Label127.ForeColor = System.Drawing.Color.Blue
        Me.Label127.Location = New System.Drawing.Point(829, 171)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(51, 36)
        Me.Label127.TabIndex = 412
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.Blue
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.White
        Me.Label255.Location = New System.Drawing.Point(1019, 770)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(93, 20)
        Me.Label255.TabIndex = 372
        Me.Label255.Text = "R x 10E-6="
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.White
        Me.Label126.ForeColor = System.Drawing.Color.Blue
        Me.Label126.Location = New System.Drawing.Point(885, 171)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(51, 36)
        Me.Label126.TabIndex = 413
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.White
        Me.Label125.ForeColor = System.Drawing.Color.Blue
        Me.Label125.Location = New System.Drawing.Point(941, 171)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(51, 36)
        Me.Label125.TabIndex = 414
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.Blue
        Me.Label250.ForeColor = System.Drawing.Color.White
        Me.Label250.Location = New System.Drawing.Point(1021, 724)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(93, 20)
        Me.Label250.TabIndex = 367
        Me.Label250.Text = "RZ x 10E-6="
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.ForeColor = System.Drawing.Color.Blue
        Me.Label123.Location = New System.Drawing.Point(776, 210)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(51, 36)
        Me.Label123.TabIndex = 415
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.White
        Me.Label122.ForeColor = System.Drawing.Color.Blue
        Me.Label122.Location = New System.Drawing.Point(829, 210)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(51, 36)
        Me.Label122.TabIndex = 416
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Blue
        Me.Label245.ForeColor = System.Drawing.Color.White
        Me.Label245.Location = New System.Drawing.Point(1023, 686)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(100, 20)
        Me.Label245.TabIndex = 362
        Me.Label245.Text = "RW x 10E-6="
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.White
        Me.Label120.ForeColor = System.Drawing.Color.Blue
        Me.Label120.Location = New System.Drawing.Point(885, 210)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(51, 36)
        Me.Label120.TabIndex = 417
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.ForeColor = System.Drawing.Color.Blue
        Me.Label119.Location = New System.Drawing.Point(941, 210)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(51, 36)
        Me.Label119.TabIndex = 418
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.Blue
        Me.Label239.ForeColor = System.Drawing.Color.White
        Me.Label239.Location = New System.Drawing.Point(1020, 646)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(93, 20)
        Me.Label239.TabIndex = 357
        Me.Label239.Text = "RV x 10E-6="
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.White
        Me.Label196.ForeColor = System.Drawing.Color.Blue
        Me.Label196.Location = New System.Drawing.Point(1129, 171)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(51, 36)
        Me.Label196.TabIndex = 435
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(776, 251)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(51, 36)
        Me.Label117.TabIndex = 419
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.ForeColor = System.Drawing.Color.Blue
        Me.Label195.Location = New System.Drawing.Point(1183, 171)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(51, 36)
        Me.Label195.TabIndex = 436
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.White
        Me.Label116.ForeColor = System.Drawing.Color.Blue
        Me.Label116.Location = New System.Drawing.Point(829, 251)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(51, 36)
        Me.Label116.TabIndex = 420
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.White
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(1239, 171)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(51, 36)
        Me.Label194.TabIndex = 437
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Blue
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(1021, 607)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(93, 20)
        Me.Label234.TabIndex = 352
        Me.Label234.Text = "RU x 10E-6="
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(1295, 171)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(51, 36)
        Me.Label193.TabIndex = 438
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(1129, 210)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(51, 36)
        Me.Label191.TabIndex = 439
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.White
        Me.Label137.ForeColor = System.Drawing.Color.Blue
        Me.Label137.Location = New System.Drawing.Point(784, 431)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(100, 39)
        Me.Label137.TabIndex = 428
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.White
        Me.Label190.ForeColor = System.Drawing.Color.Blue
        Me.Label190.Location = New System.Drawing.Point(1183, 210)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(51, 36)
        Me.Label190.TabIndex = 440
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.White
        Me.Label115.ForeColor = System.Drawing.Color.Blue
        Me.Label115.Location = New System.Drawing.Point(885, 251)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(51, 36)
        Me.Label115.TabIndex = 421
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.ForeColor = System.Drawing.Color.Blue
        Me.Label189.Location = New System.Drawing.Point(1239, 210)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(51, 36)
        Me.Label189.TabIndex = 441
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.White
        Me.Label136.ForeColor = System.Drawing.Color.Blue
        Me.Label136.Location = New System.Drawing.Point(676, 431)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(100, 39)
        Me.Label136.TabIndex = 429
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.White
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(1295, 210)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(51, 36)
        Me.Label188.TabIndex = 442
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.White
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(676, 384)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(315, 39)
        Me.Label135.TabIndex = 430
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.White
        Me.Label186.ForeColor = System.Drawing.Color.Blue
        Me.Label186.Location = New System.Drawing.Point(1129, 251)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(51, 36)
        Me.Label186.TabIndex = 443
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.ForeColor = System.Drawing.Color.Blue
        Me.Label134.Location = New System.Drawing.Point(676, 339)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(315, 39)
        Me.Label134.TabIndex = 431
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.White
        Me.Label185.ForeColor = System.Drawing.Color.Blue
        Me.Label185.Location = New System.Drawing.Point(1183, 251)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(51, 36)
        Me.Label185.TabIndex = 444
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.ForeColor = System.Drawing.Color.Blue
        Me.Label114.Location = New System.Drawing.Point(941, 251)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(51, 36)
        Me.Label114.TabIndex = 422
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.White
        Me.Label184.ForeColor = System.Drawing.Color.Blue
        Me.Label184.Location = New System.Drawing.Point(1239, 251)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(51, 36)
        Me.Label184.TabIndex = 445
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.White
        Me.Label138.ForeColor = System.Drawing.Color.Blue
        Me.Label138.Location = New System.Drawing.Point(891, 431)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(100, 39)
        Me.Label138.TabIndex = 432
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.White
        Me.Label183.ForeColor = System.Drawing.Color.Blue
        Me.Label183.Location = New System.Drawing.Point(1295, 251)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(51, 36)
        Me.Label183.TabIndex = 446
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.ForeColor = System.Drawing.Color.Blue
        Me.Label256.Location = New System.Drawing.Point(1013, 299)
        Me.Label256.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(361, 52)
        Me.Label256.TabIndex = 492
        Me.Label256.Text = "Label256"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label258)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(32, 833)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1325, 113)
        Me.GroupBox1.TabIndex = 495
        Me.GroupBox1.TabStop = False
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.ForeColor = System.Drawing.Color.Blue
        Me.Label258.Location = New System.Drawing.Point(340, 14)
        Me.Label258.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(973, 94)
        Me.Label258.TabIndex = 496
        Me.Label258.Text = "Label258"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(20, 14)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 94)
        Me.Label1.TabIndex = 495
        Me.Label1.Text = "Label1"
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.Transparent
        Me.Label259.ForeColor = System.Drawing.Color.Blue
        Me.Label259.Location = New System.Drawing.Point(27, 647)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(43, 23)
        Me.Label259.TabIndex = 496
        Me.Label259.Text = "SPD"
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.ForeColor = System.Drawing.Color.Blue
        Me.Label260.Location = New System.Drawing.Point(35, 716)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(43, 23)
        Me.Label260.TabIndex = 497
        Me.Label260.Text = "TA"
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.Transparent
        Me.Label262.ForeColor = System.Drawing.Color.Blue
        Me.Label262.Location = New System.Drawing.Point(35, 756)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(43, 23)
        Me.Label262.TabIndex = 498
        Me.Label262.Text = "TU"
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.ForeColor = System.Drawing.Color.Blue
        Me.Label257.Location = New System.Drawing.Point(1013, 359)
        Me.Label257.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(320, 23)
        Me.Label257.TabIndex = 499
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImage = My.Resources.Resources.back
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1387, 949)
        Me.Controls.Add(Me.Label257)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label256)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label229)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label224)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label239)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label255)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label251)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label252)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label253)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label175)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label254)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label246)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label179)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.Label247)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Label249)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label240)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label242)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.Label243)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label244)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Label235)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label237)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label238)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label230)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Label231)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label233)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label225)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label226)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label227)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label223)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.Label195)
        Me.Controls.Add(Me.Label205)
        Me.Controls.Add(Me.Label180)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label281)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label261)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label241)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label181)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.Label245)
        Me.Controls.Add(Me.Label259)
        Me.Controls.Add(Me.Label260)
        Me.Controls.Add(Me.Label262)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form4"
        Me.Text = "Calculations"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
