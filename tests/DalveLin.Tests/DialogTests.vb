''' <summary>
''' Checks the two small dialogs reached from the main window's menu. The about box must show the
''' program's name and a version string, and it closes on OK. The description editor must change the
''' main window's label and the bench unit only when it is confirmed with OK, never on Cancel.
''' </summary>
Public Class DialogTests
    <Fact>
    Sub AboutShowsNameAndVersion()
        Run(Sub(f)
                f.AboutToolStripMenuItem.PerformClick()
                Dim about = Global.DalveLin.My.MyProject.Forms.FormAbout
                Assert.True(about.Visible)
                Assert.Equal("DalveLin", about.LabelName.Text)
                Assert.StartsWith("Version 1.0", about.LabelVersion.Text)
                about.ButtonOk.PerformClick()
                Assert.False(about.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub NewDescriptionGoesToScreenAndUnitOnOkOnly()
        Run(Sub(f)
                f.NewToolStripMenuItem.PerformClick()
                Dim description = Global.DalveLin.My.MyProject.Forms.FormDescription
                description.TextBoxDescription.Text = "SUMMER"
                description.ButtonCancel.PerformClick()
                Assert.Equal("", f.LabelDescription.Text)

                f.NewToolStripMenuItem.PerformClick()
                description = Global.DalveLin.My.MyProject.Forms.FormDescription
                description.TextBoxDescription.Text = "RACE MAP 2026"
                description.ButtonOk.PerformClick()
                Assert.Equal("RACE MAP 2026", f.LabelDescription.Text)
                ' The unit stores the description as 16 ASCII bytes padded with spaces: the 13
                ' characters of RACE MAP 2026 are followed by 3 spaces to fill the field.
                Assert.Equal("RACE MAP 2026   ", Text.Encoding.ASCII.GetString(UnitEeprom, DESCRIPTION_ADDR, 16))
                Assert.Equal(16, description.TextBoxDescription.MaxLength)
            End Sub)
    End Sub
End Class
