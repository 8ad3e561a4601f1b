Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'Label302
        '
        Me.Label302.TabIndex = 57
        Me.Label302.Text = "2月"
        '
        'Koug_NumSyusseki_10
        '
        Me.Koug_NumSyusseki_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_10.Location = New System.Drawing.Point(81, 213)
        Me.Koug_NumSyusseki_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_10.Name = "Koug_NumSyusseki_10"
        Me.Koug_NumSyusseki_10.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_10.TabIndex = 56
        Me.Koug_NumSyusseki_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_10
        '
        Me.Koug_ComSyusseki_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_10.FormattingEnabled = True
        Me.Koug_ComSyusseki_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_10.Location = New System.Drawing.Point(39, 212)
        Me.Koug_ComSyusseki_10.Name = "Koug_ComSyusseki_10"
        Me.Koug_ComSyusseki_10.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_10.TabIndex = 55
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(4, 214)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(23, 12)
        Me.Label303.TabIndex = 54
        Me.Label303.Text = "1月"
        '
        'Koug_NumSyusseki_9
        '
        Me.Koug_NumSyusseki_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_9.Location = New System.Drawing.Point(81, 191)
        Me.Koug_NumSyusseki_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_9.Name = "Koug_NumSyusseki_9"
        Me.Koug_NumSyusseki_9.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_9.TabIndex = 53
        Me.Koug_NumSyusseki_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_9
        '
        Me.Koug_ComSyusseki_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_9.FormattingEnabled = True
        Me.Koug_ComSyusseki_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_9.Location = New System.Drawing.Point(39, 190)
        Me.Koug_ComSyusseki_9.Name = "Koug_ComSyusseki_9"
        Me.Koug_ComSyusseki_9.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_9.TabIndex = 52
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(4, 192)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(29, 12)
        Me.Label304.TabIndex = 51
        Me.Label304.Text = "12月"
        '
        'Koug_NumSyusseki_8
        '
        Me.Koug_NumSyusseki_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_8.Location = New System.Drawing.Point(81, 169)
        Me.Koug_NumSyusseki_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_8.Name = "Koug_NumSyusseki_8"
        Me.Koug_NumSyusseki_8.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_8.TabIndex = 50
        Me.Koug_NumSyusseki_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_8
        '
        Me.Koug_ComSyusseki_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_8.FormattingEnabled = True
        Me.Koug_ComSyusseki_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_8.Location = New System.Drawing.Point(39, 168)
        Me.Koug_ComSyusseki_8.Name = "Koug_ComSyusseki_8"
        Me.Koug_ComSyusseki_8.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_8.TabIndex = 49
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(4, 170)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(29, 12)
        Me.Label305.TabIndex = 48
        Me.Label305.Text = "11月"
        '
        'Koug_NumSyusseki_7
        '
        Me.Koug_NumSyusseki_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_7.Location = New System.Drawing.Point(81, 147)
        Me.Koug_NumSyusseki_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_7.Name = "Koug_NumSyusseki_7"
        Me.Koug_NumSyusseki_7.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_7.TabIndex = 47
        Me.Koug_NumSyusseki_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_7
        '
        Me.Koug_ComSyusseki_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_7.FormattingEnabled = True
        Me.Koug_ComSyusseki_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_7.Location = New System.Drawing.Point(39, 146)
        Me.Koug_ComSyusseki_7.Name = "Koug_ComSyusseki_7"
        Me.Koug_ComSyusseki_7.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_7.TabIndex = 46
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(4, 148)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(29, 12)
        Me.Label306.TabIndex = 45
        Me.Label306.Text = "10月"
        '
        'Koug_NumSyusseki_6
        '
        Me.Koug_NumSyusseki_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_6.Location = New System.Drawing.Point(81, 125)
        Me.Koug_NumSyusseki_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_6.Name = "Koug_NumSyusseki_6"
        Me.Koug_NumSyusseki_6.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_6.TabIndex = 44
        Me.Koug_NumSyusseki_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_6
        '
        Me.Koug_ComSyusseki_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_6.FormattingEnabled = True
        Me.Koug_ComSyusseki_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_6.Location = New System.Drawing.Point(39, 124)
        Me.Koug_ComSyusseki_6.Name = "Koug_ComSyusseki_6"
        Me.Koug_ComSyusseki_6.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_6.TabIndex = 43
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(4, 126)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(23, 12)
        Me.Label307.TabIndex = 42
        Me.Label307.Text = "9月"
        '
        'Koug_NumSyusseki_5
        '
        Me.Koug_NumSyusseki_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_5.Location = New System.Drawing.Point(81, 103)
        Me.Koug_NumSyusseki_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_5.Name = "Koug_NumSyusseki_5"
        Me.Koug_NumSyusseki_5.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_5.TabIndex = 41
        Me.Koug_NumSyusseki_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_5
        '
        Me.Koug_ComSyusseki_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_5.FormattingEnabled = True
        Me.Koug_ComSyusseki_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_5.Location = New System.Drawing.Point(39, 102)
        Me.Koug_ComSyusseki_5.Name = "Koug_ComSyusseki_5"
        Me.Koug_ComSyusseki_5.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_5.TabIndex = 40
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(4, 104)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(23, 12)
        Me.Label308.TabIndex = 39
        Me.Label308.Text = "8月"
        '
        'Koug_NumSyusseki_4
        '
        Me.Koug_NumSyusseki_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_4.Location = New System.Drawing.Point(81, 81)
        Me.Koug_NumSyusseki_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_4.Name = "Koug_NumSyusseki_4"
        Me.Koug_NumSyusseki_4.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_4.TabIndex = 38
        Me.Koug_NumSyusseki_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_4
        '
        Me.Koug_ComSyusseki_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_4.FormattingEnabled = True
        Me.Koug_ComSyusseki_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_4.Location = New System.Drawing.Point(39, 80)
        Me.Koug_ComSyusseki_4.Name = "Koug_ComSyusseki_4"
        Me.Koug_ComSyusseki_4.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_4.TabIndex = 37
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(4, 82)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(23, 12)
        Me.Label309.TabIndex = 36
        Me.Label309.Text = "7月"
        '
        'Koug_NumSyusseki_3
        '
        Me.Koug_NumSyusseki_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_3.Location = New System.Drawing.Point(81, 59)
        Me.Koug_NumSyusseki_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_3.Name = "Koug_NumSyusseki_3"
        Me.Koug_NumSyusseki_3.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_3.TabIndex = 35
        Me.Koug_NumSyusseki_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_3
        '
        Me.Koug_ComSyusseki_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_3.FormattingEnabled = True
        Me.Koug_ComSyusseki_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_3.Location = New System.Drawing.Point(39, 58)
        Me.Koug_ComSyusseki_3.Name = "Koug_ComSyusseki_3"
        Me.Koug_ComSyusseki_3.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_3.TabIndex = 34
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(4, 60)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(23, 12)
        Me.Label310.TabIndex = 33
        Me.Label310.Text = "6月"
        '
        'Koug_NumSyusseki_2
        '
        Me.Koug_NumSyusseki_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_2.Location = New System.Drawing.Point(81, 37)
        Me.Koug_NumSyusseki_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_2.Name = "Koug_NumSyusseki_2"
        Me.Koug_NumSyusseki_2.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_2.TabIndex = 32
        Me.Koug_NumSyusseki_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_2
        '
        Me.Koug_ComSyusseki_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_2.FormattingEnabled = True
        Me.Koug_ComSyusseki_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_2.Location = New System.Drawing.Point(39, 36)
        Me.Koug_ComSyusseki_2.Name = "Koug_ComSyusseki_2"
        Me.Koug_ComSyusseki_2.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_2.TabIndex = 31
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(4, 38)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(23, 12)
        Me.Label311.TabIndex = 30
        Me.Label311.Text = "5月"
        '
        'Koug_NumSyusseki_1
        '
        Me.Koug_NumSyusseki_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_1.Location = New System.Drawing.Point(81, 15)
        Me.Koug_NumSyusseki_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_1.Name = "Koug_NumSyusseki_1"
        Me.Koug_NumSyusseki_1.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_1.TabIndex = 29
        Me.Koug_NumSyusseki_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_1
        '
        Me.Koug_ComSyusseki_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_1.FormattingEnabled = True
        Me.Koug_ComSyusseki_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_1.Location = New System.Drawing.Point(39, 14)
        Me.Koug_ComSyusseki_1.Name = "Koug_ComSyusseki_1"
        Me.Koug_ComSyusseki_1.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_1.TabIndex = 28
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(4, 16)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(23, 12)
        Me.Label312.TabIndex = 27
        Me.Label312.Text = "4月"
        '
        'RangeSetForm
        '
        Me.AcceptButton = Me.Button_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 453)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Button_SetDefolt)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "RangeSetForm"
        Me.Text = "RangeSetForm"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_RangeSet_Teig.ResumeLayout(False)
        Me.Group_Koudou.ResumeLayout(False)
        Me.Group_Koudou.PerformLayout()
        CType(Me.Teig_NumKou_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKou_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.Teig_NumSan_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSan_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSan_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSan_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Teig_NumKoku_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKoku_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKoku_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKoku_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKoku_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Teig_NumToku_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumToku_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumToku_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Teig_NumKihon_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKihon_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKihon_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKihon_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKihon_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKihon_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_RangeSet_Teig2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Teig_NumShoken_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumShoken_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumShoken_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.Teig_NumTai_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumTai_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumTai_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Teig_NumOn_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumOn_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumOn_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumOn_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Teig_NumZu_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumZu_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumZu_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumZu_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Teig_NumSei_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSei_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSei_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_RangeSet_Teig3.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.Teig_NumSyusseki_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyusseki_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.Teig_NumKesN_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumKesN_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.Teig_NumSyuTei_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumSyuTei_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.Teig_NumJyuN_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Teig_NumJyuN_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_RangeSet_Chug.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.Chug_NumKou_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKou_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.Chug_NumSan_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumSan_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumSan_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumSan_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.Chug_NumKoku_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKoku_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKoku_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKoku_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKoku_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.Chug_NumToku_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumToku_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumToku_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumToku_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.Chug_NumKihon_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKihon_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKihon_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKihon_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKihon_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumKihon_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_RangeSet_Chug2.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.Chug_NumShoken_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumShoken_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumShoken_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumShoken_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.Chug_NumTai_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumTai_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumTai_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumTai_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.Chug_NumOn_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumOn_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumOn_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumOn_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.Chug_NumZu_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumZu_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumZu_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumZu_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.Chug_NumRika_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumRika_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chug_NumRika_4, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
