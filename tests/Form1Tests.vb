' Each test starts Form1 as the program does, in trial mode: the serial prompt and the message
' after it are closed unanswered, which is a wrong serial.
Public Class Form1Tests
    ''' <summary>
    ''' Makes a fresh temporary folder holding the three list files and makes it the current
    ''' directory, so Form1 finds them by their bare names; showing the form inside CloseDialogs
    ''' lets the serial prompt close unanswered.
    ''' </summary>
    Private Shared Function StartTrial() As SelleRel.Form1
        Dim dir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())
        System.IO.Directory.CreateDirectory(dir)
        System.IO.File.WriteAllText(System.IO.Path.Combine(dir, "TV.ini"), "[News]" & vbLf & "World=http://tv.example/w" & vbLf & "[Music]" & vbLf & "Hits=http://tv.example/h")
        ' The test that loads this file expects the line starting with a semicolon to give no tree
        ' node.
        System.IO.File.WriteAllText(System.IO.Path.Combine(dir, "Rad.ini"), "Pop=http://radio.example/p" & vbLf & "; note")
        System.IO.File.WriteAllText(System.IO.Path.Combine(dir, "Vid.ini"), "[Trailers]" & vbLf & "New=http://movies.example/n")
        Environment.CurrentDirectory = dir
        Dim form As New SelleRel.Form1
        CloseDialogs(Sub() form.Show())
        Return form
    End Function

    ' Runs the action while a timer closes every form but Form1, as a person closing the dialogs.
    Private Shared Sub CloseDialogs(ByVal action As Action)
        ' Timer ticks only run while messages are pumped, which happens inside the modal dialogs
        ' that the action opens or during DoEvents.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' ToList takes a copy first, because closing a form removes it
                                    ' from OpenForms during the loop.
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not TypeOf f Is SelleRel.Form1 Then f.Close()
                                    Next
                                End Sub
        closer.Start()
        action()
        ' Disposing stops the closer, so forms the test opens later, such as Form2, stay open for
        ' its checks.
        closer.Dispose()
    End Sub

    Private Shared Function Texts(ByVal nodes As TreeNodeCollection) As String
        Return String.Join(",", nodes.Cast(Of TreeNode).Select(Function(n) n.Text & "=" & n.Tag & "(" & Texts(n.Nodes) & ")"))
    End Function

    <Fact>
    Public Sub StartsInTrialMode()
        Dim form As SelleRel.Form1 = StartTrial()
        Assert.Equal("Trial", form.Tag)
        Assert.False(form.ToolStripButton2.Enabled Or form.ToolStripButton3.Enabled Or form.ToolStripButton6.Enabled Or form.ToolStripButton7.Enabled)
        Assert.True(form.ToolStripButton1.Enabled And form.ToolStripButton5.Enabled)
        Assert.True(form.Timer2.Enabled)
        ' An interval of 900000 ms is fifteen minutes of trial play.
        Assert.Equal(900000, form.Timer2.Interval)
        Assert.Equal("News=(World=http://tv.example/w()),Music=(Hits=http://tv.example/h())", Texts(form.TreeView1.Nodes))
        form.Close()
    End Sub

    <Fact>
    Public Sub ListButtonsLoadTheirFiles()
        Dim form As SelleRel.Form1 = StartTrial()
        ' The full version enables these buttons; the trial check itself is not passed.
        form.ToolStripButton2.Enabled = True
        form.ToolStripButton3.Enabled = True
        form.ToolStripButton2.PerformClick()
        Assert.Equal("Pop=http://radio.example/p()", Texts(form.TreeView1.Nodes))
        form.ToolStripButton3.PerformClick()
        Assert.Equal("Trailers=(New=http://movies.example/n())", Texts(form.TreeView1.Nodes))
        ' With TV.ini gone, the first button's click is expected to leave the previous Trailers
        ' tree in place.
        System.IO.File.Delete("TV.ini")
        form.ToolStripButton1.PerformClick()
        Assert.Equal("Trailers=(New=http://movies.example/n())", Texts(form.TreeView1.Nodes))
        form.Close()
    End Sub

    <Fact>
    Public Sub ChoosingAChannelPlaysIt()
        Dim form As SelleRel.Form1 = StartTrial()
        form.TreeView1.SelectedNode = form.TreeView1.Nodes(0).Nodes(0)
        Assert.Equal("http://tv.example/w", form.AxWindowsMediaPlayer1.URL)
        ' Selecting a section node, which has no tag, is expected to keep the URL of the last
        ' channel.
        form.TreeView1.SelectedNode = form.TreeView1.Nodes(1)
        Assert.Equal("http://tv.example/w", form.AxWindowsMediaPlayer1.URL)
        form.Close()
    End Sub

    <Fact>
    Public Sub UpdateAndExtrasOpenForm2()
        Dim form As SelleRel.Form1 = StartTrial()
        form.ToolStripButton5.PerformClick()
        ' Single() fails unless exactly one Form2 is open, so the button must open it without a
        ' modal wait.
        Dim update As SelleRel.Form2 = Application.OpenForms.OfType(Of SelleRel.Form2).Single()
        Assert.Equal("Update - Trial", update.Text)
        Assert.Equal("Trial", update.Tag)
        form.ToolStripButton7.Enabled = True
        form.ToolStripButton7.PerformClick()
        Assert.Equal("Extras", Application.OpenForms.OfType(Of SelleRel.Form2).Single().Text)
        Application.OpenForms.OfType(Of SelleRel.Form2).Single().Close()
        form.Close()
    End Sub

    <Fact>
    Public Sub TrialEndClosesTheForm()
        Dim form As SelleRel.Form1 = StartTrial()
        Dim disabled As Boolean = False
        ' Records whether the form was ever disabled, because once it is disposed its state can no
        ' longer be checked.
        AddHandler form.EnabledChanged, Sub() disabled = disabled Or Not form.Enabled
        form.AxWindowsMediaPlayer1.URL = "http://tv.example/w"
        ' Setting the interval to 1 ms makes the trial end fire almost at once instead of after
        ' fifteen minutes.
        form.Timer2.Interval = 1
        CloseDialogs(Sub()
                         ' The ten-second limit ends the wait if the form never closes, so a
                         ' failure cannot hang the test run.
                         Dim deadline As Date = Now.AddSeconds(10)
                         Do Until form.IsDisposed Or Now > deadline
                             Application.DoEvents()
                         Loop
                     End Sub)
        Assert.True(form.IsDisposed)
        Assert.True(disabled)
        Assert.Equal("", form.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub ResizeKeepsTreeAndPlayerAboveTheLinkBar()
        Dim form As SelleRel.Form1 = StartTrial()
        form.Size = New System.Drawing.Size(900, 700)
        Assert.Equal(form.FlowLayoutPanel1.Top - 68, form.TreeView1.Height)
        Assert.Equal(form.FlowLayoutPanel1.Top - 68, form.AxWindowsMediaPlayer1.Height)
        ' At a width of 900, a tree 200 wide leaves the player 900 − 200 − 36 = 664 wide.
        Assert.Equal(900 - form.TreeView1.Width - 36, form.AxWindowsMediaPlayer1.Width)
        form.Close()
    End Sub
End Class
