Imports Microsoft.VisualStudio.TestTools.UnitTesting

<TestClass>
Public Class PageTest
    <TestMethod>
    Public Sub ActivateGivesThePageWindow()
        ' Created by its ProgID through CreateObject, as the stub host does.
        Dim page As ESRI.ArcGIS.Framework.IComPropertyPage = CreateObject("EvnoLor.SeriesIndexPropertyPage")
        ' Passes only if the handle from Activate maps back to the page object itself.
        Assert.IsTrue(Control.FromHandle(page.Activate) Is page)
    End Sub
End Class
