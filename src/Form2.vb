''' <summary>
''' A dialog owned by Form1 lets the user edit 24 values, four groups with suffixes 4 to 9, that
''' Form1 shows as labels. On load, each Form1 label is copied into its matching text box. Button1
''' writes every box back and closes, while Button2 closes without writing. Owner must be a Form1,
''' or both handlers throw. A left-button drag on the form's client area moves the window.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' These Win32 calls are used only by the MouseMove handler to start a window drag.
    ''' </summary>
    Private Declare Function SendMessage Lib "User32.dll" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Long

    Private Declare Sub ReleaseCapture Lib "User32.dll" ()

    '定数宣言
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat the press as a title-bar click,
    ''' which starts its usual move loop.
    ''' </summary>
    Const HTCAPTION As Integer = 2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A non-Form1 Owner makes CType throw. A missing Owner gives Nothing, and the next line
        ' then throws.
        Dim Form1 As Form1 = CType(Owner, Form1)

        Me.Tx_JyuM4.Text = Form1.Lb_JyuMan4.Text
        Me.Tx_JyuM5.Text = Form1.Lb_JyuMan5.Text
        Me.Tx_JyuM6.Text = Form1.Lb_JyuMan6.Text
        Me.Tx_JyuM7.Text = Form1.Lb_JyuMan7.Text
        Me.Tx_JyuM8.Text = Form1.Lb_JyuMan8.Text
        Me.Tx_JyuM9.Text = Form1.Lb_JyuMan9.Text

        ' Tx_JyuST boxes pair with Lb_SyuteiMan labels. Button1_Click must keep the same pairing.
        Me.Tx_JyuST4.Text = Form1.Lb_SyuteiMan4.Text
        Me.Tx_JyuST5.Text = Form1.Lb_SyuteiMan5.Text
        Me.Tx_JyuST6.Text = Form1.Lb_SyuteiMan6.Text
        Me.Tx_JyuST7.Text = Form1.Lb_SyuteiMan7.Text
        Me.Tx_JyuST8.Text = Form1.Lb_SyuteiMan8.Text
        Me.Tx_JyuST9.Text = Form1.Lb_SyuteiMan9.Text

        Me.Tx_JyuK4.Text = Form1.Lb_KesMan4.Text
        Me.Tx_JyuK5.Text = Form1.Lb_KesMan5.Text
        Me.Tx_JyuK6.Text = Form1.Lb_KesMan6.Text
        Me.Tx_JyuK7.Text = Form1.Lb_KesMan7.Text
        Me.Tx_JyuK8.Text = Form1.Lb_KesMan8.Text
        Me.Tx_JyuK9.Text = Form1.Lb_KesMan9.Text

        Me.Tx_JyuS4.Text = Form1.Lb_SyuMan4.Text
        Me.Tx_JyuS5.Text = Form1.Lb_SyuMan5.Text
        Me.Tx_JyuS6.Text = Form1.Lb_SyuMan6.Text
        Me.Tx_JyuS7.Text = Form1.Lb_SyuMan7.Text
        Me.Tx_JyuS8.Text = Form1.Lb_SyuMan8.Text
        Me.Tx_JyuS9.Text = Form1.Lb_SyuMan9.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Form1 As Form1 = CType(Owner, Form1)

        ' Text goes back unchecked, so Form1 changes only on this click.
        Form1.Lb_JyuMan4.Text = Me.Tx_JyuM4.Text
        Form1.Lb_JyuMan5.Text = Me.Tx_JyuM5.Text
        Form1.Lb_JyuMan6.Text = Me.Tx_JyuM6.Text
        Form1.Lb_JyuMan7.Text = Me.Tx_JyuM7.Text
        Form1.Lb_JyuMan8.Text = Me.Tx_JyuM8.Text
        Form1.Lb_JyuMan9.Text = Me.Tx_JyuM9.Text
        Form1.Lb_SyuteiMan4.Text = Me.Tx_JyuST4.Text
        Form1.Lb_SyuteiMan5.Text = Me.Tx_JyuST5.Text
        Form1.Lb_SyuteiMan6.Text = Me.Tx_JyuST6.Text
        Form1.Lb_SyuteiMan7.Text = Me.Tx_JyuST7.Text
        Form1.Lb_SyuteiMan8.Text = Me.Tx_JyuST8.Text
        Form1.Lb_SyuteiMan9.Text = Me.Tx_JyuST9.Text
        Form1.Lb_KesMan4.Text = Me.Tx_JyuK4.Text
        Form1.Lb_KesMan5.Text = Me.Tx_JyuK5.Text
        Form1.Lb_KesMan6.Text = Me.Tx_JyuK6.Text
        Form1.Lb_KesMan7.Text = Me.Tx_JyuK7.Text
        Form1.Lb_KesMan8.Text = Me.Tx_JyuK8.Text
        Form1.Lb_KesMan9.Text = Me.Tx_JyuK9.Text
        Form1.Lb_SyuMan4.Text = Me.Tx_JyuS4.Text
        Form1.Lb_SyuMan5.Text = Me.Tx_JyuS5.Text
        Form1.Lb_SyuMan6.Text = Me.Tx_JyuS6.Text
        Form1.Lb_SyuMan7.Text = Me.Tx_JyuS7.Text
        Form1.Lb_SyuMan8.Text = Me.Tx_JyuS8.Text
        Form1.Lb_SyuMan9.Text = Me.Tx_JyuS9.Text

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing here drops all edits, because nothing has been written to Form1 yet.
        Me.Close()
    End Sub

    Private Sub Form2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Mouse capture is released so that the title-bar message can start the system move
            ' loop.
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)

        End If
    End Sub
End Class
