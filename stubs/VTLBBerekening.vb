' Stand-in for the native VTLB plug-in, which can't be had here. It keeps the children, fills the
' system part of the output from the input and writes the report file, but it does not compute the
' VTLB amounts: they stay 0.
Namespace VTLB
Public Class VTLBBerekening
    Implements IVTLBBerekening

    ' De eigen versie van deze stand-in.
    Private Const VersieMajor As Integer = 1
    Private Const VersieMinor As Integer = 0
    Private Const VersieRelease As Integer = 0
    Private Const IngangsDatum As Integer = 20261215
    Private Const StandaardBerekeningsversie As Integer = 20040701
    ' Foutcode als het XML-bestand niet geschreven kan worden.
    Private Const FoutXmlNietGeschreven As Integer = 1

    ' Parameternummer, ingangsdatum (JJJJMMDD) en waarde. De waarden zijn eigen plaatshouders van
    ' deze stand-in, geen officiële bedragen.
    Private Shared ReadOnly aParameters As (Nummer As Integer, Ingang As Integer, Waarde As Double)() = {
        (114, 20040701, 100.0),
        (114, 20190101, 125.5)}

    Private ReadOnly aKinderen As New List(Of TKindRecord)

    Public Sub InitialiseerInvoer(ByRef Invoer As TInvoerRecord) Implements IVTLBBerekening.InitialiseerInvoer
        Invoer = New TInvoerRecord
    End Sub

    Public Sub KindAdd(KindRecord As TKindRecord) Implements IVTLBBerekening.KindAdd
        aKinderen.Add(KindRecord)
    End Sub

    Public Function KindCount() As Integer Implements IVTLBBerekening.KindCount
        Return aKinderen.Count
    End Function

    Public Sub MaakVTLBBerekening(Invoer As TInvoerRecord, ByRef Uitvoer As TUitvoerRecord) Implements IVTLBBerekening.MaakVTLBBerekening
        Dim iDatum As Integer = DatumOfVandaag(Invoer.berDatumBerekening)
        Uitvoer = New TUitvoerRecord
        Uitvoer.berPlugInVersieMajor = VersieMajor
        Uitvoer.berPlugInVersieMinor = VersieMinor
        Uitvoer.berPlugInVersieRelease = VersieRelease
        Uitvoer.berPlugInIngangsDatum = IngangsDatum
        Uitvoer.berGebruikteBerekeningsVersie = If(IsDatum(Invoer.berBerekeningsversie), Invoer.berBerekeningsversie, StandaardBerekeningsversie)
        Uitvoer.berGebruikteBerekeningsDatum = iDatum
        Uitvoer.schLeeftijd = Leeftijd(Invoer.schGeboortedatum, iDatum)
        Uitvoer.parLeeftijd = Leeftijd(Invoer.parGeboortedatum, iDatum)
        Uitvoer.kndAantalInwonend = Invoer.kndInwonendAantal
    End Sub

    Public Sub GeefParameterWaarde(iDatumBerekening As Integer, iParameternummer As Integer, ByRef dWaarde As Double) Implements IVTLBBerekening.GeefParameterWaarde
        Dim iDatum As Integer = DatumOfVandaag(iDatumBerekening)
        Dim aGeldig = (From p In aParameters Where p.Nummer = iParameternummer AndAlso p.Ingang <= iDatum Order By p.Ingang).ToList()
        If aGeldig.Count = 0 Then Throw New ArgumentException("Parameter " & iParameternummer & " heeft geen waarde op " & iDatum, NameOf(iParameternummer))
        dWaarde = aGeldig.Last().Waarde
    End Sub

    Public Sub ToonVTLBBerekening(Invoer As TInvoerRecord, ByRef Uitvoer As TUitvoerRecord, ExtraInfo As TVTLBExtra) Implements IVTLBBerekening.ToonVTLBBerekening
        MaakVTLBBerekening(Invoer, Uitvoer)
        Dim xBerekening As New XDocument(
            New XProcessingInstruction("xml-stylesheet", "type=""text/xsl"" href=""" & ExtraInfo.xslNaam & """"),
            <VTLBBerekening>
                <ExtraInfo><%= Velden(ExtraInfo) %></ExtraInfo>
                <Invoer><%= Velden(Invoer) %></Invoer>
                <Kinderen><%= From k In aKinderen Select <Kind><%= Velden(k) %></Kind> %></Kinderen>
                <Uitvoer><%= Velden(Uitvoer) %></Uitvoer>
            </VTLBBerekening>)
        Try
            xBerekening.Save(ExtraInfo.xmlNaam)
        Catch ex As Exception
            Uitvoer.berFoutCode = FoutXmlNietGeschreven
        End Try
    End Sub

    ' Een element per veld van de structuur, genoemd naar het veld.
    Private Shared Function Velden(oRecord As Object) As IEnumerable(Of XElement)
        Return From f In oRecord.GetType().GetFields() Select New XElement(f.Name, f.GetValue(oRecord))
    End Function

    ' Is iDatum een geldige datum JJJJMMDD (dus niet 0)?
    Private Shared Function IsDatum(iDatum As Integer) As Boolean
        Return Date.TryParseExact(CStr(iDatum), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, Nothing)
    End Function

    ' De datum JJJJMMDD, of vandaag bij 0 of een ongeldige datum.
    Private Shared Function DatumOfVandaag(iDatum As Integer) As Integer
        Dim dVandaag As Date = Date.Today
        Return If(IsDatum(iDatum), iDatum, dVandaag.Year * 10000 + dVandaag.Month * 100 + dVandaag.Day)
    End Function

    ' Hele jaren van de geboortedatum tot iDatum, beide JJJJMMDD; 0 bij een onbekende geboortedatum.
    Private Shared Function Leeftijd(iGeboortedatum As Integer, iDatum As Integer) As Integer
        Return If(IsDatum(iGeboortedatum), (iDatum - iGeboortedatum) \ 10000, 0)
    End Function
End Class
End Namespace
