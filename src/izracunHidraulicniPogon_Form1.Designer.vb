<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class izracunHidraulicniPogon_Form
    Inherits System.Windows.Forms.Form

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(izracunHidraulicniPogon_Form))
        Me.FaktorTrenjaHidraulikaTextBox = New System.Windows.Forms.TextBox
        Me.P0Label = New System.Windows.Forms.Label
        Me.FaktorSigurnostiHidraulikaTextBox = New System.Windows.Forms.TextBox
        Me.P0TextBox = New System.Windows.Forms.TextBox
        Me.FaktorTrenjaHidraulikaLabel = New System.Windows.Forms.Label
        Me.FaktorSigurnostiHidraulikaLabel = New System.Windows.Forms.Label
        Me.P100TextBox = New System.Windows.Forms.TextBox
        Me.P100Label = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.EdnCylLabel = New System.Windows.Forms.Label
        Me.EdnCylTextBox = New System.Windows.Forms.TextBox
        Me.EdnCylMinUnitLabel = New System.Windows.Forms.Label
        Me.EdnCylMinTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.E3UnitLabel = New System.Windows.Forms.Label
        Me.E3Label = New System.Windows.Forms.Label
        Me.E2UnitLabel = New System.Windows.Forms.Label
        Me.E2Label = New System.Windows.Forms.Label
        Me.E1UnitLabel = New System.Windows.Forms.Label
        Me.E1Label = New System.Windows.Forms.Label
        Me.R3UnitLabel = New System.Windows.Forms.Label
        Me.U3UnitLabel = New System.Windows.Forms.Label
        Me.BigR2UnitLabel = New System.Windows.Forms.Label
        Me.H2UnitLabel = New System.Windows.Forms.Label
        Me.R2UnitLabel = New System.Windows.Forms.Label
        Me.S1UnitLabel = New System.Windows.Forms.Label
        Me.H1UnitLabel = New System.Windows.Forms.Label
        Me.R1UnitLabel = New System.Windows.Forms.Label
        Me.R3Label = New System.Windows.Forms.Label
        Me.U3Label = New System.Windows.Forms.Label
        Me.BigR2Label = New System.Windows.Forms.Label
        Me.R2Label = New System.Windows.Forms.Label
        Me.H2Label = New System.Windows.Forms.Label
        Me.S1Label = New System.Windows.Forms.Label
        Me.R1Label = New System.Windows.Forms.Label
        Me.H1Label = New System.Windows.Forms.Label
        Me.U1UnitLabel = New System.Windows.Forms.Label
        Me.U1Label = New System.Windows.Forms.Label
        Me.U1TextBox = New System.Windows.Forms.TextBox
        Me.R1TextBox = New System.Windows.Forms.TextBox
        Me.H1TextBox = New System.Windows.Forms.TextBox
        Me.S1TextBox = New System.Windows.Forms.TextBox
        Me.E1TextBox = New System.Windows.Forms.TextBox
        Me.R2TextBox = New System.Windows.Forms.TextBox
        Me.H2TextBox = New System.Windows.Forms.TextBox
        Me.BigR2TextBox = New System.Windows.Forms.TextBox
        Me.E2TextBox = New System.Windows.Forms.TextBox
        Me.U3TextBox = New System.Windows.Forms.TextBox
        Me.R3TextBox = New System.Windows.Forms.TextBox
        Me.E3TextBox = New System.Windows.Forms.TextBox
        Me.EdnCylMinLabel = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.EdnMin1Label = New System.Windows.Forms.Label
        Me.Ap1Label = New System.Windows.Forms.Label
        Me.F5Gran1Label = New System.Windows.Forms.Label
        Me.LRtTextBox = New System.Windows.Forms.TextBox
        Me.LRtLabel = New System.Windows.Forms.Label
        Me.Lambda1Label = New System.Windows.Forms.Label
        Me.F51Label = New System.Windows.Forms.Label
        Me.I1Label = New System.Windows.Forms.Label
        Me.J1Label = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PminTextBox = New System.Windows.Forms.TextBox
        Me.PminLabel = New System.Windows.Forms.Label
        Me.PmaxLabel = New System.Windows.Forms.Label
        Me.PminUnitLabel = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PmaxUnitLabel = New System.Windows.Forms.Label
        Me.PmaxTextBox = New System.Windows.Forms.TextBox
        Me.P0UnitLabel = New System.Windows.Forms.Label
        Me.P100UnitLabel = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LambdaeLabel = New System.Windows.Forms.Label
        Me.IeLabel = New System.Windows.Forms.Label
        Me.NosivaUzadGroupBox = New System.Windows.Forms.GroupBox
        Me.DDminTextBox = New System.Windows.Forms.TextBox
        Me.DDminLabel = New System.Windows.Forms.Label
        Me.DPhDrTextBox = New System.Windows.Forms.TextBox
        Me.DPhDrLabel = New System.Windows.Forms.Label
        Me.FaktorSigurnostiGroupBox = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.SfHTextBox = New System.Windows.Forms.TextBox
        Me.SfMinEn81TextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.IeTextBox = New System.Windows.Forms.TextBox
        Me.LambdaeTextBox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LRtUnitLabel = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Stupanj1Panel = New System.Windows.Forms.Panel
        Me.Label239 = New System.Windows.Forms.Label
        Me.Ap1TextBox = New System.Windows.Forms.TextBox
        Me.J1TextBox = New System.Windows.Forms.TextBox
        Me.I1TextBox = New System.Windows.Forms.TextBox
        Me.Lambda1TextBox = New System.Windows.Forms.TextBox
        Me.EdnMin1TextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.F5Gran1TextBox = New System.Windows.Forms.TextBox
        Me.F51TextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Stupanj2Panel = New System.Windows.Forms.Panel
        Me.Label240 = New System.Windows.Forms.Label
        Me.Ap2TextBox = New System.Windows.Forms.TextBox
        Me.J2TextBox = New System.Windows.Forms.TextBox
        Me.I2TextBox = New System.Windows.Forms.TextBox
        Me.Lambda2TextBox = New System.Windows.Forms.TextBox
        Me.EdnMin2TextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.F5Gran2TextBox = New System.Windows.Forms.TextBox
        Me.F52TextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Stupanj3Panel = New System.Windows.Forms.Panel
        Me.Label241 = New System.Windows.Forms.Label
        Me.Ap3TextBox = New System.Windows.Forms.TextBox
        Me.J3TextBox = New System.Windows.Forms.TextBox
        Me.I3TextBox = New System.Windows.Forms.TextBox
        Me.Lambda3TextBox = New System.Windows.Forms.TextBox
        Me.EdnMin3TextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.F5Gran3TextBox = New System.Windows.Forms.TextBox
        Me.F53TextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.OkButton = New System.Windows.Forms.Button
        Me.tbBrojCijevi = New System.Windows.Forms.TextBox
        Me.cbLokacijaPrikljucka1 = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.NosivaUzadGroupBox.SuspendLayout()
        Me.FaktorSigurnostiGroupBox.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Stupanj1Panel.SuspendLayout()
        Me.Stupanj2Panel.SuspendLayout()
        Me.Stupanj3Panel.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'FaktorTrenjaHidraulikaTextBox
        '
        resources.ApplyResources(Me.FaktorTrenjaHidraulikaTextBox, "faktor_trenja_hidraulika_TextBox")
        Me.FaktorTrenjaHidraulikaTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FaktorTrenjaHidraulikaTextBox.Name = "faktor_trenja_hidraulika_TextBox"
        '
        'P0Label
        '
        resources.ApplyResources(Me.P0Label, "p0_Label")
        Me.P0Label.Name = "p0_Label"
        '
        'FaktorSigurnostiHidraulikaTextBox
        '
        resources.ApplyResources(Me.FaktorSigurnostiHidraulikaTextBox, "faktor_sigurnosti_hidraulika_TextBox")
        Me.FaktorSigurnostiHidraulikaTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FaktorSigurnostiHidraulikaTextBox.Name = "faktor_sigurnosti_hidraulika_TextBox"
        '
        'P0TextBox
        '
        resources.ApplyResources(Me.P0TextBox, "p0_TextBox")
        Me.P0TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.P0TextBox.Name = "p0_TextBox"
        Me.P0TextBox.Tag = "Povratni tlak ulja"
        '
        'FaktorTrenjaHidraulikaLabel
        '
        resources.ApplyResources(Me.FaktorTrenjaHidraulikaLabel, "faktor_trenja_hidraulika_Label")
        Me.FaktorTrenjaHidraulikaLabel.Name = "faktor_trenja_hidraulika_Label"
        '
        'FaktorSigurnostiHidraulikaLabel
        '
        resources.ApplyResources(Me.FaktorSigurnostiHidraulikaLabel, "faktor_sigurnosti_hidraulika_Label")
        Me.FaktorSigurnostiHidraulikaLabel.Name = "faktor_sigurnosti_hidraulika_Label"
        '
        'P100TextBox
        '
        resources.ApplyResources(Me.P100TextBox, "p100_TextBox")
        Me.P100TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.P100TextBox.Name = "p100_TextBox"
        Me.P100TextBox.Tag = "Povratni tlak ulja"
        '
        'P100Label
        '
        resources.ApplyResources(Me.P100Label, "p100_Label")
        Me.P100Label.Name = "p100_Label"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label144)
        Me.GroupBox1.Controls.Add(Me.EdnCylLabel)
        Me.GroupBox1.Controls.Add(Me.EdnCylTextBox)
        Me.GroupBox1.Controls.Add(Me.EdnCylMinUnitLabel)
        Me.GroupBox1.Controls.Add(Me.EdnCylMinTextBox)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.EdnCylMinLabel)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.Name = "Label144"
        '
        'EdnCylLabel
        '
        resources.ApplyResources(Me.EdnCylLabel, "edn_cyl_Label")
        Me.EdnCylLabel.Name = "edn_cyl_Label"
        '
        'EdnCylTextBox
        '
        resources.ApplyResources(Me.EdnCylTextBox, "edn_cyl_TextBox")
        Me.EdnCylTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdnCylTextBox.Name = "edn_cyl_TextBox"
        Me.EdnCylTextBox.Tag = ""
        '
        'EdnCylMinUnitLabel
        '
        resources.ApplyResources(Me.EdnCylMinUnitLabel, "edn_cyl_min_unit_Label")
        Me.EdnCylMinUnitLabel.Name = "edn_cyl_min_unit_Label"
        '
        'EdnCylMinTextBox
        '
        resources.ApplyResources(Me.EdnCylMinTextBox, "edn_cyl_min_TextBox")
        Me.EdnCylMinTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdnCylMinTextBox.Name = "edn_cyl_min_TextBox"
        Me.EdnCylMinTextBox.Tag = ""
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.E3UnitLabel)
        Me.GroupBox10.Controls.Add(Me.E3Label)
        Me.GroupBox10.Controls.Add(Me.E2UnitLabel)
        Me.GroupBox10.Controls.Add(Me.E2Label)
        Me.GroupBox10.Controls.Add(Me.E1UnitLabel)
        Me.GroupBox10.Controls.Add(Me.E1Label)
        Me.GroupBox10.Controls.Add(Me.R3UnitLabel)
        Me.GroupBox10.Controls.Add(Me.U3UnitLabel)
        Me.GroupBox10.Controls.Add(Me.BigR2UnitLabel)
        Me.GroupBox10.Controls.Add(Me.H2UnitLabel)
        Me.GroupBox10.Controls.Add(Me.R2UnitLabel)
        Me.GroupBox10.Controls.Add(Me.S1UnitLabel)
        Me.GroupBox10.Controls.Add(Me.H1UnitLabel)
        Me.GroupBox10.Controls.Add(Me.R1UnitLabel)
        Me.GroupBox10.Controls.Add(Me.R3Label)
        Me.GroupBox10.Controls.Add(Me.U3Label)
        Me.GroupBox10.Controls.Add(Me.BigR2Label)
        Me.GroupBox10.Controls.Add(Me.R2Label)
        Me.GroupBox10.Controls.Add(Me.H2Label)
        Me.GroupBox10.Controls.Add(Me.S1Label)
        Me.GroupBox10.Controls.Add(Me.R1Label)
        Me.GroupBox10.Controls.Add(Me.H1Label)
        Me.GroupBox10.Controls.Add(Me.U1UnitLabel)
        Me.GroupBox10.Controls.Add(Me.U1Label)
        Me.GroupBox10.Controls.Add(Me.U1TextBox)
        Me.GroupBox10.Controls.Add(Me.R1TextBox)
        Me.GroupBox10.Controls.Add(Me.H1TextBox)
        Me.GroupBox10.Controls.Add(Me.S1TextBox)
        Me.GroupBox10.Controls.Add(Me.E1TextBox)
        Me.GroupBox10.Controls.Add(Me.R2TextBox)
        Me.GroupBox10.Controls.Add(Me.H2TextBox)
        Me.GroupBox10.Controls.Add(Me.BigR2TextBox)
        Me.GroupBox10.Controls.Add(Me.E2TextBox)
        Me.GroupBox10.Controls.Add(Me.U3TextBox)
        Me.GroupBox10.Controls.Add(Me.R3TextBox)
        Me.GroupBox10.Controls.Add(Me.E3TextBox)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'E3UnitLabel
        '
        resources.ApplyResources(Me.E3UnitLabel, "e3_unit_Label")
        Me.E3UnitLabel.Name = "e3_unit_Label"
        '
        'E3Label
        '
        resources.ApplyResources(Me.E3Label, "e3_Label")
        Me.E3Label.Name = "e3_Label"
        '
        'E2UnitLabel
        '
        resources.ApplyResources(Me.E2UnitLabel, "e2_unit_Label")
        Me.E2UnitLabel.Name = "e2_unit_Label"
        '
        'E2Label
        '
        resources.ApplyResources(Me.E2Label, "e2_Label")
        Me.E2Label.Name = "e2_Label"
        '
        'E1UnitLabel
        '
        resources.ApplyResources(Me.E1UnitLabel, "e1_unit_Label")
        Me.E1UnitLabel.Name = "e1_unit_Label"
        '
        'E1Label
        '
        resources.ApplyResources(Me.E1Label, "e1_Label")
        Me.E1Label.Name = "e1_Label"
        '
        'R3UnitLabel
        '
        resources.ApplyResources(Me.R3UnitLabel, "r3_unit_Label")
        Me.R3UnitLabel.Name = "r3_unit_Label"
        '
        'U3UnitLabel
        '
        resources.ApplyResources(Me.U3UnitLabel, "u3_unit_Label")
        Me.U3UnitLabel.Name = "u3_unit_Label"
        '
        'BigR2UnitLabel
        '
        resources.ApplyResources(Me.BigR2UnitLabel, "bigR2_unit_Label")
        Me.BigR2UnitLabel.Name = "bigR2_unit_Label"
        '
        'H2UnitLabel
        '
        resources.ApplyResources(Me.H2UnitLabel, "h2_unit_Label")
        Me.H2UnitLabel.Name = "h2_unit_Label"
        '
        'R2UnitLabel
        '
        resources.ApplyResources(Me.R2UnitLabel, "r2_unit_Label")
        Me.R2UnitLabel.Name = "r2_unit_Label"
        '
        'S1UnitLabel
        '
        resources.ApplyResources(Me.S1UnitLabel, "s1_unit_Label")
        Me.S1UnitLabel.Name = "s1_unit_Label"
        '
        'H1UnitLabel
        '
        resources.ApplyResources(Me.H1UnitLabel, "h1_unit_Label")
        Me.H1UnitLabel.Name = "h1_unit_Label"
        '
        'R1UnitLabel
        '
        resources.ApplyResources(Me.R1UnitLabel, "r1_unit_Label")
        Me.R1UnitLabel.Name = "r1_unit_Label"
        '
        'R3Label
        '
        resources.ApplyResources(Me.R3Label, "r3_Label")
        Me.R3Label.Name = "r3_Label"
        '
        'U3Label
        '
        resources.ApplyResources(Me.U3Label, "u3_Label")
        Me.U3Label.Name = "u3_Label"
        '
        'BigR2Label
        '
        resources.ApplyResources(Me.BigR2Label, "bigR2_Label")
        Me.BigR2Label.Name = "bigR2_Label"
        '
        'R2Label
        '
        resources.ApplyResources(Me.R2Label, "r2_Label")
        Me.R2Label.Name = "r2_Label"
        '
        'H2Label
        '
        resources.ApplyResources(Me.H2Label, "h2_Label")
        Me.H2Label.Name = "h2_Label"
        '
        'S1Label
        '
        resources.ApplyResources(Me.S1Label, "s1_Label")
        Me.S1Label.Name = "s1_Label"
        '
        'R1Label
        '
        resources.ApplyResources(Me.R1Label, "r1_Label")
        Me.R1Label.Name = "r1_Label"
        '
        'H1Label
        '
        resources.ApplyResources(Me.H1Label, "h1_Label")
        Me.H1Label.Name = "h1_Label"
        '
        'U1UnitLabel
        '
        resources.ApplyResources(Me.U1UnitLabel, "u1_unit_Label")
        Me.U1UnitLabel.Name = "u1_unit_Label"
        '
        'U1Label
        '
        resources.ApplyResources(Me.U1Label, "u1_Label")
        Me.U1Label.Name = "u1_Label"
        '
        'U1TextBox
        '
        resources.ApplyResources(Me.U1TextBox, "u1_TextBox")
        Me.U1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.U1TextBox.Name = "u1_TextBox"
        '
        'R1TextBox
        '
        resources.ApplyResources(Me.R1TextBox, "r1_TextBox")
        Me.R1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.R1TextBox.Name = "r1_TextBox"
        '
        'H1TextBox
        '
        resources.ApplyResources(Me.H1TextBox, "h1_TextBox")
        Me.H1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.H1TextBox.Name = "h1_TextBox"
        '
        'S1TextBox
        '
        resources.ApplyResources(Me.S1TextBox, "s1_TextBox")
        Me.S1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.S1TextBox.Name = "s1_TextBox"
        '
        'E1TextBox
        '
        resources.ApplyResources(Me.E1TextBox, "e1_TextBox")
        Me.E1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.E1TextBox.Name = "e1_TextBox"
        '
        'R2TextBox
        '
        resources.ApplyResources(Me.R2TextBox, "r2_TextBox")
        Me.R2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.R2TextBox.Name = "r2_TextBox"
        '
        'H2TextBox
        '
        resources.ApplyResources(Me.H2TextBox, "h2_TextBox")
        Me.H2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.H2TextBox.Name = "h2_TextBox"
        '
        'BigR2TextBox
        '
        resources.ApplyResources(Me.BigR2TextBox, "bigR2_TextBox")
        Me.BigR2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.BigR2TextBox.Name = "bigR2_TextBox"
        '
        'E2TextBox
        '
        resources.ApplyResources(Me.E2TextBox, "e2_TextBox")
        Me.E2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.E2TextBox.Name = "e2_TextBox"
        '
        'U3TextBox
        '
        resources.ApplyResources(Me.U3TextBox, "u3_TextBox")
        Me.U3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.U3TextBox.Name = "u3_TextBox"
        '
        'R3TextBox
        '
        resources.ApplyResources(Me.R3TextBox, "r3_TextBox")
        Me.R3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.R3TextBox.Name = "r3_TextBox"
        '
        'E3TextBox
        '
        resources.ApplyResources(Me.E3TextBox, "e3_TextBox")
        Me.E3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.E3TextBox.Name = "e3_TextBox"
        '
        'EdnCylMinLabel
        '
        resources.ApplyResources(Me.EdnCylMinLabel, "edn_cyl_min_Label")
        Me.EdnCylMinLabel.Name = "edn_cyl_min_Label"
        Me.EdnCylMinLabel.Tag = ""
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.Name = "Label208"
        '
        'EdnMin1Label
        '
        resources.ApplyResources(Me.EdnMin1Label, "edn_min1_Label")
        Me.EdnMin1Label.Name = "edn_min1_Label"
        '
        'Ap1Label
        '
        resources.ApplyResources(Me.Ap1Label, "Ap1_Label")
        Me.Ap1Label.Name = "Ap1_Label"
        Me.Ap1Label.Tag = ""
        '
        'F5Gran1Label
        '
        resources.ApplyResources(Me.F5Gran1Label, "F5_gran_1_Label")
        Me.F5Gran1Label.Name = "F5_gran_1_Label"
        '
        'LRtTextBox
        '
        resources.ApplyResources(Me.LRtTextBox, "l_rt_TextBox")
        Me.LRtTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LRtTextBox.Name = "l_rt_TextBox"
        Me.LRtTextBox.Tag = ""
        '
        'LRtLabel
        '
        resources.ApplyResources(Me.LRtLabel, "l_rt_Label")
        Me.LRtLabel.Name = "l_rt_Label"
        '
        'Lambda1Label
        '
        resources.ApplyResources(Me.Lambda1Label, "lambda1_Label")
        Me.Lambda1Label.Name = "lambda1_Label"
        '
        'F51Label
        '
        resources.ApplyResources(Me.F51Label, "F5_1_Label")
        Me.F51Label.Name = "F5_1_Label"
        '
        'I1Label
        '
        resources.ApplyResources(Me.I1Label, "i1_Label")
        Me.I1Label.Name = "i1_Label"
        '
        'J1Label
        '
        resources.ApplyResources(Me.J1Label, "J1_Label")
        Me.J1Label.Name = "J1_Label"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'PminTextBox
        '
        resources.ApplyResources(Me.PminTextBox, "pmin_TextBox")
        Me.PminTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PminTextBox.Name = "pmin_TextBox"
        Me.PminTextBox.Tag = ""
        '
        'PminLabel
        '
        resources.ApplyResources(Me.PminLabel, "pmin_Label")
        Me.PminLabel.Name = "pmin_Label"
        Me.PminLabel.Tag = ""
        '
        'PmaxLabel
        '
        resources.ApplyResources(Me.PmaxLabel, "pmax_Label")
        Me.PmaxLabel.Name = "pmax_Label"
        '
        'PminUnitLabel
        '
        resources.ApplyResources(Me.PminUnitLabel, "pmin_unit_Label")
        Me.PminUnitLabel.Name = "pmin_unit_Label"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'PmaxUnitLabel
        '
        resources.ApplyResources(Me.PmaxUnitLabel, "pmax_unit_Label")
        Me.PmaxUnitLabel.Name = "pmax_unit_Label"
        '
        'PmaxTextBox
        '
        resources.ApplyResources(Me.PmaxTextBox, "pmax_TextBox")
        Me.PmaxTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PmaxTextBox.Name = "pmax_TextBox"
        Me.PmaxTextBox.Tag = ""
        '
        'P0UnitLabel
        '
        resources.ApplyResources(Me.P0UnitLabel, "p0_unit_Label")
        Me.P0UnitLabel.Name = "p0_unit_Label"
        '
        'P100UnitLabel
        '
        resources.ApplyResources(Me.P100UnitLabel, "p100_unit_Label")
        Me.P100UnitLabel.Name = "p100_unit_Label"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Name = "Label28"
        Me.Label28.Tag = "KALK_BROJ=8"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.PminLabel)
        Me.GroupBox2.Controls.Add(Me.P100Label)
        Me.GroupBox2.Controls.Add(Me.P100UnitLabel)
        Me.GroupBox2.Controls.Add(Me.P0UnitLabel)
        Me.GroupBox2.Controls.Add(Me.PmaxUnitLabel)
        Me.GroupBox2.Controls.Add(Me.P0Label)
        Me.GroupBox2.Controls.Add(Me.PminTextBox)
        Me.GroupBox2.Controls.Add(Me.P0TextBox)
        Me.GroupBox2.Controls.Add(Me.P100TextBox)
        Me.GroupBox2.Controls.Add(Me.PminUnitLabel)
        Me.GroupBox2.Controls.Add(Me.PmaxTextBox)
        Me.GroupBox2.Controls.Add(Me.PmaxLabel)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'LambdaeLabel
        '
        resources.ApplyResources(Me.LambdaeLabel, "lambdae_Label")
        Me.LambdaeLabel.Name = "lambdae_Label"
        '
        'IeLabel
        '
        resources.ApplyResources(Me.IeLabel, "ie_Label")
        Me.IeLabel.Name = "ie_Label"
        '
        'NosivaUzadGroupBox
        '
        resources.ApplyResources(Me.NosivaUzadGroupBox, "nosiva_uzad_GroupBox")
        Me.NosivaUzadGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.NosivaUzadGroupBox.Controls.Add(Me.DDminTextBox)
        Me.NosivaUzadGroupBox.Controls.Add(Me.DDminLabel)
        Me.NosivaUzadGroupBox.Controls.Add(Me.DPhDrTextBox)
        Me.NosivaUzadGroupBox.Controls.Add(Me.DPhDrLabel)
        Me.NosivaUzadGroupBox.Name = "nosiva_uzad_GroupBox"
        Me.NosivaUzadGroupBox.TabStop = False
        '
        'DDminTextBox
        '
        resources.ApplyResources(Me.DDminTextBox, "D_d_min_TextBox")
        Me.DDminTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.DDminTextBox.Name = "D_d_min_TextBox"
        Me.DDminTextBox.Tag = ""
        '
        'DDminLabel
        '
        resources.ApplyResources(Me.DDminLabel, "D_d_min_Label")
        Me.DDminLabel.Name = "D_d_min_Label"
        '
        'DPhDrTextBox
        '
        resources.ApplyResources(Me.DPhDrTextBox, "dPh_dr_TextBox")
        Me.DPhDrTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.DPhDrTextBox.Name = "dPh_dr_TextBox"
        '
        'DPhDrLabel
        '
        resources.ApplyResources(Me.DPhDrLabel, "dPh_dr_Label")
        Me.DPhDrLabel.Name = "dPh_dr_Label"
        '
        'FaktorSigurnostiGroupBox
        '
        resources.ApplyResources(Me.FaktorSigurnostiGroupBox, "faktorSigurnosti_GroupBox")
        Me.FaktorSigurnostiGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.FaktorSigurnostiGroupBox.Controls.Add(Me.Label86)
        Me.FaktorSigurnostiGroupBox.Controls.Add(Me.Label89)
        Me.FaktorSigurnostiGroupBox.Controls.Add(Me.SfHTextBox)
        Me.FaktorSigurnostiGroupBox.Controls.Add(Me.SfMinEn81TextBox)
        Me.FaktorSigurnostiGroupBox.Name = "faktorSigurnosti_GroupBox"
        Me.FaktorSigurnostiGroupBox.TabStop = False
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
        '
        'SfHTextBox
        '
        resources.ApplyResources(Me.SfHTextBox, "Sf_h_TextBox")
        Me.SfHTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.SfHTextBox.Name = "Sf_h_TextBox"
        '
        'SfMinEn81TextBox
        '
        resources.ApplyResources(Me.SfMinEn81TextBox, "Sf_min_EN81_TextBox")
        Me.SfMinEn81TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.SfMinEn81TextBox.Name = "Sf_min_EN81_TextBox"
        Me.SfMinEn81TextBox.Tag = ""
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.LRtTextBox)
        Me.GroupBox3.Controls.Add(Me.IeTextBox)
        Me.GroupBox3.Controls.Add(Me.LambdaeTextBox)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label341)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.LRtUnitLabel)
        Me.GroupBox3.Controls.Add(Me.Label238)
        Me.GroupBox3.Controls.Add(Me.IeLabel)
        Me.GroupBox3.Controls.Add(Me.LRtLabel)
        Me.GroupBox3.Controls.Add(Me.LambdaeLabel)
        Me.GroupBox3.Controls.Add(Me.Ap1Label)
        Me.GroupBox3.Controls.Add(Me.F5Gran1Label)
        Me.GroupBox3.Controls.Add(Me.Label208)
        Me.GroupBox3.Controls.Add(Me.Lambda1Label)
        Me.GroupBox3.Controls.Add(Me.EdnMin1Label)
        Me.GroupBox3.Controls.Add(Me.F51Label)
        Me.GroupBox3.Controls.Add(Me.I1Label)
        Me.GroupBox3.Controls.Add(Me.J1Label)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Stupanj1Panel)
        Me.GroupBox3.Controls.Add(Me.Stupanj2Panel)
        Me.GroupBox3.Controls.Add(Me.Stupanj3Panel)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = ""
        '
        'IeTextBox
        '
        resources.ApplyResources(Me.IeTextBox, "ie_TextBox")
        Me.IeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.IeTextBox.Name = "ie_TextBox"
        '
        'LambdaeTextBox
        '
        resources.ApplyResources(Me.LambdaeTextBox, "lambdae_TextBox")
        Me.LambdaeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.LambdaeTextBox.Name = "lambdae_TextBox"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Name = "Label18"
        Me.Label18.Tag = ""
        '
        'Label341
        '
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.Name = "Label341"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Name = "Label5"
        Me.Label5.Tag = ""
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'LRtUnitLabel
        '
        resources.ApplyResources(Me.LRtUnitLabel, "l_rt_unit_Label")
        Me.LRtUnitLabel.Name = "l_rt_unit_Label"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.Name = "Label238"
        '
        'Stupanj1Panel
        '
        resources.ApplyResources(Me.Stupanj1Panel, "Stupanj1_Panel")
        Me.Stupanj1Panel.Controls.Add(Me.Label239)
        Me.Stupanj1Panel.Controls.Add(Me.Ap1TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.J1TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.I1TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.Lambda1TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.EdnMin1TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.Label4)
        Me.Stupanj1Panel.Controls.Add(Me.F5Gran1TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.F51TextBox)
        Me.Stupanj1Panel.Controls.Add(Me.Label2)
        Me.Stupanj1Panel.Name = "Stupanj1_Panel"
        Me.Stupanj1Panel.Tag = ""
        '
        'Label239
        '
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.Name = "Label239"
        '
        'Ap1TextBox
        '
        resources.ApplyResources(Me.Ap1TextBox, "Ap1_TextBox")
        Me.Ap1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ap1TextBox.Name = "Ap1_TextBox"
        Me.Ap1TextBox.Tag = ""
        '
        'J1TextBox
        '
        resources.ApplyResources(Me.J1TextBox, "J1_TextBox")
        Me.J1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.J1TextBox.Name = "J1_TextBox"
        Me.J1TextBox.Tag = ""
        '
        'I1TextBox
        '
        resources.ApplyResources(Me.I1TextBox, "i1_TextBox")
        Me.I1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.I1TextBox.Name = "i1_TextBox"
        Me.I1TextBox.Tag = ""
        '
        'Lambda1TextBox
        '
        resources.ApplyResources(Me.Lambda1TextBox, "lambda1_TextBox")
        Me.Lambda1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Lambda1TextBox.Name = "lambda1_TextBox"
        Me.Lambda1TextBox.Tag = ""
        '
        'EdnMin1TextBox
        '
        resources.ApplyResources(Me.EdnMin1TextBox, "edn_min1_TextBox")
        Me.EdnMin1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdnMin1TextBox.Name = "edn_min1_TextBox"
        Me.EdnMin1TextBox.Tag = ""
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Name = "Label4"
        Me.Label4.Tag = "KALK_BROJ=8"
        '
        'F5Gran1TextBox
        '
        resources.ApplyResources(Me.F5Gran1TextBox, "F5_gran_1_TextBox")
        Me.F5Gran1TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.F5Gran1TextBox.Name = "F5_gran_1_TextBox"
        Me.F5Gran1TextBox.Tag = ""
        '
        'F51TextBox
        '
        resources.ApplyResources(Me.F51TextBox, "F5_1_TextBox")
        Me.F51TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.F51TextBox.Name = "F5_1_TextBox"
        Me.F51TextBox.Tag = ""
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Name = "Label2"
        Me.Label2.Tag = "KALK_BROJ=8"
        '
        'Stupanj2Panel
        '
        resources.ApplyResources(Me.Stupanj2Panel, "Stupanj2_Panel")
        Me.Stupanj2Panel.Controls.Add(Me.Label240)
        Me.Stupanj2Panel.Controls.Add(Me.Ap2TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.J2TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.I2TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.Lambda2TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.EdnMin2TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.Label6)
        Me.Stupanj2Panel.Controls.Add(Me.F5Gran2TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.F52TextBox)
        Me.Stupanj2Panel.Controls.Add(Me.Label7)
        Me.Stupanj2Panel.Name = "Stupanj2_Panel"
        Me.Stupanj2Panel.Tag = ""
        '
        'Label240
        '
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.Name = "Label240"
        '
        'Ap2TextBox
        '
        resources.ApplyResources(Me.Ap2TextBox, "Ap2_TextBox")
        Me.Ap2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ap2TextBox.Name = "Ap2_TextBox"
        Me.Ap2TextBox.Tag = ""
        '
        'J2TextBox
        '
        resources.ApplyResources(Me.J2TextBox, "J2_TextBox")
        Me.J2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.J2TextBox.Name = "J2_TextBox"
        Me.J2TextBox.Tag = ""
        '
        'I2TextBox
        '
        resources.ApplyResources(Me.I2TextBox, "i2_TextBox")
        Me.I2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.I2TextBox.Name = "i2_TextBox"
        Me.I2TextBox.Tag = ""
        '
        'Lambda2TextBox
        '
        resources.ApplyResources(Me.Lambda2TextBox, "lambda2_TextBox")
        Me.Lambda2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Lambda2TextBox.Name = "lambda2_TextBox"
        Me.Lambda2TextBox.Tag = ""
        '
        'EdnMin2TextBox
        '
        resources.ApplyResources(Me.EdnMin2TextBox, "edn_min2_TextBox")
        Me.EdnMin2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdnMin2TextBox.Name = "edn_min2_TextBox"
        Me.EdnMin2TextBox.Tag = ""
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Name = "Label6"
        Me.Label6.Tag = "KALK_BROJ=8"
        '
        'F5Gran2TextBox
        '
        resources.ApplyResources(Me.F5Gran2TextBox, "F5_gran_2_TextBox")
        Me.F5Gran2TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.F5Gran2TextBox.Name = "F5_gran_2_TextBox"
        Me.F5Gran2TextBox.Tag = ""
        '
        'F52TextBox
        '
        resources.ApplyResources(Me.F52TextBox, "F5_2_TextBox")
        Me.F52TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.F52TextBox.Name = "F5_2_TextBox"
        Me.F52TextBox.Tag = ""
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Name = "Label7"
        Me.Label7.Tag = "KALK_BROJ=8"
        '
        'Stupanj3Panel
        '
        resources.ApplyResources(Me.Stupanj3Panel, "Stupanj3_Panel")
        Me.Stupanj3Panel.Controls.Add(Me.Label241)
        Me.Stupanj3Panel.Controls.Add(Me.Ap3TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.J3TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.I3TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.Lambda3TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.EdnMin3TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.Label3)
        Me.Stupanj3Panel.Controls.Add(Me.F5Gran3TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.F53TextBox)
        Me.Stupanj3Panel.Controls.Add(Me.Label1)
        Me.Stupanj3Panel.Name = "Stupanj3_Panel"
        Me.Stupanj3Panel.Tag = ""
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.Name = "Label241"
        '
        'Ap3TextBox
        '
        resources.ApplyResources(Me.Ap3TextBox, "Ap3_TextBox")
        Me.Ap3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ap3TextBox.Name = "Ap3_TextBox"
        Me.Ap3TextBox.Tag = ""
        '
        'J3TextBox
        '
        resources.ApplyResources(Me.J3TextBox, "J3_TextBox")
        Me.J3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.J3TextBox.Name = "J3_TextBox"
        Me.J3TextBox.Tag = ""
        '
        'I3TextBox
        '
        resources.ApplyResources(Me.I3TextBox, "i3_TextBox")
        Me.I3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.I3TextBox.Name = "i3_TextBox"
        Me.I3TextBox.Tag = ""
        '
        'Lambda3TextBox
        '
        resources.ApplyResources(Me.Lambda3TextBox, "lambda3_TextBox")
        Me.Lambda3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Lambda3TextBox.Name = "lambda3_TextBox"
        Me.Lambda3TextBox.Tag = ""
        '
        'EdnMin3TextBox
        '
        resources.ApplyResources(Me.EdnMin3TextBox, "edn_min3_TextBox")
        Me.EdnMin3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.EdnMin3TextBox.Name = "edn_min3_TextBox"
        Me.EdnMin3TextBox.Tag = ""
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Name = "Label3"
        Me.Label3.Tag = "KALK_BROJ=8"
        '
        'F5Gran3TextBox
        '
        resources.ApplyResources(Me.F5Gran3TextBox, "F5_gran_3_TextBox")
        Me.F5Gran3TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.F5Gran3TextBox.Name = "F5_gran_3_TextBox"
        Me.F5Gran3TextBox.Tag = ""
        '
        'F53TextBox
        '
        resources.ApplyResources(Me.F53TextBox, "F5_3_TextBox")
        Me.F53TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.F53TextBox.Name = "F5_3_TextBox"
        Me.F53TextBox.Tag = ""
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Name = "Label1"
        Me.Label1.Tag = "KALK_BROJ=8"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.FaktorSigurnostiGroupBox)
        Me.GroupBox5.Controls.Add(Me.NosivaUzadGroupBox)
        Me.GroupBox5.Controls.Add(Me.tbBrojCijevi)
        Me.GroupBox5.Controls.Add(Me.cbLokacijaPrikljucka1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'tbBrojCijevi
        '
        resources.ApplyResources(Me.tbBrojCijevi, "tbBrojCijevi")
        Me.tbBrojCijevi.Name = "tbBrojCijevi"
        '
        'cbLokacijaPrikljucka1
        '
        resources.ApplyResources(Me.cbLokacijaPrikljucka1, "cbLokacijaPrikljucka1")
        Me.cbLokacijaPrikljucka1.Name = "cbLokacijaPrikljucka1"
        '
        'OkButton
        '
        resources.ApplyResources(Me.OkButton, "Ok_Button")
        Me.OkButton.Name = "Ok_Button"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'izracunHidraulicniPogon_Form
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.FaktorSigurnostiHidraulikaTextBox)
        Me.Controls.Add(Me.FaktorTrenjaHidraulikaTextBox)
        Me.Controls.Add(Me.FaktorTrenjaHidraulikaLabel)
        Me.Controls.Add(Me.FaktorSigurnostiHidraulikaLabel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "izracunHidraulicniPogon_Form"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.NosivaUzadGroupBox.ResumeLayout(False)
        Me.NosivaUzadGroupBox.PerformLayout()
        Me.FaktorSigurnostiGroupBox.ResumeLayout(False)
        Me.FaktorSigurnostiGroupBox.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Stupanj1Panel.ResumeLayout(False)
        Me.Stupanj1Panel.PerformLayout()
        Me.Stupanj2Panel.ResumeLayout(False)
        Me.Stupanj2Panel.PerformLayout()
        Me.Stupanj3Panel.ResumeLayout(False)
        Me.Stupanj3Panel.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FaktorTrenjaHidraulikaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P0Label As System.Windows.Forms.Label
    Friend WithEvents FaktorSigurnostiHidraulikaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaktorTrenjaHidraulikaLabel As System.Windows.Forms.Label
    Friend WithEvents FaktorSigurnostiHidraulikaLabel As System.Windows.Forms.Label
    Friend WithEvents P100TextBox As System.Windows.Forms.TextBox
    Friend WithEvents P100Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ap1Label As System.Windows.Forms.Label
    Friend WithEvents F5Gran1Label As System.Windows.Forms.Label
    Friend WithEvents LRtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EdnCylMinLabel As System.Windows.Forms.Label
    Friend WithEvents EdnCylMinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LRtLabel As System.Windows.Forms.Label
    Friend WithEvents Lambda1Label As System.Windows.Forms.Label
    Friend WithEvents F51Label As System.Windows.Forms.Label
    Friend WithEvents I1Label As System.Windows.Forms.Label
    Friend WithEvents J1Label As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EdnCylMinUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents E3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents E3Label As System.Windows.Forms.Label
    Friend WithEvents E3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents E2Label As System.Windows.Forms.Label
    Friend WithEvents E2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents E1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents E1Label As System.Windows.Forms.Label
    Friend WithEvents E1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents R3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents R3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents U3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents U3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BigR2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents BigR2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents H2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents R2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents R2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents S1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents S1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents H1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents R1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents R1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents R3Label As System.Windows.Forms.Label
    Friend WithEvents U3Label As System.Windows.Forms.Label
    Friend WithEvents BigR2Label As System.Windows.Forms.Label
    Friend WithEvents R2Label As System.Windows.Forms.Label
    Friend WithEvents H2Label As System.Windows.Forms.Label
    Friend WithEvents S1Label As System.Windows.Forms.Label
    Friend WithEvents R1Label As System.Windows.Forms.Label
    Friend WithEvents H1Label As System.Windows.Forms.Label
    Friend WithEvents U1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents U1Label As System.Windows.Forms.Label
    Friend WithEvents U1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EdnMin1Label As System.Windows.Forms.Label
    Friend WithEvents PminTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PminLabel As System.Windows.Forms.Label
    Friend WithEvents PmaxLabel As System.Windows.Forms.Label
    Friend WithEvents PminUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PmaxUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PmaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents P0UnitLabel As System.Windows.Forms.Label
    Friend WithEvents P100UnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents LambdaeLabel As System.Windows.Forms.Label
    Friend WithEvents IeLabel As System.Windows.Forms.Label
    Friend WithEvents NosivaUzadGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DDminTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DDminLabel As System.Windows.Forms.Label
    Friend WithEvents DPhDrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DPhDrLabel As System.Windows.Forms.Label
    Friend WithEvents FaktorSigurnostiGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents SfHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SfMinEn81TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LRtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents EdnCylLabel As System.Windows.Forms.Label
    Friend WithEvents EdnCylTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stupanj1Panel As System.Windows.Forms.Panel
    Friend WithEvents Stupanj2Panel As System.Windows.Forms.Panel
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Ap2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents J2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents I2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lambda2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EdnMin2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F5Gran2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F52TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LambdaeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stupanj3Panel As System.Windows.Forms.Panel
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Ap3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents J3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents I3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lambda3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EdnMin3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F5Gran3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F53TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Ap1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents J1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents I1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lambda1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EdnMin1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F5Gran1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents F51TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbBrojCijevi As System.Windows.Forms.TextBox
    Friend WithEvents cbLokacijaPrikljucka1 As System.Windows.Forms.ComboBox
End Class
