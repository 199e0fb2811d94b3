''' <summary>
''' Holds the program-wide state: unit-system flags, unit label strings, numeric inputs and the
''' result strings the results form displays. SetUnits fills the unit labels from the flags, so a
''' flag must be set before calling it.
''' </summary>
Module Units
    'Flags for different systems of units
    Public SIUnits, USUnits As Boolean
    Public DensityUnit, FlowUnit, PumpHeadUnit, VolumeFlowUnit, MassFlowUnit, PressureDropUnit, GravityUnit As String
    Public Mydensity, MyPumpHead, MyGravity, MyFlow, MyPumpeff, MyMotoreff, myPressureDrop, myg As Double
    ''' <summary>
    ''' Each group of four fills one results column, one string per line.
    ''' </summary>
    Public P1, P2, P3, P4 As String
    Public S1, S2, S3, S4 As String
    Public M1, M2, M3, M4 As String
    Public Function SetUnits() As Object
        ' US is checked second, so it wins if both flags are true. If neither flag is set, the
        ' labels keep their previous values.
        If (SIUnits) Then
            DensityUnit = "kg/m3"
            PumpHeadUnit = "m"
            GravityUnit = "m/s2"
            VolumeFlowUnit = "m3/h"
            MassFlowUnit = "kg/h"
            PressureDropUnit = "kPa"
        End If
        If (USUnits) Then
            DensityUnit = "lb/ft3"
            PumpHeadUnit = "ft"
            GravityUnit = "ft/s2"
            VolumeFlowUnit = "ft3/h"
            MassFlowUnit = "lb/h"
            PressureDropUnit = "psi"

        End If
    End Function
End Module
