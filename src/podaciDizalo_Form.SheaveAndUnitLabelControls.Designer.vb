Partial Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    Friend WithEvents nbCwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nbCwLabel As System.Windows.Forms.Label
    Friend WithEvents label146 As System.Windows.Forms.Label
    Friend WithEvents label202 As System.Windows.Forms.Label
    Friend WithEvents pCrDimvodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents label383 As System.Windows.Forms.Label
    Friend WithEvents label384 As System.Windows.Forms.Label
    Friend WithEvents pCwrDimvodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents postaviZaPocetneVrijednostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents postaviTrenutneVrijednostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents resetirajToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents uzniceKompenzacijaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents label16 As System.Windows.Forms.Label
    Friend WithEvents label61 As System.Windows.Forms.Label
    Friend WithEvents lyyCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label63 As System.Windows.Forms.Label
    Friend WithEvents lxxCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label65 As System.Windows.Forms.Label
    Friend WithEvents wyyCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label77 As System.Windows.Forms.Label
    Friend WithEvents wxxCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label37 As System.Windows.Forms.Label
    Friend WithEvents lyyCwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label27 As System.Windows.Forms.Label
    Friend WithEvents lxxCwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label23 As System.Windows.Forms.Label
    Friend WithEvents wyyCwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents maetUnitLabel As System.Windows.Forms.Label
    Friend WithEvents mAeUnitLabel As System.Windows.Forms.Label
    Friend WithEvents mAeLabel As System.Windows.Forms.Label
    Friend WithEvents mAeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents maetLabel As System.Windows.Forms.Label
    Friend WithEvents maetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents qCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents nprCwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents razmakUzniceCwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents label80 As System.Windows.Forms.Label
    Friend WithEvents uzniceOkrecuCwCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents nprCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents razmakUzniceCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents label81 As System.Windows.Forms.Label
    Friend WithEvents nprCLabel As System.Windows.Forms.Label
    Friend WithEvents nprCwLabel As System.Windows.Forms.Label
    Friend WithEvents deltaPermCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1eCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1CrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents deltaPermCwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1eCwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1CwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    Friend WithEvents panel2 As System.Windows.Forms.Panel
    Friend WithEvents uzniceSkretanjeCwCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents jdpCwLabel As System.Windows.Forms.Label
    Friend WithEvents dDpCwLabel As System.Windows.Forms.Label
    Friend WithEvents mDpCwLabel As System.Windows.Forms.Label
    Friend WithEvents iDpCwLabel As System.Windows.Forms.Label
    Friend WithEvents iDpCwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dDpCwTextBox As System.Windows.Forms.TextBox
#End Region

End Class
