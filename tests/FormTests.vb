Imports System.Windows.Forms
Imports MCP19117_FLYBACK_STANDALONE_GUI
Imports Xunit

' Drives the form on the PICkitS stand-in as a user would, then reads back what the board holds.
Public Class FormTests

    Private Function Open_Form(ByVal pBoard As String) As MCP19117
        Environment.SetEnvironmentVariable("PICKITS_BOARD", pBoard)
        Dim form As New MCP19117
        form.Show()
        Return form
    End Function

    Private Function Board_Bytes(ByVal pAddr As Byte, ByVal pReg As Byte, ByVal pCount As Byte) As Byte()
        Dim bytes(pCount - 1) As Byte
        Dim script As String = ""
        Assert.True(PICkitS.I2CM.Read(pAddr, pReg, pCount, bytes, script))
        Return bytes
    End Function

    ''' <summary>
    ''' Unplugs and replugs the board mid-test by changing the variable, then re-detects with
    ''' Button3. EndsWith on the trimmed log checks only the newest line, because "Board Detected"
    ''' from startup stays earlier in the text.
    ''' </summary>
    <Fact>
    Public Sub Start_And_Connect()
        Using form As MCP19117 = Open_Form(Nothing)
            Assert.Contains("PICkit Serial correctly configured for I2C", form.RichTextBox_Display.Text)
            Assert.Contains("MCP19117 Evaluation Board Detected", form.RichTextBox_Display.Text)
            Assert.True(form.RadioButton_ON.Enabled)
            form.Button2.PerformClick()
            Assert.Contains("PICkit Serial Correctly configured for I2C mode", form.RichTextBox_Display.Text)
            Environment.SetEnvironmentVariable("PICKITS_BOARD", "absent")
            form.Button3.PerformClick()
            Assert.EndsWith("MCP19117 Evaluation Board Not Detected", form.RichTextBox_Display.Text.TrimEnd())
            Assert.False(form.RadioButton_ON.Enabled)
            Environment.SetEnvironmentVariable("PICKITS_BOARD", Nothing)
            form.Button3.PerformClick()
            Assert.EndsWith("MCP19117 Evaluation Board Detected", form.RichTextBox_Display.Text.TrimEnd())
            Assert.True(form.RadioButton_ON.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Start_Without_Board_Or_Adapter()
        ' With "absent" the adapter setup calls still succeed, but every transfer fails.
        ' DoesNotContain("Board Detected") tells the cases apart because "Board Not Detected" does
        ' not contain that substring.
        Using form As MCP19117 = Open_Form("absent")
            Assert.Contains("MCP19117 Evaluation Board Not Detected", form.RichTextBox_Display.Text)
            Assert.DoesNotContain("Board Detected", form.RichTextBox_Display.Text)
            Assert.False(form.RadioButton_ON.Enabled)
        End Using
        ' With "no-adapter", Initialize_PICkitSerial itself returns False, so the initialization
        ' error is logged as well as the failed detection.
        Using form As MCP19117 = Open_Form("no-adapter")
            Assert.Contains("Error initializing PICkit Serial", form.RichTextBox_Display.Text)
            Assert.Contains("MCP19117 Evaluation Board Not Detected", form.RichTextBox_Display.Text)
            Assert.False(form.RadioButton_ON.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Drivers_On_And_Off()
        Using form As MCP19117 = Open_Form(Nothing)
            form.NumericUpDown_ADD.Value = &H20
            form.NumericUpDown_DATA.Value = &HAA
            form.Button_Write.PerformClick()
            Assert.False(form.NumericUpDown_Current.Enabled)
            form.RadioButton_ON.PerformClick()
            Assert.True(form.NumericUpDown_Current.Enabled)
            Assert.True(form.CheckBox4.Enabled)
            Assert.Equal(Of Byte)(&HAA, Board_Bytes(184, &H20, 1)(0))
            form.UpdateController.PerformClick()
            Assert.Equal(Of Byte)(&H3F, Board_Bytes(184, &H20, 1)(0))
            Dim script As String = ""
            PICkitS.I2CM.Write(186, &H7, 1, New Byte() {&H20}, script)
            form.Button1.PerformClick()
            Assert.Equal(Of Byte)(0, Board_Bytes(186, &H7, 1)(0))
            Assert.Equal(Of Byte)(&H17, Board_Bytes(184, &H20, 1)(0))
            Assert.EndsWith("All Drivers Turned Off", form.RichTextBox_Display.Text.TrimEnd())
            Assert.False(form.NumericUpDown_Current.Enabled)
            Assert.True(form.RadioButton_ON.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Reads the whole 23-byte block from 0x20 through 0x36 in one call, so a value landing one
    ''' register off fails the comparison as surely as a wrong value.
    ''' </summary>
    <Fact>
    Public Sub Update_Writes_The_Control_Table()
        Using form As MCP19117 = Open_Form(Nothing)
            form.RadioButton_ON.PerformClick()
            form.NumericUpDown_FREQ.Value = 200
            form.NumericUpDown_DUTY.Value = 50
            form.NumericUpDown_Current.Value = 300
            form.NumericUpDown_Resistor.Value = 100
            form.NumericUpDown_INUV.Value = 4
            form.NumericUpDown_INOV.Value = 24
            form.NumericUpDown_OV.Value = 60
            form.Checkbox_SYNC.Checked = False
            form.ComboBox_TESTPIN.SelectedItem = "VREF (DAC Reference voltage setting current regulation level)"
            form.Switch_1.Checked = True
            form.UpdateController.PerformClick()
            Assert.Equal(New Byte() {&H37, 39, 20, 62, &H77, 5, 42, 240, &H9, &H4, 0, 0, 0, 0, 0, 0, 0, 0, 3, 0, 41, 16, 1},
                         Board_Bytes(184, &H20, 23))
            Assert.EndsWith("MCP19117 Evaluation Board Update Successful", form.RichTextBox_Display.Text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub Operating_Mode_And_Protections()
        ' Quasi-resonant mode pins the frequency at 80 and locks it, and presets dead time and
        ' slope. Unchecking the three protection boxes disables all three limit inputs, which one
        ' Or of the Enabled flags checks.
        Using form As MCP19117 = Open_Form(Nothing)
            form.RadioButton_ON.PerformClick()
            form.RadioButton_QR.PerformClick()
            Assert.Equal(80D, form.NumericUpDown_FREQ.Value)
            Assert.False(form.NumericUpDown_FREQ.Enabled)
            Assert.Equal(" 240 ns delay", form.PDRV_DEADTIME_SETPOINTS.Text)
            Assert.Equal(3D, form.SLPCRCON_UpDown1.Value)
            form.CheckBox_Input_OVLO.Checked = False
            form.CheckBox_Input_UVLO.Checked = False
            form.CheckBox_Output_OVLO.Checked = False
            Assert.False(form.NumericUpDown_INOV.Enabled Or form.NumericUpDown_INUV.Enabled Or form.NumericUpDown_OV.Enabled)
            form.UpdateController.PerformClick()
            ' Five bytes from 0x20 plus the single byte at 0x34 are checked after the update made
            ' with protections off.
            Assert.Equal(New Byte() {&H28, &H9F, 136, 83, &HE7}, Board_Bytes(184, &H20, 5))
            Assert.Equal(Of Byte)(3, Board_Bytes(184, &H34, 1)(0))
            Assert.False(form.RadioButton_FF.Enabled)
            form.CheckBox_Output_OVLO.Checked = True
            Assert.True(form.NumericUpDown_OV.Enabled)

            ' With Enable Edit checked, going back to fixed frequency keeps the edited dead time and slope.
            form.RadioButton_OFF.PerformClick()
            ' Off then On resets the controls before the Enable Edit scenario. Returning to FF
            ' yields frequency 150 while the slope keeps the edited 10.
            form.RadioButton_ON.PerformClick()
            form.RadioButton_QR.PerformClick()
            form.CheckBox4.Checked = True
            form.SLPCRCON_UpDown1.Value = 10
            form.RadioButton_FF.PerformClick()
            Assert.Equal(150D, form.NumericUpDown_FREQ.Value)
            Assert.Equal(" 240 ns delay", form.PDRV_DEADTIME_SETPOINTS.Text)
            Assert.Equal(10D, form.SLPCRCON_UpDown1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Advanced_Register_Update()
        ' The register address boxes stay disabled until CheckBox4 is checked, and then the
        ' advanced controls unlock together.
        Using form As MCP19117 = Open_Form(Nothing)
            form.RadioButton_ON.PerformClick()
            Assert.False(form.REG1_ADD_NumericUpDown.Enabled)
            form.CheckBox4.Checked = True
            Assert.True(form.REG1_ADD_NumericUpDown.Enabled And form.LEB_SETPOINTS.Enabled And form.RadioButton7.Enabled)
            form.LEB_SETPOINTS.SelectedItem = "50ns"
            form.ICOACON_SETPOINTS.SelectedItem = " 750mV"
            form.PDRV_DEADTIME_SETPOINTS.SelectedItem = " 32 ns delay"
            form.SDRV_DEADTIME_SETPOINTS.SelectedItem = " 256 ns delay"
            form.SLPCRCON_UpDown1.Value = &H7F
            form.REG1_ADD_NumericUpDown.Value = &H10
            form.REG1_DATA_NumericUpDown.Value = &H55
            form.RadioButton1.PerformClick()
            form.REG4_ADD_NumericUpDown.Value = &H30
            form.REG4_DATA_NumericUpDown.Value = &H66
            form.RadioButton7.PerformClick()
            form.Switch_2.Checked = True
            form.UpdateController.PerformClick()
            Assert.Equal(Of Byte)(&H1F, Board_Bytes(184, &H24, 1)(0))
            ' Twelve bytes from 0x2A through 0x35 are compared in one read, so a layout shift is
            ' caught.
            Assert.Equal(New Byte() {&H10, 0, 0, &H30, &H55, 0, 0, &H66, 1, &HF, &H7F, &H29}, Board_Bytes(184, &H2A, 12))
        End Using
    End Sub

    <Fact>
    Public Sub Register_Online_Adjust()
        Using form As MCP19117 = Open_Form(Nothing)
            form.RadioButton_BANK2_Controller.PerformClick()
            form.NumericUpDown_ADD.Value = &H42
            form.NumericUpDown_DATA.Value = &H5A
            form.Button_Write.PerformClick()
            Assert.EndsWith("MCP19117 Register Write Successful", form.RichTextBox_Display.Text.TrimEnd())
            Assert.Equal(Of Byte)(&H5A, Board_Bytes(186, &H42, 1)(0))
            Assert.NotEqual(Of Byte)(&H5A, Board_Bytes(184, &H42, 1)(0))
            ' DATA is zeroed before the read, so a value of 0x5A afterwards can only have come
            ' from the board.
            form.NumericUpDown_DATA.Value = 0
            form.Button_READ.PerformClick()
            Assert.Equal(CDec(&H5A), form.NumericUpDown_DATA.Value)
            Assert.EndsWith("MCP19117 Register Read Successful", form.RichTextBox_Display.Text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub Current_Limit_Warns_And_Writes_Nothing()
        Using form As MCP19117 = Open_Form(Nothing)
            form.RadioButton_ON.PerformClick()
            form.UpdateController.PerformClick()
            form.NumericUpDown_Resistor.Value = 500
            form.NumericUpDown_Current.Value = 247
            Dim warning As String = ""
            ' A Windows Forms timer ticks on the UI thread only while a message loop runs. That
            ' happens while PerformClick is blocked in the warning window's modal loop. Each tick
            ' closes the first open form other than the main one and records its title.
            Dim closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms
                                            If box IsNot form Then
                                                warning = box.Text
                                                box.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            ' The timer keeps running across both clicks, so the warning raised by Update and the
            ' one raised by Button1 are both closed.
            closer.Start()
            Dim log As String = form.RichTextBox_Display.Text
            form.UpdateController.PerformClick()
            ' Turning off with the same settings stops at the same warning, so it claims nothing.
            form.Button1.PerformClick()
            closer.Dispose()
            Assert.Equal("Warning", warning)
            Assert.Equal(log, form.RichTextBox_Display.Text)
            ' 83 is the value the first, unwarned update left in 0x23. Reading it unchanged shows
            ' the warned update wrote nothing there.
            Assert.Equal(Of Byte)(83, Board_Bytes(184, &H23, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Lost_Board_Logs_Errors()
        ' The board disappears after the drivers are on, and each action then logs its own failure
        ' line, checked as the newest log line. Turning off ends with the board reported missing,
        ' and ON is disabled. The variable is left at "absent", and the next Open_Form resets it.
        Using form As MCP19117 = Open_Form(Nothing)
            form.RadioButton_ON.PerformClick()
            Environment.SetEnvironmentVariable("PICKITS_BOARD", "absent")
            form.UpdateController.PerformClick()
            Assert.EndsWith("Error Updating MCP19117 Evaluation Board", form.RichTextBox_Display.Text.TrimEnd())
            form.Button_Write.PerformClick()
            Assert.EndsWith("MCP19117 Register Write Not Successful", form.RichTextBox_Display.Text.TrimEnd())
            form.Button_READ.PerformClick()
            Assert.EndsWith("MCP19117 Register Read Not Successful", form.RichTextBox_Display.Text.TrimEnd())
            form.Button1.PerformClick()
            Assert.EndsWith("MCP19117 Evaluation Board Not Detected", form.RichTextBox_Display.Text.TrimEnd())
            Assert.False(form.RadioButton_ON.Enabled)
        End Using
    End Sub
End Class
