Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label153
        '
        Me.Label153.Size = New System.Drawing.Size(53, 12)
        Me.Label153.TabIndex = 48
        Me.Label153.Text = "勤労奉仕"
        '
        'Chug_NumKou_7
        '
        Me.Chug_NumKou_7.Location = New System.Drawing.Point(129, 176)
        Me.Chug_NumKou_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_7.Name = "Chug_NumKou_7"
        Me.Chug_NumKou_7.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_7.TabIndex = 47
        Me.Chug_NumKou_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_7
        '
        Me.Chug_ComKou_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_7.FormattingEnabled = True
        Me.Chug_ComKou_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_7.Location = New System.Drawing.Point(87, 175)
        Me.Chug_ComKou_7.Name = "Chug_ComKou_7"
        Me.Chug_ComKou_7.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_7.TabIndex = 46
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(8, 178)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(53, 12)
        Me.Label154.TabIndex = 45
        Me.Label154.Text = "生命尊重"
        '
        'Chug_NumKou_6
        '
        Me.Chug_NumKou_6.Location = New System.Drawing.Point(129, 150)
        Me.Chug_NumKou_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_6.Name = "Chug_NumKou_6"
        Me.Chug_NumKou_6.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_6.TabIndex = 44
        Me.Chug_NumKou_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_6
        '
        Me.Chug_ComKou_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_6.FormattingEnabled = True
        Me.Chug_ComKou_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_6.Location = New System.Drawing.Point(87, 149)
        Me.Chug_ComKou_6.Name = "Chug_ComKou_6"
        Me.Chug_ComKou_6.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_6.TabIndex = 43
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(8, 152)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(45, 12)
        Me.Label155.TabIndex = 42
        Me.Label155.Text = "思いやり"
        '
        'Chug_NumKou_5
        '
        Me.Chug_NumKou_5.Location = New System.Drawing.Point(129, 124)
        Me.Chug_NumKou_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_5.Name = "Chug_NumKou_5"
        Me.Chug_NumKou_5.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_5.TabIndex = 41
        Me.Chug_NumKou_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_5
        '
        Me.Chug_ComKou_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_5.FormattingEnabled = True
        Me.Chug_ComKou_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_5.Location = New System.Drawing.Point(87, 123)
        Me.Chug_ComKou_5.Name = "Chug_ComKou_5"
        Me.Chug_ComKou_5.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_5.TabIndex = 40
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(8, 126)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(53, 12)
        Me.Label156.TabIndex = 39
        Me.Label156.Text = "創意工夫"
        '
        'Chug_NumKou_4
        '
        Me.Chug_NumKou_4.Location = New System.Drawing.Point(129, 98)
        Me.Chug_NumKou_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_4.Name = "Chug_NumKou_4"
        Me.Chug_NumKou_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_4.TabIndex = 38
        Me.Chug_NumKou_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_4
        '
        Me.Chug_ComKou_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_4.FormattingEnabled = True
        Me.Chug_ComKou_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_4.Location = New System.Drawing.Point(87, 97)
        Me.Chug_ComKou_4.Name = "Chug_ComKou_4"
        Me.Chug_ComKou_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_4.TabIndex = 37
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(8, 100)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(41, 12)
        Me.Label157.TabIndex = 36
        Me.Label157.Text = "責任感"
        '
        'Chug_NumKou_3
        '
        Me.Chug_NumKou_3.Location = New System.Drawing.Point(129, 72)
        Me.Chug_NumKou_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_3.Name = "Chug_NumKou_3"
        Me.Chug_NumKou_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_3.TabIndex = 35
        Me.Chug_NumKou_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_3
        '
        Me.Chug_ComKou_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_3.FormattingEnabled = True
        Me.Chug_ComKou_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_3.Location = New System.Drawing.Point(87, 71)
        Me.Chug_ComKou_3.Name = "Chug_ComKou_3"
        Me.Chug_ComKou_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_3.TabIndex = 34
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(8, 74)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(59, 12)
        Me.Label158.TabIndex = 33
        Me.Label158.Text = "自主・自立"
        '
        'Chug_NumKou_2
        '
        Me.Chug_NumKou_2.Location = New System.Drawing.Point(129, 46)
        Me.Chug_NumKou_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_2.Name = "Chug_NumKou_2"
        Me.Chug_NumKou_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_2.TabIndex = 32
        Me.Chug_NumKou_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_2
        '
        Me.Chug_ComKou_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_2.FormattingEnabled = True
        Me.Chug_ComKou_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_2.Location = New System.Drawing.Point(87, 45)
        Me.Chug_ComKou_2.Name = "Chug_ComKou_2"
        Me.Chug_ComKou_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_2.TabIndex = 31
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(8, 48)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(77, 12)
        Me.Label159.TabIndex = 30
        Me.Label159.Text = "健康体力向上"
        '
        'Chug_NumKou_1
        '
        Me.Chug_NumKou_1.Location = New System.Drawing.Point(129, 20)
        Me.Chug_NumKou_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKou_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKou_1.Name = "Chug_NumKou_1"
        Me.Chug_NumKou_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKou_1.TabIndex = 29
        Me.Chug_NumKou_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_1
        '
        Me.Chug_ComKou_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKou_1.FormattingEnabled = True
        Me.Chug_ComKou_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKou_1.Location = New System.Drawing.Point(87, 19)
        Me.Chug_ComKou_1.Name = "Chug_ComKou_1"
        Me.Chug_ComKou_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKou_1.TabIndex = 28
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(8, 22)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(77, 12)
        Me.Label160.TabIndex = 27
        Me.Label160.Text = "基本生活習慣"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label161)
        Me.GroupBox19.Controls.Add(Me.Chug_ComSan_1)
        Me.GroupBox19.Controls.Add(Me.Chug_NumSan_1)
        Me.GroupBox19.Controls.Add(Me.Label162)
        Me.GroupBox19.Controls.Add(Me.Chug_ComSan_2)
        Me.GroupBox19.Controls.Add(Me.Chug_NumSan_2)
        Me.GroupBox19.Controls.Add(Me.Label163)
        Me.GroupBox19.Controls.Add(Me.Chug_ComSan_3)
        Me.GroupBox19.Controls.Add(Me.Chug_NumSan_3)
        Me.GroupBox19.Controls.Add(Me.Label164)
        Me.GroupBox19.Controls.Add(Me.Chug_ComSan_4)
        Me.GroupBox19.Controls.Add(Me.Chug_NumSan_4)
        Me.GroupBox19.Location = New System.Drawing.Point(372, 173)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(183, 128)
        Me.GroupBox19.TabIndex = 9
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "算数"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 21)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(77, 12)
        Me.Label161.TabIndex = 15
        Me.Label161.Text = "関心意欲態度"
        '
        'Chug_ComSan_1
        '
        Me.Chug_ComSan_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSan_1.FormattingEnabled = True
        Me.Chug_ComSan_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSan_1.Location = New System.Drawing.Point(85, 18)
        Me.Chug_ComSan_1.Name = "Chug_ComSan_1"
        Me.Chug_ComSan_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSan_1.TabIndex = 16
        '
        'Chug_NumSan_1
        '
        Me.Chug_NumSan_1.Location = New System.Drawing.Point(127, 19)
        Me.Chug_NumSan_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSan_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSan_1.Name = "Chug_NumSan_1"
        Me.Chug_NumSan_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSan_1.TabIndex = 17
        Me.Chug_NumSan_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(6, 47)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(74, 12)
        Me.Label162.TabIndex = 18
        Me.Label162.Text = "数学的考え方"
        '
        'Chug_ComSan_2
        '
        Me.Chug_ComSan_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSan_2.FormattingEnabled = True
        Me.Chug_ComSan_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSan_2.Location = New System.Drawing.Point(85, 44)
        Me.Chug_ComSan_2.Name = "Chug_ComSan_2"
        Me.Chug_ComSan_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSan_2.TabIndex = 19
        '
        'Chug_NumSan_2
        '
        Me.Chug_NumSan_2.Location = New System.Drawing.Point(127, 45)
        Me.Chug_NumSan_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSan_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSan_2.Name = "Chug_NumSan_2"
        Me.Chug_NumSan_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSan_2.TabIndex = 20
        Me.Chug_NumSan_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(6, 73)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(59, 12)
        Me.Label163.TabIndex = 21
        Me.Label163.Text = "表現・処理"
        '
        'Chug_ComSan_3
        '
        Me.Chug_ComSan_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSan_3.FormattingEnabled = True
        Me.Chug_ComSan_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSan_3.Location = New System.Drawing.Point(85, 70)
        Me.Chug_ComSan_3.Name = "Chug_ComSan_3"
        Me.Chug_ComSan_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSan_3.TabIndex = 22
        '
        'Chug_NumSan_3
        '
        Me.Chug_NumSan_3.Location = New System.Drawing.Point(127, 71)
        Me.Chug_NumSan_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSan_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSan_3.Name = "Chug_NumSan_3"
        Me.Chug_NumSan_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSan_3.TabIndex = 23
        Me.Chug_NumSan_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(6, 99)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(59, 12)
        Me.Label164.TabIndex = 24
        Me.Label164.Text = "知識・理解"
        '
        'Chug_ComSan_4
        '
        Me.Chug_ComSan_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSan_4.FormattingEnabled = True
        Me.Chug_ComSan_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSan_4.Location = New System.Drawing.Point(85, 96)
        Me.Chug_ComSan_4.Name = "Chug_ComSan_4"
        Me.Chug_ComSan_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSan_4.TabIndex = 25
        '
        'Chug_NumSan_4
        '
        Me.Chug_NumSan_4.Location = New System.Drawing.Point(127, 97)
        Me.Chug_NumSan_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSan_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSan_4.Name = "Chug_NumSan_4"
        Me.Chug_NumSan_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSan_4.TabIndex = 26
        Me.Chug_NumSan_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label165)
        Me.GroupBox20.Controls.Add(Me.Chug_ComKoku_1)
        Me.GroupBox20.Controls.Add(Me.Chug_NumKoku_1)
        Me.GroupBox20.Controls.Add(Me.Label166)
        Me.GroupBox20.Controls.Add(Me.Chug_ComKoku_2)
        Me.GroupBox20.Controls.Add(Me.Chug_NumKoku_2)
        Me.GroupBox20.Controls.Add(Me.Label167)
        Me.GroupBox20.Controls.Add(Me.Chug_ComKoku_3)
        Me.GroupBox20.Controls.Add(Me.Chug_NumKoku_3)
        Me.GroupBox20.Controls.Add(Me.Label168)
        Me.GroupBox20.Controls.Add(Me.Chug_ComKoku_4)
        Me.GroupBox20.Controls.Add(Me.Chug_NumKoku_4)
        Me.GroupBox20.Controls.Add(Me.Chug_NumKoku_5)
        Me.GroupBox20.Controls.Add(Me.Label169)
        Me.GroupBox20.Controls.Add(Me.Chug_ComKoku_5)
        Me.GroupBox20.Location = New System.Drawing.Point(372, 16)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(183, 151)
        Me.GroupBox20.TabIndex = 8
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "国語"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(6, 21)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(77, 12)
        Me.Label165.TabIndex = 15
        Me.Label165.Text = "関心意欲態度"
        '
        'Chug_ComKoku_1
        '
        Me.Chug_ComKoku_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKoku_1.FormattingEnabled = True
        Me.Chug_ComKoku_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKoku_1.Location = New System.Drawing.Point(85, 18)
        Me.Chug_ComKoku_1.Name = "Chug_ComKoku_1"
        Me.Chug_ComKoku_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKoku_1.TabIndex = 16
        '
        'Chug_NumKoku_1
        '
        Me.Chug_NumKoku_1.Location = New System.Drawing.Point(127, 19)
        Me.Chug_NumKoku_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKoku_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKoku_1.Name = "Chug_NumKoku_1"
        Me.Chug_NumKoku_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKoku_1.TabIndex = 17
        Me.Chug_NumKoku_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(6, 47)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(69, 12)
        Me.Label166.TabIndex = 18
        Me.Label166.Text = "話す聞く能力"
        '
        'Chug_ComKoku_2
        '
        Me.Chug_ComKoku_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKoku_2.FormattingEnabled = True
        Me.Chug_ComKoku_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKoku_2.Location = New System.Drawing.Point(85, 44)
        Me.Chug_ComKoku_2.Name = "Chug_ComKoku_2"
        Me.Chug_ComKoku_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKoku_2.TabIndex = 19
        '
        'Chug_NumKoku_2
        '
        Me.Chug_NumKoku_2.Location = New System.Drawing.Point(127, 45)
        Me.Chug_NumKoku_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKoku_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKoku_2.Name = "Chug_NumKoku_2"
        Me.Chug_NumKoku_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKoku_2.TabIndex = 20
        Me.Chug_NumKoku_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(6, 73)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(47, 12)
        Me.Label167.TabIndex = 21
        Me.Label167.Text = "書く能力"
        '
        'Chug_ComKoku_3
        '
        Me.Chug_ComKoku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKoku_3.FormattingEnabled = True
        Me.Chug_ComKoku_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKoku_3.Location = New System.Drawing.Point(85, 70)
        Me.Chug_ComKoku_3.Name = "Chug_ComKoku_3"
        Me.Chug_ComKoku_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKoku_3.TabIndex = 22
        '
        'Chug_NumKoku_3
        '
        Me.Chug_NumKoku_3.Location = New System.Drawing.Point(127, 71)
        Me.Chug_NumKoku_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKoku_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKoku_3.Name = "Chug_NumKoku_3"
        Me.Chug_NumKoku_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKoku_3.TabIndex = 23
        Me.Chug_NumKoku_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(6, 99)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(51, 12)
        Me.Label168.TabIndex = 24
        Me.Label168.Text = "読む能力"
        '
        'Chug_ComKoku_4
        '
        Me.Chug_ComKoku_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKoku_4.FormattingEnabled = True
        Me.Chug_ComKoku_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKoku_4.Location = New System.Drawing.Point(85, 96)
        Me.Chug_ComKoku_4.Name = "Chug_ComKoku_4"
        Me.Chug_ComKoku_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKoku_4.TabIndex = 25
        '
        'Chug_NumKoku_4
        '
        Me.Chug_NumKoku_4.Location = New System.Drawing.Point(127, 97)
        Me.Chug_NumKoku_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKoku_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKoku_4.Name = "Chug_NumKoku_4"
        Me.Chug_NumKoku_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKoku_4.TabIndex = 26
        Me.Chug_NumKoku_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumKoku_5
        '
        Me.Chug_NumKoku_5.Location = New System.Drawing.Point(127, 123)
        Me.Chug_NumKoku_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKoku_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKoku_5.Name = "Chug_NumKoku_5"
        Me.Chug_NumKoku_5.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKoku_5.TabIndex = 29
        Me.Chug_NumKoku_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(6, 125)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(77, 12)
        Me.Label169.TabIndex = 27
        Me.Label169.Text = "知識理解技能"
        '
        'Chug_ComKoku_5
        '
        Me.Chug_ComKoku_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKoku_5.FormattingEnabled = True
        Me.Chug_ComKoku_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKoku_5.Location = New System.Drawing.Point(85, 122)
        Me.Chug_ComKoku_5.Name = "Chug_ComKoku_5"
        Me.Chug_ComKoku_5.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKoku_5.TabIndex = 28
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Chug_NumToku_3)
        Me.GroupBox21.Controls.Add(Me.Chug_ComToku_3)
        Me.GroupBox21.Controls.Add(Me.Label179)
        Me.GroupBox21.Controls.Add(Me.Label170)
        Me.GroupBox21.Controls.Add(Me.Chug_ComToku_1)
        Me.GroupBox21.Controls.Add(Me.Chug_NumToku_4)
        Me.GroupBox21.Controls.Add(Me.Chug_NumToku_1)
        Me.GroupBox21.Controls.Add(Me.Chug_ComToku_4)
        Me.GroupBox21.Controls.Add(Me.Label171)
        Me.GroupBox21.Controls.Add(Me.Label172)
        Me.GroupBox21.Controls.Add(Me.Chug_ComToku_2)
        Me.GroupBox21.Controls.Add(Me.Chug_NumToku_2)
        Me.GroupBox21.Location = New System.Drawing.Point(12, 185)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(166, 116)
        Me.GroupBox21.TabIndex = 6
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "特別活動"
        '
        'Chug_NumToku_3
        '
        Me.Chug_NumToku_3.Location = New System.Drawing.Point(113, 65)
        Me.Chug_NumToku_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumToku_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumToku_3.Name = "Chug_NumToku_3"
        Me.Chug_NumToku_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumToku_3.TabIndex = 29
        Me.Chug_NumToku_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComToku_3
        '
        Me.Chug_ComToku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComToku_3.FormattingEnabled = True
    End Sub

End Class
