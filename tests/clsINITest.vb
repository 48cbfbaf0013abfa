''' <summary>
''' Exercises clsINI on files in a fresh temp folder. INI_LEGGI falls back to the default when the
''' file, section or key is missing. INI_SCRIVI creates missing folders, replaces a key where it
''' stands and adds a new key at the end of its section.
''' </summary>
Public Class clsINITest

    <Fact>
    Public Sub LeggeIlPredefinitoSeMancanoFileSezioneOChiave()
        Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString(), "a.ini")
        Assert.Equal("def", clsINI.INI_LEGGI(f, "S", "K", "def"))
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(f))
        IO.File.WriteAllLines(f, {"[ALTRA]", "K=1"})
        Assert.Equal("def", clsINI.INI_LEGGI(f, "S", "K", "def"))
        ' K exists only under [T], so a lookup in [S] must not match it.
        IO.File.WriteAllLines(f, {"[S]", "J=1", "[T]", "K=2"})
        Assert.Equal("def", clsINI.INI_LEGGI(f, "S", "K", "def"))
        Assert.Equal("2", clsINI.INI_LEGGI(f, "T", "K", "def"))
    End Sub

    <Fact>
    Public Sub ScriveCreandoLaCartellaESostituisceTenendoLeAltreRighe()
        Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString(), "b", "c.ini")
        clsINI.INI_SCRIVI(f, "S", "K", 1.5D)
        clsINI.INI_SCRIVI(f, "T", "X", 7)
        clsINI.INI_SCRIVI(f, "S", "J", "due")
        clsINI.INI_SCRIVI(f, "S", "K", "uno")
        Assert.Equal({"[S]", "K=uno", "J=due", "[T]", "X=7"}, IO.File.ReadAllLines(f))
        Assert.Equal("uno", clsINI.INI_LEGGI(f, "S", "K", ""))
    End Sub

End Class
