<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MarginSET_Form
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Num_MarginT = New System.Windows.Forms.NumericUpDown()
        Me.Num_MarginB = New System.Windows.Forms.NumericUpDown()
        Me.Num_MarginR = New System.Windows.Forms.NumericUpDown()
        Me.Num_MarginL = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.Num_MarginT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_MarginB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_MarginR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_MarginL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "上端余白"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "下端余白"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(141, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "右端余白"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(141, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "左端余白"
        '
        'Num_MarginT
        '
        Me.Num_MarginT.Location = New System.Drawing.Point(72, 22)
        Me.Num_MarginT.Name = "Num_MarginT"
        Me.Num_MarginT.Size = New System.Drawing.Size(31, 19)
        Me.Num_MarginT.TabIndex = 4
        Me.Num_MarginT.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Num_MarginB
        '
        Me.Num_MarginB.Location = New System.Drawing.Point(72, 74)
        Me.Num_MarginB.Name = "Num_MarginB"
        Me.Num_MarginB.Size = New System.Drawing.Size(31, 19)
        Me.Num_MarginB.TabIndex = 5
        Me.Num_MarginB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Num_MarginR
        '
        Me.Num_MarginR.Location = New System.Drawing.Point(200, 22)
        Me.Num_MarginR.Name = "Num_MarginR"
        Me.Num_MarginR.Size = New System.Drawing.Size(31, 19)
        Me.Num_MarginR.TabIndex = 6
        Me.Num_MarginR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Num_MarginL
        '
        Me.Num_MarginL.Location = New System.Drawing.Point(200, 74)
        Me.Num_MarginL.Name = "Num_MarginL"
        Me.Num_MarginL.Size = New System.Drawing.Size(31, 19)
        Me.Num_MarginL.TabIndex = 7
        Me.Num_MarginL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(182, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "設　定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(109, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "cm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(109, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "cm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(237, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 12)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "cm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(237, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 12)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "cm"
        '
        'MarginSET_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 128)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Num_MarginL)
        Me.Controls.Add(Me.Num_MarginR)
        Me.Controls.Add(Me.Num_MarginB)
        Me.Controls.Add(Me.Num_MarginT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "MarginSET_Form"
        Me.Text = "余白設定"
        CType(Me.Num_MarginT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_MarginB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_MarginR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_MarginL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Num_MarginT As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_MarginB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_MarginR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_MarginL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
