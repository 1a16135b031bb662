''' <summary>
''' Verifies the built assembly's version equals VersionInfo.AssemblyVersion, and that its major
''' part equals ProductVersionNumberMajor.
''' </summary>
Public Class VersionInfoTests

    <Fact>
    Public Sub AssemblyCarriesVersionInfoAssemblyVersion()
        ' Parsing the string fails the test if it isn't a valid version.
        Dim expected As New Version(VersionInfo.AssemblyVersion)
        Assert.Equal(expected, GetType(VersionInfo).Assembly.GetName().Version)
        ' CInt gives both sides the Integer type that Version.Major returns.
        Assert.Equal(CInt(VersionInfo.ProductVersionNumberMajor), expected.Major)
    End Sub

End Class
