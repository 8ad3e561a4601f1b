Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Chug_ComSya_4
        '
        Me.Chug_ComSya_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSya_4.Location = New System.Drawing.Point(85, 90)
        Me.Chug_ComSya_4.Name = "Chug_ComSya_4"
        Me.Chug_ComSya_4.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSya_4.TabIndex = 22
        '
        'Chug_NumSya_4
        '
        Me.Chug_NumSya_4.Location = New System.Drawing.Point(127, 91)
        Me.Chug_NumSya_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSya_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSya_4.Name = "Chug_NumSya_4"
        Me.Chug_NumSya_4.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSya_4.TabIndex = 23
        Me.Chug_NumSya_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSya_3
        '
        Me.Chug_ComSya_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSya_3.FormattingEnabled = True
        Me.Chug_ComSya_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSya_3.Location = New System.Drawing.Point(85, 64)
        Me.Chug_ComSya_3.Name = "Chug_ComSya_3"
        Me.Chug_ComSya_3.Size = New System.Drawing.Size(36, 20)
        Me.Chug_ComSya_3.TabIndex = 22
        '
        'Chug_NumSya_3
        '
        Me.Chug_NumSya_3.Location = New System.Drawing.Point(127, 65)
        Me.Chug_NumSya_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSya_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSya_3.Name = "Chug_NumSya_3"
        Me.Chug_NumSya_3.Size = New System.Drawing.Size(45, 19)
        Me.Chug_NumSya_3.TabIndex = 23
        Me.Chug_NumSya_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage_RangeSet_Chug3
        '
        Me.TabPage_RangeSet_Chug3.Controls.Add(Me.GroupBox14)
        Me.TabPage_RangeSet_Chug3.Controls.Add(Me.GroupBox15)
        Me.TabPage_RangeSet_Chug3.Controls.Add(Me.GroupBox16)
        Me.TabPage_RangeSet_Chug3.Controls.Add(Me.GroupBox17)
        Me.TabPage_RangeSet_Chug3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Chug3.Name = "TabPage_RangeSet_Chug3"
        Me.TabPage_RangeSet_Chug3.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Chug3.TabIndex = 6
        Me.TabPage_RangeSet_Chug3.Text = "中学年用シート3"
        Me.TabPage_RangeSet_Chug3.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_13)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_12)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_12)
        Me.GroupBox14.Controls.Add(Me.Label91)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_11)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_13)
        Me.GroupBox14.Controls.Add(Me.Label147)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_11)
        Me.GroupBox14.Controls.Add(Me.Label92)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_10)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_10)
        Me.GroupBox14.Controls.Add(Me.Label93)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_9)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_9)
        Me.GroupBox14.Controls.Add(Me.Label94)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_8)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_8)
        Me.GroupBox14.Controls.Add(Me.Label95)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_7)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_7)
        Me.GroupBox14.Controls.Add(Me.Label96)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_6)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_6)
        Me.GroupBox14.Controls.Add(Me.Label97)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_5)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_5)
        Me.GroupBox14.Controls.Add(Me.Label98)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_4)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_4)
        Me.GroupBox14.Controls.Add(Me.Label99)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_3)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_3)
        Me.GroupBox14.Controls.Add(Me.Label100)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_2)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_2)
        Me.GroupBox14.Controls.Add(Me.Label101)
        Me.GroupBox14.Controls.Add(Me.Chug_NumSyusseki_1)
        Me.GroupBox14.Controls.Add(Me.Chug_ComSyusseki_1)
        Me.GroupBox14.Controls.Add(Me.Label102)
        Me.GroupBox14.Location = New System.Drawing.Point(426, 11)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox14.TabIndex = 40
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "出席日数"
        '
        'Chug_NumSyusseki_13
        '
        Me.Chug_NumSyusseki_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_13.Location = New System.Drawing.Point(81, 279)
        Me.Chug_NumSyusseki_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_13.Name = "Chug_NumSyusseki_13"
        Me.Chug_NumSyusseki_13.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_13.TabIndex = 62
        Me.Chug_NumSyusseki_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumSyusseki_12
        '
        Me.Chug_NumSyusseki_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_12.Location = New System.Drawing.Point(81, 257)
        Me.Chug_NumSyusseki_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_12.Name = "Chug_NumSyusseki_12"
        Me.Chug_NumSyusseki_12.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_12.TabIndex = 62
        Me.Chug_NumSyusseki_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_12
        '
        Me.Chug_ComSyusseki_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_12.FormattingEnabled = True
        Me.Chug_ComSyusseki_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_12.Location = New System.Drawing.Point(39, 256)
        Me.Chug_ComSyusseki_12.Name = "Chug_ComSyusseki_12"
        Me.Chug_ComSyusseki_12.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_12.TabIndex = 61
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(4, 258)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(23, 12)
        Me.Label91.TabIndex = 60
        Me.Label91.Text = "3月"
        '
        'Chug_NumSyusseki_11
        '
        Me.Chug_NumSyusseki_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_11.Location = New System.Drawing.Point(81, 235)
        Me.Chug_NumSyusseki_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_11.Name = "Chug_NumSyusseki_11"
        Me.Chug_NumSyusseki_11.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_11.TabIndex = 59
        Me.Chug_NumSyusseki_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_13
        '
        Me.Chug_ComSyusseki_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_13.FormattingEnabled = True
        Me.Chug_ComSyusseki_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_13.Location = New System.Drawing.Point(39, 278)
        Me.Chug_ComSyusseki_13.Name = "Chug_ComSyusseki_13"
        Me.Chug_ComSyusseki_13.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_13.TabIndex = 61
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(4, 280)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(29, 12)
        Me.Label147.TabIndex = 60
        Me.Label147.Text = "合計"
        '
        'Chug_ComSyusseki_11
        '
        Me.Chug_ComSyusseki_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_11.FormattingEnabled = True
        Me.Chug_ComSyusseki_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_11.Location = New System.Drawing.Point(39, 234)
        Me.Chug_ComSyusseki_11.Name = "Chug_ComSyusseki_11"
        Me.Chug_ComSyusseki_11.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_11.TabIndex = 58
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(4, 236)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(23, 12)
        Me.Label92.TabIndex = 57
        Me.Label92.Text = "2月"
        '
        'Chug_NumSyusseki_10
        '
        Me.Chug_NumSyusseki_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_10.Location = New System.Drawing.Point(81, 213)
        Me.Chug_NumSyusseki_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_10.Name = "Chug_NumSyusseki_10"
        Me.Chug_NumSyusseki_10.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_10.TabIndex = 56
        Me.Chug_NumSyusseki_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_10
        '
        Me.Chug_ComSyusseki_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_10.FormattingEnabled = True
        Me.Chug_ComSyusseki_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_10.Location = New System.Drawing.Point(39, 212)
        Me.Chug_ComSyusseki_10.Name = "Chug_ComSyusseki_10"
        Me.Chug_ComSyusseki_10.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_10.TabIndex = 55
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(4, 214)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(23, 12)
        Me.Label93.TabIndex = 54
        Me.Label93.Text = "1月"
        '
        'Chug_NumSyusseki_9
        '
        Me.Chug_NumSyusseki_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_9.Location = New System.Drawing.Point(81, 191)
        Me.Chug_NumSyusseki_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_9.Name = "Chug_NumSyusseki_9"
        Me.Chug_NumSyusseki_9.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_9.TabIndex = 53
        Me.Chug_NumSyusseki_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_9
        '
        Me.Chug_ComSyusseki_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_9.FormattingEnabled = True
        Me.Chug_ComSyusseki_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_9.Location = New System.Drawing.Point(39, 190)
        Me.Chug_ComSyusseki_9.Name = "Chug_ComSyusseki_9"
        Me.Chug_ComSyusseki_9.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_9.TabIndex = 52
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(4, 192)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(29, 12)
        Me.Label94.TabIndex = 51
        Me.Label94.Text = "12月"
        '
        'Chug_NumSyusseki_8
        '
        Me.Chug_NumSyusseki_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_8.Location = New System.Drawing.Point(81, 169)
        Me.Chug_NumSyusseki_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_8.Name = "Chug_NumSyusseki_8"
        Me.Chug_NumSyusseki_8.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_8.TabIndex = 50
        Me.Chug_NumSyusseki_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_8
        '
        Me.Chug_ComSyusseki_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_8.FormattingEnabled = True
        Me.Chug_ComSyusseki_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_8.Location = New System.Drawing.Point(39, 168)
        Me.Chug_ComSyusseki_8.Name = "Chug_ComSyusseki_8"
        Me.Chug_ComSyusseki_8.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_8.TabIndex = 49
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(4, 170)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(29, 12)
        Me.Label95.TabIndex = 48
        Me.Label95.Text = "11月"
        '
        'Chug_NumSyusseki_7
        '
        Me.Chug_NumSyusseki_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_7.Location = New System.Drawing.Point(81, 147)
        Me.Chug_NumSyusseki_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_7.Name = "Chug_NumSyusseki_7"
        Me.Chug_NumSyusseki_7.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_7.TabIndex = 47
        Me.Chug_NumSyusseki_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_7
        '
        Me.Chug_ComSyusseki_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_7.FormattingEnabled = True
        Me.Chug_ComSyusseki_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_7.Location = New System.Drawing.Point(39, 146)
        Me.Chug_ComSyusseki_7.Name = "Chug_ComSyusseki_7"
        Me.Chug_ComSyusseki_7.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_7.TabIndex = 46
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(4, 148)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(29, 12)
        Me.Label96.TabIndex = 45
        Me.Label96.Text = "10月"
        '
        'Chug_NumSyusseki_6
        '
        Me.Chug_NumSyusseki_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_6.Location = New System.Drawing.Point(81, 125)
        Me.Chug_NumSyusseki_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_6.Name = "Chug_NumSyusseki_6"
        Me.Chug_NumSyusseki_6.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_6.TabIndex = 44
        Me.Chug_NumSyusseki_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_6
        '
        Me.Chug_ComSyusseki_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_6.FormattingEnabled = True
        Me.Chug_ComSyusseki_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_6.Location = New System.Drawing.Point(39, 124)
        Me.Chug_ComSyusseki_6.Name = "Chug_ComSyusseki_6"
        Me.Chug_ComSyusseki_6.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_6.TabIndex = 43
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(4, 126)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(23, 12)
        Me.Label97.TabIndex = 42
        Me.Label97.Text = "9月"
        '
        'Chug_NumSyusseki_5
        '
        Me.Chug_NumSyusseki_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_5.Location = New System.Drawing.Point(81, 103)
        Me.Chug_NumSyusseki_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_5.Name = "Chug_NumSyusseki_5"
        Me.Chug_NumSyusseki_5.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_5.TabIndex = 41
        Me.Chug_NumSyusseki_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_5
        '
        Me.Chug_ComSyusseki_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_5.FormattingEnabled = True
        Me.Chug_ComSyusseki_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_5.Location = New System.Drawing.Point(39, 102)
        Me.Chug_ComSyusseki_5.Name = "Chug_ComSyusseki_5"
        Me.Chug_ComSyusseki_5.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_5.TabIndex = 40
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(4, 104)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(23, 12)
        Me.Label98.TabIndex = 39
        Me.Label98.Text = "8月"
        '
        'Chug_NumSyusseki_4
        '
        Me.Chug_NumSyusseki_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_4.Location = New System.Drawing.Point(81, 81)
        Me.Chug_NumSyusseki_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_4.Name = "Chug_NumSyusseki_4"
        Me.Chug_NumSyusseki_4.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_4.TabIndex = 38
        Me.Chug_NumSyusseki_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_4
        '
        Me.Chug_ComSyusseki_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_4.FormattingEnabled = True
        Me.Chug_ComSyusseki_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_4.Location = New System.Drawing.Point(39, 80)
        Me.Chug_ComSyusseki_4.Name = "Chug_ComSyusseki_4"
        Me.Chug_ComSyusseki_4.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_4.TabIndex = 37
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(4, 82)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(23, 12)
        Me.Label99.TabIndex = 36
        Me.Label99.Text = "7月"
        '
        'Chug_NumSyusseki_3
        '
        Me.Chug_NumSyusseki_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_3.Location = New System.Drawing.Point(81, 59)
        Me.Chug_NumSyusseki_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_3.Name = "Chug_NumSyusseki_3"
        Me.Chug_NumSyusseki_3.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_3.TabIndex = 35
        Me.Chug_NumSyusseki_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_3
        '
        Me.Chug_ComSyusseki_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_3.FormattingEnabled = True
        Me.Chug_ComSyusseki_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_3.Location = New System.Drawing.Point(39, 58)
        Me.Chug_ComSyusseki_3.Name = "Chug_ComSyusseki_3"
        Me.Chug_ComSyusseki_3.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_3.TabIndex = 34
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(4, 60)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(23, 12)
        Me.Label100.TabIndex = 33
        Me.Label100.Text = "6月"
        '
        'Chug_NumSyusseki_2
        '
        Me.Chug_NumSyusseki_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_2.Location = New System.Drawing.Point(81, 37)
        Me.Chug_NumSyusseki_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_2.Name = "Chug_NumSyusseki_2"
        Me.Chug_NumSyusseki_2.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_2.TabIndex = 32
        Me.Chug_NumSyusseki_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_2
        '
        Me.Chug_ComSyusseki_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_2.FormattingEnabled = True
        Me.Chug_ComSyusseki_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_2.Location = New System.Drawing.Point(39, 36)
        Me.Chug_ComSyusseki_2.Name = "Chug_ComSyusseki_2"
        Me.Chug_ComSyusseki_2.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_2.TabIndex = 31
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(4, 38)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(23, 12)
        Me.Label101.TabIndex = 30
        Me.Label101.Text = "5月"
        '
        'Chug_NumSyusseki_1
        '
        Me.Chug_NumSyusseki_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyusseki_1.Location = New System.Drawing.Point(81, 15)
        Me.Chug_NumSyusseki_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyusseki_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyusseki_1.Name = "Chug_NumSyusseki_1"
        Me.Chug_NumSyusseki_1.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyusseki_1.TabIndex = 29
        Me.Chug_NumSyusseki_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyusseki_1
        '
        Me.Chug_ComSyusseki_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyusseki_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyusseki_1.FormattingEnabled = True
        Me.Chug_ComSyusseki_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyusseki_1.Location = New System.Drawing.Point(39, 14)
        Me.Chug_ComSyusseki_1.Name = "Chug_ComSyusseki_1"
        Me.Chug_ComSyusseki_1.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyusseki_1.TabIndex = 28
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(4, 16)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(23, 12)
        Me.Label102.TabIndex = 27
        Me.Label102.Text = "4月"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_13)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_12)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_12)
        Me.GroupBox15.Controls.Add(Me.Label103)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_13)
        Me.GroupBox15.Controls.Add(Me.Label146)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_11)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_11)
        Me.GroupBox15.Controls.Add(Me.Label104)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_10)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_10)
        Me.GroupBox15.Controls.Add(Me.Label105)
        Me.GroupBox15.Controls.Add(Me.Chug_NumKesN_9)
        Me.GroupBox15.Controls.Add(Me.Chug_ComKesN_9)
        Me.GroupBox15.Controls.Add(Me.Label106)
    End Sub

End Class
