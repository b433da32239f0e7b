''' <summary>
''' Checks the main window on its own, with no status site: its captions and tooltips at start, the
''' refusal of a second running copy, how the four game checkboxes drive MONITOR_FLAGS, the row
''' boxes and START, the About dialog, and hiding to the tray. Each test takes a new main form from
''' Fresh and lets Modal close any dialog it opens. Asserts about an open dialog therefore capture
''' values inside Modal's answer callback and check them after Modal returns.
''' </summary>
Public Class WindowTests
    Private ReadOnly Games() As String = {"HLDS", "H2DS", "B2SV", "F22L"}

    <Fact> Public Sub StartShowsTheFourGameRowsWithTooltipsAndTahomaCaptions()
        Dim probe As ServerProbe = Fresh()
        Assert.True(probe.Visible)
        Assert.Equal("Elnorel's Network - Game Server Probe", probe.Text)
        For Each game As String In Games
            Assert.Equal(game, probe.Controls(game & "_Label").Text)
            Assert.Equal("Tahoma", probe.Controls(game & "_Label").Font.Name)
        Next
        Assert.Equal("Enable/Disable monitoring for Blood 2: The Chosen", probe.FuckTip.GetToolTip(probe.B2SV_mon))
        Assert.Equal("Show me the magic!", probe.FuckTip.GetToolTip(probe.Start_Exec_Btn))
    End Sub

    <Fact> Public Sub SecondCopyIsRefusedAndEnds()
        ' The first copy is the real program, run by a runtime named like this test process, so
        ' that the window shown here is the second copy of that name.
        Dim name As String = Process.GetCurrentProcess.ProcessName
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.Copy(Process.GetCurrentProcess.MainModule.FileName, Path.Combine(folder, name))
        Dim texts As List(Of String)
        Dim probe As ServerProbe = Nothing
        Using first As Process = Process.Start(Path.Combine(folder, name), """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BrireDex.exe") & """")
            Try
                ' Waits until both processes of this name exist, or stops early if the copy has
                ' exited.
                Do While Process.GetProcessesByName(name).Length < 2 AndAlso Not first.HasExited
                    Threading.Thread.Sleep(100)
                Loop
                ' Fresh runs inside Modal because the refusal opens a message box that must be
                ' closed and its text kept.
                texts = Modal(Sub() probe = Fresh())
            Finally
                ' Killing in Finally keeps the copy from outliving the test when Fresh throws, and
                ' the folder is deleted only after that.
                first.Kill()
            End Try
        End Using
        Directory.Delete(folder, True)
        Assert.Equal({"The application is already running!"}, texts)
        Assert.True(probe.IsDisposed)
    End Sub

    <Fact> Public Sub EachGameCheckboxSetsItsFlagAndItsBoxes()
        Dim probe As ServerProbe = Fresh()
        Dim boxes() As CheckBox = {probe.HLDS_mon, probe.H2DS_mon, probe.B2SV_mon, probe.F22L_mon}
        ' Holds one digit per game in the order HLDS, H2DS, B2SV, F22L, then 002.
        Assert.Equal("1111002", probe.MONITOR_FLAGS)
        probe.H2DS_mon.Checked = False
        Assert.Equal("1011002", probe.MONITOR_FLAGS)
        probe.H2DS_mon.Checked = True
        For i As Integer = 0 To 3
            boxes(i).Checked = False
            ' After the first i+1 boxes are unchecked, i = 1 gives 0011002.
            Assert.Equal(New String("0"c, i + 1) & New String("1"c, 3 - i) & "002", probe.MONITOR_FLAGS)
            ' With the last game unchecked, only the flags and START change.
            For Each part As String In {"_status", "_Bot_status", "_Max_status", "_map"}
                ' Only an unchecked game other than the last has its boxes disabled; F22L's boxes
                ' stay enabled throughout.
                Assert.Equal(i = 3, probe.Controls(Games(i) & part).Enabled)
                Assert.True(probe.Controls(Games(3) & part).Enabled)
            Next
            ' START is disabled only once all four games are unchecked.
            Assert.Equal(i < 3, probe.Start_Exec_Btn.Enabled)
        Next
        probe.B2SV_mon.Checked = True
        Assert.Equal("0010002", probe.MONITOR_FLAGS)
        Assert.True(probe.Start_Exec_Btn.Enabled)
        Assert.True(probe.B2SV_map.Enabled)
        Assert.False(probe.HLDS_map.Enabled)
    End Sub

    <Fact> Public Sub AboutHidesTheWindowWhichFollowsItAndStepsThroughSixPictures()
        Dim probe As ServerProbe = Fresh()
        Dim hidden As Boolean, version As String = Nothing, uid As String = Nothing, moved As Point
        Dim shades As New List(Of Color)
        Modal(Sub() probe.AboutBtn.PerformClick(),
              Sub(dialog)
                  Dim about As About = DirectCast(dialog, About)
                  hidden = Not probe.Visible
                  version = about.LabelVersion.Text
                  uid = about.LabelUID.Text
                  ' Moving the dialog and then reading the main form's location shows that the
                  ' main window follows the dialog.
                  about.Location = New Point(40, 50)
                  moved = probe.Location
                  ' The top-left pixel of each picture serves as its fingerprint when compared
                  ' against the resources.
                  shades.Add(DirectCast(about.LogoPictureBox.Image, Bitmap).GetPixel(0, 0))
                  ' The first picture plus eight clicks gives nine shades, one for each name in
                  ' pictures.
                  For i As Integer = 1 To 8
                      Raise(about.LogoPictureBox, "OnClick")
                      shades.Add(DirectCast(about.LogoPictureBox.Image, Bitmap).GetPixel(0, 0))
                  Next
              End Sub)
        Assert.True(hidden)
        Assert.Equal("0.5", version)
        Assert.Equal("1234-5678-9012-3456", uid)
        Assert.Equal(New Point(40, 50), moved)
        Assert.True(probe.Visible)
        ' The first click shows the first picture again; the click after the sixth starts over.
        Dim pictures() As String = {"about", "about", "about2", "about3", "about4", "about5", "about6", "about", "about2"}
        Assert.Equal(pictures.Select(Function(n) DirectCast(Global.BrireDex.My.Resources.ResourceManager.GetObject(n), Bitmap).GetPixel(0, 0)), shades)
    End Sub

    <Fact> Public Sub HideAndMinimizeGoToTheTrayAndAClickRestores()
        Dim probe As ServerProbe = Fresh()
        probe.Hide_Exec.PerformClick()
        Assert.False(probe.Visible)
        Assert.True(probe.NotifuckIcon.Visible)
        Raise(probe.NotifuckIcon, "OnClick")
        Assert.True(probe.Visible)
        Assert.False(probe.NotifuckIcon.Visible)
        Assert.Equal(FormWindowState.Normal, probe.WindowState)
        ' DoEvents lets the form handle the change of state before the asserts run.
        probe.WindowState = FormWindowState.Minimized
        Application.DoEvents()
        Assert.False(probe.Visible)
        Assert.True(probe.NotifuckIcon.Visible)
    End Sub
End Class
