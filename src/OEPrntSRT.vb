' Placeholder for the typed report; its designed layout is not in these sources.
Public Class OEPrntSRT
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
