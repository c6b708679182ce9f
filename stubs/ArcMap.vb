' Stands in for ArcMap and its ESRI.ArcGIS.Framework.
Public Interface IComPropertyPage
    Function Activate() As Integer
End Interface

Module ArcMap
    Sub Main()
        Dim page As IComPropertyPage = CreateObject(Command)
        Dim sheet As New Form
        sheet.Controls.Add(Control.FromHandle(page.Activate))
        Application.Run(sheet)
    End Sub
End Module
