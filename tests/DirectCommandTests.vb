''' <summary>The Direct Command page: the command buttons with the Parm row, SEND and USER.</summary>
Public Class DirectCommandTests
    Inherits OnPage

    Public Sub New()
        MyBase.New(5, direct:=True)
    End Sub

    <Fact>
    Public Sub AUserGetShowsItsReplyBytes()
        ' txtParm3 = 1 goes with the 02h Set and is then cleared, so the Get that follows sends
        ' all zeros.
        w.txtParm3.Text = "1"
        w.Sd_user_02h.PerformClick()
        w.txtParm3.Text = ""
        w.Sd_user_01h.PerformClick()
        Assert.Equal("01h GSYSSTATUS 0 0 0 0", LastLine(w.Sd_frame))
        Assert.StartsWith("01 ", LastLine(w.Rd_frame))
        ' The reply line must hold seven byte tokens; RemoveEmptyEntries keeps the trailing space
        ' from adding an eighth.
        Assert.Equal(7, LastLine(w.Rd_frame).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length)
    End Sub

    <Fact>
    Public Sub AUserSetTakesTheRowAndItsGetReadsItBack()
        w.txtParm3.Text = "1"
        w.txtParm4.Text = "1"
        w.Sd_user_14h.PerformClick()
        Assert.Equal("14h SEXTPSONOFF 1 1 0 0", LastLine(w.Sd_frame))
        w.txtParm3.Text = ""
        w.txtParm4.Text = ""
        w.Sd_user_13h.PerformClick()
        Assert.Equal("01 01 00 00 00 00 00 ", LastLine(w.Rd_frame))
    End Sub

    <Fact>
    Public Sub AServiceTableSetAndGetThroughTheDataBytes()
        w.txtParm7.Text = "E8 FB"
        w.txtParm8.Text = "19 00"
        ' Data bytes are typed as hex pairs. Lowercase "3c" must appear as "3C" in the sent frame,
        ' after the four zero parameters.
        w.txtParm10.Text = "3c 05"
        w.Sd_srvc_D6h.PerformClick()
        Assert.Equal("D6h SPATEMPTABLE 0 0 0 0 E8 FB 19 00 3C 05 ", LastLine(w.Sd_frame))
        w.Sd_srvc_D5h.PerformClick()
        Assert.Equal("E8 FB 19 00 3C 05 00 ", LastLine(w.Rd_frame))
    End Sub

    <Fact>
    Public Sub SendRepeatsTheChosenCommandOrSaysThereIsNone()
        ' With no command chosen yet, SEND must warn and leave Sd_frame empty.
        Assert.StartsWith("Choose a command first.", Answer("OK", AddressOf w.btnSend.PerformClick))
        Assert.Equal("", w.Sd_frame.Text)
        w.Sd_user_0Ch.PerformClick()
        w.btnSend.PerformClick()
        Assert.Equal({"0Ch GSYSALARM 0 0 0 0", "0Ch GSYSALARM 0 0 0 0"}, w.Sd_frame.Lines.Take(2))
        ' Sending the same Get again must bring the same reply bytes.
        Assert.Equal(w.Rd_frame.Lines(0), w.Rd_frame.Lines(1))
    End Sub

    <Fact>
    Public Sub UserGoesBackToTheUserCommands()
        w.btn_CmdUser.PerformClick()
        ' btn_CmdUser sends FEh SCMDALLOW and expects an all-zero reply.
        Assert.Equal("FEh SCMDALLOW 0 0 0 0", LastLine(w.Sd_frame))
        Assert.Equal("00 00 00 00 00 00 00 ", LastLine(w.Rd_frame))
    End Sub
End Class
