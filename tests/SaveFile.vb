''' <summary>
''' Writes a synthetic SAVExx.DAT: 989,625 bytes, the scenario name at byte 20 in Shift-JIS, every base and fleet
''' search slot unused (0xFF), and whatever values a test sets at the offsets the editor reads.
''' </summary>
Public Class SaveFile
    Public Const Size As Integer = 989625
    Public Data As Byte() = New Byte(Size - 1) {}

    Public Sub New(Optional scenario As String = "グランドキャンペーン")
        Dim name As Byte() = System.Text.Encoding.GetEncoding(932).GetBytes(scenario)
        Array.Copy(name, 0, Data, 20, name.Length)
        Data(20 + name.Length) = 0
        For i = 0 To 131
            Slots(Base(i) + 360)
        Next
        For i = 0 To 4
            Slots(90934 + 482 * i + 360)
        Next
        For i = 0 To 14
            Slots(897136 + 256 * i + 132)
            Slots(905476 + 256 * i + 132)
        Next
    End Sub

    Private Sub Slots(first As Integer)
        For j = 0 To 11
            Data(first + 10 * j) = &HFF
        Next
    End Sub

    ''' <summary>Base i of the Pacific list, with no slot in use before it.</summary>
    Public Shared Function Base(i As Integer) As Integer
        Return 27310 + 482 * i
    End Function

    Public Shared Function Aircraft(n As Integer) As Integer
        Return 47 + 90 * n
    End Function

    Public Sub U8(address As Integer, value As Integer)
        Data(address) = CByte(value)
    End Sub

    Public Sub U16(address As Integer, value As Integer)
        Data(address) = CByte(value And &HFF)
        Data(address + 1) = CByte((value >> 8) And &HFF)
    End Sub

    Public Sub U32(address As Integer, value As Long)
        For k = 0 To 3
            Data(address + k) = CByte((value >> (8 * k)) And &HFF)
        Next
    End Sub

    ''' <summary>
    ''' Puts search slot 0 of base i in use: its record, and so the file, grows by 16 bytes after the base. Call it
    ''' after every other value is set, since what follows the base moves.
    ''' </summary>
    Public Sub UseSlot(i As Integer)
        Data(Base(i) + 360) = 0
        Dim grown As New List(Of Byte)(Data)
        grown.InsertRange(Base(i) + 482, New Byte(15) {})
        Data = grown.ToArray()
    End Sub

    Public Function Write(folder As String, Optional name As String = "SAVE01.DAT") As String
        Dim path As String = System.IO.Path.Combine(folder, name)
        System.IO.File.WriteAllBytes(path, Data)
        Return path
    End Function
End Class
