' Drives the real Form1 under a display (Xvfb): fields are set, the "H" button is clicked and
' the result boxes are read. Expected values are worked out by hand.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Form As New CelikProfil.Form1()

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
    End Sub

    Private Function Field(name As String) As Control
        Return Form.Controls.Find(name, True).Single()
    End Function

    Private Sub SetFields(ParamArray pairs() As String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Field(pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    Private Sub Click(button As String)
        DirectCast(Field(button), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub PlateWeightUsesDensityAndPieces()
        ' 3 mm × 50 cm × 200 cm = 0.003 m³ per piece; 2 pieces of 8000 kg/m³ weigh 48 kg.
        SetFields("TxtLevhah", "3", "TxtLevhaEn", "50", "TxtLevhaBoy", "200", "TxtLevhaAdet", "2", "TxtOzagirlik", "8000")
        Click("BtnLevhaHesapla")
        Assert.Equal(FormatNumber(48, 3), Field("TxtLevhaAgirlik").Text)
    End Sub

    <Fact>
    Public Sub HollowRoundBarDefaults()
        ' π/4 · (14² − 8²) mm² = 103.673 mm² = 1.037 cm²; × 1 m × 7848 kg/m³ = 0.814 kg.
        Click("BtnIciBosHesapla")
        Assert.Equal(FormatNumber(0.814, 3), Field("TxtIciBosAgirlik").Text)
        Assert.Equal(FormatNumber(1.037, 3), Field("TxtIciBosKesAlan").Text)
    End Sub

    <Fact>
    Public Sub HollowBarWithEmptyInnerDiameterWeighsAsSolidBar()
        ' Val("") is 0, so the hollow bar becomes solid: π/4 · 20² mm² = 3.1416 cm², × 3 pieces
        ' = 9.425 cm²; × 0.5 m × 7848 kg/m³ × 3 pieces = 3.698 kg.
        SetFields("TxtIcibosDdisCap", "20", "TxtIcibosDicCap", "", "TxtIcibosBoy", "50", "TxtIciBosAdet", "3",
                  "TxtIciDoluCap", "20", "TxtIciDoluBoy", "50", "TxtIciDoluAdet", "3")
        Click("BtnIciBosHesapla")
        Click("BtnIciDoluH")
        Assert.Equal(FormatNumber(3.698, 3), Field("TxtIciBosAgirlik").Text)
        Assert.Equal(FormatNumber(9.425, 3), Field("TxtIciBosKesAlan").Text)
        Assert.Equal(Field("TxtIciDoluAgirlik").Text, Field("TxtIciBosAgirlik").Text)
        Assert.Equal(Field("TxtIciDoluAlan").Text, Field("TxtIciBosKesAlan").Text)
    End Sub

    <Fact>
    Public Sub SolidRoundBarDefaults()
        ' π/4 · 14² mm² = 153.938 mm² = 1.539 cm²; × 1 m × 7848 kg/m³ = 1.208 kg.
        Click("BtnIciDoluH")
        Assert.Equal(FormatNumber(1.208, 3), Field("TxtIciDoluAgirlik").Text)
        Assert.Equal(FormatNumber(1.539, 3), Field("TxtIciDoluAlan").Text)
    End Sub

    <Fact>
    Public Sub BoxProfileDefaults()
        ' 50×30 − 46×26 = 304 mm² = 0.000304 m²; × 1 m × 7848 kg/m³ = 2.386 kg.
        Click("BtnKutuAgirlikH")
        Assert.Equal(FormatNumber(2.386, 3), Field("TxtKutuAgirlik").Text)
    End Sub

    <Fact>
    Public Sub AlwaysOnTopFollowsTheBox()
        Dim box = DirectCast(Field("ChxBxUst"), CheckBox)
        box.Checked = True
        Assert.True(Form.TopMost)
        box.Checked = False
        Assert.False(Form.TopMost)
    End Sub

    <Fact>
    Public Sub TitleCarriesTheAssemblyVersion()
        Dim version = GetType(CelikProfil.Form1).Assembly.GetName().Version.ToString()
        Assert.Equal("Çelik profil hesabı  Ver. " & version & "  Hazırlayan: OrnekSoft", Form.Text)
    End Sub
End Class
