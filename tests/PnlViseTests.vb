''' <summary>
''' Tests the panel's Clean and Copy buttons by clicking them on a panel hosted in a shown form,
''' then checking the log box, the shared counters and the clipboard.
''' </summary>
Public Class PnlViseTests

    ''' <summary>
    ''' Puts the panel on a new shown form so that button clicks act on a live control; each test
    ''' closes that form through ParentForm.
    ''' </summary>
    Private Shared Function ShowVise() As PnlVise
        Dim frm As New Form
        Dim vise As New PnlVise
        frm.Controls.Add(vise)
        frm.Show()
        Return vise
    End Function

    <Fact>
    Public Sub CleanEmptiesLogAndCounters()
        Dim vise = ShowVise()
        vise.TxTDataInfo.Text = "AA 55 01"
        ' These counters are module-level state shared by all code, so setting them nonzero shows
        ' that Clean resets them.
        SendNum = 3
        RecNum = 5
        vise.BntClean.PerformClick()
        Assert.Equal("", vise.TxTDataInfo.Text)
        Assert.Equal(0, SendNum)
        Assert.Equal(0, RecNum)
        vise.ParentForm.Close()
    End Sub

    <Fact>
    Public Sub CopyPutsLogOnClipboardAndSkipsEmptyLog()
        Dim vise = ShowVise()
        vise.TxTDataInfo.Text = "AA 55 01" & vbLf & "BB 66 02"
        vise.BntCopy.PerformClick()
        Assert.Equal("AA 55 01" & vbLf & "BB 66 02", Clipboard.GetText())
        ' The clipboard still holds the earlier text, so finding it unchanged after this click
        ' shows an empty log is not copied.
        vise.TxTDataInfo.Text = ""
        vise.BntCopy.PerformClick()
        Assert.Equal("AA 55 01" & vbLf & "BB 66 02", Clipboard.GetText())
        vise.ParentForm.Close()
    End Sub

End Class
