' Stand-in for the maker's Controlli library class clsModbus (the real library can't be had).
' Modbus RTU master: functions 3, 6 and 16, CRC-16. Any failure gives an empty array.
Public Class clsModbus
    Public nRetry As Integer = 1
    Public Timeout As Integer = 1000
    Public Address As Integer = 1
    Private com As clsSeriale

    Public Sub Modbus_setSerial(s As clsSeriale)
        com = s
    End Sub

    Public Function Read_Holding_Registers(start As Integer, count As Integer) As Integer()
        Dim r() As Byte = Richiesta(New Byte() {3, start \ 256, start Mod 256, count \ 256, count Mod 256}, 5 + 2 * count)
        If r.Length = 0 OrElse r(2) <> 2 * count Then Return New Integer() {}
        Dim v(count - 1) As Integer
        For k As Integer = 0 To count - 1
            v(k) = r(3 + 2 * k) * 256 + r(4 + 2 * k)
        Next
        Return v
    End Function

    Public Function Write_Multiple_Register(start As Integer, count As Integer, values() As Integer) As Byte()
        Dim pdu(5 + 2 * count) As Byte
        pdu(0) = 16 : pdu(1) = start \ 256 : pdu(2) = start Mod 256
        pdu(3) = count \ 256 : pdu(4) = count Mod 256 : pdu(5) = 2 * count
        For k As Integer = 0 To count - 1
            Dim w As Integer = values(k) And &HFFFF
            pdu(6 + 2 * k) = w \ 256
            pdu(7 + 2 * k) = w Mod 256
        Next
        Return Richiesta(pdu, 8)
    End Function

    Public Function Write_Single_Register(register As Integer, value As Integer) As Byte()
        Dim w As Integer = value And &HFFFF
        Return Richiesta(New Byte() {6, register \ 256, register Mod 256, w \ 256, w Mod 256}, 8)
    End Function

    ' CRC-16 Modbus (poly A001, init FFFF); the frame carries the low byte first.
    Public Shared Function CRC16(b() As Byte, count As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To count - 1
            crc = crc Xor b(i)
            For j As Integer = 1 To 8
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc >>= 1
                End If
            Next
        Next
        Return crc
    End Function

    ' Sends address + pdu + CRC, waits for an answer of the expected length; answer frame or empty.
    Private Function Richiesta(pdu() As Byte, lunghezza As Integer) As Byte()
        Dim req(pdu.Length + 2) As Byte
        req(0) = Address
        Array.Copy(pdu, 0, req, 1, pdu.Length)
        Dim crc As Integer = CRC16(req, req.Length - 2)
        req(req.Length - 2) = crc And &HFF
        req(req.Length - 1) = crc >> 8

        For tentativo As Integer = 1 To Math.Max(1, nRetry)
            Dim buf(255) As Byte
            While com.Leggi(buf, 0, buf.Length) > 0 ' svuota l'ingresso
            End While
            com.Scrivi(req)

            Dim n As Integer = 0
            Dim fine As DateTime = DateTime.Now.AddMilliseconds(Timeout)
            While DateTime.Now < fine
                n += com.Leggi(buf, n, buf.Length - n)
                If n >= 5 AndAlso (buf(1) And &H80) <> 0 Then Exit While
                If n >= lunghezza Then Exit While
            End While

            If n >= 5 AndAlso buf(0) = req(0) AndAlso (buf(1) And &H7F) = pdu(0) Then
                Dim l As Integer = If((buf(1) And &H80) <> 0, 5, lunghezza)
                If n >= l Then
                    crc = CRC16(buf, l - 2)
                    If buf(l - 2) = (crc And &HFF) AndAlso buf(l - 1) = (crc >> 8) Then
                        If l = 5 Then Return New Byte() {} ' risposta di eccezione
                        Dim r(l - 1) As Byte
                        Array.Copy(buf, r, l)
                        Return r
                    End If
                End If
            End If
        Next
        Return New Byte() {}
    End Function
End Class
