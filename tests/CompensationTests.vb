''' <summary>The Compensation page (behind the service key): each Set then its Get, and the Gets.</summary>
Public Class CompensationTests
    Inherits OnPage

    Public Sub New()
        ' Page 3 needs the service key, and the second True also turns on direct mode.
        MyBase.New(3, True, True)
    End Sub

    ''' <summary>Fills fields with values, SETs them, clears them and GETs them back.</summary>
    Friend Shared Sub SetThenGet(ByVal setButton As Button, ByVal getButton As Button, ByVal fields() As Control, ByVal values() As String)
        ' fields and values pair by index. values must be at least as long as fields, and the
        ' final Assert.Equal compares the sequences, so the two need the same length.
        For i = 0 To fields.Length - 1
            fields(i).Text = values(i)
        Next
        setButton.PerformClick()
        ' Clearing the boxes before the Get proves that the texts come back from the reply, not
        ' from what was typed.
        For Each f In fields
            f.Text = ""
        Next
        getButton.PerformClick()
        Assert.Equal(values, fields.Select(Function(f) f.Text))
    End Sub

    <Fact>
    Public Sub VariableAttenuatorSetThenGet()
        SetThenGet(w.btn_sVVA_CMP, w.btn_VVA_CMP, {w.cmbVVA1, w.txtVVA01, w.txtVVA11, w.cmbVVA2, w.txtVVA02, w.txtVVA12},
                   {"EXT", "4095", "12", "TBL", "0", "300"})
    End Sub

    <Fact>
    Public Sub VvaTableSetThenGet()
        SetThenGet(w.btnsVvaTbl, w.btnVvaTbl, {w.Ttbl00, w.Vtbl10, w.Vtbl20, w.Ttbl01, w.Vtbl11, w.Vtbl21, w.Ttbl04, w.Vtbl14, w.Vtbl24},
                   {"-40", "100", "200", "25", "1000", "2000", "127", "0", "4095"})
    End Sub

    <Fact>
    Public Sub VariableCapacitorSetThenGet()
        SetThenGet(w.btn_sVCAP, w.btn_VCAP, {w.txtVARCAP}, {"31"})
        Assert.Equal("3.6", w.txtVARCAPc.Text)
    End Sub

    <Fact>
    Public Sub PowerOffsetTableSetThenGetPerAddress()
        ' The table is chosen by cmbFrq. Index 3 is written, then index 4 must still read "0.0",
        ' and its Get sends 4 as the first parameter.
        w.cmbFrq.SelectedIndex = 3
        SetThenGet(w.btnsGPTbl, w.btnGPTbl, {w.Ttbl0, w.Ptbl00, w.Ptbl10, w.Ttbl1, w.Ptbl01, w.Ptbl11, w.Ttbl2, w.Ptbl02, w.Ptbl12},
                   {"-40", "-5.0", "1.5", "25", "0.0", "-0.1", "60", "5.0", "2.0"})
        w.cmbFrq.SelectedIndex = 4
        w.btnGPTbl.PerformClick()
        Assert.Equal("0.0", w.Ptbl00.Text)
        Assert.Equal("D1h GPACOMPTABLE 4 0 0 0", LastLine(w.Sd_frame))
    End Sub

    <Fact>
    Public Sub FreqTableSetThenGet()
        w.cmbFrq.SelectedIndex = 2
        SetThenGet(w.btn_sFTable, w.btn_FTable, {w.txtFrq}, {"14250"})
    End Sub

    <Fact>
    Public Sub PolynomialSetThenGetChangesThePowerMonitor()
        SetThenGet(w.btnsPoly, w.btnPoly, {w.a00, w.a10, w.a01, w.a11, w.a02, w.a12, w.a03, w.a13, w.a04, w.a14, w.a05, w.a15},
                   {"-41", "-40", "0.025", "0.025", "0", "0", "0", "0", "0", "0", "1E-09", "0"})
        ' With a05 back at 0, the calculated first-row value must be one below txtDet12, e.g.
        ' "12.3" gives "11.3", and the second row must be unchanged.
        w.a05.Text = "0"
        w.btnsPoly.PerformClick()
        w.btn_Pmon_CMP.PerformClick()
        Assert.Equal((CDbl(w.txtDet12.Text) - 1).ToString("0.0"), w.txtDet13.Text)
        Assert.Equal(w.txtDet22.Text, w.txtDet23.Text)
        ' a00 returns to -40 and is sent again, undoing the one-unit shift that the -41 above
        ' made.
        w.a00.Text = "-40"
        w.btnsPoly.PerformClick()
    End Sub

    <Fact>
    Public Sub GetTemperature()
        w.btn_TMP_CMP.PerformClick()
        Assert.Equal("0Ah GTEMP_CH 0 0 0 0", w.Sd_frame.Lines(0))
        Assert.True({w.txtTEMP1, w.txtTEMP2, w.txtTEMP3}.All(Function(t) IsNumeric(t.Text)))
        ' Only three temperature channels are filled; the fourth box must stay empty.
        Assert.Equal("", w.txtTEMP4.Text)
    End Sub

    <Fact>
    Public Sub PowerMonitorReadsDataRawAndCalc()
        w.btn_Pmon_CMP.PerformClick()
        ' The raw reading must fit in 0 to 4095, and the calculated value must equal txtDet12.
        Assert.InRange(CInt(w.txtDet11.Text), 0, 4095)
        Assert.Equal(w.txtDet12.Text, w.txtDet13.Text)
        Assert.Matches("^-?\d+\.\d$", w.txtDet22.Text)
    End Sub

    <Fact>
    Public Sub GetAllStatusRunsEveryGetOfThePage()
        w.btnRepeat3.PerformClick()
        ' Only the first three characters of each line, the command code, are compared for the
        ' eight Gets.
        Assert.Equal({"0Ah", "D0h", "E0h", "E3h", "E7h", "D1h", "D3h", "D7h"}, w.Sd_frame.Lines.Take(8).Select(Function(l) l.Substring(0, 3)))
        ' A filled a15 shows that the polynomial Get in the series ran.
        Assert.NotEqual("", w.a15.Text)
    End Sub
End Class
