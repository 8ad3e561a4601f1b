Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Me.Koug_ComKate_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKate_2.Location = New System.Drawing.Point(85, 38)
        Me.Koug_ComKate_2.Name = "Koug_ComKate_2"
        Me.Koug_ComKate_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKate_2.TabIndex = 19
        '
        'Koug_NumKate_2
        '
        Me.Koug_NumKate_2.Location = New System.Drawing.Point(127, 39)
        Me.Koug_NumKate_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKate_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKate_2.Name = "Koug_NumKate_2"
        Me.Koug_NumKate_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKate_2.TabIndex = 20
        Me.Koug_NumKate_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(6, 67)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(63, 12)
        Me.Label259.TabIndex = 21
        Me.Label259.Text = "生活の技能"
        '
        'Koug_ComKate_3
        '
        Me.Koug_ComKate_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKate_3.FormattingEnabled = True
        Me.Koug_ComKate_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKate_3.Location = New System.Drawing.Point(85, 64)
        Me.Koug_ComKate_3.Name = "Koug_ComKate_3"
        Me.Koug_ComKate_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKate_3.TabIndex = 22
        '
        'Koug_NumKate_3
        '
        Me.Koug_NumKate_3.Location = New System.Drawing.Point(127, 65)
        Me.Koug_NumKate_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKate_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKate_3.Name = "Koug_NumKate_3"
        Me.Koug_NumKate_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKate_3.TabIndex = 23
        Me.Koug_NumKate_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(6, 93)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(59, 12)
        Me.Label260.TabIndex = 24
        Me.Label260.Text = "知識・理解"
        '
        'Koug_ComKate_4
        '
        Me.Koug_ComKate_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKate_4.FormattingEnabled = True
        Me.Koug_ComKate_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComKate_4.Location = New System.Drawing.Point(85, 90)
        Me.Koug_ComKate_4.Name = "Koug_ComKate_4"
        Me.Koug_ComKate_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKate_4.TabIndex = 25
        '
        'Koug_NumKate_4
        '
        Me.Koug_NumKate_4.Location = New System.Drawing.Point(127, 91)
        Me.Koug_NumKate_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKate_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKate_4.Name = "Koug_NumKate_4"
        Me.Koug_NumKate_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKate_4.TabIndex = 26
        Me.Koug_NumKate_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_13)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_12)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_13)
        Me.GroupBox41.Controls.Add(Me.Label261)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_12)
        Me.GroupBox41.Controls.Add(Me.Label262)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_11)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_11)
        Me.GroupBox41.Controls.Add(Me.Label263)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_10)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_10)
        Me.GroupBox41.Controls.Add(Me.Label264)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_9)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_9)
        Me.GroupBox41.Controls.Add(Me.Label265)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_8)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_8)
        Me.GroupBox41.Controls.Add(Me.Label266)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_7)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_7)
        Me.GroupBox41.Controls.Add(Me.Label267)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_6)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_6)
        Me.GroupBox41.Controls.Add(Me.Label268)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_5)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_5)
        Me.GroupBox41.Controls.Add(Me.Label269)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_4)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_4)
        Me.GroupBox41.Controls.Add(Me.Label270)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_3)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_3)
        Me.GroupBox41.Controls.Add(Me.Label271)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_2)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_2)
        Me.GroupBox41.Controls.Add(Me.Label272)
        Me.GroupBox41.Controls.Add(Me.Koug_NumJyuN_1)
        Me.GroupBox41.Controls.Add(Me.Koug_ComJyuN_1)
        Me.GroupBox41.Controls.Add(Me.Label273)
        Me.GroupBox41.Location = New System.Drawing.Point(13, 11)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox41.TabIndex = 38
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "授業日数"
        '
        'Koug_NumJyuN_13
        '
        Me.Koug_NumJyuN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_13.Location = New System.Drawing.Point(81, 279)
        Me.Koug_NumJyuN_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_13.Name = "Koug_NumJyuN_13"
        Me.Koug_NumJyuN_13.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_13.TabIndex = 62
        Me.Koug_NumJyuN_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_NumJyuN_12
        '
        Me.Koug_NumJyuN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_12.Location = New System.Drawing.Point(81, 257)
        Me.Koug_NumJyuN_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_12.Name = "Koug_NumJyuN_12"
        Me.Koug_NumJyuN_12.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_12.TabIndex = 62
        Me.Koug_NumJyuN_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_13
        '
        Me.Koug_ComJyuN_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_13.FormattingEnabled = True
        Me.Koug_ComJyuN_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_13.Location = New System.Drawing.Point(39, 278)
        Me.Koug_ComJyuN_13.Name = "Koug_ComJyuN_13"
        Me.Koug_ComJyuN_13.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_13.TabIndex = 61
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(4, 280)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(29, 12)
        Me.Label261.TabIndex = 60
        Me.Label261.Text = "合計"
        '
        'Koug_ComJyuN_12
        '
        Me.Koug_ComJyuN_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_12.FormattingEnabled = True
        Me.Koug_ComJyuN_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_12.Location = New System.Drawing.Point(39, 256)
        Me.Koug_ComJyuN_12.Name = "Koug_ComJyuN_12"
        Me.Koug_ComJyuN_12.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_12.TabIndex = 61
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(4, 258)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(23, 12)
        Me.Label262.TabIndex = 60
        Me.Label262.Text = "3月"
        '
        'Koug_NumJyuN_11
        '
        Me.Koug_NumJyuN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_11.Location = New System.Drawing.Point(81, 235)
        Me.Koug_NumJyuN_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_11.Name = "Koug_NumJyuN_11"
        Me.Koug_NumJyuN_11.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_11.TabIndex = 59
        Me.Koug_NumJyuN_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_11
        '
        Me.Koug_ComJyuN_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_11.FormattingEnabled = True
        Me.Koug_ComJyuN_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_11.Location = New System.Drawing.Point(39, 234)
        Me.Koug_ComJyuN_11.Name = "Koug_ComJyuN_11"
        Me.Koug_ComJyuN_11.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_11.TabIndex = 58
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(4, 236)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(23, 12)
        Me.Label263.TabIndex = 57
        Me.Label263.Text = "2月"
        '
        'Koug_NumJyuN_10
        '
        Me.Koug_NumJyuN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_10.Location = New System.Drawing.Point(81, 213)
        Me.Koug_NumJyuN_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_10.Name = "Koug_NumJyuN_10"
        Me.Koug_NumJyuN_10.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_10.TabIndex = 56
        Me.Koug_NumJyuN_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_10
        '
        Me.Koug_ComJyuN_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_10.FormattingEnabled = True
        Me.Koug_ComJyuN_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_10.Location = New System.Drawing.Point(39, 212)
        Me.Koug_ComJyuN_10.Name = "Koug_ComJyuN_10"
        Me.Koug_ComJyuN_10.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_10.TabIndex = 55
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(4, 214)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(23, 12)
        Me.Label264.TabIndex = 54
        Me.Label264.Text = "1月"
        '
        'Koug_NumJyuN_9
        '
        Me.Koug_NumJyuN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_9.Location = New System.Drawing.Point(81, 191)
        Me.Koug_NumJyuN_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_9.Name = "Koug_NumJyuN_9"
        Me.Koug_NumJyuN_9.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_9.TabIndex = 53
        Me.Koug_NumJyuN_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_9
        '
        Me.Koug_ComJyuN_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_9.FormattingEnabled = True
        Me.Koug_ComJyuN_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_9.Location = New System.Drawing.Point(39, 190)
        Me.Koug_ComJyuN_9.Name = "Koug_ComJyuN_9"
        Me.Koug_ComJyuN_9.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_9.TabIndex = 52
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(4, 192)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(29, 12)
        Me.Label265.TabIndex = 51
        Me.Label265.Text = "12月"
        '
        'Koug_NumJyuN_8
        '
        Me.Koug_NumJyuN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_8.Location = New System.Drawing.Point(81, 169)
        Me.Koug_NumJyuN_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_8.Name = "Koug_NumJyuN_8"
        Me.Koug_NumJyuN_8.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_8.TabIndex = 50
        Me.Koug_NumJyuN_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_8
        '
        Me.Koug_ComJyuN_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_8.FormattingEnabled = True
        Me.Koug_ComJyuN_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_8.Location = New System.Drawing.Point(39, 168)
        Me.Koug_ComJyuN_8.Name = "Koug_ComJyuN_8"
        Me.Koug_ComJyuN_8.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_8.TabIndex = 49
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(4, 170)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(29, 12)
        Me.Label266.TabIndex = 48
        Me.Label266.Text = "11月"
        '
        'Koug_NumJyuN_7
        '
        Me.Koug_NumJyuN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_7.Location = New System.Drawing.Point(81, 147)
        Me.Koug_NumJyuN_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_7.Name = "Koug_NumJyuN_7"
        Me.Koug_NumJyuN_7.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_7.TabIndex = 47
        Me.Koug_NumJyuN_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_7
        '
        Me.Koug_ComJyuN_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_7.FormattingEnabled = True
        Me.Koug_ComJyuN_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_7.Location = New System.Drawing.Point(39, 146)
        Me.Koug_ComJyuN_7.Name = "Koug_ComJyuN_7"
        Me.Koug_ComJyuN_7.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_7.TabIndex = 46
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(4, 148)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(29, 12)
        Me.Label267.TabIndex = 45
        Me.Label267.Text = "10月"
        '
        'Koug_NumJyuN_6
        '
        Me.Koug_NumJyuN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_6.Location = New System.Drawing.Point(81, 125)
        Me.Koug_NumJyuN_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_6.Name = "Koug_NumJyuN_6"
        Me.Koug_NumJyuN_6.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_6.TabIndex = 44
        Me.Koug_NumJyuN_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_6
        '
        Me.Koug_ComJyuN_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_6.FormattingEnabled = True
        Me.Koug_ComJyuN_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_6.Location = New System.Drawing.Point(39, 124)
        Me.Koug_ComJyuN_6.Name = "Koug_ComJyuN_6"
        Me.Koug_ComJyuN_6.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_6.TabIndex = 43
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(4, 126)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(23, 12)
        Me.Label268.TabIndex = 42
        Me.Label268.Text = "9月"
        '
        'Koug_NumJyuN_5
        '
        Me.Koug_NumJyuN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_5.Location = New System.Drawing.Point(81, 103)
        Me.Koug_NumJyuN_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_5.Name = "Koug_NumJyuN_5"
        Me.Koug_NumJyuN_5.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_5.TabIndex = 41
        Me.Koug_NumJyuN_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_5
        '
        Me.Koug_ComJyuN_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_5.FormattingEnabled = True
        Me.Koug_ComJyuN_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_5.Location = New System.Drawing.Point(39, 102)
        Me.Koug_ComJyuN_5.Name = "Koug_ComJyuN_5"
        Me.Koug_ComJyuN_5.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_5.TabIndex = 40
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(4, 104)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(23, 12)
        Me.Label269.TabIndex = 39
        Me.Label269.Text = "8月"
        '
        'Koug_NumJyuN_4
        '
        Me.Koug_NumJyuN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_4.Location = New System.Drawing.Point(81, 81)
        Me.Koug_NumJyuN_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_4.Name = "Koug_NumJyuN_4"
        Me.Koug_NumJyuN_4.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_4.TabIndex = 38
        Me.Koug_NumJyuN_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_4
        '
        Me.Koug_ComJyuN_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_4.FormattingEnabled = True
        Me.Koug_ComJyuN_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_4.Location = New System.Drawing.Point(39, 80)
        Me.Koug_ComJyuN_4.Name = "Koug_ComJyuN_4"
        Me.Koug_ComJyuN_4.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_4.TabIndex = 37
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(4, 82)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(23, 12)
        Me.Label270.TabIndex = 36
        Me.Label270.Text = "7月"
        '
        'Koug_NumJyuN_3
        '
        Me.Koug_NumJyuN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_3.Location = New System.Drawing.Point(81, 59)
        Me.Koug_NumJyuN_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_3.Name = "Koug_NumJyuN_3"
        Me.Koug_NumJyuN_3.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_3.TabIndex = 35
        Me.Koug_NumJyuN_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_3
        '
        Me.Koug_ComJyuN_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_3.FormattingEnabled = True
        Me.Koug_ComJyuN_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_3.Location = New System.Drawing.Point(39, 58)
        Me.Koug_ComJyuN_3.Name = "Koug_ComJyuN_3"
        Me.Koug_ComJyuN_3.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_3.TabIndex = 34
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(4, 60)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(23, 12)
        Me.Label271.TabIndex = 33
        Me.Label271.Text = "6月"
        '
        'Koug_NumJyuN_2
        '
        Me.Koug_NumJyuN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_2.Location = New System.Drawing.Point(81, 37)
        Me.Koug_NumJyuN_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_2.Name = "Koug_NumJyuN_2"
        Me.Koug_NumJyuN_2.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_2.TabIndex = 32
        Me.Koug_NumJyuN_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_2
        '
        Me.Koug_ComJyuN_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_2.FormattingEnabled = True
        Me.Koug_ComJyuN_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Koug_ComJyuN_2.Location = New System.Drawing.Point(39, 36)
        Me.Koug_ComJyuN_2.Name = "Koug_ComJyuN_2"
        Me.Koug_ComJyuN_2.Size = New System.Drawing.Size(36, 19)
        Me.Koug_ComJyuN_2.TabIndex = 31
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(4, 38)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(23, 12)
        Me.Label272.TabIndex = 30
        Me.Label272.Text = "5月"
        '
        'Koug_NumJyuN_1
        '
        Me.Koug_NumJyuN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_NumJyuN_1.Location = New System.Drawing.Point(81, 15)
        Me.Koug_NumJyuN_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumJyuN_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumJyuN_1.Name = "Koug_NumJyuN_1"
        Me.Koug_NumJyuN_1.Size = New System.Drawing.Size(45, 18)
        Me.Koug_NumJyuN_1.TabIndex = 29
        Me.Koug_NumJyuN_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComJyuN_1
        '
        Me.Koug_ComJyuN_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComJyuN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koug_ComJyuN_1.FormattingEnabled = True
    End Sub

End Class
