Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        '
        'Label210
        '
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(41, 12)
        Me.Label210.TabIndex = 36
        Me.Label210.Text = "責任感"
        '
        'Koug_NumKou_3
        '
        Me.Koug_NumKou_3.Location = New System.Drawing.Point(129, 72)
        Me.Koug_NumKou_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_3.Name = "Koug_NumKou_3"
        Me.Koug_NumKou_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_3.TabIndex = 35
        Me.Koug_NumKou_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_3
        '
        Me.Koug_ComKou_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_3.FormattingEnabled = True
        Me.Koug_ComKou_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_3.Location = New System.Drawing.Point(87, 71)
        Me.Koug_ComKou_3.Name = "Koug_ComKou_3"
        Me.Koug_ComKou_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_3.TabIndex = 34
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(8, 74)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(59, 12)
        Me.Label211.TabIndex = 33
        Me.Label211.Text = "自主・自立"
        '
        'Koug_NumKou_2
        '
        Me.Koug_NumKou_2.Location = New System.Drawing.Point(129, 46)
        Me.Koug_NumKou_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_2.Name = "Koug_NumKou_2"
        Me.Koug_NumKou_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_2.TabIndex = 32
        Me.Koug_NumKou_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_2
        '
        Me.Koug_ComKou_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_2.FormattingEnabled = True
        Me.Koug_ComKou_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_2.Location = New System.Drawing.Point(87, 45)
        Me.Koug_ComKou_2.Name = "Koug_ComKou_2"
        Me.Koug_ComKou_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_2.TabIndex = 31
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(8, 48)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(77, 12)
        Me.Label212.TabIndex = 30
        Me.Label212.Text = "健康体力向上"
        '
        'Koug_NumKou_1
        '
        Me.Koug_NumKou_1.Location = New System.Drawing.Point(129, 20)
        Me.Koug_NumKou_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_1.Name = "Koug_NumKou_1"
        Me.Koug_NumKou_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_1.TabIndex = 29
        Me.Koug_NumKou_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_1
        '
        Me.Koug_ComKou_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_1.FormattingEnabled = True
        Me.Koug_ComKou_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_1.Location = New System.Drawing.Point(87, 19)
        Me.Koug_ComKou_1.Name = "Koug_ComKou_1"
        Me.Koug_ComKou_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_1.TabIndex = 28
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(8, 22)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(77, 12)
        Me.Label213.TabIndex = 27
        Me.Label213.Text = "基本生活習慣"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label214)
        Me.GroupBox30.Controls.Add(Me.Koug_ComSan_1)
        Me.GroupBox30.Controls.Add(Me.Koug_NumSan_1)
        Me.GroupBox30.Controls.Add(Me.Label215)
        Me.GroupBox30.Controls.Add(Me.Koug_ComSan_2)
        Me.GroupBox30.Controls.Add(Me.Koug_NumSan_2)
        Me.GroupBox30.Controls.Add(Me.Label216)
        Me.GroupBox30.Controls.Add(Me.Koug_ComSan_3)
        Me.GroupBox30.Controls.Add(Me.Koug_NumSan_3)
        Me.GroupBox30.Controls.Add(Me.Label217)
        Me.GroupBox30.Controls.Add(Me.Koug_ComSan_4)
        Me.GroupBox30.Controls.Add(Me.Koug_NumSan_4)
        Me.GroupBox30.Location = New System.Drawing.Point(372, 173)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(183, 128)
        Me.GroupBox30.TabIndex = 14
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "算数"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(6, 21)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(77, 12)
        Me.Label214.TabIndex = 15
        Me.Label214.Text = "関心意欲態度"
        '
        'Koug_ComSan_1
        '
        Me.Koug_ComSan_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSan_1.FormattingEnabled = True
        Me.Koug_ComSan_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSan_1.Location = New System.Drawing.Point(85, 18)
        Me.Koug_ComSan_1.Name = "Koug_ComSan_1"
        Me.Koug_ComSan_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSan_1.TabIndex = 16
        '
        'Koug_NumSan_1
        '
        Me.Koug_NumSan_1.Location = New System.Drawing.Point(127, 19)
        Me.Koug_NumSan_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSan_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSan_1.Name = "Koug_NumSan_1"
        Me.Koug_NumSan_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSan_1.TabIndex = 17
        Me.Koug_NumSan_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(6, 47)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(74, 12)
        Me.Label215.TabIndex = 18
        Me.Label215.Text = "数学的考え方"
        '
        'Koug_ComSan_2
        '
        Me.Koug_ComSan_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSan_2.FormattingEnabled = True
        Me.Koug_ComSan_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSan_2.Location = New System.Drawing.Point(85, 44)
        Me.Koug_ComSan_2.Name = "Koug_ComSan_2"
        Me.Koug_ComSan_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSan_2.TabIndex = 19
        '
        'Koug_NumSan_2
        '
        Me.Koug_NumSan_2.Location = New System.Drawing.Point(127, 45)
        Me.Koug_NumSan_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSan_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSan_2.Name = "Koug_NumSan_2"
        Me.Koug_NumSan_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSan_2.TabIndex = 20
        Me.Koug_NumSan_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(6, 73)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(59, 12)
        Me.Label216.TabIndex = 21
        Me.Label216.Text = "表現・処理"
        '
        'Koug_ComSan_3
        '
        Me.Koug_ComSan_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSan_3.FormattingEnabled = True
        Me.Koug_ComSan_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSan_3.Location = New System.Drawing.Point(85, 70)
        Me.Koug_ComSan_3.Name = "Koug_ComSan_3"
        Me.Koug_ComSan_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSan_3.TabIndex = 22
        '
        'Koug_NumSan_3
        '
        Me.Koug_NumSan_3.Location = New System.Drawing.Point(127, 71)
        Me.Koug_NumSan_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSan_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSan_3.Name = "Koug_NumSan_3"
        Me.Koug_NumSan_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSan_3.TabIndex = 23
        Me.Koug_NumSan_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(6, 99)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(59, 12)
        Me.Label217.TabIndex = 24
        Me.Label217.Text = "知識・理解"
        '
        'Koug_ComSan_4
        '
        Me.Koug_ComSan_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSan_4.FormattingEnabled = True
        Me.Koug_ComSan_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSan_4.Location = New System.Drawing.Point(85, 96)
        Me.Koug_ComSan_4.Name = "Koug_ComSan_4"
        Me.Koug_ComSan_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSan_4.TabIndex = 25
        '
        'Koug_NumSan_4
        '
        Me.Koug_NumSan_4.Location = New System.Drawing.Point(127, 97)
        Me.Koug_NumSan_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSan_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSan_4.Name = "Koug_NumSan_4"
        Me.Koug_NumSan_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSan_4.TabIndex = 26
        Me.Koug_NumSan_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label218)
        Me.GroupBox31.Controls.Add(Me.Koug_ComKoku_1)
        Me.GroupBox31.Controls.Add(Me.Koug_NumKoku_1)
        Me.GroupBox31.Controls.Add(Me.Label219)
        Me.GroupBox31.Controls.Add(Me.Koug_ComKoku_2)
        Me.GroupBox31.Controls.Add(Me.Koug_NumKoku_2)
        Me.GroupBox31.Controls.Add(Me.Label220)
        Me.GroupBox31.Controls.Add(Me.Koug_ComKoku_3)
        Me.GroupBox31.Controls.Add(Me.Koug_NumKoku_3)
        Me.GroupBox31.Controls.Add(Me.Label221)
        Me.GroupBox31.Controls.Add(Me.Koug_ComKoku_4)
        Me.GroupBox31.Controls.Add(Me.Koug_NumKoku_4)
        Me.GroupBox31.Controls.Add(Me.Koug_NumKoku_5)
        Me.GroupBox31.Controls.Add(Me.Label222)
        Me.GroupBox31.Controls.Add(Me.Koug_ComKoku_5)
        Me.GroupBox31.Location = New System.Drawing.Point(372, 16)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(183, 151)
        Me.GroupBox31.TabIndex = 13
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "国語"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(6, 21)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(77, 12)
        Me.Label218.TabIndex = 15
        Me.Label218.Text = "関心意欲態度"
        '
        'Koug_ComKoku_1
        '
        Me.Koug_ComKoku_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKoku_1.FormattingEnabled = True
        Me.Koug_ComKoku_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKoku_1.Location = New System.Drawing.Point(85, 18)
        Me.Koug_ComKoku_1.Name = "Koug_ComKoku_1"
        Me.Koug_ComKoku_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKoku_1.TabIndex = 16
        '
        'Koug_NumKoku_1
        '
        Me.Koug_NumKoku_1.Location = New System.Drawing.Point(127, 19)
        Me.Koug_NumKoku_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKoku_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKoku_1.Name = "Koug_NumKoku_1"
        Me.Koug_NumKoku_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKoku_1.TabIndex = 17
        Me.Koug_NumKoku_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(6, 47)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(69, 12)
        Me.Label219.TabIndex = 18
        Me.Label219.Text = "話す聞く能力"
        '
        'Koug_ComKoku_2
        '
        Me.Koug_ComKoku_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKoku_2.FormattingEnabled = True
        Me.Koug_ComKoku_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKoku_2.Location = New System.Drawing.Point(85, 44)
        Me.Koug_ComKoku_2.Name = "Koug_ComKoku_2"
        Me.Koug_ComKoku_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKoku_2.TabIndex = 19
        '
        'Koug_NumKoku_2
        '
        Me.Koug_NumKoku_2.Location = New System.Drawing.Point(127, 45)
        Me.Koug_NumKoku_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKoku_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKoku_2.Name = "Koug_NumKoku_2"
        Me.Koug_NumKoku_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKoku_2.TabIndex = 20
        Me.Koug_NumKoku_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(6, 73)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(47, 12)
        Me.Label220.TabIndex = 21
        Me.Label220.Text = "書く能力"
        '
        'Koug_ComKoku_3
        '
        Me.Koug_ComKoku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKoku_3.FormattingEnabled = True
        Me.Koug_ComKoku_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKoku_3.Location = New System.Drawing.Point(85, 70)
        Me.Koug_ComKoku_3.Name = "Koug_ComKoku_3"
        Me.Koug_ComKoku_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKoku_3.TabIndex = 22
        '
        'Koug_NumKoku_3
        '
        Me.Koug_NumKoku_3.Location = New System.Drawing.Point(127, 71)
        Me.Koug_NumKoku_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKoku_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKoku_3.Name = "Koug_NumKoku_3"
        Me.Koug_NumKoku_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKoku_3.TabIndex = 23
        Me.Koug_NumKoku_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(6, 99)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(51, 12)
        Me.Label221.TabIndex = 24
        Me.Label221.Text = "読む能力"
        '
        'Koug_ComKoku_4
        '
        Me.Koug_ComKoku_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKoku_4.FormattingEnabled = True
        Me.Koug_ComKoku_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKoku_4.Location = New System.Drawing.Point(85, 96)
        Me.Koug_ComKoku_4.Name = "Koug_ComKoku_4"
        Me.Koug_ComKoku_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKoku_4.TabIndex = 25
        '
        'Koug_NumKoku_4
        '
        Me.Koug_NumKoku_4.Location = New System.Drawing.Point(127, 97)
        Me.Koug_NumKoku_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKoku_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKoku_4.Name = "Koug_NumKoku_4"
        Me.Koug_NumKoku_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKoku_4.TabIndex = 26
        Me.Koug_NumKoku_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumKoku_5
        '
        Me.Koug_NumKoku_5.Location = New System.Drawing.Point(127, 123)
        Me.Koug_NumKoku_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKoku_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKoku_5.Name = "Koug_NumKoku_5"
        Me.Koug_NumKoku_5.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKoku_5.TabIndex = 29
        Me.Koug_NumKoku_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(6, 125)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(77, 12)
        Me.Label222.TabIndex = 27
        Me.Label222.Text = "知識理解技能"
        '
        'Koug_ComKoku_5
        '
        Me.Koug_ComKoku_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKoku_5.FormattingEnabled = True
        Me.Koug_ComKoku_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKoku_5.Location = New System.Drawing.Point(85, 122)
        Me.Koug_ComKoku_5.Name = "Koug_ComKoku_5"
        Me.Koug_ComKoku_5.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKoku_5.TabIndex = 28
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Koug_NumToku_3)
        Me.GroupBox32.Controls.Add(Me.Koug_ComToku_3)
        Me.GroupBox32.Controls.Add(Me.Label223)
        Me.GroupBox32.Controls.Add(Me.Label224)
        Me.GroupBox32.Controls.Add(Me.Koug_ComToku_1)
        Me.GroupBox32.Controls.Add(Me.Koug_NumToku_4)
        Me.GroupBox32.Controls.Add(Me.Koug_NumToku_1)
        Me.GroupBox32.Controls.Add(Me.Koug_ComToku_4)
        Me.GroupBox32.Controls.Add(Me.Label225)
        Me.GroupBox32.Controls.Add(Me.Label226)
        Me.GroupBox32.Controls.Add(Me.Koug_ComToku_2)
        Me.GroupBox32.Controls.Add(Me.Koug_NumToku_2)
        Me.GroupBox32.Location = New System.Drawing.Point(12, 185)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(166, 116)
        Me.GroupBox32.TabIndex = 11
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "特別活動"
        '
        'Koug_NumToku_3
        '
        Me.Koug_NumToku_3.Location = New System.Drawing.Point(113, 65)
        Me.Koug_NumToku_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumToku_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumToku_3.Name = "Koug_NumToku_3"
        Me.Koug_NumToku_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumToku_3.TabIndex = 29
        Me.Koug_NumToku_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComToku_3
        '
        Me.Koug_ComToku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComToku_3.FormattingEnabled = True
        Me.Koug_ComToku_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComToku_3.Location = New System.Drawing.Point(71, 64)
        Me.Koug_ComToku_3.Name = "Koug_ComToku_3"
        Me.Koug_ComToku_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComToku_3.TabIndex = 28
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(10, 67)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(54, 12)
        Me.Label223.TabIndex = 27
        Me.Label223.Text = "クラブ活動"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(10, 15)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(53, 12)
        Me.Label224.TabIndex = 18
        Me.Label224.Text = "学級活動"
        '
        'Koug_ComToku_1
        '
        Me.Koug_ComToku_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComToku_1.FormattingEnabled = True
        Me.Koug_ComToku_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComToku_1.Location = New System.Drawing.Point(71, 12)
        Me.Koug_ComToku_1.Name = "Koug_ComToku_1"
        Me.Koug_ComToku_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComToku_1.TabIndex = 19
        '
        'Koug_NumToku_4
        '
        Me.Koug_NumToku_4.Location = New System.Drawing.Point(113, 91)
        Me.Koug_NumToku_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumToku_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumToku_4.Name = "Koug_NumToku_4"
        Me.Koug_NumToku_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumToku_4.TabIndex = 26
        Me.Koug_NumToku_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumToku_1
        '
        Me.Koug_NumToku_1.Location = New System.Drawing.Point(113, 13)
        Me.Koug_NumToku_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumToku_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumToku_1.Name = "Koug_NumToku_1"
        Me.Koug_NumToku_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumToku_1.TabIndex = 20
        Me.Koug_NumToku_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComToku_4
        '
        Me.Koug_ComToku_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComToku_4.FormattingEnabled = True
        Me.Koug_ComToku_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComToku_4.Location = New System.Drawing.Point(71, 90)
        Me.Koug_ComToku_4.Name = "Koug_ComToku_4"
        Me.Koug_ComToku_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComToku_4.TabIndex = 25
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(10, 41)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(41, 12)
        Me.Label225.TabIndex = 21
        Me.Label225.Text = "児童会"
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(10, 93)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(53, 12)
        Me.Label226.TabIndex = 24
        Me.Label226.Text = "学校行事"
        '
        'Koug_ComToku_2
        '
        Me.Koug_ComToku_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComToku_2.FormattingEnabled = True
        Me.Koug_ComToku_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComToku_2.Location = New System.Drawing.Point(71, 38)
        Me.Koug_ComToku_2.Name = "Koug_ComToku_2"
        Me.Koug_ComToku_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComToku_2.TabIndex = 22
        '
        'Koug_NumToku_2
        '
        Me.Koug_NumToku_2.Location = New System.Drawing.Point(113, 39)
        Me.Koug_NumToku_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumToku_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumToku_2.Name = "Koug_NumToku_2"
        Me.Koug_NumToku_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumToku_2.TabIndex = 23
        Me.Koug_NumToku_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Koug_NumKihon_6)
        Me.GroupBox33.Controls.Add(Me.Label227)
        Me.GroupBox33.Controls.Add(Me.Koug_ComKihon_1)
        Me.GroupBox33.Controls.Add(Me.Koug_NumKihon_1)
        Me.GroupBox33.Controls.Add(Me.Label228)
        Me.GroupBox33.Controls.Add(Me.Koug_ComKihon_2)
        Me.GroupBox33.Controls.Add(Me.Koug_NumKihon_2)
        Me.GroupBox33.Controls.Add(Me.Label229)
        Me.GroupBox33.Controls.Add(Me.Koug_ComKihon_3)
        Me.GroupBox33.Controls.Add(Me.Koug_NumKihon_3)
        Me.GroupBox33.Controls.Add(Me.Label230)
        Me.GroupBox33.Controls.Add(Me.Koug_ComKihon_6)
        Me.GroupBox33.Controls.Add(Me.Koug_ComKihon_4)
        Me.GroupBox33.Controls.Add(Me.Label231)
        Me.GroupBox33.Controls.Add(Me.Koug_NumKihon_4)
        Me.GroupBox33.Controls.Add(Me.Koug_NumKihon_5)
        Me.GroupBox33.Controls.Add(Me.Label232)
        Me.GroupBox33.Controls.Add(Me.Koug_ComKihon_5)
        Me.GroupBox33.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(166, 169)
        Me.GroupBox33.TabIndex = 10
    End Sub
End Class
