Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.Koug_ComJyuN_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_1.Location = New System.Drawing.Point(39, 14)
        Me.Koug_ComJyuN_1.Name = "Koug_ComJyuN_1"
        Me.Koug_ComJyuN_1.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_1.TabIndex = 28
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(4, 16)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(23, 12)
        Me.Label273.TabIndex = 27
        Me.Label273.Text = "4月"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_13)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_12)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_12)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_13)
        Me.GroupBox42.Controls.Add(Me.Label274)
        Me.GroupBox42.Controls.Add(Me.Label275)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_11)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_11)
        Me.GroupBox42.Controls.Add(Me.Label276)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_10)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_10)
        Me.GroupBox42.Controls.Add(Me.Label277)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_9)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_9)
        Me.GroupBox42.Controls.Add(Me.Label278)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_8)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_8)
        Me.GroupBox42.Controls.Add(Me.Label279)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_7)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_7)
        Me.GroupBox42.Controls.Add(Me.Label280)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_6)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_6)
        Me.GroupBox42.Controls.Add(Me.Label281)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_5)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_5)
        Me.GroupBox42.Controls.Add(Me.Label282)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_4)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_4)
        Me.GroupBox42.Controls.Add(Me.Label283)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_3)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_3)
        Me.GroupBox42.Controls.Add(Me.Label284)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_2)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_2)
        Me.GroupBox42.Controls.Add(Me.Label285)
        Me.GroupBox42.Controls.Add(Me.Koug_NumSyuTei_1)
        Me.GroupBox42.Controls.Add(Me.Koug_ComSyuTei_1)
        Me.GroupBox42.Controls.Add(Me.Label286)
        Me.GroupBox42.Location = New System.Drawing.Point(150, 11)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox42.TabIndex = 39
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "出停・忌引"
        '
        'Koug_NumSyuTei_13
        '
        Me.Koug_NumSyuTei_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_13.Location = New System.Drawing.Point(81, 279)
        Me.Koug_NumSyuTei_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_13.Name = "Koug_NumSyuTei_13"
        Me.Koug_NumSyuTei_13.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_13.TabIndex = 62
        Me.Koug_NumSyuTei_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumSyuTei_12
        '
        Me.Koug_NumSyuTei_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_12.Location = New System.Drawing.Point(81, 257)
        Me.Koug_NumSyuTei_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_12.Name = "Koug_NumSyuTei_12"
        Me.Koug_NumSyuTei_12.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_12.TabIndex = 62
        Me.Koug_NumSyuTei_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_12
        '
        Me.Koug_ComSyuTei_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_12.FormattingEnabled = True
        Me.Koug_ComSyuTei_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_12.Location = New System.Drawing.Point(39, 256)
        Me.Koug_ComSyuTei_12.Name = "Koug_ComSyuTei_12"
        Me.Koug_ComSyuTei_12.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_12.TabIndex = 61
        '
        'Koug_ComSyuTei_13
        '
        Me.Koug_ComSyuTei_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_13.FormattingEnabled = True
        Me.Koug_ComSyuTei_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_13.Location = New System.Drawing.Point(39, 278)
        Me.Koug_ComSyuTei_13.Name = "Koug_ComSyuTei_13"
        Me.Koug_ComSyuTei_13.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_13.TabIndex = 61
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(4, 280)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(29, 12)
        Me.Label274.TabIndex = 60
        Me.Label274.Text = "合計"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(4, 258)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(23, 12)
        Me.Label275.TabIndex = 60
        Me.Label275.Text = "3月"
        '
        'Koug_NumSyuTei_11
        '
        Me.Koug_NumSyuTei_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_11.Location = New System.Drawing.Point(81, 235)
        Me.Koug_NumSyuTei_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_11.Name = "Koug_NumSyuTei_11"
        Me.Koug_NumSyuTei_11.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_11.TabIndex = 59
        Me.Koug_NumSyuTei_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_11
        '
        Me.Koug_ComSyuTei_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_11.FormattingEnabled = True
        Me.Koug_ComSyuTei_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_11.Location = New System.Drawing.Point(39, 234)
        Me.Koug_ComSyuTei_11.Name = "Koug_ComSyuTei_11"
        Me.Koug_ComSyuTei_11.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_11.TabIndex = 58
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(4, 236)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(23, 12)
        Me.Label276.TabIndex = 57
        Me.Label276.Text = "2月"
        '
        'Koug_NumSyuTei_10
        '
        Me.Koug_NumSyuTei_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_10.Location = New System.Drawing.Point(81, 213)
        Me.Koug_NumSyuTei_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_10.Name = "Koug_NumSyuTei_10"
        Me.Koug_NumSyuTei_10.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_10.TabIndex = 56
        Me.Koug_NumSyuTei_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_10
        '
        Me.Koug_ComSyuTei_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_10.FormattingEnabled = True
        Me.Koug_ComSyuTei_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_10.Location = New System.Drawing.Point(39, 212)
        Me.Koug_ComSyuTei_10.Name = "Koug_ComSyuTei_10"
        Me.Koug_ComSyuTei_10.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_10.TabIndex = 55
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(4, 214)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(23, 12)
        Me.Label277.TabIndex = 54
        Me.Label277.Text = "1月"
        '
        'Koug_NumSyuTei_9
        '
        Me.Koug_NumSyuTei_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_9.Location = New System.Drawing.Point(81, 191)
        Me.Koug_NumSyuTei_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_9.Name = "Koug_NumSyuTei_9"
        Me.Koug_NumSyuTei_9.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_9.TabIndex = 53
        Me.Koug_NumSyuTei_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_9
        '
        Me.Koug_ComSyuTei_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_9.FormattingEnabled = True
        Me.Koug_ComSyuTei_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_9.Location = New System.Drawing.Point(39, 190)
        Me.Koug_ComSyuTei_9.Name = "Koug_ComSyuTei_9"
        Me.Koug_ComSyuTei_9.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_9.TabIndex = 52
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(4, 192)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(29, 12)
        Me.Label278.TabIndex = 51
        Me.Label278.Text = "12月"
        '
        'Koug_NumSyuTei_8
        '
        Me.Koug_NumSyuTei_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_8.Location = New System.Drawing.Point(81, 169)
        Me.Koug_NumSyuTei_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_8.Name = "Koug_NumSyuTei_8"
        Me.Koug_NumSyuTei_8.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_8.TabIndex = 50
        Me.Koug_NumSyuTei_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_8
        '
        Me.Koug_ComSyuTei_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_8.FormattingEnabled = True
        Me.Koug_ComSyuTei_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_8.Location = New System.Drawing.Point(39, 168)
        Me.Koug_ComSyuTei_8.Name = "Koug_ComSyuTei_8"
        Me.Koug_ComSyuTei_8.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_8.TabIndex = 49
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(4, 170)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(29, 12)
        Me.Label279.TabIndex = 48
        Me.Label279.Text = "11月"
        '
        'Koug_NumSyuTei_7
        '
        Me.Koug_NumSyuTei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_7.Location = New System.Drawing.Point(81, 147)
        Me.Koug_NumSyuTei_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_7.Name = "Koug_NumSyuTei_7"
        Me.Koug_NumSyuTei_7.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_7.TabIndex = 47
        Me.Koug_NumSyuTei_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_7
        '
        Me.Koug_ComSyuTei_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_7.FormattingEnabled = True
        Me.Koug_ComSyuTei_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_7.Location = New System.Drawing.Point(39, 146)
        Me.Koug_ComSyuTei_7.Name = "Koug_ComSyuTei_7"
        Me.Koug_ComSyuTei_7.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_7.TabIndex = 46
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(4, 148)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(29, 12)
        Me.Label280.TabIndex = 45
        Me.Label280.Text = "10月"
        '
        'Koug_NumSyuTei_6
        '
        Me.Koug_NumSyuTei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_6.Location = New System.Drawing.Point(81, 125)
        Me.Koug_NumSyuTei_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_6.Name = "Koug_NumSyuTei_6"
        Me.Koug_NumSyuTei_6.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_6.TabIndex = 44
        Me.Koug_NumSyuTei_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_6
        '
        Me.Koug_ComSyuTei_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_6.FormattingEnabled = True
        Me.Koug_ComSyuTei_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_6.Location = New System.Drawing.Point(39, 124)
        Me.Koug_ComSyuTei_6.Name = "Koug_ComSyuTei_6"
        Me.Koug_ComSyuTei_6.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_6.TabIndex = 43
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(4, 126)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(23, 12)
        Me.Label281.TabIndex = 42
        Me.Label281.Text = "9月"
        '
        'Koug_NumSyuTei_5
        '
        Me.Koug_NumSyuTei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_5.Location = New System.Drawing.Point(81, 103)
        Me.Koug_NumSyuTei_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_5.Name = "Koug_NumSyuTei_5"
        Me.Koug_NumSyuTei_5.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_5.TabIndex = 41
        Me.Koug_NumSyuTei_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_5
        '
        Me.Koug_ComSyuTei_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_5.FormattingEnabled = True
        Me.Koug_ComSyuTei_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_5.Location = New System.Drawing.Point(39, 102)
        Me.Koug_ComSyuTei_5.Name = "Koug_ComSyuTei_5"
        Me.Koug_ComSyuTei_5.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_5.TabIndex = 40
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(4, 104)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(23, 12)
        Me.Label282.TabIndex = 39
        Me.Label282.Text = "8月"
        '
        'Koug_NumSyuTei_4
        '
        Me.Koug_NumSyuTei_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_4.Location = New System.Drawing.Point(81, 81)
        Me.Koug_NumSyuTei_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_4.Name = "Koug_NumSyuTei_4"
        Me.Koug_NumSyuTei_4.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_4.TabIndex = 38
        Me.Koug_NumSyuTei_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_4
        '
        Me.Koug_ComSyuTei_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_4.FormattingEnabled = True
        Me.Koug_ComSyuTei_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_4.Location = New System.Drawing.Point(39, 80)
        Me.Koug_ComSyuTei_4.Name = "Koug_ComSyuTei_4"
        Me.Koug_ComSyuTei_4.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_4.TabIndex = 37
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(4, 82)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(23, 12)
        Me.Label283.TabIndex = 36
        Me.Label283.Text = "7月"
        '
        'Koug_NumSyuTei_3
        '
        Me.Koug_NumSyuTei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_3.Location = New System.Drawing.Point(81, 59)
        Me.Koug_NumSyuTei_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_3.Name = "Koug_NumSyuTei_3"
        Me.Koug_NumSyuTei_3.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_3.TabIndex = 35
        Me.Koug_NumSyuTei_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_3
        '
        Me.Koug_ComSyuTei_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_3.FormattingEnabled = True
        Me.Koug_ComSyuTei_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_3.Location = New System.Drawing.Point(39, 58)
        Me.Koug_ComSyuTei_3.Name = "Koug_ComSyuTei_3"
        Me.Koug_ComSyuTei_3.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_3.TabIndex = 34
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(4, 60)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(23, 12)
        Me.Label284.TabIndex = 33
        Me.Label284.Text = "6月"
        '
        'Koug_NumSyuTei_2
        '
        Me.Koug_NumSyuTei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_2.Location = New System.Drawing.Point(81, 37)
        Me.Koug_NumSyuTei_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_2.Name = "Koug_NumSyuTei_2"
        Me.Koug_NumSyuTei_2.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_2.TabIndex = 32
        Me.Koug_NumSyuTei_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_2
        '
        Me.Koug_ComSyuTei_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_2.FormattingEnabled = True
        Me.Koug_ComSyuTei_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_2.Location = New System.Drawing.Point(39, 36)
        Me.Koug_ComSyuTei_2.Name = "Koug_ComSyuTei_2"
        Me.Koug_ComSyuTei_2.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_2.TabIndex = 31
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(4, 38)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(23, 12)
        Me.Label285.TabIndex = 30
        Me.Label285.Text = "5月"
        '
        'Koug_NumSyuTei_1
        '
        Me.Koug_NumSyuTei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumSyuTei_1.Location = New System.Drawing.Point(81, 15)
        Me.Koug_NumSyuTei_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSyuTei_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSyuTei_1.Name = "Koug_NumSyuTei_1"
        Me.Koug_NumSyuTei_1.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumSyuTei_1.TabIndex = 29
        Me.Koug_NumSyuTei_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSyuTei_1
        '
        Me.Koug_ComSyuTei_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSyuTei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComSyuTei_1.FormattingEnabled = True
        Me.Koug_ComSyuTei_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComSyuTei_1.Location = New System.Drawing.Point(39, 14)
        Me.Koug_ComSyuTei_1.Name = "Koug_ComSyuTei_1"
        Me.Koug_ComSyuTei_1.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComSyuTei_1.TabIndex = 28
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(4, 16)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(23, 12)
        Me.Label286.TabIndex = 27
        Me.Label286.Text = "4月"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_13)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_12)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_12)
        Me.GroupBox43.Controls.Add(Me.Label287)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_13)
        Me.GroupBox43.Controls.Add(Me.Label288)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_11)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_11)
        Me.GroupBox43.Controls.Add(Me.Label289)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_10)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_10)
        Me.GroupBox43.Controls.Add(Me.Label290)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_9)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_9)
        Me.GroupBox43.Controls.Add(Me.Label291)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_8)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_8)
        Me.GroupBox43.Controls.Add(Me.Label292)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_7)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_7)
        Me.GroupBox43.Controls.Add(Me.Label293)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_6)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_6)
        Me.GroupBox43.Controls.Add(Me.Label294)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_5)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_5)
        Me.GroupBox43.Controls.Add(Me.Label295)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_4)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_4)
        Me.GroupBox43.Controls.Add(Me.Label296)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_3)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_3)
        Me.GroupBox43.Controls.Add(Me.Label297)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_2)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_2)
        Me.GroupBox43.Controls.Add(Me.Label298)
        Me.GroupBox43.Controls.Add(Me.Koug_NumKesN_1)
        Me.GroupBox43.Controls.Add(Me.Koug_ComKesN_1)
        Me.GroupBox43.Controls.Add(Me.Label299)
        Me.GroupBox43.Location = New System.Drawing.Point(289, 11)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox43.TabIndex = 40
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "欠席日数"
        '
        'Koug_NumKesN_13
        '
        Me.Koug_NumKesN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_13.Location = New System.Drawing.Point(81, 279)
        Me.Koug_NumKesN_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_13.Name = "Koug_NumKesN_13"
        Me.Koug_NumKesN_13.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_13.TabIndex = 62
        Me.Koug_NumKesN_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumKesN_12
        '
        Me.Koug_NumKesN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumKesN_12.Location = New System.Drawing.Point(81, 257)
        Me.Koug_NumKesN_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKesN_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKesN_12.Name = "Koug_NumKesN_12"
        Me.Koug_NumKesN_12.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumKesN_12.TabIndex = 62
        Me.Koug_NumKesN_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComKesN_12
        '
        Me.Koug_ComKesN_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
