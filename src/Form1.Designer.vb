Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Btn_Save = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Lbl_SeiNo = New System.Windows.Forms.Label()
        Me.Lbl_Name = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.LblSei_Koku1 = New System.Windows.Forms.Label()
        Me.LblSei_Koku2 = New System.Windows.Forms.Label()
        Me.LblSei_Koku3 = New System.Windows.Forms.Label()
        Me.LblSei_Koku4 = New System.Windows.Forms.Label()
        Me.LblSei_Koku5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lb_Koku5 = New System.Windows.Forms.Label()
        Me.Lb_Koku4 = New System.Windows.Forms.Label()
        Me.Lb_Koku3 = New System.Windows.Forms.Label()
        Me.Lb_Koku2 = New System.Windows.Forms.Label()
        Me.Lb_Koku1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblSei_San4 = New System.Windows.Forms.Label()
        Me.LblSei_San3 = New System.Windows.Forms.Label()
        Me.LblSei_San2 = New System.Windows.Forms.Label()
        Me.LblSei_San1 = New System.Windows.Forms.Label()
        Me.Lb_San4 = New System.Windows.Forms.Label()
        Me.Lb_San3 = New System.Windows.Forms.Label()
        Me.Lb_San2 = New System.Windows.Forms.Label()
        Me.Lb_San1 = New System.Windows.Forms.Label()
        Me.GrSei_Sei = New System.Windows.Forms.GroupBox()
        Me.LblSei_Sei3 = New System.Windows.Forms.Label()
        Me.LblSei_Sei2 = New System.Windows.Forms.Label()
        Me.LblSei_Sei1 = New System.Windows.Forms.Label()
        Me.Lb_Sei3 = New System.Windows.Forms.Label()
        Me.Lb_Sei2 = New System.Windows.Forms.Label()
        Me.Lb_Sei1 = New System.Windows.Forms.Label()
        Me.TxtBox_KouSyo = New System.Windows.Forms.TextBox()
        Me.Lb_Man4 = New System.Windows.Forms.Label()
        Me.Lb_SyuMan9 = New System.Windows.Forms.Label()
        Me.Lb_SyuMan8 = New System.Windows.Forms.Label()
        Me.Lb_SyuMan7 = New System.Windows.Forms.Label()
        Me.Lb_SyuMan6 = New System.Windows.Forms.Label()
        Me.Lb_SyuMan5 = New System.Windows.Forms.Label()
        Me.Lb_SyuMan4 = New System.Windows.Forms.Label()
        Me.Lb_KesMan9 = New System.Windows.Forms.Label()
        Me.Lb_KesMan8 = New System.Windows.Forms.Label()
        Me.Lb_KesMan7 = New System.Windows.Forms.Label()
        Me.Lb_KesMan6 = New System.Windows.Forms.Label()
        Me.Lb_KesMan5 = New System.Windows.Forms.Label()
        Me.Lb_KesMan4 = New System.Windows.Forms.Label()
        Me.Lb_Syu = New System.Windows.Forms.Label()
        Me.Lb_Kes = New System.Windows.Forms.Label()
        Me.Lb_SyuteiMan9 = New System.Windows.Forms.Label()
        Me.Lb_SyuteiMan8 = New System.Windows.Forms.Label()
        Me.Lb_SyuteiMan7 = New System.Windows.Forms.Label()
        Me.Lb_SyuteiMan6 = New System.Windows.Forms.Label()
        Me.Lb_SyuteiMan5 = New System.Windows.Forms.Label()
        Me.Lb_SyuteiMan4 = New System.Windows.Forms.Label()
        Me.Lb_JyuMan9 = New System.Windows.Forms.Label()
        Me.Lb_JyuMan8 = New System.Windows.Forms.Label()
        Me.Lb_JyuMan7 = New System.Windows.Forms.Label()
        Me.Lb_JyuMan6 = New System.Windows.Forms.Label()
        Me.Lb_Syutei = New System.Windows.Forms.Label()
        Me.Lb_Jyu = New System.Windows.Forms.Label()
        Me.Lb_JyuMan5 = New System.Windows.Forms.Label()
        Me.Lb_JyuMan4 = New System.Windows.Forms.Label()
        Me.Lb_Man9 = New System.Windows.Forms.Label()
        Me.Lb_Man8 = New System.Windows.Forms.Label()
        Me.Lb_Man7 = New System.Windows.Forms.Label()
        Me.LB_Man6 = New System.Windows.Forms.Label()
        Me.Lb_Man5 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Gakusyu1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblSei_Zuga4 = New System.Windows.Forms.Label()
        Me.LblSei_Zuga3 = New System.Windows.Forms.Label()
        Me.LblSei_Zuga2 = New System.Windows.Forms.Label()
        Me.LblSei_Zuga1 = New System.Windows.Forms.Label()
        Me.Lb_Zuga4 = New System.Windows.Forms.Label()
        Me.Lb_Zuga3 = New System.Windows.Forms.Label()
        Me.Lb_Zuga2 = New System.Windows.Forms.Label()
        Me.Lb_Zuga1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LblSei_On4 = New System.Windows.Forms.Label()
        Me.LblSei_On3 = New System.Windows.Forms.Label()
        Me.LblSei_On2 = New System.Windows.Forms.Label()
        Me.LblSei_On1 = New System.Windows.Forms.Label()
        Me.Lb_On4 = New System.Windows.Forms.Label()
        Me.Lb_On3 = New System.Windows.Forms.Label()
        Me.Lb_On2 = New System.Windows.Forms.Label()
        Me.Lb_On1 = New System.Windows.Forms.Label()
        Me.Gakusyu2 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GrSei_Rika = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LblSei_Rika4 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LblSei_Rika3 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LblSei_Rika2 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.LblSei_Rika1 = New System.Windows.Forms.Label()
        Me.GrSei_Kate = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LblSei_Kate4 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LblSei_Kate3 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LblSei_Kate2 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LblSei_Kate1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LblSei_Tai4 = New System.Windows.Forms.Label()
        Me.Tai_Label4 = New System.Windows.Forms.Label()
        Me.LblSei_Tai3 = New System.Windows.Forms.Label()
        Me.LblSei_Tai2 = New System.Windows.Forms.Label()
        Me.LblSei_Tai1 = New System.Windows.Forms.Label()
        Me.Lb_Tai3 = New System.Windows.Forms.Label()
        Me.Lb_Tai2 = New System.Windows.Forms.Label()
        Me.Lb_Tai1 = New System.Windows.Forms.Label()
        Me.GrSei_Sya = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LblSei_Sya4 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LblSei_Sya3 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LblSei_Sya2 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LblSei_Sya1 = New System.Windows.Forms.Label()
        Me.Koudou = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ChBox_Toku3 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Toku4 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Toku2 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Toku1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ChBox_Kou10 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou9 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou8 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou7 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou6 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou5 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou4 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou3 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou2 = New System.Windows.Forms.CheckBox()
        Me.ChBox_Kou1 = New System.Windows.Forms.CheckBox()
        Me.Syuseki = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Btn_SyussekiHensyu = New System.Windows.Forms.Button()
        Me.Btn_ResetNissuu = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Syoken = New System.Windows.Forms.TabPage()
        Me.TxtBox_Sougou = New System.Windows.Forms.TextBox()
        Me.SougouMoji = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TokubetsuMoji = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtBox_TokuSyo = New System.Windows.Forms.TextBox()
        Me.Btn_OpenForm4 = New System.Windows.Forms.Button()
        Me.PreviewBtn = New System.Windows.Forms.Button()
        Me.KyoukaMoji = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.KoudouMoji = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtBox_KakuKyoSyo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SettingTab = New System.Windows.Forms.TabPage()
        Me.ChBox_SyussekiMo = New System.Windows.Forms.CheckBox()
        Me.SettingClearBtn = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LoadBtn = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TxtTannin = New System.Windows.Forms.TextBox()
        Me.LblName_Tannin = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Rad_Kouki = New System.Windows.Forms.RadioButton()
        Me.Rad_Zenki = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txt_Heisei = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Num_Gakunen = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Num_Kumi = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Lb_SettingM9 = New System.Windows.Forms.Label()
        Me.Lb_SettingM8 = New System.Windows.Forms.Label()
        Me.Lb_SettingM7 = New System.Windows.Forms.Label()
        Me.Lb_SettingM6 = New System.Windows.Forms.Label()
        Me.Lb_SettingM5 = New System.Windows.Forms.Label()
        Me.Lb_SettingM4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_SetMan9 = New System.Windows.Forms.NumericUpDown()
        Me.Txt_SetMan8 = New System.Windows.Forms.NumericUpDown()
        Me.Txt_SetMan7 = New System.Windows.Forms.NumericUpDown()
        Me.Txt_SetMan6 = New System.Windows.Forms.NumericUpDown()
        Me.Txt_SetMan5 = New System.Windows.Forms.NumericUpDown()
        Me.Txt_SetMan4 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Setting = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Infomation = New System.Windows.Forms.TabPage()
        Me.Lbl_Info_EMail2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Info_MADEYEAR = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Lbl_Info_Ver3 = New System.Windows.Forms.Label()
        Me.Lbl_Info_Info2 = New System.Windows.Forms.Label()
        Me.Lbl_Info_Info1 = New System.Windows.Forms.Label()
        Me.Lbl_Info_EMail1 = New System.Windows.Forms.Label()
        Me.Lbl_Info_Seisaku2 = New System.Windows.Forms.Label()
        Me.Lbl_Info_Seisaku1 = New System.Windows.Forms.Label()
        Me.Lbl_Info_Ver2 = New System.Windows.Forms.Label()
        Me.Lbl_Info1 = New System.Windows.Forms.Label()
        Me.HomeP = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Btn_AllClear = New System.Windows.Forms.Button()
        Me.ProgBar1 = New System.Windows.Forms.ProgressBar()
        Me.Gak_nin = New System.Windows.Forms.Label()
        Me.Sagyou = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ChBox_PageSet = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenu_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.全てクリアToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.学年設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SET低学年用TSMItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SET3年生用TSMItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SET4年生用TSMItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SET高学年用TSMItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu_MarginSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu_HiContrast = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelVisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.書出セル番号変更ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.使い方ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.認証ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.情報ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComDanJyo = New System.Windows.Forms.ComboBox()
        Me.Lbl_DanJyo = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GrSei_Sei.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Gakusyu1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Gakusyu2.SuspendLayout()
        Me.GrSei_Rika.SuspendLayout()
        Me.GrSei_Kate.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GrSei_Sya.SuspendLayout()
        Me.Koudou.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Syuseki.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Syoken.SuspendLayout()
        Me.SettingTab.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Num_Gakunen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Kumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_SetMan9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_SetMan8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_SetMan7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_SetMan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_SetMan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_SetMan4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Infomation.SuspendLayout()
        Me.HomeP.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Save.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Save.Location = New System.Drawing.Point(552, 37)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(127, 30)
        Me.Btn_Save.TabIndex = 9
        Me.Btn_Save.Text = "書　き　出　し"
        Me.Btn_Save.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(162, 56)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(123, 23)
        Me.TextBox1.TabIndex = 5
        '
        'Lbl_SeiNo
        '
        Me.Lbl_SeiNo.AutoSize = True
        Me.Lbl_SeiNo.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_SeiNo.Location = New System.Drawing.Point(88, 37)
        Me.Lbl_SeiNo.Name = "Lbl_SeiNo"
        Me.Lbl_SeiNo.Size = New System.Drawing.Size(53, 12)
        Me.Lbl_SeiNo.TabIndex = 2
        Me.Lbl_SeiNo.Text = "出席番号"
        '
        'Lbl_Name
        '
        Me.Lbl_Name.AutoSize = True
        Me.Lbl_Name.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Name.Location = New System.Drawing.Point(160, 37)
        Me.Lbl_Name.Name = "Lbl_Name"
        Me.Lbl_Name.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_Name.TabIndex = 4
        Me.Lbl_Name.Text = "名前"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(97, 56)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(44, 23)
        Me.NumericUpDown1.TabIndex = 3
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblSei_Koku1
        '
        Me.LblSei_Koku1.AutoSize = True
        Me.LblSei_Koku1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Koku1.Location = New System.Drawing.Point(248, 14)
        Me.LblSei_Koku1.Name = "LblSei_Koku1"
        Me.LblSei_Koku1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Koku1.TabIndex = 0
        Me.LblSei_Koku1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Koku1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Koku2
        '
        Me.LblSei_Koku2.AutoSize = True
        Me.LblSei_Koku2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Koku2.Location = New System.Drawing.Point(248, 37)
        Me.LblSei_Koku2.Name = "LblSei_Koku2"
        Me.LblSei_Koku2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Koku2.TabIndex = 1
        Me.LblSei_Koku2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Koku2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Koku3
        '
        Me.LblSei_Koku3.AutoSize = True
        Me.LblSei_Koku3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Koku3.Location = New System.Drawing.Point(248, 60)
        Me.LblSei_Koku3.Name = "LblSei_Koku3"
        Me.LblSei_Koku3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Koku3.TabIndex = 2
        Me.LblSei_Koku3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Koku3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Koku4
        '
        Me.LblSei_Koku4.AutoSize = True
        Me.LblSei_Koku4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Koku4.Location = New System.Drawing.Point(248, 83)
        Me.LblSei_Koku4.Name = "LblSei_Koku4"
        Me.LblSei_Koku4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Koku4.TabIndex = 3
        Me.LblSei_Koku4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Koku4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Koku5
        '
        Me.LblSei_Koku5.AutoSize = True
        Me.LblSei_Koku5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Koku5.Location = New System.Drawing.Point(248, 106)
        Me.LblSei_Koku5.Name = "LblSei_Koku5"
        Me.LblSei_Koku5.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Koku5.TabIndex = 4
        Me.LblSei_Koku5.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Koku5, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lb_Koku5)
        Me.GroupBox1.Controls.Add(Me.LblSei_Koku5)
        Me.GroupBox1.Controls.Add(Me.Lb_Koku4)
        Me.GroupBox1.Controls.Add(Me.LblSei_Koku4)
        Me.GroupBox1.Controls.Add(Me.Lb_Koku3)
        Me.GroupBox1.Controls.Add(Me.LblSei_Koku3)
        Me.GroupBox1.Controls.Add(Me.Lb_Koku2)
        Me.GroupBox1.Controls.Add(Me.LblSei_Koku2)
        Me.GroupBox1.Controls.Add(Me.Lb_Koku1)
        Me.GroupBox1.Controls.Add(Me.LblSei_Koku1)
        Me.GroupBox1.Location = New System.Drawing.Point(38, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 133)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "国語"
        '
        'Lb_Koku5
        '
        Me.Lb_Koku5.AutoSize = True
        Me.Lb_Koku5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Koku5.Location = New System.Drawing.Point(14, 111)
        Me.Lb_Koku5.Name = "Lb_Koku5"
        Me.Lb_Koku5.Size = New System.Drawing.Size(160, 12)
        Me.Lb_Koku5.TabIndex = 4
        Me.Lb_Koku5.Text = "言語についての知識・理解・技能"
        '
        'Lb_Koku4
        '
        Me.Lb_Koku4.AutoSize = True
        Me.Lb_Koku4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Koku4.Location = New System.Drawing.Point(14, 88)
        Me.Lb_Koku4.Name = "Lb_Koku4"
        Me.Lb_Koku4.Size = New System.Drawing.Size(51, 12)
        Me.Lb_Koku4.TabIndex = 3
        Me.Lb_Koku4.Text = "読む能力"
        '
        'Lb_Koku3
        '
        Me.Lb_Koku3.AutoSize = True
        Me.Lb_Koku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Koku3.Location = New System.Drawing.Point(14, 65)
        Me.Lb_Koku3.Name = "Lb_Koku3"
        Me.Lb_Koku3.Size = New System.Drawing.Size(47, 12)
        Me.Lb_Koku3.TabIndex = 2
        Me.Lb_Koku3.Text = "書く能力"
        '
        'Lb_Koku2
        '
        Me.Lb_Koku2.AutoSize = True
        Me.Lb_Koku2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Koku2.Location = New System.Drawing.Point(14, 42)
        Me.Lb_Koku2.Name = "Lb_Koku2"
        Me.Lb_Koku2.Size = New System.Drawing.Size(75, 12)
        Me.Lb_Koku2.TabIndex = 1
        Me.Lb_Koku2.Text = "話す・聞く能力"
        '
        'Lb_Koku1
        '
        Me.Lb_Koku1.AutoSize = True
        Me.Lb_Koku1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Koku1.Location = New System.Drawing.Point(14, 19)
        Me.Lb_Koku1.Name = "Lb_Koku1"
        Me.Lb_Koku1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_Koku1.TabIndex = 0
        Me.Lb_Koku1.Text = "関心・意欲・態度"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblSei_San4)
        Me.GroupBox2.Controls.Add(Me.LblSei_San3)
        Me.GroupBox2.Controls.Add(Me.LblSei_San2)
        Me.GroupBox2.Controls.Add(Me.LblSei_San1)
        Me.GroupBox2.Controls.Add(Me.Lb_San4)
        Me.GroupBox2.Controls.Add(Me.Lb_San3)
        Me.GroupBox2.Controls.Add(Me.Lb_San2)
        Me.GroupBox2.Controls.Add(Me.Lb_San1)
        Me.GroupBox2.Location = New System.Drawing.Point(38, 145)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 107)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "算数"
        '
        'LblSei_San4
        '
        Me.LblSei_San4.AutoSize = True
        Me.LblSei_San4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_San4.Location = New System.Drawing.Point(248, 83)
        Me.LblSei_San4.Name = "LblSei_San4"
        Me.LblSei_San4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_San4.TabIndex = 3
        Me.LblSei_San4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_San4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_San3
        '
        Me.LblSei_San3.AutoSize = True
        Me.LblSei_San3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_San3.Location = New System.Drawing.Point(248, 60)
        Me.LblSei_San3.Name = "LblSei_San3"
        Me.LblSei_San3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_San3.TabIndex = 2
        Me.LblSei_San3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_San3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_San2
        '
        Me.LblSei_San2.AutoSize = True
        Me.LblSei_San2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_San2.Location = New System.Drawing.Point(248, 37)
        Me.LblSei_San2.Name = "LblSei_San2"
        Me.LblSei_San2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_San2.TabIndex = 1
        Me.LblSei_San2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_San2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_San1
        '
        Me.LblSei_San1.AutoSize = True
        Me.LblSei_San1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_San1.Location = New System.Drawing.Point(248, 14)
        Me.LblSei_San1.Name = "LblSei_San1"
        Me.LblSei_San1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_San1.TabIndex = 0
        Me.LblSei_San1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_San1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Lb_San4
        '
        Me.Lb_San4.AutoSize = True
        Me.Lb_San4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_San4.Location = New System.Drawing.Point(14, 88)
        Me.Lb_San4.Name = "Lb_San4"
        Me.Lb_San4.Size = New System.Drawing.Size(59, 12)
        Me.Lb_San4.TabIndex = 3
        Me.Lb_San4.Text = "知識・理解"
        '
        'Lb_San3
        '
        Me.Lb_San3.AutoSize = True
        Me.Lb_San3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_San3.Location = New System.Drawing.Point(14, 65)
        Me.Lb_San3.Name = "Lb_San3"
        Me.Lb_San3.Size = New System.Drawing.Size(59, 12)
        Me.Lb_San3.TabIndex = 2
        Me.Lb_San3.Text = "表現・処理"
        '
        'Lb_San2
        '
        Me.Lb_San2.AutoSize = True
        Me.Lb_San2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_San2.Location = New System.Drawing.Point(14, 42)
        Me.Lb_San2.Name = "Lb_San2"
        Me.Lb_San2.Size = New System.Drawing.Size(84, 12)
        Me.Lb_San2.TabIndex = 1
        Me.Lb_San2.Text = "数学的な考え方"
        '
        'Lb_San1
        '
        Me.Lb_San1.AutoSize = True
        Me.Lb_San1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_San1.Location = New System.Drawing.Point(14, 19)
        Me.Lb_San1.Name = "Lb_San1"
        Me.Lb_San1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_San1.TabIndex = 0
        Me.Lb_San1.Text = "関心・意欲・態度"
        '
        'GrSei_Sei
        '
        Me.GrSei_Sei.Controls.Add(Me.LblSei_Sei3)
        Me.GrSei_Sei.Controls.Add(Me.LblSei_Sei2)
        Me.GrSei_Sei.Controls.Add(Me.LblSei_Sei1)
        Me.GrSei_Sei.Controls.Add(Me.Lb_Sei3)
        Me.GrSei_Sei.Controls.Add(Me.Lb_Sei2)
        Me.GrSei_Sei.Controls.Add(Me.Lb_Sei1)
        Me.GrSei_Sei.Location = New System.Drawing.Point(38, 258)
        Me.GrSei_Sei.Name = "GrSei_Sei"
        Me.GrSei_Sei.Size = New System.Drawing.Size(280, 85)
        Me.GrSei_Sei.TabIndex = 2
        Me.GrSei_Sei.TabStop = False
        Me.GrSei_Sei.Text = "生活"
        '
        'LblSei_Sei3
        '
        Me.LblSei_Sei3.AutoSize = True
        Me.LblSei_Sei3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sei3.Location = New System.Drawing.Point(248, 59)
        Me.LblSei_Sei3.Name = "LblSei_Sei3"
        Me.LblSei_Sei3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sei3.TabIndex = 2
        Me.LblSei_Sei3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sei3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Sei2
        '
        Me.LblSei_Sei2.AutoSize = True
        Me.LblSei_Sei2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sei2.Location = New System.Drawing.Point(248, 36)
        Me.LblSei_Sei2.Name = "LblSei_Sei2"
        Me.LblSei_Sei2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sei2.TabIndex = 1
        Me.LblSei_Sei2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sei2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Sei1
        '
        Me.LblSei_Sei1.AutoSize = True
        Me.LblSei_Sei1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sei1.Location = New System.Drawing.Point(248, 13)
        Me.LblSei_Sei1.Name = "LblSei_Sei1"
        Me.LblSei_Sei1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sei1.TabIndex = 0
        Me.LblSei_Sei1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sei1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Lb_Sei3
        '
        Me.Lb_Sei3.AutoSize = True
        Me.Lb_Sei3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Sei3.Location = New System.Drawing.Point(14, 64)
        Me.Lb_Sei3.Name = "Lb_Sei3"
        Me.Lb_Sei3.Size = New System.Drawing.Size(177, 12)
        Me.Lb_Sei3.TabIndex = 2
        Me.Lb_Sei3.Text = "身近な環境や自分についての気付き"
        '
        'Lb_Sei2
        '
        Me.Lb_Sei2.AutoSize = True
        Me.Lb_Sei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Sei2.Location = New System.Drawing.Point(14, 41)
        Me.Lb_Sei2.Name = "Lb_Sei2"
        Me.Lb_Sei2.Size = New System.Drawing.Size(164, 12)
        Me.Lb_Sei2.TabIndex = 1
        Me.Lb_Sei2.Text = "活動や体験についての思考・表現"
        '
        'Lb_Sei1
        '
        Me.Lb_Sei1.AutoSize = True
        Me.Lb_Sei1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Sei1.Location = New System.Drawing.Point(14, 18)
        Me.Lb_Sei1.Name = "Lb_Sei1"
        Me.Lb_Sei1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_Sei1.TabIndex = 0
        Me.Lb_Sei1.Text = "関心・意欲・態度"
        '
        'TxtBox_KouSyo
        '
        Me.TxtBox_KouSyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_KouSyo.Location = New System.Drawing.Point(8, 62)
        Me.TxtBox_KouSyo.MaxLength = 300
        Me.TxtBox_KouSyo.Multiline = True
        Me.TxtBox_KouSyo.Name = "TxtBox_KouSyo"
        Me.TxtBox_KouSyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_KouSyo.Size = New System.Drawing.Size(160, 212)
        Me.TxtBox_KouSyo.TabIndex = 2
        '
        'Lb_Man4
        '
        Me.Lb_Man4.AutoSize = True
        Me.Lb_Man4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Man4.Location = New System.Drawing.Point(125, 22)
        Me.Lb_Man4.Name = "Lb_Man4"
        Me.Lb_Man4.Size = New System.Drawing.Size(40, 19)
        Me.Lb_Man4.TabIndex = 28
        Me.Lb_Man4.Text = "4月"
        '
        'Lb_SyuMan9
        '
        Me.Lb_SyuMan9.AutoSize = True
        Me.Lb_SyuMan9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuMan9.Location = New System.Drawing.Point(339, 138)
        Me.Lb_SyuMan9.Name = "Lb_SyuMan9"
        Me.Lb_SyuMan9.Size = New System.Drawing.Size(29, 19)
        Me.Lb_SyuMan9.TabIndex = 61
        Me.Lb_SyuMan9.Text = "20"
        '
        'Lb_SyuMan8
        '
        Me.Lb_SyuMan8.AutoSize = True
        Me.Lb_SyuMan8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuMan8.Location = New System.Drawing.Point(300, 138)
        Me.Lb_SyuMan8.Name = "Lb_SyuMan8"
        Me.Lb_SyuMan8.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuMan8.TabIndex = 60
        Me.Lb_SyuMan8.Text = "0"
        '
        'Lb_SyuMan7
        '
        Me.Lb_SyuMan7.AutoSize = True
        Me.Lb_SyuMan7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuMan7.Location = New System.Drawing.Point(257, 138)
        Me.Lb_SyuMan7.Name = "Lb_SyuMan7"
        Me.Lb_SyuMan7.Size = New System.Drawing.Size(29, 19)
        Me.Lb_SyuMan7.TabIndex = 59
        Me.Lb_SyuMan7.Text = "20"
        '
        'Lb_SyuMan6
        '
        Me.Lb_SyuMan6.AutoSize = True
        Me.Lb_SyuMan6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuMan6.Location = New System.Drawing.Point(213, 138)
        Me.Lb_SyuMan6.Name = "Lb_SyuMan6"
        Me.Lb_SyuMan6.Size = New System.Drawing.Size(29, 19)
        Me.Lb_SyuMan6.TabIndex = 58
        Me.Lb_SyuMan6.Text = "20"
        '
        'Lb_SyuMan5
        '
        Me.Lb_SyuMan5.AutoSize = True
        Me.Lb_SyuMan5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuMan5.Location = New System.Drawing.Point(169, 138)
        Me.Lb_SyuMan5.Name = "Lb_SyuMan5"
        Me.Lb_SyuMan5.Size = New System.Drawing.Size(29, 19)
        Me.Lb_SyuMan5.TabIndex = 57
        Me.Lb_SyuMan5.Text = "20"
        '
        'Lb_SyuMan4
        '
        Me.Lb_SyuMan4.AutoSize = True
        Me.Lb_SyuMan4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuMan4.Location = New System.Drawing.Point(125, 138)
        Me.Lb_SyuMan4.Name = "Lb_SyuMan4"
        Me.Lb_SyuMan4.Size = New System.Drawing.Size(29, 19)
        Me.Lb_SyuMan4.TabIndex = 56
        Me.Lb_SyuMan4.Text = "20"
        '
        'Lb_KesMan9
        '
        Me.Lb_KesMan9.AutoSize = True
        Me.Lb_KesMan9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_KesMan9.Location = New System.Drawing.Point(339, 110)
        Me.Lb_KesMan9.Name = "Lb_KesMan9"
        Me.Lb_KesMan9.Size = New System.Drawing.Size(19, 19)
        Me.Lb_KesMan9.TabIndex = 55
        Me.Lb_KesMan9.Text = "0"
        '
        'Lb_KesMan8
        '
        Me.Lb_KesMan8.AutoSize = True
        Me.Lb_KesMan8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_KesMan8.Location = New System.Drawing.Point(300, 110)
        Me.Lb_KesMan8.Name = "Lb_KesMan8"
        Me.Lb_KesMan8.Size = New System.Drawing.Size(19, 19)
        Me.Lb_KesMan8.TabIndex = 54
        Me.Lb_KesMan8.Text = "0"
        '
        'Lb_KesMan7
        '
        Me.Lb_KesMan7.AutoSize = True
        Me.Lb_KesMan7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_KesMan7.Location = New System.Drawing.Point(257, 110)
        Me.Lb_KesMan7.Name = "Lb_KesMan7"
        Me.Lb_KesMan7.Size = New System.Drawing.Size(19, 19)
        Me.Lb_KesMan7.TabIndex = 53
        Me.Lb_KesMan7.Text = "0"
        '
        'Lb_KesMan6
        '
        Me.Lb_KesMan6.AutoSize = True
        Me.Lb_KesMan6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_KesMan6.Location = New System.Drawing.Point(213, 110)
        Me.Lb_KesMan6.Name = "Lb_KesMan6"
        Me.Lb_KesMan6.Size = New System.Drawing.Size(19, 19)
        Me.Lb_KesMan6.TabIndex = 52
        Me.Lb_KesMan6.Text = "0"
        '
        'Lb_KesMan5
        '
        Me.Lb_KesMan5.AutoSize = True
        Me.Lb_KesMan5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_KesMan5.Location = New System.Drawing.Point(169, 110)
        Me.Lb_KesMan5.Name = "Lb_KesMan5"
        Me.Lb_KesMan5.Size = New System.Drawing.Size(19, 19)
        Me.Lb_KesMan5.TabIndex = 51
        Me.Lb_KesMan5.Text = "0"
        '
        'Lb_KesMan4
        '
        Me.Lb_KesMan4.AutoSize = True
        Me.Lb_KesMan4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_KesMan4.Location = New System.Drawing.Point(125, 110)
        Me.Lb_KesMan4.Name = "Lb_KesMan4"
        Me.Lb_KesMan4.Size = New System.Drawing.Size(19, 19)
        Me.Lb_KesMan4.TabIndex = 50
        Me.Lb_KesMan4.Text = "0"
        '
        'Lb_Syu
        '
        Me.Lb_Syu.AutoSize = True
        Me.Lb_Syu.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Syu.Location = New System.Drawing.Point(17, 138)
        Me.Lb_Syu.Name = "Lb_Syu"
        Me.Lb_Syu.Size = New System.Drawing.Size(85, 19)
        Me.Lb_Syu.TabIndex = 49
        Me.Lb_Syu.Text = "出席日数"
        '
        'Lb_Kes
        '
        Me.Lb_Kes.AutoSize = True
        Me.Lb_Kes.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Kes.Location = New System.Drawing.Point(17, 110)
        Me.Lb_Kes.Name = "Lb_Kes"
        Me.Lb_Kes.Size = New System.Drawing.Size(85, 19)
        Me.Lb_Kes.TabIndex = 48
        Me.Lb_Kes.Text = "欠席日数"
        '
        'Lb_SyuteiMan9
        '
        Me.Lb_SyuteiMan9.AutoSize = True
        Me.Lb_SyuteiMan9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuteiMan9.Location = New System.Drawing.Point(339, 82)
        Me.Lb_SyuteiMan9.Name = "Lb_SyuteiMan9"
        Me.Lb_SyuteiMan9.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuteiMan9.TabIndex = 47
        Me.Lb_SyuteiMan9.Text = "0"
        '
        'Lb_SyuteiMan8
        '
        Me.Lb_SyuteiMan8.AutoSize = True
        Me.Lb_SyuteiMan8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuteiMan8.Location = New System.Drawing.Point(300, 82)
        Me.Lb_SyuteiMan8.Name = "Lb_SyuteiMan8"
        Me.Lb_SyuteiMan8.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuteiMan8.TabIndex = 46
        Me.Lb_SyuteiMan8.Text = "0"
        '
        'Lb_SyuteiMan7
        '
        Me.Lb_SyuteiMan7.AutoSize = True
        Me.Lb_SyuteiMan7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuteiMan7.Location = New System.Drawing.Point(257, 82)
        Me.Lb_SyuteiMan7.Name = "Lb_SyuteiMan7"
        Me.Lb_SyuteiMan7.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuteiMan7.TabIndex = 45
        Me.Lb_SyuteiMan7.Text = "0"
        '
        'Lb_SyuteiMan6
        '
        Me.Lb_SyuteiMan6.AutoSize = True
        Me.Lb_SyuteiMan6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuteiMan6.Location = New System.Drawing.Point(213, 82)
        Me.Lb_SyuteiMan6.Name = "Lb_SyuteiMan6"
        Me.Lb_SyuteiMan6.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuteiMan6.TabIndex = 44
        Me.Lb_SyuteiMan6.Text = "0"
        '
        'Lb_SyuteiMan5
        '
        Me.Lb_SyuteiMan5.AutoSize = True
        Me.Lb_SyuteiMan5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuteiMan5.Location = New System.Drawing.Point(169, 82)
        Me.Lb_SyuteiMan5.Name = "Lb_SyuteiMan5"
        Me.Lb_SyuteiMan5.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuteiMan5.TabIndex = 43
        Me.Lb_SyuteiMan5.Text = "0"
        '
        'Lb_SyuteiMan4
        '
        Me.Lb_SyuteiMan4.AutoSize = True
        Me.Lb_SyuteiMan4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_SyuteiMan4.Location = New System.Drawing.Point(125, 82)
        Me.Lb_SyuteiMan4.Name = "Lb_SyuteiMan4"
        Me.Lb_SyuteiMan4.Size = New System.Drawing.Size(19, 19)
        Me.Lb_SyuteiMan4.TabIndex = 42
        Me.Lb_SyuteiMan4.Text = "0"
        '
        'Lb_JyuMan9
        '
        Me.Lb_JyuMan9.AutoSize = True
        Me.Lb_JyuMan9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_JyuMan9.Location = New System.Drawing.Point(339, 54)
        Me.Lb_JyuMan9.Name = "Lb_JyuMan9"
        Me.Lb_JyuMan9.Size = New System.Drawing.Size(29, 19)
        Me.Lb_JyuMan9.TabIndex = 41
        Me.Lb_JyuMan9.Text = "20"
        '
        'Lb_JyuMan8
        '
        Me.Lb_JyuMan8.AutoSize = True
        Me.Lb_JyuMan8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_JyuMan8.Location = New System.Drawing.Point(300, 54)
        Me.Lb_JyuMan8.Name = "Lb_JyuMan8"
        Me.Lb_JyuMan8.Size = New System.Drawing.Size(19, 19)
        Me.Lb_JyuMan8.TabIndex = 40
        Me.Lb_JyuMan8.Text = "0"
        '
        'Lb_JyuMan7
        '
        Me.Lb_JyuMan7.AutoSize = True
        Me.Lb_JyuMan7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_JyuMan7.Location = New System.Drawing.Point(257, 54)
        Me.Lb_JyuMan7.Name = "Lb_JyuMan7"
        Me.Lb_JyuMan7.Size = New System.Drawing.Size(29, 19)
        Me.Lb_JyuMan7.TabIndex = 39
        Me.Lb_JyuMan7.Text = "20"
        '
        'Lb_JyuMan6
        '
        Me.Lb_JyuMan6.AutoSize = True
        Me.Lb_JyuMan6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_JyuMan6.Location = New System.Drawing.Point(213, 54)
        Me.Lb_JyuMan6.Name = "Lb_JyuMan6"
        Me.Lb_JyuMan6.Size = New System.Drawing.Size(29, 19)
        Me.Lb_JyuMan6.TabIndex = 38
        Me.Lb_JyuMan6.Text = "20"
        '
        'Lb_Syutei
        '
        Me.Lb_Syutei.AutoSize = True
        Me.Lb_Syutei.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Syutei.Location = New System.Drawing.Point(17, 82)
        Me.Lb_Syutei.Name = "Lb_Syutei"
        Me.Lb_Syutei.Size = New System.Drawing.Size(95, 19)
        Me.Lb_Syutei.TabIndex = 37
        Me.Lb_Syutei.Text = "出停・忌引"
        '
        'Lb_Jyu
        '
        Me.Lb_Jyu.AutoSize = True
        Me.Lb_Jyu.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Jyu.Location = New System.Drawing.Point(17, 54)
        Me.Lb_Jyu.Name = "Lb_Jyu"
        Me.Lb_Jyu.Size = New System.Drawing.Size(85, 19)
        Me.Lb_Jyu.TabIndex = 36
        Me.Lb_Jyu.Text = "授業日数"
        '
        'Lb_JyuMan5
        '
        Me.Lb_JyuMan5.AutoSize = True
        Me.Lb_JyuMan5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_JyuMan5.Location = New System.Drawing.Point(169, 54)
        Me.Lb_JyuMan5.Name = "Lb_JyuMan5"
        Me.Lb_JyuMan5.Size = New System.Drawing.Size(29, 19)
        Me.Lb_JyuMan5.TabIndex = 35
        Me.Lb_JyuMan5.Text = "20"
        '
        'Lb_JyuMan4
        '
        Me.Lb_JyuMan4.AutoSize = True
        Me.Lb_JyuMan4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_JyuMan4.Location = New System.Drawing.Point(125, 54)
        Me.Lb_JyuMan4.Name = "Lb_JyuMan4"
        Me.Lb_JyuMan4.Size = New System.Drawing.Size(29, 19)
        Me.Lb_JyuMan4.TabIndex = 34
        Me.Lb_JyuMan4.Text = "20"
        '
        'Lb_Man9
        '
        Me.Lb_Man9.AutoSize = True
        Me.Lb_Man9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Man9.Location = New System.Drawing.Point(339, 22)
        Me.Lb_Man9.Name = "Lb_Man9"
        Me.Lb_Man9.Size = New System.Drawing.Size(40, 19)
        Me.Lb_Man9.TabIndex = 33
        Me.Lb_Man9.Text = "9月"
        '
        'Lb_Man8
        '
        Me.Lb_Man8.AutoSize = True
        Me.Lb_Man8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Man8.Location = New System.Drawing.Point(300, 22)
        Me.Lb_Man8.Name = "Lb_Man8"
        Me.Lb_Man8.Size = New System.Drawing.Size(40, 19)
        Me.Lb_Man8.TabIndex = 32
        Me.Lb_Man8.Text = "8月"
        '
        'Lb_Man7
        '
        Me.Lb_Man7.AutoSize = True
        Me.Lb_Man7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Man7.Location = New System.Drawing.Point(257, 22)
        Me.Lb_Man7.Name = "Lb_Man7"
        Me.Lb_Man7.Size = New System.Drawing.Size(40, 19)
        Me.Lb_Man7.TabIndex = 31
        Me.Lb_Man7.Text = "7月"
        '
        'LB_Man6
        '
        Me.LB_Man6.AutoSize = True
        Me.LB_Man6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB_Man6.Location = New System.Drawing.Point(213, 22)
        Me.LB_Man6.Name = "LB_Man6"
        Me.LB_Man6.Size = New System.Drawing.Size(40, 19)
        Me.LB_Man6.TabIndex = 30
        Me.LB_Man6.Text = "6月"
        '
        'Lb_Man5
        '
        Me.Lb_Man5.AutoSize = True
        Me.Lb_Man5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lb_Man5.Location = New System.Drawing.Point(169, 22)
        Me.Lb_Man5.Name = "Lb_Man5"
        Me.Lb_Man5.Size = New System.Drawing.Size(40, 19)
        Me.Lb_Man5.TabIndex = 29
        Me.Lb_Man5.Text = "5月"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Gakusyu1)
        Me.TabControl1.Controls.Add(Me.Gakusyu2)
        Me.TabControl1.Controls.Add(Me.Koudou)
        Me.TabControl1.Controls.Add(Me.Syuseki)
        Me.TabControl1.Controls.Add(Me.Syoken)
        Me.TabControl1.Controls.Add(Me.SettingTab)
        Me.TabControl1.Controls.Add(Me.Infomation)
        Me.TabControl1.Controls.Add(Me.HomeP)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Location = New System.Drawing.Point(0, 88)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(685, 383)
        Me.TabControl1.TabIndex = 5
        '
        'Gakusyu1
        '
        Me.Gakusyu1.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.Gakusyu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Gakusyu1.Controls.Add(Me.Label1)
        Me.Gakusyu1.Controls.Add(Me.GroupBox5)
        Me.Gakusyu1.Controls.Add(Me.GroupBox4)
        Me.Gakusyu1.Controls.Add(Me.GroupBox1)
        Me.Gakusyu1.Controls.Add(Me.GroupBox2)
        Me.Gakusyu1.Controls.Add(Me.GrSei_Sei)
        Me.Gakusyu1.Location = New System.Drawing.Point(4, 22)
        Me.Gakusyu1.Name = "Gakusyu1"
        Me.Gakusyu1.Padding = New System.Windows.Forms.Padding(3)
        Me.Gakusyu1.Size = New System.Drawing.Size(677, 357)
        Me.Gakusyu1.TabIndex = 0
        Me.Gakusyu1.Text = "各教科学習の様子"
        Me.Gakusyu1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(458, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 22)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "太字の英字をダブルクリックすることで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[A,B,C]を変えることが出来ます。"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblSei_Zuga4)
        Me.GroupBox5.Controls.Add(Me.LblSei_Zuga3)
        Me.GroupBox5.Controls.Add(Me.LblSei_Zuga2)
        Me.GroupBox5.Controls.Add(Me.LblSei_Zuga1)
        Me.GroupBox5.Controls.Add(Me.Lb_Zuga4)
        Me.GroupBox5.Controls.Add(Me.Lb_Zuga3)
        Me.GroupBox5.Controls.Add(Me.Lb_Zuga2)
        Me.GroupBox5.Controls.Add(Me.Lb_Zuga1)
        Me.GroupBox5.Location = New System.Drawing.Point(381, 182)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(241, 107)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "図画工作"
        '
        'LblSei_Zuga4
        '
        Me.LblSei_Zuga4.AutoSize = True
        Me.LblSei_Zuga4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Zuga4.Location = New System.Drawing.Point(211, 83)
        Me.LblSei_Zuga4.Name = "LblSei_Zuga4"
        Me.LblSei_Zuga4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Zuga4.TabIndex = 3
        Me.LblSei_Zuga4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Zuga4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Zuga3
        '
        Me.LblSei_Zuga3.AutoSize = True
        Me.LblSei_Zuga3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Zuga3.Location = New System.Drawing.Point(211, 60)
        Me.LblSei_Zuga3.Name = "LblSei_Zuga3"
        Me.LblSei_Zuga3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Zuga3.TabIndex = 2
        Me.LblSei_Zuga3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Zuga3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Zuga2
        '
        Me.LblSei_Zuga2.AutoSize = True
        Me.LblSei_Zuga2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Zuga2.Location = New System.Drawing.Point(211, 37)
        Me.LblSei_Zuga2.Name = "LblSei_Zuga2"
        Me.LblSei_Zuga2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Zuga2.TabIndex = 1
        Me.LblSei_Zuga2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Zuga2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Zuga1
        '
        Me.LblSei_Zuga1.AutoSize = True
        Me.LblSei_Zuga1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Zuga1.Location = New System.Drawing.Point(211, 14)
        Me.LblSei_Zuga1.Name = "LblSei_Zuga1"
        Me.LblSei_Zuga1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Zuga1.TabIndex = 0
        Me.LblSei_Zuga1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Zuga1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Lb_Zuga4
        '
        Me.Lb_Zuga4.AutoSize = True
        Me.Lb_Zuga4.Location = New System.Drawing.Point(14, 88)
        Me.Lb_Zuga4.Name = "Lb_Zuga4"
        Me.Lb_Zuga4.Size = New System.Drawing.Size(63, 12)
        Me.Lb_Zuga4.TabIndex = 3
        Me.Lb_Zuga4.Text = "鑑賞の能力"
        '
        'Lb_Zuga3
        '
        Me.Lb_Zuga3.AutoSize = True
        Me.Lb_Zuga3.Location = New System.Drawing.Point(14, 65)
        Me.Lb_Zuga3.Name = "Lb_Zuga3"
        Me.Lb_Zuga3.Size = New System.Drawing.Size(75, 12)
        Me.Lb_Zuga3.TabIndex = 2
        Me.Lb_Zuga3.Text = "創造的な技能"
        '
        'Lb_Zuga2
        '
        Me.Lb_Zuga2.AutoSize = True
        Me.Lb_Zuga2.Location = New System.Drawing.Point(14, 42)
        Me.Lb_Zuga2.Name = "Lb_Zuga2"
        Me.Lb_Zuga2.Size = New System.Drawing.Size(97, 12)
        Me.Lb_Zuga2.TabIndex = 1
        Me.Lb_Zuga2.Text = "発想や構想の能力"
        '
        'Lb_Zuga1
        '
        Me.Lb_Zuga1.AutoSize = True
        Me.Lb_Zuga1.Location = New System.Drawing.Point(14, 19)
        Me.Lb_Zuga1.Name = "Lb_Zuga1"
        Me.Lb_Zuga1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_Zuga1.TabIndex = 0
        Me.Lb_Zuga1.Text = "関心・意欲・態度"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblSei_On4)
        Me.GroupBox4.Controls.Add(Me.LblSei_On3)
        Me.GroupBox4.Controls.Add(Me.LblSei_On2)
        Me.GroupBox4.Controls.Add(Me.LblSei_On1)
        Me.GroupBox4.Controls.Add(Me.Lb_On4)
        Me.GroupBox4.Controls.Add(Me.Lb_On3)
        Me.GroupBox4.Controls.Add(Me.Lb_On2)
        Me.GroupBox4.Controls.Add(Me.Lb_On1)
        Me.GroupBox4.Location = New System.Drawing.Point(381, 66)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(241, 110)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "音楽"
        '
        'LblSei_On4
        '
        Me.LblSei_On4.AutoSize = True
        Me.LblSei_On4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_On4.Location = New System.Drawing.Point(211, 83)
        Me.LblSei_On4.Name = "LblSei_On4"
        Me.LblSei_On4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_On4.TabIndex = 3
        Me.LblSei_On4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_On4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_On3
        '
        Me.LblSei_On3.AutoSize = True
        Me.LblSei_On3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_On3.Location = New System.Drawing.Point(211, 60)
        Me.LblSei_On3.Name = "LblSei_On3"
        Me.LblSei_On3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_On3.TabIndex = 2
        Me.LblSei_On3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_On3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_On2
        '
        Me.LblSei_On2.AutoSize = True
        Me.LblSei_On2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_On2.Location = New System.Drawing.Point(211, 37)
        Me.LblSei_On2.Name = "LblSei_On2"
        Me.LblSei_On2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_On2.TabIndex = 1
        Me.LblSei_On2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_On2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_On1
        '
        Me.LblSei_On1.AutoSize = True
        Me.LblSei_On1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_On1.Location = New System.Drawing.Point(211, 14)
        Me.LblSei_On1.Name = "LblSei_On1"
        Me.LblSei_On1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_On1.TabIndex = 0
        Me.LblSei_On1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_On1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Lb_On4
        '
        Me.Lb_On4.AutoSize = True
        Me.Lb_On4.Location = New System.Drawing.Point(14, 87)
        Me.Lb_On4.Name = "Lb_On4"
        Me.Lb_On4.Size = New System.Drawing.Size(63, 12)
        Me.Lb_On4.TabIndex = 3
        Me.Lb_On4.Text = "鑑賞の能力"
        '
        'Lb_On3
        '
        Me.Lb_On3.AutoSize = True
        Me.Lb_On3.Location = New System.Drawing.Point(14, 64)
        Me.Lb_On3.Name = "Lb_On3"
        Me.Lb_On3.Size = New System.Drawing.Size(63, 12)
        Me.Lb_On3.TabIndex = 2
        Me.Lb_On3.Text = "表現の技能"
        '
        'Lb_On2
        '
        Me.Lb_On2.AutoSize = True
        Me.Lb_On2.Location = New System.Drawing.Point(14, 41)
        Me.Lb_On2.Name = "Lb_On2"
        Me.Lb_On2.Size = New System.Drawing.Size(97, 12)
        Me.Lb_On2.TabIndex = 1
        Me.Lb_On2.Text = "感受や表現の工夫"
        '
        'Lb_On1
        '
        Me.Lb_On1.AutoSize = True
        Me.Lb_On1.Location = New System.Drawing.Point(14, 19)
        Me.Lb_On1.Name = "Lb_On1"
        Me.Lb_On1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_On1.TabIndex = 0
        Me.Lb_On1.Text = "関心・意欲・態度"
        '
        'Gakusyu2
        '
        Me.Gakusyu2.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.Gakusyu2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Gakusyu2.Controls.Add(Me.Label23)
        Me.Gakusyu2.Controls.Add(Me.GrSei_Rika)
        Me.Gakusyu2.Controls.Add(Me.GrSei_Kate)
        Me.Gakusyu2.Controls.Add(Me.GroupBox6)
        Me.Gakusyu2.Controls.Add(Me.GrSei_Sya)
        Me.Gakusyu2.Location = New System.Drawing.Point(4, 22)
        Me.Gakusyu2.Name = "Gakusyu2"
        Me.Gakusyu2.Padding = New System.Windows.Forms.Padding(3)
        Me.Gakusyu2.Size = New System.Drawing.Size(677, 357)
        Me.Gakusyu2.TabIndex = 5
        Me.Gakusyu2.Text = "各教科学習の様子2"
        Me.Gakusyu2.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(438, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 22)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "太字の英字をダブルクリックすることで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[A,B,C]を変えることが出来ます。"
        '
        'GrSei_Rika
        '
        Me.GrSei_Rika.Controls.Add(Me.Label45)
        Me.GrSei_Rika.Controls.Add(Me.LblSei_Rika4)
        Me.GrSei_Rika.Controls.Add(Me.Label47)
        Me.GrSei_Rika.Controls.Add(Me.LblSei_Rika3)
        Me.GrSei_Rika.Controls.Add(Me.Label49)
        Me.GrSei_Rika.Controls.Add(Me.LblSei_Rika2)
        Me.GrSei_Rika.Controls.Add(Me.Label51)
        Me.GrSei_Rika.Controls.Add(Me.LblSei_Rika1)
        Me.GrSei_Rika.Location = New System.Drawing.Point(379, 194)
        Me.GrSei_Rika.Name = "GrSei_Rika"
        Me.GrSei_Rika.Size = New System.Drawing.Size(215, 109)
        Me.GrSei_Rika.TabIndex = 8
        Me.GrSei_Rika.TabStop = False
        Me.GrSei_Rika.Text = "理科"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(19, 89)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(59, 12)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "知識・理解"
        '
        'LblSei_Rika4
        '
        Me.LblSei_Rika4.AutoSize = True
        Me.LblSei_Rika4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Rika4.Location = New System.Drawing.Point(183, 84)
        Me.LblSei_Rika4.Name = "LblSei_Rika4"
        Me.LblSei_Rika4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Rika4.TabIndex = 3
        Me.LblSei_Rika4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Rika4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(19, 66)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(59, 12)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "技能・表現"
        '
        'LblSei_Rika3
        '
        Me.LblSei_Rika3.AutoSize = True
        Me.LblSei_Rika3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Rika3.Location = New System.Drawing.Point(183, 61)
        Me.LblSei_Rika3.Name = "LblSei_Rika3"
        Me.LblSei_Rika3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Rika3.TabIndex = 2
        Me.LblSei_Rika3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Rika3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(19, 43)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 12)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "科学的な思考"
        '
        'LblSei_Rika2
        '
        Me.LblSei_Rika2.AutoSize = True
        Me.LblSei_Rika2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Rika2.Location = New System.Drawing.Point(183, 38)
        Me.LblSei_Rika2.Name = "LblSei_Rika2"
        Me.LblSei_Rika2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Rika2.TabIndex = 1
        Me.LblSei_Rika2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Rika2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(19, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(89, 12)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "関心・意欲・態度"
        '
        'LblSei_Rika1
        '
        Me.LblSei_Rika1.AutoSize = True
        Me.LblSei_Rika1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Rika1.Location = New System.Drawing.Point(183, 15)
        Me.LblSei_Rika1.Name = "LblSei_Rika1"
        Me.LblSei_Rika1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Rika1.TabIndex = 0
        Me.LblSei_Rika1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Rika1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'GrSei_Kate
        '
        Me.GrSei_Kate.Controls.Add(Me.Label35)
        Me.GrSei_Kate.Controls.Add(Me.LblSei_Kate4)
        Me.GrSei_Kate.Controls.Add(Me.Label37)
        Me.GrSei_Kate.Controls.Add(Me.LblSei_Kate3)
        Me.GrSei_Kate.Controls.Add(Me.Label39)
        Me.GrSei_Kate.Controls.Add(Me.LblSei_Kate2)
        Me.GrSei_Kate.Controls.Add(Me.Label41)
        Me.GrSei_Kate.Controls.Add(Me.LblSei_Kate1)
        Me.GrSei_Kate.Location = New System.Drawing.Point(379, 59)
        Me.GrSei_Kate.Name = "GrSei_Kate"
        Me.GrSei_Kate.Size = New System.Drawing.Size(215, 109)
        Me.GrSei_Kate.TabIndex = 7
        Me.GrSei_Kate.TabStop = False
        Me.GrSei_Kate.Text = "家庭科"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(19, 89)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 12)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "知識・理解"
        '
        'LblSei_Kate4
        '
        Me.LblSei_Kate4.AutoSize = True
        Me.LblSei_Kate4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Kate4.Location = New System.Drawing.Point(183, 84)
        Me.LblSei_Kate4.Name = "LblSei_Kate4"
        Me.LblSei_Kate4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Kate4.TabIndex = 3
        Me.LblSei_Kate4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Kate4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(19, 66)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 12)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "生活の技能"
        '
        'LblSei_Kate3
        '
        Me.LblSei_Kate3.AutoSize = True
        Me.LblSei_Kate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Kate3.Location = New System.Drawing.Point(183, 61)
        Me.LblSei_Kate3.Name = "LblSei_Kate3"
        Me.LblSei_Kate3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Kate3.TabIndex = 2
        Me.LblSei_Kate3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Kate3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(19, 43)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 12)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "創意工夫する能力"
        '
        'LblSei_Kate2
        '
        Me.LblSei_Kate2.AutoSize = True
        Me.LblSei_Kate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Kate2.Location = New System.Drawing.Point(183, 38)
        Me.LblSei_Kate2.Name = "LblSei_Kate2"
        Me.LblSei_Kate2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Kate2.TabIndex = 1
        Me.LblSei_Kate2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Kate2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(19, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(89, 12)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "関心・意欲・態度"
        '
        'LblSei_Kate1
        '
        Me.LblSei_Kate1.AutoSize = True
        Me.LblSei_Kate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Kate1.Location = New System.Drawing.Point(183, 15)
        Me.LblSei_Kate1.Name = "LblSei_Kate1"
        Me.LblSei_Kate1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Kate1.TabIndex = 0
        Me.LblSei_Kate1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Kate1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LblSei_Tai4)
        Me.GroupBox6.Controls.Add(Me.Tai_Label4)
        Me.GroupBox6.Controls.Add(Me.LblSei_Tai3)
        Me.GroupBox6.Controls.Add(Me.LblSei_Tai2)
        Me.GroupBox6.Controls.Add(Me.LblSei_Tai1)
        Me.GroupBox6.Controls.Add(Me.Lb_Tai3)
        Me.GroupBox6.Controls.Add(Me.Lb_Tai2)
        Me.GroupBox6.Controls.Add(Me.Lb_Tai1)
        Me.GroupBox6.Location = New System.Drawing.Point(65, 59)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(241, 109)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "体育"
        '
        'LblSei_Tai4
        '
        Me.LblSei_Tai4.AutoSize = True
        Me.LblSei_Tai4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Tai4.Location = New System.Drawing.Point(211, 82)
        Me.LblSei_Tai4.Name = "LblSei_Tai4"
        Me.LblSei_Tai4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Tai4.TabIndex = 4
        Me.LblSei_Tai4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Tai4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Tai_Label4
        '
        Me.Tai_Label4.AutoSize = True
        Me.Tai_Label4.Location = New System.Drawing.Point(14, 87)
        Me.Tai_Label4.Name = "Tai_Label4"
        Me.Tai_Label4.Size = New System.Drawing.Size(160, 12)
        Me.Tai_Label4.TabIndex = 3
        Me.Tai_Label4.Text = "健康・安全についての知識・理解"
        '
        'LblSei_Tai3
        '
        Me.LblSei_Tai3.AutoSize = True
        Me.LblSei_Tai3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Tai3.Location = New System.Drawing.Point(211, 59)
        Me.LblSei_Tai3.Name = "LblSei_Tai3"
        Me.LblSei_Tai3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Tai3.TabIndex = 2
        Me.LblSei_Tai3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Tai3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Tai2
        '
        Me.LblSei_Tai2.AutoSize = True
        Me.LblSei_Tai2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Tai2.Location = New System.Drawing.Point(211, 36)
        Me.LblSei_Tai2.Name = "LblSei_Tai2"
        Me.LblSei_Tai2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Tai2.TabIndex = 1
        Me.LblSei_Tai2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Tai2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'LblSei_Tai1
        '
        Me.LblSei_Tai1.AutoSize = True
        Me.LblSei_Tai1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Tai1.Location = New System.Drawing.Point(211, 13)
        Me.LblSei_Tai1.Name = "LblSei_Tai1"
        Me.LblSei_Tai1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Tai1.TabIndex = 0
        Me.LblSei_Tai1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Tai1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Lb_Tai3
        '
        Me.Lb_Tai3.AutoSize = True
        Me.Lb_Tai3.Location = New System.Drawing.Point(14, 64)
        Me.Lb_Tai3.Name = "Lb_Tai3"
        Me.Lb_Tai3.Size = New System.Drawing.Size(63, 12)
        Me.Lb_Tai3.TabIndex = 2
        Me.Lb_Tai3.Text = "運動の技能"
        '
        'Lb_Tai2
        '
        Me.Lb_Tai2.AutoSize = True
        Me.Lb_Tai2.Location = New System.Drawing.Point(14, 41)
        Me.Lb_Tai2.Name = "Lb_Tai2"
        Me.Lb_Tai2.Size = New System.Drawing.Size(59, 12)
        Me.Lb_Tai2.TabIndex = 1
        Me.Lb_Tai2.Text = "思考・判断"
        '
        'Lb_Tai1
        '
        Me.Lb_Tai1.AutoSize = True
        Me.Lb_Tai1.Location = New System.Drawing.Point(14, 18)
        Me.Lb_Tai1.Name = "Lb_Tai1"
        Me.Lb_Tai1.Size = New System.Drawing.Size(89, 12)
        Me.Lb_Tai1.TabIndex = 0
        Me.Lb_Tai1.Text = "関心・意欲・態度"
        '
        'GrSei_Sya
        '
        Me.GrSei_Sya.Controls.Add(Me.Label25)
        Me.GrSei_Sya.Controls.Add(Me.LblSei_Sya4)
        Me.GrSei_Sya.Controls.Add(Me.Label27)
        Me.GrSei_Sya.Controls.Add(Me.LblSei_Sya3)
        Me.GrSei_Sya.Controls.Add(Me.Label29)
        Me.GrSei_Sya.Controls.Add(Me.LblSei_Sya2)
        Me.GrSei_Sya.Controls.Add(Me.Label31)
        Me.GrSei_Sya.Controls.Add(Me.LblSei_Sya1)
        Me.GrSei_Sya.Location = New System.Drawing.Point(65, 194)
        Me.GrSei_Sya.Name = "GrSei_Sya"
        Me.GrSei_Sya.Size = New System.Drawing.Size(241, 109)
        Me.GrSei_Sya.TabIndex = 1
        Me.GrSei_Sya.TabStop = False
        Me.GrSei_Sya.Text = "社会"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(166, 12)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "社会的事象についての知識・理解"
        '
        'LblSei_Sya4
        '
        Me.LblSei_Sya4.AutoSize = True
        Me.LblSei_Sya4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sya4.Location = New System.Drawing.Point(211, 82)
        Me.LblSei_Sya4.Name = "LblSei_Sya4"
        Me.LblSei_Sya4.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sya4.TabIndex = 3
        Me.LblSei_Sya4.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sya4, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(14, 65)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(147, 12)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "観察・資料活用の技能・表現"
        '
        'LblSei_Sya3
        '
        Me.LblSei_Sya3.AutoSize = True
        Me.LblSei_Sya3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sya3.Location = New System.Drawing.Point(211, 59)
        Me.LblSei_Sya3.Name = "LblSei_Sya3"
        Me.LblSei_Sya3.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sya3.TabIndex = 2
        Me.LblSei_Sya3.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sya3, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(14, 42)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 12)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "社会的な思考・判断"
        '
        'LblSei_Sya2
        '
        Me.LblSei_Sya2.AutoSize = True
        Me.LblSei_Sya2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sya2.Location = New System.Drawing.Point(211, 36)
        Me.LblSei_Sya2.Name = "LblSei_Sya2"
        Me.LblSei_Sya2.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sya2.TabIndex = 1
        Me.LblSei_Sya2.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sya2, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(14, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 12)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "関心・意欲・態度"
        '
        'LblSei_Sya1
        '
        Me.LblSei_Sya1.AutoSize = True
        Me.LblSei_Sya1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSei_Sya1.Location = New System.Drawing.Point(211, 13)
        Me.LblSei_Sya1.Name = "LblSei_Sya1"
        Me.LblSei_Sya1.Size = New System.Drawing.Size(19, 18)
        Me.LblSei_Sya1.TabIndex = 0
        Me.LblSei_Sya1.Text = "B"
        Me.ToolTip1.SetToolTip(Me.LblSei_Sya1, "ダブルクリックでABCを切り替えることが出来ます。")
        '
        'Koudou
        '
        Me.Koudou.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.Koudou.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Koudou.Controls.Add(Me.Label7)
        Me.Koudou.Controls.Add(Me.Label6)
        Me.Koudou.Controls.Add(Me.GroupBox8)
        Me.Koudou.Controls.Add(Me.GroupBox7)
        Me.Koudou.Location = New System.Drawing.Point(4, 22)
        Me.Koudou.Name = "Koudou"
        Me.Koudou.Padding = New System.Windows.Forms.Padding(3)
        Me.Koudou.Size = New System.Drawing.Size(677, 357)
        Me.Koudou.TabIndex = 1
        Me.Koudou.Text = "行動・特別活動の様子"
        Me.Koudou.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(384, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "※チェック=活動状況"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(338, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "※チェックあり=十分満足できる"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ChBox_Toku3)
        Me.GroupBox8.Controls.Add(Me.ChBox_Toku4)
        Me.GroupBox8.Controls.Add(Me.ChBox_Toku2)
        Me.GroupBox8.Controls.Add(Me.ChBox_Toku1)
        Me.GroupBox8.Location = New System.Drawing.Point(171, 210)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(315, 75)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "特別活動の様子"
        '
        'ChBox_Toku3
        '
        Me.ChBox_Toku3.AutoSize = True
        Me.ChBox_Toku3.Location = New System.Drawing.Point(183, 23)
        Me.ChBox_Toku3.Name = "ChBox_Toku3"
        Me.ChBox_Toku3.Size = New System.Drawing.Size(73, 16)
        Me.ChBox_Toku3.TabIndex = 3
        Me.ChBox_Toku3.Text = "クラブ活動"
        Me.ChBox_Toku3.UseVisualStyleBackColor = True
        '
        'ChBox_Toku4
        '
        Me.ChBox_Toku4.AutoSize = True
        Me.ChBox_Toku4.Location = New System.Drawing.Point(183, 45)
        Me.ChBox_Toku4.Name = "ChBox_Toku4"
        Me.ChBox_Toku4.Size = New System.Drawing.Size(72, 16)
        Me.ChBox_Toku4.TabIndex = 2
        Me.ChBox_Toku4.Text = "学校行事"
        Me.ChBox_Toku4.UseVisualStyleBackColor = True
        '
        'ChBox_Toku2
        '
        Me.ChBox_Toku2.AutoSize = True
        Me.ChBox_Toku2.Location = New System.Drawing.Point(12, 45)
        Me.ChBox_Toku2.Name = "ChBox_Toku2"
        Me.ChBox_Toku2.Size = New System.Drawing.Size(84, 16)
        Me.ChBox_Toku2.TabIndex = 1
        Me.ChBox_Toku2.Text = "児童会活動"
        Me.ChBox_Toku2.UseVisualStyleBackColor = True
        '
        'ChBox_Toku1
        '
        Me.ChBox_Toku1.AutoSize = True
        Me.ChBox_Toku1.Location = New System.Drawing.Point(12, 23)
        Me.ChBox_Toku1.Name = "ChBox_Toku1"
        Me.ChBox_Toku1.Size = New System.Drawing.Size(72, 16)
        Me.ChBox_Toku1.TabIndex = 0
        Me.ChBox_Toku1.Text = "学級活動"
        Me.ChBox_Toku1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou10)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou9)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou8)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou7)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou6)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou5)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou4)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou3)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou2)
        Me.GroupBox7.Controls.Add(Me.ChBox_Kou1)
        Me.GroupBox7.Location = New System.Drawing.Point(171, 28)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(315, 134)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "行動の様子"
        '
        'ChBox_Kou10
        '
        Me.ChBox_Kou10.AutoSize = True
        Me.ChBox_Kou10.Location = New System.Drawing.Point(183, 109)
        Me.ChBox_Kou10.Name = "ChBox_Kou10"
        Me.ChBox_Kou10.Size = New System.Drawing.Size(102, 16)
        Me.ChBox_Kou10.TabIndex = 9
        Me.ChBox_Kou10.Text = "公共心・公徳心"
        Me.ChBox_Kou10.UseVisualStyleBackColor = True
        '
        'ChBox_Kou9
        '
        Me.ChBox_Kou9.AutoSize = True
        Me.ChBox_Kou9.Location = New System.Drawing.Point(183, 87)
        Me.ChBox_Kou9.Name = "ChBox_Kou9"
        Me.ChBox_Kou9.Size = New System.Drawing.Size(78, 16)
        Me.ChBox_Kou9.TabIndex = 8
        Me.ChBox_Kou9.Text = "公正・公平"
        Me.ChBox_Kou9.UseVisualStyleBackColor = True
        '
        'ChBox_Kou8
        '
        Me.ChBox_Kou8.AutoSize = True
        Me.ChBox_Kou8.Location = New System.Drawing.Point(183, 65)
        Me.ChBox_Kou8.Name = "ChBox_Kou8"
        Me.ChBox_Kou8.Size = New System.Drawing.Size(78, 16)
        Me.ChBox_Kou8.TabIndex = 7
        Me.ChBox_Kou8.Text = "勤労・奉仕"
        Me.ChBox_Kou8.UseVisualStyleBackColor = True
        '
        'ChBox_Kou7
        '
        Me.ChBox_Kou7.AutoSize = True
        Me.ChBox_Kou7.Location = New System.Drawing.Point(183, 43)
        Me.ChBox_Kou7.Name = "ChBox_Kou7"
        Me.ChBox_Kou7.Size = New System.Drawing.Size(126, 16)
        Me.ChBox_Kou7.TabIndex = 6
        Me.ChBox_Kou7.Text = "生命尊重・自然愛護"
        Me.ChBox_Kou7.UseVisualStyleBackColor = True
        '
        'ChBox_Kou6
        '
        Me.ChBox_Kou6.AutoSize = True
        Me.ChBox_Kou6.Location = New System.Drawing.Point(183, 21)
        Me.ChBox_Kou6.Name = "ChBox_Kou6"
        Me.ChBox_Kou6.Size = New System.Drawing.Size(94, 16)
        Me.ChBox_Kou6.TabIndex = 5
        Me.ChBox_Kou6.Text = "思いやり・協力"
        Me.ChBox_Kou6.UseVisualStyleBackColor = True
        '
        'ChBox_Kou5
        '
        Me.ChBox_Kou5.AutoSize = True
        Me.ChBox_Kou5.Location = New System.Drawing.Point(12, 109)
        Me.ChBox_Kou5.Name = "ChBox_Kou5"
        Me.ChBox_Kou5.Size = New System.Drawing.Size(72, 16)
        Me.ChBox_Kou5.TabIndex = 4
        Me.ChBox_Kou5.Text = "創意工夫"
        Me.ChBox_Kou5.UseVisualStyleBackColor = True
        '
        'ChBox_Kou4
        '
        Me.ChBox_Kou4.AutoSize = True
        Me.ChBox_Kou4.Location = New System.Drawing.Point(12, 87)
        Me.ChBox_Kou4.Name = "ChBox_Kou4"
        Me.ChBox_Kou4.Size = New System.Drawing.Size(60, 16)
        Me.ChBox_Kou4.TabIndex = 3
        Me.ChBox_Kou4.Text = "責任感"
        Me.ChBox_Kou4.UseVisualStyleBackColor = True
        '
        'ChBox_Kou3
        '
        Me.ChBox_Kou3.AutoSize = True
        Me.ChBox_Kou3.Location = New System.Drawing.Point(12, 65)
        Me.ChBox_Kou3.Name = "ChBox_Kou3"
        Me.ChBox_Kou3.Size = New System.Drawing.Size(78, 16)
        Me.ChBox_Kou3.TabIndex = 2
        Me.ChBox_Kou3.Text = "自主・自律"
        Me.ChBox_Kou3.UseVisualStyleBackColor = True
        '
        'ChBox_Kou2
        '
        Me.ChBox_Kou2.AutoSize = True
        Me.ChBox_Kou2.Location = New System.Drawing.Point(12, 43)
        Me.ChBox_Kou2.Name = "ChBox_Kou2"
        Me.ChBox_Kou2.Size = New System.Drawing.Size(112, 16)
        Me.ChBox_Kou2.TabIndex = 1
        Me.ChBox_Kou2.Text = "健康・体力の向上"
        Me.ChBox_Kou2.UseVisualStyleBackColor = True
        '
        'ChBox_Kou1
        '
        Me.ChBox_Kou1.AutoSize = True
        Me.ChBox_Kou1.Location = New System.Drawing.Point(12, 21)
        Me.ChBox_Kou1.Name = "ChBox_Kou1"
        Me.ChBox_Kou1.Size = New System.Drawing.Size(108, 16)
        Me.ChBox_Kou1.TabIndex = 0
        Me.ChBox_Kou1.Text = "基本的生活習慣"
        Me.ChBox_Kou1.UseVisualStyleBackColor = True
        '
        'Syuseki
        '
        Me.Syuseki.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.Syuseki.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Syuseki.Controls.Add(Me.GroupBox3)
        Me.Syuseki.Controls.Add(Me.Btn_SyussekiHensyu)
        Me.Syuseki.Controls.Add(Me.Btn_ResetNissuu)
        Me.Syuseki.Controls.Add(Me.Label5)
        Me.Syuseki.Location = New System.Drawing.Point(4, 22)
        Me.Syuseki.Name = "Syuseki"
        Me.Syuseki.Padding = New System.Windows.Forms.Padding(3)
        Me.Syuseki.Size = New System.Drawing.Size(677, 357)
        Me.Syuseki.TabIndex = 2
        Me.Syuseki.Text = "出欠席"
        Me.Syuseki.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Lb_SyuMan9)
        Me.GroupBox3.Controls.Add(Me.Lb_Jyu)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuMan8)
        Me.GroupBox3.Controls.Add(Me.Lb_Man4)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuMan7)
        Me.GroupBox3.Controls.Add(Me.Lb_Man5)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuMan6)
        Me.GroupBox3.Controls.Add(Me.LB_Man6)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuMan5)
        Me.GroupBox3.Controls.Add(Me.Lb_Man7)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuMan4)
        Me.GroupBox3.Controls.Add(Me.Lb_Man8)
        Me.GroupBox3.Controls.Add(Me.Lb_KesMan9)
        Me.GroupBox3.Controls.Add(Me.Lb_Man9)
        Me.GroupBox3.Controls.Add(Me.Lb_KesMan8)
        Me.GroupBox3.Controls.Add(Me.Lb_JyuMan4)
        Me.GroupBox3.Controls.Add(Me.Lb_KesMan7)
        Me.GroupBox3.Controls.Add(Me.Lb_JyuMan5)
        Me.GroupBox3.Controls.Add(Me.Lb_KesMan6)
        Me.GroupBox3.Controls.Add(Me.Lb_Syutei)
        Me.GroupBox3.Controls.Add(Me.Lb_KesMan5)
        Me.GroupBox3.Controls.Add(Me.Lb_JyuMan6)
        Me.GroupBox3.Controls.Add(Me.Lb_KesMan4)
        Me.GroupBox3.Controls.Add(Me.Lb_JyuMan7)
        Me.GroupBox3.Controls.Add(Me.Lb_Syu)
        Me.GroupBox3.Controls.Add(Me.Lb_JyuMan8)
        Me.GroupBox3.Controls.Add(Me.Lb_Kes)
        Me.GroupBox3.Controls.Add(Me.Lb_JyuMan9)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuteiMan9)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuteiMan4)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuteiMan8)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuteiMan5)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuteiMan7)
        Me.GroupBox3.Controls.Add(Me.Lb_SyuteiMan6)
        Me.GroupBox3.Location = New System.Drawing.Point(138, 63)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(393, 172)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        '
        'Btn_SyussekiHensyu
        '
        Me.Btn_SyussekiHensyu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SyussekiHensyu.Location = New System.Drawing.Point(513, 328)
        Me.Btn_SyussekiHensyu.Name = "Btn_SyussekiHensyu"
        Me.Btn_SyussekiHensyu.Size = New System.Drawing.Size(75, 23)
        Me.Btn_SyussekiHensyu.TabIndex = 0
        Me.Btn_SyussekiHensyu.Text = "出欠席編集"
        Me.Btn_SyussekiHensyu.UseVisualStyleBackColor = False
        '
        'Btn_ResetNissuu
        '
        Me.Btn_ResetNissuu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_ResetNissuu.Location = New System.Drawing.Point(594, 328)
        Me.Btn_ResetNissuu.Name = "Btn_ResetNissuu"
        Me.Btn_ResetNissuu.Size = New System.Drawing.Size(75, 23)
        Me.Btn_ResetNissuu.TabIndex = 1
        Me.Btn_ResetNissuu.Text = "日数リセット"
        Me.Btn_ResetNissuu.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(248, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(283, 11)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "※上の各日数は、マウスの左クリックで増え、右クリックで減ります。"
        '
        'Syoken
        '
        Me.Syoken.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.Syoken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Syoken.Controls.Add(Me.TxtBox_Sougou)
        Me.Syoken.Controls.Add(Me.SougouMoji)
        Me.Syoken.Controls.Add(Me.Label28)
        Me.Syoken.Controls.Add(Me.TokubetsuMoji)
        Me.Syoken.Controls.Add(Me.Label3)
        Me.Syoken.Controls.Add(Me.TxtBox_TokuSyo)
        Me.Syoken.Controls.Add(Me.Btn_OpenForm4)
        Me.Syoken.Controls.Add(Me.PreviewBtn)
        Me.Syoken.Controls.Add(Me.KyoukaMoji)
        Me.Syoken.Controls.Add(Me.Label33)
        Me.Syoken.Controls.Add(Me.KoudouMoji)
        Me.Syoken.Controls.Add(Me.Label4)
        Me.Syoken.Controls.Add(Me.TxtBox_KouSyo)
        Me.Syoken.Controls.Add(Me.TxtBox_KakuKyoSyo)
        Me.Syoken.Controls.Add(Me.Label2)
        Me.Syoken.Location = New System.Drawing.Point(4, 22)
        Me.Syoken.Name = "Syoken"
        Me.Syoken.Padding = New System.Windows.Forms.Padding(3)
        Me.Syoken.Size = New System.Drawing.Size(677, 357)
        Me.Syoken.TabIndex = 7
        Me.Syoken.Text = "所　見"
        Me.Syoken.UseVisualStyleBackColor = True
        '
        'TxtBox_Sougou
        '
        Me.TxtBox_Sougou.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_Sougou.Location = New System.Drawing.Point(340, 62)
        Me.TxtBox_Sougou.MaxLength = 300
        Me.TxtBox_Sougou.Multiline = True
        Me.TxtBox_Sougou.Name = "TxtBox_Sougou"
        Me.TxtBox_Sougou.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_Sougou.Size = New System.Drawing.Size(160, 212)
        Me.TxtBox_Sougou.TabIndex = 8
        '
        'SougouMoji
        '
        Me.SougouMoji.AutoSize = True
        Me.SougouMoji.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SougouMoji.Location = New System.Drawing.Point(340, 277)
        Me.SougouMoji.Name = "SougouMoji"
        Me.SougouMoji.Size = New System.Drawing.Size(90, 11)
        Me.SougouMoji.TabIndex = 9
        Me.SougouMoji.Text = "↑文字数は　です。"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(337, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(143, 30)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "総合的な学習の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　時間のようす"
        '
        'TokubetsuMoji
        '
        Me.TokubetsuMoji.AutoSize = True
        Me.TokubetsuMoji.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TokubetsuMoji.Location = New System.Drawing.Point(172, 277)
        Me.TokubetsuMoji.Name = "TokubetsuMoji"
        Me.TokubetsuMoji.Size = New System.Drawing.Size(90, 11)
        Me.TokubetsuMoji.TabIndex = 6
        Me.TokubetsuMoji.Text = "↑文字数は　です。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(171, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 30)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "特別活動のようす" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　-事実及び所見"
        '
        'TxtBox_TokuSyo
        '
        Me.TxtBox_TokuSyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_TokuSyo.Location = New System.Drawing.Point(174, 62)
        Me.TxtBox_TokuSyo.MaxLength = 300
        Me.TxtBox_TokuSyo.Multiline = True
        Me.TxtBox_TokuSyo.Name = "TxtBox_TokuSyo"
        Me.TxtBox_TokuSyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_TokuSyo.Size = New System.Drawing.Size(160, 212)
        Me.TxtBox_TokuSyo.TabIndex = 5
        '
        'Btn_OpenForm4
        '
        Me.Btn_OpenForm4.Location = New System.Drawing.Point(8, 320)
        Me.Btn_OpenForm4.Name = "Btn_OpenForm4"
        Me.Btn_OpenForm4.Size = New System.Drawing.Size(162, 23)
        Me.Btn_OpenForm4.TabIndex = 14
        Me.Btn_OpenForm4.Text = "大きい画面で編集"
        Me.Btn_OpenForm4.UseVisualStyleBackColor = False
        '
        'PreviewBtn
        '
        Me.PreviewBtn.Location = New System.Drawing.Point(176, 320)
        Me.PreviewBtn.Name = "PreviewBtn"
        Me.PreviewBtn.Size = New System.Drawing.Size(162, 23)
        Me.PreviewBtn.TabIndex = 13
        Me.PreviewBtn.Text = "Preview"
        Me.PreviewBtn.UseVisualStyleBackColor = True
        '
        'KyoukaMoji
        '
        Me.KyoukaMoji.AutoSize = True
        Me.KyoukaMoji.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KyoukaMoji.Location = New System.Drawing.Point(504, 277)
        Me.KyoukaMoji.Name = "KyoukaMoji"
        Me.KyoukaMoji.Size = New System.Drawing.Size(90, 11)
        Me.KyoukaMoji.TabIndex = 12
        Me.KyoukaMoji.Text = "↑文字数は　です。"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Red
        Me.Label33.Location = New System.Drawing.Point(6, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(565, 11)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "↓成績表では、一行に14文字入ります。　最大入力可能文字数は、改行なしの場合の目安です。"
        '
        'KoudouMoji
        '
        Me.KoudouMoji.AutoSize = True
        Me.KoudouMoji.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KoudouMoji.Location = New System.Drawing.Point(6, 277)
        Me.KoudouMoji.Name = "KoudouMoji"
        Me.KoudouMoji.Size = New System.Drawing.Size(90, 11)
        Me.KoudouMoji.TabIndex = 3
        Me.KoudouMoji.Text = "↑文字数は　です。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(503, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 30)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "各教科学習のようす" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　　　　-所見"
        '
        'TxtBox_KakuKyoSyo
        '
        Me.TxtBox_KakuKyoSyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_KakuKyoSyo.Location = New System.Drawing.Point(506, 62)
        Me.TxtBox_KakuKyoSyo.MaxLength = 300
        Me.TxtBox_KakuKyoSyo.Multiline = True
        Me.TxtBox_KakuKyoSyo.Name = "TxtBox_KakuKyoSyo"
        Me.TxtBox_KakuKyoSyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtBox_KakuKyoSyo.Size = New System.Drawing.Size(160, 212)
        Me.TxtBox_KakuKyoSyo.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "行動のようす-所見"
        '
        'Setting
        '
        Me.SettingTab.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.SettingTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SettingTab.Controls.Add(Me.ChBox_SyussekiMo)
        Me.SettingTab.Controls.Add(Me.SettingClearBtn)
        Me.SettingTab.Controls.Add(Me.Label30)
        Me.SettingTab.Controls.Add(Me.LoadBtn)
        Me.SettingTab.Controls.Add(Me.Label22)
        Me.SettingTab.Controls.Add(Me.GroupBox9)
        Me.SettingTab.Controls.Add(Me.Lb_SettingM9)
        Me.SettingTab.Controls.Add(Me.Lb_SettingM8)
        Me.SettingTab.Controls.Add(Me.Lb_SettingM7)
        Me.SettingTab.Controls.Add(Me.Lb_SettingM6)
        Me.SettingTab.Controls.Add(Me.Lb_SettingM5)
        Me.SettingTab.Controls.Add(Me.Lb_SettingM4)
        Me.SettingTab.Controls.Add(Me.Label13)
        Me.SettingTab.Controls.Add(Me.Txt_SetMan9)
        Me.SettingTab.Controls.Add(Me.Txt_SetMan8)
        Me.SettingTab.Controls.Add(Me.Txt_SetMan7)
        Me.SettingTab.Controls.Add(Me.Txt_SetMan6)
        Me.SettingTab.Controls.Add(Me.Txt_SetMan5)
        Me.SettingTab.Controls.Add(Me.Txt_SetMan4)
        Me.SettingTab.Controls.Add(Me.Btn_Setting)
        Me.SettingTab.Controls.Add(Me.Label8)
        Me.SettingTab.Location = New System.Drawing.Point(4, 22)
        Me.SettingTab.Name = "Setting"
        Me.SettingTab.Size = New System.Drawing.Size(677, 357)
        Me.SettingTab.TabIndex = 3
        Me.SettingTab.Text = "設　定"
        Me.SettingTab.UseVisualStyleBackColor = True
        '
        'ChBox_SyussekiMo
        '
        Me.ChBox_SyussekiMo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChBox_SyussekiMo.AutoSize = True
        Me.ChBox_SyussekiMo.Location = New System.Drawing.Point(507, 271)
        Me.ChBox_SyussekiMo.Name = "ChBox_SyussekiMo"
        Me.ChBox_SyussekiMo.Size = New System.Drawing.Size(162, 16)
        Me.ChBox_SyussekiMo.TabIndex = 40
        Me.ChBox_SyussekiMo.Text = "出席日数も同じ日数にする。"
        Me.ChBox_SyussekiMo.UseVisualStyleBackColor = True
        '
        'SettingClearBtn
        '
        Me.SettingClearBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SettingClearBtn.Location = New System.Drawing.Point(16, 287)
        Me.SettingClearBtn.Name = "SettingClearBtn"
        Me.SettingClearBtn.Size = New System.Drawing.Size(89, 20)
        Me.SettingClearBtn.TabIndex = 39
        Me.SettingClearBtn.Text = "Clear"
        Me.SettingClearBtn.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(111, 309)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(177, 36)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "←学年設定ラベル（フォーム右上部）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "をダブルクリックして、学年を選んで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "から読み込みボタンを押してください。"
        '
        'LoadBtn
        '
        Me.LoadBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LoadBtn.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LoadBtn.Location = New System.Drawing.Point(16, 309)
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Size = New System.Drawing.Size(89, 38)
        Me.LoadBtn.TabIndex = 37
        Me.LoadBtn.Text = "読　込"
        Me.LoadBtn.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(470, 290)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(199, 12)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "※Excelデータと連動している場合に有効"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TxtTannin)
        Me.GroupBox9.Controls.Add(Me.LblName_Tannin)
        Me.GroupBox9.Controls.Add(Me.Panel2)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Txt_Heisei)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.Num_Gakunen)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.Num_Kumi)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Location = New System.Drawing.Point(87, 39)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(496, 181)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'TxtTannin
        '
        Me.TxtTannin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtTannin.Location = New System.Drawing.Point(339, 91)
        Me.TxtTannin.Name = "TxtTannin"
        Me.TxtTannin.Size = New System.Drawing.Size(125, 23)
        Me.TxtTannin.TabIndex = 33
        '
        'LblName_Tannin
        '
        Me.LblName_Tannin.AutoSize = True
        Me.LblName_Tannin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblName_Tannin.Location = New System.Drawing.Point(235, 94)
        Me.LblName_Tannin.Name = "LblName_Tannin"
        Me.LblName_Tannin.Size = New System.Drawing.Size(72, 16)
        Me.LblName_Tannin.TabIndex = 32
        Me.LblName_Tannin.Text = "担任氏名"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Rad_Kouki)
        Me.Panel2.Controls.Add(Me.Rad_Zenki)
        Me.Panel2.Location = New System.Drawing.Point(64, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(108, 30)
        Me.Panel2.TabIndex = 3
        '
        'Rad_Kouki
        '
        Me.Rad_Kouki.AutoSize = True
        Me.Rad_Kouki.Location = New System.Drawing.Point(60, 8)
        Me.Rad_Kouki.Name = "Rad_Kouki"
        Me.Rad_Kouki.Size = New System.Drawing.Size(47, 16)
        Me.Rad_Kouki.TabIndex = 1
        Me.Rad_Kouki.TabStop = True
        Me.Rad_Kouki.Text = "後期"
        Me.Rad_Kouki.UseVisualStyleBackColor = True
        '
        'Rad_Zenki
        '
        Me.Rad_Zenki.AutoSize = True
        Me.Rad_Zenki.Checked = True
        Me.Rad_Zenki.Location = New System.Drawing.Point(7, 8)
        Me.Rad_Zenki.Name = "Rad_Zenki"
        Me.Rad_Zenki.Size = New System.Drawing.Size(47, 16)
        Me.Rad_Zenki.TabIndex = 0
        Me.Rad_Zenki.TabStop = True
        Me.Rad_Zenki.Text = "前期"
        Me.Rad_Zenki.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(153, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(255, 12)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "成績評価を行う年度を半角数字で入力してください。"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(151, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 19)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "平成"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(211, 134)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(143, 12)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "前期か後期か選択できます。"
        '
        'Txt_Heisei
        '
        Me.Txt_Heisei.Location = New System.Drawing.Point(206, 29)
        Me.Txt_Heisei.Name = "Txt_Heisei"
        Me.Txt_Heisei.Size = New System.Drawing.Size(37, 19)
        Me.Txt_Heisei.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(249, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 19)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "年度"
        '
        'Num_Gakunen
        '
        Me.Num_Gakunen.Location = New System.Drawing.Point(26, 92)
        Me.Num_Gakunen.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.Num_Gakunen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_Gakunen.Name = "Num_Gakunen"
        Me.Num_Gakunen.Size = New System.Drawing.Size(45, 19)
        Me.Num_Gakunen.TabIndex = 1
        Me.Num_Gakunen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(76, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 19)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "年"
        '
        'Num_Kumi
        '
        Me.Num_Kumi.Location = New System.Drawing.Point(111, 92)
        Me.Num_Kumi.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.Num_Kumi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_Kumi.Name = "Num_Kumi"
        Me.Num_Kumi.Size = New System.Drawing.Size(45, 19)
        Me.Num_Kumi.TabIndex = 2
        Me.Num_Kumi.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(162, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 19)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "組"
        '
        'Lb_SettingM9
        '
        Me.Lb_SettingM9.AutoSize = True
        Me.Lb_SettingM9.Location = New System.Drawing.Point(490, 231)
        Me.Lb_SettingM9.Name = "Lb_SettingM9"
        Me.Lb_SettingM9.Size = New System.Drawing.Size(23, 12)
        Me.Lb_SettingM9.TabIndex = 29
        Me.Lb_SettingM9.Text = "9月"
        '
        'Lb_SettingM8
        '
        Me.Lb_SettingM8.AutoSize = True
        Me.Lb_SettingM8.Location = New System.Drawing.Point(428, 231)
        Me.Lb_SettingM8.Name = "Lb_SettingM8"
        Me.Lb_SettingM8.Size = New System.Drawing.Size(23, 12)
        Me.Lb_SettingM8.TabIndex = 28
        Me.Lb_SettingM8.Text = "8月"
        '
        'Lb_SettingM7
        '
        Me.Lb_SettingM7.AutoSize = True
        Me.Lb_SettingM7.Location = New System.Drawing.Point(366, 231)
        Me.Lb_SettingM7.Name = "Lb_SettingM7"
        Me.Lb_SettingM7.Size = New System.Drawing.Size(23, 12)
        Me.Lb_SettingM7.TabIndex = 27
        Me.Lb_SettingM7.Text = "7月"
        '
        'Lb_SettingM6
        '
        Me.Lb_SettingM6.AutoSize = True
        Me.Lb_SettingM6.Location = New System.Drawing.Point(304, 231)
        Me.Lb_SettingM6.Name = "Lb_SettingM6"
        Me.Lb_SettingM6.Size = New System.Drawing.Size(23, 12)
        Me.Lb_SettingM6.TabIndex = 26
        Me.Lb_SettingM6.Text = "6月"
        '
        'Lb_SettingM5
        '
        Me.Lb_SettingM5.AutoSize = True
        Me.Lb_SettingM5.Location = New System.Drawing.Point(242, 231)
        Me.Lb_SettingM5.Name = "Lb_SettingM5"
        Me.Lb_SettingM5.Size = New System.Drawing.Size(23, 12)
        Me.Lb_SettingM5.TabIndex = 25
        Me.Lb_SettingM5.Text = "5月"
        '
        'Lb_SettingM4
        '
        Me.Lb_SettingM4.AutoSize = True
        Me.Lb_SettingM4.Location = New System.Drawing.Point(180, 231)
        Me.Lb_SettingM4.Name = "Lb_SettingM4"
        Me.Lb_SettingM4.Size = New System.Drawing.Size(23, 12)
        Me.Lb_SettingM4.TabIndex = 24
        Me.Lb_SettingM4.Text = "4月"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(73, 231)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 38)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "授業日数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "初期設定"
        '
        'Txt_SetMan9
        '
        Me.Txt_SetMan9.Location = New System.Drawing.Point(492, 246)
        Me.Txt_SetMan9.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Txt_SetMan9.Name = "Txt_SetMan9"
        Me.Txt_SetMan9.Size = New System.Drawing.Size(36, 19)
        Me.Txt_SetMan9.TabIndex = 5
        Me.Txt_SetMan9.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Txt_SetMan8
        '
        Me.Txt_SetMan8.Location = New System.Drawing.Point(430, 246)
        Me.Txt_SetMan8.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Txt_SetMan8.Name = "Txt_SetMan8"
        Me.Txt_SetMan8.Size = New System.Drawing.Size(36, 19)
        Me.Txt_SetMan8.TabIndex = 4
        '
        'Txt_SetMan7
        '
        Me.Txt_SetMan7.Location = New System.Drawing.Point(368, 246)
        Me.Txt_SetMan7.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Txt_SetMan7.Name = "Txt_SetMan7"
        Me.Txt_SetMan7.Size = New System.Drawing.Size(36, 19)
        Me.Txt_SetMan7.TabIndex = 3
        Me.Txt_SetMan7.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Txt_SetMan6
        '
        Me.Txt_SetMan6.Location = New System.Drawing.Point(306, 246)
        Me.Txt_SetMan6.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Txt_SetMan6.Name = "Txt_SetMan6"
        Me.Txt_SetMan6.Size = New System.Drawing.Size(36, 19)
        Me.Txt_SetMan6.TabIndex = 2
        Me.Txt_SetMan6.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Txt_SetMan5
        '
        Me.Txt_SetMan5.Location = New System.Drawing.Point(244, 246)
        Me.Txt_SetMan5.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Txt_SetMan5.Name = "Txt_SetMan5"
        Me.Txt_SetMan5.Size = New System.Drawing.Size(36, 19)
        Me.Txt_SetMan5.TabIndex = 1
        Me.Txt_SetMan5.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Txt_SetMan4
        '
        Me.Txt_SetMan4.Location = New System.Drawing.Point(182, 246)
        Me.Txt_SetMan4.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.Txt_SetMan4.Name = "Txt_SetMan4"
        Me.Txt_SetMan4.Size = New System.Drawing.Size(36, 19)
        Me.Txt_SetMan4.TabIndex = 0
        Me.Txt_SetMan4.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Btn_Setting
        '
        Me.Btn_Setting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setting.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Setting.Location = New System.Drawing.Point(585, 307)
        Me.Btn_Setting.Name = "Btn_Setting"
        Me.Btn_Setting.Size = New System.Drawing.Size(84, 42)
        Me.Btn_Setting.TabIndex = 6
        Me.Btn_Setting.Text = "設　定"
        Me.Btn_Setting.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 19)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "基本設定"
        '
        'Infomation
        '
        Me.Infomation.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.Infomation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Infomation.Controls.Add(Me.Lbl_Info_EMail2)
        Me.Infomation.Controls.Add(Me.Lbl_Info_MADEYEAR)
        Me.Infomation.Controls.Add(Me.TextBox2)
        Me.Infomation.Controls.Add(Me.Lbl_Info_Ver3)
        Me.Infomation.Controls.Add(Me.Lbl_Info_Info2)
        Me.Infomation.Controls.Add(Me.Lbl_Info_Info1)
        Me.Infomation.Controls.Add(Me.Lbl_Info_EMail1)
        Me.Infomation.Controls.Add(Me.Lbl_Info_Seisaku2)
        Me.Infomation.Controls.Add(Me.Lbl_Info_Seisaku1)
        Me.Infomation.Controls.Add(Me.Lbl_Info_Ver2)
        Me.Infomation.Controls.Add(Me.Lbl_Info1)
        Me.Infomation.Location = New System.Drawing.Point(4, 22)
        Me.Infomation.Name = "Infomation"
        Me.Infomation.Size = New System.Drawing.Size(677, 357)
        Me.Infomation.TabIndex = 4
        Me.Infomation.Text = "情　報"
        Me.Infomation.UseVisualStyleBackColor = True
        '
        'Lbl_Info_EMail2
        '
        Me.Lbl_Info_EMail2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_Info_EMail2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_EMail2.Location = New System.Drawing.Point(86, 182)
        Me.Lbl_Info_EMail2.Name = "Lbl_Info_EMail2"
        Me.Lbl_Info_EMail2.Size = New System.Drawing.Size(186, 16)
        Me.Lbl_Info_EMail2.TabIndex = 12
        Me.Lbl_Info_EMail2.Text = "mail"
        '
        'Lbl_Info_MADEYEAR
        '
        Me.Lbl_Info_MADEYEAR.AutoSize = True
        Me.Lbl_Info_MADEYEAR.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_MADEYEAR.Location = New System.Drawing.Point(521, 35)
        Me.Lbl_Info_MADEYEAR.Name = "Lbl_Info_MADEYEAR"
        Me.Lbl_Info_MADEYEAR.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_Info_MADEYEAR.TabIndex = 11
        Me.Lbl_Info_MADEYEAR.Text = "MadeYear"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Location = New System.Drawing.Point(0, 215)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(677, 142)
        Me.TextBox2.TabIndex = 10
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Lbl_Info_Ver3
        '
        Me.Lbl_Info_Ver3.AutoSize = True
        Me.Lbl_Info_Ver3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_Ver3.Location = New System.Drawing.Point(17, 35)
        Me.Lbl_Info_Ver3.Name = "Lbl_Info_Ver3"
        Me.Lbl_Info_Ver3.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_Info_Ver3.TabIndex = 9
        Me.Lbl_Info_Ver3.Text = "VerSub"
        '
        'Lbl_Info_Info2
        '
        Me.Lbl_Info_Info2.AutoSize = True
        Me.Lbl_Info_Info2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_Info2.Location = New System.Drawing.Point(17, 95)
        Me.Lbl_Info_Info2.Name = "Lbl_Info_Info2"
        Me.Lbl_Info_Info2.Size = New System.Drawing.Size(48, 16)
        Me.Lbl_Info_Info2.TabIndex = 8
        Me.Lbl_Info_Info2.Text = "Info2"
        '
        'Lbl_Info_Info1
        '
        Me.Lbl_Info_Info1.AutoSize = True
        Me.Lbl_Info_Info1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_Info1.Location = New System.Drawing.Point(17, 69)
        Me.Lbl_Info_Info1.Name = "Lbl_Info_Info1"
        Me.Lbl_Info_Info1.Size = New System.Drawing.Size(48, 16)
        Me.Lbl_Info_Info1.TabIndex = 7
        Me.Lbl_Info_Info1.Text = "Info1"
        '
        'Lbl_Info_EMail1
        '
        Me.Lbl_Info_EMail1.AutoSize = True
        Me.Lbl_Info_EMail1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_EMail1.Location = New System.Drawing.Point(8, 182)
        Me.Lbl_Info_EMail1.Name = "Lbl_Info_EMail1"
        Me.Lbl_Info_EMail1.Size = New System.Drawing.Size(72, 16)
        Me.Lbl_Info_EMail1.TabIndex = 5
        Me.Lbl_Info_EMail1.Text = "E-Mail："
        '
        'Lbl_Info_Seisaku2
        '
        Me.Lbl_Info_Seisaku2.AutoSize = True
        Me.Lbl_Info_Seisaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_Seisaku2.Location = New System.Drawing.Point(71, 154)
        Me.Lbl_Info_Seisaku2.Name = "Lbl_Info_Seisaku2"
        Me.Lbl_Info_Seisaku2.Size = New System.Drawing.Size(40, 16)
        Me.Lbl_Info_Seisaku2.TabIndex = 4
        Me.Lbl_Info_Seisaku2.Text = "name"
        '
        'Lbl_Info_Seisaku1
        '
        Me.Lbl_Info_Seisaku1.AutoSize = True
        Me.Lbl_Info_Seisaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_Seisaku1.Location = New System.Drawing.Point(9, 154)
        Me.Lbl_Info_Seisaku1.Name = "Lbl_Info_Seisaku1"
        Me.Lbl_Info_Seisaku1.Size = New System.Drawing.Size(56, 16)
        Me.Lbl_Info_Seisaku1.TabIndex = 3
        Me.Lbl_Info_Seisaku1.Text = "制作："
        '
        'Lbl_Info_Ver2
        '
        Me.Lbl_Info_Ver2.AutoSize = True
        Me.Lbl_Info_Ver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info_Ver2.Location = New System.Drawing.Point(393, 35)
        Me.Lbl_Info_Ver2.Name = "Lbl_Info_Ver2"
        Me.Lbl_Info_Ver2.Size = New System.Drawing.Size(104, 16)
        Me.Lbl_Info_Ver2.TabIndex = 2
        Me.Lbl_Info_Ver2.Text = "Ver:3.11.0.0"
        '
        'Lbl_Info1
        '
        Me.Lbl_Info1.AutoSize = True
        Me.Lbl_Info1.Location = New System.Drawing.Point(3, 9)
        Me.Lbl_Info1.Name = "Lbl_Info1"
        Me.Lbl_Info1.Size = New System.Drawing.Size(116, 12)
        Me.Lbl_Info1.TabIndex = 0
        Me.Lbl_Info1.Text = "ソフトウェア情報・その他"
        '
        'HomeP
        '
        Me.HomeP.BackgroundImage = My.Resources.Resources.グリグラ1
        Me.HomeP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HomeP.Controls.Add(Me.WebBrowser1)
        Me.HomeP.Controls.Add(Me.Label32)
        Me.HomeP.Controls.Add(Me.Button1)
        Me.HomeP.Location = New System.Drawing.Point(4, 22)
        Me.HomeP.Name = "HomeP"
        Me.HomeP.Padding = New System.Windows.Forms.Padding(3)
        Me.HomeP.Size = New System.Drawing.Size(677, 357)
        Me.HomeP.TabIndex = 6
        Me.HomeP.Text = "ホームページ"
        Me.HomeP.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 35)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(671, 319)
        Me.WebBrowser1.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 5)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(277, 24)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "インターネット経由で最新の情報を取得します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "定期的に読込ボタンを押し" & _
            "て、最新版へ更新してください。"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(546, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "最新情報読み込み"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(351, 39)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(112, 16)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Excelデータと連動"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Btn_AllClear
        '
        Me.Btn_AllClear.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AllClear.Location = New System.Drawing.Point(12, 35)
        Me.Btn_AllClear.Name = "Btn_AllClear"
        Me.Btn_AllClear.Size = New System.Drawing.Size(61, 47)
        Me.Btn_AllClear.TabIndex = 1
        Me.Btn_AllClear.Text = "All Clear"
        Me.Btn_AllClear.UseVisualStyleBackColor = False
        '
        'ProgBar1
        '
        Me.ProgBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgBar1.Location = New System.Drawing.Point(552, 67)
        Me.ProgBar1.Name = "ProgBar1"
        Me.ProgBar1.Size = New System.Drawing.Size(127, 10)
        Me.ProgBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgBar1.TabIndex = 10
        '
        'Gak_nin
        '
        Me.Gak_nin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gak_nin.AutoSize = True
        Me.Gak_nin.BackColor = System.Drawing.Color.Transparent
        Me.Gak_nin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Gak_nin.Location = New System.Drawing.Point(469, 39)
        Me.Gak_nin.Name = "Gak_nin"
        Me.Gak_nin.Size = New System.Drawing.Size(57, 12)
        Me.Gak_nin.TabIndex = 6
        Me.Gak_nin.Text = "低学年用"
        '
        'Sagyou
        '
        Me.Sagyou.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Sagyou.AutoSize = True
        Me.Sagyou.BackColor = System.Drawing.Color.Transparent
        Me.Sagyou.Location = New System.Drawing.Point(596, 71)
        Me.Sagyou.Name = "Sagyou"
        Me.Sagyou.Size = New System.Drawing.Size(41, 12)
        Me.Sagyou.TabIndex = 11
        Me.Sagyou.Text = "作業中"
        Me.Sagyou.Visible = False
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(469, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 22)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "↑ダブルクリック" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "で切替できます。"
        '
        'ChBox_PageSet
        '
        Me.ChBox_PageSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChBox_PageSet.AutoSize = True
        Me.ChBox_PageSet.BackColor = System.Drawing.Color.Transparent
        Me.ChBox_PageSet.Location = New System.Drawing.Point(351, 61)
        Me.ChBox_PageSet.Name = "ChBox_PageSet"
        Me.ChBox_PageSet.Size = New System.Drawing.Size(100, 16)
        Me.ChBox_PageSet.TabIndex = 12
        Me.ChBox_PageSet.Text = "余白設定もする"
        Me.ChBox_PageSet.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu_File, Me.ToolStripMenu_Edit, Me.ToolStripMenu_Info})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(685, 26)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenu_File
        '
        Me.ToolStripMenu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開くToolStripMenuItem, Me.ToolStripSeparator2, Me.保存ToolStripMenuItem, Me.ToolStripSeparator3, Me.終了ToolStripMenuItem})
        Me.ToolStripMenu_File.Name = "ToolStripMenu_File"
        Me.ToolStripMenu_File.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripMenu_File.Text = "ファイル"
        '
        '開くToolStripMenuItem
        '
        Me.開くToolStripMenuItem.Name = "開くToolStripMenuItem"
        Me.開くToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.開くToolStripMenuItem.Text = "読み込み"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.保存ToolStripMenuItem.Text = "保存"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.終了ToolStripMenuItem.Text = "終了"
        '
        'ToolStripMenu_Edit
        '
        Me.ToolStripMenu_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.全てクリアToolStripMenuItem, Me.ToolStripSeparator4, Me.設定ToolStripMenuItem})
        Me.ToolStripMenu_Edit.Name = "ToolStripMenu_Edit"
        Me.ToolStripMenu_Edit.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripMenu_Edit.Text = "編集"
        '
        '全てクリアToolStripMenuItem
        '
        Me.全てクリアToolStripMenuItem.Name = "全てクリアToolStripMenuItem"
        Me.全てクリアToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.全てクリアToolStripMenuItem.Text = "全てクリア"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(149, 6)
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.学年設定ToolStripMenuItem, Me.ToolStripMenu_MarginSet, Me.ToolStripMenu_HiContrast, Me.ExcelVisibleToolStripMenuItem, Me.ToolStripSeparator5, Me.書出セル番号変更ToolStripMenuItem})
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        '学年設定ToolStripMenuItem
        '
        Me.学年設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SET低学年用TSMItem, Me.SET3年生用TSMItem, Me.SET4年生用TSMItem, Me.SET高学年用TSMItem})
        Me.学年設定ToolStripMenuItem.Name = "学年設定ToolStripMenuItem"
        Me.学年設定ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.学年設定ToolStripMenuItem.Text = "学年設定"
        '
        'SET低学年用TSMItem
        '
        Me.SET低学年用TSMItem.Name = "SET低学年用TSMItem"
        Me.SET低学年用TSMItem.Size = New System.Drawing.Size(124, 22)
        Me.SET低学年用TSMItem.Text = "低学年用"
        '
        'SET3年生用TSMItem
        '
        Me.SET3年生用TSMItem.Name = "SET3年生用TSMItem"
        Me.SET3年生用TSMItem.Size = New System.Drawing.Size(124, 22)
        Me.SET3年生用TSMItem.Text = "３年生用"
        '
        'SET4年生用TSMItem
        '
        Me.SET4年生用TSMItem.Name = "SET4年生用TSMItem"
        Me.SET4年生用TSMItem.Size = New System.Drawing.Size(124, 22)
        Me.SET4年生用TSMItem.Text = "４年生用"
        '
        'SET高学年用TSMItem
        '
        Me.SET高学年用TSMItem.Name = "SET高学年用TSMItem"
        Me.SET高学年用TSMItem.Size = New System.Drawing.Size(124, 22)
        Me.SET高学年用TSMItem.Text = "高学年用"
        '
        'ToolStripMenu_MarginSet
        '
        Me.ToolStripMenu_MarginSet.Name = "ToolStripMenu_MarginSet"
        Me.ToolStripMenu_MarginSet.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenu_MarginSet.Text = "余白設定"
        '
        'ToolStripMenu_HiContrast
        '
        Me.ToolStripMenu_HiContrast.CheckOnClick = True
        Me.ToolStripMenu_HiContrast.Name = "ToolStripMenu_HiContrast"
        Me.ToolStripMenu_HiContrast.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripMenu_HiContrast.Text = "ハイコントラストモード"
        '
        'ExcelVisibleToolStripMenuItem
        '
        Me.ExcelVisibleToolStripMenuItem.CheckOnClick = True
        Me.ExcelVisibleToolStripMenuItem.Name = "ExcelVisibleToolStripMenuItem"
        Me.ExcelVisibleToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ExcelVisibleToolStripMenuItem.Text = "Excel Visible"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(205, 6)
        '
        '書出セル番号変更ToolStripMenuItem
        '
        Me.書出セル番号変更ToolStripMenuItem.Enabled = False
        Me.書出セル番号変更ToolStripMenuItem.Name = "書出セル番号変更ToolStripMenuItem"
        Me.書出セル番号変更ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.書出セル番号変更ToolStripMenuItem.Text = "書出セル番号変更"
        '
        'ToolStripMenu_Info
        '
        Me.ToolStripMenu_Info.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.使い方ToolStripMenuItem, Me.認証ToolStripMenuItem, Me.ToolStripSeparator1, Me.情報ToolStripMenuItem1})
        Me.ToolStripMenu_Info.Name = "ToolStripMenu_Info"
        Me.ToolStripMenu_Info.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripMenu_Info.Text = "情報"
        '
        '使い方ToolStripMenuItem
        '
        Me.使い方ToolStripMenuItem.Name = "使い方ToolStripMenuItem"
        Me.使い方ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.使い方ToolStripMenuItem.Text = "使い方"
        '
        '認証ToolStripMenuItem
        '
        Me.認証ToolStripMenuItem.Name = "認証ToolStripMenuItem"
        Me.認証ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.認証ToolStripMenuItem.Text = "認証"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        '情報ToolStripMenuItem1
        '
        Me.情報ToolStripMenuItem1.Name = "情報ToolStripMenuItem1"
        Me.情報ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.情報ToolStripMenuItem1.Text = "情報"
        '
        'ComDanJyo
        '
        Me.ComDanJyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComDanJyo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComDanJyo.FormattingEnabled = True
        Me.ComDanJyo.Items.AddRange(New Object() {"男", "女"})
        Me.ComDanJyo.Location = New System.Drawing.Point(293, 56)
        Me.ComDanJyo.Name = "ComDanJyo"
        Me.ComDanJyo.Size = New System.Drawing.Size(39, 24)
        Me.ComDanJyo.TabIndex = 14
        '
        'Lbl_DanJyo
        '
        Me.Lbl_DanJyo.AutoSize = True
        Me.Lbl_DanJyo.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_DanJyo.Location = New System.Drawing.Point(291, 37)
        Me.Lbl_DanJyo.Name = "Lbl_DanJyo"
        Me.Lbl_DanJyo.Size = New System.Drawing.Size(29, 12)
        Me.Lbl_DanJyo.TabIndex = 15
        Me.Lbl_DanJyo.Text = "性別"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipTitle = "成績評価アプリ"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "成績評価アプリ"
        Me.NotifyIcon1.Visible = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.AzureGreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(685, 471)
        Me.Controls.Add(Me.Lbl_DanJyo)
        Me.Controls.Add(Me.ComDanJyo)
        Me.Controls.Add(Me.ChBox_PageSet)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Sagyou)
        Me.Controls.Add(Me.Gak_nin)
        Me.Controls.Add(Me.ProgBar1)
        Me.Controls.Add(Me.Btn_AllClear)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Lbl_Name)
        Me.Controls.Add(Me.Lbl_SeiNo)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Btn_Save)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "成績評価-かがやき"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GrSei_Sei.ResumeLayout(False)
        Me.GrSei_Sei.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Gakusyu1.ResumeLayout(False)
        Me.Gakusyu1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Gakusyu2.ResumeLayout(False)
        Me.Gakusyu2.PerformLayout()
        Me.GrSei_Rika.ResumeLayout(False)
        Me.GrSei_Rika.PerformLayout()
        Me.GrSei_Kate.ResumeLayout(False)
        Me.GrSei_Kate.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GrSei_Sya.ResumeLayout(False)
        Me.GrSei_Sya.PerformLayout()
        Me.Koudou.ResumeLayout(False)
        Me.Koudou.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Syuseki.ResumeLayout(False)
        Me.Syuseki.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Syoken.ResumeLayout(False)
        Me.Syoken.PerformLayout()
        Me.SettingTab.ResumeLayout(False)
        Me.SettingTab.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Num_Gakunen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Kumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_SetMan9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_SetMan8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_SetMan7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_SetMan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_SetMan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_SetMan4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Infomation.ResumeLayout(False)
        Me.Infomation.PerformLayout()
        Me.HomeP.ResumeLayout(False)
        Me.HomeP.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
