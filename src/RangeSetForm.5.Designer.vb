Partial Class RangeSetForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '--プロパティの設定------------------------------
        'Teig_ComZu_3
        Me.Teig_ComZu_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComZu_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComZu_3.Name = "Teig_ComZu_3"
        Me.Teig_ComZu_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComZu_3.TabIndex = 22
        'Teig_NumZu_3
        Me.Teig_NumZu_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumZu_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumZu_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumZu_3.Name = "Teig_NumZu_3"
        Me.Teig_NumZu_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumZu_3.TabIndex = 23
        Me.Teig_NumZu_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 99)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 12)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "鑑賞の能力"
        'Teig_ComZu_4
        Me.Teig_ComZu_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComZu_4.FormattingEnabled = True
        Me.Teig_ComZu_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComZu_4.Location = New System.Drawing.Point(85, 96)
        Me.Teig_ComZu_4.Name = "Teig_ComZu_4"
        Me.Teig_ComZu_4.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComZu_4.TabIndex = 25
        'Teig_NumZu_4
        Me.Teig_NumZu_4.Location = New System.Drawing.Point(127, 97)
        Me.Teig_NumZu_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumZu_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumZu_4.Name = "Teig_NumZu_4"
        Me.Teig_NumZu_4.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumZu_4.TabIndex = 26
        Me.Teig_NumZu_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Teig_ComSei_1)
        Me.GroupBox5.Controls.Add(Me.Teig_NumSei_1)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Teig_ComSei_2)
        Me.GroupBox5.Controls.Add(Me.Teig_NumSei_2)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Teig_ComSei_3)
        Me.GroupBox5.Controls.Add(Me.Teig_NumSei_3)
        Me.GroupBox5.Location = New System.Drawing.Point(61, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(183, 99)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "生活"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 12)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "関心意欲態度"
        'Teig_ComSei_1
        Me.Teig_ComSei_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSei_1.FormattingEnabled = True
        Me.Teig_ComSei_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSei_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComSei_1.Name = "Teig_ComSei_1"
        Me.Teig_ComSei_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSei_1.TabIndex = 16
        'Teig_NumSei_1
        Me.Teig_NumSei_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumSei_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSei_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSei_1.Name = "Teig_NumSei_1"
        Me.Teig_NumSei_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSei_1.TabIndex = 17
        Me.Teig_NumSei_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 12)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "思考・表現"
        'Teig_ComSei_2
        Me.Teig_ComSei_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSei_2.FormattingEnabled = True
        Me.Teig_ComSei_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSei_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComSei_2.Name = "Teig_ComSei_2"
        Me.Teig_ComSei_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSei_2.TabIndex = 19
        'Teig_NumSei_2
        Me.Teig_NumSei_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumSei_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSei_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSei_2.Name = "Teig_NumSei_2"
        Me.Teig_NumSei_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSei_2.TabIndex = 20
        Me.Teig_NumSei_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 12)
        Me.Label27.TabIndex = 21
        Me.Label27.Text = "自分の気づき"
        'Teig_ComSei_3
        Me.Teig_ComSei_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSei_3.FormattingEnabled = True
        Me.Teig_ComSei_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSei_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComSei_3.Name = "Teig_ComSei_3"
        Me.Teig_ComSei_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSei_3.TabIndex = 22
        'Teig_NumSei_3
        Me.Teig_NumSei_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumSei_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSei_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSei_3.Name = "Teig_NumSei_3"
        Me.Teig_NumSei_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSei_3.TabIndex = 23
        Me.Teig_NumSei_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TabPage_RangeSet_Teig3
        Me.TabPage_RangeSet_Teig3.Controls.Add(Me.GroupBox13)
        Me.TabPage_RangeSet_Teig3.Controls.Add(Me.GroupBox12)
        Me.TabPage_RangeSet_Teig3.Controls.Add(Me.GroupBox11)
        Me.TabPage_RangeSet_Teig3.Controls.Add(Me.GroupBox10)
        Me.TabPage_RangeSet_Teig3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Teig3.Name = "TabPage_RangeSet_Teig3"
        Me.TabPage_RangeSet_Teig3.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Teig3.TabIndex = 4
        Me.TabPage_RangeSet_Teig3.Text = "低学年用シート3"
        Me.TabPage_RangeSet_Teig3.UseVisualStyleBackColor = True
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_13)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_12)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_12)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_13)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Controls.Add(Me.Label143)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_11)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_11)
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_10)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_10)
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_9)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_9)
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_8)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_8)
        Me.GroupBox13.Controls.Add(Me.Label83)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_7)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_7)
        Me.GroupBox13.Controls.Add(Me.Label84)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_6)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_6)
        Me.GroupBox13.Controls.Add(Me.Label85)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_5)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_5)
        Me.GroupBox13.Controls.Add(Me.Label86)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_4)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_4)
        Me.GroupBox13.Controls.Add(Me.Label87)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_3)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_3)
        Me.GroupBox13.Controls.Add(Me.Label88)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_2)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_2)
        Me.GroupBox13.Controls.Add(Me.Label89)
        Me.GroupBox13.Controls.Add(Me.Teig_NumSyusseki_1)
        Me.GroupBox13.Controls.Add(Me.Teig_ComSyusseki_1)
        Me.GroupBox13.Controls.Add(Me.Label90)
        Me.GroupBox13.Location = New System.Drawing.Point(426, 11)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(129, 305)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "出席日数"
        'Teig_NumSyusseki_13
        Me.Teig_NumSyusseki_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_13.Location = New System.Drawing.Point(81, 279)
        Me.Teig_NumSyusseki_13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_13.Name = "Teig_NumSyusseki_13"
        Me.Teig_NumSyusseki_13.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_13.TabIndex = 65
        Me.Teig_NumSyusseki_13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_NumSyusseki_12
        Me.Teig_NumSyusseki_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_12.Location = New System.Drawing.Point(81, 257)
        Me.Teig_NumSyusseki_12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_12.Name = "Teig_NumSyusseki_12"
        Me.Teig_NumSyusseki_12.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_12.TabIndex = 62
        Me.Teig_NumSyusseki_12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_12
        Me.Teig_ComSyusseki_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_12.FormattingEnabled = True
        Me.Teig_ComSyusseki_12.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_12.Location = New System.Drawing.Point(39, 256)
        Me.Teig_ComSyusseki_12.Name = "Teig_ComSyusseki_12"
        Me.Teig_ComSyusseki_12.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_12.TabIndex = 61
        'Teig_ComSyusseki_13
        Me.Teig_ComSyusseki_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_13.FormattingEnabled = True
        Me.Teig_ComSyusseki_13.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_13.Location = New System.Drawing.Point(39, 278)
        Me.Teig_ComSyusseki_13.Name = "Teig_ComSyusseki_13"
        Me.Teig_ComSyusseki_13.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_13.TabIndex = 64
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(4, 258)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(23, 12)
        Me.Label79.TabIndex = 60
        Me.Label79.Text = "3月"
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(4, 280)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(29, 12)
        Me.Label143.TabIndex = 63
        Me.Label143.Text = "合計"
        'Teig_NumSyusseki_11
        Me.Teig_NumSyusseki_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_11.Location = New System.Drawing.Point(81, 235)
        Me.Teig_NumSyusseki_11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_11.Name = "Teig_NumSyusseki_11"
        Me.Teig_NumSyusseki_11.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_11.TabIndex = 59
        Me.Teig_NumSyusseki_11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_11
        Me.Teig_ComSyusseki_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_11.FormattingEnabled = True
        Me.Teig_ComSyusseki_11.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_11.Location = New System.Drawing.Point(39, 234)
        Me.Teig_ComSyusseki_11.Name = "Teig_ComSyusseki_11"
        Me.Teig_ComSyusseki_11.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_11.TabIndex = 58
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(4, 236)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(23, 12)
        Me.Label80.TabIndex = 57
        Me.Label80.Text = "2月"
        'Teig_NumSyusseki_10
        Me.Teig_NumSyusseki_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_10.Location = New System.Drawing.Point(81, 213)
        Me.Teig_NumSyusseki_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_10.Name = "Teig_NumSyusseki_10"
        Me.Teig_NumSyusseki_10.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_10.TabIndex = 56
        Me.Teig_NumSyusseki_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_10
        Me.Teig_ComSyusseki_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_10.FormattingEnabled = True
        Me.Teig_ComSyusseki_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_10.Location = New System.Drawing.Point(39, 212)
        Me.Teig_ComSyusseki_10.Name = "Teig_ComSyusseki_10"
        Me.Teig_ComSyusseki_10.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_10.TabIndex = 55
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(4, 214)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(23, 12)
        Me.Label81.TabIndex = 54
        Me.Label81.Text = "1月"
        'Teig_NumSyusseki_9
        Me.Teig_NumSyusseki_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_9.Location = New System.Drawing.Point(81, 191)
        Me.Teig_NumSyusseki_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_9.Name = "Teig_NumSyusseki_9"
        Me.Teig_NumSyusseki_9.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_9.TabIndex = 53
        Me.Teig_NumSyusseki_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_9
        Me.Teig_ComSyusseki_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_9.FormattingEnabled = True
        Me.Teig_ComSyusseki_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_9.Location = New System.Drawing.Point(39, 190)
        Me.Teig_ComSyusseki_9.Name = "Teig_ComSyusseki_9"
        Me.Teig_ComSyusseki_9.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_9.TabIndex = 52
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(4, 192)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 12)
        Me.Label82.TabIndex = 51
        Me.Label82.Text = "12月"
        'Teig_NumSyusseki_8
        Me.Teig_NumSyusseki_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_8.Location = New System.Drawing.Point(81, 169)
        Me.Teig_NumSyusseki_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_8.Name = "Teig_NumSyusseki_8"
        Me.Teig_NumSyusseki_8.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_8.TabIndex = 50
        Me.Teig_NumSyusseki_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_8
        Me.Teig_ComSyusseki_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_8.FormattingEnabled = True
        Me.Teig_ComSyusseki_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_8.Location = New System.Drawing.Point(39, 168)
        Me.Teig_ComSyusseki_8.Name = "Teig_ComSyusseki_8"
        Me.Teig_ComSyusseki_8.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_8.TabIndex = 49
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(4, 170)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 12)
        Me.Label83.TabIndex = 48
        Me.Label83.Text = "11月"
        'Teig_NumSyusseki_7
        Me.Teig_NumSyusseki_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_7.Location = New System.Drawing.Point(81, 147)
        Me.Teig_NumSyusseki_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_7.Name = "Teig_NumSyusseki_7"
        Me.Teig_NumSyusseki_7.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_7.TabIndex = 47
        Me.Teig_NumSyusseki_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_7
        Me.Teig_ComSyusseki_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_7.FormattingEnabled = True
        Me.Teig_ComSyusseki_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_7.Location = New System.Drawing.Point(39, 146)
        Me.Teig_ComSyusseki_7.Name = "Teig_ComSyusseki_7"
        Me.Teig_ComSyusseki_7.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_7.TabIndex = 46
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(4, 148)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 12)
        Me.Label84.TabIndex = 45
        Me.Label84.Text = "10月"
        'Teig_NumSyusseki_6
        Me.Teig_NumSyusseki_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_6.Location = New System.Drawing.Point(81, 125)
        Me.Teig_NumSyusseki_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_6.Name = "Teig_NumSyusseki_6"
        Me.Teig_NumSyusseki_6.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_6.TabIndex = 44
        Me.Teig_NumSyusseki_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_6
        Me.Teig_ComSyusseki_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_6.FormattingEnabled = True
        Me.Teig_ComSyusseki_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_6.Location = New System.Drawing.Point(39, 124)
        Me.Teig_ComSyusseki_6.Name = "Teig_ComSyusseki_6"
        Me.Teig_ComSyusseki_6.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_6.TabIndex = 43
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(4, 126)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(23, 12)
        Me.Label85.TabIndex = 42
        Me.Label85.Text = "9月"
        'Teig_NumSyusseki_5
        Me.Teig_NumSyusseki_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_5.Location = New System.Drawing.Point(81, 103)
        Me.Teig_NumSyusseki_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_5.Name = "Teig_NumSyusseki_5"
        Me.Teig_NumSyusseki_5.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_5.TabIndex = 41
        Me.Teig_NumSyusseki_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_5
        Me.Teig_ComSyusseki_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_5.FormattingEnabled = True
        Me.Teig_ComSyusseki_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_5.Location = New System.Drawing.Point(39, 102)
        Me.Teig_ComSyusseki_5.Name = "Teig_ComSyusseki_5"
        Me.Teig_ComSyusseki_5.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_5.TabIndex = 40
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(4, 104)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(23, 12)
        Me.Label86.TabIndex = 39
        Me.Label86.Text = "8月"
        'Teig_NumSyusseki_4
        Me.Teig_NumSyusseki_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_4.Location = New System.Drawing.Point(81, 81)
        Me.Teig_NumSyusseki_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_4.Name = "Teig_NumSyusseki_4"
        Me.Teig_NumSyusseki_4.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_4.TabIndex = 38
        Me.Teig_NumSyusseki_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'Teig_ComSyusseki_4
        Me.Teig_ComSyusseki_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSyusseki_4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_ComSyusseki_4.FormattingEnabled = True
        Me.Teig_ComSyusseki_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSyusseki_4.Location = New System.Drawing.Point(39, 80)
        Me.Teig_ComSyusseki_4.Name = "Teig_ComSyusseki_4"
        Me.Teig_ComSyusseki_4.Size = New System.Drawing.Size(36, 19)
        Me.Teig_ComSyusseki_4.TabIndex = 37
        'Label87
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(4, 82)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(23, 12)
        Me.Label87.TabIndex = 36
        Me.Label87.Text = "7月"
        'Teig_NumSyusseki_3
        Me.Teig_NumSyusseki_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teig_NumSyusseki_3.Location = New System.Drawing.Point(81, 59)
        Me.Teig_NumSyusseki_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSyusseki_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSyusseki_3.Name = "Teig_NumSyusseki_3"
        Me.Teig_NumSyusseki_3.Size = New System.Drawing.Size(45, 18)
        Me.Teig_NumSyusseki_3.TabIndex = 35
        Me.Teig_NumSyusseki_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
