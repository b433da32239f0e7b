''' <summary>
''' START, polling and EXIT against the status-website stand-in from stubs/, which each
''' test starts on 127.0.0.1 and reaches through the default proxy, as http_proxy does for the
''' program.
''' </summary>
Public Class SiteTests
    Implements IDisposable

    Private ReadOnly DataFile As String = Path.GetTempFileName()
    Private ReadOnly Sites As New List(Of Process)

    Public Sub New()
        File.WriteAllLines(DataFile, {"HLDS|5|16|2|bootcamp", "H2DS|3|8|0|ssdocks", "B2SV|1|12|4|cabal", "F22L|0|16|0|desert"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each site As Process In Sites
            site.Kill()
            site.Dispose()
        Next
        File.Delete(DataFile)
    End Sub

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>Points the proxy at a port; where a newest version is given, starts the stand-in there.</summary>
    Private Sub Proxy(Optional ByVal newest As String = Nothing)
        ' Without a newest version nothing listens on this port, so requests through the proxy
        ' fail as if the site were down.
        Dim port As Integer = FreePort()
        If newest IsNot Nothing Then
            Sites.Add(Process.Start(New ProcessStartInfo(Process.GetCurrentProcess.MainModule.FileName,
                String.Format("""{0}"" {1} ""{2}"" {3}", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StatusSite.exe"), port, DataFile, newest)) With {.UseShellExecute = False}))
            ' The filter swallows refused connects only until the 20-second deadline; after that
            ' the SocketException fails the test.
            Dim deadline As Date = Now.AddSeconds(20)
            Do
                Try
                    Using client As New TcpClient("127.0.0.1", port)
                    End Using
                    Exit Do
                Catch ex As SocketException When Now < deadline
                    Threading.Thread.Sleep(100)
                End Try
            Loop
        End If
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    ''' <summary>
    ''' Boxes are read as players, bots, max, map, so the data line HLDS|5|16|2|bootcamp is expected
    ''' as 5, 2, 16, bootcamp.
    ''' </summary>
    Private Shared Function Row(ByVal probe As ServerProbe, ByVal game As String) As String()
        Return {"_status", "_Bot_status", "_Max_status", "_map"}.Select(Function(part) probe.Controls(game & part).Text).ToArray()
    End Function

    <Fact> Public Sub StartRegistersShowsTheAddressAndLocksTheGames()
        Proxy("0.5")
        Dim probe As ServerProbe = Fresh()
        Assert.Empty(Modal(Sub() probe.Start_Exec_Btn.PerformClick()))
        Assert.Equal("127.0.0.1", probe.Server_IPadress.Text)
        Assert.Equal("1", probe.OnlineCount.Text)
        Assert.False(probe.HLDS_mon.AutoCheck Or probe.H2DS_mon.AutoCheck Or probe.B2SV_mon.AutoCheck Or probe.F22L_mon.AutoCheck)
        Assert.True(probe.UberTimer.Enabled)
        Assert.Equal("EXIT", probe.Start_Exec_Btn.Text)
    End Sub

    <Fact> Public Sub ExitAfterStartEndsTheProgram()
        Proxy("0.5")
        Dim probe As ServerProbe = Fresh()
        Modal(Sub() probe.Start_Exec_Btn.PerformClick())
        probe.Start_Exec_Btn.PerformClick()
        Assert.True(probe.IsDisposed)
    End Sub

    <Fact> Public Sub FailedStartsSayWhyAndStillTurnToExit()
        Dim cases As New Dictionary(Of String, String) From {
            {"", "The www.elnorel.example website is not reachable."},
            {"0.6", "You are using old program version, check the website for newer version!"}}
        For Each failure As KeyValuePair(Of String, String) In cases
            Proxy(If(failure.Key = "", Nothing, failure.Key))
            Dim probe As ServerProbe = Fresh()
            Assert.Equal({failure.Value}, Modal(Sub() probe.Start_Exec_Btn.PerformClick()))
            Assert.False(probe.UberTimer.Enabled)
            Assert.Equal("EXIT", probe.Start_Exec_Btn.Text)
            Assert.True(probe.Start_Exec_Btn.Enabled)
        Next
        ' Another refusal names its reason; a reply that is not address|OK|count shows ERROR.
        Proxy("0.5")
        ' Starting at True shows that the refused call returned False; the query has a version but
        ' no uid, so the reply is KO|NO UID.
        Dim registered As Boolean = True
        Dim site As ServerProbe = Fresh()
        Assert.Equal({"FAILED: NO UID"}, Modal(Sub() registered = site.GetWebSiteData("?version=0.5&flags=1111002", True)))
        Assert.False(registered)
        Assert.False(site.GetWebSiteData("-missing", True))
        Assert.Equal("ERROR", site.Server_IPadress.Text)
    End Sub

    <Fact> Public Sub TicksFillTheMonitoredRowsFromTheDataFile()
        Proxy("0.5")
        Dim probe As ServerProbe = Fresh()
        probe.H2DS_mon.Checked = False
        probe.H2DS_status.Text = "-"
        Modal(Sub() probe.Start_Exec_Btn.PerformClick())
        Raise(probe.UberTimer, "OnTick")
        Assert.Equal({"5", "2", "16", "bootcamp"}, Row(probe, "HLDS"))
        Assert.Equal({"0", "0", "16", "desert"}, Row(probe, "F22L"))
        Assert.Equal({"-", "", "", ""}, Row(probe, "H2DS"))
        Assert.Equal(probe.UberTimer.Interval - 1000, probe.ProgBob.Maximum)
        Assert.Equal(0, probe.ProgBob.Value)
        Assert.True(probe.ProgBobTimer.Enabled)
        File.WriteAllLines(DataFile, {"HLDS|7|16|1|stalkyard", "B2SV|1|12|4|cabal", "F22L|0|16|0|desert"})
        Raise(probe.UberTimer, "OnTick")
        Assert.Equal({"7", "1", "16", "stalkyard"}, Row(probe, "HLDS"))
        ' Replies of fewer than 17 fields leave the boxes as they were, and free their connection
        ' for the next tick.
        File.WriteAllLines(DataFile, {"HLDS|9|16"})
        ' HLDS|9|16 leaves HLDS two fields and gives the other games four empty ones each, so the
        ' reply has 1 + 2 + 12 = 15 fields.
        Raise(probe.UberTimer, "OnTick")
        Assert.Equal({"7", "1", "16", "stalkyard"}, Row(probe, "HLDS"))
        Raise(probe.UberTimer, "OnTick")
        File.WriteAllLines(DataFile, {"HLDS|8|16|0|crossfire"})
        Raise(probe.UberTimer, "OnTick")
        Assert.Equal({"8", "0", "16", "crossfire"}, Row(probe, "HLDS"))
        Assert.Equal("127.0.0.1", probe.Server_IPadress.Text)
    End Sub

    <Fact> Public Sub IntervalGrowsWithTheOnlineCountInStepsOf100()
        Proxy()
        Dim probe As ServerProbe = Fresh()
        ' Rounds to the nearest 100, with halves going to the even hundred: 10.5 hundreds gives
        ' 1000, and 11.5 gives 1200.
        Assert.Equal(1000, probe.roundIntPico(1050))
        Assert.Equal(1200, probe.roundIntPico(1150))
        Assert.Equal(14200, probe.roundIntPico(14234))
        For Each online As KeyValuePair(Of String, Integer) In New Dictionary(Of String, Integer) From {{"0", 9500}, {"3", 11000}}
            probe.OnlineCount.Text = online.Key
            For i As Integer = 1 To 12
                Modal(Sub() Raise(probe.UberTimer, "OnTick"))
                Assert.InRange(probe.UberTimer.Interval, online.Value, online.Value + 2000 * (CInt(online.Key) + 1))
                Assert.Equal(0, probe.UberTimer.Interval Mod 100)
            Next
        Next
    End Sub
End Class
