Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents cb_HS_SD_Mode_22 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Use_Internal_FET_21 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_LUN_Power_Config_19 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_xD_Door_Support_18 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Attach_on_Card_Insert_17 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Variable_PID_20 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Unused_23 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Unused_24 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cb_Skip_Page_Byte_16 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_1bitecc_15 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Common_LED_14 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_USB_Version_13 As System.Windows.Forms.CheckBox
    Protected WithEvents txtB4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Protected WithEvents txtB3 As System.Windows.Forms.TextBox
    Protected WithEvents txtB2 As System.Windows.Forms.TextBox
    Protected WithEvents txtB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAttributeHexValue As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cb_Get_Status_12 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_SD_Polarity_7 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_SD_WP_Always_8 As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Act_LED_High_Suspended As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Use_Inquiry_Strings As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Report_iSerial_Zero As System.Windows.Forms.CheckBox
    Friend WithEvents cb_GPIO5_SD_Card_Insert As System.Windows.Forms.CheckBox
    Friend WithEvents cb_Make_NAND_Removable_Device As System.Windows.Forms.CheckBox
    Public WithEvents cb_NAND_Slow_Timing As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cb_SM_CIS_Ignore As System.Windows.Forms.CheckBox
    Friend WithEvents cb_NAND_Idle_Proc As System.Windows.Forms.CheckBox
    Friend WithEvents cb_CF_PIO_Zero_Mode As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtOptions As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cb_SD_WP_Always_8 = New System.Windows.Forms.CheckBox
        Me.cb_SD_Polarity_7 = New System.Windows.Forms.CheckBox
        Me.cb_Act_LED_High_Suspended = New System.Windows.Forms.CheckBox
        Me.cb_Use_Inquiry_Strings = New System.Windows.Forms.CheckBox
        Me.cb_Report_iSerial_Zero = New System.Windows.Forms.CheckBox
        Me.cb_GPIO5_SD_Card_Insert = New System.Windows.Forms.CheckBox
        Me.cb_Make_NAND_Removable_Device = New System.Windows.Forms.CheckBox
        Me.cb_NAND_Slow_Timing = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cb_Skip_Page_Byte_16 = New System.Windows.Forms.CheckBox
        Me.cb_1bitecc_15 = New System.Windows.Forms.CheckBox
        Me.cb_Common_LED_14 = New System.Windows.Forms.CheckBox
        Me.cb_USB_Version_13 = New System.Windows.Forms.CheckBox
        Me.cb_Get_Status_12 = New System.Windows.Forms.CheckBox
        Me.cb_CF_PIO_Zero_Mode = New System.Windows.Forms.CheckBox
        Me.cb_NAND_Idle_Proc = New System.Windows.Forms.CheckBox
        Me.cb_SM_CIS_Ignore = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cb_Unused_24 = New System.Windows.Forms.CheckBox
        Me.cb_Unused_23 = New System.Windows.Forms.CheckBox
        Me.cb_HS_SD_Mode_22 = New System.Windows.Forms.CheckBox
        Me.cb_Use_Internal_FET_21 = New System.Windows.Forms.CheckBox
        Me.cb_Variable_PID_20 = New System.Windows.Forms.CheckBox
        Me.cb_LUN_Power_Config_19 = New System.Windows.Forms.CheckBox
        Me.cb_xD_Door_Support_18 = New System.Windows.Forms.CheckBox
        Me.cb_Attach_on_Card_Insert_17 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtOptions = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtB4 = New System.Windows.Forms.TextBox
        Me.txtB3 = New System.Windows.Forms.TextBox
        Me.txtB2 = New System.Windows.Forms.TextBox
        Me.txtB1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtAttributeHexValue = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(4, 151)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(352, 352)
        Me.TabControl1.TabIndex = 20
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(344, 326)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Attribute Byte 1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cb_SD_WP_Always_8)
        Me.GroupBox1.Controls.Add(Me.cb_SD_Polarity_7)
        Me.GroupBox1.Controls.Add(Me.cb_Act_LED_High_Suspended)
        Me.GroupBox1.Controls.Add(Me.cb_Use_Inquiry_Strings)
        Me.GroupBox1.Controls.Add(Me.cb_Report_iSerial_Zero)
        Me.GroupBox1.Controls.Add(Me.cb_GPIO5_SD_Card_Insert)
        Me.GroupBox1.Controls.Add(Me.cb_Make_NAND_Removable_Device)
        Me.GroupBox1.Controls.Add(Me.cb_NAND_Slow_Timing)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 305)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Attribute Byte 1"
        '
        'cb_SD_WP_Always_8
        '
        Me.cb_SD_WP_Always_8.Location = New System.Drawing.Point(16, 275)
        Me.cb_SD_WP_Always_8.Name = "cb_SD_WP_Always_8"
        Me.cb_SD_WP_Always_8.Size = New System.Drawing.Size(296, 20)
        Me.cb_SD_WP_Always_8.TabIndex = 16
        Me.cb_SD_WP_Always_8.Text = "Make SD Cards Write Protected Always"
        Me.ToolTip1.SetToolTip(Me.cb_SD_WP_Always_8, "Bit 7")
        '
        'cb_SD_Polarity_7
        '
        Me.cb_SD_Polarity_7.Location = New System.Drawing.Point(16, 240)
        Me.cb_SD_Polarity_7.Name = "cb_SD_Polarity_7"
        Me.cb_SD_Polarity_7.Size = New System.Drawing.Size(296, 20)
        Me.cb_SD_Polarity_7.TabIndex = 15
        Me.cb_SD_Polarity_7.Text = "Reverse SD Card Write Protect Sense"
        Me.ToolTip1.SetToolTip(Me.cb_SD_Polarity_7, "Bit 6")
        '
        'cb_Act_LED_High_Suspended
        '
        Me.cb_Act_LED_High_Suspended.Location = New System.Drawing.Point(16, 205)
        Me.cb_Act_LED_High_Suspended.Name = "cb_Act_LED_High_Suspended"
        Me.cb_Act_LED_High_Suspended.Size = New System.Drawing.Size(296, 20)
        Me.cb_Act_LED_High_Suspended.TabIndex = 14
        Me.cb_Act_LED_High_Suspended.Text = "Set the Activity LED GPIO to High When Suspended"
        Me.ToolTip1.SetToolTip(Me.cb_Act_LED_High_Suspended, "Bit 5")
        '
        'cb_Use_Inquiry_Strings
        '
        Me.cb_Use_Inquiry_Strings.Location = New System.Drawing.Point(16, 170)
        Me.cb_Use_Inquiry_Strings.Name = "cb_Use_Inquiry_Strings"
        Me.cb_Use_Inquiry_Strings.Size = New System.Drawing.Size(296, 20)
        Me.cb_Use_Inquiry_Strings.TabIndex = 13
        Me.cb_Use_Inquiry_Strings.Text = "Use Inquiry Manufacturer and Product ID Strings"
        Me.ToolTip1.SetToolTip(Me.cb_Use_Inquiry_Strings, "Bit 4")
        '
        'cb_Report_iSerial_Zero
        '
        Me.cb_Report_iSerial_Zero.Location = New System.Drawing.Point(16, 135)
        Me.cb_Report_iSerial_Zero.Name = "cb_Report_iSerial_Zero"
        Me.cb_Report_iSerial_Zero.Size = New System.Drawing.Size(296, 20)
        Me.cb_Report_iSerial_Zero.TabIndex = 12
        Me.cb_Report_iSerial_Zero.Text = "Report iSerial Byte as Zero in Device Descriptor"
        Me.ToolTip1.SetToolTip(Me.cb_Report_iSerial_Zero, "Bit 3")
        '
        'cb_GPIO5_SD_Card_Insert
        '
        Me.cb_GPIO5_SD_Card_Insert.Location = New System.Drawing.Point(16, 100)
        Me.cb_GPIO5_SD_Card_Insert.Name = "cb_GPIO5_SD_Card_Insert"
        Me.cb_GPIO5_SD_Card_Insert.Size = New System.Drawing.Size(296, 20)
        Me.cb_GPIO5_SD_Card_Insert.TabIndex = 11
        Me.cb_GPIO5_SD_Card_Insert.Text = "Use GPIO5 as an SD Card Insert Indicator"
        Me.ToolTip1.SetToolTip(Me.cb_GPIO5_SD_Card_Insert, "Bit 2")
        '
        'cb_Make_NAND_Removable_Device
        '
        Me.cb_Make_NAND_Removable_Device.Location = New System.Drawing.Point(16, 65)
        Me.cb_Make_NAND_Removable_Device.Name = "cb_Make_NAND_Removable_Device"
        Me.cb_Make_NAND_Removable_Device.Size = New System.Drawing.Size(296, 20)
        Me.cb_Make_NAND_Removable_Device.TabIndex = 10
        Me.cb_Make_NAND_Removable_Device.Text = "Enumerate NAND device as Removable Media"
        Me.ToolTip1.SetToolTip(Me.cb_Make_NAND_Removable_Device, "Bit 1")
        '
        'cb_NAND_Slow_Timing
        '
        Me.cb_NAND_Slow_Timing.Location = New System.Drawing.Point(16, 30)
        Me.cb_NAND_Slow_Timing.Name = "cb_NAND_Slow_Timing"
        Me.cb_NAND_Slow_Timing.Size = New System.Drawing.Size(296, 20)
        Me.cb_NAND_Slow_Timing.TabIndex = 9
        Me.cb_NAND_Slow_Timing.Text = "Use Slow NAND Flash Media Timing"
        Me.ToolTip1.SetToolTip(Me.cb_NAND_Slow_Timing, "Bit 0")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(344, 326)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Attribute Byte 2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cb_Skip_Page_Byte_16)
        Me.GroupBox2.Controls.Add(Me.cb_1bitecc_15)
        Me.GroupBox2.Controls.Add(Me.cb_Common_LED_14)
        Me.GroupBox2.Controls.Add(Me.cb_USB_Version_13)
        Me.GroupBox2.Controls.Add(Me.cb_Get_Status_12)
        Me.GroupBox2.Controls.Add(Me.cb_CF_PIO_Zero_Mode)
        Me.GroupBox2.Controls.Add(Me.cb_NAND_Idle_Proc)
        Me.GroupBox2.Controls.Add(Me.cb_SM_CIS_Ignore)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 305)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Attribute Byte 2"
        '
        'cb_Skip_Page_Byte_16
        '
        Me.cb_Skip_Page_Byte_16.Location = New System.Drawing.Point(16, 268)
        Me.cb_Skip_Page_Byte_16.Name = "cb_Skip_Page_Byte_16"
        Me.cb_Skip_Page_Byte_16.Size = New System.Drawing.Size(296, 20)
        Me.cb_Skip_Page_Byte_16.TabIndex = 24
        Me.cb_Skip_Page_Byte_16.Text = "Skip Page Status Byte Check for SM and xD Cards"
        Me.ToolTip1.SetToolTip(Me.cb_Skip_Page_Byte_16, "Bit 7")
        '
        'cb_1bitecc_15
        '
        Me.cb_1bitecc_15.Location = New System.Drawing.Point(16, 234)
        Me.cb_1bitecc_15.Name = "cb_1bitecc_15"
        Me.cb_1bitecc_15.Size = New System.Drawing.Size(296, 20)
        Me.cb_1bitecc_15.TabIndex = 23
        Me.cb_1bitecc_15.Text = "Full Speed Smart Media 1-bit ECC Error Correction"
        Me.ToolTip1.SetToolTip(Me.cb_1bitecc_15, "Bit 6")
        '
        'cb_Common_LED_14
        '
        Me.cb_Common_LED_14.Location = New System.Drawing.Point(16, 200)
        Me.cb_Common_LED_14.Name = "cb_Common_LED_14"
        Me.cb_Common_LED_14.Size = New System.Drawing.Size(296, 20)
        Me.cb_Common_LED_14.TabIndex = 22
        Me.cb_Common_LED_14.Text = "Use Common Media Insert / Media Access LED"
        Me.ToolTip1.SetToolTip(Me.cb_Common_LED_14, "Bit 5")
        '
        'cb_USB_Version_13
        '
        Me.cb_USB_Version_13.Location = New System.Drawing.Point(16, 166)
        Me.cb_USB_Version_13.Name = "cb_USB_Version_13"
        Me.cb_USB_Version_13.Size = New System.Drawing.Size(296, 20)
        Me.cb_USB_Version_13.TabIndex = 21
        Me.cb_USB_Version_13.Text = "Specify What USB Version to Report (1.1 or 2.0)"
        Me.ToolTip1.SetToolTip(Me.cb_USB_Version_13, "Bit 4")
        '
        'cb_Get_Status_12
        '
        Me.cb_Get_Status_12.Location = New System.Drawing.Point(16, 132)
        Me.cb_Get_Status_12.Name = "cb_Get_Status_12"
        Me.cb_Get_Status_12.Size = New System.Drawing.Size(296, 20)
        Me.cb_Get_Status_12.TabIndex = 20
        Me.cb_Get_Status_12.Text = "Specify How the Device Responds to GET STATUS"
        Me.ToolTip1.SetToolTip(Me.cb_Get_Status_12, "Bit 3")
        '
        'cb_CF_PIO_Zero_Mode
        '
        Me.cb_CF_PIO_Zero_Mode.Location = New System.Drawing.Point(16, 98)
        Me.cb_CF_PIO_Zero_Mode.Name = "cb_CF_PIO_Zero_Mode"
        Me.cb_CF_PIO_Zero_Mode.Size = New System.Drawing.Size(296, 20)
        Me.cb_CF_PIO_Zero_Mode.TabIndex = 19
        Me.cb_CF_PIO_Zero_Mode.Text = "Use Slow Compact Flash Compatibility Mode"
        Me.ToolTip1.SetToolTip(Me.cb_CF_PIO_Zero_Mode, "Bit 2")
        '
        'cb_NAND_Idle_Proc
        '
        Me.cb_NAND_Idle_Proc.Location = New System.Drawing.Point(16, 64)
        Me.cb_NAND_Idle_Proc.Name = "cb_NAND_Idle_Proc"
        Me.cb_NAND_Idle_Proc.Size = New System.Drawing.Size(296, 20)
        Me.cb_NAND_Idle_Proc.TabIndex = 18
        Me.cb_NAND_Idle_Proc.Text = "Perform NAND Media Idle Processing"
        Me.ToolTip1.SetToolTip(Me.cb_NAND_Idle_Proc, "Bit 1")
        '
        'cb_SM_CIS_Ignore
        '
        Me.cb_SM_CIS_Ignore.Location = New System.Drawing.Point(16, 30)
        Me.cb_SM_CIS_Ignore.Name = "cb_SM_CIS_Ignore"
        Me.cb_SM_CIS_Ignore.Size = New System.Drawing.Size(296, 20)
        Me.cb_SM_CIS_Ignore.TabIndex = 17
        Me.cb_SM_CIS_Ignore.Text = "Do Not Perform Smart Media CIS Checking"
        Me.ToolTip1.SetToolTip(Me.cb_SM_CIS_Ignore, "Bit 0")
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(344, 326)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Attribute Byte 3"
        Me.ToolTip1.SetToolTip(Me.TabPage3, "Not Used")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cb_Unused_24)
        Me.GroupBox5.Controls.Add(Me.cb_Unused_23)
        Me.GroupBox5.Controls.Add(Me.cb_HS_SD_Mode_22)
        Me.GroupBox5.Controls.Add(Me.cb_Use_Internal_FET_21)
        Me.GroupBox5.Controls.Add(Me.cb_Variable_PID_20)
        Me.GroupBox5.Controls.Add(Me.cb_LUN_Power_Config_19)
        Me.GroupBox5.Controls.Add(Me.cb_xD_Door_Support_18)
        Me.GroupBox5.Controls.Add(Me.cb_Attach_on_Card_Insert_17)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(320, 305)
        Me.GroupBox5.TabIndex = 21
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Attribute Byte 3"
        '
        'cb_Unused_24
        '
        Me.cb_Unused_24.Location = New System.Drawing.Point(16, 268)
        Me.cb_Unused_24.Name = "cb_Unused_24"
        Me.cb_Unused_24.Size = New System.Drawing.Size(296, 20)
        Me.cb_Unused_24.TabIndex = 24
        Me.cb_Unused_24.Text = "Not Used"
        Me.ToolTip1.SetToolTip(Me.cb_Unused_24, "Bit 7")
        '
        'cb_Unused_23
        '
        Me.cb_Unused_23.Location = New System.Drawing.Point(16, 234)
        Me.cb_Unused_23.Name = "cb_Unused_23"
        Me.cb_Unused_23.Size = New System.Drawing.Size(296, 20)
        Me.cb_Unused_23.TabIndex = 23
        Me.cb_Unused_23.Text = "Not Used"
        Me.ToolTip1.SetToolTip(Me.cb_Unused_23, "Bit 6")
        '
        'cb_HS_SD_Mode_22
        '
        Me.cb_HS_SD_Mode_22.Location = New System.Drawing.Point(16, 200)
        Me.cb_HS_SD_Mode_22.Name = "cb_HS_SD_Mode_22"
        Me.cb_HS_SD_Mode_22.Size = New System.Drawing.Size(296, 20)
        Me.cb_HS_SD_Mode_22.TabIndex = 22
        Me.cb_HS_SD_Mode_22.Text = "Not Used"
        Me.ToolTip1.SetToolTip(Me.cb_HS_SD_Mode_22, "Bit 5")
        '
        'cb_Use_Internal_FET_21
        '
        Me.cb_Use_Internal_FET_21.Location = New System.Drawing.Point(16, 166)
        Me.cb_Use_Internal_FET_21.Name = "cb_Use_Internal_FET_21"
        Me.cb_Use_Internal_FET_21.Size = New System.Drawing.Size(296, 20)
        Me.cb_Use_Internal_FET_21.TabIndex = 21
        Me.cb_Use_Internal_FET_21.Text = "Use Internal/External Power FET "
        Me.ToolTip1.SetToolTip(Me.cb_Use_Internal_FET_21, "Bit 4")
        '
        'cb_Variable_PID_20
        '
        Me.cb_Variable_PID_20.Location = New System.Drawing.Point(16, 132)
        Me.cb_Variable_PID_20.Name = "cb_Variable_PID_20"
        Me.cb_Variable_PID_20.Size = New System.Drawing.Size(296, 20)
        Me.cb_Variable_PID_20.TabIndex = 20
        Me.cb_Variable_PID_20.Text = "Use a Variable PID for Single LUN Devices"
        Me.ToolTip1.SetToolTip(Me.cb_Variable_PID_20, "Bit 3")
        '
        'cb_LUN_Power_Config_19
        '
        Me.cb_LUN_Power_Config_19.Location = New System.Drawing.Point(16, 98)
        Me.cb_LUN_Power_Config_19.Name = "cb_LUN_Power_Config_19"
        Me.cb_LUN_Power_Config_19.Size = New System.Drawing.Size(296, 20)
        Me.cb_LUN_Power_Config_19.TabIndex = 19
        Me.cb_LUN_Power_Config_19.Text = "Use a Single GPIO for  LUN Power Control"
        Me.ToolTip1.SetToolTip(Me.cb_LUN_Power_Config_19, "Bit 2")
        '
        'cb_xD_Door_Support_18
        '
        Me.cb_xD_Door_Support_18.Location = New System.Drawing.Point(16, 64)
        Me.cb_xD_Door_Support_18.Name = "cb_xD_Door_Support_18"
        Me.cb_xD_Door_Support_18.Size = New System.Drawing.Size(296, 20)
        Me.cb_xD_Door_Support_18.TabIndex = 18
        Me.cb_xD_Door_Support_18.Text = "Provide Support for Using an xD Door on the Device"
        Me.ToolTip1.SetToolTip(Me.cb_xD_Door_Support_18, "Bit 1")
        '
        'cb_Attach_on_Card_Insert_17
        '
        Me.cb_Attach_on_Card_Insert_17.Location = New System.Drawing.Point(16, 30)
        Me.cb_Attach_on_Card_Insert_17.Name = "cb_Attach_on_Card_Insert_17"
        Me.cb_Attach_on_Card_Insert_17.Size = New System.Drawing.Size(296, 20)
        Me.cb_Attach_on_Card_Insert_17.TabIndex = 17
        Me.cb_Attach_on_Card_Insert_17.Text = "Attach on Card Insert / Detach on Card Removal"
        Me.ToolTip1.SetToolTip(Me.cb_Attach_on_Card_Insert_17, "Bit 0")
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(344, 326)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Attribute Byte 4"
        Me.ToolTip1.SetToolTip(Me.TabPage4, "Not Used")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(77, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 29)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Currently Not Used"
        '
        'txtDesc
        '
        Me.txtDesc.BackColor = System.Drawing.Color.White
        Me.txtDesc.Cursor = System.Windows.Forms.Cursors.No
        Me.txtDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.Location = New System.Drawing.Point(367, 48)
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.ReadOnly = True
        Me.txtDesc.Size = New System.Drawing.Size(289, 264)
        Me.txtDesc.TabIndex = 22
        Me.txtDesc.TabStop = False
        Me.txtDesc.Text = ""
        '
        'txtOptions
        '
        Me.txtOptions.BackColor = System.Drawing.Color.White
        Me.txtOptions.Cursor = System.Windows.Forms.Cursors.No
        Me.txtOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOptions.Location = New System.Drawing.Point(368, 340)
        Me.txtOptions.Multiline = True
        Me.txtOptions.Name = "txtOptions"
        Me.txtOptions.ReadOnly = True
        Me.txtOptions.Size = New System.Drawing.Size(288, 163)
        Me.txtOptions.TabIndex = 23
        Me.txtOptions.TabStop = False
        Me.txtOptions.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(368, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Options:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(453, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Filter by Chip:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtB4)
        Me.GroupBox3.Controls.Add(Me.txtB3)
        Me.GroupBox3.Controls.Add(Me.txtB2)
        Me.GroupBox3.Controls.Add(Me.txtB1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(348, 83)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Attribute Byte Values"
        '
        'txtB4
        '
        Me.txtB4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB4.Location = New System.Drawing.Point(227, 40)
        Me.txtB4.MaxLength = 2
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(32, 26)
        Me.txtB4.TabIndex = 5
        Me.txtB4.Text = "00"
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB3
        '
        Me.txtB3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB3.Location = New System.Drawing.Point(176, 40)
        Me.txtB3.MaxLength = 2
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(32, 26)
        Me.txtB3.TabIndex = 4
        Me.txtB3.Text = "00"
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB2
        '
        Me.txtB2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB2.Location = New System.Drawing.Point(124, 40)
        Me.txtB2.MaxLength = 2
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(32, 26)
        Me.txtB2.TabIndex = 3
        Me.txtB2.Text = "00"
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB1
        '
        Me.txtB1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB1.Location = New System.Drawing.Point(72, 40)
        Me.txtB1.MaxLength = 2
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(32, 26)
        Me.txtB1.TabIndex = 2
        Me.txtB1.Text = "00"
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(72, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 16)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Byte 1       Byte 2       Byte 3       Byte 4"
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {"All", "USB97C210", "USB97C211", "USB97C223", "USB97C224", "USB97C242", "USB2223", "USB2224", "USB2228", "USB2250"})
        Me.ComboBox1.Location = New System.Drawing.Point(544, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(112, 24)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "All"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtAttributeHexValue)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(4, 92)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(348, 52)
        Me.GroupBox4.TabIndex = 30
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Attribute Hex Value"
        '
        'txtAttributeHexValue
        '
        Me.txtAttributeHexValue.BackColor = System.Drawing.SystemColors.Control
        Me.txtAttributeHexValue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAttributeHexValue.Cursor = System.Windows.Forms.Cursors.No
        Me.txtAttributeHexValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttributeHexValue.ForeColor = System.Drawing.Color.Blue
        Me.txtAttributeHexValue.Location = New System.Drawing.Point(98, 20)
        Me.txtAttributeHexValue.Name = "txtAttributeHexValue"
        Me.txtAttributeHexValue.ReadOnly = True
        Me.txtAttributeHexValue.Size = New System.Drawing.Size(152, 24)
        Me.txtAttributeHexValue.TabIndex = 30
        Me.txtAttributeHexValue.TabStop = False
        Me.txtAttributeHexValue.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(662, 509)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtOptions)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Attributes Calculator v.18"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
