Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This part of the partial form only declares fields: controls, localised message texts and
    ''' print state. Private members here are visible to every other part of the class. _components
    ''' is Nothing until assigned, so anything that disposes through it must test for Nothing first.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in this class bind to the control. Assigning a new
    ''' instance to one of these fields moves those handlers to the new instance and detaches them
    ''' from the old one. Renaming a field means renaming every Handles clause that names it.
    ''' </summary>
    Friend WithEvents osnovniPodaci_TabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A TabPage's Visible property does not hide its tab. A tab disappears only when its page is
    ''' removed from the TabControl's TabPages collection, and adding it back places it at the end
    ''' or where Insert puts it. Controls on a page that is not selected keep their Text and Checked
    ''' values, so code can read them whatever tab is showing.
    ''' </summary>
    Friend WithEvents kabina_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Label fields on this form only display text. A Label cannot take keyboard focus, so Tab
    ''' moves past it. With AutoSize on, assigning a longer Text widens the label from its left
    ''' edge, and it can run over a neighbouring control.
    ''' </summary>
    Friend WithEvents vrstaVodenja_kabina_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while nothing is chosen. Code
    ''' that reads any of the combo boxes on this form must allow for that. Setting SelectedIndex
    ''' from code raises SelectedIndexChanged just as a user choice does.
    ''' </summary>
    Friend WithEvents vrstaVodenja_kabina_ComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Most quantities on this form are declared as a set sharing one stem: a caption stem_Label,
    ''' an input control, and often a stem_unit_Label. For example, ich has ich_Label, ich_TextBox
    ''' and ich_unit_Label. Renaming a stem means renaming every member of its set and every
    ''' reference to them.
    ''' </summary>
    Friend WithEvents tipZahvatnogUredajaKabine_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' When DropDownStyle is DropDown rather than DropDownList, the user can type text that matches
    ''' no item. Text then holds the typed value while SelectedIndex stays -1, so Text and
    ''' SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents tipZahvatnogUredajaKabine_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ich_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Dx_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Dy_Label As System.Windows.Forms.Label
    Friend WithEvents Dx_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a String, so every numeric field on this form arrives as text.
    ''' Parsing that follows the current culture takes its decimal separator from the Windows
    ''' regional settings. Assigning Text from code raises TextChanged, just as typing does.
    ''' </summary>
    Friend WithEvents ich_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Val and CDbl read text differently. Val always takes a full stop as the decimal point and
    ''' stops at the first character it cannot use, so Val("1,5") gives 1 and Val("") gives 0. CDbl
    ''' follows the current culture, so under a culture with a comma separator CDbl("1,5") gives
    ''' 1.5, and CDbl("") throws InvalidCastException.
    ''' </summary>
    Friend WithEvents Dy_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Dy_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dx_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ich_Label As System.Windows.Forms.Label
    Friend WithEvents P_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents P_Label As System.Windows.Forms.Label
    Friend WithEvents P_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' FD1 to FD4 are separate fields, not an array, despite their numbered names. Code that must
    ''' treat all four alike has to list them itself, for instance in an array of TextBox, and that
    ''' list must change if another numbered field is added.
    ''' </summary>
    Friend WithEvents FD4_Label As System.Windows.Forms.Label
    Friend WithEvents FD3_Label As System.Windows.Forms.Label
    Friend WithEvents FD2_Label As System.Windows.Forms.Label
    Friend WithEvents FD1_Label As System.Windows.Forms.Label
    Friend WithEvents FD4_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FD4_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FD3_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FD3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FD2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FD2_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declaration order here has no effect on the screen. Position comes from Location and the
    ''' parent control, and tab order from TabIndex. FC_TextBox appearing among the FD fields says
    ''' nothing about where it is shown or when it gets focus.
    ''' </summary>
    Friend WithEvents FC_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FC_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FD1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FC_Label As System.Windows.Forms.Label
    Friend WithEvents FD1_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ReadOnly stops only the user from editing. Assigning Text from code still changes the box
    ''' and raises TextChanged. Setting Enabled to False greys the box and stops it taking focus,
    ''' but its Text can still be read and written from code.
    ''' </summary>
    Friend WithEvents FFr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FFr_Label As System.Windows.Forms.Label
    Friend WithEvents FFr_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Removing a TabPage from TabPages does not dispose the page or its controls. Their fields
    ''' stay valid and keep their values, and a page that is never added back has to be disposed
    ''' explicitly.
    ''' </summary>
    Friend WithEvents Elektricni_pogon_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A Button raises Click for a mouse click, for Space while it has focus, for Enter when it is
    ''' the form's AcceptButton, and for PerformClick from code. While Enabled is False, none of
    ''' these raise Click, and PerformClick does nothing.
    ''' </summary>
    Friend WithEvents izracunHidPogon_Button As System.Windows.Forms.Button
    Friend WithEvents izracunElPogon_Button As System.Windows.Forms.Button
    Friend WithEvents izracunVodilice_Button As System.Windows.Forms.Button
    Friend WithEvents h_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents h_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h_c_Label As System.Windows.Forms.Label
    Friend WithEvents izracunEnergUcinkovitost_Button As System.Windows.Forms.Button
    Friend WithEvents izracunOpterecenjaGradevina_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Selecting a page from code through SelectedTab or SelectedIndex raises the TabControl's
    ''' Deselecting and Selecting events just as a click does. A handler that sets e.Cancel stops
    ''' the switch in both cases.
    ''' </summary>
    Friend WithEvents podaci_dizalo_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the previous one. An image created in
    ''' code and then replaced is released only when it is disposed explicitly. An image loaded with
    ''' Image.FromFile keeps its file locked until that Image is disposed.
    ''' </summary>
    Friend WithEvents ulazi_PictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A GroupBox is a separate container for radio buttons, as a Panel is. Buttons inside one
    ''' group box never clear buttons inside another, nor buttons placed directly on a tab page.
    ''' </summary>
    Friend WithEvents pozicijaKabine_GroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons with the same parent uncheck each other automatically. Each switch raises
    ''' CheckedChanged twice, once on the button being cleared and once on the button being set, so
    ''' a handler must read Checked rather than assume the sender was selected.
    ''' </summary>
    Friend WithEvents panoramski_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents konzolarno_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents centralno_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ekscentricno_RadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The stem of c_c_Label, c_c_TextBox and c_c_unit_Label itself contains an underscore.
    ''' Splitting a field name at its first underscore therefore does not recover the stem.
    ''' </summary>
    Friend WithEvents Ac_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ac_Label As System.Windows.Forms.Label
    Friend WithEvents Ac_unit_Label As System.Windows.Forms.Label
    Friend WithEvents c_c_Label As System.Windows.Forms.Label
    Friend WithEvents c_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents c_c_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every control inside it. Reading Enabled on
    ''' such a child then returns False, even though its own setting was never changed. Re-enabling
    ''' the group restores each child to its own setting.
    ''' </summary>
    Friend WithEvents elektricniPogon_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents beta_unit_Label As System.Windows.Forms.Label
    Friend WithEvents utor_PictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Vutor_kaljeni_RadioButton, polukrugli_podrezani_RadioButton,
    ''' Polukrugli_bezpodreza_RadioButton and the two Vutor_sapodrezom buttons form one exclusive
    ''' choice only if they share a Parent. The capital letter in Polukrugli_bezpodreza_RadioButton
    ''' does not matter, because Visual Basic names ignore case.
    ''' </summary>
    Friend WithEvents Vutor_kaljeni_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents polukrugli_podrezani_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents D_ts_unit_Label As System.Windows.Forms.Label
    Friend WithEvents D_ts_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents D_ts_Label As System.Windows.Forms.Label
    Friend WithEvents alfa_Label As System.Windows.Forms.Label
    Friend WithEvents reduktor_GroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' iRnum_TextBox and iRden_TextBox are independent inputs. In Visual Basic, / on Double never
    ''' throws: 3 / 0 gives Infinity and 0 / 0 gives NaN. By contrast, \ and Mod on integer types
    ''' throw DivideByZeroException for a zero divisor. A zero read from this form therefore fails
    ''' differently depending on the operator that uses it.
    ''' </summary>
    Friend WithEvents iRden_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents iRnum_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents n_Label As System.Windows.Forms.Label
    Friend WithEvents n_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents n_unit_Label As System.Windows.Forms.Label
    Friend WithEvents bigN_Label As System.Windows.Forms.Label
    Friend WithEvents bigN_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bigN_unit_Label As System.Windows.Forms.Label
    Friend WithEvents f_unit_Label As System.Windows.Forms.Label
    Friend WithEvents U_unit_Label As System.Windows.Forms.Label
    Friend WithEvents f_Label As System.Windows.Forms.Label
    Friend WithEvents U_Label As System.Windows.Forms.Label
    Friend WithEvents eta_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents eta_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Comparing a ComboBox's Text works on the item's string form, while comparing SelectedIndex
    ''' depends on item order. Inserting an item earlier in Items shifts every later index by one.
    ''' Code that tests index numbers must therefore change whenever the item list does.
    ''' </summary>
    Friend WithEvents elektricniPogon_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ovjes_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents m_mch_Label As System.Windows.Forms.Label
    Friend WithEvents nosivaUzad_GroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedChanged on a CheckBox is raised when Checked is set from code as well as by a click.
    ''' Loading values into this and the other check boxes therefore runs their handlers.
    ''' </summary>
    Friend WithEvents tipUzadi_kordef_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Frbl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Frbl_Label As System.Windows.Forms.Label
    Friend WithEvents Frbl_unit_Label As System.Windows.Forms.Label
    Friend WithEvents tipUzadi_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents qs_Label As System.Windows.Forms.Label
    Friend WithEvents qs_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Double.ToString also follows the current culture. For example, 1.5.ToString("F2") gives
    ''' "1.50" under the invariant culture but "1,50" under a culture with a comma separator. Text
    ''' written into a box this way and read back with Val loses its fraction.
    ''' </summary>
    Friend WithEvents qs_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dr_Label As System.Windows.Forms.Label
    Friend WithEvents nr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents nr_Label As System.Windows.Forms.Label
    Friend WithEvents dr_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' ik_ovjes_ComboBox and ik_osnovni_podaci_ComboBox are distinct controls, each with its own
    ''' Items and selection. So are smjestajPogona_ovjes_ComboBox and
    ''' smjestajPogona_osnovni_podaci_ComboBox. Nothing in these declarations keeps the two of a
    ''' pair equal; any agreement between them depends on code that copies one to the other.
    ''' </summary>
    Friend WithEvents ik_ovjes_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ik_ovjes_Label As System.Windows.Forms.Label
    Friend WithEvents m_mbp_Label As System.Windows.Forms.Label
    Friend WithEvents ovjes_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents m_mbp_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m_mbp_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_mch_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m_mch_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents alfa_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents alfa_unit_Label As System.Windows.Forms.Label
    Friend WithEvents gama_unit_Label As System.Windows.Forms.Label
    Friend WithEvents gama_Label As System.Windows.Forms.Label
    Friend WithEvents beta_Label As System.Windows.Forms.Label
    Friend WithEvents smjestajPogona_ovjes_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents uh_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents uh_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaDizala_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents vrstaPogona_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents vrstaDizala_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents vrstaDizala_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaPogona_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Q_osoba_ComboBox and Q_kg_ComboBox are a pair. If the SelectedIndexChanged handler of each
    ''' sets the other's selection, every change re-enters the other handler. Such a pair needs a
    ''' guard flag, or a check that the value really differs, to stop repeated updates.
    ''' </summary>
    Friend WithEvents Q_osoba_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Q_kg_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents a_unit_Label As System.Windows.Forms.Label
    Friend WithEvents a_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents a_Label As System.Windows.Forms.Label
    Friend WithEvents v_unit_Label As System.Windows.Forms.Label
    Friend WithEvents v_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Q_osoba_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Q_kg_unit_Label As System.Windows.Forms.Label
    Friend WithEvents v_Label As System.Windows.Forms.Label
    Friend WithEvents Q_kg_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Nothing on a TextBox limits input to numbers. A user can type letters, several separators or
    ''' nothing at all, so each read of these values needs a parse that copes with failure.
    ''' Double.TryParse, for example, returns False and sets its result to 0 when the text is not a
    ''' number.
    ''' </summary>
    Friend WithEvents HH_unit_Label As System.Windows.Forms.Label
    Friend WithEvents PD_unit_Label As System.Windows.Forms.Label
    Friend WithEvents SW_unit_Label As System.Windows.Forms.Label
    Friend WithEvents SD_Label As System.Windows.Forms.Label
    Friend WithEvents SW_Label As System.Windows.Forms.Label
    Friend WithEvents HH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SD_unit_Label As System.Windows.Forms.Label
    Friend WithEvents SD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SW_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents HH_Label As System.Windows.Forms.Label
    Friend WithEvents PD_Label As System.Windows.Forms.Label
    Friend WithEvents nst_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents nst_Label As System.Windows.Forms.Label
    Friend WithEvents netc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents netc_Label As System.Windows.Forms.Label
    Friend WithEvents bigH_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bigH_Label As System.Windows.Forms.Label
    Friend WithEvents bigH_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' This identifier contains a non-ASCII letter, which Visual Basic allows. The file must stay
    ''' in an encoding that keeps that character, or the name no longer matches its uses and the
    ''' build fails.
    ''' </summary>
    Friend WithEvents PomoćToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents bezStrojarnice_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents smjestajPogona_osnovni_podaci_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents smjestajPogona_osnovni_podaci_Label As System.Windows.Forms.Label
    Friend WithEvents ik_osnovni_podaci_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents protuuteg_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents GKR_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GKR_Label As System.Windows.Forms.Label
    Friend WithEvents GKR_unit_Label As System.Windows.Forms.Label
    Friend WithEvents kompenzacija_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GK_Label As System.Windows.Forms.Label
    Friend WithEvents h_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents w_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents w_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents w_cw_Label As System.Windows.Forms.Label
    Friend WithEvents G_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents G_unit_Label As System.Windows.Forms.Label
    Friend WithEvents d_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents G_Label As System.Windows.Forms.Label
    Friend WithEvents d_cw_Label As System.Windows.Forms.Label
    Friend WithEvents h_cw_Label As System.Windows.Forms.Label
    Friend WithEvents d_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents h_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents zahvatni_cwt_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents tipZahvatnogUredaja_cwt_Label As System.Windows.Forms.Label
    Friend WithEvents tipZahvatnogUredaja_cwt_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BF_unit_Label As System.Windows.Forms.Label
    Friend WithEvents BF_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BF_Label As System.Windows.Forms.Label
    Friend WithEvents otklonskeUznice_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents kompenzacijskeUznice_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents JPTD_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JPTD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mPTD_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JPTD_Label As System.Windows.Forms.Label
    Friend WithEvents dPTD_unit_Label As System.Windows.Forms.Label
    Friend WithEvents dPTD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dPTD_Label As System.Windows.Forms.Label
    Friend WithEvents mPTD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mPTD_Label As System.Windows.Forms.Label
    Friend WithEvents iPTD_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents iPTD_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' ovjesneUzniceKabina_GroupBox and ovjesneUzniceProtuuteg_GroupBox hold parallel sets whose
    ''' names differ only by a c or cw suffix, for example iPc_TextBox and iPcw_TextBox. A text
    ''' search for "Pc_" finds only the first set, while "Pc" finds both. Each set is read and
    ''' written on its own.
    ''' </summary>
    Friend WithEvents ovjesneUzniceKabina_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents JPc_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JPc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mPc_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JPc_Label As System.Windows.Forms.Label
    Friend WithEvents dPc_unit_Label As System.Windows.Forms.Label
    Friend WithEvents dPc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dPc_Label As System.Windows.Forms.Label
    Friend WithEvents mPc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mPc_Label As System.Windows.Forms.Label
    Friend WithEvents iPc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents iPc_Label As System.Windows.Forms.Label
    Friend WithEvents ovjesneUzniceProtuuteg_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents iPcw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JPcw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JPcw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mPcw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JPcw_Label As System.Windows.Forms.Label
    Friend WithEvents dPcw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents dPcw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dPcw_Label As System.Windows.Forms.Label
    Friend WithEvents mPcw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mPcw_Label As System.Windows.Forms.Label
    Friend WithEvents iPcw_Label As System.Windows.Forms.Label
    Friend WithEvents GK_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GK_unit_Label As System.Windows.Forms.Label
    Friend WithEvents protuuteg_PictureBox As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms. The chosen printer reaches
    ''' PrintDocument1 only if the dialog's Document is PrintDocument1 or its PrinterSettings are
    ''' copied across. On 64-bit Windows the dialog may fail to appear unless UseEXDialog is True.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Showing a preview runs PrintDocument1 through a complete print job. Printing from the
    ''' preview window runs it again, so the page state fields above go through at least two full
    ''' runs for one printout.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' PageSetupDialog throws when shown unless its Document or PageSettings is set, so it must be
    ''' wired to PrintDocument1 before use.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' PrintPage is raised once per page, and printing continues only while the handler sets
    ''' HasMorePages to True. A run that never sets it prints exactly one page; one that never
    ''' clears it never ends.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents vilicar_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents namjenaDizala_Label As System.Windows.Forms.Label
    Friend WithEvents namjenaDizala_ComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' GroupBox7, GroupBox2, GroupBox3, Button3 and the LabelNNN fields carry numbered names. The
    ''' number says nothing about order, position or content.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GL_Label As System.Windows.Forms.Label
    Friend WithEvents mtc_Label As System.Windows.Forms.Label
    Friend WithEvents GL_unit_Label As System.Windows.Forms.Label
    Friend WithEvents GL_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ntc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mtc_unit_Label As System.Windows.Forms.Label
    Friend WithEvents ntc_Label As System.Windows.Forms.Label
    Friend WithEvents mtc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ltc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ltc_Label As System.Windows.Forms.Label
    Friend WithEvents ltc_unit_Label As System.Windows.Forms.Label
    Friend WithEvents kompenzacija_CheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' l1_TextBox, l2_TextBox and l3_TextBox are separate controls from l1_klip_TextBox,
    ''' l3_cr_dimvod_TextBox and the other fields that start with the same letter and digit. Code
    ''' copied between them must keep the full name.
    ''' </summary>
    Friend WithEvents l3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l3_Label As System.Windows.Forms.Label
    Friend WithEvents l3_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The z fields are declared in the order 4, 3, 2, 1, 6, 5, and the l fields in the order 3, 2,
    ''' 1. Declaration order cannot be used to walk either set in sequence.
    ''' </summary>
    Friend WithEvents z4_mm_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents z4_mm_Label As System.Windows.Forms.Label
    Friend WithEvents z4_mm_unit_Label As System.Windows.Forms.Label
    Friend WithEvents z3_mm_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents z3_mm_Label As System.Windows.Forms.Label
    Friend WithEvents z3_mm_unit_Label As System.Windows.Forms.Label
    Friend WithEvents z2_mm_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents z2_mm_Label As System.Windows.Forms.Label
    Friend WithEvents z2_mm_unit_Label As System.Windows.Forms.Label
    Friend WithEvents z1_mm_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents z1_mm_Label As System.Windows.Forms.Label
    Friend WithEvents z1_mm_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l2_Label As System.Windows.Forms.Label
    Friend WithEvents l2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l1_Label As System.Windows.Forms.Label
    Friend WithEvents l1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents z6_mm_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents z6_mm_Label As System.Windows.Forms.Label
    Friend WithEvents z6_mm_unit_Label As System.Windows.Forms.Label
    Friend WithEvents z5_mm_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents z5_mm_Label As System.Windows.Forms.Label
    Friend WithEvents z5_mm_unit_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaVodenja_protuuteg_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaVodenja_protuuteg_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Eyg_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Eyg_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Eyg_Label As System.Windows.Forms.Label
    Friend WithEvents Polukrugli_bezpodreza_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Vutor_sapodrezom_kaljeni_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Vutor_sapodrezom_nekaljeni_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ae_unit_Label As System.Windows.Forms.Label
    Friend WithEvents ae_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ae_Label As System.Windows.Forms.Label
    Friend WithEvents Mts_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mts_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Mss_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Mss_Label As System.Windows.Forms.Label
    Friend WithEvents Mts_Label As System.Windows.Forms.Label
    Friend WithEvents Mss_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' gama and beta are picked from combo boxes, while alfa has alfa_TextBox. Reading Text from
    ''' either combo box gives whatever was selected or typed, which under DropDown style need not
    ''' be one of its items.
    ''' </summary>
    Friend WithEvents gama_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents beta_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents f_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents U_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckBox.Checked is True in both the Checked and Indeterminate states. If ThreeState is on,
    ''' code that must tell those two apart has to read CheckState instead.
    ''' </summary>
    Friend WithEvents uzniceOkrecu_c_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents dvostrukoOmotavanje_utor_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Hidraulicni_pogon_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' n_cyl_1_RadioButton and n_cyl_2_RadioButton follow the same rule: both raise CheckedChanged
    ''' on a switch, so handlers must read Checked.
    ''' </summary>
    Friend WithEvents n_cyl_2_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents n_cyl_1_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents cyl_PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Rp02_cyl_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Rm_cyl_unit_label ends in a lower-case label, as does omegaR_cr_label. Visual Basic
    ''' identifiers ignore case, so writing Rm_cyl_unit_Label anywhere refers to this same field. A
    ''' new field differing from it only in case would not compile.
    ''' </summary>
    Friend WithEvents Rm_cyl_unit_label As System.Windows.Forms.Label
    Friend WithEvents E_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rp02_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rm_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rm_cyl_Label As System.Windows.Forms.Label
    Friend WithEvents Rp02_cyl_Label As System.Windows.Forms.Label
    Friend WithEvents E_cyl_Label As System.Windows.Forms.Label
    Friend WithEvents cyl_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents e3_unit_Label As System.Windows.Forms.Label
    Friend WithEvents e3_Label As System.Windows.Forms.Label
    Friend WithEvents e3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents e2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents e2_Label As System.Windows.Forms.Label
    Friend WithEvents e2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents e1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents e1_Label As System.Windows.Forms.Label
    Friend WithEvents e1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents r3_unit_Label As System.Windows.Forms.Label
    Friend WithEvents r3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents u3_unit_Label As System.Windows.Forms.Label
    Friend WithEvents u3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bigR2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents bigR2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents h2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents r2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents r2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents s1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents s1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents h1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents r1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents r1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents r3_Label As System.Windows.Forms.Label
    Friend WithEvents u3_Label As System.Windows.Forms.Label
    Friend WithEvents bigR2_Label As System.Windows.Forms.Label
    Friend WithEvents r2_Label As System.Windows.Forms.Label
    Friend WithEvents h2_Label As System.Windows.Forms.Label
    Friend WithEvents s1_Label As System.Windows.Forms.Label
    Friend WithEvents r1_Label As System.Windows.Forms.Label
    Friend WithEvents h1_Label As System.Windows.Forms.Label
    Friend WithEvents u1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents u1_Label As System.Windows.Forms.Label
    Friend WithEvents u1_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The three bazaCyl buttons, like stup1 to stup3, exclude each other only under a shared
    ''' Parent. No property of the group reports which button is set, so the choice is found by
    ''' testing each button's Checked in turn.
    ''' </summary>
    Friend WithEvents bazaCyl_zaobljena_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents bazaCyl_ravnaprirubrnica_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents bazaCyl_ravnautor_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents din_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn_cyl_Label As System.Windows.Forms.Label
    Friend WithEvents din_cyl_Label As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents d_cyl_Label As System.Windows.Forms.Label
    Friend WithEvents d_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dPh_unit_Label As System.Windows.Forms.Label
    Friend WithEvents dPh_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dPh_Label As System.Windows.Forms.Label
    Friend WithEvents Prh_unit_Label As System.Windows.Forms.Label
    Friend WithEvents vodenjeKlipa_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Prh_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prh_Label As System.Windows.Forms.Label
    Friend WithEvents mr1_klip_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l1_klip_unit_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The piston text boxes come in numbered sets 1 to 3 for the stems d, din, edn, l and mr. Only
    ''' set 1 has caption and unit label fields, such as d1_klip_Label and l1_klip_unit_Label. Sets
    ''' 2 and 3 are text boxes alone.
    ''' </summary>
    Friend WithEvents d3_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents d2_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents d1_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn3_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn2_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents edn1_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents din3_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents din2_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents din1_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr3_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l3_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr2_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l2_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr1_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l1_klip_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mr1_klip_Label As System.Windows.Forms.Label
    Friend WithEvents l1_klip_Label As System.Windows.Forms.Label
    Friend WithEvents din1_klip_unit_Label As System.Windows.Forms.Label
    Friend WithEvents edn1_klip_unit_Label As System.Windows.Forms.Label
    Friend WithEvents edn1_klip_Label As System.Windows.Forms.Label
    Friend WithEvents din1_klip_Label As System.Windows.Forms.Label
    Friend WithEvents d1_klip_unit_Label As System.Windows.Forms.Label
    Friend WithEvents d1_klip_Label As System.Windows.Forms.Label
    Friend WithEvents m_rt_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l_rt_unit_Label As System.Windows.Forms.Label
    Friend WithEvents OTd_unit_Label As System.Windows.Forms.Label
    Friend WithEvents OTu_unit_Label As System.Windows.Forms.Label
    Friend WithEvents OTu_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents OTd_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The material stems differ between sets. The _cyl and _r sets use E, while the _cr and _cwr
    ''' sets use bigE. A search for one stem therefore misses the other, although Rm appears in all
    ''' four.
    ''' </summary>
    Friend WithEvents Rp02_r_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_r_unit_Label As System.Windows.Forms.Label
    Friend WithEvents E_r_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rp02_r_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rm_r_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rm_r_Label As System.Windows.Forms.Label
    Friend WithEvents Rp02_r_Label As System.Windows.Forms.Label
    Friend WithEvents E_r_Label As System.Windows.Forms.Label
    Friend WithEvents m_rt_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_rt_Label As System.Windows.Forms.Label
    Friend WithEvents l_rt_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_rt_Label As System.Windows.Forms.Label
    Friend WithEvents OTd_Label As System.Windows.Forms.Label
    Friend WithEvents OTu_Label As System.Windows.Forms.Label
    Friend WithEvents klip_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents stup3_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents stup2_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents stup1_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Voil_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Voil_Label As System.Windows.Forms.Label
    Friend WithEvents Voil_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents smjestajKlipa_Label As System.Windows.Forms.Label
    Friend WithEvents smjestajKlipa_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents m_cyrt_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m_cyrt_Label As System.Windows.Forms.Label
    Friend WithEvents m_cyrt_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents podaci_projekt_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' MaxLength, which defaults to 32767, limits typing and pasting but not Text assigned from
    ''' code. In a multiline box, each line break in Text is a carriage return followed by a line
    ''' feed, and the Lines property splits on those pairs.
    ''' </summary>
    Friend WithEvents Napomena_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents standard_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    ''' <summary>
    ''' If EN81_1_RadioButton and EN81_20_RadioButton share a parent, at most one of them is checked
    ''' at a time. CheckedChanged fires on both whenever the choice changes.
    ''' </summary>
    Friend WithEvents EN81_1_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents EN81_20_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents debug_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Logo_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value is never Nothing and must lie between MinDate and MaxDate. Setting it outside that
    ''' range raises ArgumentOutOfRangeException, so a date read from a file needs checking before
    ''' it is assigned.
    ''' </summary>
    Friend WithEvents Datum_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    ''' <summary>
    ''' The project text boxes accept any characters, including commas, quotes, tabs and line
    ''' breaks. Any format that saves these values and reads them back has to survive every one of
    ''' those characters.
    ''' </summary>
    Friend WithEvents AdresaGrad_ugraditelj_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ugraditelj_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdresaGrad_autor_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TvrtkaAutor_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Izradio_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Suradnik_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NazivOznakaDizala_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefOznakaProjekta_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LokacijaAdresa_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazivGradevine_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vodilice_kabine_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents FRc_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FRc_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FRc_Label As System.Windows.Forms.Label
    Friend WithEvents FRc_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents n_cr_Label As System.Windows.Forms.Label
    Friend WithEvents n_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_crt_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l_crt_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_crt_Label As System.Windows.Forms.Label
    Friend WithEvents kordef_cr_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents tipVodilice_cr_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents vrstaVodilice_cr_Label As System.Windows.Forms.Label
    Friend WithEvents tipVodilice_cr_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaVodilice_cr_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents l_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_cr_Label As System.Windows.Forms.Label
    Friend WithEvents vodilice_protuutega_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents FRcw_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FRcw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents l_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FRcw_Label As System.Windows.Forms.Label
    Friend WithEvents l_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents FRcw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vrstaVodilice_cwr_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents k3_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tipVodilice_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents k3_cw_Label As System.Windows.Forms.Label
    Friend WithEvents n_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaVodilice_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents n_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents tipVodilice_cwr_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents l_cwrt_unit_Label As System.Windows.Forms.Label
    Friend WithEvents kordef_cwr_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents l_cwrt_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_cwrt_Label As System.Windows.Forms.Label
    Friend WithEvents omegaR_cr_label As System.Windows.Forms.Label
    Friend WithEvents omegaR_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents cr_PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents cr_PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cr_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lambda_cr_Label As System.Windows.Forms.Label
    Friend WithEvents lambda_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents imin_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents imin_cr_Label As System.Windows.Forms.Label
    Friend WithEvents imin_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents iyy_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents iyy_cr_Label As System.Windows.Forms.Label
    Friend WithEvents iyy_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lyy_cr_Label As System.Windows.Forms.Label
    Friend WithEvents lyy_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wyy_cr_Label As System.Windows.Forms.Label
    Friend WithEvents Wyy_cr_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' deltaPerm_GroupBox, sigmaPerm_GroupBox and karakteristikeMaterijala_GroupBox are declared
    ''' once, with no _cr or _cwr suffix. The deltaPerm, sigmaPerm1 and sigmaPerm1e text boxes, by
    ''' contrast, exist in both forms.
    ''' </summary>
    Friend WithEvents deltaPerm_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents deltaPerm_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaPerm_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents sigmaPerm1e_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaPerm1_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents karakteristikeMaterijala_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents bigE_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents bigE_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bigE_cr_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_cr_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A5_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents A5_cr_Label As System.Windows.Forms.Label
    Friend WithEvents A5_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ixx_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents ixx_cr_Label As System.Windows.Forms.Label
    Friend WithEvents ixx_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wxx_cr_Label As System.Windows.Forms.Label
    Friend WithEvents Wxx_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lxx_cr_Label As System.Windows.Forms.Label
    Friend WithEvents lxx_cr_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' e_Label and e_unit_Label leave out the dimvod part used by the neighbouring dimension
    ''' labels. A search for _dimvod_Label therefore misses them, although e_cr_dimvod_TextBox and
    ''' e_cwr_dimvod_TextBox follow the usual pattern.
    ''' </summary>
    Friend WithEvents e_unit_Label As System.Windows.Forms.Label
    Friend WithEvents e_Label As System.Windows.Forms.Label
    Friend WithEvents e_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents q1_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents q1_cr_Label As System.Windows.Forms.Label
    Friend WithEvents q1_cr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents A_cr_Label As System.Windows.Forms.Label
    Friend WithEvents A_cr_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The dimension fields follow one pattern: a single stem_dimvod_Label and
    ''' stem_dimvod_unit_Label, plus two text boxes named stem_cr_dimvod_TextBox and
    ''' stem_cwr_dimvod_TextBox. For the stem l3, that gives l3_dimvod_Label, l3_dimvod_unit_Label,
    ''' l3_cr_dimvod_TextBox and l3_cwr_dimvod_TextBox. Keeping the sets in step means adding or
    ''' removing both text boxes for a stem.
    ''' </summary>
    Friend WithEvents l3_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l3_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents l3_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l2_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l2_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents l2_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents b3_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents b3_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents b3_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents d1_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents d1_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents d1_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents d_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents d_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents d_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents l_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents l_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents t2_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents t2_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents t1_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents t1_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m2_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m2_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents m2_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m1_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m1_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents m1_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents rs_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents rs_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents rs_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents f_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents f_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents f_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents g_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents g_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents g_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents c_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents c_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents c_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents n_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents n_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents n_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents k_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents k_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents k_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents h_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents h_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h1_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents h1_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents h1_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents b1_dimvod_unit_Label As System.Windows.Forms.Label
    Friend WithEvents b1_dimvod_Label As System.Windows.Forms.Label
    Friend WithEvents b1_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents omegaR_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents omegaR_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents cwr_PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents cwr_PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cwr_PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lambda_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents lambda_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents imin_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents imin_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents imin_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents iyy_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents iyy_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents iyy_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lyy_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents lyy_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wyy_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents Wyy_cwr_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' deltaPerm_cwr_Textbox has a lower-case b, unlike deltaPerm_cr_TextBox. Since names ignore
    ''' case, deltaPerm_cwr_TextBox written elsewhere refers to this field. The spelling matters
    ''' only to searches that match case.
    ''' </summary>
    Friend WithEvents deltaPerm_cwr_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaPerm1e_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaPerm1_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bigE_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents bigE_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents bigE_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents Rm_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A5_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents A5_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents A5_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ixx_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents ixx_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents ixx_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wxx_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Wxx_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents Wxx_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents lxx_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents lxx_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents e_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents q1_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents q1_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents q1_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents A_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents A_cwr_Label As System.Windows.Forms.Label
    Friend WithEvents A_cwr_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l3_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l2_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents b3_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents d1_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents d_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents l_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t2_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents t1_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m2_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m1_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents rs_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents f_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents g_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents c_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents n_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents k_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents h1_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents b1_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fp_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Fp_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fp_Label As System.Windows.Forms.Label
    Friend WithEvents k3_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents k3_c_Label As System.Windows.Forms.Label
    Friend WithEvents odbojnici_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents vrstaOdbojnikaKabina_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaOdbojnikaKabina_ComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Counts typed into boxes such as nb_c_TextBox and nb_cw_TextBox convert differently depending
    ''' on the function used. CInt rounds halves to even, so CInt(2.5) is 2 and CInt(3.5) is 4.
    ''' Fix(2.5) and Int(2.5) both give 2. Integer.Parse rejects "2.5" with FormatException.
    ''' </summary>
    Friend WithEvents nb_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents nb_c_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaOdbojnikaProtuuteg_Label As System.Windows.Forms.Label
    Friend WithEvents vrstaOdbojnikaProtuuteg_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents nb_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents nb_cw_Label As System.Windows.Forms.Label
    Friend WithEvents p_cr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents p_cwr_dimvod_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents uzniceKompenzacija_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lyy_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents lxx_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Wyy_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Wxx_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents lyy_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents lxx_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Wyy_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents Maet_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m_ae_unit_Label As System.Windows.Forms.Label
    Friend WithEvents m_ae_Label As System.Windows.Forms.Label
    Friend WithEvents m_ae_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Maet_Label As System.Windows.Forms.Label
    Friend WithEvents Maet_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Q_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Npr_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents razmak_uznice_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents uzniceOkrecu_cw_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Npr_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents razmak_uznice_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Npr_c_Label As System.Windows.Forms.Label
    Friend WithEvents Npr_cw_Label As System.Windows.Forms.Label
    Friend WithEvents deltaPerm_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1e_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1_cr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents deltaPerm_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1e_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents sigmaPerm1_cwr_unit_Label As System.Windows.Forms.Label
    Friend WithEvents uzniceSkretanje_cw_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents JDP_cw_Label As System.Windows.Forms.Label
    Friend WithEvents dDP_cw_Label As System.Windows.Forms.Label
    Friend WithEvents mDP_cw_Label As System.Windows.Forms.Label
    Friend WithEvents iDP_cw_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The DP sets for _c and _cw have unit labels for the d, m and J stems but none for i. The
    ''' same is true of the iPc, iPcw and iPTD fields, which also lack a unit label.
    ''' </summary>
    Friend WithEvents iDP_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dDP_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mDP_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JDP_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JDP_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents mDP_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents dDP_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents JDP_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents mDP_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents dDP_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents uzniceSkretanje_c_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents iDP_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents dDP_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mDP_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JDP_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JDP_c_Label As System.Windows.Forms.Label
    Friend WithEvents dDP_c_Label As System.Windows.Forms.Label
    Friend WithEvents mDP_c_Label As System.Windows.Forms.Label
    Friend WithEvents iDP_c_Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The coordinate boxes come in x and y pairs: xQ1 to xQ4 with yQ1 to yQ4, plus xQ and yQ, xP_c
    ''' and yP_c, xP_cw and yP_cw, xS and yS, and xC and yC. xQ1 to yQ4 have neither caption nor
    ''' unit label fields. Each member of a pair is read and written on its own.
    ''' </summary>
    Friend WithEvents yQ4_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xQ4_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yQ3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xQ3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yQ2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xQ2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yQ1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xQ1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yQ_unit_Label As System.Windows.Forms.Label
    Friend WithEvents yQ_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xQ_unit_Label As System.Windows.Forms.Label
    Friend WithEvents xQ_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yP_c_Label As System.Windows.Forms.Label
    Friend WithEvents yP_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents yP_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xP_c_Label As System.Windows.Forms.Label
    Friend WithEvents xP_c_unit_Label As System.Windows.Forms.Label
    Friend WithEvents xP_c_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yS_unit_Label As System.Windows.Forms.Label
    Friend WithEvents yS_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xS_unit_Label As System.Windows.Forms.Label
    Friend WithEvents xS_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yC_unit_Label As System.Windows.Forms.Label
    Friend WithEvents yC_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents xC_unit_Label As System.Windows.Forms.Label
    Friend WithEvents xC_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ulaz1_Panel to ulaz4_Panel are declared in the order 3, 4, 2, 1, each followed by a CheckBox
    ''' and x and y fields with the same digit. Reading Visible on a control returns False whenever
    ''' its parent is hidden, even if the control's own Visible was set to True. Checking a child's
    ''' Visible therefore also reports on its panel.
    ''' </summary>
    Friend WithEvents ulaz3_Panel As System.Windows.Forms.Panel
    Friend WithEvents ulaz3_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents y3_Label As System.Windows.Forms.Label
    Friend WithEvents y3_unit_Label As System.Windows.Forms.Label
    Friend WithEvents y3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents x3_Label As System.Windows.Forms.Label
    Friend WithEvents x3_unit_Label As System.Windows.Forms.Label
    Friend WithEvents x3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ulaz4_Panel As System.Windows.Forms.Panel
    Friend WithEvents ulaz4_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents y4_Label As System.Windows.Forms.Label
    Friend WithEvents y4_unit_Label As System.Windows.Forms.Label
    Friend WithEvents y4_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents x4_Label As System.Windows.Forms.Label
    Friend WithEvents x4_unit_Label As System.Windows.Forms.Label
    Friend WithEvents x4_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ulaz2_Panel As System.Windows.Forms.Panel
    Friend WithEvents ulaz2_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents y2_Label As System.Windows.Forms.Label
    Friend WithEvents y2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents y2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents x2_Label As System.Windows.Forms.Label
    Friend WithEvents x2_unit_Label As System.Windows.Forms.Label
    Friend WithEvents x2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ulaz1_Panel As System.Windows.Forms.Panel
    Friend WithEvents ulaz1_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents y1_Label As System.Windows.Forms.Label
    Friend WithEvents y1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents y1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents x1_Label As System.Windows.Forms.Label
    Friend WithEvents x1_unit_Label As System.Windows.Forms.Label
    Friend WithEvents x1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yP_cw_Label As System.Windows.Forms.Label
    Friend WithEvents yP_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents xP_cw_Label As System.Windows.Forms.Label
    Friend WithEvents xP_cw_unit_Label As System.Windows.Forms.Label
    Friend WithEvents xP_cw_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents yP_cw_TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' n_cyl_TextBox is declared apart from n_cyl_1_RadioButton and n_cyl_2_RadioButton. Nothing in
    ''' these declarations ties the box to the radio buttons; any link between them depends on code
    ''' that sets one from the other.
    ''' </summary>
    Friend WithEvents n_cyl_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents prijenosniOmjer_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents biljeske_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents zabiljeske_CheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Contains non-ASCII letters, so the file encoding rule given for PomoćToolStripMenuItem
    ''' applies here too.
    ''' </summary>
    Friend WithEvents NaručiPunuVerzijuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' _hasUnsavedChanges starts as False. Assigning Text or Checked from code raises the same
    ''' change events as a user edit. Any handler that sets this flag will therefore also set it
    ''' while values are loaded, unless loading clears it afterwards.
    ''' </summary>
    Private _hasUnsavedChanges As Boolean

    ''' <summary>
    ''' String fields are Nothing until assigned. Joining one with &amp; treats Nothing as an empty
    ''' string, but calling a member on it throws NullReferenceException.
    ''' </summary>
    Public baremJedanUlaz_msg As String
    ''' <summary>
    ''' Each message field is a Public instance field, so every instance of the form has its own
    ''' set. Code holding one instance cannot see values assigned on another. A form made with New
    ''' podaciDizalo_Form starts with all these fields Nothing, even if a Visual Basic default
    ''' instance already has them filled.
    ''' </summary>
    Public izaberi_msg As String
    Public stampacNePodrzavaA4_msg As String
    Public pregledPrijeIspisa_msg As String
    Public yes_msg As String
    Public no_msg As String
    Public namjenaGradevineNaziv_msg As String
    ''' <summary>
    ''' If any of these texts contains format items such as {0} and is passed to String.Format, a
    ''' brace that is not part of a valid item raises FormatException. Literal braces in such text
    ''' must be written doubled.
    ''' </summary>
    Public stranica_msg As String
    Public klasaEnergetske_msg As String
    Public naslovReport_red1_msg As String
    Public naslovReport_red2_msg As String
    Public nadlezniStandard_msg As String
    Public podaciODizalu_msg As String
    Public izracuniIKontrole_msg As String
    Public ostaliPodaciODizalu_msg As String
    Public ostaliPodaciODizaluNaslov64_msg As String
    Public energetskiCertifikat_msg As String
    Public energetskiCertifikatPremaStandardu_msg As String
    Public ugraditelj_msg As String
    Public adresaIGrad_msg As String
    Public vrstaINamjenaDizala_msg As String
    Public nazivnaNosivost_msg As String
    Public nazivnaBrzina_msg As String
    Public brojRadnihDanaGodisnje_msg As String
    Public potrosnjaSnageUMirovanju_msg As String
    Public specificnaPotrosnjaEnergije_msg As String
    Public nazivnaGodisnjaPotrosnja_msg As String
    Public kategorijaUporabe_msg As String
    Public datum_msg As String
    Public usporedbaKlase_msg As String
    Public ostatakReportaPunaVerzija_msg As String
    Public naziv_msg As String
    Public vrijednost_msg As String
    Public jedinica_msg As String
    Public usporedba_msg As String
    Public smjestajKlipaPostavljenSaStrane_msg As String

    Public stampacNijeInstaliran_msg As String

    Public demoVerzijaNapomena_msg As String
    Public demoVremensko1_msg As String
    Public demoVremensko2_msg As String
    Public demoVremenskoIsteklo_msg As String
    Public demoNeregistriranaAplikacija_msg As String
    Public demoBrojPostajaOgranicen_msg As String
    Public demoIzabraniFaktorOvjesaNijePodrzan_msg As String
    Public demoPojedinacniIzracuniNisuPodrzani_msg As String
    Public demoIzracunEnergetskeNijeDostupan_msg As String
    Public hwchangedetected_msg As String
    Public onlyoneinstance_msg As String
    Public naslov_msg As String
    Public noviProjekt_msg As String
    Public licencaNijePrihvacena_msg As String
    Public demoSpremanjeCitanjeProjektaNijeDostupno_msg As String

    'for PrintDocument1
    Private _pageLeft As Integer
    ''' <summary>
    ''' Every field from _pageLeft to _calcIndex is page-to-page state for PrintDocument1. PrintPage
    ''' is raised once per page, so anything that must carry from one page to the next has to live
    ''' in a field rather than a local. These fields keep their values after a job ends. A second
    ''' print or preview therefore resumes from where the last run stopped unless they are reset
    ''' before the first page.
    ''' </summary>
    Private _columnIndex As Integer
    Private _pageTop As Integer
    Private _lastSegment As Integer
    ''' <summary>
    ''' If these Integer sizes and margins are copied from PageSettings, Margins or MarginBounds,
    ''' they are in hundredths of an inch, not printer dots or millimetres.
    ''' </summary>
    Private _pageWidth As Integer
    ''' <summary>
    ''' By default, Graphics in a PrintPage handler uses GraphicsUnit.Display, in which one unit on
    ''' a printer is a hundredth of an inch. Sizes from PageSettings can therefore be drawn with
    ''' directly. An A4 page, for example, comes out at about 827 by 1169 units.
    ''' </summary>
    Private _pageHeight As Integer
    Private _marginLeft As Integer
    Private _marginRight As Integer
    Private _marginTop As Integer
    ''' <summary>
    ''' A content area derived from these fields turns negative if the margins together exceed the
    ''' page size. For example, a width of 827 with left and right margins of 500 and 400 gives 827
    ''' - 500 - 400 = -73.
    ''' </summary>
    Private _bottomLimit As Integer
    Private _contentWidth As Integer
    Private _marginHeight As Integer
    ''' <summary>
    ''' Unsigned, so a decrement or subtraction below zero raises OverflowException while integer
    ''' overflow checks are on, the Visual Basic default, instead of going negative.
    ''' </summary>
    Private _pageNumber As UInteger
    ''' <summary>
    ''' These four masks are UInteger, so setting or testing the top bit never turns a value
    ''' negative, and comparisons treat every bit pattern as a positive number.
    ''' </summary>
    Private _bitMaskB As UInteger
    ''' <summary>
    ''' The masks are separate fields, not an array, and And, Or and Not act on them bit by bit.
    ''' Setting bit 3 of 0 with Or (1UI &lt;&lt; 3) gives 8, and (mask And 8UI) &lt;&gt; 0 then
    ''' tests True. Only the low five bits of a shift count are used for UInteger, so 1UI &lt;&lt;
    ''' 32 gives 1.
    ''' </summary>
    Private _bitMaskC As UInteger
    Private _bitMaskD As UInteger
    Private _bitMaskE As UInteger
    ''' <summary>
    ''' _listIndex starts at 0, which is also a valid first index. A fresh form and one whose last
    ''' run stopped at the first item look the same, unless code sets the field to another value
    ''' between runs.
    ''' </summary>
    Private _listIndex As Integer
    ''' <summary>
    ''' Single matches the coordinate type the Graphics drawing methods take, so these need no
    ''' conversion when drawing. Adding an Integer field to them yields a Single, and Single keeps
    ''' only about seven significant digits.
    ''' </summary>
    Private _currentX As Single
    ''' <summary>
    ''' Adding line heights into a Single accumulates rounding error. Adding 0.1 ten times in Single
    ''' gives about 1.0000001 rather than 1. A comparison such as _currentY &gt; _bottomLimit can
    ''' therefore tip one step earlier or later than exact arithmetic would.
    ''' </summary>
    Private _currentY As Single
    ''' <summary>
    ''' _calcIndex, like _listIndex, starts at 0 and keeps its value from one print run to the next.
    ''' </summary>
    Private _calcIndex As Integer
End Class
