''' <summary>
''' Collects the energy-efficiency inputs, writes each validated value into the shared ModelData,
''' and has ModelData recompute after each change. The n_proc box and the usage category list drive
''' each other. Typing n_proc picks a category from ModelData.tw. Choosing a category writes a
''' reference n_proc back into the box. IsChanged_n_proc stops a category picked from code from
''' overwriting the value just typed. initLanguage must run before any handler shows a message,
''' since it fills every text they use.
''' </summary>
Public Class energetskaUcinkovitost_Form


	''' <summary>
	''' True when the next category change may overwrite the n_proc box. The n_proc handler sets it
	''' False while it picks the category itself, then sets it True again.
	''' </summary>
	Private IsChanged_n_proc As Boolean

	Private naslov, poruka_warning1 As String
	''' <summary>
	''' Five labels with indexes 0 to 4, one per combo box index, shown in namjenaGradevine_Label.
	''' </summary>
	Private poruke(4) As String

	Public Sub New()

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		initLanguage()

	End Sub

	''' <summary>
	''' The usage category list; the main window fills it with the categories "0" to "4".
	''' </summary>
	Friend Function GetUsageCategoryComboBox() As ComboBox
		Return kategorijaUpotrebe_ComboBox
	End Function

	'inicijalizacija jezičnog sučelja
	Public Sub initLanguage()
		' Only "cro" and "Cro" select Croatian; any other code, "CRO" included, gets English.
		If SettingsStore.LanguageCode = "cro" Or SettingsStore.LanguageCode = "Cro" Then


			naslov = "Pažnja"
			poruka_warning1 = "Dozvoljena vrijednost potrošne tople vode prelazi dozvoljenu gornju granicu." & vbNewLine &
								"Unjeli ste potrošnu toplu vodu veću od 1600 litara na dan po stanovniku." & vbNewLine &
								"Prema važećim normativima, ovo odstupa više od 40% od ciljane vrijednosti potrošnje." & vbNewLine &
								"Vrijednost ćemo u dalnjem tijeku postaviti na dozvoljenu gornju granicu."

			poruke(0) = "nepovoljne dodatne pogonske toplinske radne uvijete"
			poruke(1) = "povoljne arhitektonske / konstrukcijske uvjete"
			poruke(2) = "jasan raspored krovne i zidne površine"
			poruke(3) = "jako slijemenjavanje površina"
			poruke(4) = "vrlo nepovoljni unutarnji radni uvijeti"
		Else


			naslov = "Attention"
			poruka_warning1 = "Permitted value of consumption of hot water exceeds permitted upper value." & vbNewLine &
								"You entered consumption of hot potable water higher then 1600 liters /day/person." & vbNewLine &
								"This deviates more then 40% from target consumption." & vbNewLine &
								"Value will be set to its permitted upper limit."

			poruke(0) = "negative conditions"
			poruke(1) = "positive architectural / construction conditions"
			poruke(2) = "clear distribution roof and ceiling surfaces"
			poruke(3) = "high re-levels surfaces"
			poruke(4) = "very negative inner work conditions"
		End If

	End Sub


	''' <summary>
	''' Pročitaj polja čija se vrijednost ne može više mijenjati, a prethodno nisu bili dostupna korisniku.
	''' Ova funkcija služi za tekstualni prikaz veličina.
	''' </summary>
	Public Sub procitajPolja()

		' Each value is validated into the range 0 to Double.MaxValue, stored in ModelData, and
		' then written back as the model's value, so the box shows the normalised number. A
		' changed text raises that box's TextChanged handler, which validates again and, in metric
		' mode, refreshes the model.
		ModelData.Eref = InputValidator.ValidateNumericControl(Me.Eref_TextBox, 0.0, Double.MaxValue, True, Double.MinValue)
		Me.Eref_TextBox.Text = ModelData.Eref.ToString()


		ModelData.Pstb = InputValidator.ValidateNumericControl(Me.Pstb_TextBox, 0.0, Double.MaxValue, True, Double.MinValue)
		Me.Pstb_TextBox.Text = ModelData.Pstb.ToString()


		ModelData.nwd = InputValidator.ValidateNumericControl(Me.nwd_TextBox, 0.0, Double.MaxValue, True, Double.MinValue)
		Me.nwd_TextBox.Text = ModelData.nwd.ToString()


		ModelData.n_proc = InputValidator.ValidateNumericControl(Me.n_proc_TextBox, 0.0, Double.MaxValue, True, Double.MinValue)
		Me.n_proc_TextBox.Text = ModelData.n_proc.ToString()


	End Sub

	Public Sub postaviSlikuEnergetskeUcinkovitosti(ByVal klasa As Integer)
		' A class outside 0 to 6 only shows the title text in a message box and leaves the current
		' picture in place.
		If klasa < 0 Or klasa > 6 Then
			MsgBox(naslov)
			Exit Sub
		End If

		' Classes 0 to 6 map in order onto BitmapResource35 to BitmapResource41.
		Select Case klasa
			Case 0
				Me.PictureBox1.Image = ImageResources.BitmapResource35()
			Case 1
				Me.PictureBox1.Image = ImageResources.BitmapResource36()
			Case 2
				Me.PictureBox1.Image = ImageResources.BitmapResource37()
			Case 3
				Me.PictureBox1.Image = ImageResources.BitmapResource38()
			Case 4
				Me.PictureBox1.Image = ImageResources.BitmapResource39()
			Case 5
				Me.PictureBox1.Image = ImageResources.BitmapResource40()
			Case 6
				Me.PictureBox1.Image = ImageResources.BitmapResource41()
		End Select
	End Sub

	Private Sub kategorijaUpotrebe_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kategorijaUpotrebe_ComboBox.SelectedIndexChanged

		' SelectedIndex is -1 when nothing is selected. Forcing 0 keeps the _categoryHours lookup
		' in range, and it raises this handler again with index 0.
		If Me.kategorijaUpotrebe_ComboBox.SelectedIndex < 0 Then Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 0

		' Reference n_proc for the category. For example, category hours 2, g_dani 1 and g_h 1000
		' give 2 * 7200 * 1 / (1000 / 1000) = 14400.
		Dim _n_ref As Double = ModelData._categoryHours(Me.kategorijaUpotrebe_ComboBox.SelectedIndex) * 7200.0 * ModelData.g_dani / (ModelData.g_h / 1000.0)

		' Setting the text raises n_proc_TextBox_TextChanged, which stores the value and may pick
		' the category again.
		If IsChanged_n_proc Then Me.n_proc_TextBox.Text = _n_ref.ToString()

		' Re-armed so the next user choice writes n_proc, even after a pick made from code.
		IsChanged_n_proc = True


		ModelData.osvjeziVarijable()


	End Sub

	Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
		' The category list can be changed by hand only while CheckBox7 is checked.
		If Me.CheckBox7.Checked Then
			Me.kategorijaUpotrebe_ComboBox.Enabled = True

		Else
			Me.kategorijaUpotrebe_ComboBox.Enabled = False
		End If

	End Sub


	Private Sub n_proc_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_proc_TextBox.TextChanged
		Dim ctrl As Control

		ctrl = DirectCast(sender, Control)
		Dim _n_proc As Double = InputValidator.ValidateNumericControl(ctrl, 0.0, Double.MaxValue, True, Double.MinValue)
		sender = ctrl


		' In metric mode only, a value above d_sati * 24 is refused. With d_sati 10 the limit is
		' 240, so 300 shows the warning and restores the last accepted ModelData.n_proc; the model
		' is not changed.
		If _n_proc > ModelData.d_sati * 24 And ModelData._isMetric Then
			MsgBox(poruka_warning1)
			Me.n_proc_TextBox.Text = ModelData.n_proc.ToString()
			Exit Sub
		End If


		ModelData.n_proc = _n_proc

		' Cleared before SelectedIndex is set below, so the SelectedIndexChanged raised from code
		' does not replace the typed value with the category reference.
		IsChanged_n_proc = False

		' The category below is read from tw as it stands after this call.
		ModelData.provjeriVarijable()


		' Bounds are inclusive and checked in order, so _categoryHourLimits must ascend. A tw above
		' _categoryHourLimits(3) falls into category 4.
		If ModelData.tw <= ModelData._categoryHourLimits(0) Then
			Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 0
		ElseIf ModelData.tw <= ModelData._categoryHourLimits(1) Then
			Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 1
		ElseIf ModelData.tw <= ModelData._categoryHourLimits(2) Then
			Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 2
		ElseIf ModelData.tw <= ModelData._categoryHourLimits(3) Then
			Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 3
		Else
			Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 4
		End If

		If Me.kategorijaUpotrebe_ComboBox.SelectedIndex < 0 Then Me.kategorijaUpotrebe_ComboBox.SelectedIndex = 0
		' The pick is over, also where it left the category as it was: the next choice sets n_proc.
		IsChanged_n_proc = True

		' After the chain above the index is 0 to 4, which matches the bounds of poruke.
		Me.namjenaGradevine_Label.Text = poruke(Me.kategorijaUpotrebe_ComboBox.SelectedIndex)

		ModelData.osvjeziVarijable()

	End Sub

	''' <summary>
	''' nwd, Pstb, Eref and tw all follow the same pattern. Each value is stored in ModelData on
	''' every change, but osvjeziVarijable runs only in metric mode.
	''' </summary>
	Private Sub nwd_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nwd_TextBox.TextChanged
		Dim ctrl As Control

		ctrl = DirectCast(sender, Control)
		Dim _nwd As Double = InputValidator.ValidateNumericControl(ctrl, 0.0, Double.MaxValue, True, Double.MinValue)
		sender = ctrl


		ModelData.nwd = _nwd

		If ModelData._isMetric Then
			ModelData.osvjeziVarijable()
		End If


	End Sub

	Private Sub Pstb_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pstb_TextBox.TextChanged
		Dim ctrl As Control

		ctrl = DirectCast(sender, Control)
		Dim _Pstb As Double = InputValidator.ValidateNumericControl(ctrl, 0.0, Double.MaxValue, True, Double.MinValue)
		sender = ctrl


		ModelData.Pstb = _Pstb

		If ModelData._isMetric Then
			ModelData.osvjeziVarijable()
		End If

	End Sub

	Private Sub Eref_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eref_TextBox.TextChanged
		Dim ctrl As Control

		ctrl = DirectCast(sender, Control)
		Dim _Eref As Double = InputValidator.ValidateNumericControl(ctrl, 0.0, Double.MaxValue, True, Double.MinValue)
		sender = ctrl


		ModelData.Eref = _Eref

		If ModelData._isMetric Then
			ModelData.osvjeziVarijable()
		End If

	End Sub

	''' <summary>
	''' Unlike n_proc, changing tw does not pick the category again; that happens only when the
	''' n_proc text changes.
	''' </summary>
	Private Sub tw_TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tw_TextBox.TextChanged
		Dim ctrl As Control

		ctrl = DirectCast(sender, Control)
		Dim _tw As Double = InputValidator.ValidateNumericControl(ctrl, 0.0, Double.MaxValue, True, Double.MinValue)
		sender = ctrl


		ModelData.tw = _tw

		If ModelData._isMetric Then
			ModelData.osvjeziVarijable()
		End If

	End Sub


	Private Sub Ok_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok_Button.Click
		' Hiding keeps the instance and its entered values, so the form can be shown again.
		Me.Hide()
	End Sub

	Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
		Get
			Dim myCp As CreateParams = MyBase.CreateParams
			' 512 is the Win32 CS_NOCLOSE class style, which disables the window's close command.
			' The OK button's Hide is then the way to dismiss the form.
			myCp.ClassStyle = myCp.ClassStyle Or 512
			Return myCp
		End Get
	End Property


	Private Sub n_proc_TextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_proc_TextBox.Leave

	End Sub

	Private Sub tw_TextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tw_TextBox.Leave

	End Sub

	Private Sub nwd_TextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nwd_TextBox.Leave

	End Sub

	Private Sub Pstb_TextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pstb_TextBox.Leave


	End Sub

	Private Sub Eref_TextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eref_TextBox.Leave


	End Sub
End Class
