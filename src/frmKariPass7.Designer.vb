<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmKariPass7
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.cmdRegist = New System.Windows.Forms.Button()
        Me.cmdTrial = New System.Windows.Forms.Button()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.lnkMember = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'lblDays
        '
        Me.lblDays.Location = New System.Drawing.Point(12, 15)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(614, 40)
        Me.lblDays.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "パスワード"
        '
        'txtPass
        '
        Me.txtPass.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPass.Location = New System.Drawing.Point(100, 67)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(414, 22)
        Me.txtPass.TabIndex = 2
        '
        'cmdRegist
        '
        Me.cmdRegist.Location = New System.Drawing.Point(524, 62)
        Me.cmdRegist.Name = "cmdRegist"
        Me.cmdRegist.Size = New System.Drawing.Size(102, 32)
        Me.cmdRegist.TabIndex = 3
        Me.cmdRegist.Text = "登録(&R)"
        '
        'cmdTrial
        '
        Me.cmdTrial.Location = New System.Drawing.Point(412, 140)
        Me.cmdTrial.Name = "cmdTrial"
        Me.cmdTrial.Size = New System.Drawing.Size(102, 36)
        Me.cmdTrial.TabIndex = 5
        Me.cmdTrial.Text = "試用(&T)"
        '
        'cmdEnd
        '
        Me.cmdEnd.Location = New System.Drawing.Point(524, 140)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(102, 36)
        Me.cmdEnd.TabIndex = 6
        Me.cmdEnd.Text = "終了(&X)"
        '
        'lnkMember
        '
        Me.lnkMember.AutoSize = True
        Me.lnkMember.Location = New System.Drawing.Point(12, 108)
        Me.lnkMember.Name = "lnkMember"
        Me.lnkMember.TabIndex = 4
        Me.lnkMember.TabStop = True
        '
        'frmKariPass7
        '
        Me.AcceptButton = Me.cmdTrial
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 190)
        Me.Controls.Add(Me.lnkMember)
        Me.Controls.Add(Me.cmdEnd)
        Me.Controls.Add(Me.cmdTrial)
        Me.Controls.Add(Me.cmdRegist)
        Me.Controls.Add(Me.txtPass)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDays)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKariPass7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "試用・登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDays As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtPass As TextBox
    Friend WithEvents cmdRegist As Button
    Friend WithEvents cmdTrial As Button
    Friend WithEvents cmdEnd As Button
    Friend WithEvents lnkMember As LinkLabel
End Class
