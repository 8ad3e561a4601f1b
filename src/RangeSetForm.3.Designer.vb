Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Koug_ComSyusseki_6 = New System.Windows.Forms.ComboBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.Koug_NumSyusseki_5 = New System.Windows.Forms.NumericUpDown
        Me.Koug_ComSyusseki_5 = New System.Windows.Forms.ComboBox
        Me.Label308 = New System.Windows.Forms.Label
        Me.Koug_NumSyusseki_4 = New System.Windows.Forms.NumericUpDown
        Me.Koug_ComSyusseki_4 = New System.Windows.Forms.ComboBox
        Me.Label309 = New System.Windows.Forms.Label
        Me.Koug_NumSyusseki_3 = New System.Windows.Forms.NumericUpDown
        Me.Koug_ComSyusseki_3 = New System.Windows.Forms.ComboBox
        Me.Label310 = New System.Windows.Forms.Label
        Me.Koug_NumSyusseki_2 = New System.Windows.Forms.NumericUpDown
        Me.Koug_ComSyusseki_2 = New System.Windows.Forms.ComboBox
        Me.Label311 = New System.Windows.Forms.Label
        Me.Koug_NumSyusseki_1 = New System.Windows.Forms.NumericUpDown
        Me.Koug_ComSyusseki_1 = New System.Windows.Forms.ComboBox
        Me.Label312 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage_RangeSet_Teig.SuspendLayout()
        Me.Group_Koudou.SuspendLayout()
        CType(Me.Teig_NumKou_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKou_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Teig_NumSan_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSan_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSan_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSan_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Teig_NumKoku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKoku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKoku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKoku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKoku_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Teig_NumToku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumToku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumToku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Teig_NumKihon_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKihon_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKihon_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKihon_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKihon_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKihon_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Teig2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Teig_NumShoken_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumShoken_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumShoken_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Teig_NumTai_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumTai_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumTai_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Teig_NumOn_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumOn_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumOn_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumOn_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Teig_NumZu_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumZu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumZu_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumZu_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Teig_NumSei_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSei_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSei_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Teig3.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.Teig_NumSyusseki_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyusseki_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Teig_NumKesN_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumKesN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.Teig_NumSyuTei_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumSyuTei_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Teig_NumJyuN_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Teig_NumJyuN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Chug.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.Chug_NumKou_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKou_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.Chug_NumSan_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSan_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSan_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSan_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.Chug_NumKoku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKoku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKoku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKoku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKoku_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.Chug_NumToku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumToku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumToku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumToku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.Chug_NumKihon_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKihon_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKihon_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKihon_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKihon_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKihon_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Chug2.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.Chug_NumShoken_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumShoken_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumShoken_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumShoken_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.Chug_NumTai_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumTai_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumTai_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumTai_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.Chug_NumOn_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumOn_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumOn_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumOn_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.Chug_NumZu_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumZu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumZu_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumZu_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.Chug_NumRika_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumRika_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumRika_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumRika_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.Chug_NumSya_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSya_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSya_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSya_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Chug3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Chug_NumSyusseki_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyusseki_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.Chug_NumKesN_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumKesN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.Chug_NumSyuTei_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumSyuTei_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.Chug_NumJyuN_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chug_NumJyuN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Koug.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.Koug_NumKou_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKou_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.Koug_NumSan_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSan_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSan_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSan_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.Koug_NumKoku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKoku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKoku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKoku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKoku_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.Koug_NumToku_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumToku_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumToku_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumToku_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.Koug_NumKihon_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKihon_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKihon_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKihon_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKihon_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKihon_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_RangeSet_Koug2.SuspendLayout()
        Me.TabPage_RangeSet_Koug3.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        CType(Me.Koug_NumShoken_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumShoken_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumShoken_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumShoken_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        CType(Me.Koug_NumTai_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumTai_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumTai_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumTai_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.Koug_NumOn_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumOn_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumOn_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumOn_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        CType(Me.Koug_NumZu_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumZu_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumZu_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumZu_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox38.SuspendLayout()
        CType(Me.Koug_NumRika_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumRika_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumRika_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumRika_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox39.SuspendLayout()
        CType(Me.Koug_NumSya_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSya_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSya_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSya_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        CType(Me.Koug_NumKate_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKate_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKate_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKate_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox41.SuspendLayout()
        CType(Me.Koug_NumJyuN_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumJyuN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox42.SuspendLayout()
        CType(Me.Koug_NumSyuTei_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyuTei_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        CType(Me.Koug_NumKesN_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumKesN_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        CType(Me.Koug_NumSyusseki_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Koug_NumSyusseki_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Teig)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Teig2)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Teig3)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Chug)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Chug2)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Chug3)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Koug)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Koug2)
        Me.TabControl1.Controls.Add(Me.TabPage_RangeSet_Koug3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 49)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(576, 363)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage_RangeSet_Teig
        '
        Me.TabPage_RangeSet_Teig.Controls.Add(Me.Group_Koudou)
        Me.TabPage_RangeSet_Teig.Controls.Add(Me.GroupBox6)
        Me.TabPage_RangeSet_Teig.Controls.Add(Me.GroupBox4)
        Me.TabPage_RangeSet_Teig.Controls.Add(Me.GroupBox3)
        Me.TabPage_RangeSet_Teig.Controls.Add(Me.GroupBox1)
        Me.TabPage_RangeSet_Teig.Location = New System.Drawing.Point(4, 40)
        Me.TabPage_RangeSet_Teig.Name = "TabPage_RangeSet_Teig"
        Me.TabPage_RangeSet_Teig.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_RangeSet_Teig.Size = New System.Drawing.Size(568, 319)
        Me.TabPage_RangeSet_Teig.TabIndex = 0
        Me.TabPage_RangeSet_Teig.Text = "低学年用シート"
        Me.TabPage_RangeSet_Teig.UseVisualStyleBackColor = True
        '
        'Group_Koudou
        '
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_10)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_10)
        Me.Group_Koudou.Controls.Add(Me.Label19)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_9)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_9)
        Me.Group_Koudou.Controls.Add(Me.Label16)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_8)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_8)
        Me.Group_Koudou.Controls.Add(Me.Label17)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_7)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_7)
        Me.Group_Koudou.Controls.Add(Me.Label18)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_6)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_6)
        Me.Group_Koudou.Controls.Add(Me.Label13)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_5)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_5)
        Me.Group_Koudou.Controls.Add(Me.Label14)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_4)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_4)
        Me.Group_Koudou.Controls.Add(Me.Label15)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_3)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_3)
        Me.Group_Koudou.Controls.Add(Me.Label7)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_2)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_2)
        Me.Group_Koudou.Controls.Add(Me.Label8)
        Me.Group_Koudou.Controls.Add(Me.Teig_NumKou_1)
        Me.Group_Koudou.Controls.Add(Me.Teig_ComKou_1)
        Me.Group_Koudou.Controls.Add(Me.Label9)
        Me.Group_Koudou.Location = New System.Drawing.Point(184, 16)
        Me.Group_Koudou.Name = "Group_Koudou"
        Me.Group_Koudou.Size = New System.Drawing.Size(182, 285)
        Me.Group_Koudou.TabIndex = 2
        Me.Group_Koudou.TabStop = False
        Me.Group_Koudou.Text = "行動のようす"
        '
        'Teig_NumKou_10
        '
        Me.Teig_NumKou_10.Location = New System.Drawing.Point(129, 254)
        Me.Teig_NumKou_10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_10.Name = "Teig_NumKou_10"
        Me.Teig_NumKou_10.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_10.TabIndex = 56
        Me.Teig_NumKou_10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_10
        '
        Me.Teig_ComKou_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_10.FormattingEnabled = True
        Me.Teig_ComKou_10.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_10.Location = New System.Drawing.Point(87, 253)
        Me.Teig_ComKou_10.Name = "Teig_ComKou_10"
        Me.Teig_ComKou_10.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_10.TabIndex = 55
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "公共心"
        '
        'Teig_NumKou_9
        '
        Me.Teig_NumKou_9.Location = New System.Drawing.Point(129, 228)
        Me.Teig_NumKou_9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_9.Name = "Teig_NumKou_9"
        Me.Teig_NumKou_9.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_9.TabIndex = 53
        Me.Teig_NumKou_9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_9
        '
        Me.Teig_ComKou_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_9.FormattingEnabled = True
        Me.Teig_ComKou_9.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_9.Location = New System.Drawing.Point(87, 227)
        Me.Teig_ComKou_9.Name = "Teig_ComKou_9"
        Me.Teig_ComKou_9.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_9.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 230)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "公正公平"
        '
        'Teig_NumKou_8
        '
        Me.Teig_NumKou_8.Location = New System.Drawing.Point(129, 202)
        Me.Teig_NumKou_8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_8.Name = "Teig_NumKou_8"
        Me.Teig_NumKou_8.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_8.TabIndex = 50
        Me.Teig_NumKou_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_8
        '
        Me.Teig_ComKou_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_8.FormattingEnabled = True
        Me.Teig_ComKou_8.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_8.Location = New System.Drawing.Point(87, 201)
        Me.Teig_ComKou_8.Name = "Teig_ComKou_8"
        Me.Teig_ComKou_8.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_8.TabIndex = 49
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 204)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "勤労奉仕"
        '
        'Teig_NumKou_7
        '
        Me.Teig_NumKou_7.Location = New System.Drawing.Point(129, 176)
        Me.Teig_NumKou_7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_7.Name = "Teig_NumKou_7"
        Me.Teig_NumKou_7.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_7.TabIndex = 47
        Me.Teig_NumKou_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_7
        '
        Me.Teig_ComKou_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_7.FormattingEnabled = True
        Me.Teig_ComKou_7.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_7.Location = New System.Drawing.Point(87, 175)
        Me.Teig_ComKou_7.Name = "Teig_ComKou_7"
        Me.Teig_ComKou_7.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_7.TabIndex = 46
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "生命尊重"
        '
        'Teig_NumKou_6
        '
        Me.Teig_NumKou_6.Location = New System.Drawing.Point(129, 150)
        Me.Teig_NumKou_6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_6.Name = "Teig_NumKou_6"
        Me.Teig_NumKou_6.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_6.TabIndex = 44
        Me.Teig_NumKou_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_6
        '
        Me.Teig_ComKou_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_6.FormattingEnabled = True
        Me.Teig_ComKou_6.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_6.Location = New System.Drawing.Point(87, 149)
        Me.Teig_ComKou_6.Name = "Teig_ComKou_6"
        Me.Teig_ComKou_6.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_6.TabIndex = 43
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 12)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "思いやり"
        '
        'Teig_NumKou_5
        '
        Me.Teig_NumKou_5.Location = New System.Drawing.Point(129, 124)
        Me.Teig_NumKou_5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_5.Name = "Teig_NumKou_5"
        Me.Teig_NumKou_5.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_5.TabIndex = 41
        Me.Teig_NumKou_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_5
        '
        Me.Teig_ComKou_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_5.FormattingEnabled = True
        Me.Teig_ComKou_5.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_5.Location = New System.Drawing.Point(87, 123)
        Me.Teig_ComKou_5.Name = "Teig_ComKou_5"
        Me.Teig_ComKou_5.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_5.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 126)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "創意工夫"
        '
        'Teig_NumKou_4
        '
        Me.Teig_NumKou_4.Location = New System.Drawing.Point(129, 98)
        Me.Teig_NumKou_4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_4.Name = "Teig_NumKou_4"
        Me.Teig_NumKou_4.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_4.TabIndex = 38
        Me.Teig_NumKou_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_4
        '
        Me.Teig_ComKou_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_4.FormattingEnabled = True
        Me.Teig_ComKou_4.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_4.Location = New System.Drawing.Point(87, 97)
        Me.Teig_ComKou_4.Name = "Teig_ComKou_4"
        Me.Teig_ComKou_4.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_4.TabIndex = 37
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 12)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "責任感"
        '
        'Teig_NumKou_3
        '
        Me.Teig_NumKou_3.Location = New System.Drawing.Point(129, 72)
        Me.Teig_NumKou_3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Teig_NumKou_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Teig_NumKou_3.Name = "Teig_NumKou_3"
        Me.Teig_NumKou_3.Size = New System.Drawing.Size(45, 19)
        Me.Teig_NumKou_3.TabIndex = 35
        Me.Teig_NumKou_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Teig_ComKou_3
        '
        Me.Teig_ComKou_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Teig_ComKou_3.FormattingEnabled = True
        Me.Teig_ComKou_3.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "AA", "AB", "AC", "AD", "AE", "AF", "AG", "AH", "AI", "AJ", "AK", "AL", "AM", "AN", "AO", "AP", "AQ", "AR", "AS", "AT", "AU", "AV", "AW", "AX", "AY", "AZ", "BA"})
        Me.Teig_ComKou_3.Location = New System.Drawing.Point(87, 71)
        Me.Teig_ComKou_3.Name = "Teig_ComKou_3"
        Me.Teig_ComKou_3.Size = New System.Drawing.Size(36, 20)
        Me.Teig_ComKou_3.TabIndex = 34
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 12)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "自主・自立"
    End Sub


End Class
