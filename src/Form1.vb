''' <summary>
''' Main window that lists channels from text files in a tree and plays the selected one in an
''' embedded media player. On load, it checks a stored serial against a fixed value and records
''' "Trial" or "Full" in the form's Tag. The update window reads that Tag. In trial mode, some
''' toolbar buttons are turned off and a timer closes the form after fifteen minutes. Toolbar
''' buttons call FillTree with different list files. Selecting a tree node hands the node's Tag to
''' the player as its URL.
''' </summary>
Public Class Form1
    Dim curver As String = ""

    Public n As Integer
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim SerialNo, sn, sn2 As String
        sn = "SERIAL_NUMBER_PLACEHOLDER"
        sn2 = ""

        Me.Tag = "Trial"

        SerialNo = ""
        Try
            ' GetSetting returns "" when nothing has been saved yet, so a first run stays in
            ' Trial.
            sn2 = GetSetting("TVONPC", "Settings", "sn", "")
            If sn2 = sn Then Me.Tag = "Full"

            TreeView1.Nodes.Clear()
            ' Loads the default TV.ini list by running that button's own handler, so the tree
            ' starts filled.
            ToolStripButton1.PerformClick()
            If Me.Tag = "Trial" Then
                ' Cancelling the prompt returns "", which never matches, so it goes to the
                ' restricted branch.
                SerialNo = InputBox("This is a trial version of SelleRel" & vbCr & "It will work for 15 mins" & vbCr & vbCr & "You can activate the full version by entering a valid serial number in the box below.", "Trial", "")
                If SerialNo = sn Then
                    SaveSetting("TVONPC", "Settings", "sn", SerialNo)
                    Me.Tag = "Full"
                Else
                    MsgBox("Sorry you have entered an invalid serial number." & vbCr & vbCr & "It is possible however that when you copied the serial" & vbCr & "number you copied a space or something before or after the" & vbCr & "password this would definatley make it fail to register.")
                    ToolStripButton2.Enabled = False
                    ToolStripButton3.Enabled = False
                    ToolStripButton6.Enabled = False
                    ToolStripButton7.Enabled = False
                    ' 900000 ms is 15 minutes. Timer2_Tick then closes the form once.
                    Timer2.Interval = 900000
                    Timer2.Enabled = True
                    Timer2.Start()
                End If
            End If
            Dim mylink As String = "http://www.channelhub.example/ad.htm"
            ' Each label becomes one link covering its whole text, with the URL as LinkData. The
            ' LinkClicked handlers below open that URL.
            LinkLabel1.Links.Add(0, LinkLabel1.Text.Length, mylink)
            LinkLabel2.Links.Add(0, LinkLabel2.Text.Length, mylink)
            LinkLabel3.Links.Add(0, LinkLabel3.Text.Length, mylink)
            LinkLabel4.Links.Add(0, LinkLabel4.Text.Length, mylink)
            LinkLabel5.Links.Add(0, LinkLabel5.Text.Length, mylink)
            LinkLabel6.Links.Add(0, LinkLabel6.Text.Length, mylink)
            LinkLabel7.Links.Add(0, LinkLabel7.Text.Length, mylink)

        Catch ex As Exception
            MsgBox("Error: " & ex.Message & vbCr)
        End Try


    End Sub
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Tree and player heights follow the bottom panel, keeping a 68-pixel margin above it.
        TreeView1.Height = FlowLayoutPanel1.Top - 68
        AxWindowsMediaPlayer1.Height = FlowLayoutPanel1.Top - 68

        ' The player fills the width beside the tree. For example, an 800-wide form with a
        ' 200-wide tree gives 800 - 200 - 36 = 564.
        AxWindowsMediaPlayer1.Width = Me.Width - TreeView1.Width - 36
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If My.Computer.FileSystem.FileExists("TV.ini") Then
            FillTree("TV.ini")
        End If
    End Sub

    Private Sub FillTree(ByVal file As String)
        ' Replaces the tree with the list: each [Section] line becomes a node without a Tag, each
        ' Name=URL line a channel under the last section, with its URL as Tag.
        Dim section As System.Windows.Forms.TreeNode = Nothing
        Dim node As System.Windows.Forms.TreeNode
        Dim i As Integer
        TreeView1.Nodes.Clear()
        ' Lines are trimmed first, so indented entries and trailing spaces still parse.
        For Each line As String In System.IO.File.ReadAllLines(file)
            line = line.Trim()
            ' IndexOf finds the first "=", so a URL that itself contains "=" stays whole. For
            ' example, "Alpha=stream?id=1" gives the name "Alpha" and the Tag "stream?id=1".
            i = line.IndexOf("=")
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                section = TreeView1.Nodes.Add(line.Substring(1, line.Length - 2))
            ElseIf i > 0 Then
                If section Is Nothing Then
                    node = TreeView1.Nodes.Add(line.Substring(0, i))
                Else
                    node = section.Nodes.Add(line.Substring(0, i))
                End If
                node.Tag = line.Substring(i + 1)
            End If
        Next
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If My.Computer.FileSystem.FileExists("Rad.ini") Then
            FillTree("Rad.ini")
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If My.Computer.FileSystem.FileExists("Vid.ini") Then
            FillTree("Vid.ini")
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' An open instance is closed first, so the new Text and Tag apply to a freshly shown
        ' window.
        If Form2.Visible Then Form2.Close()
        ' Passes the licence state on, so the update window can act on Trial or Full.
        Form2.Tag = Me.Tag
        If Me.Tag = "Trial" Then
            Form2.Text = "Update - Trial"
            Form2.Show()
        Else
            Form2.Text = "Update"
            Form2.Show()
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        System.Diagnostics.Process.Start("http://www.channelhub.example/live/")

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' The timer stops first so the message box and close happen only once.
        Timer2.Stop()
        Me.Enabled = False
        ' Clearing the URL stops playback while the message is shown.
        AxWindowsMediaPlayer1.URL = ""
        MsgBox("Your 15 mins trial has ended, You can re-run the program for another 15 mins or" & vbCr & "Activate the program by re-running the program and entering a valid serial number when prompted.")
        ' Mono ignores Close on a disabled form.
        Me.Enabled = True
        Me.Close()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If Form2.Visible Then Form2.Close()
        Form2.Text = "Extras"
        Form2.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://www.playerhome.example/Affiliates.htm")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' LinkData holds the URL set during Form1_Load. Process.Start opens it with the system's
        ' default handler.
        Process.Start(e.Link.LinkData)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start(e.Link.LinkData)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start(e.Link.LinkData)

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start(e.Link.LinkData)

    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start(e.Link.LinkData)

    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start(e.Link.LinkData)

    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Process.Start(e.Link.LinkData)

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim url As String
        ' Section nodes have no Tag. Converting Nothing to a String and comparing it with ""
        ' counts as equal in VB, so choosing a section plays nothing.
        url = TreeView1.SelectedNode.Tag
        If url <> "" Then
            Try
                ' Setting the URL makes the player load and start the stream. Errors from a bad
                ' URL are shown rather than thrown.
                AxWindowsMediaPlayer1.URL = url
            Catch ex As Exception
                MsgBox("Error: " & ex.Message)
            End Try
        End If
    End Sub
End Class
