Imports System.Reflection
Imports Xunit

Public Class Tests
    <Fact> Sub HelperNamesCarryVersionAndToken()
        For Each s In {AssemblyRef.Design, AssemblyRef.FormulaBuilderDesign}
            Dim n As New AssemblyName(s)
            Assert.Equal(New Version(6, 3, 20063, 1072), n.Version)
            Assert.Equal("7dd5c3163f2cd0cb", Convert.ToHexStringLower(n.GetPublicKeyToken()))
        Next
    End Sub
End Class
