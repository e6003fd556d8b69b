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
                Assert.Equal({"Page Setup", "Print"}, Answering(Sub() f.PrintPowerValveToolStripMenuItem.PerformClick(), Ok, Ok))
                Assert.Same(f.PowerValve, f.TabControl.SelectedTab)
                Assert.Equal({True}, pages)
            End Sub)
    End Sub
End Class
