Imports System.IO

''' <summary>
''' The rules the grid setting files rest on.
''' </summary>
Public Class IniFileTests

    <Fact>
    Public Sub SavedValuesComeBackAndMissingOnesGiveTheDefault()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ini")
        Dim settings As New IniFile(path)
        ' Building an IniFile writes nothing, and a read on the missing file gives the default.
        Assert.False(File.Exists(path))
        Assert.Equal(1, settings.GetInteger("Row3", "Port", 1))

        settings.WriteString("Row3", "Enable", "1")
        settings.WriteString("Row3", "Port", "7")
        settings.WriteString("Row4", "Enable", "0")
        ' Writing Row3's Port a second time replaces the first value: only one Port= line stays in
        ' the file, and it reads back as 9.
        settings.WriteString("Row3", "Port", "9")

        Assert.True(settings.GetBoolean("Row3", "Enable", False))
        Assert.Equal(9, settings.GetInteger("Row3", "Port", 1))
        Assert.False(settings.GetBoolean("Row4", "Enable", True))
        ' Row4 has no Port key, so the default comes back; Row5 has no section at all.
        Assert.Equal(1, settings.GetInteger("Row4", "Port", 1))
        Assert.True(settings.GetBoolean("Row5", "Enable", True))
        Assert.Single(File.ReadAllLines(path).Where(Function(line) line.StartsWith("Port=")))
    End Sub
End Class
