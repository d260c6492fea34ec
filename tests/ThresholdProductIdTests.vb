''' <summary>The Threshold&amp;ProductID page (behind the service key, with Extend Menu).</summary>
Public Class ThresholdProductIdTests
    Inherits OnPage

    Public Sub New()
        ' Page 4 needs the service key and Extend Menu, so both flags are on.
        MyBase.New(4, True, True)
    End Sub

    <Fact>
    Public Sub ThresholdsSetThenGet()
        w.btnGetThresh.PerformClick()
        Dim fields As Control() = {w.TH00, w.cTH03, w.TH04, w.cTH15, w.TH25, w.TH17, w.TH18, w.TH19, w.TH16, w.TH51, w.TH58, w.cmbTMP_PA, w.cmbTMP_VGS}
        Dim before = fields.Select(Function(f) f.Text).ToArray()
        ' The test first checks the values it starts from, since it restores them at the end.
        Assert.Equal({"85", "80", "20.0", "2.5", "45.0", "2.0", "30.0", "40", "3000000", "10", "0", "TBL", "TBL"}, before)
        CompensationTests.SetThenGet(w.btnSetThresh, w.btnGetThresh, fields,
                                     {"90", "-5", "19.5", "4.5", "-1.5", "2.5", "-10.0", "-12", "4000000", "0.125", "-0.5", "EXT", "EXT"})
        ' Writing the saved texts back and setting them again leaves the thresholds as they were
        ' for later tests.
        For i = 0 To fields.Length - 1
            fields(i).Text = before(i)
        Next
        w.btnSetThresh.PerformClick()
    End Sub

    <Fact>
    Public Sub ProductIdSetThenGetAndItsPowerClassOnTheUserPage()
        ' Product ID text and power class are written on this page, and the class must then show
        ' in page 1's Get.
        CompensationTests.SetThenGet(w.btncSetProdId, w.btncGetProdId, {w.txtcProd00, w.txtcProd04}, {"BUC Ku 25W #0042", "25"})
        w.tsmPAGE1.PerformClick()
        w.GetProdID.PerformClick()
        Assert.Equal("25", w.txtPwCls.Text)
    End Sub

    <Fact>
    Public Sub SoftwareInfoShowsBothBanks()
        w.btnGetVersion.PerformClick()
        Assert.Matches("^\d+\.\d\d$", w.txtVer00.Text)
        Assert.Matches("^\d+\.\d\d$", w.txtVer01.Text)
        ' The two bank numbers must add up to 3, e.g. 1 and 2.
        Assert.Equal(3, CInt(w.txtVer10.Text) + CInt(w.txtVer11.Text))
    End Sub

    <Fact>
    Public Sub BucRestartLosesTheLatchedAlarms()
        w.tsmPAGE1.PerformClick()
        ' Switching to the external reference and back leaves a latched alarm, which the reboot
        ' must clear.
        w.Sd_Pll_Ext.PerformClick()
        w.Sd_Pll_Int.PerformClick()
        w.tsmPAGE4.PerformClick()
        w.btncBUCResart.PerformClick()
        Assert.Equal("FAh BUC_REBOOT 0 0 0 0", LastLine(w.Sd_frame))
        w.tsmPAGE1.PerformClick()
        w.GetFault.PerformClick()
        Assert.Equal(" Normal", w.Alm11.Text)
    End Sub

    <Fact>
    Public Sub GetAllStatusRunsEveryGetOfThePage()
        w.btnRepeat4.PerformClick()
        ' Three Gets must run in this order; a filled TH59 or txtVer11 shows that replies arrived.
        Assert.Equal({"DEh", "FBh", "FDh"}, w.Sd_frame.Lines.Take(3).Select(Function(l) l.Substring(0, 3)))
        Assert.NotEqual("", w.TH59.Text & w.txtVer11.Text)
    End Sub
End Class
