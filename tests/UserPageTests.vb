Imports System.IO

''' <summary>The USER PAGE: its Gets, every Set on it, Update Software and Get All Status.</summary>
Public Class UserPageTests
    Inherits OnPage

    Public Sub New()
        ' Page 1 in direct mode, which shows the band, LED and reference controls.
        MyBase.New(1, direct:=True)
    End Sub

    <Fact>
    Public Sub GetStatusShowsWhatTheSetsSet()
        w.Sd_Tx_En.PerformClick()
        ' Index 6 must read back as "3.0" in txtGATT.
        w.cmbSatt.SelectedIndex = 6
        w.Sd_Att_Set.PerformClick()
        w.Sd_Band_Universal.PerformClick()
        w.Sd_Pll_Ext.PerformClick()
        w.Sd_LED_Dis.PerformClick()
        w.Sd_ExtPS_En.PerformClick()
        w.Sd_ExtPS_Short.PerformClick()
        ' The first sent line is the TX enable, with 1 as its first parameter.
        Assert.Equal("02h SPAONOFF 1 0 0 0", w.Sd_frame.Lines(0))
        ' Clearing the boxes makes each expected text come from the Get itself.
        For Each t In {w.txtGPST, w.txtGATT, w.txtGBand, w.txtGRef, w.txtGLed, w.txtGEmute, w.txtGOffsel}
            t.Text = ""
        Next
        w.GetAllStatus.PerformClick()
        ' With TX on the power reads 40.0; after TX is disabled it reads -30.0.
        Assert.Equal({"ON", "40.0", "3.0", "Universal", "External", "Disable", "Enable", "Short"},
                     {w.txtGPST.Text, w.txtPW.Text, w.txtGATT.Text, w.txtGBand.Text, w.txtGRef.Text, w.txtGLed.Text, w.txtGEmute.Text, w.txtGOffsel.Text})
        w.Sd_Tx_Dis.PerformClick()
        w.Sd_Band_Standard.PerformClick()
        w.Sd_Pll_Int.PerformClick()
        w.Sd_LED_En.PerformClick()
        w.Sd_ExtPS_Open.PerformClick()
        w.GetAllStatus.PerformClick()
        Assert.Equal({"OFF", "-30.0", "Standard", "Internal", "Enable", "Enable", "Open"},
                     {w.txtGPST.Text, w.txtPW.Text, w.txtGBand.Text, w.txtGRef.Text, w.txtGLed.Text, w.txtGEmute.Text, w.txtGOffsel.Text})
    End Sub

    <Fact>
    Public Sub GetFaultStatusShowsTheAlarmsAndTheirLatch()
        w.Sd_Pll_Ext.PerformClick()
        w.GetFault.PerformClick()
        ' The external reference raises Alm00 and Alm01, and Alm01 turns red.
        Assert.Equal({" Alarm", " Alarm", " Normal"}, {w.Alm00.Text, w.Alm01.Text, w.Alm04.Text})
        Assert.Equal(Color.Red, w.Alm01.BackColor)
        Assert.Matches("^\d+$", w.txtOpTime.Text)
        w.Sd_Pll_Int.PerformClick()
        w.GetFault.PerformClick()
        ' Back on the internal reference, the live flags return to Normal while Alm11 keeps the
        ' alarm latched.
        Assert.Equal({" Normal", " Normal", " Alarm"}, {w.Alm01.Text, w.Alm00.Text, w.Alm11.Text})
        ' Silver is the colour of a live flag in the Normal state.
        Assert.Equal(Color.Silver, w.Alm01.BackColor)
    End Sub

    <Fact>
    Public Sub ResetLatchClearsTheLatchedColumn()
        w.Sd_Pll_Ext.PerformClick()
        w.Sd_Pll_Int.PerformClick()
        ' Reset latch sends DBh RALARMLOG and clears all five latched labels at once.
        w.btnRlutch.PerformClick()
        Assert.Equal("DBh RALARMLOG 0 0 0 0", LastLine(w.Sd_frame))
        Assert.True({w.Alm10, w.Alm11, w.Alm12, w.Alm13, w.Alm14}.All(Function(l) l.Text = " Normal"))
        w.GetFault.PerformClick()
        Assert.Equal(" Normal", w.Alm11.Text)
    End Sub

    <Fact>
    Public Sub GetProductInfo()
        w.GetProdID.PerformClick()
        Assert.Matches("^\d+$", w.txtAddr.Text)
        Assert.Matches("^\d+$", w.txtPwCls.Text)
        Assert.Matches("^\d+\.\d\d$", w.txtVer.Text)
        ' One click sends three Gets in this order.
        Assert.Equal({"FFh GBUCADR 0 0 0 0", "FBh GBUCINFO 0 0 0 0", "FDh GSOFTWAREVER_EX 0 0 0 0"}, w.Sd_frame.Lines.Take(3))
    End Sub

    <Fact>
    Public Sub AddressSet()
        ' Address 5 is set and read back, then index 0 is set again for later tests.
        w.cmbSaddr.SelectedIndex = 5
        w.Sd_Addr_Set.PerformClick()
        w.txtAddr.Text = ""
        w.GetProdID.PerformClick()
        Assert.Equal("5", w.txtAddr.Text)
        w.cmbSaddr.SelectedIndex = 0
        w.Sd_Addr_Set.PerformClick()
    End Sub

    <Fact>
    Public Sub ResetTimer()
        w.btnRFanTimer.PerformClick()
        Assert.Equal("07h RFANSTATUS 0 0 0 0", LastLine(w.Sd_frame))
        Assert.Equal("00 00 00 00 00 00 00 ", LastLine(w.Rd_frame))
    End Sub

    ''' <summary>Sends a file of three bytes through Update Software, as Step1 and Step2 do.</summary>
    Private Sub SendFile()
        Dim hex = Path.GetTempFileName()
        File.WriteAllText(hex, "abc")
        w.txtHexFile.Text = hex
        w.btnSndFile.PerformClick()
        ' The temp file is removed right after sending, so a second click of btnSndFile finds no
        ' file at that path.
        File.Delete(hex)
    End Sub

    <Fact>
    Public Sub SendFileSendsARealFileAndRefusesAMissingOne()
        SendFile()
        Assert.Equal("7Dh STATUSFILE 0 0 0 0", LastLine(w.Sd_frame))
        ' The last frames are the status query sent after the file and its reply.
        Assert.Equal("01 00 00 00 03 01 26 ", LastLine(w.Rd_frame))
        w.btnSndFile.PerformClick()
        Assert.Equal("7Ch SENDFILE 0 0 0 0", LastLine(w.Sd_frame))
        ' Clicking again with the deleted path sends SENDFILE and shows the DLL's generic error
        ' text.
        Assert.Equal("Other Error In DLL.", LastLine(w.Rd_frame))
    End Sub

    <Fact>
    Public Sub BucResetRunsTheSentFile()
        w.GetProdID.PerformClick()
        Dim before = w.txtVer.Text
        SendFile()
        w.btnBUCReset.PerformClick()
        Assert.Equal("7Eh BUC_RST 0 0 0 0", LastLine(w.Sd_frame))
        w.GetProdID.PerformClick()
        ' The reset must raise the version by exactly 0.01; comparing as Decimal avoids the
        ' rounding error that Double would bring.
        Assert.Equal(CDec(before) + 0.01D, CDec(w.txtVer.Text))
    End Sub

    <Fact>
    Public Sub GetAllStatusOnce()
        ' An empty interval runs Get All Status once without starting Timer1.
        w.txtInterval.Text = ""
        w.btnRepeat1.PerformClick()
        Assert.False(w.Timer1.Enabled)
        Assert.NotEqual("", w.txtGPST.Text)
        Assert.NotEqual("", w.txtOpTime.Text)
        Assert.NotEqual("", w.txtVer.Text)
    End Sub

    <Fact>
    Public Sub GetAllStatusRepeatsIntoACsvLog()
        Dim before = Directory.GetFiles(Application.StartupPath, "Status_*.csv")
        ' An interval of 0.1 starts Timer1. The loop pumps messages for half a second so that its
        ' ticks run, and the second click stops it.
        w.txtInterval.Text = "0.1"
        w.btnRepeat1.PerformClick()
        Assert.True(w.Timer1.Enabled)
        Dim t = Now.AddMilliseconds(500)
        Do While Now < t
            Application.DoEvents()
        Loop
        w.btnRepeat1.PerformClick()
        Assert.False(w.Timer1.Enabled)
        ' Files that were present before are excluded, so Single finds the one log this run wrote.
        Dim log = Directory.GetFiles(Application.StartupPath, "Status_*.csv").Except(before).Single()
        Dim lines = File.ReadAllLines(log)
        File.Delete(log)
        Assert.StartsWith("PA Status,PA Power,", lines(0))
        Assert.EndsWith(",FAN Life,Operation Time,", lines(0))
        ' More than two lines means a header and at least two timed rows.
        Assert.True(lines.Length > 2)
        ' Each data row splits into 20 fields, and its first field is the PA status shown on the
        ' page.
        Assert.Equal(20, lines(1).Split(","c).Length)
        Assert.StartsWith(w.txtGPST.Text & ",", lines(1))
    End Sub
End Class
