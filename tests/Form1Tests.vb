Namespace vbCalculator
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets a fresh form and
    ''' its own temporary folder, and Dispose runs after each test.
    ''' </summary>
    Private ReadOnly oForm As New Form1
    Private ReadOnly sMap As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly sVorigeMap As String = Environment.CurrentDirectory

    Public Sub New()
        ' The report file is written relative to the current folder.
        Directory.CreateDirectory(sMap)
        Environment.CurrentDirectory = sMap
        oForm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        oForm.Close()
        ' The previous folder is restored before sMap is deleted, so the folder being removed is
        ' no longer the current one.
        Environment.CurrentDirectory = sVorigeMap
        Directory.Delete(sMap, True)
    End Sub

    Private Function Tekst(sNaam As String) As String
        Return oForm.Controls(sNaam).Text
    End Function

    Private Sub Klik(sNaam As String)
        CType(oForm.Controls(sNaam), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub TestVTLBToontVersieLeeftijdKinderenEnParameter()
        Klik("Button1")
        Dim dVandaag As Date = Date.Today
        ' Whole years since 18 July 1970: on 1 March 2030 this gives 2030 - 1970 - 1 = 59, and
        ' from 18 July 2030 it gives 60.
        Dim iLeeftijd As Integer = dVandaag.Year - 1970 - If(dVandaag < New Date(dVandaag.Year, 7, 18), 1, 0)
        Assert.Equal("1.0.0", Tekst("TextBox1"))
        Assert.Equal(CStr(iLeeftijd), Tekst("TextBox2"))
        Assert.Equal("2", Tekst("TextBox3"))
        Assert.Equal(CStr(125.5), Tekst("TextBox4"))
    End Sub

    <Fact>
    Public Sub ToonVTLBSchrijftDeBerekeningAlsXml()
        Klik("Button2")
        Dim xBerekening As XDocument = XDocument.Load("VTLBerekeningVB.xml")
        Dim xStijl = xBerekening.Nodes().OfType(Of XProcessingInstruction)().Single()
        Assert.Equal("xml-stylesheet", xStijl.Target)
        Assert.Contains("href=""VTLBCalculator 3.5.xsl""", xStijl.Data)
        Assert.Equal("Jan Jansen", xBerekening...<ExtraInfo>.<schNaam>.Value)
        Assert.Equal(3, xBerekening...<Kind>.Count())
        ' Unlike the age in the first test, this value is fixed. That means the age here is taken
        ' against a calculation date set in the input rather than today.
        Assert.Equal("49", xBerekening...<Uitvoer>.<schLeeftijd>.Value)
        Assert.Equal("VTLBerekeningVB.xml", Tekst("TextBox5"))
        Assert.Equal("VTLBCalculator 3.5.xsl", Tekst("TextBox6"))
    End Sub

    <Fact>
    Public Sub ToonVTLBToontDeFoutcodeAlsHetBestandNietGeschrevenKan()
        ' A folder with the file's name keeps the report from being written.
        Directory.CreateDirectory("VTLBerekeningVB.xml")
        Klik("Button2")
        ' Save throws because a folder already has the file's name. ToonVTLBBerekening catches
        ' this and sets berFoutCode to 1, so TextBox1 is expected to show a non-zero code.
        Assert.NotEqual("", Tekst("TextBox1"))
        Assert.NotEqual("0", Tekst("TextBox1"))
    End Sub
End Class
End Namespace
