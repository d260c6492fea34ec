''' <summary>The Alarm&amp;Monitor page: detail alarms, their latch, fan, PA status, monitor values.</summary>
Public Class AlarmMonitorTests
    Inherits OnPage

    ''' <summary>
    ''' Page 2 in direct mode: OnPage sets RefDLL.isDirect, connects over HOST to localhost and
    ''' clicks tsmPAGE2 before each test.
    ''' </summary>
    Public Sub New()
        MyBase.New(2, direct:=True)
    End Sub

    ''' <summary>Sets TX, no attenuation and the PLL reference on the USER PAGE (Extend Menu).</summary>
    Private Sub SetUser(ByVal txOn As Boolean, ByVal pllExt As Boolean)
        ' The TX, attenuation and PLL buttons are reached through tsmPAGE1, so SetUser goes there
        ' first and ends on tsmPAGE2, so that the Gets that follow act on this page.
        w.tsmPAGE1.PerformClick()
        If txOn Then w.Sd_Tx_En.PerformClick() Else w.Sd_Tx_Dis.PerformClick()
        w.cmbSatt.SelectedIndex = 0
        w.Sd_Att_Set.PerformClick()
        If pllExt Then w.Sd_Pll_Ext.PerformClick() Else w.Sd_Pll_Int.PerformClick()
        w.tsmPAGE2.PerformClick()
    End Sub

    <Fact>
    Public Sub GetAlarmShowsEachFlagOnItsRow()
        SetUser(True, True)
        w.GetAlarm.PerformClick()
        ' With TX on and the external reference, Alm30 and Alm31 must read " Alarm". Every flag
        ' text starts with a space, and the comparison includes it.
        Assert.Equal({" Alarm", " Alarm", " Normal", " Normal"}, {w.Alm30.Text, w.Alm31.Text, w.Alm38.Text, w.Alm3H.Text})
        Assert.Equal(Color.Red, w.Alm31.BackColor)
        ' Back on the internal reference, the same Get must show Normal, so GetAlarm shows only
        ' the present state.
        SetUser(True, False)
        w.GetAlarm.PerformClick()
        Assert.Equal({" Normal", " Normal"}, {w.Alm30.Text, w.Alm31.Text})
    End Sub

    <Fact>
    Public Sub AlarmLogKeepsWhatWasRaisedUntilResetLatch()
        SetUser(True, True)
        ' The first call raises the alarms and this one clears them, yet the log read next must
        ' still show them, unlike GetAlarm.
        SetUser(True, False)
        w.GetAlmLog.PerformClick()
        Assert.Equal({" Alarm", " Alarm", " Normal"}, {w.Alm40.Text, w.Alm41.Text, w.Alm42.Text})
        ' Reset latch empties the shown rows at once, and the Get after it checks that the log
        ' itself was cleared, not only the labels.
        w.btnRlutch2.PerformClick()
        Assert.Equal({" Normal", " Normal"}, {w.Alm40.Text, w.Alm41.Text})
        w.GetAlmLog.PerformClick()
        Assert.Equal(" Normal", w.Alm41.Text)
    End Sub

    <Fact>
    Public Sub FanStatusFollowsTheHeat()
        SetUser(True, False)
        w.btn_GetFanStat.PerformClick()
        Assert.Equal({"100", " Normal"}, {w.txtDuty.Text, w.Alm25.Text})
        ' The operation time only has to be all digits; its exact value is not checked.
        Assert.Matches("^\d+$", w.txtOpTime2.Text)
        SetUser(False, False)
        w.btn_GetFanStat.PerformClick()
        Assert.Equal("0", w.txtDuty.Text)
    End Sub

    <Fact>
    Public Sub PaStatusAfterTxOnAndOff()
        SetUser(True, False)
        w.btnGetPowSt.PerformClick()
        Assert.Equal("ON", w.txtGPST1.Text)
        SetUser(False, False)
        w.btnGetPowSt.PerformClick()
        Assert.Equal("OFF", w.txtGPST1.Text)
    End Sub

    <Fact>
    Public Sub MonitorValuesFollowTheState()
        SetUser(True, False)
        w.btnGMon.PerformClick()
        Assert.Equal({"34", "55", "33", "23.6", "43.0", "3.6", "1.2"},
                     {w.txtTMP1.Text, w.txtTMP2.Text, w.txtTMP3.Text, w.txtPS1.Text, w.txtPW1s.Text, w.TextIDS1.Text, w.TextIDS2.Text})
        SetUser(False, False)
        w.btnGMon.PerformClick()
        Assert.Equal({"28", "30", "24.0", "-30.0", "0.0"}, {w.txtTMP1.Text, w.txtTMP2.Text, w.txtPS1.Text, w.txtPW1s.Text, w.TextIDS1.Text})
        ' The IDS readings can be seen: inside their panel, and not under Get All Status.
        For Each box In {w.TextIDS1, w.TextIDS2, w.TextIDS3, w.TextIDS4}
            ' Bounds are in Panel8's coordinates, so Contains checks that each box lies inside the
            ' panel. The overlap check maps both rectangles to the screen, since btnRepeat2's
            ' bounds are relative to GroupBox2.
            Assert.True(w.Panel8.ClientRectangle.Contains(box.Bounds))
            Assert.False(w.Panel8.RectangleToScreen(box.Bounds).IntersectsWith(w.GroupBox2.RectangleToScreen(w.btnRepeat2.Bounds)))
        Next
    End Sub

    <Fact>
    Public Sub GetAllStatusRunsEveryGetOfThePage()
        w.btnRepeat2.PerformClick()
        ' Each sent line is cut before its first " 0 ", so "0Ch GSYSALARM 0 0 0 0" compares as
        ' "0Ch GSYSALARM"; the order of the eight Gets is part of the check.
        Assert.Equal({"0Ch GSYSALARM", "DAh GALARMLOG", "08h GFANSTATUS", "01h GSYSSTATUS", "0Ah GTEMP_CH", "09h GPSOUT_CH", "0Bh GPAPWR", "E5h GIDSRAWDATA"},
                     w.Sd_frame.Lines.Take(8).Select(Function(l) l.Substring(0, l.IndexOf(" 0 "))))
        Assert.NotEqual("", w.TextIDS4.Text)
    End Sub

    <Fact>
    Public Sub ATemperatureAlarmShowsItsTemperatures()
        ' Label68 has no PerformClick, so ClickOn raises OnClick by reflection. The click must
        ' send the temperature Get as the first frame line and fill txtTMP3.
        ClickOn(w.Label68)
        Assert.Equal("0Ah GTEMP_CH 0 0 0 0", w.Sd_frame.Lines(0))
        Assert.NotEqual("", w.txtTMP3.Text)
    End Sub
End Class
