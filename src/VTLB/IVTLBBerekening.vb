' Declares the IUnknown-based COM interface for the calculation: the caller initialises an input
' record, adds child records, then runs or displays the calculation into an output record.
Imports System.Runtime.InteropServices



Namespace VTLB
  <ComImport()>
  <Guid("73292E3F-ED6C-4657-83DB-F86C5CA73D19")>
  <InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
  <System.Runtime.InteropServices.TypeIdentifier()>
  Public Interface IVTLBBerekening
    Sub MaakVTLBBerekening(
      <[In]()
      > Invoer As TInvoerRecord,
      <Out()
      > ByRef Uitvoer As TUitvoerRecord
    )
    Sub InitialiseerInvoer(
      <Out()
      > ByRef Invoer As TInvoerRecord
    )
    Sub KindAdd(
      <[In]()
      > KindRecord As TKindRecord
    )
    ''' <summary>
    ''' PreserveSig makes KindCount hand back its integer directly rather than an HRESULT that
    ''' interop would turn into an exception.
    ''' </summary>
    <PreserveSig()>
    Function KindCount() As Integer
    Sub GeefParameterWaarde(
      <[In]()
      > iDatumBerekening As Integer,
      <[In]()
      > iParameternummer As Integer,
      <Out()
      > ByRef dWaarde As Double
    )
    Sub ToonVTLBBerekening(
      <[In]()
      > Invoer As TInvoerRecord,
      <Out()
      > ByRef Uitvoer As TUitvoerRecord,
      <[In]()
      > ExtraInfo As TVTLBExtra
    )
  End Interface
End Namespace
