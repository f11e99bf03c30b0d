' Stand-in for the USB-CUnet adapter's vendor library (a Windows DLL), the adapter behind it and
' one CUIO board with a loopback cable. Written from Form1's calls; the real hardware is not here.
' The board has DSW1-DSW4 = 0, 1, 0, 2: its 16 outputs are station 1's bytes 6-7 and its 16 inputs,
' cabled to them, station 2's bytes 0-1. Each call that changes the adapter prints one line.
Public Module usbcunet
    'CUnet global memory: 64 stations of 8 bytes. Port p is byte p - 2000.
    Private Memory(511) As Byte
    Private Const BoardOut As Integer = 1 * 8 + 6
    Private Const BoardIn As Integer = 2 * 8

    Public Function cunet_usb_open() As Integer
        Return 1
    End Function

    Public Sub cunet_init(ByVal sa As Integer, ByVal own As Integer, ByVal [end] As Integer)
        Console.WriteLine("cunet_init(" & sa & ", " & own & ", " & [end] & ")")
        Array.Clear(Memory, 0, Memory.Length)
    End Sub

    Public Function cunet_fw_ver() As String
        Return "none"
    End Function

    Public Function cunet_dll_ver() As String
        Return GetType(usbcunet).Assembly.GetName().Version.ToString()
    End Function

    'Channel c is bit (c - 2000) Mod 8 of byte (c - 2000) \ 8.
    Public Sub cunet_on(ByVal ch As Integer)
        Console.WriteLine("cunet_on(" & ch & ")")
        Memory((ch - 2000) \ 8) = Memory((ch - 2000) \ 8) Or CByte(1 << ((ch - 2000) Mod 8))
    End Sub

    Public Sub cunet_off(ByVal ch As Integer)
        Console.WriteLine("cunet_off(" & ch & ")")
        Memory((ch - 2000) \ 8) = Memory((ch - 2000) \ 8) And Not CByte(1 << ((ch - 2000) Mod 8))
    End Sub

    'Writes the low size bytes of data from port on, low byte first.
    Public Sub cunet_out(ByVal data As Integer, ByVal port As Integer, ByVal size As Integer)
        Console.WriteLine("cunet_out(" & data & ", " & port & ", " & size & ")")
        For i As Integer = 0 To size - 1
            Memory(port - 2000 + i) = CByte((data >> (8 * i)) And &HFF)
        Next
    End Sub

    'Reads size bytes from port on, low byte first. The loopback cable first carries the board's
    'outputs to its inputs.
    Public Function cunet_in(ByVal port As Integer, ByVal size As Integer) As Integer
        Array.Copy(Memory, BoardOut, Memory, BoardIn, 2)
        Dim data As Integer = 0
        For i As Integer = 0 To size - 1
            data = data Or (CInt(Memory(port - 2000 + i)) << (8 * i))
        Next
        Return data
    End Function
End Module
