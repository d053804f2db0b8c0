''' <summary>
''' Parses the design identity strings with AssemblyName, checking each for one fixed version,
''' culture and public key token, and checks that Design's simple name is AssemblyName plus
''' ".Design".
''' </summary>
Public Class AssemblyRefTests

    <Theory>
    <InlineData(AssemblyRef.Design)>
    <InlineData(AssemblyRef.FormulaBuilderDesign)>
    Public Sub DesignIdentitiesAreFull(identity As String)
        ' Parsing the identity here means a malformed string fails before any assertion runs.
        Dim name As New AssemblyName(identity)
        Assert.Equal(New Version(6, 2, 20062, 34), name.Version)
        Assert.Equal("", name.CultureName)
        Assert.Equal("7DD5C3163F2CD0CB", Convert.ToHexString(name.GetPublicKeyToken()))
    End Sub

    <Fact>
    Public Sub DesignNamesTheDesignAssemblyOfAssemblyName()
        Assert.Equal(AssemblyRef.AssemblyName & ".Design", New AssemblyName(AssemblyRef.Design).Name)
    End Sub

End Class
