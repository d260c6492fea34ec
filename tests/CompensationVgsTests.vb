''' <summary>The Compensation VGS page (behind the service key).</summary>
Public Class CompensationVgsTests
    Inherits OnPage

    Public Sub New()
        ' Page 6 with the service key only.
        MyBase.New(6, True)
    End Sub

    <Fact>
    Public Sub GetTempAndIds()
        w.btn_IDS_CMP.PerformClick()
        ' One click sends two Gets, temperature and then IDS, as the first two frame lines.
        Assert.Equal({"0Ah GTEMP_CH 0 0 0 0", "E5h GIDSRAWDATA 0 0 0 0"}, w.Sd_frame.Lines.Take(2))
        Assert.True({w.txtTEMP12, w.txtTEMP22, w.txtTEMP32}.All(Function(t) IsNumeric(t.Text)))
        Assert.Matches("^\d+\.\d$", w.txtIDS2.Text)
        ' txtIDS3 must stay empty, while txtIDS2 shows one decimal place.
        Assert.Equal("", w.txtIDS3.Text)
    End Sub

    <Fact>
    Public Sub VgsControlSetThenGet()
        CompensationTests.SetThenGet(w.btn_sVGS_CMP, w.btn_VGS_CMP, {w.cmbVGS1, w.txtVGS01, w.txtVGS11, w.cmbVGS2, w.txtVGS02, w.txtVGS12},
                                     {"TBL", "1234", "99", "EXT", "4000", "1"})
    End Sub

    <Fact>
    Public Sub VgsTableSetThenGetLeavesTheVvaTable()
        w.tsmPAGE3.PerformClick()
        w.btnVvaTbl.PerformClick()
        ' Three cells of the VVA table are read first, since the VGS table set below must not
        ' change them.
        Dim vva = {w.Ttbl00.Text, w.Vtbl10.Text, w.Vtbl24.Text}
        w.tsmPAGE6.PerformClick()
        CompensationTests.SetThenGet(w.btnsVgsTbl, w.btnVgsTbl, {w.Ttbl10, w.Vtbl30, w.Vtbl40, w.Ttbl14, w.Vtbl34, w.Vtbl44},
                                     {"-10", "11", "12", "70", "4095", "0"})
        ' The test returns to page 3 to read the VVA table back and compare it.
        w.tsmPAGE3.PerformClick()
        w.btnVvaTbl.PerformClick()
        Assert.Equal(vva, {w.Ttbl00.Text, w.Vtbl10.Text, w.Vtbl24.Text})
    End Sub
End Class
