Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the standard output and error text of one adb command. Life_Tick and Button4_Click read only Dos_Out.
    ''' </summary>
    Structure Dos_Results
        ''' <summary>
        ''' ADB_Send_Cmd builds this text one character at a time from standard output. It stops at
        ''' end of stream or at the first character whose code is above 255, so the text may be
        ''' shorter than what adb wrote. Life_Tick shows this text as it is and treats any non-empty
        ''' value as a detected board.
        ''' </summary>
        Public Dos_Out As String
        ''' <summary>
        ''' This field is filled the same way, after standard output has been read to its end. None
        ''' of the code shown here makes a decision based on it.
        ''' </summary>
        Public Dos_Err As String
    End Structure
    '------------------------------------------------------------------------------------------------------------------
    Dim PI As Object
    ''' <summary>
    ''' PI, PD, PE, PB, PH and PG are declared As Object, so each sum such as PI + 11 is resolved at
    ''' run time. With PI = 201 it gives 212, which is then stored in the Integer field idIO.
    ''' </summary>
    Dim PD As Object
    ''' <summary>
    ''' PE is the base for the PE4 to PE11 pins. With PE = 119, PE4 is 123 and PE11 is 130.
    ''' </summary>
    Dim PE As Object
    ''' <summary>
    ''' PB is the base for PB10, PB11, PB13, PB18 and PB19. With PB = 24, PB18 is 42 and PB19 is 43.
    ''' </summary>
    Dim PB As Object
    ''' <summary>
    ''' PH is the base for PH14 and PH15. With PH = 167, these give 181 and 182.
    ''' </summary>
    Dim PH As Object
    ''' <summary>
    ''' PG is the base for PG0 to PG11. With PG = 149, these run from 149 to 160.
    ''' </summary>
    Dim PG As Object
    '------------------------------------------------------------------------------------------------------------------
    Class PIN
        ''' <summary>
        ''' This is the number that InitIO and SetIO put into the sysfs paths. It is always a port
        ''' base plus an index, for example PD25 = 85 + 25 = 110, which gives
        ''' /sys/class/gpio/gpio110.
        ''' </summary>
        Public idIO As Integer
        ''' <summary>
        ''' The pin's label. PinFunction and Life_Tick prefix it with "btn_" to find the button.
        ''' Slots where it is left empty are skipped by both of Life_Tick's loops.
        ''' </summary>
        Public idIOText As String
        ''' <summary>
        ''' InitIO writes this text, inside single quotes, into the pin's direction file. It is not
        ''' checked here, so any text set in main_Load is sent as it is.
        ''' </summary>
        Public IOType As String
        ''' <summary>
        ''' The last value written, or about to be written, to the pin: 0 or 1. Only PinFunction
        ''' flips it. It stays unchanged when the board is lost, so the button text still shows the
        ''' previous state.
        ''' </summary>
        Public IOVal As Integer
        ''' <summary>
        ''' This is 1 once export and direction have been sent since the board was last detected,
        ''' and 0 otherwise. PinFunction sets it to 1 and Life_Tick clears it.
        ''' </summary>
        Public IOInit As Integer
    End Class
    '------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------
    Private Sub main_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '------------------------------------------------------------------------------------------------------------------
        adbProcess = New Process
        ' One Process object is shared by InitIO and SetIO. Each call changes only Arguments and
        ' then starts adb again, so its start settings must be fixed here, once.
        adbProcess.StartInfo.FileName = "adb.exe"
        ' Redirecting standard input or output requires UseShellExecute = False, otherwise
        ' Process.Start throws InvalidOperationException.
        adbProcess.StartInfo.UseShellExecute = False
        ' Standard input is redirected, so adb does not read from a console.
        adbProcess.StartInfo.RedirectStandardInput = True
        ' Standard output goes to a pipe instead of a console window.
        adbProcess.StartInfo.RedirectStandardOutput = True
        ' Without this, every adb call in InitIO, SetIO and the device poll would open a console
        ' window.
        adbProcess.StartInfo.CreateNoWindow = True
        ' Zero means the pin buttons are treated as disabled, so the first tick that detects a
        ' device runs the enable loop once.
        lockLife = 0
        '------------------------------------------------------------------------------------------------------------------
        PI = 201 '(pi)
        ' PD0 to PD27 are built on this base, so PD0 is 85 and PD27 is 112.
        PD = 85 '(pd)
        ' Added to 4 through 11 for the PE pins.
        PE = 119 '(pe)
        ' Added to 0 through 11 for the PG pins.
        PG = 149 '(pg)
        ' Used for the five PB slots, including 64 to 66, which have no label.
        PB = 24 '(pb)
        ' Used only for slots 10 and 11.
        PH = 167 '(ph)
        '------------------------------------------------------------------------------------------------------------------
        ReDim Pins(100)
        ' Every slot gets an object, even an unused one, because Life_Tick reads idIOText from all
        ' 101 slots. An empty slot would make that read fail.
        For i = 0 To 100 'pins
            Pins(i) = New PIN
            ' A start value of 0 means the first PinFunction call flips it to 1 and writes 1.
            Pins(i).IOVal = 0
            ' A start value of 0 means the first click on each pin sends export and direction
            ' before the value.
            Pins(i).IOInit = 0
        Next

        ' n is the slot number. For example, slot 60 is PI11, and btn_PI11_Click calls
        ' PinFunction(60), so a slot can only be changed together with its handler.
        Dim n As Integer
        '------------------------------------------------------------------------------------------------------------------
        n = 60 'HIGH
        ' idIO is the number written to /sys/class/gpio/export and used in the gpioN path. Here it
        ' is 201 + 11 = 212, giving /sys/class/gpio/gpio212.
        Pins(n).idIO = PI + 11
        ' This must be exactly the label in the button's name, so btn_PI11 is found here.
        Pins(n).idIOText = "PI11"
        ' InitIO writes IOType to the pin's direction file. In the Linux sysfs GPIO interface,
        ' "high" makes the pin an output that starts driven high.
        Pins(n).IOType = "high"
        ' Slot numbers do not follow pin order. PI13 is in slot 61 and PI10 is in slot 62, and the
        ' click handlers follow this layout.
        n = 61 'HIGH
        Pins(n).idIO = PI + 13
        Pins(n).idIOText = "PI13"
        Pins(n).IOType = "high"
        n = 62 'HIGH
        Pins(n).idIO = PI + 10
        Pins(n).idIOText = "PI10"
        Pins(n).IOType = "high"
        n = 63 'HIGH
        Pins(n).idIO = PI + 12
        Pins(n).idIOText = "PI12"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 53 'HIGH
        ' PD25 = 85 + 25 = 110. btn_PD25_Click passes slot 53.
        Pins(n).idIO = PD + 25
        Pins(n).idIOText = "PD25"
        Pins(n).IOType = "high"
        n = 55 'HIGH
        Pins(n).idIO = PD + 26
        Pins(n).idIOText = "PD26"
        Pins(n).IOType = "high"
        n = 57 'HIGH
        Pins(n).idIO = PD + 23
        Pins(n).idIOText = "PD23"
        Pins(n).IOType = "high"
        n = 59 'HIGH
        Pins(n).idIO = PD + 21
        Pins(n).idIOText = "PD21"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 45 'HIGH
        Pins(n).idIO = PD + 19
        Pins(n).idIOText = "PD19"
        Pins(n).IOType = "high"
        n = 47 'HIGH
        Pins(n).idIO = PD + 17
        Pins(n).idIOText = "PD17"
        Pins(n).IOType = "high"
        n = 50 'HIGH
        Pins(n).idIO = PD + 14
        Pins(n).idIOText = "PD14"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 36 'HIGH
        Pins(n).idIO = PD + 12
        Pins(n).idIOText = "PD12"
        Pins(n).IOType = "high"
        n = 38 'HIGH
        Pins(n).idIO = PD + 10
        Pins(n).idIOText = "PD10"
        Pins(n).IOType = "high"
        n = 40 'HIGH
        Pins(n).idIO = PD + 8
        Pins(n).idIOText = "PD8"
        Pins(n).IOType = "high"
        n = 41 'HIGH
        Pins(n).idIO = PD + 7
        Pins(n).idIOText = "PD7"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 43 'HIGH
        Pins(n).idIO = PD + 5
        Pins(n).idIOText = "PD5"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 29 'HIGH
        Pins(n).idIO = PD + 3
        Pins(n).idIOText = "PD3"
        Pins(n).IOType = "high"
        n = 31 'HIGH
        Pins(n).idIO = PD + 1
        Pins(n).idIOText = "PD1"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 54 'HIGH
        Pins(n).idIO = PD + 24
        Pins(n).idIOText = "PD24"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 56 'HIGH
        Pins(n).idIO = PD + 27
        Pins(n).idIOText = "PD27"
        Pins(n).IOType = "high"
        n = 58 'HIGH
        Pins(n).idIO = PD + 22
        Pins(n).idIOText = "PD22"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 44 'HIGH
        Pins(n).idIO = PD + 20
        Pins(n).idIOText = "PD20"
        Pins(n).IOType = "high"
        n = 46 'HIGH
        Pins(n).idIO = PD + 18
        Pins(n).idIOText = "PD18"
        Pins(n).IOType = "high"
        n = 48 'HIGH
        Pins(n).idIO = PD + 16
        Pins(n).idIOText = "PD16"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 49 'HIGH
        Pins(n).idIO = PD + 15
        Pins(n).idIOText = "PD15"
        Pins(n).IOType = "high"
        n = 51 'HIGH
        Pins(n).idIO = PD + 13
        Pins(n).idIOText = "PD13"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 37 'HIGH
        Pins(n).idIO = PD + 11
        Pins(n).idIOText = "PD11"
        Pins(n).IOType = "high"
        n = 39 'HIGH
        Pins(n).idIO = PD + 9
        Pins(n).idIOText = "PD9"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 42 'HIGH
        Pins(n).idIO = PD + 6
        Pins(n).idIOText = "PD6"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 28 'HIGH
        Pins(n).idIO = PD + 4
        Pins(n).idIOText = "PD4"
        Pins(n).IOType = "high"
        n = 30 'HIGH
        Pins(n).idIO = PD + 2
        Pins(n).idIOText = "PD2"
        Pins(n).IOType = "high"
        n = 32 'HIGH
        ' Adding 0 gives the PD base itself, 85.
        Pins(n).idIO = PD + 0
        Pins(n).idIOText = "PD0"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------------------------------
        n = 34 'HIGH
        ' PE10 = 119 + 10 = 129.
        Pins(n).idIO = PE + 10
        Pins(n).idIOText = "PE10"
        Pins(n).IOType = "high"
        n = 33 'HIGH
        Pins(n).idIO = PE + 11
        Pins(n).idIOText = "PE11"
        Pins(n).IOType = "high"
        n = 35 'HIGH
        Pins(n).idIO = PE + 9
        Pins(n).idIOText = "PE9"
        Pins(n).IOType = "high"
        n = 20 'HIGH
        Pins(n).idIO = PE + 8
        Pins(n).idIOText = "PE8"
        Pins(n).IOType = "high"
        n = 21 'HIGH
        Pins(n).idIO = PE + 7
        Pins(n).idIOText = "PE7"
        Pins(n).IOType = "high"
        n = 22 'HIGH
        Pins(n).idIO = PE + 6
        Pins(n).idIOText = "PE6"
        Pins(n).IOType = "high"
        n = 23 'HIGH
        Pins(n).idIO = PE + 5
        Pins(n).idIOText = "PE5"
        Pins(n).IOType = "high"
        n = 24 'HIGH
        Pins(n).idIO = PE + 4
        Pins(n).idIOText = "PE4"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 25 'HIGH
        ' PI9 = 201 + 9 = 210, in slot 25.
        Pins(n).idIO = PI + 9
        Pins(n).idIOText = "PI9"
        Pins(n).IOType = "high"
        n = 26 'HIGH
        Pins(n).idIO = PI + 8
        Pins(n).idIOText = "PI8"
        Pins(n).IOType = "high"
        n = 27 'HIGH
        Pins(n).idIO = PI + 7
        Pins(n).idIOText = "PI7"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 12 'HIGH
        Pins(n).idIO = PI + 6
        Pins(n).idIOText = "PI6"
        Pins(n).IOType = "high"
        n = 13 'HIGH
        Pins(n).idIO = PI + 5
        Pins(n).idIOText = "PI5"
        Pins(n).IOType = "high"
        n = 14 'HIGH
        Pins(n).idIO = PI + 4
        Pins(n).idIOText = "PI4"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 15 'HIGH
        ' PG11 = 149 + 11 = 160, the highest PG number set up here.
        Pins(n).idIO = PG + 11
        Pins(n).idIOText = "PG11"
        Pins(n).IOType = "high"
        n = 16 'HIGH
        Pins(n).idIO = PG + 10
        Pins(n).idIOText = "PG10"
        Pins(n).IOType = "high"
        n = 17 'HIGH
        Pins(n).idIO = PG + 9
        Pins(n).idIOText = "PG9"
        Pins(n).IOType = "high"
        n = 18 'HIGH
        Pins(n).idIO = PG + 8
        Pins(n).idIOText = "PG8"
        Pins(n).IOType = "high"
        n = 19 'HIGH
        Pins(n).idIO = PG + 7
        Pins(n).idIOText = "PG7"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 4 'HIGH
        Pins(n).idIO = PG + 6
        Pins(n).idIOText = "PG6"
        Pins(n).IOType = "high"
        n = 5 'HIGH
        Pins(n).idIO = PG + 5
        Pins(n).idIOText = "PG5"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 6 'HIGH
        Pins(n).idIO = PG + 4
        Pins(n).idIOText = "PG4"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 7 'HIGH
        ' PG1 is in slot 7 and PG2 is in slot 8, while PG3 is in slot 1. The handlers pass these
        ' same numbers.
        Pins(n).idIO = PG + 1
        Pins(n).idIOText = "PG1"
        Pins(n).IOType = "high"
        n = 8 'HIGH
        Pins(n).idIO = PG + 2
        Pins(n).idIOText = "PG2"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 1 'HIGH
        Pins(n).idIO = PG + 3
        Pins(n).idIOText = "PG3"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 9 'HIGH
        ' PG0 = 149, in slot 9.
        Pins(n).idIO = PG + 0
        Pins(n).idIOText = "PG0"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 2
        ' This slot has no 'HIGH mark but still gets "high" like the others. PB19 = 24 + 19 = 43.
        Pins(n).idIO = PB + 19
        Pins(n).idIOText = "PB19"
        Pins(n).IOType = "high"
        n = 3
        ' PB18 = 24 + 18 = 42.
        Pins(n).idIO = PB + 18
        Pins(n).idIOText = "PB18"
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 65 'HIGH
        Pins(n).idIO = PB + 11
        Pins(n).IOType = "high"
        n = 66 'HIGH
        Pins(n).idIO = PB + 10
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 64 'HIGH
        Pins(n).idIO = PB + 13
        Pins(n).IOType = "high"
        '------------------------------------------------------------------------------------------------------------------
        n = 10 'HIGH
        ' PH14 = 167 + 14 = 181, and PH15 below is 182.
        Pins(n).idIO = PH + 14
        Pins(n).idIOText = "PH14"
        Pins(n).IOType = "high"
        n = 11 'HIGH
        Pins(n).idIO = PH + 15
        Pins(n).idIOText = "PH15"
        Pins(n).IOType = "high"
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        ' Connect and Disconnect only swap which of the two buttons is visible. Detection and
        ' button enabling come from the Life timer alone.
        btnConnect.Visible = False
        btnDisconnect.Visible = True
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btnDisconnect_Click(sender As Object, e As EventArgs) Handles btnDisconnect.Click
        ' This only puts the visibility back. The Life timer keeps polling and the pin state is
        ' not changed.
        btnConnect.Visible = True
        btnDisconnect.Visible = False
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Public Sub InitIO(ByVal IO As Integer, ByVal type As String)

        '------------------------------------------------------------------------------------------------------------------
        ' Export Gpio
        '------------------------------------------------------------------------------------------------------------------
        adbProcess.StartInfo.Arguments = "shell " & ControlChars.Quote & "echo " & IO & " > /sys/class/gpio/export" & ControlChars.Quote
        ' Start launches a new adb each time with the current Arguments. The WaitForExit before
        ' each new Start keeps only one such run going at a time.
        adbProcess.Start()
        ' Blocking until adb exits keeps the steps in order on the single shared Process object.
        ' The form does not respond while it waits.
        adbProcess.WaitForExit()
        ' Queued window messages, including further button clicks, are handled here, while still
        ' inside this call.
        Application.DoEvents()
        '------------------------------------------------------------------------------------------------------------------
        ' Set Direction
        '------------------------------------------------------------------------------------------------------------------
        adbProcess.StartInfo.Arguments = "shell " & ControlChars.Quote & "echo '" & type & "' > /sys/class/gpio/gpio" & IO & "/direction" & ControlChars.Quote
        ' This must come after the export. The direction file exists only once the pin is
        ' exported.
        adbProcess.Start()
        adbProcess.WaitForExit()
        ' This has the same reentrancy as after the export. PinFunction turns off the Life timer
        ' first, so that no timer tick can run adb from here.
        Application.DoEvents()
        '------------------------------------------------------------------------------------------------------------------
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Public Sub SetIO(ByVal IO As Integer, val As Integer)
        ' For example, SetIO(212, 1) sends: shell "echo 1 > /sys/class/gpio/gpio212/value".
        Dim c As String = "echo " & val & " > /sys/class/gpio/gpio" & IO & "/value"
        ' The quotes make the whole echo and redirect one argument to adb shell, the same quoting
        ' that InitIO and Button4_Click use.
        adbProcess.StartInfo.Arguments = "shell " & ControlChars.Quote & c & ControlChars.Quote
        ' The value is written once for each call. Nothing here reads the file back to check it.
        adbProcess.Start()
        adbProcess.WaitForExit()
        ' After this returns, PinFunction turns the Life timer back on.
        Application.DoEvents()

    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Public Sub PinFunction(ByVal pinval As Integer)
        ' The device poll is paused so its adb call cannot run between the blocking calls and
        ' DoEvents below. It is turned back on after the value is written.
        Life.Enabled = False
        ' Export and direction run only on the first click for a slot since the board was last
        ' detected (Life_Tick clears IOInit when it goes). Later clicks only write the value.
        If Pins(pinval).IOInit = 0 Then
            ' For example, slot 60 gives InitIO(212, "high"). The direction "high" already drives
            ' the pin high before the value is written.
            InitIO(Pins(pinval).idIO, Pins(pinval).IOType)
            ' This is set to 1 whatever the two adb runs did, so a failed export is not retried
            ' until Life_Tick clears it.
            Pins(pinval).IOInit = 1
        End If
        ' IOVal is flipped before the write, so SetIO sends the new state. The button text names
        ' what the next click will do: "OFF" while the pin is on, shown with a light green
        ' background.
        If Pins(pinval).IOVal = 0 Then
            ' On the first click from the start state, IOVal goes from 0 to 1. The button reads
            ' "PI11 OFF" and 1 is written, so the pin ends high.
            Pins(pinval).IOVal = 1
            ' The button is looked up by name, so the control must be called "btn_" followed by
            ' idIOText exactly, for example btn_PI11.
            Controls("btn_" & Pins(pinval).idIOText).Text = Pins(pinval).idIOText & " OFF"
            ' BackColor is changed on the same control that the lookup just before found by name.
            Controls("btn_" & Pins(pinval).idIOText).BackColor = Color.LightGreen
        Else
            ' A second click sets IOVal back to 0. The button reads "ON" and 0 is written, so the
            ' pin is driven low.
            Pins(pinval).IOVal = 0
            Controls("btn_" & Pins(pinval).idIOText).Text = Pins(pinval).idIOText & " ON"
            ' WhiteSmoke marks the off state. The colour and the text always change together.
            Controls("btn_" & Pins(pinval).idIOText).BackColor = Color.WhiteSmoke
        End If
        ' The button already shows the new state before this write runs, whatever the write's
        ' result.
        SetIO(Pins(pinval).idIO, Pins(pinval).IOVal)
        ' The poll starts again only after export, direction and value have all been sent.
        Life.Enabled = True
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI11_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI11.Click
        ' Each handler passes the slot that main_Load filled for that pin name. For example,
        ' btn_PI13 uses slot 61, not 63.
        PinFunction(60)
    End Sub
    Private Sub btn_PI10_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI10.Click
        ' PI10 is in slot 62, which gives gpio 211.
        PinFunction(62)
    End Sub
    Private Sub btn_PI13_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI13.Click
        PinFunction(61)
    End Sub
    Private Sub btn_PI12_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI12.Click
        ' PI12 is in slot 63, which gives gpio 213.
        PinFunction(63)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD25_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD25.Click
        ' PD25 is slot 53, which gives gpio 110.
        PinFunction(53)
    End Sub
    Private Sub btn_PD26_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD26.Click
        PinFunction(55)
    End Sub
    Private Sub btn_PD23_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD23.Click
        PinFunction(57)
    End Sub
    Private Sub btn_PD21_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD21.Click
        PinFunction(59)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD19_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD19.Click
        PinFunction(45)
    End Sub
    Private Sub btn_PD17_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD17.Click
        PinFunction(47)
    End Sub
    Private Sub btn_PD14_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD14.Click
        ' PD14 is slot 50. Slots 48 to 51 mix PD16, PD15, PD14 and PD13, so each number here has
        ' to be checked against main_Load.
        PinFunction(50)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD12_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD12.Click
        PinFunction(36)
    End Sub
    Private Sub btn_PD10_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD10.Click
        PinFunction(38)
    End Sub
    Private Sub btn_PD8_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD8.Click
        PinFunction(40)
    End Sub
    Private Sub btn_PD7_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD7.Click
        PinFunction(41)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD5_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD5.Click
        PinFunction(43)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD3_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD3.Click
        PinFunction(29)
    End Sub
    Private Sub btn_PD1_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD1.Click
        PinFunction(31)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD0_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD0.Click
        ' PD0 is slot 32, which gives gpio 85.
        PinFunction(32)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD2_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD2.Click
        PinFunction(30)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD4_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD4.Click
        ' PD4 is slot 28, which gives gpio 89.
        PinFunction(28)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD6_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD6.Click
        PinFunction(42)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD9_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD9.Click
        PinFunction(39)
    End Sub
    Private Sub btn_PD11_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD11.Click
        PinFunction(37)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD13_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD13.Click
        PinFunction(51)
    End Sub
    Private Sub btn_PD15_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD15.Click
        PinFunction(49)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD16_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD16.Click
        PinFunction(48)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD18_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD18.Click
        PinFunction(46)
    End Sub
    Private Sub btn_PD20_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD20.Click
        PinFunction(44)
    End Sub
    Private Sub btn_PD22_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD22.Click
        PinFunction(58)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PD27_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD27.Click
        PinFunction(56)
    End Sub
    Private Sub btn_PD24_Click(sender As System.Object, e As System.EventArgs) Handles btn_PD24.Click
        PinFunction(54)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG0_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG0.Click
        ' PG0 is slot 9, which gives gpio 149.
        PinFunction(9)
    End Sub
    Private Sub btn_PB19_Click(sender As System.Object, e As System.EventArgs) Handles btn_PB19.Click
        ' PB19 is slot 2, which gives gpio 43.
        PinFunction(2)
    End Sub
    Private Sub btn_PG2_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG2.Click
        PinFunction(8)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG4_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG4.Click
        PinFunction(6)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG6_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG6.Click
        PinFunction(4)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG8_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG8.Click
        PinFunction(18)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG10_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG10.Click
        PinFunction(16)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PH15_Click(sender As System.Object, e As System.EventArgs) Handles btn_PH15.Click
        ' PH15 is slot 11, which gives gpio 182.
        PinFunction(11)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PH14_Click(sender As System.Object, e As System.EventArgs) Handles btn_PH14.Click
        PinFunction(10)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PB18_Click(sender As System.Object, e As System.EventArgs) Handles btn_PB18.Click
        ' PB18 is slot 3, which gives gpio 42.
        PinFunction(3)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG3_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG3.Click
        ' PG3 is slot 1. This is the lowest slot any handler here uses.
        PinFunction(1)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG1_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG1.Click
        PinFunction(7)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG5_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG5.Click
        PinFunction(5)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG7_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG7.Click
        PinFunction(19)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG9_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG9.Click
        PinFunction(17)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PG11_Click(sender As System.Object, e As System.EventArgs) Handles btn_PG11.Click
        PinFunction(15)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI4_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI4.Click
        ' PI4 is slot 14, which gives gpio 205.
        PinFunction(14)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI5_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI5.Click
        PinFunction(13)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI6_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI6.Click
        PinFunction(12)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI7_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI7.Click
        PinFunction(27)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI8_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI8.Click
        PinFunction(26)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PI9_Click(sender As System.Object, e As System.EventArgs) Handles btn_PI9.Click
        PinFunction(25)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE4_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE4.Click
        ' PE4 is slot 24, which gives gpio 123.
        PinFunction(24)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE5_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE5.Click
        PinFunction(23)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE6_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE6.Click
        PinFunction(22)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE7_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE7.Click
        PinFunction(21)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE8_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE8.Click
        PinFunction(20)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE9_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE9.Click
        PinFunction(35)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE10_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE10.Click
        ' PE10 is slot 34, which gives gpio 129.
        PinFunction(34)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub btn_PE11_Click(sender As System.Object, e As System.EventArgs) Handles btn_PE11.Click
        ' PE11 is slot 33, which gives gpio 130.
        PinFunction(33)
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Private Sub Life_Tick(sender As System.Object, e As System.EventArgs) Handles Life.Tick
        ' Any non-empty output of getprop ro.product.device counts as a connected board. An empty
        ' Dos_Out counts as not detected.
        Dim Command As String = "shell " & ControlChars.Quote & "getprop ro.product.device" & ControlChars.Quote
        ' The command is logged to the console on every tick, whether or not a board answers.
        Console.WriteLine("cmd= adb.exe " & Command)
        ' ADB_Send_Cmd waits for adb to exit, so each tick holds the UI thread for as long as adb
        ' takes. While a pin click is running, PinFunction keeps this handler from firing.
        Dos_Result = ADB_Send_Cmd(Command)
        If Not Dos_Result.Dos_Out = "" Then
            ' The device name is shown as adb returned it, with nothing trimmed.
            txt_Live.Text = "Device : " & Dos_Result.Dos_Out
            txt_Live.ForeColor = Color.Green
            ' lockLife is 1 while the buttons are enabled and 0 while they are disabled. The loops
            ' run only when detection changes, not on every tick.
            If lockLife = 0 Then
                ' This covers all 101 slots. Slots with no label are skipped, so only the labelled
                ' buttons are switched on.
                For i = 0 To 100
                    ' In Visual Basic a string that is Nothing compares equal to "", so slots
                    ' without idIOText are skipped and no "btn_" lookup is made for them.
                    If Not Pins(i).idIOText = "" Then Controls("btn_" & Pins(i).idIOText).Enabled = True
                Next
                ' Setting this to 1 stops the enable loop from running again until the board has
                ' been lost once.
                lockLife = 1
            End If
        Else
            ' Not detected covers both no board and an adb run that printed nothing on standard
            ' output.
            txt_Live.Text = "Device : Not Detected"
            txt_Live.ForeColor = Color.Red
            ' When the board disappears, the buttons are disabled and each slot keeps its IOVal,
            ' but IOInit is cleared: a board that restarted has lost its exports, so the next
            ' click exports again.
            If lockLife = 1 Then
                ' This runs once for each loss of the board, because lockLife is set back to 0
                ' below.
                For i = 0 To 100
                    If Not Pins(i).idIOText = "" Then Controls("btn_" & Pins(i).idIOText).Enabled = False
                    ' This clears every slot, labelled or not. After a reconnect, a pin that was
                    ' on (IOVal 1) gets export and direction "high" again, then is flipped to 0
                    ' and written 0, so it ends low.
                    Pins(i).IOInit = 0
                Next
                ' Setting this to 0 lets the next detected tick run the enable loop again.
                lockLife = 0
            End If
        End If
    End Sub
End Class
