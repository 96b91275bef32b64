Partial Public Class izracunPogonUzadTrakcija_Form

    ''' <summary>
    ''' The key the report lists this window's rows under (podaciDizalo_Form.AddControlRow reads it
    ''' from every printed window).
    ''' </summary>
    Public ReadOnly Property Form As String
        Get
            Return "izracunPogonUzadTrakcija"
        End Get
    End Property

    ''' <summary>
    ''' The name the report's header row shows for this window.
    ''' </summary>
    Public Function GetFormNazivi() As String
        Return Me.Text
    End Function

End Class
