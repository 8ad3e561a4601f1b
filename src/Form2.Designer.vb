<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Tx_JyuM4 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuST4 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuM5 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuST5 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuM6 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuST6 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuM7 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuST7 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuM8 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuST8 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuM9 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuST9 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuS9 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuK9 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuS8 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuK8 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuS7 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuK7 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuS6 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuK6 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuS5 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuK5 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuS4 = New System.Windows.Forms.TextBox()
        Me.Tx_JyuK4 = New System.Windows.Forms.TextBox()
        Me.f2Lb_Man4 = New System.Windows.Forms.Label()
        Me.f2Lb_Man5 = New System.Windows.Forms.Label()
        Me.f2Lb_Man6 = New System.Windows.Forms.Label()
        Me.f2Lb_Man7 = New System.Windows.Forms.Label()
        Me.f2Lb_Man8 = New System.Windows.Forms.Label()
        Me.f2Lb_Man9 = New System.Windows.Forms.Label()
        Me.f2Lb_Jyu = New System.Windows.Forms.Label()
        Me.f2Lb_Syutei = New System.Windows.Forms.Label()
        Me.f2Lb_Kes = New System.Windows.Forms.Label()
        Me.f2Lb_Man = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Tx_JyuM4
        '
        Me.Tx_JyuM4.Location = New System.Drawing.Point(90, 37)
        Me.Tx_JyuM4.Name = "Tx_JyuM4"
        Me.Tx_JyuM4.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuM4.TabIndex = 0
        '
        'Tx_JyuST4
        '
        Me.Tx_JyuST4.Location = New System.Drawing.Point(90, 62)
        Me.Tx_JyuST4.Name = "Tx_JyuST4"
        Me.Tx_JyuST4.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuST4.TabIndex = 1
        '
        'Tx_JyuM5
        '
        Me.Tx_JyuM5.Location = New System.Drawing.Point(126, 37)
        Me.Tx_JyuM5.Name = "Tx_JyuM5"
        Me.Tx_JyuM5.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuM5.TabIndex = 4
        '
        'Tx_JyuST5
        '
        Me.Tx_JyuST5.Location = New System.Drawing.Point(126, 62)
        Me.Tx_JyuST5.Name = "Tx_JyuST5"
        Me.Tx_JyuST5.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuST5.TabIndex = 5
        '
        'Tx_JyuM6
        '
        Me.Tx_JyuM6.Location = New System.Drawing.Point(162, 37)
        Me.Tx_JyuM6.Name = "Tx_JyuM6"
        Me.Tx_JyuM6.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuM6.TabIndex = 8
        '
        'Tx_JyuST6
        '
        Me.Tx_JyuST6.Location = New System.Drawing.Point(162, 62)
        Me.Tx_JyuST6.Name = "Tx_JyuST6"
        Me.Tx_JyuST6.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuST6.TabIndex = 9
        '
        'Tx_JyuM7
        '
        Me.Tx_JyuM7.Location = New System.Drawing.Point(198, 37)
        Me.Tx_JyuM7.Name = "Tx_JyuM7"
        Me.Tx_JyuM7.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuM7.TabIndex = 12
        '
        'Tx_JyuST7
        '
        Me.Tx_JyuST7.Location = New System.Drawing.Point(198, 62)
        Me.Tx_JyuST7.Name = "Tx_JyuST7"
        Me.Tx_JyuST7.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuST7.TabIndex = 13
        '
        'Tx_JyuM8
        '
        Me.Tx_JyuM8.Location = New System.Drawing.Point(234, 37)
        Me.Tx_JyuM8.Name = "Tx_JyuM8"
        Me.Tx_JyuM8.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuM8.TabIndex = 16
        '
        'Tx_JyuST8
        '
        Me.Tx_JyuST8.Location = New System.Drawing.Point(234, 62)
        Me.Tx_JyuST8.Name = "Tx_JyuST8"
        Me.Tx_JyuST8.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuST8.TabIndex = 17
        '
        'Tx_JyuM9
        '
        Me.Tx_JyuM9.Location = New System.Drawing.Point(270, 37)
        Me.Tx_JyuM9.Name = "Tx_JyuM9"
        Me.Tx_JyuM9.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuM9.TabIndex = 20
        '
        'Tx_JyuST9
        '
        Me.Tx_JyuST9.Location = New System.Drawing.Point(270, 62)
        Me.Tx_JyuST9.Name = "Tx_JyuST9"
        Me.Tx_JyuST9.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuST9.TabIndex = 21
        '
        'Tx_JyuS9
        '
        Me.Tx_JyuS9.Location = New System.Drawing.Point(270, 112)
        Me.Tx_JyuS9.Name = "Tx_JyuS9"
        Me.Tx_JyuS9.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuS9.TabIndex = 23
        '
        'Tx_JyuK9
        '
        Me.Tx_JyuK9.Location = New System.Drawing.Point(270, 87)
        Me.Tx_JyuK9.Name = "Tx_JyuK9"
        Me.Tx_JyuK9.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuK9.TabIndex = 22
        '
        'Tx_JyuS8
        '
        Me.Tx_JyuS8.Location = New System.Drawing.Point(234, 112)
        Me.Tx_JyuS8.Name = "Tx_JyuS8"
        Me.Tx_JyuS8.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuS8.TabIndex = 19
        '
        'Tx_JyuK8
        '
        Me.Tx_JyuK8.Location = New System.Drawing.Point(234, 87)
        Me.Tx_JyuK8.Name = "Tx_JyuK8"
        Me.Tx_JyuK8.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuK8.TabIndex = 18
        '
        'Tx_JyuS7
        '
        Me.Tx_JyuS7.Location = New System.Drawing.Point(198, 112)
        Me.Tx_JyuS7.Name = "Tx_JyuS7"
        Me.Tx_JyuS7.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuS7.TabIndex = 15
        '
        'Tx_JyuK7
        '
        Me.Tx_JyuK7.Location = New System.Drawing.Point(198, 87)
        Me.Tx_JyuK7.Name = "Tx_JyuK7"
        Me.Tx_JyuK7.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuK7.TabIndex = 14
        '
        'Tx_JyuS6
        '
        Me.Tx_JyuS6.Location = New System.Drawing.Point(162, 112)
        Me.Tx_JyuS6.Name = "Tx_JyuS6"
        Me.Tx_JyuS6.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuS6.TabIndex = 11
        '
        'Tx_JyuK6
        '
        Me.Tx_JyuK6.Location = New System.Drawing.Point(162, 87)
        Me.Tx_JyuK6.Name = "Tx_JyuK6"
        Me.Tx_JyuK6.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuK6.TabIndex = 10
        '
        'Tx_JyuS5
        '
        Me.Tx_JyuS5.Location = New System.Drawing.Point(126, 112)
        Me.Tx_JyuS5.Name = "Tx_JyuS5"
        Me.Tx_JyuS5.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuS5.TabIndex = 7
        '
        'Tx_JyuK5
        '
        Me.Tx_JyuK5.Location = New System.Drawing.Point(126, 87)
        Me.Tx_JyuK5.Name = "Tx_JyuK5"
        Me.Tx_JyuK5.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuK5.TabIndex = 6
        '
        'Tx_JyuS4
        '
        Me.Tx_JyuS4.Location = New System.Drawing.Point(90, 112)
        Me.Tx_JyuS4.Name = "Tx_JyuS4"
        Me.Tx_JyuS4.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuS4.TabIndex = 3
        '
        'Tx_JyuK4
        '
        Me.Tx_JyuK4.Location = New System.Drawing.Point(90, 87)
        Me.Tx_JyuK4.Name = "Tx_JyuK4"
        Me.Tx_JyuK4.Size = New System.Drawing.Size(30, 19)
        Me.Tx_JyuK4.TabIndex = 2
        '
        'f2Lb_Man4
        '
        Me.f2Lb_Man4.AutoSize = True
        Me.f2Lb_Man4.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man4.Location = New System.Drawing.Point(94, 22)
        Me.f2Lb_Man4.Name = "f2Lb_Man4"
        Me.f2Lb_Man4.Size = New System.Drawing.Size(23, 12)
        Me.f2Lb_Man4.TabIndex = 24
        Me.f2Lb_Man4.Text = "4月"
        '
        'f2Lb_Man5
        '
        Me.f2Lb_Man5.AutoSize = True
        Me.f2Lb_Man5.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man5.Location = New System.Drawing.Point(130, 22)
        Me.f2Lb_Man5.Name = "f2Lb_Man5"
        Me.f2Lb_Man5.Size = New System.Drawing.Size(23, 12)
        Me.f2Lb_Man5.TabIndex = 25
        Me.f2Lb_Man5.Text = "5月"
        '
        'f2Lb_Man6
        '
        Me.f2Lb_Man6.AutoSize = True
        Me.f2Lb_Man6.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man6.Location = New System.Drawing.Point(166, 22)
        Me.f2Lb_Man6.Name = "f2Lb_Man6"
        Me.f2Lb_Man6.Size = New System.Drawing.Size(23, 12)
        Me.f2Lb_Man6.TabIndex = 26
        Me.f2Lb_Man6.Text = "6月"
        '
        'f2Lb_Man7
        '
        Me.f2Lb_Man7.AutoSize = True
        Me.f2Lb_Man7.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man7.Location = New System.Drawing.Point(202, 22)
        Me.f2Lb_Man7.Name = "f2Lb_Man7"
        Me.f2Lb_Man7.Size = New System.Drawing.Size(23, 12)
        Me.f2Lb_Man7.TabIndex = 27
        Me.f2Lb_Man7.Text = "7月"
        '
        'f2Lb_Man8
        '
        Me.f2Lb_Man8.AutoSize = True
        Me.f2Lb_Man8.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man8.Location = New System.Drawing.Point(238, 22)
        Me.f2Lb_Man8.Name = "f2Lb_Man8"
        Me.f2Lb_Man8.Size = New System.Drawing.Size(23, 12)
        Me.f2Lb_Man8.TabIndex = 28
        Me.f2Lb_Man8.Text = "8月"
        '
        'f2Lb_Man9
        '
        Me.f2Lb_Man9.AutoSize = True
        Me.f2Lb_Man9.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man9.Location = New System.Drawing.Point(274, 22)
        Me.f2Lb_Man9.Name = "f2Lb_Man9"
        Me.f2Lb_Man9.Size = New System.Drawing.Size(23, 12)
        Me.f2Lb_Man9.TabIndex = 29
        Me.f2Lb_Man9.Text = "9月"
        '
        'f2Lb_Jyu
        '
        Me.f2Lb_Jyu.AutoSize = True
        Me.f2Lb_Jyu.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Jyu.Location = New System.Drawing.Point(22, 40)
        Me.f2Lb_Jyu.Name = "f2Lb_Jyu"
        Me.f2Lb_Jyu.Size = New System.Drawing.Size(53, 12)
        Me.f2Lb_Jyu.TabIndex = 30
        Me.f2Lb_Jyu.Text = "授業日数"
        '
        'f2Lb_Syutei
        '
        Me.f2Lb_Syutei.AutoSize = True
        Me.f2Lb_Syutei.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Syutei.Location = New System.Drawing.Point(22, 65)
        Me.f2Lb_Syutei.Name = "f2Lb_Syutei"
        Me.f2Lb_Syutei.Size = New System.Drawing.Size(59, 12)
        Me.f2Lb_Syutei.TabIndex = 31
        Me.f2Lb_Syutei.Text = "出停・忌引"
        '
        'f2Lb_Kes
        '
        Me.f2Lb_Kes.AutoSize = True
        Me.f2Lb_Kes.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Kes.Location = New System.Drawing.Point(22, 90)
        Me.f2Lb_Kes.Name = "f2Lb_Kes"
        Me.f2Lb_Kes.Size = New System.Drawing.Size(53, 12)
        Me.f2Lb_Kes.TabIndex = 32
        Me.f2Lb_Kes.Text = "欠席日数"
        '
        'f2Lb_Man
        '
        Me.f2Lb_Man.AutoSize = True
        Me.f2Lb_Man.BackColor = System.Drawing.Color.Transparent
        Me.f2Lb_Man.Location = New System.Drawing.Point(22, 115)
        Me.f2Lb_Man.Name = "f2Lb_Man"
        Me.f2Lb_Man.Size = New System.Drawing.Size(53, 12)
        Me.f2Lb_Man.TabIndex = 33
        Me.f2Lb_Man.Text = "出席日数"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(189, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 23)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(248, 142)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 23)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImage = Global.成績評価アプリケーション.My.Resources.Resources.きれいな海
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(321, 177)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.f2Lb_Man)
        Me.Controls.Add(Me.f2Lb_Kes)
        Me.Controls.Add(Me.f2Lb_Syutei)
        Me.Controls.Add(Me.f2Lb_Jyu)
        Me.Controls.Add(Me.f2Lb_Man9)
        Me.Controls.Add(Me.f2Lb_Man8)
        Me.Controls.Add(Me.f2Lb_Man7)
        Me.Controls.Add(Me.f2Lb_Man6)
        Me.Controls.Add(Me.f2Lb_Man5)
        Me.Controls.Add(Me.f2Lb_Man4)
        Me.Controls.Add(Me.Tx_JyuS9)
        Me.Controls.Add(Me.Tx_JyuK9)
        Me.Controls.Add(Me.Tx_JyuS8)
        Me.Controls.Add(Me.Tx_JyuK8)
        Me.Controls.Add(Me.Tx_JyuS7)
        Me.Controls.Add(Me.Tx_JyuK7)
        Me.Controls.Add(Me.Tx_JyuS6)
        Me.Controls.Add(Me.Tx_JyuK6)
        Me.Controls.Add(Me.Tx_JyuS5)
        Me.Controls.Add(Me.Tx_JyuK5)
        Me.Controls.Add(Me.Tx_JyuS4)
        Me.Controls.Add(Me.Tx_JyuK4)
        Me.Controls.Add(Me.Tx_JyuST9)
        Me.Controls.Add(Me.Tx_JyuM9)
        Me.Controls.Add(Me.Tx_JyuST8)
        Me.Controls.Add(Me.Tx_JyuM8)
        Me.Controls.Add(Me.Tx_JyuST7)
        Me.Controls.Add(Me.Tx_JyuM7)
        Me.Controls.Add(Me.Tx_JyuST6)
        Me.Controls.Add(Me.Tx_JyuM6)
        Me.Controls.Add(Me.Tx_JyuST5)
        Me.Controls.Add(Me.Tx_JyuM5)
        Me.Controls.Add(Me.Tx_JyuST4)
        Me.Controls.Add(Me.Tx_JyuM4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.Text = "授業時数編集-かがやき前期低学年"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tx_JyuM4 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuST4 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuM5 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuST5 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuM6 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuST6 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuM7 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuST7 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuM8 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuST8 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuM9 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuST9 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuS9 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuK9 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuS8 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuK8 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuS7 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuK7 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuS6 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuK6 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuS5 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuK5 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuS4 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_JyuK4 As System.Windows.Forms.TextBox
    Friend WithEvents f2Lb_Man4 As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Man5 As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Man6 As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Man7 As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Man8 As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Man9 As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Jyu As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Syutei As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Kes As System.Windows.Forms.Label
    Friend WithEvents f2Lb_Man As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
