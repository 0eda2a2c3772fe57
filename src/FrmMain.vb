''' <summary>
''' Main form fills the footer panel's version label with the application version when it loads.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PnlFoot1.LabVersion.Text = My.Application.Info.Version.ToString
    End Sub

End Class
