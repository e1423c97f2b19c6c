''' <summary>
''' Tests Pulsante on a shown form. Clicking its inner ButtonX must raise EventoPulsantePremuto
''' once, with the Pulsante itself as sender. Passing the mouse over ButtonX must raise
''' EventoControlloIN and then EventoControlloOUT, carrying the outer control's name.
''' </summary>
Public Class PulsanteTests
    <Fact>
    Sub Premuto()
        Dim p = SuForm(New Pulsante())
        Dim visti As New List(Of Object)
        AddHandler p.EventoPulsantePremuto, Sub(s) visti.Add(s)
        CType(Interno(p, "ButtonX"), Button).PerformClick()
        Assert.Same(p, Assert.Single(visti))
    End Sub

    <Fact>
    Sub PassaggioDelMouse()
        Dim p = SuForm(New Pulsante())
        Dim visti As New List(Of String)
        AddHandler p.EventoControlloIN, Sub(s) visti.Add("IN " & s.Name)
        AddHandler p.EventoControlloOUT, Sub(s) visti.Add("OUT " & s.Name)
        p.Name = "P1"
        Passa(p, "ButtonX")
        Assert.Equal({"IN P1", "OUT P1"}, visti)
    End Sub
End Class
