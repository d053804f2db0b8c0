#Region "Imports"

Imports System.Security
Imports System.Runtime.CompilerServices
Imports System.Reflection

#End Region ' Imports

#Region "AssemblyRef class"

Friend Class AssemblyRef

    ''' <summary>
    ''' Not built from AssemblyPrefix, so changing the prefix leaves the resource lookup name
    ''' unchanged.
    ''' </summary>
    Public Const BaseResourceName As String = "Infragistics.Win.UltraWinGrid.strings"

#Region "Assembly prefix constant"

    ' We have a framework build so we need to prefix the assembly name with
    ' the appropriate framework project so postbuild will build the correct
    ' assembly names.
    '
    Private Const AssemblyPrefix As String = "Pelvalio"

#End Region ' Assembly prefix constant

#Region "Constants related to assembly names"

    ''' <summary>
    ''' Constants are compiled into every user, so a change here needs those users rebuilt. Binder
    ''' and assembly names currently match.
    ''' </summary>
    Friend Const BinderAssemblyName As String = AssemblyPrefix + ".Win.UltraWinGrid.v6.2"
    Friend Const AssemblyName As String = AssemblyPrefix + ".Win.UltraWinGrid.v6.2"
    Friend Const AssemblyProduct As String = AssemblyPrefix + ".Win.UltraWinGrid"
    Friend Const AssemblyDescriptionBase As String = "Infragistics UltraGrid control class library"
    Friend Const Configuration As String = "Release"
    Friend Const ProductTitleSuffix As String = ""

    ' Constants related to the Design assembly
    '
    Public Const Design As String = AssemblyPrefix & ".Win.UltraWinGrid.v6.2.Design" + _
        ", Version=6.2.20062.34" + _
        ", Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb"

    ''' <summary>
    ''' A full identity like this loads only if name, version, culture and key token all match the
    ''' built assembly exactly.
    ''' </summary>
    Public Const FormulaBuilderDesign As String = AssemblyPrefix & ".Win.UltraWinCalcManager.v6.2.FormulaBuilder" + _
        ", Version=6.2.20062.34" + _
        ", Culture=neutral, PublicKeyToken=7dd5c3163f2cd0cb"

#End Region ' Constants related to assembly names

End Class ' AssemblyRef

#End Region ' AssemblyRef class
