Public Class frmSetting

    Private Sub btnWriteRelayActiveTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteRelayActiveTime.Click

        ' The spinner value is scaled by 1000 before the write, so 2 is sent as 2000.
        frmMain.WriteRelayActiveTime(Me.nudTime.Value * 1000)
        Me.Close()

    End Sub

    Private Sub frmSetting_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Undoes the disable from Load on every close path, whether through the button or
        ' otherwise.
        frmMain.Enabled = True

    End Sub

    Private Sub frmSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Blocks the main form until this form closes.
        frmMain.Enabled = False
    End Sub
End Class
