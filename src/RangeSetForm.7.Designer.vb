Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Teig_ComKesN_1
        '
        Me.Teig_ComKesN_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_1.Location = New System.Drawing.Point(39, 14)
        Me.Teig_ComKesN_1.Name = "Teig_ComKesN_1"
        Me.Teig_ComKesN_1.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_1.TabIndex = 28
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(4, 16)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(23, 12)
        Me.Label78.TabIndex = 27
        Me.Label78.Text = "4月"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_13)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_13)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_12)
        Me.GroupBox11.Controls.Add(Me.Label141)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_12)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_11)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_11)
        Me.GroupBox11.Controls.Add(Me.Label56)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_10)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_10)
        Me.GroupBox11.Controls.Add(Me.Label57)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_9)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_9)
        Me.GroupBox11.Controls.Add(Me.Label58)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_8)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_8)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_7)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_7)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_6)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_6)
        Me.GroupBox11.Controls.Add(Me.Label61)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_5)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_5)
        Me.GroupBox11.Controls.Add(Me.Label62)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_4)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_4)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_3)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_3)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_2)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_2)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.Teig_NumSyuTei_1)
        Me.GroupBox11.Controls.Add(Me.Teig_ComSyuTei_1)
        Me.GroupBox11.Controls.Add(Me.Label66)
        Me.GroupBox11.Location = New System.Drawing.Point(150, 11)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "出停・忌引"
        '
        'Teig_NumSyuTei_13
        '
        Me.Teig_NumSyuTei_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_13.Location = New System.Drawing.Point(81, 279)
        Me.Teig_NumSyuTei_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_13.Name = "Teig_NumSyuTei_13"
        Me.Teig_NumSyuTei_13.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_13.TabIndex = 65
        Me.Teig_NumSyuTei_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_13
        '
        Me.Teig_ComSyuTei_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_13.FormattingEnabled = True
        Me.Teig_ComSyuTei_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_13.Location = New System.Drawing.Point(39, 278)
        Me.Teig_ComSyuTei_13.Name = "Teig_ComSyuTei_13"
        Me.Teig_ComSyuTei_13.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_13.TabIndex = 64
        '
        'Teig_NumSyuTei_12
        '
        Me.Teig_NumSyuTei_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_12.Location = New System.Drawing.Point(81, 257)
        Me.Teig_NumSyuTei_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_12.Name = "Teig_NumSyuTei_12"
        Me.Teig_NumSyuTei_12.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_12.TabIndex = 62
        Me.Teig_NumSyuTei_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(4, 280)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(29, 12)
        Me.Label141.TabIndex = 63
        Me.Label141.Text = "合計"
        '
        'Teig_ComSyuTei_12
        '
        Me.Teig_ComSyuTei_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_12.FormattingEnabled = True
        Me.Teig_ComSyuTei_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_12.Location = New System.Drawing.Point(39, 256)
        Me.Teig_ComSyuTei_12.Name = "Teig_ComSyuTei_12"
        Me.Teig_ComSyuTei_12.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_12.TabIndex = 61
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(4, 258)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(23, 12)
        Me.Label55.TabIndex = 60
        Me.Label55.Text = "3月"
        '
        'Teig_NumSyuTei_11
        '
        Me.Teig_NumSyuTei_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_11.Location = New System.Drawing.Point(81, 235)
        Me.Teig_NumSyuTei_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_11.Name = "Teig_NumSyuTei_11"
        Me.Teig_NumSyuTei_11.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_11.TabIndex = 59
        Me.Teig_NumSyuTei_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_11
        '
        Me.Teig_ComSyuTei_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_11.FormattingEnabled = True
        Me.Teig_ComSyuTei_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_11.Location = New System.Drawing.Point(39, 234)
        Me.Teig_ComSyuTei_11.Name = "Teig_ComSyuTei_11"
        Me.Teig_ComSyuTei_11.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_11.TabIndex = 58
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(4, 236)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 12)
        Me.Label56.TabIndex = 57
        Me.Label56.Text = "2月"
        '
        'Teig_NumSyuTei_10
        '
        Me.Teig_NumSyuTei_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_10.Location = New System.Drawing.Point(81, 213)
        Me.Teig_NumSyuTei_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_10.Name = "Teig_NumSyuTei_10"
        Me.Teig_NumSyuTei_10.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_10.TabIndex = 56
        Me.Teig_NumSyuTei_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_10
        '
        Me.Teig_ComSyuTei_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_10.FormattingEnabled = True
        Me.Teig_ComSyuTei_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_10.Location = New System.Drawing.Point(39, 212)
        Me.Teig_ComSyuTei_10.Name = "Teig_ComSyuTei_10"
        Me.Teig_ComSyuTei_10.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_10.TabIndex = 55
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(4, 214)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(23, 12)
        Me.Label57.TabIndex = 54
        Me.Label57.Text = "1月"
        '
        'Teig_NumSyuTei_9
        '
        Me.Teig_NumSyuTei_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_9.Location = New System.Drawing.Point(81, 191)
        Me.Teig_NumSyuTei_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_9.Name = "Teig_NumSyuTei_9"
        Me.Teig_NumSyuTei_9.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_9.TabIndex = 53
        Me.Teig_NumSyuTei_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_9
        '
        Me.Teig_ComSyuTei_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_9.FormattingEnabled = True
        Me.Teig_ComSyuTei_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_9.Location = New System.Drawing.Point(39, 190)
        Me.Teig_ComSyuTei_9.Name = "Teig_ComSyuTei_9"
        Me.Teig_ComSyuTei_9.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_9.TabIndex = 52
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(4, 192)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(29, 12)
        Me.Label58.TabIndex = 51
        Me.Label58.Text = "12月"
        '
        'Teig_NumSyuTei_8
        '
        Me.Teig_NumSyuTei_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_8.Location = New System.Drawing.Point(81, 169)
        Me.Teig_NumSyuTei_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_8.Name = "Teig_NumSyuTei_8"
        Me.Teig_NumSyuTei_8.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_8.TabIndex = 50
        Me.Teig_NumSyuTei_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_8
        '
        Me.Teig_ComSyuTei_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_8.FormattingEnabled = True
        Me.Teig_ComSyuTei_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_8.Location = New System.Drawing.Point(39, 168)
        Me.Teig_ComSyuTei_8.Name = "Teig_ComSyuTei_8"
        Me.Teig_ComSyuTei_8.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_8.TabIndex = 49
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(4, 170)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 12)
        Me.Label59.TabIndex = 48
        Me.Label59.Text = "11月"
        '
        'Teig_NumSyuTei_7
        '
        Me.Teig_NumSyuTei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_7.Location = New System.Drawing.Point(81, 147)
        Me.Teig_NumSyuTei_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_7.Name = "Teig_NumSyuTei_7"
        Me.Teig_NumSyuTei_7.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_7.TabIndex = 47
        Me.Teig_NumSyuTei_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_7
        '
        Me.Teig_ComSyuTei_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_7.FormattingEnabled = True
        Me.Teig_ComSyuTei_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_7.Location = New System.Drawing.Point(39, 146)
        Me.Teig_ComSyuTei_7.Name = "Teig_ComSyuTei_7"
        Me.Teig_ComSyuTei_7.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_7.TabIndex = 46
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(4, 148)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 12)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = "10月"
        '
        'Teig_NumSyuTei_6
        '
        Me.Teig_NumSyuTei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_6.Location = New System.Drawing.Point(81, 125)
        Me.Teig_NumSyuTei_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_6.Name = "Teig_NumSyuTei_6"
        Me.Teig_NumSyuTei_6.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_6.TabIndex = 44
        Me.Teig_NumSyuTei_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_6
        '
        Me.Teig_ComSyuTei_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_6.FormattingEnabled = True
        Me.Teig_ComSyuTei_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_6.Location = New System.Drawing.Point(39, 124)
        Me.Teig_ComSyuTei_6.Name = "Teig_ComSyuTei_6"
        Me.Teig_ComSyuTei_6.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_6.TabIndex = 43
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(4, 126)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(23, 12)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = "9月"
        '
        'Teig_NumSyuTei_5
        '
        Me.Teig_NumSyuTei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_5.Location = New System.Drawing.Point(81, 103)
        Me.Teig_NumSyuTei_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_5.Name = "Teig_NumSyuTei_5"
        Me.Teig_NumSyuTei_5.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_5.TabIndex = 41
        Me.Teig_NumSyuTei_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_5
        '
        Me.Teig_ComSyuTei_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_5.FormattingEnabled = True
        Me.Teig_ComSyuTei_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_5.Location = New System.Drawing.Point(39, 102)
        Me.Teig_ComSyuTei_5.Name = "Teig_ComSyuTei_5"
        Me.Teig_ComSyuTei_5.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_5.TabIndex = 40
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(4, 104)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(23, 12)
        Me.Label62.TabIndex = 39
        Me.Label62.Text = "8月"
        '
        'Teig_NumSyuTei_4
        '
        Me.Teig_NumSyuTei_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_4.Location = New System.Drawing.Point(81, 81)
        Me.Teig_NumSyuTei_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_4.Name = "Teig_NumSyuTei_4"
        Me.Teig_NumSyuTei_4.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_4.TabIndex = 38
        Me.Teig_NumSyuTei_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_4
        '
        Me.Teig_ComSyuTei_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_4.FormattingEnabled = True
        Me.Teig_ComSyuTei_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_4.Location = New System.Drawing.Point(39, 80)
        Me.Teig_ComSyuTei_4.Name = "Teig_ComSyuTei_4"
        Me.Teig_ComSyuTei_4.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_4.TabIndex = 37
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(4, 82)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(23, 12)
        Me.Label63.TabIndex = 36
        Me.Label63.Text = "7月"
        '
        'Teig_NumSyuTei_3
        '
        Me.Teig_NumSyuTei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_3.Location = New System.Drawing.Point(81, 59)
        Me.Teig_NumSyuTei_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_3.Name = "Teig_NumSyuTei_3"
        Me.Teig_NumSyuTei_3.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_3.TabIndex = 35
        Me.Teig_NumSyuTei_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_3
        '
        Me.Teig_ComSyuTei_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_3.FormattingEnabled = True
        Me.Teig_ComSyuTei_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_3.Location = New System.Drawing.Point(39, 58)
        Me.Teig_ComSyuTei_3.Name = "Teig_ComSyuTei_3"
        Me.Teig_ComSyuTei_3.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_3.TabIndex = 34
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(4, 60)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(23, 12)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "6月"
        '
        'Teig_NumSyuTei_2
        '
        Me.Teig_NumSyuTei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_2.Location = New System.Drawing.Point(81, 37)
        Me.Teig_NumSyuTei_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_2.Name = "Teig_NumSyuTei_2"
        Me.Teig_NumSyuTei_2.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_2.TabIndex = 32
        Me.Teig_NumSyuTei_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_2
        '
        Me.Teig_ComSyuTei_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_2.FormattingEnabled = True
        Me.Teig_ComSyuTei_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_2.Location = New System.Drawing.Point(39, 36)
        Me.Teig_ComSyuTei_2.Name = "Teig_ComSyuTei_2"
        Me.Teig_ComSyuTei_2.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_2.TabIndex = 31
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(4, 38)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(23, 12)
        Me.Label65.TabIndex = 30
        Me.Label65.Text = "5月"
        '
        'Teig_NumSyuTei_1
        '
        Me.Teig_NumSyuTei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyuTei_1.Location = New System.Drawing.Point(81, 15)
        Me.Teig_NumSyuTei_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyuTei_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyuTei_1.Name = "Teig_NumSyuTei_1"
        Me.Teig_NumSyuTei_1.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyuTei_1.TabIndex = 29
        Me.Teig_NumSyuTei_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyuTei_1
        '
        Me.Teig_ComSyuTei_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyuTei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyuTei_1.FormattingEnabled = True
        Me.Teig_ComSyuTei_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyuTei_1.Location = New System.Drawing.Point(39, 14)
        Me.Teig_ComSyuTei_1.Name = "Teig_ComSyuTei_1"
        Me.Teig_ComSyuTei_1.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyuTei_1.TabIndex = 28
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(4, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(23, 12)
        Me.Label66.TabIndex = 27
        Me.Label66.Text = "4月"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_13)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_13)
        Me.GroupBox10.Controls.Add(Me.Label140)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_12)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_12)
        Me.GroupBox10.Controls.Add(Me.Label53)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_11)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_11)
        Me.GroupBox10.Controls.Add(Me.Label54)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_10)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_10)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_9)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_9)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_8)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_8)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_7)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_7)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_6)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_6)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_5)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_5)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_4)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_4)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_3)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_3)
        Me.GroupBox10.Controls.Add(Me.Label50)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_2)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_2)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.Teig_NumJyuN_1)
        Me.GroupBox10.Controls.Add(Me.Teig_ComJyuN_1)
        Me.GroupBox10.Controls.Add(Me.Label52)
        Me.GroupBox10.Location = New System.Drawing.Point(13, 11)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "授業日数"
        '
        'Teig_NumJyuN_13
        '
        Me.Teig_NumJyuN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumJyuN_13.Location = New System.Drawing.Point(81, 279)
        Me.Teig_NumJyuN_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumJyuN_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumJyuN_13.Name = "Teig_NumJyuN_13"
        Me.Teig_NumJyuN_13.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumJyuN_13.TabIndex = 65
        Me.Teig_NumJyuN_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_13
        '
        Me.Teig_ComJyuN_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComJyuN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComJyuN_13.FormattingEnabled = True
    End Sub

End Class
