Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.Koug_ComOn_2.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComOn_2.Location = New System.Drawing.Point(85, 38)
        Me.Koug_ComOn_2.Name = "Koug_ComOn_2"
        Me.Koug_ComOn_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComOn_2.TabIndex = 19
        '
        'Koug_NumOn_2
        '
        Me.Koug_NumOn_2.Location = New System.Drawing.Point(127, 39)
        Me.Koug_NumOn_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumOn_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumOn_2.Name = "Koug_NumOn_2"
        Me.Koug_NumOn_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumOn_2.TabIndex = 20
        Me.Koug_NumOn_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(6, 67)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(63, 12)
        Me.Label243.TabIndex = 21
        Me.Label243.Text = "表現の技能"
        '
        'Koug_ComOn_3
        '
        Me.Koug_ComOn_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComOn_3.FormattingEnabled = True
        Me.Koug_ComOn_3.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComOn_3.Location = New System.Drawing.Point(85, 64)
        Me.Koug_ComOn_3.Name = "Koug_ComOn_3"
        Me.Koug_ComOn_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComOn_3.TabIndex = 22
        '
        'Koug_NumOn_3
        '
        Me.Koug_NumOn_3.Location = New System.Drawing.Point(127, 65)
        Me.Koug_NumOn_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumOn_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumOn_3.Name = "Koug_NumOn_3"
        Me.Koug_NumOn_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumOn_3.TabIndex = 23
        Me.Koug_NumOn_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(6, 93)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(63, 12)
        Me.Label244.TabIndex = 24
        Me.Label244.Text = "鑑賞の能力"
        '
        'Koug_ComOn_4
        '
        Me.Koug_ComOn_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComOn_4.FormattingEnabled = True
        Me.Koug_ComOn_4.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComOn_4.Location = New System.Drawing.Point(85, 90)
        Me.Koug_ComOn_4.Name = "Koug_ComOn_4"
        Me.Koug_ComOn_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComOn_4.TabIndex = 25
        '
        'Koug_NumOn_4
        '
        Me.Koug_NumOn_4.Location = New System.Drawing.Point(127, 91)
        Me.Koug_NumOn_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumOn_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumOn_4.Name = "Koug_NumOn_4"
        Me.Koug_NumOn_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumOn_4.TabIndex = 26
        Me.Koug_NumOn_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label245)
        Me.GroupBox37.Controls.Add(Me.Koug_ComZu_1)
        Me.GroupBox37.Controls.Add(Me.Koug_NumZu_1)
        Me.GroupBox37.Controls.Add(Me.Label246)
        Me.GroupBox37.Controls.Add(Me.Koug_ComZu_2)
        Me.GroupBox37.Controls.Add(Me.Koug_NumZu_2)
        Me.GroupBox37.Controls.Add(Me.Label247)
        Me.GroupBox37.Controls.Add(Me.Koug_ComZu_3)
        Me.GroupBox37.Controls.Add(Me.Koug_NumZu_3)
        Me.GroupBox37.Controls.Add(Me.Label248)
        Me.GroupBox37.Controls.Add(Me.Koug_ComZu_4)
        Me.GroupBox37.Controls.Add(Me.Koug_NumZu_4)
        Me.GroupBox37.Location = New System.Drawing.Point(194, 127)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox37.TabIndex = 9
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "図画工作"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(6, 15)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(77, 12)
        Me.Label245.TabIndex = 15
        Me.Label245.Text = "関心意欲態度"
        '
        'Koug_ComZu_1
        '
        Me.Koug_ComZu_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComZu_1.FormattingEnabled = True
        Me.Koug_ComZu_1.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComZu_1.Location = New System.Drawing.Point(85, 12)
        Me.Koug_ComZu_1.Name = "Koug_ComZu_1"
        Me.Koug_ComZu_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComZu_1.TabIndex = 16
        '
        'Koug_NumZu_1
        '
        Me.Koug_NumZu_1.Location = New System.Drawing.Point(127, 13)
        Me.Koug_NumZu_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumZu_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumZu_1.Name = "Koug_NumZu_1"
        Me.Koug_NumZu_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumZu_1.TabIndex = 17
        Me.Koug_NumZu_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(6, 41)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(77, 12)
        Me.Label246.TabIndex = 18
        Me.Label246.Text = "発想構想能力"
        '
        'Koug_ComZu_2
        '
        Me.Koug_ComZu_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComZu_2.FormattingEnabled = True
        Me.Koug_ComZu_2.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComZu_2.Location = New System.Drawing.Point(85, 38)
        Me.Koug_ComZu_2.Name = "Koug_ComZu_2"
        Me.Koug_ComZu_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComZu_2.TabIndex = 19
        '
        'Koug_NumZu_2
        '
        Me.Koug_NumZu_2.Location = New System.Drawing.Point(127, 39)
        Me.Koug_NumZu_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumZu_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumZu_2.Name = "Koug_NumZu_2"
        Me.Koug_NumZu_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumZu_2.TabIndex = 20
        Me.Koug_NumZu_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 67)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(75, 12)
        Me.Label247.TabIndex = 21
        Me.Label247.Text = "創造的な技能"
        '
        'Koug_ComZu_3
        '
        Me.Koug_ComZu_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComZu_3.FormattingEnabled = True
        Me.Koug_ComZu_3.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComZu_3.Location = New System.Drawing.Point(85, 64)
        Me.Koug_ComZu_3.Name = "Koug_ComZu_3"
        Me.Koug_ComZu_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComZu_3.TabIndex = 22
        '
        'Koug_NumZu_3
        '
        Me.Koug_NumZu_3.Location = New System.Drawing.Point(127, 65)
        Me.Koug_NumZu_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumZu_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumZu_3.Name = "Koug_NumZu_3"
        Me.Koug_NumZu_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumZu_3.TabIndex = 23
        Me.Koug_NumZu_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(6, 93)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(63, 12)
        Me.Label248.TabIndex = 24
        Me.Label248.Text = "鑑賞の能力"
        '
        'Koug_ComZu_4
        '
        Me.Koug_ComZu_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComZu_4.FormattingEnabled = True
        Me.Koug_ComZu_4.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComZu_4.Location = New System.Drawing.Point(85, 90)
        Me.Koug_ComZu_4.Name = "Koug_ComZu_4"
        Me.Koug_ComZu_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComZu_4.TabIndex = 25
        '
        'Koug_NumZu_4
        '
        Me.Koug_NumZu_4.Location = New System.Drawing.Point(127, 91)
        Me.Koug_NumZu_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumZu_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumZu_4.Name = "Koug_NumZu_4"
        Me.Koug_NumZu_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumZu_4.TabIndex = 26
        Me.Koug_NumZu_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label249)
        Me.GroupBox38.Controls.Add(Me.Koug_ComRika_1)
        Me.GroupBox38.Controls.Add(Me.Koug_NumRika_1)
        Me.GroupBox38.Controls.Add(Me.Label250)
        Me.GroupBox38.Controls.Add(Me.Koug_ComRika_2)
        Me.GroupBox38.Controls.Add(Me.Koug_NumRika_2)
        Me.GroupBox38.Controls.Add(Me.Label251)
        Me.GroupBox38.Controls.Add(Me.Label252)
        Me.GroupBox38.Controls.Add(Me.Koug_ComRika_4)
        Me.GroupBox38.Controls.Add(Me.Koug_NumRika_4)
        Me.GroupBox38.Controls.Add(Me.Koug_ComRika_3)
        Me.GroupBox38.Controls.Add(Me.Koug_NumRika_3)
        Me.GroupBox38.Location = New System.Drawing.Point(9, 163)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox38.TabIndex = 7
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "理科"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(6, 15)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(77, 12)
        Me.Label249.TabIndex = 15
        Me.Label249.Text = "関心意欲態度"
        '
        'Koug_ComRika_1
        '
        Me.Koug_ComRika_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComRika_1.FormattingEnabled = True
        Me.Koug_ComRika_1.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComRika_1.Location = New System.Drawing.Point(85, 12)
        Me.Koug_ComRika_1.Name = "Koug_ComRika_1"
        Me.Koug_ComRika_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComRika_1.TabIndex = 16
        '
        'Koug_NumRika_1
        '
        Me.Koug_NumRika_1.Location = New System.Drawing.Point(127, 13)
        Me.Koug_NumRika_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumRika_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumRika_1.Name = "Koug_NumRika_1"
        Me.Koug_NumRika_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumRika_1.TabIndex = 17
        Me.Koug_NumRika_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(6, 41)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(75, 12)
        Me.Label250.TabIndex = 18
        Me.Label250.Text = "科学的な思考"
        '
        'Koug_ComRika_2
        '
        Me.Koug_ComRika_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComRika_2.FormattingEnabled = True
        Me.Koug_ComRika_2.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComRika_2.Location = New System.Drawing.Point(85, 38)
        Me.Koug_ComRika_2.Name = "Koug_ComRika_2"
        Me.Koug_ComRika_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComRika_2.TabIndex = 19
        '
        'Koug_NumRika_2
        '
        Me.Koug_NumRika_2.Location = New System.Drawing.Point(127, 39)
        Me.Koug_NumRika_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumRika_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumRika_2.Name = "Koug_NumRika_2"
        Me.Koug_NumRika_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumRika_2.TabIndex = 20
        Me.Koug_NumRika_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(6, 93)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(59, 12)
        Me.Label251.TabIndex = 21
        Me.Label251.Text = "知識・理解"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(6, 67)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(59, 12)
        Me.Label252.TabIndex = 21
        Me.Label252.Text = "技能・表現"
        '
        'Koug_ComRika_4
        '
        Me.Koug_ComRika_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComRika_4.FormattingEnabled = True
        Me.Koug_ComRika_4.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComRika_4.Location = New System.Drawing.Point(85, 90)
        Me.Koug_ComRika_4.Name = "Koug_ComRika_4"
        Me.Koug_ComRika_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComRika_4.TabIndex = 22
        '
        'Koug_NumRika_4
        '
        Me.Koug_NumRika_4.Location = New System.Drawing.Point(127, 91)
        Me.Koug_NumRika_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumRika_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumRika_4.Name = "Koug_NumRika_4"
        Me.Koug_NumRika_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumRika_4.TabIndex = 23
        Me.Koug_NumRika_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComRika_3
        '
        Me.Koug_ComRika_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComRika_3.FormattingEnabled = True
        Me.Koug_ComRika_3.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComRika_3.Location = New System.Drawing.Point(85, 64)
        Me.Koug_ComRika_3.Name = "Koug_ComRika_3"
        Me.Koug_ComRika_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComRika_3.TabIndex = 22
        '
        'Koug_NumRika_3
        '
        Me.Koug_NumRika_3.Location = New System.Drawing.Point(127, 65)
        Me.Koug_NumRika_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumRika_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumRika_3.Name = "Koug_NumRika_3"
        Me.Koug_NumRika_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumRika_3.TabIndex = 23
        Me.Koug_NumRika_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label253)
        Me.GroupBox39.Controls.Add(Me.Koug_ComSya_1)
        Me.GroupBox39.Controls.Add(Me.Koug_NumSya_1)
        Me.GroupBox39.Controls.Add(Me.Label254)
        Me.GroupBox39.Controls.Add(Me.Koug_ComSya_2)
        Me.GroupBox39.Controls.Add(Me.Koug_NumSya_2)
        Me.GroupBox39.Controls.Add(Me.Label255)
        Me.GroupBox39.Controls.Add(Me.Label256)
        Me.GroupBox39.Controls.Add(Me.Koug_ComSya_4)
        Me.GroupBox39.Controls.Add(Me.Koug_NumSya_4)
        Me.GroupBox39.Controls.Add(Me.Koug_ComSya_3)
        Me.GroupBox39.Controls.Add(Me.Koug_NumSya_3)
        Me.GroupBox39.Location = New System.Drawing.Point(9, 25)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox39.TabIndex = 6
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "社会"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(6, 15)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(77, 12)
        Me.Label253.TabIndex = 15
        Me.Label253.Text = "関心意欲態度"
        '
        'Koug_ComSya_1
        '
        Me.Koug_ComSya_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSya_1.FormattingEnabled = True
        Me.Koug_ComSya_1.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComSya_1.Location = New System.Drawing.Point(85, 12)
        Me.Koug_ComSya_1.Name = "Koug_ComSya_1"
        Me.Koug_ComSya_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSya_1.TabIndex = 16
        '
        'Koug_NumSya_1
        '
        Me.Koug_NumSya_1.Location = New System.Drawing.Point(127, 13)
        Me.Koug_NumSya_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSya_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSya_1.Name = "Koug_NumSya_1"
        Me.Koug_NumSya_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSya_1.TabIndex = 17
        Me.Koug_NumSya_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(6, 41)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(59, 12)
        Me.Label254.TabIndex = 18
        Me.Label254.Text = "思考・判断"
        '
        'Koug_ComSya_2
        '
        Me.Koug_ComSya_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSya_2.FormattingEnabled = True
        Me.Koug_ComSya_2.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComSya_2.Location = New System.Drawing.Point(85, 38)
        Me.Koug_ComSya_2.Name = "Koug_ComSya_2"
        Me.Koug_ComSya_2.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSya_2.TabIndex = 19
        '
        'Koug_NumSya_2
        '
        Me.Koug_NumSya_2.Location = New System.Drawing.Point(127, 39)
        Me.Koug_NumSya_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSya_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSya_2.Name = "Koug_NumSya_2"
        Me.Koug_NumSya_2.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSya_2.TabIndex = 20
        Me.Koug_NumSya_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(6, 93)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(59, 12)
        Me.Label255.TabIndex = 21
        Me.Label255.Text = "知識・理解"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(6, 67)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(59, 12)
        Me.Label256.TabIndex = 21
        Me.Label256.Text = "技能・表現"
        '
        'Koug_ComSya_4
        '
        Me.Koug_ComSya_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSya_4.FormattingEnabled = True
        Me.Koug_ComSya_4.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComSya_4.Location = New System.Drawing.Point(85, 90)
        Me.Koug_ComSya_4.Name = "Koug_ComSya_4"
        Me.Koug_ComSya_4.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSya_4.TabIndex = 22
        '
        'Koug_NumSya_4
        '
        Me.Koug_NumSya_4.Location = New System.Drawing.Point(127, 91)
        Me.Koug_NumSya_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSya_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSya_4.Name = "Koug_NumSya_4"
        Me.Koug_NumSya_4.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSya_4.TabIndex = 23
        Me.Koug_NumSya_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Koug_ComSya_3
        '
        Me.Koug_ComSya_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComSya_3.FormattingEnabled = True
        Me.Koug_ComSya_3.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComSya_3.Location = New System.Drawing.Point(85, 64)
        Me.Koug_ComSya_3.Name = "Koug_ComSya_3"
        Me.Koug_ComSya_3.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComSya_3.TabIndex = 22
        '
        'Koug_NumSya_3
        '
        Me.Koug_NumSya_3.Location = New System.Drawing.Point(127, 65)
        Me.Koug_NumSya_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumSya_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumSya_3.Name = "Koug_NumSya_3"
        Me.Koug_NumSya_3.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumSya_3.TabIndex = 23
        Me.Koug_NumSya_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label257)
        Me.GroupBox40.Controls.Add(Me.Koug_ComKate_1)
        Me.GroupBox40.Controls.Add(Me.Koug_NumKate_1)
        Me.GroupBox40.Controls.Add(Me.Label258)
        Me.GroupBox40.Controls.Add(Me.Koug_ComKate_2)
        Me.GroupBox40.Controls.Add(Me.Koug_NumKate_2)
        Me.GroupBox40.Controls.Add(Me.Label259)
        Me.GroupBox40.Controls.Add(Me.Koug_ComKate_3)
        Me.GroupBox40.Controls.Add(Me.Koug_NumKate_3)
        Me.GroupBox40.Controls.Add(Me.Label260)
        Me.GroupBox40.Controls.Add(Me.Koug_ComKate_4)
        Me.GroupBox40.Controls.Add(Me.Koug_NumKate_4)
        Me.GroupBox40.Location = New System.Drawing.Point(379, 127)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(179, 117)
        Me.GroupBox40.TabIndex = 9
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "家庭科"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(6, 15)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(77, 12)
        Me.Label257.TabIndex = 15
        Me.Label257.Text = "関心意欲態度"
        '
        'Koug_ComKate_1
        '
        Me.Koug_ComKate_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKate_1.FormattingEnabled = True
        Me.Koug_ComKate_1.Items.AddRange(New Object() {"A", _
            "B", _
            "C", _
            "D", _
            "E", _
            "F", _
            "G", _
            "H", _
            "I", _
            "J", _
            "K", _
            "L", _
            "M", _
            "N", _
            "O", _
            "P", _
            "Q", _
            "R", _
            "S", _
            "T", _
            "U", _
            "V", _
            "W", _
            "X", _
            "Y", _
            "Z", _
            "AA", _
            "AB", _
            "AC", _
            "AD", _
            "AE", _
            "AF", _
            "AG", _
            "AH", _
            "AI", _
            "AJ", _
            "AK", _
            "AL", _
            "AM", _
            "AN", _
            "AO", _
            "AP", _
            "AQ", _
            "AR", _
            "AS", _
            "AT", _
            "AU", _
            "AV", _
            "AW", _
            "AX", _
            "AY", _
            "AZ", _
            "BA"})
        Me.Koug_ComKate_1.Location = New System.Drawing.Point(85, 12)
        Me.Koug_ComKate_1.Name = "Koug_ComKate_1"
        Me.Koug_ComKate_1.Size = New System.Drawing.Size(36, 20)
        Me.Koug_ComKate_1.TabIndex = 16
        '
        'Koug_NumKate_1
        '
        Me.Koug_NumKate_1.Location = New System.Drawing.Point(127, 13)
        Me.Koug_NumKate_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Koug_NumKate_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Koug_NumKate_1.Name = "Koug_NumKate_1"
        Me.Koug_NumKate_1.Size = New System.Drawing.Size(45, 19)
        Me.Koug_NumKate_1.TabIndex = 17
        Me.Koug_NumKate_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(6, 41)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(53, 12)
        Me.Label258.TabIndex = 18
        Me.Label258.Text = "創意工夫"
        '
        'Koug_ComKate_2
        '
        Me.Koug_ComKate_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Koug_ComKate_2.FormattingEnabled = True
    End Sub

End Class
