Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Teig_ComJyuN_13
        '
        Teig_ComJyuN_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_13.Location = New System.Drawing.Point(39, 278)
        Teig_ComJyuN_13.Name = "Teig_ComJyuN_13"
        Teig_ComJyuN_13.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_13.TabIndex = 64
        '
        'Label140
        '
        Label140.AutoSize = True
        Label140.Location = New System.Drawing.Point(4, 280)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(29, 12)
        Label140.TabIndex = 63
        Label140.Text = "合計"
        '
        'Teig_NumJyuN_12
        '
        Teig_NumJyuN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_12.Location = New System.Drawing.Point(81, 257)
        Teig_NumJyuN_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_12.Name = "Teig_NumJyuN_12"
        Teig_NumJyuN_12.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_12.TabIndex = 62
        Teig_NumJyuN_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_12
        '
        Teig_ComJyuN_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_12.FormattingEnabled = True
        Teig_ComJyuN_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_12.Location = New System.Drawing.Point(39, 256)
        Teig_ComJyuN_12.Name = "Teig_ComJyuN_12"
        Teig_ComJyuN_12.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_12.TabIndex = 61
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(4, 258)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(23, 12)
        Label53.TabIndex = 60
        Label53.Text = "3月"
        '
        'Teig_NumJyuN_11
        '
        Teig_NumJyuN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_11.Location = New System.Drawing.Point(81, 235)
        Teig_NumJyuN_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_11.Name = "Teig_NumJyuN_11"
        Teig_NumJyuN_11.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_11.TabIndex = 59
        Teig_NumJyuN_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_11
        '
        Teig_ComJyuN_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_11.FormattingEnabled = True
        Teig_ComJyuN_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_11.Location = New System.Drawing.Point(39, 234)
        Teig_ComJyuN_11.Name = "Teig_ComJyuN_11"
        Teig_ComJyuN_11.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_11.TabIndex = 58
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(4, 236)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(23, 12)
        Label54.TabIndex = 57
        Label54.Text = "2月"
        '
        'Teig_NumJyuN_10
        '
        Teig_NumJyuN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_10.Location = New System.Drawing.Point(81, 213)
        Teig_NumJyuN_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_10.Name = "Teig_NumJyuN_10"
        Teig_NumJyuN_10.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_10.TabIndex = 56
        Teig_NumJyuN_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_10
        '
        Teig_ComJyuN_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_10.FormattingEnabled = True
        Teig_ComJyuN_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_10.Location = New System.Drawing.Point(39, 212)
        Teig_ComJyuN_10.Name = "Teig_ComJyuN_10"
        Teig_ComJyuN_10.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_10.TabIndex = 55
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(4, 214)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(23, 12)
        Label28.TabIndex = 54
        Label28.Text = "1月"
        '
        'Teig_NumJyuN_9
        '
        Teig_NumJyuN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_9.Location = New System.Drawing.Point(81, 191)
        Teig_NumJyuN_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_9.Name = "Teig_NumJyuN_9"
        Teig_NumJyuN_9.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_9.TabIndex = 53
        Teig_NumJyuN_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_9
        '
        Teig_ComJyuN_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_9.FormattingEnabled = True
        Teig_ComJyuN_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_9.Location = New System.Drawing.Point(39, 190)
        Teig_ComJyuN_9.Name = "Teig_ComJyuN_9"
        Teig_ComJyuN_9.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_9.TabIndex = 52
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(4, 192)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(29, 12)
        Label44.TabIndex = 51
        Label44.Text = "12月"
        '
        'Teig_NumJyuN_8
        '
        Teig_NumJyuN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_8.Location = New System.Drawing.Point(81, 169)
        Teig_NumJyuN_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_8.Name = "Teig_NumJyuN_8"
        Teig_NumJyuN_8.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_8.TabIndex = 50
        Teig_NumJyuN_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_8
        '
        Teig_ComJyuN_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_8.FormattingEnabled = True
        Teig_ComJyuN_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_8.Location = New System.Drawing.Point(39, 168)
        Teig_ComJyuN_8.Name = "Teig_ComJyuN_8"
        Teig_ComJyuN_8.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_8.TabIndex = 49
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(4, 170)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(29, 12)
        Label45.TabIndex = 48
        Label45.Text = "11月"
        '
        'Teig_NumJyuN_7
        '
        Teig_NumJyuN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_7.Location = New System.Drawing.Point(81, 147)
        Teig_NumJyuN_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_7.Name = "Teig_NumJyuN_7"
        Teig_NumJyuN_7.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_7.TabIndex = 47
        Teig_NumJyuN_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_7
        '
        Teig_ComJyuN_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_7.FormattingEnabled = True
        Teig_ComJyuN_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_7.Location = New System.Drawing.Point(39, 146)
        Teig_ComJyuN_7.Name = "Teig_ComJyuN_7"
        Teig_ComJyuN_7.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_7.TabIndex = 46
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(4, 148)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(29, 12)
        Label46.TabIndex = 45
        Label46.Text = "10月"
        '
        'Teig_NumJyuN_6
        '
        Teig_NumJyuN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_6.Location = New System.Drawing.Point(81, 125)
        Teig_NumJyuN_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_6.Name = "Teig_NumJyuN_6"
        Teig_NumJyuN_6.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_6.TabIndex = 44
        Teig_NumJyuN_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_6
        '
        Teig_ComJyuN_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_6.FormattingEnabled = True
        Teig_ComJyuN_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_6.Location = New System.Drawing.Point(39, 124)
        Teig_ComJyuN_6.Name = "Teig_ComJyuN_6"
        Teig_ComJyuN_6.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_6.TabIndex = 43
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(4, 126)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(23, 12)
        Label47.TabIndex = 42
        Label47.Text = "9月"
        '
        'Teig_NumJyuN_5
        '
        Teig_NumJyuN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_5.Location = New System.Drawing.Point(81, 103)
        Teig_NumJyuN_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_5.Name = "Teig_NumJyuN_5"
        Teig_NumJyuN_5.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_5.TabIndex = 41
        Teig_NumJyuN_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_5
        '
        Teig_ComJyuN_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_5.FormattingEnabled = True
        Teig_ComJyuN_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_5.Location = New System.Drawing.Point(39, 102)
        Teig_ComJyuN_5.Name = "Teig_ComJyuN_5"
        Teig_ComJyuN_5.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_5.TabIndex = 40
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(4, 104)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(23, 12)
        Label48.TabIndex = 39
        Label48.Text = "8月"
        '
        'Teig_NumJyuN_4
        '
        Teig_NumJyuN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_4.Location = New System.Drawing.Point(81, 81)
        Teig_NumJyuN_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_4.Name = "Teig_NumJyuN_4"
        Teig_NumJyuN_4.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_4.TabIndex = 38
        Teig_NumJyuN_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_4
        '
        Teig_ComJyuN_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_4.FormattingEnabled = True
        Teig_ComJyuN_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_4.Location = New System.Drawing.Point(39, 80)
        Teig_ComJyuN_4.Name = "Teig_ComJyuN_4"
        Teig_ComJyuN_4.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_4.TabIndex = 37
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(4, 82)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(23, 12)
        Label49.TabIndex = 36
        Label49.Text = "7月"
        '
        'Teig_NumJyuN_3
        '
        Teig_NumJyuN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_3.Location = New System.Drawing.Point(81, 59)
        Teig_NumJyuN_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_3.Name = "Teig_NumJyuN_3"
        Teig_NumJyuN_3.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_3.TabIndex = 35
        Teig_NumJyuN_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_3
        '
        Teig_ComJyuN_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_3.FormattingEnabled = True
        Teig_ComJyuN_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_3.Location = New System.Drawing.Point(39, 58)
        Teig_ComJyuN_3.Name = "Teig_ComJyuN_3"
        Teig_ComJyuN_3.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_3.TabIndex = 34
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(4, 60)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(23, 12)
        Label50.TabIndex = 33
        Label50.Text = "6月"
        '
        'Teig_NumJyuN_2
        '
        Teig_NumJyuN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_2.Location = New System.Drawing.Point(81, 37)
        Teig_NumJyuN_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_2.Name = "Teig_NumJyuN_2"
        Teig_NumJyuN_2.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_2.TabIndex = 32
        Teig_NumJyuN_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_2
        '
        Teig_ComJyuN_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_2.FormattingEnabled = True
        Teig_ComJyuN_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_2.Location = New System.Drawing.Point(39, 36)
        Teig_ComJyuN_2.Name = "Teig_ComJyuN_2"
        Teig_ComJyuN_2.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_2.TabIndex = 31
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(4, 38)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(23, 12)
        Label51.TabIndex = 30
        Label51.Text = "5月"
        '
        'Teig_NumJyuN_1
        '
        Teig_NumJyuN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_NumJyuN_1.Location = New System.Drawing.Point(81, 15)
        Teig_NumJyuN_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Teig_NumJyuN_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Teig_NumJyuN_1.Name = "Teig_NumJyuN_1"
        Teig_NumJyuN_1.Size = New System.Drawing.Size(45, 18)
        Teig_NumJyuN_1.TabIndex = 29
        Teig_NumJyuN_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComJyuN_1
        '
        Teig_ComJyuN_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Teig_ComJyuN_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Teig_ComJyuN_1.FormattingEnabled = True
        Teig_ComJyuN_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Teig_ComJyuN_1.Location = New System.Drawing.Point(39, 14)
        Teig_ComJyuN_1.Name = "Teig_ComJyuN_1"
        Teig_ComJyuN_1.Size = New System.Drawing.Size(36, 19)
        Teig_ComJyuN_1.TabIndex = 28
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(4, 16)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(23, 12)
        Label52.TabIndex = 27
        Label52.Text = "4月"
        '
        'TabPage_RangeSet_Chug
        '
        TabPage_RangeSet_Chug.Controls.Add(Me.GroupBox18)
        TabPage_RangeSet_Chug.Controls.Add(Me.GroupBox19)
        TabPage_RangeSet_Chug.Controls.Add(Me.GroupBox20)
        TabPage_RangeSet_Chug.Controls.Add(Me.GroupBox21)
        TabPage_RangeSet_Chug.Controls.Add(Me.GroupBox22)
        TabPage_RangeSet_Chug.Location = New System.Drawing.Point(4, 40)
        TabPage_RangeSet_Chug.Name = "TabPage_RangeSet_Chug"
        TabPage_RangeSet_Chug.Padding = New System.Windows.Forms.Padding(3)
        TabPage_RangeSet_Chug.Size = New System.Drawing.Size(568, 319)
        TabPage_RangeSet_Chug.TabIndex = 1
        TabPage_RangeSet_Chug.Text = "中学年用シート"
        TabPage_RangeSet_Chug.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        GroupBox18.Controls.Add(Chug_NumKou_10)
        GroupBox18.Controls.Add(Chug_ComKou_10)
        GroupBox18.Controls.Add(Label151)
        GroupBox18.Controls.Add(Chug_NumKou_9)
        GroupBox18.Controls.Add(Chug_ComKou_9)
        GroupBox18.Controls.Add(Label152)
        GroupBox18.Controls.Add(Chug_NumKou_8)
        GroupBox18.Controls.Add(Chug_ComKou_8)
        GroupBox18.Controls.Add(Label153)
        GroupBox18.Controls.Add(Chug_NumKou_7)
        GroupBox18.Controls.Add(Chug_ComKou_7)
        GroupBox18.Controls.Add(Label154)
        GroupBox18.Controls.Add(Chug_NumKou_6)
        GroupBox18.Controls.Add(Chug_ComKou_6)
        GroupBox18.Controls.Add(Label155)
        GroupBox18.Controls.Add(Chug_NumKou_5)
        GroupBox18.Controls.Add(Chug_ComKou_5)
        GroupBox18.Controls.Add(Label156)
        GroupBox18.Controls.Add(Chug_NumKou_4)
        GroupBox18.Controls.Add(Chug_ComKou_4)
        GroupBox18.Controls.Add(Label157)
        GroupBox18.Controls.Add(Chug_NumKou_3)
        GroupBox18.Controls.Add(Chug_ComKou_3)
        GroupBox18.Controls.Add(Label158)
        GroupBox18.Controls.Add(Chug_NumKou_2)
        GroupBox18.Controls.Add(Chug_ComKou_2)
        GroupBox18.Controls.Add(Label159)
        GroupBox18.Controls.Add(Chug_NumKou_1)
        GroupBox18.Controls.Add(Chug_ComKou_1)
        GroupBox18.Controls.Add(Label160)
        GroupBox18.Location = New System.Drawing.Point(184, 16)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(182, 285)
        GroupBox18.TabIndex = 7
        GroupBox18.TabStop = False
        GroupBox18.Text = "行動のようす"
        '
        'Chug_NumKou_10
        '
        Chug_NumKou_10.Location = New System.Drawing.Point(129, 254)
        Chug_NumKou_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Chug_NumKou_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Chug_NumKou_10.Name = "Chug_NumKou_10"
        Chug_NumKou_10.Size = New System.Drawing.Size(45, 19)
        Chug_NumKou_10.TabIndex = 56
        Chug_NumKou_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_10
        '
        Chug_ComKou_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Chug_ComKou_10.FormattingEnabled = True
        Chug_ComKou_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Chug_ComKou_10.Location = New System.Drawing.Point(87, 253)
        Chug_ComKou_10.Name = "Chug_ComKou_10"
        Chug_ComKou_10.Size = New System.Drawing.Size(36, 20)
        Chug_ComKou_10.TabIndex = 55
        '
        'Label151
        '
        Label151.AutoSize = True
        Label151.Location = New System.Drawing.Point(8, 256)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(41, 12)
        Label151.TabIndex = 54
        Label151.Text = "公共心"
        '
        'Chug_NumKou_9
        '
        Chug_NumKou_9.Location = New System.Drawing.Point(129, 228)
        Chug_NumKou_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Chug_NumKou_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Chug_NumKou_9.Name = "Chug_NumKou_9"
        Chug_NumKou_9.Size = New System.Drawing.Size(45, 19)
        Chug_NumKou_9.TabIndex = 53
        Chug_NumKou_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_9
        '
        Chug_ComKou_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Chug_ComKou_9.FormattingEnabled = True
        Chug_ComKou_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Chug_ComKou_9.Location = New System.Drawing.Point(87, 227)
        Chug_ComKou_9.Name = "Chug_ComKou_9"
        Chug_ComKou_9.Size = New System.Drawing.Size(36, 20)
        Chug_ComKou_9.TabIndex = 52
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.Location = New System.Drawing.Point(8, 230)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(53, 12)
        Label152.TabIndex = 51
        Label152.Text = "公正公平"
        '
        'Chug_NumKou_8
        '
        Chug_NumKou_8.Location = New System.Drawing.Point(129, 202)
        Chug_NumKou_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Chug_NumKou_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Chug_NumKou_8.Name = "Chug_NumKou_8"
        Chug_NumKou_8.Size = New System.Drawing.Size(45, 19)
        Chug_NumKou_8.TabIndex = 50
        Chug_NumKou_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Chug_ComKou_8
        '
        Chug_ComKou_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Chug_ComKou_8.FormattingEnabled = True
        Chug_ComKou_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Chug_ComKou_8.Location = New System.Drawing.Point(87, 201)
        Chug_ComKou_8.Name = "Chug_ComKou_8"
        Chug_ComKou_8.Size = New System.Drawing.Size(36, 20)
        Chug_ComKou_8.TabIndex = 49
        '
        'Label153
        '
        Label153.AutoSize = True
        Label153.Location = New System.Drawing.Point(8, 204)
        Label153.Name = "Label153"
    End Sub

End Class
