''' <summary>The work-order database's settings table, keyed on SettingsID.</summary>
Partial Public Class MCWorkDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "MCWorkDataSet"
        Dim settings As New DataTable("WOSettings")
        ' Uses EvvaRixDataSet's column parser, so the same letter codes apply, columns without a
        ' code are strings and SettingsID becomes the key.
        EvvaRixDataSet.DefineColumns(settings, "SettingsID:g NextWO:i DaysAdvance:i PMOpts WOOpts MiscOpts DefStart DefEnd " &
            "PMComments PMUseComments:b UseDefined:b InServiceOnly:b SkipWeekends:b UseAudits:b PM1 PM2 PM3 PM4 " &
            "Contract1 Contract2 WO1 WO2 WO3 WO4 WO5 WO6 PMControlNo WOControlNo User1 User2")
        Tables.Add(settings)
    End Sub
End Class
