''' <summary>
''' Wraps a channel panel made of a caption label, a text box, an attenuation up-down, a button and
''' a picture box, and exposes their text, back colors and the picture's visibility as properties
''' for a host form. Button clicks and attenuation changes are passed on as events with the control
''' itself as sender, so one handler can serve several panels. On load, both the text box and the
''' up-down start at OFF.
''' </summary>
Public Class ControlloPanelCH
    Private PulsantePremuto As Boolean
    Public Event EventoPulsantePremuto(ByVal sender As Object)
    Public Event EventoCambioAtten(ByVal sender As Object)

    Public Property LABEL As String
        Get
            Return LabelF.Text
        End Get
        Set(ByVal value As String)
            LabelF.Text = value
        End Set
    End Property
    Public Property ColorTBCH As Color
        Get
            Return TextBoxCH.BackColor
        End Get
        Set(ByVal value As Color)
            TextBoxCH.BackColor = value
        End Set
    End Property
    Public Property ColorGBAT As Color
        Get
            Return DomainUpDownAtten.BackColor
        End Get
        Set(ByVal value As Color)
            DomainUpDownAtten.BackColor = value
        End Set
    End Property
    Public Property TBCH As String
        Get
            Return TextBoxCH.Text
        End Get
        Set(ByVal value As String)
            TextBoxCH.Text = value
        End Set
    End Property
    Public Property GBAT As String
        Get
            Return DomainUpDownAtten.Text
        End Get
        Set(ByVal value As String)
            DomainUpDownAtten.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Holds true only while one of the two events is being raised. The click and selection
    ''' handlers reset it to false afterward, which discards any value an event handler assigned.
    ''' </summary>
    Public Property BUTTON As Boolean
        Get
            Return PulsantePremuto
        End Get
        Set(ByVal value As Boolean)
            PulsantePremuto = value
        End Set
    End Property
    ''' <summary>
    ''' Overlap shows or hides PictureBox1 and does nothing else.
    ''' </summary>
    Public Property Overlap As Boolean
        Get
            Return PictureBox1.Visible
        End Get
        Set(ByVal value As Boolean)
            PictureBox1.Visible = value
        End Set
    End Property

    Private Sub ButtonCH_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCH.MouseEnter
        Me.Cursor = Cursors.Hand

    End Sub
    Private Sub ButtonCH_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCH.MouseLeave
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub ButtonCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCH.Click
        ' The event is raised between the two assignments, so handlers read BUTTON as true. Once
        ' they return, it is false again.
        BUTTON = True
        RaiseEvent EventoPulsantePremuto(Me)
        BUTTON = False
    End Sub
    Private Sub ControlloPanelCH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BUTTON = False

        ' Assigning SelectedItem here can raise SelectedItemChanged, and so EventoCambioAtten,
        ' while the control is still loading.
        DomainUpDownAtten.SelectedItem = "OFF"
        TextBoxCH.Text = "OFF"
    End Sub
    ''' <summary>
    ''' Overwrites ColorTBCH and ColorGBAT, so those must be set after BackColor if they are meant
    ''' to differ from it.
    ''' </summary>
    Private Sub ControlloPanelCH_BackColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.BackColorChanged
        DomainUpDownAtten.BackColor = Me.BackColor
        TextBoxCH.BackColor = Me.BackColor
    End Sub
    Private Sub DomainUpDownAtten_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDownAtten.SelectedItemChanged
        BUTTON = True
        RaiseEvent EventoCambioAtten(Me)
        BUTTON = False
    End Sub
End Class
