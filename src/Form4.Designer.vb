<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.TxtBox_Sougou = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtBox_KouSyo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtBox_TokuSyo = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.KoudouMoji = New System.Windows.Forms.Label()
        Me.Btn_OK = New System.Windows.Forms.Button()
        Me.TokubetsuMoji = New System.Windows.Forms.Label()
        Me.SougouMoji = New System.Windows.Forms.Label()
        Me.KyoukaMoji = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtBox_KakuKyoSyo = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TxtBox_Sougou
        '
        Me.TxtBox_Sougou.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_Sougou.Location = New System.Drawing.Point(499, 74)
        Me.TxtBox_Sougou.MaxLength = 300
        Me.TxtBox_Sougou.Multiline = True
        Me.TxtBox_Sougou.Name = "TxtBox_Sougou"
        Me.TxtBox_Sougou.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_Sougou.Size = New System.Drawing.Size(230, 349)
        Me.TxtBox_Sougou.TabIndex = 8
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(496, 35)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(195, 15)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "総合的な学習の時間のようす"
        '
        'TxtBox_KouSyo
        '
        Me.TxtBox_KouSyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_KouSyo.Location = New System.Drawing.Point(12, 74)
        Me.TxtBox_KouSyo.MaxLength = 300
        Me.TxtBox_KouSyo.Multiline = True
        Me.TxtBox_KouSyo.Name = "TxtBox_KouSyo"
        Me.TxtBox_KouSyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_KouSyo.Size = New System.Drawing.Size(230, 349)
        Me.TxtBox_KouSyo.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "行動のようす-所見"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(253, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 30)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "特別活動のようす" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事実及び所見"
        '
        'TxtBox_TokuSyo
        '
        Me.TxtBox_TokuSyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_TokuSyo.Location = New System.Drawing.Point(256, 74)
        Me.TxtBox_TokuSyo.MaxLength = 300
        Me.TxtBox_TokuSyo.Multiline = True
        Me.TxtBox_TokuSyo.Name = "TxtBox_TokuSyo"
        Me.TxtBox_TokuSyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_TokuSyo.Size = New System.Drawing.Size(230, 349)
        Me.TxtBox_TokuSyo.TabIndex = 7
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(10, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(688, 15)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "↓成績表では、一行に14文字入ります。　最大入力可能文字数は、改行なしの場合です。"
        '
        'KoudouMoji
        '
        Me.KoudouMoji.AutoSize = True
        Me.KoudouMoji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KoudouMoji.Location = New System.Drawing.Point(9, 439)
        Me.KoudouMoji.Name = "KoudouMoji"
        Me.KoudouMoji.Size = New System.Drawing.Size(125, 15)
        Me.KoudouMoji.TabIndex = 9
        Me.KoudouMoji.Text = "↑文字数は　です。"
        '
        'Btn_OK
        '
        Me.Btn_OK.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_OK.Location = New System.Drawing.Point(867, 505)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(105, 45)
        Me.Btn_OK.TabIndex = 13
        Me.Btn_OK.Text = "入　力"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'TokubetsuMoji
        '
        Me.TokubetsuMoji.AutoSize = True
        Me.TokubetsuMoji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TokubetsuMoji.Location = New System.Drawing.Point(253, 439)
        Me.TokubetsuMoji.Name = "TokubetsuMoji"
        Me.TokubetsuMoji.Size = New System.Drawing.Size(125, 15)
        Me.TokubetsuMoji.TabIndex = 11
        Me.TokubetsuMoji.Text = "↑文字数は　です。"
        '
        'SougouMoji
        '
        Me.SougouMoji.AutoSize = True
        Me.SougouMoji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SougouMoji.Location = New System.Drawing.Point(496, 439)
        Me.SougouMoji.Name = "SougouMoji"
        Me.SougouMoji.Size = New System.Drawing.Size(125, 15)
        Me.SougouMoji.TabIndex = 12
        Me.SougouMoji.Text = "↑文字数は　です。"
        '
        'KyoukaMoji
        '
        Me.KyoukaMoji.AutoSize = True
        Me.KyoukaMoji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KyoukaMoji.Location = New System.Drawing.Point(739, 439)
        Me.KyoukaMoji.Name = "KyoukaMoji"
        Me.KyoukaMoji.Size = New System.Drawing.Size(125, 15)
        Me.KyoukaMoji.TabIndex = 16
        Me.KyoukaMoji.Text = "↑文字数は　です。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(739, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(177, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "各教科学習のようす-所見"
        '
        'TxtBox_KakuKyoSyo
        '
        Me.TxtBox_KakuKyoSyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_KakuKyoSyo.Location = New System.Drawing.Point(742, 74)
        Me.TxtBox_KakuKyoSyo.MaxLength = 300
        Me.TxtBox_KakuKyoSyo.Multiline = True
        Me.TxtBox_KakuKyoSyo.Name = "TxtBox_KakuKyoSyo"
        Me.TxtBox_KakuKyoSyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_KakuKyoSyo.Size = New System.Drawing.Size(230, 349)
        Me.TxtBox_KakuKyoSyo.TabIndex = 15
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.KyoukaMoji)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtBox_KakuKyoSyo)
        Me.Controls.Add(Me.TokubetsuMoji)
        Me.Controls.Add(Me.SougouMoji)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.KoudouMoji)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TxtBox_Sougou)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TxtBox_KouSyo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBox_TokuSyo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "所　見　欄　入　力"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtBox_Sougou As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtBox_KouSyo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtBox_TokuSyo As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents KoudouMoji As System.Windows.Forms.Label
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents TokubetsuMoji As System.Windows.Forms.Label
    Friend WithEvents SougouMoji As System.Windows.Forms.Label
    Friend WithEvents KyoukaMoji As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtBox_KakuKyoSyo As System.Windows.Forms.TextBox
End Class
