''' <summary>
''' Checks a newly shown Form1: it has six tab captions in order, and Arduino_Code already holds the
''' whole sample sketch without any click. The sketch starts with Logix_Top, ends with Logix_Bottom,
''' and holds the pin table, the loop header and the four sample rules in alias form.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ShownFormPutsTheWholeSampleSketchOnArduinoCode()
        Using form As New Form1()
            form.Show()
            Assert.Equal({"Arduino Pin Config", "Tag Config", "Tag Aliasing", "Logix Config", "Arduino Code Output", "Arduino_Advanced"},
                         form.Tab_Configurator.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
            Dim code As String = form.Arduino_Code.Text
            Assert.StartsWith(form.Logix_Top.Text, code)
            Assert.Contains("byte Input_Analog_Pins[Input_MAX] = {A15, A14", code)
            Assert.Contains("void loop() {", code)
            ' The sample latch rule uses the if form ending "= true;", with Start_PB and Stop_PB
            ' written as Input_Analog[0] and Input_Analog[1].
            Assert.Contains("if ( Input_Analog[1] && Input_Analog[0] ) Memory_bool[0] = true;", code)
            Assert.Contains("if ( !Input_Analog[1] ) Memory_bool[0] = false;", code)
            Assert.Contains("Output_Digital[0] = Memory_bool[0];", code)
            Assert.Contains("Output_Digital[1] = !Memory_bool[0];", code)
            Assert.EndsWith(form.Logix_Bottom.Text, code)
        End Using
    End Sub
End Class
