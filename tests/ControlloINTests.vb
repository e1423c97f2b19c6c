''' <summary>
''' Tests ControlloIN hosted on a shown form, reaching its inner controls by name. Setting
''' SFONDO_COLOR must give the same colour to the text box and the picture button. Clicking the
''' picture button must raise EventoLEDpremuto once, with the outer control as sender. Moving the
''' mouse onto and off that button must raise EventoControlloIN and then EventoControlloOUT,
''' carrying the outer control's name.
''' </summary>
Public Class ControlloINTests
    <Fact>
    Sub ColoreDipingeTutto()
        Dim c = SuForm(New ControlloIN())
        c.SFONDO_COLOR = Color.Red
        Assert.Equal(Color.Red, c.SFONDO_COLOR)
        ' The button would take the panel's colour unless it holds its own: repaint the panel alone.
        Interno(c, "PanelIN").BackColor = Color.Green
        Assert.Equal(Color.Red, Interno(c, "TextBoxName").BackColor)
        Assert.Equal(Color.Red, Interno(c, "ButtonPicture").BackColor)
    End Sub

    <Fact>
    Sub LedPremuto()
        Dim c = SuForm(New ControlloIN())
        Dim visti As New List(Of Object)
        AddHandler c.EventoLEDpremuto, Sub(s) visti.Add(s)
        CType(Interno(c, "ButtonPicture"), Button).PerformClick()
        Assert.Same(c, Assert.Single(visti))
    End Sub

    <Fact>
    Sub PassaggioDelMouse()
        Dim c = SuForm(New ControlloIN())
        Dim visti As New List(Of String)
        AddHandler c.EventoControlloIN, Sub(s) visti.Add("IN " & s.Name)
        AddHandler c.EventoControlloOUT, Sub(s) visti.Add("OUT " & s.Name)
        c.Name = "U1"
        Passa(c, "ButtonPicture")
        Assert.Equal({"IN U1", "OUT U1"}, visti)
    End Sub
End Class
