Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'Label129
        '
        Label129.Text = "1月"
        '
        'Chug_NumJyuN_9
        '
        Me.Chug_NumJyuN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_9.Location = New System.Drawing.Point(81, 191)
        Me.Chug_NumJyuN_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_9.Name = "Chug_NumJyuN_9"
        Me.Chug_NumJyuN_9.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_9.TabIndex = 53
        Me.Chug_NumJyuN_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_9
        '
        Me.Chug_ComJyuN_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_9.FormattingEnabled = True
        Me.Chug_ComJyuN_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_9.Location = New System.Drawing.Point(39, 190)
        Me.Chug_ComJyuN_9.Name = "Chug_ComJyuN_9"
        Me.Chug_ComJyuN_9.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_9.TabIndex = 52
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(4, 192)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(29, 12)
        Me.Label130.TabIndex = 51
        Me.Label130.Text = "12月"
        '
        'Chug_NumJyuN_8
        '
        Me.Chug_NumJyuN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_8.Location = New System.Drawing.Point(81, 169)
        Me.Chug_NumJyuN_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_8.Name = "Chug_NumJyuN_8"
        Me.Chug_NumJyuN_8.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_8.TabIndex = 50
        Me.Chug_NumJyuN_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_8
        '
        Me.Chug_ComJyuN_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_8.FormattingEnabled = True
        Me.Chug_ComJyuN_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_8.Location = New System.Drawing.Point(39, 168)
        Me.Chug_ComJyuN_8.Name = "Chug_ComJyuN_8"
        Me.Chug_ComJyuN_8.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_8.TabIndex = 49
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(4, 170)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(29, 12)
        Me.Label131.TabIndex = 48
        Me.Label131.Text = "11月"
        '
        'Chug_NumJyuN_7
        '
        Me.Chug_NumJyuN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_7.Location = New System.Drawing.Point(81, 147)
        Me.Chug_NumJyuN_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_7.Name = "Chug_NumJyuN_7"
        Me.Chug_NumJyuN_7.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_7.TabIndex = 47
        Me.Chug_NumJyuN_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_7
        '
        Me.Chug_ComJyuN_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_7.FormattingEnabled = True
        Me.Chug_ComJyuN_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_7.Location = New System.Drawing.Point(39, 146)
        Me.Chug_ComJyuN_7.Name = "Chug_ComJyuN_7"
        Me.Chug_ComJyuN_7.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_7.TabIndex = 46
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(4, 148)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(29, 12)
        Me.Label132.TabIndex = 45
        Me.Label132.Text = "10月"
        '
        'Chug_NumJyuN_6
        '
        Me.Chug_NumJyuN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_6.Location = New System.Drawing.Point(81, 125)
        Me.Chug_NumJyuN_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_6.Name = "Chug_NumJyuN_6"
        Me.Chug_NumJyuN_6.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_6.TabIndex = 44
        Me.Chug_NumJyuN_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_6
        '
        Me.Chug_ComJyuN_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_6.FormattingEnabled = True
        Me.Chug_ComJyuN_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_6.Location = New System.Drawing.Point(39, 124)
        Me.Chug_ComJyuN_6.Name = "Chug_ComJyuN_6"
        Me.Chug_ComJyuN_6.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_6.TabIndex = 43
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(4, 126)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(23, 12)
        Me.Label133.TabIndex = 42
        Me.Label133.Text = "9月"
        '
        'Chug_NumJyuN_5
        '
        Me.Chug_NumJyuN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_5.Location = New System.Drawing.Point(81, 103)
        Me.Chug_NumJyuN_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_5.Name = "Chug_NumJyuN_5"
        Me.Chug_NumJyuN_5.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_5.TabIndex = 41
        Me.Chug_NumJyuN_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_5
        '
        Me.Chug_ComJyuN_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_5.FormattingEnabled = True
        Me.Chug_ComJyuN_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_5.Location = New System.Drawing.Point(39, 102)
        Me.Chug_ComJyuN_5.Name = "Chug_ComJyuN_5"
        Me.Chug_ComJyuN_5.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_5.TabIndex = 40
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(4, 104)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(23, 12)
        Me.Label134.TabIndex = 39
        Me.Label134.Text = "8月"
        '
        'Chug_NumJyuN_4
        '
        Me.Chug_NumJyuN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_4.Location = New System.Drawing.Point(81, 81)
        Me.Chug_NumJyuN_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_4.Name = "Chug_NumJyuN_4"
        Me.Chug_NumJyuN_4.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_4.TabIndex = 38
        Me.Chug_NumJyuN_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_4
        '
        Me.Chug_ComJyuN_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_4.FormattingEnabled = True
        Me.Chug_ComJyuN_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_4.Location = New System.Drawing.Point(39, 80)
        Me.Chug_ComJyuN_4.Name = "Chug_ComJyuN_4"
        Me.Chug_ComJyuN_4.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_4.TabIndex = 37
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(4, 82)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(23, 12)
        Me.Label135.TabIndex = 36
        Me.Label135.Text = "7月"
        '
        'Chug_NumJyuN_3
        '
        Me.Chug_NumJyuN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_3.Location = New System.Drawing.Point(81, 59)
        Me.Chug_NumJyuN_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_3.Name = "Chug_NumJyuN_3"
        Me.Chug_NumJyuN_3.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_3.TabIndex = 35
        Me.Chug_NumJyuN_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_3
        '
        Me.Chug_ComJyuN_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_3.FormattingEnabled = True
        Me.Chug_ComJyuN_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_3.Location = New System.Drawing.Point(39, 58)
        Me.Chug_ComJyuN_3.Name = "Chug_ComJyuN_3"
        Me.Chug_ComJyuN_3.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_3.TabIndex = 34
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(4, 60)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(23, 12)
        Me.Label136.TabIndex = 33
        Me.Label136.Text = "6月"
        '
        'Chug_NumJyuN_2
        '
        Me.Chug_NumJyuN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_2.Location = New System.Drawing.Point(81, 37)
        Me.Chug_NumJyuN_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_2.Name = "Chug_NumJyuN_2"
        Me.Chug_NumJyuN_2.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_2.TabIndex = 32
        Me.Chug_NumJyuN_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_2
        '
        Me.Chug_ComJyuN_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_2.FormattingEnabled = True
        Me.Chug_ComJyuN_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_2.Location = New System.Drawing.Point(39, 36)
        Me.Chug_ComJyuN_2.Name = "Chug_ComJyuN_2"
        Me.Chug_ComJyuN_2.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_2.TabIndex = 31
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(4, 38)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(23, 12)
        Me.Label137.TabIndex = 30
        Me.Label137.Text = "5月"
        '
        'Chug_NumJyuN_1
        '
        Me.Chug_NumJyuN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_1.Location = New System.Drawing.Point(81, 15)
        Me.Chug_NumJyuN_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_1.Name = "Chug_NumJyuN_1"
        Me.Chug_NumJyuN_1.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_1.TabIndex = 29
        Me.Chug_NumJyuN_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_1
        '
        Me.Chug_ComJyuN_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_1.FormattingEnabled = True
        Me.Chug_ComJyuN_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_1.Location = New System.Drawing.Point(39, 14)
        Me.Chug_ComJyuN_1.Name = "Chug_ComJyuN_1"
        Me.Chug_ComJyuN_1.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_1.TabIndex = 28
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(4, 16)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(23, 12)
        Me.Label138.TabIndex = 27
        Me.Label138.Text = "4月"
        '
        'TabPage_RangeSet_Koug
        '
        Me.TabPage_RangeSet_Koug.Controls.Add(Me.GroupBox29)
        Me.TabPage_RangeSet_Koug.Controls.Add(Me.GroupBox30)
        Me.TabPage_RangeSet_Koug.Controls.Add(Me.GroupBox31)
        Me.TabPage_RangeSet_Koug.Controls.Add(Me.GroupBox32)
        Me.TabPage_RangeSet_Koug.Controls.Add(Me.GroupBox33)
        Me.TabPage_RangeSet_Koug.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Koug.Name = "TabPage_RangeSet_Koug"
        Me.TabPage_RangeSet_Koug.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Koug.TabIndex = 2
        Me.TabPage_RangeSet_Koug.Text = "高学年用シート"
        Me.TabPage_RangeSet_Koug.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_10)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_10)
        Me.GroupBox29.Controls.Add(Me.Label204)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_9)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_9)
        Me.GroupBox29.Controls.Add(Me.Label205)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_8)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_8)
        Me.GroupBox29.Controls.Add(Me.Label206)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_7)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_7)
        Me.GroupBox29.Controls.Add(Me.Label207)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_6)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_6)
        Me.GroupBox29.Controls.Add(Me.Label208)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_5)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_5)
        Me.GroupBox29.Controls.Add(Me.Label209)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_4)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_4)
        Me.GroupBox29.Controls.Add(Me.Label210)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_3)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_3)
        Me.GroupBox29.Controls.Add(Me.Label211)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_2)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_2)
        Me.GroupBox29.Controls.Add(Me.Label212)
        Me.GroupBox29.Controls.Add(Me.Koug_NumKou_1)
        Me.GroupBox29.Controls.Add(Me.Koug_ComKou_1)
        Me.GroupBox29.Controls.Add(Me.Label213)
        Me.GroupBox29.Location = New System.Drawing.Point(184, 16)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(182, 285)
        Me.GroupBox29.TabIndex = 12
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "行動のようす"
        '
        'Koug_NumKou_10
        '
        Me.Koug_NumKou_10.Location = New System.Drawing.Point(129, 254)
        Me.Koug_NumKou_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_10.Name = "Koug_NumKou_10"
        Me.Koug_NumKou_10.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_10.TabIndex = 56
        Me.Koug_NumKou_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_10
        '
        Me.Koug_ComKou_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_10.FormattingEnabled = True
        Me.Koug_ComKou_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_10.Location = New System.Drawing.Point(87, 253)
        Me.Koug_ComKou_10.Name = "Koug_ComKou_10"
        Me.Koug_ComKou_10.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_10.TabIndex = 55
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(8, 256)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(41, 12)
        Me.Label204.TabIndex = 54
        Me.Label204.Text = "公共心"
        '
        'Koug_NumKou_9
        '
        Me.Koug_NumKou_9.Location = New System.Drawing.Point(129, 228)
        Me.Koug_NumKou_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_9.Name = "Koug_NumKou_9"
        Me.Koug_NumKou_9.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_9.TabIndex = 53
        Me.Koug_NumKou_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_9
        '
        Me.Koug_ComKou_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_9.FormattingEnabled = True
        Me.Koug_ComKou_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_9.Location = New System.Drawing.Point(87, 227)
        Me.Koug_ComKou_9.Name = "Koug_ComKou_9"
        Me.Koug_ComKou_9.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_9.TabIndex = 52
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(8, 230)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(53, 12)
        Me.Label205.TabIndex = 51
        Me.Label205.Text = "公正公平"
        '
        'Koug_NumKou_8
        '
        Me.Koug_NumKou_8.Location = New System.Drawing.Point(129, 202)
        Me.Koug_NumKou_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_8.Name = "Koug_NumKou_8"
        Me.Koug_NumKou_8.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_8.TabIndex = 50
        Me.Koug_NumKou_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_8
        '
        Me.Koug_ComKou_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_8.FormattingEnabled = True
        Me.Koug_ComKou_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_8.Location = New System.Drawing.Point(87, 201)
        Me.Koug_ComKou_8.Name = "Koug_ComKou_8"
        Me.Koug_ComKou_8.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_8.TabIndex = 49
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(8, 204)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(53, 12)
        Me.Label206.TabIndex = 48
        Me.Label206.Text = "勤労奉仕"
        '
        'Koug_NumKou_7
        '
        Me.Koug_NumKou_7.Location = New System.Drawing.Point(129, 176)
        Me.Koug_NumKou_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_7.Name = "Koug_NumKou_7"
        Me.Koug_NumKou_7.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_7.TabIndex = 47
        Me.Koug_NumKou_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_7
        '
        Me.Koug_ComKou_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_7.FormattingEnabled = True
        Me.Koug_ComKou_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_7.Location = New System.Drawing.Point(87, 175)
        Me.Koug_ComKou_7.Name = "Koug_ComKou_7"
        Me.Koug_ComKou_7.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_7.TabIndex = 46
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(8, 178)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(53, 12)
        Me.Label207.TabIndex = 45
        Me.Label207.Text = "生命尊重"
        '
        'Koug_NumKou_6
        '
        Me.Koug_NumKou_6.Location = New System.Drawing.Point(129, 150)
        Me.Koug_NumKou_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_6.Name = "Koug_NumKou_6"
        Me.Koug_NumKou_6.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_6.TabIndex = 44
        Me.Koug_NumKou_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_6
        '
        Me.Koug_ComKou_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_6.FormattingEnabled = True
        Me.Koug_ComKou_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_6.Location = New System.Drawing.Point(87, 149)
        Me.Koug_ComKou_6.Name = "Koug_ComKou_6"
        Me.Koug_ComKou_6.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_6.TabIndex = 43
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(8, 152)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(45, 12)
        Me.Label208.TabIndex = 42
        Me.Label208.Text = "思いやり"
        '
        'Koug_NumKou_5
        '
        Me.Koug_NumKou_5.Location = New System.Drawing.Point(129, 124)
        Me.Koug_NumKou_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_5.Name = "Koug_NumKou_5"
        Me.Koug_NumKou_5.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_5.TabIndex = 41
        Me.Koug_NumKou_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_5
        '
        Me.Koug_ComKou_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_5.FormattingEnabled = True
        Me.Koug_ComKou_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_5.Location = New System.Drawing.Point(87, 123)
        Me.Koug_ComKou_5.Name = "Koug_ComKou_5"
        Me.Koug_ComKou_5.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_5.TabIndex = 40
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(8, 126)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(53, 12)
        Me.Label209.TabIndex = 39
        Me.Label209.Text = "創意工夫"
        '
        'Koug_NumKou_4
        '
        Me.Koug_NumKou_4.Location = New System.Drawing.Point(129, 98)
        Me.Koug_NumKou_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKou_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKou_4.Name = "Koug_NumKou_4"
        Me.Koug_NumKou_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKou_4.TabIndex = 38
        Me.Koug_NumKou_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKou_4
        '
        Me.Koug_ComKou_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKou_4.FormattingEnabled = True
        Me.Koug_ComKou_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKou_4.Location = New System.Drawing.Point(87, 97)
        Me.Koug_ComKou_4.Name = "Koug_ComKou_4"
        Me.Koug_ComKou_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKou_4.TabIndex = 37
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(8, 100)
    End Sub
End Class
