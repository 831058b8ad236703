''' <summary>
''' Drives Form1 as the program wires it: setting Checked, Text and the selected list item, and
''' raising mouse events through each control's own On... method, so the Handles clauses run.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit constructs a new instance for each test, so every test starts from a freshly built
    ''' form with all bytes at zero.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form and pumping pending messages gives the controls live handles, so the
        ' focus checks and handler-driven updates below behave as they do in the running program.
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' txtB1 to txtB4 are Protected, so they are found by name.
    Private Function Field(ByVal n As Integer) As TextBox
        ' Searching child controls reaches boxes nested inside containers such as tab pages;
        ' indexing the first match throws if no control has that name.
        Return CType(form.Controls.Find("txtB" & n, True)(0), TextBox)
    End Function

    ' The 24 bit boxes, bit 0 of byte 1 first.
    Private Function BitBoxes() As CheckBox()
        ' The array index equals the bit number, so bit \ 8 picks the byte (0 to 2) and bit Mod 8
        ' picks the bit within it.
        Return {form.cb_NAND_Slow_Timing, form.cb_Make_NAND_Removable_Device, form.cb_GPIO5_SD_Card_Insert, form.cb_Report_iSerial_Zero, _
            form.cb_Use_Inquiry_Strings, form.cb_Act_LED_High_Suspended, form.cb_SD_Polarity_7, form.cb_SD_WP_Always_8, _
            form.cb_SM_CIS_Ignore, form.cb_NAND_Idle_Proc, form.cb_CF_PIO_Zero_Mode, form.cb_Get_Status_12, _
            form.cb_USB_Version_13, form.cb_Common_LED_14, form.cb_1bitecc_15, form.cb_Skip_Page_Byte_16, _
            form.cb_Attach_on_Card_Insert_17, form.cb_xD_Door_Support_18, form.cb_LUN_Power_Config_19, form.cb_Variable_PID_20, _
            form.cb_Use_Internal_FET_21, form.cb_HS_SD_Mode_22, form.cb_Unused_23, form.cb_Unused_24}
    End Function

    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' The On... methods are Protected on Control, so reflection with NonPublic is needed;
        ' invoking one raises the event and runs the form's handlers.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    <Fact>
    Public Sub Start_ShowsAllBytesZero()
        Assert.Equal("Attributes Calculator v.18", form.Text)
        Assert.Equal("0x00000000", form.txtAttributeHexValue.Text)
        For n = 1 To 4
            Assert.Equal("00", Field(n).Text)
        Next
    End Sub

    <Fact>
    Public Sub CheckBoxes_SetAndClearTheBytes()
        form.cb_Use_Inquiry_Strings.Checked = True
        form.cb_NAND_Slow_Timing.Checked = True
        form.cb_Attach_on_Card_Insert_17.Checked = True
        ' Use_Inquiry_Strings is bit 4 and NAND_Slow_Timing is bit 0, giving byte 1 = 0x11;
        ' Attach_on_Card_Insert_17 is bit 16, so byte 3 = 01.
        Assert.Equal("11", Field(1).Text)
        Assert.Equal("00", Field(2).Text)
        Assert.Equal("01", Field(3).Text)
        Assert.Equal("0x00010011", form.txtAttributeHexValue.Text)

        form.cb_Use_Inquiry_Strings.Checked = False
        form.cb_NAND_Slow_Timing.Checked = False
        form.cb_Attach_on_Card_Insert_17.Checked = False
        Assert.Equal("00", Field(1).Text)
        Assert.Equal("00", Field(3).Text)
        Assert.Equal("0x00000000", form.txtAttributeHexValue.Text)
    End Sub

    <Fact>
    Public Sub EachBox_IsItsOwnBitInBothDirections()
        Dim boxes = BitBoxes()
        For bit = 0 To 23
            boxes(bit).Checked = True
            ' For example, bit 12 must show "0x00001000".
            Assert.Equal("0x" & (1 << bit).ToString("X8"), form.txtAttributeHexValue.Text)
            boxes(bit).Checked = False

            ' For bit 12 this writes "10" (1 << 4) into field 2, driving the reverse path from
            ' text to boxes.
            Field(bit \ 8 + 1).Text = (1 << (bit Mod 8)).ToString("X2")
            ' Exactly one box, the one for this bit, may end up checked.
            Assert.Equal({bit}, Enumerable.Range(0, 24).Where(Function(i) boxes(i).Checked))
            Field(bit \ 8 + 1).Text = "00"
        Next
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub TypedByte_SetsItsBoxesShowsItsTabAndMovesOn(ByVal n As Integer)
        Field(n).Text = "A5"
        ' For n = 2, &HA5 << 8 is &HA500, shown as "0x0000A500".
        Assert.Equal("0x" & (&HA5 << (8 * (n - 1))).ToString("X8"), form.txtAttributeHexValue.Text)
        Assert.Equal(n - 1, form.TabControl1.SelectedIndex)
        ' The theory stops at 3 because field 4 has no following field to look up.
        Assert.True(Field(n + 1).Focused)
    End Sub

    <Fact>
    Public Sub TypedByte_OneDigitWaitsNotHexReadsAsZeroByte4ChangesNoBox()
        ' A single digit is not yet a full byte, so no box or total changes.
        Field(1).Text = "1"
        Assert.False(form.cb_NAND_Slow_Timing.Checked)
        Assert.Equal("0x00000000", form.txtAttributeHexValue.Text)

        form.cb_NAND_Slow_Timing.Checked = True
        ' Non-hex text reads as zero: the box clears and the field is rewritten as "00".
        Field(1).Text = "ZZ"
        Assert.False(form.cb_NAND_Slow_Timing.Checked)
        Assert.Equal("00", Field(1).Text)
        Assert.Equal("0x00000000", form.txtAttributeHexValue.Text)

        ' Byte 4 still selects its tab, but none of the 24 boxes belongs to it, so nothing
        ' changes.
        Field(4).Text = "FF"
        Assert.Equal(3, form.TabControl1.SelectedIndex)
        Assert.DoesNotContain(BitBoxes(), Function(b) b.Checked)
        Assert.Equal("0x00000000", form.txtAttributeHexValue.Text)
    End Sub

    <Fact>
    Public Sub MouseDown_SelectsBothDigits()
        For n = 1 To 4
            Field(n).Select(0, 0)
            ' The arguments are button, clicks, x, y and wheel delta; the caret starts at 0 so the
            ' selection must come from the handler.
            Raise(Field(n), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal(2, Field(n).SelectionLength)
        Next
    End Sub

    <Fact>
    Public Sub Help_FillsOnEnterAndClearsOnLeaveForEveryBox()
        For Each box In BitBoxes()
            Raise(box, "OnMouseEnter", EventArgs.Empty)
            ' Only a non-empty description is required, not specific wording.
            Assert.NotEqual("", form.txtDesc.Text)
            Raise(box, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal("", form.txtDesc.Text)
            Assert.Equal("", form.txtOptions.Text)
        Next
    End Sub

    <Fact>
    Public Sub ChipFilter_EnablesOnlyThatChipsBoxes()
        form.cb_NAND_Slow_Timing.Checked = True
        ' Filtering by chip disables the boxes that do not apply but keeps their checked state and
        ' the total.
        form.ComboBox1.SelectedItem = "USB97C223"
        Assert.False(form.cb_NAND_Slow_Timing.Enabled)
        Assert.True(form.cb_Attach_on_Card_Insert_17.Enabled)
        Assert.True(form.cb_NAND_Slow_Timing.Checked)
        Assert.Equal("0x00000001", form.txtAttributeHexValue.Text)

        form.ComboBox1.SelectedItem = "All"
        Assert.All(BitBoxes(), Sub(b) Assert.True(b.Enabled))
    End Sub

End Class
