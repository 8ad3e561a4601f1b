' Handles Form1's menu commands: opening the usage page in the form's embedded browser tab,
' switching the whole form between a high-contrast and a normal look, sending Save and Open to the
' save button's handler and to the loader for the pupil now shown, confirming exit, recording
' whether Excel should be visible, and showing a modal cell-range dialog. The handlers do not call
' each other, except Save delegating to Btn_Save_Click. The only state they touch is the form's
' controls, the Exl_Visible field and My.Settings.
Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "タブ切り替え項目"

    Private Sub 使い方ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使い方ToolStripMenuItem.Click
        'それぞれのタブにあるヘルプを押さなくても
        '使い方ページに行けるようにしようと
        Dim title As String
        ' The dialog caption is the Setting.App_Ver value joined to itself.
        title = Global.成績評価アプリケーション.Setting.App_Ver & Global.成績評価アプリケーション.Setting.App_Ver
        'かぶるとやだから

        Select Case MsgBox("使い方を表示しますか？", MsgBoxStyle.OkCancel, title)

            Case MsgBoxResult.Ok

                ' Navigation starts before the tab switch, so the page can load while the tab
                ' comes into view.
                WebBrowser1.Navigate("http://help.example/seiapptsukaikata.html")
                ' The tab is chosen by index, not by reference, so reordering the TabControl's
                ' pages changes which page opens here.
                TabControl1.SelectTab(7)

            ' Cancel is left empty, so declining has no effect.
            Case MsgBoxResult.Cancel
        End Select

    End Sub
#End Region

#Region "見た目"
    Private Sub ハイコントラストモードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_HiContrast.Click
        ' The branch follows the item's Checked value when the click arrives. This handler never
        ' sets Checked itself, so the toggle relies on the menu item flipping its own state.
        If ToolStripMenu_HiContrast.Checked = True Then
            Me.BackColor = Color.Black
            Me.ForeColor = Color.White
            ' The background image is cleared so the black BackColor is what shows, instead of the
            ' AzureGreen picture that the Else branch puts back.
            Me.BackgroundImage = Nothing
            ToolStripMenu_File.ForeColor = Color.White
            ToolStripMenu_Edit.ForeColor = Color.White
            ToolStripMenu_Info.ForeColor = Color.White
            Gakusyu1.BackgroundImage = Nothing
            Gakusyu1.BackColor = Color.Black
            Gakusyu1.ForeColor = Color.White
            Gakusyu2.BackgroundImage = Nothing
            Gakusyu2.BackColor = Color.Black
            Gakusyu2.ForeColor = Color.White
            Koudou.BackgroundImage = Nothing
            Koudou.BackColor = Color.Black
            Koudou.ForeColor = Color.White
            Syuseki.BackgroundImage = Nothing
            Syuseki.BackColor = Color.Black
            Syuseki.ForeColor = Color.White
            Syoken.BackgroundImage = Nothing
            Syoken.BackColor = Color.Black
            Syoken.ForeColor = Color.White
            SettingTab.BackgroundImage = Nothing
            SettingTab.BackColor = Color.Black
            SettingTab.ForeColor = Color.White
            Infomation.BackgroundImage = Nothing
            Infomation.BackColor = Color.Black
            Infomation.ForeColor = Color.White
            HomeP.BackgroundImage = Nothing
            HomeP.BackColor = Color.Black
            HomeP.ForeColor = Color.White
            ' Group boxes get only a ForeColor change; their background is whatever the tab page
            ' beneath them paints.
            GroupBox1.ForeColor = Color.White
            GroupBox2.ForeColor = Color.White
            GroupBox4.ForeColor = Color.White
            GroupBox5.ForeColor = Color.White
            GroupBox6.ForeColor = Color.White
            GroupBox7.ForeColor = Color.White
            GroupBox8.ForeColor = Color.White
            GroupBox9.ForeColor = Color.White
            GrSei_Kate.ForeColor = Color.White
            GrSei_Rika.ForeColor = Color.White
            GrSei_Sei.ForeColor = Color.White
            GrSei_Sya.ForeColor = Color.White
            ' Flat style drops the standard 3D button look in this mode. The Else branch sets
            ' Standard on the same ten buttons, so any button added to one list must be added to
            ' the other.
            PreviewBtn.FlatStyle = FlatStyle.Flat
            Btn_AllClear.FlatStyle = FlatStyle.Flat
            Btn_Save.FlatStyle = FlatStyle.Flat
            Btn_Setting.FlatStyle = FlatStyle.Flat
            Btn_OpenForm4.FlatStyle = FlatStyle.Flat
            Btn_ResetNissuu.FlatStyle = FlatStyle.Flat
            Btn_SyussekiHensyu.FlatStyle = FlatStyle.Flat
            LoadBtn.FlatStyle = FlatStyle.Flat
            SettingClearBtn.FlatStyle = FlatStyle.Flat
            Button1.FlatStyle = FlatStyle.Flat

        Else
            Me.BackColor = Color.White
            Me.ForeColor = Color.Black
            ' Every control changed in the high-contrast branch is set back here, with the tab
            ' pages sharing the グリグラ1 image over a Transparent back color.
            Me.BackgroundImage = My.Resources.AzureGreen
            ToolStripMenu_File.ForeColor = Color.Black
            ToolStripMenu_Edit.ForeColor = Color.Black
            ToolStripMenu_Info.ForeColor = Color.Black
            Gakusyu1.BackgroundImage = My.Resources.グリグラ1
            Gakusyu1.BackColor = Color.Transparent
            Gakusyu1.ForeColor = Color.Black
            Gakusyu2.BackgroundImage = My.Resources.グリグラ1
            Gakusyu2.BackColor = Color.Transparent
            Gakusyu2.ForeColor = Color.Black
            Koudou.BackgroundImage = My.Resources.グリグラ1
            Koudou.BackColor = Color.Transparent
            Koudou.ForeColor = Color.Black
            Syuseki.BackgroundImage = My.Resources.グリグラ1
            Syuseki.BackColor = Color.Transparent
            Syuseki.ForeColor = Color.Black
            Syoken.BackgroundImage = My.Resources.グリグラ1
            Syoken.BackColor = Color.Transparent
            Syoken.ForeColor = Color.Black
            SettingTab.BackgroundImage = My.Resources.グリグラ1
            SettingTab.BackColor = Color.Transparent
            SettingTab.ForeColor = Color.Black
            Infomation.BackgroundImage = My.Resources.グリグラ1
            Infomation.BackColor = Color.Transparent
            Infomation.ForeColor = Color.Black
            HomeP.BackgroundImage = My.Resources.グリグラ1
            HomeP.BackColor = Color.Transparent
            HomeP.ForeColor = Color.Black
            GroupBox1.ForeColor = Color.Black
            GroupBox2.ForeColor = Color.Black
            GroupBox4.ForeColor = Color.Black
            GroupBox5.ForeColor = Color.Black
            GroupBox6.ForeColor = Color.Black
            GroupBox7.ForeColor = Color.Black
            GroupBox8.ForeColor = Color.Black
            GroupBox9.ForeColor = Color.Black
            GrSei_Kate.ForeColor = Color.Black
            GrSei_Rika.ForeColor = Color.Black
            GrSei_Sei.ForeColor = Color.Black
            GrSei_Sya.ForeColor = Color.Black
            PreviewBtn.FlatStyle = FlatStyle.Standard
            Btn_AllClear.FlatStyle = FlatStyle.Standard
            Btn_Save.FlatStyle = FlatStyle.Standard
            Btn_Setting.FlatStyle = FlatStyle.Standard
            Btn_OpenForm4.FlatStyle = FlatStyle.Standard
            Btn_ResetNissuu.FlatStyle = FlatStyle.Standard
            Btn_SyussekiHensyu.FlatStyle = FlatStyle.Standard
            LoadBtn.FlatStyle = FlatStyle.Standard
            SettingClearBtn.FlatStyle = FlatStyle.Standard
            Button1.FlatStyle = FlatStyle.Standard
        End If

    End Sub
#End Region

#Region "データの読み込み"
    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        ' The menu's own sender and args are passed on, so Btn_Save_Click must not assume that
        ' sender is the button.
        Btn_Save_Click(sender, e)
    End Sub

    Private Sub 開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click

        ' The attendance number comes from the spinner as it is now, so Open loads whichever pupil
        ' is currently shown, not the last one saved. CInt rounds the Decimal, and the control's
        ' Minimum and Maximum keep it within Integer range.
        Dim Syuban As Integer = CInt(Me.NumericUpDown1.Value)

        SeisekiYomikomi(Syuban)

    End Sub
#End Region

    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        ' Yes calls Me.Close, which still raises the form's closing events; No, or any other
        ' answer, leaves the form open.
        Select Case MsgBox("本当にアプリケーションを終了しますか？", MsgBoxStyle.YesNo, Global.成績評価アプリケーション.Setting.App_Ver)
            Case MsgBoxResult.Yes
                Me.Close()

            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub ExcelVisibleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelVisibleToolStripMenuItem.Click
        ' The field is updated for the running session and the setting holds the same choice. Both
        ' are written in each branch so that they cannot differ after a click.
        If ExcelVisibleToolStripMenuItem.Checked = True Then
            Exl_Visible = True
            My.Settings.ExlAppVisible = True
        Else
            Exl_Visible = False
            My.Settings.ExlAppVisible = False
        End If
    End Sub

    Private Sub 書出セル番号変更ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 書出セル番号変更ToolStripMenuItem.Click
        Dim ss As New RangeSetForm()
        ' Setting Owner ties the dialog to this form, so it stays above Form1 and is minimized
        ' with it.
        ss.Owner = Me
        ss.ShowDialog()
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is disposed
        ' explicitly once the modal call returns.
        ss.Dispose()
    End Sub

End Class
