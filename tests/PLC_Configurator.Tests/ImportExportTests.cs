/*
 * Tests the export and import menu items on one shared project. The constructor fills a fresh
 * window with its own pins, tags, aliases and rules, and builds the sketch. Each test then exports
 * a part through a file dialog that WindowDriver answers. It empties the window with New and
 * imports the file again. It compares text snapshots taken before and after. Because xUnit creates
 * a new instance for each test, every test gets its own window and temporary folder, and Dispose
 * removes both.
 */
using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using ArduinoPLCConfiguator;
using Xunit;
using static WindowDriver;

public class ImportExportTests : IDisposable
{
    /// <summary>
    /// Random name under the temp path, so tests never share or collide on files; Dispose deletes
    /// it with everything inside.
    /// </summary>
    readonly string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
    readonly PLC_Configurator window = new PLC_Configurator();

    /// <summary>A project of its own: other pins, and more than one tag, alias and rule of each kind.</summary>
    public ImportExportTests()
    {
        Directory.CreateDirectory(folder);
        window.Show();
        window.Analog_Input_Pins.Text = "A0 A1 A2";
        window.Digital_Input_Pins.Text = "22 23";
        window.Digital_Output_Pins.Text = "2 3 4 5";
        window.Analog_Output_Pins.Text = "44 45";
        window.Tab_Configurator.SelectedTab = window.Tab_IO_Config;
        // Button3, Button7 and Button6 add the text in IOName as an input, memory and output tag,
        // so this adds one tag of each kind next to the default ones.
        foreach (var (name, button) in new[] { ("Level_Hi", window.Button3), ("Bit_Fill", window.Button7), ("Pump", window.Button6) })
        {
            window.IOName.Text = name;
            button.PerformClick();
        }
        // Aliases and rules are added straight to the lists, without the alias and ladder buttons,
        // so the round trips depend only on import and export.
        window.Input_Aliased.Items.Add("Level_Hi = Input_Analog[2]");
        window.Memory_Aliased.Items.Add("Bit_Fill = Memory_bool[1]");
        window.Output_Aliased.Items.Add("Pump = Output_Digital[2]");
        window.Logix_ListBox.Items.Add("if ( Level_Hi ) Bit_Fill = false");
        window.Logix_ListBox.Items.Add("Pump = Bit_Fill AND NOT Level_Hi");
        window.Tab_Configurator.SelectedTab = window.Tab_Logix_Configuration;
        // Builds the sketch now, so that Project() snapshots generated code that already reflects
        // these rules.
        window.Button9.PerformClick();
    }

    public void Dispose()
    {
        window.Dispose();
        Directory.Delete(folder, true);
    }

    /// <summary>
    /// Each snapshot joins its texts with separators, so any added, lost or reordered entry changes
    /// the string.
    /// </summary>
    string Pins() => string.Join("|", window.Analog_Input_Pins.Text, window.Digital_Input_Pins.Text, window.Digital_Output_Pins.Text, window.Analog_Output_Pins.Text, window.Logix_Mid_Top.Text);
    string Tags() => string.Join("|", new[] { window.Input_Names, window.Memory_Names, window.Output_Names, window.Input_Name_Aliase, window.Memory_Name_Aliase, window.Output_Name_Aliase }.Select(list => string.Join(",", Texts(list.Items))));
    string Aliases() => string.Join("|", new[] { window.Input_Aliased, window.Memory_Aliased, window.Output_Aliased }.Select(list => string.Join(",", Texts(list.Items))));
    string Rules() => string.Join("|", Texts(window.Logix_ListBox.Items));
    string Project() => string.Join("#", Pins(), Tags(), Aliases(), Rules(), window.Logix_Mid_Bottom.Text, window.Arduino_Code.Text);

    /// <summary>
    /// The sequence is: snapshot, export, check that the file exists, clear with New, check that
    /// the snapshot changed, import, and compare. The middle check keeps a do-nothing import from
    /// passing.
    /// </summary>
    void RoundTrip(ToolStripItem export, ToolStripItem import, string kind, string file, Func<string> part)
    {
        string before = part();
        string path = Path.Combine(folder, file);
        ClickAndAnswerFileDialog(export, "Save a " + kind + " File", path);
        Assert.True(File.Exists(path));
        window.NewToolStripMenuItem1.PerformClick();
        Assert.NotEqual(before, part());
        ClickAndAnswerFileDialog(import, "Open a " + kind + " File", path);
        Assert.Equal(before, part());
    }

    [Fact]
    public void PinsRoundTrip() => RoundTrip(window.PinsBoardToolStripMenuItem1, window.PinsBoardToolStripMenuItem, "Board", "pins.BRD", Pins);

    [Fact]
    public void TagsRoundTrip() => RoundTrip(window.TagsToolStripMenuItem1, window.TagsToolStripMenuItem, "Tag", "tags.TAG", Tags);

    [Fact]
    public void AliasesRoundTrip() => RoundTrip(window.AliasingToolStripMenuItem1, window.AliasingToolStripMenuItem, "Alias", "aliases.ALS", Aliases);

    [Fact]
    public void LogixRoundTrip() => RoundTrip(window.LogixToolStripMenuItem1, window.LogixToolStripMenuItem, "Logix", "rules.LGX", Rules);

    [Fact]
    public void ProjectRoundTripAfterExportingTwiceToTheSameFile()
    {
        string path = Path.Combine(folder, "plant.PRJ");
        ClickAndAnswerFileDialog(window.ExportToolStripMenuItem, "Save a Project File", path);
        // The file already exists from the first export, so this export must get past the replace
        // prompt, which WindowDriver answers with OK.
        RoundTrip(window.ExportToolStripMenuItem, window.ImportToolStripMenuItem, "Project", "plant.PRJ", Project);
        // After import, the sketch is rebuilt through the aliases: Pump becomes Output_Digital[2],
        // Bit_Fill becomes Memory_bool[1], Level_Hi becomes Input_Analog[2], AND becomes && and
        // NOT becomes !.
        Assert.Contains("  Output_Digital[2] = Memory_bool[1] && !Input_Analog[2];", window.Arduino_Code.Text);

        var lines = File.ReadAllLines(path);
        // The file starts with the four pin lines, then the first section header.
        Assert.Equal(new[] { "A0 A1 A2", "22 23", "2 3 4 5", "44 45", "Input Tags" }, lines.Take(5));
        var sections = new[] { "Input Tags", "Memory Tags", "Output Tags", "Input Alias", "Memory Alias", "Output Alias", "Ladder Logix" };
        // Each header appears exactly once and in this order, so the second export replaced the
        // file rather than appending to it.
        Assert.Equal(sections, lines.Where(sections.Contains));
        // The Input Alias section holds the two default aliases, then the added one, followed
        // directly by the next header.
        Assert.Equal(new[] { "Start_PB = Input_Analog[0]", "Stop_PB = Input_Analog[1]", "Level_Hi = Input_Analog[2]", "Memory Alias" },
                     lines.SkipWhile(line => line != "Input Alias").Skip(1).Take(4));
        // The file ends with the last rule and has no trailing section.
        Assert.Equal("Pump = Bit_Fill AND NOT Level_Hi", lines.Last());
    }

    [Fact]
    public void CancellingADialogChangesNothing()
    {
        // A null path makes WindowDriver press Cancel. The test then expects no file to be written
        // and the snapshot to stay the same after an import dialog is cancelled.
        string before = Project();
        ClickAndAnswerFileDialog(window.ExportToolStripMenuItem, "Save a Project File", null);
        Assert.Empty(Directory.GetFiles(folder));
        ClickAndAnswerFileDialog(window.TagsToolStripMenuItem, "Open a Tag File", null);
        ClickAndAnswerFileDialog(window.ImportToolStripMenuItem, "Open a Project File", null);
        Assert.Equal(before, Project());
    }
}
