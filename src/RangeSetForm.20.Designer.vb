Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    '注: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Me.Koug_ComKesN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_12.FormattingEnabled = True
        Me.Koug_ComKesN_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_12.Location = New System.Drawing.Point(39, 256)
        Me.Koug_ComKesN_12.Name = "Koug_ComKesN_12"
        Me.Koug_ComKesN_12.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_12.TabIndex = 61
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(4, 258)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(23, 12)
        Me.Label287.TabIndex = 60
        Me.Label287.Text = "3月"
        '
        'Koug_ComKesN_13
        '
        Me.Koug_ComKesN_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_13.FormattingEnabled = True
        Me.Koug_ComKesN_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_13.Location = New System.Drawing.Point(39, 278)
        Me.Koug_ComKesN_13.Name = "Koug_ComKesN_13"
        Me.Koug_ComKesN_13.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_13.TabIndex = 61
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(4, 280)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(29, 12)
        Me.Label288.TabIndex = 60
        Me.Label288.Text = "合計"
        '
        'Koug_NumKesN_11
        '
        Me.Koug_NumKesN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_11.Location = New System.Drawing.Point(81, 235)
        Me.Koug_NumKesN_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_11.Name = "Koug_NumKesN_11"
        Me.Koug_NumKesN_11.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_11.TabIndex = 59
        Me.Koug_NumKesN_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_11
        '
        Me.Koug_ComKesN_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_11.FormattingEnabled = True
        Me.Koug_ComKesN_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_11.Location = New System.Drawing.Point(39, 234)
        Me.Koug_ComKesN_11.Name = "Koug_ComKesN_11"
        Me.Koug_ComKesN_11.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_11.TabIndex = 58
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(4, 236)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(23, 12)
        Me.Label289.TabIndex = 57
        Me.Label289.Text = "2月"
        '
        'Koug_NumKesN_10
        '
        Me.Koug_NumKesN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_10.Location = New System.Drawing.Point(81, 213)
        Me.Koug_NumKesN_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_10.Name = "Koug_NumKesN_10"
        Me.Koug_NumKesN_10.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_10.TabIndex = 56
        Me.Koug_NumKesN_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_10
        '
        Me.Koug_ComKesN_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_10.FormattingEnabled = True
        Me.Koug_ComKesN_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_10.Location = New System.Drawing.Point(39, 212)
        Me.Koug_ComKesN_10.Name = "Koug_ComKesN_10"
        Me.Koug_ComKesN_10.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_10.TabIndex = 55
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(4, 214)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(23, 12)
        Me.Label290.TabIndex = 54
        Me.Label290.Text = "1月"
        '
        'Koug_NumKesN_9
        '
        Me.Koug_NumKesN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_9.Location = New System.Drawing.Point(81, 191)
        Me.Koug_NumKesN_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_9.Name = "Koug_NumKesN_9"
        Me.Koug_NumKesN_9.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_9.TabIndex = 53
        Me.Koug_NumKesN_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_9
        '
        Me.Koug_ComKesN_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_9.FormattingEnabled = True
        Me.Koug_ComKesN_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_9.Location = New System.Drawing.Point(39, 190)
        Me.Koug_ComKesN_9.Name = "Koug_ComKesN_9"
        Me.Koug_ComKesN_9.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_9.TabIndex = 52
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(4, 192)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(29, 12)
        Me.Label291.TabIndex = 51
        Me.Label291.Text = "12月"
        '
        'Koug_NumKesN_8
        '
        Me.Koug_NumKesN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_8.Location = New System.Drawing.Point(81, 169)
        Me.Koug_NumKesN_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_8.Name = "Koug_NumKesN_8"
        Me.Koug_NumKesN_8.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_8.TabIndex = 50
        Me.Koug_NumKesN_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_8
        '
        Me.Koug_ComKesN_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_8.FormattingEnabled = True
        Me.Koug_ComKesN_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_8.Location = New System.Drawing.Point(39, 168)
        Me.Koug_ComKesN_8.Name = "Koug_ComKesN_8"
        Me.Koug_ComKesN_8.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_8.TabIndex = 49
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(4, 170)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(29, 12)
        Me.Label292.TabIndex = 48
        Me.Label292.Text = "11月"
        '
        'Koug_NumKesN_7
        '
        Me.Koug_NumKesN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_7.Location = New System.Drawing.Point(81, 147)
        Me.Koug_NumKesN_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_7.Name = "Koug_NumKesN_7"
        Me.Koug_NumKesN_7.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_7.TabIndex = 47
        Me.Koug_NumKesN_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_7
        '
        Me.Koug_ComKesN_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_7.FormattingEnabled = True
        Me.Koug_ComKesN_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_7.Location = New System.Drawing.Point(39, 146)
        Me.Koug_ComKesN_7.Name = "Koug_ComKesN_7"
        Me.Koug_ComKesN_7.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_7.TabIndex = 46
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(4, 148)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(29, 12)
        Me.Label293.TabIndex = 45
        Me.Label293.Text = "10月"
        '
        'Koug_NumKesN_6
        '
        Me.Koug_NumKesN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_6.Location = New System.Drawing.Point(81, 125)
        Me.Koug_NumKesN_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_6.Name = "Koug_NumKesN_6"
        Me.Koug_NumKesN_6.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_6.TabIndex = 44
        Me.Koug_NumKesN_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_6
        '
        Me.Koug_ComKesN_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_6.FormattingEnabled = True
        Me.Koug_ComKesN_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_6.Location = New System.Drawing.Point(39, 124)
        Me.Koug_ComKesN_6.Name = "Koug_ComKesN_6"
        Me.Koug_ComKesN_6.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_6.TabIndex = 43
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(4, 126)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(23, 12)
        Me.Label294.TabIndex = 42
        Me.Label294.Text = "9月"
        '
        'Koug_NumKesN_5
        '
        Me.Koug_NumKesN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_5.Location = New System.Drawing.Point(81, 103)
        Me.Koug_NumKesN_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_5.Name = "Koug_NumKesN_5"
        Me.Koug_NumKesN_5.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_5.TabIndex = 41
        Me.Koug_NumKesN_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_5
        '
        Me.Koug_ComKesN_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_5.FormattingEnabled = True
        Me.Koug_ComKesN_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_5.Location = New System.Drawing.Point(39, 102)
        Me.Koug_ComKesN_5.Name = "Koug_ComKesN_5"
        Me.Koug_ComKesN_5.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_5.TabIndex = 40
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(4, 104)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(23, 12)
        Me.Label295.TabIndex = 39
        Me.Label295.Text = "8月"
        '
        'Koug_NumKesN_4
        '
        Me.Koug_NumKesN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_4.Location = New System.Drawing.Point(81, 81)
        Me.Koug_NumKesN_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_4.Name = "Koug_NumKesN_4"
        Me.Koug_NumKesN_4.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_4.TabIndex = 38
        Me.Koug_NumKesN_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_4
        '
        Me.Koug_ComKesN_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_4.FormattingEnabled = True
        Me.Koug_ComKesN_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_4.Location = New System.Drawing.Point(39, 80)
        Me.Koug_ComKesN_4.Name = "Koug_ComKesN_4"
        Me.Koug_ComKesN_4.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_4.TabIndex = 37
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(4, 82)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(23, 12)
        Me.Label296.TabIndex = 36
        Me.Label296.Text = "7月"
        '
        'Koug_NumKesN_3
        '
        Me.Koug_NumKesN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_3.Location = New System.Drawing.Point(81, 59)
        Me.Koug_NumKesN_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_3.Name = "Koug_NumKesN_3"
        Me.Koug_NumKesN_3.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_3.TabIndex = 35
        Me.Koug_NumKesN_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_3
        '
        Me.Koug_ComKesN_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_3.FormattingEnabled = True
        Me.Koug_ComKesN_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_3.Location = New System.Drawing.Point(39, 58)
        Me.Koug_ComKesN_3.Name = "Koug_ComKesN_3"
        Me.Koug_ComKesN_3.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_3.TabIndex = 34
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(4, 60)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(23, 12)
        Me.Label297.TabIndex = 33
        Me.Label297.Text = "6月"
        '
        'Koug_NumKesN_2
        '
        Me.Koug_NumKesN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_2.Location = New System.Drawing.Point(81, 37)
        Me.Koug_NumKesN_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_2.Name = "Koug_NumKesN_2"
        Me.Koug_NumKesN_2.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_2.TabIndex = 32
        Me.Koug_NumKesN_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_2
        '
        Me.Koug_ComKesN_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_2.FormattingEnabled = True
        Me.Koug_ComKesN_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_2.Location = New System.Drawing.Point(39, 36)
        Me.Koug_ComKesN_2.Name = "Koug_ComKesN_2"
        Me.Koug_ComKesN_2.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_2.TabIndex = 31
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(4, 38)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(23, 12)
        Me.Label298.TabIndex = 30
        Me.Label298.Text = "5月"
        '
        'Koug_NumKesN_1
        '
        Me.Koug_NumKesN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_1.Location = New System.Drawing.Point(81, 15)
        Me.Koug_NumKesN_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_1.Name = "Koug_NumKesN_1"
        Me.Koug_NumKesN_1.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_1.TabIndex = 29
        Me.Koug_NumKesN_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_1
        '
        Me.Koug_ComKesN_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKesN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComKesN_1.FormattingEnabled = True
        Me.Koug_ComKesN_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKesN_1.Location = New System.Drawing.Point(39, 14)
        Me.Koug_ComKesN_1.Name = "Koug_ComKesN_1"
        Me.Koug_ComKesN_1.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComKesN_1.TabIndex = 28
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(4, 16)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(23, 12)
        Me.Label299.TabIndex = 27
        Me.Label299.Text = "4月"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_13)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_12)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_12)
        Me.GroupBox44.Controls.Add(Me.Label300)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_11)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_13)
        Me.GroupBox44.Controls.Add(Me.Label301)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_11)
        Me.GroupBox44.Controls.Add(Me.Label302)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_10)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_10)
        Me.GroupBox44.Controls.Add(Me.Label303)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_9)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_9)
        Me.GroupBox44.Controls.Add(Me.Label304)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_8)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_8)
        Me.GroupBox44.Controls.Add(Me.Label305)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_7)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_7)
        Me.GroupBox44.Controls.Add(Me.Label306)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_6)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_6)
        Me.GroupBox44.Controls.Add(Me.Label307)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_5)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_5)
        Me.GroupBox44.Controls.Add(Me.Label308)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_4)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_4)
        Me.GroupBox44.Controls.Add(Me.Label309)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_3)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_3)
        Me.GroupBox44.Controls.Add(Me.Label310)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_2)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_2)
        Me.GroupBox44.Controls.Add(Me.Label311)
        Me.GroupBox44.Controls.Add(Me.Koug_NumSyusseki_1)
        Me.GroupBox44.Controls.Add(Me.Koug_ComSyusseki_1)
        Me.GroupBox44.Controls.Add(Me.Label312)
        Me.GroupBox44.Location = New System.Drawing.Point(426, 11)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox44.TabIndex = 41
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "出席日数"
        '
        'Koug_NumSyusseki_13
        '
        Me.Koug_NumSyusseki_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_13.Location = New System.Drawing.Point(81, 279)
        Me.Koug_NumSyusseki_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_13.Name = "Koug_NumSyusseki_13"
        Me.Koug_NumSyusseki_13.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_13.TabIndex = 62
        Me.Koug_NumSyusseki_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumSyusseki_12
        '
        Me.Koug_NumSyusseki_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_12.Location = New System.Drawing.Point(81, 257)
        Me.Koug_NumSyusseki_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_12.Name = "Koug_NumSyusseki_12"
        Me.Koug_NumSyusseki_12.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_12.TabIndex = 62
        Me.Koug_NumSyusseki_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_12
        '
        Me.Koug_ComSyusseki_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_12.FormattingEnabled = True
        Me.Koug_ComSyusseki_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_12.Location = New System.Drawing.Point(39, 256)
        Me.Koug_ComSyusseki_12.Name = "Koug_ComSyusseki_12"
        Me.Koug_ComSyusseki_12.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_12.TabIndex = 61
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(4, 258)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(23, 12)
        Me.Label300.TabIndex = 60
        Me.Label300.Text = "3月"
        '
        'Koug_NumSyusseki_11
        '
        Me.Koug_NumSyusseki_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyusseki_11.Location = New System.Drawing.Point(81, 235)
        Me.Koug_NumSyusseki_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyusseki_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyusseki_11.Name = "Koug_NumSyusseki_11"
        Me.Koug_NumSyusseki_11.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyusseki_11.TabIndex = 59
        Me.Koug_NumSyusseki_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyusseki_13
        '
        Me.Koug_ComSyusseki_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_13.FormattingEnabled = True
        Me.Koug_ComSyusseki_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_13.Location = New System.Drawing.Point(39, 278)
        Me.Koug_ComSyusseki_13.Name = "Koug_ComSyusseki_13"
        Me.Koug_ComSyusseki_13.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_13.TabIndex = 61
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(4, 280)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(29, 12)
        Me.Label301.TabIndex = 60
        Me.Label301.Text = "合計"
        '
        'Koug_ComSyusseki_11
        '
        Me.Koug_ComSyusseki_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyusseki_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyusseki_11.FormattingEnabled = True
        Me.Koug_ComSyusseki_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyusseki_11.Location = New System.Drawing.Point(39, 234)
        Me.Koug_ComSyusseki_11.Name = "Koug_ComSyusseki_11"
        Me.Koug_ComSyusseki_11.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyusseki_11.TabIndex = 58
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(4, 236)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(23, 12)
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
    End Sub
End Class
