Imports System.Runtime.InteropServices


Namespace VTLB
  '  #region- Types gedefinieerd in VTLB_Gateway.pas -

  '''<summary>
  '''Aanduiding ja of nee.
  '''</summary>
  <Guid("26DD86ED-8707-4466-B534-6740D6FAD5E3")>
  <System.Runtime.InteropServices.TypeIdentifier("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TJaNee")>
  Public Enum TJaNee
    '''<summary>
    '''Ja
    '''</summary>
    jnJa = 1

    '''<summary>
    '''Nee
    '''</summary>
    jnNee = 0
  End Enum

  '''<summary>
  '''Soort onderwijs waar het kind is ingeschreven.
  '''</summary>
  <Guid("C1D5B3CA-D5F7-422B-B883-122757C0D043")>
  <System.Runtime.InteropServices.TypeIdentifier("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TSoortOnderwijs")>
  Public Enum TSoortOnderwijs
    '''<summary>
    '''Geen
    '''</summary>
    soGeen = 0

    '''<summary>
    '''VO-Onderbouw
    '''</summary>
    soVOOnderbouw = 1

    '''<summary>
    '''VO-Bovenbouw
    '''</summary>
    soVOBovenbouw = 2

    '''<summary>
    '''MBO
    '''</summary>
    soMBO = 3

    '''<summary>
    '''Overig
    '''</summary>
    soOverig = 4
  End Enum

  '''<summary>
  '''Gegevens uit de Tabel van Kinderen (TVK).
  '''</summary>
  <Guid("7799ACCD-1FE2-486E-82A1-002563295A96")>
  <StructLayout(LayoutKind.Sequential, Pack:=4)>
  <System.Runtime.InteropServices.TypeIdentifier("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TKindRecord")>
  Public Structure TKindRecord

    '''<summary>
    '''Index van het kind in de TVK.
    '''</summary>
    Public Index As Integer

    '''<summary>
    '''Geboortedatum van het kind.
    '''</summary>
    Public GeboorteDatum As Integer

    '''<summary>
    '''Soort onderwijs waar het kind is ingeschreven.
    '''</summary>
    Public SoortOnderwijs As TSoortOnderwijs
  End Structure

  '''<summary>
  '''Gegevens die nodig zijn voor de berekening van bedragen.
  ''' De resultaatbedragen worden bepaald op basis van deze gegevens, in combinatie met de gegevens in de tabel van kinderen (TVK).
  '''</summary>
  <Guid("C8ED642D-BFB4-479C-A06C-9FA56E0945C1")>
  <StructLayout(LayoutKind.Sequential, Pack:=4)>
  <System.Runtime.InteropServices.TypeIdentifier("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TInvoerRecord")>
  Public Structure TInvoerRecord
    '''<summary>
    '''Berekeningsversie. Bestaat uit maand en jaar.  Geldige waarden
    ''' zijn circa 20040701..20990101. De waarde 0 alsmede elke andere
    ''' foutieve waarde worden geïnterpreteerd als 20040701.
    '''</summary>
    Public berBerekeningsversie As Integer

    '''<summary>
    '''Datum berekening. Geldige waarden zijn circa 20040705..20990101.
    ''' De waarde 0 alsmede elke andere foutieve waarde worden
    ''' geïnterpreteerd als de huidige datum.
    '''</summary>
    Public berDatumBerekening As Integer

    '''<summary>
    '''Geboortedatum client. Geldige waarden zijn geboortedata tussen 17000101
    ''' en 20040701. De waarde 0 alsmede elke andere foutieve waarde
    ''' worden geïnterpreteerd als een totaal onbekende geboortedatum.
    '''</summary>
    Public schGeboortedatum As Integer

    '''<summary>
    '''Is de client opgenomen in een inrichting.
    '''</summary>
    Public schOpgenomenInInrichting As TJaNee

    '''<summary>
    '''Is er een partner aanwezig.
    '''</summary>
    Public schPartnerAanwezig As TJaNee

    '''<summary>
    '''Is er sprake van gemeenschap van goederen.
    '''</summary>
    Public schGemeenschapVanGoederen As TJaNee

    '''<summary>
    '''Wonen de ouders samen.
    '''</summary>
    Public schSamenInRegeling As TJaNee

    '''<summary>
    '''Werkt de client minimaal 18 uur per week.
    '''</summary>
    Public schWerkMinimaal18uur As TJaNee

    '''<summary>
    '''Geboortedatum van de partner. Geldige waarden zijn geboortedata tussen 17000101
    ''' en 20040701. De waarde 0 alsmede elke andere foutieve waarde
    ''' worden geïnterpreteerd als een totaal onbekende geboortedatum.
    '''</summary>
    Public parGeboortedatum As Integer

    '''<summary>
    '''Is de partner opgenomen in een inrichting.
    '''</summary>
    Public parOpgenomenInInrichting As TJaNee

    '''<summary>
    '''Is het inkomen van de partner bekend.
    '''</summary>
    Public parInkomenBekend As TJaNee

    '''<summary>
    '''Werkt de partner minimaal 18 uur per week.
    '''</summary>
    Public parWerkMinimaal18uur As TJaNee

    '''<summary>
    '''Inkomen uit werk van de schuldenaar.
    '''</summary>
    Public schInkWerk As Double

    '''<summary>
    '''Inkomen uit pensioen van de schuldenaar.
    '''</summary>
    Public schInkPensioen As Double

    '''<summary>
    '''Inkomen uit AOW van de schuldenaar.
    '''</summary>
    Public schInkAOW As Double

    '''<summary>
    '''Inkomen uit reiskostenvergoeding van de schuldenaar.
    '''</summary>
    Public schInkTegemoetReiskosten As Double

    '''<summary>
    '''Inkomen uit tegemoetkoming van het rijk in de kinderopvangtoeslag van de schuldenaar.
    '''</summary>
    Public schInkKinderopvangtoeslagRijk As Double

    '''<summary>
    '''Inkomen uit tegemoetkoming studiekosten van de schuldenaar.
    '''</summary>
    Public schInkTegemoetStudiekosten As Double

    '''<summary>
    '''Inkomen uit uitkering overige van de schuldenaar.
    '''</summary>
    Public schInkUitkeringOverige As Double

    '''<summary>
    '''Inkomen uit loonbestanddelen van de schuldenaar.
    '''</summary>
    Public schInkLoonbestanddelen As Double

    '''<summary>
    '''Inkomen uit heffingskorting van de schuldenaar.
    '''</summary>
    Public schInkHeffingskortingen As Double

    '''<summary>
    '''Inkomen uit belastingteruggave van de schuldenaar.
    '''</summary>
    Public schInkBelastingteruggaven As Double

    '''<summary>
    '''Inkomen uit huurtoeslag van de schuldenaar.
    '''</summary>
    Public schInkHuurtoeslag As Double

    '''<summary>
    '''Inkomen uit kinderopvangtoeslag van de schuldenaar.
    '''</summary>
    Public schInkKinderopvangtoeslag As Double

    '''<summary>
    '''Inkomen uit zorgtoeslag van de schuldenaar.
    '''</summary>
    Public schInkZorgtoeslag As Double

    '''<summary>
    '''Inkomen uit partneralimentatie van de schuldenaar.
    '''</summary>
    Public schInkPartnerAlimentatie As Double

    '''<summary>
    '''Inkomen uit kinderalimentatie van de schuldenaar.
    '''</summary>
    Public schInkKinderAlimentatie As Double

    '''<summary>
    '''Inkomen onderverhuur van de schuldenaar.
    '''</summary>
    Public schInkOnderverhuur As Double

    '''<summary>
    '''Overig netto inkomen van de schuldenaar.
    '''</summary>
    Public schInkNettoOverige As Double

    '''<summary>
    '''Inkomen uit werk van de partner.
    '''</summary>
    Public parInkWerk As Double

    '''<summary>
    '''Inkomen uit pensioen van de partner.
    '''</summary>
    Public parInkPensioen As Double

    '''<summary>
    '''Inkomen uit AOW van de partner.
    '''</summary>
    Public parInkAOW As Double

    '''<summary>
    '''Inkomen uit uitkering overige van de partner.
    '''</summary>
    Public parInkUitkeringOverige As Double

    '''<summary>
    '''Inkomen uit reiskostenvergoeding van de partner.
    '''</summary>
    Public parInkTegemoetReiskosten As Double

    '''<summary>
    '''Inkomen uit tegemoetkoming van het rijk in de kinderopvangtoeslag van de partner.
    '''</summary>
    Public parInkKinderopvangtoeslagRijk As Double

    '''<summary>
    '''Inkomen uit tegemoetkoming studiekosten van de partner.
    '''</summary>
    Public parInkTegemoetStudiekosten As Double

    '''<summary>
    '''Inkomen uit loonbestanddelen van de partner.
    '''</summary>
    Public parInkLoonbestanddelen As Double

    '''<summary>
    '''Inkomen uit heffingskorting van de partner.
    '''</summary>
    Public parInkHeffingskortingen As Double

    '''<summary>
    '''Inkomen uit belastingteruggave van de partner.
    '''</summary>
    Public parInkBelastingteruggaven As Double

    '''<summary>
    '''Inkomen uit huurtoeslag van de partner.
    '''</summary>
    Public parInkHuurtoeslag As Double

    '''<summary>
    '''Inkomen uit kinderopvangtoeslag van de partner.
    '''</summary>
    Public parInkKinderopvangtoeslag As Double

    '''<summary>
    '''Inkomen uit zorgtoeslag van de partner.
    '''</summary>
    Public parInkZorgtoeslag As Double

    '''<summary>
    '''Inkomen uit partneralimentatie van de partner.
    '''</summary>
    Public parInkPartnerAlimentatie As Double

    '''<summary>
    '''Inkomen uit kinderalimentatie van de partner.
    '''</summary>
    Public parInkKinderAlimentatie As Double

    '''<summary>
    '''Inkomen onderverhuur van de partner.
    '''</summary>
    Public parInkOnderverhuur As Double

    '''<summary>
    '''Overig netto inkomen van de partner.
    '''</summary>
    Public parInkNettoOverige As Double

    '''<summary>
    '''Uitgave voor de noodzakelijke kosten van woning- en meubelinrichting voor de schuldenaar.
    '''</summary>
    Public schUitgKosteninrichting As Double

    '''<summary>
    '''Geeft aan of er sprake is van één of meer kinderdagverblijven.
    '''</summary>
    Public schUitgKinderopvangNoodzaak As TJaNee

    '''<summary>
    '''Te betalen kinderopvangkosten voor de schuldenaar.
    '''</summary>
    Public schUitgKinderopvangKosten As Double

    '''<summary>
    '''Wordt er een auto gebruikt.
    '''</summary>
    Public schUitgAutoNoodzakelijk As TJaNee

    '''<summary>
    '''Gemiddeld aantal km per jaar dat de auto wordt gebruikt.
    '''</summary>
    Public schUitgAantalKmPerJaar As Integer

    '''<summary>
    '''Overige reiskosten die gemaakt worden door de schuldenaar.
    '''</summary>
    Public schUitgAndereReiskosten As Double

    '''<summary>
    '''Correctie aanvullend draagkrachtbeginsel voor alimentatie voor de schuldenaar.
    '''</summary>
    Public schUitgCorrectieAlimentatie As Double

    '''<summary>
    '''Correctie aanvullend draagkrachtbeginsel voor overige uitgaven voor de schuldenaar.
    '''</summary>
    Public schUitgCorrectieOverig As Double

    '''<summary>
    '''Noodzakelijke uitgaven woning- en meubelinrichting voor de partner.
    '''</summary>
    Public parUitgKosteninrichting As Double

    '''<summary>
    '''Wordt er een auto gebruikt door de partner.
    '''</summary>
    Public parUitgAutoNoodzakelijk As TJaNee

    '''<summary>
    '''Gemiddeld aantal km per jaar dat de auto wordt gebruikt.
    '''</summary>
    Public parUitgAantalKmPerJaar As Integer

    '''<summary>
    '''Overige reiskosten die gemaakt worden door de partner.
    '''</summary>
    Public parUitgAndereReiskosten As Double

    '''<summary>
    '''Correctie aanvullend draagkrachtbeginsel voor alimentatie voor de partner.
    '''</summary>
    Public parUitgCorrectieAlimentatie As Double

    '''<summary>
    '''Correctie aanvullend draagkrachtbeginsel voor overige uitgaven voor de partner.
    '''</summary>
    Public parUitgCorrectieOverig As Double

    '''<summary>
    '''Gemiddelde maandelijkse uitgaven aan huur.
    '''</summary>
    Public algUitgHuur As Double

    '''<summary>
    '''Gemiddelde maandelijkse uitgaven aan hypotheek of erfpacht.
    '''</summary>
    Public algUitgHypotheek_Erfpacht As Double

    '''<summary>
    '''Gemiddelde maandelijkse service kosten.
    '''</summary>
    Public algUitgServiceKosten As Double

    '''<summary>
    '''Geeft aan of er sprake is van correctie woonkosten, dan wel aan
    '''te merken hypotheek.
    '''</summary>
    Public algUitgCorrWoonkostenBovenMax As TJaNee

    '''<summary>
    '''Aantal kinderen dat in de woning inwoont. Wordt verminderd met
    '''eventueel uit huis gaande kinderen, dit aantal wordt verkregen via de TVK.
    '''</summary>
    Public kndInwonendAantal As Integer

    '''<summary>
    '''Inkomen uit Wwb van de schuldenaar.
    '''</summary>
    Public schInkWWB As Double

    '''<summary>
    '''Inkomen uit WAO van de schuldenaar.
    '''</summary>
    Public schInkWAO As Double

    '''<summary>
    '''Inkomen uit netto overig van de schuldenaar verkregen bij gebruikneming bijstand.
    '''</summary>
    Public schInkNettoOverigeVT As Double

    '''<summary>
    '''Inkomen uit WW van de schuldenaar.
    '''</summary>
    Public schInkWW As Double

    '''<summary>
    '''Inkomen uit ZW van de schuldenaar.
    '''</summary>
    Public schInkZW As Double

    '''<summary>
    '''Inkomen uit Wwb van de partner.
    '''</summary>
    Public parInkWWB As Double

    '''<summary>
    '''Inkomen uit WAO van de partner.
    '''</summary>
    Public parInkWAO As Double

    '''<summary>
    '''Inkomen uit netto overig van de partner verkregen bij gebruikneming bijstand.
    '''</summary>
    Public parInkNettoOverigeVT As Double

    '''<summary>
    '''Inkomen uit WW van de partner.
    '''</summary>
    Public parInkWW As Double

    '''<summary>
    '''Inkomen uit ZW van de partner.
    '''</summary>
    Public parInkZW As Double

    '''<summary>
    '''Tegemoetkoming inwonende kinderen van de schuldenaar.
    '''</summary>
    Public schInkTegemoetInwonenden As Double

    '''<summary>
    '''Tegemoetkoming inwonende kinderen van de partner.
    '''</summary>
    Public parInkTegemoetInwonenden As Double

    '''<summary>
    '''Inkomen kindgebonden budget van de schuldenaar. Ingevuld
    ''' indien meer dan een kind onder de 12 jaar verstrekt aan de
    ''' schuldenaar, één maal voor één alleenstaande, tweemaal in
    ''' geval van samenwonende.
    '''</summary>
    Public schInkKindBudget As Double

    '''<summary>
    '''Inkomen kindgebonden budget van de partner. Ingevuld indien
    ''' meer dan een kind onder de 12 jaar verstrekt aan de schuldenaar,
    ''' één maal voor één alleenstaande, tweemaal in geval van
    ''' samenwonende.
    '''</summary>
    Public parInkKindBudget As Double

    '''<summary>
    '''Geeft het foutniveau aan waarop de berekening voortijdig is afgebroken.
    '''</summary>
    Public berMaxFoutniveau As Integer

    '''<summary>
    '''Waarde woning in WOZ toegekend.
    '''</summary>
    Public algUitgWOZWaarde As Double

    '''<summary>
    '''Uitgaven die samenhangen met de premie voor de zorgverzekering van de schuldenaar.
    '''</summary>
    Public schUitgPremieZorgverzekering As Double

    '''<summary>
    '''Uitgaven die samenhangen met de premie voor de zorgverzekering van de partner.
    '''</summary>
    Public parUitgPremieZorgverzekering As Double

    '''<summary>
    '''Inkomen ANW van de schuldenaar.
    '''</summary>
    Public schInkANW As Double

    '''<summary>
    '''Inkomen ANW van de partner.
    '''</summary>
    Public parInkANW As Double

    '''<summary>
    '''Toeslagen partners.
    '''</summary>
    Public schToeslagPartners As TJaNee

    '''<summary>
    '''Inkomen uit studiefinanciering van de schuldenaar.
    '''</summary>
    Public schInkStudiefinanciering As Double

    '''<summary>
    '''Inkomen uit studiefinanciering van de partner.
    '''</summary>
    Public parInkStudiefinanciering As Double

    '''<summary>
    '''Studiesoort.
    '''</summary>
    Public schStudiesoort As TSoortOnderwijs

    '''<summary>
    '''Studiesoort.
    '''</summary>
    Public parStudiesoort As TSoortOnderwijs

    '''<summary>
    '''Afkoop eigen risico van de schuldenaar.
    '''</summary>
    Public schUitgAfkoopEigenrisico As TJaNee

    '''<summary>
    '''Afkoop eigen risico van de partner.
    '''</summary>
    Public parUitgAfkoopEigenrisico As TJaNee

    '''<summary>
    '''Het aantal jaren dat de schuldenaar(client) is gehuwd of een gezamenlijke huishouding voert.
    '''</summary>
    Public schJaarHuwelijk As Integer

    '''<summary>
    '''Correctie beschermingsbudget voor de schuldenaar.
    '''</summary>
    Public schUitgCorrectieBeschermBudget As Double

    '''<summary>
    '''Correctie beschermingsbudget voor de partner.
    '''</summary>
    Public parUitgCorrectieBeschermBudget As Double
  End Structure


  '    #endregion- Types gedefinieerd in VTLB_Gateway.pas -

  End Namespace
