Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The contents page is the main form. It must be the default instance, because every
        ''' page's "zurück" shows that instance again.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Lineare_Gleichungen_neu.Linear0
        End Sub

        ''' <summary>
        ''' Under Mono, labels with AutoSize and a border draw no text unless the compatible
        ''' (GDI+) text rendering is used.
        ''' </summary>
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
