' Drives an MCP19117 evaluation board over I2C through a PICkit Serial adapter from a Windows
' Forms dialog. On load the form fills its controls with defaults, configures the adapter as I2C
' master and probes the board by reading one register. The ON/OFF radio pair then unlocks or locks
' the settings controls. Update_Controller encodes the settings into the shared Data buffer and
' sends 23 bytes in one write starting at Control_Table. The single-register read and write
' buttons use the same buffer and Slave_Addr, and every path reports status through UpdateTextBox,
' which appends colored text to the log box on the UI thread.
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports PICkitS
Imports Microsoft.VisualBasic.FileIO.FileSystem


Public Class MCP19117

    Structure D_ARRAY
        Dim info() As Byte
    End Structure

    ''' <summary>
    ''' Used only as the SyncLock target that serializes appends to the log box.
    ''' </summary>
    Dim UpdateTextboxLock As New DataObject

    ''' <summary>
    ''' Signature matches UpdateTextBox so that a call from another thread can be re-posted to the
    ''' UI thread through Invoke.
    ''' </summary>
    Delegate Sub Threaded_Textbox_Update(ByVal pText As String, ByVal pColor As System.Drawing.Color)
    'Global variables
    Public CONVERTER() As Byte = New Byte(3) {}
    Public TIMER1() As Byte = New Byte(3) {}
    ''' <summary>
    ''' Target I2C address for the next PICkitS read or write. Every I2C path sets it first, because
    ''' it still holds whichever address the last handler used.
    ''' </summary>
    Public Slave_Addr As Byte
    ''' <summary>
    ''' Filled by each PICkitS read and write call; nothing in this class reads it back.
    ''' </summary>
    Public Return_Str As String
    ''' <summary>
    ''' Set by each presence probe. The OFF handler uses it to decide whether to send the shut-down
    ''' sequence.
    ''' </summary>
    Public Controller_Present As Boolean
    ''' <summary>
    ''' Used when RadioButton_BANK0_Controller is checked, and always for the 23-byte configuration
    ''' write. Controller_Addr23 serves the other bank choice and the OFF-path probe.
    ''' </summary>
    Public Controller_Addr01 As Byte = 184
    Public Controller_Addr23 As Byte = 186
    ''' <summary>
    ''' First register of the block that Update_Controller writes as one 23-byte transfer.
    ''' </summary>
    Public Control_Table As Byte = &H20
    ''' <summary>
    ''' Read to detect the board at load and in the OFF handler, and written with zero before the
    ''' drivers are switched off.
    ''' </summary>
    Public SFR_PE1 As Byte = &H7
    Public SFR As Byte
    ''' <summary>
    ''' Shared transfer buffer. Reads land in Data(0), single writes send Data(0), and
    ''' Update_Controller fills Data(0) through Data(22), so any read overwrites a byte that a
    ''' previous build left here.
    ''' </summary>
    Public Data(0 To 23) As Byte
    Public AUX1_dir As Boolean
    Public AUX2_dir As Boolean
    Public AUX1_state As Boolean
    Public AUX2_state As Boolean
    ''' <summary>
    ''' Upper-nibble dead-time code. It keeps its value between calls, so PDRV text that matches no
    ''' case re-sends the last code.
    ''' </summary>
    Public PDRVDT As Byte = 0
    ''' <summary>
    ''' Lower-nibble dead-time code, added to PDRVDT to form Data(4).
    ''' </summary>
    Public SDRVDT As Byte = 0
    'Mask to hold the slave addresses
    Dim Slave_Mask As Byte = &H0
    ''' <summary>
    ''' Defaults copied into the numeric controls at load. SW_FREQ is restored when QR is
    ''' deselected, and QR_WDT_FREQ is forced while QR is selected.
    ''' </summary>
    Dim Current_Desired As Byte = 200
    Dim Sense_Resistor_Default = 200
    Dim SW_FREQ As Short = 150
    Dim QR_WDT_FREQ As Byte = 80
    Dim MAX_DUTY As Byte = 85
    Dim VINOV As Byte = 18
    Dim VINUV As Byte = 8
    Dim OV As Byte = 40
    ''' <summary>
    ''' Zero until the OFF handler first runs its checked branch. That first run only sets it to 1,
    ''' so no shut-down traffic is sent then.
    ''' </summary>
    Dim FirstCheck = 0
    ''' <summary>
    ''' Must equal one of the ComboBox_TESTPIN strings that Update_Controller compares, or no
    ''' test-pin bytes are encoded.
    ''' </summary>
    Dim TP As String = "QRS (Output of Desat Comparator)"
    Dim i As Integer
   
    ''' <summary>
    ''' Setting RadioButton_OFF at the end raises its handler if the selection changes. That handler
    ''' locks the settings controls, and because FirstCheck is still zero it sends no I2C traffic.
    ''' </summary>
    Private Sub MCP19117_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Put the current state of the UI in the dialog

        NumericUpDown_Current.Value = Current_Desired
        NumericUpDown_Resistor.Value = CDec(Sense_Resistor_Default)
        NumericUpDown_FREQ.Value = SW_FREQ
        NumericUpDown_DUTY.Value = MAX_DUTY
        NumericUpDown_INOV.Value = VINOV
        NumericUpDown_INUV.Value = VINUV
        NumericUpDown_OV.Value = OV

        ' With FF selected, Update_Controller derives the period byte from the frequency control
        ' instead of using the fixed QR value.
        RadioButton_FF.Checked = True
        ComboBox_TESTPIN.Text = TP
      
        CheckBox_Input_OVLO.Checked = True
        CheckBox_Input_UVLO.Checked = True
        CheckBox_Output_OVLO.Checked = True
        ' Keeping CheckBox4 clear leaves the advanced group disabled, and it lets the QR handler
        ' apply its dead-time and SLPCRCON presets.
        CheckBox4.Checked = False
        GroupBox15.Enabled = False

        ' These strings must match the texts that Update_Controller compares, including the
        ' leading spaces. The default " 128 ns delay" on both drivers encodes to 112 + 7 = 119 in
        ' Data(4).
        LEB_SETPOINTS.Text = "200ns"
        ICOACON_SETPOINTS.Text = " 0mV"
        PDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay"
        SDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay"
        SLPCRCON_UpDown1.Value = 41

        RadioButton_BANK0_Controller.Checked = True
        REG1_ADD_NumericUpDown.Value = 0
        REG1_DATA_NumericUpDown.Value = 0
        RadioButton2.Checked = True
        REG2_ADD_NumericUpDown.Value = 0
        REG2_DATA_NumericUpDown.Value = 0
        RadioButton4.Checked = True
        REG3_ADD_NumericUpDown.Value = 0
        REG3_DATA_NumericUpDown.Value = 0
        RadioButton6.Checked = True
        REG4_ADD_NumericUpDown.Value = 0
        REG4_DATA_NumericUpDown.Value = 0
        RadioButton8.Checked = True

        'Initialize PICKit Serial
        If PICkitS.Device.Initialize_PICkitSerial Then
            'Configure for I2C Master operation
            If (PICkitS.I2CM.Configure_PICkitSerial_For_I2CMaster()) Then
                UpdateTextBox("PICkit Serial correctly configured for I2C " + vbCrLf, System.Drawing.Color.Black)
            Else
                UpdateTextBox("Error configuring PICkit Serial for I2C" + vbCrLf, System.Drawing.Color.Red)
                ' After a configuration failure the control block is reset. The external pull-up
                ' call below still runs because it sits outside this If.
                PICkitS.Device.Reset_Control_Block()
            End If
            'Tell PKSA to use External Voltage Source for pull-up voltage
            PICkitS.I2CM.Tell_PKSA_To_Use_External_Voltage_Source()
        Else
            UpdateTextBox("Error initializing PICkit Serial" + vbCrLf, System.Drawing.Color.Red)
        End If

        'Detect the presence of an MCP19117 controller- MCP19117 Evaluation Board Should Be Connected
        Slave_Addr = Controller_Addr01
        ' Presence is judged only by whether the one-byte read succeeds; the byte that is read is
        ' not examined.
        If PICkitS.I2CM.Read(Slave_Addr, SFR_PE1, 1,
                 Data, Return_Str) Then
            UpdateTextBox("MCP19117 Evaluation Board Detected" + vbCrLf, System.Drawing.Color.Green)
            Controller_Present = True
            RadioButton_ON.Enabled = True
        Else
            UpdateTextBox("MCP19117 Evaluation Board Not Detected" + vbCrLf, System.Drawing.Color.Red)
            Controller_Present = False
            RadioButton_ON.Enabled = False
            ' After a failed probe the adapter is configured for I2C master again, so later button
            ' actions can retry.
            PICkitS.I2CM.Configure_PICkitSerial_For_I2CMaster()
        End If

        RadioButton_OFF.Checked = True

    End Sub

    ''' <summary>
    ''' From a non-UI thread the method re-invokes itself synchronously on the UI thread. It colors
    ''' the text by building it in a throwaway RichTextBox, selecting all of it and copying that
    ''' SelectedRtf into the display's current selection.
    ''' </summary>
    Private Sub UpdateTextBox(ByVal pText As String, ByVal pColor As System.Drawing.Color)

        If (Me.InvokeRequired) Then
            Dim d As New Threaded_Textbox_Update(AddressOf UpdateTextBox)
            Me.Invoke(d, New Object() {pText, pColor})
        Else
            SyncLock (UpdateTextboxLock)
                Dim _textBox As New System.Windows.Forms.RichTextBox()
                _textBox.Text = pText
                _textBox.SelectAll()
                _textBox.SelectionColor = pColor
                RichTextBox_Display.SelectedRtf = _textBox.SelectedRtf
                _textBox.Dispose()
                ' Moving the selection to the end makes the next SelectedRtf assignment append.
                ' Without this, new text would replace whatever the user had selected.
                RichTextBox_Display.SelectionStart = RichTextBox_Display.Text.Length
                RichTextBox_Display.ScrollToCaret()
            End SyncLock
        End If
    End Sub
  
    ''' <summary>
    ''' Runs both when QR is checked and when it is unchecked. In QR mode the frequency is forced to
    ''' QR_WDT_FREQ and locked, because Update_Controller then sends a fixed period. Leaving QR
    ''' restores SW_FREQ, and the duty resets to MAX_DUTY in both cases.
    ''' </summary>
    Private Sub RadioButton_QR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_QR.CheckedChanged
         If RadioButton_QR.Checked = True Then
            NumericUpDown_FREQ.Value = QR_WDT_FREQ
            NumericUpDown_FREQ.Enabled = False
            NumericUpDown_DUTY.Value = MAX_DUTY
            NumericUpDown_DUTY.Enabled = False
            ' The presets apply only while CheckBox4 is clear, so values chosen in the advanced
            ' group survive a mode change. For example, the QR preset " 240 ns delay" gives PDRVDT
            ' 224, and with SDRV at 7 this gives Data(4) = 231.
            If (CheckBox4.Checked = False) Then
                PDRV_DEADTIME_SETPOINTS.Text = " 240 ns delay"
                SDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay"
                SLPCRCON_UpDown1.Value = 3
                
            End If
        Else
            NumericUpDown_FREQ.Value = SW_FREQ
            NumericUpDown_FREQ.Enabled = True
            NumericUpDown_DUTY.Value = MAX_DUTY
            NumericUpDown_DUTY.Enabled = True
            If (CheckBox4.Checked = False) Then
                PDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay"
                SDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay"
                SLPCRCON_UpDown1.Value = 41

            End If
        End If
       
    End Sub
    ''' <summary>
    ''' An unchecked OFF means ON was chosen. The settings unlock, the protections and SYNC are
    ''' re-checked, FF is reselected, and the advanced group becomes available but stays unchecked.
    ''' A checked OFF locks the settings and, after the first run, probes Controller_Addr23, zeroes
    ''' SFR_PE1 there and sends a full update with the ON bit clear.
    ''' </summary>
    Private Sub RadioButton_OFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_OFF.CheckedChanged
        If RadioButton_OFF.Checked = False Then
            NumericUpDown_Current.Enabled = True
            NumericUpDown_Resistor.Enabled = True
            NumericUpDown_DUTY.Enabled = True
            NumericUpDown_FREQ.Enabled = True
            NumericUpDown_INOV.Enabled = True
            NumericUpDown_INUV.Enabled = True
            NumericUpDown_OV.Enabled = True
            RadioButton_QR.Enabled = True
            RadioButton_FF.Checked = True
            RadioButton_FF.Enabled = True
            Checkbox_SYNC.Enabled = True
            Checkbox_SYNC.Checked = True
            ComboBox_TESTPIN.Enabled = True
            CheckBox_Input_OVLO.Enabled = True
            CheckBox_Input_UVLO.Enabled = True
            CheckBox_Output_OVLO.Enabled = True
            CheckBox_Input_OVLO.Checked = True
            CheckBox_Input_UVLO.Checked = True
            CheckBox_Output_OVLO.Checked = True
            Switch_2.Enabled = True
            Switch_1.Enabled = True
            GroupBox15.Enabled = True
            CheckBox4.Enabled = True
            ' The advanced fields stay disabled until CheckBox4 is checked; clearing CheckBox4
            ' below keeps the checkbox and these fields in step.
            SLPCRCON_UpDown1.Enabled = False
            ICOACON_SETPOINTS.Enabled = False
            LEB_SETPOINTS.Enabled = False
            PDRV_DEADTIME_SETPOINTS.Enabled = False
            SDRV_DEADTIME_SETPOINTS.Enabled = False
            REG1_ADD_NumericUpDown.Enabled = False
            REG1_DATA_NumericUpDown.Enabled = False
            REG2_ADD_NumericUpDown.Enabled = False
            REG2_DATA_NumericUpDown.Enabled = False
            REG3_ADD_NumericUpDown.Enabled = False
            REG3_DATA_NumericUpDown.Enabled = False
            REG4_ADD_NumericUpDown.Enabled = False
            REG4_DATA_NumericUpDown.Enabled = False
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False
            RadioButton7.Enabled = False
            RadioButton8.Enabled = False
            CheckBox4.Checked = False

        Else
            NumericUpDown_Current.Enabled = False
            NumericUpDown_Resistor.Enabled = False
            NumericUpDown_DUTY.Enabled = False
            NumericUpDown_FREQ.Enabled = False
            NumericUpDown_INOV.Enabled = False
            NumericUpDown_INUV.Enabled = False
            NumericUpDown_OV.Enabled = False
            RadioButton_QR.Enabled = False
            RadioButton_FF.Enabled = False
            Checkbox_SYNC.Enabled = False
            ' With SYNC cleared here, the shut-down update sent below carries the 8 bit clear in
            ' Data(0).
            Checkbox_SYNC.Checked = False
            ComboBox_TESTPIN.Enabled = False
            CheckBox_Input_OVLO.Enabled = False
            CheckBox_Input_UVLO.Enabled = False
            CheckBox_Output_OVLO.Enabled = False
            Switch_2.Enabled = False
            Switch_1.Enabled = False
            CheckBox4.Enabled = False
            CheckBox4.Checked = False
            Slave_Addr = Controller_Addr23
            Data(0) = &H0

            ' FirstCheck is non-zero on every pass except the first one.
            If FirstCheck Then
                If PICkitS.I2CM.Read(Slave_Addr, SFR_PE1, 1,
             Data, Return_Str) Then
                    Controller_Present = True
                Else
                    Controller_Present = False
                End If

                If Controller_Present Then
                    ' The presence read above filled Data(0) with the register's value.
                    Data(0) = &H0
                    PICkitS.I2CM.Write(Slave_Addr, SFR_PE1, 1, Data, Return_Str)
                    ' RadioButton_ON is unchecked by now, so Update_Controller sends the block
                    ' with the 32 (enable) bit of Data(0) clear.
                    If Update_Controller() Then
                        UpdateTextBox("All Drivers Turned Off" + vbCrLf, System.Drawing.Color.Blue)
                    End If
                    RadioButton_ON.Enabled = True

                Else
                    UpdateTextBox("MCP19117 Evaluation Board Not Detected" + vbCrLf, System.Drawing.Color.Red)
                    RadioButton_ON.Enabled = False
                    PICkitS.Device.Reset_Control_Block()


                End If
            Else
                FirstCheck = 1
            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds the configuration block in Data from the form and writes it to Controller_Addr01
    ''' starting at Control_Table. It returns True only after a successful write; the over-range
    ''' exit and a failed write return the default False. A computed value outside 0..255 makes the
    ''' Byte conversion throw OverflowException, so the control ranges must keep every byte in
    ''' range.
    ''' </summary>
    Private Function Update_Controller() As Boolean
        Cursor.Current = Cursors.WaitCursor

        ' Flag bits in Data(0): input OVLO is 1, input UVLO 2, FF 4, SYNC 8, output OVLO 16 and ON
        ' 32. With the default checks and ON selected the byte is 63.
        Data(0) = &H0

        If CheckBox_Input_OVLO.Checked = True Then
            Data(0) = Data(0) + 1
        End If

        If CheckBox_Input_UVLO.Checked = True Then
            Data(0) = Data(0) + 2
        End If

        If (RadioButton_FF.Checked = True) Then
            Data(0) = Data(0) + 4
            ' The period byte is 8000 / frequency − 1; for 150 this is 52.33, stored as 52. The
            ' duty byte is that fraction of the period count: 0.85 × 53 = 45.05, stored as 45.
            Data(1) = ((8000 / NumericUpDown_FREQ.Value) - 1)
            Data(2) = CByte((NumericUpDown_DUTY.Value / 100) * (Data(1) + 1))
        Else
            ' QR mode sends a fixed period of &H9F, so the duty byte is 0.85 × 160 = 136 whatever
            ' the frequency control shows.
            Data(1) = &H9F
            Data(2) = CByte((NumericUpDown_DUTY.Value / 100) * (Data(1) + 1))

        End If

        If (Checkbox_SYNC.Checked = True) Then

            Data(0) = Data(0) + 8
        End If

        If CheckBox_Output_OVLO.Checked = True Then
            Data(0) = Data(0) + 16
        End If


        If RadioButton_ON.Checked = True Then
            Data(0) = Data(0) + 32
        End If

        ' This limit keeps Data(3) at most 255, since a product of exactly 123000 gives 255. The
        ' defaults give 200 × 200 × 255 / 123000 ≈ 82.9, stored as 83. Above the limit a warning
        ' is shown and nothing is sent.
        If NumericUpDown_Resistor.Value * NumericUpDown_Current.Value > 123000 Then
            MsgBox("Maximum Current Regulation Limits Exceeded!" + vbCrLf +
                          " Please Check 'Current Sense Resistor' and 'Output Current' settings" + vbCrLf + vbCrLf +
                           "ERROR TYPE: 'VREFCON' VALUE EXCEED '0xFF' ",
                            MsgBoxStyle.Exclamation,
                            "Warning")
            Exit Function


        End If

        Data(3) = CByte(NumericUpDown_Resistor.Value * NumericUpDown_Current.Value * 255 / 123000)

        ' The primary dead time fills the upper nibble in steps of 16 (16 ns → 0, 256 ns → 240),
        ' and the secondary code below fills the lower nibble with 0..15. Text that matches no
        ' case leaves the field's previous value.
        If (PDRV_DEADTIME_SETPOINTS.Text = " 16 ns delay") Then
            PDRVDT = 0
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 32 ns delay") Then
            PDRVDT = 16
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 48 ns delay") Then
            PDRVDT = 32
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 64 ns delay") Then
            PDRVDT = 48
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 80 ns delay") Then
            PDRVDT = 64
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 96 ns delay") Then
            PDRVDT = 80
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 112 ns delay") Then
            PDRVDT = 96
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay") Then
            PDRVDT = 112
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 144 ns delay") Then
            PDRVDT = 128
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 160 ns delay") Then
            PDRVDT = 144
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 176 ns delay") Then
            PDRVDT = 160
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 192 ns delay") Then
            PDRVDT = 176
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 208 ns delay") Then
            PDRVDT = 192
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 224 ns delay") Then
            PDRVDT = 208
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 240 ns delay") Then
            PDRVDT = 224
        ElseIf (PDRV_DEADTIME_SETPOINTS.Text = " 256 ns delay") Then
            PDRVDT = 240
        End If

        If (SDRV_DEADTIME_SETPOINTS.Text = " 16 ns delay") Then
            SDRVDT = 0
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 32 ns delay") Then
            SDRVDT = 1
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 48 ns delay") Then
            SDRVDT = 2
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 64 ns delay") Then
            SDRVDT = 3
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 80 ns delay") Then
            SDRVDT = 4
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 96 ns delay") Then
            SDRVDT = 5
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 112 ns delay") Then
            SDRVDT = 6
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 128 ns delay") Then
            SDRVDT = 7
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 144 ns delay") Then
            SDRVDT = 8
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 160 ns delay") Then
            SDRVDT = 9
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 176 ns delay") Then
            SDRVDT = 10
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 192 ns delay") Then
            SDRVDT = 11
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 208 ns delay") Then
            SDRVDT = 12
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 224 ns delay") Then
            SDRVDT = 13
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 240 ns delay") Then
            SDRVDT = 14
        ElseIf (SDRV_DEADTIME_SETPOINTS.Text = " 256 ns delay") Then
            SDRVDT = 15
        End If


        Data(4) = PDRVDT + SDRVDT
        ' The under-voltage code is the base-1.03 logarithm of INUV/3.5. For 8 this is
        ' ln(2.286)/ln(1.03) ≈ 27.97, stored as 28. A value below 3.5 gives a negative result, and
        ' the conversion throws.
        Data(5) = CByte((Math.Log(NumericUpDown_INUV.Value / 3.5)) / Math.Log(1.03))
        ' The same scale with divisor 7 is used for input over-voltage: 18 gives
        ' ln(2.571)/ln(1.03) ≈ 31.95, stored as 32.
        Data(6) = CByte(Math.Log(NumericUpDown_INOV.Value / 7) / Math.Log(1.03))
        ' For the output over-voltage code, 40 gives 40 × 4.02 × 255 / 255.8892 ≈ 160.24, stored
        ' as 160.
        Data(7) = CByte(NumericUpDown_OV.Value * 4.02 * (2 ^ 8 - 1) / 255.8892)

        ' The first five entries vary Data(8) with Data(9) = 0. The rest use Data(8) = &H9 and
        ' vary Data(9) in multiples of 4. Text that matches no entry leaves whatever Data(8) and
        ' Data(9) already held, which may be bytes from an earlier read.
        If ComboBox_TESTPIN.Text = "QRS (Output of Desat Comparator)" Then
            Data(8) = &H88
            Data(9) = &H0
        ElseIf ComboBox_TESTPIN.Text = "PWM_L (PWM output after monostable)" Then
            Data(8) = &H98
            Data(9) = &H0
        ElseIf ComboBox_TESTPIN.Text = "PWM (Oscillator Output from the Micro-controller)" Then
            Data(8) = &HA8
            Data(9) = &H0
        ElseIf ComboBox_TESTPIN.Text = "TMR2EQ (When TMR2 equals PR2)" Then
            Data(8) = &HB8
            Data(9) = &H0
        ElseIf ComboBox_TESTPIN.Text = "OV (Over Voltage Comparator Output)" Then
            Data(8) = &HC8
            Data(9) = &H0
        ElseIf ComboBox_TESTPIN.Text = "VIN/15.533" Then
            Data(8) = &H9
            Data(9) = &H0
        ElseIf ComboBox_TESTPIN.Text = "VREF (DAC Reference voltage setting current regulation level)" Then
            Data(8) = &H9
            Data(9) = &H4

        ElseIf ComboBox_TESTPIN.Text = "OV_REF (Reference for over voltage comparator)" Then
            Data(8) = &H9
            Data(9) = &H8
        ElseIf ComboBox_TESTPIN.Text = "VBGR (Bandgap Reference)" Then
            Data(8) = &H9
            Data(9) = &HC
        ElseIf ComboBox_TESTPIN.Text = "Vs (Voltage proportional to VOUT)" Then
            Data(8) = &H9
            Data(9) = &H10
        ElseIf ComboBox_TESTPIN.Text = "EA_SC (Error amp after slope compensation output)" Then
            Data(8) = &H9
            Data(9) = &H14
        ElseIf ComboBox_TESTPIN.Text = "A2 (Secondary Current sense amplifier output)" Then
            Data(8) = &H9
            Data(9) = &H18
        ElseIf ComboBox_TESTPIN.Text = "IP_ADJ (IP after Pedestal and offset adjust)" Then
            Data(8) = &H9
            Data(9) = &H28
        ElseIf ComboBox_TESTPIN.Text = "IP_OFF (IP offset reference)" Then
            Data(8) = &H9
            Data(9) = &H2C
        ElseIf ComboBox_TESTPIN.Text = "VDR/n (VDR/n analog driver measurement)" Then
            Data(8) = &H9
            Data(9) = &H30
        ElseIf ComboBox_TESTPIN.Text = "TEMP_SNS (Analog voltage representing internal temperature)" Then
            Data(8) = &H9
            Data(9) = &H34

        ElseIf ComboBox_TESTPIN.Text = "GPA0/AN0" Then
            Data(8) = &H9
            Data(9) = &H60
        ElseIf ComboBox_TESTPIN.Text = "GPA1/AN1" Then
            Data(8) = &H9
            Data(9) = &H64
        ElseIf ComboBox_TESTPIN.Text = "GPA2/AN2" Then
            Data(8) = &H9
            Data(9) = &H68

        ElseIf ComboBox_TESTPIN.Text = "GPA3/AN3" Then
            Data(8) = &H9
            Data(9) = &H6C
        ElseIf ComboBox_TESTPIN.Text = "GPB1/AN4" Then
            Data(8) = &H9
            Data(9) = &H70
        End If

        ' The four user register pairs are packed with their addresses in Data(10..13) and their
        ' values in Data(14..17), in the same order.
        Data(10) = CByte(REG1_ADD_NumericUpDown.Value)
        Data(11) = CByte(REG2_ADD_NumericUpDown.Value)
        Data(12) = CByte(REG3_ADD_NumericUpDown.Value)
        Data(13) = CByte(REG4_ADD_NumericUpDown.Value)


        Data(14) = CByte(REG1_DATA_NumericUpDown.Value)
        Data(15) = CByte(REG2_DATA_NumericUpDown.Value)
        Data(16) = CByte(REG3_DATA_NumericUpDown.Value)
        Data(17) = CByte(REG4_DATA_NumericUpDown.Value)

        ' Blanking texts map to their index, 0ns through 200ns giving 0..3. Text that matches no
        ' case keeps the buffer's previous byte.
        If LEB_SETPOINTS.Text = "0ns" Then
            Data(18) = &H0
        ElseIf LEB_SETPOINTS.Text = "50ns" Then
            Data(18) = &H1
        ElseIf LEB_SETPOINTS.Text = "100ns" Then
            Data(18) = &H2
        ElseIf LEB_SETPOINTS.Text = "200ns" Then
            Data(18) = &H3

        End If


        ' Offsets from 0mV to 750mV in 50-mV steps map to 0..15, so " 300mV" gives 6.
        If ICOACON_SETPOINTS.Text = " 0mV" Then
            Data(19) = &H0
        ElseIf ICOACON_SETPOINTS.Text = " 50mV" Then
            Data(19) = &H1
        ElseIf ICOACON_SETPOINTS.Text = " 100mV" Then
            Data(19) = &H2
        ElseIf ICOACON_SETPOINTS.Text = " 150mV" Then
            Data(19) = &H3
        ElseIf ICOACON_SETPOINTS.Text = " 200mV" Then
            Data(19) = &H4
        ElseIf ICOACON_SETPOINTS.Text = " 250mV" Then
            Data(19) = &H5
        ElseIf ICOACON_SETPOINTS.Text = " 300mV" Then
            Data(19) = &H6
        ElseIf ICOACON_SETPOINTS.Text = " 350mV" Then
            Data(19) = &H7
        ElseIf ICOACON_SETPOINTS.Text = " 400mV" Then
            Data(19) = &H8
        ElseIf ICOACON_SETPOINTS.Text = " 450mV" Then
            Data(19) = &H9
        ElseIf ICOACON_SETPOINTS.Text = " 500mV" Then
            Data(19) = &HA
        ElseIf ICOACON_SETPOINTS.Text = " 550mV" Then
            Data(19) = &HB
        ElseIf ICOACON_SETPOINTS.Text = " 600mV" Then
            Data(19) = &HC
        ElseIf ICOACON_SETPOINTS.Text = " 650mV" Then
            Data(19) = &HD
        ElseIf ICOACON_SETPOINTS.Text = " 700mV" Then
            Data(19) = &HE
        ElseIf ICOACON_SETPOINTS.Text = " 750mV" Then
            Data(19) = &HF
        End If
        ' Data(21) collects RadioButton1, 3, 5 and 7 as bits 1, 2, 4 and 8, and Switch_1 and
        ' Switch_2 as 16 and 32.
        Data(20) = CByte(SLPCRCON_UpDown1.Value)
        Data(21) = 0

        If (RadioButton1.Checked = True) Then
            Data(21) = Data(21) + 1
        End If

        If (RadioButton3.Checked = True) Then
            Data(21) = Data(21) + 2
        End If

        If (RadioButton5.Checked = True) Then
            Data(21) = Data(21) + 4
        End If

        If (RadioButton7.Checked = True) Then
            Data(21) = Data(21) + 8
        End If


        i = i + 1

        If (Switch_1.Checked = True) Then
            Data(21) = Data(21) + 16
        End If

        If (Switch_2.Checked = True) Then
            Data(21) = Data(21) + 32
        End If

        ' The last of the 23 bytes sent is always 1.
        Data(22) = 1


        Slave_Addr = Controller_Addr01

        ' Only Data(0) through Data(22) go out; Data(23) is never transmitted.
        If PICkitS.I2CM.Write(Slave_Addr, Control_Table, 23,
                   Data, Return_Str) Then
            UpdateTextBox("MCP19117 Evaluation Board Update Successful" + vbCrLf, System.Drawing.Color.Black)
            Update_Controller = True
        Else
            UpdateTextBox("Error Updating MCP19117 Evaluation Board" + vbCrLf, System.Drawing.Color.Red)
            PICkitS.Device.Reset_Control_Block()
        End If

        ' After a write attempt, even a failed one, QR and FF are locked; the ON branch of the OFF
        ' handler enables them again.
        RadioButton_QR.Enabled = False
        RadioButton_FF.Enabled = False
        Cursor.Current = Cursors.Default

    End Function


    ''' <summary>
    ''' Sends the current settings. The return value is ignored here because status already appears
    ''' in the log box.
    ''' </summary>
    Private Sub UpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateController.Click
        Update_Controller()

    End Sub

    ''' <summary>
    ''' Reconfigures the adapter for I2C master with explicit arguments, without probing the board.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Initialize PICKit Serial

        If PICkitS.I2CM.Configure_PICkitSerial_For_I2CMaster(True, True, True, True, False, 5) Then 
                UpdateTextBox("PICkit Serial Correctly configured for I2C mode" + vbCrLf, System.Drawing.Color.Black)
        Else
            UpdateTextBox("Error configuring PICkit Serial for I2C" + vbCrLf, System.Drawing.Color.Red)
            PICkitS.Device.Reset_Control_Block()
        End If

    End Sub

    ''' <summary>
    ''' Reconfigures the adapter and tries a one-byte read of register &amp;H9F at
    ''' Controller_Addr01. The read succeeding is the only thing that enables ON.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        'detect the presence of a Controller
        'MCP19117 Evaluation Board Should Be Connected
        PICkitS.I2CM.Configure_PICkitSerial_For_I2CMaster()
        Slave_Addr = Controller_Addr01
        SFR = &H9F

        If PICkitS.I2CM.Read(Slave_Addr, SFR, 1,
                 Data, Return_Str) Then
            UpdateTextBox("MCP19117 Evaluation Board Detected" + vbCrLf, System.Drawing.Color.Green)
            Controller_Present = True
            RadioButton_ON.Enabled = True
        Else
            UpdateTextBox("MCP19117 Evaluation Board Not Detected" + vbCrLf, System.Drawing.Color.Red)
            Controller_Present = False
            RadioButton_ON.Enabled = False
            PICkitS.Device.Reset_Control_Block()


        End If

    End Sub


    ''' <summary>
    ''' Writes NumericUpDown_DATA as a single byte, taken from Data(0), to register
    ''' NumericUpDown_ADD at the selected bank's address. A failed write resets the control block.
    ''' </summary>
    Private Sub Button_Write_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Write.Click
                                      
        If RadioButton_BANK0_Controller.Checked = True Then            
                Slave_Addr = Controller_Addr01
               
        Else
                Slave_Addr = Controller_Addr23
               
        End If

        SFR = CByte(NumericUpDown_ADD.Value)

        Data(0) = CByte(NumericUpDown_DATA.Value)

        If PICkitS.I2CM.Write(Slave_Addr, SFR, 1,
             Data, Return_Str) Then
            UpdateTextBox("MCP19117 Register Write Successful" + vbCrLf, System.Drawing.Color.Black)
        Else
            UpdateTextBox("MCP19117 Register Write Not Successful" + vbCrLf, System.Drawing.Color.Red)
            PICkitS.Device.Reset_Control_Block()

        End If

    End Sub

    ''' <summary>
    ''' Reads one byte into Data(0) and shows it. A failed read leaves NumericUpDown_DATA unchanged
    ''' and resets the control block.
    ''' </summary>
    Private Sub Button_READ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_READ.Click

        If RadioButton_BANK0_Controller.Checked = True Then
            Slave_Addr = Controller_Addr01
        Else
            Slave_Addr = Controller_Addr23
        End If

        SFR = CByte(NumericUpDown_ADD.Value)

        If PICkitS.I2CM.Read(Slave_Addr, SFR, 1,
                     Data, Return_Str) Then
            NumericUpDown_DATA.Value = Data(0)

            UpdateTextBox("MCP19117 Register Read Successful" + vbCrLf, System.Drawing.Color.Black)
        Else
            UpdateTextBox("MCP19117 Register Read Not Successful" + vbCrLf, System.Drawing.Color.Red)
            PICkitS.Device.Reset_Control_Block()
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables the whole advanced group together. This list must stay in step with the
    ''' OFF handler, which disables the same controls.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

        If CheckBox4.Checked = True Then

            SLPCRCON_UpDown1.Enabled = True
            ICOACON_SETPOINTS.Enabled = True
            LEB_SETPOINTS.Enabled = True
            PDRV_DEADTIME_SETPOINTS.Enabled = True
            SDRV_DEADTIME_SETPOINTS.Enabled = True

            REG1_ADD_NumericUpDown.Enabled = True
            REG1_DATA_NumericUpDown.Enabled = True
            REG2_ADD_NumericUpDown.Enabled = True
            REG2_DATA_NumericUpDown.Enabled = True
            REG3_ADD_NumericUpDown.Enabled = True
            REG3_DATA_NumericUpDown.Enabled = True
            REG4_ADD_NumericUpDown.Enabled = True
            REG4_DATA_NumericUpDown.Enabled = True

            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
            RadioButton5.Enabled = True
            RadioButton6.Enabled = True
            RadioButton7.Enabled = True
            RadioButton8.Enabled = True
        Else
            SLPCRCON_UpDown1.Enabled = False
            ICOACON_SETPOINTS.Enabled = False
            LEB_SETPOINTS.Enabled = False
            PDRV_DEADTIME_SETPOINTS.Enabled = False
            SDRV_DEADTIME_SETPOINTS.Enabled = False

            REG1_ADD_NumericUpDown.Enabled = False
            REG1_DATA_NumericUpDown.Enabled = False
            REG2_ADD_NumericUpDown.Enabled = False
            REG2_DATA_NumericUpDown.Enabled = False
            REG3_ADD_NumericUpDown.Enabled = False
            REG3_DATA_NumericUpDown.Enabled = False
            REG4_ADD_NumericUpDown.Enabled = False
            REG4_DATA_NumericUpDown.Enabled = False

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False
            RadioButton7.Enabled = False
            RadioButton8.Enabled = False


        End If

    End Sub

    ''' <summary>
    ''' Each protection checkbox enables only its threshold control. Update_Controller still
    ''' computes the threshold byte while the control is disabled; only the matching flag bit in
    ''' Data(0) changes.
    ''' </summary>
    Private Sub CheckBox_Input_OVLO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Input_OVLO.CheckedChanged

        If CheckBox_Input_OVLO.Checked = True Then
            NumericUpDown_INOV.Enabled = True
        Else
            NumericUpDown_INOV.Enabled = False
        End If

    End Sub

    Private Sub CheckBox_Input_UVLO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Input_UVLO.CheckedChanged

        If CheckBox_Input_UVLO.Checked = True Then
            NumericUpDown_INUV.Enabled = True
        Else
            NumericUpDown_INUV.Enabled = False
        End If

    End Sub

    Private Sub CheckBox_Output_OVLO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Output_OVLO.CheckedChanged

        If CheckBox_Output_OVLO.Checked = True Then
            NumericUpDown_OV.Enabled = True
        Else
            NumericUpDown_OV.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Selects OFF, which runs the shut-down path in RadioButton_OFF_CheckedChanged only if OFF was
    ''' not already selected.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RadioButton_OFF.Checked = True

    End Sub

End Class
