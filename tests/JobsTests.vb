' The jobs, through the program's own forms, with the stand-ins of stubs/ that stubs/run starts:
' the board on BOARD_PORT, recording in BOARD_RECORD what it receives, and the helpers saying
' in STUBS_LOG what they were asked to show.
Public Class JobsTests

    ''' <summary>
    ''' Read once for the whole class; every test expects this name in the list.
    ''' </summary>
    Private Shared ReadOnly BoardPort As String = Environment.GetEnvironmentVariable("BOARD_PORT")
    ''' <summary>
    ''' These are the same default form instances that DMCom reaches through Binary_dialog,
    ''' Dialog_graph and TroubleShooting.
    ''' </summary>
    Private Shared ReadOnly Forms As DMComTool.My.MyProject.MyForms = DMComTool.My.MyProject.Forms

    ' What the file gains from the length given, once it holds the text asked for or five seconds have passed.
    Private Shared Function Added(path As String, from As Integer, expected As String) As String
        ' If the text never shows up, whatever did arrive is returned so the assertion reports it.
        Dim text As String = ""
        ' Fifty rounds of 100 ms give the five seconds.
        For i = 1 To 50
            ' DoEvents lets the open forms handle their messages while the test waits.
            Application.DoEvents()
            ' This throws if the file has shrunk below from.
            text = IO.File.ReadAllText(path).Substring(from)
            If text.Contains(expected) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return text
    End Function

    Private Shared Function Connected() As DMComTool.DMCom
        Forms.DMCom.Show()
        ' Selecting the item sets the Text that the connect handler reads; a name missing from the
        ' list leaves it empty.
        Forms.DMCom.ComboBoxPorts.SelectedItem = BoardPort
        Forms.DMCom.ButtonConnect.PerformClick()
        Return Forms.DMCom
    End Function

    <Fact>
    Public Sub StartShowsThePortsAndOpensEachWindow()
        Dim app = DMComTool.My.MyProject.Application
        Dim failure As Exception = Nothing
        Dim binaryShown = False
        ' Two timers are needed because app.Run, and later ShowDialog, block the test.
        Dim started As New Timer With {.Interval = 200}
        Dim binaryOpen As New Timer With {.Interval = 200}
        ' This ticks inside the modal loop of ShowDialog, the only moment the dialog can be
        ' checked.
        AddHandler binaryOpen.Tick, Sub()
                                        binaryOpen.Stop()
                                        ' Modal is true only for a form shown by ShowDialog.
                                        binaryShown = Forms.Binary_dialog.Visible AndAlso Forms.Binary_dialog.Modal
                                        ' Cancelling ends ShowDialog, so PerformClick at the
                                        ' caller returns.
                                        Forms.Binary_dialog.Cancel_Button.PerformClick()
                                    End Sub
        AddHandler started.Tick, Sub()
                                     started.Stop()
                                     ' Single throws unless exactly one main window is open.
                                     Dim main = Application.OpenForms.OfType(Of DMComTool.DMCom)().Single()
                                     Try
                                         Assert.Contains(BoardPort, main.ComboBoxPorts.Items.Cast(Of String)())
                                         binaryOpen.Start()
                                         main.ButtonBinary.PerformClick()
                                         Assert.True(binaryShown)
                                         main.ButtonGraph.PerformClick()
                                         Assert.True(Forms.Dialog_graph.Visible)
                                         main.ButtonTroubleShooting.PerformClick()
                                         Assert.True(Forms.TroubleShooting.Visible)
                                     Catch ex As Exception
                                         ' An exception thrown in a Tick handler would reach the
                                         ' message loop, so it is kept and rethrown after Run
                                         ' returns.
                                         failure = ex
                                     End Try
                                     ' Closing the main window ends app.Run.
                                     main.Close()
                                 End Sub
        started.Start()
        app.Run(New String() {})
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub ConnectOpensTheChosenPortAndTellsWhyOthersFail()
        Dim main = Connected()
        Assert.True(main.SerialPort1.IsOpen)
        Assert.Equal(BoardPort, main.SerialPort1.PortName)

        ' With no selection the text is empty, which takes the first branch of the handler.
        main.ComboBoxPorts.SelectedIndex = -1
        main.ButtonConnect.PerformClick()
        Assert.Equal("Choose a serial port first", main.LabelStatus.Text)

        ' A port that was listed, then unplugged.
        main.ComboBoxPorts.SelectedIndex = main.ComboBoxPorts.Items.Add("/dev/ttyUSBgone")
        main.ButtonConnect.PerformClick()
        ' The board port was closed before the failed open, so nothing stays open.
        Assert.False(main.SerialPort1.IsOpen)
        Assert.StartsWith("Cannot open /dev/ttyUSBgone: ", main.LabelStatus.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub SendWritesTheTickedFieldsInOrderOnlyToAnOpenPort()
        Dim main = Connected()
        Dim binary = Forms.Binary_dialog
        binary.Show()
        ' With snd2 and snd5 cleared, 0x22 and 0x55 are skipped, so seven of the nine values are
        ' expected, each as a space, two lowercase hex digits and a newline.
        Dim values = {&H0, &H22, &H7F, &H80, &H55, &HA0, &HC3, &HE1, &HFF}
        Dim fields = {binary.bin01, binary.bin02, binary.bin03, binary.bin04, binary.bin05, binary.bin06, binary.bin07, binary.bin08, binary.bin09}
        For i = 0 To 8
            fields(i).Value = values(i)
        Next
        binary.snd2.Checked = False
        binary.snd5.Checked = False
        Dim record = Environment.GetEnvironmentVariable("BOARD_RECORD")
        Dim before = IO.File.ReadAllText(record).Length
        binary.Button_send_scr1.PerformClick()
        Dim expected = " 00" & vbLf & " 7f" & vbLf & " 80" & vbLf & " a0" & vbLf & " c3" & vbLf & " e1" & vbLf & " ff" & vbLf
        Assert.Equal(expected, Added(record, before, expected))

        ' Once the port is closed, a second send must add nothing; after the half-second wait the
        ' record must still equal the first output.
        main.SerialPort1.Close()
        binary.Button_send_scr1.PerformClick()
        Threading.Thread.Sleep(500)
        Assert.Equal(expected, IO.File.ReadAllText(record).Substring(before))
        binary.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub TroubleShootingShowsThePathsListsThePortsAndStartsTheHelpers()
        Dim trouble = Forms.TroubleShooting
        trouble.Show()
        Assert.Equal("Executable directory: " + Application.StartupPath, trouble.LabelPathInstalled.Text)
        Assert.Equal("User directory: " + Forms.DMCom.LocalPath, trouble.LabelLocalPath.Text)

        trouble.ButtonUpdatePortsList.PerformClick()
        ' A second click must replace the list, not append to it, so the board port appears
        ' exactly once.
        trouble.ButtonUpdatePortsList.PerformClick()
        Assert.Single(trouble.TextBoxPortsList.Lines, BoardPort)

        Dim log = Environment.GetEnvironmentVariable("STUBS_LOG")
        ' Appending nothing creates the log if it is missing, so ReadAllText does not throw.
        IO.File.AppendAllText(log, "")
        Dim before = IO.File.ReadAllText(log).Length
        Dim opened = "devmgmt.msc: Device manager opened"
        trouble.ButtonDevManager.PerformClick()
        Assert.Contains(opened, Added(log, before, opened))
        ' Both checks read from the same starting length, so the order of the log lines does not
        ' matter.
        Dim folder = "explorer.exe: " + Application.StartupPath + "/USB_driver"
        trouble.ButtonDriverInstall.PerformClick()
        Assert.Contains(folder, Added(log, before, folder))
        trouble.Close()
    End Sub

    <Fact>
    Public Sub GraphShowsNonModalAndAnnulerClosesIt()
        Forms.DMCom.Show()
        Forms.DMCom.ButtonGraph.PerformClick()
        Dim graph = Forms.Dialog_graph
        Assert.True(graph.Visible)
        ' Show leaves Modal false.
        Assert.False(graph.Modal)
        graph.Cancel_Button.PerformClick()
        ' Closing a form opened with Show disposes it.
        Assert.True(graph.IsDisposed)
        Forms.DMCom.Close()
    End Sub
End Class
