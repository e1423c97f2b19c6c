''' <summary>
''' Checks that the PictureBox1 image of ControlloPanelCH and the SFONDO of Pulsante are loaded once
''' shown.
''' </summary>
Public Class RisorseTests
    <Fact>
    Sub ImmaginiCaricateDalleRisorse()
        Dim ch = SuForm(New ControlloPanelCH())
        Dim p = SuForm(New Pulsante())
        Assert.NotNull(CType(Interno(ch, "PictureBox1"), PictureBox).Image)
        Assert.NotNull(p.SFONDO)
    End Sub
End Class
