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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtJihi10 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtJihi9 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtJihi8 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtJihi7 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtJihi6 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtJihi5 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtJihi4 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtJihi3 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtJihi2 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtJihi1 = New WakoTextBoxEx.WakoTextBoxEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkTokumei = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtJihi10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtJihi9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtJihi8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtJihi7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtJihi6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtJihi5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtJihi4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtJihi3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtJihi2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtJihi1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(544, 221)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "保険外名称設定"
        '
        'txtJihi10
        '
        Me.txtJihi10.BackColor = System.Drawing.Color.White
        Me.txtJihi10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi10.Location = New System.Drawing.Point(338, 175)
        Me.txtJihi10.Name = "txtJihi10"
        Me.txtJihi10.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi10.OutBackColor = System.Drawing.Color.White
        Me.txtJihi10.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi10.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(275, 178)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 15)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "自費１０"
        '
        'txtJihi9
        '
        Me.txtJihi9.BackColor = System.Drawing.Color.White
        Me.txtJihi9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi9.Location = New System.Drawing.Point(79, 175)
        Me.txtJihi9.Name = "txtJihi9"
        Me.txtJihi9.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi9.OutBackColor = System.Drawing.Color.White
        Me.txtJihi9.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi9.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 178)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 15)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "自費　９"
        '
        'txtJihi8
        '
        Me.txtJihi8.BackColor = System.Drawing.Color.White
        Me.txtJihi8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi8.Location = New System.Drawing.Point(338, 138)
        Me.txtJihi8.Name = "txtJihi8"
        Me.txtJihi8.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi8.OutBackColor = System.Drawing.Color.White
        Me.txtJihi8.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi8.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(275, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 15)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "自費　８"
        '
        'txtJihi7
        '
        Me.txtJihi7.BackColor = System.Drawing.Color.White
        Me.txtJihi7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi7.Location = New System.Drawing.Point(79, 138)
        Me.txtJihi7.Name = "txtJihi7"
        Me.txtJihi7.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi7.OutBackColor = System.Drawing.Color.White
        Me.txtJihi7.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi7.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 141)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "自費　７"
        '
        'txtJihi6
        '
        Me.txtJihi6.BackColor = System.Drawing.Color.White
        Me.txtJihi6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi6.Location = New System.Drawing.Point(338, 101)
        Me.txtJihi6.Name = "txtJihi6"
        Me.txtJihi6.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi6.OutBackColor = System.Drawing.Color.White
        Me.txtJihi6.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi6.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(275, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "自費　６"
        '
        'txtJihi5
        '
        Me.txtJihi5.BackColor = System.Drawing.Color.White
        Me.txtJihi5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi5.Location = New System.Drawing.Point(79, 101)
        Me.txtJihi5.Name = "txtJihi5"
        Me.txtJihi5.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi5.OutBackColor = System.Drawing.Color.White
        Me.txtJihi5.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi5.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 15)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "自費　５"
        '
        'txtJihi4
        '
        Me.txtJihi4.BackColor = System.Drawing.Color.White
        Me.txtJihi4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi4.Location = New System.Drawing.Point(338, 63)
        Me.txtJihi4.Name = "txtJihi4"
        Me.txtJihi4.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi4.OutBackColor = System.Drawing.Color.White
        Me.txtJihi4.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi4.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(275, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "自費　４"
        '
        'txtJihi3
        '
        Me.txtJihi3.BackColor = System.Drawing.Color.White
        Me.txtJihi3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi3.Location = New System.Drawing.Point(79, 63)
        Me.txtJihi3.Name = "txtJihi3"
        Me.txtJihi3.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi3.OutBackColor = System.Drawing.Color.White
        Me.txtJihi3.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi3.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "自費　３"
        '
        'txtJihi2
        '
        Me.txtJihi2.BackColor = System.Drawing.Color.White
        Me.txtJihi2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi2.Location = New System.Drawing.Point(338, 26)
        Me.txtJihi2.Name = "txtJihi2"
        Me.txtJihi2.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi2.OutBackColor = System.Drawing.Color.White
        Me.txtJihi2.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(275, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "自費　２"
        '
        'txtJihi1
        '
        Me.txtJihi1.BackColor = System.Drawing.Color.White
        Me.txtJihi1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtJihi1.Location = New System.Drawing.Point(79, 26)
        Me.txtJihi1.Name = "txtJihi1"
        Me.txtJihi1.OnBackColor = System.Drawing.Color.LemonChiffon
        Me.txtJihi1.OutBackColor = System.Drawing.Color.White
        Me.txtJihi1.Size = New System.Drawing.Size(167, 22)
        Me.txtJihi1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "自費　１"
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(576, 23)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(95, 39)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "保存(&S)"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(576, 95)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 39)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkTokumei)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 243)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(544, 52)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "仕様設定"
        '
        'chkTokumei
        '
        Me.chkTokumei.AutoSize = True
        Me.chkTokumei.Location = New System.Drawing.Point(19, 27)
        Me.chkTokumei.Name = "chkTokumei"
        Me.chkTokumei.Size = New System.Drawing.Size(90, 19)
        Me.chkTokumei.TabIndex = 0
        Me.chkTokumei.Text = "匿名モード"
        Me.chkTokumei.UseVisualStyleBackColor = True
        '
        'frmOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 309)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOption"
        Me.Text = "オプション"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtJihi10 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtJihi9 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtJihi8 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJihi7 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtJihi6 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJihi5 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtJihi4 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJihi3 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJihi2 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJihi1 As WakoTextBoxEx.WakoTextBoxEx
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTokumei As System.Windows.Forms.CheckBox
End Class
