''' <summary>
''' The jobs of the Main form itself: start, units, input checks, reset and exit.
''' </summary>
Public Class MainTests

    <Fact>
    Sub StartShowsMetricSaltSingleSteelWithoutManifold()
        Dim form As Main = StartMain()

        Assert.True(form.RadioButton_Metric.Checked And form.RadioButton_Salt.Checked And form.RadioButton_Single.Checked _
                    And form.RadioButton_Steel.Checked And form.RadioButton_ManifoldNo.Checked)
        ' 1.03 is the specific gravity shown for salt water, the default.
        Assert.Equal("1.03", form.Label_SG.Text)
        Assert.Equal({"kg", "litres", "bar"}, {form.Label_CylinderWeight.Text, form.Label_CylinderCapacity.Text, form.Label_StartPressure.Text})
        ' The manifold group is disabled with Single, which is why the tests click Twin before
        ' ManifoldYes.
        Assert.False(form.GroupBox_Manifold.Enabled)
    End Sub

    <Fact>
    Sub ChoosingUnitsSwapsLabelsAndWorkingPressure()
        Dim form As Main = StartMain()
        TypeInto(form.TextBox_CylinderWeight, "14.5")
        ' The value is written straight into the label, so the check below shows that a unit
        ' switch clears any shown result, not only computed ones.
        form.Result_BuoyancyStart.Text = "-3.82"

        UserClick(form.RadioButton_Imperial)
        Assert.Equal({"lbs", "cu. ft.", "psig"}, {form.Label_CylinderWeight.Text, form.Label_CylinderCapacity.Text, form.Label_StartPressure.Text})
        Assert.Equal("3000", form.TextBox_CylinderWorkingPressure.Text)
        Assert.True(form.TextBox_CylinderWorkingPressure.Enabled)
        ' Typed inputs are emptied on a unit switch, so a value entered in kg is never read as
        ' lbs.
        Assert.Equal("", form.TextBox_CylinderWeight.Text)
        Assert.Equal("", form.Result_BuoyancyStart.Text)

        UserClick(form.RadioButton_Metric)
        Assert.Equal("kg", form.Label_CylinderWeight.Text)
        ' Metric needs no working pressure, because metric capacity is already litres of water, so
        ' the box is emptied and disabled.
        Assert.Equal("", form.TextBox_CylinderWorkingPressure.Text)
        Assert.False(form.TextBox_CylinderWorkingPressure.Enabled)
    End Sub

    ''' <summary>
    ''' Each step fills the box of the step before and stops at the next failure in screen order.
    ''' </summary>
    <Fact>
    Sub CalculateStopsAtTheFirstMissingOrOutOfRangeInput()
        Dim form As Main = StartMain()
        ' Columns: the box to fill before the click (Nothing for the first step), its new text,
        ' the expected message caption, and the control expected to hold focus.
        Dim steps As Object(,) = {
            {Nothing, "", "Cylinder weight value not entered", form.TextBox_CylinderWeight},
            {form.TextBox_CylinderWeight, "2", "Cylinder weight value incorrect", form.TextBox_CylinderWeight},
            {form.TextBox_CylinderWeight, "14.5", "Cylinder capacity value not entered", form.TextBox_CylinderCapacity},
            {form.TextBox_CylinderCapacity, "31", "Cylinder capacity value incorrect", form.TextBox_CylinderCapacity},
            {form.TextBox_CylinderCapacity, "12", "Start pressure value not entered", form.TextBox_StartPressure},
            {form.TextBox_StartPressure, "320", "Start pressure value incorrect", form.TextBox_StartPressure},
            {form.TextBox_StartPressure, "200", "End pressure value not entered", form.TextBox_EndPressure},
            {form.TextBox_EndPressure, "200", "End pressure value incorrect", form.TextBox_EndPressure},
            {form.TextBox_EndPressure, "50", "Valve weight not entered", form.TextBox_ValveWeight},
            {form.TextBox_ValveWeight, "1.6", "Valve weight value incorrect", form.TextBox_ValveWeight}}

        For i As Integer = 0 To steps.GetUpperBound(0)
            ' Only the box that failed in the previous step is refilled, so each click reaches the
            ' next check in screen order.
            If steps(i, 0) IsNot Nothing Then CType(steps(i, 0), TextBox).Text = CStr(steps(i, 1))
            Assert.Equal(steps(i, 2), ClickForBox(AddressOf form.Button_Calculate.PerformClick))
            Assert.Same(steps(i, 3), form.ActiveControl)
        Next

        ' A twin set with a manifold needs the manifold's weight.
        form.TextBox_ValveWeight.Text = "0.7"
        ' Twin comes first, since the manifold choice is only open to twin sets.
        UserClick(form.RadioButton_Twin)
        UserClick(form.RadioButton_ManifoldYes)
        Assert.Equal("Manifold weight not entered", ClickForBox(AddressOf form.Button_Calculate.PerformClick))
        ' After this refusal the start buoyancy reads a dash, whereas the Imperial refusal below
        ' leaves it empty.
        Assert.Equal("-", form.Result_BuoyancyStart.Text)

        ' Imperial checks the working pressure, and the end pressure against the start.
        UserClick(form.RadioButton_Imperial)
        ' Imperial emptied the inputs, so weight and capacity are refilled; start pressure is
        ' still empty, yet the working pressure message comes first, so that check precedes it.
        form.TextBox_CylinderWeight.Text = "31.4"
        form.TextBox_CylinderCapacity.Text = "80"
        form.TextBox_CylinderWorkingPressure.Text = "1999"
        Assert.Equal("Cylinder's working pressure value incorrect", ClickForBox(AddressOf form.Button_Calculate.PerformClick))
        form.TextBox_CylinderWorkingPressure.Text = "3000"
        form.TextBox_StartPressure.Text = "3000"
        form.TextBox_EndPressure.Text = "3000"
        ' An end pressure equal to the start is refused here, as it was with 200 and 200 in
        ' metric.
        Assert.Equal("End pressure value incorrect", ClickForBox(AddressOf form.Button_Calculate.PerformClick))
        ' The label is empty because the Imperial switch cleared the results and no calculation
        ' has succeeded since.
        Assert.Equal("", form.Result_BuoyancyStart.Text)
    End Sub

    ''' <summary>
    ''' A decimal point alone, which each weight and capacity box lets through, is out of range.
    ''' </summary>
    <Fact>
    Sub APointAloneIsOutOfRangeInBothUnits()
        Dim form As Main = StartMain()
        UserClick(form.RadioButton_Twin)
        UserClick(form.RadioButton_ManifoldYes)
        Dim boxes As TextBox() = {form.TextBox_CylinderWeight, form.TextBox_CylinderCapacity, form.TextBox_StartPressure,
                                  form.TextBox_EndPressure, form.TextBox_ValveWeight, form.TextBox_ManifoldWeight}

        ' Metric values come first, then Imperial ones, with Imperial clicked once when its set
        ' begins.
        For Each units As String() In {New String() {"14.5", "12", "200", "50", "0.7", "1"}, New String() {"31.4", "80", "3000", "500", "1.5", "2"}}
            If units(0) = "31.4" Then UserClick(form.RadioButton_Imperial)
            ' Only weight, capacity, valve and manifold are tried, because the pressure boxes'
            ' filter refuses a point, as the key-filter test shows.
            For Each i As Integer In {0, 1, 4, 5}
                For j As Integer = 0 To 5
                    ' All six boxes are reset on each pass, since the previous pass left a point
                    ' in one of them.
                    boxes(j).Text = units(j)
                Next
                boxes(i).Clear()
                ' The point is typed, not assigned, so it passes through the box's own key filter.
                TypeInto(boxes(i), ".")
                Assert.EndsWith("value incorrect", ClickForBox(AddressOf form.Button_Calculate.PerformClick))
                Assert.Same(boxes(i), form.ActiveControl)
            Next
        Next
    End Sub

    <Fact>
    Sub KeyPressFiltersRefuseLettersAndExtraPoints()
        Dim form As Main = StartMain()

        ' Letters and a second point are dropped, so 1a.5.2 becomes 1.52.
        TypeInto(form.TextBox_CylinderWeight, "1a.5.2")
        ' The pressure box refuses points as well as letters, turning 2a0.0 into 200.
        TypeInto(form.TextBox_StartPressure, "2a0.0")

        Assert.Equal("1.52", form.TextBox_CylinderWeight.Text)
        Assert.Equal("200", form.TextBox_StartPressure.Text)
    End Sub

    <Fact>
    Sub ResetBringsBackSingleSaltFigures()
        Dim form As Main = StartMain()
        UserClick(form.RadioButton_Twin)
        UserClick(form.RadioButton_ManifoldYes)
        UserClick(form.RadioButton_Fresh)
        EnterInputs(form, "14.5", "12", "232", "60", "0.7", "1.2")
        form.Button_Calculate.PerformClick()

        form.Button_ResetAll.PerformClick()
        Assert.Equal("", form.TextBox_CylinderWeight.Text)
        Assert.Equal("", form.Result_BuoyancyStart.Text)
        Assert.Equal("kg", form.Label_CylinderWeight.Text)
        Assert.Equal("1.03", form.Label_SG.Text)
        ' The 1.03 SG and the disabled manifold group show that salt water and Single are back.
        Assert.False(form.GroupBox_Manifold.Enabled)

        EnterInputs(form, "14.5", "12", "200", "50", "0.7")
        form.Button_Calculate.PerformClick()
        ' -3.82 matches the metric single steel salt test, so reset restored every choice that
        ' figure depends on.
        Assert.Equal("-3.82", form.Result_BuoyancyStart.Text)
    End Sub

    <Fact>
    Sub ExitButtonAndFileExitCloseTheWindow()
        Dim form As Main = StartMain()
        form.Button_Exit.PerformClick()
        Assert.True(form.IsDisposed)

        ' StartMain drops the default instance, so a new form replaces the disposed one.
        form = StartMain()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
