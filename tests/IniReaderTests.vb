Imports Gold_TimeOff.workIni

Public Class IniReaderTests
    Implements IDisposable

    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), "ini-" & Guid.NewGuid().ToString("N") & ".ini")

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub MissingFileGivesDefaultsAndOneEmptySectionName()
        Dim ini As New IniReader(file)
        Assert.Null(ini.ReadString("Úloha", "Akce", Nothing))
        Assert.Equal(150, ini.ReadInteger("General", "LocX", 150))
        Assert.True(ini.ReadBoolean("General", "OnTask", True))
        Assert.Equal({""}, ini.GetSectionNames())
    End Sub

    <Fact>
    Public Sub ValuesRoundTripWithCzechNamesAndAnyCase()
        Dim ini As New IniReader(file)
        ini.Write("General", "Opac", 80)
        ini.Write("General", "OnTop", True)
        ini.Write("Večerní", "Podmínka", "Datum a čas")
        ini.Write("Večerní", "Upř1", "C:\hudba\píseň.mp3")
        ini.Write("general", "opac", 65)
        Assert.Equal(65, ini.ReadInteger("General", "Opac", 100))
        Assert.True(ini.ReadBoolean("GENERAL", "OnTop", False))
        Assert.Equal("Datum a čas", ini.ReadString("večerní", "podmínka", Nothing))
        Assert.Equal("C:\hudba\píseň.mp3", New IniReader(file).ReadString("Večerní", "Upř1", ""))
        Assert.Equal(100, ini.ReadInteger("Večerní", "Podmínka", 100))
    End Sub

    <Fact>
    Public Sub SectionNamesInFileOrderAndDeleteRemovesOnlyThatSection()
        Dim ini As New IniReader(file)
        ini.Write("B", "Akce", "Vypnout")
        ini.Write("A", "Akce", "Restart")
        ini.Write("C", "Akce", "Hudba")
        ini.Write("B", "Čas", "12:00:00")
        Assert.Equal({"B", "A", "C"}, ini.GetSectionNames())
        ini.DeleteSection("a")
        Assert.Equal({"B", "C"}, ini.GetSectionNames())
        Assert.Equal("12:00:00", ini.ReadString("B", "Čas", Nothing))
        Assert.Equal("KO", ini.ReadString("A", "Akce", "KO"))
        ini.DeleteSection("B") : ini.DeleteSection("C")
        Assert.Equal({""}, ini.GetSectionNames())
    End Sub

End Class
