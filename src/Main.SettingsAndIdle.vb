' Saves Main form settings under HKCU\SOFTWARE\Selvilia whenever their controls change, toggles
' calibration input visibility, and sends the PCAN-Basic idle traffic. Each settings handler
' checks SelviliaKeyExists and creates the key first if needed. It then opens the key writable,
' stores one named value and closes it. IdleTimer_Tick uses the IdleTicks counter and the
' RPM1L/RPM1R/RPM2L/RPM2R values. It sends a step frame on every tick, and a block of
' configuration frames while all four RPM values are zero or when the counter wraps. The mode
' radio buttons send the same 0x785 frame as soon as they are selected, so the device gets a mode
' change without waiting for the periodic resend.
Imports Peak.Can.Basic
Imports Microsoft.Win32

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#Region "CAN adapter declarations"

#End Region
#End Region

    ''' <summary>
    ''' Saves the chosen text under Analog3CalibrationSelection before changing visibility. "Manual
    ''' 2 point calibration" shows Label170, Label174 and the four TextBoxAnalog3 V1/V2/C1/C2 boxes,
    ''' and "Bosch Temp sensor" hides them. Any other text leaves visibility as it was.
    ''' </summary>
    Private Sub ComboBoxAnalog3CalibSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAnalog3CalibSel.SelectedIndexChanged
        If Not SelviliaKeyExists() Then
            ' CreateSubKey returns an open key, which is closed at once. The key is then reopened
            ' with True because OpenSubKey without it gives a read-only key and SetValue would
            ' fail.
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            ' Text is a String, so the value is stored as REG_SZ and read back as text.
            newKey.SetValue("Analog3CalibrationSelection", ComboBoxAnalog3CalibSel.Text)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("Analog3CalibrationSelection", ComboBoxAnalog3CalibSel.Text)
            existingKey.Close()
        End If
        If ComboBoxAnalog3CalibSel.Text = "Manual 2 point calibration" Then
            Label170.Visible = True
            Label174.Visible = True
            TextBoxAnalog3V1.Visible = True
            TextBoxAnalog3V2.Visible = True
            TextBoxAnalog3C1.Visible = True
            TextBoxAnalog3C2.Visible = True
        ElseIf ComboBoxAnalog3CalibSel.Text = "Bosch Temp sensor" Then
            Label170.Visible = False
            Label174.Visible = False
            TextBoxAnalog3V1.Visible = False
            TextBoxAnalog3V2.Visible = False
            TextBoxAnalog3C1.Visible = False
            TextBoxAnalog3C2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only stores the loss mode text, and nothing else in this file reacts to it.
    ''' </summary>
    Private Sub ComboBoxLossMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxLossMode.SelectedIndexChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("LossMode", ComboBoxLossMode.Text)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("LossMode", ComboBoxLossMode.Text)
            existingKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the Analog 3 handler, but it saves Analog4CalibrationSelection and toggles
    ''' Label176, Label180 and the TextBoxAnalog4 boxes.
    ''' </summary>
    Private Sub ComboBoxAnalog4CalibSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAnalog4CalibSel.SelectedIndexChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("Analog4CalibrationSelection", ComboBoxAnalog4CalibSel.Text)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("Analog4CalibrationSelection", ComboBoxAnalog4CalibSel.Text)
            existingKey.Close()
        End If
        If ComboBoxAnalog4CalibSel.Text = "Manual 2 point calibration" Then
            Label176.Visible = True
            Label180.Visible = True
            TextBoxAnalog4V1.Visible = True
            TextBoxAnalog4V2.Visible = True
            TextBoxAnalog4C1.Visible = True
            TextBoxAnalog4C2.Visible = True
        ElseIf ComboBoxAnalog4CalibSel.Text = "Bosch Temp sensor" Then
            Label176.Visible = False
            Label180.Visible = False
            TextBoxAnalog4V1.Visible = False
            TextBoxAnalog4V2.Visible = False
            TextBoxAnalog4C1.Visible = False
            TextBoxAnalog4C2.Visible = False
        End If
    End Sub

#Region "Idle mode timer, used to tick EMU data at correct interval"
    ''' <summary>
    ''' Each tick sends the RPM step on 0x784. When all four RPM values are zero, and every
    ''' eleventh tick otherwise, it also sends physics (0x787), test mode (0x785), option flags
    ''' (0x788) and CANPlex base ID (0x789), in that order.
    ''' </summary>
    Private Sub IdleTimer_Tick(sender As Object, e As EventArgs) Handles IdleTimer.Tick
        Dim msg As TPCANMsg
        Dim txText As String = ""
        msg = New TPCANMsg() With {.DATA = New Byte(7) {}}
        IdleTicks += 1
        msg.ID = &H784
        msg.LEN = 8
        msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
        ' High byte of the scaled step, which is the text times 10 divided by RatioTempValue, then
        ' divided by 256 and truncated. If the scaled value is 5000, DATA(0) = Int(19.53) = 19.
        ' CLng throws on non-numeric text, and a high byte over 255 makes CByte throw
        ' OverflowException.
        msg.DATA(0) = CByte(Int(CLng(TextBoxRPMStep.Text) * 10 / RatioTempValue / 256))
        ' Low byte is the scaled value minus the high byte times 256, so 5000 gives 5000 - 19*256
        ' = 136. The bytes go out big-endian in 0-1, and bytes 2-7 are zero.
        msg.DATA(1) = CByte(Int(CLng(TextBoxRPMStep.Text) * 10 / RatioTempValue - Int(CcDbl(TextBoxRPMStep.Text) * 10 / RatioTempValue / 256) * 256))
        msg.DATA(2) = 0
        msg.DATA(3) = 0
        msg.DATA(4) = 0
        msg.DATA(5) = 0
        msg.DATA(6) = 0
        msg.DATA(7) = 0
        ' LabelTX shows the ID and only DATA(7), for example "Tx: STD-0x784-00". Each later send
        ' in the same tick overwrites it, so on a periodic tick it ends on 0x789.
        txText = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
        txText &= "-"
        txText &= String.Format("{0:X2}", msg.DATA(7))
        LabelTX.Text = txText
        PCANBasic.Write(m_PcanHandle, msg)
        ' The counter runs 1 to 10, then reaches 11 and is reset to 0 here. That 0 is what the
        ' periodic test below checks, so the block fires once per wrap.
        If IdleTicks > 10 Then
            IdleTicks = 0
        End If
        ' And binds tighter than Or, so this reads as (all four RPM values zero) Or IdleTicks =
        ' 0, which holds on the tick where the counter just wrapped. VB And/Or evaluate every operand.
        If RPM1L = 0 And RPM1R = 0 And RPM2L = 0 And RPM2R = 0 Or IdleTicks = 0 Then
            ' A new zeroed buffer is made here. The three frames after it reuse msg and its DATA
            ' array and overwrite the bytes they need.
            msg = New TPCANMsg() With {.DATA = New Byte(7) {}}
            msg.ID = &H787
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            ' Tire radius is sent big-endian in bytes 0-1, with decimals truncated by Int. For
            ' example, 300 gives DATA(0)=1 and DATA(1)=44.
            msg.DATA(0) = CByte(Int(CDbl(TireRadiusNumericUpDown4.Value) / 256))
            msg.DATA(1) = CByte(Int(CDbl(TireRadiusNumericUpDown4.Value) - Int(CDbl(TireRadiusNumericUpDown4.Value) / 256) * 256))
            ' Frontal area is sent in hundredths, so 2.25 becomes 225, which gives DATA(2)=0 and
            ' DATA(3)=225.
            msg.DATA(2) = CByte(Int(CDbl(FrontalAreaNumericUpDown1.Value) * 100 / 256))
            msg.DATA(3) = CByte(Int(CDbl(FrontalAreaNumericUpDown1.Value) * 100 - Int(CDbl(FrontalAreaNumericUpDown1.Value) * 100 / 256) * 256))
            ' These two are single bytes, air friction in hundredths and tire drag in thousandths.
            ' Each scaled value must fall in 0-255 or CByte throws. For example, 0.25 gives 25 and
            ' 0.125 gives 125.
            msg.DATA(4) = CByte(Int(CDbl(AirFrictionCoeffNumericUpDown2.Value) * 100))
            msg.DATA(5) = CByte(Int(CDbl(TireDragCoeffNumericUpDown5.Value) * 1000))
            ' Weight is sent big-endian in bytes 6-7, so 1500 gives 5 and 220 (1500 - 5*256).
            msg.DATA(6) = CByte(Int(CDbl(WeightNumericUpDown3.Value) / 256))
            msg.DATA(7) = CByte(Int(CDbl(WeightNumericUpDown3.Value) - Int(CDbl(WeightNumericUpDown3.Value) / 256) * 256))
            txText = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)

            ' The buffer from 0x787 is reused, and every data byte is rewritten below, so no
            ' physics bytes carry into this frame.
            msg.ID = &H785
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            msg.DATA(0) = 0
            ' The periodic resend carries 3, 2 or 0, matching the codes the mode handlers send.
            If DrivesSimulationRadioButton16.Checked Then
                msg.DATA(1) = 3
            ElseIf MultipointRampRadioButton15.Checked Then
                msg.DATA(1) = 2
            Else
                msg.DATA(1) = 0
            End If
            msg.DATA(2) = 0
            msg.DATA(3) = 0
            msg.DATA(4) = 0
            msg.DATA(5) = 0
            msg.DATA(6) = 0
            msg.DATA(7) = 0
            txText = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)

            ' All eight bytes are cleared first, because DATA(7) is built up by addition below.
            msg.ID = &H788
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            msg.DATA(0) = 0
            msg.DATA(1) = 0
            msg.DATA(2) = 0
            msg.DATA(3) = 0
            msg.DATA(4) = 0
            msg.DATA(5) = 0
            msg.DATA(6) = 0
            msg.DATA(7) = 0
            ' DATA(7) is a bit field: 1 means CANPlex, 2 means ECU type "MaxxECU" and 4 means
            ' external RPM. CANPlex plus external RPM gives 5, which LabelTX shows as 05.
            If CheckBoxCANPlex.Checked Then
                msg.DATA(7) += 1
            End If
            If ComboBoxCANECUType.Text = "MaxxECU" Then
                msg.DATA(7) += 2
            End If
            If CheckBoxCANEXTRPM.Checked Then
                msg.DATA(7) += 4
            End If
            txText = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)

            ' Bytes 0-1 still hold 0 from the 0x788 frame, so they go out as 0 when the base ID is
            ' 1680.
            msg.ID = &H789
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            If NumericUpDownCANPlexBaseID.Value <> 1680 Then
                ' The base ID is sent big-endian: masking with FF00 and integer-dividing by 256
                ' gives the high byte, and FF gives the low byte. For example, 1792 (0x700) gives
                ' 7 and 0. Only the low 16 bits are sent.
                msg.DATA(0) = CByte((CLng(NumericUpDownCANPlexBaseID.Value) And &HFF00) \ 256)
                msg.DATA(1) = CByte(CLng(NumericUpDownCANPlexBaseID.Value) And &HFF)
            End If
            msg.DATA(2) = 0
            msg.DATA(3) = 0
            msg.DATA(4) = 0
            msg.DATA(5) = 0
            msg.DATA(6) = 0
            msg.DATA(7) = 0
            txText = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' CheckedChanged fires both when a button loses its check and when it gains it, so only the
    ''' newly checked button sends. This one sends mode 0 in DATA(1), the same code the idle resend
    ''' uses when neither other mode is selected.
    ''' </summary>
    Private Sub RadioButton17_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked Then
            Dim msg As TPCANMsg = New TPCANMsg() With {.DATA = New Byte(7) {}}
            msg.ID = &H785
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            msg.DATA(0) = 0
            msg.DATA(1) = 0
            msg.DATA(2) = 0
            msg.DATA(3) = 0
            msg.DATA(4) = 0
            msg.DATA(5) = 0
            msg.DATA(6) = 0
            msg.DATA(7) = 0
            Dim txText As String = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)
        End If
    End Sub

    ''' <summary>
    ''' Sends mode 3 in DATA(1) at once, which is the value the idle resend repeats while this
    ''' button stays checked.
    ''' </summary>
    Private Sub DrivesSimulationRadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles DrivesSimulationRadioButton16.CheckedChanged
        If DrivesSimulationRadioButton16.Checked Then
            Dim msg As TPCANMsg = New TPCANMsg() With {.DATA = New Byte(7) {}}
            msg.ID = &H785
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            msg.DATA(0) = 0
            msg.DATA(1) = 3
            msg.DATA(2) = 0
            msg.DATA(3) = 0
            msg.DATA(4) = 0
            msg.DATA(5) = 0
            msg.DATA(6) = 0
            msg.DATA(7) = 0
            Dim txText As String = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)
        End If
    End Sub

    ''' <summary>
    ''' Sends mode 2 in DATA(1) at once, which matches the idle resend for this button.
    ''' </summary>
    Private Sub MultipointRampRadioButton15_CheckedChanged(sender As Object, e As EventArgs) Handles MultipointRampRadioButton15.CheckedChanged
        If MultipointRampRadioButton15.Checked Then
            Dim msg As TPCANMsg = New TPCANMsg() With {.DATA = New Byte(7) {}}
            msg.ID = &H785
            msg.LEN = 8
            msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
            msg.DATA(0) = 0
            msg.DATA(1) = 2
            msg.DATA(2) = 0
            msg.DATA(3) = 0
            msg.DATA(4) = 0
            msg.DATA(5) = 0
            msg.DATA(6) = 0
            msg.DATA(7) = 0
            Dim txText As String = "Tx: STD-0x" & String.Format("{0:X3}", msg.ID)
            txText &= "-"
            txText &= String.Format("{0:X2}", msg.DATA(7))
            LabelTX.Text = txText
            PCANBasic.Write(m_PcanHandle, msg)
        End If
    End Sub

#Region "Torgue analysation tool"
    ''' <summary>
    ''' CInt rounds each Decimal to a whole number, with halves going to the even number, before
    ''' both are passed as the RPM range to analyse.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        CalcAVGTorgue(CInt(NumericUpDownAnalyzeRPM1.Value), CInt(NumericUpDownAnalyzeRPM2.Value))
    End Sub
#End Region

    ''' <summary>
    ''' A Boolean is not an Int32, so SetValue stores its string form, "True" or "False", as REG_SZ.
    ''' </summary>
    Private Sub CheckBoxCANPlex_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxCANPlex.CheckedChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("CheckBoxCANPlex", CheckBoxCANPlex.Checked)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("CheckBoxCANPlex", CheckBoxCANPlex.Checked)
            existingKey.Close()
        End If
    End Sub

#Region "NumericUpDownCANPlexBaseID_ValueChanged is the remember feature save function"
    ''' <summary>
    ''' A Decimal Value is stored by its string form, so any code that reads it back must parse it.
    ''' </summary>
    Private Sub NumericUpDownCANPlexBaseID_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownCANPlexBaseID.ValueChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("NumericUpDownCANPlexBaseID", NumericUpDownCANPlexBaseID.Value)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("NumericUpDownCANPlexBaseID", NumericUpDownCANPlexBaseID.Value)
            existingKey.Close()
        End If
    End Sub
#End Region

#Region "External RPM signal source selector, selected channel showing from Speed tab"
    ''' <summary>
    ''' The RPM label is reset only for "None", and other sources leave the label text unchanged.
    ''' The item is compared as a string through late binding.
    ''' </summary>
    Private Sub ComboBoxExternalRPMSource_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxExternalRPMSource.SelectedIndexChanged
        If ComboBoxExternalRPMSource.SelectedItem = "None" Then
            LabelExternalRPMChannel.Text = "Measured Real-time RPM: ---"
        End If
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            ' SelectedItem is passed as an Object, so it is stored by its runtime type, which is
            ' text for string items.
            newKey.SetValue("ExternalRPMSource", ComboBoxExternalRPMSource.SelectedItem)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("ExternalRPMSource", ComboBoxExternalRPMSource.SelectedItem)
            existingKey.Close()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Saves the math value as a Decimal in string form, like the base ID handler does.
    ''' </summary>
    Private Sub NumericUpDownExternalRPMMathVal_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownExternalRPMMathVal.ValueChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("ExternalRPMMathVal", NumericUpDownExternalRPMMathVal.Value)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("ExternalRPMMathVal", NumericUpDownExternalRPMMathVal.Value)
            existingKey.Close()
        End If
    End Sub

    Private Sub ComboBoxExternalRPMMathSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxExternalRPMMathSel.SelectedIndexChanged
        ' The value box is hidden only for "No Math Enabled", and any other choice shows it.
        ' Visibility is set before the registry write, so it changes even if saving throws.
        If ComboBoxExternalRPMMathSel.SelectedItem = "No Math Enabled" Then
            NumericUpDownExternalRPMMathVal.Visible = False
        Else
            NumericUpDownExternalRPMMathVal.Visible = True
        End If
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("ExternalRPMMathSel", ComboBoxExternalRPMMathSel.SelectedItem)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("ExternalRPMMathSel", ComboBoxExternalRPMMathSel.SelectedItem)
            existingKey.Close()
        End If
    End Sub

#Region "Calibrations theoretically chosen with ComboboxStandardSel"
    ''' <summary>
    ''' Saves the selected standard item under ComboBoxStandardSel, using the same create-then-open
    ''' pattern as the other settings.
    ''' </summary>
    Private Sub ComboBoxStandardSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxStandardSel.SelectedIndexChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim newKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            newKey.SetValue("ComboBoxStandardSel", ComboBoxStandardSel.SelectedItem)
            newKey.Close()
        Else
            Dim existingKey As RegistryKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
            existingKey.SetValue("ComboBoxStandardSel", ComboBoxStandardSel.SelectedItem)
            existingKey.Close()
        End If
    End Sub
#End Region

    Private Sub GroupBox16_Enter(sender As Object, e As EventArgs) Handles GroupBox16.Enter
    End Sub

    ''' <summary>
    ''' One handler serves all six dashboard labels. The clicked control's Name, read from sender
    ''' through late binding, is set as SelectionForm.Source, and then the form's default instance
    ''' is shown.
    ''' </summary>
    Private Sub DashboardLabel_Click(sender As Object, e As EventArgs) Handles LabelBigLower.Click, LabelTopRight.Click, LabelLowerLeft.Click, LabelLowerRight.Click, LabelTopLeft.Click, LabelBigUpper.Click
        My.Forms.SelectionForm.Source = sender.name
        My.Forms.SelectionForm.Show()
    End Sub

    ''' <summary>
    ''' Passes the same sender and args to TabGraph_Enter, so a property change refreshes through
    ''' the same path as entering the graph tab. It has no Handles clause, so it runs only when it
    ''' is attached with AddHandler or called directly.
    ''' </summary>
    Private Sub HandlePropChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs)
        TabGraph_Enter(sender, e)
    End Sub
End Class
