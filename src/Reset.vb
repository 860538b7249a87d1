' Drives the Main form's display and the shared constants behind it. It restores or greys the
' result labels' colours, resets the radio buttons, clears input and result text, and swaps the
' unit captions between metric and imperial. It also derives ATU and MetalDensity from the unit,
' water and metal radio buttons. Nothing here reacts when a button changes, so callers must call
' SetATU and SetMetalDensity again after any change to the selections.
Option Strict On

Module Reset

    ''' <summary>
    ''' Returns all eleven result labels to the system text colour, undoing any greying by SetWater,
    ''' SetMetal or SetConfig.
    ''' </summary>
    Sub ResetColours()

        With Main
            .Result_ValveManifoldWeight.ForeColor = SystemColors.ControlText
            .Result_TotalGas.ForeColor = SystemColors.ControlText
            .Result_WeightGas.ForeColor = SystemColors.ControlText
            .Result_WeightTotalAir.ForeColor = SystemColors.ControlText
            .Result_BuoyancyStart.ForeColor = SystemColors.ControlText
            .Result_BuoyancyEnd.ForeColor = SystemColors.ControlText
            .Result_BuoyancySafetyStop.ForeColor = SystemColors.ControlText
            .Result_BuoyancyEmpty.ForeColor = SystemColors.ControlText
            .Result_AmountOfGasUsed.ForeColor = SystemColors.ControlText
            .Result_WeightOfGasUsed.ForeColor = SystemColors.ControlText
            .Result_ExtraLead.ForeColor = SystemColors.ControlText

        End With

    End Sub

    ''' <summary>
    ''' Greys only the four buoyancy results; the other labels keep whatever colour they had, so
    ''' ResetColours must run first for a clean state.
    ''' </summary>
    Sub SetWater()

        With Main
            .Result_BuoyancyStart.ForeColor = Color.DarkGray
            .Result_BuoyancyEnd.ForeColor = Color.DarkGray
            .Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
            .Result_BuoyancyEmpty.ForeColor = Color.DarkGray

        End With

    End Sub

    ''' <summary>
    ''' Greys the same four buoyancy results as SetWater plus the total weight result.
    ''' </summary>
    Sub SetMetal()

        With Main
            .Result_WeightTotalAir.ForeColor = Color.DarkGray
            .Result_BuoyancyStart.ForeColor = Color.DarkGray
            .Result_BuoyancyEnd.ForeColor = Color.DarkGray
            .Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
            .Result_BuoyancyEmpty.ForeColor = Color.DarkGray

        End With

    End Sub

    ''' <summary>
    ''' Greys exactly the eleven labels that ResetColours restores, so the two routines are
    ''' opposites.
    ''' </summary>
    Sub SetConfig()

        With Main
            .Result_ValveManifoldWeight.ForeColor = Color.DarkGray
            .Result_TotalGas.ForeColor = Color.DarkGray
            .Result_WeightGas.ForeColor = Color.DarkGray
            .Result_WeightTotalAir.ForeColor = Color.DarkGray
            .Result_BuoyancyStart.ForeColor = Color.DarkGray
            .Result_BuoyancyEnd.ForeColor = Color.DarkGray
            .Result_BuoyancySafetyStop.ForeColor = Color.DarkGray
            .Result_BuoyancyEmpty.ForeColor = Color.DarkGray
            .Result_AmountOfGasUsed.ForeColor = Color.DarkGray
            .Result_WeightOfGasUsed.ForeColor = Color.DarkGray
            .Result_ExtraLead.ForeColor = Color.DarkGray
        End With

    End Sub

    ''' <summary>
    ''' Defaults are metric, salt, single, steel and no manifold; with these choices SetATU yields
    ''' 10.0 and SetMetalDensity yields 7.85.
    ''' </summary>
    Sub reset_RadioButtons()

        With Main
            .RadioButton_Metric.Checked = True
            .RadioButton_Salt.Checked = True
            .RadioButton_Single.Checked = True
            .RadioButton_Steel.Checked = True
            .RadioButton_ManifoldNo.Checked = True
        End With

    End Sub

    ''' <summary>
    ''' Blanks the seven input boxes and eleven result labels but leaves radio buttons, unit
    ''' captions and colours untouched, then clears CalculateClick.
    ''' </summary>
    Sub reset_all()

        With Main
            .TextBox_CylinderWeight.Text = ""
            .TextBox_CylinderCapacity.Text = ""
            .TextBox_CylinderWorkingPressure.Text = ""
            .TextBox_StartPressure.Text = ""
            .TextBox_EndPressure.Text = ""
            .TextBox_ValveWeight.Text = ""
            .TextBox_ManifoldWeight.Text = ""

            .Result_ValveManifoldWeight.Text = ""
            .Result_TotalGas.Text = ""
            .Result_WeightGas.Text = ""
            .Result_WeightTotalAir.Text = ""
            .Result_BuoyancyStart.Text = ""
            .Result_BuoyancyEnd.Text = ""
            .Result_BuoyancySafetyStop.Text = ""
            .Result_BuoyancyEmpty.Text = ""
            .Result_AmountOfGasUsed.Text = ""
            .Result_WeightOfGasUsed.Text = ""
            .Result_ExtraLead.Text = ""

        End With

        CalculateClick = False

    End Sub

    Sub set_labels_metric()

        With Main
            .Label_CylinderWeight.Text = "kg"
            .Label_CylinderCapacity.Text = "litres"
            ' Blank in metric, whereas set_labels_imperial shows psig here.
            .Label_CylinderWorkingPressure.Text = ""
            .Label_StartPressure.Text = "bar"
            .Label_EndPressure.Text = "bar"
            .Label_ValveWeight.Text = "kg"
            .Label_ManifoldWeight.Text = "kg"

            .Label_Result_ValveManifoldWeight.Text = "kg"
            .Label_TotalGas.Text = "litres"
            .Label_WeightGas.Text = "kg"
            .Label_WeightTotalAir.Text = "kg"
            .Label_BuoyancyStart.Text = "kg"
            .Label_BuoyancyEnd.Text = "kg"
            ' The caption changes with the units too: 50 bar here against 500 psig in
            ' set_labels_imperial.
            .Caption_SafetyStop.Text = "Buoyancy at 50 bar"
            .Label_SafetyStop.Text = "kg"
            .Label_Empty.Text = "kg"
            .Label_AmountOfGasUsed.Text = "litres"
            .Label_WeightOfGasUsed.Text = "kg"
            .Label_ExtraLead.Text = "kg"
        End With

    End Sub

    ''' <summary>
    ''' Sets the same controls as set_labels_metric, so any new unit caption must be added to both
    ''' routines.
    ''' </summary>
    Sub set_labels_imperial()

        With Main
            .Label_CylinderWeight.Text = "lbs"
            .Label_CylinderCapacity.Text = "cu. ft."
            .Label_CylinderWorkingPressure.Text = "psig"
            .Label_StartPressure.Text = "psig"
            .Label_EndPressure.Text = "psig"
            .Label_ValveWeight.Text = "lbs"
            .Label_ManifoldWeight.Text = "lbs"

            .Label_Result_ValveManifoldWeight.Text = "lbs"
            .Label_TotalGas.Text = "cu. ft."
            .Label_WeightGas.Text = "lbs"
            .Label_WeightTotalAir.Text = "lbs"
            .Label_BuoyancyStart.Text = "lbs"
            .Label_BuoyancyEnd.Text = "lbs"
            .Caption_SafetyStop.Text = "Buoyancy at 500 psig"
            .Label_SafetyStop.Text = "lbs"
            .Label_Empty.Text = "lbs"
            .Label_AmountOfGasUsed.Text = "cu. ft."
            .Label_WeightOfGasUsed.Text = "lbs"
            .Label_ExtraLead.Text = "lbs"

        End With

    End Sub

    ''' <summary>
    ''' Each flag pairs one unit system with one water type, and the If chain takes the first that
    ''' is true. If none is true, ATU and Label_SG keep their previous values. For example, imperial
    ''' with fresh gives ATU 34.0 and SG "1.0".
    ''' </summary>
    Sub SetATU()
        Dim metricSalt, imperialSalt, imperialFresh, metricFresh As Boolean

        metricSalt = Main.RadioButton_Metric.Checked And Main.RadioButton_Salt.Checked
        imperialSalt = Main.RadioButton_Imperial.Checked And Main.RadioButton_Salt.Checked
        metricFresh = Main.RadioButton_Metric.Checked And Main.RadioButton_Fresh.Checked
        imperialFresh = Main.RadioButton_Imperial.Checked And Main.RadioButton_Fresh.Checked

        ' Within each system the salt value is smaller than the fresh one (10.0 against 10.3, 33.0
        ' against 34.0), because denser water reaches one atmosphere of pressure at a shallower
        ' depth.
        If metricSalt = True Then
            ATU = 10.0
            Main.Label_SG.Text = "1.03"
        ElseIf imperialSalt = True Then
            ATU = 33.0
            Main.Label_SG.Text = "1.03"
        ElseIf metricFresh = True Then
            ATU = 10.3
            Main.Label_SG.Text = "1.0"
        ElseIf imperialFresh = True Then
            ATU = 34.0
            Main.Label_SG.Text = "1.0"
        End If
    End Sub

    ''' <summary>
    ''' Chooses the metal density for the selected unit system and metal. If no pairing matches,
    ''' MetalDensity keeps its previous value, which is 0 before the first assignment.
    ''' </summary>
    Sub SetMetalDensity()
        Dim metricSteel, imperialSteel, imperialAluminium, metricAluminium As Boolean

        metricSteel = Main.RadioButton_Metric.Checked And Main.RadioButton_Steel.Checked
        imperialSteel = Main.RadioButton_Imperial.Checked And Main.RadioButton_Steel.Checked
        metricAluminium = Main.RadioButton_Metric.Checked And Main.RadioButton_Aluminium.Checked
        imperialAluminium = Main.RadioButton_Imperial.Checked And Main.RadioButton_Aluminium.Checked

        ' Metric figures are in kg per litre and imperial in lb per cubic foot, so each imperial
        ' value is about 62.4 times the metric one: 7.85 × 62.4 ≈ 490 and 2.7 × 62.4 ≈ 168.5.
        If metricSteel = True Then
            MetalDensity = 7.85

        ElseIf metricAluminium = True Then
            MetalDensity = 2.7

        ElseIf imperialSteel = True Then
            MetalDensity = 490.0

        ElseIf imperialAluminium = True Then
            MetalDensity = 168.5

        End If
    End Sub

End Module
