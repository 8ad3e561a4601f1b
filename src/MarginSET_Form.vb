''' <summary>
''' Loading copies the top, bottom, right and left margins from Setting into the four numeric boxes.
''' Button1 writes the box values back to Setting and closes the form, so closing any other way
''' discards edits.
''' </summary>
Public Class MarginSET_Form

    'Formを閉じる
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Setting.Margin_T = Num_MarginT.Value
        Setting.Margin_B = Num_MarginB.Value
        Setting.Margin_R = Num_MarginR.Value
        Setting.Margin_L = Num_MarginL.Value
        Me.Close()
    End Sub

    'Form読み込み時に既存設定の表示
    Private Sub MarginSET_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Num_MarginT.Value = Setting.Margin_T
        Num_MarginB.Value = Setting.Margin_B
        Num_MarginR.Value = Setting.Margin_R
        Num_MarginL.Value = Setting.Margin_L
    End Sub
End Class
