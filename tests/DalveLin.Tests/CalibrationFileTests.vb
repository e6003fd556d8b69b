''' <summary>
''' Exercises Form1's .zee calibration file handling end to end: the form's fields are filled, saved
''' through the Save menu item, changed and opened again, and the first values must come back. Each
''' test runs inside Run with a form, and Answering invokes the given click while handing the file
''' dialog the given path. The returned list holds the dialog title and any message text in the
''' order they appeared. Fill and AssertFilled are keyed by k, so two fills with different k can be
''' told apart. The last test checks the hex text conversions the file image is built from.
''' </summary>
Public Class CalibrationFileTests
    Private Shared Function Save(f As Form1, path As String) As List(Of String)
        Return Answering(Sub() f.SaveToolStripMenuItem1.PerformClick(), File(path))
    End Function

    ''' <summary>
    ''' No file is handed over, so when a check fails before the dialog opens, the list holds only
    ''' the message.
    ''' </summary>
    Private Shared Function Refused(f As Form1) As List(Of String)
        Return Answering(Sub() f.SaveToolStripMenuItem1.PerformClick())
    End Function

    Private Shared Function Open(f As Form1, path As String) As List(Of String)
        Return Answering(Sub() f.OpenToolStripMenuItem.PerformClick(), File(path))
    End Function

    ''' <summary>
    ''' Puts values other than the defaults into every part of the screen, shifted by k.
    ''' </summary>
    Friend Shared Sub Fill(f As Form1, k As Integer)
        f.LabelDescription.Text = "MAP " & k
        For i = 1 To 20
            ' For k = 1 the angles run from 21.1 to 23.0 in tenths, so each of the 20 cells holds
            ' a distinct value.
            f.Ign1AngleTps3.Angle(i).Value = 20 + k + i / 10D
            f.Ign2AngleTps5.Angle(i).Value = 30 + k
            ' Rises by 600 per point, from 1401 to 12801 for k = 1, because Save refuses RPM
            ' points that do not rise.
            f.Ign2Rpm.Rpm(i).Value = 800 + k + i * 600
        Next
        f.Ign1Tps.Tps(2).Value = 20 + k
        For i = 1 To 10
            f.Pj2PwTps2.Pv(i).Value = 40 + k + i
            f.Pv1AngleTps3.Pv(i).Value = 50 + k + i
            f.Pv2Rpm.Rpm(i).Value = 2000 + k + i * 500
        Next
        f.SparkEnergy.Pv(3).Value = 60 + k
        f.StaticAngle.Value = 3.4D + k
        f.Advance.Value = -1.5D + k / 10D
        f.KillTime.Value = 50 + k
        f.MinStartingRpm.Value = 300 + k
        f.TpsClose.Value = 400 + k
        ' k = 1 checks the switch and k = 2 clears it, so the reopen after the second fill must
        ' set it again.
        f.MapSwitch.Checked = k Mod 2 = 1
    End Sub

    Friend Shared Sub AssertFilled(f As Form1, k As Integer)
        Assert.Equal("MAP " & k, f.LabelDescription.Text.TrimEnd())
        For i = 1 To 20
            Assert.Equal(20 + k + i / 10D, f.Ign1AngleTps3.Angle(i).Value)
            Assert.Equal(30 + k, f.Ign2AngleTps5.Angle(i).Value)
            Assert.Equal(800 + k + i * 600, f.Ign2Rpm.Rpm(i).Value)
        Next
        Assert.Equal(20 + k, f.Ign1Tps.Tps(2).Value)
        For i = 1 To 10
            Assert.Equal(40 + k + i, f.Pj2PwTps2.Pv(i).Value)
            Assert.Equal(50 + k + i, f.Pv1AngleTps3.Pv(i).Value)
            Assert.Equal(2000 + k + i * 500, f.Pv2Rpm.Rpm(i).Value)
        Next
        Assert.Equal(60 + k, f.SparkEnergy.Pv(3).Value)
        Assert.Equal(3.4D + k, f.StaticAngle.Value)
        Assert.Equal(-1.5D + k / 10D, f.Advance.Value)
        Assert.Equal(50 + k, f.KillTime.Value)
        Assert.Equal(300 + k, f.MinStartingRpm.Value)
        Assert.Equal(400 + k, f.TpsClose.Value)
        Assert.Equal(k Mod 2 = 1, f.MapSwitch.Checked)
    End Sub

    <Fact>
    Sub SaveAsThenOpenGivesBackEveryField()
        Run(Sub(f)
                Dim path = TempFile(".zee")
                Fill(f, 1)
                Assert.Equal({"Save .zee File"}, Save(f, path))
                Assert.StartsWith("PDCI-15VT;v1.05:", IO.File.ReadAllText(path))
                ' 16 header characters plus 784 bytes at two hex digits each: 16 + 1568 = 1584.
                Assert.Equal(16 + 784 * 2, IO.File.ReadAllText(path).Length)
                ' Filling with k = 2 before opening means AssertFilled(f, 1) passes only if every
                ' field is read back from the file.
                Fill(f, 2)
                Assert.Equal({"Open .zee File"}, Open(f, path))
                AssertFilled(f, 1)
            End Sub)
    End Sub

    <Fact>
    Sub SaveRefusesPointsThatDoNotRise()
        Run(Sub(f)
                f.Ign1Tps.Tps(3).Value = f.Ign1Tps.Tps(2).Value
                Assert.Equal({"Check TPS points in ignition map #1!"}, Refused(f))
                f.Ign1Tps.Tps(3).Value = 50
                f.Ign1Rpm.Rpm(5).Value = f.Ign1Rpm.Rpm(4).Value
                Assert.Equal({"Check RPM points in ignition map #1!"}, Refused(f))
                f.Ign1Rpm.Rpm(5).Value = 3000
                ' 600 is below the 19th point (12201 for k = 0), so the 20th no longer rises.
                f.Ign2Rpm.Rpm(20).Value = 600
                Assert.Equal({"Check RPM points in ignition map #2!"}, Refused(f))
                ' With map 2 cut to 19 points the 20th is no longer checked and Save goes through.
                f.NrIgnPointsMap2.Value = 19
                Dim path = TempFile(".zee")
                Assert.Equal({"Save .zee File"}, Save(f, path))
                Assert.True(IO.File.Exists(path))
            End Sub)
    End Sub

    <Fact>
    Sub OpenRefusesForeignFilesAndValuesOutsideLimits()
        Run(Sub(f)
                Dim path = TempFile(".zee")
                IO.File.WriteAllText(path, "no header at all")
                Assert.Equal({"Open .zee File", "Incompatible data!"}, Open(f, path))
                ' The length is right and every byte is zero, but the header differs, so the
                ' header alone makes the file refused.
                IO.File.WriteAllText(path, "PDCI-16XX;v1.05:" & New String("0"c, 1568))
                Assert.Equal({"Open .zee File", "Incompatible data!"}, Open(f, path))

                Fill(f, 1)
                path = TempFile(".zee")
                Assert.Equal({"Save .zee File"}, Save(f, path))
                Dim text = IO.File.ReadAllText(path)
                ' The first TPS point of ignition map 1 (byte &H19) set to 101 %.
                IO.File.WriteAllText(path, text.Substring(0, 16 + &H19 * 2) & "65" & text.Substring(16 + &H19 * 2 + 2))
                Assert.Equal({"Open .zee File", "Some data points exceeds limits."}, Open(f, path))
            End Sub)
    End Sub

    <Fact>
    Sub ImageTextKeepsBytesLowFirstAndSignsInTwosComplement()
        ' 300 is &H012C, written low byte first as 2C and then 01.
        Assert.Equal("2C01", Convert16DecToStr(300))
        Assert.Equal(300, Convert16StrToDec("2C01"))
        ' -15 becomes 256 - 15 = 241 = &HF1; read signed it is -15, read unsigned 241.
        Assert.Equal("F1", ConvertSignedDecToStr(-15))
        Assert.Equal(-15, ConvertStrToSignedDec("F1"))
        Assert.Equal(127, ConvertStrToSignedDec("7F"))
        Assert.Equal(241, ConvertStrToDec("F1"))
        ' FEFF is &HFFFE low byte first: 65534 unsigned, and 65534 - 65536 = -2 signed.
        Assert.Equal(-2, Convert16StrToSignedDec("FEFF"))
        Assert.Equal(65534, Convert16StrToDec("FEFF"))
        Assert.Equal("FEFF", Convert16DecToStr(-2))
    End Sub
End Class
