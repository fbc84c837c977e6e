Imports EasyZ204

''' <summary>
''' Checks INI_LEGGI and INI_SCRIVI against files in a random temp folder. xUnit builds a new
''' instance for each test, so each test gets its own folder.
''' </summary>
Public Class clsINITest

    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    <Fact>
    Public Sub MissingFileSectionOrKeyGivesTheDefault()
        Dim f As String = Path.Combine(dir, "a.ini")
        ' This read happens before the folder exists, so a missing file must give the default.
        Assert.Equal("d", INI_LEGGI(f, "GENERAL", "LANGUAGE", "d"))
        Directory.CreateDirectory(dir)
        IO.File.WriteAllLines(f, {"[OTHER]", "LANGUAGE=it", "[GENERAL]", "WORKING DIR=/x"})
        Assert.Equal("d", INI_LEGGI(f, "MISSING", "LANGUAGE", "d"))
        ' LANGUAGE exists only under OTHER, so it must not be found under GENERAL.
        Assert.Equal("d", INI_LEGGI(f, "GENERAL", "LANGUAGE", "d"))
        Assert.Equal("/x", INI_LEGGI(f, "GENERAL", "WORKING DIR", "d"))
    End Sub

    <Fact>
    Public Sub WritingCreatesTheFileAndReplacesAKeyKeepingTheOthers()
        Dim f As String = Path.Combine(dir, "sub", "a.ini")
        INI_SCRIVI(f, "GENERAL", "LANGUAGE", "en")
        INI_SCRIVI(f, "CONFIGURATION", "INPUT TYPE", "0 - 150,0")
        INI_SCRIVI(f, "GENERAL", "WORKING DIR", "/home")
        ' Rewriting a key must replace its line in place, while the new section is appended after
        ' the first one, as the full file check shows.
        INI_SCRIVI(f, "GENERAL", "LANGUAGE", "it")
        Assert.Equal("it", INI_LEGGI(f, "GENERAL", "LANGUAGE", ""))
        Assert.Equal("/home", INI_LEGGI(f, "GENERAL", "WORKING DIR", ""))
        Assert.Equal("0 - 150,0", INI_LEGGI(f, "CONFIGURATION", "INPUT TYPE", ""))
        Assert.Equal({"[GENERAL]", "LANGUAGE=it", "WORKING DIR=/home", "[CONFIGURATION]", "INPUT TYPE=0 - 150,0"}, IO.File.ReadAllLines(f))
    End Sub

End Class
