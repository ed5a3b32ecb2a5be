Partial Class frmPrintFormat
	Inherits System.Windows.Forms.Form

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtData82 = New WakoTextBox7.WakoTextBox7()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtData81 = New WakoTextBox7.WakoTextBox7()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtData80 = New WakoTextBox7.WakoTextBox7()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtData79 = New WakoTextBox7.WakoTextBox7()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtData78 = New WakoTextBox7.WakoTextBox7()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtData77 = New WakoTextBox7.WakoTextBox7()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtData76 = New WakoTextBox7.WakoTextBox7()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtData75 = New WakoTextBox7.WakoTextBox7()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtData74 = New WakoTextBox7.WakoTextBox7()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtData73 = New WakoTextBox7.WakoTextBox7()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtData72 = New WakoTextBox7.WakoTextBox7()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtData71 = New WakoTextBox7.WakoTextBox7()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtData70 = New WakoTextBox7.WakoTextBox7()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtData69 = New WakoTextBox7.WakoTextBox7()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtData68 = New WakoTextBox7.WakoTextBox7()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtData67 = New WakoTextBox7.WakoTextBox7()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtData66 = New WakoTextBox7.WakoTextBox7()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtData65 = New WakoTextBox7.WakoTextBox7()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtData64 = New WakoTextBox7.WakoTextBox7()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtData63 = New WakoTextBox7.WakoTextBox7()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtData62 = New WakoTextBox7.WakoTextBox7()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtData61 = New WakoTextBox7.WakoTextBox7()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtData60 = New WakoTextBox7.WakoTextBox7()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtData59 = New WakoTextBox7.WakoTextBox7()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtData58 = New WakoTextBox7.WakoTextBox7()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtData57 = New WakoTextBox7.WakoTextBox7()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtData56 = New WakoTextBox7.WakoTextBox7()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtData55 = New WakoTextBox7.WakoTextBox7()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtData54 = New WakoTextBox7.WakoTextBox7()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtData53 = New WakoTextBox7.WakoTextBox7()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtData52 = New WakoTextBox7.WakoTextBox7()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtData51 = New WakoTextBox7.WakoTextBox7()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtData50 = New WakoTextBox7.WakoTextBox7()
        Me.label50 = New System.Windows.Forms.Label()
        Me.txtData49 = New WakoTextBox7.WakoTextBox7()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtData48 = New WakoTextBox7.WakoTextBox7()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtData47 = New WakoTextBox7.WakoTextBox7()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtData46 = New WakoTextBox7.WakoTextBox7()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtData45 = New WakoTextBox7.WakoTextBox7()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtData44 = New WakoTextBox7.WakoTextBox7()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtData43 = New WakoTextBox7.WakoTextBox7()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtData42 = New WakoTextBox7.WakoTextBox7()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtData41 = New WakoTextBox7.WakoTextBox7()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtData40 = New WakoTextBox7.WakoTextBox7()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtData39 = New WakoTextBox7.WakoTextBox7()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtData38 = New WakoTextBox7.WakoTextBox7()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtData37 = New WakoTextBox7.WakoTextBox7()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtData36 = New WakoTextBox7.WakoTextBox7()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtData35 = New WakoTextBox7.WakoTextBox7()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtData34 = New WakoTextBox7.WakoTextBox7()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtData33 = New WakoTextBox7.WakoTextBox7()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtData32 = New WakoTextBox7.WakoTextBox7()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtData31 = New WakoTextBox7.WakoTextBox7()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtData30 = New WakoTextBox7.WakoTextBox7()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtData29 = New WakoTextBox7.WakoTextBox7()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtData28 = New WakoTextBox7.WakoTextBox7()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtData27 = New WakoTextBox7.WakoTextBox7()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtData26 = New WakoTextBox7.WakoTextBox7()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtData25 = New WakoTextBox7.WakoTextBox7()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtData24 = New WakoTextBox7.WakoTextBox7()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtData23 = New WakoTextBox7.WakoTextBox7()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtData22 = New WakoTextBox7.WakoTextBox7()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtData21 = New WakoTextBox7.WakoTextBox7()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtData20 = New WakoTextBox7.WakoTextBox7()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtData19 = New WakoTextBox7.WakoTextBox7()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtData18 = New WakoTextBox7.WakoTextBox7()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtData17 = New WakoTextBox7.WakoTextBox7()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtData16 = New WakoTextBox7.WakoTextBox7()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtData15 = New WakoTextBox7.WakoTextBox7()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtData14 = New WakoTextBox7.WakoTextBox7()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtData13 = New WakoTextBox7.WakoTextBox7()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtData12 = New WakoTextBox7.WakoTextBox7()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtData11 = New WakoTextBox7.WakoTextBox7()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtData10 = New WakoTextBox7.WakoTextBox7()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtData09 = New WakoTextBox7.WakoTextBox7()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtData08 = New WakoTextBox7.WakoTextBox7()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtData07 = New WakoTextBox7.WakoTextBox7()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtData06 = New WakoTextBox7.WakoTextBox7()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtData05 = New WakoTextBox7.WakoTextBox7()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtData04 = New WakoTextBox7.WakoTextBox7()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtData03 = New WakoTextBox7.WakoTextBox7()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtData02 = New WakoTextBox7.WakoTextBox7()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtData01 = New WakoTextBox7.WakoTextBox7()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdInitial = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtData82)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.txtData81)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.txtData80)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.txtData79)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.txtData78)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.txtData77)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.txtData76)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.txtData75)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.txtData74)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.txtData73)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.txtData72)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.txtData71)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.txtData70)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.txtData69)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.txtData68)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.txtData67)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.txtData66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.txtData65)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.txtData64)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.txtData63)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.txtData62)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.txtData61)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.txtData60)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.txtData59)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.txtData58)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.txtData57)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.txtData56)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.txtData55)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.txtData54)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.txtData53)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.txtData52)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.txtData51)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.txtData50)
        Me.GroupBox1.Controls.Add(Me.label50)
        Me.GroupBox1.Controls.Add(Me.txtData49)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.txtData48)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.txtData47)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.txtData46)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.txtData45)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.txtData44)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.txtData43)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.txtData42)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.txtData41)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.txtData40)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.txtData39)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.txtData38)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.txtData37)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.txtData36)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.txtData35)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.txtData34)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtData33)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.txtData32)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.txtData31)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.txtData30)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.txtData29)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.txtData28)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.txtData27)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.txtData26)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.txtData25)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtData24)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtData23)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtData22)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtData21)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtData20)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtData19)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtData18)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtData17)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtData16)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtData15)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtData14)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtData13)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtData12)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtData11)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtData10)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtData09)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtData08)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtData07)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtData06)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtData05)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtData04)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtData03)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtData02)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtData01)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(974, 621)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "印字セル設定"
        '
        'txtData82
        '
        Me.txtData82.BackColor = System.Drawing.Color.White
        Me.txtData82.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData82.Location = New System.Drawing.Point(384, 586)
        Me.txtData82.Name = "txtData82"
        Me.txtData82.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData82.OutBackColor = System.Drawing.Color.White
        Me.txtData82.Size = New System.Drawing.Size(69, 22)
        Me.txtData82.TabIndex = 163
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(261, 589)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(117, 19)
        Me.Label82.TabIndex = 162
        Me.Label82.Text = "消費税再掲2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData81
        '
        Me.txtData81.BackColor = System.Drawing.Color.White
        Me.txtData81.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData81.Location = New System.Drawing.Point(140, 586)
        Me.txtData81.Name = "txtData81"
        Me.txtData81.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData81.OutBackColor = System.Drawing.Color.White
        Me.txtData81.Size = New System.Drawing.Size(69, 22)
        Me.txtData81.TabIndex = 161
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(17, 589)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(117, 19)
        Me.Label81.TabIndex = 160
        Me.Label81.Text = "今回請求額"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData80
        '
        Me.txtData80.BackColor = System.Drawing.Color.White
        Me.txtData80.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData80.Location = New System.Drawing.Point(889, 558)
        Me.txtData80.Name = "txtData80"
        Me.txtData80.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData80.OutBackColor = System.Drawing.Color.White
        Me.txtData80.Size = New System.Drawing.Size(69, 22)
        Me.txtData80.TabIndex = 159
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(766, 561)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(117, 19)
        Me.Label80.TabIndex = 158
        Me.Label80.Text = "調整金"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData79
        '
        Me.txtData79.BackColor = System.Drawing.Color.White
        Me.txtData79.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData79.Location = New System.Drawing.Point(637, 558)
        Me.txtData79.Name = "txtData79"
        Me.txtData79.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData79.OutBackColor = System.Drawing.Color.White
        Me.txtData79.Size = New System.Drawing.Size(69, 22)
        Me.txtData79.TabIndex = 157
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(514, 561)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(117, 19)
        Me.Label79.TabIndex = 156
        Me.Label79.Text = "公費負担金"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData78
        '
        Me.txtData78.BackColor = System.Drawing.Color.White
        Me.txtData78.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData78.Location = New System.Drawing.Point(384, 558)
        Me.txtData78.Name = "txtData78"
        Me.txtData78.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData78.OutBackColor = System.Drawing.Color.White
        Me.txtData78.Size = New System.Drawing.Size(69, 22)
        Me.txtData78.TabIndex = 155
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(261, 561)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(117, 19)
        Me.Label78.TabIndex = 154
        Me.Label78.Text = "保険負担金"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData77
        '
        Me.txtData77.BackColor = System.Drawing.Color.White
        Me.txtData77.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData77.Location = New System.Drawing.Point(140, 558)
        Me.txtData77.Name = "txtData77"
        Me.txtData77.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData77.OutBackColor = System.Drawing.Color.White
        Me.txtData77.Size = New System.Drawing.Size(69, 22)
        Me.txtData77.TabIndex = 153
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(17, 561)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(117, 19)
        Me.Label77.TabIndex = 152
        Me.Label77.Text = "保険負担割"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData76
        '
        Me.txtData76.BackColor = System.Drawing.Color.White
        Me.txtData76.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData76.Location = New System.Drawing.Point(889, 530)
        Me.txtData76.Name = "txtData76"
        Me.txtData76.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData76.OutBackColor = System.Drawing.Color.White
        Me.txtData76.Size = New System.Drawing.Size(69, 22)
        Me.txtData76.TabIndex = 151
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(766, 533)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(117, 19)
        Me.Label76.TabIndex = 150
        Me.Label76.Text = "生活負担"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData75
        '
        Me.txtData75.BackColor = System.Drawing.Color.White
        Me.txtData75.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData75.Location = New System.Drawing.Point(637, 530)
        Me.txtData75.Name = "txtData75"
        Me.txtData75.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData75.OutBackColor = System.Drawing.Color.White
        Me.txtData75.Size = New System.Drawing.Size(69, 22)
        Me.txtData75.TabIndex = 149
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(514, 533)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(117, 19)
        Me.Label75.TabIndex = 148
        Me.Label75.Text = "生活療養費"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData74
        '
        Me.txtData74.BackColor = System.Drawing.Color.White
        Me.txtData74.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData74.Location = New System.Drawing.Point(384, 532)
        Me.txtData74.Name = "txtData74"
        Me.txtData74.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData74.OutBackColor = System.Drawing.Color.White
        Me.txtData74.Size = New System.Drawing.Size(69, 22)
        Me.txtData74.TabIndex = 147
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(261, 535)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(117, 19)
        Me.Label74.TabIndex = 146
        Me.Label74.Text = "食事負担"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData73
        '
        Me.txtData73.BackColor = System.Drawing.Color.White
        Me.txtData73.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData73.Location = New System.Drawing.Point(140, 530)
        Me.txtData73.Name = "txtData73"
        Me.txtData73.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData73.OutBackColor = System.Drawing.Color.White
        Me.txtData73.Size = New System.Drawing.Size(69, 22)
        Me.txtData73.TabIndex = 145
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(17, 533)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(117, 19)
        Me.Label73.TabIndex = 144
        Me.Label73.Text = "食事療養費"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData72
        '
        Me.txtData72.BackColor = System.Drawing.Color.White
        Me.txtData72.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData72.Location = New System.Drawing.Point(889, 502)
        Me.txtData72.Name = "txtData72"
        Me.txtData72.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData72.OutBackColor = System.Drawing.Color.White
        Me.txtData72.Size = New System.Drawing.Size(69, 22)
        Me.txtData72.TabIndex = 143
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(766, 505)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(117, 19)
        Me.Label72.TabIndex = 142
        Me.Label72.Text = "消費税再掲"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData71
        '
        Me.txtData71.BackColor = System.Drawing.Color.White
        Me.txtData71.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData71.Location = New System.Drawing.Point(637, 502)
        Me.txtData71.Name = "txtData71"
        Me.txtData71.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData71.OutBackColor = System.Drawing.Color.White
        Me.txtData71.Size = New System.Drawing.Size(69, 22)
        Me.txtData71.TabIndex = 141
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(514, 505)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(117, 19)
        Me.Label71.TabIndex = 140
        Me.Label71.Text = "自費合計"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData70
        '
        Me.txtData70.BackColor = System.Drawing.Color.White
        Me.txtData70.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData70.Location = New System.Drawing.Point(384, 502)
        Me.txtData70.Name = "txtData70"
        Me.txtData70.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData70.OutBackColor = System.Drawing.Color.White
        Me.txtData70.Size = New System.Drawing.Size(69, 22)
        Me.txtData70.TabIndex = 139
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(261, 505)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(117, 19)
        Me.Label70.TabIndex = 138
        Me.Label70.Text = "室料差額"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData69
        '
        Me.txtData69.BackColor = System.Drawing.Color.White
        Me.txtData69.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData69.Location = New System.Drawing.Point(140, 502)
        Me.txtData69.Name = "txtData69"
        Me.txtData69.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData69.OutBackColor = System.Drawing.Color.White
        Me.txtData69.Size = New System.Drawing.Size(69, 22)
        Me.txtData69.TabIndex = 137
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(17, 505)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(117, 19)
        Me.Label69.TabIndex = 136
        Me.Label69.Text = "自費金額10"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData68
        '
        Me.txtData68.BackColor = System.Drawing.Color.White
        Me.txtData68.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData68.Location = New System.Drawing.Point(889, 474)
        Me.txtData68.Name = "txtData68"
        Me.txtData68.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData68.OutBackColor = System.Drawing.Color.White
        Me.txtData68.Size = New System.Drawing.Size(69, 22)
        Me.txtData68.TabIndex = 135
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(766, 477)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(117, 19)
        Me.Label68.TabIndex = 134
        Me.Label68.Text = "自費名称10"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData67
        '
        Me.txtData67.BackColor = System.Drawing.Color.White
        Me.txtData67.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData67.Location = New System.Drawing.Point(637, 474)
        Me.txtData67.Name = "txtData67"
        Me.txtData67.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData67.OutBackColor = System.Drawing.Color.White
        Me.txtData67.Size = New System.Drawing.Size(69, 22)
        Me.txtData67.TabIndex = 133
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(514, 477)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(117, 19)
        Me.Label64.TabIndex = 132
        Me.Label64.Text = "自費金額9"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData66
        '
        Me.txtData66.BackColor = System.Drawing.Color.White
        Me.txtData66.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData66.Location = New System.Drawing.Point(384, 471)
        Me.txtData66.Name = "txtData66"
        Me.txtData66.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData66.OutBackColor = System.Drawing.Color.White
        Me.txtData66.Size = New System.Drawing.Size(69, 22)
        Me.txtData66.TabIndex = 131
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(261, 474)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(117, 19)
        Me.Label67.TabIndex = 130
        Me.Label67.Text = "自費名称9"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData65
        '
        Me.txtData65.BackColor = System.Drawing.Color.White
        Me.txtData65.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData65.Location = New System.Drawing.Point(140, 474)
        Me.txtData65.Name = "txtData65"
        Me.txtData65.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData65.OutBackColor = System.Drawing.Color.White
        Me.txtData65.Size = New System.Drawing.Size(69, 22)
        Me.txtData65.TabIndex = 129
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(17, 477)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(117, 19)
        Me.Label66.TabIndex = 128
        Me.Label66.Text = "自費金額8"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData64
        '
        Me.txtData64.BackColor = System.Drawing.Color.White
        Me.txtData64.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData64.Location = New System.Drawing.Point(889, 446)
        Me.txtData64.Name = "txtData64"
        Me.txtData64.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData64.OutBackColor = System.Drawing.Color.White
        Me.txtData64.Size = New System.Drawing.Size(69, 22)
        Me.txtData64.TabIndex = 127
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(766, 449)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(117, 19)
        Me.Label65.TabIndex = 126
        Me.Label65.Text = "自費名称8"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData63
        '
        Me.txtData63.BackColor = System.Drawing.Color.White
        Me.txtData63.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData63.Location = New System.Drawing.Point(637, 448)
        Me.txtData63.Name = "txtData63"
        Me.txtData63.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData63.OutBackColor = System.Drawing.Color.White
        Me.txtData63.Size = New System.Drawing.Size(69, 22)
        Me.txtData63.TabIndex = 123
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(514, 451)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(117, 19)
        Me.Label63.TabIndex = 122
        Me.Label63.Text = "自費金額7"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData62
        '
        Me.txtData62.BackColor = System.Drawing.Color.White
        Me.txtData62.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData62.Location = New System.Drawing.Point(384, 446)
        Me.txtData62.Name = "txtData62"
        Me.txtData62.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData62.OutBackColor = System.Drawing.Color.White
        Me.txtData62.Size = New System.Drawing.Size(69, 22)
        Me.txtData62.TabIndex = 121
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(261, 449)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(117, 19)
        Me.Label62.TabIndex = 120
        Me.Label62.Text = "自費名称7"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData61
        '
        Me.txtData61.BackColor = System.Drawing.Color.White
        Me.txtData61.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData61.Location = New System.Drawing.Point(140, 446)
        Me.txtData61.Name = "txtData61"
        Me.txtData61.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData61.OutBackColor = System.Drawing.Color.White
        Me.txtData61.Size = New System.Drawing.Size(69, 22)
        Me.txtData61.TabIndex = 120
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(17, 449)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(117, 19)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "自費金額6"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData60
        '
        Me.txtData60.BackColor = System.Drawing.Color.White
        Me.txtData60.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData60.Location = New System.Drawing.Point(889, 418)
        Me.txtData60.Name = "txtData60"
        Me.txtData60.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData60.OutBackColor = System.Drawing.Color.White
        Me.txtData60.Size = New System.Drawing.Size(69, 22)
        Me.txtData60.TabIndex = 119
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(766, 421)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(117, 19)
        Me.Label60.TabIndex = 118
        Me.Label60.Text = "自費名称6"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData59
        '
        Me.txtData59.BackColor = System.Drawing.Color.White
        Me.txtData59.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData59.Location = New System.Drawing.Point(637, 421)
        Me.txtData59.Name = "txtData59"
        Me.txtData59.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData59.OutBackColor = System.Drawing.Color.White
        Me.txtData59.Size = New System.Drawing.Size(69, 22)
        Me.txtData59.TabIndex = 117
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(514, 424)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(117, 19)
        Me.Label59.TabIndex = 116
        Me.Label59.Text = "自費金額5"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData58
        '
        Me.txtData58.BackColor = System.Drawing.Color.White
        Me.txtData58.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData58.Location = New System.Drawing.Point(384, 420)
        Me.txtData58.Name = "txtData58"
        Me.txtData58.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData58.OutBackColor = System.Drawing.Color.White
        Me.txtData58.Size = New System.Drawing.Size(69, 22)
        Me.txtData58.TabIndex = 115
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(261, 423)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(117, 19)
        Me.Label58.TabIndex = 114
        Me.Label58.Text = "自費名称5"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData57
        '
        Me.txtData57.BackColor = System.Drawing.Color.White
        Me.txtData57.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData57.Location = New System.Drawing.Point(140, 418)
        Me.txtData57.Name = "txtData57"
        Me.txtData57.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData57.OutBackColor = System.Drawing.Color.White
        Me.txtData57.Size = New System.Drawing.Size(69, 22)
        Me.txtData57.TabIndex = 113
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(17, 421)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(117, 19)
        Me.Label57.TabIndex = 112
        Me.Label57.Text = "自費金額4"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData56
        '
        Me.txtData56.BackColor = System.Drawing.Color.White
        Me.txtData56.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData56.Location = New System.Drawing.Point(889, 390)
        Me.txtData56.Name = "txtData56"
        Me.txtData56.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData56.OutBackColor = System.Drawing.Color.White
        Me.txtData56.Size = New System.Drawing.Size(69, 22)
        Me.txtData56.TabIndex = 111
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(766, 394)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(117, 19)
        Me.Label56.TabIndex = 110
        Me.Label56.Text = "自費名称4"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData55
        '
        Me.txtData55.BackColor = System.Drawing.Color.White
        Me.txtData55.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData55.Location = New System.Drawing.Point(637, 393)
        Me.txtData55.Name = "txtData55"
        Me.txtData55.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData55.OutBackColor = System.Drawing.Color.White
        Me.txtData55.Size = New System.Drawing.Size(69, 22)
        Me.txtData55.TabIndex = 109
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(514, 396)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(117, 19)
        Me.Label55.TabIndex = 108
        Me.Label55.Text = "自費金額3"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData54
        '
        Me.txtData54.BackColor = System.Drawing.Color.White
        Me.txtData54.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData54.Location = New System.Drawing.Point(384, 390)
        Me.txtData54.Name = "txtData54"
        Me.txtData54.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData54.OutBackColor = System.Drawing.Color.White
        Me.txtData54.Size = New System.Drawing.Size(69, 22)
        Me.txtData54.TabIndex = 107
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(261, 393)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(117, 19)
        Me.Label54.TabIndex = 106
        Me.Label54.Text = "自費名称3"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData53
        '
        Me.txtData53.BackColor = System.Drawing.Color.White
        Me.txtData53.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData53.Location = New System.Drawing.Point(140, 390)
        Me.txtData53.Name = "txtData53"
        Me.txtData53.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData53.OutBackColor = System.Drawing.Color.White
        Me.txtData53.Size = New System.Drawing.Size(69, 22)
        Me.txtData53.TabIndex = 105
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(17, 393)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(117, 19)
        Me.Label53.TabIndex = 104
        Me.Label53.Text = "自費金額2"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData52
        '
        Me.txtData52.BackColor = System.Drawing.Color.White
        Me.txtData52.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData52.Location = New System.Drawing.Point(889, 362)
        Me.txtData52.Name = "txtData52"
        Me.txtData52.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData52.OutBackColor = System.Drawing.Color.White
        Me.txtData52.Size = New System.Drawing.Size(69, 22)
        Me.txtData52.TabIndex = 103
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(766, 365)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(117, 19)
        Me.Label52.TabIndex = 102
        Me.Label52.Text = "自費名称2"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData51
        '
        Me.txtData51.BackColor = System.Drawing.Color.White
        Me.txtData51.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData51.Location = New System.Drawing.Point(637, 365)
        Me.txtData51.Name = "txtData51"
        Me.txtData51.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData51.OutBackColor = System.Drawing.Color.White
        Me.txtData51.Size = New System.Drawing.Size(69, 22)
        Me.txtData51.TabIndex = 101
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(514, 368)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(117, 19)
        Me.Label51.TabIndex = 100
        Me.Label51.Text = "自費金額1"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData50
        '
        Me.txtData50.BackColor = System.Drawing.Color.White
        Me.txtData50.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData50.Location = New System.Drawing.Point(384, 362)
        Me.txtData50.Name = "txtData50"
        Me.txtData50.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData50.OutBackColor = System.Drawing.Color.White
        Me.txtData50.Size = New System.Drawing.Size(69, 22)
        Me.txtData50.TabIndex = 99
        '
        'label50
        '
        Me.label50.Location = New System.Drawing.Point(261, 365)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(117, 19)
        Me.label50.TabIndex = 98
        Me.label50.Text = "自費名称1"
        Me.label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData49
        '
        Me.txtData49.BackColor = System.Drawing.Color.White
        Me.txtData49.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData49.Location = New System.Drawing.Point(140, 362)
        Me.txtData49.Name = "txtData49"
        Me.txtData49.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData49.OutBackColor = System.Drawing.Color.White
        Me.txtData49.Size = New System.Drawing.Size(69, 22)
        Me.txtData49.TabIndex = 97
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(17, 365)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(117, 19)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "合計点数"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData48
        '
        Me.txtData48.BackColor = System.Drawing.Color.White
        Me.txtData48.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData48.Location = New System.Drawing.Point(889, 334)
        Me.txtData48.Name = "txtData48"
        Me.txtData48.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData48.OutBackColor = System.Drawing.Color.White
        Me.txtData48.Size = New System.Drawing.Size(69, 22)
        Me.txtData48.TabIndex = 95
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(766, 337)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(117, 19)
        Me.Label48.TabIndex = 94
        Me.Label48.Text = "入院料金額"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData47
        '
        Me.txtData47.BackColor = System.Drawing.Color.White
        Me.txtData47.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData47.Location = New System.Drawing.Point(637, 336)
        Me.txtData47.Name = "txtData47"
        Me.txtData47.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData47.OutBackColor = System.Drawing.Color.White
        Me.txtData47.Size = New System.Drawing.Size(69, 22)
        Me.txtData47.TabIndex = 93
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(514, 339)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(117, 19)
        Me.Label47.TabIndex = 92
        Me.Label47.Text = "入院料"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData46
        '
        Me.txtData46.BackColor = System.Drawing.Color.White
        Me.txtData46.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData46.Location = New System.Drawing.Point(384, 334)
        Me.txtData46.Name = "txtData46"
        Me.txtData46.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData46.OutBackColor = System.Drawing.Color.White
        Me.txtData46.Size = New System.Drawing.Size(69, 22)
        Me.txtData46.TabIndex = 91
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(261, 337)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(117, 19)
        Me.Label46.TabIndex = 90
        Me.Label46.Text = "病理診断金額"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData45
        '
        Me.txtData45.BackColor = System.Drawing.Color.White
        Me.txtData45.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData45.Location = New System.Drawing.Point(140, 334)
        Me.txtData45.Name = "txtData45"
        Me.txtData45.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData45.OutBackColor = System.Drawing.Color.White
        Me.txtData45.Size = New System.Drawing.Size(69, 22)
        Me.txtData45.TabIndex = 89
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(17, 337)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(117, 19)
        Me.Label45.TabIndex = 88
        Me.Label45.Text = "病理診断"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData44
        '
        Me.txtData44.BackColor = System.Drawing.Color.White
        Me.txtData44.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData44.Location = New System.Drawing.Point(889, 308)
        Me.txtData44.Name = "txtData44"
        Me.txtData44.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData44.OutBackColor = System.Drawing.Color.White
        Me.txtData44.Size = New System.Drawing.Size(69, 22)
        Me.txtData44.TabIndex = 87
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(766, 311)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(117, 19)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "放射線治療金額"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData43
        '
        Me.txtData43.BackColor = System.Drawing.Color.White
        Me.txtData43.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData43.Location = New System.Drawing.Point(637, 308)
        Me.txtData43.Name = "txtData43"
        Me.txtData43.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData43.OutBackColor = System.Drawing.Color.White
        Me.txtData43.Size = New System.Drawing.Size(69, 22)
        Me.txtData43.TabIndex = 85
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(514, 311)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(117, 19)
        Me.Label43.TabIndex = 84
        Me.Label43.Text = "放射線治療"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData42
        '
        Me.txtData42.BackColor = System.Drawing.Color.White
        Me.txtData42.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData42.Location = New System.Drawing.Point(384, 306)
        Me.txtData42.Name = "txtData42"
        Me.txtData42.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData42.OutBackColor = System.Drawing.Color.White
        Me.txtData42.Size = New System.Drawing.Size(69, 22)
        Me.txtData42.TabIndex = 83
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(261, 309)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(117, 19)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = "精神療法金額"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData41
        '
        Me.txtData41.BackColor = System.Drawing.Color.White
        Me.txtData41.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData41.Location = New System.Drawing.Point(140, 306)
        Me.txtData41.Name = "txtData41"
        Me.txtData41.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData41.OutBackColor = System.Drawing.Color.White
        Me.txtData41.Size = New System.Drawing.Size(69, 22)
        Me.txtData41.TabIndex = 81
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(17, 309)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(117, 19)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "精神療法"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData40
        '
        Me.txtData40.BackColor = System.Drawing.Color.White
        Me.txtData40.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData40.Location = New System.Drawing.Point(889, 278)
        Me.txtData40.Name = "txtData40"
        Me.txtData40.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData40.OutBackColor = System.Drawing.Color.White
        Me.txtData40.Size = New System.Drawing.Size(69, 22)
        Me.txtData40.TabIndex = 79
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(766, 281)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(117, 19)
        Me.Label40.TabIndex = 78
        Me.Label40.Text = "リハビリ金額"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData39
        '
        Me.txtData39.BackColor = System.Drawing.Color.White
        Me.txtData39.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData39.Location = New System.Drawing.Point(637, 278)
        Me.txtData39.Name = "txtData39"
        Me.txtData39.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData39.OutBackColor = System.Drawing.Color.White
        Me.txtData39.Size = New System.Drawing.Size(69, 22)
        Me.txtData39.TabIndex = 77
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(514, 281)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(117, 19)
        Me.Label39.TabIndex = 76
        Me.Label39.Text = "リハビリ"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData38
        '
        Me.txtData38.BackColor = System.Drawing.Color.White
        Me.txtData38.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData38.Location = New System.Drawing.Point(384, 278)
        Me.txtData38.Name = "txtData38"
        Me.txtData38.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData38.OutBackColor = System.Drawing.Color.White
        Me.txtData38.Size = New System.Drawing.Size(69, 22)
        Me.txtData38.TabIndex = 75
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(261, 281)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(117, 19)
        Me.Label38.TabIndex = 74
        Me.Label38.Text = "画像診断金額"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData37
        '
        Me.txtData37.BackColor = System.Drawing.Color.White
        Me.txtData37.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData37.Location = New System.Drawing.Point(140, 278)
        Me.txtData37.Name = "txtData37"
        Me.txtData37.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData37.OutBackColor = System.Drawing.Color.White
        Me.txtData37.Size = New System.Drawing.Size(69, 22)
        Me.txtData37.TabIndex = 73
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(17, 281)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(117, 19)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "画像診断"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData36
        '
        Me.txtData36.BackColor = System.Drawing.Color.White
        Me.txtData36.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData36.Location = New System.Drawing.Point(889, 250)
        Me.txtData36.Name = "txtData36"
        Me.txtData36.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData36.OutBackColor = System.Drawing.Color.White
        Me.txtData36.Size = New System.Drawing.Size(69, 22)
        Me.txtData36.TabIndex = 71
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(766, 253)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(117, 19)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "検査金額"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData35
        '
        Me.txtData35.BackColor = System.Drawing.Color.White
        Me.txtData35.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData35.Location = New System.Drawing.Point(637, 250)
        Me.txtData35.Name = "txtData35"
        Me.txtData35.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData35.OutBackColor = System.Drawing.Color.White
        Me.txtData35.Size = New System.Drawing.Size(69, 22)
        Me.txtData35.TabIndex = 69
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(514, 253)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(117, 19)
        Me.Label35.TabIndex = 68
        Me.Label35.Text = "検索"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData34
        '
        Me.txtData34.BackColor = System.Drawing.Color.White
        Me.txtData34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData34.Location = New System.Drawing.Point(384, 250)
        Me.txtData34.Name = "txtData34"
        Me.txtData34.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData34.OutBackColor = System.Drawing.Color.White
        Me.txtData34.Size = New System.Drawing.Size(69, 22)
        Me.txtData34.TabIndex = 67
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(261, 253)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(117, 19)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "麻酔金額"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData33
        '
        Me.txtData33.BackColor = System.Drawing.Color.White
        Me.txtData33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData33.Location = New System.Drawing.Point(140, 250)
        Me.txtData33.Name = "txtData33"
        Me.txtData33.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData33.OutBackColor = System.Drawing.Color.White
        Me.txtData33.Size = New System.Drawing.Size(69, 22)
        Me.txtData33.TabIndex = 65
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(17, 253)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(117, 19)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "麻酔"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData32
        '
        Me.txtData32.BackColor = System.Drawing.Color.White
        Me.txtData32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData32.Location = New System.Drawing.Point(889, 222)
        Me.txtData32.Name = "txtData32"
        Me.txtData32.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData32.OutBackColor = System.Drawing.Color.White
        Me.txtData32.Size = New System.Drawing.Size(69, 22)
        Me.txtData32.TabIndex = 63
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(766, 225)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(117, 19)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "手術金額"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData31
        '
        Me.txtData31.BackColor = System.Drawing.Color.White
        Me.txtData31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData31.Location = New System.Drawing.Point(637, 222)
        Me.txtData31.Name = "txtData31"
        Me.txtData31.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData31.OutBackColor = System.Drawing.Color.White
        Me.txtData31.Size = New System.Drawing.Size(69, 22)
        Me.txtData31.TabIndex = 61
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(514, 225)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(117, 19)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "手術"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData30
        '
        Me.txtData30.BackColor = System.Drawing.Color.White
        Me.txtData30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData30.Location = New System.Drawing.Point(384, 222)
        Me.txtData30.Name = "txtData30"
        Me.txtData30.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData30.OutBackColor = System.Drawing.Color.White
        Me.txtData30.Size = New System.Drawing.Size(69, 22)
        Me.txtData30.TabIndex = 59
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(261, 225)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 19)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "処置金額"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData29
        '
        Me.txtData29.BackColor = System.Drawing.Color.White
        Me.txtData29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData29.Location = New System.Drawing.Point(140, 222)
        Me.txtData29.Name = "txtData29"
        Me.txtData29.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData29.OutBackColor = System.Drawing.Color.White
        Me.txtData29.Size = New System.Drawing.Size(69, 22)
        Me.txtData29.TabIndex = 57
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(17, 225)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(117, 19)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "処置"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData28
        '
        Me.txtData28.BackColor = System.Drawing.Color.White
        Me.txtData28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData28.Location = New System.Drawing.Point(889, 194)
        Me.txtData28.Name = "txtData28"
        Me.txtData28.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData28.OutBackColor = System.Drawing.Color.White
        Me.txtData28.Size = New System.Drawing.Size(69, 22)
        Me.txtData28.TabIndex = 55
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(766, 197)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 19)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "注射金額"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData27
        '
        Me.txtData27.BackColor = System.Drawing.Color.White
        Me.txtData27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData27.Location = New System.Drawing.Point(637, 194)
        Me.txtData27.Name = "txtData27"
        Me.txtData27.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData27.OutBackColor = System.Drawing.Color.White
        Me.txtData27.Size = New System.Drawing.Size(69, 22)
        Me.txtData27.TabIndex = 53
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(514, 197)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(117, 19)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "注射"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData26
        '
        Me.txtData26.BackColor = System.Drawing.Color.White
        Me.txtData26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData26.Location = New System.Drawing.Point(384, 194)
        Me.txtData26.Name = "txtData26"
        Me.txtData26.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData26.OutBackColor = System.Drawing.Color.White
        Me.txtData26.Size = New System.Drawing.Size(69, 22)
        Me.txtData26.TabIndex = 51
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(261, 197)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(117, 19)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "投薬金額"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData25
        '
        Me.txtData25.BackColor = System.Drawing.Color.White
        Me.txtData25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData25.Location = New System.Drawing.Point(140, 194)
        Me.txtData25.Name = "txtData25"
        Me.txtData25.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData25.OutBackColor = System.Drawing.Color.White
        Me.txtData25.Size = New System.Drawing.Size(69, 22)
        Me.txtData25.TabIndex = 49
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(17, 197)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 19)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "投薬"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData24
        '
        Me.txtData24.BackColor = System.Drawing.Color.White
        Me.txtData24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData24.Location = New System.Drawing.Point(889, 169)
        Me.txtData24.Name = "txtData24"
        Me.txtData24.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData24.OutBackColor = System.Drawing.Color.White
        Me.txtData24.Size = New System.Drawing.Size(69, 22)
        Me.txtData24.TabIndex = 47
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(766, 172)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(117, 19)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "在宅医療金額"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData23
        '
        Me.txtData23.BackColor = System.Drawing.Color.White
        Me.txtData23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData23.Location = New System.Drawing.Point(637, 169)
        Me.txtData23.Name = "txtData23"
        Me.txtData23.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData23.OutBackColor = System.Drawing.Color.White
        Me.txtData23.Size = New System.Drawing.Size(69, 22)
        Me.txtData23.TabIndex = 45
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(514, 172)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 19)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "在宅医療"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData22
        '
        Me.txtData22.BackColor = System.Drawing.Color.White
        Me.txtData22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData22.Location = New System.Drawing.Point(384, 166)
        Me.txtData22.Name = "txtData22"
        Me.txtData22.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData22.OutBackColor = System.Drawing.Color.White
        Me.txtData22.Size = New System.Drawing.Size(69, 22)
        Me.txtData22.TabIndex = 43
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(261, 169)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(117, 19)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "医学管理金額"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData21
        '
        Me.txtData21.BackColor = System.Drawing.Color.White
        Me.txtData21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData21.Location = New System.Drawing.Point(140, 166)
        Me.txtData21.Name = "txtData21"
        Me.txtData21.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData21.OutBackColor = System.Drawing.Color.White
        Me.txtData21.Size = New System.Drawing.Size(69, 22)
        Me.txtData21.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(17, 169)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(117, 19)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "医学管理"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData20
        '
        Me.txtData20.BackColor = System.Drawing.Color.White
        Me.txtData20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData20.Location = New System.Drawing.Point(889, 140)
        Me.txtData20.Name = "txtData20"
        Me.txtData20.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData20.OutBackColor = System.Drawing.Color.White
        Me.txtData20.Size = New System.Drawing.Size(69, 22)
        Me.txtData20.TabIndex = 39
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(766, 143)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(117, 19)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "初・再診料金額"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData19
        '
        Me.txtData19.BackColor = System.Drawing.Color.White
        Me.txtData19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData19.Location = New System.Drawing.Point(637, 143)
        Me.txtData19.Name = "txtData19"
        Me.txtData19.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData19.OutBackColor = System.Drawing.Color.White
        Me.txtData19.Size = New System.Drawing.Size(69, 22)
        Me.txtData19.TabIndex = 37
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(514, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 19)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "初・再診料"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData18
        '
        Me.txtData18.BackColor = System.Drawing.Color.White
        Me.txtData18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData18.Location = New System.Drawing.Point(384, 140)
        Me.txtData18.Name = "txtData18"
        Me.txtData18.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData18.OutBackColor = System.Drawing.Color.White
        Me.txtData18.Size = New System.Drawing.Size(69, 22)
        Me.txtData18.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(261, 143)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(117, 19)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "ご案内文書"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData17
        '
        Me.txtData17.BackColor = System.Drawing.Color.White
        Me.txtData17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData17.Location = New System.Drawing.Point(140, 138)
        Me.txtData17.Name = "txtData17"
        Me.txtData17.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData17.OutBackColor = System.Drawing.Color.White
        Me.txtData17.Size = New System.Drawing.Size(69, 22)
        Me.txtData17.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(17, 141)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 19)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "病室情報"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData16
        '
        Me.txtData16.BackColor = System.Drawing.Color.White
        Me.txtData16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData16.Location = New System.Drawing.Point(889, 110)
        Me.txtData16.Name = "txtData16"
        Me.txtData16.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData16.OutBackColor = System.Drawing.Color.White
        Me.txtData16.Size = New System.Drawing.Size(69, 22)
        Me.txtData16.TabIndex = 31
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(766, 113)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 19)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "振込案内"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData15
        '
        Me.txtData15.BackColor = System.Drawing.Color.White
        Me.txtData15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData15.Location = New System.Drawing.Point(637, 113)
        Me.txtData15.Name = "txtData15"
        Me.txtData15.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData15.OutBackColor = System.Drawing.Color.White
        Me.txtData15.Size = New System.Drawing.Size(69, 22)
        Me.txtData15.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(514, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(117, 19)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "口座情報"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData14
        '
        Me.txtData14.BackColor = System.Drawing.Color.White
        Me.txtData14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData14.Location = New System.Drawing.Point(384, 110)
        Me.txtData14.Name = "txtData14"
        Me.txtData14.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData14.OutBackColor = System.Drawing.Color.White
        Me.txtData14.Size = New System.Drawing.Size(69, 22)
        Me.txtData14.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(261, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 19)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "保険種別"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData13
        '
        Me.txtData13.BackColor = System.Drawing.Color.White
        Me.txtData13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData13.Location = New System.Drawing.Point(140, 110)
        Me.txtData13.Name = "txtData13"
        Me.txtData13.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData13.OutBackColor = System.Drawing.Color.White
        Me.txtData13.Size = New System.Drawing.Size(69, 22)
        Me.txtData13.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(17, 113)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 19)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "請求額"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData12
        '
        Me.txtData12.BackColor = System.Drawing.Color.White
        Me.txtData12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData12.Location = New System.Drawing.Point(889, 82)
        Me.txtData12.Name = "txtData12"
        Me.txtData12.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData12.OutBackColor = System.Drawing.Color.White
        Me.txtData12.Size = New System.Drawing.Size(69, 22)
        Me.txtData12.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(766, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 19)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "請求期間"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData11
        '
        Me.txtData11.BackColor = System.Drawing.Color.White
        Me.txtData11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData11.Location = New System.Drawing.Point(637, 85)
        Me.txtData11.Name = "txtData11"
        Me.txtData11.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData11.OutBackColor = System.Drawing.Color.White
        Me.txtData11.Size = New System.Drawing.Size(69, 22)
        Me.txtData11.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(514, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 19)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "ご利用者名"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData10
        '
        Me.txtData10.BackColor = System.Drawing.Color.White
        Me.txtData10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData10.Location = New System.Drawing.Point(384, 84)
        Me.txtData10.Name = "txtData10"
        Me.txtData10.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData10.OutBackColor = System.Drawing.Color.White
        Me.txtData10.Size = New System.Drawing.Size(69, 22)
        Me.txtData10.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(261, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 19)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "帳票タイトル"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData09
        '
        Me.txtData09.BackColor = System.Drawing.Color.White
        Me.txtData09.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData09.Location = New System.Drawing.Point(140, 82)
        Me.txtData09.Name = "txtData09"
        Me.txtData09.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData09.OutBackColor = System.Drawing.Color.White
        Me.txtData09.Size = New System.Drawing.Size(69, 22)
        Me.txtData09.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(17, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 19)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "送付先名"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData08
        '
        Me.txtData08.BackColor = System.Drawing.Color.White
        Me.txtData08.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData08.Location = New System.Drawing.Point(889, 54)
        Me.txtData08.Name = "txtData08"
        Me.txtData08.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData08.OutBackColor = System.Drawing.Color.White
        Me.txtData08.Size = New System.Drawing.Size(69, 22)
        Me.txtData08.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(766, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 19)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "送付先住所"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData07
        '
        Me.txtData07.BackColor = System.Drawing.Color.White
        Me.txtData07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData07.Location = New System.Drawing.Point(637, 56)
        Me.txtData07.Name = "txtData07"
        Me.txtData07.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData07.OutBackColor = System.Drawing.Color.White
        Me.txtData07.Size = New System.Drawing.Size(69, 22)
        Me.txtData07.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(514, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 19)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "送付先郵便番号"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData06
        '
        Me.txtData06.BackColor = System.Drawing.Color.White
        Me.txtData06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData06.Location = New System.Drawing.Point(384, 54)
        Me.txtData06.Name = "txtData06"
        Me.txtData06.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData06.OutBackColor = System.Drawing.Color.White
        Me.txtData06.Size = New System.Drawing.Size(69, 22)
        Me.txtData06.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(261, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 19)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "自院電話番号"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData05
        '
        Me.txtData05.BackColor = System.Drawing.Color.White
        Me.txtData05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData05.Location = New System.Drawing.Point(140, 54)
        Me.txtData05.Name = "txtData05"
        Me.txtData05.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData05.OutBackColor = System.Drawing.Color.White
        Me.txtData05.Size = New System.Drawing.Size(69, 22)
        Me.txtData05.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(17, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 19)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "自院名称"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData04
        '
        Me.txtData04.BackColor = System.Drawing.Color.White
        Me.txtData04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData04.Location = New System.Drawing.Point(889, 26)
        Me.txtData04.Name = "txtData04"
        Me.txtData04.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData04.OutBackColor = System.Drawing.Color.White
        Me.txtData04.Size = New System.Drawing.Size(69, 22)
        Me.txtData04.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(766, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 19)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "自院住所"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData03
        '
        Me.txtData03.BackColor = System.Drawing.Color.White
        Me.txtData03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData03.Location = New System.Drawing.Point(637, 26)
        Me.txtData03.Name = "txtData03"
        Me.txtData03.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData03.OutBackColor = System.Drawing.Color.White
        Me.txtData03.Size = New System.Drawing.Size(69, 22)
        Me.txtData03.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(514, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "自院郵便番号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData02
        '
        Me.txtData02.BackColor = System.Drawing.Color.White
        Me.txtData02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData02.Location = New System.Drawing.Point(384, 28)
        Me.txtData02.Name = "txtData02"
        Me.txtData02.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData02.OutBackColor = System.Drawing.Color.White
        Me.txtData02.Size = New System.Drawing.Size(69, 22)
        Me.txtData02.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(261, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "発行日"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtData01
        '
        Me.txtData01.BackColor = System.Drawing.Color.White
        Me.txtData01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtData01.Location = New System.Drawing.Point(140, 26)
        Me.txtData01.Name = "txtData01"
        Me.txtData01.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtData01.OutBackColor = System.Drawing.Color.White
        Me.txtData01.Size = New System.Drawing.Size(69, 22)
        Me.txtData01.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(17, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "欄外患者番号"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(992, 90)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(110, 43)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(992, 19)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(110, 43)
        Me.cmdSave.TabIndex = 7
        Me.cmdSave.Text = "保存(&S)"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdInitial
        '
        Me.cmdInitial.Location = New System.Drawing.Point(992, 185)
        Me.cmdInitial.Name = "cmdInitial"
        Me.cmdInitial.Size = New System.Drawing.Size(110, 43)
        Me.cmdInitial.TabIndex = 9
        Me.cmdInitial.Text = "初期化"
        Me.cmdInitial.UseVisualStyleBackColor = True
        '
        'frmPrintFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1110, 645)
        Me.Controls.Add(Me.cmdInitial)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintFormat"
        Me.Text = "印字位置設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
