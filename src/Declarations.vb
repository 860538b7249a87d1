Option Strict On


Module Declarations


    Public ATU As Single ' rate of change of pressure with depth
    ''' <summary>
    ''' Module-wide state shared by every calculation. Units follow the metric or imperial choice,
    ''' so MetalDensity is 7.85 for steel in metric but 490 in imperial.
    ''' </summary>
    Public MetalDensity As Single
    Public AirDensity As Single
    Public WaterSG As Single
    Public WaterWeightImperial As Single
    Public Manifold As Boolean
    Public CalculateClick As Boolean

    Public Cylinders As Single
    Public WeightEmpty As Single
    Public CylinderCapacity As Single
    Public CapacityEmptyImperial As Single
    Public CylinderWorkPressure As Single
    Public StartPressure As Single
    Public EndPressure As Single
    Public WeightValve As Single
    Public WeightManifold As Single

    ''' <summary>
    ''' The values below are derived, so they hold whatever the last calculation stored.
    ''' </summary>
    Public WeightEmptyTotal As Single
    Public CapacityEmptyMetricTotal As Single
    Public CapacityFullImperialTotal As Single
    Public CapacityEmptyImperialTotal As Single
    Public WeightValveTotal As Single
    Public WeightWaterDisplaced As Single
    Public VolumeDisplaced As Single
    Public ValveManifoldWeight As Single
    Public GasTotal As Single
    Public WeightGas As Single
    Public WeightFull As Single
    Public BuoyancyStart As Single
    Public BuoyancyEnd As Single
    Public BuoyancySafetyStop As Single
    Public BuoyancyEmpty As Single
    Public AmountOfGasUsed As Single
    Public WeightOfGasUsed As Single

    Public temp1 As Single


End Module
