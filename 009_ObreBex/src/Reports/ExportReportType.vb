' Lists the output formats a report export can ask for.
Namespace Reports
Public Enum ExportReportType As Short
    CrystalReport
    Excel
    HTML32
    HTML40
    NoFormat
    PDF
    RichText
    MSWord
End Enum
End Namespace
