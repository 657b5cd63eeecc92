''' <summary>
''' A modal chooser for the camera settings file: Browse fills the text box from an .ini open
''' dialog, and OK copies the box's text as it stands, even empty or typed by hand, into
''' strIniFilePath and closes with OK.
''' </summary>
Public Class Form_BROWSEINI
    ' The camera settings file chosen; read by the caller after ShowDialog returns OK.
    Public strIniFilePath As String

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        Dim frmDlg As New OpenFileDialog
        frmDlg.Filter = "INI ファイル (*.ini)|*.ini"
        If frmDlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            TextBoxIniFile.Text = frmDlg.FileName
        End If
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        strIniFilePath = TextBoxIniFile.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
