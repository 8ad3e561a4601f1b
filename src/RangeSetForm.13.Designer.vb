Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_8)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_8)
        Me.GroupBox15.Controls.Add(Me.Label107)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_7)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_7)
        Me.GroupBox15.Controls.Add(Me.Label108)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_6)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_6)
        Me.GroupBox15.Controls.Add(Me.Label109)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_5)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_5)
        Me.GroupBox15.Controls.Add(Me.Label110)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_4)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_4)
        Me.GroupBox15.Controls.Add(Me.Label111)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_3)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_3)
        Me.GroupBox15.Controls.Add(Me.Label112)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_2)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_2)
        Me.GroupBox15.Controls.Add(Me.Label113)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_1)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_1)
        Me.GroupBox15.Controls.Add(Me.Label114)
        Me.GroupBox15.Location = New System.Drawing.Point(289, 11)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox15.TabIndex = 39
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "欠席日数"
        '
        'Chug_NumKesN_13
        '
        Me.Chug_NumKesN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_13.Location = New System.Drawing.Point(81, 279)
        Me.Chug_NumKesN_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_13.Name = "Chug_NumKesN_13"
        Me.Chug_NumKesN_13.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_13.TabIndex = 62
        Me.Chug_NumKesN_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumKesN_12
        '
        Me.Chug_NumKesN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_12.Location = New System.Drawing.Point(81, 257)
        Me.Chug_NumKesN_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_12.Name = "Chug_NumKesN_12"
        Me.Chug_NumKesN_12.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_12.TabIndex = 62
        Me.Chug_NumKesN_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_12
        '
        Me.Chug_ComKesN_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_12.FormattingEnabled = True
        Me.Chug_ComKesN_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_12.Location = New System.Drawing.Point(39, 256)
        Me.Chug_ComKesN_12.Name = "Chug_ComKesN_12"
        Me.Chug_ComKesN_12.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_12.TabIndex = 61
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(4, 258)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(23, 12)
        Me.Label103.TabIndex = 60
        Me.Label103.Text = "3月"
        '
        'Chug_ComKesN_13
        '
        Me.Chug_ComKesN_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_13.FormattingEnabled = True
        Me.Chug_ComKesN_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_13.Location = New System.Drawing.Point(39, 278)
        Me.Chug_ComKesN_13.Name = "Chug_ComKesN_13"
        Me.Chug_ComKesN_13.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_13.TabIndex = 61
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(4, 280)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(29, 12)
        Me.Label146.TabIndex = 60
        Me.Label146.Text = "合計"
        '
        'Chug_NumKesN_11
        '
        Me.Chug_NumKesN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_11.Location = New System.Drawing.Point(81, 235)
        Me.Chug_NumKesN_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_11.Name = "Chug_NumKesN_11"
        Me.Chug_NumKesN_11.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_11.TabIndex = 59
        Me.Chug_NumKesN_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_11
        '
        Me.Chug_ComKesN_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_11.FormattingEnabled = True
        Me.Chug_ComKesN_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_11.Location = New System.Drawing.Point(39, 234)
        Me.Chug_ComKesN_11.Name = "Chug_ComKesN_11"
        Me.Chug_ComKesN_11.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_11.TabIndex = 58
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(4, 236)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(23, 12)
        Me.Label104.TabIndex = 57
        Me.Label104.Text = "2月"
        '
        'Chug_NumKesN_10
        '
        Me.Chug_NumKesN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_10.Location = New System.Drawing.Point(81, 213)
        Me.Chug_NumKesN_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_10.Name = "Chug_NumKesN_10"
        Me.Chug_NumKesN_10.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_10.TabIndex = 56
        Me.Chug_NumKesN_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_10
        '
        Me.Chug_ComKesN_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_10.FormattingEnabled = True
        Me.Chug_ComKesN_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_10.Location = New System.Drawing.Point(39, 212)
        Me.Chug_ComKesN_10.Name = "Chug_ComKesN_10"
        Me.Chug_ComKesN_10.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_10.TabIndex = 55
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(4, 214)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(23, 12)
        Me.Label105.TabIndex = 54
        Me.Label105.Text = "1月"
        '
        'Chug_NumKesN_9
        '
        Me.Chug_NumKesN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_9.Location = New System.Drawing.Point(81, 191)
        Me.Chug_NumKesN_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_9.Name = "Chug_NumKesN_9"
        Me.Chug_NumKesN_9.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_9.TabIndex = 53
        Me.Chug_NumKesN_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_9
        '
        Me.Chug_ComKesN_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_9.FormattingEnabled = True
        Me.Chug_ComKesN_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_9.Location = New System.Drawing.Point(39, 190)
        Me.Chug_ComKesN_9.Name = "Chug_ComKesN_9"
        Me.Chug_ComKesN_9.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_9.TabIndex = 52
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(4, 192)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(29, 12)
        Me.Label106.TabIndex = 51
        Me.Label106.Text = "12月"
        '
        'Chug_NumKesN_8
        '
        Me.Chug_NumKesN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_8.Location = New System.Drawing.Point(81, 169)
        Me.Chug_NumKesN_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_8.Name = "Chug_NumKesN_8"
        Me.Chug_NumKesN_8.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_8.TabIndex = 50
        Me.Chug_NumKesN_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_8
        '
        Me.Chug_ComKesN_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_8.FormattingEnabled = True
        Me.Chug_ComKesN_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_8.Location = New System.Drawing.Point(39, 168)
        Me.Chug_ComKesN_8.Name = "Chug_ComKesN_8"
        Me.Chug_ComKesN_8.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_8.TabIndex = 49
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(4, 170)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(29, 12)
        Me.Label107.TabIndex = 48
        Me.Label107.Text = "11月"
        '
        'Chug_NumKesN_7
        '
        Me.Chug_NumKesN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_7.Location = New System.Drawing.Point(81, 147)
        Me.Chug_NumKesN_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_7.Name = "Chug_NumKesN_7"
        Me.Chug_NumKesN_7.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_7.TabIndex = 47
        Me.Chug_NumKesN_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_7
        '
        Me.Chug_ComKesN_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_7.FormattingEnabled = True
        Me.Chug_ComKesN_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_7.Location = New System.Drawing.Point(39, 146)
        Me.Chug_ComKesN_7.Name = "Chug_ComKesN_7"
        Me.Chug_ComKesN_7.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_7.TabIndex = 46
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(4, 148)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(29, 12)
        Me.Label108.TabIndex = 45
        Me.Label108.Text = "10月"
        '
        'Chug_NumKesN_6
        '
        Me.Chug_NumKesN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_6.Location = New System.Drawing.Point(81, 125)
        Me.Chug_NumKesN_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_6.Name = "Chug_NumKesN_6"
        Me.Chug_NumKesN_6.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_6.TabIndex = 44
        Me.Chug_NumKesN_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_6
        '
        Me.Chug_ComKesN_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_6.FormattingEnabled = True
        Me.Chug_ComKesN_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_6.Location = New System.Drawing.Point(39, 124)
        Me.Chug_ComKesN_6.Name = "Chug_ComKesN_6"
        Me.Chug_ComKesN_6.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_6.TabIndex = 43
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(4, 126)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(23, 12)
        Me.Label109.TabIndex = 42
        Me.Label109.Text = "9月"
        '
        'Chug_NumKesN_5
        '
        Me.Chug_NumKesN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_5.Location = New System.Drawing.Point(81, 103)
        Me.Chug_NumKesN_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_5.Name = "Chug_NumKesN_5"
        Me.Chug_NumKesN_5.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_5.TabIndex = 41
        Me.Chug_NumKesN_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_5
        '
        Me.Chug_ComKesN_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_5.FormattingEnabled = True
        Me.Chug_ComKesN_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_5.Location = New System.Drawing.Point(39, 102)
        Me.Chug_ComKesN_5.Name = "Chug_ComKesN_5"
        Me.Chug_ComKesN_5.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_5.TabIndex = 40
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(4, 104)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(23, 12)
        Me.Label110.TabIndex = 39
        Me.Label110.Text = "8月"
        '
        'Chug_NumKesN_4
        '
        Me.Chug_NumKesN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_4.Location = New System.Drawing.Point(81, 81)
        Me.Chug_NumKesN_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_4.Name = "Chug_NumKesN_4"
        Me.Chug_NumKesN_4.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_4.TabIndex = 38
        Me.Chug_NumKesN_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_4
        '
        Me.Chug_ComKesN_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_4.FormattingEnabled = True
        Me.Chug_ComKesN_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_4.Location = New System.Drawing.Point(39, 80)
        Me.Chug_ComKesN_4.Name = "Chug_ComKesN_4"
        Me.Chug_ComKesN_4.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_4.TabIndex = 37
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(4, 82)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(23, 12)
        Me.Label111.TabIndex = 36
        Me.Label111.Text = "7月"
        '
        'Chug_NumKesN_3
        '
        Me.Chug_NumKesN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_3.Location = New System.Drawing.Point(81, 59)
        Me.Chug_NumKesN_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_3.Name = "Chug_NumKesN_3"
        Me.Chug_NumKesN_3.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_3.TabIndex = 35
        Me.Chug_NumKesN_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_3
        '
        Me.Chug_ComKesN_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_3.FormattingEnabled = True
        Me.Chug_ComKesN_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_3.Location = New System.Drawing.Point(39, 58)
        Me.Chug_ComKesN_3.Name = "Chug_ComKesN_3"
        Me.Chug_ComKesN_3.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_3.TabIndex = 34
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(4, 60)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(23, 12)
        Me.Label112.TabIndex = 33
        Me.Label112.Text = "6月"
        '
        'Chug_NumKesN_2
        '
        Me.Chug_NumKesN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_2.Location = New System.Drawing.Point(81, 37)
        Me.Chug_NumKesN_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_2.Name = "Chug_NumKesN_2"
        Me.Chug_NumKesN_2.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_2.TabIndex = 32
        Me.Chug_NumKesN_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_2
        '
        Me.Chug_ComKesN_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_2.FormattingEnabled = True
        Me.Chug_ComKesN_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_2.Location = New System.Drawing.Point(39, 36)
        Me.Chug_ComKesN_2.Name = "Chug_ComKesN_2"
        Me.Chug_ComKesN_2.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_2.TabIndex = 31
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(4, 38)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(23, 12)
        Me.Label113.TabIndex = 30
        Me.Label113.Text = "5月"
        '
        'Chug_NumKesN_1
        '
        Me.Chug_NumKesN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumKesN_1.Location = New System.Drawing.Point(81, 15)
        Me.Chug_NumKesN_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumKesN_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumKesN_1.Name = "Chug_NumKesN_1"
        Me.Chug_NumKesN_1.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumKesN_1.TabIndex = 29
        Me.Chug_NumKesN_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKesN_1
        '
        Me.Chug_ComKesN_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComKesN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComKesN_1.FormattingEnabled = True
        Me.Chug_ComKesN_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComKesN_1.Location = New System.Drawing.Point(39, 14)
        Me.Chug_ComKesN_1.Name = "Chug_ComKesN_1"
        Me.Chug_ComKesN_1.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComKesN_1.TabIndex = 28
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(4, 16)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(23, 12)
        Me.Label114.TabIndex = 27
        Me.Label114.Text = "4月"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_13)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_12)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_12)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_13)
        Me.GroupBox16.Controls.Add(Me.Label145)
        Me.GroupBox16.Controls.Add(Me.Label115)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_11)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_11)
        Me.GroupBox16.Controls.Add(Me.Label116)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_10)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_10)
        Me.GroupBox16.Controls.Add(Me.Label117)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_9)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_9)
        Me.GroupBox16.Controls.Add(Me.Label118)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_8)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_8)
        Me.GroupBox16.Controls.Add(Me.Label119)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_7)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_7)
        Me.GroupBox16.Controls.Add(Me.Label120)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_6)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_6)
        Me.GroupBox16.Controls.Add(Me.Label121)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_5)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_5)
        Me.GroupBox16.Controls.Add(Me.Label122)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_4)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_4)
        Me.GroupBox16.Controls.Add(Me.Label123)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_3)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_3)
        Me.GroupBox16.Controls.Add(Me.Label124)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_2)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_2)
        Me.GroupBox16.Controls.Add(Me.Label125)
        Me.GroupBox16.Controls.Add(Me.Chug_NumSyuTei_1)
        Me.GroupBox16.Controls.Add(Me.Chug_ComSyuTei_1)
        Me.GroupBox16.Controls.Add(Me.Label126)
        Me.GroupBox16.Location = New System.Drawing.Point(150, 11)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox16.TabIndex = 38
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "出停・忌引"
        '
        'Chug_NumSyuTei_13
        '
        Me.Chug_NumSyuTei_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_13.Location = New System.Drawing.Point(81, 279)
        Me.Chug_NumSyuTei_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_13.Name = "Chug_NumSyuTei_13"
        Me.Chug_NumSyuTei_13.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_13.TabIndex = 62
        Me.Chug_NumSyuTei_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumSyuTei_12
        '
        Me.Chug_NumSyuTei_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_12.Location = New System.Drawing.Point(81, 257)
        Me.Chug_NumSyuTei_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_12.Name = "Chug_NumSyuTei_12"
        Me.Chug_NumSyuTei_12.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_12.TabIndex = 62
        Me.Chug_NumSyuTei_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_12
        '
        Me.Chug_ComSyuTei_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_12.FormattingEnabled = True
        Me.Chug_ComSyuTei_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_12.Location = New System.Drawing.Point(39, 256)
        Me.Chug_ComSyuTei_12.Name = "Chug_ComSyuTei_12"
        Me.Chug_ComSyuTei_12.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_12.TabIndex = 61
        '
        'Chug_ComSyuTei_13
        '
        Me.Chug_ComSyuTei_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_13.FormattingEnabled = True
        Me.Chug_ComSyuTei_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_13.Location = New System.Drawing.Point(39, 278)
    End Sub

End Class
