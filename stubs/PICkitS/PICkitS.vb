' Stand-in for the library of the PICkit Serial Analyzer, a USB-to-I2C adapter, with an MCP19117
' evaluation board on its I2C bus. The board answers at 184 (0xB8, banks 0/1) and 186 (0xBA,
' banks 2/3), each with 256 one-byte registers that keep their values while the program runs.
' PICKITS_BOARD says what is plugged in: unset, the adapter with the board; "absent", the adapter
' without a board; "no-adapter", nothing.

Public Class Device

    Friend Shared Function Adapter_Present() As Boolean
        Return Environment.GetEnvironmentVariable("PICKITS_BOARD") <> "no-adapter"
    End Function

    Public Shared Function Initialize_PICkitSerial() As Boolean
        Return Adapter_Present()
    End Function

    Public Shared Sub Reset_Control_Block()
    End Sub

End Class

Public Class I2CM

    Shared Registers As New Dictionary(Of Byte, Byte()) From {{184, New Byte(255) {}}, {186, New Byte(255) {}}}

    Public Shared Function Configure_PICkitSerial_For_I2CMaster() As Boolean
        Return Device.Adapter_Present()
    End Function

    Public Shared Function Configure_PICkitSerial_For_I2CMaster(ByVal p_AUX1_state As Boolean, ByVal p_AUX2_state As Boolean, ByVal p_AUX1_dir As Boolean, ByVal p_AUX2_dir As Boolean, ByVal p_Pullups As Boolean, ByVal p_Voltage As Double) As Boolean
        Return Device.Adapter_Present()
    End Function

    Public Shared Function Tell_PKSA_To_Use_External_Voltage_Source() As Boolean
        Return Device.Adapter_Present()
    End Function

    Public Shared Function Read(ByVal p_Slave_Addr As Byte, ByVal p_Start_Reg As Byte, ByVal p_Count As Byte, ByRef p_Data() As Byte, ByRef p_Script As String) As Boolean
        Return Transfer("Read", p_Slave_Addr, p_Start_Reg, p_Count, p_Data, p_Script)
    End Function

    Public Shared Function Write(ByVal p_Slave_Addr As Byte, ByVal p_Start_Reg As Byte, ByVal p_Count As Byte, ByRef p_Data() As Byte, ByRef p_Script As String) As Boolean
        Return Transfer("Write", p_Slave_Addr, p_Start_Reg, p_Count, p_Data, p_Script)
    End Function

    ' Moves p_Count bytes between p_Data(0) onward and the registers from p_Start_Reg, and prints
    ' one line with the address, the register and the bytes, in hex.
    Private Shared Function Transfer(ByVal p_Kind As String, ByVal p_Slave_Addr As Byte, ByVal p_Start_Reg As Byte, ByVal p_Count As Byte, ByVal p_Data() As Byte, ByRef p_Script As String) As Boolean
        Dim Bytes As String = ""
        Dim Answered As Boolean = Device.Adapter_Present() AndAlso
            Environment.GetEnvironmentVariable("PICKITS_BOARD") <> "absent" AndAlso Registers.ContainsKey(p_Slave_Addr)
        If Answered Then
            For k As Integer = 0 To p_Count - 1
                If p_Kind = "Write" Then
                    Registers(p_Slave_Addr)((p_Start_Reg + k) Mod 256) = p_Data(k)
                Else
                    p_Data(k) = Registers(p_Slave_Addr)((p_Start_Reg + k) Mod 256)
                End If
                Bytes = Bytes + " " + p_Data(k).ToString("X2")
            Next
        Else
            Bytes = " failed"
        End If
        p_Script = "I2C " + p_Kind + " 0x" + p_Slave_Addr.ToString("X2") + " register 0x" + p_Start_Reg.ToString("X2") + ":" + Bytes
        Console.WriteLine(p_Script)
        Return Answered
    End Function

End Class
