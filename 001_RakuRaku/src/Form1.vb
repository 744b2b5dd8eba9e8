''' <summary>
''' Walks the user through a three-step install, with CheckBox1 unlocking the first step: postdata
''' copies data files into the fixed C:\RakuRaku農業生活 folder, reportviewer starts the ReportViewer
''' installer, and rakurakusetup starts the main MSI and closes the form. Each button is enabled
''' only by the handler of the step before it, so the order is enforced through the Enabled flags.
''' All source paths are built from currentdrive, which must contain a RakuRakuSetUpData folder.
''' </summary>
Public Class Form1
    Dim procedure As Integer = 0
    Dim currentdrive As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not My.Computer.FileSystem.DirectoryExists("C:\RakuRaku農業生活") Then
            My.Computer.FileSystem.CreateDirectory("C:\RakuRaku農業生活")
        End If
        ' Captured once at load, and every setup source path below is built from this value.
        currentdrive = System.IO.Directory.GetCurrentDirectory
        MessageBox.Show("このRakuRaku農業生活は『お試し版』です。顧客登録は３人まで登録可能又、送り状印刷は出来ません。" & vbCrLf & "機能をすべて使用するには『製品版』を購入する必要があります。" & vbCrLf & "http://www.shop.example/trial/buy.html  よりご購入下さい。")
        ' All steps start disabled, and only checking CheckBox1 enables the first one.
        postdata.Enabled = False
        reportviewer.Enabled = False
        rakurakusetup.Enabled = False

    End Sub

    Private Sub postdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles postdata.Click
        ' If both data files are already present, copying is skipped and the wizard moves straight
        ' on to the ReportViewer step.
        If My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\KEN_ALL.CSV") And My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\RakuRaku.mdb") Then
            procedure = 1
            postdata.Enabled = False
            reportviewer.Enabled = True
            MessageBox.Show("MicrosoftReportViewer9.0のインストールに移ってください")
            Exit Sub
        End If
        If My.Computer.FileSystem.DirectoryExists("C:\RakuRaku農業生活") Then
            My.Computer.FileSystem.CopyFile(currentdrive & "/RakuRakuSetUpData/DriveCopy/KEN_ALL.CSV", "C:\RakuRaku農業生活\KEN_ALL.CSV")
            My.Computer.FileSystem.CopyFile(currentdrive & "/RakuRakuSetUpData/DriveCopy/RakuRaku.mdb", "C:\RakuRaku農業生活\RakuRaku.mdb")
            My.Computer.FileSystem.CopyFile(currentdrive & "/RakuRakuSetUpData/DriveCopy/dotNetFx35setup.exe", "C:\RakuRaku農業生活\dotNetFx35setup.exe")

            MessageBox.Show("MicrosoftReportViewer9.0のインストールに移ってください")
            postdata.Enabled = False
            reportviewer.Enabled = True

        End If
        If My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\RakuRaku.mdb") Then
            ' Setting the attributes to Normal clears flags such as read-only that the copied
            ' database may carry from the source media.
            IO.File.SetAttributes("C:\RakuRaku農業生活\RakuRaku.mdb", IO.FileAttributes.Normal)

        End If
    End Sub

    Private Sub reportviewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reportviewer.Click
        System.Diagnostics.Process.Start(currentdrive & "/RakuRakuSetUpData/MicroSoftReportViewer/ReportViewer.exe")
        reportviewer.Enabled = False
        rakurakusetup.Enabled = True
    End Sub

    Private Sub rakurakusetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rakurakusetup.Click
        System.Diagnostics.Process.Start(currentdrive & "/RakuRakuSetUpData/RakuRaku/SetUp.msi")
        reportviewer.Enabled = False
        rakurakusetup.Enabled = True
        MessageBox.Show("インストールが完了いたしました。ご利用ありがとうございます。引き続きRakuRaku農業生活をご使用下さい。")
        Me.Close()

    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            postdata.Enabled = True

        Else
            ' Unchecking disables every step, so the sequence restarts from the copy step.
            postdata.Enabled = False
            reportviewer.Enabled = False
            rakurakusetup.Enabled = False

        End If
    End Sub
End Class
