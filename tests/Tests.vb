Imports System.Reflection
Imports Xunit

Public Class Tests
    <Fact> Sub HelperNamesCarryVersionAndToken()
        ' Both names are parsed as full display names, so each must carry this exact version and
        ' public key token.
        For Each s In {AssemblyRef.Design, AssemblyRef.FormulaBuilderDesign}
            Dim n As New AssemblyName(s)
            Assert.Equal(New Version(6, 3, 20063, 1072), n.Version)
            Assert.Equal("7dd5c3163f2cd0cb", Convert.ToHexStringLower(n.GetPublicKeyToken()))
        Next
    End Sub

    <Fact> Sub BinderNameBindsType()
        ' Assert.Same passes only if the qualified name binds to the already loaded assembly
        ' defining AssemblyRef.
        Assert.Same(GetType(AssemblyRef), Type.GetType("AssemblyRef, " & AssemblyRef.BinderAssemblyName))
    End Sub

    <Fact> Sub BuildLabel()
        Dim a = GetType(AssemblyRef).Assembly
#If DEBUG Then
        Dim title = AssemblyRef.AssemblyProduct & " - Debug Build", config = "Debug"
#Else
        Dim title = AssemblyRef.AssemblyProduct, config = "Release"
#End If
        Assert.Equal(title, a.GetCustomAttribute(Of AssemblyTitleAttribute).Title)
        Assert.Equal(config, a.GetCustomAttribute(Of AssemblyConfigurationAttribute).Configuration)
    End Sub
End Class
