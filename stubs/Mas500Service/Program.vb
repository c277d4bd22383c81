' Starts the stand-in for the MAS 500 service (see Mas500Service.vb) at the address in App.config.
Imports System.Configuration
Imports System.IO

Module Program
    Sub Main()
        Dim address As New Uri(ConfigurationManager.AppSettings("Mas500ServiceAddress"))
        Dim dataFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mas500Data.xml")
        Dim host = Mas500Service.Open(address, dataFile)
        Console.WriteLine("MAS 500 service stand-in listening at {0}; press Enter to stop.", address)
        Console.ReadLine()
        host.Close()
    End Sub
End Module
