''' <summary>
''' Prints the settings object's runtime type name and the pixel sizes of three bitmap resources, so
''' each is loaded at startup.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("Settings: " & Global.My.Settings.GetType().FullName)
        Console.WriteLine("USRPbackround: " & Global.My.Resources.USRPbackround.Size.ToString())
        Console.WriteLine("USbutton01: " & Global.My.Resources.USbutton01.Size.ToString())
        Console.WriteLine("USbutton01x: " & Global.My.Resources.USbutton01x.Size.ToString())
    End Sub
End Module
