Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the lists that choose from the catalogues: the rope types and the car and
    ''' counterweight rail profiles.
    ''' </summary>
    Private Sub postaviPopiseKataloga()
        postaviPopisTipovaUzadi()
        postaviPopisVodilica(SelectorTwo, SelectorOne, izracunVodilice_Form.GetModeCombo)
        postaviPopisVodilica(SelectorThree, SelectorFour, izracunVodilice_Form.GetMaterialCombo)
    End Sub

    ''' <summary>
    ''' Lists the rope types of the catalogue in GetComboBox51 in catalogue order, since
    ''' postaviVrijednostiTipUzadi reads the catalogue entry at the selected index.
    ''' </summary>
    Private Sub postaviPopisTipovaUzadi()
        ModelData.UcitajTipoveUzadi()
        For Each uze As ModelData.RopeType In My.Application.tipoviUzadi
            If uze._name IsNot Nothing Then GetComboBox51.Items.Add(uze._name)
        Next
        ModelData.ZatvoriTipoveUzadi()
    End Sub

    ''' <summary>
    ''' Lists the profiles of the rail catalogue that the rail kind selects, the one
    ''' updateDimensions_cr and _cwr read (kind 1 the second catalogue, any other the first), in
    ''' the profile list of this window and in its mirror on the guide-rail window, in catalogue
    ''' order, since the selected index picks the entry. The names are replaced in place, so the
    ''' selected profile stays selected.
    ''' </summary>
    Private Sub postaviPopisVodilica(ByVal vrsta As ComboBox, ByVal tip As ComboBox, ByVal tipNaVodilicama As ComboBox)
        Dim katalog() As ModelData.RailProfile = My.Application.vodiliceVrsta0
        If vrsta.SelectedIndex = 1 Then katalog = My.Application.vodiliceVrsta1
        For Each popis As ComboBox In {tip, tipNaVodilicama}
            For i As Integer = 0 To katalog.Length - 1
                If i < popis.Items.Count Then
                    popis.Items(i) = katalog(i)._recordName
                Else
                    popis.Items.Add(katalog(i)._recordName)
                End If
            Next
        Next
    End Sub

End Class
