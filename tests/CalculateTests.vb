''' <summary>
''' Calculate through the form: results in the order ValveManifoldWeight, GasTotal, WeightGas,
''' WeightFull, BuoyancyStart, BuoyancyEnd, BuoyancySafetyStop, BuoyancyEmpty, AmountOfGasUsed and
''' WeightOfGasUsed.
''' </summary>
Public Class CalculateTests

    <Fact>
    Sub MetricSingleSteelInSaltWater()
        Dim form As Main = StartMain()
        ' Metric single steel: gas is 12 × 200 = 2400 litres, gas used is 12 × (200 − 50) = 1800,
        ' and full weight is 14.5 + 0.7 + 2.88 = 18.08.
        EnterInputs(form, "14.5", "12", "200", "50", "0.7")
        form.Button_Calculate.PerformClick()

        ' End and safety-stop buoyancy match because the 50 bar end pressure equals the fixed 50
        ' bar safety stop.
        Assert.Equal({"0.7", "2400", "2.88", "18.08", "-3.82", "-1.66", "-1.66", "-0.95", "1800", "2.16"}, Results(form))
        ' The extra lead is expected to equal the weight of gas used.
        Assert.Equal("2.16", form.Result_ExtraLead.Text)
    End Sub

    <Fact>
    Sub ImperialSingleAluminiumInSaltWater()
        Dim form As Main = StartMain()
        UserClick(form.RadioButton_Imperial)
        UserClick(form.RadioButton_Aluminium)
        ' Working pressure keeps the 3000 that the Imperial click fills in, so gas is 80 × 3000 /
        ' 3000 = 80 cu. ft., and the 500 psig end leaves 13.33, so 66.67 is used.
        EnterInputs(form, "31.4", "80", "3000", "500", "1.5")
        form.Button_Calculate.PerformClick()

        Assert.Equal({"1.5", "80", "5.99", "38.89", "-1.7", "3.29", "3.29", "4.26", "66.67", "4.99"}, Results(form))
    End Sub

    <Fact>
    Sub TwinManifoldFreshWaterAndAluminiumChangeTheFigures()
        Dim form As Main = StartMain()
        UserClick(form.RadioButton_Fresh)
        UserClick(form.RadioButton_Twin)
        UserClick(form.RadioButton_ManifoldYes)
        ' Twin doubles the cylinder figures: valves 0.7 × 2 plus the 1.2 manifold give 2.6, and
        ' gas is 24 × 232 = 5568 litres.
        EnterInputs(form, "14.5", "12", "232", "60", "0.7", "1.2")
        form.Button_Calculate.PerformClick()
        Assert.Equal({"2.6", "5568", "6.68", "38.28", "-10.59", "-5.63", "-5.35", "-3.93", "4128", "4.95"}, Results(form))

        UserClick(form.RadioButton_Single)
        UserClick(form.RadioButton_Aluminium)
        form.TextBox_StartPressure.Text = "200"
        form.TextBox_EndPressure.Text = "50"
        form.Button_Calculate.PerformClick()
        ' The gas figures equal the steel test's, and 0.7 shows the manifold no longer counts;
        ' only buoyancy differs, since water SG and metal density feed just the displaced water.
        Assert.Equal({"0.7", "2400", "2.88", "18.08", "-0.71", "1.45", "1.45", "2.16", "1800", "2.16"}, Results(form))
    End Sub

    <Fact>
    Sub ChangingStartPressureGreysOnlyTheResultsItFeeds()
        Dim form As Main = StartMain()
        EnterInputs(form, "14.5", "12", "200", "50", "0.7")
        form.Button_Calculate.PerformClick()

        form.TextBox_StartPressure.Text = ""
        TypeInto(form.TextBox_StartPressure, "232")
        Dim fed As Label() = {form.Result_TotalGas, form.Result_WeightGas, form.Result_WeightTotalAir, form.Result_BuoyancyStart,
                              form.Result_AmountOfGasUsed, form.Result_WeightOfGasUsed, form.Result_ExtraLead}
        For Each result As Label In fed
            Assert.Equal(Color.DarkGray, result.ForeColor)
        Next
        ' End, safety-stop and empty buoyancy stay black because none of them is computed from the
        ' start pressure.
        For Each result As Label In {form.Result_BuoyancyEnd, form.Result_BuoyancySafetyStop, form.Result_BuoyancyEmpty}
            Assert.Equal(SystemColors.ControlText, result.ForeColor)
        Next

        form.Button_Calculate.PerformClick()
        For Each result As Label In fed
            Assert.Equal(SystemColors.ControlText, result.ForeColor)
        Next
    End Sub

    Private Function Results(ByVal form As Main) As String()
        Return {form.Result_ValveManifoldWeight.Text, form.Result_TotalGas.Text, form.Result_WeightGas.Text, form.Result_WeightTotalAir.Text,
                form.Result_BuoyancyStart.Text, form.Result_BuoyancyEnd.Text, form.Result_BuoyancySafetyStop.Text,
                form.Result_BuoyancyEmpty.Text, form.Result_AmountOfGasUsed.Text, form.Result_WeightOfGasUsed.Text}
    End Function

End Class
