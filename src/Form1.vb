' Builds Arduino C-style code from PLC-like rungs entered on a Windows Forms window. The user
' registers input, memory and output tag names and maps each name to an array slot as an alias.
' Rungs are built from up to four conditions joined by NOT and AND operators.
' Update_LogixConditionList rebuilds the condition and target combo boxes from the tag lists on
' every change. UpdateOutput turns the rung list into code: it adds semicolons, swaps in aliases,
' translates the operators and places the result between the template text boxes in Arduino_Code.
Namespace ArduinoPLCConfiguator
Public Class Form1
    ''' <summary>
    ''' Fills the fixed choices once at startup, then runs UpdatePins so Arduino_Code shows the
    ''' template text before any rung exists.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Offers alias slots 0 through 16, which is 17 entries. Button20 steps through them and
        ' stops at the last one.
        For i As Integer = 0 To 16
            Data_Location.Items.Add(i.ToString())
        Next
        For i As Integer = 1 To 4
            ConditionNum.Items.Add(i.ToString())
        Next
        ' Only the first operation can be blank or NOT, because it has no earlier condition to
        ' join. The later ones always start with AND, and UpdateOutput later rewrites that to &&.
        Operation1.Items.Add("")
        Operation1.Items.Add("NOT")

        Operation2.Items.Add("AND")
        Operation2.Items.Add("AND NOT")

        Operation3.Items.Add("AND")
        Operation3.Items.Add("AND NOT")

        Operation4.Items.Add("AND")
        Operation4.Items.Add("AND NOT")

        UpdatePins()
    End Sub

    ''' <summary>
    ''' Runs from the New menu item. It empties every tag, alias and rung list and the generated
    ''' rung text. The template boxes Logix_Top through Logix_Bottom and the last Arduino_Code text
    ''' are left as they were.
    ''' </summary>
    Private Sub ClearatStart()
        Input_Names.Items.Clear()
        Memory_Names.Items.Clear()
        Output_Names.Items.Clear()

        Input_Name_Aliase.Items.Clear()
        Input_Aliased.Items.Clear()
        Memory_Name_Aliase.Items.Clear()
        Memory_Aliased.Items.Clear()
        Output_Name_Aliase.Items.Clear()
        Output_Aliased.Items.Clear()

        Logix_ListBox.Items.Clear()
        Logix_Mid_Bottom.Text = ""

        ResetLogixChoices()
    End Sub

    ''' <summary>
    ''' Empties the four condition boxes and the target box. Update_LogixConditionList calls this
    ''' first so that it can add every tag again without making duplicates.
    ''' </summary>
    Private Sub ResetLogixChoices()
        Condition1.Items.Clear()
        Condition2.Items.Clear()
        Condition3.Items.Clear()
        Condition4.Items.Clear()
        SetBitTo.Items.Clear()
    End Sub

    ''' <summary>
    ''' Shows the first N condition and operation pairs for N chosen from 1 to 4. Button1 reads the
    ''' same ConditionNum value, so a hidden box is never joined into the rung.
    ''' </summary>
    Private Sub ConditionNumComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConditionNum.SelectedIndexChanged
        Select Case ConditionNum.Text
            Case 1
                Condition1.Visible = True
                Condition2.Visible = False
                Condition3.Visible = False
                Condition4.Visible = False

                Operation1.Visible = True
                Operation2.Visible = False
                Operation3.Visible = False
                Operation4.Visible = False
            Case 2
                Condition1.Visible = True
                Condition2.Visible = True
                Condition3.Visible = False
                Condition4.Visible = False

                Operation1.Visible = True
                Operation2.Visible = True
                Operation3.Visible = False
                Operation4.Visible = False
            Case 3
                Condition1.Visible = True
                Condition2.Visible = True
                Condition3.Visible = True
                Condition4.Visible = False

                Operation1.Visible = True
                Operation2.Visible = True
                Operation3.Visible = True
                Operation4.Visible = False
            Case 4
                Condition1.Visible = True
                Condition2.Visible = True
                Condition3.Visible = True
                Condition4.Visible = True

                Operation1.Visible = True
                Operation2.Visible = True
                Operation3.Visible = True
                Operation4.Visible = True
        End Select
    End Sub

    Private Sub Analog_Input_Pins_TextChanged(sender As Object, e As EventArgs) Handles Analog_Input_Pins.TextChanged
        UpdatePins()
    End Sub

    Private Sub Digital_Input_Pins_TextChanged(sender As Object, e As EventArgs) Handles Digital_Input_Pins.TextChanged
        UpdatePins()
    End Sub

    Private Sub Digital_Output_Pins_TextChanged(sender As Object, e As EventArgs) Handles Digital_Output_Pins.TextChanged
        UpdatePins()
    End Sub

    Private Sub Analog_Output_Pins_TextChanged(sender As Object, e As EventArgs) Handles Analog_Output_Pins.TextChanged
        UpdatePins()
    End Sub

    ''' <summary>
    ''' All four pin text boxes lead here, so any pin edit rebuilds the generated code through
    ''' UpdateOutput.
    ''' </summary>
    Private Sub UpdatePins()
        'update output
        UpdateOutput()
    End Sub

    ''' <summary>
    ''' Adds the typed name to both the input list and the alias name picker, then rebuilds the
    ''' condition choices so the new tag can be picked at once. Button7 and Button6 do the same for
    ''' memory and output tags.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Input_Names.Items.Add(IOName.Text)
        Input_Name_Aliase.Items.Add(IOName.Text)
        Update_LogixConditionList()
    End Sub

    ''' <summary>
    ''' Removes the selected input name from both lists and refreshes the condition choices. Alias
    ''' entries already built from that name stay in Input_Aliased. Button8 and Button5 do the same
    ''' for memory and output tags.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim SelectedName As Object = Input_Names.SelectedItem
        Input_Names.Items.Remove(SelectedName)
        Input_Name_Aliase.Items.Remove(SelectedName)
        Update_LogixConditionList()
    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Memory_Names.Items.Add(IOName.Text)
        Memory_Name_Aliase.Items.Add(IOName.Text)
        Update_LogixConditionList()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        Dim SelectedName As Object = Memory_Names.SelectedItem
        Memory_Names.Items.Remove(SelectedName)
        Memory_Name_Aliase.Items.Remove(SelectedName)
        Update_LogixConditionList()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Output_Names.Items.Add(IOName.Text)
        Output_Name_Aliase.Items.Add(IOName.Text)
        Update_LogixConditionList()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim SelectedName As Object = Output_Names.SelectedItem
        Output_Names.Items.Remove(SelectedName)
        Output_Name_Aliase.Items.Remove(SelectedName)
        Update_LogixConditionList()
    End Sub

    ''' <summary>
    ''' Rebuilds the condition choices whenever the user switches tabs, so the logic tab reflects
    ''' the current tag lists.
    ''' </summary>
    Private Sub Tab_Configurator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tab_Configurator.SelectedIndexChanged
        Update_LogixConditionList()
    End Sub

    ''' <summary>
    ''' Appends an alias such as "Start = in[0]" to the list of the active alias tab (0 input, 1
    ''' memory, 2 output). UpdateOutput depends on this "name = array[slot]" format. Nothing is
    ''' added when no slot is given.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If Data_Location.Text = "" Then
            Exit Sub
        End If

        Select Case Aliase_TabControl.SelectedIndex
            Case 0
                'input
                Input_Aliased.Items.Add(Input_Name_Aliase.Text & " = " & Arduino_Aliases.Text & "[" & Data_Location.Text & "]")
            Case 1
                'Memory
                Memory_Aliased.Items.Add(Memory_Name_Aliase.Text & " = " & Arduino_Aliases.Text & "[" & Data_Location.Text & "]")
            Case 2
                'Output
                Output_Aliased.Items.Add(Output_Name_Aliase.Text & " = " & Arduino_Aliases.Text & "[" & Data_Location.Text & "]")
        End Select
        ' Moves the slot picker on by one so that aliases can be entered in sequence. After slot
        ' 16 it stays put. When the slot was typed rather than picked, SelectedIndex is -1 and the
        ' picker does not move.
        If Data_Location.SelectedIndex > -1 AndAlso Data_Location.SelectedIndex < Data_Location.Items.Count - 1 Then
            Data_Location.SelectedIndex += 1
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected alias from whichever of the three alias lists the active tab shows.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Select Case Aliase_TabControl.SelectedIndex
            Case 0
                'input
                Input_Aliased.Items.Remove(Input_Aliased.SelectedItem)
            Case 1
                'Memory
                Memory_Aliased.Items.Remove(Memory_Aliased.SelectedItem)
            Case 2
                'Output
                Output_Aliased.Items.Remove(Output_Aliased.SelectedItem)
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the choices from the tag lists. Every condition box gets inputs, then outputs, then
    ''' memory. SetBitTo gets only outputs and memory, so an input can never be the target of a
    ''' rung.
    ''' </summary>
    Private Sub Update_LogixConditionList()
        ResetLogixChoices()

        ' When the list is empty, the upper bound is -1, which gives a zero-length array. CopyTo
        ' and AddRange then add nothing.
        Dim InputTags(Input_Names.Items.Count - 1) As Object
        Input_Names.Items.CopyTo(InputTags, 0)
        Condition1.Items.AddRange(InputTags)
        Condition2.Items.AddRange(InputTags)
        Condition3.Items.AddRange(InputTags)
        Condition4.Items.AddRange(InputTags)

        Dim OutputTags(Output_Names.Items.Count - 1) As Object
        Output_Names.Items.CopyTo(OutputTags, 0)
        Condition1.Items.AddRange(OutputTags)
        Condition2.Items.AddRange(OutputTags)
        Condition3.Items.AddRange(OutputTags)
        Condition4.Items.AddRange(OutputTags)
        SetBitTo.Items.AddRange(OutputTags)

        Dim MemoryTags(Memory_Names.Items.Count - 1) As Object
        Memory_Names.Items.CopyTo(MemoryTags, 0)
        Condition1.Items.AddRange(MemoryTags)
        Condition2.Items.AddRange(MemoryTags)
        Condition3.Items.AddRange(MemoryTags)
        Condition4.Items.AddRange(MemoryTags)
        SetBitTo.Items.AddRange(MemoryTags)
    End Sub

    ''' <summary>
    ''' Adds one rung to Logix_ListBox using the first ConditionNum condition and operation pairs.
    ''' OTE gives a plain assignment, Latch sets the target true under an if, and Unlatch sets it
    ''' false. No semicolon is stored here because UpdateOutput adds one. The code refreshes only
    ''' when UpdateOutput next runs.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Select Case Case_Type.Text
            Case "OTE"
                Select Case ConditionNum.Text
                    Case 1
                        ' Example: SetBitTo "Lamp", Operation1 "NOT" and Condition1 "Start" give
                        ' "Lamp = NOT Start". A blank Operation1 leaves two spaces after the
                        ' equals sign.
                        Logix_ListBox.Items.Add(SetBitTo.Text & " = " & Operation1.Text & " " & Condition1.Text)
                    Case 2
                        Logix_ListBox.Items.Add(SetBitTo.Text & " = " & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text)
                    Case 3
                        Logix_ListBox.Items.Add(SetBitTo.Text & " = " & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & " " & Operation3.Text & " " & Condition3.Text)
                    Case 4
                        Logix_ListBox.Items.Add(SetBitTo.Text & " = " & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & " " & Operation3.Text & " " & Condition3.Text & " " & Operation4.Text & " " & Condition4.Text)
                End Select
            Case "Latch"
                Select Case ConditionNum.Text
                    Case 1
                        ' Example with one condition: "if (NOT Start) Motor = true".
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & ") " & SetBitTo.Text & " = true")
                    Case 2
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & ") " & SetBitTo.Text & " = true")
                    Case 3
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & " " & Operation3.Text & " " & Condition3.Text & ") " & SetBitTo.Text & " = true")
                    Case 4
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & " " & Operation3.Text & " " & Condition3.Text & " " & Operation4.Text & " " & Condition4.Text & ") " & SetBitTo.Text & " = true")
                End Select
            Case "Unlatch"
                Select Case ConditionNum.Text
                    Case 1
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & ") " & SetBitTo.Text & " = false")
                    Case 2
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & ") " & SetBitTo.Text & " = false")
                    Case 3
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & " " & Operation3.Text & " " & Condition3.Text & ") " & SetBitTo.Text & " = false")
                    Case 4
                        Logix_ListBox.Items.Add("if (" & Operation1.Text & " " & Condition1.Text & " " & Operation2.Text & " " & Condition2.Text & " " & Operation3.Text & " " & Condition3.Text & " " & Operation4.Text & " " & Condition4.Text & ") " & SetBitTo.Text & " = false")
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the selected rung. The generated code keeps the rung until UpdateOutput runs again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Logix_ListBox.Items.Remove(Logix_ListBox.SelectedItem)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        'update all logix
        UpdateOutput()
    End Sub
    ''' <summary>
    ''' Rebuilds the code from scratch. Each rung becomes one line ending in a semicolon. Aliases
    ''' are replaced next, then operators, and then the five text parts are joined with line breaks.
    ''' Example: "Lamp = NOT Start AND NOT Stop" with aliases Lamp at out[2], Start at in[0] and
    ''' Stop at in[1] becomes "out[2] = NOT in[0] AND NOT in[1];" and finally "out[2] = !in[0]
    ''' &amp;&amp; !in[1];".
    ''' </summary>
    Private Sub UpdateOutput()
        Logix_Mid_Bottom.Text = ""

        For Each i As Object In Logix_ListBox.Items
            Logix_Mid_Bottom.Text += i.ToString + ";" & vbCrLf
        Next

        Dim Temparray As String()
        ' Each alias entry has the form "name = array[slot]", as written by Button20, so splitting
        ' on " = " gives the tag in index 0 and its slot in index 1. Only whole tag names are
        ' replaced, never the tag's text inside a longer name.
        For Each Entry As Object In Input_Aliased.Items
            Temparray = Split(Entry.ToString(), " = ")
            ' The empty-name check is needed because an empty pattern between the two lookarounds
            ' would match at every gap between non-word characters and insert the slot text there.
            ' The replacement is given as a function so that its text goes in as written and a "$"
            ' in it is not read as a group reference.
            If Temparray(0) <> "" Then Logix_Mid_Bottom.Text = Regex.Replace(Logix_Mid_Bottom.Text, "(?<!\w)" & Regex.Escape(Temparray(0)) & "(?!\w)", Function(m) Temparray(1))
        Next
        For Each Entry As Object In Memory_Aliased.Items
            Temparray = Split(Entry.ToString(), " = ")
            If Temparray(0) <> "" Then Logix_Mid_Bottom.Text = Regex.Replace(Logix_Mid_Bottom.Text, "(?<!\w)" & Regex.Escape(Temparray(0)) & "(?!\w)", Function(m) Temparray(1))
        Next
        For Each Entry As Object In Output_Aliased.Items
            Temparray = Split(Entry.ToString(), " = ")
            If Temparray(0) <> "" Then Logix_Mid_Bottom.Text = Regex.Replace(Logix_Mid_Bottom.Text, "(?<!\w)" & Regex.Escape(Temparray(0)) & "(?!\w)", Function(m) Temparray(1))
        Next

        ' AND is replaced before NOT. That way "AND NOT" first becomes "&& NOT", and the next line
        ' then turns both a leading NOT and this leftover NOT into "!".
        Logix_Mid_Bottom.Text = Replace(Logix_Mid_Bottom.Text, "AND", "&&")
        Logix_Mid_Bottom.Text = Replace(Logix_Mid_Bottom.Text, "NOT ", "!")

        ' Joins the three top templates, the generated rungs and the bottom template, one per
        ' line, into the final Arduino code.
        Arduino_Code.Text = (Logix_Top.Text & vbCrLf & Logix_Mid_Top.Text & vbCrLf & Logix_Mid_Mid.Text & vbCrLf & Logix_Mid_Bottom.Text & vbCrLf & Logix_Bottom.Text)
    End Sub

    Private Sub NewToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem1.Click
        ClearatStart()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows a fixed message box listing which features work and which are still in progress. It
    ''' reads no form state.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("SolriZa's Arduino PLC Configurator" & vbCr & "Alpha v0.5" & vbCr & vbCr & "Appliction State :" & vbCr &
        "Handles the Creation of Arduino Code" & vbCr &
        "Pin Configuration [W.I.P.]" & vbCr &
        "Import / Export Data [W.I.P.]" & vbCr &
        "Timing / SFC Programming [W.I.P.]" & vbCr &
        "Drag n Drop Style Programming [W.I.P.]" & vbCr & vbCr &
        "Sincerely," & vbCr &
        "-SolriZa42")
    End Sub
End Class
End Namespace
