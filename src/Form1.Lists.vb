' Fills the form's lookup collections from fixed tables and handles some form housekeeping.
' LoadLenses appends 82 Lens entries and then 9 BCR entries. Each entry is built from numeric
' constants plus three of the form's text boxes. LoadLabels groups the 39 numbered labels into 13
' Labels objects of three. Both loaders only call Add, so the collections must already exist, and
' each loader should run once. A click on PictureBox1 opens a web address through the operating
' system, and Dispose releases the designer's components before the base form cleans up.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Appends entries in a fixed order: all Lens rows first, then all BCR rows. If any code picks
    ''' entries by position, reordering or inserting rows here changes which entry it gets. Nothing
    ''' here clears Lenses or BCReaders first, so a second call would add every row again.
    ''' </summary>
    Public Sub LoadLenses()
        ' Each Lens call passes three decimal constants, then three text boxes, then two integers.
        ' The three boxes come from one name prefix and one L-number suffix, such as Fovh, Fovv
        ' and Wd with L4. That ties each entry to its own controls, so a mistyped control name
        ' would bind this entry to another row's boxes.
        Lenses.Add(New Lens(1.165, 15.61, 14, txtIvuWvgaMvFovhL4, txtIvuWvgaMvFovvL4, txtIvuWvgaMvWdL4, 752, 480))
        Lenses.Add(New Lens(0.806, 6.57, 31, txtIvuWvgaMvFovhL6, txtIvuWvgaMvFovvL6, txtIvuWvgaMvWdL6, 752, 480))
        Lenses.Add(New Lens(0.572, 4.98, 13, txtIvuWvgaMvFovhL8, txtIvuWvgaMvFovvL8, txtIvuWvgaMvWdL8, 752, 480))
        ' Within every group in this table, the first argument falls as the L-number suffix rises:
        ' here 1.165, 0.806, 0.572, 0.381, 0.289, 0.175. That pattern is a quick check when
        ' editing a row.
        Lenses.Add(New Lens(0.381, 0.258, 22, txtIvuWvgaMvFovhL12, txtIvuWvgaMvFovvL12, txtIvuWvgaMvWdL12, 752, 480))
        Lenses.Add(New Lens(0.289, 1.21, 54, txtIvuWvgaMvFovhL16, txtIvuWvgaMvFovvL16, txtIvuWvgaMvWdL16, 752, 480))
        Lenses.Add(New Lens(0.175, 4.71, 133, txtIvuWvgaMvFovhL25, txtIvuWvgaMvFovvL25, txtIvuWvgaMvWdL25, 752, 480))

        ' A new group starts wherever the control prefix changes, here from IvuWvgaMv to
        ' IvuWvgaCm. The trailing pair stays 752, 480 for every Ivu and VeWvga group.
        Lenses.Add(New Lens(1.267, 0.755, 49, txtIvuWvgaCmFovhL4, txtIvuWvgaCmFovvL4, txtIvuWvgaCmWdL4, 752, 480))
        Lenses.Add(New Lens(0.586, 2.77, 31, txtIvuWvgaCmFovhL8, txtIvuWvgaCmFovvL8, txtIvuWvgaCmWdL8, 752, 480))
        Lenses.Add(New Lens(0.371, 0.855, 171, txtIvuWvgaCmFovhL12, txtIvuWvgaCmFovvL12, txtIvuWvgaCmWdL12, 752, 480))
        Lenses.Add(New Lens(0.149, 3.14, 610, txtIvuWvgaCmFovhL25, txtIvuWvgaCmFovvL25, txtIvuWvgaCmWdL25, 752, 480))
        Lenses.Add(New Lens(0.0762, 5.49, 732, txtIvuWvgaCmFovhL50, txtIvuWvgaCmFovvL50, txtIvuWvgaCmWdL50, 752, 480))
        Lenses.Add(New Lens(0.056, 9.71, 781, txtIvuWvgaCmFovhL75, txtIvuWvgaCmFovvL75, txtIvuWvgaCmWdL75, 752, 480))

        ' This group and several later ones have eight rows instead of six, adding the L16 and L35
        ' suffixes. Each row still needs its own matching trio of text boxes on the form.
        Lenses.Add(New Lens(0.74, 21.6, 73, txtIvuWvgaEvFovhL4, txtIvuWvgaEvFovvL4, txtIvuWvgaEvWdL4, 752, 480))
        Lenses.Add(New Lens(0.541, 12.46, 76, txtIvuWvgaEvFovhL8, txtIvuWvgaEvFovvL8, txtIvuWvgaEvWdL8, 752, 480))
        Lenses.Add(New Lens(0.371, 10.1, 105, txtIvuWvgaEvFovhL12, txtIvuWvgaEvFovvL12, txtIvuWvgaEvWdL12, 752, 480))
        Lenses.Add(New Lens(0.272, 8.78, 187, txtIvuWvgaEvFovhL16, txtIvuWvgaEvFovvL16, txtIvuWvgaEvWdL16, 752, 480))
        Lenses.Add(New Lens(0.173, 3.27, 290, txtIvuWvgaEvFovhL25, txtIvuWvgaEvFovvL25, txtIvuWvgaEvWdL25, 752, 480))
        Lenses.Add(New Lens(0.132, 4.921, 331, txtIvuWvgaEvFovhL35, txtIvuWvgaEvFovvL35, txtIvuWvgaEvWdL35, 752, 480))
        Lenses.Add(New Lens(0.092, 7.12, 330, txtIvuWvgaEvFovhL50, txtIvuWvgaEvFovvL50, txtIvuWvgaEvWdL50, 752, 480))
        Lenses.Add(New Lens(0.059, 5.94, 580, txtIvuWvgaEvFovhL75, txtIvuWvgaEvFovvL75, txtIvuWvgaEvWdL75, 752, 480))

        Lenses.Add(New Lens(1.099, 3, 60, txtVeWvgaFovhL4, txtVeWvgaFovvL4, txtVeWvgaWdL4, 752, 480))
        Lenses.Add(New Lens(0.515, 5.97, 44, txtVeWvgaFovhL8, txtVeWvgaFovvL8, txtVeWvgaWdL8, 752, 480))
        Lenses.Add(New Lens(0.336, 4.04, 47, txtVeWvgaFovhL12, txtVeWvgaFovvL12, txtVeWvgaWdL12, 752, 480))
        Lenses.Add(New Lens(0.155, 3, 573, txtVeWvgaFovhL25, txtVeWvgaFovvL25, txtVeWvgaWdL25, 752, 480))
        Lenses.Add(New Lens(0.0783, 5.693, 722, txtVeWvgaFovhL50, txtVeWvgaFovvL50, txtVeWvgaWdL50, 752, 480))
        Lenses.Add(New Lens(0.055, 7.47, 809, txtVeWvgaFovhL75, txtVeWvgaFovvL75, txtVeWvgaWdL75, 752, 480))

        Lenses.Add(New Lens(0.645, 19.947, 83, txtVeWvgaEvFovhL6, txtVeWvgaEvFovvL6, txtVeWvgaEvWdL6, 752, 480))
        Lenses.Add(New Lens(0.477, 13.42, 89, txtVeWvgaEvFovhL8, txtVeWvgaEvFovvL8, txtVeWvgaEvWdL8, 752, 480))
        Lenses.Add(New Lens(0.331, 10.86, 121, txtVeWvgaEvFovhL12, txtVeWvgaEvFovvL12, txtVeWvgaEvWdL12, 752, 480))
        Lenses.Add(New Lens(0.243, 9.98, 169, txtVeWvgaEvFovhL16, txtVeWvgaEvFovvL16, txtVeWvgaEvWdL16, 752, 480))
        Lenses.Add(New Lens(0.156, 5.41, 324, txtVeWvgaEvFovhL25, txtVeWvgaEvFovvL25, txtVeWvgaEvWdL25, 752, 480))
        Lenses.Add(New Lens(0.117, 4.7, 350, txtVeWvgaEvFovhL35, txtVeWvgaEvFovvL35, txtVeWvgaEvWdL35, 752, 480))
        Lenses.Add(New Lens(0.081, 6.88, 345, txtVeWvgaEvFovhL50, txtVeWvgaEvFovvL50, txtVeWvgaEvWdL50, 752, 480))
        Lenses.Add(New Lens(0.055, 7.58, 613, txtVeWvgaEvFovhL75, txtVeWvgaEvFovvL75, txtVeWvgaEvWdL75, 752, 480))

        ' From here the trailing integer pair changes to 1280, 1024 for the Ve13Mp groups. That
        ' pair must be kept consistent within a group when adding rows.
        Lenses.Add(New Lens(1.34, 31.15, 117, txtVe13MpCoFovhL5, txtVe13MpCoFovvL5, txtVe13MpCoWdL5, 1280, 1024))
        Lenses.Add(New Lens(0.83, 13.31, 77, txtVe13MpCoFovhL8, txtVe13MpCoFovvL8, txtVe13MpCoWdL8, 1280, 1024))
        Lenses.Add(New Lens(0.57, 6.42, 136, txtVe13MpCoFovhL12, txtVe13MpCoFovvL12, txtVe13MpCoWdL12, 1280, 1024))
        Lenses.Add(New Lens(0.424, 4.15, 230, txtVe13MpCoFovhL16, txtVe13MpCoFovvL16, txtVe13MpCoWdL16, 1280, 1024))
        Lenses.Add(New Lens(0.27, 7.08, 159, txtVe13MpCoFovhL25, txtVe13MpCoFovvL25, txtVe13MpCoWdL25, 1280, 1024))
        Lenses.Add(New Lens(0.199, 4.76, 261, txtVe13MpCoFovhL35, txtVe13MpCoFovvL35, txtVe13MpCoWdL35, 1280, 1024))
        Lenses.Add(New Lens(0.14, 8.67, 538, txtVe13MpCoFovhL50, txtVe13MpCoFovvL50, txtVe13MpCoWdL50, 1280, 1024))
        Lenses.Add(New Lens(0.09, 2.13, 357, txtVe13MpCoFovhL75, txtVe13MpCoFovvL75, txtVe13MpCoWdL75, 1280, 1024))

        Lenses.Add(New Lens(1.11, 36.79, 80, txtVe13MpEvFovhL6, txtVe13MpEvFovvL6, txtVe13MpEvWdL6, 1280, 1024))
        Lenses.Add(New Lens(0.82, 23.49, 83, txtVe13MpEvFovhL8, txtVe13MpEvFovvL8, txtVe13MpEvWdL8, 1280, 1024))
        Lenses.Add(New Lens(0.56, 18.43, 115, txtVe13MpEvFovhL12, txtVe13MpEvFovvL12, txtVe13MpEvWdL12, 1280, 1024))
        Lenses.Add(New Lens(0.41, 17.16, 162, txtVe13MpEvFovhL16, txtVe13MpEvFovvL16, txtVe13MpEvWdL16, 1280, 1024))
        Lenses.Add(New Lens(0.26, 9.15, 319, txtVe13MpEvFovhL25, txtVe13MpEvFovvL25, txtVe13MpEvWdL25, 1280, 1024))
        Lenses.Add(New Lens(0.198, 8.23, 340, txtVe13MpEvFovhL35, txtVe13MpEvFovvL35, txtVe13MpEvWdL35, 1280, 1024))
        Lenses.Add(New Lens(0.134, 9.83, 337, txtVe13MpEvFovhL50, txtVe13MpEvFovvL50, txtVe13MpEvWdL50, 1280, 1024))
        Lenses.Add(New Lens(0.089, 9.18, 610, txtVe13MpEvFovhL75, txtVe13MpEvFovvL75, txtVe13MpEvWdL75, 1280, 1024))

        ' The Ta groups have only four rows, for suffixes 8, 16, 25 and 50.
        Lenses.Add(New Lens(0.88, 16.21, 130, txtVe13MpTaFovhL8, txtVe13MpTaFovvL8, txtVe13MpTaWdL8, 1280, 1024))
        Lenses.Add(New Lens(0.428, 3.81, 120, txtVe13MpTaFovhL16, txtVe13MpTaFovvL16, txtVe13MpTaWdL16, 1280, 1024))
        Lenses.Add(New Lens(0.27, 6.33, 124, txtVe13MpTaFovhL25, txtVe13MpTaFovvL25, txtVe13MpTaWdL25, 1280, 1024))
        Lenses.Add(New Lens(0.135, 12.64, 248, txtVe13MpTaFovhL50, txtVe13MpTaFovvL50, txtVe13MpTaWdL50, 1280, 1024))

        ' The Ve2Mp groups use the trailing pair 1600, 1200.
        Lenses.Add(New Lens(1.41, 23.44, 54, txtVe2MpCoFovhL5, txtVe2MpCoFovvL5, txtVe2MpCoWdL5, 1600, 1200))
        Lenses.Add(New Lens(0.88, 12.56, 75, txtVe2MpCoFovhL8, txtVe2MpCoFovvL8, txtVe2MpCoWdL8, 1600, 1200))
        Lenses.Add(New Lens(0.5999, 6.0915, 139, txtVe2MpCoFovhL12, txtVe2MpCoFovvL12, txtVe2MpCoWdL12, 1600, 1200))
        Lenses.Add(New Lens(0.453, 6.1525, 222, txtVe2MpCoFovhL16, txtVe2MpCoFovvL16, txtVe2MpCoWdL16, 1600, 1200))
        Lenses.Add(New Lens(0.2867, 7.8892, 155, txtVe2MpCoFovhL25, txtVe2MpCoFovvL25, txtVe2MpCoWdL25, 1600, 1200))
        Lenses.Add(New Lens(0.2106, 8.3086, 263, txtVe2MpCoFovhL35, txtVe2MpCoFovvL35, txtVe2MpCoWdL35, 1600, 1200))
        Lenses.Add(New Lens(0.1498, 9.9533, 520, txtVe2MpCoFovhL50, txtVe2MpCoFovvL50, txtVe2MpCoWdL50, 1600, 1200))
        Lenses.Add(New Lens(0.0992, 1.6513, 357, txtVe2MpCoFovhL75, txtVe2MpCoFovvL75, txtVe2MpCoWdL75, 1600, 1200))

        Lenses.Add(New Lens(1.16, 34.49, 77, txtVe2MpEvFovhL6, txtVe2MpEvFovvL6, txtVe2MpEvWdL6, 1600, 1200))
        Lenses.Add(New Lens(0.86, 21.62, 84, txtVe2MpEvFovhL8, txtVe2MpEvFovvL8, txtVe2MpEvWdL8, 1600, 1200))
        Lenses.Add(New Lens(0.59, 16.62, 110, txtVe2MpEvFovhL12, txtVe2MpEvFovvL12, txtVe2MpEvWdL12, 1600, 1200))
        Lenses.Add(New Lens(0.44, 16.3, 158, txtVe2MpEvFovhL16, txtVe2MpEvFovvL16, txtVe2MpEvWdL16, 1600, 1200))
        Lenses.Add(New Lens(0.28, 8.39, 310, txtVe2MpEvFovhL25, txtVe2MpEvFovvL25, txtVe2MpEvWdL25, 1600, 1200))
        Lenses.Add(New Lens(0.21, 5.49, 338, txtVe2MpEvFovhL35, txtVe2MpEvFovvL35, txtVe2MpEvWdL35, 1600, 1200))
        Lenses.Add(New Lens(0.14, 11.57, 336, txtVe2MpEvFovhL50, txtVe2MpEvFovvL50, txtVe2MpEvWdL50, 1600, 1200))
        Lenses.Add(New Lens(0.095, 10.28, 594, txtVe2MpEvFovhL75, txtVe2MpEvFovvL75, txtVe2MpEvWdL75, 1600, 1200))

        Lenses.Add(New Lens(0.94, 14.59, 75, txtVe2MpTaFovhL8, txtVe2MpTaFovvL8, txtVe2MpTaWdL8, 1600, 1200))
        Lenses.Add(New Lens(0.455, 4.03, 222, txtVe2MpTaFovhL16, txtVe2MpTaFovvL16, txtVe2MpTaWdL16, 1600, 1200))
        Lenses.Add(New Lens(0.29, 6.37, 155, txtVe2MpTaFovhL25, txtVe2MpTaFovvL25, txtVe2MpTaWdL25, 1600, 1200))
        Lenses.Add(New Lens(0.144, 13.4, 520, txtVe2MpTaFovhL50, txtVe2MpTaFovvL50, txtVe2MpTaWdL50, 1600, 1200))

        ' The final Lens group uses the trailing pair 2592, 2048, the largest in the table. Its
        ' first constants are the largest too, starting at 2.1575 for L6.
        Lenses.Add(New Lens(2.1575, 82.43, 214, txtVe5MpKoFovhL6, txtVe5MpKoFovvL6, txtVe5MpKoWdL6, 2592, 2048))
        Lenses.Add(New Lens(1.5751, 57.831, 108, txtVe5MpKoFovhL8, txtVe5MpKoFovvL8, txtVe5MpKoWdL8, 2592, 2048))
        Lenses.Add(New Lens(1.0029, 35.58, 201, txtVe5MpKoFovhL12, txtVe5MpKoFovvL12, txtVe5MpKoWdL12, 2592, 2048))
        Lenses.Add(New Lens(0.7799, 23.347, 284, txtVe5MpKoFovhL16, txtVe5MpKoFovvL16, txtVe5MpKoWdL16, 2592, 2048))
        Lenses.Add(New Lens(0.504, 13.571, 147, txtVe5MpKoFovhL25, txtVe5MpKoFovvL25, txtVe5MpKoWdL25, 2592, 2048))
        Lenses.Add(New Lens(0.3566, 13.823, 272, txtVe5MpKoFovhL35, txtVe5MpKoFovvL35, txtVe5MpKoWdL35, 2592, 2048))
        Lenses.Add(New Lens(0.2461, 17.569, 477, txtVe5MpKoFovhL50, txtVe5MpKoFovvL50, txtVe5MpKoWdL50, 2592, 2048))
        Lenses.Add(New Lens(0.165, 14.299, 996, txtVe5MpKoFovhL75, txtVe5MpKoFovvL75, txtVe5MpKoWdL75, 2592, 2048))

        ' BCR rows take four integers, three text boxes named by one prefix plus Fovh, Fovv and
        ' Wd, then four more integers. The seventh and eighth arguments reuse pairs seen in the
        ' Lens table (752, 480; 1280, 1024; 1600, 1200). The last two vary per row.
        BCReaders.Add(New BCR(8, 39, 26, 25, txtAbr3009Fovh, txtAbr3009Fovv, txtAbr3009Wd, 752, 480, 190, 120))
        BCReaders.Add(New BCR(8, 52, 40, 30, txtAbr3106Fovh, txtAbr3106Fovv, txtAbr3106Wd, 1280, 1024, 210, 125))
        BCReaders.Add(New BCR(7, 66, 55, 35, txtAbr7106Fovh, txtAbr7106Fovv, txtAbr7106Wd, 1280, 1024, 350, 280))
        BCReaders.Add(New BCR(14, 40, 32, 22, txtAbr71L9Fovh, txtAbr71L9Fovv, txtAbr71L9Wd, 1280, 1024, 510, 310))
        BCReaders.Add(New BCR(11, 41, 34, 70, txtAbr7109Fovh, txtAbr7109Fovv, txtAbr7109Wd, 1280, 1024, 485, 310))
        BCReaders.Add(New BCR(4, 32, 26, 70, txtAbr7112Fovh, txtAbr7112Fovv, txtAbr7112Wd, 1280, 1024, 660, 420))
        BCReaders.Add(New BCR(5, 24, 19, 80, txtAbr7116Fovh, txtAbr7116Fovv, txtAbr7116Wd, 1280, 1024, 885, 580))
        BCReaders.Add(New BCR(18, 45, 34, 30, txtAbr72L9Fovh, txtAbr72L9Fovv, txtAbr72L9Wd, 1600, 1200, 605, 585))
        BCReaders.Add(New BCR(14, 25, 19, 50, txtAbr72L16Fovh, txtAbr72L16Fovv, txtAbr72L16Wd, 1600, 1200, 1125, 1080))
    End Sub

    ''' <summary>
    ''' Builds 13 Labels objects from lbl1 through lbl39, taking three consecutive labels at a time.
    ''' The first object gets lbl1, lbl2 and lbl3, and the last gets lbl37, lbl38 and lbl39. Like
    ''' LoadLenses, this only appends, so calling it twice duplicates every group.
    ''' </summary>
    Public Sub LoadLabels()
        ' The label number of the first member of group n is 3n−2. For example, the fifth Add
        ' starts at lbl13. A skipped or repeated label would shift every later group.
        LabelsList.Add(New Labels(lbl1, lbl2, lbl3))
        LabelsList.Add(New Labels(lbl4, lbl5, lbl6))
        LabelsList.Add(New Labels(lbl7, lbl8, lbl9))
        LabelsList.Add(New Labels(lbl10, lbl11, lbl12))
        LabelsList.Add(New Labels(lbl13, lbl14, lbl15))
        LabelsList.Add(New Labels(lbl16, lbl17, lbl18))
        LabelsList.Add(New Labels(lbl19, lbl20, lbl21))
        LabelsList.Add(New Labels(lbl22, lbl23, lbl24))
        LabelsList.Add(New Labels(lbl25, lbl26, lbl27))
        LabelsList.Add(New Labels(lbl28, lbl29, lbl30))
        LabelsList.Add(New Labels(lbl31, lbl32, lbl33))
        LabelsList.Add(New Labels(lbl34, lbl35, lbl36))
        LabelsList.Add(New Labels(lbl37, lbl38, lbl39))
    End Sub

    ''' <summary>
    ''' Runs on each click of PictureBox1 and does nothing else with the form's state.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Passes the address string to Process.Start, which hands it to the operating system to
        ' open. Any failure to start a handler surfaces as an exception from this call, because
        ' nothing here catches it.
        System.Diagnostics.Process.Start("https://www.sensormaker.example/")
    End Sub

    ''' <summary>
    ''' Designer-style dispose pattern; DebuggerNonUserCode keeps the debugger from stepping into it
    ''' as user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is true only for an explicit Dispose call. In that case the
            ' managed components container is released. The null check covers a form whose
            ' designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
