Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'GroupBox33
        '
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "基本情報"
        '
        'Koug_NumKihon_6
        '
        Me.Koug_NumKihon_6.Location = New System.Drawing.Point(113, 144)
        Me.Koug_NumKihon_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKihon_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKihon_6.Name = "Koug_NumKihon_6"
        Me.Koug_NumKihon_6.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKihon_6.TabIndex = 17
        Me.Koug_NumKihon_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(10, 16)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(29, 12)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "年度"
        '
        'Koug_ComKihon_1
        '
        Me.Koug_ComKihon_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKihon_1.FormattingEnabled = True
        Me.Koug_ComKihon_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKihon_1.Location = New System.Drawing.Point(71, 13)
        Me.Koug_ComKihon_1.Name = "Koug_ComKihon_1"
        Me.Koug_ComKihon_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKihon_1.TabIndex = 1
        '
        'Koug_NumKihon_1
        '
        Me.Koug_NumKihon_1.Location = New System.Drawing.Point(113, 14)
        Me.Koug_NumKihon_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKihon_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKihon_1.Name = "Koug_NumKihon_1"
        Me.Koug_NumKihon_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKihon_1.TabIndex = 2
        Me.Koug_NumKihon_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(10, 42)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(29, 12)
        Me.Label228.TabIndex = 3
        Me.Label228.Text = "学期"
        '
        'Koug_ComKihon_2
        '
        Me.Koug_ComKihon_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKihon_2.FormattingEnabled = True
        Me.Koug_ComKihon_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKihon_2.Location = New System.Drawing.Point(71, 39)
        Me.Koug_ComKihon_2.Name = "Koug_ComKihon_2"
        Me.Koug_ComKihon_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKihon_2.TabIndex = 4
        '
        'Koug_NumKihon_2
        '
        Me.Koug_NumKihon_2.Location = New System.Drawing.Point(113, 40)
        Me.Koug_NumKihon_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKihon_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKihon_2.Name = "Koug_NumKihon_2"
        Me.Koug_NumKihon_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKihon_2.TabIndex = 5
        Me.Koug_NumKihon_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(10, 68)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(29, 12)
        Me.Label229.TabIndex = 6
        Me.Label229.Text = "学年"
        '
        'Koug_ComKihon_3
        '
        Me.Koug_ComKihon_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKihon_3.FormattingEnabled = True
        Me.Koug_ComKihon_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKihon_3.Location = New System.Drawing.Point(71, 65)
        Me.Koug_ComKihon_3.Name = "Koug_ComKihon_3"
        Me.Koug_ComKihon_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKihon_3.TabIndex = 7
        '
        'Koug_NumKihon_3
        '
        Me.Koug_NumKihon_3.Location = New System.Drawing.Point(113, 66)
        Me.Koug_NumKihon_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKihon_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKihon_3.Name = "Koug_NumKihon_3"
        Me.Koug_NumKihon_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKihon_3.TabIndex = 8
        Me.Koug_NumKihon_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(10, 94)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(17, 12)
        Me.Label230.TabIndex = 9
        Me.Label230.Text = "組"
        '
        'Koug_ComKihon_6
        '
        Me.Koug_ComKihon_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKihon_6.FormattingEnabled = True
        Me.Koug_ComKihon_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKihon_6.Location = New System.Drawing.Point(71, 143)
        Me.Koug_ComKihon_6.Name = "Koug_ComKihon_6"
        Me.Koug_ComKihon_6.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKihon_6.TabIndex = 16
        '
        'Koug_ComKihon_4
        '
        Me.Koug_ComKihon_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKihon_4.FormattingEnabled = True
        Me.Koug_ComKihon_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKihon_4.Location = New System.Drawing.Point(71, 91)
        Me.Koug_ComKihon_4.Name = "Koug_ComKihon_4"
        Me.Koug_ComKihon_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKihon_4.TabIndex = 10
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(10, 146)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(29, 12)
        Me.Label231.TabIndex = 15
        Me.Label231.Text = "名前"
        '
        'Koug_NumKihon_4
        '
        Me.Koug_NumKihon_4.Location = New System.Drawing.Point(113, 92)
        Me.Koug_NumKihon_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKihon_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKihon_4.Name = "Koug_NumKihon_4"
        Me.Koug_NumKihon_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKihon_4.TabIndex = 11
        Me.Koug_NumKihon_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumKihon_5
        '
        Me.Koug_NumKihon_5.Location = New System.Drawing.Point(113, 118)
        Me.Koug_NumKihon_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKihon_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKihon_5.Name = "Koug_NumKihon_5"
        Me.Koug_NumKihon_5.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKihon_5.TabIndex = 14
        Me.Koug_NumKihon_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(10, 120)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(53, 12)
        Me.Label232.TabIndex = 12
        Me.Label232.Text = "出席番号"
        '
        'Koug_ComKihon_5
        '
        Me.Koug_ComKihon_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKihon_5.FormattingEnabled = True
        Me.Koug_ComKihon_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKihon_5.Location = New System.Drawing.Point(71, 117)
        Me.Koug_ComKihon_5.Name = "Koug_ComKihon_5"
        Me.Koug_ComKihon_5.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKihon_5.TabIndex = 13
        '
        'TabPage_RangeSet_Koug2
        '
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox34)
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox35)
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox36)
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox40)
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox37)
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox38)
        Me.TabPage_RangeSet_Koug2.Controls.Add(Me.GroupBox39)
        Me.TabPage_RangeSet_Koug2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Koug2.Name = "TabPage_RangeSet_Koug2"
        Me.TabPage_RangeSet_Koug2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_RangeSet_Koug2.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Koug2.TabIndex = 7
        Me.TabPage_RangeSet_Koug2.Text = "高学年用シート2"
        Me.TabPage_RangeSet_Koug2.UseVisualStyleBackColor = True
        '
        'TabPage_RangeSet_Koug3
        '
        Me.TabPage_RangeSet_Koug3.Controls.Add(Me.GroupBox44)
        Me.TabPage_RangeSet_Koug3.Controls.Add(Me.GroupBox43)
        Me.TabPage_RangeSet_Koug3.Controls.Add(Me.GroupBox42)
        Me.TabPage_RangeSet_Koug3.Controls.Add(Me.GroupBox41)
        Me.TabPage_RangeSet_Koug3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Koug3.Name = "TabPage_RangeSet_Koug3"
        Me.TabPage_RangeSet_Koug3.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Koug3.TabIndex = 8
        Me.TabPage_RangeSet_Koug3.Text = "高学年用シート3"
        Me.TabPage_RangeSet_Koug3.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(513, 418)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Button_Cancel.TabIndex = 4
        Me.Button_Cancel.Text = "キャンセル"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(432, 418)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(75, 23)
        Me.Button_OK.TabIndex = 3
        Me.Button_OK.Text = "設　定"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_SetDefolt
        '
        Me.Button_SetDefolt.Location = New System.Drawing.Point(12, 418)
        Me.Button_SetDefolt.Name = "Button_SetDefolt"
        Me.Button_SetDefolt.Size = New System.Drawing.Size(101, 23)
        Me.Button_SetDefolt.TabIndex = 2
        Me.Button_SetDefolt.Text = "規定値に戻す"
        Me.Button_SetDefolt.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(10, 9)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(563, 36)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "それぞれの個票シートのセル番号を入力してください。（シート3～43くらいまでの部分）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※シート1（P使用）とシート2（一覧表）は今の" & _
            "ところ変更できません。（一覧表は要望があれば対応するかもしれません。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※結合セルの場合は左上のセル番号を指定してください。"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label233)
        Me.GroupBox34.Controls.Add(Me.Koug_ComShoken_1)
        Me.GroupBox34.Controls.Add(Me.Koug_NumShoken_1)
        Me.GroupBox34.Controls.Add(Me.Label234)
        Me.GroupBox34.Controls.Add(Me.Koug_ComShoken_2)
        Me.GroupBox34.Controls.Add(Me.Koug_NumShoken_2)
        Me.GroupBox34.Controls.Add(Me.Label235)
        Me.GroupBox34.Controls.Add(Me.Label236)
        Me.GroupBox34.Controls.Add(Me.Koug_ComShoken_3)
        Me.GroupBox34.Controls.Add(Me.Koug_NumShoken_3)
        Me.GroupBox34.Controls.Add(Me.Koug_ComShoken_4)
        Me.GroupBox34.Controls.Add(Me.Koug_NumShoken_4)
        Me.GroupBox34.Location = New System.Drawing.Point(194, 245)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(365, 68)
        Me.GroupBox34.TabIndex = 11
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "所見"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(6, 16)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(65, 12)
        Me.Label233.TabIndex = 15
        Me.Label233.Text = "行動のようす"
        '
        'Koug_ComShoken_1
        '
        Me.Koug_ComShoken_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComShoken_1.FormattingEnabled = True
        Me.Koug_ComShoken_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComShoken_1.Location = New System.Drawing.Point(85, 13)
        Me.Koug_ComShoken_1.Name = "Koug_ComShoken_1"
        Me.Koug_ComShoken_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComShoken_1.TabIndex = 16
        '
        'Koug_NumShoken_1
        '
        Me.Koug_NumShoken_1.Location = New System.Drawing.Point(127, 14)
        Me.Koug_NumShoken_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumShoken_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumShoken_1.Name = "Koug_NumShoken_1"
        Me.Koug_NumShoken_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumShoken_1.TabIndex = 17
        Me.Koug_NumShoken_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(6, 42)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(53, 12)
        Me.Label234.TabIndex = 18
        Me.Label234.Text = "特別活動"
        '
        'Koug_ComShoken_2
        '
        Me.Koug_ComShoken_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComShoken_2.FormattingEnabled = True
        Me.Koug_ComShoken_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComShoken_2.Location = New System.Drawing.Point(85, 39)
        Me.Koug_ComShoken_2.Name = "Koug_ComShoken_2"
        Me.Koug_ComShoken_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComShoken_2.TabIndex = 19
        '
        'Koug_NumShoken_2
        '
        Me.Koug_NumShoken_2.Location = New System.Drawing.Point(127, 40)
        Me.Koug_NumShoken_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumShoken_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumShoken_2.Name = "Koug_NumShoken_2"
        Me.Koug_NumShoken_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumShoken_2.TabIndex = 20
        Me.Koug_NumShoken_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(191, 16)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(65, 12)
        Me.Label235.TabIndex = 21
        Me.Label235.Text = "総合のようす"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(191, 42)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(65, 12)
        Me.Label236.TabIndex = 21
        Me.Label236.Text = "学習のようす"
        '
        'Koug_ComShoken_3
        '
        Me.Koug_ComShoken_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComShoken_3.FormattingEnabled = True
        Me.Koug_ComShoken_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComShoken_3.Location = New System.Drawing.Point(270, 13)
        Me.Koug_ComShoken_3.Name = "Koug_ComShoken_3"
        Me.Koug_ComShoken_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComShoken_3.TabIndex = 22
        '
        'Koug_NumShoken_3
        '
        Me.Koug_NumShoken_3.Location = New System.Drawing.Point(312, 14)
        Me.Koug_NumShoken_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumShoken_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumShoken_3.Name = "Koug_NumShoken_3"
        Me.Koug_NumShoken_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumShoken_3.TabIndex = 23
        Me.Koug_NumShoken_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComShoken_4
        '
        Me.Koug_ComShoken_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComShoken_4.FormattingEnabled = True
        Me.Koug_ComShoken_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComShoken_4.Location = New System.Drawing.Point(270, 39)
        Me.Koug_ComShoken_4.Name = "Koug_ComShoken_4"
        Me.Koug_ComShoken_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComShoken_4.TabIndex = 22
        '
        'Koug_NumShoken_4
        '
        Me.Koug_NumShoken_4.Location = New System.Drawing.Point(312, 40)
        Me.Koug_NumShoken_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumShoken_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumShoken_4.Name = "Koug_NumShoken_4"
        Me.Koug_NumShoken_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumShoken_4.TabIndex = 23
        Me.Koug_NumShoken_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label237)
        Me.GroupBox35.Controls.Add(Me.Koug_ComTai_1)
        Me.GroupBox35.Controls.Add(Me.Koug_NumTai_1)
        Me.GroupBox35.Controls.Add(Me.Label238)
        Me.GroupBox35.Controls.Add(Me.Koug_ComTai_2)
        Me.GroupBox35.Controls.Add(Me.Koug_NumTai_2)
        Me.GroupBox35.Controls.Add(Me.Label239)
        Me.GroupBox35.Controls.Add(Me.Label240)
        Me.GroupBox35.Controls.Add(Me.Koug_ComTai_4)
        Me.GroupBox35.Controls.Add(Me.Koug_NumTai_4)
        Me.GroupBox35.Controls.Add(Me.Koug_ComTai_3)
        Me.GroupBox35.Controls.Add(Me.Koug_NumTai_3)
        Me.GroupBox35.Location = New System.Drawing.Point(379, 6)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox35.TabIndex = 8
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "体育"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(6, 15)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(77, 12)
        Me.Label237.TabIndex = 15
        Me.Label237.Text = "関心意欲態度"
        '
        'Koug_ComTai_1
        '
        Me.Koug_ComTai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComTai_1.FormattingEnabled = True
        Me.Koug_ComTai_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComTai_1.Location = New System.Drawing.Point(85, 12)
        Me.Koug_ComTai_1.Name = "Koug_ComTai_1"
        Me.Koug_ComTai_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComTai_1.TabIndex = 16
        '
        'Koug_NumTai_1
        '
        Me.Koug_NumTai_1.Location = New System.Drawing.Point(127, 13)
        Me.Koug_NumTai_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumTai_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumTai_1.Name = "Koug_NumTai_1"
        Me.Koug_NumTai_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumTai_1.TabIndex = 17
        Me.Koug_NumTai_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(6, 41)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(59, 12)
        Me.Label238.TabIndex = 18
        Me.Label238.Text = "思考・判断"
        '
        'Koug_ComTai_2
        '
        Me.Koug_ComTai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComTai_2.FormattingEnabled = True
        Me.Koug_ComTai_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComTai_2.Location = New System.Drawing.Point(85, 38)
        Me.Koug_ComTai_2.Name = "Koug_ComTai_2"
        Me.Koug_ComTai_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComTai_2.TabIndex = 19
        '
        'Koug_NumTai_2
        '
        Me.Koug_NumTai_2.Location = New System.Drawing.Point(127, 39)
        Me.Koug_NumTai_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumTai_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumTai_2.Name = "Koug_NumTai_2"
        Me.Koug_NumTai_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumTai_2.TabIndex = 20
        Me.Koug_NumTai_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(6, 93)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(59, 12)
        Me.Label239.TabIndex = 21
        Me.Label239.Text = "知識・理解"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(6, 67)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(63, 12)
        Me.Label240.TabIndex = 21
        Me.Label240.Text = "運動の技能"
        '
        'Koug_ComTai_4
        '
        Me.Koug_ComTai_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComTai_4.FormattingEnabled = True
        Me.Koug_ComTai_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComTai_4.Location = New System.Drawing.Point(85, 90)
        Me.Koug_ComTai_4.Name = "Koug_ComTai_4"
        Me.Koug_ComTai_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComTai_4.TabIndex = 22
        '
        'Koug_NumTai_4
        '
        Me.Koug_NumTai_4.Location = New System.Drawing.Point(127, 91)
        Me.Koug_NumTai_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumTai_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumTai_4.Name = "Koug_NumTai_4"
        Me.Koug_NumTai_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumTai_4.TabIndex = 23
        Me.Koug_NumTai_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComTai_3
        '
        Me.Koug_ComTai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComTai_3.FormattingEnabled = True
        Me.Koug_ComTai_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComTai_3.Location = New System.Drawing.Point(85, 64)
        Me.Koug_ComTai_3.Name = "Koug_ComTai_3"
        Me.Koug_ComTai_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComTai_3.TabIndex = 22
        '
        'Koug_NumTai_3
        '
        Me.Koug_NumTai_3.Location = New System.Drawing.Point(127, 65)
        Me.Koug_NumTai_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumTai_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumTai_3.Name = "Koug_NumTai_3"
        Me.Koug_NumTai_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumTai_3.TabIndex = 23
        Me.Koug_NumTai_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label241)
        Me.GroupBox36.Controls.Add(Me.Koug_ComOn_1)
        Me.GroupBox36.Controls.Add(Me.Koug_NumOn_1)
        Me.GroupBox36.Controls.Add(Me.Label242)
        Me.GroupBox36.Controls.Add(Me.Koug_ComOn_2)
        Me.GroupBox36.Controls.Add(Me.Koug_NumOn_2)
        Me.GroupBox36.Controls.Add(Me.Label243)
        Me.GroupBox36.Controls.Add(Me.Koug_ComOn_3)
        Me.GroupBox36.Controls.Add(Me.Koug_NumOn_3)
        Me.GroupBox36.Controls.Add(Me.Label244)
        Me.GroupBox36.Controls.Add(Me.Koug_ComOn_4)
        Me.GroupBox36.Controls.Add(Me.Koug_NumOn_4)
        Me.GroupBox36.Location = New System.Drawing.Point(194, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox36.TabIndex = 10
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "音楽"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(6, 15)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(77, 12)
        Me.Label241.TabIndex = 15
        Me.Label241.Text = "関心意欲態度"
        '
        'Koug_ComOn_1
        '
        Me.Koug_ComOn_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComOn_1.FormattingEnabled = True
        Me.Koug_ComOn_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComOn_1.Location = New System.Drawing.Point(85, 12)
        Me.Koug_ComOn_1.Name = "Koug_ComOn_1"
        Me.Koug_ComOn_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComOn_1.TabIndex = 16
        '
        'Koug_NumOn_1
        '
        Me.Koug_NumOn_1.Location = New System.Drawing.Point(127, 13)
        Me.Koug_NumOn_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumOn_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumOn_1.Name = "Koug_NumOn_1"
        Me.Koug_NumOn_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumOn_1.TabIndex = 17
        Me.Koug_NumOn_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(6, 41)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(77, 12)
        Me.Label242.TabIndex = 18
        Me.Label242.Text = "感受表現工夫"
        '
        'Koug_ComOn_2
        '
        Me.Koug_ComOn_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComOn_2.FormattingEnabled = True
    End Sub

End Class
