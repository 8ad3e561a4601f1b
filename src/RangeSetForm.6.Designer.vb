Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Teig_ComSyusseki_3
        '
        Me.Teig_ComSyusseki_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_3.FormattingEnabled = True
        Me.Teig_ComSyusseki_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_3.Location = New System.Drawing.Point(39, 58)
        Me.Teig_ComSyusseki_3.Name = "Teig_ComSyusseki_3"
        Me.Teig_ComSyusseki_3.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_3.TabIndex = 34
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(4, 60)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(23, 12)
        Me.Label88.TabIndex = 33
        Me.Label88.Text = "6月"
        '
        'Teig_NumSyusseki_2
        '
        Me.Teig_NumSyusseki_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_2.Location = New System.Drawing.Point(81, 37)
        Me.Teig_NumSyusseki_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_2.Name = "Teig_NumSyusseki_2"
        Me.Teig_NumSyusseki_2.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_2.TabIndex = 32
        Me.Teig_NumSyusseki_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyusseki_2
        '
        Me.Teig_ComSyusseki_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_2.FormattingEnabled = True
        Me.Teig_ComSyusseki_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_2.Location = New System.Drawing.Point(39, 36)
        Me.Teig_ComSyusseki_2.Name = "Teig_ComSyusseki_2"
        Me.Teig_ComSyusseki_2.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_2.TabIndex = 31
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(4, 38)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(23, 12)
        Me.Label89.TabIndex = 30
        Me.Label89.Text = "5月"
        '
        'Teig_NumSyusseki_1
        '
        Me.Teig_NumSyusseki_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_1.Location = New System.Drawing.Point(81, 15)
        Me.Teig_NumSyusseki_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_1.Name = "Teig_NumSyusseki_1"
        Me.Teig_NumSyusseki_1.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_1.TabIndex = 29
        Me.Teig_NumSyusseki_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComSyusseki_1
        '
        Me.Teig_ComSyusseki_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_1.FormattingEnabled = True
        Me.Teig_ComSyusseki_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_1.Location = New System.Drawing.Point(39, 14)
        Me.Teig_ComSyusseki_1.Name = "Teig_ComSyusseki_1"
        Me.Teig_ComSyusseki_1.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_1.TabIndex = 28
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(4, 16)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(23, 12)
        Me.Label90.TabIndex = 27
        Me.Label90.Text = "4月"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_13)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_12)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_13)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_12)
        Me.GroupBox12.Controls.Add(Me.Label142)
        Me.GroupBox12.Controls.Add(Me.Label67)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_11)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_11)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_10)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_10)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_9)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_9)
        Me.GroupBox12.Controls.Add(Me.Label70)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_8)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_8)
        Me.GroupBox12.Controls.Add(Me.Label71)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_7)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_7)
        Me.GroupBox12.Controls.Add(Me.Label72)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_6)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_6)
        Me.GroupBox12.Controls.Add(Me.Label73)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_5)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_5)
        Me.GroupBox12.Controls.Add(Me.Label74)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_4)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_4)
        Me.GroupBox12.Controls.Add(Me.Label75)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_3)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_3)
        Me.GroupBox12.Controls.Add(Me.Label76)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_2)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_2)
        Me.GroupBox12.Controls.Add(Me.Label77)
        Me.GroupBox12.Controls.Add(Me.Teig_NumKesN_1)
        Me.GroupBox12.Controls.Add(Me.Teig_ComKesN_1)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Location = New System.Drawing.Point(289, 11)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "欠席日数"
        '
        'Teig_NumKesN_13
        '
        Me.Teig_NumKesN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_13.Location = New System.Drawing.Point(81, 279)
        Me.Teig_NumKesN_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_13.Name = "Teig_NumKesN_13"
        Me.Teig_NumKesN_13.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_13.TabIndex = 65
        Me.Teig_NumKesN_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_NumKesN_12
        '
        Me.Teig_NumKesN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_12.Location = New System.Drawing.Point(81, 257)
        Me.Teig_NumKesN_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_12.Name = "Teig_NumKesN_12"
        Me.Teig_NumKesN_12.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_12.TabIndex = 62
        Me.Teig_NumKesN_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_13
        '
        Me.Teig_ComKesN_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_13.FormattingEnabled = True
        Me.Teig_ComKesN_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_13.Location = New System.Drawing.Point(39, 278)
        Me.Teig_ComKesN_13.Name = "Teig_ComKesN_13"
        Me.Teig_ComKesN_13.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_13.TabIndex = 64
        '
        'Teig_ComKesN_12
        '
        Me.Teig_ComKesN_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_12.FormattingEnabled = True
        Me.Teig_ComKesN_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_12.Location = New System.Drawing.Point(39, 256)
        Me.Teig_ComKesN_12.Name = "Teig_ComKesN_12"
        Me.Teig_ComKesN_12.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_12.TabIndex = 61
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(4, 280)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(29, 12)
        Me.Label142.TabIndex = 63
        Me.Label142.Text = "合計"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(4, 258)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(23, 12)
        Me.Label67.TabIndex = 60
        Me.Label67.Text = "3月"
        '
        'Teig_NumKesN_11
        '
        Me.Teig_NumKesN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_11.Location = New System.Drawing.Point(81, 235)
        Me.Teig_NumKesN_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_11.Name = "Teig_NumKesN_11"
        Me.Teig_NumKesN_11.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_11.TabIndex = 59
        Me.Teig_NumKesN_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_11
        '
        Me.Teig_ComKesN_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_11.FormattingEnabled = True
        Me.Teig_ComKesN_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_11.Location = New System.Drawing.Point(39, 234)
        Me.Teig_ComKesN_11.Name = "Teig_ComKesN_11"
        Me.Teig_ComKesN_11.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_11.TabIndex = 58
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(4, 236)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(23, 12)
        Me.Label68.TabIndex = 57
        Me.Label68.Text = "2月"
        '
        'Teig_NumKesN_10
        '
        Me.Teig_NumKesN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_10.Location = New System.Drawing.Point(81, 213)
        Me.Teig_NumKesN_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_10.Name = "Teig_NumKesN_10"
        Me.Teig_NumKesN_10.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_10.TabIndex = 56
        Me.Teig_NumKesN_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_10
        '
        Me.Teig_ComKesN_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_10.FormattingEnabled = True
        Me.Teig_ComKesN_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_10.Location = New System.Drawing.Point(39, 212)
        Me.Teig_ComKesN_10.Name = "Teig_ComKesN_10"
        Me.Teig_ComKesN_10.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_10.TabIndex = 55
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(4, 214)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 12)
        Me.Label69.TabIndex = 54
        Me.Label69.Text = "1月"
        '
        'Teig_NumKesN_9
        '
        Me.Teig_NumKesN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_9.Location = New System.Drawing.Point(81, 191)
        Me.Teig_NumKesN_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_9.Name = "Teig_NumKesN_9"
        Me.Teig_NumKesN_9.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_9.TabIndex = 53
        Me.Teig_NumKesN_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_9
        '
        Me.Teig_ComKesN_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_9.FormattingEnabled = True
        Me.Teig_ComKesN_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_9.Location = New System.Drawing.Point(39, 190)
        Me.Teig_ComKesN_9.Name = "Teig_ComKesN_9"
        Me.Teig_ComKesN_9.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_9.TabIndex = 52
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(4, 192)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(29, 12)
        Me.Label70.TabIndex = 51
        Me.Label70.Text = "12月"
        '
        'Teig_NumKesN_8
        '
        Me.Teig_NumKesN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_8.Location = New System.Drawing.Point(81, 169)
        Me.Teig_NumKesN_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_8.Name = "Teig_NumKesN_8"
        Me.Teig_NumKesN_8.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_8.TabIndex = 50
        Me.Teig_NumKesN_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_8
        '
        Me.Teig_ComKesN_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_8.FormattingEnabled = True
        Me.Teig_ComKesN_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_8.Location = New System.Drawing.Point(39, 168)
        Me.Teig_ComKesN_8.Name = "Teig_ComKesN_8"
        Me.Teig_ComKesN_8.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_8.TabIndex = 49
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(4, 170)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(29, 12)
        Me.Label71.TabIndex = 48
        Me.Label71.Text = "11月"
        '
        'Teig_NumKesN_7
        '
        Me.Teig_NumKesN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_7.Location = New System.Drawing.Point(81, 147)
        Me.Teig_NumKesN_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_7.Name = "Teig_NumKesN_7"
        Me.Teig_NumKesN_7.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_7.TabIndex = 47
        Me.Teig_NumKesN_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_7
        '
        Me.Teig_ComKesN_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_7.FormattingEnabled = True
        Me.Teig_ComKesN_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_7.Location = New System.Drawing.Point(39, 146)
        Me.Teig_ComKesN_7.Name = "Teig_ComKesN_7"
        Me.Teig_ComKesN_7.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_7.TabIndex = 46
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(4, 148)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(29, 12)
        Me.Label72.TabIndex = 45
        Me.Label72.Text = "10月"
        '
        'Teig_NumKesN_6
        '
        Me.Teig_NumKesN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_6.Location = New System.Drawing.Point(81, 125)
        Me.Teig_NumKesN_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_6.Name = "Teig_NumKesN_6"
        Me.Teig_NumKesN_6.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_6.TabIndex = 44
        Me.Teig_NumKesN_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_6
        '
        Me.Teig_ComKesN_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_6.FormattingEnabled = True
        Me.Teig_ComKesN_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_6.Location = New System.Drawing.Point(39, 124)
        Me.Teig_ComKesN_6.Name = "Teig_ComKesN_6"
        Me.Teig_ComKesN_6.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_6.TabIndex = 43
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(4, 126)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 12)
        Me.Label73.TabIndex = 42
        Me.Label73.Text = "9月"
        '
        'Teig_NumKesN_5
        '
        Me.Teig_NumKesN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_5.Location = New System.Drawing.Point(81, 103)
        Me.Teig_NumKesN_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_5.Name = "Teig_NumKesN_5"
        Me.Teig_NumKesN_5.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_5.TabIndex = 41
        Me.Teig_NumKesN_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_5
        '
        Me.Teig_ComKesN_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_5.FormattingEnabled = True
        Me.Teig_ComKesN_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_5.Location = New System.Drawing.Point(39, 102)
        Me.Teig_ComKesN_5.Name = "Teig_ComKesN_5"
        Me.Teig_ComKesN_5.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_5.TabIndex = 40
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(4, 104)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 12)
        Me.Label74.TabIndex = 39
        Me.Label74.Text = "8月"
        '
        'Teig_NumKesN_4
        '
        Me.Teig_NumKesN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_4.Location = New System.Drawing.Point(81, 81)
        Me.Teig_NumKesN_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_4.Name = "Teig_NumKesN_4"
        Me.Teig_NumKesN_4.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_4.TabIndex = 38
        Me.Teig_NumKesN_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_4
        '
        Me.Teig_ComKesN_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_4.FormattingEnabled = True
        Me.Teig_ComKesN_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_4.Location = New System.Drawing.Point(39, 80)
        Me.Teig_ComKesN_4.Name = "Teig_ComKesN_4"
        Me.Teig_ComKesN_4.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_4.TabIndex = 37
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(4, 82)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(23, 12)
        Me.Label75.TabIndex = 36
        Me.Label75.Text = "7月"
        '
        'Teig_NumKesN_3
        '
        Me.Teig_NumKesN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_3.Location = New System.Drawing.Point(81, 59)
        Me.Teig_NumKesN_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_3.Name = "Teig_NumKesN_3"
        Me.Teig_NumKesN_3.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_3.TabIndex = 35
        Me.Teig_NumKesN_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_3
        '
        Me.Teig_ComKesN_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_3.FormattingEnabled = True
        Me.Teig_ComKesN_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_3.Location = New System.Drawing.Point(39, 58)
        Me.Teig_ComKesN_3.Name = "Teig_ComKesN_3"
        Me.Teig_ComKesN_3.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_3.TabIndex = 34
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(4, 60)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(23, 12)
        Me.Label76.TabIndex = 33
        Me.Label76.Text = "6月"
        '
        'Teig_NumKesN_2
        '
        Me.Teig_NumKesN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_2.Location = New System.Drawing.Point(81, 37)
        Me.Teig_NumKesN_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_2.Name = "Teig_NumKesN_2"
        Me.Teig_NumKesN_2.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_2.TabIndex = 32
        Me.Teig_NumKesN_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_2
        '
        Me.Teig_ComKesN_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_2.FormattingEnabled = True
        Me.Teig_ComKesN_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKesN_2.Location = New System.Drawing.Point(39, 36)
        Me.Teig_ComKesN_2.Name = "Teig_ComKesN_2"
        Me.Teig_ComKesN_2.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComKesN_2.TabIndex = 31
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(4, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(23, 12)
        Me.Label77.TabIndex = 30
        Me.Label77.Text = "5月"
        '
        'Teig_NumKesN_1
        '
        Me.Teig_NumKesN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumKesN_1.Location = New System.Drawing.Point(81, 15)
        Me.Teig_NumKesN_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKesN_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKesN_1.Name = "Teig_NumKesN_1"
        Me.Teig_NumKesN_1.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumKesN_1.TabIndex = 29
        Me.Teig_NumKesN_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKesN_1
        '
        Me.Teig_ComKesN_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKesN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComKesN_1.FormattingEnabled = True
    End Sub

End Class
