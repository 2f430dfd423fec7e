Partial Class frmColor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmColor))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lbl28 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lbl27 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lbl56 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lbl55 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lbl54 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lbl53 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lbl52 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lbl51 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lbl50 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lbl49 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lbl48 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lbl47 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lbl46 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lbl45 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.lbl44 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lbl43 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.lbl42 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.lbl41 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.lbl40 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lbl39 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.lbl38 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.lbl29 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.lbl84 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.lbl83 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.lbl82 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.lbl81 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.lbl80 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.lbl79 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.lbl78 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.lbl77 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.lbl76 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.lbl75 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.lbl74 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.lbl73 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.lbl72 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.lbl71 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.lbl70 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.lbl69 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.lbl68 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.lbl67 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.lbl66 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.lbl65 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.lbl64 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.lbl63 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.lbl62 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.lbl61 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lbl60 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.lbl59 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.lbl58 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.lbl57 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.lbl112 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.lbl111 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.lbl110 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.lbl109 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.lbl108 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.lbl107 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.lbl106 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.lbl105 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.lbl104 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.lbl103 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.lbl102 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.lbl101 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.lbl100 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.lbl99 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.lbl98 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.lbl97 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.lbl96 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.lbl95 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.lbl94 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.lbl93 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.lbl92 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.lbl91 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.lbl90 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.lbl89 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.lbl88 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.lbl87 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.lbl86 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.lbl85 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.lbl140 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.lbl139 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.lbl138 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.lbl137 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.lbl136 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.lbl135 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.lbl134 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.lbl133 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.lbl132 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.lbl131 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.lbl130 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.lbl129 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.lbl128 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.lbl127 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.lbl126 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.lbl125 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.lbl124 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.lbl123 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.lbl122 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.lbl121 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.lbl120 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.lbl119 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.lbl118 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.lbl117 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.lbl116 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.lbl115 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.lbl114 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.lbl113 = New System.Windows.Forms.Label()
        Me.lblNewName = New System.Windows.Forms.Label()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.lblNewText = New System.Windows.Forms.Label()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.lblReg = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Black
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.Location = New System.Drawing.Point(6, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(50, 15)
        Me.lbl1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Location = New System.Drawing.Point(57, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Black"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Location = New System.Drawing.Point(57, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "White"
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.White
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2.Location = New System.Drawing.Point(6, 39)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(50, 15)
        Me.lbl2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.Location = New System.Drawing.Point(57, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "DimGray"
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.DimGray
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3.Location = New System.Drawing.Point(6, 54)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(50, 15)
        Me.lbl3.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.Location = New System.Drawing.Point(57, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Gray"
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Gray
        Me.lbl4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl4.Location = New System.Drawing.Point(6, 69)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(50, 15)
        Me.lbl4.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Location = New System.Drawing.Point(57, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 15)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "DarkGray"
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.DarkGray
        Me.lbl5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl5.Location = New System.Drawing.Point(6, 84)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(50, 15)
        Me.lbl5.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label10.Location = New System.Drawing.Point(57, 99)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 15)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Silver"
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Silver
        Me.lbl6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl6.Location = New System.Drawing.Point(6, 99)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(50, 15)
        Me.lbl6.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label12.Location = New System.Drawing.Point(57, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 15)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "LightGray"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label14.Location = New System.Drawing.Point(57, 129)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 15)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Gainsboro"
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl8.Location = New System.Drawing.Point(6, 129)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(50, 15)
        Me.lbl8.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.Location = New System.Drawing.Point(57, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 15)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "WhiteSmoke"
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl9.Location = New System.Drawing.Point(6, 144)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(50, 15)
        Me.lbl9.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label18.Location = New System.Drawing.Point(57, 159)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 15)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Maroon"
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Maroon
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl10.Location = New System.Drawing.Point(6, 159)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(50, 15)
        Me.lbl10.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label20.Location = New System.Drawing.Point(57, 174)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 15)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "DarkRed"
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.DarkRed
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl11.Location = New System.Drawing.Point(6, 174)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(50, 15)
        Me.lbl11.TabIndex = 20
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label22.Location = New System.Drawing.Point(57, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 15)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Red"
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Red
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl12.Location = New System.Drawing.Point(6, 189)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(50, 15)
        Me.lbl12.TabIndex = 22
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label24.Location = New System.Drawing.Point(57, 204)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 15)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Brown"
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.Brown
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl13.Location = New System.Drawing.Point(6, 204)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(50, 15)
        Me.lbl13.TabIndex = 24
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label26.Location = New System.Drawing.Point(57, 219)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 15)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "Firebrick"
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.Firebrick
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl14.Location = New System.Drawing.Point(6, 219)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(50, 15)
        Me.lbl14.TabIndex = 26
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label28.Location = New System.Drawing.Point(57, 234)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 15)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "IndianRed"
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.IndianRed
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl15.Location = New System.Drawing.Point(6, 234)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(50, 15)
        Me.lbl15.TabIndex = 28
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label34.Location = New System.Drawing.Point(57, 429)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 15)
        Me.Label34.TabIndex = 55
        Me.Label34.Text = "Chocolate"
        '
        'lbl28
        '
        Me.lbl28.BackColor = System.Drawing.Color.Chocolate
        Me.lbl28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl28.Location = New System.Drawing.Point(6, 429)
        Me.lbl28.Name = "lbl28"
        Me.lbl28.Size = New System.Drawing.Size(50, 15)
        Me.lbl28.TabIndex = 54
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label36.Location = New System.Drawing.Point(57, 414)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(80, 15)
        Me.Label36.TabIndex = 53
        Me.Label36.Text = "SeaShell"
        '
        'lbl27
        '
        Me.lbl27.BackColor = System.Drawing.Color.SeaShell
        Me.lbl27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl27.Location = New System.Drawing.Point(6, 414)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(50, 15)
        Me.lbl27.TabIndex = 52
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label38.Location = New System.Drawing.Point(57, 399)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 15)
        Me.Label38.TabIndex = 51
        Me.Label38.Text = "Sienna"
        '
        'lbl26
        '
        Me.lbl26.BackColor = System.Drawing.Color.Sienna
        Me.lbl26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl26.Location = New System.Drawing.Point(6, 399)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(50, 15)
        Me.lbl26.TabIndex = 50
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label40.Location = New System.Drawing.Point(57, 384)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 15)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "LightSalmon"
        '
        'lbl25
        '
        Me.lbl25.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl25.Location = New System.Drawing.Point(6, 384)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(50, 15)
        Me.lbl25.TabIndex = 48
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label42.Location = New System.Drawing.Point(57, 369)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 15)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "OrangeRed"
        '
        'lbl24
        '
        Me.lbl24.BackColor = System.Drawing.Color.OrangeRed
        Me.lbl24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl24.Location = New System.Drawing.Point(6, 369)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(50, 15)
        Me.lbl24.TabIndex = 46
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label44.Location = New System.Drawing.Point(57, 354)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 15)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Coral"
        '
        'lbl23
        '
        Me.lbl23.BackColor = System.Drawing.Color.Coral
        Me.lbl23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl23.Location = New System.Drawing.Point(6, 354)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(50, 15)
        Me.lbl23.TabIndex = 44
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label46.Location = New System.Drawing.Point(57, 339)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 15)
        Me.Label46.TabIndex = 43
        Me.Label46.Text = "DarkSalmon"
        '
        'lbl22
        '
        Me.lbl22.BackColor = System.Drawing.Color.DarkSalmon
        Me.lbl22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl22.Location = New System.Drawing.Point(6, 339)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(50, 15)
        Me.lbl22.TabIndex = 42
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label48.Location = New System.Drawing.Point(57, 324)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 15)
        Me.Label48.TabIndex = 41
        Me.Label48.Text = "Tomato"
        '
        'lbl21
        '
        Me.lbl21.BackColor = System.Drawing.Color.Tomato
        Me.lbl21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl21.Location = New System.Drawing.Point(6, 324)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(50, 15)
        Me.lbl21.TabIndex = 40
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label50.Location = New System.Drawing.Point(57, 309)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 15)
        Me.Label50.TabIndex = 39
        Me.Label50.Text = "Salmon"
        '
        'lbl20
        '
        Me.lbl20.BackColor = System.Drawing.Color.Salmon
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl20.Location = New System.Drawing.Point(6, 309)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(50, 15)
        Me.lbl20.TabIndex = 38
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label52.Location = New System.Drawing.Point(57, 294)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(80, 15)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "MistyRose"
        '
        'lbl19
        '
        Me.lbl19.BackColor = System.Drawing.Color.MistyRose
        Me.lbl19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl19.Location = New System.Drawing.Point(6, 294)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(50, 15)
        Me.lbl19.TabIndex = 36
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label54.Location = New System.Drawing.Point(57, 279)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 15)
        Me.Label54.TabIndex = 35
        Me.Label54.Text = "RosyBrown"
        '
        'lbl18
        '
        Me.lbl18.BackColor = System.Drawing.Color.RosyBrown
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl18.Location = New System.Drawing.Point(6, 279)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(50, 15)
        Me.lbl18.TabIndex = 34
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label56.Location = New System.Drawing.Point(57, 264)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(80, 15)
        Me.Label56.TabIndex = 33
        Me.Label56.Text = "LightCoral"
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.LightCoral
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl17.Location = New System.Drawing.Point(6, 264)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(50, 15)
        Me.lbl17.TabIndex = 32
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label58.Location = New System.Drawing.Point(57, 249)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 15)
        Me.Label58.TabIndex = 31
        Me.Label58.Text = "Snow"
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.Snow
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl16.Location = New System.Drawing.Point(6, 249)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(50, 15)
        Me.lbl16.TabIndex = 30
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label30.Location = New System.Drawing.Point(189, 429)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 15)
        Me.Label30.TabIndex = 111
        Me.Label30.Text = "LightGoldenrodYellow"
        '
        'lbl56
        '
        Me.lbl56.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lbl56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl56.Location = New System.Drawing.Point(138, 429)
        Me.lbl56.Name = "lbl56"
        Me.lbl56.Size = New System.Drawing.Size(50, 15)
        Me.lbl56.TabIndex = 110
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label32.Location = New System.Drawing.Point(189, 414)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 15)
        Me.Label32.TabIndex = 109
        Me.Label32.Text = "Beige"
        '
        'lbl55
        '
        Me.lbl55.BackColor = System.Drawing.Color.Beige
        Me.lbl55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl55.Location = New System.Drawing.Point(138, 414)
        Me.lbl55.Name = "lbl55"
        Me.lbl55.Size = New System.Drawing.Size(50, 15)
        Me.lbl55.TabIndex = 108
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label60.Location = New System.Drawing.Point(189, 399)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 15)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "DarkKhaki"
        '
        'lbl54
        '
        Me.lbl54.BackColor = System.Drawing.Color.DarkKhaki
        Me.lbl54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl54.Location = New System.Drawing.Point(138, 399)
        Me.lbl54.Name = "lbl54"
        Me.lbl54.Size = New System.Drawing.Size(50, 15)
        Me.lbl54.TabIndex = 106
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label62.Location = New System.Drawing.Point(189, 384)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 15)
        Me.Label62.TabIndex = 105
        Me.Label62.Text = "PaleGoldenrod"
        '
        'lbl53
        '
        Me.lbl53.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.lbl53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl53.Location = New System.Drawing.Point(138, 384)
        Me.lbl53.Name = "lbl53"
        Me.lbl53.Size = New System.Drawing.Size(50, 15)
        Me.lbl53.TabIndex = 104
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label64.Location = New System.Drawing.Point(189, 369)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(80, 15)
        Me.Label64.TabIndex = 103
        Me.Label64.Text = "LemonChiffon"
        '
        'lbl52
        '
        Me.lbl52.BackColor = System.Drawing.Color.LemonChiffon
        Me.lbl52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl52.Location = New System.Drawing.Point(138, 369)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.Size = New System.Drawing.Size(50, 15)
        Me.lbl52.TabIndex = 102
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label66.Location = New System.Drawing.Point(189, 354)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 15)
        Me.Label66.TabIndex = 101
        Me.Label66.Text = "Khaki"
        '
        'lbl51
        '
        Me.lbl51.BackColor = System.Drawing.Color.Khaki
        Me.lbl51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl51.Location = New System.Drawing.Point(138, 354)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(50, 15)
        Me.lbl51.TabIndex = 100
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label68.Location = New System.Drawing.Point(189, 339)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(80, 15)
        Me.Label68.TabIndex = 99
        Me.Label68.Text = "Gold"
        '
        'lbl50
        '
        Me.lbl50.BackColor = System.Drawing.Color.Gold
        Me.lbl50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl50.Location = New System.Drawing.Point(138, 339)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(50, 15)
        Me.lbl50.TabIndex = 98
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label70.Location = New System.Drawing.Point(189, 324)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 15)
        Me.Label70.TabIndex = 97
        Me.Label70.Text = "Cornsilk"
        '
        'lbl49
        '
        Me.lbl49.BackColor = System.Drawing.Color.Cornsilk
        Me.lbl49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl49.Location = New System.Drawing.Point(138, 324)
        Me.lbl49.Name = "lbl49"
        Me.lbl49.Size = New System.Drawing.Size(50, 15)
        Me.lbl49.TabIndex = 96
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label72.Location = New System.Drawing.Point(189, 309)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 15)
        Me.Label72.TabIndex = 95
        Me.Label72.Text = "Goldenrod"
        '
        'lbl48
        '
        Me.lbl48.BackColor = System.Drawing.Color.Goldenrod
        Me.lbl48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl48.Location = New System.Drawing.Point(138, 309)
        Me.lbl48.Name = "lbl48"
        Me.lbl48.Size = New System.Drawing.Size(50, 15)
        Me.lbl48.TabIndex = 94
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label74.Location = New System.Drawing.Point(189, 294)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(80, 15)
        Me.Label74.TabIndex = 93
        Me.Label74.Text = "DarkGoldenrod"
        '
        'lbl47
        '
        Me.lbl47.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lbl47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl47.Location = New System.Drawing.Point(138, 294)
        Me.lbl47.Name = "lbl47"
        Me.lbl47.Size = New System.Drawing.Size(50, 15)
        Me.lbl47.TabIndex = 92
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label76.Location = New System.Drawing.Point(189, 279)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(80, 15)
        Me.Label76.TabIndex = 91
        Me.Label76.Text = "FloralWhite"
        '
        'lbl46
        '
        Me.lbl46.BackColor = System.Drawing.Color.FloralWhite
        Me.lbl46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl46.Location = New System.Drawing.Point(138, 279)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(50, 15)
        Me.lbl46.TabIndex = 90
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label78.Location = New System.Drawing.Point(189, 264)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 15)
        Me.Label78.TabIndex = 89
        Me.Label78.Text = "OldLace"
        '
        'lbl45
        '
        Me.lbl45.BackColor = System.Drawing.Color.OldLace
        Me.lbl45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl45.Location = New System.Drawing.Point(138, 264)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(50, 15)
        Me.lbl45.TabIndex = 88
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label80.Location = New System.Drawing.Point(189, 249)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(80, 15)
        Me.Label80.TabIndex = 87
        Me.Label80.Text = "Wheat"
        '
        'lbl44
        '
        Me.lbl44.BackColor = System.Drawing.Color.Wheat
        Me.lbl44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl44.Location = New System.Drawing.Point(138, 249)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(50, 15)
        Me.lbl44.TabIndex = 86
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label82.Location = New System.Drawing.Point(189, 234)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(80, 15)
        Me.Label82.TabIndex = 85
        Me.Label82.Text = "Orange"
        '
        'lbl43
        '
        Me.lbl43.BackColor = System.Drawing.Color.Orange
        Me.lbl43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl43.Location = New System.Drawing.Point(138, 234)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(50, 15)
        Me.lbl43.TabIndex = 84
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label84.Location = New System.Drawing.Point(189, 219)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(80, 15)
        Me.Label84.TabIndex = 83
        Me.Label84.Text = "Moccasin"
        '
        'lbl42
        '
        Me.lbl42.BackColor = System.Drawing.Color.Moccasin
        Me.lbl42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl42.Location = New System.Drawing.Point(138, 219)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(50, 15)
        Me.lbl42.TabIndex = 82
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label86.Location = New System.Drawing.Point(189, 204)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(80, 15)
        Me.Label86.TabIndex = 81
        Me.Label86.Text = "PapayaWhip"
        '
        'lbl41
        '
        Me.lbl41.BackColor = System.Drawing.Color.PapayaWhip
        Me.lbl41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl41.Location = New System.Drawing.Point(138, 204)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(50, 15)
        Me.lbl41.TabIndex = 80
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label88.Location = New System.Drawing.Point(189, 189)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(80, 15)
        Me.Label88.TabIndex = 79
        Me.Label88.Text = "BlanchedAlmond"
        '
        'lbl40
        '
        Me.lbl40.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.lbl40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl40.Location = New System.Drawing.Point(138, 189)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(50, 15)
        Me.lbl40.TabIndex = 78
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label90.Location = New System.Drawing.Point(189, 174)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(80, 15)
        Me.Label90.TabIndex = 77
        Me.Label90.Text = "NavajoWhite"
        '
        'lbl39
        '
        Me.lbl39.BackColor = System.Drawing.Color.NavajoWhite
        Me.lbl39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl39.Location = New System.Drawing.Point(138, 174)
        Me.lbl39.Name = "lbl39"
        Me.lbl39.Size = New System.Drawing.Size(50, 15)
        Me.lbl39.TabIndex = 76
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label92.Location = New System.Drawing.Point(189, 159)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 15)
        Me.Label92.TabIndex = 75
        Me.Label92.Text = "AntiqueWhite"
        '
        'lbl38
        '
        Me.lbl38.BackColor = System.Drawing.Color.AntiqueWhite
        Me.lbl38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl38.Location = New System.Drawing.Point(138, 159)
        Me.lbl38.Name = "lbl38"
        Me.lbl38.Size = New System.Drawing.Size(50, 15)
        Me.lbl38.TabIndex = 74
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label94.Location = New System.Drawing.Point(189, 144)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(80, 15)
        Me.Label94.TabIndex = 73
        Me.Label94.Text = "Tan"
        '
        'lbl37
        '
        Me.lbl37.BackColor = System.Drawing.Color.Tan
        Me.lbl37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl37.Location = New System.Drawing.Point(138, 144)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(50, 15)
        Me.lbl37.TabIndex = 72
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label96.Location = New System.Drawing.Point(189, 129)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(80, 15)
        Me.Label96.TabIndex = 71
        Me.Label96.Text = "BurlyWood"
        '
        'lbl36
        '
        Me.lbl36.BackColor = System.Drawing.Color.BurlyWood
        Me.lbl36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl36.Location = New System.Drawing.Point(138, 129)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(50, 15)
        Me.lbl36.TabIndex = 70
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label98.Location = New System.Drawing.Point(189, 114)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(80, 15)
        Me.Label98.TabIndex = 69
        Me.Label98.Text = "DarkOrange"
        '
        'lbl35
        '
        Me.lbl35.BackColor = System.Drawing.Color.DarkOrange
        Me.lbl35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl35.Location = New System.Drawing.Point(138, 114)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(50, 15)
        Me.lbl35.TabIndex = 68
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label100.Location = New System.Drawing.Point(189, 99)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 15)
        Me.Label100.TabIndex = 67
        Me.Label100.Text = "Bisque"
        '
        'lbl34
        '
        Me.lbl34.BackColor = System.Drawing.Color.Bisque
        Me.lbl34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl34.Location = New System.Drawing.Point(138, 99)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(50, 15)
        Me.lbl34.TabIndex = 66
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label102.Location = New System.Drawing.Point(189, 84)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(80, 15)
        Me.Label102.TabIndex = 65
        Me.Label102.Text = "Linen"
        '
        'lbl33
        '
        Me.lbl33.BackColor = System.Drawing.Color.Linen
        Me.lbl33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl33.Location = New System.Drawing.Point(138, 84)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(50, 15)
        Me.lbl33.TabIndex = 64
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label104.Location = New System.Drawing.Point(189, 69)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(80, 15)
        Me.Label104.TabIndex = 63
        Me.Label104.Text = "Peru"
        '
        'lbl32
        '
        Me.lbl32.BackColor = System.Drawing.Color.Peru
        Me.lbl32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl32.Location = New System.Drawing.Point(138, 69)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(50, 15)
        Me.lbl32.TabIndex = 62
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label106.Location = New System.Drawing.Point(189, 54)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(80, 15)
        Me.Label106.TabIndex = 61
        Me.Label106.Text = "PeachPuff"
        '
        'lbl31
        '
        Me.lbl31.BackColor = System.Drawing.Color.PeachPuff
        Me.lbl31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl31.Location = New System.Drawing.Point(138, 54)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(50, 15)
        Me.lbl31.TabIndex = 60
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label108.Location = New System.Drawing.Point(189, 39)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 15)
        Me.Label108.TabIndex = 59
        Me.Label108.Text = "SandyBrown"
        '
        'lbl30
        '
        Me.lbl30.BackColor = System.Drawing.Color.SandyBrown
        Me.lbl30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl30.Location = New System.Drawing.Point(138, 39)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(50, 15)
        Me.lbl30.TabIndex = 58
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label110.Location = New System.Drawing.Point(189, 24)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(80, 15)
        Me.Label110.TabIndex = 57
        Me.Label110.Text = "SaddleBrown"
        '
        'lbl29
        '
        Me.lbl29.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl29.Location = New System.Drawing.Point(138, 24)
        Me.lbl29.Name = "lbl29"
        Me.lbl29.Size = New System.Drawing.Size(50, 15)
        Me.lbl29.TabIndex = 56
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label112.Location = New System.Drawing.Point(321, 429)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(80, 15)
        Me.Label112.TabIndex = 167
        Me.Label112.Text = "LightSeaGreen"
        '
        'lbl84
        '
        Me.lbl84.BackColor = System.Drawing.Color.LightSeaGreen
        Me.lbl84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl84.Location = New System.Drawing.Point(270, 429)
        Me.lbl84.Name = "lbl84"
        Me.lbl84.Size = New System.Drawing.Size(50, 15)
        Me.lbl84.TabIndex = 166
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label114.Location = New System.Drawing.Point(321, 414)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(80, 15)
        Me.Label114.TabIndex = 165
        Me.Label114.Text = "Turquoise"
        '
        'lbl83
        '
        Me.lbl83.BackColor = System.Drawing.Color.Turquoise
        Me.lbl83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl83.Location = New System.Drawing.Point(270, 414)
        Me.lbl83.Name = "lbl83"
        Me.lbl83.Size = New System.Drawing.Size(50, 15)
        Me.lbl83.TabIndex = 164
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label116.Location = New System.Drawing.Point(321, 399)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(80, 15)
        Me.Label116.TabIndex = 163
        Me.Label116.Text = "Aquamarine"
        '
        'lbl82
        '
        Me.lbl82.BackColor = System.Drawing.Color.Aquamarine
        Me.lbl82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl82.Location = New System.Drawing.Point(270, 399)
        Me.lbl82.Name = "lbl82"
        Me.lbl82.Size = New System.Drawing.Size(50, 15)
        Me.lbl82.TabIndex = 162
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label118.Location = New System.Drawing.Point(321, 384)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(80, 15)
        Me.Label118.TabIndex = 161
        Me.Label118.Text = "MediumAquamarine"
        '
        'lbl81
        '
        Me.lbl81.BackColor = System.Drawing.Color.MediumAquamarine
        Me.lbl81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl81.Location = New System.Drawing.Point(270, 384)
        Me.lbl81.Name = "lbl81"
        Me.lbl81.Size = New System.Drawing.Size(50, 15)
        Me.lbl81.TabIndex = 160
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label120.Location = New System.Drawing.Point(321, 369)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(80, 15)
        Me.Label120.TabIndex = 159
        Me.Label120.Text = "MediumSpringGreen"
        '
        'lbl80
        '
        Me.lbl80.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.lbl80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl80.Location = New System.Drawing.Point(270, 369)
        Me.lbl80.Name = "lbl80"
        Me.lbl80.Size = New System.Drawing.Size(50, 15)
        Me.lbl80.TabIndex = 158
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label122.Location = New System.Drawing.Point(321, 354)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(80, 15)
        Me.Label122.TabIndex = 157
        Me.Label122.Text = "MintCream"
        '
        'lbl79
        '
        Me.lbl79.BackColor = System.Drawing.Color.MintCream
        Me.lbl79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl79.Location = New System.Drawing.Point(270, 354)
        Me.lbl79.Name = "lbl79"
        Me.lbl79.Size = New System.Drawing.Size(50, 15)
        Me.lbl79.TabIndex = 156
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label124.Location = New System.Drawing.Point(321, 339)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(80, 15)
        Me.Label124.TabIndex = 155
        Me.Label124.Text = "SpringGreen"
        '
        'lbl78
        '
        Me.lbl78.BackColor = System.Drawing.Color.SpringGreen
        Me.lbl78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl78.Location = New System.Drawing.Point(270, 339)
        Me.lbl78.Name = "lbl78"
        Me.lbl78.Size = New System.Drawing.Size(50, 15)
        Me.lbl78.TabIndex = 154
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label126.Location = New System.Drawing.Point(321, 324)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(80, 15)
        Me.Label126.TabIndex = 153
        Me.Label126.Text = "MediumSeaGreen"
        '
        'lbl77
        '
        Me.lbl77.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.lbl77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl77.Location = New System.Drawing.Point(270, 324)
        Me.lbl77.Name = "lbl77"
        Me.lbl77.Size = New System.Drawing.Size(50, 15)
        Me.lbl77.TabIndex = 152
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label128.Location = New System.Drawing.Point(321, 309)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(80, 15)
        Me.Label128.TabIndex = 151
        Me.Label128.Text = "SeaGreen"
        '
        'lbl76
        '
        Me.lbl76.BackColor = System.Drawing.Color.SeaGreen
        Me.lbl76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl76.Location = New System.Drawing.Point(270, 309)
        Me.lbl76.Name = "lbl76"
        Me.lbl76.Size = New System.Drawing.Size(50, 15)
        Me.lbl76.TabIndex = 150
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label130.Location = New System.Drawing.Point(321, 294)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(80, 15)
        Me.Label130.TabIndex = 149
        Me.Label130.Text = "Honeydew"
        '
        'lbl75
        '
        Me.lbl75.BackColor = System.Drawing.Color.Honeydew
        Me.lbl75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl75.Location = New System.Drawing.Point(270, 294)
        Me.lbl75.Name = "lbl75"
        Me.lbl75.Size = New System.Drawing.Size(50, 15)
        Me.lbl75.TabIndex = 148
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label132.Location = New System.Drawing.Point(321, 279)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(80, 15)
        Me.Label132.TabIndex = 147
        Me.Label132.Text = "Lime"
        '
        'lbl74
        '
        Me.lbl74.BackColor = System.Drawing.Color.Lime
        Me.lbl74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl74.Location = New System.Drawing.Point(270, 279)
        Me.lbl74.Name = "lbl74"
        Me.lbl74.Size = New System.Drawing.Size(50, 15)
        Me.lbl74.TabIndex = 146
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label134.Location = New System.Drawing.Point(321, 264)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(80, 15)
        Me.Label134.TabIndex = 145
        Me.Label134.Text = "Green"
        '
        'lbl73
        '
        Me.lbl73.BackColor = System.Drawing.Color.Green
        Me.lbl73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl73.Location = New System.Drawing.Point(270, 264)
        Me.lbl73.Name = "lbl73"
        Me.lbl73.Size = New System.Drawing.Size(50, 15)
        Me.lbl73.TabIndex = 144
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label136.Location = New System.Drawing.Point(321, 249)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(80, 15)
        Me.Label136.TabIndex = 143
        Me.Label136.Text = "DarkGreen"
        '
        'lbl72
        '
        Me.lbl72.BackColor = System.Drawing.Color.DarkGreen
        Me.lbl72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl72.Location = New System.Drawing.Point(270, 249)
        Me.lbl72.Name = "lbl72"
        Me.lbl72.Size = New System.Drawing.Size(50, 15)
        Me.lbl72.TabIndex = 142
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label138.Location = New System.Drawing.Point(321, 234)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(80, 15)
        Me.Label138.TabIndex = 141
        Me.Label138.Text = "PaleGreen"
        '
        'lbl71
        '
        Me.lbl71.BackColor = System.Drawing.Color.PaleGreen
        Me.lbl71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl71.Location = New System.Drawing.Point(270, 234)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(50, 15)
        Me.lbl71.TabIndex = 140
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label140.Location = New System.Drawing.Point(321, 219)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(80, 15)
        Me.Label140.TabIndex = 139
        Me.Label140.Text = "LimeGreen"
        '
        'lbl70
        '
        Me.lbl70.BackColor = System.Drawing.Color.LimeGreen
        Me.lbl70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl70.Location = New System.Drawing.Point(270, 219)
        Me.lbl70.Name = "lbl70"
        Me.lbl70.Size = New System.Drawing.Size(50, 15)
        Me.lbl70.TabIndex = 138
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label142.Location = New System.Drawing.Point(321, 204)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(80, 15)
        Me.Label142.TabIndex = 137
        Me.Label142.Text = "ForestGreen"
        '
        'lbl69
        '
        Me.lbl69.BackColor = System.Drawing.Color.ForestGreen
        Me.lbl69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl69.Location = New System.Drawing.Point(270, 204)
        Me.lbl69.Name = "lbl69"
        Me.lbl69.Size = New System.Drawing.Size(50, 15)
        Me.lbl69.TabIndex = 136
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label144.Location = New System.Drawing.Point(321, 189)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(80, 15)
        Me.Label144.TabIndex = 135
        Me.Label144.Text = "LightGreen"
        '
        'lbl68
        '
        Me.lbl68.BackColor = System.Drawing.Color.LightGreen
        Me.lbl68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl68.Location = New System.Drawing.Point(270, 189)
        Me.lbl68.Name = "lbl68"
        Me.lbl68.Size = New System.Drawing.Size(50, 15)
        Me.lbl68.TabIndex = 134
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label146.Location = New System.Drawing.Point(321, 174)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(80, 15)
        Me.Label146.TabIndex = 133
        Me.Label146.Text = "DarkSeaGreen"
        '
        'lbl67
        '
        Me.lbl67.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.lbl67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl67.Location = New System.Drawing.Point(270, 174)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(50, 15)
        Me.lbl67.TabIndex = 132
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label148.Location = New System.Drawing.Point(321, 159)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(80, 15)
        Me.Label148.TabIndex = 131
        Me.Label148.Text = "LawnGreen"
        '
        'lbl66
        '
        Me.lbl66.BackColor = System.Drawing.Color.LawnGreen
        Me.lbl66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl66.Location = New System.Drawing.Point(270, 159)
        Me.lbl66.Name = "lbl66"
        Me.lbl66.Size = New System.Drawing.Size(50, 15)
        Me.lbl66.TabIndex = 130
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label150.Location = New System.Drawing.Point(321, 144)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(80, 15)
        Me.Label150.TabIndex = 129
        Me.Label150.Text = "Chartreuse"
        '
        'lbl65
        '
        Me.lbl65.BackColor = System.Drawing.Color.Chartreuse
        Me.lbl65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl65.Location = New System.Drawing.Point(270, 144)
        Me.lbl65.Name = "lbl65"
        Me.lbl65.Size = New System.Drawing.Size(50, 15)
        Me.lbl65.TabIndex = 128
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label152.Location = New System.Drawing.Point(321, 129)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(80, 15)
        Me.Label152.TabIndex = 127
        Me.Label152.Text = "GreenYellow"
        '
        'lbl64
        '
        Me.lbl64.BackColor = System.Drawing.Color.GreenYellow
        Me.lbl64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl64.Location = New System.Drawing.Point(270, 129)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(50, 15)
        Me.lbl64.TabIndex = 126
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label154.Location = New System.Drawing.Point(321, 114)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(80, 15)
        Me.Label154.TabIndex = 125
        Me.Label154.Text = "DarkOliveGreen"
        '
        'lbl63
        '
        Me.lbl63.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lbl63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl63.Location = New System.Drawing.Point(270, 114)
        Me.lbl63.Name = "lbl63"
        Me.lbl63.Size = New System.Drawing.Size(50, 15)
        Me.lbl63.TabIndex = 124
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label156.Location = New System.Drawing.Point(321, 99)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(80, 15)
        Me.Label156.TabIndex = 123
        Me.Label156.Text = "YellowGreen"
        '
        'lbl62
        '
        Me.lbl62.BackColor = System.Drawing.Color.YellowGreen
        Me.lbl62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl62.Location = New System.Drawing.Point(270, 99)
        Me.lbl62.Name = "lbl62"
        Me.lbl62.Size = New System.Drawing.Size(50, 15)
        Me.lbl62.TabIndex = 122
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label158.Location = New System.Drawing.Point(321, 84)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(80, 15)
        Me.Label158.TabIndex = 121
        Me.Label158.Text = "OliveDrab"
        '
        'lbl61
        '
        Me.lbl61.BackColor = System.Drawing.Color.OliveDrab
        Me.lbl61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl61.Location = New System.Drawing.Point(270, 84)
        Me.lbl61.Name = "lbl61"
        Me.lbl61.Size = New System.Drawing.Size(50, 15)
        Me.lbl61.TabIndex = 120
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label160.Location = New System.Drawing.Point(321, 69)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(80, 15)
        Me.Label160.TabIndex = 119
        Me.Label160.Text = "Ivory"
        '
        'lbl60
        '
        Me.lbl60.BackColor = System.Drawing.Color.Ivory
        Me.lbl60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl60.Location = New System.Drawing.Point(270, 69)
        Me.lbl60.Name = "lbl60"
        Me.lbl60.Size = New System.Drawing.Size(50, 15)
        Me.lbl60.TabIndex = 118
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label162.Location = New System.Drawing.Point(321, 54)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(80, 15)
        Me.Label162.TabIndex = 117
        Me.Label162.Text = "LightYellow"
        '
        'lbl59
        '
        Me.lbl59.BackColor = System.Drawing.Color.LightYellow
        Me.lbl59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl59.Location = New System.Drawing.Point(270, 54)
        Me.lbl59.Name = "lbl59"
        Me.lbl59.Size = New System.Drawing.Size(50, 15)
        Me.lbl59.TabIndex = 116
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label164.Location = New System.Drawing.Point(321, 39)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(80, 15)
        Me.Label164.TabIndex = 115
        Me.Label164.Text = "Yellow"
        '
        'lbl58
        '
        Me.lbl58.BackColor = System.Drawing.Color.Yellow
        Me.lbl58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl58.Location = New System.Drawing.Point(270, 39)
        Me.lbl58.Name = "lbl58"
        Me.lbl58.Size = New System.Drawing.Size(50, 15)
        Me.lbl58.TabIndex = 114
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label166.Location = New System.Drawing.Point(321, 24)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(80, 15)
        Me.Label166.TabIndex = 113
        Me.Label166.Text = "Olive"
        '
        'lbl57
        '
        Me.lbl57.BackColor = System.Drawing.Color.Olive
        Me.lbl57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl57.Location = New System.Drawing.Point(270, 24)
        Me.lbl57.Name = "lbl57"
        Me.lbl57.Size = New System.Drawing.Size(50, 15)
        Me.lbl57.TabIndex = 112
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label168.Location = New System.Drawing.Point(453, 429)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(80, 15)
        Me.Label168.TabIndex = 223
        Me.Label168.Text = "DarkBlue"
        '
        'lbl112
        '
        Me.lbl112.BackColor = System.Drawing.Color.DarkBlue
        Me.lbl112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl112.Location = New System.Drawing.Point(402, 429)
        Me.lbl112.Name = "lbl112"
        Me.lbl112.Size = New System.Drawing.Size(50, 15)
        Me.lbl112.TabIndex = 222
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label170.Location = New System.Drawing.Point(453, 414)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(80, 15)
        Me.Label170.TabIndex = 221
        Me.Label170.Text = "Navy"
        '
        'lbl111
        '
        Me.lbl111.BackColor = System.Drawing.Color.Navy
        Me.lbl111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl111.Location = New System.Drawing.Point(402, 414)
        Me.lbl111.Name = "lbl111"
        Me.lbl111.Size = New System.Drawing.Size(50, 15)
        Me.lbl111.TabIndex = 220
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label172.Location = New System.Drawing.Point(453, 399)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(80, 15)
        Me.Label172.TabIndex = 219
        Me.Label172.Text = "Lavender"
        '
        'lbl110
        '
        Me.lbl110.BackColor = System.Drawing.Color.Lavender
        Me.lbl110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl110.Location = New System.Drawing.Point(402, 399)
        Me.lbl110.Name = "lbl110"
        Me.lbl110.Size = New System.Drawing.Size(50, 15)
        Me.lbl110.TabIndex = 218
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label174.Location = New System.Drawing.Point(453, 384)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(80, 15)
        Me.Label174.TabIndex = 217
        Me.Label174.Text = "MidnightBlue"
        '
        'lbl109
        '
        Me.lbl109.BackColor = System.Drawing.Color.MidnightBlue
        Me.lbl109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl109.Location = New System.Drawing.Point(402, 384)
        Me.lbl109.Name = "lbl109"
        Me.lbl109.Size = New System.Drawing.Size(50, 15)
        Me.lbl109.TabIndex = 216
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label176.Location = New System.Drawing.Point(453, 369)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(80, 15)
        Me.Label176.TabIndex = 215
        Me.Label176.Text = "RoyalBlue"
        '
        'lbl108
        '
        Me.lbl108.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl108.Location = New System.Drawing.Point(402, 369)
        Me.lbl108.Name = "lbl108"
        Me.lbl108.Size = New System.Drawing.Size(50, 15)
        Me.lbl108.TabIndex = 214
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label178.Location = New System.Drawing.Point(453, 354)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(80, 15)
        Me.Label178.TabIndex = 213
        Me.Label178.Text = "CornflowerBlue"
        '
        'lbl107
        '
        Me.lbl107.BackColor = System.Drawing.Color.CornflowerBlue
        Me.lbl107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl107.Location = New System.Drawing.Point(402, 354)
        Me.lbl107.Name = "lbl107"
        Me.lbl107.Size = New System.Drawing.Size(50, 15)
        Me.lbl107.TabIndex = 212
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label180.Location = New System.Drawing.Point(453, 339)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(80, 15)
        Me.Label180.TabIndex = 211
        Me.Label180.Text = "LightSteelBlue"
        '
        'lbl106
        '
        Me.lbl106.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbl106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl106.Location = New System.Drawing.Point(402, 339)
        Me.lbl106.Name = "lbl106"
        Me.lbl106.Size = New System.Drawing.Size(50, 15)
        Me.lbl106.TabIndex = 210
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label182.Location = New System.Drawing.Point(453, 324)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(80, 15)
        Me.Label182.TabIndex = 209
        Me.Label182.Text = "LightSlateGray"
        '
        'lbl105
        '
        Me.lbl105.BackColor = System.Drawing.Color.LightSlateGray
        Me.lbl105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl105.Location = New System.Drawing.Point(402, 324)
        Me.lbl105.Name = "lbl105"
        Me.lbl105.Size = New System.Drawing.Size(50, 15)
        Me.lbl105.TabIndex = 208
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label184.Location = New System.Drawing.Point(453, 309)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(80, 15)
        Me.Label184.TabIndex = 207
        Me.Label184.Text = "SlateGray"
        '
        'lbl104
        '
        Me.lbl104.BackColor = System.Drawing.Color.SlateGray
        Me.lbl104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl104.Location = New System.Drawing.Point(402, 309)
        Me.lbl104.Name = "lbl104"
        Me.lbl104.Size = New System.Drawing.Size(50, 15)
        Me.lbl104.TabIndex = 206
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label186.Location = New System.Drawing.Point(453, 294)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(80, 15)
        Me.Label186.TabIndex = 205
        Me.Label186.Text = "DodgerBlue"
        '
        'lbl103
        '
        Me.lbl103.BackColor = System.Drawing.Color.DodgerBlue
        Me.lbl103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl103.Location = New System.Drawing.Point(402, 294)
        Me.lbl103.Name = "lbl103"
        Me.lbl103.Size = New System.Drawing.Size(50, 15)
        Me.lbl103.TabIndex = 204
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label188.Location = New System.Drawing.Point(453, 279)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(80, 15)
        Me.Label188.TabIndex = 203
        Me.Label188.Text = "AliceBlue"
        '
        'lbl102
        '
        Me.lbl102.BackColor = System.Drawing.Color.AliceBlue
        Me.lbl102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl102.Location = New System.Drawing.Point(402, 279)
        Me.lbl102.Name = "lbl102"
        Me.lbl102.Size = New System.Drawing.Size(50, 15)
        Me.lbl102.TabIndex = 202
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label190.Location = New System.Drawing.Point(453, 264)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(80, 15)
        Me.Label190.TabIndex = 201
        Me.Label190.Text = "SteelBlue"
        '
        'lbl101
        '
        Me.lbl101.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl101.Location = New System.Drawing.Point(402, 264)
        Me.lbl101.Name = "lbl101"
        Me.lbl101.Size = New System.Drawing.Size(50, 15)
        Me.lbl101.TabIndex = 200
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label192.Location = New System.Drawing.Point(453, 249)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(80, 15)
        Me.Label192.TabIndex = 199
        Me.Label192.Text = "LightSkyBlue"
        '
        'lbl100
        '
        Me.lbl100.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lbl100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl100.Location = New System.Drawing.Point(402, 249)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(50, 15)
        Me.lbl100.TabIndex = 198
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label194.Location = New System.Drawing.Point(453, 234)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(80, 15)
        Me.Label194.TabIndex = 197
        Me.Label194.Text = "SkyBlue"
        '
        'lbl99
        '
        Me.lbl99.BackColor = System.Drawing.Color.SkyBlue
        Me.lbl99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl99.Location = New System.Drawing.Point(402, 234)
        Me.lbl99.Name = "lbl99"
        Me.lbl99.Size = New System.Drawing.Size(50, 15)
        Me.lbl99.TabIndex = 196
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label196.Location = New System.Drawing.Point(453, 219)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(80, 15)
        Me.Label196.TabIndex = 195
        Me.Label196.Text = "DeepSkyBlue"
        '
        'lbl98
        '
        Me.lbl98.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.lbl98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl98.Location = New System.Drawing.Point(402, 219)
        Me.lbl98.Name = "lbl98"
        Me.lbl98.Size = New System.Drawing.Size(50, 15)
        Me.lbl98.TabIndex = 194
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label198.Location = New System.Drawing.Point(453, 204)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(80, 15)
        Me.Label198.TabIndex = 193
        Me.Label198.Text = "LightBlue"
        '
        'lbl97
        '
        Me.lbl97.BackColor = System.Drawing.Color.LightBlue
        Me.lbl97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl97.Location = New System.Drawing.Point(402, 204)
        Me.lbl97.Name = "lbl97"
        Me.lbl97.Size = New System.Drawing.Size(50, 15)
        Me.lbl97.TabIndex = 192
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label200.Location = New System.Drawing.Point(453, 189)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(80, 15)
        Me.Label200.TabIndex = 191
        Me.Label200.Text = "PowderBlue"
        '
        'lbl96
        '
        Me.lbl96.BackColor = System.Drawing.Color.PowderBlue
        Me.lbl96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl96.Location = New System.Drawing.Point(402, 189)
        Me.lbl96.Name = "lbl96"
        Me.lbl96.Size = New System.Drawing.Size(50, 15)
        Me.lbl96.TabIndex = 190
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label202.Location = New System.Drawing.Point(453, 174)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(80, 15)
        Me.Label202.TabIndex = 189
        Me.Label202.Text = "CadetBlue"
        '
        'lbl95
        '
        Me.lbl95.BackColor = System.Drawing.Color.CadetBlue
        Me.lbl95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl95.Location = New System.Drawing.Point(402, 174)
        Me.lbl95.Name = "lbl95"
        Me.lbl95.Size = New System.Drawing.Size(50, 15)
        Me.lbl95.TabIndex = 188
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label204.Location = New System.Drawing.Point(453, 159)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(80, 15)
        Me.Label204.TabIndex = 187
        Me.Label204.Text = "DarkTurquoise"
        '
        'lbl94
        '
        Me.lbl94.BackColor = System.Drawing.Color.DarkTurquoise
        Me.lbl94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl94.Location = New System.Drawing.Point(402, 159)
        Me.lbl94.Name = "lbl94"
        Me.lbl94.Size = New System.Drawing.Size(50, 15)
        Me.lbl94.TabIndex = 186
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label206.Location = New System.Drawing.Point(453, 144)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(80, 15)
        Me.Label206.TabIndex = 185
        Me.Label206.Text = "Azure"
        '
        'lbl93
        '
        Me.lbl93.BackColor = System.Drawing.Color.Azure
        Me.lbl93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl93.Location = New System.Drawing.Point(402, 144)
        Me.lbl93.Name = "lbl93"
        Me.lbl93.Size = New System.Drawing.Size(50, 15)
        Me.lbl93.TabIndex = 184
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label208.Location = New System.Drawing.Point(453, 129)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(80, 15)
        Me.Label208.TabIndex = 183
        Me.Label208.Text = "LightCyan"
        '
        'lbl92
        '
        Me.lbl92.BackColor = System.Drawing.Color.LightCyan
        Me.lbl92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl92.Location = New System.Drawing.Point(402, 129)
        Me.lbl92.Name = "lbl92"
        Me.lbl92.Size = New System.Drawing.Size(50, 15)
        Me.lbl92.TabIndex = 182
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label210.Location = New System.Drawing.Point(453, 114)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(80, 15)
        Me.Label210.TabIndex = 181
        Me.Label210.Text = "Cyan"
        '
        'lbl91
        '
        Me.lbl91.BackColor = System.Drawing.Color.Cyan
        Me.lbl91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl91.Location = New System.Drawing.Point(402, 114)
        Me.lbl91.Name = "lbl91"
        Me.lbl91.Size = New System.Drawing.Size(50, 15)
        Me.lbl91.TabIndex = 180
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label212.Location = New System.Drawing.Point(453, 99)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(80, 15)
        Me.Label212.TabIndex = 179
        Me.Label212.Text = "Aqua"
        '
        'lbl90
        '
        Me.lbl90.BackColor = System.Drawing.Color.Aqua
        Me.lbl90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl90.Location = New System.Drawing.Point(402, 99)
        Me.lbl90.Name = "lbl90"
        Me.lbl90.Size = New System.Drawing.Size(50, 15)
        Me.lbl90.TabIndex = 178
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label214.Location = New System.Drawing.Point(453, 84)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(80, 15)
        Me.Label214.TabIndex = 177
        Me.Label214.Text = "DarkCyan"
        '
        'lbl89
        '
        Me.lbl89.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl89.Location = New System.Drawing.Point(402, 84)
        Me.lbl89.Name = "lbl89"
        Me.lbl89.Size = New System.Drawing.Size(50, 15)
        Me.lbl89.TabIndex = 176
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label216.Location = New System.Drawing.Point(453, 69)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(80, 15)
        Me.Label216.TabIndex = 175
        Me.Label216.Text = "Teal"
        '
        'lbl88
        '
        Me.lbl88.BackColor = System.Drawing.Color.Teal
        Me.lbl88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl88.Location = New System.Drawing.Point(402, 69)
        Me.lbl88.Name = "lbl88"
        Me.lbl88.Size = New System.Drawing.Size(50, 15)
        Me.lbl88.TabIndex = 174
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label218.Location = New System.Drawing.Point(453, 54)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(80, 15)
        Me.Label218.TabIndex = 173
        Me.Label218.Text = "PaleTurquoise"
        '
        'lbl87
        '
        Me.lbl87.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl87.Location = New System.Drawing.Point(402, 54)
        Me.lbl87.Name = "lbl87"
        Me.lbl87.Size = New System.Drawing.Size(50, 15)
        Me.lbl87.TabIndex = 172
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label220.Location = New System.Drawing.Point(453, 39)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(80, 15)
        Me.Label220.TabIndex = 171
        Me.Label220.Text = "DarkSlateGray"
        '
        'lbl86
        '
        Me.lbl86.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lbl86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl86.Location = New System.Drawing.Point(402, 39)
        Me.lbl86.Name = "lbl86"
        Me.lbl86.Size = New System.Drawing.Size(50, 15)
        Me.lbl86.TabIndex = 170
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label222.Location = New System.Drawing.Point(453, 24)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(80, 15)
        Me.Label222.TabIndex = 169
        Me.Label222.Text = "MediumTurquoise"
        '
        'lbl85
        '
        Me.lbl85.BackColor = System.Drawing.Color.MediumTurquoise
        Me.lbl85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl85.Location = New System.Drawing.Point(402, 24)
        Me.lbl85.Name = "lbl85"
        Me.lbl85.Size = New System.Drawing.Size(50, 15)
        Me.lbl85.TabIndex = 168
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label224.Location = New System.Drawing.Point(585, 429)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(80, 15)
        Me.Label224.TabIndex = 279
        Me.Label224.Text = "LightPink"
        '
        'lbl140
        '
        Me.lbl140.BackColor = System.Drawing.Color.LightPink
        Me.lbl140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl140.Location = New System.Drawing.Point(534, 429)
        Me.lbl140.Name = "lbl140"
        Me.lbl140.Size = New System.Drawing.Size(50, 15)
        Me.lbl140.TabIndex = 278
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label226.Location = New System.Drawing.Point(585, 414)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(80, 15)
        Me.Label226.TabIndex = 277
        Me.Label226.Text = "Pink"
        '
        'lbl139
        '
        Me.lbl139.BackColor = System.Drawing.Color.Pink
        Me.lbl139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl139.Location = New System.Drawing.Point(534, 414)
        Me.lbl139.Name = "lbl139"
        Me.lbl139.Size = New System.Drawing.Size(50, 15)
        Me.lbl139.TabIndex = 276
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label228.Location = New System.Drawing.Point(585, 399)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(80, 15)
        Me.Label228.TabIndex = 275
        Me.Label228.Text = "Crimson"
        '
        'lbl138
        '
        Me.lbl138.BackColor = System.Drawing.Color.Crimson
        Me.lbl138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl138.Location = New System.Drawing.Point(534, 399)
        Me.lbl138.Name = "lbl138"
        Me.lbl138.Size = New System.Drawing.Size(50, 15)
        Me.lbl138.TabIndex = 274
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label230.Location = New System.Drawing.Point(585, 384)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(80, 15)
        Me.Label230.TabIndex = 273
        Me.Label230.Text = "PaleVioletRed"
        '
        'lbl137
        '
        Me.lbl137.BackColor = System.Drawing.Color.PaleVioletRed
        Me.lbl137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl137.Location = New System.Drawing.Point(534, 384)
        Me.lbl137.Name = "lbl137"
        Me.lbl137.Size = New System.Drawing.Size(50, 15)
        Me.lbl137.TabIndex = 272
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label232.Location = New System.Drawing.Point(585, 369)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(80, 15)
        Me.Label232.TabIndex = 271
        Me.Label232.Text = "LavenderBlush"
        '
        'lbl136
        '
        Me.lbl136.BackColor = System.Drawing.Color.LavenderBlush
        Me.lbl136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl136.Location = New System.Drawing.Point(534, 369)
        Me.lbl136.Name = "lbl136"
        Me.lbl136.Size = New System.Drawing.Size(50, 15)
        Me.lbl136.TabIndex = 270
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label234.Location = New System.Drawing.Point(585, 354)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(80, 15)
        Me.Label234.TabIndex = 269
        Me.Label234.Text = "HotPink"
        '
        'lbl135
        '
        Me.lbl135.BackColor = System.Drawing.Color.HotPink
        Me.lbl135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl135.Location = New System.Drawing.Point(534, 354)
        Me.lbl135.Name = "lbl135"
        Me.lbl135.Size = New System.Drawing.Size(50, 15)
        Me.lbl135.TabIndex = 268
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label236.Location = New System.Drawing.Point(585, 339)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(80, 15)
        Me.Label236.TabIndex = 267
        Me.Label236.Text = "DeepPink"
        '
        'lbl134
        '
        Me.lbl134.BackColor = System.Drawing.Color.DeepPink
        Me.lbl134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl134.Location = New System.Drawing.Point(534, 339)
        Me.lbl134.Name = "lbl134"
        Me.lbl134.Size = New System.Drawing.Size(50, 15)
        Me.lbl134.TabIndex = 266
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label238.Location = New System.Drawing.Point(585, 324)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(80, 15)
        Me.Label238.TabIndex = 265
        Me.Label238.Text = "MediumVioletRe"
        '
        'lbl133
        '
        Me.lbl133.BackColor = System.Drawing.Color.MediumVioletRed
        Me.lbl133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl133.Location = New System.Drawing.Point(534, 324)
        Me.lbl133.Name = "lbl133"
        Me.lbl133.Size = New System.Drawing.Size(50, 15)
        Me.lbl133.TabIndex = 264
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label240.Location = New System.Drawing.Point(585, 309)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(80, 15)
        Me.Label240.TabIndex = 263
        Me.Label240.Text = "Orchid"
        '
        'lbl132
        '
        Me.lbl132.BackColor = System.Drawing.Color.Orchid
        Me.lbl132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl132.Location = New System.Drawing.Point(534, 309)
        Me.lbl132.Name = "lbl132"
        Me.lbl132.Size = New System.Drawing.Size(50, 15)
        Me.lbl132.TabIndex = 262
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label242.Location = New System.Drawing.Point(585, 294)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(80, 15)
        Me.Label242.TabIndex = 261
        Me.Label242.Text = "Magenta"
        '
        'lbl131
        '
        Me.lbl131.BackColor = System.Drawing.Color.Magenta
        Me.lbl131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl131.Location = New System.Drawing.Point(534, 294)
        Me.lbl131.Name = "lbl131"
        Me.lbl131.Size = New System.Drawing.Size(50, 15)
        Me.lbl131.TabIndex = 260
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label244.Location = New System.Drawing.Point(585, 279)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(80, 15)
        Me.Label244.TabIndex = 259
        Me.Label244.Text = "Fuchsia"
        '
        'lbl130
        '
        Me.lbl130.BackColor = System.Drawing.Color.Fuchsia
        Me.lbl130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl130.Location = New System.Drawing.Point(534, 279)
        Me.lbl130.Name = "lbl130"
        Me.lbl130.Size = New System.Drawing.Size(50, 15)
        Me.lbl130.TabIndex = 258
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label246.Location = New System.Drawing.Point(585, 264)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(80, 15)
        Me.Label246.TabIndex = 257
        Me.Label246.Text = "DarkMagenta"
        '
        'lbl129
        '
        Me.lbl129.BackColor = System.Drawing.Color.DarkMagenta
        Me.lbl129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl129.Location = New System.Drawing.Point(534, 264)
        Me.lbl129.Name = "lbl129"
        Me.lbl129.Size = New System.Drawing.Size(50, 15)
        Me.lbl129.TabIndex = 256
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label248.Location = New System.Drawing.Point(585, 249)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(80, 15)
        Me.Label248.TabIndex = 255
        Me.Label248.Text = "Purple"
        '
        'lbl128
        '
        Me.lbl128.BackColor = System.Drawing.Color.Purple
        Me.lbl128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl128.Location = New System.Drawing.Point(534, 249)
        Me.lbl128.Name = "lbl128"
        Me.lbl128.Size = New System.Drawing.Size(50, 15)
        Me.lbl128.TabIndex = 254
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label250.Location = New System.Drawing.Point(585, 234)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(80, 15)
        Me.Label250.TabIndex = 253
        Me.Label250.Text = "Violet"
        '
        'lbl127
        '
        Me.lbl127.BackColor = System.Drawing.Color.Violet
        Me.lbl127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl127.Location = New System.Drawing.Point(534, 234)
        Me.lbl127.Name = "lbl127"
        Me.lbl127.Size = New System.Drawing.Size(50, 15)
        Me.lbl127.TabIndex = 252
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label252.Location = New System.Drawing.Point(585, 219)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(80, 15)
        Me.Label252.TabIndex = 251
        Me.Label252.Text = "Plum"
        '
        'lbl126
        '
        Me.lbl126.BackColor = System.Drawing.Color.Plum
        Me.lbl126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl126.Location = New System.Drawing.Point(534, 219)
        Me.lbl126.Name = "lbl126"
        Me.lbl126.Size = New System.Drawing.Size(50, 15)
        Me.lbl126.TabIndex = 250
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label254.Location = New System.Drawing.Point(585, 204)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(80, 15)
        Me.Label254.TabIndex = 249
        Me.Label254.Text = "Thistle"
        '
        'lbl125
        '
        Me.lbl125.BackColor = System.Drawing.Color.Thistle
        Me.lbl125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl125.Location = New System.Drawing.Point(534, 204)
        Me.lbl125.Name = "lbl125"
        Me.lbl125.Size = New System.Drawing.Size(50, 15)
        Me.lbl125.TabIndex = 248
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label256.Location = New System.Drawing.Point(585, 189)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(80, 15)
        Me.Label256.TabIndex = 247
        Me.Label256.Text = "MediumOrchid"
        '
        'lbl124
        '
        Me.lbl124.BackColor = System.Drawing.Color.MediumOrchid
        Me.lbl124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl124.Location = New System.Drawing.Point(534, 189)
        Me.lbl124.Name = "lbl124"
        Me.lbl124.Size = New System.Drawing.Size(50, 15)
        Me.lbl124.TabIndex = 246
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label258.Location = New System.Drawing.Point(585, 174)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(80, 15)
        Me.Label258.TabIndex = 245
        Me.Label258.Text = "DarkViolet"
        '
        'lbl123
        '
        Me.lbl123.BackColor = System.Drawing.Color.DarkViolet
        Me.lbl123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl123.Location = New System.Drawing.Point(534, 174)
        Me.lbl123.Name = "lbl123"
        Me.lbl123.Size = New System.Drawing.Size(50, 15)
        Me.lbl123.TabIndex = 244
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label260.Location = New System.Drawing.Point(585, 159)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(80, 15)
        Me.Label260.TabIndex = 243
        Me.Label260.Text = "DarkOrchid"
        '
        'lbl122
        '
        Me.lbl122.BackColor = System.Drawing.Color.DarkOrchid
        Me.lbl122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl122.Location = New System.Drawing.Point(534, 159)
        Me.lbl122.Name = "lbl122"
        Me.lbl122.Size = New System.Drawing.Size(50, 15)
        Me.lbl122.TabIndex = 242
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label262.Location = New System.Drawing.Point(585, 144)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(80, 15)
        Me.Label262.TabIndex = 241
        Me.Label262.Text = "Indigo"
        '
        'lbl121
        '
        Me.lbl121.BackColor = System.Drawing.Color.Indigo
        Me.lbl121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl121.Location = New System.Drawing.Point(534, 144)
        Me.lbl121.Name = "lbl121"
        Me.lbl121.Size = New System.Drawing.Size(50, 15)
        Me.lbl121.TabIndex = 240
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label264.Location = New System.Drawing.Point(585, 129)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(80, 15)
        Me.Label264.TabIndex = 239
        Me.Label264.Text = "BlueViolet"
        '
        'lbl120
        '
        Me.lbl120.BackColor = System.Drawing.Color.BlueViolet
        Me.lbl120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl120.Location = New System.Drawing.Point(534, 129)
        Me.lbl120.Name = "lbl120"
        Me.lbl120.Size = New System.Drawing.Size(50, 15)
        Me.lbl120.TabIndex = 238
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label266.Location = New System.Drawing.Point(585, 114)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(80, 15)
        Me.Label266.TabIndex = 237
        Me.Label266.Text = "MediumPurple"
        '
        'lbl119
        '
        Me.lbl119.BackColor = System.Drawing.Color.MediumPurple
        Me.lbl119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl119.Location = New System.Drawing.Point(534, 114)
        Me.lbl119.Name = "lbl119"
        Me.lbl119.Size = New System.Drawing.Size(50, 15)
        Me.lbl119.TabIndex = 236
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label268.Location = New System.Drawing.Point(585, 99)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(80, 15)
        Me.Label268.TabIndex = 235
        Me.Label268.Text = "MediumSlateBlue"
        '
        'lbl118
        '
        Me.lbl118.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.lbl118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl118.Location = New System.Drawing.Point(534, 99)
        Me.lbl118.Name = "lbl118"
        Me.lbl118.Size = New System.Drawing.Size(50, 15)
        Me.lbl118.TabIndex = 234
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label270.Location = New System.Drawing.Point(585, 84)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(80, 15)
        Me.Label270.TabIndex = 233
        Me.Label270.Text = "DarkSlateBlue"
        '
        'lbl117
        '
        Me.lbl117.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.lbl117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl117.Location = New System.Drawing.Point(534, 84)
        Me.lbl117.Name = "lbl117"
        Me.lbl117.Size = New System.Drawing.Size(50, 15)
        Me.lbl117.TabIndex = 232
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label272.Location = New System.Drawing.Point(585, 69)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(80, 15)
        Me.Label272.TabIndex = 231
        Me.Label272.Text = "SlateBlue"
        '
        'lbl116
        '
        Me.lbl116.BackColor = System.Drawing.Color.SlateBlue
        Me.lbl116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl116.Location = New System.Drawing.Point(534, 69)
        Me.lbl116.Name = "lbl116"
        Me.lbl116.Size = New System.Drawing.Size(50, 15)
        Me.lbl116.TabIndex = 230
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label274.Location = New System.Drawing.Point(585, 54)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(80, 15)
        Me.Label274.TabIndex = 229
        Me.Label274.Text = "GhostWhite"
        '
        'lbl115
        '
        Me.lbl115.BackColor = System.Drawing.Color.GhostWhite
        Me.lbl115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl115.Location = New System.Drawing.Point(534, 54)
        Me.lbl115.Name = "lbl115"
        Me.lbl115.Size = New System.Drawing.Size(50, 15)
        Me.lbl115.TabIndex = 228
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label276.Location = New System.Drawing.Point(585, 39)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(80, 15)
        Me.Label276.TabIndex = 227
        Me.Label276.Text = "Blue"
        '
        'lbl114
        '
        Me.lbl114.BackColor = System.Drawing.Color.Blue
        Me.lbl114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl114.Location = New System.Drawing.Point(534, 39)
        Me.lbl114.Name = "lbl114"
        Me.lbl114.Size = New System.Drawing.Size(50, 15)
        Me.lbl114.TabIndex = 226
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label278.Location = New System.Drawing.Point(585, 24)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(80, 15)
        Me.Label278.TabIndex = 225
        Me.Label278.Text = "MediumBlue"
        '
        'lbl113
        '
        Me.lbl113.BackColor = System.Drawing.Color.MediumBlue
        Me.lbl113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl113.Location = New System.Drawing.Point(534, 24)
        Me.lbl113.Name = "lbl113"
        Me.lbl113.Size = New System.Drawing.Size(50, 15)
        Me.lbl113.TabIndex = 224
        '
        'lblNewName
        '
        Me.lblNewName.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNewName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewName.Location = New System.Drawing.Point(194, 456)
        Me.lblNewName.Name = "lblNewName"
        Me.lblNewName.Size = New System.Drawing.Size(126, 30)
        Me.lblNewName.TabIndex = 281
        Me.lblNewName.Text = "Black"
        Me.lblNewName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNewName.Visible = False
        '
        'lblNew
        '
        Me.lblNew.BackColor = System.Drawing.Color.Black
        Me.lblNew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNew.Location = New System.Drawing.Point(138, 456)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(50, 30)
        Me.lblNew.TabIndex = 280
        '
        'lblNewText
        '
        Me.lblNewText.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewText.Location = New System.Drawing.Point(41, 454)
        Me.lblNewText.Name = "lblNewText"
        Me.lblNewText.Size = New System.Drawing.Size(94, 38)
        Me.lblNewText.TabIndex = 282
        Me.lblNewText.Text = "Folgende Farbe ist zu ersetzen:"
        '
        'btOK
        '
        Me.btOK.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btOK.Location = New System.Drawing.Point(372, 456)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(80, 30)
        Me.btOK.TabIndex = 283
        Me.btOK.Text = "OK"
        Me.btOK.UseVisualStyleBackColor = False
        '
        'btCancel
        '
        Me.btCancel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btCancel.Location = New System.Drawing.Point(504, 456)
        Me.btCancel.Name = "btCancel"
        Me.btCancel.Size = New System.Drawing.Size(80, 30)
        Me.btCancel.TabIndex = 284
        Me.btCancel.Text = "CANCEL"
        Me.btCancel.UseVisualStyleBackColor = False
        '
        'Label283
        '
        Me.Label283.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(-2, 2)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(676, 22)
        Me.Label283.TabIndex = 285
        Me.Label283.Text = "Bitte durch Anklicken eine Farbe auswählen und mit OK übernehmen. CANCEL bricht d" & _
    "en Vorgang ab."
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReg
        '
        Me.lblReg.AutoSize = True
        Me.lblReg.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReg.ForeColor = System.Drawing.Color.Gray
        Me.lblReg.Location = New System.Drawing.Point(582, 471)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(89, 15)
        Me.lblReg.TabIndex = 286
        Me.lblReg.Text = " ©  SELVIRIO  2017"
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.LightGray
        Me.lbl7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl7.Location = New System.Drawing.Point(6, 114)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(50, 15)
        Me.lbl7.TabIndex = 287
        '
        'frmColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(671, 493)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.Label283)
        Me.Controls.Add(Me.btCancel)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.lblNewText)
        Me.Controls.Add(Me.lblNewName)
        Me.Controls.Add(Me.lblNew)
        Me.Controls.Add(Me.Label224)
        Me.Controls.Add(Me.lbl140)
        Me.Controls.Add(Me.Label226)
        Me.Controls.Add(Me.lbl139)
        Me.Controls.Add(Me.Label228)
        Me.Controls.Add(Me.lbl138)
        Me.Controls.Add(Me.Label230)
        Me.Controls.Add(Me.lbl137)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.lbl136)
        Me.Controls.Add(Me.Label234)
        Me.Controls.Add(Me.lbl135)
        Me.Controls.Add(Me.Label236)
        Me.Controls.Add(Me.lbl134)
        Me.Controls.Add(Me.Label238)
        Me.Controls.Add(Me.lbl133)
        Me.Controls.Add(Me.Label240)
        Me.Controls.Add(Me.lbl132)
        Me.Controls.Add(Me.Label242)
        Me.Controls.Add(Me.lbl131)
        Me.Controls.Add(Me.Label244)
        Me.Controls.Add(Me.lbl130)
        Me.Controls.Add(Me.Label246)
        Me.Controls.Add(Me.lbl129)
        Me.Controls.Add(Me.Label248)
        Me.Controls.Add(Me.lbl128)
        Me.Controls.Add(Me.Label250)
        Me.Controls.Add(Me.lbl127)
        Me.Controls.Add(Me.Label252)
        Me.Controls.Add(Me.lbl126)
        Me.Controls.Add(Me.Label254)
        Me.Controls.Add(Me.lbl125)
        Me.Controls.Add(Me.Label256)
        Me.Controls.Add(Me.lbl124)
        Me.Controls.Add(Me.Label258)
        Me.Controls.Add(Me.lbl123)
        Me.Controls.Add(Me.Label260)
        Me.Controls.Add(Me.lbl122)
        Me.Controls.Add(Me.Label262)
        Me.Controls.Add(Me.lbl121)
        Me.Controls.Add(Me.Label264)
        Me.Controls.Add(Me.lbl120)
        Me.Controls.Add(Me.Label266)
        Me.Controls.Add(Me.lbl119)
        Me.Controls.Add(Me.Label268)
        Me.Controls.Add(Me.lbl118)
        Me.Controls.Add(Me.Label270)
        Me.Controls.Add(Me.lbl117)
        Me.Controls.Add(Me.Label272)
        Me.Controls.Add(Me.lbl116)
        Me.Controls.Add(Me.Label274)
        Me.Controls.Add(Me.lbl115)
        Me.Controls.Add(Me.Label276)
        Me.Controls.Add(Me.lbl114)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.lbl113)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.lbl112)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.lbl111)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.lbl110)
        Me.Controls.Add(Me.Label174)
        Me.Controls.Add(Me.lbl109)
        Me.Controls.Add(Me.Label176)
        Me.Controls.Add(Me.lbl108)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.lbl107)
        Me.Controls.Add(Me.Label180)
        Me.Controls.Add(Me.lbl106)
        Me.Controls.Add(Me.Label182)
        Me.Controls.Add(Me.lbl105)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.lbl104)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.lbl103)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.lbl102)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.lbl101)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.lbl100)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.lbl99)
        Me.Controls.Add(Me.Label196)
        Me.Controls.Add(Me.lbl98)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.lbl97)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.lbl96)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.lbl95)
        Me.Controls.Add(Me.Label204)
        Me.Controls.Add(Me.lbl94)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.lbl93)
        Me.Controls.Add(Me.Label208)
        Me.Controls.Add(Me.lbl92)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.lbl91)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.lbl90)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.lbl89)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.lbl88)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.lbl87)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.lbl86)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.lbl85)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.lbl84)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.lbl83)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.lbl82)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.lbl81)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.lbl80)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.lbl79)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.lbl78)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.lbl77)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.lbl76)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.lbl75)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.lbl74)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.lbl73)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.lbl72)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.lbl71)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.lbl70)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.lbl69)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.lbl68)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.lbl67)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.lbl66)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.lbl65)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.lbl64)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.lbl63)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.lbl62)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.lbl61)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.lbl60)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.lbl59)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.lbl58)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.lbl57)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.lbl56)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.lbl55)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.lbl54)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.lbl53)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.lbl52)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.lbl51)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.lbl50)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.lbl49)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.lbl48)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.lbl47)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.lbl46)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.lbl45)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.lbl44)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.lbl43)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.lbl42)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.lbl41)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.lbl40)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.lbl39)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.lbl38)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.lbl37)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.lbl36)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.lbl35)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.lbl34)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.lbl33)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.lbl32)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.lbl31)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.lbl30)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.lbl29)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.lbl28)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.lbl27)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.lbl26)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lbl25)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.lbl24)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.lbl23)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lbl22)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.lbl21)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.lbl20)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.lbl19)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.lbl18)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.lbl17)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.lbl16)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.lbl15)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lbl14)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblReg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(687, 532)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(687, 532)
        Me.Name = "frmColor"
        Me.ShowInTaskbar = False
        Me.Text = "Farbauswahl"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
