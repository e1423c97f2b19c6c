''' <summary>
''' Tests ControlloPanelCH. Once shown, TBCH and GBAT read "OFF", even when TBCH was set to "ON"
''' beforehand. ColorTBCH and ColorGBAT follow BackColor, and setting Overlap to True shows
''' PictureBox1. Clicking ButtonCH or stepping DomainUpDownAtten down raises exactly one event,
''' during which BUTTON reads True and afterwards False. The first downward attenuation step gives
''' GBAT as "0dB".
''' </summary>
Public Class ControlloPanelCHTests
    <Fact>
    Sub AspettoAllaPartenza()
        Dim c As New ControlloPanelCH()
        c.TBCH = "ON"
        SuForm(c)
        Assert.Equal("OFF", c.TBCH)
        Assert.Equal("OFF", c.GBAT)
        c.BackColor = Color.Blue
        Assert.Equal(Color.Blue, c.ColorTBCH)
        Assert.Equal(Color.Blue, c.ColorGBAT)
        c.Overlap = True
        Assert.True(Interno(c, "PictureBox1").Visible)
    End Sub

    <Fact>
    Sub SetPremuto()
        Dim c = SuForm(New ControlloPanelCH())
        Dim visti As New List(Of String)
        AddHandler c.EventoPulsantePremuto, Sub(s) visti.Add(s.Name & " " & s.BUTTON)
        c.Name = "CH1"
        CType(Interno(c, "ButtonCH"), Button).PerformClick()
        Assert.Equal({"CH1 True"}, visti)
        Assert.False(c.BUTTON)
    End Sub

    <Fact>
    Sub CambioAttenuazione()
        Dim c = SuForm(New ControlloPanelCH())
        Dim visti As New List(Of String)
        AddHandler c.EventoCambioAtten, Sub(s) visti.Add(s.Name & " " & s.GBAT & " " & s.BUTTON)
        c.Name = "CH1"
        CType(Interno(c, "DomainUpDownAtten"), DomainUpDown).DownButton()
        Assert.Equal({"CH1 0dB True"}, visti)
        Assert.False(c.BUTTON)
    End Sub
End Class
