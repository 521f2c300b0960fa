Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The supplier report that CachedEtat_Fournisseur.CreateReport hands out, one fresh instance per
''' call; it shows the data given to SetDataSource.
''' </summary>
Public Class Etat_Fournisseur
    Inherits ReportClass
End Class
