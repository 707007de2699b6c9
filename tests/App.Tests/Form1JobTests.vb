''' <summary>
''' Exercises Form1 end to end through its controls: each test shows a new window, selects a tab,
''' sets selections or text, clicks buttons with PerformClick, and reads lists back as strings
''' through Texts. The tests rely on the sample project the shown form starts with: five tags and
''' four rules. Expected arrays therefore list those first and new entries after them. Tab changes
''' matter, because selecting Logix Config is what first fills the condition pickers.
''' </summary>
Public Class Form1JobTests
    ''' <summary>
    ''' Show raises Load, so the sample project is in place before a test touches the controls.
    ''' Callers dispose the form through Using.
    ''' </summary>
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub TagConfigAddsAndRemovesTagsInEveryListAndPicker()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_IO_Config
            ' Each tuple pairs the names to type with the button that adds them. The asserts below
            ' show that Button3 adds inputs, Button7 adds memory bits and Button6 adds outputs.
            For Each add In {({"Pump", "Level_Hi"}, form.Button3), ({"Bit_Fill", "Bit_Drain"}, form.Button7), ({"Horn", "Lamp"}, form.Button6)}
                For Each name In add.Item1
                    form.IOName.Text = name
                    add.Item2.PerformClick()
                Next
            Next
            ' New tags are appended after the sample ones, in the order they were typed.
            Assert.Equal({"Start_PB", "Stop_PB", "Pump", "Level_Hi"}, Texts(form.Input_Name_Aliase.Items))
            Assert.Equal({"Bit_System_Running", "Bit_Fill", "Bit_Drain"}, Texts(form.Memory_Name_Aliase.Items))
            Assert.Equal({"Green_Light", "Red_Light", "Horn", "Lamp"}, Texts(form.Output_Name_Aliase.Items))
            ' Every picker lists inputs first, then outputs, then memory bits, and Assert.Equal
            ' checks that order.
            Dim allTags = {"Start_PB", "Stop_PB", "Pump", "Level_Hi", "Green_Light", "Red_Light", "Horn", "Lamp", "Bit_System_Running", "Bit_Fill", "Bit_Drain"}
            For Each picker In {form.Condition1, form.Condition2, form.Condition3, form.Condition4}
                Assert.Equal(allTags, Texts(picker.Items))
            Next
            ' SetBitTo offers only outputs and memory bits; inputs are never written by a rule.
            Assert.Equal({"Green_Light", "Red_Light", "Horn", "Lamp", "Bit_System_Running", "Bit_Fill", "Bit_Drain"}, Texts(form.SetBitTo.Items))

            ' Button4, Button8 and Button5 each remove the selected tag from its kind's name list
            ' and alias list, and from the pickers.
            form.Input_Names.SelectedItem = "Pump"
            form.Button4.PerformClick()
            form.Memory_Names.SelectedItem = "Bit_Fill"
            form.Button8.PerformClick()
            form.Output_Names.SelectedItem = "Horn"
            form.Button5.PerformClick()
            Assert.Equal({"Start_PB", "Stop_PB", "Level_Hi"}, Texts(form.Input_Names.Items))
            Assert.Equal({"Start_PB", "Stop_PB", "Level_Hi"}, Texts(form.Input_Name_Aliase.Items))
            Assert.Equal({"Bit_System_Running", "Bit_Drain"}, Texts(form.Memory_Name_Aliase.Items))
            Assert.Equal({"Green_Light", "Red_Light", "Lamp"}, Texts(form.Output_Name_Aliase.Items))
            Assert.Equal({"Green_Light", "Red_Light", "Lamp", "Bit_System_Running", "Bit_Drain"}, Texts(form.SetBitTo.Items))
            ' The pickers drop Pump even though Tab_IO_Config is still the shown tab.
            Assert.DoesNotContain("Pump", Texts(form.Condition4.Items))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingTabsRefreshesThePickers()
        Using form = ShownForm()
            ' Before any tab change the pickers are empty; selecting the Logix tab fills them.
            Assert.Empty(form.Condition1.Items)
            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            Assert.Equal({"Start_PB", "Stop_PB", "Green_Light", "Red_Light", "Bit_System_Running"}, Texts(form.Condition1.Items))
            Assert.Equal({"Green_Light", "Red_Light", "Bit_System_Running"}, Texts(form.SetBitTo.Items))
        End Using
    End Sub

    <Fact>
    Public Sub TagAliasingAddsOnTheShownTabAndMovesTheSlotOn()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_IO_Config
            ' The new bit's name starts with the sample bit's name, which the sketch check at the
            ' end relies on.
            form.IOName.Text = "Bit_System_Running_2"
            form.Button7.PerformClick()
            form.Tab_Configurator.SelectedTab = form.Tab_IO_Aliasing

            ' Index 1 of Aliase_TabControl is the memory page and index 2 the output page, judged
            ' by which aliased list receives each entry.
            form.Aliase_TabControl.SelectedIndex = 1
            form.Memory_Name_Aliase.SelectedItem = "Bit_System_Running_2"
            form.Arduino_Aliases.SelectedItem = "Memory_bool"
            ' Slot 1 is used, then Button20 moves the slot on, so Data_Location shows "2".
            form.Data_Location.SelectedIndex = 1
            form.Button20.PerformClick()
            Assert.Equal("2", form.Data_Location.Text)

            form.Aliase_TabControl.SelectedIndex = 2
            form.Arduino_Aliases.SelectedItem = "Output_Digital"
            ' The slot stays at 2 across the page and alias change, so this second aliasing of the
            ' two sample outputs takes slots 2 and 3. A name may be aliased more than once.
            For Each name In {"Green_Light", "Red_Light"}
                form.Output_Name_Aliase.SelectedItem = name
                form.Button20.PerformClick()
            Next
            Assert.Equal({"Bit_System_Running = Memory_bool[0]", "Bit_System_Running_2 = Memory_bool[1]"}, Texts(form.Memory_Aliased.Items))
            Assert.Equal({"Green_Light = Output_Digital[0]", "Red_Light = Output_Digital[1]", "Green_Light = Output_Digital[2]", "Red_Light = Output_Digital[3]"}, Texts(form.Output_Aliased.Items))
            Assert.Equal("4", form.Data_Location.Text)

            ' Button19 removes only the selected alias line; the input aliases keep their two
            ' sample entries.
            form.Output_Aliased.SelectedItem = "Green_Light = Output_Digital[2]"
            form.Button19.PerformClick()
            Assert.Equal({"Green_Light = Output_Digital[0]", "Red_Light = Output_Digital[1]", "Red_Light = Output_Digital[3]"}, Texts(form.Output_Aliased.Items))
            Assert.Equal(2, form.Input_Aliased.Items.Count)

            ' The new memory bit, whose name begins with an older one's, is resolved in the sketch through its own alias.
            form.Logix_ListBox.Items.Add("Green_Light = Bit_System_Running_2")
            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            form.Button9.PerformClick()
            ' Output_Digital[0] is the only alias Green_Light keeps once its [2] line is gone.
            Assert.Contains("Output_Digital[0] = Memory_bool[1];", form.Arduino_Code.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddAliasStopsAtTheLastSlotAndNeedsASlot()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_IO_Aliasing
            form.Input_Name_Aliase.SelectedItem = "Start_PB"
            form.Arduino_Aliases.SelectedItem = "Input_Analog"
            ' Input_Analog offers 17 slots, indices 0 to 16.
            Assert.Equal(17, form.Data_Location.Items.Count)
            form.Data_Location.SelectedIndex = 16
            ' At the last slot the selection stays at 16 rather than moving past the end.
            form.Button20.PerformClick()
            Assert.Equal("Start_PB = Input_Analog[16]", form.Input_Aliased.Items(2))
            Assert.Equal(16, form.Data_Location.SelectedIndex)

            ' With no slot selected and empty text, Button20 adds nothing. The count stays 3: two
            ' sample aliases plus the one added above.
            form.Data_Location.SelectedIndex = -1
            form.Data_Location.Text = ""
            form.Button20.PerformClick()
            Assert.Equal(3, form.Input_Aliased.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub LogixConfigAddsRemovesAndRebuildsRules()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            ' ConditionNum "3" means only the first three operation and condition pairs go into
            ' the rule.
            form.ConditionNum.SelectedItem = "3"
            form.Case_Type.SelectedItem = "OTE"
            form.SetBitTo.SelectedItem = "Green_Light"
            form.Operation1.SelectedItem = "NOT"
            form.Condition1.SelectedItem = "Start_PB"
            form.Operation2.SelectedItem = "AND"
            form.Condition2.SelectedItem = "Stop_PB"
            form.Operation3.SelectedItem = "AND NOT"
            form.Condition3.SelectedItem = "Bit_System_Running"
            ' The rule is appended as fifth entry, after the four sample rules.
            form.Button1.PerformClick()
            Assert.Equal("Green_Light = NOT Start_PB AND Stop_PB AND NOT Bit_System_Running", form.Logix_ListBox.Items(4))

            ' Removing rule 0, the sample latch, moves the unlatch rule to the front.
            form.Logix_ListBox.SelectedIndex = 0
            form.Button2.PerformClick()
            Assert.Equal(4, form.Logix_ListBox.Items.Count)
            Assert.Equal("if ( NOT Stop_PB ) Bit_System_Running = false", form.Logix_ListBox.Items(0))

            ' Button9 rebuilds Logix_Mid_Bottom from the rules in order, one line each ending ";"
            ' and CRLF. Tags become aliases, NOT becomes "!" and AND becomes "&&". Example: "NOT
            ' Start_PB AND Stop_PB AND NOT Bit_System_Running" becomes "!Input_Analog[0] &&
            ' Input_Analog[1] && !Memory_bool[0]".
            form.Button9.PerformClick()
            Assert.Equal("if ( !Input_Analog[1] ) Memory_bool[0] = false;" & vbCrLf &
                         "Output_Digital[0] = Memory_bool[0];" & vbCrLf &
                         "Output_Digital[1] = !Memory_bool[0];" & vbCrLf &
                         "Output_Digital[0] = !Input_Analog[0] && Input_Analog[1] && !Memory_bool[0];" & vbCrLf, form.Logix_Mid_Bottom.Text)
            ' The sketch holds Logix_Mid_Bottom directly followed by CRLF and Logix_Bottom.
            Assert.Contains(form.Logix_Mid_Bottom.Text & vbCrLf & form.Logix_Bottom.Text, form.Arduino_Code.Text)
            ' The removed latch rule leaves no line in the sketch.
            Assert.DoesNotContain("if ( Input_Analog[1] && Input_Analog[0] )", form.Arduino_Code.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddLogixWritesEachTypeInItsFormAndNothingForAnUnknownOne()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            ' Clearing the sample rules makes the expected list start at index 0.
            form.Logix_ListBox.Items.Clear()
            form.SetBitTo.Text = "Q"
            form.Operation1.Text = ""
            form.Condition1.Text = "A"
            form.Operation2.Text = "AND"
            form.Condition2.Text = "B"
            form.Operation3.Text = "NOT"
            form.Condition3.Text = "C"
            form.Operation4.Text = "AND"
            form.Condition4.Text = "D"
            ' Each pair gives a rule type and a condition count; the count takes that many
            ' operation and condition pairs from the front.
            For Each kind In {("OTE", "1"), ("Latch", "3"), ("Unlatch", "4"), ("OTE", "4"), ("Latch", "1"), ("Unlatch", "2"), ("Timer", "1")}
                form.Case_Type.Text = kind.Item1
                form.ConditionNum.Text = kind.Item2
                form.Button1.PerformClick()
            Next
            ' OTE with one condition gives "Q =  A" with two spaces, because the empty Operation1
            ' keeps its place. Latch wraps the conditions in "if (" and ends with "Q = true".
            ' Unlatch does the same but ends with "Q = false". "Timer" adds nothing, so seven
            ' clicks give six rules.
            Assert.Equal({"Q =  A",
                          "if ( A AND B NOT C) Q = true",
                          "if ( A AND B NOT C AND D) Q = false",
                          "Q =  A AND B NOT C AND D",
                          "if ( A) Q = true",
                          "if ( A AND B) Q = false"}, Texts(form.Logix_ListBox.Items))
        End Using
    End Sub

    <Fact>
    Public Sub ConditionNumberShowsThatManyPickers()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            Dim conditions = {form.Condition1, form.Condition2, form.Condition3, form.Condition4}
            Dim operations = {form.Operation1, form.Operation2, form.Operation3, form.Operation4}
            ' For each count, exactly the first count conditions and operations are visible.
            For count = 1 To 4
                form.ConditionNum.SelectedItem = count.ToString()
                For i = 0 To 3
                    Assert.Equal(i < count, conditions(i).Visible)
                    Assert.Equal(i < count, operations(i).Visible)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PinAndTemplateEditsShowInTheSketch()
        Using form = ShownForm()
            ' The pin edit alone regenerates Arduino_Code, and it picks up the rule added straight
            ' to the list. Red_Light is Output_Digital[1] and Stop_PB is Input_Analog[1].
            form.Logix_ListBox.Items.Add("Red_Light = Stop_PB")
            form.Digital_Output_Pins.Text = "2 3 4"
            Assert.Contains("Output_Digital[1] = Input_Analog[1];", form.Arduino_Code.Text)

            form.Tab_Configurator.SelectedTab = form.Arduino_Advanced_Tab
            form.Logix_Top.Text = "int i; //top"
            form.Logix_Mid_Mid.Text = "void loop() { //mid"
            form.Logix_Bottom.Text = "} //bottom"
            form.Tab_Configurator.SelectedTab = form.Tab_Arduino_Config
            form.Logix_Mid_Top.Text = "//pins"
            ' Editing Logix_Mid_Top does not bring the new Logix_Top into the sketch.
            Assert.DoesNotContain("//top", form.Arduino_Code.Text)

            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            form.Button9.PerformClick()
            ' Button9 joins Logix_Top, Logix_Mid_Top, Logix_Mid_Mid, the rule lines and
            ' Logix_Bottom with CRLF, in that order.
            Assert.StartsWith("int i; //top" & vbCrLf & "//pins" & vbCrLf & "void loop() { //mid" & vbCrLf & "if (", form.Arduino_Code.Text)
            Assert.EndsWith(vbCrLf & "} //bottom", form.Arduino_Code.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewProjectEmptiesTagsAliasesAndRulesButKeepsPinsAndTemplates()
        Using form = ShownForm()
            form.Tab_Configurator.SelectedTab = form.Tab_Logix_Configuration
            Dim top = form.Logix_Top.Text
            ' The New menu item empties tags, aliases, rules, pickers and Logix_Mid_Bottom, but
            ' leaves pin text and templates as they were.
            form.NewToolStripMenuItem1.PerformClick()
            For Each list In {form.Input_Names, form.Memory_Names, form.Output_Names, form.Input_Name_Aliase, form.Input_Aliased,
                              form.Memory_Name_Aliase, form.Memory_Aliased, form.Output_Name_Aliase, form.Output_Aliased, form.Logix_ListBox}
                Assert.Empty(list.Items)
            Next
            For Each picker In {form.Condition1, form.Condition2, form.Condition3, form.Condition4, form.SetBitTo}
                Assert.Empty(picker.Items)
            Next
            Assert.Equal("", form.Logix_Mid_Bottom.Text)
            Assert.Equal("A15 A14 A13 A12 A11 A10 A9 A8 A7 A6 A5 A4 A3 A2 A1 A0", form.Analog_Input_Pins.Text)
            Assert.Equal(top, form.Logix_Top.Text)
            ' Input_MAX stays 16, matching the sixteen analog pin names kept above.
            Assert.Contains("const int Input_MAX = 16;", form.Logix_Mid_Top.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsItsMessageAndExitClosesTheWindow()
        ' There is no Using here, because Exit disposes the form itself.
        Dim form = ShownForm()
        ' The About box is modal, so a timer started before the click reads its text and closes
        ' it, which lets PerformClick return.
        Dim text = ClickAndReadMessageBox(form.AboutToolStripMenuItem)
        Assert.StartsWith("SolriZa's Arduino PLC Configurator" & vbCr & "Alpha v0.5", text)
        ' Closing the About box leaves the main window shown.
        Assert.True(form.Visible)
        form.ExitToolStripMenuItem1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
