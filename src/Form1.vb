''' <summary>
''' Computes steel profile weights for flat plate, hollow and solid round bar, and rectangular box
''' section, each in its own button handler that reads sizes from text boxes and writes results
''' rounded to three decimals. All four weight formulas convert sizes to metres and multiply by the
''' shared TxtOzagirlik value. The plate and round-bar formulas also multiply by a piece count. No
''' state is kept between clicks, so the handlers can run in any order.
''' </summary>
Public Class Form1

    Private Sub BtnLevhaHesapla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLevhaHesapla.Click
        ' Length and width are in cm (/100) and thickness in mm (/1000), so 200 cm × 100 cm × 10
        ' mm gives 0.02 m³ before density and count.
        TxtLevhaAgirlik.Text = FormatNumber(TxtLevhaBoy.Text / 100 * (TxtLevhaEn.Text / 100) * (TxtLevhah.Text / 1000) * TxtOzagirlik.Text * TxtLevhaAdet.Text, 3)
    End Sub

    Private Sub BtnIciBosHesapla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnIciBosHesapla.Click

        ' D1 and D2 are the outer and inner diameters, hence the /4 below. mm/1000 gives metres
        ' for the weight and mm/10 gives cm for the cm² area. Val turns non-numeric text into 0.
        Dim D1 As Double = Val(TxtIcibosDdisCap.Text) / 1000
        Dim D1cm As Double = Val(TxtIcibosDdisCap.Text) / 10
        Dim D2 As Double = Val(TxtIcibosDicCap.Text) / 1000
        Dim D2cm As Double = Val(TxtIcibosDicCap.Text) / 10
        ' Ring area times length; D1 50 mm and D2 40 mm give π × (0.0025 − 0.0016) / 4 ≈ 0.000707
        ' m².
        TxtIciBosAgirlik.Text = FormatNumber(Math.PI * (D1 ^ 2 - D2 ^ 2) * (TxtIcibosBoy.Text / 100) * TxtOzagirlik.Text * TxtIciBosAdet.Text / 4, 3)
        TxtIciBosKesAlan.Text = FormatNumber(Math.PI * (D1cm ^ 2 - D2cm ^ 2) / 4 * TxtIciBosAdet.Text, 3)

    End Sub

    Private Sub BtnIciDoluH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnIciDoluH.Click
        Dim D1 As Double = Val(TxtIciDoluCap.Text) / 1000
        Dim D1cm As Double = Val(TxtIciDoluCap.Text) / 10
        TxtIciDoluAgirlik.Text = FormatNumber(Math.PI * D1 ^ 2 * (TxtIciDoluBoy.Text / 100) * TxtOzagirlik.Text * TxtIciDoluAdet.Text / 4, 3)
        TxtIciDoluAlan.Text = FormatNumber(Math.PI * D1cm ^ 2 * TxtIciDoluAdet.Text / 4, 3)
    End Sub

    Private Sub BtnKutuAgirlikH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnKutuAgirlikH.Click

        ' Inner sizes remove two walls: 100 × 50 mm with 5 mm walls leaves 90 × 40 mm.
        Dim D As Double = Val(TxtKutuEn.Text) - 2 * Val(TxtKutuet.Text)
        Dim G As Double = Val(TxtKutuH.Text) - 2 * Val(TxtKutuet.Text)
        Dim S1 As Double = (D * G) / 1000000
        Dim S2 As Double = Val(TxtKutuEn.Text) * Val(TxtKutuH.Text) / 1000000
        ' S2 − S1 is the wall section (0.005 − 0.0036 = 0.0014 m² above); length is cm, hence
        ' /100.
        TxtKutuAgirlik.Text = FormatNumber((S2 - S1) * Val(TxtKutuBoy.Text) * Val(TxtOzagirlik.Text) / 100, 3)

    End Sub

    Private Sub ChxBxUst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChxBxUst.CheckedChanged
        If ChxBxUst.Checked = True Then Me.TopMost = True Else Me.TopMost = False
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Çelik profil hesabı " & " Ver. " + My.Application.Info.Version.ToString & "  Hazırlayan: OrnekSoft"
    End Sub
End Class
