''' <summary>
''' Base of every report: Detail and margin bands, the logo, rules and page info on the margins, and
''' the style sheet whose styles the reports name by StyleName. Layout comes from InitializeComponent.
''' </summary>
Public Class BaseReport

End Class
