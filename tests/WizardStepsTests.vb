Imports Xunit
Imports RakuRaku農業生活インストーラー

''' <summary>The wizard's three steps, started as from its build folder: the setup media in the working folder.</summary>
Public Class WizardStepsTests
    Implements IDisposable

    Private ReadOnly d As New Dialogs()
    Private ReadOnly f As Form1

    ''' <summary>
    ''' xUnit builds a fresh instance per test, so each test gets a newly copied media folder and a
    ''' new form whose ticked agreement box enables step 1.
    ''' </summary>
    Public Sub New()
        FileIO.FileSystem.CopyDirectory(Db.Media, "RakuRakuSetUpData")
        f = Dialogs.Open(New Form1())
        f.CheckBox1.Checked = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        d.Dispose()
    End Sub

    <Fact>
    Public Sub Step1CopiesTheDatabaseAndThePostalListAndEnablesStep2()
        f.postdata.PerformClick()
        Assert.Equal("8", Db.Scalar("SELECT 消費税 FROM Tax"))
        Assert.True(IO.File.Exists("C:\RakuRaku農業生活\KEN_ALL.CSV"))
        Assert.Equal("MicrosoftReportViewer9.0のインストールに移ってください", d.Messages.Last())
        Assert.False(f.postdata.Enabled)
        Assert.True(f.reportviewer.Enabled)
    End Sub

    <Fact>
    Public Sub Step1WithBothFilesThereSkipsTheCopyAndGoesToStep2()
        ' Empty files suffice, since the test only needs both to exist.
        IO.File.WriteAllText("C:\RakuRaku農業生活\RakuRaku.mdb", "")
        IO.File.WriteAllText("C:\RakuRaku農業生活\KEN_ALL.CSV", "")
        f.postdata.PerformClick()
        ' The installer not appearing in the install folder is what shows the copy was skipped.
        Assert.False(IO.File.Exists("C:\RakuRaku農業生活\dotNetFx35setup.exe"))
        Assert.Equal("MicrosoftReportViewer9.0のインストールに移ってください", d.Messages.Last())
        Assert.True(f.reportviewer.Enabled)
    End Sub

    <Fact>
    Public Sub Step2StartsTheReportViewerInstallerAndEnablesStep3()
        ' Each test starts with only step 1 enabled, so step 2 is enabled by hand to run it alone.
        f.reportviewer.Enabled = True
        f.reportviewer.PerformClick()
        Assert.False(f.reportviewer.Enabled)
        Assert.True(f.rakurakusetup.Enabled)
    End Sub

    <Fact>
    Public Sub Step3StartsTheSetupPackageSaysItIsDoneAndCloses()
        ' Enabled by hand for the same reason, so step 3 runs without steps 1 and 2.
        f.rakurakusetup.Enabled = True
        f.rakurakusetup.PerformClick()
        Assert.Equal("インストールが完了いたしました。ご利用ありがとうございます。引き続きRakuRaku農業生活をご使用下さい。", d.Messages.Last())
        ' IsDisposed shows the form closed after its final message.
        Assert.True(f.IsDisposed)
    End Sub
End Class
