' Stand-in for a real S203T / S203TA measuring device on the serial line: a Modbus RTU slave
' (functions 3, 6, 16) at one address, with its holding registers in memory.
' Uso: S203Device.exe <porta> <S203T|S203TA> <indirizzo> <firmware> [--sw2 N] [--errori N] [--fasi-bc]
Module Dispositivo
    Dim reg(999) As Integer
    Dim indirizzo As Integer
    Dim errori As Integer
    Dim fasiBC As Boolean
    Dim nLetture As Integer

    Function Main(args() As String) As Integer
        If args.Length < 4 OrElse (args(1) <> "S203T" AndAlso args(1) <> "S203TA") Then
            Console.Error.WriteLine("Uso: S203Device.exe <porta> <S203T|S203TA> <indirizzo> <firmware> [--sw2 N] [--errori N] [--fasi-bc]")
            Return 2
        End If
        Dim ta As Boolean = (args(1) = "S203TA")
        indirizzo = CInt(args(2))
        Dim fw As Integer = CInt(args(3))
        Dim sw2 As Integer = If(ta, 1, 0)
        For i As Integer = 4 To args.Length - 1
            If args(i) = "--sw2" Then sw2 = CInt(args(i + 1))
            If args(i) = "--errori" Then errori = CInt(args(i + 1))
            If args(i) = "--fasi-bc" Then fasiBC = True
        Next

        reg(0) = If(ta, 41, 26) * 256 + fw
        reg(&H384) = Convert.ToInt32(fw.ToString(), 16)
        Dim b As Integer = If(ta, 15, 23) ' blocco di configurazione, valori di fabbrica
        reg(b + 0) = If(ta, 1, 0)
        reg(b + 2) = &H3F80 ' 1.0
        reg(b + 6) = &H42C8 ' 100.0
        reg(b + 9) = indirizzo * 256
        reg(b + 10) = 1 * 256
        reg(133) = sw2 And &HFF

        Dim com As New clsSeriale()
        com.Serial_Open(args(0), 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)
        Console.WriteLine("{0} indirizzo {1} firmware {2} su {3}", args(1), indirizzo, fw, args(0))

        Dim buf(511) As Byte
        Dim n As Integer = 0
        Do
            Dim letti As Integer = com.Leggi(buf, n, buf.Length - n)
            n += letti
            ' lunghezza della richiesta secondo la funzione (0 = non ancora nota)
            Dim l As Integer = 0
            If n >= 2 AndAlso (buf(1) = 3 OrElse buf(1) = 6) Then l = 8
            If n >= 7 AndAlso buf(1) = 16 Then l = 9 + buf(6)
            If l > 0 AndAlso n >= l Then
                Elabora(com, buf, l)
                n = 0 ' il resto e' scartato
            ElseIf letti = 0 AndAlso n > 0 Then
                ' silenzio: funzione sconosciuta o frame incompleto
                If n >= 4 Then Elabora(com, buf, n)
                n = 0
            ElseIf n = buf.Length Then
                n = 0
            End If
        Loop
    End Function

    Sub Elabora(com As clsSeriale, f() As Byte, l As Integer)
        Dim crc As Integer = clsModbus.CRC16(f, l - 2)
        If f(l - 2) <> (crc And &HFF) OrElse f(l - 1) <> (crc >> 8) Then Return ' CRC errato
        If f(0) <> indirizzo Then Return ' altro indirizzo
        Dim fn As Integer = f(1)
        Dim r As New List(Of Byte) From {f(0), f(1)}
        If fn = 3 OrElse fn = 6 OrElse fn = 16 Then
            Dim start As Integer = f(2) * 256 + f(3)
            Dim q As Integer = f(4) * 256 + f(5) ' quantita' (3, 16) o valore (6)
            Console.WriteLine("funzione {0} registro {1} {2}", fn, start, q)
            If fn = 3 Then
                ' In this stub a quantity outside 1..125 also gets exception 2, while the Modbus
                ' specification answers a bad quantity with exception 3 and keeps 2 for a bad
                ' address range.
                If q < 1 OrElse q > 125 OrElse start + q > 1000 Then
                    Eccezione(com, f, 2) : Return
                End If
                If start <= 236 AndAlso start + q > 200 Then Misure()
                r.Add(2 * q)
                For k As Integer = start To start + q - 1
                    r.Add(reg(k) \ 256) : r.Add(reg(k) Mod 256)
                Next
            ElseIf fn = 6 Then
                If start > 999 Then
                    Eccezione(com, f, 2) : Return
                End If
                If start <> 133 Then reg(start) = q
                For k As Integer = 2 To 5 : r.Add(f(k)) : Next
            Else
                ' A bad quantity or byte count also gets exception 2 here, where Modbus specifies
                ' exception 3 for both.
                If q < 1 OrElse q > 123 OrElse start + q > 1000 OrElse f(6) <> 2 * q Then
                    Eccezione(com, f, 2) : Return
                End If
                For k As Integer = 0 To q - 1
                    If start + k <> 133 Then reg(start + k) = f(7 + 2 * k) * 256 + f(8 + 2 * k)
                Next
                For k As Integer = 2 To 5 : r.Add(f(k)) : Next
            End If
            Invia(com, r)
        Else
            Console.WriteLine("funzione {0} sconosciuta", fn)
            Eccezione(com, f, 1)
        End If
    End Sub

    Sub Eccezione(com As clsSeriale, f() As Byte, codice As Integer)
        Invia(com, New List(Of Byte) From {f(0), f(1) Or &H80, codice})
    End Sub

    Sub Invia(com As clsSeriale, r As List(Of Byte))
        Dim crc As Integer = clsModbus.CRC16(r.ToArray(), r.Count)
        r.Add(crc And &HFF)
        r.Add(crc >> 8)
        com.Scrivi(r.ToArray())
    End Sub

    ' Ricalcola il blocco misure 200..236; le energie crescono a ogni lettura.
    Sub Misure()
        nLetture += 1
        Dim d As Integer = nLetture Mod 7
        Dim tot(7) As Integer
        For fase As Integer = 0 To 2
            Dim v As Integer = 229 + fase + d            ' V
            Dim i As Integer = 5000 + 250 * fase + 10 * d ' mA
            Dim pf As Integer = 950 - 20 * fase           ' 1/1000
            Dim s As Integer = v * i \ 1000               ' VA
            Dim p As Integer = s * pf \ 1000              ' W
            Dim q As Integer = CInt(Math.Sqrt(CDbl(s) * s - CDbl(p) * p)) ' var
            If fase = 2 Then q = -q                       ' reattiva negativa sulla fase C
            Dim m() As Integer = {v, i, p, q, s, pf, 500 + nLetture Mod 3, 3 + fase + nLetture Mod 5}
            For k As Integer = 0 To 7
                reg(200 + 8 * fase + k) = m(k) And &HFFFF
                tot(k) += m(k)
            Next
        Next
        ' totale: somma delle potenze, media del resto
        For k As Integer = 0 To 7
            If k < 2 OrElse k > 4 Then tot(k) = tot(k) \ 3
            reg(224 + k) = tot(k) And &HFFFF
        Next
        Aggiungi(232, Math.Max(1, tot(2) \ 100))
        Aggiungi(234, Math.Max(1, Math.Abs(tot(3)) \ 100))
        reg(236) = (errori And 7) Or If(fasiBC, 8, 0)
    End Sub

    Sub Aggiungi(r As Integer, e As Long)
        Dim v As Long = (reg(r) * 65536L + reg(r + 1) + e) Mod 4294967296L
        reg(r) = CInt(v \ 65536)
        reg(r + 1) = CInt(v Mod 65536)
    End Sub
End Module
