namespace Swift_Select_Tag_Generator.My;

/// <summary>The C# side of Visual Basic's My: the one computer that Form2 saves its file through.</summary>
internal static class MyProject
{
    internal static Microsoft.VisualBasic.Devices.Computer Computer { get; } = new Microsoft.VisualBasic.Devices.Computer();
}
