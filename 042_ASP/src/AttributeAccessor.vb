Imports System.Runtime.CompilerServices

''' <summary>The decompiled builders in ASP/Default.popoutmenus.aspx.vb call SetAttribute on the control itself, where the
''' generated code goes through IAttributeAccessor: this hands the call on to that interface.</summary>
Public Module AttributeAccessor
    <Extension()>
    Public Sub SetAttribute(ByVal control As System.Web.UI.Control, ByVal name As String, ByVal value As String)
        CType(control, System.Web.UI.IAttributeAccessor).SetAttribute(name, value)
    End Sub
End Module
