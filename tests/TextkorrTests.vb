''' <summary>
''' Checks typed Textkorr resource values: locked list view, six set and distinct tray locations,
''' 16-by-16 preview icon.
''' </summary>
Public Class TextkorrTests

    <Fact>
    Public Sub TypedResourcesReadTextkorrResx()
        Assert.True(Textkorr.ListView1_Locked)
        Dim spots = {Textkorr.OpenFileDialog1_TrayLocation, Textkorr.SaveFileDialog1_TrayLocation,
                     Textkorr.PageSetupDialog1_TrayLocation, Textkorr.PrintDialog1_TrayLocation,
                     Textkorr.PrintDocument1_TrayLocation, Textkorr.PrintPreviewDialog1_TrayLocation}
        ' Point.Empty is (0,0), so no location may be left at the origin.
        Assert.DoesNotContain(System.Drawing.Point.Empty, spots)
        Assert.Equal(6, spots.Distinct().Count())
        Assert.Equal(New System.Drawing.Size(16, 16), Textkorr.PrintPreviewDialog1_Icon.Size)
    End Sub
End Class
