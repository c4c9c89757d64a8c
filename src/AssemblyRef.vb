''' <summary>
''' Collects compile-time string constants for assembly identities, the resource base name and
''' product text.
''' </summary>
Friend Class AssemblyRef

    Public Const BaseResourceName As String = "Infragistics.Win.UltraWinGrid.strings"

    ''' <summary>
    ''' Private shared start of the names below, so changing it renames all of them.
    ''' </summary>
    Private Const AssemblyPrefix As String = "Pelvalio"

    ''' <summary>
    ''' Full assembly display name; version, culture and key token must all match the referenced
    ''' assembly.
    ''' </summary>
    Public Const Design As String = AssemblyPrefix + ".Win.UltraWinGrid.v6.3.Design, Version=6.3.20063.1072, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb"

    Public Const FormulaBuilderDesign As String = AssemblyPrefix + ".Win.UltraWinCalcManager.v6.3.FormulaBuilder, Version=6.3.20063.1072, Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb"


    Friend Const BinderAssemblyName As String = AssemblyPrefix + ".Win.UltraWinGrid.v6.3"
    Friend Const AssemblyName As String = AssemblyPrefix + ".Win.UltraWinGrid.v6.3"
    Friend Const AssemblyProduct As String = AssemblyPrefix + ".Win.UltraWinGrid"
    Friend Const AssemblyDescriptionBase As String = "Infragistics UltraGrid control class library"

#If DEBUG Then
    Friend Const Configuration As String = "Debug"
    ''' <summary>
    ''' With DEBUG defined the title gains a build suffix; release builds add nothing.
    ''' </summary>
    Friend Const ProductTitleSuffix As String = " - " & Configuration & " Build"
#Else
    Friend Const Configuration As String = "Release"
    Friend Const ProductTitleSuffix As String = ""
#End If

End Class
