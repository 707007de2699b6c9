/*
 * Tests the window's jobs one by one by driving its controls as a user would and reading the lists
 * and texts that result. Each test opens its own shown window from the default project and
 * disposes it at the end. The default project has two input tags, one memory tag, two output tags
 * and four rules. Several tests select a tab before clicking a button, because the clicked
 * button's action depends on the tab that is shown. Button9 rebuilds the sketch from the rule list
 * and resolves tags through their aliases into array slots.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using ArduinoPLCConfiguator;
using Xunit;
using static WindowDriver;

public class JobTests
{
    /// <summary>
    /// Callers own the returned window and dispose it with using.
    /// </summary>
    static PLC_Configurator ShownWindow()
    {
        var window = new PLC_Configurator();
        window.Show();
        return window;
    }

    [Fact]
    public void PinEditsRewriteThePinConfigurationAndTheSketch()
    {
        using (var window = ShownWindow())
        {
            // Each pin box is split on spaces. The count becomes the MAX constant and the pins
            // become a comma list. For example, "A0 A1" gives Input_MAX = 2 and {A0, A1}, and "2 3
            // 4" gives Output_MAX = 3.
            window.Analog_Input_Pins.Text = "A0 A1";
            window.Digital_Output_Pins.Text = "2 3 4";
            Assert.Contains("const int Input_MAX = 2;\r\nbyte Input_Analog_Pins[Input_MAX] = {A0, A1};", window.Logix_Mid_Top.Text);
            Assert.Contains("const int Output_MAX = 3;\r\nint Output_Digital_Pins[Output_MAX] = {2, 3, 4};", window.Logix_Mid_Top.Text);
            Assert.Contains("bool Input_Analog[Input_MAX];", window.Logix_Mid_Top.Text);
            Assert.Contains("bool Output_Digital[Output_MAX];", window.Logix_Mid_Top.Text);
            // The pin section is placed into the sketch and copied to Logix_Mid_Top_2.
            Assert.Contains(window.Logix_Mid_Top.Text, window.Arduino_Code.Text);
            Assert.Equal(window.Logix_Mid_Top.Text, window.Logix_Mid_Top_2.Text);
        }
    }

    [Fact]
    public void TagConfigAddsAndRemovesTagsInEveryListAndPicker()
    {
        using (var window = ShownWindow())
        {
            window.Tab_Configurator.SelectedTab = window.Tab_IO_Config;
            // Adds two tags of each kind: Button3 adds inputs, Button7 adds memory bits and
            // Button6 adds outputs, each taking its name from IOName.
            foreach (var (names, button) in new[] { (new[] { "Pump", "Level_Hi" }, window.Button3), (new[] { "Bit_Fill", "Bit_Drain" }, window.Button7), (new[] { "Horn", "Lamp" }, window.Button6) })
                foreach (var name in names)
                {
                    window.IOName.Text = name;
                    button.PerformClick();
                }
            // New tags are appended after the defaults, and the alias pickers follow the tag
            // lists.
            Assert.Equal(new[] { "Start_PB", "Stop_PB", "Pump", "Level_Hi" }, Texts(window.Input_Name_Aliase.Items));
            Assert.Equal(new[] { "Bit_System_Running", "Bit_Fill", "Bit_Drain" }, Texts(window.Memory_Name_Aliase.Items));
            Assert.Equal(new[] { "Green_Light", "Red_Light", "Horn", "Lamp" }, Texts(window.Output_Name_Aliase.Items));
            // Each condition picker lists inputs, then outputs, then memory bits. SetBitTo leaves
            // out inputs, so a rule can only set an output or a memory bit.
            var allTags = new[] { "Start_PB", "Stop_PB", "Pump", "Level_Hi", "Green_Light", "Red_Light", "Horn", "Lamp", "Bit_System_Running", "Bit_Fill", "Bit_Drain" };
            foreach (var picker in new[] { window.Condition1, window.Condition2, window.Condition3, window.Condition4, window.Condition5 })
                Assert.Equal(allTags, Texts(picker.Items));
            Assert.Equal(new[] { "Green_Light", "Red_Light", "Horn", "Lamp", "Bit_System_Running", "Bit_Fill", "Bit_Drain" }, Texts(window.SetBitTo.Items));

            // Button4, Button8 and Button5 remove the selected input, memory and output tag. The
            // removal spreads to the alias lists and the pickers.
            window.Input_Names.SelectedItem = "Pump";
            window.Button4.PerformClick();
            window.Memory_Names.SelectedItem = "Bit_Fill";
            window.Button8.PerformClick();
            window.Output_Names.SelectedItem = "Horn";
            window.Button5.PerformClick();
            Assert.Equal(new[] { "Start_PB", "Stop_PB", "Level_Hi" }, Texts(window.Input_Names.Items));
            Assert.Equal(new[] { "Start_PB", "Stop_PB", "Level_Hi" }, Texts(window.Input_Name_Aliase.Items));
            Assert.Equal(new[] { "Bit_System_Running", "Bit_Drain" }, Texts(window.Memory_Names.Items));
            Assert.Equal(new[] { "Bit_System_Running", "Bit_Drain" }, Texts(window.Memory_Name_Aliase.Items));
            Assert.Equal(new[] { "Green_Light", "Red_Light", "Lamp" }, Texts(window.Output_Name_Aliase.Items));
            Assert.Equal(new[] { "Green_Light", "Red_Light", "Lamp", "Bit_System_Running", "Bit_Drain" }, Texts(window.SetBitTo.Items));
            Assert.DoesNotContain("Pump", Texts(window.Condition5.Items));
        }
    }

    [Fact]
    public void TagAliasingOffersTheSlotsOfEachArrayAndAddsOnTheShownTab()
    {
        using (var window = ShownWindow())
        {
            // Three output pins give Output_Digital exactly three slots to offer.
            window.Digital_Output_Pins.Text = "2 3 4";
            window.Tab_Configurator.SelectedTab = window.Tab_IO_Config;
            window.IOName.Text = "Bit_Fill";
            window.Button7.PerformClick();
            // The alias tab index is set to 2 before the aliasing tab is shown, yet the input tab
            // is selected once it shows, so showing that tab resets the alias tab.
            window.Aliase_TabControl.SelectedIndex = 2;
            window.Tab_Configurator.SelectedTab = window.Tab_IO_Aliasing;
            Assert.Same(window.Input_Aliase_Tab, window.Aliase_TabControl.SelectedTab);

            // Data_Location lists one slot per array element: 16 for Input_Analog and Memory_bool,
            // and 3 for Output_Digital with the pins set above.
            window.Arduino_Aliases.SelectedItem = "Input_Analog";
            Assert.Equal(Enumerable.Range(0, 16).Select(n => n.ToString()), Texts(window.Data_Location.Items));
            window.Arduino_Aliases.SelectedItem = "Output_Digital";
            Assert.Equal(new[] { "0", "1", "2" }, Texts(window.Data_Location.Items));
            window.Arduino_Aliases.SelectedItem = "Memory_bool";
            Assert.Equal(16, window.Data_Location.Items.Count);

            // Button20 adds an alias on the alias tab that is shown, which here is the memory tab
            // at index 1, and then moves Data_Location on to the next slot: from slot 1 to "2".
            window.Aliase_TabControl.SelectedIndex = 1;
            window.Memory_Name_Aliase.SelectedItem = "Bit_Fill";
            window.Data_Location.SelectedIndex = 1;
            window.Button20.PerformClick();
            Assert.Equal("2", window.Data_Location.Text);
            // A tag already aliased can be aliased again, so Bit_System_Running ends up at both
            // slot 0 and slot 2.
            window.Memory_Name_Aliase.SelectedItem = "Bit_System_Running";
            window.Button20.PerformClick();
            Assert.Equal(new[] { "Bit_System_Running = Memory_bool[0]", "Bit_Fill = Memory_bool[1]", "Bit_System_Running = Memory_bool[2]" }, Texts(window.Memory_Aliased.Items));

            // Button19 removes only the selected memory alias and leaves the two default input
            // aliases alone.
            window.Memory_Aliased.SelectedItem = "Bit_System_Running = Memory_bool[2]";
            window.Button19.PerformClick();
            Assert.Equal(new[] { "Bit_System_Running = Memory_bool[0]", "Bit_Fill = Memory_bool[1]" }, Texts(window.Memory_Aliased.Items));
            Assert.Equal(2, window.Input_Aliased.Items.Count);

            // With no slot chosen, Button20 adds nothing.
            window.Data_Location.SelectedIndex = -1;
            window.Data_Location.Text = "";
            window.Button20.PerformClick();
            Assert.Equal(2, window.Memory_Aliased.Items.Count);

            // The new memory bit is resolved in the sketch through its alias.
            window.Logix_ListBox.Items.Add("Green_Light = Bit_Fill");
            // Green_Light resolves to Output_Digital[0] and Bit_Fill resolves to Memory_bool[1],
            // the slot it was aliased to above.
            window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
            window.Button9.PerformClick();
            Assert.Contains("  Output_Digital[0] = Memory_bool[1];", window.Arduino_Code.Text);
        }
    }

    [Fact]
    public void LadderAddLogixOnTheWindowAsItOpensThenRemoveAndRebuild()
    {
        using (var window = ShownWindow())
        {
            window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
            // The ladder tab is the one that shows when the window opens.
            Assert.Same(window.Tab_Ladder, window.TabControl_LogixType.SelectedTab);
            // With one condition, an OTE rule reads "target = operation condition". It is appended
            // after the four default rules as the fifth entry, at index 4.
            window.ConditionNum.SelectedItem = "1";
            window.Case_Type.SelectedItem = "OTE";
            window.SetBitTo.SelectedItem = "Red_Light";
            window.Operation1.SelectedItem = "NOT";
            window.Condition1.SelectedItem = "Start_PB";
            window.Button1.PerformClick();
            Assert.Equal(5, window.Logix_ListBox.Items.Count);
            Assert.Equal("Red_Light = NOT Start_PB", window.Logix_ListBox.Items[4]);

            // Removing index 3 drops the fourth default rule. After the rebuild, the new rule
            // appears as Output_Digital[1] = !Input_Analog[0], since Red_Light maps to
            // Output_Digital[1] and Start_PB maps to Input_Analog[0].
            window.Logix_ListBox.SelectedIndex = 3;
            window.Button2.PerformClick();
            window.Button9.PerformClick();
            Assert.Equal("  if ( Input_Analog[1] && Input_Analog[0] ) Memory_bool[0] = true;\r\n" +
                         "  if ( !Input_Analog[1] ) Memory_bool[0] = false;\r\n" +
                         "  Output_Digital[0] = Memory_bool[0];\r\n" +
                         "  Output_Digital[1] = !Input_Analog[0];\r\n", window.Logix_Mid_Bottom.Text);
            // The sketch ends with the rule code, a CRLF, and then Logix_Bottom.
            Assert.EndsWith(window.Logix_Mid_Bottom.Text + "\r\n" + window.Logix_Bottom.Text, window.Arduino_Code.Text);
        }
    }

    [Fact]
    public void AddLogixWritesEachTypeInItsFormAndNothingForAnUnknownOne()
    {
        using (var window = ShownWindow())
        {
            window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
            // Rules are cleared and every field is set as free text, so the placeholder tags A to
            // E need no tag list.
            window.Logix_ListBox.Items.Clear();
            window.SetBitTo.Text = "Q";
            var terms = new[] { (window.Operation1, "", window.Condition1, "A"), (window.Operation2, "AND", window.Condition2, "B"),
                                (window.Operation3, "NOT", window.Condition3, "C"), (window.Operation4, "AND", window.Condition4, "D"),
                                (window.Operation5, "AND", window.Condition5, "E") };
            foreach (var (operation, word, condition, tag) in terms)
            {
                operation.Text = word;
                condition.Text = tag;
            }
            // ConditionNum decides how many terms are joined. The Timer click is expected to add
            // nothing, so seven clicks give six rules.
            foreach (var (type, count) in new[] { ("OTE", "1"), ("OTE", "5"), ("Latch", "2"), ("Latch", "5"), ("Unlatch", "3"), ("Unlatch", "4"), ("Timer", "1") })
            {
                window.Case_Type.Text = type;
                window.ConditionNum.Text = count;
                window.Button1.PerformClick();
            }
            // Each term is written as its operation, a space and its condition. The empty first
            // operation therefore gives "Q =  A" with two spaces, and NOT in Operation3 gives "B
            // NOT C". Latch and Unlatch wrap the terms in "if ( ... )" with no space before the
            // ")", then set true or false.
            Assert.Equal(new[] { "Q =  A",
                                 "Q =  A AND B NOT C AND D AND E",
                                 "if ( A AND B) Q = true",
                                 "if ( A AND B NOT C AND D AND E) Q = true",
                                 "if ( A AND B NOT C) Q = false",
                                 "if ( A AND B NOT C AND D) Q = false" }, Texts(window.Logix_ListBox.Items));
        }
    }

    [Fact]
    public void ConditionsPickerShowsThatManyPickers()
    {
        using (var window = ShownWindow())
        {
            window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
            var conditions = new[] { window.Condition1, window.Condition2, window.Condition3, window.Condition4, window.Condition5 };
            var operations = new[] { window.Operation1, window.Operation2, window.Operation3, window.Operation4, window.Operation5 };
            // For each count from 1 to 5, exactly the first count condition and operation pickers
            // must be visible.
            for (int count = 1; count <= 5; count++)
            {
                window.ConditionNum.SelectedItem = count.ToString();
                for (int i = 0; i < 5; i++)
                {
                    Assert.Equal(i < count, conditions[i].Visible);
                    Assert.Equal(i < count, operations[i].Visible);
                }
            }
        }
    }

    [Fact]
    public void StructuredTextAddsTheTextAsARuleAndEmptiesTheBox()
    {
        using (var window = ShownWindow())
        {
            // Under the hood shows the Structured Text tab, which is hidden at start.
            window.UnderTheHoodToolStripMenuItem1.PerformClick();
            window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
            window.TabControl_LogixType.SelectedTab = window.Tab_ST;
            // The text is added verbatim as a rule and the box is emptied. The build then maps
            // Red_Light to Output_Digital[1] and Stop_PB to Input_Analog[1], and turns AND into &&
            // and NOT into !.
            window.ST_Textbox.Text = "Red_Light = Stop_PB AND NOT Start_PB";
            window.Button1.PerformClick();
            Assert.Equal("Red_Light = Stop_PB AND NOT Start_PB", window.Logix_ListBox.Items[4]);
            Assert.Equal("", window.ST_Textbox.Text);
            window.Button9.PerformClick();
            Assert.EndsWith("  Output_Digital[1] = Input_Analog[1] && !Input_Analog[0];\r\n", window.Logix_Mid_Bottom.Text);
        }
    }

    [Fact]
    public void SfcAddStepCountsUpAndListsTheSteps()
    {
        using (var window = ShownWindow())
        {
            window.UnderTheHoodToolStripMenuItem1.PerformClick();
            window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
            window.TabControl_LogixType.SelectedTab = window.Tab_SFC;
            // Each Button10 click adds one to Max_Step_Num. SFC_Current_Step offers the steps 0 to
            // n−1, so three clicks give "0", "1" and "2", and setting the count to 0 empties the
            // list.
            window.Button10.PerformClick();
            window.Button10.PerformClick();
            window.Button10.PerformClick();
            Assert.Equal("3", window.Max_Step_Num.Text);
            Assert.Equal(new[] { "0", "1", "2" }, Texts(window.SFC_Current_Step.Items));
            window.Max_Step_Num.Text = "0";
            Assert.Empty(window.SFC_Current_Step.Items);
        }
    }

    [Fact]
    public void CopyToClipboardPutsTheSketchOnTheClipboard()
    {
        using (var window = ShownWindow())
        {
            window.Tab_Configurator.SelectedTab = window.Tab_Arduino_Code;
            // The clipboard must receive the whole sketch, loop function included.
            window.CopytoClipboard.PerformClick();
            Assert.Equal(window.Arduino_Code.Text, Clipboard.GetText());
            Assert.Contains("void loop() {", Clipboard.GetText());
        }
    }

    [Fact]
    public void NewProjectEmptiesEverythingAndSetsThePickersUpOnce()
    {
        using (var window = ShownWindow())
        {
            // New empties the pin boxes and every list, and leaves no rule code.
            window.NewToolStripMenuItem1.PerformClick();
            foreach (var pins in new[] { window.Analog_Input_Pins, window.Digital_Input_Pins, window.Digital_Output_Pins, window.Analog_Output_Pins })
                Assert.Equal("", pins.Text);
            foreach (var list in new[] { window.Input_Names, window.Memory_Names, window.Output_Names, window.Input_Name_Aliase, window.Input_Aliased,
                                         window.Memory_Name_Aliase, window.Memory_Aliased, window.Output_Name_Aliase, window.Output_Aliased, window.Logix_ListBox })
                Assert.Empty(list.Items);
            Assert.Equal("", window.Logix_Mid_Bottom.Text);
            // With the pin box empty, the pin section still declares Input_MAX = 1.
            Assert.Contains("const int Input_MAX = 1;", window.Logix_Mid_Top.Text);
            // The pickers are filled once: five counts, the first operation offers "" or NOT, and
            // the rest offer AND or AND NOT, with no repeats after New.
            Assert.Equal(new[] { "1", "2", "3", "4", "5" }, Texts(window.ConditionNum.Items));
            Assert.Equal(new[] { "", "NOT" }, Texts(window.Operation1.Items));
            foreach (var operation in new[] { window.Operation2, window.Operation3, window.Operation4, window.Operation5 })
                Assert.Equal(new[] { "AND", "AND NOT" }, Texts(operation.Items));
        }
    }

    [Fact]
    public void NewProjectEntriesEachEmptyOnePart()
    {
        using (var window = ShownWindow())
        {
            // Each New entry empties only its own part. Pin clears the pins but keeps the tags.
            // Tags clears the name lists but keeps the alias name lists. Aliases clears those and
            // the alias lists but keeps the four rules. Logix clears the rules and the sketch
            // text.
            window.PinToolStripMenuItem.PerformClick();
            Assert.Equal("", window.Analog_Input_Pins.Text);
            Assert.Equal(2, window.Input_Names.Items.Count);

            window.TagsToolStripMenuItem2.PerformClick();
            Assert.Empty(window.Input_Names.Items);
            Assert.Empty(window.Output_Names.Items);
            Assert.Equal(2, window.Input_Name_Aliase.Items.Count);

            window.AliasesToolStripMenuItem.PerformClick();
            Assert.Empty(window.Input_Name_Aliase.Items);
            Assert.Empty(window.Memory_Aliased.Items);
            Assert.Equal(4, window.Logix_ListBox.Items.Count);

            window.LogixToolStripMenuItem2.PerformClick();
            Assert.Empty(window.Logix_ListBox.Items);
            Assert.Equal("", window.Arduino_Code.Text);
        }
    }

    [Fact]
    public void UnderTheHoodShowsTheHiddenTabsAndCloseTheHoodHidesThem()
    {
        using (var window = ShownWindow())
        {
            // Under the hood adds Networking and Pieced Code, the Timer Bits alias tab, and four
            // more logic tabs beside Ladder.
            window.UnderTheHoodToolStripMenuItem1.PerformClick();
            Assert.Equal(new[] { "Networking", "Pin Config", "Tag Config", "Tag Aliasing", "Programming / Logix", "Pieced Code", "Generated Code" },
                         window.Tab_Configurator.TabPages.Cast<TabPage>().Select(page => page.Text));
            Assert.Equal(new[] { "Input Bits", "Memory Bits", "Output Bits", "Timer Bits" }, window.Aliase_TabControl.TabPages.Cast<TabPage>().Select(page => page.Text));
            Assert.Equal(new[] { "Structured Text", "Ladder", "Sequencial Funcion Chart", "DnD Ladder", "DnD SFC" },
                         window.TabControl_LogixType.TabPages.Cast<TabPage>().Select(page => page.Text));

            // Close the hood brings the window back to its five main tabs, three alias tabs and
            // the ladder tab alone.
            window.CloseTheHoodToolStripMenuItem.PerformClick();
            Assert.Equal(5, window.Tab_Configurator.TabPages.Count);
            Assert.Equal(3, window.Aliase_TabControl.TabPages.Count);
            Assert.Equal(new[] { window.Tab_Ladder }, window.TabControl_LogixType.TabPages.Cast<TabPage>());
        }
    }

    [Fact]
    public void ResizingLaysTheControlsOutToTheNewSizeAboveTheMinimum()
    {
        using (var window = ShownWindow())
        {
            // At 1000 by 700, the tab control is 16 narrower and 100 shorter than the window, at
            // 984 by 600. The code boxes shrink further inside it. The window's minimum size stays
            // 650 by 500.
            window.Size = new Size(1000, 700);
            Assert.Equal(new Size(984, 600), window.Tab_Configurator.Size);
            Assert.Equal(new Size(965, 540), window.Arduino_Code.Size);
            Assert.Equal(new Size(960, 460), window.Logix_Mid_Top.Size);
            Assert.Equal(new Point(5, 195), window.Button1.Location);
            Assert.Equal(new Size(650, 500), window.MinimumSize);
        }
    }

    [Fact]
    public void AboutShowsItsMessageAndExitClosesTheWindow()
    {
        // No using here, because Exit is expected to dispose the window itself.
        var window = ShownWindow();
        // WindowDriver reads the message box text and closes the box. The window must still be
        // visible afterwards.
        string text = ClickAndReadMessageBox(window.AboutToolStripMenuItem);
        Assert.StartsWith("SolriZa's Arduino PLC Configurator\rAlpha v0.7\r", text);
        Assert.True(window.Visible);
        window.ExitToolStripMenuItem1.PerformClick();
        Assert.True(window.IsDisposed);
    }
}
