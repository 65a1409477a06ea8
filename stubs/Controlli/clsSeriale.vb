' Stand-in for the maker's Controlli library class clsSeriale (the real library can't be had).
' The port is driven as a file: stty sets the line, a FileStream reads and writes it
' (Mono's SerialPort cannot open a pseudo-terminal here).
Public Class clsSeriale
    Private fs As FileStream

    ' Only USB serial adapters: /dev/ttyS* is never listed.
    Public Function Get_Serial() As String()
        Dim l As New List(Of String)
        If Directory.Exists("/dev") Then
            l.AddRange(Directory.GetFiles("/dev", "ttyUSB*"))
            l.AddRange(Directory.GetFiles("/dev", "ttyACM*"))
        End If
        Return l.ToArray()
    End Function

    Public Sub Serial_Open(com As String, baud As Integer, parity As IO.Ports.Parity, dataBits As Integer,
                           stopBits As IO.Ports.StopBits, timeout As Integer, handshake As IO.Ports.Handshake)
        Serial_Close()
        Dim par As String = "-parenb"
        If parity = IO.Ports.Parity.Even Then par = "parenb -parodd"
        If parity = IO.Ports.Parity.Odd Then par = "parenb parodd"
        Dim err As String = Stty(com, baud & " raw -echo cs8 " & par & " min 0 time 1")
        ' A pseudo-terminal refuses parity: without it the line still works.
        If err <> "" AndAlso par <> "-parenb" Then err = Stty(com, baud & " raw -echo cs8 -parenb min 0 time 1")
        If err <> "" Then Throw New IOException("Impossibile aprire " & com & ": " & err)
        fs = New FileStream(com, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
    End Sub

    ' Runs stty -F com args; returns its error text, "" when it succeeded.
    Private Function Stty(com As String, args As String) As String
        Dim psi As New ProcessStartInfo("stty", "-F " & com & " " & args)
        psi.UseShellExecute = False
        psi.RedirectStandardError = True
        Using p As Process = Process.Start(psi)
            Dim err As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode = 0 Then Return ""
            Return If(err.Trim() = "", "stty " & p.ExitCode, err.Trim())
        End Using
    End Function

    Public Sub Serial_Close()
        If fs IsNot Nothing Then
            Dim f As FileStream = fs
            fs = Nothing
            Try
                f.Dispose()
            Catch ex As IOException
                ' la porta e' sparita (adattatore o dispositivo tolto): non resta nulla da chiudere
            End Try
        End If
    End Sub

    Public Function Serial_isOpen() As Boolean
        Return fs IsNot Nothing
    End Function

    ' Used by clsModbus and the stand-in device.
    Public Sub Scrivi(b() As Byte)
        fs.Write(b, 0, b.Length)
        fs.Flush()
    End Sub

    ' Returns the bytes read; 0 when nothing came within 0.1 s (stty time 1).
    Public Function Leggi(b() As Byte, offset As Integer, count As Integer) As Integer
        Return fs.Read(b, offset, count)
    End Function
End Class
