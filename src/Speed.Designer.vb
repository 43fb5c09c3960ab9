<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Speed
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Speed))
        Me.rpm = New System.Windows.Forms.TextBox()
        Me.f = New System.Windows.Forms.TextBox()
        Me.r = New System.Windows.Forms.TextBox()
        Me.tire = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.first = New System.Windows.Forms.RadioButton()
        Me.second = New System.Windows.Forms.RadioButton()
        Me.third = New System.Windows.Forms.RadioButton()
        Me.fourth = New System.Windows.Forms.RadioButton()
        Me.fifth = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.answer = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'rpm
        '
        Me.rpm.Location = New System.Drawing.Point(29, 33)
        Me.rpm.Margin = New System.Windows.Forms.Padding(10)
        Me.rpm.Name = "rpm"
        Me.rpm.Size = New System.Drawing.Size(66, 19)
        Me.rpm.TabIndex = 0
        Me.rpm.Text = "10000"
        '
        'f
        '
        Me.f.Location = New System.Drawing.Point(31, 93)
        Me.f.Margin = New System.Windows.Forms.Padding(10)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(20, 19)
        Me.f.TabIndex = 1
        Me.f.Text = "14"
        '
        'r
        '
        Me.r.Location = New System.Drawing.Point(76, 93)
        Me.r.Margin = New System.Windows.Forms.Padding(10)
        Me.r.Name = "r"
        Me.r.Size = New System.Drawing.Size(20, 19)
        Me.r.TabIndex = 2
        Me.r.Text = "45"
        '
        'tire
        '
        Me.tire.Location = New System.Drawing.Point(29, 139)
        Me.tire.Margin = New System.Windows.Forms.Padding(10)
        Me.tire.Name = "tire"
        Me.tire.Size = New System.Drawing.Size(55, 19)
        Me.tire.TabIndex = 3
        Me.tire.Text = "627"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(145, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 30)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Simulate!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'first
        '
        Me.first.AutoSize = True
        Me.first.Checked = True
        Me.first.Location = New System.Drawing.Point(145, 18)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(41, 16)
        Me.first.TabIndex = 7
        Me.first.TabStop = True
        Me.first.Text = "1速"
        Me.first.UseVisualStyleBackColor = True
        '
        'second
        '
        Me.second.AutoSize = True
        Me.second.Location = New System.Drawing.Point(145, 40)
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(41, 16)
        Me.second.TabIndex = 8
        Me.second.Text = "2速"
        Me.second.UseVisualStyleBackColor = True
        '
        'third
        '
        Me.third.AutoSize = True
        Me.third.Location = New System.Drawing.Point(145, 62)
        Me.third.Name = "third"
        Me.third.Size = New System.Drawing.Size(41, 16)
        Me.third.TabIndex = 9
        Me.third.Text = "3速"
        Me.third.UseVisualStyleBackColor = True
        '
        'fourth
        '
        Me.fourth.AutoSize = True
        Me.fourth.Location = New System.Drawing.Point(145, 84)
        Me.fourth.Name = "fourth"
        Me.fourth.Size = New System.Drawing.Size(41, 16)
        Me.fourth.TabIndex = 10
        Me.fourth.Text = "4速"
        Me.fourth.UseVisualStyleBackColor = True
        '
        'fifth
        '
        Me.fifth.AutoSize = True
        Me.fifth.Location = New System.Drawing.Point(145, 106)
        Me.fifth.Name = "fifth"
        Me.fifth.Size = New System.Drawing.Size(41, 16)
        Me.fifth.TabIndex = 11
        Me.fifth.Text = "5速"
        Me.fifth.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 12)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "回転数(rpm)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 63)
        Me.Label2.Margin = New System.Windows.Forms.Padding(10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "スプロケット丁数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(63, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "/"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 12)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "F"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(80, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 12)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "R"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(63, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 12)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "/"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(29, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 12)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "リアタイヤ外径(mm)"
        '
        'answer
        '
        Me.answer.BackColor = System.Drawing.SystemColors.Info
        Me.answer.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.answer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.answer.Location = New System.Drawing.Point(29, 168)
        Me.answer.Name = "answer"
        Me.answer.Size = New System.Drawing.Size(176, 33)
        Me.answer.TabIndex = 12
        Me.answer.Text = "速度(km/h)"
        Me.answer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(80, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 12)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Programmed by SampleAuthor"
        '
        'Speed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 224)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.answer)
        Me.Controls.Add(Me.fifth)
        Me.Controls.Add(Me.fourth)
        Me.Controls.Add(Me.third)
        Me.Controls.Add(Me.second)
        Me.Controls.Add(Me.first)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tire)
        Me.Controls.Add(Me.r)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.rpm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Speed"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EN125 Speed Simulator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rpm As System.Windows.Forms.TextBox
    Friend WithEvents f As System.Windows.Forms.TextBox
    Friend WithEvents r As System.Windows.Forms.TextBox
    Friend WithEvents tire As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents first As System.Windows.Forms.RadioButton
    Friend WithEvents second As System.Windows.Forms.RadioButton
    Friend WithEvents third As System.Windows.Forms.RadioButton
    Friend WithEvents fourth As System.Windows.Forms.RadioButton
    Friend WithEvents fifth As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents answer As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
