Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

#Region "Kontrole pod drugim imenima"
    ''' <summary>
    ''' The car guide-rail profile boxes. updateDimensions_cr fills EditBox15 to EditBox1,
    ''' TextBox22, TextBox16, TextBox9 and TextBox8 from the rail catalogue; procitajPolja and the
    ''' car-rail handlers reach the same boxes under these names.
    ''' </summary>
    Private ReadOnly Property GetK0Box As TextBox
        Get
            Return EditBox1
        End Get
    End Property

    Private ReadOnly Property SetEditBox1 As TextBox
        Get
            Return EditBox1
        End Get
    End Property

    Private ReadOnly Property GetEditBox10 As TextBox
        Get
            Return EditBox10
        End Get
    End Property

    Private ReadOnly Property GetEditBox11 As TextBox
        Get
            Return EditBox11
        End Get
    End Property

    Private ReadOnly Property GetEditBox12 As TextBox
        Get
            Return EditBox12
        End Get
    End Property

    Private ReadOnly Property GetEditBox13 As TextBox
        Get
            Return EditBox13
        End Get
    End Property

    Private ReadOnly Property GetDeltOsBox As TextBox
        Get
            Return EditBox14
        End Get
    End Property

    Private ReadOnly Property SetEditBox14 As TextBox
        Get
            Return EditBox14
        End Get
    End Property

    Private ReadOnly Property GetEditBox15 As TextBox
        Get
            Return EditBox15
        End Get
    End Property

    Private ReadOnly Property GetFrdsOsBox As TextBox
        Get
            Return EditBox2
        End Get
    End Property

    Private ReadOnly Property SetEditBox2 As TextBox
        Get
            Return EditBox2
        End Get
    End Property

    Private ReadOnly Property GetBufzzBox As TextBox
        Get
            Return EditBox3
        End Get
    End Property

    Private ReadOnly Property SetEditBox3 As TextBox
        Get
            Return EditBox3
        End Get
    End Property

    Private ReadOnly Property GetEditBox4 As TextBox
        Get
            Return EditBox4
        End Get
    End Property

    Private ReadOnly Property GetEditBox5 As TextBox
        Get
            Return EditBox5
        End Get
    End Property

    Private ReadOnly Property GetZrnOsBox As TextBox
        Get
            Return EditBox6
        End Get
    End Property

    Private ReadOnly Property SetEditBox6 As TextBox
        Get
            Return EditBox6
        End Get
    End Property

    Private ReadOnly Property GetEditBox7 As TextBox
        Get
            Return EditBox7
        End Get
    End Property

    Private ReadOnly Property GetStatikaOsBox As TextBox
        Get
            Return EditBox8
        End Get
    End Property

    Private ReadOnly Property SetEditBox8 As TextBox
        Get
            Return EditBox8
        End Get
    End Property

    Private ReadOnly Property GetEditBox9 As TextBox
        Get
            Return EditBox9
        End Get
    End Property

    Private ReadOnly Property tbVodY As TextBox
        Get
            Return TextBox16
        End Get
    End Property

    Private ReadOnly Property GetDyzOsBox As TextBox
        Get
            Return TextBox22
        End Get
    End Property

    Private ReadOnly Property SetTextBox22 As TextBox
        Get
            Return TextBox22
        End Get
    End Property

    Private ReadOnly Property txt_m_Osigurac_cr As TextBox
        Get
            Return TextBox8
        End Get
    End Property

    Private ReadOnly Property txt_Rm_cr As TextBox
        Get
            Return TextBox9
        End Get
    End Property

    ''' <summary>
    ''' The counterweight guide-rail profile boxes. updateDimensions_cwr fills DataTextBox09 to
    ''' DataTextBox01, TextBox32, DataBox13, DataBox1 and DataBox8; procitajPolja and the
    ''' counterweight-rail handlers reach the same boxes under these names.
    ''' </summary>
    Private ReadOnly Property txt_iyy_cwr As TextBox
        Get
            Return DataBox1
        End Get
    End Property

    Private ReadOnly Property GetGlobStat1Box As TextBox
        Get
            Return DataBox13
        End Get
    End Property

    Private ReadOnly Property txt_Rm_cwr As TextBox
        Get
            Return DataBox8
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox01 As TextBox
        Get
            Return DataTextBox01
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox02 As TextBox
        Get
            Return DataTextBox02
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox03 As TextBox
        Get
            Return DataTextBox03
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox04 As TextBox
        Get
            Return DataTextBox04
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox05 As TextBox
        Get
            Return DataTextBox05
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox06 As TextBox
        Get
            Return DataTextBox06
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox07 As TextBox
        Get
            Return DataTextBox07
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox08 As TextBox
        Get
            Return DataTextBox08
        End Get
    End Property

    Private ReadOnly Property GetDataTextBox09 As TextBox
        Get
            Return DataTextBox09
        End Get
    End Property

    Private ReadOnly Property GetKx7Box As TextBox
        Get
            Return SetDataTextBox12
        End Get
    End Property

    Private ReadOnly Property GetDyzWr1Box As TextBox
        Get
            Return TextBox32
        End Get
    End Property

    Private ReadOnly Property SetTextBox32 As TextBox
        Get
            Return TextBox32
        End Get
    End Property

    ''' <summary>
    ''' The boxes of the four load positions. ApplyReportSlot0 to 2 and ApplyInputModeState pass
    ''' dim180va to dX_TextBox to the handlers, which write the stored value back under the cijev_
    ''' names, and procitajPolja reads them as AuxTextBox01 to 08.
    ''' </summary>
    Private ReadOnly Property AuxTextBox05 As TextBox
        Get
            Return dim180ra
        End Get
    End Property

    Private ReadOnly Property cijev_protuteg_TextBox As TextBox
        Get
            Return dim180ra
        End Get
    End Property

    Private ReadOnly Property AuxTextBox01 As TextBox
        Get
            Return dim180va
        End Get
    End Property

    Private ReadOnly Property cijev_vis_TextBox As TextBox
        Get
            Return dim180va
        End Get
    End Property

    Private ReadOnly Property AuxTextBox06 As TextBox
        Get
            Return dim360ra
        End Get
    End Property

    Private ReadOnly Property cijev_kabina_TextBox As TextBox
        Get
            Return dim360ra
        End Get
    End Property

    Private ReadOnly Property AuxTextBox02 As TextBox
        Get
            Return dim360va
        End Get
    End Property

    Private ReadOnly Property cijev_gornje_TextBox As TextBox
        Get
            Return dim360va
        End Get
    End Property

    Private ReadOnly Property AuxTextBox07 As TextBox
        Get
            Return dimhrra360
        End Get
    End Property

    Private ReadOnly Property cijev_gore_jame_TextBox As TextBox
        Get
            Return dimhrra360
        End Get
    End Property

    Private ReadOnly Property AuxTextBox03 As TextBox
        Get
            Return dimhrva360
        End Get
    End Property

    Private ReadOnly Property cijev_donje_TextBox As TextBox
        Get
            Return dimhrva360
        End Get
    End Property

    Private ReadOnly Property AuxTextBox04 As TextBox
        Get
            Return dq_TextBox
        End Get
    End Property

    Private ReadOnly Property cijev_vod_TextBox As TextBox
        Get
            Return dq_TextBox
        End Get
    End Property

    Private ReadOnly Property AuxTextBox08 As TextBox
        Get
            Return Dx_TextBox
        End Get
    End Property

    Private ReadOnly Property cijev_dole_jame_TextBox As TextBox
        Get
            Return Dx_TextBox
        End Get
    End Property

    ''' <summary>
    ''' The ram-stage boxes of the pistons, read by procitajPolja under these names.
    ''' </summary>
    Private ReadOnly Property AuxTextBox13 As TextBox
        Get
            Return tbDin1
        End Get
    End Property

    Private ReadOnly Property AuxTextBox12 As TextBox
        Get
            Return tbDin3
        End Get
    End Property

    Private ReadOnly Property AuxTextBox14 As TextBox
        Get
            Return tbl1
        End Get
    End Property

    Private ReadOnly Property InputBox15 As TextBox
        Get
            Return tbl3
        End Get
    End Property

    ''' <summary>
    ''' The distance the code reads and writes through GetValueBox04.
    ''' </summary>
    Private ReadOnly Property rastojanje_od_kraja_do_betona_TextBox As TextBox
        Get
            Return GetValueBox04
        End Get
    End Property

    Private ReadOnly Property SetValueBox04 As TextBox
        Get
            Return GetValueBox04
        End Get
    End Property

    ''' <summary>
    ''' The cylinder-base boxes that postaviBazuCyl passes to their handlers.
    ''' </summary>
    Private ReadOnly Property TextBox122 As TextBox
        Get
            Return GetTextBox122
        End Get
    End Property

    Private ReadOnly Property TextBox5 As TextBox
        Get
            Return tbMk2
        End Get
    End Property

    Private ReadOnly Property TextBox72 As TextBox
        Get
            Return tbMvr
        End Get
    End Property

    ''' <summary>
    ''' The radio buttons that the picture setters read under these names.
    ''' </summary>
    Private ReadOnly Property OptionButton01 As RadioButton
        Get
            Return GetOptionButton01
        End Get
    End Property

    Private ReadOnly Property OptionButton02 As RadioButton
        Get
            Return GetOptionButton02
        End Get
    End Property

    Private ReadOnly Property OptionButton03 As RadioButton
        Get
            Return GetOptionButton03
        End Get
    End Property

    Private ReadOnly Property RadioButton1 As RadioButton
        Get
            Return GetRadioButton1
        End Get
    End Property

    Private ReadOnly Property RadioButton18 As RadioButton
        Get
            Return GetRadioButton18
        End Get
    End Property

    Private ReadOnly Property RadioButton19 As RadioButton
        Get
            Return GetRadioButton19
        End Get
    End Property

    Private ReadOnly Property RadioButton2 As RadioButton
        Get
            Return GetRadioButton2
        End Get
    End Property

    Private ReadOnly Property RadioButton3 As RadioButton
        Get
            Return GetRadioButton3
        End Get
    End Property

    Private ReadOnly Property RadioButton32 As RadioButton
        Get
            Return GetRadioButton32
        End Get
    End Property

    Private ReadOnly Property RadioButton4 As RadioButton
        Get
            Return GetRadioButton4
        End Get
    End Property

    Private ReadOnly Property RadioButton5 As RadioButton
        Get
            Return GetRadioButton5
        End Get
    End Property

    Private ReadOnly Property RadioButton6 As RadioButton
        Get
            Return GetRadioButton6
        End Get
    End Property

    ''' <summary>
    ''' Lists that other parts of the form read under these names: the lift type, the machine
    ''' position, the drive kind and the suspension factor (kept in step with GetComboBox18).
    ''' </summary>
    Private ReadOnly Property ComboBox16 As ComboBox
        Get
            Return GetComboBox16
        End Get
    End Property

    Private ReadOnly Property cbTipPogona As ComboBox
        Get
            Return GetOptionCombo27
        End Get
    End Property

    Private ReadOnly Property OptionCombo28 As ComboBox
        Get
            Return GetOptionCombo28
        End Get
    End Property

    Private ReadOnly Property GetSuspensionFactorCombo As ComboBox
        Get
            Return GetPistonLoadComboBox
        End Get
    End Property

    ''' <summary>
    ''' The switches and position boxes of the four load positions under the names ApplyModeSettings
    ''' (podaciDizalo_Form.CarPositionAndMachineLocation.vb) uses: each of its groups sets the same force box (NinthTextBox,
    ''' SeventhTextBox, SixthTextBox, FifthTextBox) as ApplyReportSlot0 to 2 and ApplyInputModeState,
    ''' which read these switches.
    ''' </summary>
    Private ReadOnly Property CheckBoxGazistePrebacivoDaLiPre As CheckBox
        Get
            Return bezVi180
        End Get
    End Property

    Private ReadOnly Property TextBoxNazivGazistePo As TextBox
        Get
            Return dim180va
        End Get
    End Property

    Private ReadOnly Property TextBoxKuceGazistePo As TextBox
        Get
            Return dim180ra
        End Get
    End Property

    Private ReadOnly Property CheckBoxGazisteGoreFiksiraoDaLiPren As CheckBox
        Get
            Return bezVi360
        End Get
    End Property

    Private ReadOnly Property TextBoxVisinaGazisteGoreFiksiraoPo As TextBox
        Get
            Return dim360va
        End Get
    End Property

    Private ReadOnly Property TextBoxVisinaGazisteDoleFiksiraoPo As TextBox
        Get
            Return dim360ra
        End Get
    End Property

    Private ReadOnly Property CheckBoxGazisteDoleFiksiraoDaLiPren As CheckBox
        Get
            Return bezHr360
        End Get
    End Property

    Private ReadOnly Property TextBoxNazivGazistePrenosivogaDoleFiksiranogaPo As TextBox
        Get
            Return dimhrva360
        End Get
    End Property

    Private ReadOnly Property TextBoxVisinaGazisteDoleFiksiranogaPrenosivogaPo As TextBox
        Get
            Return dimhrra360
        End Get
    End Property

    Private ReadOnly Property CheckBoxGazisteDodatnoDaLiPren As RadioButton
        Get
            Return jedinicni_RadioButton
        End Get
    End Property

    Private ReadOnly Property TextBoxNazivGazisteDodatnogPo As TextBox
        Get
            Return dq_TextBox
        End Get
    End Property

    Private ReadOnly Property TextBoxVisinaGazisteDodatnogPo As TextBox
        Get
            Return dX_TextBox
        End Get
    End Property
#End Region

End Class
