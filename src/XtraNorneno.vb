' Declares a public class with no base type or members in this declaration.
Imports Fennoren
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI


Public Class XtraNorneno

End Class
