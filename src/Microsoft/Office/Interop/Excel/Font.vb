' Exposes a COM object's name property through IDispatch late binding, as an embedded interop type
' matched by its GUID.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel
    <ComImport()>
    <InterfaceType(ComInterfaceType.InterfaceIsIDispatch)>
    <Guid("0002084D-0000-0000-C000-000000000046")>
    <TypeIdentifier()>
    Public Interface Font

        ''' <summary>
        ''' Calls go through dispatch ID 110 and the value is marshalled as a VARIANT, so callers
        ''' get and set an Object.
        ''' </summary>
        <DispId(110)>
        Property Name() As <MarshalAs(UnmanagedType.Struct)> Object

    End Interface

End Namespace
