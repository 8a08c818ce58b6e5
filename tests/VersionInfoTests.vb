''' <summary>
''' Loads the library, reads its VersionInfo.AssemblyVersion constant by reflection, and checks that
''' the assembly version and file version both equal it.
''' </summary>
Public Class VersionInfoTests

    <Fact>
    Public Sub AssemblyAndFileVersionComeFromVersionInfo()
        Dim library = Assembly.Load("AssemblyBonusToolsResInventorBui")
        ' GetRawConstantValue reads the Const's literal value straight from metadata.
        Dim expected = CStr(library.GetType("AssemblyBonusToolsRes.InventorBuilder.VersionInfo").GetField("AssemblyVersion").GetRawConstantValue())

        Assert.Equal(New Version(expected), library.GetName().Version)
        ' The file version comes from the compiled file's version resource.
        Assert.Equal(expected, FileVersionInfo.GetVersionInfo(library.Location).FileVersion)
    End Sub

End Class
