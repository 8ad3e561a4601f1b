Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Chug_ComToku_3
        '
        Me.Chug_ComToku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComToku_3.FormattingEnabled = True
        Me.Chug_ComToku_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComToku_3.Location = New System.Drawing.Point(71, 64)
        Me.Chug_ComToku_3.Name = "Chug_ComToku_3"
        Me.Chug_ComToku_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComToku_3.TabIndex = 28
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(10, 67)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(54, 12)
        Me.Label179.TabIndex = 27
        Me.Label179.Text = "クラブ活動"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(10, 15)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(53, 12)
        Me.Label170.TabIndex = 18
        Me.Label170.Text = "学級活動"
        '
        'Chug_ComToku_1
        '
        Me.Chug_ComToku_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComToku_1.FormattingEnabled = True
        Me.Chug_ComToku_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComToku_1.Location = New System.Drawing.Point(71, 12)
        Me.Chug_ComToku_1.Name = "Chug_ComToku_1"
        Me.Chug_ComToku_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComToku_1.TabIndex = 19
        '
        'Chug_NumToku_4
        '
        Me.Chug_NumToku_4.Location = New System.Drawing.Point(113, 91)
        Me.Chug_NumToku_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumToku_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumToku_4.Name = "Chug_NumToku_4"
        Me.Chug_NumToku_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumToku_4.TabIndex = 26
        Me.Chug_NumToku_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumToku_1
        '
        Me.Chug_NumToku_1.Location = New System.Drawing.Point(113, 13)
        Me.Chug_NumToku_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumToku_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumToku_1.Name = "Chug_NumToku_1"
        Me.Chug_NumToku_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumToku_1.TabIndex = 20
        Me.Chug_NumToku_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComToku_4
        '
        Me.Chug_ComToku_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComToku_4.FormattingEnabled = True
        Me.Chug_ComToku_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComToku_4.Location = New System.Drawing.Point(71, 90)
        Me.Chug_ComToku_4.Name = "Chug_ComToku_4"
        Me.Chug_ComToku_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComToku_4.TabIndex = 25
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(10, 41)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(41, 12)
        Me.Label171.TabIndex = 21
        Me.Label171.Text = "児童会"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(10, 93)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(53, 12)
        Me.Label172.TabIndex = 24
        Me.Label172.Text = "学校行事"
        '
        'Chug_ComToku_2
        '
        Me.Chug_ComToku_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComToku_2.FormattingEnabled = True
        Me.Chug_ComToku_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComToku_2.Location = New System.Drawing.Point(71, 38)
        Me.Chug_ComToku_2.Name = "Chug_ComToku_2"
        Me.Chug_ComToku_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComToku_2.TabIndex = 22
        '
        'Chug_NumToku_2
        '
        Me.Chug_NumToku_2.Location = New System.Drawing.Point(113, 39)
        Me.Chug_NumToku_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumToku_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumToku_2.Name = "Chug_NumToku_2"
        Me.Chug_NumToku_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumToku_2.TabIndex = 23
        Me.Chug_NumToku_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Chug_NumKihon_6)
        Me.GroupBox22.Controls.Add(Me.Label173)
        Me.GroupBox22.Controls.Add(Me.Chug_ComKihon_1)
        Me.GroupBox22.Controls.Add(Me.Chug_NumKihon_1)
        Me.GroupBox22.Controls.Add(Me.Label174)
        Me.GroupBox22.Controls.Add(Me.Chug_ComKihon_2)
        Me.GroupBox22.Controls.Add(Me.Chug_NumKihon_2)
        Me.GroupBox22.Controls.Add(Me.Label175)
        Me.GroupBox22.Controls.Add(Me.Chug_ComKihon_3)
        Me.GroupBox22.Controls.Add(Me.Chug_NumKihon_3)
        Me.GroupBox22.Controls.Add(Me.Label176)
        Me.GroupBox22.Controls.Add(Me.Chug_ComKihon_6)
        Me.GroupBox22.Controls.Add(Me.Chug_ComKihon_4)
        Me.GroupBox22.Controls.Add(Me.Label177)
        Me.GroupBox22.Controls.Add(Me.Chug_NumKihon_4)
        Me.GroupBox22.Controls.Add(Me.Chug_NumKihon_5)
        Me.GroupBox22.Controls.Add(Me.Label178)
        Me.GroupBox22.Controls.Add(Me.Chug_ComKihon_5)
        Me.GroupBox22.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(166, 169)
        Me.GroupBox22.TabIndex = 5
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "基本情報"
        '
        'Chug_NumKihon_6
        '
        Me.Chug_NumKihon_6.Location = New System.Drawing.Point(113, 144)
        Me.Chug_NumKihon_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKihon_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKihon_6.Name = "Chug_NumKihon_6"
        Me.Chug_NumKihon_6.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKihon_6.TabIndex = 17
        Me.Chug_NumKihon_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(10, 16)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(29, 12)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "年度"
        '
        'Chug_ComKihon_1
        '
        Me.Chug_ComKihon_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKihon_1.FormattingEnabled = True
        Me.Chug_ComKihon_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKihon_1.Location = New System.Drawing.Point(71, 13)
        Me.Chug_ComKihon_1.Name = "Chug_ComKihon_1"
        Me.Chug_ComKihon_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKihon_1.TabIndex = 1
        '
        'Chug_NumKihon_1
        '
        Me.Chug_NumKihon_1.Location = New System.Drawing.Point(113, 14)
        Me.Chug_NumKihon_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKihon_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKihon_1.Name = "Chug_NumKihon_1"
        Me.Chug_NumKihon_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKihon_1.TabIndex = 2
        Me.Chug_NumKihon_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(10, 42)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(29, 12)
        Me.Label174.TabIndex = 3
        Me.Label174.Text = "学期"
        '
        'Chug_ComKihon_2
        '
        Me.Chug_ComKihon_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKihon_2.FormattingEnabled = True
        Me.Chug_ComKihon_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKihon_2.Location = New System.Drawing.Point(71, 39)
        Me.Chug_ComKihon_2.Name = "Chug_ComKihon_2"
        Me.Chug_ComKihon_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKihon_2.TabIndex = 4
        '
        'Chug_NumKihon_2
        '
        Me.Chug_NumKihon_2.Location = New System.Drawing.Point(113, 40)
        Me.Chug_NumKihon_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKihon_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKihon_2.Name = "Chug_NumKihon_2"
        Me.Chug_NumKihon_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKihon_2.TabIndex = 5
        Me.Chug_NumKihon_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(10, 68)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(29, 12)
        Me.Label175.TabIndex = 6
        Me.Label175.Text = "学年"
        '
        'Chug_ComKihon_3
        '
        Me.Chug_ComKihon_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKihon_3.FormattingEnabled = True
        Me.Chug_ComKihon_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKihon_3.Location = New System.Drawing.Point(71, 65)
        Me.Chug_ComKihon_3.Name = "Chug_ComKihon_3"
        Me.Chug_ComKihon_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKihon_3.TabIndex = 7
        '
        'Chug_NumKihon_3
        '
        Me.Chug_NumKihon_3.Location = New System.Drawing.Point(113, 66)
        Me.Chug_NumKihon_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKihon_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKihon_3.Name = "Chug_NumKihon_3"
        Me.Chug_NumKihon_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKihon_3.TabIndex = 8
        Me.Chug_NumKihon_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(10, 94)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(17, 12)
        Me.Label176.TabIndex = 9
        Me.Label176.Text = "組"
        '
        'Chug_ComKihon_6
        '
        Me.Chug_ComKihon_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKihon_6.FormattingEnabled = True
        Me.Chug_ComKihon_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKihon_6.Location = New System.Drawing.Point(71, 143)
        Me.Chug_ComKihon_6.Name = "Chug_ComKihon_6"
        Me.Chug_ComKihon_6.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKihon_6.TabIndex = 16
        '
        'Chug_ComKihon_4
        '
        Me.Chug_ComKihon_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKihon_4.FormattingEnabled = True
        Me.Chug_ComKihon_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKihon_4.Location = New System.Drawing.Point(71, 91)
        Me.Chug_ComKihon_4.Name = "Chug_ComKihon_4"
        Me.Chug_ComKihon_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKihon_4.TabIndex = 10
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(10, 146)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(29, 12)
        Me.Label177.TabIndex = 15
        Me.Label177.Text = "名前"
        '
        'Chug_NumKihon_4
        '
        Me.Chug_NumKihon_4.Location = New System.Drawing.Point(113, 92)
        Me.Chug_NumKihon_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKihon_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKihon_4.Name = "Chug_NumKihon_4"
        Me.Chug_NumKihon_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKihon_4.TabIndex = 11
        Me.Chug_NumKihon_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumKihon_5
        '
        Me.Chug_NumKihon_5.Location = New System.Drawing.Point(113, 118)
        Me.Chug_NumKihon_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKihon_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKihon_5.Name = "Chug_NumKihon_5"
        Me.Chug_NumKihon_5.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumKihon_5.TabIndex = 14
        Me.Chug_NumKihon_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(10, 120)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(53, 12)
        Me.Label178.TabIndex = 12
        Me.Label178.Text = "出席番号"
        '
        'Chug_ComKihon_5
        '
        Me.Chug_ComKihon_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKihon_5.FormattingEnabled = True
        Me.Chug_ComKihon_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKihon_5.Location = New System.Drawing.Point(71, 117)
        Me.Chug_ComKihon_5.Name = "Chug_ComKihon_5"
        Me.Chug_ComKihon_5.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComKihon_5.TabIndex = 13
        '
        'TabPage_RangeSet_Chug2
        '
        Me.TabPage_RangeSet_Chug2.Controls.Add(Me.GroupBox23)
        Me.TabPage_RangeSet_Chug2.Controls.Add(Me.GroupBox24)
        Me.TabPage_RangeSet_Chug2.Controls.Add(Me.GroupBox25)
        Me.TabPage_RangeSet_Chug2.Controls.Add(Me.GroupBox26)
        Me.TabPage_RangeSet_Chug2.Controls.Add(Me.GroupBox28)
        Me.TabPage_RangeSet_Chug2.Controls.Add(Me.GroupBox27)
        Me.TabPage_RangeSet_Chug2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Chug2.Name = "TabPage_RangeSet_Chug2"
        Me.TabPage_RangeSet_Chug2.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Chug2.TabIndex = 5
        Me.TabPage_RangeSet_Chug2.Text = "中学年用シート2"
        Me.TabPage_RangeSet_Chug2.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label180)
        Me.GroupBox23.Controls.Add(Me.Chug_ComShoken_1)
        Me.GroupBox23.Controls.Add(Me.Chug_NumShoken_1)
        Me.GroupBox23.Controls.Add(Me.Label181)
        Me.GroupBox23.Controls.Add(Me.Chug_ComShoken_2)
        Me.GroupBox23.Controls.Add(Me.Chug_NumShoken_2)
        Me.GroupBox23.Controls.Add(Me.Label203)
        Me.GroupBox23.Controls.Add(Me.Label182)
        Me.GroupBox23.Controls.Add(Me.Chug_ComShoken_3)
        Me.GroupBox23.Controls.Add(Me.Chug_NumShoken_3)
        Me.GroupBox23.Controls.Add(Me.Chug_ComShoken_4)
        Me.GroupBox23.Controls.Add(Me.Chug_NumShoken_4)
        Me.GroupBox23.Location = New System.Drawing.Point(379, 163)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(180, 117)
        Me.GroupBox23.TabIndex = 5
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "所見"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(6, 15)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(65, 12)
        Me.Label180.TabIndex = 15
        Me.Label180.Text = "行動のようす"
        '
        'Chug_ComShoken_1
        '
        Me.Chug_ComShoken_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComShoken_1.FormattingEnabled = True
        Me.Chug_ComShoken_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComShoken_1.Location = New System.Drawing.Point(85, 12)
        Me.Chug_ComShoken_1.Name = "Chug_ComShoken_1"
        Me.Chug_ComShoken_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComShoken_1.TabIndex = 16
        '
        'Chug_NumShoken_1
        '
        Me.Chug_NumShoken_1.Location = New System.Drawing.Point(127, 13)
        Me.Chug_NumShoken_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumShoken_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumShoken_1.Name = "Chug_NumShoken_1"
        Me.Chug_NumShoken_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumShoken_1.TabIndex = 17
        Me.Chug_NumShoken_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(6, 41)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(53, 12)
        Me.Label181.TabIndex = 18
        Me.Label181.Text = "特別活動"
        '
        'Chug_ComShoken_2
        '
        Me.Chug_ComShoken_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComShoken_2.FormattingEnabled = True
        Me.Chug_ComShoken_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComShoken_2.Location = New System.Drawing.Point(85, 38)
        Me.Chug_ComShoken_2.Name = "Chug_ComShoken_2"
        Me.Chug_ComShoken_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComShoken_2.TabIndex = 19
        '
        'Chug_NumShoken_2
        '
        Me.Chug_NumShoken_2.Location = New System.Drawing.Point(127, 39)
        Me.Chug_NumShoken_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumShoken_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumShoken_2.Name = "Chug_NumShoken_2"
        Me.Chug_NumShoken_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumShoken_2.TabIndex = 20
        Me.Chug_NumShoken_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(6, 67)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(65, 12)
        Me.Label203.TabIndex = 21
        Me.Label203.Text = "総合のようす"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(6, 93)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(65, 12)
        Me.Label182.TabIndex = 21
        Me.Label182.Text = "学習のようす"
        '
        'Chug_ComShoken_3
        '
        Me.Chug_ComShoken_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComShoken_3.FormattingEnabled = True
        Me.Chug_ComShoken_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComShoken_3.Location = New System.Drawing.Point(85, 64)
        Me.Chug_ComShoken_3.Name = "Chug_ComShoken_3"
        Me.Chug_ComShoken_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComShoken_3.TabIndex = 22
        '
        'Chug_NumShoken_3
        '
        Me.Chug_NumShoken_3.Location = New System.Drawing.Point(127, 65)
        Me.Chug_NumShoken_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumShoken_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumShoken_3.Name = "Chug_NumShoken_3"
        Me.Chug_NumShoken_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumShoken_3.TabIndex = 23
        Me.Chug_NumShoken_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComShoken_4
        '
        Me.Chug_ComShoken_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComShoken_4.FormattingEnabled = True
        Me.Chug_ComShoken_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComShoken_4.Location = New System.Drawing.Point(85, 90)
        Me.Chug_ComShoken_4.Name = "Chug_ComShoken_4"
        Me.Chug_ComShoken_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComShoken_4.TabIndex = 22
        '
        'Chug_NumShoken_4
        '
        Me.Chug_NumShoken_4.Location = New System.Drawing.Point(127, 91)
        Me.Chug_NumShoken_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumShoken_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumShoken_4.Name = "Chug_NumShoken_4"
        Me.Chug_NumShoken_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumShoken_4.TabIndex = 23
        Me.Chug_NumShoken_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label183)
        Me.GroupBox24.Controls.Add(Me.Chug_ComTai_1)
        Me.GroupBox24.Controls.Add(Me.Chug_NumTai_1)
        Me.GroupBox24.Controls.Add(Me.Label184)
        Me.GroupBox24.Controls.Add(Me.Chug_ComTai_2)
        Me.GroupBox24.Controls.Add(Me.Chug_NumTai_2)
        Me.GroupBox24.Controls.Add(Me.Label198)
        Me.GroupBox24.Controls.Add(Me.Label185)
        Me.GroupBox24.Controls.Add(Me.Chug_ComTai_4)
        Me.GroupBox24.Controls.Add(Me.Chug_NumTai_4)
        Me.GroupBox24.Controls.Add(Me.Chug_ComTai_3)
        Me.GroupBox24.Controls.Add(Me.Chug_NumTai_3)
        Me.GroupBox24.Location = New System.Drawing.Point(194, 25)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "体育"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(6, 15)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(77, 12)
        Me.Label183.TabIndex = 15
        Me.Label183.Text = "関心意欲態度"
        '
        'Chug_ComTai_1
        '
        Me.Chug_ComTai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComTai_1.FormattingEnabled = True
        Me.Chug_ComTai_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComTai_1.Location = New System.Drawing.Point(85, 12)
        Me.Chug_ComTai_1.Name = "Chug_ComTai_1"
        Me.Chug_ComTai_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComTai_1.TabIndex = 16
        '
        'Chug_NumTai_1
        '
        Me.Chug_NumTai_1.Location = New System.Drawing.Point(127, 13)
        Me.Chug_NumTai_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumTai_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumTai_1.Name = "Chug_NumTai_1"
        Me.Chug_NumTai_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumTai_1.TabIndex = 17
        Me.Chug_NumTai_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(6, 41)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(59, 12)
        Me.Label184.TabIndex = 18
        Me.Label184.Text = "思考・判断"
        '
        'Chug_ComTai_2
        '
        Me.Chug_ComTai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComTai_2.FormattingEnabled = True
        Me.Chug_ComTai_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComTai_2.Location = New System.Drawing.Point(85, 38)
        Me.Chug_ComTai_2.Name = "Chug_ComTai_2"
        Me.Chug_ComTai_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComTai_2.TabIndex = 19
        '
        'Chug_NumTai_2
        '
        Me.Chug_NumTai_2.Location = New System.Drawing.Point(127, 39)
        Me.Chug_NumTai_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumTai_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumTai_2.Name = "Chug_NumTai_2"
        Me.Chug_NumTai_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumTai_2.TabIndex = 20
        Me.Chug_NumTai_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(6, 93)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(59, 12)
        Me.Label198.TabIndex = 21
        Me.Label198.Text = "知識・理解"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(6, 67)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(63, 12)
        Me.Label185.TabIndex = 21
        Me.Label185.Text = "運動の技能"
        '
        'Chug_ComTai_4
        '
        Me.Chug_ComTai_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComTai_4.FormattingEnabled = True
    End Sub
End Class
