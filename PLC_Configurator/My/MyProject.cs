namespace ArduinoPLCConfiguator.My
{
    // The part of Visual Basic's My namespace that the window calls: the file system and the clipboard.
    internal static class MyProject
    {
        internal static readonly Microsoft.VisualBasic.Devices.Computer Computer = new Microsoft.VisualBasic.Devices.Computer();
    }
}
