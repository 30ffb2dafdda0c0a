' Stand-in for the hardware-info tool that auto-configuration runs as "gpuz.exe -dump <file>".
' There is no videocard to read here: the card comes from the environment variable GPUZ_CARD,
' "core,memory,shader,shadermodel" (for example 650,950,1450,3.0). Without it no card is found,
' so no dump is written and the exit code is 1.
Module Gpuz
    Function Main(ByVal Args() As String) As Integer
        If Args.Length < 2 OrElse Args(0).ToLower <> "-dump" Then
            Console.Error.WriteLine("Usage: gpuz.exe -dump <file>")
            Return 1
        End If

        ' The dump is written in the tool's own folder, where the configurator looks for it. The
        ' configurator names this program with a "\" before its file name, which is read as a
        ' separator here too.
        Dim Folder As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly.Location.Replace("\"c, Path.DirectorySeparatorChar))
        Dim DumpFile As String = Path.Combine(Folder, Path.GetFileName(Args(1)))
        If File.Exists(DumpFile) Then File.Delete(DumpFile)

        Dim Card() As String = (If(Environment.GetEnvironmentVariable("GPUZ_CARD"), "")).Split(","c)
        If Card.Length <> 4 Then
            Console.Error.WriteLine("No videocard found (set GPUZ_CARD=core,memory,shader,shadermodel).")
            Return 1
        End If

        Dim Dump As New Xml.XmlDocument
        Dim CardNode As Xml.XmlNode = Dump.AppendChild(Dump.CreateElement("gpuz_dump")).AppendChild(Dump.CreateElement("card"))
        Dim Names() As String = {"clockgpu", "clockmem", "clockshader", "shadermodel"}
        For i As Integer = 0 To 3
            CardNode.AppendChild(Dump.CreateElement(Names(i))).InnerText = Card(i).Trim
        Next
        Dump.Save(DumpFile)

        Return 0
    End Function
End Module
