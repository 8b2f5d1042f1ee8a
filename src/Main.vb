''' <summary>
''' Turns a product strength and a wanted dose in milligrams into a syrup volume or a pill count. It
''' also turns a body weight into four dose ranges and draws them as a bar chart on the form. Each
''' input handler ends in refreshPage or refreshWeightPage, and both recompute everything from the
''' current text of the boxes. The only state shared between calls is the visibility of the result
''' labels, which stands behind resultEnabled. refreshPage runs enableDisableDosage before it
''' decides whether to show results, because an invalid strength clears the dose box and so
''' re-enters refreshPage through that box's TextChanged event. The chart is painted straight onto
''' the form surface through drawRectangle, so it lasts only until Windows next repaints that area.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Holds no field of its own: setting it shows or hides all four result labels together, and
    ''' the getter reads takeLabel alone, which matches the others because they are only ever set as
    ''' a group.
    ''' </summary>
    Public Property resultEnabled() As Boolean
        Set(ByVal value As Boolean)
            takeLabel.Visible = value
            toDoseLabel.Visible = value
            mLOrPillsResultLabel.Visible = value
            doseLabel.Visible = value
            Application.DoEvents()
        End Set
        Get
            Return takeLabel.Visible
        End Get
    End Property
    Private Sub refreshPage()
        ' The expression groups as (a And b) AndAlso c, so CDbl runs only when both boxes hold
        ' text, and a zero volume shows N/A instead of dividing by zero.
        If mgDexBox.Text <> "" And mLSyrOrPillBox.Text <> "" AndAlso CDbl(mLSyrOrPillBox.Text) <> 0 Then
            ' Strength per unit volume, e.g. 15 mg in 5 mL gives 3 and shows "3:1", while 10 mg in
            ' 3 mL shows "3.333:1".
            Dim ratio As Decimal = CDbl(mgDexBox.Text) / CDbl(mLSyrOrPillBox.Text)
            ratioValueLabel.Text = Decimal.Round(ratio, 3) & ":1"
        Else
            ratioValueLabel.Text = "N/A"
        End If
        ' Must run before the visibility test below, because it may clear and disable the dose box
        ' that the test checks.
        enableDisableDosage()

        ' Results appear only with all three boxes filled and the dose box enabled, and the box is
        ' enabled only for a numeric, non-zero strength and volume, so calculateResult below never
        ' divides by zero.
        If mgDexBox.Text <> "" And mLSyrOrPillBox.Text <> "" And iWantBox.Enabled = True And iWantBox.Text <> "" Then
            resultEnabled = True
        Else
            resultEnabled = False
        End If
        If resultEnabled = True Then
            calculateResult()

            ' The bar and slider follow the typed dose up to 1499 and are pinned at 1500 for
            ' anything larger; CInt rounds half to even, so 150.5 puts them at 150.
            If CDbl(iWantBox.Text) <= 1499 Then
                plateauBar.Value = CInt(CDbl(iWantBox.Text) + 1)
                plateauBar.Value = CInt(iWantBox.Text)
                plateauTrack.Value = CInt(iWantBox.Text)
            Else
                plateauBar.Value = 1500
                plateauTrack.Value = 1500
            End If
            ' Both colours are reset on every pass so that a crimson DANGER highlight clears once
            ' the dose drops below 1500.
            plateauLabel.ForeColor = SystemColors.ControlText


            doseLabel.ForeColor = SystemColors.ControlText
            ' Each band includes its lower bound and excludes its upper one, e.g. 300 gives
            ' "Second Plateau (Possible Third)" and 899.9 gives "Fourth Plateau"; anything under
            ' 100, negatives included, gives "None".
            If CDbl(iWantBox.Text) < 100 Then
                plateauLabel.Text = "None"
            ElseIf CDbl(iWantBox.Text) >= 100 And CDbl(iWantBox.Text) < 200 Then
                plateauLabel.Text = "First Plateau"
            ElseIf CDbl(iWantBox.Text) >= 200 And CDbl(iWantBox.Text) < 300 Then
                plateauLabel.Text = "Second Plateau"
            ElseIf CDbl(iWantBox.Text) >= 300 And CDbl(iWantBox.Text) < 400 Then
                plateauLabel.Text = "Second Plateau (Possible Third)"
            ElseIf CDbl(iWantBox.Text) >= 400 And CDbl(iWantBox.Text) < 500 Then
                plateauLabel.Text = "Third Plateau"
            ElseIf CDbl(iWantBox.Text) >= 500 And CDbl(iWantBox.Text) < 600 Then
                plateauLabel.Text = "Third Plateau (High)"
            ElseIf CDbl(iWantBox.Text) >= 600 And CDbl(iWantBox.Text) < 900 Then
                plateauLabel.Text = "Fourth Plateau"
            ElseIf CDbl(iWantBox.Text) >= 900 And CDbl(iWantBox.Text) < 1500 Then
                plateauLabel.Text = "Fourth Plateau (High)"
            ElseIf CDbl(iWantBox.Text) >= 1500 Then
                plateauLabel.Text = "DANGER"
                plateauLabel.ForeColor = Color.Crimson
                doseLabel.ForeColor = Color.Crimson
            End If

        Else
            ' Hidden results put the bar at 0 and the plateau text back to its neutral state.
            plateauBar.Value = 0
            plateauLabel.Text = "None"
            plateauLabel.ForeColor = SystemColors.ControlText
        End If
        Application.DoEvents()
    End Sub

    Private Sub calculateRatio()
        If mgDexBox.Text <> "" And mLSyrOrPillBox.Text <> "" Then
            Dim ratio As Decimal = CDbl(mgDexBox.Text) / CDbl(mLSyrOrPillBox.Text)
            ratioValueLabel.Text = Decimal.Round(ratio, 3) & ":1"
        Else
            ratioValueLabel.Text = "N/A"
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Choosing syrup empties and unlocks the volume box, so the ratio reads N/A and results stay
    ''' hidden until a volume is typed; the Text change also fires that box's handler, so
    ''' refreshPage runs twice.
    ''' </summary>
    Private Sub syrupRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles syrupRadio.CheckedChanged
        If syrupRadio.Checked Then
            mLSyrOrPillBox.Text = ""
            mLSyrOrPillBox.Enabled = True
            mLSyrupLabel.Text = "mL Syrup"
            refreshPage()
        End If
    End Sub

    ''' <summary>
    ''' A pill counts as one unit, so the ratio shown equals the milligrams per pill, and the box is
    ''' locked to keep it at 1.
    ''' </summary>
    Private Sub pillRadio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles pillRadio.CheckedChanged
        If pillRadio.Checked Then
            mLSyrOrPillBox.Text = "1"
            mLSyrOrPillBox.Enabled = False
            mLSyrupLabel.Text = "Pill"
            refreshPage()
            Application.DoEvents()
        End If
    End Sub

    Private Sub enableDisableDosage()
        ' If either strength field is empty, not numeric or zero, the dose box and slider are
        ' cleared, reset to 0 and locked.
        If mgDexBox.Text <> "" And mLSyrOrPillBox.Text <> "" And IsNumeric(mgDexBox.Text) And IsNumeric(mLSyrOrPillBox.Text) AndAlso CDbl(mgDexBox.Text) <> 0 AndAlso CDbl(mLSyrOrPillBox.Text) <> 0 Then
            iWantBox.Enabled = True
            plateauTrack.Enabled = True
        Else
            ' Clearing the text fires iWantBox_TextChanged, which calls refreshPage again; that
            ' nested pass reaches this same branch and hides the results.
            iWantBox.Text = ""
            plateauTrack.Value = 0
            plateauTrack.Enabled = False
            iWantBox.Enabled = False
        End If
        Application.DoEvents()
    End Sub

    Private Sub mgDexBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mgDexBox.TextChanged
        ' A zero is let through so that a strength such as 0.5 can be typed; it divides the dose in
        ' calculateResult, so enableDisableDosage treats it as not filled.
        If IsNumeric(mgDexBox.Text) = False And mgDexBox.Text <> "" Then
            ' Clearing the box fires this handler again with empty text, which refreshes the page,
            ' and the Return stops the rejected text from being used here.
            MsgBox("Please enter a real number.", MsgBoxStyle.Information, "")
            mgDexBox.Text = ""
            refreshPage()
            Application.DoEvents()
            Return
        End If
        refreshPage()
    End Sub

    Private Sub mLSyrOrPillBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mLSyrOrPillBox.TextChanged
        ' A zero is let through so that a volume such as 0.5 can be typed; it divides the strength,
        ' so refreshPage and enableDisableDosage treat it as not filled.
        If IsNumeric(mLSyrOrPillBox.Text) = False And mLSyrOrPillBox.Text <> "" Then
            MsgBox("Please enter a real non-zero number.", MsgBoxStyle.Information, "")
            mLSyrOrPillBox.Text = ""
            refreshPage()
            Application.DoEvents()
            Return
        End If
        refreshPage()
    End Sub

    ''' <summary>
    ''' An empty dose is accepted and only hides results, while non-numeric text is rejected and
    ''' cleared.
    ''' </summary>
    Private Sub iWantBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles iWantBox.TextChanged
        If iWantBox.Text <> "" Then
            If IsNumeric(iWantBox.Text) = False Then
                MsgBox("Please enter a real non-zero number.", MsgBoxStyle.Information, "")
                iWantBox.Text = ""
                refreshPage()
                Application.DoEvents()
                Return
            End If
        End If
        refreshPage()
    End Sub

    ''' <summary>
    ''' Pill mode divides the dose by the milligrams per pill and rounds to a whole count with
    ''' banker's rounding, e.g. 300/30 gives 10 pills, 45/30 = 1.5 gives 2 and 75/30 = 2.5 also
    ''' gives 2; the singular "pill" appears only when the rounded count is exactly 1.
    ''' </summary>
    Private Sub calculateResult()
        If mgDexBox.Text = "" Or mLSyrOrPillBox.Text = "" Or iWantBox.Text = "" Then
            resultEnabled = False
        Else
            If pillRadio.Checked = True Then
                If Decimal.Round(CDec(CDbl(iWantBox.Text) / CDbl(mgDexBox.Text))) = 1 Then
                    mLOrPillsResultLabel.Text = Decimal.Round(CDec(CDbl(iWantBox.Text) / CDbl(mgDexBox.Text))) & " pill"
                Else
                    mLOrPillsResultLabel.Text = Decimal.Round(CDec(CDbl(iWantBox.Text) / CDbl(mgDexBox.Text))) & " pills"
                End If
            ElseIf syrupRadio.Checked = True Then
                ' Dose divided by the strength per mL, rounded to whole mL, e.g. 300 mg with 15 mg
                ' per 5 mL gives 300 / 3 = 100 mL.
                mLOrPillsResultLabel.Text = Decimal.Round(CDec(CDbl(iWantBox.Text) / (CDbl(mgDexBox.Text) / CDbl(mLSyrOrPillBox.Text)))) & " mL of syrup"
            End If
            doseLabel.Text = iWantBox.Text & " mg"
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Passes the address to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub erowidLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles erowidLink.LinkClicked
        System.Diagnostics.Process.Start("https://www.erowid.org/chemicals/dxm/")
    End Sub

    ''' <summary>
    ''' Shows Info modally, so the main form waits until it closes.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Info.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writing the slider value into the dose box fires iWantBox_TextChanged, which refreshes as
    ''' well, so refreshPage runs twice per scroll step.
    ''' </summary>
    Private Sub plateauTrack_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles plateauTrack.Scroll
        iWantBox.Text = plateauTrack.Value
        refreshPage()
    End Sub

    Private Sub bodyWeightBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bodyWeightBox.TextChanged
        ' Rejects non-numeric text and the exact text "0"; other zero spellings such as "0.0" get
        ' through to refreshWeightPage.
        If (IsNumeric(bodyWeightBox.Text) = False And bodyWeightBox.Text <> "") Or bodyWeightBox.Text = "0" Then
            MsgBox("Please enter a real non-zero number.", MsgBoxStyle.Information, "")
            bodyWeightBox.Text = ""
            refreshWeightPage()
            Return
        End If
        refreshWeightPage()
    End Sub

    ''' <summary>
    ''' Each of the four ranges is the weight times fixed coefficients for its low end, high end and
    ''' recommended dose, and the unit radio selects the coefficient set. With kg and 70, range one
    ''' is 1.5*70 = 105 to 2.75*70 = 192.5, which Math.Round shows as 192, with 2.7*70 = 189
    ''' recommended. If neither radio is checked, every value stays 0.
    ''' </summary>
    Private Sub refreshWeightPage()
        Dim plateau1 As Decimal = 0
        Dim plateau1low As Decimal = 0
        Dim plateau1high As Decimal = 0

        Dim plateau2 As Decimal = 0
        Dim plateau2low As Decimal = 0
        Dim plateau2high As Decimal = 0

        Dim plateau3 As Decimal = 0
        Dim plateau3low As Decimal = 0
        Dim plateau3high As Decimal = 0

        Dim plateau4 As Decimal = 0
        Dim plateau4low As Decimal = 0
        Dim plateau4high As Decimal = 0

        If (IsNumeric(bodyWeightBox.Text) = True) And bodyWeightBox.Text <> "" Then
            If (lbsRadio.Checked = True) Then
                plateau1low = 0.68 * CDbl(bodyWeightBox.Text)
                plateau2low = 1.13 * CDbl(bodyWeightBox.Text)
                plateau3low = 3.4 * CDbl(bodyWeightBox.Text)
                plateau4low = 6.8 * CDbl(bodyWeightBox.Text)

                plateau1high = 1.25 * CDbl(bodyWeightBox.Text)
                plateau2high = 3.4 * CDbl(bodyWeightBox.Text)
                plateau3high = 6.8 * CDbl(bodyWeightBox.Text)
                plateau4high = 9.07 * CDbl(bodyWeightBox.Text)

                plateau1 = 1.22 * CDbl(bodyWeightBox.Text)
                plateau2 = 2.9 * CDbl(bodyWeightBox.Text)
                plateau3 = 4.26 * CDbl(bodyWeightBox.Text)
                plateau4 = 8.16 * CDbl(bodyWeightBox.Text)
            ElseIf (kgRadio.Checked = True) Then
                plateau1low = 1.5 * CDbl(bodyWeightBox.Text)
                plateau2low = 2.5 * CDbl(bodyWeightBox.Text)
                plateau3low = 7.5 * CDbl(bodyWeightBox.Text)
                plateau4low = 15 * CDbl(bodyWeightBox.Text)

                plateau1high = 2.75 * CDbl(bodyWeightBox.Text)
                plateau2high = 7.5 * CDbl(bodyWeightBox.Text)
                plateau3high = 15 * CDbl(bodyWeightBox.Text)
                plateau4high = 20 * CDbl(bodyWeightBox.Text)

                plateau1 = 2.7 * CDbl(bodyWeightBox.Text)
                plateau2 = 6.4 * CDbl(bodyWeightBox.Text)
                plateau3 = 9.4 * CDbl(bodyWeightBox.Text)
                plateau4 = 18 * CDbl(bodyWeightBox.Text)
            End If

            plat1ValueLabel.Text = Math.Round(plateau1low) & " mg to " & Math.Round(plateau1high) & " mg, recommended dose is " & Math.Round(plateau1) & " mg."
            plat2ValueLabel.Text = Math.Round(plateau2low) & " mg to " & Math.Round(plateau2high) & " mg, recommended dose is " & Math.Round(plateau2) & " mg."
            plat3ValueLabel.Text = Math.Round(plateau3low) & " mg to " & Math.Round(plateau3high) & " mg, recommended dose is " & Math.Round(plateau3) & " mg."
            plat4ValueLabel.Text = Math.Round(plateau4low) & " mg to " & Math.Round(plateau4high) & " mg, recommended dose is " & Math.Round(plateau4) & " mg."

            ' A recommended dose of 1500 mg or more shows in firebrick, and smaller values get the
            ' normal text colour back.
            If plateau1 >= 1500 Then
                plat1ValueLabel.ForeColor = Color.Firebrick
            Else : plat1ValueLabel.ForeColor = SystemColors.ControlText
            End If
            If plateau2 >= 1500 Then
                plat2ValueLabel.ForeColor = Color.Firebrick
            Else : plat2ValueLabel.ForeColor = SystemColors.ControlText
            End If
            If plateau3 >= 1500 Then
                plat3ValueLabel.ForeColor = Color.Firebrick
            Else : plat3ValueLabel.ForeColor = SystemColors.ControlText
            End If
            If plateau4 >= 1500 Then
                plat4ValueLabel.ForeColor = Color.Firebrick
            Else : plat4ValueLabel.ForeColor = SystemColors.ControlText
            End If
            idleLabel.Visible = False
            plat1Label.Visible = True
            plat2Label.Visible = True
            plat3Label.Visible = True
            plat4Label.Visible = True

            ' The form grows by 160 pixels to uncover the chart area, and 354 is the collapsed
            ' height used everywhere else.
            Me.Height = 354 + 160
            ' A wide pen in the control colour paints over whatever chart was drawn before,
            ' because the drawing does not persist.
            drawRectangle(SystemColors.Control, 30, 0, 322, 390, 30)
            If Convert.ToDouble(plateau1high) <= 1500 & plateau2high <= 1500 And plateau3high <= 1500 And plateau4high <= 1500 Then
                ' FourColorCode 204 144 202
                drawRectangle(Color.FromArgb(204, 144, 202), 28, 28, 324, 360, 28)

                ' In this branch 1500 mg spans 360 pixels, e.g. plateau4low 1050 gives
                ' 1050/1500*360 = 252 pixels. Bands go widest first, and each one paints over the
                ' left part of the one before, so the strips that stay visible run between
                ' consecutive low bounds.
                drawRectangle(Color.FromArgb(138, 255, 173), 28, 28, 324, plateau4low / 1500 * 360, 28)
                ' Each 1-pixel red line marks a recommended dose at x = 28 + dose/1500*360.
                drawRectangle(Color.Red, 1, 28 + plateau4 / 1500 * 360, 310, 1, 55)

                drawRectangle(Color.FromArgb(255, 252, 138), 28, 28, 324, plateau3low / 1500 * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau3 / 1500 * 360, 310, 1, 55)

                drawRectangle(Color.FromArgb(111, 199, 204), 28, 28, 324, plateau2low / 1500 * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau2 / 1500 * 360, 310, 1, 55)

                ' The first band is painted in the control colour, so everything below plateau1low
                ' looks blank.
                drawRectangle(SystemColors.Control, 28, 28, 324, plateau1low / 1500 * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau1 / 1500 * 360, 310, 1, 55)


                ' The black frame goes on last so that it sits on top of the band edges.
                drawRectangle(Color.Black, 2, 14, 310, 387, 55)
                endGraphLabel.Text = "1500mg"
            Else
                ' FourColorCode 204 144 202
                drawRectangle(Color.FromArgb(204, 144, 202), 28, 28, 324, 360, 28)

                ' Here plateau4high spans the full 360 pixels, e.g. 100 kg gives plateau4high 2000
                ' and plateau4low 1500, so 270 pixels, and the plateau4 marker at 1800 sits at x =
                ' 28 + 324 = 352.
                drawRectangle(Color.FromArgb(138, 255, 173), 28, 28, 324, plateau4low / plateau4high * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau4 / plateau4high * 360, 310, 1, 55)

                drawRectangle(Color.FromArgb(255, 252, 138), 28, 28, 324, plateau3low / plateau4high * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau3 / plateau4high * 360, 310, 1, 55)

                drawRectangle(Color.FromArgb(111, 199, 204), 28, 28, 324, plateau2low / plateau4high * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau2 / plateau4high * 360, 310, 1, 55)

                drawRectangle(SystemColors.Control, 28, 28, 324, plateau1low / plateau4high * 360, 28)
                drawRectangle(Color.Red, 1, 28 + plateau1 / plateau4high * 360, 310, 1, 55)


                drawRectangle(Color.Black, 2, 14, 310, 387, 55)
                ' The end label shows the scale actually used, which is the rounded plateau4high.
                endGraphLabel.Text = Math.Round(plateau4high) & "mg"
            End If
        Else
            ' With no usable weight, the form collapses, the chart is painted over and the idle
            ' text replaces the range labels.
            Me.Height = 354
            drawRectangle(SystemColors.Control, 30, 26, 322, 390, 30)
            plat1ValueLabel.Text = ""
            plat2ValueLabel.Text = ""
            plat3ValueLabel.Text = ""
            plat4ValueLabel.Text = ""
            idleLabel.Visible = True
            plat1Label.Visible = False
            plat2Label.Visible = False
            plat3Label.Visible = False
            plat4Label.Visible = False
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when lbsRadio becomes checked and when it becomes unchecked, so
    ''' the ranges are recomputed with whichever coefficient set is now selected.
    ''' </summary>
    Private Sub lbsRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbsRadio.CheckedChanged
        refreshWeightPage()
    End Sub

    ''' <summary>
    ''' Each call creates and disposes its own pen and form Graphics. The outline is centred on the
    ''' rectangle edge, so a 30-pixel pen covers 15 pixels on each side, and that is what lets the
    ''' wide control-coloured calls erase earlier drawing. Anything drawn this way disappears on the
    ''' form's next repaint.
    ''' </summary>
    Public Sub drawRectangle(ByVal color As Color, ByVal penSize As Integer, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer)
        Using rectanglePen As Pen = New Pen(color, penSize), formGraphics As Graphics = Me.CreateGraphics()
            formGraphics.DrawRectangle(rectanglePen, x, y, width, height)
        End Using
        ' tabControl is moved to the back of the z-order after every draw.
        tabControl.SendToBack()
        Application.DoEvents()
    End Sub

    Private Sub tabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabControl.SelectedIndexChanged
        ' The first tab collapses the form and paints over the chart, and other tabs grow the form
        ' and redraw only when weightBox has text.
        If tabControl.SelectedIndex = 0 Then
            Me.Height = 354
            drawRectangle(SystemColors.Control, 30, 0, 322, 390, 30)

        Else
            If weightBox.Text <> "" Then
                Me.Height = 354 + 160
                refreshWeightPage()
            End If

        End If
        Application.DoEvents()
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens at the collapsed height, so the chart area stays hidden until a weight is entered.
        Me.Height = 354
        Application.DoEvents()
        Me.Show()
    End Sub

    Private Sub aboutLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles aboutLink.LinkClicked
        ' Shows About modally.
        About.ShowDialog()
    End Sub
End Class
