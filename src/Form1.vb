' Converts between working distance and field of view for every lens and barcode reader in
' LensList and BCRList, writing each result into that item's own text boxes. The two radio buttons
' pick the direction: the first turns a working distance into horizontal and vertical field of
' view, and the second turns a horizontal field of view into a working distance. Every input
' change (the value text, module width, barcode-type check boxes or mode) leads to CalculateForm.
' CalculateForm derives a maximum field of view for each item and passes it to CalculateLens or
' CalculateBCR. Those return a rounded number or "N/A" when a limit is broken, and CalculateForm
' colours the boxes to match.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load lens data
        LoadLenses()

        LoadLabels()

        ' Starts in working-distance mode, so only the field-of-view boxes and their labels are
        ' shown, matching the RadioButton1 handler.
        lblCalcValue.Text = "Working Distance"
        For Each lensItem In LensList
            lensItem.TbFovh.Visible = True
            lensItem.TbFovv.Visible = True
            lensItem.TbWD.Visible = False
        Next
        For Each reader In BCRList
            reader.TbFovh.Visible = True
            reader.TbFovv.Visible = True
            reader.TbWD.Visible = False
        Next
        For Each labelItem In LabelList
            labelItem.lblHor.Visible = True
            labelItem.lblVer.Visible = True
            labelItem.lblWD.Visible = False
        Next
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        lblCalcValue.Text = "Working Distance"
        For Each lensItem In LensList
            lensItem.TbFovh.Visible = True
            lensItem.TbFovv.Visible = True
            lensItem.TbWD.Visible = False
        Next
        For Each reader In BCRList
            reader.TbFovh.Visible = True
            reader.TbFovv.Visible = True
            reader.TbWD.Visible = False
        Next
        For Each labelItem In LabelList
            labelItem.lblHor.Visible = True
            labelItem.lblVer.Visible = True
            labelItem.lblWD.Visible = False
        Next
        ' Recalculates only when both inputs have text, so switching modes on an empty form does
        ' not go through an empty conversion.
        If txtCalculationValue.Text = "" Or txtModuleWidth.Text = "" Then
        Else
            CalculateForm()
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        lblCalcValue.Text = "Horizontal Field of View"
        For Each lensItem In LensList
            lensItem.TbFovh.Visible = False
            lensItem.TbFovv.Visible = False
            lensItem.TbWD.Visible = True
        Next
        For Each reader In BCRList
            reader.TbFovh.Visible = False
            reader.TbFovv.Visible = False
            reader.TbWD.Visible = True
        Next
        For Each labelItem In LabelList
            labelItem.lblHor.Visible = False
            labelItem.lblVer.Visible = False
            labelItem.lblWD.Visible = True
        Next
        If txtCalculationValue.Text = "" Or txtModuleWidth.Text = "" Then
        Else
            CalculateForm()
        End If
    End Sub

    ''' <summary>
    ''' Returns Object because the result is either a rounded number or the string "N/A", and
    ''' returns Nothing if neither mode is checked. Field of view is linear in working distance, FOV
    ''' = a*WD - b, and the second mode inverts it. For example, a=0.5, b=10 and WD=200 give FOV 90,
    ''' and FOV 90 gives (90+10)/0.5 = 200.
    ''' </summary>
    Private Function CalculateLens(a As Decimal, b As Decimal, CalcValue As Decimal, minWD As Integer, MaxFieldOfView As Decimal)
        If RadioButton1.Checked Then
            Dim FieldOfView
            FieldOfView = a * CalcValue - b
            FieldOfView = Round(FieldOfView, 0)

            ' Constraints
            If CalcValue < minWD Or FieldOfView > MaxFieldOfView Then
                FieldOfView = "N/A"
            End If

            ' Return
            Return FieldOfView
        ElseIf RadioButton2.Checked Then
            Dim WorkingDistance
            WorkingDistance = (CalcValue + b) / a
            WorkingDistance = Round(WorkingDistance, 0)

            ' Constraints
            If WorkingDistance < minWD Or CalcValue > MaxFieldOfView Then
                ' In this mode the given field of view itself is checked against the maximum, and
                ' the computed distance is checked against the minimum.
                WorkingDistance = "N/A"
            End If

            ' Return
            Return WorkingDistance
        End If
    End Function

    Private Function CalculateBCR(CalcValue As Decimal, d0 As Integer, ViewingAngle As Integer, minWD As Integer, MaxFieldOfView As Decimal, MaxFocusingDistance As Integer)
        If RadioButton1.Checked Then
            Dim FieldOfView
            ' ViewingAngle*PI/360 is half the angle in radians, so this is the width of a cone
            ' whose apex sits d0 behind the reference point. For example, 90 degrees with d0=0 and
            ' WD=100 gives 2*100*tan(45°) = 200.
            FieldOfView = 2 * (CalcValue + d0) * Tan((ViewingAngle * PI) / 360)
            FieldOfView = Round(FieldOfView, 0)

            ' Constraints
            If CalcValue < minWD Or FieldOfView > MaxFieldOfView Or CalcValue > MaxFocusingDistance Then
                FieldOfView = "N/A"
            End If

            ' Return
            Return FieldOfView
        ElseIf RadioButton2.Checked Then
            Dim WorkingDistance
            ' Inverts the cone formula. With 200, 90 degrees and d0=0 it gives 200/(2*1) - 0 =
            ' 100.
            WorkingDistance = ((CalcValue / (2 * (Tan((ViewingAngle * PI) / 360)))) - d0)
            WorkingDistance = Round(WorkingDistance, 0)

            ' Constraints
            If WorkingDistance < minWD Or CalcValue > MaxFieldOfView Or WorkingDistance > MaxFocusingDistance Then
                WorkingDistance = "N/A"
            End If

            ' Return
            Return WorkingDistance
        End If
    End Function

    ''' <summary>
    ''' Returns the pixels-per-module divisor: 2 whenever CheckBox2 is checked, otherwise 1.3. Only
    ''' direct child check boxes of the form are examined, and if there are none, All is true and
    ''' the message appears.
    ''' </summary>
    Private Function BarcodeType()
        ' Check if no barcode type is selected
        Dim checkBoxes As IEnumerable(Of CheckBox) = Me.Controls.OfType(Of CheckBox)()
        If checkBoxes.All(Function(cb) Not cb.Checked) Then
            MsgBox("Please select a barcode type", vbOKOnly, "Error")
            Return 1.3D
        End If

        ' Get the value of the checkedbox
        If CheckBox2.Checked Then
            Return 2D
        End If

        Return 1.3D
    End Function

    Private Sub txtCalculationValue_TextChanged(sender As Object, e As EventArgs) Handles txtCalculationValue.TextChanged
        CalculateForm()
    End Sub

    Private Sub txtModuleWidth_ValueChanged(sender As Object, e As EventArgs) Handles txtModuleWidth.ValueChanged
        CalculateForm()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The two boxes are not exclusive, and the message only warns, so the form keeps both
        ' boxes unchecked until the user picks one.
        If CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked Then
            MsgBox("Please select a barcode type", vbOKOnly, "Error")
        Else
            If txtCalculationValue.Text = "" Or txtModuleWidth.Text = "" Then
            Else
                CalculateForm()
            End If
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked Then
            MsgBox("Please select a barcode type", vbOKOnly, "Error")
        Else
            If txtCalculationValue.Text = "" Or txtModuleWidth.Text = "" Then
            Else
                CalculateForm()
            End If
        End If
    End Sub

    Private Sub CalculateForm()
        Dim CalcValue As Decimal
        Dim ModuleWidth As Decimal

        Try
            ' If the text cannot be converted, the exception is swallowed and the assignment to
            ' ModuleWidth is skipped too. Both values then stay at their default of zero.
            CalcValue = txtCalculationValue.Text
            ModuleWidth = txtModuleWidth.Value
        Catch ex As InvalidCastException
        End Try

        If CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked Then
            MsgBox("Please select a barcode type", vbOKOnly, "Error")
            Exit Sub
        End If

        ' These are untyped because LensResult may hold a number or "N/A".
        Dim MaxFieldOfView, MaxFocusingDistance, LensResult

        ' Loop every standard in list
        If RadioButton1.Checked Then
            For Each lensItem In LensList
                ' Lenses always allow 3 pixels per module. For example, 1200 pixels and a module
                ' width of 0.2 give 1200/3*0.2 = 80.
                MaxFieldOfView = (lensItem.HorizontalPixels / 3) * ModuleWidth
                LensResult = CalculateLens(lensItem.ParameterA, lensItem.ParameterB, CalcValue, lensItem.MinWorkingDistance, MaxFieldOfView)
                lensItem.TbFovh.Text = LensResult
                ' CStr lets a numeric result be compared with the "N/A" string.
                If CStr(LensResult) <> "N/A" Then
                    ' Scales the horizontal result by the sensor aspect ratio. For example, 80
                    ' with 960/1280 pixels gives 60.
                    lensItem.TbFovv.Text = Round(LensResult * (lensItem.VerticalPixels / lensItem.HorizontalPixels), 0)
                    lensItem.TbFovh.BackColor = System.Drawing.Color.White
                    lensItem.TbFovv.BackColor = System.Drawing.Color.White
                    lensItem.TbFovh.ForeColor = Color.Red
                    lensItem.TbFovv.ForeColor = Color.Red
                Else
                    lensItem.TbFovv.Text = "N/A"
                    ' Out-of-range results are grey with the default text colour, and results in range are
                    ' white with red text.
                    lensItem.TbFovh.BackColor = System.Drawing.SystemColors.Control
                    lensItem.TbFovv.BackColor = System.Drawing.SystemColors.Control
                    lensItem.TbFovh.ForeColor = System.Drawing.SystemColors.WindowText
                    lensItem.TbFovv.ForeColor = System.Drawing.SystemColors.WindowText
                End If
            Next
            For Each reader In BCRList
                ' The divisor depends on the barcode type. For example, 1300 pixels, 1.3 and
                ' module width 0.2 give 200.
                MaxFieldOfView = (reader.HorizontalPixels / BarcodeType()) * ModuleWidth
                ' A result of 1.3 means CheckBox2 is not checked, so the 1D focus limit applies;
                ' otherwise the 2D limit applies.
                If BarcodeType() = 1.3 Then
                    MaxFocusingDistance = reader.MaxFocusDistance1D
                Else
                    MaxFocusingDistance = reader.MaxFocusDistance2D
                End If
                reader.TbFovh.Text = CalculateBCR(CalcValue, reader.OffsetDistance, reader.HorizontalViewingAngle, reader.MinWorkingDistance, MaxFieldOfView, MaxFocusingDistance)
                If reader.TbFovh.Text <> "N/A" Then
                    ' The vertical value uses the same cone formula with the vertical angle, while
                    ' the limits stay those derived from horizontal pixels.
                    reader.TbFovv.Text = CalculateBCR(CalcValue, reader.OffsetDistance, reader.VerticalViewingAngle, reader.MinWorkingDistance, MaxFieldOfView, MaxFocusingDistance)
                    reader.TbFovh.BackColor = System.Drawing.Color.White
                    reader.TbFovv.BackColor = System.Drawing.Color.White
                Else
                    reader.TbFovv.Text = "N/A"
                    reader.TbFovh.BackColor = System.Drawing.SystemColors.Control
                    reader.TbFovv.BackColor = System.Drawing.SystemColors.Control
                End If
            Next
        End If

        If RadioButton2.Checked Then
            For Each lensItem In LensList
                ' The same maximum as in the other mode, but here CalculateLens compares it
                ' against the given field of view.
                MaxFieldOfView = (lensItem.HorizontalPixels / 3) * ModuleWidth
                LensResult = CalculateLens(lensItem.ParameterA, lensItem.ParameterB, CalcValue, lensItem.MinWorkingDistance, MaxFieldOfView)
                lensItem.TbWD.Text = LensResult
                If CStr(LensResult) <> "N/A" Then
                    lensItem.TbWD.BackColor = System.Drawing.Color.White
                Else
                    lensItem.TbWD.BackColor = System.Drawing.SystemColors.Control
                End If
            Next
            For Each reader In BCRList
                MaxFieldOfView = (reader.HorizontalPixels / BarcodeType()) * ModuleWidth
                If BarcodeType() = 1.3 Then
                    MaxFocusingDistance = reader.MaxFocusDistance1D
                Else
                    MaxFocusingDistance = reader.MaxFocusDistance2D
                End If
                ' Only the horizontal angle is used, because the input value is a horizontal field
                ' of view.
                reader.TbWD.Text = CalculateBCR(CalcValue, reader.OffsetDistance, reader.HorizontalViewingAngle, reader.MinWorkingDistance, MaxFieldOfView, MaxFocusingDistance)
                If reader.TbWD.Text <> "N/A" Then
                    reader.TbWD.BackColor = System.Drawing.Color.White
                Else
                    reader.TbWD.BackColor = System.Drawing.SystemColors.Control
                End If
            Next
        End If
    End Sub

End Class
