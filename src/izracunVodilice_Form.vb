' Declares the controls and control groups of a Windows Forms dialog, and holds no executable
' code. It covers an OK button, a TabControl with two tab pages, and combo boxes and group boxes.
' Most fields are Label, TextBox and unit-Label triples for a Cr family and a Cwr family, each
' split into Sc1, Sc2 and Sc3 sets. The Friend WithEvents fields hold single controls that Handles
' clauses in any part of the class can bind to, while the Public array and String fields are open
' to code outside the class. No field has an initializer, so every one is Nothing until assigned,
' and Option Strict On rules out implicit narrowing and late binding in this source.
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This part of the class holds only declarations. VB merges it with every other Partial part
    ''' of Raldevan.izracunVodilice_Form at compile time, so a field declared here must not be
    ''' declared again in another part. The container is Private, so it is reachable only from code
    ''' inside this class, in any of its parts.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes VB wrap the field in a property. Assigning a Button to it attaches
    ''' every handler that names it in a Handles clause, in any part of this class, and assigning
    ''' another Button or Nothing detaches those handlers from the old one. Because the field is
    ''' Friend, other code in the same assembly can replace the button, and that replacement rewires
    ''' the handlers too.
    ''' </summary>
    Friend WithEvents _okButton As System.Windows.Forms.Button
    ''' <summary>
    ''' _tabPage1 and _vodiliceUtegaTabPage are the only two TabPage fields in this class. Controls
    ''' named with Cr and controls named with Cwr form two parallel families, each with its own
    ''' group boxes, combo boxes and value fields.
    ''' </summary>
    Friend WithEvents _tabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Four GroupBox fields carry Cr in their names, matching four with Cwr further down. The sets
    ''' differ in one member: the Cr side has _normalanRadUkrcavanjeCrGroupBox where the Cwr side
    ''' has _poskakivanjeCwrGroupBox.
    ''' </summary>
    Friend WithEvents _izracunateVrijednostiCrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _normalanRadUkrcavanjeCrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _normalanRadCrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _djelovanjeSigurnosnogCrGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' While nothing is selected, a ComboBox reports SelectedIndex -1 and SelectedItem Nothing.
    ''' SelectedItem is typed Object, so under Option Strict On it must be converted explicitly, for
    ''' example with CStr or DirectCast, before it is compared with a String.
    ''' </summary>
    Friend WithEvents _tipVodiliceCrComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Unlike its twin _vrstaVodiliceCwrLabel, this label has no Cr in its name, so a search or
    ''' rename that goes by the Cr suffix misses it.
    ''' </summary>
    Friend WithEvents _vrstaVodiliceLabel As System.Windows.Forms.Label
    Friend WithEvents _tipVodiliceCrLabel As System.Windows.Forms.Label
    Friend WithEvents _vrstaVodiliceCrComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The Cr l value is the triple _lCrLabel, _lCrTextBox and this unit label. TextBox.Text is
    ''' always a String, so a number has to be parsed, and Double.Parse and Double.TryParse follow
    ''' the current culture by default. For example, the text 1,5 reads as 1.5 where the comma is
    ''' the decimal separator, but as 15 where the comma is a thousands separator.
    ''' </summary>
    Friend WithEvents _lCrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents _lCrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TabControl shows only the pages in its TabPages collection, so a TabPage field that is
    ''' assigned but never added to that collection is never displayed.
    ''' </summary>
    Friend WithEvents _vodiliceTabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The Cr n value has a label and a text box, but no unit label is declared for it, unlike the
    ''' l and lCrt values beside it.
    ''' </summary>
    Friend WithEvents _nCrLabel As System.Windows.Forms.Label
    Friend WithEvents _nCrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' _lCrtUnitLabel, _lCrtTextBox and _lCrtLabel form another Cr triple. The order of field
    ''' declarations has no bearing on where the controls appear; that depends on each control's
    ''' Location and Parent.
    ''' </summary>
    Friend WithEvents _lCrtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents _lCrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _lCrtLabel As System.Windows.Forms.Label
    Friend WithEvents _vodiliceUtegaTabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The Cwr header fields mirror the Cr ones: n, lCwrt and l each have a label and a text box,
    ''' lCwrt and l also have unit labels, and two combo boxes follow. Each of these names has a Cr
    ''' twin declared above.
    ''' </summary>
    Friend WithEvents _nCwrLabel As System.Windows.Forms.Label
    Friend WithEvents _nCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _lCwrtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents _lCwrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _lCwrtLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' _izracunateVrijednostiCwrGroupBox and the three group boxes after it are the Cwr
    ''' counterparts of the four Cr group boxes above.
    ''' </summary>
    Friend WithEvents _izracunateVrijednostiCwrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _poskakivanjeCwrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _normalanRadCwrGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _djelovanjeSigurnosnogCwrGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Cwr combo boxes behave like the Cr ones: SelectedIndex stays -1 and SelectedItem stays
    ''' Nothing until an item is chosen.
    ''' </summary>
    Friend WithEvents _tipVodiliceCwrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _vrstaVodiliceCwrLabel As System.Windows.Forms.Label
    Friend WithEvents _tipVodiliceCwrLabel As System.Windows.Forms.Label
    Friend WithEvents _vrstaVodiliceCwrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _lCwrUnitLabel As System.Windows.Forms.Label
    Friend WithEvents _lCwrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The fp triple is the only single TextBox field in this class whose name carries neither Cr
    ''' nor Cwr.
    ''' </summary>
    Friend WithEvents _fpLabel As System.Windows.Forms.Label
    Friend WithEvents _fpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fpTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' _lCrLabel and _lCwrLabel are declared apart from their text boxes and unit labels, so
    ''' grouping by name, not by position in this list, finds each complete triple.
    ''' </summary>
    Friend WithEvents _lCrLabel As System.Windows.Forms.Label
    Friend WithEvents _lCwrLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cr Sc3 block starts here. Each quantity in it (deltay, deltax, sigmaF, sigma, sigmak,
    ''' fv, sigmax, mx, fy, sigmay, my, fx, and sigmam further down) has one Label, one TextBox and
    ''' one unit Label. These are declared in short runs of unit labels, then text boxes, then
    ''' labels, rather than one quantity at a time.
    ''' </summary>
    Friend WithEvents _deltayCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _deltaxCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaFCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _deltayCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltaxCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaFCrSc3TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' sigmak appears in the Sc1 and Sc3 sets, while Sc2 has sigmav in its place, so the three sets
    ''' are not fully interchangeable field for field.
    ''' </summary>
    Friend WithEvents _sigmaCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmakCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fvCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmakCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fvCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltayCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaFCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _sigmakCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _fvCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _deltaxCrSc3Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The Public arrays later in this class spell these quantities eMx, eMy, Fx and Fy. VB ignores
    ''' case, so fx and Fx match, but a name match between mx or my and eMx or eMy fails on the
    ''' prefix.
    ''' </summary>
    Friend WithEvents _sigmaxCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _mxCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fyCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mxCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fyCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaxCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _mxCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _fyCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _sigmayCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _myCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fxCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmayCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _myCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fxCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmayCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _myCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _fxCrSc3Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cr Sc2 block starts with sigmam and otherwise repeats the Sc3 quantities, except that
    ''' sigmav takes the place of sigmak.
    ''' </summary>
    Friend WithEvents _sigmamCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmamCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmamCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _deltayCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _deltaxCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaFCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _deltayCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltaxCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaFCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaCrSc2UnitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' sigmav fields exist only in the Sc2 set, once for Cr and once for Cwr.
    ''' </summary>
    Friend WithEvents _sigmavCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fvCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmavCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fvCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltayCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaFCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmavCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _fvCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _deltaxCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _mxCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fyCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mxCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fyCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaxCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _mxCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _fyCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmayCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _myCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fxCrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmayCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _myCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fxCrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmayCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _myCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _fxCrSc2Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cr Sc1 block repeats the Sc3 quantities, sigmak included. Its sigmac and sigmam triples
    ''' are declared separately further down.
    ''' </summary>
    Friend WithEvents _deltayCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _deltaxCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaFCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _deltayCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltaxCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaFCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmakCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fvCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmakCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fvCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltayCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaFCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmakCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _fvCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _deltaxCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _mxCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fyCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mxCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fyCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaxCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _mxCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _fyCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmayCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _myCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fxCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmayCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _myCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fxCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmayCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _myCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _fxCrSc1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cwr Sc3 block starts here. Its text boxes carry quantity names, but most of its labels
    ''' and unit labels are numbered; only fv keeps a named label and unit label. The numbers give
    ''' no order or pairing, so the label that belongs to a given TextBox is found from its Location
    ''' and Parent, not from its name.
    ''' </summary>
    Friend WithEvents _label93 As System.Windows.Forms.Label
    Friend WithEvents _label94 As System.Windows.Forms.Label
    Friend WithEvents _label95 As System.Windows.Forms.Label
    Friend WithEvents _deltayCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltaxCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaFCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label96 As System.Windows.Forms.Label
    Friend WithEvents _label97 As System.Windows.Forms.Label
    Friend WithEvents _fvCwrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmakCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fvCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label99 As System.Windows.Forms.Label
    Friend WithEvents _label100 As System.Windows.Forms.Label
    Friend WithEvents _label101 As System.Windows.Forms.Label
    Friend WithEvents _label102 As System.Windows.Forms.Label
    Friend WithEvents _fvCwrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _label104 As System.Windows.Forms.Label
    Friend WithEvents _label107 As System.Windows.Forms.Label
    Friend WithEvents _label108 As System.Windows.Forms.Label
    Friend WithEvents _label109 As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mxCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fyCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label110 As System.Windows.Forms.Label
    Friend WithEvents _label111 As System.Windows.Forms.Label
    Friend WithEvents _label112 As System.Windows.Forms.Label
    Friend WithEvents _label113 As System.Windows.Forms.Label
    Friend WithEvents _label114 As System.Windows.Forms.Label
    Friend WithEvents _label115 As System.Windows.Forms.Label
    Friend WithEvents _sigmayCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _myCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fxCwrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label116 As System.Windows.Forms.Label
    Friend WithEvents _label117 As System.Windows.Forms.Label
    Friend WithEvents _label118 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cwr Sc2 set starts here. As in Cwr Sc3, its labels are numbered, except that sigmav and
    ''' fv keep named labels and unit labels.
    ''' </summary>
    Friend WithEvents _label139 As System.Windows.Forms.Label
    Friend WithEvents _sigmamCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label140 As System.Windows.Forms.Label
    Friend WithEvents _label141 As System.Windows.Forms.Label
    Friend WithEvents _label142 As System.Windows.Forms.Label
    Friend WithEvents _label143 As System.Windows.Forms.Label
    Friend WithEvents _deltayCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltaxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaFCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label144 As System.Windows.Forms.Label
    Friend WithEvents _sigmavCwrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _fvCwrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmaCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmavCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fvCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label147 As System.Windows.Forms.Label
    Friend WithEvents _label148 As System.Windows.Forms.Label
    Friend WithEvents _label149 As System.Windows.Forms.Label
    Friend WithEvents _sigmavCwrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _fvCwrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _label152 As System.Windows.Forms.Label
    Friend WithEvents _label121 As System.Windows.Forms.Label
    Friend WithEvents _label122 As System.Windows.Forms.Label
    Friend WithEvents _label123 As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fyCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label124 As System.Windows.Forms.Label
    Friend WithEvents _label125 As System.Windows.Forms.Label
    Friend WithEvents _label126 As System.Windows.Forms.Label
    Friend WithEvents _label127 As System.Windows.Forms.Label
    Friend WithEvents _label128 As System.Windows.Forms.Label
    Friend WithEvents _label129 As System.Windows.Forms.Label
    Friend WithEvents _sigmayCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _myCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label130 As System.Windows.Forms.Label
    Friend WithEvents _label131 As System.Windows.Forms.Label
    Friend WithEvents _label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cwr Sc1 set starts here, and every Label field in it is numbered, so none names the
    ''' quantity it sits beside.
    ''' </summary>
    Friend WithEvents _label163 As System.Windows.Forms.Label
    Friend WithEvents _label184 As System.Windows.Forms.Label
    Friend WithEvents _label185 As System.Windows.Forms.Label
    Friend WithEvents _deltayCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _deltaxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaFCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label186 As System.Windows.Forms.Label
    Friend WithEvents _label187 As System.Windows.Forms.Label
    Friend WithEvents _label188 As System.Windows.Forms.Label
    Friend WithEvents _sigmaCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmakCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fvCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label189 As System.Windows.Forms.Label
    Friend WithEvents _label190 As System.Windows.Forms.Label
    Friend WithEvents _label191 As System.Windows.Forms.Label
    Friend WithEvents _label192 As System.Windows.Forms.Label
    Friend WithEvents _label193 As System.Windows.Forms.Label
    Friend WithEvents _label194 As System.Windows.Forms.Label
    Friend WithEvents _label197 As System.Windows.Forms.Label
    Friend WithEvents _label198 As System.Windows.Forms.Label
    Friend WithEvents _label199 As System.Windows.Forms.Label
    Friend WithEvents _sigmaxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fyCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label200 As System.Windows.Forms.Label
    Friend WithEvents _label201 As System.Windows.Forms.Label
    Friend WithEvents _label202 As System.Windows.Forms.Label
    Friend WithEvents _label203 As System.Windows.Forms.Label
    Friend WithEvents _label204 As System.Windows.Forms.Label
    Friend WithEvents _label205 As System.Windows.Forms.Label
    Friend WithEvents _sigmayCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _myCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _fxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label206 As System.Windows.Forms.Label
    Friend WithEvents _label207 As System.Windows.Forms.Label
    Friend WithEvents _label208 As System.Windows.Forms.Label
    ''' <summary>
    ''' sigmac fields exist only for Sc1, in both the Cr family and the Cwr family.
    ''' </summary>
    Friend WithEvents _sigmacCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmacCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmamCrSc1UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmamCrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmacCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmamCrSc1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' These are the Cwr counterparts of the Sc1 sigmac and sigmam fields, again with numbered
    ''' labels.
    ''' </summary>
    Friend WithEvents _label276 As System.Windows.Forms.Label
    Friend WithEvents _sigmacCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label277 As System.Windows.Forms.Label
    Friend WithEvents _sigmamCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label278 As System.Windows.Forms.Label
    Friend WithEvents _label279 As System.Windows.Forms.Label
    Friend WithEvents _label287 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field name ends in Textbox with a lowercase b. VB identifiers are not case-sensitive,
    ''' so a reference spelled _sigmamCwrSc3TextBox binds to this field. Declaring that spelling
    ''' again in another part of the class would be a duplicate declaration.
    ''' </summary>
    Friend WithEvents _sigmamCwrSc3Textbox As System.Windows.Forms.TextBox
    Friend WithEvents _label288 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Cr Sc3 sigmam triple sits here, apart from the rest of the Cr Sc3 block.
    ''' </summary>
    Friend WithEvents _sigmamCrSc3UnitLabel As System.Windows.Forms.Label
    Friend WithEvents _sigmamCrSc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmamCrSc3Label As System.Windows.Forms.Label
    ''' <summary>
    ''' None of these eight numbered labels is tied by name to any TextBox in this class.
    ''' </summary>
    Friend WithEvents _label88 As System.Windows.Forms.Label
    Friend WithEvents _label89 As System.Windows.Forms.Label
    Friend WithEvents _label90 As System.Windows.Forms.Label
    Friend WithEvents _label91 As System.Windows.Forms.Label
    Friend WithEvents _label92 As System.Windows.Forms.Label
    Friend WithEvents _label105 As System.Windows.Forms.Label
    Friend WithEvents _label106 As System.Windows.Forms.Label
    Friend WithEvents _label137 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are twelve comparison labels: one for sigmaPerm and one for deltaPerm in each pairing
    ''' of Cr or Cwr with Sc1, Sc2 or Sc3. Each one pairs by name with a sigmaPerm or deltaPerm
    ''' TextBox declared below.
    ''' </summary>
    Friend WithEvents _sigmaPermUsporedbaCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaPermUsporedbaCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaPermUsporedbaCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaPermUsporedbaCwrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaPermUsporedbaCwrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _sigmaPermUsporedbaCwrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _deltaPermUsporedbaCrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _deltaPermUsporedbaCrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _deltaPermUsporedbaCrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _deltaPermUsporedbaCwrSc3Label As System.Windows.Forms.Label
    Friend WithEvents _deltaPermUsporedbaCwrSc2Label As System.Windows.Forms.Label
    Friend WithEvents _deltaPermUsporedbaCwrSc1Label As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' These boxes put the set before the family (Sc1Cr), while the quantity boxes above put the
    ''' family first (CrSc1). Sc1 also uses sigmaPerm1e where Sc2 and Sc3 use sigmaPerm1, so code
    ''' that builds these names from parts has to follow both patterns.
    ''' </summary>
    Friend WithEvents _sigmaPerm1eSc1CrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _deltaPermSc1CrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _sigmaPerm1Sc2CrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _deltaPermSc2CrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _sigmaPerm1Sc3CrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _deltaPermSc3CrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Cwr sigmaPerm and deltaPerm boxes are declared from Sc3 down to Sc1, the reverse of the
    ''' Cr order above. Declaration order does not change behaviour.
    ''' </summary>
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _deltaPermSc3CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaPerm1Sc3CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _deltaPermSc2CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaPerm1Sc2CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _deltaPermSc1CwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _sigmaPerm1eSc1CwrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' lambda and omegaR are declared once per family, each as a TextBox and a Label with no unit
    ''' label.
    ''' </summary>
    Friend WithEvents _lambdaCrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _omegaRCrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _omegaRCrLabel As System.Windows.Forms.Label
    Friend WithEvents _lambdaCrLabel As System.Windows.Forms.Label
    Friend WithEvents _lambdaCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _omegaRCwrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _omegaRCwrLabel As System.Windows.Forms.Label
    Friend WithEvents _lambdaCwrLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' These Public GroupBox arrays are given no size or contents here, so each is Nothing until an
    ''' array is assigned to it; reading Length or an element before then throws
    ''' NullReferenceException. Arrays cannot be WithEvents, so their elements cannot appear in
    ''' Handles clauses, and event handling for them needs AddHandler.
    ''' </summary>
    Public djelovanjeSigurnosnog_cr_arr_GroupBox As System.Windows.Forms.GroupBox()
    ''' <summary>
    ''' Arrays are reference types, so copying this field to another variable shares one array, and
    ''' replacing an element through either name is visible through both.
    ''' </summary>
    Public normalanRadUkrcavanje_cr_arr_GroupBox As System.Windows.Forms.GroupBox()
    Public normalanRad_cr_arr_GroupBox As System.Windows.Forms.GroupBox()

    'Text boxevi kod unosa udaljenosti vodilica u odnosu na Q
    Public xQ_s1_TextBox As System.Windows.Forms.TextBox()
    ''' <summary>
    ''' Each set has separate TextBox and unit-Label arrays for xQ and yQ. A loop that walks them
    ''' together relies on all of them having the same length and order, and nothing in these
    ''' declarations enforces that.
    ''' </summary>
    Public yQ_s1_TextBox As System.Windows.Forms.TextBox()
    Public xQ_s1_unit_Label As System.Windows.Forms.Label()
    Public yQ_s1_unit_Label As System.Windows.Forms.Label()
    ''' <summary>
    ''' The s2 and s3 arrays repeat the s1 layout. Each is an independent field, so assigning one
    ''' leaves the others Nothing.
    ''' </summary>
    Public xQ_s2_TextBox As System.Windows.Forms.TextBox()
    Public yQ_s2_TextBox As System.Windows.Forms.TextBox()
    Public xQ_s2_unit_Label As System.Windows.Forms.Label()
    Public yQ_s2_unit_Label As System.Windows.Forms.Label()
    Public xQ_s3_TextBox As System.Windows.Forms.TextBox()
    Public yQ_s3_TextBox As System.Windows.Forms.TextBox()
    Public xQ_s3_unit_Label As System.Windows.Forms.Label()
    Public yQ_s3_unit_Label As System.Windows.Forms.Label()

    'TextBox-evi, labels, unit labels
    Public Fx_cr_s1_TextBox As System.Windows.Forms.TextBox()
    ''' <summary>
    ''' The cr_s1 arrays cover twelve quantities, from Fx to deltay, each as a TextBox array, a
    ''' Label array and a unit-Label array. A control placed both in an array element and in a
    ''' single field is one object, but reassigning the field later does not change the array
    ''' element.
    ''' </summary>
    Public Fx_cr_s1_Label As System.Windows.Forms.Label()
    Public Fx_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public Fy_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public Fy_cr_s1_Label As System.Windows.Forms.Label()
    Public Fy_cr_s1_unit_Label As System.Windows.Forms.Label()

    ''' <summary>
    ''' The arrays use eMy and eMx where the single controls use my and mx, so a text search for one
    ''' spelling misses the other.
    ''' </summary>
    Public eMy_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public eMy_cr_s1_Label As System.Windows.Forms.Label()
    Public eMy_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public eMx_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public eMx_cr_s1_Label As System.Windows.Forms.Label()
    Public eMx_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public sigmax_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public sigmax_cr_s1_Label As System.Windows.Forms.Label()
    Public sigmax_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public sigmay_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public sigmay_cr_s1_Label As System.Windows.Forms.Label()
    Public sigmay_cr_s1_unit_Label As System.Windows.Forms.Label()

    ''' <summary>
    ''' sigmam and sigmac arrays are declared for s1 here and again for s2 and s3. None of the
    ''' Public arrays is named for sigmak, sigmav or fv.
    ''' </summary>
    Public sigmam_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public sigmam_cr_s1_Label As System.Windows.Forms.Label()
    Public sigmam_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public sigma_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public sigma_cr_s1_Label As System.Windows.Forms.Label()
    Public sigma_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public sigmac_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public sigmac_cr_s1_Label As System.Windows.Forms.Label()
    Public sigmac_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public sigmaF_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public sigmaF_cr_s1_Label As System.Windows.Forms.Label()
    Public sigmaF_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public deltax_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public deltax_cr_s1_Label As System.Windows.Forms.Label()
    Public deltax_cr_s1_unit_Label As System.Windows.Forms.Label()

    Public deltay_cr_s1_TextBox As System.Windows.Forms.TextBox()
    Public deltay_cr_s1_Label As System.Windows.Forms.Label()
    Public deltay_cr_s1_unit_Label As System.Windows.Forms.Label()


    ''' <summary>
    ''' The cr_s2 arrays list the same twelve quantities, in the same order, as cr_s1.
    ''' </summary>
    Public Fx_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public Fx_cr_s2_Label As System.Windows.Forms.Label()
    Public Fx_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public Fy_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public Fy_cr_s2_Label As System.Windows.Forms.Label()
    Public Fy_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public eMy_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public eMy_cr_s2_Label As System.Windows.Forms.Label()
    Public eMy_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public eMx_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public eMx_cr_s2_Label As System.Windows.Forms.Label()
    Public eMx_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public sigmax_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public sigmax_cr_s2_Label As System.Windows.Forms.Label()
    Public sigmax_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public sigmay_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public sigmay_cr_s2_Label As System.Windows.Forms.Label()
    Public sigmay_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public sigmam_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public sigmam_cr_s2_Label As System.Windows.Forms.Label()
    Public sigmam_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public sigma_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public sigma_cr_s2_Label As System.Windows.Forms.Label()
    Public sigma_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public sigmac_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public sigmac_cr_s2_Label As System.Windows.Forms.Label()
    Public sigmac_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public sigmaF_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public sigmaF_cr_s2_Label As System.Windows.Forms.Label()
    Public sigmaF_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public deltax_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public deltax_cr_s2_Label As System.Windows.Forms.Label()
    Public deltax_cr_s2_unit_Label As System.Windows.Forms.Label()

    Public deltay_cr_s2_TextBox As System.Windows.Forms.TextBox()
    Public deltay_cr_s2_Label As System.Windows.Forms.Label()
    Public deltay_cr_s2_unit_Label As System.Windows.Forms.Label()

    ''' <summary>
    ''' The cr_s3 arrays list the same twelve quantities again. None of the Public array fields in
    ''' this class carries cwr in its name.
    ''' </summary>
    Public Fx_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public Fx_cr_s3_Label As System.Windows.Forms.Label()
    Public Fx_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public Fy_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public Fy_cr_s3_Label As System.Windows.Forms.Label()
    Public Fy_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public eMy_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public eMy_cr_s3_Label As System.Windows.Forms.Label()
    Public eMy_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public eMx_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public eMx_cr_s3_Label As System.Windows.Forms.Label()
    Public eMx_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public sigmax_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public sigmax_cr_s3_Label As System.Windows.Forms.Label()
    Public sigmax_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public sigmay_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public sigmay_cr_s3_Label As System.Windows.Forms.Label()
    Public sigmay_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public sigmam_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public sigmam_cr_s3_Label As System.Windows.Forms.Label()
    Public sigmam_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public sigma_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public sigma_cr_s3_Label As System.Windows.Forms.Label()
    Public sigma_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public sigmac_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public sigmac_cr_s3_Label As System.Windows.Forms.Label()
    Public sigmac_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public sigmaF_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public sigmaF_cr_s3_Label As System.Windows.Forms.Label()
    Public sigmaF_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public deltax_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public deltax_cr_s3_Label As System.Windows.Forms.Label()
    Public deltax_cr_s3_unit_Label As System.Windows.Forms.Label()

    Public deltay_cr_s3_TextBox As System.Windows.Forms.TextBox()
    Public deltay_cr_s3_Label As System.Windows.Forms.Label()
    Public deltay_cr_s3_unit_Label As System.Windows.Forms.Label()

    ''' <summary>
    ''' These four Public String fields have no initializer, so each is Nothing until assigned.
    ''' Calling a String member such as Length or Trim on one before then throws
    ''' NullReferenceException.
    ''' </summary>
    Public nazivniPrednji_msg As String
    Public nazivniStraznji_msg As String
    Public nazivniLijevi_msg As String
    Public nazivniDesni_msg As String


    ''' <summary>
    ''' These three message fields share their name stems (djelovanjeSigurnosnog, normalanRad,
    ''' normalanRadUkrcavanje) with the three Public GroupBox arrays and with the Cr group boxes of
    ''' the same stems. Like the fields above, each is Nothing until assigned.
    ''' </summary>
    Public djelovanjeSigurnosnog_msg As String
    Public normalanRad_msg As String
    Public normalanRadUkrcavanje_msg As String


End Class
