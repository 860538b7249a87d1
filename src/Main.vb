''' <summary>
''' Checks cylinder, pressure, valve and manifold inputs for a metric or imperial cylinder set, then
''' shows computed gas, weight and buoyancy results. KeyPress filters limit the text boxes to
''' digits; the weight and capacity boxes also allow one decimal point. Button_Calculate_Click
''' checks each field against a range for the chosen units, in a fixed order, and stops at the first
''' failure with a message and focus on that box. When all checks pass it copies the text into
''' shared numeric fields, sets the air density for the units, calls CalculateMetric or
''' CalculateImperial, and writes the shared result fields into the result labels. Radio-button
''' handlers keep the cylinder count, the manifold flag and the enabled state of the manifold and
''' working-pressure controls in step with the chosen options. TextChanged handlers grey the results
''' that depend on an edited input.
''' </summary>
Public Class Main

#Region "Load Main Events"
    ''' <summary>
    ''' Sets the form's starting state: the metric labels and SetATU run first, then the manifold
    ''' controls are disabled to match the single-cylinder count set below.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call set_labels_metric()
        Call SetATU()

        Me.GroupBox_Manifold.Enabled = False
        Me.Caption_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Enabled = False
        Me.Label_ManifoldWeight.Enabled = False

        ' Starting values for shared fields. Button_Calculate_Click sets AirDensity again for the
        ' chosen units before any calculation, so 0.0012 here only covers the time before the
        ' first calculation.
        Cylinders = 1
        MetalDensity = 7.85

        AirDensity = 0.0012
        WaterWeightImperial = 62.42796
        ' Stays False until the first successful validation in Button_Calculate_Click.
        ' RadioButton_ManifoldYes_Click reads it to decide whether to move focus to the manifold
        ' box.
        CalculateClick = False
    End Sub
#End Region

#Region "Main Textbox KeyPress Events"
    ''' <summary>
    ''' Filter for decimal fields: digits and control keys such as Backspace pass through; any other
    ''' key is swallowed by setting Handled.
    ''' </summary>
    Private Sub TextBox_CylinderWeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_CylinderWeight.KeyPress
        If Char.IsDigit(e.KeyChar) Or _
            Char.IsControl(e.KeyChar) Then Exit Sub
        ' A "." is accepted only while the box has none yet. With "12" typed, "." is allowed; with
        ' "12.5", a second "." is dropped, so Val never meets two points.
        If e.KeyChar = "." And _
            TextBox_CylinderWeight.Text.IndexOf(".") = -1 Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Same decimal filter as the cylinder weight box: digits, control keys and a single decimal
    ''' point.
    ''' </summary>
    Private Sub TextBox_CylinderCapacity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_CylinderCapacity.KeyPress
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then Exit Sub
        If e.KeyChar = "." And TextBox_CylinderCapacity.Text.IndexOf(".") = -1 Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Pressure boxes take whole numbers only, so no decimal point can be typed here.
    ''' </summary>
    Private Sub TextBox_CylinderWorkingPressure_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_CylinderWorkingPressure.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not _
            Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Digits and control keys only, so the start pressure is always a whole number when typed.
    ''' </summary>
    Private Sub TextBox_StartPressure_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_StartPressure.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Digits and control keys only. Because of this, the imperial lower limit of 14.7 in the
    ''' calculate check means at least 15 can get through.
    ''' </summary>
    Private Sub TextBox_EndPressure_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_EndPressure.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not _
            Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Decimal filter with one point allowed, so valve weights such as 0.5 can be typed.
    ''' </summary>
    Private Sub TextBox_ValveWeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_ValveWeight.KeyPress
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then Exit Sub
        If e.KeyChar = "." And TextBox_ValveWeight.Text.IndexOf(".") = -1 Then Exit Sub
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Decimal filter with one point allowed, matching the fractional limits used for the manifold
    ''' weight check.
    ''' </summary>
    Private Sub TextBox_ManifoldWeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_ManifoldWeight.KeyPress
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then Exit Sub
        If e.KeyChar = "." And TextBox_ManifoldWeight.Text.IndexOf(".") = -1 Then Exit Sub
        e.Handled = True
    End Sub
#End Region

#Region "Main Textbox Click Events"
    ''' <summary>
    ''' Each Click handler selects the whole text, so typing replaces the old value instead of
    ''' adding to it.
    ''' </summary>
    Private Sub TextBox_CylinderWeight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_CylinderWeight.Click
        TextBox_CylinderWeight.SelectAll()
    End Sub

    Private Sub TextBox_CylinderCapacity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_CylinderCapacity.Click
        TextBox_CylinderCapacity.SelectAll()
    End Sub

    Private Sub TextBox_CylinderWorkingPressure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_CylinderWorkingPressure.Click
        TextBox_CylinderWorkingPressure.SelectAll()
    End Sub

    Private Sub TextBox_StartPressure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_StartPressure.Click
        TextBox_StartPressure.SelectAll()
    End Sub

    Private Sub TextBox_EndPressure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_EndPressure.Click
        TextBox_EndPressure.SelectAll()
    End Sub

    Private Sub TextBox_ValveWeight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_ValveWeight.Click
        TextBox_ValveWeight.SelectAll()
    End Sub

    Private Sub TextBox_ManifoldWeight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_ManifoldWeight.Click
        TextBox_ManifoldWeight.SelectAll()
    End Sub
#End Region

#Region "Button Calculate Events"
    ''' <summary>
    ''' Validation runs field by field in a fixed order; the first failure shows a message, focuses
    ''' that box and leaves the sub, so no shared field is changed and no calculation runs. An empty
    ''' box gets focus only, while an out-of-range value is also fully selected for overtyping.
    ''' </summary>
    Private Sub Button_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Calculate.Click

        ' check the inputs have numbers. Calculate results. And place values in the result labels.

        If Me.RadioButton_Metric.Checked = True Then
            ' Cylinder weight
            If Me.TextBox_CylinderWeight.Text = "" Then
                ' An empty box is caught on its own, before the range test, so the message can say
                ' the value is missing.
                MessageBox.Show("Enter a value between 3 and 30kg", "Cylinder weight value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderWeight.Focus()
                Exit Sub
            ElseIf Val(TextBox_CylinderWeight.Text) < 3 Or Val(TextBox_CylinderWeight.Text) > 30 Then
                ' Val reads the leading number of the text, so the limits here are in kilograms:
                ' "2.5" fails the minimum of 3, and "30" passes because the test is inclusive.
                MessageBox.Show("Enter a value between 3 and 30kg", "Cylinder weight value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderWeight.Focus()
                Me.TextBox_CylinderWeight.SelectAll()
                Exit Sub
            End If
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            ' Imperial weight limits are in pounds, 6 to 66, checked the same way as the metric
            ' limits.
            If Me.TextBox_CylinderWeight.Text = "" Then
                MessageBox.Show("Enter a value between 6 and 66lbs", "Cylinder weight value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderWeight.Focus()
                Exit Sub
            ElseIf Val(TextBox_CylinderWeight.Text) < 6 Or Val(TextBox_CylinderWeight.Text) > 66 Then
                MessageBox.Show("Enter a value between 6 and 66lbs", "Cylinder weight value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderWeight.Focus()
                Me.TextBox_CylinderWeight.SelectAll()
                Exit Sub
            End If

        End If

        ' Capacity limits depend on the units: 3 to 30 in litres for metric, 20 to 120 in cubic
        ' feet for imperial.
        If Me.RadioButton_Metric.Checked = True Then
            ' Cylinder capacity
            If Me.TextBox_CylinderCapacity.Text = "" Then
                MessageBox.Show("Enter a value between 3 and 30 litres", "Cylinder capacity value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderCapacity.Focus()
                Exit Sub
            ElseIf Val(TextBox_CylinderCapacity.Text) < 3 Or Val(TextBox_CylinderCapacity.Text) > 30 Then
                MessageBox.Show("Enter a value between 3 and 30 litres", "Cylinder capacity value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderCapacity.Focus()
                Me.TextBox_CylinderCapacity.SelectAll()
                Exit Sub
            End If
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            If Me.TextBox_CylinderCapacity.Text = "" Then
                MessageBox.Show("Enter a value between 20 and 120 cubic feet", "Cylinder capacity value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderCapacity.Focus()
                Exit Sub
            ElseIf Val(TextBox_CylinderCapacity.Text) < 20 Or Val(TextBox_CylinderCapacity.Text) > 120 Then
                MessageBox.Show("Enter a value between 20 and 120 cubic feet", "Cylinder capacity value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderCapacity.Focus()
                Me.TextBox_CylinderCapacity.SelectAll()
                Exit Sub
            End If
        End If
        ' Cylinder working pressure
        If Me.RadioButton_Metric.Checked = False Then
            ' Working pressure is checked only when metric is not selected. In metric the box is
            ' empty and disabled, and its value is not checked.
            If Me.TextBox_CylinderWorkingPressure.Text = "" Then
                MessageBox.Show("Enter a value between 2000 and 4000 psig", "Cylinder's working pressure value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderWorkingPressure.Focus()
                Exit Sub
            ElseIf Val(TextBox_CylinderWorkingPressure.Text) < 2000 Or Val(TextBox_CylinderWorkingPressure.Text) > 4000 Then
                MessageBox.Show("Enter a value between 2000 and 4000 psig", "Cylinder's working pressure value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_CylinderWorkingPressure.Focus()
                Me.TextBox_CylinderWorkingPressure.SelectAll()
                Exit Sub
            End If
        End If

        ' Start Pressure
        If Me.RadioButton_Metric.Checked = True Then
            ' Start pressure is checked before end pressure, so the end-pressure test below
            ' compares against a start value already known to be in range.
            If Me.TextBox_StartPressure.Text = "" Then
                MessageBox.Show("Enter a value between 50 and 310 bar", "Start pressure value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_StartPressure.Focus()
                Exit Sub
            ElseIf Val(TextBox_StartPressure.Text) < 50 Or Val(TextBox_StartPressure.Text) > 310 Then
                MessageBox.Show("Enter a value between 50 and 310 bar", "Start pressure value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_StartPressure.Focus()
                Me.TextBox_StartPressure.SelectAll()
                Exit Sub
            End If
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            If Me.TextBox_StartPressure.Text = "" Then
                MessageBox.Show("Enter a value between 700 and 4500 psi", "Start pressure value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_StartPressure.Focus()
                Exit Sub
            ElseIf Val(TextBox_StartPressure.Text) < 700 Or Val(TextBox_StartPressure.Text) > 4500 Then
                MessageBox.Show("Enter a value between 700 and 4500 psi", "Start pressure value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_StartPressure.Focus()
                Me.TextBox_StartPressure.SelectAll()
                Exit Sub
            End If
        End If

        ' End Pressure
        If Me.RadioButton_Metric.Checked = True Then
            ' End pressure must be at least 1 and strictly below the start pressure. With start
            ' 200, an end of 50 passes, while 200 or 0 fails.
            If Me.TextBox_EndPressure.Text = "" Then
                MessageBox.Show("Enter an End pressure less than the Start pressure", "End pressure value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_EndPressure.Focus()
                Exit Sub
            ElseIf (Val(TextBox_EndPressure.Text) < 1 Or Val(TextBox_EndPressure.Text) >= Val(TextBox_StartPressure.Text)) Then
                MessageBox.Show("Enter an End pressure less than the Start pressure", "End pressure value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_EndPressure.Focus()
                Me.TextBox_EndPressure.SelectAll()
                Exit Sub
            End If
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            If Me.TextBox_EndPressure.Text = "" Then
                MessageBox.Show("Enter a value for the End pressure less than Start pressure", "End pressure value not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_EndPressure.Focus()
                Exit Sub
            ElseIf (Val(TextBox_EndPressure.Text) < 14.7 Or Val(TextBox_EndPressure.Text) >= Val(TextBox_StartPressure.Text)) Then
                MessageBox.Show("Enter an End pressure less than the Start pressure", "End pressure value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_EndPressure.Focus()
                Me.TextBox_EndPressure.SelectAll()
                Exit Sub
            End If
        End If

        ' Valve weight
        If Me.RadioButton_Metric.Checked = True Then
            ' Valve weight limits are inclusive: 0.5 to 1.5 kg, or 1 to 3.5 lb.
            If Me.TextBox_ValveWeight.Text = "" Then
                MessageBox.Show("Enter a value between 0.5kg and 1.5kg", "Valve weight not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_ValveWeight.Focus()
                Exit Sub
            ElseIf Val(TextBox_ValveWeight.Text) < 0.5 Or Val(TextBox_ValveWeight.Text) > 1.5 Then
                MessageBox.Show("Enter a value between 0.5kg and 1.5kg", "Valve weight value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_ValveWeight.Focus()
                Me.TextBox_ValveWeight.SelectAll()
                Exit Sub
            End If
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            If Me.TextBox_ValveWeight.Text = "" Then
                MessageBox.Show("Enter a value between 1lb and 3.5lbs", "Valve weight not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_ValveWeight.Focus()
                Exit Sub
            ElseIf Val(TextBox_ValveWeight.Text) < 1 Or Val(TextBox_ValveWeight.Text) > 3.5 Then
                MessageBox.Show("Enter a value between 1lb and 3.5lbs", "Valve weight value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.TextBox_ValveWeight.Focus()
                Me.TextBox_ValveWeight.SelectAll()
                Exit Sub
            End If
        End If

        ' Manifold weight
        If Me.RadioButton_Metric.Checked = True Then
            ' A manifold weight is needed only for twin cylinders with a manifold chosen; in every
            ' other case the box is skipped here and counted as zero below.
            If Me.RadioButton_Twin.Checked = True And Me.RadioButton_ManifoldYes.Checked = True Then
                If Me.TextBox_ManifoldWeight.Text = "" Then
                    MessageBox.Show("Enter a value between 0.5kg and 2.5kg", "Manifold weight not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Me.TextBox_ManifoldWeight.Focus()
                    Exit Sub
                ElseIf Val(TextBox_ManifoldWeight.Text) < 0.5 Or Val(TextBox_ManifoldWeight.Text) > 2.5 Then
                    MessageBox.Show("Enter a value between 0.5kg and 2.5kg", "Manifold weight value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Me.TextBox_ManifoldWeight.Focus()
                    Me.TextBox_ManifoldWeight.SelectAll()
                    Exit Sub
                End If
            End If
        ElseIf Me.RadioButton_Metric.Checked = False Then
            ' This branch covers every non-metric case. Imperial limits are 1 to 5 lb.
            If Me.RadioButton_Twin.Checked = True And Me.RadioButton_ManifoldYes.Checked = True Then
                If Me.TextBox_ManifoldWeight.Text = "" Then
                    MessageBox.Show("Enter a value between 1lb and 5.0lbs", "Manifold weight not entered", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Me.TextBox_ManifoldWeight.Focus()
                    Exit Sub
                ElseIf Val(TextBox_ManifoldWeight.Text) < 1 Or Val(TextBox_ManifoldWeight.Text) > 5 Then
                    MessageBox.Show("Enter a value between 1lb and 5.0lbs", "Manifold weight value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Me.TextBox_ManifoldWeight.Focus()
                    Me.TextBox_ManifoldWeight.SelectAll()
                    Exit Sub
                End If
            End If
        End If

        ' assign values
        WaterSG = Val(Me.Label_SG.Text)
        ' These reads, like the specific gravity taken from Label_SG's text just before, run only
        ' after every check has passed. Val of an empty box gives 0.
        WeightEmpty = Val(Me.TextBox_CylinderWeight.Text)
        CylinderCapacity = Val(Me.TextBox_CylinderCapacity.Text)
        ' In metric the working-pressure box is empty, so this field becomes 0.
        CylinderWorkPressure = Val(Me.TextBox_CylinderWorkingPressure.Text)
        StartPressure = Val(Me.TextBox_StartPressure.Text)
        EndPressure = Val(Me.TextBox_EndPressure.Text)
        WeightValve = Val(Me.TextBox_ValveWeight.Text)
        WeightManifold = Val(Me.TextBox_ManifoldWeight.Text)

        ' An empty manifold box, as for single cylinders or no manifold, makes the manifold weight
        ' zero.
        If Me.TextBox_ManifoldWeight.Text = "" Then
            WeightManifold = 0
        End If

        ' Air density is set on every calculation from the units selected now, so switching units
        ' after load uses the matching value.
        If Me.RadioButton_Metric.Checked = True Then
            AirDensity = 0.0012
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            AirDensity = 0.0749136
        End If

        ' SetMetalDensity is called here as well as from the material buttons, so the chosen
        ' material is applied again just before calculating.
        Call SetMetalDensity()

        ' Set once the inputs have passed. From now on, choosing a manifold moves focus to its
        ' weight box.
        CalculateClick = True

        ' Calculate results
        If Me.RadioButton_Metric.Checked = True Then
            ' Only one of the two calculation routines runs; both read the fields just assigned.
            CalculateMetric()
        ElseIf Me.RadioButton_Imperial.Checked = True Then
            CalculateImperial()
        End If

        ' show results
        Call ResetColours()

        ' ResetColours runs first, then the shared result fields are written into the labels that
        ' the TextChanged handlers greyed.
        Result_ValveManifoldWeight.Text = ValveManifoldWeight
        Result_TotalGas.Text = GasTotal
        Result_WeightGas.Text = WeightGas
        Result_WeightTotalAir.Text = WeightFull
        Result_BuoyancyStart.Text = BuoyancyStart
        Result_BuoyancyEnd.Text = BuoyancyEnd
        Result_BuoyancySafetyStop.Text = BuoyancySafetyStop
        Result_BuoyancyEmpty.Text = BuoyancyEmpty
        Result_AmountOfGasUsed.Text = AmountOfGasUsed
        Result_WeightOfGasUsed.Text = WeightOfGasUsed
        ' The extra-lead label shows the same value as the weight of gas used.
        Result_ExtraLead.Text = WeightOfGasUsed
    End Sub
#End Region

#Region "Button Reset Events"
    ''' <summary>
    ''' Reset clears the inputs and radio buttons, returns to metric labels, then sets the controls
    ''' and the cylinder count directly.
    ''' </summary>
    Private Sub Button_ResetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ResetAll.Click
        Call reset_all()
        Call reset_RadioButtons()
        Call set_labels_metric()
        ' Checking the buttons raises no Click, so what their handlers set is brought back here.
        Call SetATU()
        ' Single cylinder, manifold controls disabled and the working-pressure box cleared, the
        ' same state Main_Load leaves.
        Cylinders = 1
        Me.GroupBox_Manifold.Enabled = False
        Me.TextBox_CylinderWorkingPressure.Text = ""
        Me.Caption_CylinderWorkingPressure.Enabled = False
        Me.TextBox_CylinderWorkingPressure.Enabled = False
        Me.Label_CylinderWorkingPressure.Text = ""
        Me.Caption_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Enabled = False
        Me.Label_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Text = ""
    End Sub
#End Region

#Region "Button Exit Event"
    ''' <summary>
    ''' Closes this form, the same as the Exit menu item.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        Me.Close()
    End Sub
#End Region

#Region "RadioButton Metric/Imperial Events"
    ''' <summary>
    ''' Changing units clears the form through reset_all. Metric has no working-pressure input, so
    ''' that box is emptied and disabled along with its caption and label.
    ''' </summary>
    Private Sub RadioButton_Metric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Metric.Click
        Call reset_all()
        Call set_labels_metric()
        Call SetATU()
        Me.TextBox_CylinderWorkingPressure.Text = ""
        Me.Caption_CylinderWorkingPressure.Enabled = False
        Me.TextBox_CylinderWorkingPressure.Enabled = False
        Me.Label_CylinderWorkingPressure.Enabled = False
    End Sub

    ''' <summary>
    ''' This is wired to MouseClick, so it runs when the button is clicked with the mouse.
    ''' </summary>
    Private Sub RadioButton_Imperial_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton_Imperial.MouseClick
        Call reset_all()
        Call set_labels_imperial()
        Call SetATU()
        ' Imperial fills the working pressure with 3000, inside the 2000 to 4000 range that
        ' Button_Calculate_Click checks, and enables the box for editing.
        Me.TextBox_CylinderWorkingPressure.Text = "3000"
        Me.Caption_CylinderWorkingPressure.Enabled = True
        Me.TextBox_CylinderWorkingPressure.Enabled = True
        Me.Label_CylinderWorkingPressure.Enabled = True
    End Sub
#End Region

#Region "RadioButton Water Events"
    ''' <summary>
    ''' Both water buttons call SetATU and then SetWater, in that order.
    ''' </summary>
    Private Sub RadioButton_Salt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Salt.Click
        Call SetATU()
        Call SetWater()
    End Sub

    ''' <summary>
    ''' Wired to MouseClick, like the imperial button, so it runs for mouse clicks.
    ''' </summary>
    Private Sub RadioButton_Fresh_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton_Fresh.MouseClick
        Call SetATU()
        Call SetWater()
    End Sub
#End Region

#Region "Radio Single/Twin Events"
    Private Sub RadioButton_Single_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Single.Click
        ' Setting Checked in code raises no Click, so the manifold controls are disabled here
        ' directly, and the box is emptied so its weight is read as zero.
        Me.RadioButton_ManifoldNo.Checked = True
        Me.GroupBox_Manifold.Enabled = False
        Me.Caption_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Enabled = False
        Me.Label_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Text = ""
        ' The cylinder count is set before SetConfig is called.
        Cylinders = 1
        Call SetConfig()
    End Sub

    Private Sub RadioButton_Twin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Twin.Click
        Me.GroupBox_Manifold.Enabled = True
        ' The manifold weight controls are enabled only if a manifold was already chosen.
        ' Otherwise they wait for RadioButton_ManifoldYes_Click.
        If Me.RadioButton_ManifoldYes.Checked = True Then
            Me.Caption_ManifoldWeight.Enabled = True
            Me.TextBox_ManifoldWeight.Enabled = True
            Me.Label_ManifoldWeight.Enabled = True
        End If
        ' Twin sets the cylinder count to 2 before SetConfig runs, the same order as the
        ' single-cylinder handler.
        Cylinders = 2
        Call SetConfig()
    End Sub
#End Region

#Region "RadioButton Material Events"
    ''' <summary>
    ''' Both material buttons call SetMetalDensity before SetMetal.
    ''' </summary>
    Private Sub RadioButton_Aluminium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Aluminium.Click
        Call SetMetalDensity()
        Call SetMetal()
    End Sub

    Private Sub RadioButton_Steel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Steel.Click
        Call SetMetalDensity()
        Call SetMetal()
    End Sub
#End Region

#Region "RadioButton Manifold Events"
    ''' <summary>
    ''' Choosing no manifold disables and empties the weight box, so a later calculation reads zero
    ''' for it.
    ''' </summary>
    Private Sub RadioButton_ManifoldNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ManifoldNo.Click
        Me.Caption_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Enabled = False
        Me.Label_ManifoldWeight.Enabled = False
        Me.TextBox_ManifoldWeight.Text = ""
        Manifold = False
    End Sub

    Private Sub RadioButton_ManifoldYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ManifoldYes.Click
        ' The manifold flag and the weight controls change only when twin cylinders are selected.
        If Me.RadioButton_Twin.Checked = True Then
            Me.Caption_ManifoldWeight.Enabled = True
            Me.TextBox_ManifoldWeight.Enabled = True
            Me.Label_ManifoldWeight.Enabled = True
            Manifold = True
        End If
        ' Focus moves to the manifold weight only after a first successful calculation, so the
        ' user can type a weight at once.
        If CalculateClick = True Then
            Me.TextBox_ManifoldWeight.Focus()
        End If
    End Sub
#End Region

#Region "Menu Events"
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' ShowDialog opens the About box modally on its My.Forms default instance and returns when
        ' it closes.
        My.Forms.AboutBox.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Same action as Button_Exit.
        Me.Close()
    End Sub
#End Region

#Region "Change Result Colour on TextboxChange"
    ''' <summary>
    ''' Each TextChanged handler greys only the results that use that input, until
    ''' Button_Calculate_Click shows new values. Valve weight changes the total weight, the
    ''' valve-and-manifold figure and every buoyancy result.
    ''' </summary>
    Private Sub TextBox_ValveWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_ValveWeight.TextChanged
        Me.Result_WeightTotalAir.ForeColor = Color.DarkGray
        Me.Result_ValveManifoldWeight.ForeColor = Color.DarkGray
        Me.Result_BuoyancyStart.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEnd.ForeColor = Color.DarkGray
        Me.Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEmpty.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' Manifold weight affects the same results as valve weight.
    ''' </summary>
    Private Sub TextBox_ManifoldWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_ManifoldWeight.TextChanged
        Me.Result_WeightTotalAir.ForeColor = Color.DarkGray
        Me.Result_ValveManifoldWeight.ForeColor = Color.DarkGray
        Me.Result_BuoyancyStart.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEnd.ForeColor = Color.DarkGray
        Me.Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEmpty.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' Start pressure affects the total gas, its weight, the full weight, start buoyancy and every
    ''' gas-used result, but not end, safety-stop or empty buoyancy.
    ''' </summary>
    Private Sub TextBox_StartPressure_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_StartPressure.TextChanged
        Me.Result_TotalGas.ForeColor = Color.DarkGray
        Me.Result_WeightGas.ForeColor = Color.DarkGray
        Me.Result_WeightTotalAir.ForeColor = Color.DarkGray
        Me.Result_BuoyancyStart.ForeColor = Color.DarkGray
        Me.Result_AmountOfGasUsed.ForeColor = Color.DarkGray
        Me.Result_WeightOfGasUsed.ForeColor = Color.DarkGray
        Me.Result_ExtraLead.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' End pressure affects only end buoyancy and the gas-used results.
    ''' </summary>
    Private Sub TextBox_EndPressure_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_EndPressure.TextChanged
        Me.Result_BuoyancyEnd.ForeColor = Color.DarkGray
        Me.Result_AmountOfGasUsed.ForeColor = Color.DarkGray
        Me.Result_WeightOfGasUsed.ForeColor = Color.DarkGray
        Me.Result_ExtraLead.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' Capacity affects every result except the valve-and-manifold weight.
    ''' </summary>
    Private Sub TextBox_CylinderCapacity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_CylinderCapacity.TextChanged
        Me.Result_TotalGas.ForeColor = Color.DarkGray
        Me.Result_WeightGas.ForeColor = Color.DarkGray
        Me.Result_WeightTotalAir.ForeColor = Color.DarkGray
        Me.Result_BuoyancyStart.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEnd.ForeColor = Color.DarkGray
        Me.Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEmpty.ForeColor = Color.DarkGray
        Me.Result_AmountOfGasUsed.ForeColor = Color.DarkGray
        Me.Result_WeightOfGasUsed.ForeColor = Color.DarkGray
        Me.Result_ExtraLead.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' Cylinder weight affects the full weight and every buoyancy result, but none of the gas
    ''' figures.
    ''' </summary>
    Private Sub TextBox_CylinderWeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_CylinderWeight.TextChanged
        Me.Result_WeightTotalAir.ForeColor = Color.DarkGray
        Me.Result_BuoyancyStart.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEnd.ForeColor = Color.DarkGray
        Me.Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
        Me.Result_BuoyancyEmpty.ForeColor = Color.DarkGray
    End Sub
#End Region

End Class
