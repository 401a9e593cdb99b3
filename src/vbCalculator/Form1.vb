' Two button handlers each run one calculation through the COM interface in the same order: create
' the calculator, initialise the input record, add child records, copy the child count into the
' input, set other fields, then calculate and show results in text boxes. Button2 also sets
' explicit dates and extra display data and calls the display variant.
Namespace vbCalculator
Public Class Form1
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim aTVTLBBerekening As VTLB.IVTLBBerekening
        Dim aTInvoerRec As VTLB.TInvoerRecord
        Dim aTUitvoerRec As VTLB.TUitvoerRecord
        Dim aTKindRec As VTLB.TKindRecord
        Dim calcParam As Double
        aTVTLBBerekening = New VTLB.VTLBBerekening


        ' Called first because it fills the whole record through its Out parameter, so assignments
        ' made before it could be replaced.
        aTVTLBBerekening.InitialiseerInvoer(aTInvoerRec)

        ' One structure is reused for every child; Index is never set here, so it stays zero for
        ' each added child.
        aTKindRec.GeboorteDatum = 20040516
        aTKindRec.SoortOnderwijs = VTLB.TSoortOnderwijs.soGeen
        aTVTLBBerekening.KindAdd(aTKindRec)

        aTKindRec.GeboorteDatum = 19981112
        aTKindRec.SoortOnderwijs = VTLB.TSoortOnderwijs.soVOOnderbouw
        aTVTLBBerekening.KindAdd(aTKindRec)

        ' Toets alle velden met een waarde in de invoer record.
        aTInvoerRec.schGeboortedatum = 19700718

        ' Read after the KindAdd calls so that it reflects the children added above.
        aTInvoerRec.kndInwonendAantal = aTVTLBBerekening.KindCount

        aTInvoerRec.schInkKinderopvangtoeslag = 120.0
        aTInvoerRec.schInkKinderopvangtoeslagRijk = 67.0
        aTInvoerRec.schInkStudiefinanciering = 477.64

        aTVTLBBerekening.MaakVTLBBerekening(aTInvoerRec, aTUitvoerRec)

        ' A nonzero berFoutCode is shown in place of the version; otherwise the plug-in version is
        ' joined as major.minor.release.
        If (aTUitvoerRec.berFoutCode) <> 0 Then
            TextBox1.Text = aTUitvoerRec.berFoutCode
        Else
            TextBox1.Text = aTUitvoerRec.berPlugInVersieMajor & "." & aTUitvoerRec.berPlugInVersieMinor & "." & aTUitvoerRec.berPlugInVersieRelease
        End If

        TextBox2.Text = aTUitvoerRec.schLeeftijd

        TextBox3.Text = aTVTLBBerekening.KindCount

        ' Passes 0 as the calculation date and reads parameter number 114 into calcParam.
        aTVTLBBerekening.GeefParameterWaarde(0, 114, calcParam)
        TextBox4.Text = calcParam


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim aTVTLBBerekening As VTLB.IVTLBBerekening
        Dim aTInvoerRec As VTLB.TInvoerRecord
        Dim aTUitvoerRec As VTLB.TUitvoerRecord
        Dim aTKindRec As VTLB.TKindRecord
        aTVTLBBerekening = New VTLB.VTLBBerekening
        Dim aTVTLBExtra As VTLB.TVTLBExtra

        aTVTLBBerekening.InitialiseerInvoer(aTInvoerRec)

        ' kindgegevens
        aTKindRec.GeboorteDatum = 20040516
        aTKindRec.SoortOnderwijs = VTLB.TSoortOnderwijs.soGeen
        aTVTLBBerekening.KindAdd(aTKindRec)

        aTKindRec.GeboorteDatum = 19950312
        aTKindRec.SoortOnderwijs = VTLB.TSoortOnderwijs.soVOBovenbouw
        aTVTLBBerekening.KindAdd(aTKindRec)

        aTKindRec.GeboorteDatum = 19981112
        aTKindRec.SoortOnderwijs = VTLB.TSoortOnderwijs.soVOOnderbouw
        aTVTLBBerekening.KindAdd(aTKindRec)

        ' Toets alle velden met een waarde in de invoer record.

        aTInvoerRec.schInkAOW = 200.0
        aTInvoerRec.schInkANW = 100.0
        aTInvoerRec.schInkKinderopvangtoeslag = 120.0
        aTInvoerRec.schInkKinderopvangtoeslagRijk = 67.0
        aTInvoerRec.schInkStudiefinanciering = 477.64

        aTInvoerRec.schStudiesoort = VTLB.TSoortOnderwijs.soMBO

        aTInvoerRec.schUitgCorrectieBeschermBudget = 8.0

        aTInvoerRec.parUitgCorrectieBeschermBudget = 13.24

        ' Date and version are set explicitly here, whereas Button1 keeps the values
        ' InitialiseerInvoer put in.
        aTInvoerRec.berDatumBerekening = 20190104
        aTInvoerRec.berBerekeningsversie = 20190101
        aTInvoerRec.schGeboortedatum = 19690828
        aTInvoerRec.kndInwonendAantal = aTVTLBBerekening.KindCount

        ' vtlb extra info
        aTVTLBExtra.xslNaam = "VTLBCalculator 3.5.xsl"
        aTVTLBExtra.xmlNaam = "VTLBerekeningVB.xml"
        aTVTLBExtra.schNaam = "Jan Jansen"
        aTVTLBExtra.schInsolventieNr = "SchuldInsolventieNr"
        aTVTLBExtra.schToelichting = "Toelichting overige correctie"
        aTVTLBExtra.schDatumToepWsnp = 20090501
        aTVTLBExtra.xmlTonen = VTLB.TJaNee.jnJa
        aTVTLBExtra.srcVersie = "0.1"
        aTVTLBExtra.srcRelease = "1"

        ' The display variant gets the extra record alongside input and output; the text boxes
        ' below show the xml and xsl names assigned above.
        aTVTLBBerekening.ToonVTLBBerekening(aTInvoerRec, aTUitvoerRec, aTVTLBExtra)

        TextBox5.Text = aTVTLBExtra.xmlNaam
        TextBox6.Text = aTVTLBExtra.xslNaam

        ' Only a nonzero error code is shown; on success TextBox1 keeps whatever it held before.
        If (aTUitvoerRec.berFoutCode) <> 0 Then
            TextBox1.Text = aTUitvoerRec.berFoutCode
        End If

    End Sub
End Class
End Namespace
