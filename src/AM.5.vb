Imports System.Math
Imports LogicNP.CryptoLicensing
Imports System.Management
Imports NetOffice.ExcelApi.Enums
Imports Microsoft.VisualBasic.PowerPacks.Printing
Imports Gurock.SmartInspect
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

End Class
