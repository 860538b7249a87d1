' Holds the program's shared state as public module fields, so every module reads and writes the
' same values. The Reset module sets ATU and MetalDensity from the radio-button choices in SetATU
' and SetMetalDensity, and reset_all clears CalculateClick.
Option Strict On


Module Declarations


    Public ATU As Single ' depth of water per atmosphere of pressure
    Public MetalDensity As Single
    Public AirDensity As Single
    Public WaterSG As Single
    Public WaterWeightImperial As Single
    Public Manifold As Boolean
    Public CalculateClick As Boolean

    ''' <summary>
    ''' Single fields start at 0 and Boolean fields at False until assigned, so a read before
    ''' assignment gives zero rather than an error.
    ''' </summary>
    Public Cylinders As Single
    Public WeightEmpty As Single
    Public CylinderCapacity As Single
    Public CapacityEmptyImperial As Single
    Public CylinderWorkPressure As Single
    Public StartPressure As Single
    Public EndPressure As Single
    Public WeightValve As Single
    Public WeightManifold As Single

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


End Module
