' Prints the power valve tab through the menu and checks both the printed page and the screen
' capture behind it. The print document is fetched by reflection, and its controller is swapped
' for a preview controller so nothing reaches a printer. A handler records each page's
' orientation, and the page setup and print dialogs are both answered OK.
Imports System.Drawing.Printing
Imports System.Reflection

Public Class PrintTests
    <Fact>
    Sub PrintCapturesTheTabAndPrintsItInLandscape()
        Run(Sub(f)
                Dim document = CType(GetType(Form1).GetField("_printDocument1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), PrintDocument)
                Dim pages As New List(Of Boolean)
                document.PrintController = New PreviewPrintController()
                AddHandler document.PrintPage, Sub(s, e) pages.Add(e.PageSettings.Landscape)
                ' Printing switches the window to the power valve tab before the capture, and
                ' exactly one page is produced, in landscape.
                Assert.Equal({"Page Setup", "Print"}, Answering(Sub() f.PrintPowerValveToolStripMenuItem.PerformClick(), Ok, Ok))
                Assert.Same(f.PowerValve, f.TabControl.SelectedTab)
                Assert.Equal({True}, pages)

                ' The tab shown only now must be in the capture with its controls, not as one flat colour.
                Dim image = CType(GetType(Form1).GetField("memoryImage", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), Bitmap)
                ' The capture uses form coordinates, so screen points of the tab are shifted by
                ' the form's location; sampling every fourth pixel is enough to find more than one
                ' colour.
                Dim area = f.PowerValve.RectangleToScreen(f.PowerValve.ClientRectangle)
                Dim colours As New HashSet(Of Color)
                For x = area.Left To area.Right - 1 Step 4
                    For y = area.Top To area.Bottom - 1 Step 4
                        colours.Add(image.GetPixel(x - f.Location.X, y - f.Location.Y))
                    Next
                Next
                Assert.True(colours.Count > 1, "the tab's area is one flat colour")
            End Sub)
    End Sub
End Class
