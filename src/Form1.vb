''' <summary>
''' Main window of the attribute calculator. The check boxes hold the state. The hex fields mirror
''' it, and typing two hex digits into a field pushes that byte back into the boxes. The number at
''' the end of many check box names is the bit's one-based position across all bytes: (byte - 1) * 8
''' + bit + 1. For example, cb_Get_Status_12 is byte 2, bit 3. New check boxes must be wired into
''' Update_Attribute_Bytes, Update_Check_Boxes, MixedControls_CheckedChanged and Select_Chip together.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Builds the designer controls, then runs Update_Attribute_Bytes once so the byte fields and
    ''' the 32-bit field start out matching the check boxes' designer states. The order matters:
    ''' Update_Attribute_Bytes reads check boxes and writes text boxes, so it can only run after
    ''' InitializeComponent has created them.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Update_Attribute_Bytes()

    End Sub
    ''' <summary>
    ''' Rebuilds every hex field from the current check box states. Each box adds one power of two,
    ''' four boxes make a nibble and two nibbles make a byte. Byte 1 comes from the first eight
    ''' boxes, byte 2 from the next eight and byte 3 from the last eight, while byte 4 is fixed at
    ''' zero. It is the only code that writes txtAttributeHexValue, and it runs from the constructor
    ''' and from every CheckedChanged event routed through MixedControls_CheckedChanged.
    ''' </summary>
    Public Sub Update_Attribute_Bytes()
        ' One variable per box, named by nibble and bit. The first digit counts nibbles from the
        ' low nibble of byte 1 (0) up to the high nibble of byte 3 (5), and the second digit is
        ' the bit inside that nibble (0 to 3). Each holds 0 or its weight of 1, 2, 4 or 8. Or-ing
        ' a nibble's four values therefore never exceeds 15 and always gives exactly one hex
        ' digit.
        Dim temp00 As Short
        Dim temp01 As Short
        Dim temp02 As Short
        Dim temp03 As Short
        Dim temp10 As Short
        Dim temp11 As Short
        Dim temp12 As Short
        Dim temp13 As Short
        Dim temp20 As Short
        Dim temp21 As Short
        Dim temp22 As Short
        Dim temp23 As Short
        Dim temp30 As Short
        Dim temp31 As Short
        Dim temp32 As Short
        Dim temp33 As Short
        Dim temp40 As Short
        Dim temp41 As Short
        Dim temp42 As Short
        Dim temp43 As Short
        Dim temp50 As Short
        Dim temp51 As Short
        Dim temp52 As Short
        Dim temp53 As Short

        ' attribute1 to attribute4 hold the two-digit text for txtB1 to txtB4. attributeHEX holds
        ' all four bytes as eight digits, most significant byte first, without the 0x prefix.
        Dim attribute1 As String
        Dim attribute2 As String
        Dim attribute3 As String
        Dim attribute4 As String
        Dim attributeHEX As String

        'BYTE 1
        If cb_NAND_Slow_Timing.Checked = True Then temp00 = 1 Else temp00 = 0
        ' These four boxes form the low nibble of byte 1, with weights 1, 2, 4 and 8. Because the
        ' bits never overlap, Or-ing them gives the same result as adding them.
        If cb_Make_NAND_Removable_Device.Checked = True Then temp01 = 2 Else temp01 = 0
        If cb_GPIO5_SD_Card_Insert.Checked = True Then temp02 = 4 Else temp02 = 0
        If cb_Report_iSerial_Zero.Checked = True Then temp03 = 8 Else temp03 = 0


        ' This second group of four forms the high nibble of byte 1. The weights 1, 2, 4 and 8
        ' here stand for byte values 16, 32, 64 and 128. These match the masks Update_Check_Boxes
        ' uses to read the same boxes back.
        If cb_Use_Inquiry_Strings.Checked = True Then temp10 = 1 Else temp10 = 0
        If cb_Act_LED_High_Suspended.Checked = True Then temp11 = 2 Else temp11 = 0
        If cb_SD_Polarity_7.Checked = True Then temp12 = 4 Else temp12 = 0
        If cb_SD_WP_Always_8.Checked = True Then temp13 = 8 Else temp13 = 0

        'BYTE 2
        If cb_SM_CIS_Ignore.Checked = True Then temp20 = 1 Else temp20 = 0
        If cb_NAND_Idle_Proc.Checked = True Then temp21 = 2 Else temp21 = 0
        If cb_CF_PIO_Zero_Mode.Checked = True Then temp22 = 4 Else temp22 = 0
        If cb_Get_Status_12.Checked = True Then temp23 = 8 Else temp23 = 0

        ' Byte 2 follows the same pattern: the four boxes above form its low nibble and these four
        ' form its high nibble. For example, checking only cb_USB_Version_13 sets temp30 to 1.
        ' Byte 2 then has the text 10, and Update_Check_Boxes reads that back as mask 16 on the
        ' same box.
        If cb_USB_Version_13.Checked = True Then temp30 = 1 Else temp30 = 0
        If cb_Common_LED_14.Checked = True Then temp31 = 2 Else temp31 = 0
        If cb_1bitecc_15.Checked = True Then temp32 = 4 Else temp32 = 0
        If cb_Skip_Page_Byte_16.Checked = True Then temp33 = 8 Else temp33 = 0

        'BYTE 3
        If cb_Attach_on_Card_Insert_17.Checked = True Then temp40 = 1 Else temp40 = 0
        ' Byte 3 low nibble: the attach, door, LUN power and PID boxes carry byte values 1, 2, 4
        ' and 8.
        If cb_xD_Door_Support_18.Checked = True Then temp41 = 2 Else temp41 = 0
        If cb_LUN_Power_Config_19.Checked = True Then temp42 = 4 Else temp42 = 0
        If cb_Variable_PID_20.Checked = True Then temp43 = 8 Else temp43 = 0

        ' High nibble of byte 3, byte values 16 to 128. The last three boxes here count toward the
        ' value like every other box, so any of them left checked still sets its bit in byte 3.
        If cb_Use_Internal_FET_21.Checked = True Then temp50 = 1 Else temp50 = 0
        If cb_HS_SD_Mode_22.Checked = True Then temp51 = 2 Else temp51 = 0
        If cb_Unused_23.Checked = True Then temp52 = 4 Else temp52 = 0
        If cb_Unused_24.Checked = True Then temp53 = 8 Else temp53 = 0

        ' Joins the six nibbles from most to least significant behind a fixed 00 for byte 4. Hex
        ' of a value from 0 to 15 is always one character, so the string is always eight digits
        ' and needs no padding. Example: with cb_NAND_Slow_Timing and cb_Use_Inquiry_Strings
        ' checked, byte 1 is 11. With cb_Get_Status_12 checked, byte 2 is 08. Byte 3 is 00, so the
        ' result is 00000811, with byte 1 in the last two digits.
        attributeHEX = "00" & Hex(temp50 Or temp51 Or temp52 Or temp53) & Hex(temp40 Or temp41 Or temp42 Or temp43) & Hex(temp30 Or temp31 Or temp32 Or temp33) & Hex(temp20 Or temp21 Or temp22 Or temp23) & Hex(temp10 Or temp11 Or temp12 Or temp13) & Hex(temp00 Or temp01 Or temp02 Or temp03)
        ' Each per-byte string pairs the same nibbles high then low, so it is always exactly two
        ' characters. That length is what makes the matching txtB_Changed handler act when the
        ' text is assigned below.
        attribute1 = Hex(temp10 Or temp11 Or temp12 Or temp13) & Hex(temp00 Or temp01 Or temp02 Or temp03)
        attribute2 = Hex(temp30 Or temp31 Or temp32 Or temp33) & Hex(temp20 Or temp21 Or temp22 Or temp23)
        attribute3 = Hex(temp50 Or temp51 Or temp52 Or temp53) & Hex(temp40 Or temp41 Or temp42 Or temp43)
        ' Byte 4 has no boxes behind it, so it is always written as 00.
        attribute4 = "00"

        ' The 0x prefix is for display only; nothing in the form parses txtAttributeHexValue back.
        txtAttributeHexValue.Text = "0x" & attributeHEX

        ' Assigning a field raises its TextChanged handler only when the text actually differs.
        ' Every value here is two characters, so that handler then selects a tab, runs
        ' Update_Check_Boxes and moves focus. One box click changes one bit in one byte. Among
        ' txtB1 to txtB3, only that byte's field changes text; the others already match the boxes
        ' and raise nothing.
        txtB1.Text = attribute1
        txtB2.Text = attribute2
        txtB3.Text = attribute3
        ' txtB4 is set back to 00 on every rebuild, so anything typed there is replaced the next
        ' time a box changes and its text actually differs.
        txtB4.Text = attribute4

    End Sub

    ''' <summary>
    ''' Does the reverse of Update_Attribute_Bytes: it parses the first three byte fields as hex and
    ''' sets every box from its bit, with bit 0 of each byte going to the first box of that byte's
    ''' group. Changing a box's Checked value raises CheckedChanged, which runs
    ''' Update_Attribute_Bytes while this method is still in progress. Setting Checked to the value
    ''' it already has raises nothing.
    ''' </summary>
    Public Sub Update_Check_Boxes()
        Dim attribBYTE1 As Byte
        Dim attribBYTE2 As Byte
        Dim attribBYTE3 As Byte
        Dim attribBYTE4 As Byte


        ' Each field is read once into a local before any box is touched. Every box that flips
        ' rewrites the hex fields through Update_Attribute_Bytes with the partly applied value,
        ' but because this call works from the locals it still applies the typed byte in full. Val
        ' reads the text as hex because of the &H prefix. CByte accepts only 0 to 255, so a field
        ' holding three or more significant hex digits, such as 1FF, overflows the conversion.
        attribBYTE1 = CByte(Val("&H" & txtB1.Text))
        attribBYTE2 = CByte(Val("&H" & txtB2.Text))
        attribBYTE3 = CByte(Val("&H" & txtB3.Text))
        ' Byte 4 is forced to zero and not used further, so whatever txtB4 holds has no effect on
        ' the boxes.
        attribBYTE4 = 0


        ' BYTE 1
        If (attribBYTE1 And 1) = 1 Then cb_NAND_Slow_Timing.Checked = True Else cb_NAND_Slow_Timing.Checked = False
        ' Each test masks one bit and compares the result with the mask itself. A set bit checks
        ' the box and a clear bit unchecks it, so every box of the byte is written, not only the
        ' ones whose bit is set.
        If (attribBYTE1 And 2) = 2 Then cb_Make_NAND_Removable_Device.Checked = True Else cb_Make_NAND_Removable_Device.Checked = False
        If (attribBYTE1 And 4) = 4 Then cb_GPIO5_SD_Card_Insert.Checked = True Else cb_GPIO5_SD_Card_Insert.Checked = False
        If (attribBYTE1 And 8) = 8 Then cb_Report_iSerial_Zero.Checked = True Else cb_Report_iSerial_Zero.Checked = False

        ' Masks 16 to 128 cover the high nibble of byte 1. These are the same four boxes that
        ' Update_Attribute_Bytes weights 1 to 8 in its second group.
        If (attribBYTE1 And 16) = 16 Then cb_Use_Inquiry_Strings.Checked = True Else cb_Use_Inquiry_Strings.Checked = False
        If (attribBYTE1 And 32) = 32 Then cb_Act_LED_High_Suspended.Checked = True Else cb_Act_LED_High_Suspended.Checked = False
        If (attribBYTE1 And 64) = 64 Then cb_SD_Polarity_7.Checked = True Else cb_SD_Polarity_7.Checked = False
        If (attribBYTE1 And 128) = 128 Then cb_SD_WP_Always_8.Checked = True Else cb_SD_WP_Always_8.Checked = False

        ' BYTE 2
        If (attribBYTE2 And 1) = 1 Then cb_SM_CIS_Ignore.Checked = True Else cb_SM_CIS_Ignore.Checked = False
        If (attribBYTE2 And 2) = 2 Then cb_NAND_Idle_Proc.Checked = True Else cb_NAND_Idle_Proc.Checked = False
        If (attribBYTE2 And 4) = 4 Then cb_CF_PIO_Zero_Mode.Checked = True Else cb_CF_PIO_Zero_Mode.Checked = False
        If (attribBYTE2 And 8) = 8 Then cb_Get_Status_12.Checked = True Else cb_Get_Status_12.Checked = False

        ' Example: txtB2 = 3A is binary 0011 1010. It leaves cb_NAND_Idle_Proc (mask 2),
        ' cb_Get_Status_12 (8), cb_USB_Version_13 (16) and cb_Common_LED_14 (32) checked, and the
        ' other four boxes of byte 2 unchecked.
        If (attribBYTE2 And 16) = 16 Then cb_USB_Version_13.Checked = True Else cb_USB_Version_13.Checked = False
        If (attribBYTE2 And 32) = 32 Then cb_Common_LED_14.Checked = True Else cb_Common_LED_14.Checked = False
        If (attribBYTE2 And 64) = 64 Then cb_1bitecc_15.Checked = True Else cb_1bitecc_15.Checked = False
        If (attribBYTE2 And 128) = 128 Then cb_Skip_Page_Byte_16.Checked = True Else cb_Skip_Page_Byte_16.Checked = False

        ' BYTE 3
        If (attribBYTE3 And 1) = 1 Then cb_Attach_on_Card_Insert_17.Checked = True Else cb_Attach_on_Card_Insert_17.Checked = False
        ' Byte 3 uses the same layout: mask 1 is cb_Attach_on_Card_Insert_17, mask 2 is this door
        ' box, and so on upward.
        If (attribBYTE3 And 2) = 2 Then cb_xD_Door_Support_18.Checked = True Else cb_xD_Door_Support_18.Checked = False
        If (attribBYTE3 And 4) = 4 Then cb_LUN_Power_Config_19.Checked = True Else cb_LUN_Power_Config_19.Checked = False
        If (attribBYTE3 And 8) = 8 Then cb_Variable_PID_20.Checked = True Else cb_Variable_PID_20.Checked = False

        ' The upper masks reach the unused boxes too: a typed byte 3 of C0 (binary 1100 0000)
        ' checks cb_Unused_23 and cb_Unused_24 and clears the rest of byte 3.
        If (attribBYTE3 And 16) = 16 Then cb_Use_Internal_FET_21.Checked = True Else cb_Use_Internal_FET_21.Checked = False
        If (attribBYTE3 And 32) = 32 Then cb_HS_SD_Mode_22.Checked = True Else cb_HS_SD_Mode_22.Checked = False
        If (attribBYTE3 And 64) = 64 Then cb_Unused_23.Checked = True Else cb_Unused_23.Checked = False
        If (attribBYTE3 And 128) = 128 Then cb_Unused_24.Checked = True Else cb_Unused_24.Checked = False

    End Sub
    ''' <summary>
    ''' A single handler serves all 24 boxes, so a change to any box rebuilds every hex field from
    ''' scratch. It fires for user clicks and also for the programmatic changes Update_Check_Boxes
    ''' makes. That second path is how a typed byte ends up in txtAttributeHexValue.
    ''' </summary>
    Private Sub MixedControls_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NAND_Slow_Timing.CheckedChanged, cb_Make_NAND_Removable_Device.CheckedChanged, cb_GPIO5_SD_Card_Insert.CheckedChanged, cb_Report_iSerial_Zero.CheckedChanged, _
        cb_CF_PIO_Zero_Mode.CheckedChanged, cb_NAND_Idle_Proc.CheckedChanged, cb_SM_CIS_Ignore.CheckedChanged, _
        cb_1bitecc_15.CheckedChanged, cb_Common_LED_14.CheckedChanged, cb_USB_Version_13.CheckedChanged, cb_Get_Status_12.CheckedChanged, cb_Skip_Page_Byte_16.CheckedChanged, _
        cb_Attach_on_Card_Insert_17.CheckedChanged, cb_xD_Door_Support_18.CheckedChanged, cb_LUN_Power_Config_19.CheckedChanged, cb_Variable_PID_20.CheckedChanged, cb_Use_Internal_FET_21.CheckedChanged, _
        cb_HS_SD_Mode_22.CheckedChanged, cb_Unused_23.CheckedChanged, cb_Unused_24.CheckedChanged, cb_Use_Inquiry_Strings.CheckedChanged, cb_Act_LED_High_Suspended.CheckedChanged, _
        cb_SD_Polarity_7.CheckedChanged, cb_SD_WP_Always_8.CheckedChanged
        ' The sender is not inspected. The whole value is recomputed instead of toggling one bit,
        ' so the result depends only on the boxes' current states, not on which box changed.
        Update_Attribute_Bytes()
    End Sub
    ''' <summary>
    ''' Applies byte 1 once the field holds at least two characters. With a single digit the handler
    ''' does nothing, so the boxes do not react halfway through a pair. The handler also runs when
    ''' Update_Attribute_Bytes writes this field with a new value, since those writes are always two
    ''' characters long.
    ''' </summary>
    Private Sub txtB1_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB1.TextChanged
        If txtB1.TextLength >= 2 Then
            ' Byte fields 1 to 4 select tab pages 0 to 3, one below their byte number.
            TabControl1.SelectedIndex = 0
            ' All three bytes are reapplied, not only byte 1, because Update_Check_Boxes always
            ' reads txtB1, txtB2 and txtB3 together.
            Update_Check_Boxes()
            ' Focus moves on to the next byte field; the chain runs from txtB1 through txtB4 and
            ' back to txtB1.
            txtB2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as txtB1_Changed for byte 2: select tab page 1, reapply the fields, then move
    ''' focus to txtB3.
    ''' </summary>
    Private Sub txtB2_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB2.TextChanged
        If txtB2.TextLength >= 2 Then
            TabControl1.SelectedIndex = 1
            Update_Check_Boxes()
            txtB3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same steps for byte 3: select tab page 2, reapply the fields, then move focus to txtB4.
    ''' </summary>
    Private Sub txtB3_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB3.TextChanged
        If txtB3.TextLength >= 2 Then
            TabControl1.SelectedIndex = 2
            Update_Check_Boxes()
            txtB4.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Byte 4 has no boxes and Update_Check_Boxes ignores txtB4. Two characters here therefore only
    ''' select tab page 3, reapply bytes 1 to 3 from their own fields and send focus back to txtB1.
    ''' </summary>
    Private Sub txtB4_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB4.TextChanged
        If txtB4.TextLength >= 2 Then
            TabControl1.SelectedIndex = 3
            Update_Check_Boxes()
            txtB1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Hover help: each MouseEnter handler fills txtDesc with what setting and clearing the bit
    ''' does, and fills txtOptions with a two-part checked/unchecked summary. The matching
    ''' MouseLeave handler blanks both panes. This box is position 1: byte 1, mask 1.
    ''' </summary>
    Public Sub cb_NAND_Slow_Timing_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NAND_Slow_Timing.MouseEnter
        txtDesc.Text = "This bit applies to devices that utilize NAND flash media only. When this bit is set, the NAND flash will use a slower read/write cycle time which may be required for slower NAND media to operate stably." & vbNewLine & vbNewLine & "Clearing this bit will cause the NAND media to use a faster read/write cycle time, improving the overall performance of those NAND flash that are capable of using it. It is recommended that you test your device extensively if you choose to use the faster timing, to verify that it can operate stably."
        txtOptions.Text = "Checked- Use slower NAND R/W cycle timing" & vbNewLine & vbNewLine & "Unchecked- Use fast NAND R/W cycle timing"
    End Sub

    ''' <summary>
    ''' Position 2, mask 2 in byte 1.
    ''' </summary>
    Public Sub cb_Make_NAND_Removable_Device_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Make_NAND_Removable_Device.MouseEnter
        txtDesc.Text = "This bit applies to devices that utilize NAND flash media only. When this bit is set, the NAND device will enumerate as a removable media device." & vbNewLine & vbNewLine & "When this bit is cleared, the NAND device will enumerate as a fixed disk (unless it has been password protected using the JALROZA Password Manager Utility.)"
        txtOptions.Text = "Checked- Device will enumerate as a removable media drive" & vbNewLine & vbNewLine & "Unchecked- Device will enumerate as a fixed disk"
    End Sub

    ''' <summary>
    ''' Position 3, mask 4 in byte 1. The attach-on-insert hover text refers back to this bit as
    ''' byte 1, bit 2, which counts bits from zero.
    ''' </summary>
    Public Sub cb_GPIO5_SD_Card_Insert_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_GPIO5_SD_Card_Insert.MouseEnter
        txtDesc.Text = "When this bit is set, GPIO5 will act as a Secure Digital card insert indicator, provided the hardware has been modified to do so (please refer to the release notes.) When an SD card is inserted, GPIO5 will be driven low (active low). Please note that if your device includes support for xD and is using code version 304 or higher, you must set this bit forcing GPIO5 to act as an SD card insert indicator." & vbNewLine & vbNewLine & "When this bit is cleared, GPIO5 serves as a high speed indicator, and GPIO5 will be driven high when the device is operating at high (USB 2.0) speed. GPIO5 will be driven low when the device is operating at full (USB 1.1) speed."
        txtOptions.Text = "Checked- GPIO5 serves as a Secure Digital card insert indicator (active low)" & vbNewLine & vbNewLine & "Unchecked- GPIO5 serves as a high speed (USB 2.0) indicator"
    End Sub

    ''' <summary>
    ''' Position 4, mask 8 in byte 1, the top bit of its low nibble.
    ''' </summary>
    Public Sub cb_Report_iSerial_Zero_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Report_iSerial_Zero.MouseEnter
        txtDesc.Text = "When this bit is set, the iSerial usb device descriptor will always be reported as zero, regardless of whether or not there is a valid serial number in the NVStore data." & vbNewLine & vbNewLine & "When this bit is cleared, the device will return a non-zero serial number provided the serial number in the NVStore is valid."
        txtOptions.Text = "Checked- iSerial device descriptor is always reported as '0' (zero)" & vbNewLine & vbNewLine & "Unchecked- iSerial number is reported normally if the serial number in the NVStore data is valid"
    End Sub

    ''' <summary>
    ''' Position 5, mask 16 in byte 1, the first bit of its high nibble.
    ''' </summary>
    Public Sub cb_Use_Inquiry_Strings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Use_Inquiry_Strings.MouseEnter
        txtDesc.Text = "This bit determines how the device responds to a USB inquiry command from the host. The returned data is used by the host to create the strings the user sees during enumeration. Normally the device responds with the Manufacturer and Product USB Descriptor Strings stored in the NVStore data. However when this bit is set it forces the device to use the 'Manufacturer Inquiry' and 'Product Inquiry' strings which are specified using the JALROZA DAT Editor." & vbNewLine & vbNewLine & "When this bit is cleared, the device responds to a USB inquiry command using the normal Manufacturer and Product USB Descriptor Strings stored in the NVStore data"
        txtOptions.Text = "Checked- Device responds to a USB inquiry command using the Manufacturer and Product inquiry strings" & vbNewLine & vbNewLine & "Unchecked- Device responds to a USB inquiry command using the Manufacturer and Product USB descriptor strings (this is the normal operation)"
    End Sub

    ''' <summary>
    ''' Position 6, mask 32 in byte 1.
    ''' </summary>
    Public Sub cb_Act_LED_High_Suspended_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Act_LED_High_Suspended.MouseEnter
        txtDesc.Text = "The activity LED GPIO is normally turned OFF when the device is suspended, however, when this bit is set the activity LED GPIO will remain high after the device goes into suspend. This will cause the activity LED to remain 'ON' even though the device is asleep." & vbNewLine & vbNewLine & "When this bit is cleared, the activity LED GPIO will go low when the device is suspended. This will cause the LED to go 'OFF'."
        txtOptions.Text = "Checked- The activity LED GPIO remains high (ON) when suspended" & vbNewLine & vbNewLine & "Unchecked- The activity LED GPIO goes low (OFF) when suspended (this is the normal operation)"
    End Sub

    ''' <summary>
    ''' The 7 in the name is the position: byte 1, bit 6, read with mask 64 in Update_Check_Boxes.
    ''' </summary>
    Public Sub cb_SD_Polarity_7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_SD_Polarity_7.MouseEnter
        txtDesc.Text = "Setting this bit will invert the polarity of SW_nWP input, so an SD card will be write protected when SW_nWP is high and writable when SW_nWP is low." & vbNewLine & vbNewLine & "Clearing this bit (the default setting) causes SD cards to be write protected when SW_nWP is low, and writable when SW_nWP is high. The setting of this bit will be dictated by your design. JALROZA customer eval boards are designed to use the dafult setting where SD cards are write protected when SW_nWP is low."
        txtOptions.Text = "Checked- SD cards will be write protected when SW_nWP is high, and writable when SW_nWP is low" & vbNewLine & vbNewLine & "Unchecked- (Default) SD cards will be write protected when SW_nWP is low, and writable when SW_nWP is high"
    End Sub

    ''' <summary>
    ''' Position 8, mask 128, the top bit of byte 1. With every byte 1 box checked, txtB1 reads FF.
    ''' </summary>
    Public Sub cb_SD_WP_Always_8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_SD_WP_Always_8.MouseEnter
        txtDesc.Text = "Setting this bit will cause SD cards to be write protected always, regardless of the switch state on the card itself. This will make access to the SD media read-only." & vbNewLine & vbNewLine & "Clearing this bit (the default setting) causes the write protection function for SD cards to operate normally. That is, when the switch on the card is set to write protect, the card will be write protected. When the write protect switch on the card is not engaged, the card will be writable."
        txtOptions.Text = "Checked- SD cards will always be write protected, regardless of the state of the card's write protect switch" & vbNewLine & vbNewLine & "Unchecked- (Default) SD cards will only be write protected when the write protect switch on the SD card is engaged"
    End Sub

    ''' <summary>
    ''' Position 9, the first bit of byte 2, mask 1.
    ''' </summary>
    Public Sub cb_SM_CIS_Ignore_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_SM_CIS_Ignore.MouseEnter
        txtDesc.Text = "When this bit is set, the device will not perform the Smart Media CIS checking required by the Smart Media specification. This will allow non-compliant Smart Media cards to be recognized by the device." & vbNewLine & vbNewLine & "When this bit is cleared, Smart Media CIS checking is performed per the Smart Media specification. Smart Media cards which do not have a valid CIS signature will be considered invalid, and the device will report 'no media present'."
        txtOptions.Text = "Checked- Smart Media CIS checking is not performed" & vbNewLine & vbNewLine & "Unchecked- Smart Media CIS checking is performed per the Smart Media specification"
    End Sub

    ''' <summary>
    ''' Position 10, mask 2 in byte 2.
    ''' </summary>
    Public Sub cb_NAND_Idle_Proc_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NAND_Idle_Proc.MouseEnter
        txtDesc.Text = "This bit applies to NAND flash devices only. When set, this bit forces the host to perform 'garbage collection' and required erase operations when idle. This improves the overall performance and reliability of NAND devices by removing some of the overhead required during data transfers." & vbNewLine & vbNewLine & "When this bit is cleared, the device will wait until a data transfer occurs before performing any required erase or 'garbage collection' procedures."
        txtOptions.Text = "Checked- Device will perform required erase operations and 'garbage collection' when idle to improve stability and performance (recommended)" & vbNewLine & vbNewLine & "Unchecked- Device will wait until a data transfer occurs before performing required erase operations and 'garbage collection'"
    End Sub

    ''' <summary>
    ''' Position 11, mask 4 in byte 2.
    ''' </summary>
    Public Sub cb_CF_PIO_Zero_Mode_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_CF_PIO_Zero_Mode.MouseEnter
        txtDesc.Text = "Setting this bit will force the device to use PIO Mode 0 for all Compact Flash/Microdrive transfers. This will degrade CF performance but may allow some low quality, non-compliant CF cards to work with the USB97C2XX device." & vbNewLine & vbNewLine & "When this bit is cleared, the device will operate at the highest transfer mode that the Compact Flash/Microdrive will support. This is the recommended setting."
        txtOptions.Text = "Checked- Device will use slow PIO Mode 0 for all Compact Flash/Microdrive transfers to improve compatibility with low quality, non-compliant CF cards" & vbNewLine & vbNewLine & "Unchecked- Device will operate at the highest transfer mode that the Compact Flash/Microdrive will support (recommended)"
    End Sub

    ''' <summary>
    ''' Position 12, mask 8 in byte 2. With it alone checked, byte 2 reads 08.
    ''' </summary>
    Public Sub cb_Get_Status_12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Get_Status_12.MouseEnter
        txtDesc.Text = "Currently, the USB97C223 always reports itself as BUS POWERED in response to a GET STATUS from the host." & vbNewLine & vbNewLine & "Setting this bit will force the 223 to report itself as SELF POWERED in response to a GET STATUS from the host, by clearing bit 7 (BUS_PWR_EN) in the x_sie_conf register."
        txtOptions.Text = "Checked- Device will report itself as SELF POWERED in response to a GET STATUS from the host." & vbNewLine & vbNewLine & "Unchecked- Device will report itself as BUS POWERED in response to a GET STATUS from the host. (default)"
    End Sub

    ''' <summary>
    ''' Position 13, mask 16 in byte 2, the first bit of its high nibble.
    ''' </summary>
    Public Sub cb_USB_Version_13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_USB_Version_13.MouseEnter
        txtDesc.Text = "Setting this bit will cause the device to report itself as USB version 1.1 in the bcdUSB device descriptor. Consequently, when the device is plugged into a full speed port on a Windows XP machine, the host will not display the 'High-speed device plugged into a full-speed port' warning dialog." & vbNewLine & vbNewLine & "IMPORTANT NOTE: Setting this bit will result in the device being non-compliant with the USB 2.0 specification."
        txtOptions.Text = "Checked- Device will report itself as USB version 1.1 in the bcdUSB device descriptor." & vbNewLine & vbNewLine & "Unchecked- Device will report itself as USB version 2.0 in the bcdUSB device descriptor. (default)"
    End Sub

    ''' <summary>
    ''' Position 14, mask 32 in byte 2.
    ''' </summary>
    Public Sub cb_Common_LED_14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Common_LED_14.MouseEnter
        txtDesc.Text = "Setting this bit will cause the activity LED on GPIO 1 (for the USB97C223) or GPIO 0 (for the USB97C210) to function as a common media LED, indicating if a media card is inserted (LED ON), or if the media is being accessed (LED blinks). " & vbNewLine & vbNewLine & "If this bit is not set, the activity LED will function in its default configuration, which is (LED in its IDLE state) when there is no media access or the device is suspended, and (LED blinks) whenever media is being accessed."
        txtOptions.Text = "Checked- The activity LED will function as a common media inserted/media access LED." & vbNewLine & vbNewLine & "Unchecked- The activity LED will remain in its idle state until media is accessed. (default)"
    End Sub

    ''' <summary>
    ''' Position 15, mask 64 in byte 2.
    ''' </summary>
    Public Sub cb_1bitecc_15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_1bitecc_15.MouseEnter
        txtDesc.Text = "Setting this bit will force the device to perform Smart Media 1-bit ECC error correction in software at full speed (USB 1.1). This will allow files with 1-bit ECC errors to be read from Smart Media cards when the device is operating at full speed. Caution: Doing 1-bit ECC error correction in software results in a significant data transfer performance hit. With this bit set, full speed data transfers from Smart Media cards will drop by roughly 50%." & vbNewLine & vbNewLine & "If this bit is not set, the device will not perform 1-bit ECC error correction at full speed. The device will report an error when it encounters a file with a 1-bit ECC error."
        txtOptions.Text = "Checked- The device will perform Smart Media 1-bit ECC error correction in software at full speed (This will result in slow reads from Smart Media cards at USB 1.1 speeds)." & vbNewLine & vbNewLine & "Unchecked- The device will not perform Smart Media 1-bit ECC error correction at full speed. (default)"
    End Sub

    ''' <summary>
    ''' Position 16, the top bit of byte 2, mask 128. With it alone checked, byte 2 reads 80 and the
    ''' full value is 0x00008000.
    ''' </summary>
    Public Sub cb_Skip_Page_Byte_16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Skip_Page_Byte_16.MouseEnter
        txtDesc.Text = "Setting this bit will force the device to skip the check of the page status byte in the extra data space for Smart Media and xD cards. This will improve the SM/xD transfer performance but will result in the device being non-compliant with the Smart Media and xD specifications." & vbNewLine & vbNewLine & "If this bit is not set, the device will check the page status byte in the extra data space per the Smart Media and xD card specifications."
        txtOptions.Text = "Checked- The device will skip the check of the page status byte in the extra data space for Smart Media and xD cards. (non-compliant with SM and xD specs)." & vbNewLine & vbNewLine & "Unchecked- The device will check the page status byte in the extra data space for Smart Media and xD cards. (default)"
    End Sub

    ''' <summary>
    ''' The text ties this bit to byte 1, bit 2 counted from zero, which is cb_GPIO5_SD_Card_Insert
    ''' with weight 4. No handler checks or sets that pairing; the two boxes change independently.
    ''' </summary>
    Public Sub cb_Attach_on_Card_Insert_17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Attach_on_Card_Insert_17.MouseEnter
        txtDesc.Text = "Setting this bit will force the device to attach to the host whenever a card is inserted, and detach from the host whenever the card is removed. Please note that you must have GPIO5 configured to be an SD card insert indicator to use this feature. That means you must also set Byte 1, bit 2 (Use GPIO5 as an SD Card Insert Indicator)." & vbNewLine & vbNewLine & "If this bit is not set, the device will attach to and detach from the host normally, regardless of the media state."
        txtOptions.Text = "Checked- The device will attach to the host when media is inserted, and will detach from the host when media is removed." & vbNewLine & vbNewLine & "Unchecked- The device will attach to and detach from the host normally, regardless of the media state. (default)"
    End Sub

    ''' <summary>
    ''' Position 18, mask 2 in byte 3.
    ''' </summary>
    Public Sub cb_xD_Door_Support_18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_xD_Door_Support_18.MouseEnter
        txtDesc.Text = "Setting this bit adds support for using an xD door by moving the activity LED to GPIO 12, using GPIO 1 as an xD door input, and using GPIO 4 as a media detect pin (See hardware schematic). " & vbNewLine & vbNewLine & "If this bit is not set, all GPIOs retain their normal function."
        txtOptions.Text = "Checked- GPIO assignments will be changed to accomodate an xD media door on the device." & vbNewLine & vbNewLine & "Unchecked- All GPIOs retain their normal function. (default)"
    End Sub

    ''' <summary>
    ''' Position 19, mask 4 in byte 3. The text points to a separate configuration byte that this
    ''' form has no field for.
    ''' </summary>
    Public Sub cb_LUN_Power_Config_19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_LUN_Power_Config_19.MouseEnter
        txtDesc.Text = "Setting this bit allows customers to have a single GPIO control power to a FET, delivering power to a multi-card socket, instead of requiring 4 GPIOs to power 4 FETs independently. If you set this bit, you must also set the LUN power configuration byte 172 in the NVStore data. Please refer to the software release notes for setting the LUN power configuration byte." & vbNewLine & vbNewLine & "If this bit is not set, all GPIOs retain their normal function. (default)"
        txtOptions.Text = "Checked- Use LUN power configuration byte (byte 172) to determine GPIOs for LUN FET power control." & vbNewLine & vbNewLine & "Unchecked- Use default GPIOs for LUN FET power control. (default)"
    End Sub

    ''' <summary>
    ''' Position 20, mask 8 in byte 3. The text asks for the attach-on-insert bit as well, which is
    ''' cb_Attach_on_Card_Insert_17 at mask 1 of byte 3. The form leaves that combination to the
    ''' user.
    ''' </summary>
    Public Sub cb_Variable_PID_20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Variable_PID_20.MouseEnter
        txtDesc.Text = "Setting this bit allows single LUN devices to report a different PID depending on the type of media inserted. Please note that in order to use this feature, the device must be configured for a single LUN, and have the 'Attach on Card Insert / Detach on Card Removal bit set." & vbNewLine & vbNewLine & "If this bit is not set, a single PID is reported regardless of what media is inserted into the device. (default)"
        txtOptions.Text = "Checked- Report a variable PID depending on the media type inserted." & vbNewLine & vbNewLine & "Unchecked- Report a single PID regardless of what media is inserted into the device. (default)"
    End Sub

    ''' <summary>
    ''' Position 21, mask 16 in byte 3. The dependency the text describes is not enforced by any
    ''' handler.
    ''' </summary>
    Public Sub cb_Use_Internal_FET_21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Use_Internal_FET_21.MouseEnter
        txtDesc.Text = "Setting this bit forces the device to use the chip internal FETs. Note that this feature is an extension of the LUN Power Config feature, so if you set this bit you must also set the 'Use Single GPIO for LUN Power Control' bit." & vbNewLine & vbNewLine & "If this bit is not set, the internal FETs are disabled and external FETs on the PCB must be used. (default)"
        txtOptions.Text = "Checked- Use chip internal FETs." & vbNewLine & vbNewLine & "Unchecked- Use external FETs. (default)"
    End Sub

    ''' <summary>
    ''' This box shows the same not-used text as cb_Unused_23 and cb_Unused_24, yet its state still
    ''' counts in byte 3 at mask 32.
    ''' </summary>
    Public Sub cb_HS_SD_Mode_22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_HS_SD_Mode_22.MouseEnter
        txtDesc.Text = "This bit is currently not used."
        txtOptions.Text = ""
    End Sub

    ''' <summary>
    ''' Position 23, mask 64 in byte 3.
    ''' </summary>
    Public Sub cb_Unused_23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Unused_23.MouseEnter
        txtDesc.Text = "This bit is currently not used."
        txtOptions.Text = ""
    End Sub

    ''' <summary>
    ''' Position 24, mask 128, the top bit of byte 3 and the last box.
    ''' </summary>
    Public Sub cb_Unused_24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Unused_24.MouseEnter
        txtDesc.Text = "This bit is currently not used."
        txtOptions.Text = ""
    End Sub

    ''' <summary>
    ''' The leave handlers are one per box and identical. Each blanks both help panes that its
    ''' matching MouseEnter handler filled.
    ''' </summary>
    Public Sub cb_NAND_Slow_Timing_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NAND_Slow_Timing.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub
    Public Sub cb_Make_NAND_Removable_Device_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Make_NAND_Removable_Device.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub
    Public Sub cb_GPIO5_SD_Card_Insert_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_GPIO5_SD_Card_Insert.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Report_iSerial_Zero_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Report_iSerial_Zero.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Use_Inquiry_Strings_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Use_Inquiry_Strings.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Act_LED_High_Suspended_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Act_LED_High_Suspended.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_SD_Polarity_7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_SD_Polarity_7.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_SD_WP_Always_8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_SD_WP_Always_8.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_SM_CIS_Ignore_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_SM_CIS_Ignore.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_NAND_Idle_Proc_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_NAND_Idle_Proc.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_CF_PIO_Zero_Mode_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_CF_PIO_Zero_Mode.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the help panes for cb_Get_Status_12.
    ''' </summary>
    Public Sub cb_Get_Status_12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Get_Status_12.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_USB_Version_13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_USB_Version_13.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Common_LED_14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Common_LED_14.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_1bitecc_15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_1bitecc_15.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Skip_Page_Byte_16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Skip_Page_Byte_16.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Attach_on_Card_Insert_17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Attach_on_Card_Insert_17.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_xD_Door_Support_18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_xD_Door_Support_18.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_LUN_Power_Config_19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_LUN_Power_Config_19.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Variable_PID_20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Variable_PID_20.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Use_Internal_FET_21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Use_Internal_FET_21.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_HS_SD_Mode_22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_HS_SD_Mode_22.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    Public Sub cb_Unused_23_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Unused_23.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    ''' <summary>
    ''' The last leave handler. A box added to the form needs both an enter and a leave handler for
    ''' its help text to appear and then clear.
    ''' </summary>
    Public Sub cb_Unused_24_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Unused_24.MouseLeave
        txtDesc.Text = ""
        txtOptions.Text = ""
    End Sub

    ''' <summary>
    ''' Choosing a chip only changes which boxes are enabled. It does not change any Checked state
    ''' or hex field.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Call Select_Chip()
    End Sub

    ''' <summary>
    ''' Sets Enabled on all 24 boxes in every branch, so each branch fully defines the layout and
    ''' nothing carries over from the previous selection. Disabling a box leaves its Checked value
    ''' alone. A checked box that becomes disabled still sets its bit in the hex value, and
    ''' Update_Check_Boxes can still check or clear it from a typed byte. The position numbers below
    ''' follow the summary's numbering.
    ''' </summary>
    Public Sub Select_Chip()

        Dim chip As Object
        ' SelectedItem is an Object that Select Case compares with string literals. Only an item
        ' equal to one of these names reaches a named branch; any other item takes Case Else.
        chip = ComboBox1.SelectedItem

        Select Case chip

            ' Enables all 24 positions. This is the only branch that enables positions 22 to 24.
            Case "All"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = True
                cb_Make_NAND_Removable_Device.Enabled = True
                cb_GPIO5_SD_Card_Insert.Enabled = True
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = True
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = True
                cb_Skip_Page_Byte_16.Enabled = True

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = True
                cb_LUN_Power_Config_19.Enabled = True
                cb_Variable_PID_20.Enabled = True

                cb_Use_Internal_FET_21.Enabled = True
                cb_HS_SD_Mode_22.Enabled = True
                cb_Unused_23.Enabled = True
                cb_Unused_24.Enabled = True


            ' Disables positions 1, 2, 10 and 12 plus all of byte 3 (17 to 24). Every other box in
            ' bytes 1 and 2 is enabled.
            Case "USB97C210"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = True
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = False

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = True
                cb_Skip_Page_Byte_16.Enabled = True

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = False
                cb_xD_Door_Support_18.Enabled = False
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = False

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False


            ' Enables only positions 1, 2, 4, 5, 6 and 10. The rest, including all of byte 3, are
            ' disabled.
            Case "USB97C211"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = True
                cb_Make_NAND_Removable_Device.Enabled = True
                cb_GPIO5_SD_Card_Insert.Enabled = False
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = False
                cb_SD_WP_Always_8.Enabled = False

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = False
                cb_NAND_Idle_Proc.Enabled = True
                cb_CF_PIO_Zero_Mode.Enabled = False
                cb_Get_Status_12.Enabled = False

                cb_USB_Version_13.Enabled = False
                cb_Common_LED_14.Enabled = False
                cb_1bitecc_15.Enabled = False
                cb_Skip_Page_Byte_16.Enabled = False

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = False
                cb_xD_Door_Support_18.Enabled = False
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = False

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Disables positions 1, 2, 10 and 18 to 24, and enables 3 to 9 and 11 to 17.
            Case "USB97C223"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = True
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = True
                cb_Skip_Page_Byte_16.Enabled = True

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = False
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = False

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Disables positions 1, 2, 10, 17 and 19 to 24, and enables 3 to 9, 11 to 16 and 18.
            Case "USB97C224"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = True
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = True
                cb_Skip_Page_Byte_16.Enabled = True

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = False
                cb_xD_Door_Support_18.Enabled = True
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = False

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Same layout as the earlier branch that enables only positions 1, 2, 4, 5, 6 and 10.
            Case "USB97C242"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = True
                cb_Make_NAND_Removable_Device.Enabled = True
                cb_GPIO5_SD_Card_Insert.Enabled = False
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = False
                cb_SD_WP_Always_8.Enabled = False

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = False
                cb_NAND_Idle_Proc.Enabled = True
                cb_CF_PIO_Zero_Mode.Enabled = False
                cb_Get_Status_12.Enabled = False

                cb_USB_Version_13.Enabled = False
                cb_Common_LED_14.Enabled = False
                cb_1bitecc_15.Enabled = False
                cb_Skip_Page_Byte_16.Enabled = False

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = False
                cb_xD_Door_Support_18.Enabled = False
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = False

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Enables positions 4 to 9, 11 to 14, 17 and 20. Positions 1 to 3, 10, 15, 16, 18, 19
            ' and 21 to 24 are disabled.
            Case "USB2223"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = False
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = False
                cb_Skip_Page_Byte_16.Enabled = False


                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = False
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = True

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Same layout as the branch above, with position 18 enabled as well.
            Case "USB2224"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = False
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = False
                cb_Skip_Page_Byte_16.Enabled = False


                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = True
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = True

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Enables positions 4 to 9, 11 to 14 and 17 to 21. Apart from All, this branch and the
            ' next are the only ones that enable positions 19 and 21.
            Case "USB2228"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = False
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = False
                cb_Skip_Page_Byte_16.Enabled = False


                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = True
                cb_LUN_Power_Config_19.Enabled = True
                cb_Variable_PID_20.Enabled = True

                cb_Use_Internal_FET_21.Enabled = True
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Same layout as the branch above.
            Case "USB2250"
                'BYTE 1
                cb_NAND_Slow_Timing.Enabled = False
                cb_Make_NAND_Removable_Device.Enabled = False
                cb_GPIO5_SD_Card_Insert.Enabled = False
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = False
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = False
                cb_Skip_Page_Byte_16.Enabled = False


                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = True
                cb_LUN_Power_Config_19.Enabled = True
                cb_Variable_PID_20.Enabled = True

                cb_Use_Internal_FET_21.Enabled = True
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False

            ' Fallback for any other item: every box in bytes 1 and 2 plus position 17 is enabled,
            ' and positions 18 to 24 are disabled.
            Case Else
                cb_NAND_Slow_Timing.Enabled = True
                cb_Make_NAND_Removable_Device.Enabled = True
                cb_GPIO5_SD_Card_Insert.Enabled = True
                cb_Report_iSerial_Zero.Enabled = True

                cb_Use_Inquiry_Strings.Enabled = True
                cb_Act_LED_High_Suspended.Enabled = True
                cb_SD_Polarity_7.Enabled = True
                cb_SD_WP_Always_8.Enabled = True

                'BYTE 2
                cb_SM_CIS_Ignore.Enabled = True
                cb_NAND_Idle_Proc.Enabled = True
                cb_CF_PIO_Zero_Mode.Enabled = True
                cb_Get_Status_12.Enabled = True

                cb_USB_Version_13.Enabled = True
                cb_Common_LED_14.Enabled = True
                cb_1bitecc_15.Enabled = True
                cb_Skip_Page_Byte_16.Enabled = True

                'BYTE 3
                cb_Attach_on_Card_Insert_17.Enabled = True
                cb_xD_Door_Support_18.Enabled = False
                cb_LUN_Power_Config_19.Enabled = False
                cb_Variable_PID_20.Enabled = False

                cb_Use_Internal_FET_21.Enabled = False
                cb_HS_SD_Mode_22.Enabled = False
                cb_Unused_23.Enabled = False
                cb_Unused_24.Enabled = False
        End Select

    End Sub

    ''' <summary>
    ''' Each click selects the field's whole text, so typed digits replace the old byte instead of
    ''' being added to it. Once two digits are in, the length reaches 2 and the field's TextChanged
    ''' handler applies the byte.
    ''' </summary>
    Public Sub txtB1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtB1.MouseDown
        txtB1.SelectAll()
    End Sub

    Public Sub txtB2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtB2.MouseDown
        txtB2.SelectAll()
    End Sub

    Public Sub txtB3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtB3.MouseDown
        txtB3.SelectAll()
    End Sub

    ''' <summary>
    ''' txtB4 gets the same select-on-click handling, even though its value is never read into the
    ''' boxes.
    ''' </summary>
    Public Sub txtB4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtB4.MouseDown
        txtB4.SelectAll()
    End Sub

End Class
