''' <summary>
''' Drives the calculator's main window the way a user would and checks what its labels, boxes, bars
''' and window height show in response. Each test gets a freshly shown window from the constructor,
''' and Dispose tears it down afterwards, so no state carries over between tests. Raise calls a
''' control's protected On… method by reflection, firing the same handlers a click or scroll would.
''' CloseModals runs an action while a timer hands any open modal window to a closer, so dialogs
''' shown during a test don't block it. Tests that open dialogs also check that they were shown and
''' dismissed.
''' </summary>
Public Class MainTests
    Implements IDisposable

    Private ReadOnly main As New DexCalc.Main()

    Public Sub New()
        ' Showing the form gives its controls live handles, so text and check changes fire their
        ' handlers as they would on screen.
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    ''' <summary>Raises a control's event through its own protected On... method, as a user's action does.</summary>
    Private Shared Sub Raise(control As Control, onMethod As String, args As EventArgs)
        ' The method is looked up by name alone and invoked with args as its single parameter.
        control.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    ''' <summary>Runs an action that shows modal windows, while a timer hands each one that is open to closer.
    ''' Returns the modal windows that were handed on.</summary>
    Private Shared Function CloseModals(action As Action, closer As Action(Of Form)) As List(Of Form)
        Dim closed As New List(Of Form)
        ' A Windows Forms timer ticks on the UI thread, and a modal dialog pumps that thread's
        ' messages, so Tick still runs while action is blocked inside the dialog.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The snapshot list lets closer close forms without
                                       ' changing OpenForms while it is being enumerated.
                                       For Each form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           closed.Add(form)
                                           closer(form)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        ' If action opened no modal window, the list comes back empty.
        Return closed
    End Function

    <Fact>
    Public Sub SyrupStrengthGivesRatioVolumeAndDose()
        main.mgDexBox.Text = "15"
        main.mLSyrOrPillBox.Text = "5"
        ' The result stays disabled while the wanted dose is still empty, even with both strength
        ' boxes filled.
        Assert.False(main.resultEnabled)
        main.iWantBox.Text = "30"

        ' 15 mg in 5 mL reduces to 3 mg per mL, so 30 mg wanted needs 30 / 3 = 10 mL.
        Assert.Equal("3:1", main.ratioValueLabel.Text)
        Assert.True(main.resultEnabled)
        Assert.Equal("10 mL of syrup", main.mLOrPillsResultLabel.Text)
        Assert.Equal("30 mg", main.doseLabel.Text)
    End Sub

    <Fact>
    Public Sub PillLocksVolumeAndCountsPills()
        main.pillRadio.Checked = True
        ' Pill mode fixes the volume at one pill and locks the box, so 90 mg at 30 mg a pill is 3
        ' pills.
        Assert.Equal("1", main.mLSyrOrPillBox.Text)
        Assert.False(main.mLSyrOrPillBox.Enabled)
        Assert.Equal("Pill", main.mLSyrupLabel.Text)

        main.mgDexBox.Text = "30"
        main.iWantBox.Text = "30"
        Assert.Equal("1 pill", main.mLOrPillsResultLabel.Text)
        main.iWantBox.Text = "90"
        Assert.Equal("3 pills", main.mLOrPillsResultLabel.Text)

        main.syrupRadio.Checked = True
        ' Switching back to syrup clears the locked volume, which leaves the wanted-dose box
        ' disabled until a volume is entered again.
        Assert.Equal("", main.mLSyrOrPillBox.Text)
        Assert.True(main.mLSyrOrPillBox.Enabled)
        Assert.False(main.iWantBox.Enabled)
    End Sub

    <Fact>
    Public Sub DoseNamesItsPlateauAndMovesTheBar()
        main.mgDexBox.Text = "15"
        main.mLSyrOrPillBox.Text = "5"
        main.iWantBox.Text = "1500"
        Assert.Equal("DANGER", main.plateauLabel.Text)
        Assert.Equal(Color.Crimson, main.plateauLabel.ForeColor)
        Assert.Equal(Color.Crimson, main.doseLabel.ForeColor)
        Assert.Equal(1500, main.plateauBar.Value)

        main.iWantBox.Text = "200"
        Assert.Equal("Second Plateau", main.plateauLabel.Text)
        Assert.Equal(SystemColors.ControlText, main.plateauLabel.ForeColor)
        Assert.Equal(SystemColors.ControlText, main.doseLabel.ForeColor)
        Assert.Equal(200, main.plateauBar.Value)
        Assert.Equal(200, main.plateauTrack.Value)

        ' Setting Value in code does not raise Scroll, so the event is raised by hand to reach the
        ' handler that copies the track value into the dose box.
        main.plateauTrack.Value = 600
        Raise(main.plateauTrack, "OnScroll", EventArgs.Empty)
        Assert.Equal("600", main.iWantBox.Text)
        Assert.Equal("Fourth Plateau", main.plateauLabel.Text)
        Assert.Equal(600, main.plateauBar.Value)
    End Sub

    <Fact>
    Public Sub ChecksShowAMessageAndEmptyTheBox()
        main.mgDexBox.Text = "15"
        main.mLSyrOrPillBox.Text = "5"
        ' Each pair puts one invalid value in one box, with "0" counting as invalid for body
        ' weight.
        For Each entry In {(main.iWantBox, "x"), (main.mgDexBox, "abc"), (main.mLSyrOrPillBox, "-"), (main.bodyWeightBox, "0")}
            Dim box = entry.Item1
            ' The message box is closed at once, and the test checks exactly one was shown and
            ' that the bad entry was cleared.
            Dim shown = CloseModals(Sub() box.Text = entry.Item2, Sub(f) f.Close())
            Assert.Single(shown)
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub WeightFillsTheRangesAndOpensTheChart()
        main.tabControl.SelectedIndex = 1
        main.bodyWeightBox.Text = "150"
        Assert.Equal("102 mg to 188 mg, recommended dose is 183 mg.", main.plat1ValueLabel.Text)
        Assert.Equal("1020 mg to 1360 mg, recommended dose is 1224 mg.", main.plat4ValueLabel.Text)
        Assert.Equal(SystemColors.ControlText, main.plat4ValueLabel.ForeColor)
        Assert.Equal("1500mg", main.endGraphLabel.Text)
        Assert.False(main.idleLabel.Visible)
        Assert.True(main.plat1Label.Visible)
        ' Entering a valid weight grows the window by 160 to reveal the chart.
        Assert.Equal(354 + 160, main.Height)

        main.kgRadio.Checked = True
        ' The same number read as kilograms gives larger ranges and colours the fourth plateau
        ' line in firebrick.
        Assert.Equal("225 mg to 412 mg, recommended dose is 405 mg.", main.plat1ValueLabel.Text)
        Assert.Equal("2250 mg to 3000 mg, recommended dose is 2700 mg.", main.plat4ValueLabel.Text)
        Assert.Equal(Color.Firebrick, main.plat4ValueLabel.ForeColor)
        Assert.Equal("3000mg", main.endGraphLabel.Text)

        main.bodyWeightBox.Text = ""
        Assert.True(main.idleLabel.Visible)
        Assert.Equal("Enter a valid weight.", main.idleLabel.Text)
        Assert.Equal("", main.plat1ValueLabel.Text)
        Assert.False(main.plat1Label.Visible)
        Assert.Equal(354, main.Height)
    End Sub

    <Fact>
    Public Sub BackToTheFirstTabCollapsesTheWindow()
        main.tabControl.SelectedIndex = 1
        main.bodyWeightBox.Text = "150"
        Assert.Equal(354 + 160, main.Height)
        main.tabControl.SelectedIndex = 0
        Assert.Equal(354, main.Height)
    End Sub

    <Fact>
    Public Sub InfoDialogClosesWithOkAndOpensAgain()
        ' Running twice shows the info dialog can be reopened after OK closes it, and the main
        ' window is enabled again afterwards.
        For i = 1 To 2
            Dim shown = CloseModals(Sub() Raise(main.PictureBox1, "OnClick", EventArgs.Empty),
                                    Sub(f) DirectCast(f, DexCalc.Info).okButton.PerformClick())
            Assert.IsType(Of DexCalc.Info)(Assert.Single(shown))
            Assert.True(main.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub AboutDialogClosesOnClick()
        ' The event args carry the label's first link, as a real click on it would.
        Dim link = New LinkLabelLinkClickedEventArgs(main.aboutLink.Links(0))
        Dim shown = CloseModals(Sub() Raise(main.aboutLink, "OnLinkClicked", link),
                                Sub(f) Raise(DirectCast(f, DexCalc.About).iconBox, "OnClick", EventArgs.Empty))
        Assert.IsType(Of DexCalc.About)(Assert.Single(shown))
        Assert.True(main.Enabled)
    End Sub
End Class
