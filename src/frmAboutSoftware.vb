''' <summary>
''' About dialog: loading disables frmMain and fills two text boxes with fixed Persian text, and
''' closing re-enables frmMain, so it acts as a modal window.
''' </summary>
Public Class frmAboutSoftware
    Private Sub frmAboutSoftware_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        frmMain.Enabled = True
    End Sub

    Private Sub frmAboutSoftware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmMain stays disabled for as long as this form is open, and only the FormClosing
        ' handler turns it back on, whether the form is closed by the button or the title bar.
        frmMain.Enabled = False
        '-----------------------------
        txtAboutSoftware.Text = "نرم افزار کنترل دسترسی تک خروجی آسانسور:"
        ' Each line prefixes vbCrLf, so every feature appears on its own line below the heading.
        txtAboutSoftware.Text = txtAboutSoftware.Text & vbCrLf & "       -دارای قابلیت خواندن محتویات حافظه"
        txtAboutSoftware.Text = txtAboutSoftware.Text & vbCrLf & "       -دارای قابلیت حذف کارت (تگ) از روی حافظه"
        txtAboutSoftware.Text = txtAboutSoftware.Text & vbCrLf & "       -دارای قابلیت تغییر کارت (تگ) های تنظیمات روی حافظه"
        txtAboutSoftware.Text = txtAboutSoftware.Text & vbCrLf & "       -دارای قابلیت تغییر زمان فعال بودن رله"
        txtAboutSoftware.Text = txtAboutSoftware.Text & vbCrLf & "       -و ..."
        '------------------------------------
        txtCopyRight.Text = "تمامی حقوق نرم افزار متعلق به شرکت فناوران نمونه می باشد." & vbCrLf & "نسخه 1.2.1"
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises FormClosing, which re-enables frmMain.
        Me.Close()
    End Sub
End Class
