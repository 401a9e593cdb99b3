' Interop record pairing sch and par fields for name, insolvency number, integer date and
' explanation, plus shared validity, XML and source fields.
Imports System.Runtime.InteropServices
Namespace VTLB
''' <summary>
''' Field order, field types and Pack:=4 fix the unmanaged layout, so reordering or retyping any
''' field shifts every later offset for code across the interop boundary.
''' </summary>
<StructLayout(LayoutKind.Sequential, Pack:=4), _
Guid("829B51A1-D8E7-4563-A504-61FB7BB5F5EC"), _
TypeIdentifierAttribute("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TVTLBExtra")> _
Public Structure TVTLBExtra
    ''' <summary>
    ''' Each string field is marshalled as a BSTR pointer, not as inline characters.
    ''' </summary>
    <MarshalAs(UnmanagedType.BStr)> Public xslNaam As String
    <MarshalAs(UnmanagedType.BStr)> Public schNaam As String     'Naam
    <MarshalAs(UnmanagedType.BStr)> Public schInsolventieNr As String
    Public schDatumToepWsnp As Integer
    <MarshalAs(UnmanagedType.BStr)> Public schToelichting As String
    <MarshalAs(UnmanagedType.BStr)> Public parNaam As String
    <MarshalAs(UnmanagedType.BStr)> Public parInsolventieNr As String
    Public parDatumToepWsnp As Integer
    <MarshalAs(UnmanagedType.BStr)> Public parToelichting As String
    Public berGeldigVan As Integer
    Public berGeldigTem As Integer
    <MarshalAs(UnmanagedType.BStr)> Public xmlNaam As String
    Public xmlTonen As TJaNee
    <MarshalAs(UnmanagedType.BStr)> Public srcVersie As String
    <MarshalAs(UnmanagedType.BStr)> Public srcRelease As String
End Structure
End Namespace
