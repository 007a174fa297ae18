Imports JobBooks101

''' <summary>JobBooks101's start: the licence check in force, and the start behind it.</summary>
<Collection("UI")>
Public Class StartTests

    <Fact>
    Public Sub WithoutLicenseOnFileTheStartRefusesAndGoesNoFurther()
        WriteConfig(NewDataFolder())
        StartToLicenseCheck()
        ' Both folders get a freshly built xlic10 file from its schema script, and any earlier
        ' file there is deleted first.
        MakeDatabase("xlic10", Path.Combine(StartupFolder, "xlic10.mdb"))
        MakeDatabase("xlic10", Path.Combine(DataFolder, "xlic10.mdb"))
        ' Queues No for the next message box; the dialog timer closes that box with this answer
        ' and records its text in Messages.
        Answer(MsgBoxResult.No)
        Assert.False(MainForm.LicenseIsValid())
        Assert.Contains(Messages, Function(m) m.Contains("No valid JobBooks101 license"))
        Assert.False(Forms.frmGNCompanies.Visible)
    End Sub

    <Fact>
    Public Sub BehindTheLicenseTheCompanyMadeByTheProgramOpensWithItsValues()
        Dim m = StartWithCompany()
        Assert.Equal("Test Builders Inc", m.g_CmpName)
        Assert.Equal("000-205-00000", m.g_CmpAP)
        Assert.True(File.Exists(CompanyDB))
        Assert.True(File.Exists(Path.Combine(DataFolder, "CP" & CompanyNo & CompanyYear & ".mdb")))
        ' Scalar returns the first column of the first row, and CLng turns the count into a Long
        ' for the comparison.
        Assert.Equal(1L, CLng(Scalar(MainDB, "SELECT COUNT(*) FROM SHADM WHERE UsrAccCode='ADMN3'")))
        DoubleClickNode(m.tvwAPMaint, "Vendors")
        ' Five DoEvents rounds with short sleeps let the vendor form open and lay out before its
        ' width is compared.
        Pump()
        Assert.True(Forms.frmAPVendor.Width > m.uipNavigator.Width)
    End Sub

End Class
