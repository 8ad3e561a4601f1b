Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Teig_NumKihon_2
        '
        Me.Teig_NumKihon_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "学年"
        '
        'Teig_ComKihon_3
        '
        Me.Teig_ComKihon_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKihon_3.FormattingEnabled = True
        Me.Teig_ComKihon_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKihon_3.Location = New System.Drawing.Point(71, 70)
        Me.Teig_ComKihon_3.Name = "Teig_ComKihon_3"
        Me.Teig_ComKihon_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKihon_3.TabIndex = 7
        '
        'Teig_NumKihon_3
        '
        Me.Teig_NumKihon_3.Location = New System.Drawing.Point(113, 71)
        Me.Teig_NumKihon_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKihon_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKihon_3.Name = "Teig_NumKihon_3"
        Me.Teig_NumKihon_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKihon_3.TabIndex = 8
        Me.Teig_NumKihon_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "組"
        '
        'Teig_ComKihon_6
        '
        Me.Teig_ComKihon_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKihon_6.FormattingEnabled = True
        Me.Teig_ComKihon_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKihon_6.Location = New System.Drawing.Point(71, 148)
        Me.Teig_ComKihon_6.Name = "Teig_ComKihon_6"
        Me.Teig_ComKihon_6.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKihon_6.TabIndex = 16
        '
        'Teig_ComKihon_4
        '
        Me.Teig_ComKihon_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKihon_4.FormattingEnabled = True
        Me.Teig_ComKihon_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKihon_4.Location = New System.Drawing.Point(71, 96)
        Me.Teig_ComKihon_4.Name = "Teig_ComKihon_4"
        Me.Teig_ComKihon_4.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKihon_4.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 151)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "名前"
        '
        'Teig_NumKihon_4
        '
        Me.Teig_NumKihon_4.Location = New System.Drawing.Point(113, 97)
        Me.Teig_NumKihon_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKihon_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKihon_4.Name = "Teig_NumKihon_4"
        Me.Teig_NumKihon_4.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKihon_4.TabIndex = 11
        Me.Teig_NumKihon_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_NumKihon_5
        '
        Me.Teig_NumKihon_5.Location = New System.Drawing.Point(113, 123)
        Me.Teig_NumKihon_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKihon_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKihon_5.Name = "Teig_NumKihon_5"
        Me.Teig_NumKihon_5.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKihon_5.TabIndex = 14
        Me.Teig_NumKihon_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "出席番号"
        '
        'Teig_ComKihon_5
        '
        Me.Teig_ComKihon_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKihon_5.FormattingEnabled = True
        Me.Teig_ComKihon_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKihon_5.Location = New System.Drawing.Point(71, 122)
        Me.Teig_ComKihon_5.Name = "Teig_ComKihon_5"
        Me.Teig_ComKihon_5.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKihon_5.TabIndex = 13
        '
        'TabPage_RangeSet_Teig2
        '
        Me.TabPage_RangeSet_Teig2.Controls.Add(Me.GroupBox2)
        Me.TabPage_RangeSet_Teig2.Controls.Add(Me.GroupBox9)
        Me.TabPage_RangeSet_Teig2.Controls.Add(Me.GroupBox8)
        Me.TabPage_RangeSet_Teig2.Controls.Add(Me.GroupBox7)
        Me.TabPage_RangeSet_Teig2.Controls.Add(Me.GroupBox5)
        Me.TabPage_RangeSet_Teig2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Teig2.Name = "TabPage_RangeSet_Teig2"
        Me.TabPage_RangeSet_Teig2.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Teig2.TabIndex = 3
        Me.TabPage_RangeSet_Teig2.Text = "低学年用シート2"
        Me.TabPage_RangeSet_Teig2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label148)
        Me.GroupBox2.Controls.Add(Me.Teig_ComShoken_1)
        Me.GroupBox2.Controls.Add(Me.Teig_NumShoken_1)
        Me.GroupBox2.Controls.Add(Me.Label149)
        Me.GroupBox2.Controls.Add(Me.Teig_ComShoken_2)
        Me.GroupBox2.Controls.Add(Me.Teig_NumShoken_2)
        Me.GroupBox2.Controls.Add(Me.Label150)
        Me.GroupBox2.Controls.Add(Me.Teig_ComShoken_3)
        Me.GroupBox2.Controls.Add(Me.Teig_NumShoken_3)
        Me.GroupBox2.Location = New System.Drawing.Point(61, 215)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(183, 99)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "所見"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 21)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(65, 12)
        Me.Label148.TabIndex = 15
        Me.Label148.Text = "行動のようす"
        '
        'Teig_ComShoken_1
        '
        Me.Teig_ComShoken_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComShoken_1.FormattingEnabled = True
        Me.Teig_ComShoken_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComShoken_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComShoken_1.Name = "Teig_ComShoken_1"
        Me.Teig_ComShoken_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComShoken_1.TabIndex = 16
        '
        'Teig_NumShoken_1
        '
        Me.Teig_NumShoken_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumShoken_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumShoken_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumShoken_1.Name = "Teig_NumShoken_1"
        Me.Teig_NumShoken_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumShoken_1.TabIndex = 17
        Me.Teig_NumShoken_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 47)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(53, 12)
        Me.Label149.TabIndex = 18
        Me.Label149.Text = "特別活動"
        '
        'Teig_ComShoken_2
        '
        Me.Teig_ComShoken_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComShoken_2.FormattingEnabled = True
        Me.Teig_ComShoken_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComShoken_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComShoken_2.Name = "Teig_ComShoken_2"
        Me.Teig_ComShoken_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComShoken_2.TabIndex = 19
        '
        'Teig_NumShoken_2
        '
        Me.Teig_NumShoken_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumShoken_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumShoken_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumShoken_2.Name = "Teig_NumShoken_2"
        Me.Teig_NumShoken_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumShoken_2.TabIndex = 20
        Me.Teig_NumShoken_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(6, 73)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(65, 12)
        Me.Label150.TabIndex = 21
        Me.Label150.Text = "学習のようす"
        '
        'Teig_ComShoken_3
        '
        Me.Teig_ComShoken_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComShoken_3.FormattingEnabled = True
        Me.Teig_ComShoken_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComShoken_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComShoken_3.Name = "Teig_ComShoken_3"
        Me.Teig_ComShoken_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComShoken_3.TabIndex = 22
        '
        'Teig_NumShoken_3
        '
        Me.Teig_NumShoken_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumShoken_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumShoken_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumShoken_3.Name = "Teig_NumShoken_3"
        Me.Teig_NumShoken_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumShoken_3.TabIndex = 23
        Me.Teig_NumShoken_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.Teig_ComTai_1)
        Me.GroupBox9.Controls.Add(Me.Teig_NumTai_1)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.Teig_ComTai_2)
        Me.GroupBox9.Controls.Add(Me.Teig_NumTai_2)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Teig_ComTai_3)
        Me.GroupBox9.Controls.Add(Me.Teig_NumTai_3)
        Me.GroupBox9.Location = New System.Drawing.Point(61, 111)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(183, 99)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "体育"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 21)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 12)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "関心意欲態度"
        '
        'Teig_ComTai_1
        '
        Me.Teig_ComTai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComTai_1.FormattingEnabled = True
        Me.Teig_ComTai_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComTai_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComTai_1.Name = "Teig_ComTai_1"
        Me.Teig_ComTai_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComTai_1.TabIndex = 16
        '
        'Teig_NumTai_1
        '
        Me.Teig_NumTai_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumTai_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumTai_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumTai_1.Name = "Teig_NumTai_1"
        Me.Teig_NumTai_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumTai_1.TabIndex = 17
        Me.Teig_NumTai_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 12)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "思考・判断"
        '
        'Teig_ComTai_2
        '
        Me.Teig_ComTai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComTai_2.FormattingEnabled = True
        Me.Teig_ComTai_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComTai_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComTai_2.Name = "Teig_ComTai_2"
        Me.Teig_ComTai_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComTai_2.TabIndex = 19
        '
        'Teig_NumTai_2
        '
        Me.Teig_NumTai_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumTai_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumTai_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumTai_2.Name = "Teig_NumTai_2"
        Me.Teig_NumTai_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumTai_2.TabIndex = 20
        Me.Teig_NumTai_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 73)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(63, 12)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "運動の技能"
        '
        'Teig_ComTai_3
        '
        Me.Teig_ComTai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComTai_3.FormattingEnabled = True
        Me.Teig_ComTai_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComTai_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComTai_3.Name = "Teig_ComTai_3"
        Me.Teig_ComTai_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComTai_3.TabIndex = 22
        '
        'Teig_NumTai_3
        '
        Me.Teig_NumTai_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumTai_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumTai_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumTai_3.Name = "Teig_NumTai_3"
        Me.Teig_NumTai_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumTai_3.TabIndex = 23
        Me.Teig_NumTai_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.Teig_ComOn_1)
        Me.GroupBox8.Controls.Add(Me.Teig_NumOn_1)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Teig_ComOn_2)
        Me.GroupBox8.Controls.Add(Me.Teig_NumOn_2)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Teig_ComOn_3)
        Me.GroupBox8.Controls.Add(Me.Teig_NumOn_3)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Teig_ComOn_4)
        Me.GroupBox8.Controls.Add(Me.Teig_NumOn_4)
        Me.GroupBox8.Location = New System.Drawing.Point(308, 26)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(183, 127)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "音楽"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 21)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 12)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "関心意欲態度"
        '
        'Teig_ComOn_1
        '
        Me.Teig_ComOn_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComOn_1.FormattingEnabled = True
        Me.Teig_ComOn_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComOn_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComOn_1.Name = "Teig_ComOn_1"
        Me.Teig_ComOn_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComOn_1.TabIndex = 16
        '
        'Teig_NumOn_1
        '
        Me.Teig_NumOn_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumOn_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumOn_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumOn_1.Name = "Teig_NumOn_1"
        Me.Teig_NumOn_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumOn_1.TabIndex = 17
        Me.Teig_NumOn_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 47)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 12)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "感受表現工夫"
        '
        'Teig_ComOn_2
        '
        Me.Teig_ComOn_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComOn_2.FormattingEnabled = True
        Me.Teig_ComOn_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComOn_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComOn_2.Name = "Teig_ComOn_2"
        Me.Teig_ComOn_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComOn_2.TabIndex = 19
        '
        'Teig_NumOn_2
        '
        Me.Teig_NumOn_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumOn_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumOn_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumOn_2.Name = "Teig_NumOn_2"
        Me.Teig_NumOn_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumOn_2.TabIndex = 20
        Me.Teig_NumOn_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 73)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 12)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "表現の技能"
        '
        'Teig_ComOn_3
        '
        Me.Teig_ComOn_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComOn_3.FormattingEnabled = True
        Me.Teig_ComOn_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComOn_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComOn_3.Name = "Teig_ComOn_3"
        Me.Teig_ComOn_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComOn_3.TabIndex = 22
        '
        'Teig_NumOn_3
        '
        Me.Teig_NumOn_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumOn_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumOn_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumOn_3.Name = "Teig_NumOn_3"
        Me.Teig_NumOn_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumOn_3.TabIndex = 23
        Me.Teig_NumOn_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 99)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 12)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "鑑賞の能力"
        '
        'Teig_ComOn_4
        '
        Me.Teig_ComOn_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComOn_4.FormattingEnabled = True
        Me.Teig_ComOn_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComOn_4.Location = New System.Drawing.Point(85, 96)
        Me.Teig_ComOn_4.Name = "Teig_ComOn_4"
        Me.Teig_ComOn_4.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComOn_4.TabIndex = 25
        '
        'Teig_NumOn_4
        '
        Me.Teig_NumOn_4.Location = New System.Drawing.Point(127, 97)
        Me.Teig_NumOn_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumOn_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumOn_4.Name = "Teig_NumOn_4"
        Me.Teig_NumOn_4.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumOn_4.TabIndex = 26
        Me.Teig_NumOn_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Teig_ComZu_1)
        Me.GroupBox7.Controls.Add(Me.Teig_NumZu_1)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Teig_ComZu_2)
        Me.GroupBox7.Controls.Add(Me.Teig_NumZu_2)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Teig_ComZu_3)
        Me.GroupBox7.Controls.Add(Me.Teig_NumZu_3)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Teig_ComZu_4)
        Me.GroupBox7.Controls.Add(Me.Teig_NumZu_4)
        Me.GroupBox7.Location = New System.Drawing.Point(308, 178)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(183, 127)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "図画工作"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 12)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "関心意欲態度"
        '
        'Teig_ComZu_1
        '
        Me.Teig_ComZu_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComZu_1.FormattingEnabled = True
        Me.Teig_ComZu_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComZu_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComZu_1.Name = "Teig_ComZu_1"
        Me.Teig_ComZu_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComZu_1.TabIndex = 16
        '
        'Teig_NumZu_1
        '
        Me.Teig_NumZu_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumZu_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumZu_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumZu_1.Name = "Teig_NumZu_1"
        Me.Teig_NumZu_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumZu_1.TabIndex = 17
        Me.Teig_NumZu_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 47)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(77, 12)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "発想構想能力"
        '
        'Teig_ComZu_2
        '
        Me.Teig_ComZu_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComZu_2.FormattingEnabled = True
        Me.Teig_ComZu_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComZu_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComZu_2.Name = "Teig_ComZu_2"
        Me.Teig_ComZu_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComZu_2.TabIndex = 19
        '
        'Teig_NumZu_2
        '
        Me.Teig_NumZu_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumZu_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumZu_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumZu_2.Name = "Teig_NumZu_2"
        Me.Teig_NumZu_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumZu_2.TabIndex = 20
        Me.Teig_NumZu_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 73)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(75, 12)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "創造的な技能"
        '
        'Teig_ComZu_3
        '
        Me.Teig_ComZu_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComZu_3.FormattingEnabled = True
    End Sub

End Class
