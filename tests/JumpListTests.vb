Imports Microsoft.WindowsAPICodePack.Taskbar

Public Class JumpListTests

    Private Shared Function Shown() As String()
        Return JumpList.RefreshedCategories.SelectMany(Function(c) c.Links.Select(Function(l) c.Name & ": " & l.Title & " " & l.Arguments)).ToArray()
    End Function

    <Fact>
    Public Sub TasksCategoryHasItsThreeLinksAndTheFavouriteNoteOnlyWhenItsFileExists()
        Dim note As String = Path.GetTempFileName()
        Try
            Dim form As Form1 = NewForm("[JumpList]" & vbCrLf & "Item1Name=Nákup" & vbCrLf & "Item1Path=" & note & ".gone" & vbCrLf)
            form.zápsiJumplistu()
            Assert.Equal({"Úkoly: Aktivovat program actme", "Úkoly: Zálohování poznámek backup", "Úkoly: Manažer poznámek manager",
                          "Online: Navštívit web programu "}, Shown())
            Dim exe As String = GetType(Form1).Assembly.Location
            Assert.All(JumpList.RefreshedCategories(0).Links, Sub(l) Assert.Equal(exe, l.Path))

            form.ini.Write("JumpList", "Item1Path", note)
            form.zápsiJumplistu()
            Assert.Equal("Nejoblíbenější poznámka: Nákup """ & note & """", Shown()(0))
            Assert.Equal(5, Shown().Length)
            form.Dispose()
        Finally
            File.Delete(note)
        End Try
    End Sub

End Class
