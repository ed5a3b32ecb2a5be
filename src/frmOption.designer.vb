<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOption
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdOrca = New System.Windows.Forms.Button()
        Me.cmbPrinter = New WakoComboBox7.WakoComboBox7()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFurikae = New WakoTextBox7.WakoTextBox7()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtKozaAnnai = New WakoTextBox7.WakoTextBox7()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtTel = New WakoTextBox7.WakoTextBox7()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtName = New WakoTextBox7.WakoTextBox7()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtAddress = New WakoTextBox7.WakoTextBox7()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtZip = New WakoTextBox7.WakoTextBox7()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtTitleSeikyu = New WakoTextBox7.WakoTextBox7()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtJihi10 = New WakoTextBox7.WakoTextBox7()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtJihi9 = New WakoTextBox7.WakoTextBox7()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtJihi8 = New WakoTextBox7.WakoTextBox7()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtJihi7 = New WakoTextBox7.WakoTextBox7()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtJihi6 = New WakoTextBox7.WakoTextBox7()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtJihi5 = New WakoTextBox7.WakoTextBox7()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtJihi4 = New WakoTextBox7.WakoTextBox7()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtJihi3 = New WakoTextBox7.WakoTextBox7()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtJihi2 = New WakoTextBox7.WakoTextBox7()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtJihi1 = New WakoTextBox7.WakoTextBox7()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdOrca)
        Me.GroupBox2.Controls.Add(Me.cmbPrinter)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtFurikae)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtKozaAnnai)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.txtTel)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.txtAddress)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.txtZip)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.txtTitleSeikyu)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(879, 278)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "請求書・領収書"
        '
        'cmdOrca
        '
        Me.cmdOrca.Location = New System.Drawing.Point(646, 10)
        Me.cmdOrca.Name = "cmdOrca"
        Me.cmdOrca.Size = New System.Drawing.Size(175, 35)
        Me.cmdOrca.TabIndex = 30
        Me.cmdOrca.Text = "ORCAから取得"
        Me.cmdOrca.UseVisualStyleBackColor = True
        Me.cmdOrca.Visible = False
        '
        'cmbPrinter
        '
        Me.cmbPrinter.BackColor = System.Drawing.Color.White
        Me.cmbPrinter.FormattingEnabled = True
        Me.cmbPrinter.Location = New System.Drawing.Point(124, 239)
        Me.cmbPrinter.Name = "cmbPrinter"
        Me.cmbPrinter.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.cmbPrinter.OutBackColor = System.Drawing.Color.White
        Me.cmbPrinter.Size = New System.Drawing.Size(527, 23)
        Me.cmbPrinter.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 242)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "プリンタ"
        '
        'txtFurikae
        '
        Me.txtFurikae.BackColor = System.Drawing.Color.White
        Me.txtFurikae.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFurikae.Location = New System.Drawing.Point(124, 195)
        Me.txtFurikae.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFurikae.Multiline = True
        Me.txtFurikae.Name = "txtFurikae"
        Me.txtFurikae.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtFurikae.OutBackColor = System.Drawing.Color.White
        Me.txtFurikae.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFurikae.Size = New System.Drawing.Size(741, 26)
        Me.txtFurikae.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 197)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "振替案内"
        '
        'txtKozaAnnai
        '
        Me.txtKozaAnnai.BackColor = System.Drawing.Color.White
        Me.txtKozaAnnai.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtKozaAnnai.Location = New System.Drawing.Point(124, 161)
        Me.txtKozaAnnai.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKozaAnnai.Multiline = True
        Me.txtKozaAnnai.Name = "txtKozaAnnai"
        Me.txtKozaAnnai.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtKozaAnnai.OutBackColor = System.Drawing.Color.White
        Me.txtKozaAnnai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtKozaAnnai.Size = New System.Drawing.Size(741, 26)
        Me.txtKozaAnnai.TabIndex = 25
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(28, 163)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 15)
        Me.Label54.TabIndex = 24
        Me.Label54.Text = "口座情報"
        '
        'txtTel
        '
        Me.txtTel.BackColor = System.Drawing.Color.White
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTel.Location = New System.Drawing.Point(124, 119)
        Me.txtTel.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtTel.OutBackColor = System.Drawing.Color.White
        Me.txtTel.Size = New System.Drawing.Size(197, 22)
        Me.txtTel.TabIndex = 23
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(27, 122)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(67, 15)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "電話番号"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.White
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtName.Location = New System.Drawing.Point(124, 89)
        Me.txtName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtName.Name = "txtName"
        Me.txtName.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtName.OutBackColor = System.Drawing.Color.White
        Me.txtName.Size = New System.Drawing.Size(437, 22)
        Me.txtName.TabIndex = 21
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(59, 93)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(37, 15)
        Me.Label52.TabIndex = 20
        Me.Label52.Text = "名称"
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.Color.White
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtAddress.Location = New System.Drawing.Point(327, 53)
        Me.txtAddress.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtAddress.OutBackColor = System.Drawing.Color.White
        Me.txtAddress.Size = New System.Drawing.Size(525, 22)
        Me.txtAddress.TabIndex = 19
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(282, 56)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 15)
        Me.Label51.TabIndex = 18
        Me.Label51.Text = "住所"
        '
        'txtZip
        '
        Me.txtZip.BackColor = System.Drawing.Color.White
        Me.txtZip.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtZip.Location = New System.Drawing.Point(125, 53)
        Me.txtZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtZip.OutBackColor = System.Drawing.Color.White
        Me.txtZip.Size = New System.Drawing.Size(117, 22)
        Me.txtZip.TabIndex = 17
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(28, 56)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 15)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "郵便番号"
        '
        'txtTitleSeikyu
        '
        Me.txtTitleSeikyu.BackColor = System.Drawing.Color.White
        Me.txtTitleSeikyu.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTitleSeikyu.Location = New System.Drawing.Point(125, 23)
        Me.txtTitleSeikyu.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTitleSeikyu.Name = "txtTitleSeikyu"
        Me.txtTitleSeikyu.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtTitleSeikyu.OutBackColor = System.Drawing.Color.White
        Me.txtTitleSeikyu.Size = New System.Drawing.Size(416, 22)
        Me.txtTitleSeikyu.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 27)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "帳票タイトル"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(910, 24)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(110, 43)
        Me.cmdSave.TabIndex = 5
        Me.cmdSave.Text = "保存(&S)"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(910, 95)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(110, 43)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtJihi10)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtJihi9)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtJihi8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtJihi7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtJihi6)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtJihi5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtJihi4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtJihi3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtJihi2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtJihi1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 298)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(879, 153)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "自費名称"
        '
        'txtJihi10
        '
        Me.txtJihi10.BackColor = System.Drawing.Color.White
        Me.txtJihi10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi10.Location = New System.Drawing.Point(63, 111)
        Me.txtJihi10.Name = "txtJihi10"
        Me.txtJihi10.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi10.OutBackColor = System.Drawing.Color.White
        Me.txtJihi10.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi10.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 15)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "自費10"
        '
        'txtJihi9
        '
        Me.txtJihi9.BackColor = System.Drawing.Color.White
        Me.txtJihi9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi9.Location = New System.Drawing.Point(657, 83)
        Me.txtJihi9.Name = "txtJihi9"
        Me.txtJihi9.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi9.OutBackColor = System.Drawing.Color.White
        Me.txtJihi9.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi9.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(602, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 15)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "自費9"
        '
        'txtJihi8
        '
        Me.txtJihi8.BackColor = System.Drawing.Color.White
        Me.txtJihi8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi8.Location = New System.Drawing.Point(355, 86)
        Me.txtJihi8.Name = "txtJihi8"
        Me.txtJihi8.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi8.OutBackColor = System.Drawing.Color.White
        Me.txtJihi8.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi8.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(300, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 15)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "自費8"
        '
        'txtJihi7
        '
        Me.txtJihi7.BackColor = System.Drawing.Color.White
        Me.txtJihi7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi7.Location = New System.Drawing.Point(62, 83)
        Me.txtJihi7.Name = "txtJihi7"
        Me.txtJihi7.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi7.OutBackColor = System.Drawing.Color.White
        Me.txtJihi7.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi7.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 15)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "自費7"
        '
        'txtJihi6
        '
        Me.txtJihi6.BackColor = System.Drawing.Color.White
        Me.txtJihi6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi6.Location = New System.Drawing.Point(657, 55)
        Me.txtJihi6.Name = "txtJihi6"
        Me.txtJihi6.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi6.OutBackColor = System.Drawing.Color.White
        Me.txtJihi6.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi6.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(602, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 15)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "自費6"
        '
        'txtJihi5
        '
        Me.txtJihi5.BackColor = System.Drawing.Color.White
        Me.txtJihi5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi5.Location = New System.Drawing.Point(355, 58)
        Me.txtJihi5.Name = "txtJihi5"
        Me.txtJihi5.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi5.OutBackColor = System.Drawing.Color.White
        Me.txtJihi5.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi5.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(300, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 15)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "自費5"
        '
        'txtJihi4
        '
        Me.txtJihi4.BackColor = System.Drawing.Color.White
        Me.txtJihi4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi4.Location = New System.Drawing.Point(62, 55)
        Me.txtJihi4.Name = "txtJihi4"
        Me.txtJihi4.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi4.OutBackColor = System.Drawing.Color.White
        Me.txtJihi4.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi4.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "自費4"
        '
        'txtJihi3
        '
        Me.txtJihi3.BackColor = System.Drawing.Color.White
        Me.txtJihi3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi3.Location = New System.Drawing.Point(657, 27)
        Me.txtJihi3.Name = "txtJihi3"
        Me.txtJihi3.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi3.OutBackColor = System.Drawing.Color.White
        Me.txtJihi3.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi3.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(602, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "自費3"
        '
        'txtJihi2
        '
        Me.txtJihi2.BackColor = System.Drawing.Color.White
        Me.txtJihi2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi2.Location = New System.Drawing.Point(355, 27)
        Me.txtJihi2.Name = "txtJihi2"
        Me.txtJihi2.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi2.OutBackColor = System.Drawing.Color.White
        Me.txtJihi2.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "自費2"
        '
        'txtJihi1
        '
        Me.txtJihi1.BackColor = System.Drawing.Color.White
        Me.txtJihi1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi1.Location = New System.Drawing.Point(63, 27)
        Me.txtJihi1.Name = "txtJihi1"
        Me.txtJihi1.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi1.OutBackColor = System.Drawing.Color.White
        Me.txtJihi1.Size = New System.Drawing.Size(186, 22)
        Me.txtJihi1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "自費1"
        '
        'frmOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1038, 458)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOption"
        Me.Text = "オプション"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbPrinter As WakoComboBox7.WakoComboBox7
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFurikae As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKozaAnnai As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtTel As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtName As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtZip As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtTitleSeikyu As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOrca As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtJihi10 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtJihi9 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtJihi8 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtJihi7 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtJihi6 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtJihi5 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtJihi4 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtJihi3 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJihi2 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJihi1 As WakoTextBox7.WakoTextBox7
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
