Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Gives each test a fresh copy of the stand-ins' data folder and runs the program's start on it.
''' </summary>
Public Module TestData

    ''' <summary>Copies the data folder next to the tests into a new temp folder and points the stand-ins at it.</summary>
    Public Function FreshDataFolder() As String
        Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim target As String = Path.Combine(Path.GetTempPath(), "landerio-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(target)
        For Each f As String In Directory.GetFiles(source)
            File.Copy(f, Path.Combine(target, Path.GetFileName(f)))
        Next
        Environment.SetEnvironmentVariable("LANDERIO_DATA", target)
        Return target
    End Function

    ''' <summary>Signs in and loads the master files as the program's start does, without the main window.</summary>
    Public Function StartProgram() As String
        Dim folder As String = FreshDataFolder()
        Environment.SetEnvironmentVariable("LANDERIO_SERVER_TIMEOUT", "3")
        Assert.True(EntryPoint.StartUp())
        EntryPoint._mainForm = New frmMain()
        Return folder
    End Function

End Module
