' Stand-in for the controller's I/O library (namespace Wincon). These machines have no I/O
' backplane, so this one reads it from a plain text file named by the environment variable
' WINCON_BACKPLANE: one line per filled slot, "<slot> <module number> [<input bits in hex>]",
' lines that start with # are comments. DO calls print the slot and the value written on
' standard output; DI calls read the file afresh and return that slot's input bits.
Namespace Wincon
    Public Class Wcon

        ' The file's fields for a slot, or Nothing for an empty slot or no file.
        Private Shared Function SlotLine(ByVal slot As Integer) As String()
            Dim path As String = Global.System.Environment.GetEnvironmentVariable("WINCON_BACKPLANE")
            If String.IsNullOrEmpty(path) OrElse Not Global.System.IO.File.Exists(path) Then Return Nothing
            For Each line As String In Global.System.IO.File.ReadAllLines(path)
                Dim fields As String() = line.Split(New Char() {" "c, ControlChars.Tab}, Global.System.StringSplitOptions.RemoveEmptyEntries)
                If fields.Length >= 2 AndAlso Not fields(0).StartsWith("#") AndAlso CInt(fields(0)) = slot Then Return fields
            Next
            Return Nothing
        End Function

        Private Shared Function InputBits(ByVal slot As Integer) As UInteger
            Dim fields As String() = SlotLine(slot)
            If fields Is Nothing OrElse fields.Length < 3 Then Return 0
            Return UInteger.Parse(fields(2), Global.System.Globalization.NumberStyles.HexNumber)
        End Function

        Private Shared Sub WriteDO(ByVal slot As Integer, ByVal value As UInteger)
            Global.System.Console.WriteLine("slot {0} DO 0x{1:X}", slot, value)
        End Sub

        Public Class System
            ' Sets name to the slot's module number and returns its last two digits.
            Public Shared Function GetNameOfModule(ByVal slot As Integer, ByRef name As String) As Integer
                Dim fields As String() = SlotLine(slot)
                If fields Is Nothing Then
                    name = ""
                    Return 0
                End If
                name = fields(1)
                Return CInt(fields(1)) Mod 100
            End Function
        End Class

        Public Class i8063
            Public Shared Sub DIO_DO_8(ByVal slot As Integer, ByVal data As Byte)
                WriteDO(slot, data)
            End Sub
        End Class

        Public Class i8060
            Public Shared Sub DO_8(ByVal slot As Integer, ByVal data As Byte)
                WriteDO(slot, data)
            End Sub
        End Class

        Public Class i8064
            Public Shared Sub DO_8(ByVal slot As Integer, ByVal data As Byte)
                WriteDO(slot, data)
            End Sub
        End Class

        Public Class i8057
            Public Shared Sub DO_16(ByVal slot As Integer, ByVal data As UShort)
                WriteDO(slot, data)
            End Sub
        End Class

        Public Class i8041
            Public Shared Sub DO_32(ByVal slot As Integer, ByVal data As UInteger)
                WriteDO(slot, data)
            End Sub
        End Class

        Public Class i8058
            Public Shared Function DI_8(ByVal slot As Integer) As Byte
                Return CByte(InputBits(slot) And &HFFUI)
            End Function
        End Class

        Public Class i8051
            Public Shared Function DI_16(ByVal slot As Integer) As UShort
                Return CUShort(InputBits(slot) And &HFFFFUI)
            End Function
        End Class

        Public Class i8040
            Public Shared Function DI_32(ByVal slot As Integer) As UInteger
                Return InputBits(slot)
            End Function
        End Class

    End Class
End Namespace
