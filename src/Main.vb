''' <summary>
''' Shows machine, user, operating system and UI culture details once at load, then keeps two memory
''' percentage labels updated. The load handler sets the menu renderer, fills every label and starts
''' Timer1, whose ticks recompute only the virtual and physical memory figures. The About menu item
''' opens AboutBox.
''' </summary>
Public Class Main
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MenuStrip1.Renderer = New CustomRenderer
        NameLbl.Text = "Computer Name: " & Environment.MachineName
        UsernameLbl.Text = "User Name: " & Environment.UserName
        ' Percent free is available over total, times 100, then truncated: 3 GB free of 8 GB gives
        ' 37.5, shown as 37%.
        Dim vmem As Double = Math.Truncate((My.Computer.Info.AvailableVirtualMemory / My.Computer.Info.TotalVirtualMemory) * 100)
        VMemLbl.Text = "Available Virtual Memory: " & Convert.ToString(vmem) & "%"
        Dim pmem As Double = Math.Truncate((My.Computer.Info.AvailablePhysicalMemory / My.Computer.Info.TotalPhysicalMemory) * 100)
        PMemLbl.Text = "Available Physical Memory: " & Convert.ToString(pmem) & "%"
        OSNameLbl.Text = "OS Name: " & My.Computer.Info.OSFullName
        VersionLbl.Text = "Version: " & My.Computer.Info.OSVersion
        PlatformLbl.Text = "Platform: " & My.Computer.Info.OSPlatform
        LanguageLbl.Text = "Current Language: " & My.Computer.Info.InstalledUICulture.ToString
        ' Started after every label is written, so values show before the first tick.
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim vmem As Double = Math.Truncate((My.Computer.Info.AvailableVirtualMemory / My.Computer.Info.TotalVirtualMemory) * 100)
        VMemLbl.Text = "Available Virtual Memory: " & Convert.ToString(vmem) & "%"
        Dim pmem As Double = Math.Truncate((My.Computer.Info.AvailablePhysicalMemory / My.Computer.Info.TotalPhysicalMemory) * 100)
        PMemLbl.Text = "Available Physical Memory: " & Convert.ToString(pmem) & "%"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.Show()
    End Sub
End Class
