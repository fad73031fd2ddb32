''' <summary>
''' Shows the font settings stored in clsSystemInit.Data("Font" and "FontSize") when the form loads.
''' After SelectFont returns anything but Cancel, the label texts are written back, saved with
''' HashToFile and applied through setDefaulFont. Closing the form by Button1 or by any other route
''' runs FormClosing, which shows C_frmMenu again.
''' </summary>
Public Class C_frmConf

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click

        If SelectFont(C_frmMenu.fd, lblFont, lblFontSize) <> DialogResult.Cancel Then
            modComCopyOfFile.clsSystemInit.Data("Font") = lblFont.Text
            modComCopyOfFile.clsSystemInit.Data("FontSize") = lblFontSize.Text
            modComCopyOfFile.clsSystemInit.HashToFile()

            Call modFont.setDefaulFont(lblFont.Text, lblFontSize.Text)
        End If
    End Sub

    Private Sub C_frmConf_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        C_frmMenu.Show()
    End Sub

    Private Sub C_frmConf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblFont.Text = modComCopyOfFile.clsSystemInit.Data.Item("Font")
        lblFontSize.Text = modComCopyOfFile.clsSystemInit.Data.Item("FontSize")
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
