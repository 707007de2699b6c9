using System;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace ArduinoPLCConfiguator
{
    public class PLC_Configurator : System.Windows.Forms.Form
    {
        private int Analog_Input_Positions;
        private int Digital_Output_Positions;

        public PLC_Configurator()
        {
            Load += new EventHandler(PLC_Configurator_Load);
            Resize += new EventHandler(PLC_Configurator_Resize);
            InitializeComponent();
        }

        #region PLC_Configurator_Load
        private void PLC_Configurator_Load(object sender, EventArgs e)
        {
            BackColor = System.Drawing.Color.FromArgb(23, 161, 165);
            StatusStrip.BackColor = System.Drawing.Color.FromArgb(0, 100, 104);
            Tab_Configurator.TabPages.Remove(Tab_Networking);
            Tab_Configurator.TabPages.Remove(Arduino_Advanced_Tab);
            Aliase_TabControl.TabPages.Remove(Timer_Aliase_Tab);
            TabControl_LogixType.TabPages.Remove(Tab_ST);
            TabControl_LogixType.TabPages.Remove(Tab_SFC);
            TabControl_LogixType.TabPages.Remove(Tab_Ladder_Advanced);
            TabControl_LogixType.TabPages.Remove(Tab_SFC_Advanced);

            CleanSetObjects();
        }

        private void CleanSetObjects()
        {
            int n = 1;
            do
            {
                ConditionNum.Items.Add(n.ToString());
                n += 1;
            } while (n <= 5);
            Operation1.Items.Add("");
            Operation1.Items.Add("NOT");
            Operation2.Items.Add("AND");
            Operation2.Items.Add("AND NOT");
            Operation3.Items.Add("AND");
            Operation3.Items.Add("AND NOT");
            Operation4.Items.Add("AND");
            Operation4.Items.Add("AND NOT");
            Operation5.Items.Add("AND");
            Operation5.Items.Add("AND NOT");

            UpdatePins();
        }
        private void ClearNewProject()
        {
            ClearPins();
            ClearTags();
            ClearAliase();
            ClearLogix();
            UpdatePins();
        }
        private void ClearPins()
        {
            Logix_Mid_Top.Text = "";
            Analog_Input_Pins.Text = "";
            Digital_Input_Pins.Text = "";
            Digital_Output_Pins.Text = "";
            Analog_Output_Pins.Text = "";
        }
        private void ClearTags()
        {
            IOName.Text = "";
            Input_Names.Items.Clear();
            Memory_Names.Items.Clear();
            Output_Names.Items.Clear();
        }
        private void ClearAliase()
        {
            Input_Name_Aliase.Items.Clear();
            Input_Aliased.Items.Clear();
            Memory_Name_Aliase.Items.Clear();
            Memory_Aliased.Items.Clear();
            Output_Name_Aliase.Items.Clear();
            Output_Aliased.Items.Clear();
        }
        private void ClearLogix()
        {
            Logix_ListBox.Items.Clear();
            Logix_Mid_Bottom.Text = "";
            Arduino_Code.Text = "";
        }
        private void ResetLogixChoices()
        {
            Condition1.Items.Clear();
            Condition2.Items.Clear();
            Condition3.Items.Clear();
            Condition4.Items.Clear();
            Condition5.Items.Clear();
            SetBitTo.Items.Clear();
        }
        #endregion

        #region Update Pins
        private void Analog_Input_Pins_TextChanged(object sender, EventArgs e)
        {
            UpdatePins();
        }
        private void Digital_Input_Pins_TextChanged(object sender, EventArgs e)
        {
            UpdatePins();
        }
        private void Digital_Output_Pins_TextChanged(object sender, EventArgs e)
        {
            UpdatePins();
        }
        private void Analog_Output_Pins_TextChanged(object sender, EventArgs e)
        {
            UpdatePins();
        }
        private void UpdatePins()
        {
            string[] Analog_Input = Analog_Input_Pins.Text.Split(' ');
            string[] Digital_Output = Digital_Output_Pins.Text.Split(' ');
            Analog_Input_Positions = Analog_Input.Length;
            Digital_Output_Positions = Digital_Output.Length;

            string Input_Pins = "";
            string Output_Pins = "";
            foreach (string i in Analog_Input)
            {
                Input_Pins = Input_Pins + i + ", ";
            }
            foreach (string o in Digital_Output)
            {
                Output_Pins = Output_Pins + o + ", ";
            }
            Input_Pins = Input_Pins.Remove(Input_Pins.Length - 2);
            Output_Pins = Output_Pins.Remove(Output_Pins.Length - 2);
            //Output Assembly------------------------------------------------------------------
            Logix_Mid_Top.Text = "//Config of Arduino PLC Pins   ----------------------------------------------------------------------------\r\n\r\n" +
                                "const int Input_MAX = " + Analog_Input_Positions + ";\r\n" +
                                "byte Input_Analog_Pins[Input_MAX] = {" + Input_Pins + "};\r\n\r\n" +

                                "const int Output_MAX = " + Digital_Output_Positions + ";\r\n" +
                                "int Output_Digital_Pins[Output_MAX] = {" + Output_Pins + "};\r\n\r\n" +

                                "//---------------------------------------------------------------------------------------------------------\r\n\r\n" +
                                "//Read Input Memory\r\n" +
                                "bool Input_Analog[Input_MAX];\r\n\r\n" +

                                "//Memory Bits And Bytes, Words And Nonesence\r\n" +
                                "bool Memory_bool[16];\r\n\r\n" +

                                "//Write Output Momory\r\n" +
                                "bool Output_Digital[Output_MAX];\r\n\r\n" +

                                "//----------------------------------------------------------------------------------------------------------\r\n\r\n" +
                                "void setup() {\r\n" +
                                "  for (i = 0; i < Input_MAX; i++) pinMode(Input_Analog_Pins[i], INPUT);\r\n" +
                                "  for (i = 0; i < Output_MAX; i++) pinMode(Output_Digital_Pins[i], OUTPUT);\r\n" +
                                "  Serial.begin(9600);\r\n" +
                                "}";
            UpdateOutput();
        }

        #endregion

        #region Update Logix Tab
        private void ConditionNumComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            var text = ConditionNum.Text;
            if (text == "1")
            {
                Condition1.Visible = true;
                Condition2.Visible = false;
                Condition3.Visible = false;
                Condition4.Visible = false;
                Condition5.Visible = false;
                Operation1.Visible = true;
                Operation2.Visible = false;
                Operation3.Visible = false;
                Operation4.Visible = false;
                Operation5.Visible = false;
            }
            else if (text == "2")
            {
                Condition1.Visible = true;
                Condition2.Visible = true;
                Condition3.Visible = false;
                Condition4.Visible = false;
                Condition5.Visible = false;
                Operation1.Visible = true;
                Operation2.Visible = true;
                Operation3.Visible = false;
                Operation4.Visible = false;
                Operation5.Visible = false;
            }
            else if (text == "3")
            {
                Condition1.Visible = true;
                Condition2.Visible = true;
                Condition3.Visible = true;
                Condition4.Visible = false;
                Condition5.Visible = false;
                Operation1.Visible = true;
                Operation2.Visible = true;
                Operation3.Visible = true;
                Operation4.Visible = false;
                Operation5.Visible = false;
            }
            else if (text == "4")
            {
                Condition1.Visible = true;
                Condition2.Visible = true;
                Condition3.Visible = true;
                Condition4.Visible = true;
                Condition5.Visible = false;
                Operation1.Visible = true;
                Operation2.Visible = true;
                Operation3.Visible = true;
                Operation4.Visible = true;
                Operation5.Visible = false;
            }
            else if (text == "5")
            {
                Condition1.Visible = true;
                Condition2.Visible = true;
                Condition3.Visible = true;
                Condition4.Visible = true;
                Condition5.Visible = true;
                Operation1.Visible = true;
                Operation2.Visible = true;
                Operation3.Visible = true;
                Operation4.Visible = true;
                Operation5.Visible = true;
            }
        }
        private void Button3_Click(object sender, EventArgs e)
        {
            Input_Names.Items.Add(IOName.Text);
            Input_Name_Aliase.Items.Add(IOName.Text);
            Update_LogixConditionList();
        }
        private void Button4_Click(object sender, EventArgs e)
        {
            var selected = Input_Names.SelectedItem;
            Input_Names.Items.Remove(selected);
            Input_Name_Aliase.Items.Remove(selected);
            Update_LogixConditionList();
        }

        private void Button7_Click_1(object sender, EventArgs e)
        {
            Memory_Names.Items.Add(IOName.Text);
            Memory_Name_Aliase.Items.Add(IOName.Text);
            Update_LogixConditionList();
        }

        private void Button8_Click_1(object sender, EventArgs e)
        {
            var selected = Memory_Names.SelectedItem;
            Memory_Names.Items.Remove(selected);
            Memory_Name_Aliase.Items.Remove(selected);
            Update_LogixConditionList();
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            Output_Names.Items.Add(IOName.Text);
            Output_Name_Aliase.Items.Add(IOName.Text);
            Update_LogixConditionList();
        }
        private void Button5_Click(object sender, EventArgs e)
        {
            var selected = Output_Names.SelectedItem;
            Output_Names.Items.Remove(selected);
            Output_Name_Aliase.Items.Remove(selected);
            Update_LogixConditionList();
        }
        #endregion

        private void Tab_Configurator_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (Tab_Configurator.SelectedIndex == 2) Aliase_TabControl.SelectTab(0);
            Update_LogixConditionList();
        }

        private void Arduino_Aliases_SelectedIndexChanged(object sender, EventArgs e)
        {
            int index = Arduino_Aliases.SelectedIndex;
            if (index == 0)
            {
                Data_Location.Items.Clear();
                for (int x = 0; x <= Analog_Input_Positions - 1; x++) Data_Location.Items.Add(x);
            }
            else if (index == 1)
            {
                Data_Location.Items.Clear();
                for (int x = 0; x <= 15; x++) Data_Location.Items.Add(x);
            }
            else if (index == 2)
            {
                Data_Location.Items.Clear();
                for (int x = 0; x <= Digital_Output_Positions - 1; x++) Data_Location.Items.Add(x);
            }
        }

        private void Button20_Click(object sender, EventArgs e)
        {
            if (Data_Location.Text != "")
            {
                int index = Aliase_TabControl.SelectedIndex;
                if (index == 0)
                {
                    Input_Aliased.Items.Add(Input_Name_Aliase.Text + " = " + Arduino_Aliases.Text + "[" + Data_Location.Text + "]");
                }
                else if (index == 1)
                {
                    Memory_Aliased.Items.Add(Memory_Name_Aliase.Text + " = " + Arduino_Aliases.Text + "[" + Data_Location.Text + "]");
                }
                else if (index == 2)
                {
                    Output_Aliased.Items.Add(Output_Name_Aliase.Text + " = " + Arduino_Aliases.Text + "[" + Data_Location.Text + "]");
                }

                Data_Location.SelectedItem = Convert.ToInt32(Data_Location.SelectedItem) + 1;
            }
        }

        private void Button19_Click(object sender, EventArgs e)
        {
            int index = Aliase_TabControl.SelectedIndex;
            if (index == 0)
            {
                Input_Aliased.Items.Remove(Input_Aliased.SelectedItem);
            }
            else if (index == 1)
            {
                Memory_Aliased.Items.Remove(Memory_Aliased.SelectedItem);
            }
            else if (index == 2)
            {
                Output_Aliased.Items.Remove(Output_Aliased.SelectedItem);
            }
        }

        private void Update_LogixConditionList()
        {
            ResetLogixChoices();
            object[] inputTags = new object[Input_Names.Items.Count];
            Input_Names.Items.CopyTo(inputTags, 0);
            Condition1.Items.AddRange(inputTags);
            Condition2.Items.AddRange(inputTags);
            Condition3.Items.AddRange(inputTags);
            Condition4.Items.AddRange(inputTags);
            Condition5.Items.AddRange(inputTags);
            object[] outputTags = new object[Output_Names.Items.Count];
            Output_Names.Items.CopyTo(outputTags, 0);
            SetBitTo.Items.AddRange(outputTags);
            Condition1.Items.AddRange(outputTags);
            Condition2.Items.AddRange(outputTags);
            Condition3.Items.AddRange(outputTags);
            Condition4.Items.AddRange(outputTags);
            Condition5.Items.AddRange(outputTags);
            object[] memoryTags = new object[Memory_Names.Items.Count];
            Memory_Names.Items.CopyTo(memoryTags, 0);
            SetBitTo.Items.AddRange(memoryTags);
            Condition1.Items.AddRange(memoryTags);
            Condition2.Items.AddRange(memoryTags);
            Condition3.Items.AddRange(memoryTags);
            Condition4.Items.AddRange(memoryTags);
            Condition5.Items.AddRange(memoryTags);
        }

        private void Button10_Click_1(object sender, EventArgs e)
        {
            //add steps
            if (int.TryParse(Max_Step_Num.Text, out int num))
            {
                Max_Step_Num.Text = Convert.ToString(num + 1);
            }
        }

        private void Max_Step_Num_TextChanged(object sender, EventArgs e)
        {
            if (int.TryParse(Max_Step_Num.Text, out int steps))
            {
                SFC_Current_Step.Items.Clear();
                if (steps > 0)
                {
                    for (int i = 0; i <= steps - 1; i++) SFC_Current_Step.Items.Add(i.ToString());
                }
            }
        }

        private void SFC_Current_Step_SelectedIndexChanged(object sender, EventArgs e)
        {
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            if (TabControl_LogixType.SelectedTab == Tab_ST)
            {
                Logix_ListBox.Items.Add(ST_Textbox.Text);
                ST_Textbox.Text = "";
            }
            if (TabControl_LogixType.SelectedTab == Tab_Ladder)
            {
                switch (Case_Type.Text)
                {
                    case "OTE":
                        var oteCount = ConditionNum.Text;
                        if (oteCount == "1") Logix_ListBox.Items.Add(SetBitTo.Text + " = " + Operation1.Text + " " + Condition1.Text);
                        else if (oteCount == "2") Logix_ListBox.Items.Add(SetBitTo.Text + " = " + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text);
                        else if (oteCount == "3") Logix_ListBox.Items.Add(SetBitTo.Text + " = " + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text +
                                                                " " + Operation3.Text + " " + Condition3.Text);
                        else if (oteCount == "4") Logix_ListBox.Items.Add(SetBitTo.Text + " = " + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text +
                                                                " " + Operation3.Text + " " + Condition3.Text + " " + Operation4.Text + " " + Condition4.Text);
                        else if (oteCount == "5") Logix_ListBox.Items.Add(SetBitTo.Text + " = " + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text +
                                                                " " + Operation3.Text + " " + Condition3.Text + " " + Operation4.Text + " " + Condition4.Text + " " + Operation5.Text + " " + Condition5.Text);
                        break;
                    case "Latch":
                        var latchCount = ConditionNum.Text;
                        if (latchCount == "1") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + ") " + SetBitTo.Text + " = true");
                        else if (latchCount == "2") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + ") " + SetBitTo.Text + " = true");
                        else if (latchCount == "3") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + " " + Operation3.Text + " " + Condition3.Text +
                                                                 ") " + SetBitTo.Text + " = true");
                        else if (latchCount == "4") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + " " + Operation3.Text + " " + Condition3.Text + " " +
                                                                 Operation4.Text + " " + Condition4.Text + ") " + SetBitTo.Text + " = true");
                        else if (latchCount == "5") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + " " + Operation3.Text + " " + Condition3.Text + " " +
                                                                 Operation4.Text + " " + Condition4.Text + " " + Operation5.Text + " " + Condition5.Text + ") " + SetBitTo.Text + " = true");
                        break;
                    case "Unlatch":
                        var unlatchCount = ConditionNum.Text;
                        if (unlatchCount == "1") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + ") " + SetBitTo.Text + " = false");
                        else if (unlatchCount == "2") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + ") " + SetBitTo.Text + " = false");
                        else if (unlatchCount == "3") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + " " + Operation3.Text + " " + Condition3.Text +
                                                                 ") " + SetBitTo.Text + " = false");
                        else if (unlatchCount == "4") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + " " + Operation3.Text + " " + Condition3.Text + " " +
                                                                 Operation4.Text + " " + Condition4.Text + ") " + SetBitTo.Text + " = false");
                        else if (unlatchCount == "5") Logix_ListBox.Items.Add("if (" + Operation1.Text + " " + Condition1.Text + " " + Operation2.Text + " " + Condition2.Text + " " + Operation3.Text + " " + Condition3.Text + " " +
                                                                 Operation4.Text + " " + Condition4.Text + " " + Operation5.Text + " " + Condition5.Text + ") " + SetBitTo.Text + " = false");
                        break;
                }
            }
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            Logix_ListBox.Items.Remove(Logix_ListBox.SelectedItem);
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            UpdateOutput();
        }

        private void UpdateOutput()
        {
            Logix_Mid_Bottom.Text = "";
            foreach (var obj in Logix_ListBox.Items) Logix_Mid_Bottom.Text = Logix_Mid_Bottom.Text + "  " + obj.ToString() + ";\r\n";
            foreach (var obj in Input_Aliased.Items)
            {
                string[] split = obj.ToString().Split(new string[] { " = " }, StringSplitOptions.None);
                if (split[0] != "") Logix_Mid_Bottom.Text = Regex.Replace(Logix_Mid_Bottom.Text, @"(?<!\w)" + Regex.Escape(split[0]) + @"(?!\w)", match => split[1]);
            }
            foreach (var obj in Memory_Aliased.Items)
            {
                string[] split = obj.ToString().Split(new string[] { " = " }, StringSplitOptions.None);
                if (split[0] != "") Logix_Mid_Bottom.Text = Regex.Replace(Logix_Mid_Bottom.Text, @"(?<!\w)" + Regex.Escape(split[0]) + @"(?!\w)", match => split[1]);
            }
            foreach (var obj in Output_Aliased.Items)
            {
                string[] split = obj.ToString().Split(new string[] { " = " }, StringSplitOptions.None);
                if (split[0] != "") Logix_Mid_Bottom.Text = Regex.Replace(Logix_Mid_Bottom.Text, @"(?<!\w)" + Regex.Escape(split[0]) + @"(?!\w)", match => split[1]);
            }
            Logix_Mid_Bottom.Text = Logix_Mid_Bottom.Text.Replace("AND", "&&");
            Logix_Mid_Bottom.Text = Logix_Mid_Bottom.Text.Replace("NOT ", "!");

            Logix_Mid_Top_2.Text = Logix_Mid_Top.Text;
            Arduino_Code.Text = Logix_Top.Text + "\r\n\r\n" + Logix_Mid_Top.Text + "\r\n\r\n" + Logix_Mid_Mid.Text + "\r\n\r\n" + Logix_Mid_Bottom.Text + "\r\n" + Logix_Bottom.Text;
        }

        #region Menu

        #region Clear
        private void NewToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            ClearNewProject();
        }

        private void PinToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ClearPins();
        }

        private void TagsToolStripMenuItem2_Click(object sender, EventArgs e)
        {
            ClearTags();
        }

        private void AliasesToolStripMenuItem_Click(object sender, EventArgs e)
        {
            ClearAliase();
        }

        private void LogixToolStripMenuItem2_Click(object sender, EventArgs e)
        {
            ClearLogix();
        }
        #endregion

        #region Import / Export
        private void PinsBoardToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            SaveFileDialog SaveFileDialog1 = new SaveFileDialog
            {
                Filter = "Board File|*.BRD|All Files|*.*",
                Title = "Save a Board File"
            };
            SaveFileDialog1.ShowDialog();
            if (SaveFileDialog1.FileName != "")
            {
                var sw = My.MyProject.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, false);
                sw.WriteLine(Analog_Input_Pins.Text);
                sw.WriteLine(Digital_Input_Pins.Text);
                sw.WriteLine(Digital_Output_Pins.Text);
                sw.WriteLine(Analog_Output_Pins.Text);
                sw.Close();
            }
        }
        private void PinsBoardToolStripMenuItem_Click(object sender, EventArgs e)
        {
            OpenFileDialog OpenFileDialog1 = new OpenFileDialog
            {
                Filter = "Board File|*.BRD|All Files|*.*",
                Title = "Open a Board File"
            };
            OpenFileDialog1.ShowDialog();
            if (OpenFileDialog1.FileName != "")
            {
                var sr = My.MyProject.Computer.FileSystem.OpenTextFileReader(OpenFileDialog1.FileName);
                Analog_Input_Pins.Text = sr.ReadLine();
                Digital_Input_Pins.Text = sr.ReadLine();
                Digital_Output_Pins.Text = sr.ReadLine();
                Analog_Output_Pins.Text = sr.ReadLine();
                sr.Close();
            }
        }
        private void TagsToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            SaveFileDialog SaveFileDialog1 = new SaveFileDialog
            {
                Filter = "Tag File|*.TAG|All Files|*.*",
                Title = "Save a Tag File"
            };
            SaveFileDialog1.ShowDialog();
            if (SaveFileDialog1.FileName != "")
            {
                var sw = My.MyProject.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, false);
                foreach (var obj in Input_Names.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Memory Tags");
                foreach (var obj in Memory_Names.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Output Tags");
                foreach (var obj in Output_Names.Items) sw.WriteLine(obj.ToString());
                sw.Close();
            }
        }

        private void TagsToolStripMenuItem_Click(object sender, EventArgs e)
        {
            int section = 0;
            OpenFileDialog OpenFileDialog1 = new OpenFileDialog
            {
                Filter = "Tag File|*.TAG|All Files|*.*",
                Title = "Open a Tag File"
            };
            OpenFileDialog1.ShowDialog();
            if (OpenFileDialog1.FileName != "")
            {
                String[] Lines = System.IO.File.ReadAllLines(OpenFileDialog1.FileName);
                foreach (string Line in Lines)
                {
                    switch (section)
                    {
                        case 0:
                            if (Line == "Memory Tags")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Input_Names.Items.Add(Line);
                                Input_Name_Aliase.Items.Add(Line);
                            }
                            break;
                        case 1:
                            if (Line == "Output Tags")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Memory_Names.Items.Add(Line);
                                Memory_Name_Aliase.Items.Add(Line);
                            }
                            break;
                        case 2:
                            if (Line == "")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Output_Names.Items.Add(Line);
                                Output_Name_Aliase.Items.Add(Line);
                            }
                            break;
                    }
                }
            }
            Update_LogixConditionList();
        }

        private void AliasingToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            SaveFileDialog SaveFileDialog1 = new SaveFileDialog
            {
                Filter = "Alias File|*.ALS|All Files|*.*",
                Title = "Save a Alias File"
            };
            SaveFileDialog1.ShowDialog();
            if (SaveFileDialog1.FileName != "")
            {
                var sw = My.MyProject.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, false);
                foreach (var obj in Input_Aliased.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Memory Alias");
                foreach (var obj in Memory_Aliased.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Output Alias");
                foreach (var obj in Output_Aliased.Items) sw.WriteLine(obj.ToString());
                sw.Close();
            }
        }

        private void AliasingToolStripMenuItem_Click(object sender, EventArgs e)
        {
            int section = 0;
            OpenFileDialog OpenFileDialog1 = new OpenFileDialog
            {
                Filter = "Alias File|*.ALS|All Files|*.*",
                Title = "Open a Alias File"
            };
            OpenFileDialog1.ShowDialog();
            if (OpenFileDialog1.FileName != "")
            {
                String[] Lines = System.IO.File.ReadAllLines(OpenFileDialog1.FileName);
                foreach (string Line in Lines)
                {
                    switch (section)
                    {
                        case 0:
                            if (Line == "Memory Alias")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Input_Aliased.Items.Add(Line);
                            }
                            break;
                        case 1:
                            if (Line == "Output Alias")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Memory_Aliased.Items.Add(Line);
                            }
                            break;
                        case 2:
                            if (Line == "")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Output_Aliased.Items.Add(Line);
                            }
                            break;
                    }
                }
            }
        }

        private void LogixToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            SaveFileDialog SaveFileDialog1 = new SaveFileDialog
            {
                Filter = "Logix File|*.LGX|All Files|*.*",
                Title = "Save a Logix File"
            };
            SaveFileDialog1.ShowDialog();
            if (SaveFileDialog1.FileName != "")
            {
                var sw = My.MyProject.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, false);
                foreach (var obj in Logix_ListBox.Items) sw.WriteLine(obj.ToString());
                sw.Close();
            }
        }

        private void LogixToolStripMenuItem_Click(object sender, EventArgs e)
        {
            OpenFileDialog OpenFileDialog1 = new OpenFileDialog
            {
                Filter = "Logix File|*.LGX|All Files|*.*",
                Title = "Open a Logix File"
            };
            OpenFileDialog1.ShowDialog();
            if (OpenFileDialog1.FileName != "")
            {
                String[] Lines = System.IO.File.ReadAllLines(OpenFileDialog1.FileName);
                foreach (string Line in Lines)
                {
                    Logix_ListBox.Items.Add(Line);
                }
            }
            UpdateOutput();
        }

        private void ExportToolStripMenuItem_Click(object sender, EventArgs e)
        {
            SaveFileDialog SaveFileDialog1 = new SaveFileDialog
            {
                Filter = "Project File|*.PRJ|All Files|*.*",
                Title = "Save a Project File"
            };
            SaveFileDialog1.ShowDialog();
            if (SaveFileDialog1.FileName != "")
            {
                var sw = My.MyProject.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, false);
                sw.WriteLine(Analog_Input_Pins.Text);
                sw.WriteLine(Digital_Input_Pins.Text);
                sw.WriteLine(Digital_Output_Pins.Text);
                sw.WriteLine(Analog_Output_Pins.Text);
                sw.WriteLine("Input Tags");
                foreach (var obj in Input_Names.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Memory Tags");
                foreach (var obj in Memory_Names.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Output Tags");
                foreach (var obj in Output_Names.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Input Alias");
                foreach (var obj in Input_Aliased.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Memory Alias");
                foreach (var obj in Memory_Aliased.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Output Alias");
                foreach (var obj in Output_Aliased.Items) sw.WriteLine(obj.ToString());
                sw.WriteLine("Ladder Logix");
                foreach (var obj in Logix_ListBox.Items) sw.WriteLine(obj.ToString());
                sw.Close();
            }
        }

        private void ImportToolStripMenuItem_Click(object sender, EventArgs e)
        {
            OpenFileDialog OpenFileDialog1 = new OpenFileDialog
            {
                Filter = "Project File|*.PRJ|All Files|*.*",
                Title = "Open a Project File"
            };
            OpenFileDialog1.ShowDialog();
            int section = 0;
            if (OpenFileDialog1.FileName != "")
            {
                String[] Lines = System.IO.File.ReadAllLines(OpenFileDialog1.FileName);
                foreach (string Line in Lines)
                {
                    switch (section)
                    {
                        case 0:
                            Analog_Input_Pins.Text = Line;
                            section = section + 1;
                            break;
                        case 1:
                            Digital_Input_Pins.Text = Line;
                            section = section + 1;
                            break;
                        case 2:
                            Digital_Output_Pins.Text = Line;
                            section = section + 1;
                            break;
                        case 3:
                            if (Line == "Input Tags")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Analog_Output_Pins.Text = Line;
                            }
                            break;
                        case 4:
                            if (Line == "Memory Tags")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Input_Names.Items.Add(Line);
                                Input_Name_Aliase.Items.Add(Line);
                            }
                            break;
                        case 5:
                            if (Line == "Output Tags")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Memory_Names.Items.Add(Line);
                                Memory_Name_Aliase.Items.Add(Line);
                            }
                            break;
                        case 6:
                            if (Line == "Input Alias")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Output_Names.Items.Add(Line);
                                Output_Name_Aliase.Items.Add(Line);
                            }
                            break;
                        case 7:
                            if (Line == "Memory Alias")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Input_Aliased.Items.Add(Line);
                            }
                            break;
                        case 8:
                            if (Line == "Output Alias")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Memory_Aliased.Items.Add(Line);
                            }
                            break;
                        case 9:
                            if (Line == "Ladder Logix")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Output_Aliased.Items.Add(Line);
                            }
                            break;
                        case 10:
                            if (Line == "")
                            {
                                section = section + 1;
                            }
                            else
                            {
                                Logix_ListBox.Items.Add(Line);
                            }
                            break;
                    }
                }
            }
            UpdateOutput();
        }
        #endregion

        #region View
        private void UnderTheHoodToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            Tab_Configurator.TabPages.Insert(0, Tab_Networking);
            Tab_Configurator.TabPages.Insert(5, Arduino_Advanced_Tab);
            Aliase_TabControl.TabPages.Insert(3, Timer_Aliase_Tab);
            TabControl_LogixType.TabPages.Insert(0, Tab_ST);
            TabControl_LogixType.TabPages.Insert(2, Tab_SFC);
            TabControl_LogixType.TabPages.Insert(3, Tab_Ladder_Advanced);
            TabControl_LogixType.TabPages.Insert(4, Tab_SFC_Advanced);
        }

        private void CloseTheHoodToolStripMenuItem_Click(object sender, EventArgs e)
        {
            Tab_Configurator.TabPages.Remove(Tab_Networking);
            Tab_Configurator.TabPages.Remove(Arduino_Advanced_Tab);
            Aliase_TabControl.TabPages.Remove(Timer_Aliase_Tab);
            TabControl_LogixType.TabPages.Remove(Tab_ST);
            TabControl_LogixType.TabPages.Remove(Tab_SFC);
            TabControl_LogixType.TabPages.Remove(Tab_Ladder_Advanced);
            TabControl_LogixType.TabPages.Remove(Tab_SFC_Advanced);
        }
        #endregion

        private void AboutToolStripMenuItem_Click(object sender, EventArgs e)
        {
            Microsoft.VisualBasic.Interaction.MsgBox("SolriZa's Arduino PLC Configurator\r" +
                                        "Alpha v0.7\r" +
                                        "\r" +
                                        "Appliction State :\r" +
                                        "Basic Tag and Alias Creation,\r" +
                                        "Basic Ladder Programming,\r" +
                                        "Generation of Arduino Code [Cleanup],\r" +
                                        "Generation of Arduino Pin Configuration [Cleanup],\r" +
                                        "Import / Export Data [Cleanup]\r" +
                                        "Window Resizing [Cleanup]\r" +
                                        "ST Programming [W.I.P.]\r" +
                                        "Timer Config and Easy Programming [W.I.P.]\r" +
                                        "SFC Config and Easy Programming [W.I.P.]\r" +
                                        "Drag n Drop Style Programming [W.I.P.]\r" +
                                        "Serial PLC Networking [W.I.P.]\r" +
                                        "\r" +
                                        "Sincerely,\r" +
                                        "-SolriZa42");
        }

        private void ExitToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void PLC_Configurator_Resize(object sender, EventArgs e)
        {
            MinimumSize = new System.Drawing.Size(650, 500);
            int formWidth = Size.Width;
            int formHeight = Size.Height;

            //Entire Form
            Tab_Configurator.Location = new System.Drawing.Point(2, 30);
            Tab_Configurator.Size = new System.Drawing.Size(formWidth - 16, formHeight - 100);
            int tabConfiguratorInner = formWidth - 35;

            //Arduino Config Tab
            int tabConfiguratorThird = Convert.ToInt32(Math.Round((tabConfiguratorInner / 3.0) - 5));
            int tabConfiguratorHalf = Convert.ToInt32(Math.Round(((tabConfiguratorInner - 5) / 2.0)));
            int innerHeight = formHeight - 130;
            int hThirdInner = Convert.ToInt32(Math.Round(innerHeight / 3.0));
            int hInLine1 = hThirdInner * 1 + 5;
            int hInLine2 = hThirdInner * 2 + 5;
            int TinnerHeight = Convert.ToInt32(Math.Round(innerHeight / 6.0));
            int TinnerHalf = Convert.ToInt32(Math.Round(hThirdInner * 1.5));
            int TinnerFull = Convert.ToInt32(Math.Round(hThirdInner * 2.5));

            //Objects
            int locX = 5;

            int yLoc = 2;
            int yMove = 25;
            int sizeMoveX = 150;

            Analog_Input_Pins.Location = new System.Drawing.Point(120, yLoc);
            Digital_Input_Pins.Location = new System.Drawing.Point(120, yLoc + yMove);
            Digital_Output_Pins.Location = new System.Drawing.Point(120, yLoc + yMove * 2);
            Analog_Output_Pins.Location = new System.Drawing.Point(120, yLoc + yMove * 3);

            Analog_Input_Pins.Size = new System.Drawing.Size(formWidth - sizeMoveX, 20);
            Digital_Input_Pins.Size = new System.Drawing.Size(formWidth - sizeMoveX, 20);
            Digital_Output_Pins.Size = new System.Drawing.Size(formWidth - sizeMoveX, 20);
            Analog_Output_Pins.Size = new System.Drawing.Size(formWidth - sizeMoveX, 20);
            Logix_Mid_Top.Location = new System.Drawing.Point(locX, 110);
            Logix_Mid_Top.Size = new System.Drawing.Size(formWidth - 40, formHeight - 240);

            Input_Names.Location = new System.Drawing.Point(5, 100);
            Memory_Names.Location = new System.Drawing.Point(Convert.ToInt32(Math.Round(tabConfiguratorInner / 3.0 * 1 + 5)), 100);
            Output_Names.Location = new System.Drawing.Point(Convert.ToInt32(Math.Round(tabConfiguratorInner / 3.0 * 2 + 5)), 100);

            Input_Names.Size = new System.Drawing.Size(tabConfiguratorThird, innerHeight - 90);
            Memory_Names.Size = new System.Drawing.Size(tabConfiguratorThird, innerHeight - 90);
            Output_Names.Size = new System.Drawing.Size(tabConfiguratorThird, innerHeight - 90);

            Aliase_TabControl.Location = new System.Drawing.Point(5, 72);
            Aliase_TabControl.Size = new System.Drawing.Size(tabConfiguratorInner, formHeight - 190);

            Input_Name_Aliase.Location = new System.Drawing.Point(0, yLoc);
            Input_Aliased.Location = new System.Drawing.Point(tabConfiguratorHalf, yLoc);
            Memory_Name_Aliase.Location = new System.Drawing.Point(0, yLoc);
            Memory_Aliased.Location = new System.Drawing.Point(tabConfiguratorHalf, yLoc);
            Output_Name_Aliase.Location = new System.Drawing.Point(0, yLoc);
            Output_Aliased.Location = new System.Drawing.Point(tabConfiguratorHalf, yLoc);

            Input_Name_Aliase.Size = new System.Drawing.Size(tabConfiguratorHalf - 5, innerHeight - 88);
            Input_Aliased.Size = new System.Drawing.Size(tabConfiguratorHalf - 5, innerHeight - 88);
            Memory_Name_Aliase.Size = new System.Drawing.Size(tabConfiguratorHalf - 5, innerHeight - 88);
            Memory_Aliased.Size = new System.Drawing.Size(tabConfiguratorHalf - 5, innerHeight - 88);
            Output_Name_Aliase.Size = new System.Drawing.Size(tabConfiguratorHalf - 5, innerHeight - 88);
            Output_Aliased.Size = new System.Drawing.Size(tabConfiguratorHalf - 5, innerHeight - 88);

            ST_Textbox.Size = new System.Drawing.Size(tabConfiguratorInner - 15, 130);
            Step_Action.Size = new System.Drawing.Size(tabConfiguratorInner - 165, 80);
            Transistion.Size = new System.Drawing.Size(tabConfiguratorInner - 165, 50);

            Button1.Location = new System.Drawing.Point(5, hInLine1);
            Button2.Location = new System.Drawing.Point(Convert.ToInt32(Math.Round(((tabConfiguratorInner - 5) / 3.0) + 80)), hInLine1);
            Button9.Location = new System.Drawing.Point(Convert.ToInt32(Math.Round((((tabConfiguratorInner - 5) / 3.0) * 2) + 150)), hInLine1);

            TabControl_LogixType.Location = new System.Drawing.Point(5, 5);
            TabControl_LogixType.Size = new System.Drawing.Size(tabConfiguratorInner, hThirdInner);
            Logix_ListBox.Location = new System.Drawing.Point(5, hInLine1 + 25);
            Logix_ListBox.Size = new System.Drawing.Size(tabConfiguratorInner, hThirdInner);
            Logix_Mid_Bottom.Location = new System.Drawing.Point(5, hInLine2 + 15);
            Logix_Mid_Bottom.Size = new System.Drawing.Size(tabConfiguratorInner, hThirdInner - 25);

            //Logix Tab
            Logix_Top.Location = new System.Drawing.Point(5, 5);
            Logix_Top.Size = new System.Drawing.Size(tabConfiguratorInner, TinnerHeight);
            Logix_Mid_Top_2.Location = new System.Drawing.Point(5, TinnerHeight);
            Logix_Mid_Top_2.Size = new System.Drawing.Size(tabConfiguratorInner, TinnerHeight * 2);
            Logix_Mid_Mid.Location = new System.Drawing.Point(5, TinnerHalf);
            Logix_Mid_Mid.Size = new System.Drawing.Size(tabConfiguratorInner, TinnerHeight * 2);
            Logix_Bottom.Location = new System.Drawing.Point(5, TinnerFull);
            Logix_Bottom.Size = new System.Drawing.Size(tabConfiguratorInner, TinnerHeight);

            //Arduino Tab
            Arduino_Code.Location = new System.Drawing.Point(5, 30);
            Arduino_Code.Size = new System.Drawing.Size(tabConfiguratorInner, innerHeight - 30);
            CopytoClipboard.Size = new System.Drawing.Size(tabConfiguratorInner, 20);
        }

        private void CopytoClipboard_Click(object sender, EventArgs e)
        {
            My.MyProject.Computer.Clipboard.SetText(Arduino_Code.Text);
        }
        #endregion

        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing)
                {
                    if (components != null)
                    {
                        components.Dispose();
                    }
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(PLC_Configurator));
            Logix_ListBox = new System.Windows.Forms.ListBox();
            ConditionNum = new System.Windows.Forms.ComboBox();
            Label1 = new System.Windows.Forms.Label();
            Button1 = new System.Windows.Forms.Button();
            Button2 = new System.Windows.Forms.Button();
            Condition1 = new System.Windows.Forms.ComboBox();
            Label2 = new System.Windows.Forms.Label();
            Condition2 = new System.Windows.Forms.ComboBox();
            Tab_Configurator = new System.Windows.Forms.TabControl();
            Tab_Networking = new System.Windows.Forms.TabPage();
            Tab_Arduino_Config = new System.Windows.Forms.TabPage();
            Logix_Mid_Top = new System.Windows.Forms.TextBox();
            Label9 = new System.Windows.Forms.Label();
            Analog_Output_Pins = new System.Windows.Forms.TextBox();
            Label10 = new System.Windows.Forms.Label();
            Digital_Output_Pins = new System.Windows.Forms.TextBox();
            Label5 = new System.Windows.Forms.Label();
            Digital_Input_Pins = new System.Windows.Forms.TextBox();
            Label7 = new System.Windows.Forms.Label();
            Analog_Input_Pins = new System.Windows.Forms.TextBox();
            Tab_IO_Config = new System.Windows.Forms.TabPage();
            Button8 = new System.Windows.Forms.Button();
            Button7 = new System.Windows.Forms.Button();
            Memory_Names = new System.Windows.Forms.ListBox();
            Label3 = new System.Windows.Forms.Label();
            Button5 = new System.Windows.Forms.Button();
            Button6 = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            IOName = new System.Windows.Forms.TextBox();
            Output_Names = new System.Windows.Forms.ListBox();
            Input_Names = new System.Windows.Forms.ListBox();
            Tab_IO_Aliasing = new System.Windows.Forms.TabPage();
            Button19 = new System.Windows.Forms.Button();
            Label8 = new System.Windows.Forms.Label();
            Button20 = new System.Windows.Forms.Button();
            Data_Location = new System.Windows.Forms.ComboBox();
            Aliase_TabControl = new System.Windows.Forms.TabControl();
            Input_Aliase_Tab = new System.Windows.Forms.TabPage();
            Input_Aliased = new System.Windows.Forms.ListBox();
            Input_Name_Aliase = new System.Windows.Forms.ListBox();
            Memory_Aliase_Tab = new System.Windows.Forms.TabPage();
            Memory_Aliased = new System.Windows.Forms.ListBox();
            Memory_Name_Aliase = new System.Windows.Forms.ListBox();
            Output_Aliase_Tab = new System.Windows.Forms.TabPage();
            Output_Aliased = new System.Windows.Forms.ListBox();
            Output_Name_Aliase = new System.Windows.Forms.ListBox();
            Timer_Aliase_Tab = new System.Windows.Forms.TabPage();
            Arduino_Aliases = new System.Windows.Forms.ListBox();
            Tab_Logix_Configuration = new System.Windows.Forms.TabPage();
            TabControl_LogixType = new System.Windows.Forms.TabControl();
            Tab_ST = new System.Windows.Forms.TabPage();
            ST_Textbox = new System.Windows.Forms.TextBox();
            Tab_Ladder = new System.Windows.Forms.TabPage();
            Condition5 = new System.Windows.Forms.ComboBox();
            Operation5 = new System.Windows.Forms.ComboBox();
            Condition4 = new System.Windows.Forms.ComboBox();
            Label6 = new System.Windows.Forms.Label();
            Case_Type = new System.Windows.Forms.ComboBox();
            Operation4 = new System.Windows.Forms.ComboBox();
            Operation3 = new System.Windows.Forms.ComboBox();
            Condition3 = new System.Windows.Forms.ComboBox();
            Operation2 = new System.Windows.Forms.ComboBox();
            Label4 = new System.Windows.Forms.Label();
            Operation1 = new System.Windows.Forms.ComboBox();
            SetBitTo = new System.Windows.Forms.ComboBox();
            Tab_SFC = new System.Windows.Forms.TabPage();
            Transistion = new System.Windows.Forms.TextBox();
            Step_Action = new System.Windows.Forms.TextBox();
            Button10 = new System.Windows.Forms.Button();
            Label11 = new System.Windows.Forms.Label();
            Label12 = new System.Windows.Forms.Label();
            SFC_Current_Step = new System.Windows.Forms.ComboBox();
            Max_Step_Num = new System.Windows.Forms.TextBox();
            Tab_Ladder_Advanced = new System.Windows.Forms.TabPage();
            Tab_SFC_Advanced = new System.Windows.Forms.TabPage();
            Logix_Mid_Bottom = new System.Windows.Forms.TextBox();
            Button9 = new System.Windows.Forms.Button();
            Arduino_Advanced_Tab = new System.Windows.Forms.TabPage();
            Logix_Mid_Top_2 = new System.Windows.Forms.TextBox();
            Logix_Mid_Mid = new System.Windows.Forms.TextBox();
            Logix_Bottom = new System.Windows.Forms.TextBox();
            Logix_Top = new System.Windows.Forms.TextBox();
            Tab_Arduino_Code = new System.Windows.Forms.TabPage();
            CopytoClipboard = new System.Windows.Forms.Button();
            Arduino_Code = new System.Windows.Forms.TextBox();
            MenuStrip = new System.Windows.Forms.MenuStrip();
            FileToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            NewToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            PinToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            TagsToolStripMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
            AliasesToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            LogixToolStripMenuItem2 = new System.Windows.Forms.ToolStripMenuItem();
            ImportToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            PinsBoardToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            TagsToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            AliasingToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            LogixToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ExportToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            PinsBoardToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            TagsToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            AliasingToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            LogixToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            ViewToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            UnderTheHoodToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            CloseTheHoodToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            AboutToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            ExitToolStripMenuItem1 = new System.Windows.Forms.ToolStripMenuItem();
            StatusStrip = new System.Windows.Forms.StatusStrip();
            Tab_Configurator.SuspendLayout();
            Tab_Arduino_Config.SuspendLayout();
            Tab_IO_Config.SuspendLayout();
            Tab_IO_Aliasing.SuspendLayout();
            Aliase_TabControl.SuspendLayout();
            Input_Aliase_Tab.SuspendLayout();
            Memory_Aliase_Tab.SuspendLayout();
            Output_Aliase_Tab.SuspendLayout();
            Tab_Logix_Configuration.SuspendLayout();
            TabControl_LogixType.SuspendLayout();
            Tab_ST.SuspendLayout();
            Tab_Ladder.SuspendLayout();
            Tab_SFC.SuspendLayout();
            Arduino_Advanced_Tab.SuspendLayout();
            Tab_Arduino_Code.SuspendLayout();
            MenuStrip.SuspendLayout();
            SuspendLayout();
            // 
            // Logix_ListBox
            // 
            Logix_ListBox.FormattingEnabled = true;
            Logix_ListBox.Items.AddRange(new object[] {
            "if ( Stop_PB AND Start_PB ) Bit_System_Running = true",
            "if ( NOT Stop_PB ) Bit_System_Running = false",
            "Green_Light = Bit_System_Running",
            "Red_Light = NOT Bit_System_Running"});
            Logix_ListBox.Location = new System.Drawing.Point(6, 204);
            Logix_ListBox.Name = "Logix_ListBox";
            Logix_ListBox.ScrollAlwaysVisible = true;
            Logix_ListBox.Size = new System.Drawing.Size(773, 108);
            Logix_ListBox.TabIndex = 0;
            // 
            // ConditionNum
            // 
            ConditionNum.FormattingEnabled = true;
            ConditionNum.Location = new System.Drawing.Point(390, 5);
            ConditionNum.Name = "ConditionNum";
            ConditionNum.Size = new System.Drawing.Size(44, 21);
            ConditionNum.TabIndex = 1;
            ConditionNum.Text = "5";
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new System.Drawing.Point(440, 8);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(66, 13);
            Label1.TabIndex = 2;
            Label1.Text = "Conditions";
            // 
            // Button1
            // 
            Button1.Location = new System.Drawing.Point(6, 175);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(120, 23);
            Button1.TabIndex = 3;
            Button1.Text = "Add Logix";
            Button1.UseVisualStyleBackColor = true;
            // 
            // Button2
            // 
            Button2.Location = new System.Drawing.Point(256, 175);
            Button2.Name = "Button2";
            Button2.Size = new System.Drawing.Size(120, 23);
            Button2.TabIndex = 4;
            Button2.Text = "Remove Logix";
            Button2.UseVisualStyleBackColor = true;
            // 
            // Condition1
            // 
            Condition1.FormattingEnabled = true;
            Condition1.Location = new System.Drawing.Point(136, 29);
            Condition1.Name = "Condition1";
            Condition1.Size = new System.Drawing.Size(121, 21);
            Condition1.TabIndex = 5;
            //
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new System.Drawing.Point(133, 13);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(144, 13);
            Label2.TabIndex = 6;
            Label2.Text = "Input, Output or Memory";
            // 
            // Condition2
            // 
            Condition2.FormattingEnabled = true;
            Condition2.Location = new System.Drawing.Point(263, 29);
            Condition2.Name = "Condition2";
            Condition2.Size = new System.Drawing.Size(121, 21);
            Condition2.TabIndex = 7;
            // 
            // Tab_Configurator
            // 
            Tab_Configurator.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
            Tab_Configurator.Controls.Add(Tab_Networking);
            Tab_Configurator.Controls.Add(Tab_Arduino_Config);
            Tab_Configurator.Controls.Add(Tab_IO_Config);
            Tab_Configurator.Controls.Add(Tab_IO_Aliasing);
            Tab_Configurator.Controls.Add(Tab_Logix_Configuration);
            Tab_Configurator.Controls.Add(Arduino_Advanced_Tab);
            Tab_Configurator.Controls.Add(Tab_Arduino_Code);
            Tab_Configurator.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Tab_Configurator.Location = new System.Drawing.Point(8, 27);
            Tab_Configurator.Name = "Tab_Configurator";
            Tab_Configurator.SelectedIndex = 0;
            Tab_Configurator.Size = new System.Drawing.Size(797, 506);
            Tab_Configurator.TabIndex = 9;
            // 
            // Tab_Networking
            // 
            Tab_Networking.Location = new System.Drawing.Point(4, 25);
            Tab_Networking.Name = "Tab_Networking";
            Tab_Networking.Size = new System.Drawing.Size(789, 477);
            Tab_Networking.TabIndex = 7;
            Tab_Networking.Text = "Networking";
            Tab_Networking.UseVisualStyleBackColor = true;
            // 
            // Tab_Arduino_Config
            // 
            Tab_Arduino_Config.BackColor = System.Drawing.Color.Transparent;
            Tab_Arduino_Config.Controls.Add(Logix_Mid_Top);
            Tab_Arduino_Config.Controls.Add(Label9);
            Tab_Arduino_Config.Controls.Add(Analog_Output_Pins);
            Tab_Arduino_Config.Controls.Add(Label10);
            Tab_Arduino_Config.Controls.Add(Digital_Output_Pins);
            Tab_Arduino_Config.Controls.Add(Label5);
            Tab_Arduino_Config.Controls.Add(Digital_Input_Pins);
            Tab_Arduino_Config.Controls.Add(Label7);
            Tab_Arduino_Config.Controls.Add(Analog_Input_Pins);
            Tab_Arduino_Config.Location = new System.Drawing.Point(4, 25);
            Tab_Arduino_Config.Name = "Tab_Arduino_Config";
            Tab_Arduino_Config.Size = new System.Drawing.Size(789, 477);
            Tab_Arduino_Config.TabIndex = 4;
            Tab_Arduino_Config.Text = "Pin Config";
            // 
            // Logix_Mid_Top
            // 
            Logix_Mid_Top.Location = new System.Drawing.Point(5, 107);
            Logix_Mid_Top.Multiline = true;
            Logix_Mid_Top.Name = "Logix_Mid_Top";
            Logix_Mid_Top.Size = new System.Drawing.Size(761, 370);
            Logix_Mid_Top.TabIndex = 16;
            Logix_Mid_Top.Text = resources.GetString("Logix_Mid_Top.Text");
            // 
            // Label9
            // 
            Label9.AutoSize = true;
            Label9.Location = new System.Drawing.Point(2, 84);
            Label9.Name = "Label9";
            Label9.Size = new System.Drawing.Size(116, 13);
            Label9.TabIndex = 15;
            Label9.Text = "Analog Output Pins";
            // 
            // Analog_Output_Pins
            // 
            Analog_Output_Pins.Enabled = false;
            Analog_Output_Pins.Location = new System.Drawing.Point(121, 81);
            Analog_Output_Pins.Name = "Analog_Output_Pins";
            Analog_Output_Pins.Size = new System.Drawing.Size(645, 20);
            Analog_Output_Pins.TabIndex = 14;
            // 
            // Label10
            // 
            Label10.AutoSize = true;
            Label10.Location = new System.Drawing.Point(2, 58);
            Label10.Name = "Label10";
            Label10.Size = new System.Drawing.Size(113, 13);
            Label10.TabIndex = 13;
            Label10.Text = "Digital Output Pins";
            // 
            // Digital_Output_Pins
            // 
            Digital_Output_Pins.Location = new System.Drawing.Point(121, 55);
            Digital_Output_Pins.Name = "Digital_Output_Pins";
            Digital_Output_Pins.Size = new System.Drawing.Size(645, 20);
            Digital_Output_Pins.TabIndex = 12;
            Digital_Output_Pins.Text = "2 3 4 5 6 7 8 9 10 11 12 13";
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Location = new System.Drawing.Point(11, 32);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(104, 13);
            Label5.TabIndex = 11;
            Label5.Text = "Digital Input Pins";
            // 
            // Digital_Input_Pins
            // 
            Digital_Input_Pins.Enabled = false;
            Digital_Input_Pins.Location = new System.Drawing.Point(121, 29);
            Digital_Input_Pins.Name = "Digital_Input_Pins";
            Digital_Input_Pins.Size = new System.Drawing.Size(645, 20);
            Digital_Input_Pins.TabIndex = 10;
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.Location = new System.Drawing.Point(8, 6);
            Label7.Name = "Label7";
            Label7.Size = new System.Drawing.Size(107, 13);
            Label7.TabIndex = 9;
            Label7.Text = "Analog Input Pins";
            // 
            // Analog_Input_Pins
            // 
            Analog_Input_Pins.Location = new System.Drawing.Point(121, 3);
            Analog_Input_Pins.Name = "Analog_Input_Pins";
            Analog_Input_Pins.Size = new System.Drawing.Size(645, 20);
            Analog_Input_Pins.TabIndex = 1;
            Analog_Input_Pins.Text = "A15 A14 A13 A12 A11 A10 A9 A8 A7 A6 A5 A4 A3 A2 A1 A0";
            // 
            // Tab_IO_Config
            // 
            Tab_IO_Config.Controls.Add(Button8);
            Tab_IO_Config.Controls.Add(Button7);
            Tab_IO_Config.Controls.Add(Memory_Names);
            Tab_IO_Config.Controls.Add(Label3);
            Tab_IO_Config.Controls.Add(Button5);
            Tab_IO_Config.Controls.Add(Button6);
            Tab_IO_Config.Controls.Add(Button4);
            Tab_IO_Config.Controls.Add(Button3);
            Tab_IO_Config.Controls.Add(IOName);
            Tab_IO_Config.Controls.Add(Output_Names);
            Tab_IO_Config.Controls.Add(Input_Names);
            Tab_IO_Config.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Tab_IO_Config.Location = new System.Drawing.Point(4, 25);
            Tab_IO_Config.Name = "Tab_IO_Config";
            Tab_IO_Config.Padding = new System.Windows.Forms.Padding(3);
            Tab_IO_Config.Size = new System.Drawing.Size(789, 477);
            Tab_IO_Config.TabIndex = 0;
            Tab_IO_Config.Text = "Tag Config";
            Tab_IO_Config.UseVisualStyleBackColor = true;
            // 
            // Button8
            // 
            Button8.Location = new System.Drawing.Point(269, 70);
            Button8.Name = "Button8";
            Button8.Size = new System.Drawing.Size(139, 23);
            Button8.TabIndex = 12;
            Button8.Text = "Remove Memory Bit";
            Button8.UseVisualStyleBackColor = true;
            // 
            // Button7
            // 
            Button7.Location = new System.Drawing.Point(269, 41);
            Button7.Name = "Button7";
            Button7.Size = new System.Drawing.Size(139, 23);
            Button7.TabIndex = 11;
            Button7.Text = "Add Memory Bit";
            Button7.UseVisualStyleBackColor = true;
            // 
            // Memory_Names
            // 
            Memory_Names.FormattingEnabled = true;
            Memory_Names.HorizontalScrollbar = true;
            Memory_Names.Items.AddRange(new object[] {
            "Bit_System_Running"});
            Memory_Names.Location = new System.Drawing.Point(229, 99);
            Memory_Names.Name = "Memory_Names";
            Memory_Names.ScrollAlwaysVisible = true;
            Memory_Names.Size = new System.Drawing.Size(214, 277);
            Memory_Names.TabIndex = 10;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Location = new System.Drawing.Point(29, 15);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(173, 13);
            Label3.TabIndex = 8;
            Label3.Text = "Input/Memory/Output Name :";
            // 
            // Button5
            // 
            Button5.Location = new System.Drawing.Point(414, 70);
            Button5.Name = "Button5";
            Button5.Size = new System.Drawing.Size(112, 23);
            Button5.TabIndex = 7;
            Button5.Text = "Remove Output";
            Button5.UseVisualStyleBackColor = true;
            // 
            // Button6
            // 
            Button6.Location = new System.Drawing.Point(414, 41);
            Button6.Name = "Button6";
            Button6.Size = new System.Drawing.Size(112, 23);
            Button6.TabIndex = 6;
            Button6.Text = "Add Ouput";
            Button6.UseVisualStyleBackColor = true;
            // 
            // Button4
            // 
            Button4.Location = new System.Drawing.Point(151, 70);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(112, 23);
            Button4.TabIndex = 5;
            Button4.Text = "Remove Input";
            Button4.UseVisualStyleBackColor = true;
            // 
            // Button3
            // 
            Button3.Location = new System.Drawing.Point(151, 41);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(112, 23);
            Button3.TabIndex = 4;
            Button3.Text = "Add Input";
            Button3.UseVisualStyleBackColor = true;
            // 
            // IOName
            // 
            IOName.Location = new System.Drawing.Point(208, 12);
            IOName.Name = "IOName";
            IOName.Size = new System.Drawing.Size(271, 20);
            IOName.TabIndex = 2;
            // 
            // Output_Names
            // 
            Output_Names.FormattingEnabled = true;
            Output_Names.HorizontalScrollbar = true;
            Output_Names.Items.AddRange(new object[] {
            "Green_Light",
            "Red_Light"});
            Output_Names.Location = new System.Drawing.Point(449, 99);
            Output_Names.Name = "Output_Names";
            Output_Names.ScrollAlwaysVisible = true;
            Output_Names.Size = new System.Drawing.Size(217, 277);
            Output_Names.TabIndex = 1;
            // 
            // Input_Names
            // 
            Input_Names.FormattingEnabled = true;
            Input_Names.HorizontalScrollbar = true;
            Input_Names.Items.AddRange(new object[] {
            "Start_PB",
            "Stop_PB"});
            Input_Names.Location = new System.Drawing.Point(6, 99);
            Input_Names.Name = "Input_Names";
            Input_Names.ScrollAlwaysVisible = true;
            Input_Names.Size = new System.Drawing.Size(217, 277);
            Input_Names.TabIndex = 0;
            // 
            // Tab_IO_Aliasing
            // 
            Tab_IO_Aliasing.Controls.Add(Button19);
            Tab_IO_Aliasing.Controls.Add(Label8);
            Tab_IO_Aliasing.Controls.Add(Button20);
            Tab_IO_Aliasing.Controls.Add(Data_Location);
            Tab_IO_Aliasing.Controls.Add(Aliase_TabControl);
            Tab_IO_Aliasing.Controls.Add(Arduino_Aliases);
            Tab_IO_Aliasing.Location = new System.Drawing.Point(4, 25);
            Tab_IO_Aliasing.Name = "Tab_IO_Aliasing";
            Tab_IO_Aliasing.Size = new System.Drawing.Size(789, 477);
            Tab_IO_Aliasing.TabIndex = 2;
            Tab_IO_Aliasing.Text = "Tag Aliasing";
            Tab_IO_Aliasing.UseVisualStyleBackColor = true;
            // 
            // Button19
            // 
            Button19.Location = new System.Drawing.Point(354, 43);
            Button19.Name = "Button19";
            Button19.Size = new System.Drawing.Size(131, 23);
            Button19.TabIndex = 8;
            Button19.Text = "Remove Alias";
            Button19.UseVisualStyleBackColor = true;
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.Location = new System.Drawing.Point(228, 15);
            Label8.Name = "Label8";
            Label8.Size = new System.Drawing.Size(34, 13);
            Label8.TabIndex = 10;
            Label8.Text = "Data";
            // 
            // Button20
            // 
            Button20.Location = new System.Drawing.Point(354, 10);
            Button20.Name = "Button20";
            Button20.Size = new System.Drawing.Size(131, 23);
            Button20.TabIndex = 7;
            Button20.Text = "Add Alias";
            Button20.UseVisualStyleBackColor = true;
            // 
            // Data_Location
            // 
            Data_Location.FormattingEnabled = true;
            Data_Location.Location = new System.Drawing.Point(268, 10);
            Data_Location.Name = "Data_Location";
            Data_Location.Size = new System.Drawing.Size(80, 21);
            Data_Location.TabIndex = 9;
            // 
            // Aliase_TabControl
            // 
            Aliase_TabControl.Controls.Add(Input_Aliase_Tab);
            Aliase_TabControl.Controls.Add(Memory_Aliase_Tab);
            Aliase_TabControl.Controls.Add(Output_Aliase_Tab);
            Aliase_TabControl.Controls.Add(Timer_Aliase_Tab);
            Aliase_TabControl.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Aliase_TabControl.Location = new System.Drawing.Point(8, 72);
            Aliase_TabControl.Name = "Aliase_TabControl";
            Aliase_TabControl.SelectedIndex = 0;
            Aliase_TabControl.Size = new System.Drawing.Size(776, 405);
            Aliase_TabControl.TabIndex = 11;
            // 
            // Input_Aliase_Tab
            // 
            Input_Aliase_Tab.Controls.Add(Input_Aliased);
            Input_Aliase_Tab.Controls.Add(Input_Name_Aliase);
            Input_Aliase_Tab.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            Input_Aliase_Tab.Location = new System.Drawing.Point(4, 22);
            Input_Aliase_Tab.Name = "Input_Aliase_Tab";
            Input_Aliase_Tab.Padding = new System.Windows.Forms.Padding(3);
            Input_Aliase_Tab.Size = new System.Drawing.Size(768, 379);
            Input_Aliase_Tab.TabIndex = 0;
            Input_Aliase_Tab.Text = "Input Bits";
            Input_Aliase_Tab.UseVisualStyleBackColor = true;
            // 
            // Input_Aliased
            // 
            Input_Aliased.FormattingEnabled = true;
            Input_Aliased.HorizontalScrollbar = true;
            Input_Aliased.Items.AddRange(new object[] {
            "Start_PB = Input_Analog[0]",
            "Stop_PB = Input_Analog[1]"});
            Input_Aliased.Location = new System.Drawing.Point(384, 6);
            Input_Aliased.Name = "Input_Aliased";
            Input_Aliased.ScrollAlwaysVisible = true;
            Input_Aliased.Size = new System.Drawing.Size(378, 277);
            Input_Aliased.TabIndex = 7;
            // 
            // Input_Name_Aliase
            // 
            Input_Name_Aliase.FormattingEnabled = true;
            Input_Name_Aliase.HorizontalScrollbar = true;
            Input_Name_Aliase.Items.AddRange(new object[] {
            "Start_PB",
            "Stop_PB"});
            Input_Name_Aliase.Location = new System.Drawing.Point(6, 6);
            Input_Name_Aliase.Name = "Input_Name_Aliase";
            Input_Name_Aliase.ScrollAlwaysVisible = true;
            Input_Name_Aliase.Size = new System.Drawing.Size(372, 277);
            Input_Name_Aliase.TabIndex = 6;
            // 
            // Memory_Aliase_Tab
            // 
            Memory_Aliase_Tab.Controls.Add(Memory_Aliased);
            Memory_Aliase_Tab.Controls.Add(Memory_Name_Aliase);
            Memory_Aliase_Tab.Location = new System.Drawing.Point(4, 22);
            Memory_Aliase_Tab.Name = "Memory_Aliase_Tab";
            Memory_Aliase_Tab.Size = new System.Drawing.Size(768, 379);
            Memory_Aliase_Tab.TabIndex = 2;
            Memory_Aliase_Tab.Text = "Memory Bits";
            Memory_Aliase_Tab.UseVisualStyleBackColor = true;
            // 
            // Memory_Aliased
            // 
            Memory_Aliased.FormattingEnabled = true;
            Memory_Aliased.HorizontalScrollbar = true;
            Memory_Aliased.Items.AddRange(new object[] {
            "Bit_System_Running = Memory_bool[0]"});
            Memory_Aliased.Location = new System.Drawing.Point(302, 10);
            Memory_Aliased.Name = "Memory_Aliased";
            Memory_Aliased.ScrollAlwaysVisible = true;
            Memory_Aliased.Size = new System.Drawing.Size(339, 303);
            Memory_Aliased.TabIndex = 7;
            // 
            // Memory_Name_Aliase
            // 
            Memory_Name_Aliase.FormattingEnabled = true;
            Memory_Name_Aliase.HorizontalScrollbar = true;
            Memory_Name_Aliase.Items.AddRange(new object[] {
            "Bit_System_Running"});
            Memory_Name_Aliase.Location = new System.Drawing.Point(10, 10);
            Memory_Name_Aliase.Name = "Memory_Name_Aliase";
            Memory_Name_Aliase.ScrollAlwaysVisible = true;
            Memory_Name_Aliase.Size = new System.Drawing.Size(286, 303);
            Memory_Name_Aliase.TabIndex = 6;
            // 
            // Output_Aliase_Tab
            // 
            Output_Aliase_Tab.Controls.Add(Output_Aliased);
            Output_Aliase_Tab.Controls.Add(Output_Name_Aliase);
            Output_Aliase_Tab.Location = new System.Drawing.Point(4, 22);
            Output_Aliase_Tab.Name = "Output_Aliase_Tab";
            Output_Aliase_Tab.Size = new System.Drawing.Size(768, 379);
            Output_Aliase_Tab.TabIndex = 4;
            Output_Aliase_Tab.Text = "Output Bits";
            Output_Aliase_Tab.UseVisualStyleBackColor = true;
            // 
            // Output_Aliased
            // 
            Output_Aliased.FormattingEnabled = true;
            Output_Aliased.HorizontalScrollbar = true;
            Output_Aliased.Items.AddRange(new object[] {
            "Green_Light = Output_Digital[0]",
            "Red_Light = Output_Digital[1]"});
            Output_Aliased.Location = new System.Drawing.Point(414, 10);
            Output_Aliased.Name = "Output_Aliased";
            Output_Aliased.ScrollAlwaysVisible = true;
            Output_Aliased.Size = new System.Drawing.Size(351, 303);
            Output_Aliased.TabIndex = 7;
            // 
            // Output_Name_Aliase
            // 
            Output_Name_Aliase.FormattingEnabled = true;
            Output_Name_Aliase.HorizontalScrollbar = true;
            Output_Name_Aliase.Items.AddRange(new object[] {
            "Green_Light",
            "Red_Light"});
            Output_Name_Aliase.Location = new System.Drawing.Point(10, 10);
            Output_Name_Aliase.Name = "Output_Name_Aliase";
            Output_Name_Aliase.ScrollAlwaysVisible = true;
            Output_Name_Aliase.Size = new System.Drawing.Size(398, 303);
            Output_Name_Aliase.TabIndex = 6;
            // 
            // Timer_Aliase_Tab
            // 
            Timer_Aliase_Tab.Location = new System.Drawing.Point(4, 22);
            Timer_Aliase_Tab.Name = "Timer_Aliase_Tab";
            Timer_Aliase_Tab.Size = new System.Drawing.Size(768, 379);
            Timer_Aliase_Tab.TabIndex = 5;
            Timer_Aliase_Tab.Text = "Timer Bits";
            Timer_Aliase_Tab.UseVisualStyleBackColor = true;
            // 
            // Arduino_Aliases
            // 
            Arduino_Aliases.FormattingEnabled = true;
            Arduino_Aliases.Items.AddRange(new object[] {
            "Input_Analog",
            "Memory_bool",
            "Output_Digital"});
            Arduino_Aliases.Location = new System.Drawing.Point(12, 10);
            Arduino_Aliases.Name = "Arduino_Aliases";
            Arduino_Aliases.ScrollAlwaysVisible = true;
            Arduino_Aliases.Size = new System.Drawing.Size(201, 56);
            Arduino_Aliases.TabIndex = 4;
            // 
            // Tab_Logix_Configuration
            // 
            Tab_Logix_Configuration.Controls.Add(TabControl_LogixType);
            Tab_Logix_Configuration.Controls.Add(Logix_Mid_Bottom);
            Tab_Logix_Configuration.Controls.Add(Button9);
            Tab_Logix_Configuration.Controls.Add(Logix_ListBox);
            Tab_Logix_Configuration.Controls.Add(Button2);
            Tab_Logix_Configuration.Controls.Add(Button1);
            Tab_Logix_Configuration.Location = new System.Drawing.Point(4, 25);
            Tab_Logix_Configuration.Name = "Tab_Logix_Configuration";
            Tab_Logix_Configuration.Padding = new System.Windows.Forms.Padding(3);
            Tab_Logix_Configuration.Size = new System.Drawing.Size(789, 477);
            Tab_Logix_Configuration.TabIndex = 1;
            Tab_Logix_Configuration.Text = "Programming / Logix";
            Tab_Logix_Configuration.UseVisualStyleBackColor = true;
            // 
            // TabControl_LogixType
            // 
            TabControl_LogixType.Controls.Add(Tab_ST);
            TabControl_LogixType.Controls.Add(Tab_Ladder);
            TabControl_LogixType.Controls.Add(Tab_SFC);
            TabControl_LogixType.Controls.Add(Tab_Ladder_Advanced);
            TabControl_LogixType.Controls.Add(Tab_SFC_Advanced);
            TabControl_LogixType.Location = new System.Drawing.Point(3, 3);
            TabControl_LogixType.Name = "TabControl_LogixType";
            TabControl_LogixType.SelectedIndex = 0;
            TabControl_LogixType.Size = new System.Drawing.Size(780, 166);
            TabControl_LogixType.TabIndex = 21;
            // 
            // Tab_ST
            // 
            Tab_ST.Controls.Add(ST_Textbox);
            Tab_ST.Location = new System.Drawing.Point(4, 22);
            Tab_ST.Name = "Tab_ST";
            Tab_ST.Size = new System.Drawing.Size(772, 140);
            Tab_ST.TabIndex = 3;
            Tab_ST.Text = "Structured Text";
            Tab_ST.UseVisualStyleBackColor = true;
            // 
            // ST_Textbox
            // 
            ST_Textbox.Location = new System.Drawing.Point(3, 3);
            ST_Textbox.Multiline = true;
            ST_Textbox.Name = "ST_Textbox";
            ST_Textbox.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            ST_Textbox.Size = new System.Drawing.Size(766, 134);
            ST_Textbox.TabIndex = 0;
            // 
            // Tab_Ladder
            // 
            Tab_Ladder.Controls.Add(Condition5);
            Tab_Ladder.Controls.Add(Operation5);
            Tab_Ladder.Controls.Add(Condition4);
            Tab_Ladder.Controls.Add(Label1);
            Tab_Ladder.Controls.Add(Label2);
            Tab_Ladder.Controls.Add(Label6);
            Tab_Ladder.Controls.Add(Condition1);
            Tab_Ladder.Controls.Add(Case_Type);
            Tab_Ladder.Controls.Add(ConditionNum);
            Tab_Ladder.Controls.Add(Operation4);
            Tab_Ladder.Controls.Add(Condition2);
            Tab_Ladder.Controls.Add(Operation3);
            Tab_Ladder.Controls.Add(Condition3);
            Tab_Ladder.Controls.Add(Operation2);
            Tab_Ladder.Controls.Add(Label4);
            Tab_Ladder.Controls.Add(Operation1);
            Tab_Ladder.Controls.Add(SetBitTo);
            Tab_Ladder.Location = new System.Drawing.Point(4, 22);
            Tab_Ladder.Name = "Tab_Ladder";
            Tab_Ladder.Padding = new System.Windows.Forms.Padding(3);
            Tab_Ladder.Size = new System.Drawing.Size(772, 140);
            Tab_Ladder.TabIndex = 0;
            Tab_Ladder.Text = "Ladder";
            Tab_Ladder.UseVisualStyleBackColor = true;
            // 
            // Condition5
            // 
            Condition5.FormattingEnabled = true;
            Condition5.Location = new System.Drawing.Point(644, 29);
            Condition5.Name = "Condition5";
            Condition5.Size = new System.Drawing.Size(121, 21);
            Condition5.TabIndex = 19;
            // 
            // Operation5
            // 
            Operation5.FormattingEnabled = true;
            Operation5.Location = new System.Drawing.Point(644, 69);
            Operation5.Name = "Operation5";
            Operation5.Size = new System.Drawing.Size(121, 21);
            Operation5.TabIndex = 20;
            Operation5.Text = "AND";
            // 
            // Condition4
            // 
            Condition4.FormattingEnabled = true;
            Condition4.Location = new System.Drawing.Point(517, 29);
            Condition4.Name = "Condition4";
            Condition4.Size = new System.Drawing.Size(121, 21);
            Condition4.TabIndex = 9;
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.Location = new System.Drawing.Point(6, 53);
            Label6.Name = "Label6";
            Label6.Size = new System.Drawing.Size(35, 13);
            Label6.TabIndex = 18;
            Label6.Text = "Type";
            // 
            // Case_Type
            // 
            Case_Type.FormattingEnabled = true;
            Case_Type.Items.AddRange(new object[] {
            "OTE",
            "Latch",
            "Unlatch"});
            Case_Type.Location = new System.Drawing.Point(9, 69);
            Case_Type.Name = "Case_Type";
            Case_Type.Size = new System.Drawing.Size(121, 21);
            Case_Type.TabIndex = 17;
            // 
            // Operation4
            // 
            Operation4.FormattingEnabled = true;
            Operation4.Location = new System.Drawing.Point(517, 69);
            Operation4.Name = "Operation4";
            Operation4.Size = new System.Drawing.Size(121, 21);
            Operation4.TabIndex = 16;
            Operation4.Text = "AND";
            // 
            // Operation3
            // 
            Operation3.FormattingEnabled = true;
            Operation3.Location = new System.Drawing.Point(390, 69);
            Operation3.Name = "Operation3";
            Operation3.Size = new System.Drawing.Size(121, 21);
            Operation3.TabIndex = 15;
            Operation3.Text = "AND";
            // 
            // Condition3
            // 
            Condition3.FormattingEnabled = true;
            Condition3.Location = new System.Drawing.Point(390, 29);
            Condition3.Name = "Condition3";
            Condition3.Size = new System.Drawing.Size(121, 21);
            Condition3.TabIndex = 8;
            // 
            // Operation2
            // 
            Operation2.FormattingEnabled = true;
            Operation2.Location = new System.Drawing.Point(263, 69);
            Operation2.Name = "Operation2";
            Operation2.Size = new System.Drawing.Size(121, 21);
            Operation2.TabIndex = 14;
            Operation2.Text = "AND";
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.Location = new System.Drawing.Point(6, 13);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(45, 13);
            Label4.TabIndex = 10;
            Label4.Text = "Output";
            // 
            // Operation1
            // 
            Operation1.FormattingEnabled = true;
            Operation1.Location = new System.Drawing.Point(136, 69);
            Operation1.Name = "Operation1";
            Operation1.Size = new System.Drawing.Size(121, 21);
            Operation1.TabIndex = 12;
            // 
            // SetBitTo
            // 
            SetBitTo.FormattingEnabled = true;
            SetBitTo.Location = new System.Drawing.Point(9, 29);
            SetBitTo.Name = "SetBitTo";
            SetBitTo.Size = new System.Drawing.Size(121, 21);
            SetBitTo.TabIndex = 11;
            // 
            // Tab_SFC
            // 
            Tab_SFC.Controls.Add(Transistion);
            Tab_SFC.Controls.Add(Step_Action);
            Tab_SFC.Controls.Add(Button10);
            Tab_SFC.Controls.Add(Label11);
            Tab_SFC.Controls.Add(Label12);
            Tab_SFC.Controls.Add(SFC_Current_Step);
            Tab_SFC.Controls.Add(Max_Step_Num);
            Tab_SFC.Location = new System.Drawing.Point(4, 22);
            Tab_SFC.Name = "Tab_SFC";
            Tab_SFC.Size = new System.Drawing.Size(772, 140);
            Tab_SFC.TabIndex = 2;
            Tab_SFC.Text = "Sequencial Funcion Chart";
            Tab_SFC.UseVisualStyleBackColor = true;
            // 
            // Transistion
            // 
            Transistion.Location = new System.Drawing.Point(154, 85);
            Transistion.Multiline = true;
            Transistion.Name = "Transistion";
            Transistion.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Transistion.Size = new System.Drawing.Size(615, 52);
            Transistion.TabIndex = 24;
            // 
            // Step_Action
            // 
            Step_Action.Location = new System.Drawing.Point(154, 3);
            Step_Action.Multiline = true;
            Step_Action.Name = "Step_Action";
            Step_Action.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Step_Action.Size = new System.Drawing.Size(615, 76);
            Step_Action.TabIndex = 23;
            // 
            // Button10
            // 
            Button10.Location = new System.Drawing.Point(6, 29);
            Button10.Name = "Button10";
            Button10.Size = new System.Drawing.Size(142, 23);
            Button10.TabIndex = 22;
            Button10.Text = "Add Step";
            Button10.UseVisualStyleBackColor = true;
            // 
            // Label11
            // 
            Label11.AutoSize = true;
            Label11.Location = new System.Drawing.Point(3, 61);
            Label11.Name = "Label11";
            Label11.Size = new System.Drawing.Size(48, 13);
            Label11.TabIndex = 20;
            Label11.Text = "Current";
            // 
            // Label12
            // 
            Label12.AutoSize = true;
            Label12.Location = new System.Drawing.Point(12, 6);
            Label12.Name = "Label12";
            Label12.Size = new System.Drawing.Size(39, 13);
            Label12.TabIndex = 19;
            Label12.Text = "Steps";
            // 
            // SFC_Current_Step
            // 
            SFC_Current_Step.FormattingEnabled = true;
            SFC_Current_Step.Location = new System.Drawing.Point(57, 58);
            SFC_Current_Step.Name = "SFC_Current_Step";
            SFC_Current_Step.Size = new System.Drawing.Size(91, 21);
            SFC_Current_Step.TabIndex = 1;
            // 
            // Max_Step_Num
            // 
            Max_Step_Num.Location = new System.Drawing.Point(57, 3);
            Max_Step_Num.Name = "Max_Step_Num";
            Max_Step_Num.Size = new System.Drawing.Size(91, 20);
            Max_Step_Num.TabIndex = 0;
            Max_Step_Num.Text = "0";
            // 
            // Tab_Ladder_Advanced
            // 
            Tab_Ladder_Advanced.Location = new System.Drawing.Point(4, 22);
            Tab_Ladder_Advanced.Name = "Tab_Ladder_Advanced";
            Tab_Ladder_Advanced.Padding = new System.Windows.Forms.Padding(3);
            Tab_Ladder_Advanced.Size = new System.Drawing.Size(772, 140);
            Tab_Ladder_Advanced.TabIndex = 1;
            Tab_Ladder_Advanced.Text = "DnD Ladder";
            Tab_Ladder_Advanced.UseVisualStyleBackColor = true;
            // 
            // Tab_SFC_Advanced
            // 
            Tab_SFC_Advanced.Location = new System.Drawing.Point(4, 22);
            Tab_SFC_Advanced.Name = "Tab_SFC_Advanced";
            Tab_SFC_Advanced.Size = new System.Drawing.Size(772, 140);
            Tab_SFC_Advanced.TabIndex = 4;
            Tab_SFC_Advanced.Text = "DnD SFC";
            Tab_SFC_Advanced.UseVisualStyleBackColor = true;
            // 
            // Logix_Mid_Bottom
            // 
            Logix_Mid_Bottom.Location = new System.Drawing.Point(7, 318);
            Logix_Mid_Bottom.Multiline = true;
            Logix_Mid_Bottom.Name = "Logix_Mid_Bottom";
            Logix_Mid_Bottom.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Logix_Mid_Bottom.Size = new System.Drawing.Size(772, 96);
            Logix_Mid_Bottom.TabIndex = 20;
            // 
            // Button9
            // 
            Button9.Location = new System.Drawing.Point(503, 175);
            Button9.Name = "Button9";
            Button9.Size = new System.Drawing.Size(120, 23);
            Button9.TabIndex = 19;
            Button9.Text = "Rebuild Logix";
            Button9.UseVisualStyleBackColor = true;
            // 
            // Arduino_Advanced_Tab
            // 
            Arduino_Advanced_Tab.Controls.Add(Logix_Mid_Top_2);
            Arduino_Advanced_Tab.Controls.Add(Logix_Mid_Mid);
            Arduino_Advanced_Tab.Controls.Add(Logix_Bottom);
            Arduino_Advanced_Tab.Controls.Add(Logix_Top);
            Arduino_Advanced_Tab.Location = new System.Drawing.Point(4, 25);
            Arduino_Advanced_Tab.Name = "Arduino_Advanced_Tab";
            Arduino_Advanced_Tab.Size = new System.Drawing.Size(789, 477);
            Arduino_Advanced_Tab.TabIndex = 6;
            Arduino_Advanced_Tab.Text = "Pieced Code";
            Arduino_Advanced_Tab.UseVisualStyleBackColor = true;
            // 
            // Logix_Mid_Top_2
            // 
            Logix_Mid_Top_2.Location = new System.Drawing.Point(8, 95);
            Logix_Mid_Top_2.Multiline = true;
            Logix_Mid_Top_2.Name = "Logix_Mid_Top_2";
            Logix_Mid_Top_2.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Logix_Mid_Top_2.Size = new System.Drawing.Size(776, 84);
            Logix_Mid_Top_2.TabIndex = 15;
            Logix_Mid_Top_2.Text = resources.GetString("Logix_Mid_Top_2.Text");
            // 
            // Logix_Mid_Mid
            // 
            Logix_Mid_Mid.Location = new System.Drawing.Point(8, 176);
            Logix_Mid_Mid.Multiline = true;
            Logix_Mid_Mid.Name = "Logix_Mid_Mid";
            Logix_Mid_Mid.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Logix_Mid_Mid.Size = new System.Drawing.Size(776, 123);
            Logix_Mid_Mid.TabIndex = 14;
            Logix_Mid_Mid.Text = resources.GetString("Logix_Mid_Mid.Text");
            // 
            // Logix_Bottom
            // 
            Logix_Bottom.Location = new System.Drawing.Point(10, 305);
            Logix_Bottom.Multiline = true;
            Logix_Bottom.Name = "Logix_Bottom";
            Logix_Bottom.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Logix_Bottom.Size = new System.Drawing.Size(776, 172);
            Logix_Bottom.TabIndex = 13;
            Logix_Bottom.Text = resources.GetString("Logix_Bottom.Text");
            // 
            // Logix_Top
            // 
            Logix_Top.Location = new System.Drawing.Point(8, 6);
            Logix_Top.Multiline = true;
            Logix_Top.Name = "Logix_Top";
            Logix_Top.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Logix_Top.Size = new System.Drawing.Size(776, 92);
            Logix_Top.TabIndex = 12;
            Logix_Top.Text = resources.GetString("Logix_Top.Text");
            // 
            // Tab_Arduino_Code
            // 
            Tab_Arduino_Code.Controls.Add(CopytoClipboard);
            Tab_Arduino_Code.Controls.Add(Arduino_Code);
            Tab_Arduino_Code.Location = new System.Drawing.Point(4, 25);
            Tab_Arduino_Code.Name = "Tab_Arduino_Code";
            Tab_Arduino_Code.Size = new System.Drawing.Size(789, 477);
            Tab_Arduino_Code.TabIndex = 5;
            Tab_Arduino_Code.Text = "Generated Code";
            Tab_Arduino_Code.UseVisualStyleBackColor = true;
            // 
            // CopytoClipboard
            // 
            CopytoClipboard.Location = new System.Drawing.Point(8, 3);
            CopytoClipboard.Name = "CopytoClipboard";
            CopytoClipboard.Size = new System.Drawing.Size(776, 23);
            CopytoClipboard.TabIndex = 22;
            CopytoClipboard.Text = "Copy to Clipboard";
            CopytoClipboard.UseVisualStyleBackColor = true;
            // 
            // Arduino_Code
            // 
            Arduino_Code.Location = new System.Drawing.Point(8, 32);
            Arduino_Code.Multiline = true;
            Arduino_Code.Name = "Arduino_Code";
            Arduino_Code.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            Arduino_Code.Size = new System.Drawing.Size(776, 377);
            Arduino_Code.TabIndex = 0;
            // 
            // MenuStrip
            // 
            MenuStrip.BackColor = System.Drawing.Color.White;
            MenuStrip.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            FileToolStripMenuItem,
            ViewToolStripMenuItem,
            AboutToolStripMenuItem,
            ExitToolStripMenuItem1});
            MenuStrip.Location = new System.Drawing.Point(0, 0);
            MenuStrip.Name = "MenuStrip";
            MenuStrip.Size = new System.Drawing.Size(805, 24);
            MenuStrip.TabIndex = 10;
            MenuStrip.Text = "MenuStrip1";
            // 
            // FileToolStripMenuItem
            // 
            FileToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            NewToolStripMenuItem1,
            ImportToolStripMenuItem,
            ExportToolStripMenuItem});
            FileToolStripMenuItem.Name = "FileToolStripMenuItem";
            FileToolStripMenuItem.Size = new System.Drawing.Size(37, 20);
            FileToolStripMenuItem.Text = "File";
            // 
            // NewToolStripMenuItem1
            // 
            NewToolStripMenuItem1.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            PinToolStripMenuItem,
            TagsToolStripMenuItem2,
            AliasesToolStripMenuItem,
            LogixToolStripMenuItem2});
            NewToolStripMenuItem1.Name = "NewToolStripMenuItem1";
            NewToolStripMenuItem1.Size = new System.Drawing.Size(150, 22);
            NewToolStripMenuItem1.Text = "New Project";
            // 
            // PinToolStripMenuItem
            // 
            PinToolStripMenuItem.Name = "PinToolStripMenuItem";
            PinToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
            PinToolStripMenuItem.Text = "Pins / Board";
            // 
            // TagsToolStripMenuItem2
            // 
            TagsToolStripMenuItem2.Name = "TagsToolStripMenuItem2";
            TagsToolStripMenuItem2.Size = new System.Drawing.Size(138, 22);
            TagsToolStripMenuItem2.Text = "Tags";
            // 
            // AliasesToolStripMenuItem
            // 
            AliasesToolStripMenuItem.Name = "AliasesToolStripMenuItem";
            AliasesToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
            AliasesToolStripMenuItem.Text = "Aliases";
            // 
            // LogixToolStripMenuItem2
            // 
            LogixToolStripMenuItem2.Name = "LogixToolStripMenuItem2";
            LogixToolStripMenuItem2.Size = new System.Drawing.Size(138, 22);
            LogixToolStripMenuItem2.Text = "Logix";
            // 
            // ImportToolStripMenuItem
            // 
            ImportToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            PinsBoardToolStripMenuItem,
            TagsToolStripMenuItem,
            AliasingToolStripMenuItem,
            LogixToolStripMenuItem});
            ImportToolStripMenuItem.Name = "ImportToolStripMenuItem";
            ImportToolStripMenuItem.Size = new System.Drawing.Size(150, 22);
            ImportToolStripMenuItem.Text = "Import Project";
            // 
            // PinsBoardToolStripMenuItem
            // 
            PinsBoardToolStripMenuItem.Name = "PinsBoardToolStripMenuItem";
            PinsBoardToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
            PinsBoardToolStripMenuItem.Text = "Pins / Board";
            // 
            // TagsToolStripMenuItem
            // 
            TagsToolStripMenuItem.Name = "TagsToolStripMenuItem";
            TagsToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
            TagsToolStripMenuItem.Text = "Tags";
            // 
            // AliasingToolStripMenuItem
            // 
            AliasingToolStripMenuItem.Name = "AliasingToolStripMenuItem";
            AliasingToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
            AliasingToolStripMenuItem.Text = "Aliasing";
            // 
            // LogixToolStripMenuItem
            // 
            LogixToolStripMenuItem.Name = "LogixToolStripMenuItem";
            LogixToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
            LogixToolStripMenuItem.Text = "Logix";
            // 
            // ExportToolStripMenuItem
            // 
            ExportToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            PinsBoardToolStripMenuItem1,
            TagsToolStripMenuItem1,
            AliasingToolStripMenuItem1,
            LogixToolStripMenuItem1});
            ExportToolStripMenuItem.Name = "ExportToolStripMenuItem";
            ExportToolStripMenuItem.Size = new System.Drawing.Size(150, 22);
            ExportToolStripMenuItem.Text = "Export Project";
            // 
            // PinsBoardToolStripMenuItem1
            // 
            PinsBoardToolStripMenuItem1.Name = "PinsBoardToolStripMenuItem1";
            PinsBoardToolStripMenuItem1.Size = new System.Drawing.Size(138, 22);
            PinsBoardToolStripMenuItem1.Text = "Pins / Board";
            // 
            // TagsToolStripMenuItem1
            // 
            TagsToolStripMenuItem1.Name = "TagsToolStripMenuItem1";
            TagsToolStripMenuItem1.Size = new System.Drawing.Size(138, 22);
            TagsToolStripMenuItem1.Text = "Tags";
            // 
            // AliasingToolStripMenuItem1
            // 
            AliasingToolStripMenuItem1.Name = "AliasingToolStripMenuItem1";
            AliasingToolStripMenuItem1.Size = new System.Drawing.Size(138, 22);
            AliasingToolStripMenuItem1.Text = "Aliasing";
            // 
            // LogixToolStripMenuItem1
            // 
            LogixToolStripMenuItem1.Name = "LogixToolStripMenuItem1";
            LogixToolStripMenuItem1.Size = new System.Drawing.Size(138, 22);
            LogixToolStripMenuItem1.Text = "Logix";
            // 
            // ViewToolStripMenuItem
            // 
            ViewToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            UnderTheHoodToolStripMenuItem1,
            CloseTheHoodToolStripMenuItem});
            ViewToolStripMenuItem.Name = "ViewToolStripMenuItem";
            ViewToolStripMenuItem.Size = new System.Drawing.Size(44, 20);
            ViewToolStripMenuItem.Text = "View";
            // 
            // UnderTheHoodToolStripMenuItem1
            // 
            UnderTheHoodToolStripMenuItem1.Name = "UnderTheHoodToolStripMenuItem1";
            UnderTheHoodToolStripMenuItem1.Size = new System.Drawing.Size(159, 22);
            UnderTheHoodToolStripMenuItem1.Text = "Under the Hood";
            // 
            // CloseTheHoodToolStripMenuItem
            // 
            CloseTheHoodToolStripMenuItem.Name = "CloseTheHoodToolStripMenuItem";
            CloseTheHoodToolStripMenuItem.Size = new System.Drawing.Size(159, 22);
            CloseTheHoodToolStripMenuItem.Text = "Close the Hood";
            // 
            // AboutToolStripMenuItem
            // 
            AboutToolStripMenuItem.Name = "AboutToolStripMenuItem";
            AboutToolStripMenuItem.Size = new System.Drawing.Size(52, 20);
            AboutToolStripMenuItem.Text = "About";
            // 
            // ExitToolStripMenuItem1
            // 
            ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1";
            ExitToolStripMenuItem1.Size = new System.Drawing.Size(37, 20);
            ExitToolStripMenuItem1.Text = "Exit";
            // 
            // StatusStrip
            // 
            StatusStrip.Location = new System.Drawing.Point(0, 536);
            StatusStrip.Name = "StatusStrip";
            StatusStrip.Size = new System.Drawing.Size(805, 22);
            StatusStrip.TabIndex = 11;
            StatusStrip.Text = "StatusStrip2";
            // 
            // PLC_Configurator
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.FromArgb(0, 192, 192);
            ClientSize = new System.Drawing.Size(805, 558);
            Controls.Add(StatusStrip);
            Controls.Add(Tab_Configurator);
            Controls.Add(MenuStrip);
            Name = "PLC_Configurator";
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "SolriZa's Arduino PLC Configurator";
            Tab_Configurator.ResumeLayout(false);
            Tab_Arduino_Config.ResumeLayout(false);
            Tab_Arduino_Config.PerformLayout();
            Tab_IO_Config.ResumeLayout(false);
            Tab_IO_Config.PerformLayout();
            Tab_IO_Aliasing.ResumeLayout(false);
            Tab_IO_Aliasing.PerformLayout();
            Aliase_TabControl.ResumeLayout(false);
            Input_Aliase_Tab.ResumeLayout(false);
            Memory_Aliase_Tab.ResumeLayout(false);
            Output_Aliase_Tab.ResumeLayout(false);
            Tab_Logix_Configuration.ResumeLayout(false);
            Tab_Logix_Configuration.PerformLayout();
            TabControl_LogixType.ResumeLayout(false);
            Tab_ST.ResumeLayout(false);
            Tab_ST.PerformLayout();
            Tab_Ladder.ResumeLayout(false);
            Tab_Ladder.PerformLayout();
            Tab_SFC.ResumeLayout(false);
            Tab_SFC.PerformLayout();
            Arduino_Advanced_Tab.ResumeLayout(false);
            Arduino_Advanced_Tab.PerformLayout();
            Tab_Arduino_Code.ResumeLayout(false);
            Tab_Arduino_Code.PerformLayout();
            MenuStrip.ResumeLayout(false);
            MenuStrip.PerformLayout();
            ResumeLayout(false);
            PerformLayout();

        }

        internal virtual System.Windows.Forms.ListBox Logix_ListBox { get; set; }

        private System.Windows.Forms.ComboBox _ConditionNum;
        internal virtual System.Windows.Forms.ComboBox ConditionNum
        {
            get
            {
                return _ConditionNum;
            }

            set
            {
                if (_ConditionNum != null) _ConditionNum.SelectedIndexChanged -= ConditionNumComboBox_SelectedIndexChanged;
                _ConditionNum = value;
                if (_ConditionNum != null) _ConditionNum.SelectedIndexChanged += ConditionNumComboBox_SelectedIndexChanged;
            }
        }

        internal virtual System.Windows.Forms.Label Label1 { get; set; }

        private System.Windows.Forms.Button _Button1;
        internal virtual System.Windows.Forms.Button Button1
        {
            get
            {
                return _Button1;
            }

            set
            {
                if (_Button1 != null) _Button1.Click -= Button1_Click;
                _Button1 = value;
                if (_Button1 != null) _Button1.Click += Button1_Click;
            }
        }

        private System.Windows.Forms.Button _Button2;
        internal virtual System.Windows.Forms.Button Button2
        {
            get
            {
                return _Button2;
            }

            set
            {
                if (_Button2 != null) _Button2.Click -= Button2_Click;
                _Button2 = value;
                if (_Button2 != null) _Button2.Click += Button2_Click;
            }
        }

        internal virtual System.Windows.Forms.ComboBox Condition1 { get; set; }
        internal virtual System.Windows.Forms.Label Label2 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Condition2 { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_IO_Config { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_Logix_Configuration { get; set; }
        internal virtual System.Windows.Forms.ListBox Output_Names { get; set; }
        internal virtual System.Windows.Forms.ListBox Input_Names { get; set; }
        internal virtual System.Windows.Forms.ComboBox Condition4 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Condition3 { get; set; }

        private System.Windows.Forms.Button _Button3;
        internal virtual System.Windows.Forms.Button Button3
        {
            get
            {
                return _Button3;
            }

            set
            {
                if (_Button3 != null) _Button3.Click -= Button3_Click;
                _Button3 = value;
                if (_Button3 != null) _Button3.Click += Button3_Click;
            }
        }

        internal virtual System.Windows.Forms.TextBox IOName { get; set; }
        internal virtual System.Windows.Forms.Label Label3 { get; set; }

        private System.Windows.Forms.Button _Button5;
        internal virtual System.Windows.Forms.Button Button5
        {
            get
            {
                return _Button5;
            }

            set
            {
                if (_Button5 != null) _Button5.Click -= Button5_Click;
                _Button5 = value;
                if (_Button5 != null) _Button5.Click += Button5_Click;
            }
        }

        private System.Windows.Forms.Button _Button6;
        internal virtual System.Windows.Forms.Button Button6
        {
            get
            {
                return _Button6;
            }

            set
            {
                if (_Button6 != null) _Button6.Click -= Button6_Click;
                _Button6 = value;
                if (_Button6 != null) _Button6.Click += Button6_Click;
            }
        }

        private System.Windows.Forms.Button _Button4;
        internal virtual System.Windows.Forms.Button Button4
        {
            get
            {
                return _Button4;
            }

            set
            {
                if (_Button4 != null) _Button4.Click -= Button4_Click;
                _Button4 = value;
                if (_Button4 != null) _Button4.Click += Button4_Click;
            }
        }

        internal virtual System.Windows.Forms.ComboBox SetBitTo { get; set; }
        internal virtual System.Windows.Forms.Label Label4 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Operation4 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Operation3 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Operation2 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Operation1 { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_IO_Aliasing { get; set; }

        private System.Windows.Forms.TabControl _Tab_Configurator;
        internal virtual System.Windows.Forms.TabControl Tab_Configurator
        {
            get
            {
                return _Tab_Configurator;
            }

            set
            {
                if (_Tab_Configurator != null) _Tab_Configurator.SelectedIndexChanged -= Tab_Configurator_SelectedIndexChanged;
                _Tab_Configurator = value;
                if (_Tab_Configurator != null) _Tab_Configurator.SelectedIndexChanged += Tab_Configurator_SelectedIndexChanged;
            }
        }

        internal virtual System.Windows.Forms.MenuStrip MenuStrip { get; set; }

        private System.Windows.Forms.Button _Button8;
        internal virtual System.Windows.Forms.Button Button8
        {
            get
            {
                return _Button8;
            }

            set
            {
                if (_Button8 != null) _Button8.Click -= Button8_Click_1;
                _Button8 = value;
                if (_Button8 != null) _Button8.Click += Button8_Click_1;
            }
        }

        private System.Windows.Forms.Button _Button7;
        internal virtual System.Windows.Forms.Button Button7
        {
            get
            {
                return _Button7;
            }

            set
            {
                if (_Button7 != null) _Button7.Click -= Button7_Click_1;
                _Button7 = value;
                if (_Button7 != null) _Button7.Click += Button7_Click_1;
            }
        }

        internal virtual System.Windows.Forms.ListBox Memory_Names { get; set; }

        private System.Windows.Forms.Button _Button19;
        internal virtual System.Windows.Forms.Button Button19
        {
            get
            {
                return _Button19;
            }

            set
            {
                if (_Button19 != null) _Button19.Click -= Button19_Click;
                _Button19 = value;
                if (_Button19 != null) _Button19.Click += Button19_Click;
            }
        }

        internal virtual System.Windows.Forms.Label Label8 { get; set; }

        private System.Windows.Forms.Button _Button20;
        internal virtual System.Windows.Forms.Button Button20
        {
            get
            {
                return _Button20;
            }

            set
            {
                if (_Button20 != null) _Button20.Click -= Button20_Click;
                _Button20 = value;
                if (_Button20 != null) _Button20.Click += Button20_Click;
            }
        }

        internal virtual System.Windows.Forms.ComboBox Data_Location { get; set; }
        internal virtual System.Windows.Forms.TabControl Aliase_TabControl { get; set; }
        internal virtual System.Windows.Forms.TabPage Input_Aliase_Tab { get; set; }

        private System.Windows.Forms.TabPage Memory_Aliase_Tab { get; set; }

        internal virtual System.Windows.Forms.TabPage Output_Aliase_Tab { get; set; }

        private System.Windows.Forms.ListBox _Arduino_Aliases;
        internal virtual System.Windows.Forms.ListBox Arduino_Aliases
        {
            get
            {
                return _Arduino_Aliases;
            }

            set
            {
                if (_Arduino_Aliases != null) _Arduino_Aliases.SelectedIndexChanged -= Arduino_Aliases_SelectedIndexChanged;
                _Arduino_Aliases = value;
                if (_Arduino_Aliases != null) _Arduino_Aliases.SelectedIndexChanged += Arduino_Aliases_SelectedIndexChanged;
            }
        }

        internal virtual System.Windows.Forms.ListBox Input_Aliased { get; set; }
        internal virtual System.Windows.Forms.ListBox Input_Name_Aliase { get; set; }
        internal virtual System.Windows.Forms.ListBox Output_Aliased { get; set; }
        internal virtual System.Windows.Forms.ListBox Output_Name_Aliase { get; set; }
        internal virtual System.Windows.Forms.ListBox Memory_Aliased { get; set; }
        internal virtual System.Windows.Forms.ListBox Memory_Name_Aliase { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_Arduino_Config { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem FileToolStripMenuItem { get; set; }

        private System.Windows.Forms.ToolStripMenuItem _AboutToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem AboutToolStripMenuItem
        {
            get
            {
                return _AboutToolStripMenuItem;
            }

            set
            {
                if (_AboutToolStripMenuItem != null) _AboutToolStripMenuItem.Click -= AboutToolStripMenuItem_Click;
                _AboutToolStripMenuItem = value;
                if (_AboutToolStripMenuItem != null) _AboutToolStripMenuItem.Click += AboutToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _NewToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem NewToolStripMenuItem1
        {
            get
            {
                return _NewToolStripMenuItem1;
            }

            set
            {
                if (_NewToolStripMenuItem1 != null) _NewToolStripMenuItem1.Click -= NewToolStripMenuItem1_Click;
                _NewToolStripMenuItem1 = value;
                if (_NewToolStripMenuItem1 != null) _NewToolStripMenuItem1.Click += NewToolStripMenuItem1_Click;
            }
        }

        internal virtual System.Windows.Forms.Label Label6 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Case_Type { get; set; }
        internal virtual System.Windows.Forms.Label Label7 { get; set; }

        private System.Windows.Forms.TextBox _Analog_Input_Pins;
        internal virtual System.Windows.Forms.TextBox Analog_Input_Pins
        {
            get
            {
                return _Analog_Input_Pins;
            }

            set
            {
                if (_Analog_Input_Pins != null) _Analog_Input_Pins.TextChanged -= Analog_Input_Pins_TextChanged;
                _Analog_Input_Pins = value;
                if (_Analog_Input_Pins != null) _Analog_Input_Pins.TextChanged += Analog_Input_Pins_TextChanged;
            }
        }

        internal virtual System.Windows.Forms.TabPage Tab_Arduino_Code { get; set; }
        internal virtual System.Windows.Forms.TextBox Arduino_Code { get; set; }

        private System.Windows.Forms.Button _Button9;
        internal virtual System.Windows.Forms.Button Button9
        {
            get
            {
                return _Button9;
            }

            set
            {
                if (_Button9 != null) _Button9.Click -= Button9_Click;
                _Button9 = value;
                if (_Button9 != null) _Button9.Click += Button9_Click;
            }
        }

        internal virtual System.Windows.Forms.TextBox Logix_Mid_Bottom { get; set; }
        internal virtual System.Windows.Forms.Label Label5 { get; set; }

        private System.Windows.Forms.TextBox _Digital_Input_Pins;
        internal virtual System.Windows.Forms.TextBox Digital_Input_Pins
        {
            get
            {
                return _Digital_Input_Pins;
            }

            set
            {
                if (_Digital_Input_Pins != null) _Digital_Input_Pins.TextChanged -= Digital_Input_Pins_TextChanged;
                _Digital_Input_Pins = value;
                if (_Digital_Input_Pins != null) _Digital_Input_Pins.TextChanged += Digital_Input_Pins_TextChanged;
            }
        }

        internal virtual System.Windows.Forms.Label Label10 { get; set; }

        private System.Windows.Forms.TextBox _Digital_Output_Pins;
        internal virtual System.Windows.Forms.TextBox Digital_Output_Pins
        {
            get
            {
                return _Digital_Output_Pins;
            }

            set
            {
                if (_Digital_Output_Pins != null) _Digital_Output_Pins.TextChanged -= Digital_Output_Pins_TextChanged;
                _Digital_Output_Pins = value;
                if (_Digital_Output_Pins != null) _Digital_Output_Pins.TextChanged += Digital_Output_Pins_TextChanged;
            }
        }

        internal virtual System.Windows.Forms.Label Label9 { get; set; }

        private System.Windows.Forms.TextBox _Analog_Output_Pins;
        internal virtual System.Windows.Forms.TextBox Analog_Output_Pins
        {
            get
            {
                return _Analog_Output_Pins;
            }

            set
            {
                if (_Analog_Output_Pins != null) _Analog_Output_Pins.TextChanged -= Analog_Output_Pins_TextChanged;
                _Analog_Output_Pins = value;
                if (_Analog_Output_Pins != null) _Analog_Output_Pins.TextChanged += Analog_Output_Pins_TextChanged;
            }
        }

        internal virtual System.Windows.Forms.TextBox Logix_Mid_Top { get; set; }
        internal virtual System.Windows.Forms.TabPage Arduino_Advanced_Tab { get; set; }
        internal virtual System.Windows.Forms.TextBox Logix_Mid_Mid { get; set; }
        internal virtual System.Windows.Forms.TextBox Logix_Bottom { get; set; }
        internal virtual System.Windows.Forms.TextBox Logix_Top { get; set; }

        private System.Windows.Forms.ToolStripMenuItem _ImportToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem ImportToolStripMenuItem
        {
            get
            {
                return _ImportToolStripMenuItem;
            }

            set
            {
                if (_ImportToolStripMenuItem != null) _ImportToolStripMenuItem.Click -= ImportToolStripMenuItem_Click;
                _ImportToolStripMenuItem = value;
                if (_ImportToolStripMenuItem != null) _ImportToolStripMenuItem.Click += ImportToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _PinsBoardToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem PinsBoardToolStripMenuItem
        {
            get
            {
                return _PinsBoardToolStripMenuItem;
            }

            set
            {
                if (_PinsBoardToolStripMenuItem != null) _PinsBoardToolStripMenuItem.Click -= PinsBoardToolStripMenuItem_Click;
                _PinsBoardToolStripMenuItem = value;
                if (_PinsBoardToolStripMenuItem != null) _PinsBoardToolStripMenuItem.Click += PinsBoardToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _TagsToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem TagsToolStripMenuItem
        {
            get
            {
                return _TagsToolStripMenuItem;
            }

            set
            {
                if (_TagsToolStripMenuItem != null) _TagsToolStripMenuItem.Click -= TagsToolStripMenuItem_Click;
                _TagsToolStripMenuItem = value;
                if (_TagsToolStripMenuItem != null) _TagsToolStripMenuItem.Click += TagsToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _AliasingToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem AliasingToolStripMenuItem
        {
            get
            {
                return _AliasingToolStripMenuItem;
            }

            set
            {
                if (_AliasingToolStripMenuItem != null) _AliasingToolStripMenuItem.Click -= AliasingToolStripMenuItem_Click;
                _AliasingToolStripMenuItem = value;
                if (_AliasingToolStripMenuItem != null) _AliasingToolStripMenuItem.Click += AliasingToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _LogixToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem LogixToolStripMenuItem
        {
            get
            {
                return _LogixToolStripMenuItem;
            }

            set
            {
                if (_LogixToolStripMenuItem != null) _LogixToolStripMenuItem.Click -= LogixToolStripMenuItem_Click;
                _LogixToolStripMenuItem = value;
                if (_LogixToolStripMenuItem != null) _LogixToolStripMenuItem.Click += LogixToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _ExportToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem ExportToolStripMenuItem
        {
            get
            {
                return _ExportToolStripMenuItem;
            }

            set
            {
                if (_ExportToolStripMenuItem != null) _ExportToolStripMenuItem.Click -= ExportToolStripMenuItem_Click;
                _ExportToolStripMenuItem = value;
                if (_ExportToolStripMenuItem != null) _ExportToolStripMenuItem.Click += ExportToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _PinsBoardToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem PinsBoardToolStripMenuItem1
        {
            get
            {
                return _PinsBoardToolStripMenuItem1;
            }

            set
            {
                if (_PinsBoardToolStripMenuItem1 != null) _PinsBoardToolStripMenuItem1.Click -= PinsBoardToolStripMenuItem1_Click;
                _PinsBoardToolStripMenuItem1 = value;
                if (_PinsBoardToolStripMenuItem1 != null) _PinsBoardToolStripMenuItem1.Click += PinsBoardToolStripMenuItem1_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _TagsToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem TagsToolStripMenuItem1
        {
            get
            {
                return _TagsToolStripMenuItem1;
            }

            set
            {
                if (_TagsToolStripMenuItem1 != null) _TagsToolStripMenuItem1.Click -= TagsToolStripMenuItem1_Click;
                _TagsToolStripMenuItem1 = value;
                if (_TagsToolStripMenuItem1 != null) _TagsToolStripMenuItem1.Click += TagsToolStripMenuItem1_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _AliasingToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem AliasingToolStripMenuItem1
        {
            get
            {
                return _AliasingToolStripMenuItem1;
            }

            set
            {
                if (_AliasingToolStripMenuItem1 != null) _AliasingToolStripMenuItem1.Click -= AliasingToolStripMenuItem1_Click;
                _AliasingToolStripMenuItem1 = value;
                if (_AliasingToolStripMenuItem1 != null) _AliasingToolStripMenuItem1.Click += AliasingToolStripMenuItem1_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _LogixToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem LogixToolStripMenuItem1
        {
            get
            {
                return _LogixToolStripMenuItem1;
            }

            set
            {
                if (_LogixToolStripMenuItem1 != null) _LogixToolStripMenuItem1.Click -= LogixToolStripMenuItem1_Click;
                _LogixToolStripMenuItem1 = value;
                if (_LogixToolStripMenuItem1 != null) _LogixToolStripMenuItem1.Click += LogixToolStripMenuItem1_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _ExitToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem ExitToolStripMenuItem1
        {
            get
            {
                return _ExitToolStripMenuItem1;
            }

            set
            {
                if (_ExitToolStripMenuItem1 != null) _ExitToolStripMenuItem1.Click -= ExitToolStripMenuItem1_Click;
                _ExitToolStripMenuItem1 = value;
                if (_ExitToolStripMenuItem1 != null) _ExitToolStripMenuItem1.Click += ExitToolStripMenuItem1_Click;
            }
        }

        internal virtual System.Windows.Forms.TabControl TabControl_LogixType { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_Ladder { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_SFC { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_Ladder_Advanced { get; set; }
        internal virtual System.Windows.Forms.ComboBox Condition5 { get; set; }
        internal virtual System.Windows.Forms.ComboBox Operation5 { get; set; }

        private System.Windows.Forms.ToolStripMenuItem _PinToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem PinToolStripMenuItem
        {
            get
            {
                return _PinToolStripMenuItem;
            }

            set
            {
                if (_PinToolStripMenuItem != null) _PinToolStripMenuItem.Click -= PinToolStripMenuItem_Click;
                _PinToolStripMenuItem = value;
                if (_PinToolStripMenuItem != null) _PinToolStripMenuItem.Click += PinToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _TagsToolStripMenuItem2;
        internal virtual System.Windows.Forms.ToolStripMenuItem TagsToolStripMenuItem2
        {
            get
            {
                return _TagsToolStripMenuItem2;
            }

            set
            {
                if (_TagsToolStripMenuItem2 != null) _TagsToolStripMenuItem2.Click -= TagsToolStripMenuItem2_Click;
                _TagsToolStripMenuItem2 = value;
                if (_TagsToolStripMenuItem2 != null) _TagsToolStripMenuItem2.Click += TagsToolStripMenuItem2_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _AliasesToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem AliasesToolStripMenuItem
        {
            get
            {
                return _AliasesToolStripMenuItem;
            }

            set
            {
                if (_AliasesToolStripMenuItem != null) _AliasesToolStripMenuItem.Click -= AliasesToolStripMenuItem_Click;
                _AliasesToolStripMenuItem = value;
                if (_AliasesToolStripMenuItem != null) _AliasesToolStripMenuItem.Click += AliasesToolStripMenuItem_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _LogixToolStripMenuItem2;
        internal virtual System.Windows.Forms.ToolStripMenuItem LogixToolStripMenuItem2
        {
            get
            {
                return _LogixToolStripMenuItem2;
            }

            set
            {
                if (_LogixToolStripMenuItem2 != null) _LogixToolStripMenuItem2.Click -= LogixToolStripMenuItem2_Click;
                _LogixToolStripMenuItem2 = value;
                if (_LogixToolStripMenuItem2 != null) _LogixToolStripMenuItem2.Click += LogixToolStripMenuItem2_Click;
            }
        }

        internal virtual System.Windows.Forms.TabPage Tab_ST { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_SFC_Advanced { get; set; }

        private System.Windows.Forms.Button _CopytoClipboard;
        internal virtual System.Windows.Forms.Button CopytoClipboard
        {
            get
            {
                return _CopytoClipboard;
            }

            set
            {
                if (_CopytoClipboard != null) _CopytoClipboard.Click -= CopytoClipboard_Click;
                _CopytoClipboard = value;
                if (_CopytoClipboard != null) _CopytoClipboard.Click += CopytoClipboard_Click;
            }
        }

        internal virtual System.Windows.Forms.TextBox Logix_Mid_Top_2 { get; set; }
        internal virtual System.Windows.Forms.StatusStrip StatusStrip { get; set; }
        internal virtual System.Windows.Forms.ToolStripMenuItem ViewToolStripMenuItem { get; set; }

        private System.Windows.Forms.ToolStripMenuItem _UnderTheHoodToolStripMenuItem1;
        internal virtual System.Windows.Forms.ToolStripMenuItem UnderTheHoodToolStripMenuItem1
        {
            get
            {
                return _UnderTheHoodToolStripMenuItem1;
            }

            set
            {
                if (_UnderTheHoodToolStripMenuItem1 != null) _UnderTheHoodToolStripMenuItem1.Click -= UnderTheHoodToolStripMenuItem1_Click;
                _UnderTheHoodToolStripMenuItem1 = value;
                if (_UnderTheHoodToolStripMenuItem1 != null) _UnderTheHoodToolStripMenuItem1.Click += UnderTheHoodToolStripMenuItem1_Click;
            }
        }

        private System.Windows.Forms.ToolStripMenuItem _CloseTheHoodToolStripMenuItem;
        internal virtual System.Windows.Forms.ToolStripMenuItem CloseTheHoodToolStripMenuItem
        {
            get
            {
                return _CloseTheHoodToolStripMenuItem;
            }

            set
            {
                if (_CloseTheHoodToolStripMenuItem != null) _CloseTheHoodToolStripMenuItem.Click -= CloseTheHoodToolStripMenuItem_Click;
                _CloseTheHoodToolStripMenuItem = value;
                if (_CloseTheHoodToolStripMenuItem != null) _CloseTheHoodToolStripMenuItem.Click += CloseTheHoodToolStripMenuItem_Click;
            }
        }

        internal virtual System.Windows.Forms.TabPage Timer_Aliase_Tab { get; set; }
        internal virtual System.Windows.Forms.TextBox ST_Textbox { get; set; }
        internal virtual System.Windows.Forms.Label Label11 { get; set; }
        internal virtual System.Windows.Forms.Label Label12 { get; set; }

        private System.Windows.Forms.ComboBox _SFC_Current_Step;
        internal virtual System.Windows.Forms.ComboBox SFC_Current_Step
        {
            get
            {
                return _SFC_Current_Step;
            }

            set
            {
                if (_SFC_Current_Step != null) _SFC_Current_Step.SelectedIndexChanged -= SFC_Current_Step_SelectedIndexChanged;
                _SFC_Current_Step = value;
                if (_SFC_Current_Step != null) _SFC_Current_Step.SelectedIndexChanged += SFC_Current_Step_SelectedIndexChanged;
            }
        }

        private System.Windows.Forms.TextBox _Max_Step_Num;
        internal virtual System.Windows.Forms.TextBox Max_Step_Num
        {
            get
            {
                return _Max_Step_Num;
            }

            set
            {
                if (_Max_Step_Num != null) _Max_Step_Num.TextChanged -= Max_Step_Num_TextChanged;
                _Max_Step_Num = value;
                if (_Max_Step_Num != null) _Max_Step_Num.TextChanged += Max_Step_Num_TextChanged;
            }
        }

        private System.Windows.Forms.Button _Button10;
        internal virtual System.Windows.Forms.Button Button10
        {
            get
            {
                return _Button10;
            }

            set
            {
                if (_Button10 != null) _Button10.Click -= Button10_Click_1;
                _Button10 = value;
                if (_Button10 != null) _Button10.Click += Button10_Click_1;
            }
        }

        internal virtual System.Windows.Forms.TextBox Transistion { get; set; }
        internal virtual System.Windows.Forms.TextBox Step_Action { get; set; }
        internal virtual System.Windows.Forms.TabPage Tab_Networking { get; set; }
    }
}
