Imports Xunit
Imports RakuRaku農業生活インストーラー

Public Class WizardTests
    Implements IDisposable

    ''' <summary>
    ''' Created per test and disposed after it, so Messages holds only that test's texts.
    ''' </summary>
    Private ReadOnly d As New Dialogs()

    Public Sub Dispose() Implements IDisposable.Dispose
        d.Dispose()
    End Sub

    <Fact>
    Public Sub LoadShowsTheTrialNoticeAndAgreementEnablesOnlyStep1()
        Dim f = Dialogs.Open(New Form1())
        ' Loading shows exactly one message, before anything is ticked.
        Assert.Single(d.Messages)
        Assert.Contains("お試し版", d.Messages(0))
        Assert.False(f.postdata.Enabled)
        f.CheckBox1.Checked = True
        Assert.True(f.postdata.Enabled)
        Assert.False(f.reportviewer.Enabled)
        Assert.False(f.rakurakusetup.Enabled)
    End Sub

    <Fact>
    Public Sub UntickingDisablesAllThreeSteps()
        Dim f = Dialogs.Open(New Form1())
        f.CheckBox1.Checked = True
        ' Steps 2 and 3 are enabled by hand so the test shows that unticking turns them off too,
        ' not only step 1.
        f.reportviewer.Enabled = True
        f.rakurakusetup.Enabled = True
        f.CheckBox1.Checked = False
        Assert.False(f.postdata.Enabled)
        Assert.False(f.reportviewer.Enabled)
        Assert.False(f.rakurakusetup.Enabled)
    End Sub
End Class
