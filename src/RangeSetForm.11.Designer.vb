Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'Chug_ComTai_4
        '
        Me.Chug_ComTai_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComTai_4.Location = New System.Drawing.Point(85, 90)
        Me.Chug_ComTai_4.Name = "Chug_ComTai_4"
        Me.Chug_ComTai_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComTai_4.TabIndex = 22
        '
        'Chug_NumTai_4
        '
        Me.Chug_NumTai_4.Location = New System.Drawing.Point(127, 91)
        Me.Chug_NumTai_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumTai_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumTai_4.Name = "Chug_NumTai_4"
        Me.Chug_NumTai_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumTai_4.TabIndex = 23
        Me.Chug_NumTai_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComTai_3
        '
        Me.Chug_ComTai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComTai_3.FormattingEnabled = True
        Me.Chug_ComTai_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComTai_3.Location = New System.Drawing.Point(85, 64)
        Me.Chug_ComTai_3.Name = "Chug_ComTai_3"
        Me.Chug_ComTai_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComTai_3.TabIndex = 22
        '
        'Chug_NumTai_3
        '
        Me.Chug_NumTai_3.Location = New System.Drawing.Point(127, 65)
        Me.Chug_NumTai_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumTai_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumTai_3.Name = "Chug_NumTai_3"
        Me.Chug_NumTai_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumTai_3.TabIndex = 23
        Me.Chug_NumTai_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label186)
        Me.GroupBox25.Controls.Add(Me.Chug_ComOn_1)
        Me.GroupBox25.Controls.Add(Me.Chug_NumOn_1)
        Me.GroupBox25.Controls.Add(Me.Label187)
        Me.GroupBox25.Controls.Add(Me.Chug_ComOn_2)
        Me.GroupBox25.Controls.Add(Me.Chug_NumOn_2)
        Me.GroupBox25.Controls.Add(Me.Label188)
        Me.GroupBox25.Controls.Add(Me.Chug_ComOn_3)
        Me.GroupBox25.Controls.Add(Me.Chug_NumOn_3)
        Me.GroupBox25.Controls.Add(Me.Label189)
        Me.GroupBox25.Controls.Add(Me.Chug_ComOn_4)
        Me.GroupBox25.Controls.Add(Me.Chug_NumOn_4)
        Me.GroupBox25.Location = New System.Drawing.Point(379, 25)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox25.TabIndex = 4
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "音楽"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(6, 15)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(77, 12)
        Me.Label186.TabIndex = 15
        Me.Label186.Text = "関心意欲態度"
        '
        'Chug_ComOn_1
        '
        Me.Chug_ComOn_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComOn_1.FormattingEnabled = True
        Me.Chug_ComOn_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComOn_1.Location = New System.Drawing.Point(85, 12)
        Me.Chug_ComOn_1.Name = "Chug_ComOn_1"
        Me.Chug_ComOn_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComOn_1.TabIndex = 16
        '
        'Chug_NumOn_1
        '
        Me.Chug_NumOn_1.Location = New System.Drawing.Point(127, 13)
        Me.Chug_NumOn_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumOn_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumOn_1.Name = "Chug_NumOn_1"
        Me.Chug_NumOn_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumOn_1.TabIndex = 17
        Me.Chug_NumOn_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(6, 41)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(77, 12)
        Me.Label187.TabIndex = 18
        Me.Label187.Text = "感受表現工夫"
        '
        'Chug_ComOn_2
        '
        Me.Chug_ComOn_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComOn_2.FormattingEnabled = True
        Me.Chug_ComOn_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComOn_2.Location = New System.Drawing.Point(85, 38)
        Me.Chug_ComOn_2.Name = "Chug_ComOn_2"
        Me.Chug_ComOn_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComOn_2.TabIndex = 19
        '
        'Chug_NumOn_2
        '
        Me.Chug_NumOn_2.Location = New System.Drawing.Point(127, 39)
        Me.Chug_NumOn_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumOn_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumOn_2.Name = "Chug_NumOn_2"
        Me.Chug_NumOn_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumOn_2.TabIndex = 20
        Me.Chug_NumOn_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(6, 67)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(63, 12)
        Me.Label188.TabIndex = 21
        Me.Label188.Text = "表現の技能"
        '
        'Chug_ComOn_3
        '
        Me.Chug_ComOn_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComOn_3.FormattingEnabled = True
        Me.Chug_ComOn_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComOn_3.Location = New System.Drawing.Point(85, 64)
        Me.Chug_ComOn_3.Name = "Chug_ComOn_3"
        Me.Chug_ComOn_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComOn_3.TabIndex = 22
        '
        'Chug_NumOn_3
        '
        Me.Chug_NumOn_3.Location = New System.Drawing.Point(127, 65)
        Me.Chug_NumOn_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumOn_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumOn_3.Name = "Chug_NumOn_3"
        Me.Chug_NumOn_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumOn_3.TabIndex = 23
        Me.Chug_NumOn_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(6, 93)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(63, 12)
        Me.Label189.TabIndex = 24
        Me.Label189.Text = "鑑賞の能力"
        '
        'Chug_ComOn_4
        '
        Me.Chug_ComOn_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComOn_4.FormattingEnabled = True
        Me.Chug_ComOn_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComOn_4.Location = New System.Drawing.Point(85, 90)
        Me.Chug_ComOn_4.Name = "Chug_ComOn_4"
        Me.Chug_ComOn_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComOn_4.TabIndex = 25
        '
        'Chug_NumOn_4
        '
        Me.Chug_NumOn_4.Location = New System.Drawing.Point(127, 91)
        Me.Chug_NumOn_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumOn_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumOn_4.Name = "Chug_NumOn_4"
        Me.Chug_NumOn_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumOn_4.TabIndex = 26
        Me.Chug_NumOn_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label190)
        Me.GroupBox26.Controls.Add(Me.Chug_ComZu_1)
        Me.GroupBox26.Controls.Add(Me.Chug_NumZu_1)
        Me.GroupBox26.Controls.Add(Me.Label191)
        Me.GroupBox26.Controls.Add(Me.Chug_ComZu_2)
        Me.GroupBox26.Controls.Add(Me.Chug_NumZu_2)
        Me.GroupBox26.Controls.Add(Me.Label192)
        Me.GroupBox26.Controls.Add(Me.Chug_ComZu_3)
        Me.GroupBox26.Controls.Add(Me.Chug_NumZu_3)
        Me.GroupBox26.Controls.Add(Me.Label193)
        Me.GroupBox26.Controls.Add(Me.Chug_ComZu_4)
        Me.GroupBox26.Controls.Add(Me.Chug_NumZu_4)
        Me.GroupBox26.Location = New System.Drawing.Point(194, 163)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox26.TabIndex = 3
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "図画工作"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(6, 15)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(77, 12)
        Me.Label190.TabIndex = 15
        Me.Label190.Text = "関心意欲態度"
        '
        'Chug_ComZu_1
        '
        Me.Chug_ComZu_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComZu_1.FormattingEnabled = True
        Me.Chug_ComZu_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComZu_1.Location = New System.Drawing.Point(85, 12)
        Me.Chug_ComZu_1.Name = "Chug_ComZu_1"
        Me.Chug_ComZu_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComZu_1.TabIndex = 16
        '
        'Chug_NumZu_1
        '
        Me.Chug_NumZu_1.Location = New System.Drawing.Point(127, 13)
        Me.Chug_NumZu_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumZu_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumZu_1.Name = "Chug_NumZu_1"
        Me.Chug_NumZu_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumZu_1.TabIndex = 17
        Me.Chug_NumZu_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(6, 41)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(77, 12)
        Me.Label191.TabIndex = 18
        Me.Label191.Text = "発想構想能力"
        '
        'Chug_ComZu_2
        '
        Me.Chug_ComZu_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComZu_2.FormattingEnabled = True
        Me.Chug_ComZu_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComZu_2.Location = New System.Drawing.Point(85, 38)
        Me.Chug_ComZu_2.Name = "Chug_ComZu_2"
        Me.Chug_ComZu_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComZu_2.TabIndex = 19
        '
        'Chug_NumZu_2
        '
        Me.Chug_NumZu_2.Location = New System.Drawing.Point(127, 39)
        Me.Chug_NumZu_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumZu_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumZu_2.Name = "Chug_NumZu_2"
        Me.Chug_NumZu_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumZu_2.TabIndex = 20
        Me.Chug_NumZu_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(6, 67)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(75, 12)
        Me.Label192.TabIndex = 21
        Me.Label192.Text = "創造的な技能"
        '
        'Chug_ComZu_3
        '
        Me.Chug_ComZu_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComZu_3.FormattingEnabled = True
        Me.Chug_ComZu_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComZu_3.Location = New System.Drawing.Point(85, 64)
        Me.Chug_ComZu_3.Name = "Chug_ComZu_3"
        Me.Chug_ComZu_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComZu_3.TabIndex = 22
        '
        'Chug_NumZu_3
        '
        Me.Chug_NumZu_3.Location = New System.Drawing.Point(127, 65)
        Me.Chug_NumZu_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumZu_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumZu_3.Name = "Chug_NumZu_3"
        Me.Chug_NumZu_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumZu_3.TabIndex = 23
        Me.Chug_NumZu_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(6, 93)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(63, 12)
        Me.Label193.TabIndex = 24
        Me.Label193.Text = "鑑賞の能力"
        '
        'Chug_ComZu_4
        '
        Me.Chug_ComZu_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComZu_4.FormattingEnabled = True
        Me.Chug_ComZu_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComZu_4.Location = New System.Drawing.Point(85, 90)
        Me.Chug_ComZu_4.Name = "Chug_ComZu_4"
        Me.Chug_ComZu_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComZu_4.TabIndex = 25
        '
        'Chug_NumZu_4
        '
        Me.Chug_NumZu_4.Location = New System.Drawing.Point(127, 91)
        Me.Chug_NumZu_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumZu_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumZu_4.Name = "Chug_NumZu_4"
        Me.Chug_NumZu_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumZu_4.TabIndex = 26
        Me.Chug_NumZu_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label199)
        Me.GroupBox28.Controls.Add(Me.Chug_ComRika_1)
        Me.GroupBox28.Controls.Add(Me.Chug_NumRika_1)
        Me.GroupBox28.Controls.Add(Me.Label200)
        Me.GroupBox28.Controls.Add(Me.Chug_ComRika_2)
        Me.GroupBox28.Controls.Add(Me.Chug_NumRika_2)
        Me.GroupBox28.Controls.Add(Me.Label201)
        Me.GroupBox28.Controls.Add(Me.Label202)
        Me.GroupBox28.Controls.Add(Me.Chug_ComRika_4)
        Me.GroupBox28.Controls.Add(Me.Chug_NumRika_4)
        Me.GroupBox28.Controls.Add(Me.Chug_ComRika_3)
        Me.GroupBox28.Controls.Add(Me.Chug_NumRika_3)
        Me.GroupBox28.Location = New System.Drawing.Point(9, 163)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox28.TabIndex = 1
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "理科"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(6, 15)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(77, 12)
        Me.Label199.TabIndex = 15
        Me.Label199.Text = "関心意欲態度"
        '
        'Chug_ComRika_1
        '
        Me.Chug_ComRika_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComRika_1.FormattingEnabled = True
        Me.Chug_ComRika_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComRika_1.Location = New System.Drawing.Point(85, 12)
        Me.Chug_ComRika_1.Name = "Chug_ComRika_1"
        Me.Chug_ComRika_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComRika_1.TabIndex = 16
        '
        'Chug_NumRika_1
        '
        Me.Chug_NumRika_1.Location = New System.Drawing.Point(127, 13)
        Me.Chug_NumRika_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumRika_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumRika_1.Name = "Chug_NumRika_1"
        Me.Chug_NumRika_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumRika_1.TabIndex = 17
        Me.Chug_NumRika_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(6, 41)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(75, 12)
        Me.Label200.TabIndex = 18
        Me.Label200.Text = "科学的な思考"
        '
        'Chug_ComRika_2
        '
        Me.Chug_ComRika_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComRika_2.FormattingEnabled = True
        Me.Chug_ComRika_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComRika_2.Location = New System.Drawing.Point(85, 38)
        Me.Chug_ComRika_2.Name = "Chug_ComRika_2"
        Me.Chug_ComRika_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComRika_2.TabIndex = 19
        '
        'Chug_NumRika_2
        '
        Me.Chug_NumRika_2.Location = New System.Drawing.Point(127, 39)
        Me.Chug_NumRika_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumRika_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumRika_2.Name = "Chug_NumRika_2"
        Me.Chug_NumRika_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumRika_2.TabIndex = 20
        Me.Chug_NumRika_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(6, 93)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(59, 12)
        Me.Label201.TabIndex = 21
        Me.Label201.Text = "知識・理解"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(6, 67)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(59, 12)
        Me.Label202.TabIndex = 21
        Me.Label202.Text = "技能・表現"
        '
        'Chug_ComRika_4
        '
        Me.Chug_ComRika_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComRika_4.FormattingEnabled = True
        Me.Chug_ComRika_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComRika_4.Location = New System.Drawing.Point(85, 90)
        Me.Chug_ComRika_4.Name = "Chug_ComRika_4"
        Me.Chug_ComRika_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComRika_4.TabIndex = 22
        '
        'Chug_NumRika_4
        '
        Me.Chug_NumRika_4.Location = New System.Drawing.Point(127, 91)
        Me.Chug_NumRika_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumRika_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumRika_4.Name = "Chug_NumRika_4"
        Me.Chug_NumRika_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumRika_4.TabIndex = 23
        Me.Chug_NumRika_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComRika_3
        '
        Me.Chug_ComRika_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComRika_3.FormattingEnabled = True
        Me.Chug_ComRika_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComRika_3.Location = New System.Drawing.Point(85, 64)
        Me.Chug_ComRika_3.Name = "Chug_ComRika_3"
        Me.Chug_ComRika_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComRika_3.TabIndex = 22
        '
        'Chug_NumRika_3
        '
        Me.Chug_NumRika_3.Location = New System.Drawing.Point(127, 65)
        Me.Chug_NumRika_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumRika_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumRika_3.Name = "Chug_NumRika_3"
        Me.Chug_NumRika_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumRika_3.TabIndex = 23
        Me.Chug_NumRika_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label194)
        Me.GroupBox27.Controls.Add(Me.Chug_ComSya_1)
        Me.GroupBox27.Controls.Add(Me.Chug_NumSya_1)
        Me.GroupBox27.Controls.Add(Me.Label195)
        Me.GroupBox27.Controls.Add(Me.Chug_ComSya_2)
        Me.GroupBox27.Controls.Add(Me.Chug_NumSya_2)
        Me.GroupBox27.Controls.Add(Me.Label197)
        Me.GroupBox27.Controls.Add(Me.Label196)
        Me.GroupBox27.Controls.Add(Me.Chug_ComSya_4)
        Me.GroupBox27.Controls.Add(Me.Chug_NumSya_4)
        Me.GroupBox27.Controls.Add(Me.Chug_ComSya_3)
        Me.GroupBox27.Controls.Add(Me.Chug_NumSya_3)
        Me.GroupBox27.Location = New System.Drawing.Point(9, 25)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox27.TabIndex = 0
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "社会"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(6, 15)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(77, 12)
        Me.Label194.TabIndex = 15
        Me.Label194.Text = "関心意欲態度"
        '
        'Chug_ComSya_1
        '
        Me.Chug_ComSya_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSya_1.FormattingEnabled = True
        Me.Chug_ComSya_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSya_1.Location = New System.Drawing.Point(85, 12)
        Me.Chug_ComSya_1.Name = "Chug_ComSya_1"
        Me.Chug_ComSya_1.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSya_1.TabIndex = 16
        '
        'Chug_NumSya_1
        '
        Me.Chug_NumSya_1.Location = New System.Drawing.Point(127, 13)
        Me.Chug_NumSya_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSya_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSya_1.Name = "Chug_NumSya_1"
        Me.Chug_NumSya_1.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSya_1.TabIndex = 17
        Me.Chug_NumSya_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(6, 41)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(59, 12)
        Me.Label195.TabIndex = 18
        Me.Label195.Text = "思考・判断"
        '
        'Chug_ComSya_2
        '
        Me.Chug_ComSya_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSya_2.FormattingEnabled = True
        Me.Chug_ComSya_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSya_2.Location = New System.Drawing.Point(85, 38)
        Me.Chug_ComSya_2.Name = "Chug_ComSya_2"
        Me.Chug_ComSya_2.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSya_2.TabIndex = 19
        '
        'Chug_NumSya_2
        '
        Me.Chug_NumSya_2.Location = New System.Drawing.Point(127, 39)
        Me.Chug_NumSya_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSya_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSya_2.Name = "Chug_NumSya_2"
        Me.Chug_NumSya_2.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSya_2.TabIndex = 20
        Me.Chug_NumSya_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(6, 93)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(59, 12)
        Me.Label197.TabIndex = 21
        Me.Label197.Text = "知識・理解"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(6, 67)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(59, 12)
        Me.Label196.TabIndex = 21
        Me.Label196.Text = "技能・表現"
        '
        'Chug_ComSya_4
        '
        Me.Chug_ComSya_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSya_4.FormattingEnabled = True
    End Sub
End Class
