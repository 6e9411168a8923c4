' Fills a drop-down with the serial port names present when the form loads, and wires each button
' to open one fixed item. Buttons 1 to 7 build a folder path under the current user's profile
' folder and start a named file there, with that folder as the working directory. Buttons 8 to 10
' pass a fixed web address to Process.Start. The handlers share no state, and the port list is the
' only field.
Imports System.IO.Ports

Public Class Form1
    ''' <summary>
    ''' Holds the array returned by GetPortNames, set once on load and bound as the combo box's data
    ''' source.
    ''' </summary>
    Dim myPort As Array

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reflects only the ports present at load time, so ports connected later appear only when
        ' the form loads again; with no ports the array is empty and the combo box shows no
        ' entries.
        myPort = IO.Ports.SerialPort.GetPortNames()

        ComboBoxports.DataSource = myPort

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The path is built by plain concatenation, so a profile folder of C:\Users\name gives
        ' C:\Users\name\p2vflash\wiring.jpg.
        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim loconobackslash As String = userfold1 + "\p2vflash"

        ' Setting WorkingDirectory to the file's own folder means relative paths used by the
        ' started program resolve inside p2vflash.
        Process.Start(New ProcessStartInfo(loconobackslash + "\wiring.jpg") With {
            .WorkingDirectory = loconobackslash
        })

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim loconobackslash As String = userfold1 + "\p2vflash"

        Process.Start(New ProcessStartInfo(loconobackslash + "\startdm.bat") With {
            .WorkingDirectory = loconobackslash
        })

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim loconobackslash As String = userfold1 + "\p2vflash"

        Process.Start(New ProcessStartInfo(loconobackslash + "\bootme.jpg") With {
            .WorkingDirectory = loconobackslash
        })

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim loconobackslash As String = userfold1 + "\p2vflash"

        Process.Start(New ProcessStartInfo(loconobackslash + "\putty.exe") With {
            .WorkingDirectory = loconobackslash
        })

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim loconobackslash As String = userfold1 + "\p2vflash"

        Process.Start(New ProcessStartInfo(loconobackslash + "\putty.txt") With {
            .WorkingDirectory = loconobackslash
        })

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        ' Buttons 6 and 7 use the subfolders original and alt, so each batch file runs with its
        ' own subfolder as the current directory.
        Dim loconobackslash As String = userfold1 + "\p2vflash\original"

        Process.Start(New ProcessStartInfo(loconobackslash + "\valtstar.bat") With {
            .WorkingDirectory = loconobackslash
        })
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim userfold1 As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
        Dim loconobackslash As String = userfold1 + "\p2vflash\alt"

        Process.Start(New ProcessStartInfo(loconobackslash + "\vstart.bat") With {
            .WorkingDirectory = loconobackslash
        })

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Passes the address string to Process.Start with no ProcessStartInfo settings.
        Process.Start("https://www.youtube.com/watch?v=EXAMPLEVIDEO")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Process.Start("https://phantompilots.com/threads/dji-phantom-2-vision-fc200-egg-camera-black-video-fpv-solution-to-fix.145917/")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Process.Start("https://www.buymeacoffee.com/jalneria")
    End Sub

    Public Delegate Sub SetTextCallback(text As String)
End Class
