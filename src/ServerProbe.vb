' Runs a Windows Forms window that polls a web status script for four game servers and shows each
' one's player, bot, limit and map fields. Clicking START runs Executed, which checks the network,
' then the website, then makes a first registration request; UberTimer starts only if all three
' pass. Each tick picks a new randomized interval scaled by the online-user count, reads a
' pipe-separated reply into arrayGetResult and hands it to ShowResults. The four monitor
' checkboxes rewrite MONITOR_FLAGS, which goes out with every request and also decides which rows
' ShowResults fills. Minimizing or the hide button sends the window to the tray, and clicking the
' tray icon brings it back.
Imports System.IO
Imports System.Net
Public Class ServerProbe

#Region "Objects Constructors and functions"

    Public Shared PROGRAM_VERSION As String = "0.5"
    ''' <summary>
    ''' Seven characters; SetMonitoringFlags only rewrites positions 0 to 3 (one per game checkbox),
    ''' except when all four are off, which resets the whole string to "0000002".
    ''' </summary>
    Public MONITOR_FLAGS As String = "1111002" '0=off; 1=on; 2=nickname; Game Server name marked as 2 can be server IP address too.
    Public UNIQUE_ID As String = "1234-5678-9012-3456"
    ''' <summary>
    ''' One shared Random instance, reused on every tick for both the interval jitter and the
    ''' collection draw.
    ''' </summary>
    Public randomNummer As New System.Random
    ''' <summary>
    ''' Cycles 0 to 5 in UberTimer_Tick to decide whether a tick fetches data.
    ''' </summary>
    Public TimerCounter As Integer = 0
    Public TimerSum As Integer = 0
    ''' <summary>
    ''' Filled by GetWebSiteData on a polling call and read by UberTimer_Tick right after a
    ''' successful call; set to Nothing at the start of each call.
    ''' </summary>
    Public arrayGetResult() As String
    Public xpos As Integer
    Public ypos As Integer

    ''' <summary>
    ''' Win32 call used by ReleaseMemory; passing -1 for both sizes asks Windows to trim the process
    ''' working set as far as it can.
    ''' </summary>
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" _
    (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As Int32, _
    ByVal dwMaximumWorkingSetSize As Int32) As Integer

#End Region

#Region "Program loading & window handling"
    Private failcout As UShort = 0


    ''' <summary>
    ''' Application.Exit does not end this sub, so the lines after it still run.
    ''' </summary>
    Private Sub ServerProbe_Shown(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
    Handles MyBase.Shown
        Try
            ' Counts processes sharing this one's name, so a second copy of the executable shows
            ' the message and exits.
            If CheckAppMultiInstance() Then
                ' Multiple instance detected
                MsgBox("The application is already running!")
                Application.Exit()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Application.Exit()
        End Try
        ' Runs even after Application.Exit above, so tooltips are still set on a window that is
        ' closing.
        SetToolTips()
        ReleaseMemory()
    End Sub

    ''' <summary>
    ''' Returns False on the first exception, so any tooltips after the failing call are left unset.
    ''' </summary>
    Public Function SetToolTips() As Boolean
        Try
            FuckTip.SetToolTip(HLDS_Label, "Half-Life: Opposing Force")
            FuckTip.SetToolTip(H2DS_Label, "Heretic II")
            FuckTip.SetToolTip(B2SV_Label, "Blood 2: The Chosen")
            FuckTip.SetToolTip(F22L_Label, "F-22 Lightning 3")
            FuckTip.SetToolTip(Server_IPadress, "Game Server IP Address")
            FuckTip.SetToolTip(OnlineCount, "Currently active users worldwide")
            FuckTip.SetToolTip(HLDS_mon, "Enable/Disable monitoring for " & _
                               FuckTip.GetToolTip(HLDS_Label))
            FuckTip.SetToolTip(H2DS_mon, "Enable/Disable monitoring for " & _
                               FuckTip.GetToolTip(H2DS_Label))
            FuckTip.SetToolTip(B2SV_mon, "Enable/Disable monitoring for " & _
                               FuckTip.GetToolTip(B2SV_Label))
            FuckTip.SetToolTip(F22L_mon, "Enable/Disable monitoring for " & _
                               FuckTip.GetToolTip(F22L_Label))
            FuckTip.SetToolTip(Hide_Exec, _
                               "Hides program to system tray (notification area)")
            FuckTip.SetToolTip(Start_Exec_Btn, "Show me the magic!")
            FuckTip.SetToolTip(AboutBtn, "What is this shit about?")
            ' Explains the five status columns, including that Max counts bots and human players
            ' together.
            FuckTip.SetToolTip(Snd_Rcv_title, "Game: full game name, for connection " & _
                               "details see the website." & vbCrLf & _
                               "Plr: number of human controlled players currently online." & vbCrLf & _
                               "Bots: number of computer controlled opponents." & vbCrLf & _
                               "Max: total limit of bots & human players who can " & _
                               "can play at a same time." & vbCrLf & _
                               "Map: map name or terrain type currently loaded.")
            About.FuckTip.SetToolTip(About.LogoPictureBox, _
            "Ghosts look exactly like they do in moment they died")
            About.FuckTip.SetToolTip(About.LabelUID, _
            "The UID (Unique ID) consists of randomly created numbers.")
            Return True
        Catch
            Return False
        End Try
    End Function

    Friend Sub ReleaseMemory()
        Try
            ' Collecting, waiting for finalizers, then collecting again also frees objects whose
            ' finalizers ran in between.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            ' The working-set call exists only on NT-family Windows, so other platforms skip it.
            If (Environment.OSVersion.Platform = PlatformID.Win32NT) Then
                SetProcessWorkingSetSize(Process.GetCurrentProcess.Handle, -1, -1)
            End If
            GC.Collect()
        Catch ex As Exception
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Handles every Resize but acts only on minimize, showing the tray icon before hiding so the
    ''' window can be restored by clicking it.
    ''' </summary>
    Private Sub Window_Minimize(ByVal sender As Object, _
                                ByVal e As System.EventArgs) _
    Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            NotifuckIcon.Visible = True
            Me.Hide()
            ReleaseMemory()
        End If
    End Sub

    Public Shared Function CheckNetworkAvailability() As Boolean
        Try
            ' Reports only whether some network interface is up, not whether the internet or the
            ' site can be reached.
            If My.Computer.Network.IsAvailable Then Return True
            Return False
        Catch
            Return False
        End Try
    End Function

    Public Shared Function CheckWebSiteAvailability() As Boolean
        Try
            ' Opening the stream is the whole test: any failure, such as DNS, connection or an
            ' HTTP error status, throws and yields False, and the stream is disposed unread.
            Using client As New System.Net.WebClient()
                Using s As IO.Stream = client.OpenRead("http://elnorel.example/")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function

    Public Shared Function CheckAppMultiInstance() As Boolean ' Return True if app is already running (not first instance)
        Try
            Dim sameNameProcesses() As Process = _
            Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
            ' The current process counts itself, so more than one match means another instance is
            ' running; reaching the end without a Return gives the Boolean default False.
            If sameNameProcesses.Length > 1 Then
                Return True ' Multiple instance detected
            End If
        Catch
            Return False
        End Try
    End Function

    Public Function Executed() As Boolean
        ' Locks the button and the four monitor checkboxes before any check runs, and nothing here
        ' unlocks them again, so MONITOR_FLAGS stays fixed even when a check fails.
        Start_Exec_Btn.Enabled = False
        HLDS_mon.AutoCheck = False
        H2DS_mon.AutoCheck = False
        B2SV_mon.AutoCheck = False
        F22L_mon.AutoCheck = False
        FuckTip.SetToolTip(Start_Exec_Btn, "Magic in progress...")
        Try
            If Not CheckNetworkAvailability() Then
                MsgBox("Network Connection is not available.")
                FuckTip.SetToolTip(Start_Exec_Btn, _
                        "Close this and check network connections!")
                Return False
            End If
            If Not CheckWebSiteAvailability() Then
                MsgBox("The www.elnorel.example website is not reachable.")
                FuckTip.SetToolTip(Start_Exec_Btn, _
                        "Close this and check if the website " & _
                        "loads in your browser!")
                Return False
            End If
            ' Or evaluates both sides, so the registration request always runs first and its Catch
            ' can set the IP box to "ERROR" before the text test reads it.
            If Not GetWebSiteData(regParams(), True) Or Server_IPadress.Text = "ERROR" Then
                FuckTip.SetToolTip(Start_Exec_Btn, _
                        "You saw it buddy, solve the problem first.")
                Return False
            End If
            FuckTip.SetToolTip(Start_Exec_Btn, "Close that shit!")
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            FuckTip.SetToolTip(Start_Exec_Btn, _
                        "Woot? An exception! " & _
                        "Please report it on the webpage.")
            Return False
        End Try
    End Function

#End Region

#Region "Website communication"

    Public Function regParams() As String
        ' Builds the first-contact query string with the program version and current flags;
        ' GetWebSiteData appends it straight after the script name, so it must begin with "?".
        Return "?version=" & PROGRAM_VERSION & "&uid=1234567890123456" & _
                "&flags=" & MONITOR_FLAGS & "&nick="
    End Function

    Public Function params() As String
        ' Polling query; only the flags are sent, which the reply's field count in ShowResults
        ' depends on.
        Return "?flags=" & MONITOR_FLAGS
    End Function

    Public Function SetMonitoringFlags() As Boolean
        ' With every box unchecked the Start button is disabled and the flags are reset, so a run
        ' cannot start with nothing to monitor.
        If HLDS_mon.Checked = False And H2DS_mon.Checked = False _
                                    And B2SV_mon.Checked = False _
                                    And F22L_mon.Checked = False Then
            Start_Exec_Btn.Enabled = False
            MONITOR_FLAGS = "0000002"
        Else
            Start_Exec_Btn.Enabled = True
            'Set monitoring flags to server for game server engine monitoring
            If HLDS_mon.Checked Then
                ' Remove then Insert replaces the single character at index 0; for example
                ' "0111002" becomes "1111002".
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(0, 1).Insert(0, "1")
                HLDS_status.Enabled = True
                HLDS_Bot_status.Enabled = True
                HLDS_Max_status.Enabled = True
                HLDS_map.Enabled = True
            End If
            If H2DS_mon.Checked Then
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(1, 1).Insert(1, "1")
                H2DS_status.Enabled = True
                H2DS_Bot_status.Enabled = True
                H2DS_Max_status.Enabled = True
                H2DS_map.Enabled = True
            End If
            If B2SV_mon.Checked Then
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(2, 1).Insert(2, "1")
                B2SV_status.Enabled = True
                B2SV_Bot_status.Enabled = True
                B2SV_Max_status.Enabled = True
                B2SV_map.Enabled = True
            End If
            If F22L_mon.Checked Then
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(3, 1).Insert(3, "1")
                F22L_status.Enabled = True
                F22L_Bot_status.Enabled = True
                F22L_Max_status.Enabled = True
                F22L_map.Enabled = True
            End If
            '--- Disabled game engine monitoring removed checks ---
            If Not HLDS_mon.Checked Then 'Remove checkmark and disable status boxes
                ' Unchecked games are handled after the checked ones, so each position ends as the
                ' current checkbox state; unchecking H2DS with flags "1111002" gives "1011002".
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(0, 1).Insert(0, "0")
                HLDS_status.Enabled = False
                HLDS_Bot_status.Enabled = False
                HLDS_Max_status.Enabled = False
                HLDS_map.Enabled = False
            End If
            If Not H2DS_mon.Checked Then 'Remove checkmark and disable status boxes
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(1, 1).Insert(1, "0")
                H2DS_status.Enabled = False
                H2DS_Bot_status.Enabled = False
                H2DS_Max_status.Enabled = False
                H2DS_map.Enabled = False
            End If
            If Not B2SV_mon.Checked Then 'Remove checkmark and disable status boxes
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(2, 1).Insert(2, "0")
                B2SV_status.Enabled = False
                B2SV_Bot_status.Enabled = False
                B2SV_Max_status.Enabled = False
                B2SV_map.Enabled = False
            End If
            If Not F22L_mon.Checked Then 'Remove checkmark and disable status boxes
                MONITOR_FLAGS = MONITOR_FLAGS.Remove(3, 1).Insert(3, "0")
                F22L_status.Enabled = False
                F22L_Bot_status.Enabled = False
                F22L_Max_status.Enabled = False
                F22L_map.Enabled = False
            End If
        End If
    End Function

    Public Function ShowResults(ByVal rawPHPresults() As String) As Boolean
        ' Reply layout: element 0 is the IP, then four fields per game in the order status, max,
        ' bots, map; HLDS uses 1 to 4, H2DS 5 to 8, B2SV 9 to 12 and F22L 13 to 16, so at least 17
        ' elements are needed.
        Server_IPadress.Text = rawPHPresults(0)
        If HLDS_mon.Checked Then
            HLDS_status.Text = rawPHPresults(1)
            HLDS_Bot_status.Text = rawPHPresults(3)
            HLDS_Max_status.Text = rawPHPresults(2)
            HLDS_map.Text = rawPHPresults(4)
        End If
        If H2DS_mon.Checked Then
            H2DS_status.Text = rawPHPresults(5)
            H2DS_Bot_status.Text = rawPHPresults(7)
            H2DS_Max_status.Text = rawPHPresults(6)
            H2DS_map.Text = rawPHPresults(8)
        End If
        If B2SV_mon.Checked Then
            B2SV_status.Text = rawPHPresults(9)
            B2SV_Bot_status.Text = rawPHPresults(11)
            B2SV_Max_status.Text = rawPHPresults(10)
            B2SV_map.Text = rawPHPresults(12)
        End If
        If F22L_mon.Checked Then
            F22L_status.Text = rawPHPresults(13)
            F22L_Bot_status.Text = rawPHPresults(15)
            F22L_Max_status.Text = rawPHPresults(14)
            F22L_map.Text = rawPHPresults(16)
        End If
        Return True
    End Function

    ''' <summary>
    ''' With devirginize True it reads the registration reply and updates the IP and online-count
    ''' boxes; with False it stores the polling reply in arrayGetResult for the caller to pass to
    ''' ShowResults.
    ''' </summary>
    Public Function GetWebSiteData(ByVal PHP_param As String, _
                                   ByVal devirginize As Boolean) As Boolean
        Dim streamResponse As Stream = Nothing
        Dim getResultsStreamReader As StreamReader = Nothing
        Dim responseGetWebSiteData As WebResponse = Nothing
        arrayGetResult = Nothing
        Try
            Dim requestGetWebSiteData As WebRequest = _
                WebRequest.Create("http://elnorel.example/files/status/" & _
                                  "server_status.php" & PHP_param)
            ' Gives up on the request after 3000 ms and on reading the reply after 3500 ms, so a
            ' stalled server shows up as an exception and then "ERROR" rather than a hang.
            requestGetWebSiteData.Timeout = 3000
            responseGetWebSiteData = requestGetWebSiteData.GetResponse()
            streamResponse = responseGetWebSiteData.GetResponseStream()
            streamResponse.ReadTimeout = 3500
            getResultsStreamReader = New StreamReader(streamResponse)
            If devirginize Then 'this code will run if first time connection attempts
                ' Registration reply is "ip|OK|count"; a rejection is "KO|VERSION" or any other
                ' text, whose second field is shown to the user.
                Dim str() As String = _
                 Split(getResultsStreamReader.ReadToEnd, "|", , CompareMethod.Text)
                getResultsStreamReader.Close()
                getResultsStreamReader.Dispose()
                streamResponse.Close()
                streamResponse.Dispose()
                responseGetWebSiteData.Close()
                ' A reply with fewer than two fields throws here, and the Catch below turns it
                ' into "ERROR" in the IP box.
                If str(1).Trim = "OK" Then
                    Server_IPadress.Text = str(0) 'Get user IP address
                    ' This count later feeds CInt in UberTimer_Tick, so the interval calculation
                    ' depends on it being a whole number.
                    OnlineCount.Text = str(2) 'How many users are currently online
                    Return True
                ElseIf str(0) = "KO" And str(1) = "VERSION" Then
                    MsgBox("You are using old program version, " & _
                           "check the website for newer version!")
                    Return False
                Else
                    MsgBox("FAILED: " & str(1))
                    Return False
                End If
            End If
            If Not devirginize Then
                arrayGetResult = _
                Split(getResultsStreamReader.ReadToEnd, "|", , CompareMethod.Text)
                ' Requires at least 17 fields, the last index ShowResults reads being 16, so a
                ' short reply is skipped rather than shown half-filled.
                If arrayGetResult.Length <= 16 Then 'Checking if array contains all the elements. If not display error.
                    Return False
                End If
            End If
            getResultsStreamReader.Close()
            getResultsStreamReader.Dispose()
            streamResponse.Close()
            streamResponse.Dispose()
            responseGetWebSiteData.Close()
            Return True
        Catch ex As Exception
            ' Executed and the user both see failure through this text, since the function only
            ' returns False.
            Server_IPadress.Text = "ERROR"
            Return False
        Finally
            ' Also closed on a short reply or an error, so no tick keeps its connection open.
            If getResultsStreamReader IsNot Nothing Then getResultsStreamReader.Close()
            If streamResponse IsNot Nothing Then streamResponse.Close()
            If responseGetWebSiteData IsNot Nothing Then responseGetWebSiteData.Close()
        End Try
    End Function

    Private Sub UberTimer_Tick(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
    Handles UberTimer.Tick
        If CheckNetworkAvailability() Then 'Check availability of network
            ' Jitter range grows with the online count n: Next returns a value from -500(n+1) up
            ' to but not including 1500(n+1).
            Dim randomIntervalNummer As Integer = _
                randomNummer.Next(-500 * (CInt(OnlineCount.Text) + 1), 1500 * (CInt(OnlineCount.Text) + 1))
            ' Base is 10 s plus 1 s per online user, rounded to 100 ms; with n=2 the base is 12000
            ' and jitter -1500 to 4499, giving 10500 to 16500 ms.
            Dim finalIntervalNum As Integer = roundIntPico(10000 + (1000 * CInt(OnlineCount.Text)) + randomIntervalNummer)
            TimerSum += finalIntervalNum
            UberTimer.Interval = finalIntervalNum
            ' Toggling Enabled restarts the progress timer so its steps line up with the new
            ' interval.
            ProgBobTimer.Enabled = False
            ProgBobTimer.Enabled = True
            ProgBob.Maximum = finalIntervalNum - 1000
            ProgBob.Value = 0
            ' Fetches while the counter is 0 to 4; at 5 it is set to -1 and then incremented to 0,
            ' so one tick in every six skips the fetch.
            If TimerCounter < 5 Then 'This first-5-checks is used just for quick information update
                If GetWebSiteData(params(), False) Then
                    ShowResults(arrayGetResult)
                End If
            Else
                TimerCounter = -1
                ' Next(1, 100) returns 1 to 99, so the forced collection and its message come on
                ' about one skipped tick in 99.
                Dim randomNummerGC As Byte = randomNummer.Next(1, 100)
                If randomNummerGC = 50 Then
                    GC.Collect()
                    MsgBox("GC.Collected")
                    ProgBob.Maximum = finalIntervalNum - 500
                    ProgBob.Value = 0
                End If
            End If
            TimerCounter += 1
        Else
            ' Without a network it retries once a minute and blanks all rows.
            UberTimer.Interval = 60000
            ProgBob.Maximum = 60000 - 1000
            ProgBob.Value = 0
            ' Twenty-five empty strings, more than the 17 ShowResults reads, so every indexed
            ' field exists.
            Dim nullresults() As String = _
            New String() _
            {"", "", "", "", _
             "", "", "", "", _
             "", "", "", "", _
             "", "", "", "", _
             "", "", "", "", _
             "", "", "", "", _
             ""}
            ShowResults(nullresults)
            ' Set after ShowResults, which would otherwise leave element 0's empty string in the
            ' IP box.
            Server_IPadress.Text = "ERROR"
        End If
    End Sub

    Public Function roundIntPico(ByVal input As Integer) As Integer
        ' The / operator divides as Double and Math.Round rounds halves to even, so 9550 becomes
        ' 9600 and 9650 also becomes 9600.
        Dim retint As Integer = Math.Round(input / 100)
        Return retint * 100
    End Function

#End Region

#Region "Form objects interactions & handling"
    Private Sub ProgBobTimer_Tick(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
    Handles ProgBobTimer.Tick
        ProgBob.PerformStep()
    End Sub

    Private Sub Start_Exec_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
    Handles Start_Exec_Btn.Click
        ' The button's caption is its state: START runs the checks, EXIT closes the application.
        If (Start_Exec_Btn.Text = "EXIT") Then
            Start_Exec_Btn.Enabled = False
            Application.Exit()
        Else
            If (Start_Exec_Btn.Text = "START") Then
                If Executed() Then
                    UberTimer.Start()
                End If
                ' Reached whether or not Executed succeeded, so after a failed start the only
                ' option left is to exit.
                Start_Exec_Btn.Text = "EXIT"
                Start_Exec_Btn.Enabled = True
            End If
        End If
    End Sub

    Private Sub HideToTray(ByVal sender As Object, _
                           ByVal e As System.EventArgs) _
    Handles Hide_Exec.Click
        NotifuckIcon.Visible = True
        ' Setting Minimized also raises Resize, so Window_Minimize hides and trims memory as well.
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
        ReleaseMemory()
    End Sub

    Private Sub RestoreFromTray(ByVal sender As Object, _
                                ByVal e As System.EventArgs) _
    Handles NotifuckIcon.Click
        ' Show comes before restoring the Normal state so the window reappears where it was.
        Me.Show()
        NotifuckIcon.Visible = False
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub AboutBtn_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
    Handles AboutBtn.Click
        ' Records the main window's position in public fields before opening the About dialog;
        ' ShowDialog blocks until that dialog closes.
        xpos = Me.Location.X
        ypos = Me.Location.Y
        About.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each of the four checkbox handlers recomputes all flags from every checkbox, not just the
    ''' one that changed.
    ''' </summary>
    Private Sub HLDS_mon_CheckedChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
    Handles HLDS_mon.CheckedChanged
        SetMonitoringFlags()
    End Sub

    Private Sub H2DS_mon_CheckedChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
    Handles H2DS_mon.CheckedChanged
        SetMonitoringFlags()
    End Sub

    Private Sub B2SV_mon_CheckedChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
    Handles B2SV_mon.CheckedChanged
        SetMonitoringFlags()
    End Sub

    Private Sub F22L_mon_CheckedChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
    Handles F22L_mon.CheckedChanged
        SetMonitoringFlags()
    End Sub
#End Region

End Class
