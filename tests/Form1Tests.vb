Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports

' Runs under a new empty HOME (see README), so the probes land in a p2vflash folder of the tests' own.
Public Class Form1Tests

    ''' <summary>
    ''' Assert.Equal compares the two sequences in order, so the combo box must hold the port names
    ''' in the same order as SerialPort.GetPortNames returns them.
    ''' </summary>
    <Fact>
    Public Sub LoadListsTheSerialPorts()
        Using form As New Form1
            form.Show()
            Dim ports = CType(form.Controls("ComboBoxports"), ComboBox).Items.Cast(Of String)()
            Assert.Equal(SerialPort.GetPortNames(), ports)
        End Using
    End Sub

    ''' <summary>
    ''' Each case replaces the target with a shell script that records its own path and working
    ''' directory, proving which file was started and from where.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "p2vflash/wiring.jpg")>
    <InlineData("Button2", "p2vflash/startdm.bat")>
    <InlineData("Button3", "p2vflash/bootme.jpg")>
    <InlineData("Button4", "p2vflash/putty.exe")>
    <InlineData("Button5", "p2vflash/putty.txt")>
    <InlineData("Button6", "p2vflash/original/valtstar.bat")>
    <InlineData("Button7", "p2vflash/alt/vstart.bat")>
    Public Sub ButtonStartsItsFileInItsFolder(button As String, target As String)
        Dim home = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim probe = Path.Combine(home, target)
        Dim record = Path.Combine(home, "ran.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(probe))
        ' Clears the record left by an earlier case so the wait below cannot pass early.
        File.Delete(record)
        ' Writing to a .tmp file and then renaming it makes the record appear only once it is
        ' complete.
        File.WriteAllText(probe, "#!/bin/sh" & vbLf & "echo ""$0 $(pwd)"" > " & record & ".tmp && mv " & record & ".tmp " & record & vbLf)
        Process.Start(New ProcessStartInfo("chmod", "+x " & probe) With {.UseShellExecute = False}).WaitForExit()

        Using form As New Form1
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
        End Using

        Dim waited = 0
        ' Polls every 100 ms for up to 10 seconds; if the record never appears, ReadAllText fails
        ' the test.
        While Not File.Exists(record) AndAlso waited < 10000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Assert.Equal(probe & " " & Path.GetDirectoryName(probe), File.ReadAllText(record).TrimEnd())
    End Sub

    <Fact>
    Public Sub MissingFileThrows()
        ' Without putty.txt, clicking Button5 is expected to raise a Win32Exception.
        File.Delete(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "p2vflash", "putty.txt"))
        Using form As New Form1
            form.Show()
            Assert.Throws(Of Win32Exception)(Sub() CType(form.Controls("Button5"), Button).PerformClick())
        End Using
    End Sub
End Class
