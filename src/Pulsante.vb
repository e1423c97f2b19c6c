''' <summary>
''' Wraps an image button and a caption label, exposed as SFONDO and TESTO, and passes the button's
''' click, mouse entry and mouse exit to the host as events with the control itself as sender.
''' Hovering also turns the cursor into a hand and the button to popup style, and leaving restores
''' both.
''' </summary>
Public Class Pulsante
    Public Event EventoPulsantePremuto(ByVal sender As Object)
    Public Event EventoControlloIN(ByVal sender As Object)
    Public Event EventoControlloOUT(ByVal sender As Object)

    Public Property SFONDO As Image
        Get
            Return ButtonX.Image
        End Get
        Set(ByVal value As Image)
            ButtonX.Image = value
        End Set
    End Property
    Public Property TESTO As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property

    Private Sub ButtonX_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX.MouseLeave
        Me.Cursor = Cursors.Default
        ButtonX.FlatStyle = Windows.Forms.FlatStyle.Flat
        RaiseEvent EventoControlloOUT(Me)
    End Sub
    ''' <summary>
    ''' Popup style makes the flat button look raised while the pointer is over it. MouseLeave
    ''' switches it back to Flat.
    ''' </summary>
    Private Sub ButtonX_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX.MouseEnter
        Me.Cursor = Cursors.Hand
        ButtonX.FlatStyle = Windows.Forms.FlatStyle.Popup
        RaiseEvent EventoControlloIN(Me)
    End Sub
    Private Sub ButtonX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX.Click
        RaiseEvent EventoPulsantePremuto(Me)
    End Sub

End Class
