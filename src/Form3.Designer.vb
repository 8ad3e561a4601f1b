<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.KoudouSyoken = New System.Windows.Forms.Label()
        Me.TokukatsuSyoken = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GakusyuSyoken = New System.Windows.Forms.Label()
        Me.KoudouText = New System.Windows.Forms.Label()
        Me.GakusyuText = New System.Windows.Forms.Label()
        Me.TokubetsuText = New System.Windows.Forms.Label()
        Me.SougouText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "所見欄のプレビューです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このとおりに表示されることを保証するものではありません。"
        '
        'CloseBtn
        '
        Me.CloseBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseBtn.Location = New System.Drawing.Point(431, 370)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(75, 23)
        Me.CloseBtn.TabIndex = 1
        Me.CloseBtn.Text = "閉じる"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'KoudouSyoken
        '
        Me.KoudouSyoken.AutoSize = True
        Me.KoudouSyoken.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KoudouSyoken.Location = New System.Drawing.Point(12, 62)
        Me.KoudouSyoken.Name = "KoudouSyoken"
        Me.KoudouSyoken.Size = New System.Drawing.Size(144, 16)
        Me.KoudouSyoken.TabIndex = 2
        Me.KoudouSyoken.Text = "行動のようす-所見"
        '
        'TokukatsuSyoken
        '
        Me.TokukatsuSyoken.AutoSize = True
        Me.TokukatsuSyoken.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TokukatsuSyoken.Location = New System.Drawing.Point(12, 221)
        Me.TokukatsuSyoken.Name = "TokukatsuSyoken"
        Me.TokukatsuSyoken.Size = New System.Drawing.Size(176, 16)
        Me.TokukatsuSyoken.TabIndex = 3
        Me.TokukatsuSyoken.Text = "特別活動のようす-所見"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(275, 245)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "総合的な学習の時間のようす"
        '
        'GakusyuSyoken
        '
        Me.GakusyuSyoken.AutoSize = True
        Me.GakusyuSyoken.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GakusyuSyoken.Location = New System.Drawing.Point(275, 62)
        Me.GakusyuSyoken.Name = "GakusyuSyoken"
        Me.GakusyuSyoken.Size = New System.Drawing.Size(144, 16)
        Me.GakusyuSyoken.TabIndex = 4
        Me.GakusyuSyoken.Text = "学習のようす-所見"
        '
        'KoudouText
        '
        Me.KoudouText.AutoSize = True
        Me.KoudouText.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KoudouText.Location = New System.Drawing.Point(12, 90)
        Me.KoudouText.Name = "KoudouText"
        Me.KoudouText.Size = New System.Drawing.Size(248, 16)
        Me.KoudouText.TabIndex = 6
        Me.KoudouText.Text = "所見所見所見所見所見所見所見所"
        '
        'GakusyuText
        '
        Me.GakusyuText.AutoSize = True
        Me.GakusyuText.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GakusyuText.Location = New System.Drawing.Point(275, 90)
        Me.GakusyuText.Name = "GakusyuText"
        Me.GakusyuText.Size = New System.Drawing.Size(40, 16)
        Me.GakusyuText.TabIndex = 7
        Me.GakusyuText.Text = "所見"
        '
        'TokubetsuText
        '
        Me.TokubetsuText.AutoSize = True
        Me.TokubetsuText.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TokubetsuText.Location = New System.Drawing.Point(12, 245)
        Me.TokubetsuText.Name = "TokubetsuText"
        Me.TokubetsuText.Size = New System.Drawing.Size(40, 16)
        Me.TokubetsuText.TabIndex = 8
        Me.TokubetsuText.Text = "所見"
        '
        'SougouText
        '
        Me.SougouText.AutoSize = True
        Me.SougouText.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SougouText.Location = New System.Drawing.Point(275, 270)
        Me.SougouText.Name = "SougouText"
        Me.SougouText.Size = New System.Drawing.Size(40, 16)
        Me.SougouText.TabIndex = 9
        Me.SougouText.Text = "所見"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(518, 405)
        Me.Controls.Add(Me.SougouText)
        Me.Controls.Add(Me.TokubetsuText)
        Me.Controls.Add(Me.GakusyuText)
        Me.Controls.Add(Me.KoudouText)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GakusyuSyoken)
        Me.Controls.Add(Me.TokukatsuSyoken)
        Me.Controls.Add(Me.KoudouSyoken)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form3"
        Me.Text = "Preview"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents KoudouSyoken As System.Windows.Forms.Label
    Friend WithEvents TokukatsuSyoken As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GakusyuSyoken As System.Windows.Forms.Label
    Friend WithEvents KoudouText As System.Windows.Forms.Label
    Friend WithEvents GakusyuText As System.Windows.Forms.Label
    Friend WithEvents TokubetsuText As System.Windows.Forms.Label
    Friend WithEvents SougouText As System.Windows.Forms.Label
End Class
