' The program's label report classes. Their .rpt layouts are art and are not part of the source.
Public Class Label_TAVIT_410_stamp : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_TAVIT_10 : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_TAVIT_10_1 : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_TAVIT_410 : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_TAVIT_70_38 : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_TAVIT_70_38_3_in_1 : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_TAVIT_10_stamp : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
Public Class Label_1000_1000I : Inherits CrystalDecisions.CrystalReports.Engine.ReportClass : End Class
