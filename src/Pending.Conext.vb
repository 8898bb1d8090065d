' PLACEHOLDER (issue 7 helper replaces this file with the ConextData module and forms, then deletes it)
Module ConextData
    Public Structure XwValues
        Public XWNameID As String
        Public Warnings, Faults As Boolean
        Public ACPriority, ChargerEnable, GridSupport As Integer
        Public ACQualDuration, AcVoltLoad, BatteryA, BatteryV, ChargeDcA, FromBatkWhtoday, GenFreq, GenV, GenW, GridInLife, GridInOutW, GridInVA, GridInkWhtoday, GridOutLife, GridOutVA, GridOutkWhtoday, GridVoltIN, InvertStat, LoadAcVA, LoadAcW, LoadOutkWhtoday As Decimal
    End Structure
    Public RegistersValuesConext(1) As XwValues
End Module
Module GetConextData
    Public Function XwWriteNewSingleValue(ByVal register As Integer, ByVal value As Integer) As String
        Return ""
    End Function
End Module
Public Class XwKwhOffsetSettings
    Inherits Form
End Class
Partial Class DeviceControlDialog
    Private Sub GetUpdateXwDisplay()
    End Sub
End Class
Partial Class ProgramMain
    Friend Sub GetConextXwData()
    End Sub
End Class
