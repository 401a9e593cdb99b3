Imports System.Runtime.InteropServices
Namespace VTLB
 '''<summary>
    ''' Deze structuur geeft informatie ter bepaling van wélke versie van de component geladen en/of welke berekeningsversies door deze component beheerd worden.
    '''</summary>
    <StructLayout(LayoutKind.Sequential, Pack:=4),
    Guid("95D31C8E-8A3D-4CFD-80C7-066F26FEEA0D"),
    TypeIdentifierAttribute("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TVersieRecord")>
    Public Structure TVersieRecord
        '''<summary>Geeft het Major versienummer van het productie plug in dat geladen is.
        ''' Dit betreft IEUDPLUG.*.*.* waarbij * 5. geeft.</summary>       
        Public berPlugInVersieMajor As Integer
        '''<summary>Geeft het Minor versienummer van het productie plug in dat geladen is.
        ''' Dit betreft IEUDPLUG.*.*.* waarbij * 2. geeft.</summary>  
        Public berPlugInVersieMinor As Integer
        '''<summary>Geeft het Release versienummer van het productie plug in dat geladen is.
        ''' Dit betreft IEUDPLUG.*.*.* waarbij * 0. geeft.</summary>  
        Public berPlugInVersieRelease As Integer

        '''<summary>Geeft aan wat de datum van inwerking treding is van de plug-in. Dit getal is een integer in de vorm van JJJJMMDD.</summary>
        Public berPlugInIngangsDatum As Integer

        '''<summary>Geeft aan welke de eerste berekeningsversie is die de plug-in in beheer heeft</summary>
        Public berEersteBerekeningsVersie As Integer
        '''<summary>Geeft aan welke de laatste berekeningsversie is die de Plug-in in beheer heeft.</summary>
        Public berLaatsteBerekeningsVersie As Integer
    End Structure
 End Namespace
