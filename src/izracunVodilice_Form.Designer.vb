Partial Public Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initLanguage()

        Dim naziv() As String = {nazivniPrednji_msg, nazivniDesni_msg, nazivniStraznji_msg, nazivniLijevi_msg}
        Dim nazivNormalanRad() As String = {nazivniPrednji_msg, nazivniDesni_msg, nazivniStraznji_msg, nazivniLijevi_msg}
        djelovanjeSigurnosnog_cr_arr_GroupBox = New Windows.Forms.GroupBox(3) {}
        normalanRadUkrcavanje_cr_arr_GroupBox = New Windows.Forms.GroupBox(3) {}
        normalanRad_cr_arr_GroupBox = New Windows.Forms.GroupBox(3) {}
        xQ_s1_TextBox = New TextBox(3) {}
        yQ_s1_TextBox = New TextBox(3) {}
        xQ_s1_unit_Label = New Label(3) {}
        yQ_s1_unit_Label = New Label(3) {}
        xQ_s2_TextBox = New TextBox(3) {}
        yQ_s2_TextBox = New TextBox(3) {}
        xQ_s2_unit_Label = New Label(3) {}
        yQ_s2_unit_Label = New Label(3) {}
        xQ_s3_TextBox = New TextBox(3) {}
        yQ_s3_TextBox = New TextBox(3) {}
        xQ_s3_unit_Label = New Label(3) {}
        yQ_s3_unit_Label = New Label(3) {}
        Fx_cr_s1_TextBox = New TextBox(3) {}
        Fy_cr_s1_TextBox = New TextBox(3) {}
        eMy_cr_s1_TextBox = New TextBox(3) {}
        eMx_cr_s1_TextBox = New TextBox(3) {}
        sigmax_cr_s1_TextBox = New TextBox(3) {}
        sigmay_cr_s1_TextBox = New TextBox(3) {}
        sigmam_cr_s1_TextBox = New TextBox(3) {}
        sigma_cr_s1_TextBox = New TextBox(3) {}
        sigmac_cr_s1_TextBox = New TextBox(3) {}
        sigmaF_cr_s1_TextBox = New TextBox(3) {}
        deltax_cr_s1_TextBox = New TextBox(3) {}
        deltay_cr_s1_TextBox = New TextBox(3) {}
        Fx_cr_s2_TextBox = New TextBox(3) {}
        Fy_cr_s2_TextBox = New TextBox(3) {}
        eMy_cr_s2_TextBox = New TextBox(3) {}
        eMx_cr_s2_TextBox = New TextBox(3) {}
        sigmax_cr_s2_TextBox = New TextBox(3) {}
        sigmay_cr_s2_TextBox = New TextBox(3) {}
        sigmam_cr_s2_TextBox = New TextBox(3) {}
        sigma_cr_s2_TextBox = New TextBox(3) {}
        sigmac_cr_s2_TextBox = New TextBox(3) {}
        sigmaF_cr_s2_TextBox = New TextBox(3) {}
        deltax_cr_s2_TextBox = New TextBox(3) {}
        deltay_cr_s2_TextBox = New TextBox(3) {}
        Fx_cr_s3_TextBox = New TextBox(3) {}
        Fy_cr_s3_TextBox = New TextBox(3) {}
        eMy_cr_s3_TextBox = New TextBox(3) {}
        eMx_cr_s3_TextBox = New TextBox(3) {}
        sigmax_cr_s3_TextBox = New TextBox(3) {}
        sigmay_cr_s3_TextBox = New TextBox(3) {}
        sigmam_cr_s3_TextBox = New TextBox(3) {}
        sigma_cr_s3_TextBox = New TextBox(3) {}
        sigmac_cr_s3_TextBox = New TextBox(3) {}
        sigmaF_cr_s3_TextBox = New TextBox(3) {}
        deltax_cr_s3_TextBox = New TextBox(3) {}
        deltay_cr_s3_TextBox = New TextBox(3) {}
        Fx_cr_s1_unit_Label = New Label(3) {}
        Fy_cr_s1_unit_Label = New Label(3) {}
        eMy_cr_s1_unit_Label = New Label(3) {}
        eMx_cr_s1_unit_Label = New Label(3) {}
        sigmax_cr_s1_unit_Label = New Label(3) {}
        sigmay_cr_s1_unit_Label = New Label(3) {}
        sigmam_cr_s1_unit_Label = New Label(3) {}
        sigma_cr_s1_unit_Label = New Label(3) {}
        sigmac_cr_s1_unit_Label = New Label(3) {}
        sigmaF_cr_s1_unit_Label = New Label(3) {}
        deltax_cr_s1_unit_Label = New Label(3) {}
        deltay_cr_s1_unit_Label = New Label(3) {}
        Fx_cr_s2_unit_Label = New Label(3) {}
        Fy_cr_s2_unit_Label = New Label(3) {}
        eMy_cr_s2_unit_Label = New Label(3) {}
        eMx_cr_s2_unit_Label = New Label(3) {}
        sigmax_cr_s2_unit_Label = New Label(3) {}
        sigmay_cr_s2_unit_Label = New Label(3) {}
        sigmam_cr_s2_unit_Label = New Label(3) {}
        sigma_cr_s2_unit_Label = New Label(3) {}
        sigmac_cr_s2_unit_Label = New Label(3) {}
        sigmaF_cr_s2_unit_Label = New Label(3) {}
        deltax_cr_s2_unit_Label = New Label(3) {}
        deltay_cr_s2_unit_Label = New Label(3) {}
        Fx_cr_s3_unit_Label = New Label(3) {}
        Fy_cr_s3_unit_Label = New Label(3) {}
        eMy_cr_s3_unit_Label = New Label(3) {}
        eMx_cr_s3_unit_Label = New Label(3) {}
        sigmax_cr_s3_unit_Label = New Label(3) {}
        sigmay_cr_s3_unit_Label = New Label(3) {}
        sigmam_cr_s3_unit_Label = New Label(3) {}
        sigma_cr_s3_unit_Label = New Label(3) {}
        sigmac_cr_s3_unit_Label = New Label(3) {}
        sigmaF_cr_s3_unit_Label = New Label(3) {}
        deltax_cr_s3_unit_Label = New Label(3) {}
        deltay_cr_s3_unit_Label = New Label(3) {}
        For i = 0 To 3
            djelovanjeSigurnosnog_cr_arr_GroupBox(i) = New Windows.Forms.GroupBox() : djelovanjeSigurnosnog_cr_arr_GroupBox(i).Text = djelovanjeSigurnosnog_msg & nazivNormalanRad(i) : djelovanjeSigurnosnog_cr_arr_GroupBox(i).Visible = False : djelovanjeSigurnosnog_cr_arr_GroupBox(i).Tag = ostalo : SummaryGroup.Controls.Add(djelovanjeSigurnosnog_cr_arr_GroupBox(i))
            normalanRad_cr_arr_GroupBox(i) = New Windows.Forms.GroupBox() : normalanRad_cr_arr_GroupBox(i).Text = normalanRad_msg & nazivNormalanRad(i) : normalanRad_cr_arr_GroupBox(i).Visible = False : normalanRad_cr_arr_GroupBox(i).Tag = ostalo : ResultGroup.Controls.Add(normalanRad_cr_arr_GroupBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i) = New Windows.Forms.GroupBox() : normalanRadUkrcavanje_cr_arr_GroupBox(i).Text = normalanRadUkrcavanje_msg & naziv(i) : normalanRadUkrcavanje_cr_arr_GroupBox(i).Visible = False : normalanRadUkrcavanje_cr_arr_GroupBox(i).Tag = ostalo : OptionsGroup.Controls.Add(normalanRadUkrcavanje_cr_arr_GroupBox(i))

            '' koordinate djelovanja sigurnosnog
            xQ_s1_TextBox(i) = New TextBox()
            yQ_s1_TextBox(i) = New TextBox()

            'konfiguracija tekstualnih polja:
            xQ_s1_TextBox(i).Tag = jedinica_duljine
            yQ_s1_TextBox(i).Tag = jedinica_duljine
            xQ_s1_TextBox(i).Name = "xQ_s1_TextBox"
            yQ_s1_TextBox(i).Name = "yQ_s1_TextBox"

            xQ_s1_unit_Label(i) = New Label()
            xQ_s1_unit_Label(i).Tag = ostalo
            xQ_s1_unit_Label(i).Name = "xQ_s1_unit_Label"
            xQ_s1_unit_Label(i).Text = jedinica_duljine

            yQ_s1_unit_Label(i) = New Label()
            yQ_s1_unit_Label(i).Tag = ostalo
            yQ_s1_unit_Label(i).Name = "yQ_s1_unit_Label"
            yQ_s1_unit_Label(i).Text = jedinica_duljine


            '' koordinate djelovanja normalnog - manevar s težom nosivosti ili kretanje robota bez opterećenja
            xQ_s2_TextBox(i) = New TextBox()
            yQ_s2_TextBox(i) = New TextBox()

            'konfiguracija tekstualnih polja:
            xQ_s2_TextBox(i).Tag = jedinica_duljine
            yQ_s2_TextBox(i).Tag = jedinica_duljine
            xQ_s2_TextBox(i).Name = "xQ_s1_TextBox"
            yQ_s2_TextBox(i).Name = "yQ_s1_TextBox"

            xQ_s2_unit_Label(i) = New Label()
            xQ_s2_unit_Label(i).Tag = ostalo
            xQ_s2_unit_Label(i).Name = "xQ_s1_unit_Label"
            xQ_s2_unit_Label(i).Text = jedinica_duljine

            yQ_s2_unit_Label(i) = New Label()
            yQ_s2_unit_Label(i).Tag = ostalo
            yQ_s2_unit_Label(i).Name = "yQ_s1_unit_Label"
            yQ_s2_unit_Label(i).Text = jedinica_duljine
            '' koordinate djelovanja normalnog - tijekom ukrcavanja komada
            xQ_s3_TextBox(i) = New TextBox()
            yQ_s3_TextBox(i) = New TextBox()

            'konfiguracija tekstualnih polja:
            xQ_s3_TextBox(i).Tag = jedinica_duljine
            yQ_s3_TextBox(i).Tag = jedinica_duljine
            xQ_s3_TextBox(i).Name = "xQ_s1_TextBox"
            yQ_s3_TextBox(i).Name = "yQ_s1_TextBox"

            xQ_s3_unit_Label(i) = New Label()
            xQ_s3_unit_Label(i).Tag = ostalo
            xQ_s3_unit_Label(i).Name = "xQ_s1_unit_Label"
            xQ_s3_unit_Label(i).Text = jedinica_duljine

            yQ_s3_unit_Label(i) = New Label()
            yQ_s3_unit_Label(i).Tag = ostalo
            yQ_s3_unit_Label(i).Name = "yQ_s1_unit_Label"
            yQ_s3_unit_Label(i).Text = jedinica_duljine

            '(a)reakcije u osloncima i sigurnosnog elementa - rezultat (proračuna opisanog pod b)
            Fx_cr_s1_TextBox(i) = New TextBox()
            Fy_cr_s1_TextBox(i) = New TextBox()
            eMy_cr_s1_TextBox(i) = New TextBox()
            eMx_cr_s1_TextBox(i) = New TextBox()
            sigmax_cr_s1_TextBox(i) = New TextBox()
            sigmay_cr_s1_TextBox(i) = New TextBox()
            sigmam_cr_s1_TextBox(i) = New TextBox()
            sigma_cr_s1_TextBox(i) = New TextBox()
            sigmac_cr_s1_TextBox(i) = New TextBox()
            sigmaF_cr_s1_TextBox(i) = New TextBox()
            deltax_cr_s1_TextBox(i) = New TextBox()
            deltay_cr_s1_TextBox(i) = New TextBox()

            'konfiguracija tekstualnih polja:

            Fx_cr_s1_TextBox(i).Tag = ostalo
            Fy_cr_s1_TextBox(i).Tag = ostalo
            eMy_cr_s1_TextBox(i).Tag = ostalo
            eMx_cr_s1_TextBox(i).Tag = ostalo
            sigmax_cr_s1_TextBox(i).Tag = ostalo
            sigmay_cr_s1_TextBox(i).Tag = ostalo
            sigmam_cr_s1_TextBox(i).Tag = ostalo
            sigma_cr_s1_TextBox(i).Tag = ostalo
            sigmac_cr_s1_TextBox(i).Tag = ostalo
            sigmaF_cr_s1_TextBox(i).Tag = ostalo
            deltax_cr_s1_TextBox(i).Tag = ostalo
            deltay_cr_s1_TextBox(i).Tag = ostalo

            Fx_cr_s1_TextBox(i).Name = "Fx_cr_s1_TextBox"
            Fy_cr_s1_TextBox(i).Name = "Fy_cr_s1_TextBox"
            eMy_cr_s1_TextBox(i).Name = "eMy_cr_s1_TextBox"
            eMx_cr_s1_TextBox(i).Name = "eMx_cr_s1_TextBox"
            sigmax_cr_s1_TextBox(i).Name = "sigmax_cr_s1_TextBox"
            sigmay_cr_s1_TextBox(i).Name = "sigmay_cr_s1_TextBox"
            sigmam_cr_s1_TextBox(i).Name = "sigmam_cr_s1_TextBox"
            sigma_cr_s1_TextBox(i).Name = "sigma_cr_s1_TextBox"
            sigmac_cr_s1_TextBox(i).Name = "sigmac_cr_s1_TextBox"
            sigmaF_cr_s1_TextBox(i).Name = "sigmaF_cr_s1_TextBox"
            deltax_cr_s1_TextBox(i).Name = "deltax_cr_s1_TextBox"
            deltay_cr_s1_TextBox(i).Name = "deltay_cr_s1_TextBox"


            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(xQ_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(yQ_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(Fx_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(Fy_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(eMy_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(eMx_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmax_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmay_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmam_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigma_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmac_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmaF_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(deltax_cr_s1_TextBox(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(deltay_cr_s1_TextBox(i))

            'konfiguracija tekstualnih polja:
            Fx_cr_s1_unit_Label(i) = New Label()
            Fy_cr_s1_unit_Label(i) = New Label()
            eMy_cr_s1_unit_Label(i) = New Label()
            eMx_cr_s1_unit_Label(i) = New Label()
            sigmax_cr_s1_unit_Label(i) = New Label()
            sigmay_cr_s1_unit_Label(i) = New Label()
            sigmam_cr_s1_unit_Label(i) = New Label()
            sigma_cr_s1_unit_Label(i) = New Label()
            sigmac_cr_s1_unit_Label(i) = New Label()
            sigmaF_cr_s1_unit_Label(i) = New Label()
            deltax_cr_s1_unit_Label(i) = New Label()
            deltay_cr_s1_unit_Label(i) = New Label()

            Fx_cr_s1_unit_Label(i).Tag = ostalo
            Fy_cr_s1_unit_Label(i).Tag = ostalo
            eMy_cr_s1_unit_Label(i).Tag = ostalo
            eMx_cr_s1_unit_Label(i).Tag = ostalo
            sigmax_cr_s1_unit_Label(i).Tag = ostalo
            sigmay_cr_s1_unit_Label(i).Tag = ostalo
            sigmam_cr_s1_unit_Label(i).Tag = ostalo
            sigma_cr_s1_unit_Label(i).Tag = ostalo
            sigmac_cr_s1_unit_Label(i).Tag = ostalo
            sigmaF_cr_s1_unit_Label(i).Tag = ostalo
            deltax_cr_s1_unit_Label(i).Tag = ostalo
            deltay_cr_s1_unit_Label(i).Tag = ostalo

            Fx_cr_s1_unit_Label(i).Name = "Fx_cr_s1_unit_Label"
            Fy_cr_s1_unit_Label(i).Name = "Fy_cr_s1_unit_Label"
            eMy_cr_s1_unit_Label(i).Name = "eMy_cr_s1_unit_Label"
            eMx_cr_s1_unit_Label(i).Name = "eMx_cr_s1_unit_Label"
            sigmax_cr_s1_unit_Label(i).Name = "sigmax_cr_s1_unit_Label"
            sigmay_cr_s1_unit_Label(i).Name = "sigmay_cr_s1_unit_Label"
            sigmam_cr_s1_unit_Label(i).Name = "sigmam_cr_s1_unit_Label"
            sigma_cr_s1_unit_Label(i).Name = "sigma_cr_s1_unit_Label"
            sigmac_cr_s1_unit_Label(i).Name = "sigmac_cr_s1_unit_Label"
            sigmaF_cr_s1_unit_Label(i).Name = "sigmaF_cr_s1_unit_Label"
            deltax_cr_s1_unit_Label(i).Name = "deltax_cr_s1_unit_Label"
            deltay_cr_s1_unit_Label(i).Name = "deltay_cr_s1_unit_Label"

            Fx_cr_s1_unit_Label(i).Text = jedinica_sile
            Fy_cr_s1_unit_Label(i).Text = jedinica_sile
            eMy_cr_s1_unit_Label(i).Text = jedinica_momenta
            eMx_cr_s1_unit_Label(i).Text = jedinica_momenta
            sigmax_cr_s1_unit_Label(i).Text = jedinica_naprezanja
            sigmay_cr_s1_unit_Label(i).Text = jedinica_naprezanja
            sigmam_cr_s1_unit_Label(i).Text = jedinica_naprezanja
            sigma_cr_s1_unit_Label(i).Text = jedinica_naprezanja
            sigmac_cr_s1_unit_Label(i).Text = jedinica_naprezanja
            sigmaF_cr_s1_unit_Label(i).Text = jedinica_naprezanja
            deltax_cr_s1_unit_Label(i).Text = jedinica_duljine
            deltay_cr_s1_unit_Label(i).Text = jedinica_duljine


            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(xQ_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(yQ_s1_unit_Label(i))

            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(Fx_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(Fy_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(eMy_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(eMx_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmax_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmay_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmam_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigma_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmac_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(sigmaF_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(deltax_cr_s1_unit_Label(i))
            djelovanjeSigurnosnog_cr_arr_GroupBox(i).Controls.Add(deltay_cr_s1_unit_Label(i))

            '(a)reakcije u osloncima i sigurnosnog elementa - rezultat (proračuna opisanog pod b)
            Fx_cr_s2_TextBox(i) = New TextBox()
            Fy_cr_s2_TextBox(i) = New TextBox()
            eMy_cr_s2_TextBox(i) = New TextBox()
            eMx_cr_s2_TextBox(i) = New TextBox()
            sigmax_cr_s2_TextBox(i) = New TextBox()
            sigmay_cr_s2_TextBox(i) = New TextBox()
            sigmam_cr_s2_TextBox(i) = New TextBox()
            sigma_cr_s2_TextBox(i) = New TextBox()
            sigmac_cr_s2_TextBox(i) = New TextBox()
            sigmaF_cr_s2_TextBox(i) = New TextBox()
            deltax_cr_s2_TextBox(i) = New TextBox()
            deltay_cr_s2_TextBox(i) = New TextBox()

            'konfiguracija tekstualnih polja:

            Fx_cr_s2_TextBox(i).Tag = ostalo
            Fy_cr_s2_TextBox(i).Tag = ostalo
            eMy_cr_s2_TextBox(i).Tag = ostalo
            eMx_cr_s2_TextBox(i).Tag = ostalo
            sigmax_cr_s2_TextBox(i).Tag = ostalo
            sigmay_cr_s2_TextBox(i).Tag = ostalo
            sigmam_cr_s2_TextBox(i).Tag = ostalo
            sigma_cr_s2_TextBox(i).Tag = ostalo
            sigmac_cr_s2_TextBox(i).Tag = ostalo
            sigmaF_cr_s2_TextBox(i).Tag = ostalo
            deltax_cr_s2_TextBox(i).Tag = ostalo
            deltay_cr_s2_TextBox(i).Tag = ostalo

            Fx_cr_s2_TextBox(i).Name = "Fx_cr_s1_TextBox"
            Fy_cr_s2_TextBox(i).Name = "Fy_cr_s1_TextBox"
            eMy_cr_s2_TextBox(i).Name = "eMy_cr_s1_TextBox"
            eMx_cr_s2_TextBox(i).Name = "eMx_cr_s1_TextBox"
            sigmax_cr_s2_TextBox(i).Name = "sigmax_cr_s1_TextBox"
            sigmay_cr_s2_TextBox(i).Name = "sigmay_cr_s1_TextBox"
            sigmam_cr_s2_TextBox(i).Name = "sigmam_cr_s1_TextBox"
            sigma_cr_s2_TextBox(i).Name = "sigma_cr_s1_TextBox"
            sigmac_cr_s2_TextBox(i).Name = "sigmac_cr_s1_TextBox"
            sigmaF_cr_s2_TextBox(i).Name = "sigmaF_cr_s1_TextBox"
            deltax_cr_s2_TextBox(i).Name = "deltax_cr_s1_TextBox"
            deltay_cr_s2_TextBox(i).Name = "deltay_cr_s1_TextBox"

            normalanRad_cr_arr_GroupBox(i).Controls.Add(xQ_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(yQ_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(Fx_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(Fy_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(eMy_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(eMx_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmax_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmay_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmam_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigma_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmac_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmaF_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(deltax_cr_s2_TextBox(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(deltay_cr_s2_TextBox(i))

            'konfiguracija tekstualnih polja:
            Fx_cr_s2_unit_Label(i) = New Label()
            Fy_cr_s2_unit_Label(i) = New Label()
            eMy_cr_s2_unit_Label(i) = New Label()
            eMx_cr_s2_unit_Label(i) = New Label()
            sigmax_cr_s2_unit_Label(i) = New Label()
            sigmay_cr_s2_unit_Label(i) = New Label()
            sigmam_cr_s2_unit_Label(i) = New Label()
            sigma_cr_s2_unit_Label(i) = New Label()
            sigmac_cr_s2_unit_Label(i) = New Label()
            sigmaF_cr_s2_unit_Label(i) = New Label()
            deltax_cr_s2_unit_Label(i) = New Label()
            deltay_cr_s2_unit_Label(i) = New Label()

            Fx_cr_s2_unit_Label(i).Tag = ostalo
            Fy_cr_s2_unit_Label(i).Tag = ostalo
            eMy_cr_s2_unit_Label(i).Tag = ostalo
            eMx_cr_s2_unit_Label(i).Tag = ostalo
            sigmax_cr_s2_unit_Label(i).Tag = ostalo
            sigmay_cr_s2_unit_Label(i).Tag = ostalo
            sigmam_cr_s2_unit_Label(i).Tag = ostalo
            sigma_cr_s2_unit_Label(i).Tag = ostalo
            sigmac_cr_s2_unit_Label(i).Tag = ostalo
            sigmaF_cr_s2_unit_Label(i).Tag = ostalo
            deltax_cr_s2_unit_Label(i).Tag = ostalo
            deltay_cr_s2_unit_Label(i).Tag = ostalo

            Fx_cr_s2_unit_Label(i).Name = "Fx_cr_s1_unit_Label"
            Fy_cr_s2_unit_Label(i).Name = "Fy_cr_s1_unit_Label"
            eMy_cr_s2_unit_Label(i).Name = "eMy_cr_s1_unit_Label"
            eMx_cr_s2_unit_Label(i).Name = "eMx_cr_s1_unit_Label"
            sigmax_cr_s2_unit_Label(i).Name = "sigmax_cr_s1_unit_Label"
            sigmay_cr_s2_unit_Label(i).Name = "sigmay_cr_s1_unit_Label"
            sigmam_cr_s2_unit_Label(i).Name = "sigmam_cr_s1_unit_Label"
            sigma_cr_s2_unit_Label(i).Name = "sigma_cr_s1_unit_Label"
            sigmac_cr_s2_unit_Label(i).Name = "sigmac_cr_s1_unit_Label"
            sigmaF_cr_s2_unit_Label(i).Name = "sigmaF_cr_s1_unit_Label"
            deltax_cr_s2_unit_Label(i).Name = "deltax_cr_s1_unit_Label"
            deltay_cr_s2_unit_Label(i).Name = "deltay_cr_s1_unit_Label"

            Fx_cr_s2_unit_Label(i).Text = jedinica_sile
            Fy_cr_s2_unit_Label(i).Text = jedinica_sile
            eMy_cr_s2_unit_Label(i).Text = jedinica_momenta
            eMx_cr_s2_unit_Label(i).Text = jedinica_momenta
            sigmax_cr_s2_unit_Label(i).Text = jedinica_naprezanja
            sigmay_cr_s2_unit_Label(i).Text = jedinica_naprezanja
            sigmam_cr_s2_unit_Label(i).Text = jedinica_naprezanja
            sigma_cr_s2_unit_Label(i).Text = jedinica_naprezanja
            sigmac_cr_s2_unit_Label(i).Text = jedinica_naprezanja
            sigmaF_cr_s2_unit_Label(i).Text = jedinica_naprezanja
            deltax_cr_s2_unit_Label(i).Text = jedinica_duljine
            deltay_cr_s2_unit_Label(i).Text = jedinica_duljine

            normalanRad_cr_arr_GroupBox(i).Controls.Add(xQ_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(yQ_s2_unit_Label(i))

            normalanRad_cr_arr_GroupBox(i).Controls.Add(Fx_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(Fy_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(eMy_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(eMx_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmax_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmay_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmam_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigma_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmac_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(sigmaF_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(deltax_cr_s2_unit_Label(i))
            normalanRad_cr_arr_GroupBox(i).Controls.Add(deltay_cr_s2_unit_Label(i))

            '(a)reakcije u osloncima i sigurnosnog elementa - rezultat (proračuna opisanog pod b)
            Fx_cr_s3_TextBox(i) = New TextBox()
            Fy_cr_s3_TextBox(i) = New TextBox()
            eMy_cr_s3_TextBox(i) = New TextBox()
            eMx_cr_s3_TextBox(i) = New TextBox()
            sigmax_cr_s3_TextBox(i) = New TextBox()
            sigmay_cr_s3_TextBox(i) = New TextBox()
            sigmam_cr_s3_TextBox(i) = New TextBox()
            sigma_cr_s3_TextBox(i) = New TextBox()
            sigmac_cr_s3_TextBox(i) = New TextBox()
            sigmaF_cr_s3_TextBox(i) = New TextBox()
            deltax_cr_s3_TextBox(i) = New TextBox()
            deltay_cr_s3_TextBox(i) = New TextBox()

            'konfiguracija tekstualnih polja:

            Fx_cr_s3_TextBox(i).Tag = ostalo
            Fy_cr_s3_TextBox(i).Tag = ostalo
            eMy_cr_s3_TextBox(i).Tag = ostalo
            eMx_cr_s3_TextBox(i).Tag = ostalo
            sigmax_cr_s3_TextBox(i).Tag = ostalo
            sigmay_cr_s3_TextBox(i).Tag = ostalo
            sigmam_cr_s3_TextBox(i).Tag = ostalo
            sigma_cr_s3_TextBox(i).Tag = ostalo
            sigmac_cr_s3_TextBox(i).Tag = ostalo
            sigmaF_cr_s3_TextBox(i).Tag = ostalo
            deltax_cr_s3_TextBox(i).Tag = ostalo
            deltay_cr_s3_TextBox(i).Tag = ostalo

            Fx_cr_s3_TextBox(i).Name = "Fx_cr_s1_TextBox"
            Fy_cr_s3_TextBox(i).Name = "Fy_cr_s1_TextBox"
            eMy_cr_s3_TextBox(i).Name = "eMy_cr_s1_TextBox"
            eMx_cr_s3_TextBox(i).Name = "eMx_cr_s1_TextBox"
            sigmax_cr_s3_TextBox(i).Name = "sigmax_cr_s1_TextBox"
            sigmay_cr_s3_TextBox(i).Name = "sigmay_cr_s1_TextBox"
            sigmam_cr_s3_TextBox(i).Name = "sigmam_cr_s1_TextBox"
            sigma_cr_s3_TextBox(i).Name = "sigma_cr_s1_TextBox"
            sigmac_cr_s3_TextBox(i).Name = "sigmac_cr_s1_TextBox"
            sigmaF_cr_s3_TextBox(i).Name = "sigmaF_cr_s1_TextBox"
            deltax_cr_s3_TextBox(i).Name = "deltax_cr_s1_TextBox"
            deltay_cr_s3_TextBox(i).Name = "deltay_cr_s1_TextBox"

            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(xQ_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(yQ_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(Fx_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(Fy_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(eMy_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(eMx_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmax_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmay_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmam_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigma_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmac_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmaF_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(deltax_cr_s3_TextBox(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(deltay_cr_s3_TextBox(i))

            'konfiguracija tekstualnih polja:
            Fx_cr_s3_unit_Label(i) = New Label()
            Fy_cr_s3_unit_Label(i) = New Label()
            eMy_cr_s3_unit_Label(i) = New Label()
            eMx_cr_s3_unit_Label(i) = New Label()
            sigmax_cr_s3_unit_Label(i) = New Label()
            sigmay_cr_s3_unit_Label(i) = New Label()
            sigmam_cr_s3_unit_Label(i) = New Label()
            sigma_cr_s3_unit_Label(i) = New Label()
            sigmac_cr_s3_unit_Label(i) = New Label()
            sigmaF_cr_s3_unit_Label(i) = New Label()
            deltax_cr_s3_unit_Label(i) = New Label()
            deltay_cr_s3_unit_Label(i) = New Label()

            Fx_cr_s3_unit_Label(i).Tag = ostalo
            Fy_cr_s3_unit_Label(i).Tag = ostalo
            eMy_cr_s3_unit_Label(i).Tag = ostalo
            eMx_cr_s3_unit_Label(i).Tag = ostalo
            sigmax_cr_s3_unit_Label(i).Tag = ostalo
            sigmay_cr_s3_unit_Label(i).Tag = ostalo
            sigmam_cr_s3_unit_Label(i).Tag = ostalo
            sigma_cr_s3_unit_Label(i).Tag = ostalo
            sigmac_cr_s3_unit_Label(i).Tag = ostalo
            sigmaF_cr_s3_unit_Label(i).Tag = ostalo
            deltax_cr_s3_unit_Label(i).Tag = ostalo
            deltay_cr_s3_unit_Label(i).Tag = ostalo

            Fx_cr_s3_unit_Label(i).Name = "Fx_cr_s1_unit_Label"
            Fy_cr_s3_unit_Label(i).Name = "Fy_cr_s1_unit_Label"
            eMy_cr_s3_unit_Label(i).Name = "eMy_cr_s1_unit_Label"
            eMx_cr_s3_unit_Label(i).Name = "eMx_cr_s1_unit_Label"
            sigmax_cr_s3_unit_Label(i).Name = "sigmax_cr_s1_unit_Label"
            sigmay_cr_s3_unit_Label(i).Name = "sigmay_cr_s1_unit_Label"
            sigmam_cr_s3_unit_Label(i).Name = "sigmam_cr_s1_unit_Label"
            sigma_cr_s3_unit_Label(i).Name = "sigma_cr_s1_unit_Label"
            sigmac_cr_s3_unit_Label(i).Name = "sigmac_cr_s1_unit_Label"
            sigmaF_cr_s3_unit_Label(i).Name = "sigmaF_cr_s1_unit_Label"
            deltax_cr_s3_unit_Label(i).Name = "deltax_cr_s1_unit_Label"
            deltay_cr_s3_unit_Label(i).Name = "deltay_cr_s1_unit_Label"

            Fx_cr_s3_unit_Label(i).Text = jedinica_sile
            Fy_cr_s3_unit_Label(i).Text = jedinica_sile
            eMy_cr_s3_unit_Label(i).Text = jedinica_momenta
            eMx_cr_s3_unit_Label(i).Text = jedinica_momenta
            sigmax_cr_s3_unit_Label(i).Text = jedinica_naprezanja
            sigmay_cr_s3_unit_Label(i).Text = jedinica_naprezanja
            sigmam_cr_s3_unit_Label(i).Text = jedinica_naprezanja
            sigma_cr_s3_unit_Label(i).Text = jedinica_naprezanja
            sigmac_cr_s3_unit_Label(i).Text = jedinica_naprezanja
            sigmaF_cr_s3_unit_Label(i).Text = jedinica_naprezanja
            deltax_cr_s3_unit_Label(i).Text = jedinica_duljine
            deltay_cr_s3_unit_Label(i).Text = jedinica_duljine

            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(xQ_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(yQ_s3_unit_Label(i))

            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(Fx_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(Fy_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(eMy_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(eMx_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmax_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmay_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmam_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigma_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmac_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(sigmaF_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(deltax_cr_s3_unit_Label(i))
            normalanRadUkrcavanje_cr_arr_GroupBox(i).Controls.Add(deltay_cr_s3_unit_Label(i))

        Next
    End Sub
End Class
