Imports System.Runtime.InteropServices
Imports ESRI.ArcGIS.Framework

<ComClass("5845713D-C629-4FCA-A45C-78FED89BB1D4", "B0696CB5-D2B7-415D-9F61-572125DAD523", "D7A71B79-A02D-4C0C-A182-C86B07094EBA"), _
 ProgId("EvnoLor.SeriesIndexPropertyPage")> _
Partial Public Class SeriesIndexPropertyPage
    Inherits UserControl
    Implements ESRI.ArcGIS.Framework.IComPropertyPage

    Public Function Activate() As Integer Implements IComPropertyPage.Activate
        ' Reading Handle creates the control's native window if it does not exist yet, and ToInt32
        ' throws OverflowException if the handle value falls outside the Int32 range.
        Return Handle.ToInt32
    End Function

End Class
