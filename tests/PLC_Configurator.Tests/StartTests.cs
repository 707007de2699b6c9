/*
 * Checks the start state. Once shown, the window has five tabs and four menus, and Arduino_Code
 * holds a sketch assembled from Logix_Top, the pin declarations, Logix_Mid_Mid, the four default
 * rules resolved to array slots, and Logix_Bottom.
 */
using System.Linq;
using System.Windows.Forms;
using ArduinoPLCConfiguator;
using Xunit;

public class StartTests
{
    [Fact]
    public void ShownWindowPutsASketchBuiltFromThePinBoxesOnArduinoCode()
    {
        using (var window = new PLC_Configurator())
        {
            window.Show();
            Assert.Equal(new[] { "Pin Config", "Tag Config", "Tag Aliasing", "Programming / Logix", "Generated Code" },
                         window.Tab_Configurator.TabPages.Cast<TabPage>().Select(page => page.Text));
            Assert.Equal(new[] { "File", "View", "About", "Exit" }, window.MenuStrip.Items.Cast<ToolStripItem>().Select(item => item.Text));
            string code = window.Arduino_Code.Text;
            Assert.StartsWith(window.Logix_Top.Text, code);
            Assert.Contains("const int Input_MAX = 16;", code);
            // The default analog input box lists sixteen pins from A15 down to A0, and the array
            // keeps that order.
            Assert.Contains("byte Input_Analog_Pins[Input_MAX] = {A15, A14, A13, A12, A11, A10, A9, A8, A7, A6, A5, A4, A3, A2, A1, A0};", code);
            Assert.Contains("int Output_Digital_Pins[Output_MAX] = {2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13};", code);
            Assert.Contains(window.Logix_Mid_Mid.Text, code);
            Assert.Contains("  if ( Input_Analog[1] && Input_Analog[0] ) Memory_bool[0] = true;\r\n" +
                            "  if ( !Input_Analog[1] ) Memory_bool[0] = false;\r\n" +
                            "  Output_Digital[0] = Memory_bool[0];\r\n" +
                            "  Output_Digital[1] = !Memory_bool[0];\r\n", code);
            Assert.EndsWith(window.Logix_Bottom.Text, code);
        }
    }
}
