' The lists the form loads are Shared, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    ''' <summary>
    ''' Opens a form as the program does. LoadLenses and LoadLabels only append to the Shared
    ''' lists, so they are emptied first and hold just this form's rows.
    ''' </summary>
    Private Shared Function OpenForm() As Form1
        ' Clearing comes before the form is built. Otherwise each test's form would append a
        ' second set of rows, the counts of 82, 9 and 13 would grow, and older rows would still
        ' point at text boxes of an earlier, disposed form.
        LensList.Clear()
        BCRList.Clear()
        LabelList.Clear()
        Dim form As New Form1()
        ' Show is needed because Visible reads False for every control on a form that was never
        ' shown, so the visibility assertions depend on it.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsEveryRowInFieldOfViewMode()
        Using form = OpenForm()
            Assert.Equal(82, LensList.Count)
            Assert.Equal(9, BCRList.Count)
            Assert.Equal(13, LabelList.Count)
            ' FindForm proves the first and last rows of each list are bound to this form's
            ' controls, not to those of a form from another test.
            Assert.Same(form, LensList(0).TbFovh.FindForm())
            Assert.Same(form, BCRList(8).TbWD.FindForm())
            Assert.Same(form, LabelList(12).lblWD.FindForm())
            Assert.Equal("Working Distance", form.lblCalcValue.Text)
            Assert.All(LensList, Sub(row) Assert.True(row.TbFovh.Visible AndAlso row.TbFovv.Visible AndAlso Not row.TbWD.Visible))
            Assert.All(BCRList, Sub(row) Assert.True(row.TbFovh.Visible AndAlso row.TbFovv.Visible AndAlso Not row.TbWD.Visible))
            Assert.All(LabelList, Sub(row) Assert.True(row.lblHor.Visible AndAlso row.lblVer.Visible AndAlso Not row.lblWD.Visible))
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    ''' <summary>
    ''' Module width 0.35 and working distance 200, typed in as a user does.
    ''' </summary>
    Private Shared Function OpenFormAt200() As Form1
        Dim form = OpenForm()
        form.txtModuleWidth.Value = 0.35D
        ' The assertions read results right after this assignment, so changing Text alone is
        ' expected to recalculate every row.
        form.txtCalculationValue.Text = "200"
        Return form
    End Function

    <Fact>
    Public Sub FieldOfViewFillsEveryRow()
        Using form = OpenFormAt200()
            Assert.All(LensList, Sub(row) Assert.NotEqual("", row.TbFovv.Text))
            Assert.All(BCRList, Sub(row) Assert.NotEqual("", row.TbFovv.Text))
            ' 0.336 * 200 - 4.04, and 63 * 480 / 752.
            Assert.Equal("63", form.txtVeWvgaFovhL12.Text)
            ' 63.16 * 480 / 752 is about 40.3, shown rounded as "40".
            Assert.Equal("40", form.txtVeWvgaFovvL12.Text)
            Assert.Equal(Color.Red, form.txtVeWvgaFovvL12.ForeColor)
            Assert.Equal(Color.White, form.txtVeWvgaFovvL12.BackColor)
            ' Its minimum working distance is 573.
            Assert.Equal("N/A", form.txtVeWvgaFovhL25.Text)
            Assert.Equal("N/A", form.txtVeWvgaFovvL25.Text)
            Assert.Equal(SystemColors.Control, form.txtVeWvgaFovvL25.BackColor)
            ' 2 * (200 + 8) * tan(26 deg), and with 20 deg.
            Assert.Equal("203", form.txtAbr3106Fovh.Text)
            ' 2 * 208 * tan(26°) is about 202.9, giving "203", and 416 * tan(20°) is about 151.4,
            ' giving "151".
            Assert.Equal("151", form.txtAbr3106Fovv.Text)
            ' The 4.3 mm Microvideo row is in range at 20 and out of range again at 200.
            form.txtCalculationValue.Text = "20"
            Assert.Equal(Color.Red, form.txtIvuWvgaMvFovvL4.ForeColor)
            form.txtCalculationValue.Text = "200"
            ' The colour must flip back once the distance leaves the range, so a recalculation has
            ' to reset colours as well as set them.
            Assert.Equal(SystemColors.WindowText, form.txtIvuWvgaMvFovvL4.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub WorkingDistanceModeShowsDistancesAndSwitchesBack()
        Using form = OpenForm()
            form.txtModuleWidth.Value = 0.35D
            form.txtCalculationValue.Text = "63"
            form.RadioButton2.Checked = True
            Assert.Equal("Horizontal Field of View", form.lblCalcValue.Text)
            Assert.All(LensList, Sub(row) Assert.True(row.TbWD.Visible AndAlso Not row.TbFovh.Visible AndAlso Not row.TbFovv.Visible))
            Assert.All(BCRList, Sub(row) Assert.True(row.TbWD.Visible AndAlso Not row.TbFovh.Visible AndAlso Not row.TbFovv.Visible))
            Assert.All(LabelList, Sub(row) Assert.True(row.lblWD.Visible AndAlso Not row.lblHor.Visible AndAlso Not row.lblVer.Visible))
            ' (63 + 4.04) / 0.336, and 63 / (2 * tan(26 deg)) - 8.
            Assert.Equal("200", form.txtVeWvgaWdL12.Text)
            ' 67.04 / 0.336 is about 199.5, giving "200". 63 / 0.975 is about 64.6, and minus 8
            ' gives 56.6, shown as "57".
            Assert.Equal("57", form.txtAbr3106Wd.Text)
            Assert.Equal("N/A", form.txtVeWvgaWdL25.Text)

            ' Switching back recalculates from the same input, 63, now read as a working distance
            ' instead of a field of view.
            form.RadioButton1.Checked = True
            Assert.Equal("Working Distance", form.lblCalcValue.Text)
            ' The second label set (lbl1) must reappear together with the field-of-view boxes,
            ' while the distance box hides again.
            Assert.True(form.txtVeWvgaFovhL12.Visible AndAlso form.lbl1.Visible AndAlso Not form.txtVeWvgaWdL12.Visible)
            ' 0.336 * 63 - 4.04
            Assert.Equal("17", form.txtVeWvgaFovhL12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TwoDCodesChangeOnlyTheReaderRows()
        Using form = OpenFormAt200()
            Assert.Equal("269", form.txtAbr7106Fovh.Text)
            ' The lens row L12 still shows 63 afterwards, so only reader rows depend on this box.
            form.CheckBox2.Checked = True
            ' 1280 / 2 * 0.35 is below 269; 200 is beyond the 2D focus limit of 125.
            Assert.Equal("N/A", form.txtAbr7106Fovh.Text)
            Assert.Equal("N/A", form.txtAbr3106Fovh.Text)
            Assert.Equal("156", form.txtAbr71L9Fovh.Text)
            Assert.Equal("63", form.txtVeWvgaFovhL12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnArrowClickOnTheModuleWidthRecalculatesWithTheNewWidth()
        Using form = OpenForm()
            form.txtCalculationValue.Text = "200"
            form.txtModuleWidth.Value = 0.26D
            ' 0.336 * 200 - 4.04 = 63.16 fits under 752 / 3 * 0.26, about 65.2, but not under 62.7
            ' at 0.25.
            Assert.Equal("63", form.txtVeWvgaFovhL12.Text)
            ' At 0.25 the largest field of view is 752 / 3 * 0.25 = 62.7.
            form.txtModuleWidth.DownButton()
            Assert.Equal("N/A", form.txtVeWvgaFovhL12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReaderRowsShowNAOutsideTheirLimits()
        Using form = OpenFormAt200()
            ' Focus limit 190.
            Assert.Equal("N/A", form.txtAbr3009Fovh.Text)
            form.txtCalculationValue.Text = "60"
            ' Minimum working distance 80.
            Assert.Equal("N/A", form.txtAbr7116Fovh.Text)
            ' 2 * (60 + 8) * tan(26°) = 136 * 0.488, about 66.3, giving "66". At width 0.05 the
            ' limit 1280 / 1.3 * 0.05 is about 49.2.
            Assert.Equal("66", form.txtAbr3106Fovh.Text)
            ' 1280 / 1.3 * 0.05 is below 66.
            form.txtModuleWidth.Value = 0.05D
            Assert.Equal("N/A", form.txtAbr3106Fovh.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberGivesNAEverywhere()
        Using form = OpenFormAt200()
            ' Non-numeric input replaces every earlier result with "N/A" rather than leaving stale
            ' values from 200.
            form.txtCalculationValue.Text = "abc"
            Assert.All(LensList, Sub(row) Assert.Equal("N/A", row.TbFovh.Text))
            Assert.All(BCRList, Sub(row) Assert.Equal("N/A", row.TbFovh.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingModeWithAnEmptyInputDoesNotRecalculate()
        Using form = OpenForm()
            form.txtModuleWidth.Value = 0.35D
            form.RadioButton2.Checked = True
            ' With no input, the distance box stays empty instead of showing "N/A". This is unlike
            ' text that is not a number, so an empty input means no recalculation at all.
            Assert.Equal("", form.txtVeWvgaWdL12.Text)
        End Using
    End Sub
End Class
