''' <summary>
''' Opens the settings dialog modally and copies its returned text into txthtml unless the dialog
''' reports Cancel.
''' </summary>
Public Class makeTBLhtml

    Private Sub cmdSETbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSETbox.Click
        With My.Forms.frmSETbox
            .ShowDialog()
            '設定された時だけ受け取る
            If Not .Cancel Then txthtml.Text = .returnTEXT
        End With
    End Sub
End Class
