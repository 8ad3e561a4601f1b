Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''InitializeComponent() の設定に必須のメソッドです。
    '''コード エディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Chug_ComSyuTei_13
        '
        Me.Chug_ComSyuTei_13.Name = "Chug_ComSyuTei_13"
        Me.Chug_ComSyuTei_13.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_13.TabIndex = 61
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(4, 280)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(29, 12)
        Me.Label145.TabIndex = 60
        Me.Label145.Text = "合計"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(4, 258)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(23, 12)
        Me.Label115.TabIndex = 60
        Me.Label115.Text = "3月"
        '
        'Chug_NumSyuTei_11
        '
        Me.Chug_NumSyuTei_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_11.Location = New System.Drawing.Point(81, 235)
        Me.Chug_NumSyuTei_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_11.Name = "Chug_NumSyuTei_11"
        Me.Chug_NumSyuTei_11.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_11.TabIndex = 59
        Me.Chug_NumSyuTei_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_11
        '
        Me.Chug_ComSyuTei_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_11.FormattingEnabled = True
        Me.Chug_ComSyuTei_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_11.Location = New System.Drawing.Point(39, 234)
        Me.Chug_ComSyuTei_11.Name = "Chug_ComSyuTei_11"
        Me.Chug_ComSyuTei_11.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_11.TabIndex = 58
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(4, 236)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(23, 12)
        Me.Label116.TabIndex = 57
        Me.Label116.Text = "2月"
        '
        'Chug_NumSyuTei_10
        '
        Me.Chug_NumSyuTei_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_10.Location = New System.Drawing.Point(81, 213)
        Me.Chug_NumSyuTei_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_10.Name = "Chug_NumSyuTei_10"
        Me.Chug_NumSyuTei_10.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_10.TabIndex = 56
        Me.Chug_NumSyuTei_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_10
        '
        Me.Chug_ComSyuTei_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_10.FormattingEnabled = True
        Me.Chug_ComSyuTei_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_10.Location = New System.Drawing.Point(39, 212)
        Me.Chug_ComSyuTei_10.Name = "Chug_ComSyuTei_10"
        Me.Chug_ComSyuTei_10.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_10.TabIndex = 55
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(4, 214)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(23, 12)
        Me.Label117.TabIndex = 54
        Me.Label117.Text = "1月"
        '
        'Chug_NumSyuTei_9
        '
        Me.Chug_NumSyuTei_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_9.Location = New System.Drawing.Point(81, 191)
        Me.Chug_NumSyuTei_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_9.Name = "Chug_NumSyuTei_9"
        Me.Chug_NumSyuTei_9.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_9.TabIndex = 53
        Me.Chug_NumSyuTei_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_9
        '
        Me.Chug_ComSyuTei_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_9.FormattingEnabled = True
        Me.Chug_ComSyuTei_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_9.Location = New System.Drawing.Point(39, 190)
        Me.Chug_ComSyuTei_9.Name = "Chug_ComSyuTei_9"
        Me.Chug_ComSyuTei_9.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_9.TabIndex = 52
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(4, 192)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(29, 12)
        Me.Label118.TabIndex = 51
        Me.Label118.Text = "12月"
        '
        'Chug_NumSyuTei_8
        '
        Me.Chug_NumSyuTei_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_8.Location = New System.Drawing.Point(81, 169)
        Me.Chug_NumSyuTei_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_8.Name = "Chug_NumSyuTei_8"
        Me.Chug_NumSyuTei_8.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_8.TabIndex = 50
        Me.Chug_NumSyuTei_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_8
        '
        Me.Chug_ComSyuTei_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_8.FormattingEnabled = True
        Me.Chug_ComSyuTei_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_8.Location = New System.Drawing.Point(39, 168)
        Me.Chug_ComSyuTei_8.Name = "Chug_ComSyuTei_8"
        Me.Chug_ComSyuTei_8.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_8.TabIndex = 49
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(4, 170)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(29, 12)
        Me.Label119.TabIndex = 48
        Me.Label119.Text = "11月"
        '
        'Chug_NumSyuTei_7
        '
        Me.Chug_NumSyuTei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_7.Location = New System.Drawing.Point(81, 147)
        Me.Chug_NumSyuTei_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_7.Name = "Chug_NumSyuTei_7"
        Me.Chug_NumSyuTei_7.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_7.TabIndex = 47
        Me.Chug_NumSyuTei_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_7
        '
        Me.Chug_ComSyuTei_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_7.FormattingEnabled = True
        Me.Chug_ComSyuTei_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_7.Location = New System.Drawing.Point(39, 146)
        Me.Chug_ComSyuTei_7.Name = "Chug_ComSyuTei_7"
        Me.Chug_ComSyuTei_7.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_7.TabIndex = 46
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(4, 148)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(29, 12)
        Me.Label120.TabIndex = 45
        Me.Label120.Text = "10月"
        '
        'Chug_NumSyuTei_6
        '
        Me.Chug_NumSyuTei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_6.Location = New System.Drawing.Point(81, 125)
        Me.Chug_NumSyuTei_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_6.Name = "Chug_NumSyuTei_6"
        Me.Chug_NumSyuTei_6.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_6.TabIndex = 44
        Me.Chug_NumSyuTei_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_6
        '
        Me.Chug_ComSyuTei_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_6.FormattingEnabled = True
        Me.Chug_ComSyuTei_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_6.Location = New System.Drawing.Point(39, 124)
        Me.Chug_ComSyuTei_6.Name = "Chug_ComSyuTei_6"
        Me.Chug_ComSyuTei_6.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_6.TabIndex = 43
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(4, 126)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(23, 12)
        Me.Label121.TabIndex = 42
        Me.Label121.Text = "9月"
        '
        'Chug_NumSyuTei_5
        '
        Me.Chug_NumSyuTei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_5.Location = New System.Drawing.Point(81, 103)
        Me.Chug_NumSyuTei_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_5.Name = "Chug_NumSyuTei_5"
        Me.Chug_NumSyuTei_5.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_5.TabIndex = 41
        Me.Chug_NumSyuTei_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_5
        '
        Me.Chug_ComSyuTei_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_5.FormattingEnabled = True
        Me.Chug_ComSyuTei_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_5.Location = New System.Drawing.Point(39, 102)
        Me.Chug_ComSyuTei_5.Name = "Chug_ComSyuTei_5"
        Me.Chug_ComSyuTei_5.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_5.TabIndex = 40
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(4, 104)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(23, 12)
        Me.Label122.TabIndex = 39
        Me.Label122.Text = "8月"
        '
        'Chug_NumSyuTei_4
        '
        Me.Chug_NumSyuTei_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_4.Location = New System.Drawing.Point(81, 81)
        Me.Chug_NumSyuTei_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_4.Name = "Chug_NumSyuTei_4"
        Me.Chug_NumSyuTei_4.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_4.TabIndex = 38
        Me.Chug_NumSyuTei_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_4
        '
        Me.Chug_ComSyuTei_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_4.FormattingEnabled = True
        Me.Chug_ComSyuTei_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_4.Location = New System.Drawing.Point(39, 80)
        Me.Chug_ComSyuTei_4.Name = "Chug_ComSyuTei_4"
        Me.Chug_ComSyuTei_4.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_4.TabIndex = 37
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(4, 82)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(23, 12)
        Me.Label123.TabIndex = 36
        Me.Label123.Text = "7月"
        '
        'Chug_NumSyuTei_3
        '
        Me.Chug_NumSyuTei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_3.Location = New System.Drawing.Point(81, 59)
        Me.Chug_NumSyuTei_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_3.Name = "Chug_NumSyuTei_3"
        Me.Chug_NumSyuTei_3.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_3.TabIndex = 35
        Me.Chug_NumSyuTei_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_3
        '
        Me.Chug_ComSyuTei_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_3.FormattingEnabled = True
        Me.Chug_ComSyuTei_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_3.Location = New System.Drawing.Point(39, 58)
        Me.Chug_ComSyuTei_3.Name = "Chug_ComSyuTei_3"
        Me.Chug_ComSyuTei_3.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_3.TabIndex = 34
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(4, 60)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(23, 12)
        Me.Label124.TabIndex = 33
        Me.Label124.Text = "6月"
        '
        'Chug_NumSyuTei_2
        '
        Me.Chug_NumSyuTei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_2.Location = New System.Drawing.Point(81, 37)
        Me.Chug_NumSyuTei_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_2.Name = "Chug_NumSyuTei_2"
        Me.Chug_NumSyuTei_2.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_2.TabIndex = 32
        Me.Chug_NumSyuTei_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_2
        '
        Me.Chug_ComSyuTei_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_2.FormattingEnabled = True
        Me.Chug_ComSyuTei_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_2.Location = New System.Drawing.Point(39, 36)
        Me.Chug_ComSyuTei_2.Name = "Chug_ComSyuTei_2"
        Me.Chug_ComSyuTei_2.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_2.TabIndex = 31
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(4, 38)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(23, 12)
        Me.Label125.TabIndex = 30
        Me.Label125.Text = "5月"
        '
        'Chug_NumSyuTei_1
        '
        Me.Chug_NumSyuTei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumSyuTei_1.Location = New System.Drawing.Point(81, 15)
        Me.Chug_NumSyuTei_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumSyuTei_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumSyuTei_1.Name = "Chug_NumSyuTei_1"
        Me.Chug_NumSyuTei_1.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumSyuTei_1.TabIndex = 29
        Me.Chug_NumSyuTei_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComSyuTei_1
        '
        Me.Chug_ComSyuTei_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComSyuTei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComSyuTei_1.FormattingEnabled = True
        Me.Chug_ComSyuTei_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComSyuTei_1.Location = New System.Drawing.Point(39, 14)
        Me.Chug_ComSyuTei_1.Name = "Chug_ComSyuTei_1"
        Me.Chug_ComSyuTei_1.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComSyuTei_1.TabIndex = 28
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(4, 16)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(23, 12)
        Me.Label126.TabIndex = 27
        Me.Label126.Text = "4月"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_13)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_12)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_13)
        Me.GroupBox17.Controls.Add(Me.Label144)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_12)
        Me.GroupBox17.Controls.Add(Me.Label127)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_11)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_11)
        Me.GroupBox17.Controls.Add(Me.Label128)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_10)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_10)
        Me.GroupBox17.Controls.Add(Me.Label129)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_9)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_9)
        Me.GroupBox17.Controls.Add(Me.Label130)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_8)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_8)
        Me.GroupBox17.Controls.Add(Me.Label131)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_7)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_7)
        Me.GroupBox17.Controls.Add(Me.Label132)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_6)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_6)
        Me.GroupBox17.Controls.Add(Me.Label133)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_5)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_5)
        Me.GroupBox17.Controls.Add(Me.Label134)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_4)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_4)
        Me.GroupBox17.Controls.Add(Me.Label135)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_3)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_3)
        Me.GroupBox17.Controls.Add(Me.Label136)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_2)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_2)
        Me.GroupBox17.Controls.Add(Me.Label137)
        Me.GroupBox17.Controls.Add(Me.Chug_NumJyuN_1)
        Me.GroupBox17.Controls.Add(Me.Chug_ComJyuN_1)
        Me.GroupBox17.Controls.Add(Me.Label138)
        Me.GroupBox17.Location = New System.Drawing.Point(13, 11)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox17.TabIndex = 37
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "授業日数"
        '
        'Chug_NumJyuN_13
        '
        Me.Chug_NumJyuN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_13.Location = New System.Drawing.Point(81, 279)
        Me.Chug_NumJyuN_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_13.Name = "Chug_NumJyuN_13"
        Me.Chug_NumJyuN_13.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_13.TabIndex = 62
        Me.Chug_NumJyuN_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_NumJyuN_12
        '
        Me.Chug_NumJyuN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_12.Location = New System.Drawing.Point(81, 257)
        Me.Chug_NumJyuN_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_12.Name = "Chug_NumJyuN_12"
        Me.Chug_NumJyuN_12.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_12.TabIndex = 62
        Me.Chug_NumJyuN_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_13
        '
        Me.Chug_ComJyuN_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_13.FormattingEnabled = True
        Me.Chug_ComJyuN_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_13.Location = New System.Drawing.Point(39, 278)
        Me.Chug_ComJyuN_13.Name = "Chug_ComJyuN_13"
        Me.Chug_ComJyuN_13.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_13.TabIndex = 61
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(4, 280)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(29, 12)
        Me.Label144.TabIndex = 60
        Me.Label144.Text = "合計"
        '
        'Chug_ComJyuN_12
        '
        Me.Chug_ComJyuN_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_12.FormattingEnabled = True
        Me.Chug_ComJyuN_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_12.Location = New System.Drawing.Point(39, 256)
        Me.Chug_ComJyuN_12.Name = "Chug_ComJyuN_12"
        Me.Chug_ComJyuN_12.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_12.TabIndex = 61
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(4, 258)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(23, 12)
        Me.Label127.TabIndex = 60
        Me.Label127.Text = "3月"
        '
        'Chug_NumJyuN_11
        '
        Me.Chug_NumJyuN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_11.Location = New System.Drawing.Point(81, 235)
        Me.Chug_NumJyuN_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_11.Name = "Chug_NumJyuN_11"
        Me.Chug_NumJyuN_11.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_11.TabIndex = 59
        Me.Chug_NumJyuN_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_11
        '
        Me.Chug_ComJyuN_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_11.FormattingEnabled = True
        Me.Chug_ComJyuN_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_11.Location = New System.Drawing.Point(39, 234)
        Me.Chug_ComJyuN_11.Name = "Chug_ComJyuN_11"
        Me.Chug_ComJyuN_11.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_11.TabIndex = 58
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(4, 236)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(23, 12)
        Me.Label128.TabIndex = 57
        Me.Label128.Text = "2月"
        '
        'Chug_NumJyuN_10
        '
        Me.Chug_NumJyuN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_NumJyuN_10.Location = New System.Drawing.Point(81, 213)
        Me.Chug_NumJyuN_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Chug_NumJyuN_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Chug_NumJyuN_10.Name = "Chug_NumJyuN_10"
        Me.Chug_NumJyuN_10.Size = New System.Drawing.Size(45, 18)
        Me.Chug_NumJyuN_10.TabIndex = 56
        Me.Chug_NumJyuN_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComJyuN_10
        '
        Me.Chug_ComJyuN_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Chug_ComJyuN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chug_ComJyuN_10.FormattingEnabled = True
        Me.Chug_ComJyuN_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Chug_ComJyuN_10.Location = New System.Drawing.Point(39, 212)
        Me.Chug_ComJyuN_10.Name = "Chug_ComJyuN_10"
        Me.Chug_ComJyuN_10.Size = New System.Drawing.Size(36, 19)
        Me.Chug_ComJyuN_10.TabIndex = 55
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(4, 214)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(23, 12)
        Me.Label129.TabIndex = 54
    End Sub

End Class
