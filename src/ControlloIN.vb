Public Class ControlloIN
    Private TeleAON As Boolean

    'imposto il testo della Label
    Public Property TESTO() As String
        Get
            ' Label1 starts hidden, so this text is stored but not shown.
            Return Label1.Text
        End Get

        Set(ByVal Value As String)
            Label1.Text = Value
        End Set
    End Property


    'imposto il colore di fondo
    Public Property SFONDO_COLOR() As Color
        Get
            Return PanelIN.BackColor
        End Get

        Set(ByVal Value As Color)
            ' One colour is applied to the panel, name box and LED button so they read as a single
            ' surface. The getter returns only the panel colour.
            PanelIN.BackColor = Value
            TextBoxName.BackColor = Value
            ButtonPicture.BackColor = Value
        End Set
    End Property

    'imposto il nome del controllo
    Public Property NOME() As String
        Get
            Return TextBoxName.Text
        End Get

        Set(ByVal Value As String)
            TextBoxName.Text = Value
        End Set
    End Property

    'vedere o non vedere il LED
    Public Property LedVISIBILE() As Boolean
        Get
            Return ButtonPicture.Visible
        End Get

        Set(ByVal Value As Boolean)
            ButtonPicture.Visible = Value
        End Set
    End Property

    'imposto alimentazione attiva sull'uscita
    Public Property SUPPLYON() As Boolean
        Get
            Return TeleAON
        End Get
        Set(ByVal Value As Boolean)
            ' Only the flag is stored; nothing on screen changes.
            TeleAON = Value
        End Set
    End Property


    'carico o recupero una immagine di sfondo
    Public Property SFONDO_IMG() As Image
        Get
            Return ButtonPicture.BackgroundImage
        End Get

        Set(ByVal Value As Image)
            ButtonPicture.BackgroundImage = Value
        End Set
    End Property


    'DICHIARO GLI EVENTI CHE MI INTERESSANO ----------------------------------------------------------
    'do la possibilità di lanciare un evento quando il LED viene premuto
    Public Event EventoLEDpremuto(ByVal sender As Object)
    Private Sub ButtonPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPicture.Click
        ' Handlers receive this control rather than the inner button, so one handler can tell
        ' several channels apart.
        RaiseEvent EventoLEDpremuto(Me)
    End Sub

    'do la possibilità di lanciare l'evento MouseOver
    Public Event EventoControlloIN(ByVal sender As Object)
    Private Sub ButtonPicture_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPicture.MouseEnter
        Me.Cursor = Cursors.Hand
        ButtonPicture.FlatStyle = FlatStyle.Popup

        RaiseEvent EventoControlloIN(Me)
    End Sub

    'do la possibilità di lanciare l'evento MouseLeave
    Public Event EventoControlloOUT(ByVal sender As Object)
    Private Sub ButtonPicture_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonPicture.MouseLeave
        Me.Cursor = Cursors.Default
        ' Restores the Flat style set in the designer, undoing the Popup look applied on hover.
        ButtonPicture.FlatStyle = FlatStyle.Flat

        RaiseEvent EventoControlloOUT(Me)
    End Sub

End Class
