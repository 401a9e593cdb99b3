Imports System.Runtime.InteropServices
Namespace VTLB
''' <summary>
''' The plug-in reads and writes this record by its raw layout. Fields sit in declaration order, and
''' Pack:=4 lets every Double start on any 4-byte boundary instead of an 8-byte one. Inserting,
''' removing, reordering or retyping a field moves the offset of every field after it, so the two
''' sides would no longer agree on which amount is which. The Guid and the scope and name in
''' TypeIdentifierAttribute let this structure count as the same type as the matching definition on
''' the other side. Changing any of them breaks that match.
''' </summary>
<StructLayout(LayoutKind.Sequential, Pack:=4), _
Guid("CCEB13AA-5681-4C9E-90B8-8AE03163618F"), _
TypeIdentifierAttribute("a1779dd2-f52b-4dc7-a5ec-7ecca736f055", "VTLB.TUitvoerRecord")> _
Public Structure TUitvoerRecord
    'Gegevens voor de Systeem paragraaf
    Public berPlugInVersieMajor As Integer 'Major versienummer van het plug in die geladen is (dus PlugIn 5.2.0 geeft 5)
    Public berPlugInVersieMinor As Integer 'Minor versienummer van het plug in die geladen is (dus PlugIn 5.2.0 geeft 2)
    Public berPlugInVersieRelease As Integer 'Release versienummer van het plug in die geladen is (dus PlugIn 5.2.0 geeft 0)
    ''' <summary>
    ''' The digits run from year to month to day, so comparing two such integers orders them as
    ''' dates. A value is built as year * 10000 + month * 100 + day.
    ''' </summary>
    Public berPlugInIngangsDatum As Integer 'Geeft het datum aan die door de ingroeivoorzieningen is vastgesteld als de gewenste uitvoer datum. Moet geformatteerd op JJJJMMDD.
    Public berFoutCode As Integer ' Door het systeem vastgestelde Fout code.
    Public berGebruikteBerekeningsVersie As Integer
    Public berGebruikteBerekeningsDatum As Integer
    Public schLeeftijd As Integer ' De leeftijd van de Schuldeiser
    Public parLeeftijd As Integer ' De leeftijd van de Partner
    Public kndAantalInwonend As Integer ' Het aantal kinderen dat in de woning woont | ALLEEN VOOR ALLEENSTAAND
    Public kndAantalOuder17VOO As Integer ' Het aantal kinderen tot 17 jaar oud in het Voortgezet onderwijs | ALLEEN VOOR ALLEENSTAAND
    Public kndAantalOuder17VOB As Integer ' Het aantal kinderen tot 17 jaar oud in het Beroepsonderwijs | ALLEEN VOOR ALLEENSTAAND
    Public kndAantalOverige As Integer 'Aantal overige kinderen | ALLEEN VOOR ALLEENSTAAND

    'Gegevens voor de de Inkomenspunten
    Public inkSchWerk As Double ' Inkomen van de schuldeiser voor netto arbeid en of loon
    Public inkSchVakantiegeld As Double ' Vakantiegeld van de Schuldeiser bovenop het werk
    Public inkSchOverige As Double ' Overig inkomen van de Schuldeiser bv Lijfrente ea
    Public inkSchHeffingskortingen As Double ' Heffingskortingen bv. arbeids of jonggehandikpten korting van de Schuldeiser
    Public inkSchBelastingteruggaven As Double ' Belatingteruggaven zoals bijv. te veel ingehouden belasting bij eindeconomie bedrijf
    Public inkSchAlimentatie As Double ' Alimentatie ontvangsten van de Schuldeiser
    Public inkSchTegemoetAutokosten As Double ' Tegemoetkoming van de Schuldeiser in autokosten woon werk verkeer
    Public inkSchAndereInkomens As Double ' Onder andere inkomsten alle pensioenachtige inkomensstromen van de Schuldeiser
    Public inkSchTotaalVoorRegeling As Double ' Totaal van de ontvangsten van de schuldeiser voor toepassing van de ingevoerde regelingen
    Public inkSchAftrekAuto As Double ' Door het systeem vastgesteld forfait kostenaftrek auto woon werk verkeer van de schuldeiser
    Public inkSchTotaalVoorVerdeling As Double ' Totaal van de ontvangsten van de schuldeiser na toepassing van de ingevoerde regelingen
    ''' <summary>
    ''' From here the partner fields repeat the debtor fields above one for one, in the same order.
    ''' The later blocks keep the same pattern of debtor fields first, then partner fields.
    ''' </summary>
    Public inkParWerk As Double ' Inkomen van de partner voor netto arbeid en of loon
    Public inkParVakantiegeld As Double ' Vakantiegeld van de partner bovenop het werk
    Public inkParOverige As Double ' Overig inkomen van de partner bv lijfrente ea
    Public inkParHeffingskortingen As Double ' Heffingskortingen bv. arbeids of jonggehandikpten korting van de partner
    Public inkParBelastingteruggaven As Double ' Belatingteruggaven zoals bijv. te veel ingehouden belasting bij eindeconomie bedrijf
    Public inkParAlimentatie As Double ' Alimentatie ontvangsten van de partner
    Public inkParTegemoetAutokosten As Double ' Tegemoetkoming van de partner in autokosten woon werk verkeer
    Public inkParAndereInkomens As Double ' Onder andere inkomsten alle pensioenachtige inkomensstromen van de partner
    Public inkParTotaalVoorRegeling As Double ' Totaal van de ontvangsten van de partner
    Public inkParAftrekAuto As Double ' Door het systeem vastgesteld forfait kostenaftrek auto woon werk verkeer van de partner
    Public inkParTotaalVoorVerdeling As Double ' Totaal van de ontvangsten van de partner na toepassing van de ingevoerde regelingen
    Public inkGezTotaalVoorRegeling As Double ' Totaal van de gezamenlijke inkomensstromen voor toepassing van de ingevoerde regelingen

    'Gegevens voor de beslagvrije voet
    Public bvvSch90Bijstandsnorm As Double ' 90% van de Bijstandsnorm voor de schuldeiser
    Public bvvSchAftrekInkPartner As Double ' De aftrekbaarheid van de inkomsten van de partner
    Public bvvSchVerhogZKPremie As Double ' De verhoging van de beslagvrije voet van de schuldeiser
    Public bvvSchVerhogZKToeslag As Double ' De verhoging van de beslagvrije voet van de schuldeiser indien niet geschikt voor Standaardverzorging
    Public bvvSchVerhogZKNormPremie As Double ' De verhoging van de beslagvrije voet van de schuldeiser indien de norm premie lager dan de feitelijke betaalde premie
    Public bvvSchVerhogZKBijdrageAWBZ As Double ' De verhoging van de beslagvrije voet van de schuldeiser wonende in AWBZ instelling.
    Public bvvSchVerhogZKCorrectie As Double ' Door het systeem vastgestelde correctie op de verhoging van beslagvrije voet van de ZK van de schuldeiser
    Public bvvSchVerhogWKHuur As Double ' De verhoging van de beslagvrije voet van de schuldeiser
    Public bvvSchVerhogWKHypotheek As Double ' De verhoging van de beslagvrije voet van de schuldeiser met betrekking tot de afbetaling bovenop de 'Huur'
    Public bvvSchVerhogWKServiceKosten As Double ' De verhoging van de beslagvrije voet van de schuldeiser met betrekking tot de Servicekosten
    Public bvvSchVerhogWKEWOverig As Double ' De verhoging van de beslagvrije voet van de schuldeiser met betrekking tot de uitgaven overig
    Public bvvSchVerhogWKMinNormhuur As Double ' De verhoging van de beslagvrije voet van de schuldeiser met betrekking tot de minimum normhuur toeslag
    Public bvvSchVerhogWKHuurtoeslag As Double ' De verhoging van de beslagvrije voet van de schuldeiser met betrekking tot de huurtoeslag variant
    Public bvvSchVerhogWKCorrectie As Double ' Door het systeem vastgestelde correctie op de verhoging van beslagvrije voet van de EW van de schuldeiser
    Public bvvSchBeslagVrijeVoet As Double ' Het totale bedrag van de beslag vrije voet van de schuldeiser
    Public bvvSchBeslagVrijeVoetExVT As Double ' Het totale bedrag van de beslagvrije voet van de schuldeiser exclusief Vakantie toeslag
    Public bvvPar90Bijstandsnorm As Double ' 90% van de Bijstandsnorm voor de partner
    Public bvvParAftrekInkPartner As Double ' De aftrekbaarheid van de inkomsten van de partner
    Public bvvParVerhogZKPremie As Double ' De verhoging van de beslagvrije voet van de partner
    Public bvvParVerhogZKToeslag As Double ' De verhoging van de beslagvrije voet van de partner indien niet geschikt voor Standaardverzorging
    Public bvvParVerhogZKNormPremie As Double ' De verhoging van de beslagvrije voet van de partner indien de norm premie lager dan de feitelijke betaalde premie
    Public bvvParVerhogZKBijdrageAWBZ As Double ' De verhoging van de beslagvrije voet van de partner wonende in AWBZ instelling.
    Public bvvParVerhogZKCorrectie As Double ' Door het systeem vastgestelde correctie op de verhoging van de beslagvrije voet van de ZK van de partner
    Public bvvParVerhogWKHuur As Double ' De verhoging van de beslagvrije voet van de partner
    Public bvvParVerhogWKHypotheek As Double ' De verhoging van de beslagvrije voet van de partner met betrekking tot de afbetaling bovenop de 'Huur'
    Public bvvParVerhogWKServiceKosten As Double ' De verhoging van de beslagvrije voet van de partner met betrekking tot de Servicekosten
    Public bvvParVerhogWKEWOverig As Double ' De verhoging van de beslagvrije voet van de partner met betrekking tot de uitgaven overig
    Public bvvParVerhogWKMinNormhuur As Double ' De verhoging van de beslagvrije voet van de partner met betrekking tot de minimum normhuur toeslag
    Public bvvParVerhogWKHuurtoeslag As Double ' De verhoging van de beslagvrije voet van de partner met betrekking tot de huurtoeslag variant
    Public bvvParVerhogWKCorrectie As Double ' Door het systeem vastgestelde correctie op de verhoging van de beslagvrije voet van de EW van de partner
    Public bvvParBeslagVrijeVoet As Double ' Het totale bedrag van de beslag vrije voet van de partner
    Public bvvParBeslagVrijeVoetExVT As Double ' Het totale bedrag van de beslagvrije voet van de partner exclusief Vakantie toeslag
    ''' <summary>
    ''' This is the only field in this block without a debtor and partner twin. It sits after both
    ''' partner blocks, so its offset depends on every field above it.
    ''' </summary>
    Public bvvAlgMaxServiceKosten As Double ' Algemeen maximaal serivce kosten

    'Gegevens voor de noodzakelijke uitgaven
    Public nomSchReserveringstoeslag As Double ' De reserveringstoeslag indien geschat wordt de schuldeiser aanspraak heeft op een Reserveringstoeslag
    Public nomSchArbeidstoeslag As Double ' De arbeidstoeslag indien geschat wordt de schuldeiser aanspraak heeft op een Arbeidstoeslag
    Public nomSchWoonkostMaxHuurtoeslag As Double ' Maximaal bedrag wat toegevoegd kan worden aan de Huur van de schuldeiser o.b.v. huurtoeslag
    Public nomSchAutoReiskostForfait As Double ' Het verwerkte bedrag ten aanzien van de Woon werk verkeer auto van de schuldeiser
    Public nomSchAutoReiskostKmPerJaar As Double ' Door het systeem vastgestelde Kilometers van Woon-werk verkeer van de schuldeiser
    Public nomSchAutoReiskostAndere As Double ' Het verwerkte bedrag ten aanzien van de overige soorten Woon werk verkeer van de schuldeiser
    Public nomSchKinderopvangTotaleKosten As Double ' Het bedrag van de Kinderopvang kosten van de schuldeiser
    Public nomSchKinderopvangCorrectie As Double ' Door het systeem vastgestelde correctie op de Kinderopvang van de schuldeiser
    Public nomSchStudieKostenTegemoetKinderen As Double ' Tegemoetkoming van de schuldeiser ten behoeve van de studiekosten 
    Public nomSchStudieKostenTegemoetkoming As Double ' Schätting te ontvangen tegemoetkoming van de schuldeiser ten behoeve van de studiekosten 
    Public nomSchAlimentatieCorrectie As Double ' Door het systeem vastgestelde correctie op de Alimenatie van de schuldeiser
    Public nomSchOverigeCorrecties As Double ' Door het systeem vastgestelde correctie op de overige uitgaven (incl. het algemene brutering algoritme) van de schuldeiser
    Public nomSchTotaleOverheveling As Double ' De totale overheveling van inkomsten naar uitgaven van de schuldeiser
    Public nomSchNominaalBedrag As Double ' Het nominale noodzakelijke bedrag aan uitgaven van de schuldeiser
    Public nomParReserveringstoeslag As Double ' De reserveringstoeslag indien geschat wordt de partner aanspraak heeft op een Reserveringstoeslag
    Public nomParArbeidstoeslag As Double ' De arbeidstoeslag indien geschat wordt de partner aanspraak heeft op een Arbeidstoeslag
    Public nomParWoonkostMaxHuurtoeslag As Double ' Maximaal bedrag wat toegevoegd kan worden aan de Huur van de partner o.b.v. huurtoeslag
    Public nomParAutoReiskostForfait As Double ' Het verwerkte bedrag ten aanzien van de Woon werk verkeer auto van de partner
    Public nomParAutoReiskostKmPerJaar As Double ' Door het systeem vastgestelde Kilometers van Woon-werk verkeer van de partner
    Public nomParAutoReiskostAndere As Double ' Het verwerkte bedrag ten aanzien van de overige soorten Woon werk verkeer van de partner
    Public nomParKinderopvangTotaleKosten As Double ' Het bedrag van de Kinderopvang kosten van de partner
    Public nomParKinderopvangCorrectie As Double ' Door het systeem vastgestelde correctie op de Kinderopvang van de partner
    Public nomParStudieKostenTegemoetKinderen As Double ' Tegemoetkoming van de partner ten behoeve van de studiekosten 
    Public nomParStudieKostenTegemoetkoming As Double ' Schätting te ontvangen tegemoetkoming van de partner ten behoeve van de studiekosten 
    Public nomParAlimentatieCorrectie As Double ' Door het systeem vastgestelde correctie op de Alimenatie van de partner
    Public nomParOverigeCorrecties As Double ' Door het systeem vastgestelde correctie op de overige uitgaven (incl. het algemene brutering algoritme) van de partner
    Public nomParTotaleOverheveling As Double ' De totale overheveling van inkomsten naar uitgaven van de partner
    Public nomParNominaalBedrag As Double ' Het nominale noodzakelijke bedrag aan uitgaven van de partner

    'Gegevens voor het VTLB
    Public vtlbSchBVVPlusNomBedrag As Double ' De nominale noodzakelijke uitgaven + De beslag vrije voet van de schuldeiser
    Public vtlbSchInhoudVakantieGeld As Double ' De vakantielgeld van de schuldeiser dat wordt weggevoerd bij de beslag
    Public vtlbSchVrijTeLatenBedrag As Double ' Het bedrag dat onttrokken aan de vordering van de schuldeiser mag worden
    Public vtlbSchBehoudenVakantieGeld As Double ' Het vakantielgeld van de schuldeiser dat kan blijven
    Public vtlbParBVVPlusNomBedrag As Double ' De nominale noodzakelijke uitgaven + De beslag vrije voet van de partner
    Public vtlbParInhoudVakantieGeld As Double ' De vakantielgeld van de partner dat wordt weggevoerd bij de beslag
    Public vtlbParVrijTeLatenBedrag As Double ' Het bedrag dat onttrokken aan de vordering van de partner mag worden
    Public vtlbParBehoudenVakantieGeld As Double ' Het vakantielgeld van de partner dat kan blijven

    ''' <summary>
    ''' These fields follow the VTLB block by position, not by topic, so they are not next to the
    ''' related income fields. Position alone decides the offset. New fields belong at the end of
    ''' the structure, where they shift nothing the plug-in already reads.
    ''' </summary>
    Public inkSchUitkeringAOW As Double ' Geeft het bruto bedrag aan conform het  → rapportage van de AOW uitkering van de schuldeiser
    Public inkSchUitkeringWWB As Double ' De Bijstandsuitkering op basis van de WWB voor de schuldeiser
    Public inkSchUitkeringWAO As Double ' De WAO uitkering voor de schuldeiser
    Public inkSchUitkeringOverig As Double ' De Inkomens uit uitkeringen (anders dan WWB en WAO) van de schuldeiser
    Public inkSchAndereInkomensVT As Double ' Het samengestelde inkomens bedrag van de schuldeiser
    Public inkSchUitkeringWW As Double ' De ontvangen Werkloosheidsuitkering
    Public inkSchUitkeringZW As Double ' De ontvangen Ziekte uitkering
    Public inkSchPensioen As Double ' Het ontvangen pensioen
    Public inkParUitkeringAOW As Double ' Geeft het bruto bedrag aan conform het  → rapportage van de AOW uitkering van de partner
    Public inkParUitkeringWWB As Double ' De Bijstandsuitkering op basis van de WWB voor de partner
    Public inkParUitkeringWAO As Double ' De WAO uitkering voor de partner
    Public inkParUitkeringOverig As Double ' De Inkomens uit uitkeringen (anders dan WWB en WAO) van de partner
    Public inkParAndereInkomensVT As Double ' Het samengestelde inkomens bedrag van de partner
    Public inkParUitkeringWW As Double ' De ontvangen Werkloosheidsuitkering
    Public inkParUitkeringZW As Double ' De ontvangen Ziekte uitkering
    Public inkParPensioen As Double ' Het ontvangen pensioen
    Public inkSchTegemoetInwonenden As Double 'Tegemoetkoming van de schuldeiser ten gevolge van inwonende personen | ALLEEN VOOR ALLEENSTAAND
    Public inkParTegemoetInwonenden As Double 'Tegemoetkoming van de partner ten gevolge van inwonende personen | ALLEEN VOOR ALLEENSTAAND
    Public inkSchOnderverhuur As Double 'Bedrag dat de schuldeiser ontvangt i.v.m. onderverhuur
    Public inkParOnderverhuur As Double 'Bedrag dat de partner ontvangt i.v.m. onderverhuur

    Public nomSchKindBudgetMaximaal As Double 'Het maximaal benodigd bedrag dat voor kinderen in de nominale noodzakelijke uitgaven dient te worden opgenomen
    Public nomSchKindBudgetOntvangen As Double 'Het bedrag dat van het maximum benodigd kinder budget op grond van toegestane inkomens stromen (AW, kind overige personen,AWBZ,BW) door derden reeds wordt voldaan
    Public nomSchKindBudgetCorrectie As Double 'Bedrag dat de totale uitgaven voor kinderen van de schuldeiser corrigeert op basis van ontvangsten door derden of over het hoofd is/dreigt te worden gezien
    Public nomParKindBudgetCorrectie As Double 'Bedrag dat de totale uitgaven voor kinderen van de partner corrigeert op basis van ontvangsten door derden of over het hoofd is/dreigt te worden gezien
    Public bvvSchVerhogWKEWWOZWaarde As Double ' De waarde WOZ voor berekening van het Eigen woning. De EW van de schuldeiser.
    Public bvvSchVerhogWKEWPercentage As Double ' Het percentage verhoging van de BVV i.v.m. het aanwezig eigen woning. De EW van de schuldeiser
    Public bvvParVerhogWKEWWOZWaarde As Double ' De waarde WOZ voor berekening van het Eigen woning. De EW van de partner.
    Public bvvParVerhogWKEWPercentage As Double ' Het percentage verhoging van de BVV i.v.m. het aanwezig eigen woning. De EW van de partner.

    Public inkSchUitkeringANW As Double ' Abledenpensioen uitkering van de schuldeiser
    Public inkParUitkeringANW As Double ' Abledenpensioen uitkering van de partner
    Public nomSchZiektekostEigenRisicoVerplichtNw As Double ' Eigen Risico bijdrage ziektekosten verzekering van de schuldeiser op basis van Verplichte Nieuwe Wet
    Public nomParZiektekostEigenRisicoVerplichtNw As Double ' Eigen Risico bijdrage ziektekosten verzekering van de partner op basis van Verplichte Nieuwe Wet

    Public inkSchTotaalVoorRegelingExVT As Double 'Inkomen van de schuldeiser zonder vakantietoeslag
    Public inkParTotaalVoorRegelingExVT As Double 'Inkomen van de partner zonder vakantietoeslag
    Public inkGezTotaalVoorRegelingExVT As Double 'Gezamenlijk inkomen zonder vakantietoeslag

    Public nomSchKinderOpvangTegemoetkoming As Double 'Bedrag ter kindopvang van de schuldeiser dat afdraagbaar is vanuit de ontvangsten van aanspraak op de AW
    Public nomParKinderOpvangTegemoetkoming As Double 'Bedrag ter kindopvang van de partner dat afdraagbaar is vanuit de ontvangsten van aanspraak op de AW

    Public inkSchStudiefinanciering As Double 'studiefinanciering van de schuldeiser
    Public inkParStudiefinanciering As Double 'studiefinanciering van de partner

    Public nomSchStudieKostenCorrectie As Double 'correctie op kosten studie van de schuldeiser
    Public nomParStudieKostenCorrectie As Double 'correctie op kosten studie van de partner

    ''' <summary>
    ''' An enum field takes the size of its underlying type in the layout. Changing the underlying
    ''' type of TSoortOnderwijs would shift every field after this one.
    ''' </summary>
    Public schStudiefinancieringsoort As TSoortOnderwijs
    Public parStudiefinancieringsoort As TSoortOnderwijs


    Public nomSchWoonkostenOnderMinimum As Double 'Duid aan dat de gefacteerde woonkosten van de schuldeiser tegen de VTLB berekent met een bedrag lager dan het ingestelde minimum bedrag ivm verschil tussen ontvangen en uitgevoerd willigen
    Public nomParWoonkostenOnderMinimum As Double 'Duid aan dat de gefacteerde woonkosten van de partner tegen de VTLB berekent met een bedrag lager dan het ingestelde minimum bedrag ivm verschil tussen ontvangen en uitgevoerd willigen

    Public bvvSchTotaal As Double 'Schuldeiser Beslagvrije voet totaal
    Public bvvParTotaal As Double 'Partner Beslagvrije voet totaal

    Public nomAlgStudieKostenBasisCorrectie As Double 'Aanpassing van de ingebrachte studiekosten met betrekking tot de vaststelling met een te ontvangen AEV

    ''' <summary>
    ''' The same rule applies as for the TSoortOnderwijs fields: the size of the underlying type of
    ''' TJaNee fixes the offset of everything that follows.
    ''' </summary>
    Public nomAlgOverhevelingIndicatie As TJaNee ' Indicatie of er overhevelingen toegepast zijn van financieringsbronnen toegevoegd aan de nominale noodzakelijke uitgaven


    ''' <summary>
    ''' An Integer between Doubles adds only 4 bytes here. Pack:=4 lets the next Double start right
    ''' after it, where default alignment would pad up to the next 8-byte boundary and add 4 more.
    ''' </summary>
    Public schHuwelijk As Integer

    Public nomSchBeschermBudgetCorrectie As Double 'Correctie op het bij de nominale noodzakelijke uitgaven op te nemen beschermbudget van de schuldeiser
    Public nomParBeschermBudgetCorrectie As Double 'Correctie op het bij de nominale noodzakelijke uitgaven op te nemen beschermbudget van de partner
End Structure
End Namespace
