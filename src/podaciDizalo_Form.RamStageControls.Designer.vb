Partial Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents jbTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ednCylLabel As System.Windows.Forms.Label
    Friend WithEvents dinCylLabel As System.Windows.Forms.Label
    Friend WithEvents cylUnitLabel As System.Windows.Forms.Label
    Friend WithEvents dCylLabel As System.Windows.Forms.Label
    Friend WithEvents dCylTextBox As System.Windows.Forms.TextBox
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dPhUnitLabel As System.Windows.Forms.Label
    Friend WithEvents dPhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dPhLabel As System.Windows.Forms.Label
    Friend WithEvents prhUnitLabel As System.Windows.Forms.Label
    Friend WithEvents vodenjeKlipaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents prhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents prhLabel As System.Windows.Forms.Label
    Friend WithEvents groupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents label241 As System.Windows.Forms.Label
    Friend WithEvents label240 As System.Windows.Forms.Label
    Friend WithEvents label239 As System.Windows.Forms.Label
    Friend WithEvents label238 As System.Windows.Forms.Label
    Friend WithEvents mr1KlipUnitLabel As System.Windows.Forms.Label
    Friend WithEvents l1KlipUnitLabel As System.Windows.Forms.Label
    Friend WithEvents d3KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents d2KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents d1KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn3KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn2KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn1KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents din3KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents din2KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents din1KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr3KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents l3KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr2KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents l2KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr1KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents l1KlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr1KlipLabel As System.Windows.Forms.Label
    Friend WithEvents l1KlipLabel As System.Windows.Forms.Label
    Friend WithEvents din1KlipUnitLabel As System.Windows.Forms.Label
    Friend WithEvents edn1KlipUnitLabel As System.Windows.Forms.Label
    Friend WithEvents edn1KlipLabel As System.Windows.Forms.Label
    Friend WithEvents din1KlipLabel As System.Windows.Forms.Label
    Friend WithEvents d1KlipUnitLabel As System.Windows.Forms.Label
    Friend WithEvents d1KlipLabel As System.Windows.Forms.Label
    Friend WithEvents mRtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents lRtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents otdUnitLabel As System.Windows.Forms.Label
    Friend WithEvents otuUnitLabel As System.Windows.Forms.Label
    Friend WithEvents otuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents otdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents groupBox14 As System.Windows.Forms.GroupBox

End Class
