' Mono's Windows Forms wants one thread at a time: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Places a control on a shown form, as a program does, and reaches its inner controls by name.
''' </summary>
Module Ospita
    Function SuForm(Of T As Control)(ByVal c As T) As T
        Dim f As New Form()
        f.Controls.Add(c)
        f.Show()
        Application.DoEvents()
        Return c
    End Function

    Function Interno(ByVal c As Control, ByVal nome As String) As Control
        Return c.Controls.Find(nome, True)(0)
    End Function

    ''' <summary>
    ''' Moves the mouse onto the named inner button and off again, checking the look on each side.
    ''' </summary>
    Sub Passa(ByVal c As Control, ByVal nome As String)
        Dim b As Button = Interno(c, nome)
        Chiama(b, "OnMouseEnter")
        Assert.Equal(Cursors.Hand, c.Cursor)
        Assert.Equal(FlatStyle.Popup, b.FlatStyle)
        Chiama(b, "OnMouseLeave")
        Assert.Equal(Cursors.Default, c.Cursor)
        Assert.Equal(FlatStyle.Flat, b.FlatStyle)
    End Sub

    Private Sub Chiama(ByVal b As Button, ByVal metodo As String)
        b.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub
End Module
