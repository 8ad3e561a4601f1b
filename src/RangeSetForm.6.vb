Imports Microsoft.Office.Interop

Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' 設定をExcel に書き出す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' If writing the settings throws, its error is shown in place of the completion message,
        ' and the form still closes.
        Try

            CellSetting_Write()

            System.Windows.Forms.MessageBox.Show("設定完了！", Setting.App_Ver_sub, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Setting.App_Ver_sub, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        '後片付け

        Me.Close()
    End Sub

    ''' <summary>
    ''' デフォルトを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button_SetDefolt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_SetDefolt.Click
        Try

            ' Defaults come from CellSetting_Load; an exception from it leaves the dialog open
            ' unchanged by this handler.
            CellSetting_Load()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RangeSetForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call CellSetting_Load()
    End Sub
End Class
