''' <summary>
''' The report of Tbl_db that FrmReport shows. Its layout (RptSherkat.rpt) is in the report
''' renderer's own format and is not part of this source.
''' </summary>
Public Class RptSherkat
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
