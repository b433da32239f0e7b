''' <summary>
''' An about dialog that shows the program version and unique ID read from ServerProbe, and hides
''' ServerProbe while it is open. It shows ServerProbe again when the dialog closes. Once the dialog
''' has been shown, moving it moves ServerProbe to the same screen position. Clicking the logo
''' cycles through six images.
''' </summary>
Public Class About
    ''' <summary>
    ''' Set only after Shown has run and cleared on close, so Move events raised before the form is
    ''' displayed do not reposition ServerProbe.
    ''' </summary>
    Private reallyLoaded As Boolean
    ''' <summary>
    ''' Click count within the current image cycle, from 0 to 6; it starts at 0, so the first click
    ''' gives 1.
    ''' </summary>
    Private picnum As Int16

    Private Sub About_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LogoPictureBox.Image = My.Resources.about
        LabelVersion.Text = ServerProbe.PROGRAM_VERSION
        LabelUID.Text = ServerProbe.UNIQUE_ID
        ServerProbe.Visible = False
        reallyLoaded = True
    End Sub

    Private Sub AboutForm_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If reallyLoaded Then
            ' For example, dragging the dialog to (200,150) stores 200 and 150 in ServerProbe's
            ' fields and places ServerProbe at (200,150).
            ServerProbe.xpos = Me.Location.X
            ServerProbe.ypos = Me.Location.Y
            ServerProbe.Location = New System.Drawing.Point(ServerProbe.xpos, ServerProbe.ypos)
        End If
    End Sub

    Private Sub About_Close(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        reallyLoaded = False
        ' This runs however the form is closed, so ServerProbe reappears even when the OK button
        ' is not used.
        ServerProbe.Visible = True
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ServerProbe.Visible = True
        Me.Close()
        GC.Collect()
    End Sub

    Private Sub WebsiteLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebsiteLink.LinkClicked
        Me.Close()
        Process.Start("http://probe-site.example/")
    End Sub

    Private Sub LogoPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click
        ' Each click raises the count by one, and exactly one of the checks below matches any
        ' value from 1 to 6.
        picnum = picnum + 1
        If picnum = 1 Then
            LogoPictureBox.Image = My.Resources.about
        End If
        If picnum = 2 Then
            LogoPictureBox.Image = My.Resources.about2
        End If
        If picnum = 3 Then
            LogoPictureBox.Image = My.Resources.about3
        End If
        If picnum = 4 Then
            LogoPictureBox.Image = My.Resources.about4
        End If
        If picnum = 5 Then
            LogoPictureBox.Image = My.Resources.about5
        End If
        If picnum = 6 Then
            LogoPictureBox.Image = My.Resources.about6
            ' After the sixth picture the count starts over, so the next click shows the first one.
            picnum = 0
        End If
    End Sub

End Class
