' Stand-in for the report renderer Microsoft.Reporting.WinForms (not available here): only the members the program calls.

''' <summary>Where a report is processed. The stand-in always works locally.</summary>
Public Enum ProcessingMode
    Local = 0
    Remote = 1
End Enum
