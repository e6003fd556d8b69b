' Round-trips the calibration through an .xlsx workbook, which the tests read back with the
' OfficeOpenXml package. Export and Import click their menu items inside Answering, which fills
' the file dialog with the path and returns the title or message of every modal window that
' opened, so any extra message box shows up as an extra entry. The tests pin where export puts
' values on each sheet, check that import restores each changed setting, and check that a file
' which is not a workbook is reported while the window stays usable.
Imports OfficeOpenXml

Public Class ExcelTests
    Private Shared Function Export(f As Form1, path As String) As List(Of String)
        Return Answering(Sub() f.ExportExcelFileToolStripMenuItem.PerformClick(), File(path))
    End Function

    Private Shared Function Import(f As Form1, path As String) As List(Of String)
        Return Answering(Sub() f.ImportExcelFileToolStripMenuItem.PerformClick(), File(path))
    End Function

    <Fact>
    Sub ExportWritesTheMapsAndMiscAtTheirCells()
        Run(Sub(f)
                CalibrationFileTests.Fill(f, 1)
                Dim path = TempFile(".xlsx")
                ' Only the save dialog opens, so the export finished without showing any message
                ' box.
                Assert.Equal({"Save .xlsx File"}, Export(f, path))
                Using book As New ExcelPackage(New IO.FileInfo(path))
                    Dim map1 = book.Workbook.Worksheets("Ign. Map #1")
                    ' Each map sheet lays its values out at fixed cells, which these asserts pin;
                    ' any change to the export layout has to move these addresses with it.
                    Assert.Equal(1000.0, map1.Cells("C4").GetValue(Of Double)())
                    Assert.Equal(10.0, map1.Cells("C12").GetValue(Of Double)())
                    Assert.Equal(21.1, map1.Cells("C10").GetValue(Of Double)())
                    Assert.Equal(0.0, map1.Cells("B12").GetValue(Of Double)())
                    Assert.Equal(21.0, map1.Cells("B11").GetValue(Of Double)())
                    Assert.Equal(100.0, map1.Cells("B8").GetValue(Of Double)())
                    Assert.Equal(20.0, map1.Cells("D14").GetValue(Of Double)())
                    ' Each map sheet carries exactly one drawing next to its cells.
                    Assert.Equal(1, map1.Drawings.Count)
                    Dim map2 = book.Workbook.Worksheets("Ign. Map #2")
                    Assert.Equal(12801.0, map2.Cells("V4").GetValue(Of Double)())
                    Assert.Equal(31.0, map2.Cells("V8").GetValue(Of Double)())
                    Assert.Equal(1, map2.Drawings.Count)
                    Dim misc = book.Workbook.Worksheets("Misc")
                    Assert.Equal(4.4, misc.Cells("B5").GetValue(Of Double)())
                    Assert.Equal(-1.4, misc.Cells("B6").GetValue(Of Double)())
                    Assert.True(misc.Cells("H5").GetValue(Of Boolean)())
                    Assert.Equal(401.0, misc.Cells("B22").GetValue(Of Double)())
                    Assert.Equal("MAP 1", misc.Cells("K1").GetValue(Of String)())
                End Using
            End Sub)
    End Sub

    <Fact>
    Sub ImportBringsEveryExportedValueBack()
        Run(Sub(f)
                Dim path = TempFile(".xlsx")
                ' Each setting gets a value different from its later overwrite, so the asserts
                ' after import can only pass if import read that value from the file.
                f.Ign2Tps.Tps(4).Value = 70
                f.Ign1Rpm.Rpm(23).Value = 17000
                f.NrIgnPointsMap2.Value = 15
                f.StaticAngle.Value = 3.4D
                f.Advance.Value = -1.5D
                f.LabelDescription.Text = "WORKBOOK"
                Assert.Equal({"Save .xlsx File"}, Export(f, path))
                f.Ign2Tps.Tps(4).Value = 80
                f.Ign1Rpm.Rpm(23).Value = 600
                f.NrIgnPointsMap2.Value = 20
                f.StaticAngle.Value = 7
                f.Advance.Value = 1
                f.LabelDescription.Text = ""
                ' Import opens only the file dialog; the lack of a second entry means no error
                ' message appeared.
                Assert.Equal({"Open"}, Import(f, path))
                Assert.Equal(70D, f.Ign2Tps.Tps(4).Value)
                Assert.Equal(17000D, f.Ign1Rpm.Rpm(23).Value)
                Assert.Equal(15D, f.NrIgnPointsMap2.Value)
                Assert.Equal(3.4D, f.StaticAngle.Value)
                Assert.Equal(-1.5D, f.Advance.Value)
                Assert.Equal("WORKBOOK", f.LabelDescription.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ImportOfAnythingElseFailsAndTheProgramGoesOn()
        Run(Sub(f)
                Dim path = TempFile(".xlsx")
                ' The file has the right extension but plain text content, so reading it as a
                ' workbook fails.
                IO.File.WriteAllText(path, "not a workbook")
                Dim seen = Import(f, path)
                ' Two windows open: the file dialog, then the error message, which Answering
                ' cancels because it has no answer left for it.
                Assert.Equal(2, seen.Count)
                Assert.StartsWith("Import failed. Original error: ", seen(1))
                ' The failure is reported and the main window and its menu stay usable afterwards.
                Assert.True(f.Visible)
                Assert.True(f.MenuStrip1.Enabled)
            End Sub)
    End Sub
End Class
