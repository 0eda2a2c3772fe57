''' <summary>
''' Button handlers that clear the TxTDataInfo text while zeroing SendNum and RecNum, or put that
''' text on the system clipboard.
''' </summary>
Public Class PnlVise


    Private Sub BntClean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BntClean.Click
        TxTDataInfo.Text = ""
        SendNum = 0
        RecNum = 0
    End Sub

    Private Sub BntCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BntCopy.Click
        ' Clipboard SetText rejects an empty string, so empty text exits early and leaves the
        ' clipboard's previous contents untouched.
        If TxTDataInfo.Text = "" Then
            Exit Sub
        Else
            My.Computer.Clipboard.Clear() '清空剪切板
            My.Computer.Clipboard.SetText(TxTDataInfo.Text)   '装在文本到剪贴板
        End If
    End Sub

End Class
