' Builds a chart palette of three paired colors, ordered high, medium and low, and makes it the
' palette a report chart draws with.
Imports System.Drawing
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI

Public Class ReportsLookAndFeel
    Public Shared PaletteEntryHigh As New PaletteEntry(Color.FromArgb(200, 76, 27), Color.FromArgb(234, 118, 72))
    Public Shared PaletteEntryMedium As New PaletteEntry(Color.FromArgb(200, 173, 58), Color.FromArgb(246, 213, 76))
    Public Shared PaletteEntryLow As New PaletteEntry(Color.FromArgb(102, 168, 9), Color.FromArgb(146, 201, 67))
    Public Shared Sub InitChart(ByRef Chart As XRChart)
        Try
            ' The order of the Add calls fixes the entry order: high first, then medium, then low.
            Dim palette As New Palette("RiskValue")
            palette.Add(PaletteEntryHigh)
            palette.Add(PaletteEntryMedium)
            palette.Add(PaletteEntryLow)

            ' The palette is registered before PaletteName is set, so the chart can find it by
            ' that name.
            Chart.PaletteRepository.RegisterPalette(palette)
            Chart.PaletteName = palette.Name

        Catch ex As Exception
        End Try


    End Sub

End Class
