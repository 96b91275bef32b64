''' <summary>
''' Reads the numbers typed into the input boxes of every window. A box is parsed in the current
''' culture, the same culture the windows format their numbers with, checked against its range,
''' painted with ValidBackColor or InvalidBackColor, and its value is returned for ModelData.
''' </summary>
Module InputValidator

    ''' <summary>
    ''' Colour of a box whose text was read as a number within its range. It is White, not the
    ''' system Window colour that a box has before it is read or after SetTextAndBackColor, so the
    ''' report can tell a checked entry from one never read.
    ''' </summary>
    Public ReadOnly ValidBackColor As Color = Color.White

    ''' <summary>
    ''' Colour of a box whose text is not a number or lies outside its range.
    ''' </summary>
    Public ReadOnly InvalidBackColor As Color = Color.LightCoral

    ''' <summary>
    ''' Parses the text of ctl as a Double and checks it against min and max, both included. A
    ''' value in range is returned as read. Anything else returns the offset, or 0 when the offset
    ''' is Double.MinValue ("no offset"); l_cr and l_cwr pass their maximum here. With paintBox the
    ''' box is painted valid or invalid.
    ''' </summary>
    Public Function ValidateNumericControl(ByRef ctl As Control, ByVal min As Double, ByVal max As Double, ByVal paintBox As Boolean, ByVal offset As Double) As Double
        Dim value As Double
        Dim isValid As Boolean = Double.TryParse(ctl.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, value) AndAlso value >= min AndAlso value <= max
        If paintBox Then PaintResult(ctl, isValid)
        If isValid Then Return value
        If offset = Double.MinValue Then Return 0
        Return offset
    End Function

    ''' <summary>
    ''' The same check for whole numbers: a count outside min to max, or text that is not a whole
    ''' number, returns 0.
    ''' </summary>
    Public Function ValidateUIntControl(ByRef ctl As Control, ByVal min As UInteger, ByVal max As UInteger, ByVal paintBox As Boolean) As UInteger
        Dim value As UInteger
        Dim isValid As Boolean = UInteger.TryParse(ctl.Text, Globalization.NumberStyles.Integer, Globalization.CultureInfo.CurrentCulture, value) AndAlso value >= min AndAlso value <= max
        If paintBox Then PaintResult(ctl, isValid)
        If isValid Then Return value
        Return 0
    End Function

    ''' <summary>
    ''' Reads the undercut angle β, entered in degrees, and returns it in radians. The accepted
    ''' range is that of the β column of the Annex N table (ModelData._betaTable, 75° to 105°).
    ''' </summary>
    Public Function ValidateComboValue(ByVal combo As ComboBox) As Double
        Return ValidateNumericControl(combo, ModelData._betaTable(0), ModelData._betaTable(ModelData._betaTable.Length - 1), True, Double.MinValue) * Math.PI / 180
    End Function

    ''' <summary>
    ''' Reads the groove angle γ, entered in degrees, and returns it in radians. The accepted
    ''' range is that of the γ column of the Annex N table (ModelData._gammaTable, 35° to 45°).
    ''' </summary>
    Public Function ValidateSecondComboValue(ByVal combo As ComboBox) As Double
        Return ValidateNumericControl(combo, ModelData._gammaTable(0), ModelData._gammaTable(ModelData._gammaTable.Length - 1), True, Double.MinValue) * Math.PI / 180
    End Function

    ''' <summary>
    ''' Enables or disables ctl; its text is kept either way. With greyOut the box is also painted
    ''' in the Control colour, which marks an input that the chosen layout does not use. A box
    ''' enabled again loses that grey.
    ''' </summary>
    Public Sub ApplyEnabledState(ByRef ctl As Control, ByVal enabled As Boolean, ByVal greyOut As Boolean)
        ctl.Enabled = enabled
        If greyOut Then
            ctl.BackColor = SystemColors.Control
        ElseIf enabled AndAlso ctl.BackColor = SystemColors.Control Then
            ctl.BackColor = SystemColors.Window
        End If
    End Sub

    ''' <summary>
    ''' Writes a text into ctl and then resets its colour to Window, so a default or an emptied box
    ''' shows neither the valid nor the invalid colour that its TextChanged check may have set.
    ''' </summary>
    Public Sub SetTextAndBackColor(ByRef ctl As Control, ByVal text As String)
        ctl.Text = text
        ctl.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' Removes from a text or combo box every character that cannot be part of a number in the
    ''' current culture (digits, decimal separator, signs and exponent are kept). The caret stays
    ''' behind the same character.
    ''' </summary>
    Public Sub RemoveInvalidCharacters(ByRef txt As Object)
        Dim format As Globalization.NumberFormatInfo = Globalization.CultureInfo.CurrentCulture.NumberFormat
        Dim allowed As String = "0123456789eE" & format.NumberDecimalSeparator & format.NegativeSign & format.PositiveSign
        Dim text As String = txt.Text
        Dim start As Integer = txt.SelectionStart
        Dim caret As Integer = start
        Dim kept As New System.Text.StringBuilder(text.Length)

        For i As Integer = 0 To text.Length - 1
            If allowed.IndexOf(text(i)) >= 0 Then
                kept.Append(text(i))
            ElseIf i < start Then
                caret -= 1
            End If
        Next

        If kept.Length < text.Length Then
            txt.Text = kept.ToString()
            txt.SelectionStart = caret
        End If
    End Sub

    ''' <summary>
    ''' Paints a box that was just read.
    ''' </summary>
    Private Sub PaintResult(ByVal ctl As Control, ByVal isValid As Boolean)
        If isValid Then
            ctl.BackColor = ValidBackColor
        Else
            ctl.BackColor = InvalidBackColor
        End If
    End Sub

End Module
