' Runs adb.exe commands as child processes to read settings from an attached device. ADB_Send_Cmd
' starts one process per command, reads all of stdout and then all of stderr one character at a
' time, and returns both texts. Button4_Click calls it for a few fixed queries, then once for each
' name listed in the embedded "wmt_list" resource, storing replies in Dos_Result.
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Threading


Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blocks until both output streams reach their end and adb has exited.
    ''' </summary>
    Function ADB_Send_Cmd(ByVal cmd As String) As Dos_Results
        Dim cmdResult As Dos_Results
        Dim startInfoADB As New System.Diagnostics.ProcessStartInfo
        With startInfoADB
            .FileName = "adb.exe"
            .Arguments = cmd
            ' Shell execution must be off, or .NET refuses the redirections below.
            .UseShellExecute = False
            .CreateNoWindow = True
            .RedirectStandardOutput = True
            .RedirectStandardInput = True
            .RedirectStandardError = True
        End With
        Dim procADB As Process
        procADB = Process.Start(startInfoADB)
        Dim myCom As StreamWriter = procADB.StandardInput
        Try
            ' If writing to adb's input fails with an IOException, the error is only logged and
            ' reading still goes ahead.
            myCom.Write(vbCrLf)
        Catch ex As IOException
            Console.WriteLine(ex.Message)
        End Try
        Dim myReadErr As StreamReader
        Dim myBtVal As Byte
        Dim myOutText As String
        Dim myErrText As String
        myOutText = ""
        myErrText = ""
        'reading output
        Dim myReadOut As StreamReader = procADB.StandardOutput
        myReadErr = procADB.StandardError
        Dim stopReadout As Boolean = False
        Do
            Try
                ' At end of stream Read returns -1, so CByte throws OverflowException; that
                ' exception is the only thing that ends this loop, and any character code above
                ' 255 ends it too.
                myBtVal = CByte(myReadOut.Read())
                myOutText = myOutText & Chr(myBtVal)
            Catch ex As OverflowException
                Console.WriteLine(ex.Message)
                stopReadout = True
            End Try
        Loop While stopReadout = False

        stopReadout = False
        Do
            Try
                ' The error stream is read only after standard output has been drained.
                myBtVal = CByte(myReadErr.Read())
                myErrText = myErrText & Chr(myBtVal)
            Catch ex As OverflowException
                Console.WriteLine(ex.Message)
                stopReadout = True
            End Try
        Loop While stopReadout = False

        ' Waiting only after both streams are read keeps adb from blocking on a full pipe.
        procADB.WaitForExit()
        myReadOut.Close()
        myReadErr.Close()
        procADB.Close()
        cmdResult.Dos_Out = myOutText
        cmdResult.Dos_Err = myErrText
        Return cmdResult
    End Function

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim wmt_text As String

        ' Only slots 0, 3 and 4 are filled; the empty check skips 1 and 2.
        Dim adb_req(10) As String 'define a list of adb commands for reading system settings.
        adb_req(0) = "shell " & ControlChars.Quote & "getprop ro.product.device" & ControlChars.Quote
        adb_req(3) = "shell " & ControlChars.Quote & "wmtenv get memtotal" & ControlChars.Quote
        adb_req(4) = "shell " & ControlChars.Quote & "wmtenv get serialnum" & ControlChars.Quote
        Dim i As Integer
        For i = 0 To 4
            If Not (adb_req(i) = "") Then
                Console.WriteLine("cmd= adb.exe " & adb_req(i))
                Dos_Result = ADB_Send_Cmd(adb_req(i))
            End If
        Next

        Dim resourceManager As New System.Resources.ResourceManager("CubieIO.Resources", System.Reflection.Assembly.GetExecutingAssembly())
        wmt_text = CStr(resourceManager.GetObject("wmt_list"))

        Dim toggle As Integer = 0

        ' A list can never hold more names than its text has characters, so this size is always
        ' enough.
        ReDim wmt_list(wmt_text.Length)
        wmt_nr = 0
        wmt_list(wmt_nr) = ""


        For i = 1 To wmt_text.Length - 1

            ' Setting toggle after a line break skips the next character, the Lf of a CrLf pair.
            ' For "ab" CrLf "cd", i=1 and 2 append a and b, i=3 sends "wmtenv get ab", and i=4 is
            ' skipped.
            If toggle = 0 Then
                If wmt_text.Chars(i - 1) <> ControlChars.Cr And wmt_text.Chars(i) <> ControlChars.Lf Then
                    wmt_list(wmt_nr) = wmt_list(wmt_nr) & wmt_text.Chars(i - 1)
                Else 'send the previous request and prepare the next request
                    Application.DoEvents()
                    Dim str As String = "shell " & ControlChars.Quote & "wmtenv get " & wmt_list(wmt_nr) & ControlChars.Quote
                    Console.WriteLine("cmd= adb.exe " & str)
                    Console.WriteLine(ADB_Send_Cmd(str).Dos_Out)
                    Dos_Result = ADB_Send_Cmd(str)
                    wmt_nr = wmt_nr + 1 'jump to next entry
                    toggle = 1
                End If
            Else
                toggle = 0
            End If
        Next
    End Sub
End Class
