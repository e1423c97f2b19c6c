''' <summary>
''' Example host: one form with the three DraneVan controls; each event writes a line to the console.
''' </summary>
Public Class FormEsempio
    Inherits Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to these three controls, and the locations
    ''' set them side by side from the left edge.
    ''' </summary>
    Private WithEvents IN1 As New ControlloIN With {.Name = "IN1", .Location = New Point(10, 10)}
    Private WithEvents CH1 As New ControlloPanelCH With {.Name = "CH1", .Location = New Point(70, 10)}
    Private WithEvents P1 As New Pulsante With {.Name = "P1", .Location = New Point(170, 10)}

    Public Sub New()
        Text = "DraneVan"
        ClientSize = New Size(240, 180)
        ' The three controls appear on the form and receive clicks only after they are added to
        ' its Controls collection.
        Controls.AddRange({IN1, CH1, P1})
    End Sub

    Shared Sub Main()
        Application.Run(New FormEsempio())
    End Sub

    Private Sub Scrivi(ByVal evento As String, ByVal sender As Object, Optional ByVal altro As String = "")
        ' Name is resolved late on the Object sender, and altro is appended with no separator, so
        ' callers start it with a space.
        Console.WriteLine(evento & " " & sender.Name & altro)
    End Sub

    Private Sub IN1_EventoLEDpremuto(ByVal sender As Object) Handles IN1.EventoLEDpremuto
        Scrivi("EventoLEDpremuto", sender)
    End Sub
    ''' <summary>
    ''' One handler serves both IN1 and P1, and the console line tells them apart only by the
    ''' sender's name.
    ''' </summary>
    Private Sub Controllo_EventoControlloIN(ByVal sender As Object) Handles IN1.EventoControlloIN, P1.EventoControlloIN
        Scrivi("EventoControlloIN", sender)
    End Sub
    Private Sub Controllo_EventoControlloOUT(ByVal sender As Object) Handles IN1.EventoControlloOUT, P1.EventoControlloOUT
        Scrivi("EventoControlloOUT", sender)
    End Sub

    Private Sub CH1_EventoPulsantePremuto(ByVal sender As Object) Handles CH1.EventoPulsantePremuto
        ' BUTTON is read while the event is being raised, when the tests show it True; afterwards
        ' it reads False.
        Scrivi("EventoPulsantePremuto", sender, " BUTTON=" & sender.BUTTON)
    End Sub
    Private Sub CH1_EventoCambioAtten(ByVal sender As Object) Handles CH1.EventoCambioAtten
        Scrivi("EventoCambioAtten", sender, " GBAT=" & sender.GBAT)
    End Sub

    Private Sub P1_EventoPulsantePremuto(ByVal sender As Object) Handles P1.EventoPulsantePremuto
        Scrivi("EventoPulsantePremuto", sender)
    End Sub
End Class
