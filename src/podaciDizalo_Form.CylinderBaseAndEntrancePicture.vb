' Switches which input boxes on this form and on izracunHidraulicniPogon_Form are enabled, based
' on which of RadioButton3, RadioButton2 or RadioButton1 is checked, and picks the image for
' PictureBox12 from RadioButton5, RadioButton6, RadioButton4 or RadioButton32 together with the
' br2n, m3n, m4n and m5n controls. postaviBazuCyl first sets this form's text boxes and their
' label pairs, then the matching boxes on the other form. For each box it enables, it calls that
' box's handler directly with this form's box as sender. The groups pair across the two forms: the
' five RadioButton3 boxes with U1, R1, H1, S1 and E1, the four RadioButton1 boxes with R2, BigR2,
' H2 and E2, and the three RadioButton2 boxes with U3, R3 and E3. Neither method keeps state of
' its own, so each result reflects the control states at the moment of the call.
Partial Public Class podaciDizalo_Form
    Inherits Form

    ''' <summary>
    ''' Each branch sets all twelve text boxes on this form and all twelve on
    ''' izracunHidraulicniPogon_Form, so no box keeps a state left from an earlier choice. The
    ''' buttons are tested in the order 3, 2, 1 and the first checked one wins. If none of the three
    ''' is checked, no control is changed at all.
    ''' </summary>
    Public Sub postaviBazuCyl()

        ' RadioButton3 group: GetTextBox15, GetTextBox14, GetTextBox13, TextBox122 and GetTextBox6, each with
        ' its two labels. The RadioButton2 and RadioButton1 groups are all switched off.
        If RadioButton3.Checked = True Then
            ' In this half, ApplyEnabledState always gets opposite second and third arguments:
            ' True, False when a box is enabled and False, True when it is disabled.
            Call InputValidator.ApplyEnabledState(GetTextBox15, True, False)
            Label302.Enabled = True
            Label29.Enabled = True
            ' The handler is called directly with the box as sender and a fresh EventArgs. It
            ' therefore acts on the box's current content as soon as the box is enabled, without
            ' waiting for the user to edit it.
            Call ApplyJnInputMirrored(Me.GetTextBox15, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox14, True, False)
            Label27.Enabled = True
            Label202.Enabled = True
            Call ApplyJoInputMirrored(Me.GetTextBox14, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox13, True, False)
            Label282.Enabled = True
            Label19.Enabled = True
            Call ApplyJpInputMirrored(Me.GetTextBox13, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(TextBox122, True, False)
            Label262.Enabled = True
            Label18.Enabled = True
            Call ApplyJqInputMirrored(Me.TextBox122, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox6, True, False)
            Label12.Enabled = True
            Label112.Enabled = True
            Call ApplyJrInputMirrored(Me.GetTextBox6, New System.EventArgs)

            ' The seven boxes of the other two groups are disabled without any handler call. In
            ' this method, only boxes being enabled get their handler run.
            Call InputValidator.ApplyEnabledState(GetTextBox11, False, True)
            Label24.Enabled = False
            Label17.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox9, False, True)
            Label232.Enabled = False
            Label15.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox10, False, True)
            Label25.Enabled = False
            Label162.Enabled = False

            Call InputValidator.ApplyEnabledState(TextBox5, False, True)
            Label102.Enabled = False
            Label92.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox8, False, True)
            Label222.Enabled = False
            Label14.Enabled = False

            Call InputValidator.ApplyEnabledState(TextBox72, False, True)
            Label21.Enabled = False
            Label13.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox42, False, True)
            Label82.Enabled = False
            Label7.Enabled = False

        ElseIf Me.RadioButton2.Checked = True Then
            ' RadioButton2 group: only GetTextBox8, TextBox72 and GetTextBox42 stay enabled. Its
            ' handlers run after the boxes are enabled.
            Call InputValidator.ApplyEnabledState(GetTextBox15, False, True)
            Label302.Enabled = False
            Label29.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox14, False, True)
            Label27.Enabled = False
            Label202.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox13, False, True)
            Label282.Enabled = False
            Label19.Enabled = False

            Call InputValidator.ApplyEnabledState(TextBox122, False, True)
            Label262.Enabled = False
            Label18.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox6, False, True)
            Label12.Enabled = False
            Label112.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox11, False, True)
            Label24.Enabled = False
            Label17.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox9, False, True)
            Label232.Enabled = False
            Label15.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox10, False, True)
            Label25.Enabled = False
            Label162.Enabled = False

            Call InputValidator.ApplyEnabledState(TextBox5, False, True)
            Label102.Enabled = False
            Label92.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox8, True, False)
            Label222.Enabled = True
            Label14.Enabled = True
            ' These three handler calls are made again in the izracunHidraulicniPogon_Form block,
            ' each right after U3, R3 or E3 is enabled there.
            Call OnKhValueChanged(Me.GetTextBox8, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(TextBox72, True, False)
            Label21.Enabled = True
            Label13.Enabled = True
            Call OnKiValueChanged(Me.TextBox72, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox42, True, False)
            Label82.Enabled = True
            Label7.Enabled = True
            Call OnKjValueChanged(Me.GetTextBox42, New System.EventArgs)


        ElseIf Me.RadioButton1.Checked = True Then


            ' RadioButton1 group: GetTextBox11, GetTextBox9, GetTextBox10 and TextBox5 are enabled. The
            ' five RadioButton3 boxes and the three RadioButton2 boxes are disabled.
            Call InputValidator.ApplyEnabledState(GetTextBox15, False, True)
            Label302.Enabled = False
            Label29.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox14, False, True)
            Label27.Enabled = False
            Label202.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox13, False, True)
            Label282.Enabled = False
            Label19.Enabled = False

            Call InputValidator.ApplyEnabledState(TextBox122, False, True)
            Label262.Enabled = False
            Label18.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox6, False, True)
            Label12.Enabled = False
            Label112.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox11, True, False)
            Label24.Enabled = True
            Label17.Enabled = True
            ' Handlers run in the box order GetTextBox11, GetTextBox9, GetTextBox10, TextBox5. The
            ' same four calls, in the same order, are repeated below after R2, BigR2, H2 and E2
            ' are enabled.
            Call ApplyJyInputMirrored(Me.GetTextBox11, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox9, True, False)
            Label232.Enabled = True
            Label15.Enabled = True
            Call OnKaValueChanged(Me.GetTextBox9, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox10, True, False)
            Label25.Enabled = True
            Label162.Enabled = True
            Call ApplyJzInputMirrored(Me.GetTextBox10, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(TextBox5, True, False)
            Label102.Enabled = True
            Label92.Enabled = True
            Call OnKbValueChanged(Me.TextBox5, New System.EventArgs)

            Call InputValidator.ApplyEnabledState(GetTextBox8, False, True)
            Label222.Enabled = False
            Label14.Enabled = False

            Call InputValidator.ApplyEnabledState(TextBox72, False, True)
            Label21.Enabled = False
            Label13.Enabled = False

            Call InputValidator.ApplyEnabledState(GetTextBox42, False, True)
            Label82.Enabled = False
            Label7.Enabled = False


        End If

        ' This block runs only after the If above has finished, so this form's boxes are already
        ' in their new state when the other form is updated. It tests the buttons again in the
        ' same 3, 2, 1 order, so both forms end up showing the same group.
        With izracunHidraulicniPogon_Form

            If RadioButton3.Checked = True Then

                ' The enabled group's boxes and labels are switched on again. Values come from the
                ' same handlers, called again with this form's text boxes as the sender.
                .U1TextBox.Enabled = True
                .U1Label.Enabled = True
                .U1UnitLabel.Enabled = True
                ' Each handler call follows the box it pairs with on this form: GetTextBox15 with
                ' U1, GetTextBox14 with R1, GetTextBox13 with H1, TextBox122 with S1 and
                ' GetTextBox6 with E1.
                Call ApplyJnInputMirrored(Me.GetTextBox15, New System.EventArgs)

                .R1TextBox.Enabled = True
                .R1Label.Enabled = True
                .R1UnitLabel.Enabled = True
                Call ApplyJoInputMirrored(Me.GetTextBox14, New System.EventArgs)

                .H1TextBox.Enabled = True
                .H1Label.Enabled = True
                .H1UnitLabel.Enabled = True
                Call ApplyJpInputMirrored(Me.GetTextBox13, New System.EventArgs)

                .S1TextBox.Enabled = True
                .S1Label.Enabled = True
                .S1UnitLabel.Enabled = True
                Call ApplyJqInputMirrored(Me.TextBox122, New System.EventArgs)

                .E1TextBox.Enabled = True
                .E1Label.Enabled = True
                .E1UnitLabel.Enabled = True
                Call ApplyJrInputMirrored(Me.GetTextBox6, New System.EventArgs)

                ' R2 to E2 and U3 to E3, seven boxes in all, are switched off here. They match the
                ' seven boxes disabled on this form for the same button.
                Call InputValidator.ApplyEnabledState(.R2TextBox, False, True)
                .R2Label.Enabled = False
                .R2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.BigR2TextBox, False, True)
                .BigR2Label.Enabled = False
                .BigR2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.H2TextBox, False, True)
                .H2Label.Enabled = False
                .H2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.E2TextBox, False, True)
                .E2Label.Enabled = False
                .E2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.U3TextBox, False, True)
                .U3Label.Enabled = False
                .U3UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.R3TextBox, False, True)
                .R3Label.Enabled = False
                .R3UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.E3TextBox, False, True)
                .E3Label.Enabled = False
                .E3UnitLabel.Enabled = False

            ElseIf Me.RadioButton2.Checked = True Then

                ' RadioButton2 on the hydraulic form: everything is disabled except the U3, R3 and
                ' E3 boxes and labels.
                Call InputValidator.ApplyEnabledState(.U1TextBox, False, True)
                .U1Label.Enabled = False
                .U1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.R1TextBox, False, True)
                .R1Label.Enabled = False
                .R1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.H1TextBox, False, True)
                .H1Label.Enabled = False
                .H1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.S1TextBox, False, True)
                .S1Label.Enabled = False
                .S1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.E1TextBox, False, True)
                .E1Label.Enabled = False
                .E1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.R2TextBox, False, True)
                .R2Label.Enabled = False
                .R2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.BigR2TextBox, False, True)
                .BigR2Label.Enabled = False
                .BigR2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.H2TextBox, False, True)
                .H2Label.Enabled = False
                .H2UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.E2TextBox, False, True)
                .E2Label.Enabled = False
                .E2UnitLabel.Enabled = False

                ' U3, R3 and E3 pair with GetTextBox8, TextBox72 and GetTextBox42. The handlers
                ' receive those boxes from this form as sender, not the U3, R3 or E3 boxes.
                .U3TextBox.Enabled = True
                .U3Label.Enabled = True
                .U3UnitLabel.Enabled = True
                Call OnKhValueChanged(Me.GetTextBox8, New System.EventArgs)

                .R3TextBox.Enabled = True
                .R3Label.Enabled = True
                .R3UnitLabel.Enabled = True
                Call OnKiValueChanged(Me.TextBox72, New System.EventArgs)

                .E3TextBox.Enabled = True
                .E3Label.Enabled = True
                .E3UnitLabel.Enabled = True
                Call OnKjValueChanged(Me.GetTextBox42, New System.EventArgs)



            ElseIf Me.RadioButton1.Checked = True Then

                ' RadioButton1 on the hydraulic form: the U1 to E1 and U3 to E3 groups are
                ' disabled, and the R2, BigR2, H2 and E2 boxes and labels are enabled.
                Call InputValidator.ApplyEnabledState(.U1TextBox, False, True)
                .U1Label.Enabled = False
                .U1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.R1TextBox, False, True)
                .R1Label.Enabled = False
                .R1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.H1TextBox, False, True)
                .H1Label.Enabled = False
                .H1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.S1TextBox, False, True)
                .S1Label.Enabled = False
                .S1UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.E1TextBox, False, True)
                .E1Label.Enabled = False
                .E1UnitLabel.Enabled = False

                ' R2, BigR2, H2 and E2 pair in turn with GetTextBox11, GetTextBox9, GetTextBox10
                ' and TextBox5. The sender is again this form's box.
                .R2TextBox.Enabled = True
                .R2Label.Enabled = True
                .R2UnitLabel.Enabled = True
                Call ApplyJyInputMirrored(Me.GetTextBox11, New System.EventArgs)

                .BigR2TextBox.Enabled = True
                .BigR2Label.Enabled = True
                .BigR2UnitLabel.Enabled = True
                Call OnKaValueChanged(Me.GetTextBox9, New System.EventArgs)

                .H2TextBox.Enabled = True
                .H2Label.Enabled = True
                .H2UnitLabel.Enabled = True
                Call ApplyJzInputMirrored(Me.GetTextBox10, New System.EventArgs)

                .E2TextBox.Enabled = True
                .E2Label.Enabled = True
                .E2UnitLabel.Enabled = True
                Call OnKbValueChanged(Me.TextBox5, New System.EventArgs)

                ' U3 to E3 are switched off last. Only the R2 to E2 group then stays enabled on
                ' the other form for this choice.
                Call InputValidator.ApplyEnabledState(.U3TextBox, False, True)
                .U3Label.Enabled = False
                .U3UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.R3TextBox, False, True)
                .R3Label.Enabled = False
                .R3UnitLabel.Enabled = False

                Call InputValidator.ApplyEnabledState(.E3TextBox, False, True)
                .E3Label.Enabled = False
                .E3UnitLabel.Enabled = False


            End If

        End With

    End Sub


    ''' <summary>
    ''' The four buttons are tested in the order RadioButton5, RadioButton6, RadioButton4,
    ''' RadioButton32. If none is checked, PictureBox12 keeps whatever image it had.
    ''' </summary>
    Public Sub postaviSlikeUlaza()

        If Me.RadioButton5.Checked = True Then

            ' br2n matters only together with m3n; with br2n checked but m3n clear, the Else
            ' branch is taken. For example, br2n on and m3n off gives BitmapResource12, while both
            ' on give BitmapResource11.
            If Me.br2n.Checked = True And Me.m3n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource11

            ElseIf Me.m3n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource10

            Else
                PictureBox12.Image = ImageResources.BitmapResource12


            End If

        ElseIf Me.RadioButton6.Checked = True Then

            ' This is the same three-way choice as under RadioButton5, with BitmapResource14, 13
            ' and 15 in place of 11, 10 and 12. m4n and m5n play no part here.
            If Me.br2n.Checked = True And Me.m3n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource14
            ElseIf Me.m3n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource13
            Else
                PictureBox12.Image = ImageResources.BitmapResource15
            End If

        ElseIf Me.RadioButton4.Checked = True Then

            ' The three-box case has to come first, because each pair test below is also true when
            ' all three are checked. For example, m3n and m5n checked with m4n clear fails the
            ' first two tests and picks BitmapResource76, while all three checked picks
            ' BitmapResource75. br2n is ignored under this button.
            If Me.m3n.Checked = True And Me.m4n.Checked = True And Me.m5n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource75
            ElseIf Me.m3n.Checked = True And Me.m4n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource74
            ElseIf Me.m3n.Checked = True And Me.m5n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource76
            ElseIf Me.m4n.Checked = True And Me.m5n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource78
            ElseIf Me.m4n.Checked = True Then
                ' Single-box tests come after every pair for the same reason. m4n alone reaches
                ' BitmapResource77 only when m3n and m5n are both clear.
                PictureBox12.Image = ImageResources.BitmapResource77
            ElseIf Me.m3n.Checked = True Then
                PictureBox12.Image = ImageResources.BitmapResource73
            ElseIf Me.m5n.Checked = True Then
                ' m5n alone is tested last and picks BitmapResource79. If m3n, m4n and m5n are all
                ' clear, no branch matches and PictureBox12 keeps its previous image.
                PictureBox12.Image = ImageResources.BitmapResource79
            End If


        ElseIf Me.RadioButton32.Checked = True Then
            ' RadioButton32 shows BitmapResource96 whatever the state of br2n, m3n, m4n and m5n.
            PictureBox12.Image = ImageResources.BitmapResource96


        End If

    End Sub



End Class
