' Mono's WinForms is not thread-safe: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmMainTests

    <Fact>
    Public Sub MainFormHoldsPanelsAndShowsVersion()
        Dim frm As New FrmMain
        frm.Show()
        Assert.Single(frm.Controls.OfType(Of PnlVise))
        Assert.Single(frm.Controls.OfType(Of PnlFoot))
        Assert.Equal(GetType(FrmMain).Assembly.GetName().Version.ToString, frm.PnlFoot1.LabVersion.Text)
        frm.Close()
    End Sub

End Class
