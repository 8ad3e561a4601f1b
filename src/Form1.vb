<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the field is declared WithEvents, every method with a Handles clause on it stays
    ''' wired to whichever Button the field currently holds. Assigning another Button moves those
    ''' handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents PreviewBtn As System.Windows.Forms.Button
    Friend WithEvents Syoken As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Friend access lets any class in the same assembly read or replace this control, and
    ''' replacing it also rewires its Handles-clause handlers.
    ''' </summary>
    Friend WithEvents Btn_OpenForm4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite the Lbl prefix this is a TextBox, so users can select its text and, unless ReadOnly
    ''' is set, edit it.
    ''' </summary>
    Friend WithEvents Lbl_Info_EMail2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text returns an empty string rather than Nothing when the box is empty, so reads only need
    ''' to test for length zero.
    ''' </summary>
    Friend WithEvents TxtBox_Sougou As System.Windows.Forms.TextBox
    Friend WithEvents SougouMoji As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TokubetsuMoji As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtBox_TokuSyo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Checked is also True when CheckState is Indeterminate, which can only happen when ThreeState
    ''' is set, so code reading Checked treats that state as ticked.
    ''' </summary>
    Friend WithEvents ChBox_SyussekiMo As System.Windows.Forms.CheckBox
    Friend WithEvents ChBox_PageSet As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenu_Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenu_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 全てクリアToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 学年設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenu_MarginSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SET低学年用TSMItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SET3年生用TSMItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SET4年生用TSMItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SET高学年用TSMItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 使い方ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a divider between neighbouring menu items and cannot be
    ''' selected.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 情報ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 認証ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A ToolStripMenuItem flips its own Checked mark on click only when CheckOnClick is True.
    ''' Otherwise a handler must set Checked for the item to show an on or off state.
    ''' </summary>
    Friend WithEvents ToolStripMenu_HiContrast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen, so reads must
    ''' handle an empty selection.
    ''' </summary>
    Friend WithEvents ComDanJyo As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_DanJyo As System.Windows.Forms.Label
    Friend WithEvents ExcelVisibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 書出セル番号変更ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' One ToolTip component serves many controls, because each control's hint text is stored on
    ''' this instance through SetToolTip rather than on the control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Controls inside a GroupBox are positioned relative to it. They are also hidden or disabled
    ''' together when its Visible or Enabled is set to False.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' If the form closes without hiding or disposing this icon, it can stay in the notification
    ''' area until the pointer passes over it.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon

    '前期か後期かを扱う為の変数

    '処理中に列を移したりする場合があるので、出来るだけセル番号で直接指定していく
    '-------------------------------------------------------
    'セル参照用の文字列配列
    '-------------------------------------------------------------------
    '転記してあるセルと「Dim」する時の名前を一致させていること
    'Dim Exl_Kokugo_Knameは「files_KokugoName」と転記セルが一致

    '----------------------------------------------------

End Class
