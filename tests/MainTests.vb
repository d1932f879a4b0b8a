' Runs the program's own form, its Life timer and its adb calls against stubs/adb.exe, which
' must be on PATH; each test gives the stand-in a board folder of its own through CUBIEIO_BOARD.
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Each xUnit test builds a fresh instance, so every test gets its own random temp folder as
    ''' the board and deletes it in Dispose.
    ''' </summary>
    Private ReadOnly board As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New CubieIO.main()

    Public Sub New()
        Directory.CreateDirectory(board)
        ' The getprop answer comes from this props line, which is why the poll test expects
        ' "Device : cubieboard2".
        File.WriteAllText(Path.Combine(board, "props"), "ro.product.device=cubieboard2" & vbLf)
        ' Environment variables are set for the whole process, and adb child processes started
        ' after this line inherit them.
        Environment.SetEnvironmentVariable("CUBIEIO_BOARD", board)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped before disposal so that no tick runs against a disposed form.
        form.Life.Enabled = False
        form.Dispose()
        ' The poll test deletes the board itself, so the folder may already be gone.
        If Directory.Exists(board) Then Directory.Delete(board, True)
    End Sub

    ''' <summary>
    ''' Pumps window messages every 20 ms for up to 15 seconds so that the form's timer and UI
    ''' updates can run on this thread. The condition is checked once more at the end, so a timeout
    ''' fails the test.
    ''' </summary>
    Private Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(15)
        While Not condition() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(condition())
    End Sub

    Private Function Gpio(name As String) As String
        ' Trim removes the line end that a write leaves in these GPIO files.
        Return File.ReadAllText(Path.Combine(board, "sys/class/gpio/gpio212", name)).Trim()
    End Function

    <Fact>
    Public Sub StartShowsBoardWithPinButtonsDisabledAndDisconnectHidden()
        form.Show()
        Assert.NotNull(form.PictureBox1.Image)
        Assert.False(form.btnDisconnect.Visible)
        Dim pins = form.Controls.Cast(Of Control)().Where(Function(c) c.Name.StartsWith("btn_P")).ToList()
        ' The pin buttons are found by their btn_P name prefix, and none is enabled until a poll
        ' succeeds.
        Assert.Equal(67, pins.Count)
        Assert.All(pins, Sub(b) Assert.False(b.Enabled))
    End Sub

    <Fact>
    Public Sub ConnectAndDisconnectSwapWhichIsShown()
        form.Show()
        form.btnConnect.PerformClick()
        Assert.False(form.btnConnect.Visible)
        Assert.True(form.btnDisconnect.Visible)
        form.btnDisconnect.PerformClick()
        Assert.True(form.btnConnect.Visible)
        Assert.False(form.btnDisconnect.Visible)
    End Sub

    <Fact>
    Public Sub PollEnablesNamedPinsWhileTheBoardAnswersAndDisablesThemWhenItIsGone()
        form.Show()
        ' TrimEnd allows for trailing whitespace that adb output can leave on the device name.
        WaitFor(Function() form.txt_Live.Text.TrimEnd() = "Device : cubieboard2")
        Assert.Equal(Color.Green, form.txt_Live.ForeColor)
        For Each b In {form.btn_PI11, form.btn_PB19, form.btn_PB18, form.btn_PH14, form.btn_PH15}
            Assert.True(b.Enabled, b.Name)
        Next
        ' Removing the folder takes the board away from the stub while the form keeps polling.
        Directory.Delete(board, True)
        WaitFor(Function() form.txt_Live.Text = "Device : Not Detected")
        ' adb ends at once without a board, so a write to its input can fail: tick often to meet it.
        form.Life.Interval = 1
        Dim unpluggedUntil = DateTime.Now.AddSeconds(5)
        ' For five seconds the form takes roughly one tick per millisecond with no board, and
        ' afterwards the state must still be Not Detected.
        WaitFor(Function() DateTime.Now > unpluggedUntil)
        Assert.Equal("Device : Not Detected", form.txt_Live.Text)
        Assert.Equal(Color.Red, form.txt_Live.ForeColor)
        Assert.False(form.btn_PI11.Enabled)
        Assert.False(form.btn_PH15.Enabled)
    End Sub

    <Fact>
    Public Sub PinClickExportsOnceThenEachClickFlipsTheValue()
        form.Show()
        WaitFor(Function() form.btn_PI11.Enabled)
        ' The first click both sets the direction to out and writes 1. The button text then names
        ' the next action, OFF.
        form.btn_PI11.PerformClick()
        Assert.Equal("out", Gpio("direction"))
        Assert.Equal("1", Gpio("value"))
        Assert.Equal("PI11 OFF", form.btn_PI11.Text)
        Assert.Equal(Color.LightGreen, form.btn_PI11.BackColor)
        form.btn_PI11.PerformClick()
        Assert.Equal("0", Gpio("value"))
        Assert.Equal("PI11 ON", form.btn_PI11.Text)
        Assert.Equal(Color.WhiteSmoke, form.btn_PI11.BackColor)
    End Sub

    <Fact>
    Public Sub Button4QueriesTheDeviceThenEveryWmtListEntry()
        Dim output As New StringWriter()
        Dim standard = Console.Out
        ' Console output is captured to read the form's "cmd=" echo lines, and Finally restores it
        ' even if the click throws.
        Console.SetOut(output)
        File.WriteAllText(Path.Combine(board, "wmtenv"), "NAME 512" & vbLf & "hwui.patch_mode 7" & vbLf &
                          "hwui.patched_size 800x480" & vbLf & "hwui.render_dirty_regions true" & vbLf)
        Try
            form.Show()
            form.Button4.PerformClick()
        Finally
            Console.SetOut(standard)
        End Try
        Dim text = output.ToString()
        Assert.Contains("cmd= adb.exe shell ""getprop ro.product.device""", text)
        ' In "NAME 888|512", the part before the bar is what the form sends after "wmtenv get",
        ' and 512 is the value from the board file that must appear on its own line.
        For Each entry In {"NAME 888|512", "hwui.patch_mode 2|7", "hwui.patched_size 1600x1000|800x480", "hwui.render_dirty_regions false|true"}
            Dim query = entry.Split("|"c)
            Assert.Contains("cmd= adb.exe shell ""wmtenv get " & query(0) & """", text)
            Assert.Contains(vbLf & query(1) & vbLf, text)
        Next
        ' An answer longer than the pipe holds: adb must not be left blocked while it is awaited.
        File.AppendAllText(Path.Combine(board, "wmtenv"), "serialnum " & New String("7"c, 70000) & vbLf)
        ' Task.Run with a 15-second wait turns a stalled adb into a failed test instead of a hung
        ' one.
        Dim serial = Task.Run(Function() form.ADB_Send_Cmd("shell ""wmtenv get serialnum"""))
        Assert.True(serial.Wait(15000))
        ' The expected length of 70001 is the 70000 sevens plus one line-end character.
        Assert.Equal(70001, serial.Result.Dos_Out.Length)
    End Sub
End Class
