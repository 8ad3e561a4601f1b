Imports System.Runtime.InteropServices.Marshal

Public NotInheritable Class SplashScreen1


#Region "ドラック処理"

    'SendMessage APIで必要な定数
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2

    'SendMessage API、ReleaseCaptureをインポート
    Private Declare Function SendMessage Lib "user32.dll" _
      Alias "SendMessageA" ( _
      ByVal hWnd As IntPtr, ByVal wMsg As Integer, _
      ByVal wParam As Integer, ByVal lParam As Integer) As Long

    Private Declare Sub ReleaseCapture Lib "user32.dll" _
      Alias "ReleaseCapture" ()

#End Region

    ''' <summary>
    ''' Version.Text acts as a format string, so its designer text needs placeholders {0} to {3} for
    ''' major, minor, build and revision.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '透過キーを設定
        Me.TransparencyKey = Color.PaleGreen

        ' プロジェクトのバージョン情報を設定
        Me.Version.Text = System.String.Format(Me.Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)

        ' 著作権情報を設定
        Me.Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub SplashScreen1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ApplicationTitle.MouseMove, DetailsLayoutPanel.MouseMove, MainLayoutPanel.MouseMove, Copyright.MouseMove, Version.MouseMove

        'マウス左ボタンが押されているときは、
        'フォームを移動する
        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' With capture released, sending WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat
            ' the press as a hold on a caption bar and move the window until the button is let go.
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, _
                        HTCAPTION, 0)

        End If
    End Sub
End Class
