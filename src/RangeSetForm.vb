Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Teig_NumKou_2
        '
        Me.Teig_NumKou_2.Location = New System.Drawing.Point(129, 46)
        Me.Teig_NumKou_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_2.Name = "Teig_NumKou_2"
        Me.Teig_NumKou_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_2.TabIndex = 32
        Me.Teig_NumKou_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_2
        '
        Me.Teig_ComKou_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_2.FormattingEnabled = True
        Me.Teig_ComKou_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_2.Location = New System.Drawing.Point(87, 45)
        Me.Teig_ComKou_2.Name = "Teig_ComKou_2"
        Me.Teig_ComKou_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_2.TabIndex = 31
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 12)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "健康体力向上"
        '
        'Teig_NumKou_1
        '
        Me.Teig_NumKou_1.Location = New System.Drawing.Point(129, 20)
        Me.Teig_NumKou_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_1.Name = "Teig_NumKou_1"
        Me.Teig_NumKou_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_1.TabIndex = 29
        Me.Teig_NumKou_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_1
        '
        Me.Teig_ComKou_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_1.FormattingEnabled = True
        Me.Teig_ComKou_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_1.Location = New System.Drawing.Point(87, 19)
        Me.Teig_ComKou_1.Name = "Teig_ComKou_1"
        Me.Teig_ComKou_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_1.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 12)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "基本生活習慣"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Teig_ComSan_1)
        Me.GroupBox6.Controls.Add(Me.Teig_NumSan_1)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Teig_ComSan_2)
        Me.GroupBox6.Controls.Add(Me.Teig_NumSan_2)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Teig_ComSan_3)
        Me.GroupBox6.Controls.Add(Me.Teig_NumSan_3)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Teig_ComSan_4)
        Me.GroupBox6.Controls.Add(Me.Teig_NumSan_4)
        Me.GroupBox6.Location = New System.Drawing.Point(372, 173)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(183, 128)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "算数"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 21)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 12)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "関心意欲態度"
        '
        'Teig_ComSan_1
        '
        Me.Teig_ComSan_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSan_1.FormattingEnabled = True
        Me.Teig_ComSan_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSan_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComSan_1.Name = "Teig_ComSan_1"
        Me.Teig_ComSan_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSan_1.TabIndex = 16
        '
        'Teig_NumSan_1
        '
        Me.Teig_NumSan_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumSan_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSan_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSan_1.Name = "Teig_NumSan_1"
        Me.Teig_NumSan_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSan_1.TabIndex = 17
        Me.Teig_NumSan_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 12)
        Me.Label31.TabIndex = 18
        Me.Label31.Text = "数学的考え方"
        '
        'Teig_ComSan_2
        '
        Me.Teig_ComSan_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSan_2.FormattingEnabled = True
        Me.Teig_ComSan_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSan_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComSan_2.Name = "Teig_ComSan_2"
        Me.Teig_ComSan_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSan_2.TabIndex = 19
        '
        'Teig_NumSan_2
        '
        Me.Teig_NumSan_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumSan_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSan_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSan_2.Name = "Teig_NumSan_2"
        Me.Teig_NumSan_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSan_2.TabIndex = 20
        Me.Teig_NumSan_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 73)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 12)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "表現・処理"
        '
        'Teig_ComSan_3
        '
        Me.Teig_ComSan_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSan_3.FormattingEnabled = True
        Me.Teig_ComSan_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSan_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComSan_3.Name = "Teig_ComSan_3"
        Me.Teig_ComSan_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSan_3.TabIndex = 22
        '
        'Teig_NumSan_3
        '
        Me.Teig_NumSan_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumSan_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSan_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSan_3.Name = "Teig_NumSan_3"
        Me.Teig_NumSan_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSan_3.TabIndex = 23
        Me.Teig_NumSan_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 99)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(59, 12)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "知識・理解"
        '
        'Teig_ComSan_4
        '
        Me.Teig_ComSan_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComSan_4.FormattingEnabled = True
        Me.Teig_ComSan_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComSan_4.Location = New System.Drawing.Point(85, 96)
        Me.Teig_ComSan_4.Name = "Teig_ComSan_4"
        Me.Teig_ComSan_4.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComSan_4.TabIndex = 25
        '
        'Teig_NumSan_4
        '
        Me.Teig_NumSan_4.Location = New System.Drawing.Point(127, 97)
        Me.Teig_NumSan_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumSan_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumSan_4.Name = "Teig_NumSan_4"
        Me.Teig_NumSan_4.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumSan_4.TabIndex = 26
        Me.Teig_NumSan_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Teig_ComKoku_1)
        Me.GroupBox4.Controls.Add(Me.Teig_NumKoku_1)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Teig_ComKoku_2)
        Me.GroupBox4.Controls.Add(Me.Teig_NumKoku_2)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Teig_ComKoku_3)
        Me.GroupBox4.Controls.Add(Me.Teig_NumKoku_3)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Teig_ComKoku_4)
        Me.GroupBox4.Controls.Add(Me.Teig_NumKoku_4)
        Me.GroupBox4.Controls.Add(Me.Teig_NumKoku_5)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Teig_ComKoku_5)
        Me.GroupBox4.Location = New System.Drawing.Point(372, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(183, 151)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "国語"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 12)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "関心意欲態度"
        '
        'Teig_ComKoku_1
        '
        Me.Teig_ComKoku_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKoku_1.FormattingEnabled = True
        Me.Teig_ComKoku_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKoku_1.Location = New System.Drawing.Point(85, 18)
        Me.Teig_ComKoku_1.Name = "Teig_ComKoku_1"
        Me.Teig_ComKoku_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKoku_1.TabIndex = 16
        '
        'Teig_NumKoku_1
        '
        Me.Teig_NumKoku_1.Location = New System.Drawing.Point(127, 19)
        Me.Teig_NumKoku_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKoku_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKoku_1.Name = "Teig_NumKoku_1"
        Me.Teig_NumKoku_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKoku_1.TabIndex = 17
        Me.Teig_NumKoku_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 12)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "話す聞く能力"
        '
        'Teig_ComKoku_2
        '
        Me.Teig_ComKoku_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKoku_2.FormattingEnabled = True
        Me.Teig_ComKoku_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKoku_2.Location = New System.Drawing.Point(85, 44)
        Me.Teig_ComKoku_2.Name = "Teig_ComKoku_2"
        Me.Teig_ComKoku_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKoku_2.TabIndex = 19
        '
        'Teig_NumKoku_2
        '
        Me.Teig_NumKoku_2.Location = New System.Drawing.Point(127, 45)
        Me.Teig_NumKoku_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKoku_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKoku_2.Name = "Teig_NumKoku_2"
        Me.Teig_NumKoku_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKoku_2.TabIndex = 20
        Me.Teig_NumKoku_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 73)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 12)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "書く能力"
        '
        'Teig_ComKoku_3
        '
        Me.Teig_ComKoku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKoku_3.FormattingEnabled = True
        Me.Teig_ComKoku_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKoku_3.Location = New System.Drawing.Point(85, 70)
        Me.Teig_ComKoku_3.Name = "Teig_ComKoku_3"
        Me.Teig_ComKoku_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKoku_3.TabIndex = 22
        '
        'Teig_NumKoku_3
        '
        Me.Teig_NumKoku_3.Location = New System.Drawing.Point(127, 71)
        Me.Teig_NumKoku_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKoku_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKoku_3.Name = "Teig_NumKoku_3"
        Me.Teig_NumKoku_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKoku_3.TabIndex = 23
        Me.Teig_NumKoku_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 99)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 12)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "読む能力"
        '
        'Teig_ComKoku_4
        '
        Me.Teig_ComKoku_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKoku_4.FormattingEnabled = True
        Me.Teig_ComKoku_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKoku_4.Location = New System.Drawing.Point(85, 96)
        Me.Teig_ComKoku_4.Name = "Teig_ComKoku_4"
        Me.Teig_ComKoku_4.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKoku_4.TabIndex = 25
        '
        'Teig_NumKoku_4
        '
        Me.Teig_NumKoku_4.Location = New System.Drawing.Point(127, 97)
        Me.Teig_NumKoku_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKoku_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKoku_4.Name = "Teig_NumKoku_4"
        Me.Teig_NumKoku_4.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKoku_4.TabIndex = 26
        Me.Teig_NumKoku_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_NumKoku_5
        '
        Me.Teig_NumKoku_5.Location = New System.Drawing.Point(127, 123)
        Me.Teig_NumKoku_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKoku_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKoku_5.Name = "Teig_NumKoku_5"
        Me.Teig_NumKoku_5.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKoku_5.TabIndex = 29
        Me.Teig_NumKoku_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 125)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 12)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "知識理解技能"
        '
        'Teig_ComKoku_5
        '
        Me.Teig_ComKoku_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKoku_5.FormattingEnabled = True
        Me.Teig_ComKoku_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKoku_5.Location = New System.Drawing.Point(85, 122)
        Me.Teig_ComKoku_5.Name = "Teig_ComKoku_5"
        Me.Teig_ComKoku_5.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKoku_5.TabIndex = 28
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Teig_ComToku_1)
        Me.GroupBox3.Controls.Add(Me.Teig_NumToku_3)
        Me.GroupBox3.Controls.Add(Me.Teig_NumToku_1)
        Me.GroupBox3.Controls.Add(Me.Teig_ComToku_3)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Teig_ComToku_2)
        Me.GroupBox3.Controls.Add(Me.Teig_NumToku_2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 208)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(166, 93)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "特別活動"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "学級活動"
        '
        'Teig_ComToku_1
        '
        Me.Teig_ComToku_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComToku_1.FormattingEnabled = True
        Me.Teig_ComToku_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComToku_1.Location = New System.Drawing.Point(71, 15)
        Me.Teig_ComToku_1.Name = "Teig_ComToku_1"
        Me.Teig_ComToku_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComToku_1.TabIndex = 19
        '
        'Teig_NumToku_3
        '
        Me.Teig_NumToku_3.Location = New System.Drawing.Point(113, 68)
        Me.Teig_NumToku_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumToku_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumToku_3.Name = "Teig_NumToku_3"
        Me.Teig_NumToku_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumToku_3.TabIndex = 26
        Me.Teig_NumToku_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_NumToku_1
        '
        Me.Teig_NumToku_1.Location = New System.Drawing.Point(113, 16)
        Me.Teig_NumToku_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumToku_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumToku_1.Name = "Teig_NumToku_1"
        Me.Teig_NumToku_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumToku_1.TabIndex = 20
        Me.Teig_NumToku_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComToku_3
        '
        Me.Teig_ComToku_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComToku_3.FormattingEnabled = True
        Me.Teig_ComToku_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComToku_3.Location = New System.Drawing.Point(71, 67)
        Me.Teig_ComToku_3.Name = "Teig_ComToku_3"
        Me.Teig_ComToku_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComToku_3.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "児童会"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "学校行事"
        '
        'Teig_ComToku_2
        '
        Me.Teig_ComToku_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComToku_2.FormattingEnabled = True
        Me.Teig_ComToku_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComToku_2.Location = New System.Drawing.Point(71, 41)
        Me.Teig_ComToku_2.Name = "Teig_ComToku_2"
        Me.Teig_ComToku_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComToku_2.TabIndex = 22
        '
        'Teig_NumToku_2
        '
        Me.Teig_NumToku_2.Location = New System.Drawing.Point(113, 42)
        Me.Teig_NumToku_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumToku_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumToku_2.Name = "Teig_NumToku_2"
        Me.Teig_NumToku_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumToku_2.TabIndex = 23
        Me.Teig_NumToku_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Teig_NumKihon_6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Teig_ComKihon_1)
        Me.GroupBox1.Controls.Add(Me.Teig_NumKihon_1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Teig_ComKihon_2)
        Me.GroupBox1.Controls.Add(Me.Teig_NumKihon_2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Teig_ComKihon_3)
        Me.GroupBox1.Controls.Add(Me.Teig_NumKihon_3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Teig_ComKihon_6)
        Me.GroupBox1.Controls.Add(Me.Teig_ComKihon_4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Teig_NumKihon_4)
        Me.GroupBox1.Controls.Add(Me.Teig_NumKihon_5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Teig_ComKihon_5)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 178)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "基本情報"
        '
        'Teig_NumKihon_6
        '
        Me.Teig_NumKihon_6.Location = New System.Drawing.Point(113, 149)
        Me.Teig_NumKihon_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKihon_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKihon_6.Name = "Teig_NumKihon_6"
        Me.Teig_NumKihon_6.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKihon_6.TabIndex = 17
        Me.Teig_NumKihon_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "年度"
        '
        'Teig_ComKihon_1
        '
        Me.Teig_ComKihon_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKihon_1.FormattingEnabled = True
        Me.Teig_ComKihon_1.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKihon_1.Location = New System.Drawing.Point(71, 18)
        Me.Teig_ComKihon_1.Name = "Teig_ComKihon_1"
        Me.Teig_ComKihon_1.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKihon_1.TabIndex = 1
        '
        'Teig_NumKihon_1
        '
        Me.Teig_NumKihon_1.Location = New System.Drawing.Point(113, 19)
        Me.Teig_NumKihon_1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKihon_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKihon_1.Name = "Teig_NumKihon_1"
        Me.Teig_NumKihon_1.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKihon_1.TabIndex = 2
        Me.Teig_NumKihon_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "学期"
        '
        'Teig_ComKihon_2
        '
        Me.Teig_ComKihon_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKihon_2.FormattingEnabled = True
        Me.Teig_ComKihon_2.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKihon_2.Location = New System.Drawing.Point(71, 44)
        Me.Teig_ComKihon_2.Name = "Teig_ComKihon_2"
        Me.Teig_ComKihon_2.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKihon_2.TabIndex = 4
        '
        'Teig_NumKihon_2
        '
        Me.Teig_NumKihon_2.Location = New System.Drawing.Point(113, 45)
        Me.Teig_NumKihon_2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKihon_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKihon_2.Name = "Teig_NumKihon_2"
        Me.Teig_NumKihon_2.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKihon_2.TabIndex = 5
    End Sub
End Class
