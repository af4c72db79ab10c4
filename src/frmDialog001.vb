Public Class frmDialog001
    '=============================
    '== Name:
    '--     frmDialog001_Load
    '== Function:
    '--     ロード時の処理
    '=============================
    Private Sub frmDialog001_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills the four info labels and the link label with fixed text; if any assignment throws,
        ' the error is shown and the form is disposed instead of staying open half-filled.
        Try
            lblInfo01.Text = "ロト６当たるかも・・・？"
            lblInfo02.Text = "T.Yamada"
            lblInfo03.Text = "Ver 1.0.0.1"
            lblInfo04.Text = "Ｅメールアドレス"
            Lnklbl.Text = "author@mail.example"
        Catch ex As Exception
            MessageBox.Show(ex.ToString, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Dispose()
        End Try
    End Sub
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        ' Closing is the dialog's only exit path besides the window controls.
        Me.Close()
    End Sub
    Private Sub Lnklbl_LinkClicked(sender As System.Object, e As LinkLabelLinkClickedEventArgs) Handles Lnklbl.LinkClicked
        Try
            ' The link text is trimmed of surrounding spaces and prefixed with "mailto:", so the
            ' mail handler receives a clean address; on failure the error is shown and the dialog
            ' stays open.
            System.Diagnostics.Process.Start("mailto:" & Trim(Lnklbl.Text))
        Catch ex As Exception
            MessageBox.Show(ex.ToString, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
