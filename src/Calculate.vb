Option Strict On

''' <summary>
''' Works out the results from the inputs that Button_Calculate_Click stored in Declarations, and
''' stores every derived value there for the form to show.
''' </summary>
Module Calculate

    ''' <summary>
    ''' Capacity is litres of water per cylinder, so the gas at P bar is capacity x P litres.
    ''' </summary>
    Sub CalculateMetric()

        WeightEmptyTotal = WeightEmpty * Cylinders
        WeightValveTotal = WeightValve * Cylinders
        ValveManifoldWeight = WeightValveTotal + WeightManifold
        CapacityEmptyMetricTotal = CylinderCapacity * Cylinders

        ' The water displaced is the metal plus the space inside the cylinders.
        VolumeDisplaced = WeightEmptyTotal / MetalDensity + CapacityEmptyMetricTotal
        WeightWaterDisplaced = VolumeDisplaced * WaterSG

        ' Safety stop at 50 bar, empty at 1 bar.
        Call SetResults(CapacityEmptyMetricTotal * StartPressure, CapacityEmptyMetricTotal * EndPressure, _
                        CapacityEmptyMetricTotal * 50, CapacityEmptyMetricTotal)

    End Sub

    ''' <summary>
    ''' Capacity is cubic feet of gas per cylinder at the working pressure, so the gas at P psig is
    ''' capacity x P / working pressure cubic feet.
    ''' </summary>
    Sub CalculateImperial()

        WeightEmptyTotal = WeightEmpty * Cylinders
        WeightValveTotal = WeightValve * Cylinders
        ValveManifoldWeight = WeightValveTotal + WeightManifold
        CapacityFullImperialTotal = CylinderCapacity * Cylinders
        ' The cylinder's own volume is the gas it holds at 1 atm (14.7 psi).
        CapacityEmptyImperial = CylinderCapacity * 14.7F / CylinderWorkPressure
        CapacityEmptyImperialTotal = CapacityEmptyImperial * Cylinders

        VolumeDisplaced = WeightEmptyTotal / MetalDensity + CapacityEmptyImperialTotal
        WeightWaterDisplaced = VolumeDisplaced * WaterWeightImperial * WaterSG

        ' Safety stop at 500 psig, empty at 14.7 psig.
        Call SetResults(CapacityFullImperialTotal * StartPressure / CylinderWorkPressure, _
                        CapacityFullImperialTotal * EndPressure / CylinderWorkPressure, _
                        CapacityFullImperialTotal * 500 / CylinderWorkPressure, CapacityEmptyImperialTotal)

    End Sub

    ''' <summary>
    ''' Stores the gas and buoyancy results from the gas volumes at the start, end, safety stop and
    ''' empty pressures. Positive buoyancy floats, negative sinks.
    ''' </summary>
    Private Sub SetResults(ByVal gasStart As Single, ByVal gasEnd As Single, ByVal gasSafetyStop As Single, ByVal gasEmpty As Single)

        GasTotal = gasStart
        WeightGas = gasStart * AirDensity
        WeightFull = WeightEmptyTotal + ValveManifoldWeight + WeightGas

        BuoyancyStart = Buoyancy(gasStart)
        BuoyancyEnd = Buoyancy(gasEnd)
        BuoyancySafetyStop = Buoyancy(gasSafetyStop)
        BuoyancyEmpty = Buoyancy(gasEmpty)

        AmountOfGasUsed = gasStart - gasEnd
        WeightOfGasUsed = AmountOfGasUsed * AirDensity

        ' Two decimals, so each result fits its 50-pixel label.
        ValveManifoldWeight = Round2(ValveManifoldWeight)
        GasTotal = Round2(GasTotal)
        WeightGas = Round2(WeightGas)
        WeightFull = Round2(WeightFull)
        BuoyancyStart = Round2(BuoyancyStart)
        BuoyancyEnd = Round2(BuoyancyEnd)
        BuoyancySafetyStop = Round2(BuoyancySafetyStop)
        BuoyancyEmpty = Round2(BuoyancyEmpty)
        AmountOfGasUsed = Round2(AmountOfGasUsed)
        WeightOfGasUsed = Round2(WeightOfGasUsed)

    End Sub

    Private Function Buoyancy(ByVal gas As Single) As Single
        Return WeightWaterDisplaced - (WeightEmptyTotal + ValveManifoldWeight + gas * AirDensity)
    End Function

    Private Function Round2(ByVal value As Single) As Single
        Return CSng(Math.Round(value, 2))
    End Function

End Module
