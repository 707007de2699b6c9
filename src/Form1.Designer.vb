Namespace ArduinoPLCConfiguator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Logix_ListBox = New System.Windows.Forms.ListBox()
        Me.ConditionNum = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Condition1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Condition2 = New System.Windows.Forms.ComboBox()
        Me.Tab_Configurator = New System.Windows.Forms.TabControl()
        Me.Tab_Arduino_Config = New System.Windows.Forms.TabPage()
        Me.Logix_Mid_Top = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Analog_Output_Pins = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Digital_Output_Pins = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Digital_Input_Pins = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Analog_Input_Pins = New System.Windows.Forms.TextBox()
        Me.Tab_IO_Config = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Memory_Names = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.IOName = New System.Windows.Forms.TextBox()
        Me.Output_Names = New System.Windows.Forms.ListBox()
        Me.Input_Names = New System.Windows.Forms.ListBox()
        Me.Tab_IO_Aliasing = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Data_Location = New System.Windows.Forms.ComboBox()
        Me.Aliase_TabControl = New System.Windows.Forms.TabControl()
        Me.Input_Aliase_Tab = New System.Windows.Forms.TabPage()
        Me.Input_Aliased = New System.Windows.Forms.ListBox()
        Me.Input_Name_Aliase = New System.Windows.Forms.ListBox()
        Me.Memory_Aliase_Tab = New System.Windows.Forms.TabPage()
        Me.Memory_Aliased = New System.Windows.Forms.ListBox()
        Me.Memory_Name_Aliase = New System.Windows.Forms.ListBox()
        Me.Output_Aliase_Tab = New System.Windows.Forms.TabPage()
        Me.Output_Aliased = New System.Windows.Forms.ListBox()
        Me.Output_Name_Aliase = New System.Windows.Forms.ListBox()
        Me.Arduino_Aliases = New System.Windows.Forms.ListBox()
        Me.Tab_Logix_Configuration = New System.Windows.Forms.TabPage()
        Me.Logix_Mid_Bottom = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Case_Type = New System.Windows.Forms.ComboBox()
        Me.Operation4 = New System.Windows.Forms.ComboBox()
        Me.Operation3 = New System.Windows.Forms.ComboBox()
        Me.Operation2 = New System.Windows.Forms.ComboBox()
        Me.Operation1 = New System.Windows.Forms.ComboBox()
        Me.SetBitTo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Condition4 = New System.Windows.Forms.ComboBox()
        Me.Condition3 = New System.Windows.Forms.ComboBox()
        Me.Tab_Arduino_Code = New System.Windows.Forms.TabPage()
        Me.Arduino_Code = New System.Windows.Forms.TextBox()
        Me.Arduino_Advanced_Tab = New System.Windows.Forms.TabPage()
        Me.Logix_Mid_Mid = New System.Windows.Forms.TextBox()
        Me.Logix_Bottom = New System.Windows.Forms.TextBox()
        Me.Logix_Top = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinsBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TagsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AliasingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinsBoardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TagsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AliasingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogixToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Tab_Configurator.SuspendLayout()
        Me.Tab_Arduino_Config.SuspendLayout()
        Me.Tab_IO_Config.SuspendLayout()
        Me.Tab_IO_Aliasing.SuspendLayout()
        Me.Aliase_TabControl.SuspendLayout()
        Me.Input_Aliase_Tab.SuspendLayout()
        Me.Memory_Aliase_Tab.SuspendLayout()
        Me.Output_Aliase_Tab.SuspendLayout()
        Me.Tab_Logix_Configuration.SuspendLayout()
        Me.Tab_Arduino_Code.SuspendLayout()
        Me.Arduino_Advanced_Tab.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Logix_ListBox
        '
        Me.Logix_ListBox.FormattingEnabled = True
        Me.Logix_ListBox.Items.AddRange(New Object() {"if ( Stop_PB AND Start_PB ) Bit_System_Running = true", "if ( NOT Stop_PB ) Bit_System_Running = false", "Green_Light = Bit_System_Running", "Red_Light = NOT Bit_System_Running"})
        Me.Logix_ListBox.Location = New System.Drawing.Point(6, 133)
        Me.Logix_ListBox.Name = "Logix_ListBox"
        Me.Logix_ListBox.ScrollAlwaysVisible = True
        Me.Logix_ListBox.Size = New System.Drawing.Size(662, 134)
        Me.Logix_ListBox.TabIndex = 0
        '
        'ConditionNum
        '
        Me.ConditionNum.FormattingEnabled = True
        Me.ConditionNum.Location = New System.Drawing.Point(112, 6)
        Me.ConditionNum.Name = "ConditionNum"
        Me.ConditionNum.Size = New System.Drawing.Size(56, 21)
        Me.ConditionNum.TabIndex = 1
        Me.ConditionNum.Text = "4"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Condition #"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Add Logix"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(275, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Remove Logix"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Condition1
        '
        Me.Condition1.FormattingEnabled = True
        Me.Condition1.Location = New System.Drawing.Point(174, 33)
        Me.Condition1.Name = "Condition1"
        Me.Condition1.Size = New System.Drawing.Size(121, 21)
        Me.Condition1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(174, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Input, Output or Memory"
        '
        'Condition2
        '
        Me.Condition2.FormattingEnabled = True
        Me.Condition2.Location = New System.Drawing.Point(301, 33)
        Me.Condition2.Name = "Condition2"
        Me.Condition2.Size = New System.Drawing.Size(121, 21)
        Me.Condition2.TabIndex = 7
        '
        'Tab_Configurator
        '
        Me.Tab_Configurator.Controls.Add(Me.Tab_Arduino_Config)
        Me.Tab_Configurator.Controls.Add(Me.Tab_IO_Config)
        Me.Tab_Configurator.Controls.Add(Me.Tab_IO_Aliasing)
        Me.Tab_Configurator.Controls.Add(Me.Tab_Logix_Configuration)
        Me.Tab_Configurator.Controls.Add(Me.Tab_Arduino_Code)
        Me.Tab_Configurator.Controls.Add(Me.Arduino_Advanced_Tab)
        Me.Tab_Configurator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Configurator.Location = New System.Drawing.Point(0, 30)
        Me.Tab_Configurator.Name = "Tab_Configurator"
        Me.Tab_Configurator.SelectedIndex = 0
        Me.Tab_Configurator.Size = New System.Drawing.Size(682, 458)
        Me.Tab_Configurator.TabIndex = 9
        '
        'Tab_Arduino_Config
        '
        Me.Tab_Arduino_Config.Controls.Add(Me.Logix_Mid_Top)
        Me.Tab_Arduino_Config.Controls.Add(Me.Label9)
        Me.Tab_Arduino_Config.Controls.Add(Me.Analog_Output_Pins)
        Me.Tab_Arduino_Config.Controls.Add(Me.Label10)
        Me.Tab_Arduino_Config.Controls.Add(Me.Digital_Output_Pins)
        Me.Tab_Arduino_Config.Controls.Add(Me.Label5)
        Me.Tab_Arduino_Config.Controls.Add(Me.Digital_Input_Pins)
        Me.Tab_Arduino_Config.Controls.Add(Me.Label7)
        Me.Tab_Arduino_Config.Controls.Add(Me.Analog_Input_Pins)
        Me.Tab_Arduino_Config.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Arduino_Config.Name = "Tab_Arduino_Config"
        Me.Tab_Arduino_Config.Size = New System.Drawing.Size(674, 432)
        Me.Tab_Arduino_Config.TabIndex = 4
        Me.Tab_Arduino_Config.Text = "Arduino Pin Config"
        Me.Tab_Arduino_Config.UseVisualStyleBackColor = True
        '
        'Logix_Mid_Top
        '
        Me.Logix_Mid_Top.Location = New System.Drawing.Point(8, 124)
        Me.Logix_Mid_Top.Multiline = True
        Me.Logix_Mid_Top.Name = "Logix_Mid_Top"
        Me.Logix_Mid_Top.Size = New System.Drawing.Size(658, 299)
        Me.Logix_Mid_Top.TabIndex = 16
        Me.Logix_Mid_Top.Text = resources.GetString("Logix_Mid_Top.Text")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Analog Output Pins"
        '
        'Analog_Output_Pins
        '
        Me.Analog_Output_Pins.Location = New System.Drawing.Point(121, 98)
        Me.Analog_Output_Pins.Name = "Analog_Output_Pins"
        Me.Analog_Output_Pins.Size = New System.Drawing.Size(545, 20)
        Me.Analog_Output_Pins.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Digital Output Pins"
        '
        'Digital_Output_Pins
        '
        Me.Digital_Output_Pins.Location = New System.Drawing.Point(121, 72)
        Me.Digital_Output_Pins.Name = "Digital_Output_Pins"
        Me.Digital_Output_Pins.Size = New System.Drawing.Size(545, 20)
        Me.Digital_Output_Pins.TabIndex = 12
        Me.Digital_Output_Pins.Text = "2 3 4 5 6 7 8 9 10 11 12 13"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Digital Input Pins"
        '
        'Digital_Input_Pins
        '
        Me.Digital_Input_Pins.Location = New System.Drawing.Point(121, 36)
        Me.Digital_Input_Pins.Name = "Digital_Input_Pins"
        Me.Digital_Input_Pins.Size = New System.Drawing.Size(545, 20)
        Me.Digital_Input_Pins.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Analog Input Pins"
        '
        'Analog_Input_Pins
        '
        Me.Analog_Input_Pins.Location = New System.Drawing.Point(121, 10)
        Me.Analog_Input_Pins.Name = "Analog_Input_Pins"
        Me.Analog_Input_Pins.Size = New System.Drawing.Size(545, 20)
        Me.Analog_Input_Pins.TabIndex = 1
        Me.Analog_Input_Pins.Text = "A15 A14 A13 A12 A11 A10 A9 A8 A7 A6 A5 A4 A3 A2 A1 A0"
        '
        'Tab_IO_Config
        '
        Me.Tab_IO_Config.Controls.Add(Me.Button8)
        Me.Tab_IO_Config.Controls.Add(Me.Button7)
        Me.Tab_IO_Config.Controls.Add(Me.Memory_Names)
        Me.Tab_IO_Config.Controls.Add(Me.Label3)
        Me.Tab_IO_Config.Controls.Add(Me.Button5)
        Me.Tab_IO_Config.Controls.Add(Me.Button6)
        Me.Tab_IO_Config.Controls.Add(Me.Button4)
        Me.Tab_IO_Config.Controls.Add(Me.Button3)
        Me.Tab_IO_Config.Controls.Add(Me.IOName)
        Me.Tab_IO_Config.Controls.Add(Me.Output_Names)
        Me.Tab_IO_Config.Controls.Add(Me.Input_Names)
        Me.Tab_IO_Config.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_IO_Config.Location = New System.Drawing.Point(4, 22)
        Me.Tab_IO_Config.Name = "Tab_IO_Config"
        Me.Tab_IO_Config.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_IO_Config.Size = New System.Drawing.Size(674, 432)
        Me.Tab_IO_Config.TabIndex = 0
        Me.Tab_IO_Config.Text = "Tag Config"
        Me.Tab_IO_Config.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(269, 70)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(139, 23)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Remove Memory Bit"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(269, 41)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(139, 23)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Add Memory Bit"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Memory_Names
        '
        Me.Memory_Names.FormattingEnabled = True
        Me.Memory_Names.HorizontalScrollbar = True
        Me.Memory_Names.Items.AddRange(New Object() {"Bit_System_Running"})
        Me.Memory_Names.Location = New System.Drawing.Point(229, 99)
        Me.Memory_Names.Name = "Memory_Names"
        Me.Memory_Names.ScrollAlwaysVisible = True
        Me.Memory_Names.Size = New System.Drawing.Size(214, 329)
        Me.Memory_Names.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Input/Memory/Output Name :"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(414, 70)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Remove Output"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(414, 41)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(112, 23)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Add Ouput"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(151, 70)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(112, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Remove Input"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(151, 41)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Add Input"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'IOName
        '
        Me.IOName.Location = New System.Drawing.Point(208, 12)
        Me.IOName.Name = "IOName"
        Me.IOName.Size = New System.Drawing.Size(271, 20)
        Me.IOName.TabIndex = 2
        '
        'Output_Names
        '
        Me.Output_Names.FormattingEnabled = True
        Me.Output_Names.HorizontalScrollbar = True
        Me.Output_Names.Items.AddRange(New Object() {"Green_Light", "Red_Light"})
        Me.Output_Names.Location = New System.Drawing.Point(449, 99)
        Me.Output_Names.Name = "Output_Names"
        Me.Output_Names.ScrollAlwaysVisible = True
        Me.Output_Names.Size = New System.Drawing.Size(217, 329)
        Me.Output_Names.TabIndex = 1
        '
        'Input_Names
        '
        Me.Input_Names.FormattingEnabled = True
        Me.Input_Names.HorizontalScrollbar = True
        Me.Input_Names.Items.AddRange(New Object() {"Start_PB", "Stop_PB"})
        Me.Input_Names.Location = New System.Drawing.Point(6, 99)
        Me.Input_Names.Name = "Input_Names"
        Me.Input_Names.ScrollAlwaysVisible = True
        Me.Input_Names.Size = New System.Drawing.Size(217, 329)
        Me.Input_Names.TabIndex = 0
        '
        'Tab_IO_Aliasing
        '
        Me.Tab_IO_Aliasing.Controls.Add(Me.Button19)
        Me.Tab_IO_Aliasing.Controls.Add(Me.Label8)
        Me.Tab_IO_Aliasing.Controls.Add(Me.Button20)
        Me.Tab_IO_Aliasing.Controls.Add(Me.Data_Location)
        Me.Tab_IO_Aliasing.Controls.Add(Me.Aliase_TabControl)
        Me.Tab_IO_Aliasing.Controls.Add(Me.Arduino_Aliases)
        Me.Tab_IO_Aliasing.Location = New System.Drawing.Point(4, 22)
        Me.Tab_IO_Aliasing.Name = "Tab_IO_Aliasing"
        Me.Tab_IO_Aliasing.Size = New System.Drawing.Size(674, 432)
        Me.Tab_IO_Aliasing.TabIndex = 2
        Me.Tab_IO_Aliasing.Text = "Tag Aliasing"
        Me.Tab_IO_Aliasing.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(314, 43)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(131, 23)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Remove Alias"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Data"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(314, 10)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(131, 23)
        Me.Button20.TabIndex = 7
        Me.Button20.Text = "Add Alias"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Data_Location
        '
        Me.Data_Location.FormattingEnabled = True
        Me.Data_Location.Location = New System.Drawing.Point(48, 10)
        Me.Data_Location.Name = "Data_Location"
        Me.Data_Location.Size = New System.Drawing.Size(56, 21)
        Me.Data_Location.TabIndex = 9
        '
        'Aliase_TabControl
        '
        Me.Aliase_TabControl.Controls.Add(Me.Input_Aliase_Tab)
        Me.Aliase_TabControl.Controls.Add(Me.Memory_Aliase_Tab)
        Me.Aliase_TabControl.Controls.Add(Me.Output_Aliase_Tab)
        Me.Aliase_TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aliase_TabControl.Location = New System.Drawing.Point(8, 72)
        Me.Aliase_TabControl.Name = "Aliase_TabControl"
        Me.Aliase_TabControl.SelectedIndex = 0
        Me.Aliase_TabControl.Size = New System.Drawing.Size(658, 348)
        Me.Aliase_TabControl.TabIndex = 11
        '
        'Input_Aliase_Tab
        '
        Me.Input_Aliase_Tab.Controls.Add(Me.Input_Aliased)
        Me.Input_Aliase_Tab.Controls.Add(Me.Input_Name_Aliase)
        Me.Input_Aliase_Tab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input_Aliase_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Input_Aliase_Tab.Name = "Input_Aliase_Tab"
        Me.Input_Aliase_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Input_Aliase_Tab.Size = New System.Drawing.Size(650, 322)
        Me.Input_Aliase_Tab.TabIndex = 0
        Me.Input_Aliase_Tab.Text = "Input"
        Me.Input_Aliase_Tab.UseVisualStyleBackColor = True
        '
        'Input_Aliased
        '
        Me.Input_Aliased.FormattingEnabled = True
        Me.Input_Aliased.HorizontalScrollbar = True
        Me.Input_Aliased.Items.AddRange(New Object() {"Start_PB = Input_Analog[0]", "Stop_PB = Input_Analog[1]"})
        Me.Input_Aliased.Location = New System.Drawing.Point(302, 10)
        Me.Input_Aliased.Name = "Input_Aliased"
        Me.Input_Aliased.ScrollAlwaysVisible = True
        Me.Input_Aliased.Size = New System.Drawing.Size(339, 303)
        Me.Input_Aliased.TabIndex = 7
        '
        'Input_Name_Aliase
        '
        Me.Input_Name_Aliase.FormattingEnabled = True
        Me.Input_Name_Aliase.HorizontalScrollbar = True
        Me.Input_Name_Aliase.Items.AddRange(New Object() {"Start_PB", "Stop_PB"})
        Me.Input_Name_Aliase.Location = New System.Drawing.Point(10, 10)
        Me.Input_Name_Aliase.Name = "Input_Name_Aliase"
        Me.Input_Name_Aliase.ScrollAlwaysVisible = True
        Me.Input_Name_Aliase.Size = New System.Drawing.Size(286, 303)
        Me.Input_Name_Aliase.TabIndex = 6
        '
        'Memory_Aliase_Tab
        '
        Me.Memory_Aliase_Tab.Controls.Add(Me.Memory_Aliased)
        Me.Memory_Aliase_Tab.Controls.Add(Me.Memory_Name_Aliase)
        Me.Memory_Aliase_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Memory_Aliase_Tab.Name = "Memory_Aliase_Tab"
        Me.Memory_Aliase_Tab.Size = New System.Drawing.Size(650, 322)
        Me.Memory_Aliase_Tab.TabIndex = 2
        Me.Memory_Aliase_Tab.Text = "Memory"
        Me.Memory_Aliase_Tab.UseVisualStyleBackColor = True
        '
        'Memory_Aliased
        '
        Me.Memory_Aliased.FormattingEnabled = True
        Me.Memory_Aliased.HorizontalScrollbar = True
        Me.Memory_Aliased.Items.AddRange(New Object() {"Bit_System_Running = Memory_bool[0]"})
        Me.Memory_Aliased.Location = New System.Drawing.Point(302, 10)
        Me.Memory_Aliased.Name = "Memory_Aliased"
        Me.Memory_Aliased.ScrollAlwaysVisible = True
        Me.Memory_Aliased.Size = New System.Drawing.Size(339, 303)
        Me.Memory_Aliased.TabIndex = 7
        '
        'Memory_Name_Aliase
        '
        Me.Memory_Name_Aliase.FormattingEnabled = True
        Me.Memory_Name_Aliase.HorizontalScrollbar = True
        Me.Memory_Name_Aliase.Items.AddRange(New Object() {"Bit_System_Running"})
        Me.Memory_Name_Aliase.Location = New System.Drawing.Point(10, 10)
        Me.Memory_Name_Aliase.Name = "Memory_Name_Aliase"
        Me.Memory_Name_Aliase.ScrollAlwaysVisible = True
        Me.Memory_Name_Aliase.Size = New System.Drawing.Size(286, 303)
        Me.Memory_Name_Aliase.TabIndex = 6
        '
        'Output_Aliase_Tab
        '
        Me.Output_Aliase_Tab.Controls.Add(Me.Output_Aliased)
        Me.Output_Aliase_Tab.Controls.Add(Me.Output_Name_Aliase)
        Me.Output_Aliase_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Output_Aliase_Tab.Name = "Output_Aliase_Tab"
        Me.Output_Aliase_Tab.Size = New System.Drawing.Size(650, 322)
        Me.Output_Aliase_Tab.TabIndex = 4
        Me.Output_Aliase_Tab.Text = "Output"
        Me.Output_Aliase_Tab.UseVisualStyleBackColor = True
        '
        'Output_Aliased
        '
        Me.Output_Aliased.FormattingEnabled = True
        Me.Output_Aliased.HorizontalScrollbar = True
        Me.Output_Aliased.Items.AddRange(New Object() {"Green_Light = Output_Digital[0]", "Red_Light = Output_Digital[1]"})
        Me.Output_Aliased.Location = New System.Drawing.Point(302, 10)
        Me.Output_Aliased.Name = "Output_Aliased"
        Me.Output_Aliased.ScrollAlwaysVisible = True
        Me.Output_Aliased.Size = New System.Drawing.Size(339, 303)
        Me.Output_Aliased.TabIndex = 7
        '
        'Output_Name_Aliase
        '
        Me.Output_Name_Aliase.FormattingEnabled = True
        Me.Output_Name_Aliase.HorizontalScrollbar = True
        Me.Output_Name_Aliase.Items.AddRange(New Object() {"Green_Light", "Red_Light"})
        Me.Output_Name_Aliase.Location = New System.Drawing.Point(10, 10)
        Me.Output_Name_Aliase.Name = "Output_Name_Aliase"
        Me.Output_Name_Aliase.ScrollAlwaysVisible = True
        Me.Output_Name_Aliase.Size = New System.Drawing.Size(286, 303)
        Me.Output_Name_Aliase.TabIndex = 6
        '
        'Arduino_Aliases
        '
        Me.Arduino_Aliases.FormattingEnabled = True
        Me.Arduino_Aliases.Items.AddRange(New Object() {"Input_Analog", "Memory_bool", "Output_Digital"})
        Me.Arduino_Aliases.Location = New System.Drawing.Point(148, 10)
        Me.Arduino_Aliases.Name = "Arduino_Aliases"
        Me.Arduino_Aliases.ScrollAlwaysVisible = True
        Me.Arduino_Aliases.Size = New System.Drawing.Size(158, 56)
        Me.Arduino_Aliases.TabIndex = 4
        '
        'Tab_Logix_Configuration
        '
        Me.Tab_Logix_Configuration.Controls.Add(Me.Logix_Mid_Bottom)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Button9)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Label6)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Case_Type)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Operation4)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Operation3)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Operation2)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Operation1)
        Me.Tab_Logix_Configuration.Controls.Add(Me.SetBitTo)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Label4)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Condition4)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Condition3)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Logix_ListBox)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Condition2)
        Me.Tab_Logix_Configuration.Controls.Add(Me.ConditionNum)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Button2)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Condition1)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Label2)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Label1)
        Me.Tab_Logix_Configuration.Controls.Add(Me.Button1)
        Me.Tab_Logix_Configuration.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Logix_Configuration.Name = "Tab_Logix_Configuration"
        Me.Tab_Logix_Configuration.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Logix_Configuration.Size = New System.Drawing.Size(674, 432)
        Me.Tab_Logix_Configuration.TabIndex = 1
        Me.Tab_Logix_Configuration.Text = "Logix Config"
        Me.Tab_Logix_Configuration.UseVisualStyleBackColor = True
        '
        'Logix_Mid_Bottom
        '
        Me.Logix_Mid_Bottom.Location = New System.Drawing.Point(6, 273)
        Me.Logix_Mid_Bottom.Multiline = True
        Me.Logix_Mid_Bottom.Name = "Logix_Mid_Bottom"
        Me.Logix_Mid_Bottom.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Logix_Mid_Bottom.Size = New System.Drawing.Size(662, 150)
        Me.Logix_Mid_Bottom.TabIndex = 20
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(556, 104)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(112, 23)
        Me.Button9.TabIndex = 19
        Me.Button9.Text = "Rebuild Logix"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Type"
        '
        'Case_Type
        '
        Me.Case_Type.FormattingEnabled = True
        Me.Case_Type.Items.AddRange(New Object() {"OTE", "Latch", "Unlatch"})
        Me.Case_Type.Location = New System.Drawing.Point(47, 63)
        Me.Case_Type.Name = "Case_Type"
        Me.Case_Type.Size = New System.Drawing.Size(121, 21)
        Me.Case_Type.TabIndex = 17
        '
        'Operation4
        '
        Me.Operation4.FormattingEnabled = True
        Me.Operation4.Location = New System.Drawing.Point(555, 63)
        Me.Operation4.Name = "Operation4"
        Me.Operation4.Size = New System.Drawing.Size(121, 21)
        Me.Operation4.TabIndex = 16
        Me.Operation4.Text = "AND"
        '
        'Operation3
        '
        Me.Operation3.FormattingEnabled = True
        Me.Operation3.Location = New System.Drawing.Point(428, 63)
        Me.Operation3.Name = "Operation3"
        Me.Operation3.Size = New System.Drawing.Size(121, 21)
        Me.Operation3.TabIndex = 15
        Me.Operation3.Text = "AND"
        '
        'Operation2
        '
        Me.Operation2.FormattingEnabled = True
        Me.Operation2.Location = New System.Drawing.Point(301, 63)
        Me.Operation2.Name = "Operation2"
        Me.Operation2.Size = New System.Drawing.Size(121, 21)
        Me.Operation2.TabIndex = 14
        Me.Operation2.Text = "AND"
        '
        'Operation1
        '
        Me.Operation1.FormattingEnabled = True
        Me.Operation1.Location = New System.Drawing.Point(174, 63)
        Me.Operation1.Name = "Operation1"
        Me.Operation1.Size = New System.Drawing.Size(121, 21)
        Me.Operation1.TabIndex = 12
        '
        'SetBitTo
        '
        Me.SetBitTo.FormattingEnabled = True
        Me.SetBitTo.Location = New System.Drawing.Point(47, 33)
        Me.SetBitTo.Name = "SetBitTo"
        Me.SetBitTo.Size = New System.Drawing.Size(121, 21)
        Me.SetBitTo.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Output"
        '
        'Condition4
        '
        Me.Condition4.FormattingEnabled = True
        Me.Condition4.Location = New System.Drawing.Point(555, 33)
        Me.Condition4.Name = "Condition4"
        Me.Condition4.Size = New System.Drawing.Size(121, 21)
        Me.Condition4.TabIndex = 9
        '
        'Condition3
        '
        Me.Condition3.FormattingEnabled = True
        Me.Condition3.Location = New System.Drawing.Point(428, 33)
        Me.Condition3.Name = "Condition3"
        Me.Condition3.Size = New System.Drawing.Size(121, 21)
        Me.Condition3.TabIndex = 8
        '
        'Tab_Arduino_Code
        '
        Me.Tab_Arduino_Code.Controls.Add(Me.Arduino_Code)
        Me.Tab_Arduino_Code.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Arduino_Code.Name = "Tab_Arduino_Code"
        Me.Tab_Arduino_Code.Size = New System.Drawing.Size(674, 432)
        Me.Tab_Arduino_Code.TabIndex = 5
        Me.Tab_Arduino_Code.Text = "Arduino Code Output"
        Me.Tab_Arduino_Code.UseVisualStyleBackColor = True
        '
        'Arduino_Code
        '
        Me.Arduino_Code.Location = New System.Drawing.Point(8, 3)
        Me.Arduino_Code.Multiline = True
        Me.Arduino_Code.Name = "Arduino_Code"
        Me.Arduino_Code.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Arduino_Code.Size = New System.Drawing.Size(658, 420)
        Me.Arduino_Code.TabIndex = 0
        '
        'Arduino_Advanced_Tab
        '
        Me.Arduino_Advanced_Tab.Controls.Add(Me.Logix_Mid_Mid)
        Me.Arduino_Advanced_Tab.Controls.Add(Me.Logix_Bottom)
        Me.Arduino_Advanced_Tab.Controls.Add(Me.Logix_Top)
        Me.Arduino_Advanced_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Arduino_Advanced_Tab.Name = "Arduino_Advanced_Tab"
        Me.Arduino_Advanced_Tab.Size = New System.Drawing.Size(674, 432)
        Me.Arduino_Advanced_Tab.TabIndex = 6
        Me.Arduino_Advanced_Tab.Text = "Arduino_Advanced"
        Me.Arduino_Advanced_Tab.UseVisualStyleBackColor = True
        '
        'Logix_Mid_Mid
        '
        Me.Logix_Mid_Mid.Location = New System.Drawing.Point(8, 104)
        Me.Logix_Mid_Mid.Multiline = True
        Me.Logix_Mid_Mid.Name = "Logix_Mid_Mid"
        Me.Logix_Mid_Mid.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Logix_Mid_Mid.Size = New System.Drawing.Size(658, 126)
        Me.Logix_Mid_Mid.TabIndex = 14
        Me.Logix_Mid_Mid.Text = resources.GetString("Logix_Mid_Mid.Text")
        '
        'Logix_Bottom
        '
        Me.Logix_Bottom.Location = New System.Drawing.Point(8, 236)
        Me.Logix_Bottom.Multiline = True
        Me.Logix_Bottom.Name = "Logix_Bottom"
        Me.Logix_Bottom.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Logix_Bottom.Size = New System.Drawing.Size(658, 190)
        Me.Logix_Bottom.TabIndex = 13
        Me.Logix_Bottom.Text = resources.GetString("Logix_Bottom.Text")
        '
        'Logix_Top
        '
        Me.Logix_Top.Location = New System.Drawing.Point(8, 6)
        Me.Logix_Top.Multiline = True
        Me.Logix_Top.Name = "Logix_Top"
        Me.Logix_Top.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Logix_Top.Size = New System.Drawing.Size(658, 92)
        Me.Logix_Top.TabIndex = 12
        Me.Logix_Top.Text = resources.GetString("Logix_Top.Text")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(682, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem1.Text = "New Project"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PinsBoardToolStripMenuItem, Me.TagsToolStripMenuItem, Me.AliasingToolStripMenuItem, Me.LogixToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'PinsBoardToolStripMenuItem
        '
        Me.PinsBoardToolStripMenuItem.Name = "PinsBoardToolStripMenuItem"
        Me.PinsBoardToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.PinsBoardToolStripMenuItem.Text = "Pins / Board"
        '
        'TagsToolStripMenuItem
        '
        Me.TagsToolStripMenuItem.Name = "TagsToolStripMenuItem"
        Me.TagsToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.TagsToolStripMenuItem.Text = "Tags"
        '
        'AliasingToolStripMenuItem
        '
        Me.AliasingToolStripMenuItem.Name = "AliasingToolStripMenuItem"
        Me.AliasingToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.AliasingToolStripMenuItem.Text = "Aliasing"
        '
        'LogixToolStripMenuItem
        '
        Me.LogixToolStripMenuItem.Name = "LogixToolStripMenuItem"
        Me.LogixToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.LogixToolStripMenuItem.Text = "Logix"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PinsBoardToolStripMenuItem1, Me.TagsToolStripMenuItem1, Me.AliasingToolStripMenuItem1, Me.LogixToolStripMenuItem1})
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'PinsBoardToolStripMenuItem1
        '
        Me.PinsBoardToolStripMenuItem1.Name = "PinsBoardToolStripMenuItem1"
        Me.PinsBoardToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.PinsBoardToolStripMenuItem1.Text = "Pins / Board"
        '
        'TagsToolStripMenuItem1
        '
        Me.TagsToolStripMenuItem1.Name = "TagsToolStripMenuItem1"
        Me.TagsToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.TagsToolStripMenuItem1.Text = "Tags"
        '
        'AliasingToolStripMenuItem1
        '
        Me.AliasingToolStripMenuItem1.Name = "AliasingToolStripMenuItem1"
        Me.AliasingToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.AliasingToolStripMenuItem1.Text = "Aliasing"
        '
        'LogixToolStripMenuItem1
        '
        Me.LogixToolStripMenuItem1.Name = "LogixToolStripMenuItem1"
        Me.LogixToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.LogixToolStripMenuItem1.Text = "Logix"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 478)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(682, 22)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 500)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Tab_Configurator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "SolriZa's Arduino PLC Configurator"
        Me.Tab_Configurator.ResumeLayout(False)
        Me.Tab_Arduino_Config.ResumeLayout(False)
        Me.Tab_Arduino_Config.PerformLayout()
        Me.Tab_IO_Config.ResumeLayout(False)
        Me.Tab_IO_Config.PerformLayout()
        Me.Tab_IO_Aliasing.ResumeLayout(False)
        Me.Tab_IO_Aliasing.PerformLayout()
        Me.Aliase_TabControl.ResumeLayout(False)
        Me.Input_Aliase_Tab.ResumeLayout(False)
        Me.Memory_Aliase_Tab.ResumeLayout(False)
        Me.Output_Aliase_Tab.ResumeLayout(False)
        Me.Tab_Logix_Configuration.ResumeLayout(False)
        Me.Tab_Logix_Configuration.PerformLayout()
        Me.Tab_Arduino_Code.ResumeLayout(False)
        Me.Tab_Arduino_Code.PerformLayout()
        Me.Arduino_Advanced_Tab.ResumeLayout(False)
        Me.Arduino_Advanced_Tab.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Logix_ListBox As ListBox
    Friend WithEvents ConditionNum As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Condition1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Condition2 As ComboBox
    Friend WithEvents Tab_IO_Config As TabPage
    Friend WithEvents Tab_Logix_Configuration As TabPage
    Friend WithEvents Output_Names As ListBox
    Friend WithEvents Input_Names As ListBox
    Friend WithEvents Condition4 As ComboBox
    Friend WithEvents Condition3 As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents IOName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents SetBitTo As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Operation4 As ComboBox
    Friend WithEvents Operation3 As ComboBox
    Friend WithEvents Operation2 As ComboBox
    Friend WithEvents Operation1 As ComboBox
    Friend WithEvents Tab_IO_Aliasing As TabPage
    Friend WithEvents Tab_Configurator As TabControl
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Memory_Names As ListBox
    Friend WithEvents Button19 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Button20 As Button
    Friend WithEvents Data_Location As ComboBox
    Friend WithEvents Aliase_TabControl As TabControl
    Friend WithEvents Input_Aliase_Tab As TabPage
    Private WithEvents Memory_Aliase_Tab As TabPage
    Friend WithEvents Output_Aliase_Tab As TabPage
    Friend WithEvents Arduino_Aliases As ListBox
    Friend WithEvents Input_Aliased As ListBox
    Friend WithEvents Input_Name_Aliase As ListBox
    Friend WithEvents Output_Aliased As ListBox
    Friend WithEvents Output_Name_Aliase As ListBox
    Friend WithEvents Memory_Aliased As ListBox
    Friend WithEvents Memory_Name_Aliase As ListBox
    Friend WithEvents Tab_Arduino_Config As TabPage
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Label6 As Label
    Friend WithEvents Case_Type As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Analog_Input_Pins As TextBox
    Friend WithEvents Tab_Arduino_Code As TabPage
    Friend WithEvents Arduino_Code As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents Logix_Mid_Bottom As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Digital_Input_Pins As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Digital_Output_Pins As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Analog_Output_Pins As TextBox
    Friend WithEvents Logix_Mid_Top As TextBox
    Friend WithEvents Arduino_Advanced_Tab As TabPage
    Friend WithEvents Logix_Mid_Mid As TextBox
    Friend WithEvents Logix_Bottom As TextBox
    Friend WithEvents Logix_Top As TextBox
    Friend WithEvents ImportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PinsBoardToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TagsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AliasingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LogixToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PinsBoardToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TagsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AliasingToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents LogixToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As ToolStripMenuItem
End Class
End Namespace
