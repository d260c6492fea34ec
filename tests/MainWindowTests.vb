''' <summary>The main window's frame: pages, service and Extend Menu modes, EXIT, closing, Clear.</summary>
Public Class MainWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Both windows are closed after each test, and CloseAll also resets the two mode flags.
        CloseAll()
    End Sub

    <Fact>
    Public Sub APageItemShowsItsPageAlone()
        ' Service mode is set before Connect, since pages 3, 4 and 6 show only with it.
        RefDLL.isServise = True
        Connect()
        Dim w = Main()
        Dim items = {w.tsmPAGE1, w.tsmPAGE2, w.tsmPAGE3, w.tsmPAGE4, w.tsmPAGE5, w.tsmPAGE6}
        Dim pages = {w.GroupBox1, w.GroupBox2, w.GroupBox3, w.GroupBox4, w.GroupBox5, w.GroupBox6}
        ' Walking from the last page down means every click after the first must hide a page that
        ' an earlier click showed.
        For i = 5 To 0 Step -1
            items(i).PerformClick()
            For j = 0 To 5
                Assert.Equal(i = j, pages(j).Visible)
                ' The chosen item turns GreenYellow and every other item LightGray.
                Assert.Equal(If(i = j, Color.GreenYellow, Color.LightGray), items(j).BackColor)
            Next
            ' txtParm10 and SEND show on page 5 alone.
            Assert.Equal(i = 4, w.txtParm10.Visible)
            Assert.Equal(i = 4, w.btnSend.Visible)
        Next
    End Sub

    <Fact>
    Public Sub EachModeShowsItsItemsAndNoOther()
        Connect()
        Dim w = Main()
        ' In plain mode there are no service pages and none of the direct-mode controls.
        Assert.False(w.tsmPAGE3.Visible Or w.tsmPAGE4.Visible Or w.tsmPAGE6.Visible)
        Assert.False(w.Panel10.Visible Or w.txtInterval.Visible Or w.Sd_Pll_Int.Visible)
        ' CloseAll between modes clears the flags, so each Connect starts with both off.
        CloseAll()

        RefDLL.isServise = True
        Connect()
        w = Main()
        Assert.True(w.tsmPAGE3.Visible And w.tsmPAGE4.Visible And w.tsmPAGE6.Visible)
        Assert.False(w.Panel10.Visible Or w.txtInterval.Visible Or w.Sd_Pll_Int.Visible)
        CloseAll()

        ' isServise is false again here, so only the direct-mode controls must appear, each
        ' visible and enabled; c.Name names a failing one.
        RefDLL.isDirect = True
        Connect()
        w = Main()
        Assert.False(w.tsmPAGE3.Visible Or w.tsmPAGE4.Visible Or w.tsmPAGE6.Visible)
        For Each c As Control In {w.Sd_Band_Universal, w.txtGRef, w.Sd_LED_Dis, w.btnRFanTimer, w.btnRlutch, w.Alm14,
                                  w.btnSelFile, w.btnBUCReset, w.txtInterval, w.chkBS, w.chkFS}
            Assert.True(c.Visible And c.Enabled, c.Name)
        Next
        w.tsmPAGE5.PerformClick()
        Assert.True(w.btn_CmdUser.Visible)
    End Sub

    <Fact>
    Public Sub ExitAsksThenEndsTheProgram()
        Connect()
        Dim w = Main(), m = Menu()
        ' Cancel must keep the main window, and OK must dispose both it and the menu.
        Assert.StartsWith("The program will be shut down.", Answer("Cancel", AddressOf w.btn_EXIT.PerformClick))
        Assert.True(w.Visible)
        Answer("OK", AddressOf w.btn_EXIT.PerformClick)
        Assert.True(w.IsDisposed)
        Assert.True(m.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowClosesTheMenu()
        Connect()
        Dim m = Menu()
        ' Closing the main window alone must dispose the menu.
        Main().Close()
        Assert.True(m.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachClearClearsItsBox()
        Connect()
        Dim w = Main()
        w.Sd_frame.Text = "sent"
        w.Rd_frame.Text = "received"
        ' Each Clear empties only its own box, and Clear All empties both.
        w.btn_clrsd.PerformClick()
        Assert.Equal("", w.Sd_frame.Text)
        Assert.Equal("received", w.Rd_frame.Text)
        w.Sd_frame.Text = "sent"
        w.btn_clrrd.PerformClick()
        Assert.Equal("sent", w.Sd_frame.Text)
        Assert.Equal("", w.Rd_frame.Text)
        w.Rd_frame.Text = "received"
        w.btn_clrall.PerformClick()
        Assert.Equal("", w.Sd_frame.Text & w.Rd_frame.Text)
    End Sub
End Class
