' Drives a device through RefDLL's GENBUC_ functions from a paged form. Each button handler either
' turns fields into arguments (Arg, Pack) or decodes the reply (RdVal, ShowAlm, VerText, Unpack),
' and every command goes through SendCmd, which logs the request to Sd_frame and the answer to
' Rd_frame. SendCmd reallocates RefDLL's parameter buffers on each call, so a handler must read
' RefDLL.intP2 before it sends the next command. The Repeat buttons chain several Get handlers,
' and Timer1 repeats Get All Status while appending CSV lines to LogPath. Option Compare Text
' makes string comparisons here ignore case, so "ENABLE" equals "Enable" in Sd_ExtPS_Click.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BMIP
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind these controls' events; a control renamed in
    ''' the designer must be renamed in those clauses too.
    ''' </summary>
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtGPST3 As System.Windows.Forms.TextBox
    Friend WithEvents txtGPST2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDuty As System.Windows.Forms.TextBox
    Friend WithEvents txtOpTime2 As System.Windows.Forms.TextBox
    Friend WithEvents Alm25 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Sd_Tx_Dis As System.Windows.Forms.Button
    Friend WithEvents Sd_Tx_En As System.Windows.Forms.Button
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents btnRepeat2 As System.Windows.Forms.Button
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents btnGMon As System.Windows.Forms.Button
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Alm4E As System.Windows.Forms.Label
    Friend WithEvents Alm4D As System.Windows.Forms.Label
    Friend WithEvents Alm4C As System.Windows.Forms.Label
    Friend WithEvents Alm4B As System.Windows.Forms.Label
    Friend WithEvents Alm4A As System.Windows.Forms.Label
    Friend WithEvents Alm49 As System.Windows.Forms.Label
    Friend WithEvents Alm48 As System.Windows.Forms.Label
    Friend WithEvents Alm47 As System.Windows.Forms.Label
    Friend WithEvents Alm46 As System.Windows.Forms.Label
    Friend WithEvents Alm45 As System.Windows.Forms.Label
    Friend WithEvents Alm44 As System.Windows.Forms.Label
    Friend WithEvents Alm3E As System.Windows.Forms.Label
    Friend WithEvents Alm3D As System.Windows.Forms.Label
    Friend WithEvents Alm3C As System.Windows.Forms.Label
    Friend WithEvents Alm3B As System.Windows.Forms.Label
    Friend WithEvents Alm3A As System.Windows.Forms.Label
    Friend WithEvents Alm39 As System.Windows.Forms.Label
    Friend WithEvents Alm38 As System.Windows.Forms.Label
    Friend WithEvents Alm37 As System.Windows.Forms.Label
    Friend WithEvents Alm36 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents txtVer01 As System.Windows.Forms.TextBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents btnRepeat4 As System.Windows.Forms.Button
    Friend WithEvents txtVer00 As System.Windows.Forms.TextBox
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents TH21 As System.Windows.Forms.TextBox
    Friend WithEvents TH19 As System.Windows.Forms.TextBox
    Friend WithEvents TH20 As System.Windows.Forms.TextBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents TH18 As System.Windows.Forms.TextBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents TH17 As System.Windows.Forms.TextBox
    Friend WithEvents TH15 As System.Windows.Forms.TextBox
    Friend WithEvents TH16 As System.Windows.Forms.TextBox
    Friend WithEvents Sd_srvc_FDh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_11h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_09h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_05h As System.Windows.Forms.Button
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Sd_user_0Eh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_7Ch As System.Windows.Forms.Button
    Friend WithEvents Sd_user_7Dh As System.Windows.Forms.Button
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Sd_user_7Bh As System.Windows.Forms.Button
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents btn_CmdSrvc As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E5h As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Sd_srvc_E7h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E6h As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Sd_srvc_D0h As System.Windows.Forms.Button
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Sd_user_FFh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_03h As System.Windows.Forms.Button
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents btnRepeat6 As System.Windows.Forms.Button
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents btn_sEQDAC As System.Windows.Forms.Button
    Friend WithEvents btn_EQDAC As System.Windows.Forms.Button
    Friend WithEvents txtEQDAC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtEQDAC1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbTMP_VVA As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTMP_PA As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTMP_FAN As System.Windows.Forms.ComboBox
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents Sd_srvc_E8h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E9h As System.Windows.Forms.Button
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents txtTEMP4 As System.Windows.Forms.TextBox
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents txtTEMP42 As System.Windows.Forms.TextBox
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents cmbTMP_VGS As System.Windows.Forms.ComboBox
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents txtVARCAPc As System.Windows.Forms.TextBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents viewCtrlMode As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents inputDuty As System.Windows.Forms.TextBox
    Friend WithEvents selectFanMode As System.Windows.Forms.ComboBox
    Friend WithEvents btnSFan As System.Windows.Forms.Button
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label

    Dim ver() As String                     '#455 バージョン用　'2013/12/02
    Dim lp As Integer
    ''' <summary>
    ''' Scratch text, rebuilt from the GBUCINFO buffer by btncGetProdId_Click.
    ''' </summary>
    Dim buf As String
    Dim ary() As String

    ''' <summary>
    ''' Status byte of the last SendCmd call; 0 means the device accepted the command, and any other
    ''' value is turned into text by RefDLL.ErrChk.
    ''' </summary>
    Dim ret As Byte
    Dim user As Byte
    ''' <summary>
    ''' Code the Direct Command page sends. It starts at 0, which btnSend_Click refuses, and
    ''' Sd_Cmd_Click sets it; it keeps its value afterwards, so SEND alone repeats the last chosen
    ''' command.
    ''' </summary>
    Dim intCmd As Integer
    Dim service As Integer

    Dim psctr As Byte
    Dim onsel As Byte

    Dim flg As Boolean

    Dim rptSel As Byte      ' #368 20130827

    Dim Alm() As String                 'ALM-code information 2013/03/11 #351
    Dim Par() As String                 'ALM-code information 2013/03/11 #351
    Dim Rsp() As Byte                   'ALM-code information 2013/03/11 #351

    ''' <summary>
    ''' Scratch values shared by btnRepeat1_Click, Pack and Unpack; each use overwrites them, so
    ''' they carry no meaning from one call to the next.
    ''' </summary>
    Dim TmpDbl As Double
    Dim TmpUSint As UInt32
    Dim TmpSint As Integer
    Dim TmpUSch As Byte
    Dim TmpSch As SByte

    Dim rsp_dat As Byte

    Dim FileInfo() As String                    ' #245
    ''' <summary>
    ''' CSV header columns pair by position with the nine fields that Timer1_Tick writes from Get
    ''' All Status; each name ends in a comma, as each value in the log line does.
    ''' </summary>
    Const Hdr1 = "PA Status,PA Power,Temperature,Step Att,Band Filter,PLL Reference,LED Indicate,Ext.Mute Control,OFF Selector,"      ' #479 Ext.Mute Control 追記　2014/11/28 #479
    ''' <summary>
    ''' Ten columns that pair by position with the nine alarm labels and txtOpTime in Timer1_Tick's
    ''' second loop, in that loop's order and not in GetFault_Click's order.
    ''' </summary>
    Const Hdr2 = "Total,PA Status,Temperature,PLL Lock,PLL Reference,Power Supply,Over Current,FAN,FAN Life,Operation Time,"               ' #248 Operation 追記　2015/03/03 #248 ' 2015/04/23 #248修正
    Private AutoDuty As String

    Private Sub BMIP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The service pages show only behind the service key that frm_MENU read from Service.ini.
        tsmPAGE3.Visible = RefDLL.isServise
        tsmPAGE4.Visible = RefDLL.isServise
        tsmPAGE6.Visible = RefDLL.isServise

        ' "Extend Menu" shows the controls that the designer hides and this form handles.
        If RefDLL.isDirect = True Then
            For Each c As Control In New Control() {Sd_Band_Universal, Sd_Band_Standard, _
                    Label44, txtGRef, Sd_Pll_Int, Sd_Pll_Ext, Label35, txtGLed, Sd_LED_En, Sd_LED_Dis, _
                    btnRFanTimer, btnRlutch, Label11, Panel4, Alm10, Alm11, Alm12, Alm13, Alm14, _
                    Label139, Panel10, Label42, Label140, Label141, btnSelFile, txtHexFile, btnSndFile, btnBUCReset, _
                    Label144, Label48, txtInterval, Label46, Label45, Label50, Label49, chkBS, chkFS, _
                    btn_FTable, btn_sFTable, cmbFrq, btnGetVersion, btncBUCResart, Label179, txtVer01, txtVer11, _
                    btn_CmdUser}
                ' Both properties are set, so a control the designer left disabled as well as
                ' hidden becomes usable.
                c.Visible = True
                c.Enabled = True
            Next
        End If

    End Sub

    Private Sub BMIP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The menu is only hidden while this window is open; closing it ends the program.
        frm_MENU.Close()
    End Sub

    ''' <summary>
    ''' Each menu item shows its page alone and turns GreenYellow; the Parm row and SEND belong to
    ''' the Direct Command page.
    ''' </summary>
    Private Sub tsmPAGE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPAGE1.Click, tsmPAGE2.Click, tsmPAGE3.Click, tsmPAGE4.Click, tsmPAGE5.Click, tsmPAGE6.Click

        ' The two arrays pair by index: menu item i shows page i, so a new page must be added to
        ' both at the same position.
        Dim items() As ToolStripMenuItem = {tsmPAGE1, tsmPAGE2, tsmPAGE3, tsmPAGE4, tsmPAGE5, tsmPAGE6}
        Dim pages() As GroupBox = {GroupBox1, GroupBox2, GroupBox3, GroupBox4, GroupBox5, GroupBox6}

        For i As Integer = 0 To items.Length - 1
            pages(i).Visible = (items(i) Is sender)
            items(i).BackColor = IIf(items(i) Is sender, Color.GreenYellow, Color.LightGray)
        Next
        For Each c As Control In New Control() {lblParm3, lblParm4, lblParm5, lblParm6, lblParm7, lblParm8, lblParm9, lblParm10, _
                txtParm3, txtParm4, txtParm5, txtParm6, txtParm7, txtParm8, txtParm9, txtParm10, btnSend}
            ' Only page 5, Direct Command, shows the Parm row and SEND; every other page hides
            ' them.
            c.Visible = (sender Is tsmPAGE5)
        Next

    End Sub

    Private Sub btn_EXIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EXIT.Click
        ' Closing this form raises FormClosed, which also closes frm_MENU and so ends the program;
        ' Cancel leaves everything open.
        If MsgBox("The program will be shut down.;" + vbCrLf + vbCrLf + _
                          "プログラムを終了します;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then Me.Close()
    End Sub

    ''' <summary>
    ''' Clear All is handled here and in btn_clrrd_Click, so one press empties both frames.
    ''' </summary>
    Private Sub btn_clrsd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clrsd.Click, btn_clrall.Click
        Sd_frame.Clear()
    End Sub

    Private Sub btn_clrrd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clrrd.Click, btn_clrall.Click
        Rd_frame.Clear()
    End Sub

    ''' <summary>
    ''' Command names by code, in RefDLL's order: code &amp;H02 is sent by RefDLL.GENBUC_SPAONOFF.
    ''' </summary>
    Shared ReadOnly CmdName As New Dictionary(Of Integer, String) From {
        {&H1, "GSYSSTATUS"}, {&H2, "SPAONOFF"}, {&H3, "SBUCADR"}, {&H4, "SCARFREQ"}, {&H5, "SATTGAIN"},
        {&H6, "GATTGAIN"}, {&H7, "RFANSTATUS"}, {&H8, "GFANSTATUS"}, {&H9, "GPSOUT_CH"}, {&HA, "GTEMP_CH"},
        {&HB, "GPAPWR"}, {&HC, "GSYSALARM"}, {&HD, "GBANDFILT"}, {&HE, "SBANDFILT"}, {&HF, "GPLLREF"},
        {&H10, "SPLLREF"}, {&H11, "GLEDONOFF"}, {&H12, "SLEDONOFF"}, {&H13, "GEXTPSONOFF"}, {&H14, "SEXTPSONOFF"},
        {&H15, "SFANCTRLMODE"}, {&H16, "SFANCTRLDUTY"}, {&H7B, "PROG_UPDATE"}, {&H7C, "SENDFILE"},
        {&H7D, "STATUSFILE"}, {&H7E, "BUC_RST"}, {&HFF, "GBUCADR"},
        {&HD0, "GPARAWPOWER"}, {&HD1, "GPACOMPTABLE"}, {&HD2, "SPACOMPTABLE"}, {&HD3, "GPAFREQTABLE"},
        {&HD4, "SPAFREQTABLE"}, {&HD5, "GPATEMPTABLE"}, {&HD6, "SPATEMPTABLE"}, {&HD7, "GPAPOLYTABLE"},
        {&HD8, "SPAPOLYTABLE"}, {&HD9, "GPARAWDATA"}, {&HDA, "GALARMLOG"}, {&HDB, "RALARMLOG"},
        {&HDC, "GPAOVERDET"}, {&HDD, "SPAOVERDET"}, {&HDE, "GPARAMVAL"}, {&HDF, "SPARAMVAL"}, {&HE0, "GDACCORR"},
        {&HE1, "SDACCORR"}, {&HE2, "SDACDATA"}, {&HE3, "GDACTABLE"}, {&HE4, "SDACTABLE"}, {&HE5, "GIDSRAWDATA"},
        {&HE6, "SIFEQCAP"}, {&HE7, "GIFEQCAP"}, {&HE8, "SEQDACVAL"}, {&HE9, "GEQDACVAL"}, {&HFA, "BUC_REBOOT"},
        {&HFB, "GBUCINFO"}, {&HFC, "SBUCINFO"}, {&HFD, "GSOFTWAREVER_EX"}, {&HFE, "SCMDALLOW"}}

    ''' <summary>
    ''' The log file that Get All Status writes while it repeats.
    ''' </summary>
    Private LogPath As String

    ''' <summary>
    ''' The one place every command goes through. It sends code with the numeric arguments p3 to p6
    ''' (ptr3 in place of p3 for a command that takes a buffer or a path) and the data bytes in data,
    ''' appends its line to Sd_frame and the reply's, or the error's, to Rd_frame, and returns True
    ''' when the device answered 0. The reply is then in RefDLL.intP2.
    ''' </summary>
    Private Function SendCmd(ByVal code As Integer, Optional ByVal p3 As UInteger = 0, Optional ByVal p4 As UInteger = 0, _
                             Optional ByVal p5 As UInteger = 0, Optional ByVal p6 As UInteger = 0, _
                             Optional ByVal data() As Byte = Nothing, Optional ByVal ptr3 As Object = Nothing) As Boolean

        ' Fresh 257-byte arrays (indexes 0 to 256) on every call, so the previous reply is gone
        ' and unused data bytes are zero; data longer than 257 bytes makes CopyTo throw before
        ' anything is sent.
        ReDim RefDLL.intP1(256)
        ReDim RefDLL.intP2(256)
        If data IsNot Nothing Then data.CopyTo(RefDLL.intP1, 0)
        RefDLL.intP3 = p3
        RefDLL.intP4 = p4
        RefDLL.intP5 = p5
        RefDLL.intP6 = p6

        ' The request line reads, for example, "05h SATTGAIN 3 0 0 0" for SendCmd(&H5, 3). A code
        ' missing from CmdName throws KeyNotFoundException here, after the buffers were reset but
        ' before anything is logged or sent.
        Sd_frame.AppendText(Format(code, "X2") & "h " & CmdName(code) & " " & p3 & " " & p4 & " " & p5 & " " & p6 & _
                            If(data Is Nothing, "", " " & RefDLL.Bparam(data)) & vbCrLf)
        ' The function is found by reflection as the shared method GENBUC_ plus the command's
        ' name, so each CmdName entry must match a method of RefDLL exactly, or GetMethod returns
        ' Nothing and the call throws. The third argument is ptr3 when a caller passed one and
        ' RefDLL.intP3 otherwise; the reply is then read from RefDLL.intP2.
        ret = GetType(RefDLL).GetMethod("GENBUC_" & CmdName(code)).Invoke(Nothing, New Object() _
                  {RefDLL.intP1, RefDLL.intP2, If(ptr3, RefDLL.intP3), RefDLL.intP4, RefDLL.intP5, RefDLL.intP6})
        ' On success the reply bytes are shown as RefDLL.Bparam formats them; on failure only the
        ' error text appears, and the caller sees False.
        Rd_frame.AppendText(IIf(ret = 0, RefDLL.Bparam(RefDLL.intP2), RefDLL.ErrChk(ret)) & vbCrLf)

        Return ret = 0
    End Function

    ''' <summary>
    ''' The value of n reply bytes from pos, high byte first; signed reads them as two's complement.
    ''' </summary>
    Private Function RdVal(ByVal pos As Integer, ByVal n As Integer, Optional ByVal signed As Boolean = False) As Long
        ' UInteger holds at most four bytes; with n above 4, the earlier bytes are shifted out.
        Dim v As UInteger = 0
        For i As Integer = pos To pos + n - 1
            ' Example: bytes 01 2C at pos give 1 * 256 + 44 = 300, which callers that hold tenths
            ' show as 30.0.
            v = (v << 8) Or RefDLL.intP2(i)
        Next
        ' Signed, the same bytes count as two's complement of n bytes: FF 38 gives -200 rather
        ' than 65336, and one byte E2 gives -30.
        If signed = True Then Return CLng(RefDLL.UStoS(v, n))
        Return v
    End Function

    ''' <summary>
    ''' Shows alarm flag i of the reply on lbl: " Normal" on Silver, " Alarm" on Red.
    ''' </summary>
    Private Sub ShowAlm(ByVal lbl As Label, ByVal i As Integer)
        ' Any non-zero flag byte counts as an alarm, not only 1.
        lbl.Text = IIf(RefDLL.intP2(i) = 0, " Normal", " Alarm")
        lbl.BackColor = IIf(RefDLL.intP2(i) = 0, Color.Silver, Color.Red)
    End Sub

    ''' <summary>
    ''' A software version of the reply, major and minor from pos: "1.02".
    ''' </summary>
    Private Function VerText(ByVal pos As Integer) As String
        ' The minor part is padded to two digits: bytes 1 and 2 give "1.02", bytes 1 and 15 give
        ' "1.15".
        Return RefDLL.intP2(pos) & "." & Format(RefDLL.intP2(pos + 1), "00")
    End Function

    Private Sub GetAllStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetAllStatus.Click

        If SendCmd(&H1) = False Then Exit Sub
        ' Reply layout: byte 0 power state, bytes 1-2 signed power in tenths, byte 3 signed
        ' temperature, byte 4 attenuation in half steps, bytes 5 to 9 settings; for each of them
        ' only 1 selects the first text, and any other value the second.
        txtGPST.Text = IIf(RefDLL.intP2(0) = 1, "ON", "OFF")
        txtPW.Text = Format(RdVal(1, 2, True) / 10, "0.0")
        txtTMP.Text = RdVal(3, 1, True)
        ' Half steps: byte 7 shows as 3.5.
        txtGATT.Text = Format(RefDLL.intP2(4) * 0.5, "0.0")
        txtGBand.Text = IIf(RefDLL.intP2(5) = 1, "Universal", "Standard")
        txtGRef.Text = IIf(RefDLL.intP2(6) = 1, "External", "Internal")
        txtGLed.Text = IIf(RefDLL.intP2(7) = 1, "Enable", "Disable")
        txtGEmute.Text = IIf(RefDLL.intP2(8) = 1, "Enable", "Disable")
        txtGOffsel.Text = IIf(RefDLL.intP2(9) = 1, "Short", "Open")

    End Sub

    Private Sub GetFault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetFault.Click

        If SendCmd(&HC) = False Then Exit Sub
        ' The flags stand in the order of the Alarm&Monitor page's Detail ALARM column (Alm30..Alm3H).
        ShowAlm(Alm00, 0) : ShowAlm(Alm01, 1) : ShowAlm(Alm06, 2) : ShowAlm(Alm03, 3) : ShowAlm(Alm02, 4)
        ' Bytes 6, 8 to 10 and 12 are not shown on this page; the labels take bytes 0 to 5, 7, 11
        ' and 13 in the order listed.
        ShowAlm(Alm05, 5) : ShowAlm(Alm04, 7) : ShowAlm(Alm08, &HB) : ShowAlm(Alm07, &HD)
        ' Operation time is bytes 18 to 21, unsigned and high byte first.
        txtOpTime.Text = RdVal(18, 4)

        ' AndAlso keeps GALARMLOG unsent outside Direct mode, where its labels stay hidden.
        If RefDLL.isDirect = True AndAlso SendCmd(&HDA) = True Then
            ShowAlm(Alm10, 0) : ShowAlm(Alm11, 1) : ShowAlm(Alm13, 3) : ShowAlm(Alm12, 4) : ShowAlm(Alm14, 7)
        End If

    End Sub

    Private Sub GetProdID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetProdID.Click

        ' The three commands do not depend on each other: a failure of one leaves its field
        ' unchanged, and the next is still sent.
        If SendCmd(&HFF) = True Then txtAddr.Text = RefDLL.intP2(0)
        ' GBUCINFO takes a buffer as its third argument; a new one is made before each call so no
        ' earlier text is left in it.
        ReDim RefDLL.ptrP3(256)
        ' The number comes from bytes 0-1 of intP2, not from the buffer.
        If SendCmd(&HFB, ptr3:=RefDLL.ptrP3) = True Then txtPwCls.Text = RdVal(0, 2)
        If SendCmd(&HFD) = True Then txtVer.Text = VerText(0)

    End Sub

    Private Sub Sd_Tx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_Tx_En.Click, Sd_Tx_Dis.Click
        ' Enable sends 1 and Disable 0; on success the field takes the clicked button's caption in
        ' capitals, without reading the state back.
        If SendCmd(&H2, IIf(sender Is Sd_Tx_En, 1, 0)) = True Then txtGPST.Text = UCase(sender.Text)
    End Sub

    Private Sub Sd_Att_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_Att_Set.Click
        If cmbSatt.SelectedIndex < 0 Then Exit Sub
        ' The value sent is the list position, not the text, so reordering the list items changes
        ' what is sent.
        If SendCmd(&H5, cmbSatt.SelectedIndex) = True Then txtGATT.Text = cmbSatt.Text
    End Sub

    Private Sub Sd_Band_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_Band_Universal.Click, Sd_Band_Standard.Click
        ' On success the field shows the caption of the clicked button.
        If SendCmd(&HE, IIf(sender Is Sd_Band_Universal, 1, 0)) = True Then txtGBand.Text = sender.Text
    End Sub

    ''' <summary>
    ''' SEXTPSONOFF sends both settings: the clicked one, and the other as its field shows it.
    ''' </summary>
    Private Sub Sd_ExtPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_ExtPS_En.Click, Sd_ExtPS_Dis.Click, Sd_ExtPS_Open.Click, Sd_ExtPS_Short.Click

        ' Only one of the two settings comes from the click; the other is read from its display
        ' field, so the field must hold what the device currently has.
        Dim emute As String = IIf(sender Is Sd_ExtPS_En Or sender Is Sd_ExtPS_Dis, sender.Text, txtGEmute.Text)
        Dim offsel As String = IIf(sender Is Sd_ExtPS_Open Or sender Is Sd_ExtPS_Short, sender.Text, txtGOffsel.Text)

        ' Comparisons ignore case under Option Compare Text. Example: clicking Short while
        ' txtGEmute shows "Enable" sends 1 and 1.
        If SendCmd(&H14, IIf(emute = "Enable", 1, 0), IIf(offsel = "Short", 1, 0)) = True Then
            ' Any text other than Enable or Short, a blank field included, is sent as 0 and shown
            ' as Disable or Open.
            txtGEmute.Text = IIf(emute = "Enable", "Enable", "Disable")
            txtGOffsel.Text = IIf(offsel = "Short", "Short", "Open")
        End If

    End Sub

    Private Sub Sd_Pll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_Pll_Int.Click, Sd_Pll_Ext.Click
        If SendCmd(&H10, IIf(sender Is Sd_Pll_Ext, 1, 0)) = True Then txtGRef.Text = sender.Text
    End Sub

    Private Sub Sd_LED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_LED_En.Click, Sd_LED_Dis.Click
        If SendCmd(&H12, IIf(sender Is Sd_LED_En, 1, 0)) = True Then txtGLed.Text = sender.Text
    End Sub

    Private Sub Sd_Addr_Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sd_Addr_Set.Click
        If cmbSaddr.SelectedIndex < 0 Then Exit Sub
        ' As with attenuation, the list position is sent as the address.
        If SendCmd(&H3, cmbSaddr.SelectedIndex) = True Then txtAddr.Text = cmbSaddr.Text
    End Sub

    Private Sub btnRFanTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRFanTimer.Click
        ' The result of RFANSTATUS appears only in the frames.
        SendCmd(&H7)
    End Sub

    Private Sub btnRlutch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRlutch.Click

        ' Once the device clears the latched alarms, the labels are reset locally, without reading
        ' the log back.
        If SendCmd(&HDB) = False Then Exit Sub
        For Each lbl As Label In New Label() {Alm10, Alm11, Alm12, Alm13, Alm14}
            lbl.Text = " Normal"
            lbl.BackColor = Color.Silver
        Next

    End Sub

    Private Sub btnSelFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFile.Click
        Dim dlg As New OpenFileDialog
        ' Only the path is chosen here; nothing is sent until Step2.
        If dlg.ShowDialog() = DialogResult.OK Then txtHexFile.Text = dlg.FileName
    End Sub

    ''' <summary>
    ''' Update Software, Step2: the update mode, the file, then its status as the device received it.
    ''' </summary>
    Private Sub btnSndFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndFile.Click
        ' AndAlso makes each step wait for the previous one to succeed: the file is sent only
        ' after the update mode was accepted, and its status is read only after the file went
        ' through. The path string itself is passed as the third argument.
        If SendCmd(&H7B, 1) = True AndAlso SendCmd(&H7C, ptr3:=txtHexFile.Text) = True Then SendCmd(&H7D)
    End Sub

    Private Sub btnBUCReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBUCReset.Click
        SendCmd(&H7E)
    End Sub

    ''' <summary>
    ''' Get All Status: the USER PAGE's Gets once; with an interval in txtInterval (0.1 to 10 sec)
    ''' again on Timer1 until pressed again, each round logged to a CSV file beside the program.
    ''' </summary>
    Private Sub btnRepeat1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeat1.Click

        ' A second press only stops the timer; no final round runs and the log stays as it is.
        If Timer1.Enabled = True Then
            Timer1.Stop()
            Exit Sub
        End If

        ' Val takes the leading number of the text: "0.5" gives 500 ms; blank or "abc" gives 0,
        ' which is out of range, so no log is opened and only the single round below runs.
        TmpDbl = Val(txtInterval.Text)
        If TmpDbl >= 0.1 And TmpDbl <= 10 Then
            ' A new file is named after the start time for each run, so runs never append to each
            ' other.
            LogPath = Application.StartupPath & "\Status_" & Format(Now, "yyyyMMdd_HHmmss") & ".csv"
            ' False overwrites any file of that name, and the header is written before any data
            ' line.
            My.Computer.FileSystem.WriteAllText(LogPath, Hdr1 & Hdr2 & vbCrLf, False)
            Timer1.Interval = CInt(TmpDbl * 1000)
            Timer1.Start()
        End If
        ' The first round runs at once, not one interval later.
        Timer1_Tick(sender, e)

    End Sub

    ''' <summary>
    ''' One round of Get All Status: each Get whose "Execute" box is checked; while Timer1 repeats,
    ''' the fields go to the log as a CSV line, blank where a Get did not run.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim line As String = ""

        ' Get All Status and the fault read run only if their Execute boxes are checked; the
        ' product ID is read in every round.
        If chkBS.Checked = True Then GetAllStatus_Click(sender, e)
        If chkFS.Checked = True Then GetFault_Click(sender, e)
        GetProdID_Click(sender, e)
        ' A single round with the timer stopped ends here, so nothing is written and LogPath is
        ' not needed.
        If Timer1.Enabled = False Then Exit Sub

        For Each c As Control In New Control() {txtGPST, txtPW, txtTMP, txtGATT, txtGBand, txtGRef, txtGLed, txtGEmute, txtGOffsel}
            ' An unchecked group still writes its commas, so every line has 19 values under the 19
            ' header columns. A Get that failed leaves its fields as they were, and the line
            ' repeats their previous text.
            line = line & IIf(chkBS.Checked, Trim(c.Text), "") & ","
        Next
        For Each c As Control In New Control() {Alm00, Alm03, Alm04, Alm01, Alm06, Alm08, Alm07, Alm02, Alm05, txtOpTime}
            line = line & IIf(chkFS.Checked, Trim(c.Text), "") & ","
        Next
        ' True appends to the file that btnRepeat1_Click created with the header.
        My.Computer.FileSystem.WriteAllText(LogPath, line & vbCrLf, True)

    End Sub

    ''' <summary>
    ''' The Alarm&amp;Monitor page's rows: flag i of GSYSALARM and GALARMLOG is shown on the labels
    ''' whose names end in Mid(AlmRow, i + 1, 1), Alm3x now and Alm4x latched.
    ''' </summary>
    Const AlmRow = "0123456789ABCDEFGH"

    Private Function AlmLabel(ByVal column As Integer, ByVal i As Integer) As Label
        ' Controls.Find searches nested containers too. Example: column 3 and i = 10 give
        ' Mid(AlmRow, 11, 1) = "A", so label Alm3A; if no control has the name, indexing the empty
        ' result throws IndexOutOfRangeException.
        Return Me.Controls.Find("Alm" & column & Mid(AlmRow, i + 1, 1), True)(0)
    End Function

    Private Sub GetAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetAlarm.Click
        If SendCmd(&HC) = False Then Exit Sub
        ' AlmRow has 18 characters, so flags 0 to 17 go to labels Alm30 to Alm3H, and all 18 must
        ' exist.
        For i As Integer = 0 To Len(AlmRow) - 1
            ShowAlm(AlmLabel(3, i), i)
        Next
    End Sub

    Private Sub GetAlmLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetAlmLog.Click
        ' The latched log uses the same flag positions as GSYSALARM, shown on the Alm4x labels.
        If SendCmd(&HDA) = False Then Exit Sub
        For i As Integer = 0 To Len(AlmRow) - 1
            ShowAlm(AlmLabel(4, i), i)
        Next
    End Sub

    Private Sub btnRlutch2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRlutch2.Click
        ' As on the USER PAGE, labels are reset only after the device accepted the clear, and the
        ' log is not read back.
        If SendCmd(&HDB) = False Then Exit Sub
        For i As Integer = 0 To Len(AlmRow) - 1
            AlmLabel(4, i).Text = " Normal"
            AlmLabel(4, i).BackColor = Color.Silver
        Next
    End Sub

    Private Sub btn_GetFanStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GetFanStat.Click
        If SendCmd(&H8) = False Then Exit Sub
        ' Reply layout: byte 0 duty, byte 1 fan alarm flag, bytes 2 to 5 unsigned operation time.
        txtDuty.Text = RefDLL.intP2(0)
        ShowAlm(Alm25, 1)
        txtOpTime2.Text = RdVal(2, 4)
    End Sub

    Private Sub btnGetPowSt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPowSt.Click
        If SendCmd(&H1) = True Then txtGPST1.Text = IIf(RefDLL.intP2(0) = 1, "ON", "OFF")
    End Sub

    ''' <summary>
    ''' Reads GTEMP_CH into the given fields, TEMP1 first.
    ''' </summary>
    Private Function GetTemps(ByVal ParamArray fields() As TextBox) As Boolean
        ' On failure the fields keep their text and the caller gets False.
        If SendCmd(&HA) = False Then Return False
        For i As Integer = 0 To fields.Length - 1
            ' One signed byte per field, as many as fields are given; further reply bytes are
            ' ignored. Example: E2 shows -30.
            fields(i).Text = RdVal(i, 1, True)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reads GIDSRAWDATA into the given fields (Amp), IDS1 first.
    ''' </summary>
    Private Function GetIDS(ByVal ParamArray fields() As TextBox) As Boolean
        If SendCmd(&HE5) = False Then Return False
        For i As Integer = 0 To fields.Length - 1
            ' Two unsigned bytes per field, shown in tenths: 00 7B shows 12.3.
            fields(i).Text = Format(RdVal(2 * i, 2) / 10, "0.0")
        Next
        Return True
    End Function

    Private Sub btnGMon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGMon.Click

        ' The results of GetTemps and GetIDS are not checked, so each later command is still sent
        ' if one fails.
        GetTemps(txtTMP1, txtTMP2, txtTMP3, txtTMP4)
        If SendCmd(&H9) = True Then
            ' Four supply readings, two unsigned bytes each, in tenths.
            txtPS1.Text = Format(RdVal(0, 2) / 10, "0.0")
            txtPS2.Text = Format(RdVal(2, 2) / 10, "0.0")
            txtPS3.Text = Format(RdVal(4, 2) / 10, "0.0")
            txtPS4.Text = Format(RdVal(6, 2) / 10, "0.0")
        End If
        If SendCmd(&HB) = True Then
            ' Two power readings, signed, so a negative value in tenths is possible.
            txtPW1s.Text = Format(RdVal(0, 2, True) / 10, "0.0")
            txtPW2s.Text = Format(RdVal(2, 2, True) / 10, "0.0")
        End If
        GetIDS(TextIDS1, TextIDS2, TextIDS3, TextIDS4)

    End Sub

    Private Sub btnRepeat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeat2.Click
        ' Each handler sends its own commands and updates its own fields; one failure does not
        ' stop the rest.
        GetAlarm_Click(sender, e)
        GetAlmLog_Click(sender, e)
        btn_GetFanStat_Click(sender, e)
        btnGetPowSt_Click(sender, e)
        btnGMon_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The temperature alarms' labels and flags show the temperatures behind those alarms.
    ''' </summary>
    Private Sub TempAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Alm37.Click, Alm38.Click, Alm39.Click, Alm3A.Click, Alm47.Click, Alm48.Click, Alm49.Click, Alm4A.Click, Label39.Click, Label52.Click, Label53.Click, Label68.Click
        ' Only the first three monitor fields are read; txtTMP4 keeps its text.
        GetTemps(txtTMP1, txtTMP2, txtTMP3)
    End Sub

    ''' <summary>
    ''' A numeric argument from a field's text: StoUS's two's complement in two bytes, 0 for a
    ''' blank or non-numeric field.
    ''' </summary>
    Private Function Arg(ByVal text As String) As UInteger
        ' StoUS returns hex digits, which "&H" turns into a number: "300" gives 012C, which is
        ' 300, and "-1" gives FFFF, which is 65535.
        Return CUInt("&H" & RefDLL.StoUS(text, 2))
    End Function

    ''' <summary>
    ''' The data bytes of fields, in the order given, high byte first: field k takes
    ''' widths(k Mod widths.Length) bytes (-4 for a single) and is scaled by scales(k Mod
    ''' scales.Length) (10 for tenths); a ComboBox gives the index of its text. Signed values are
    ''' written by StoUS in two's complement.
    ''' </summary>
    Private Function Pack(ByVal widths() As Integer, ByVal scales() As Integer, ByVal ParamArray fields() As Control) As Byte()

        Dim data As New List(Of Byte)
        Dim n As Integer

        For k As Integer = 0 To fields.Length - 1
            ' Widths repeat over the fields. Example: {1, 2, 2} over six fields gives 1, 2, 2, 1,
            ' 2, 2, which is 10 bytes.
            n = widths(k Mod widths.Length)
            If n = -4 Then
                ' GetBytes follows the machine's byte order; on a little-endian machine the
                ' reverse puts the high byte first, as the rest of the data is.
                Dim b() As Byte = BitConverter.GetBytes(CSng(Val(fields(k).Text)))
                Array.Reverse(b)
                data.AddRange(b)
                Continue For
            End If
            If TypeOf fields(k) Is ComboBox Then
                ' The index of the text, masked to one byte: text that is not in the list gives
                ' -1, which is sent as FF. With a width of 2 the high byte is 0.
                TmpUSint = CType(fields(k), ComboBox).Items.IndexOf(fields(k).Text) And &HFF
            ElseIf n = 4 Then
                ' Four-byte fields skip StoUS and the scale: Val's number is rounded to a whole
                ' one, and a negative value makes CUInt throw OverflowException.
                TmpUSint = CUInt(Val(fields(k).Text))
            Else
                ' Example: "-3.5" with scale 10 and width 2 becomes -35, which StoUS writes as
                ' FFDD, sent as FF then DD.
                TmpUSint = CUInt("&H" & RefDLL.StoUS(Val(fields(k).Text) * scales(k Mod scales.Length), n))
            End If
            For i As Integer = n - 1 To 0 Step -1
                data.Add((TmpUSint >> (8 * i)) And &HFF)
            Next
        Next

        Return data.ToArray()
    End Function

    ''' <summary>
    ''' Shows the reply from byte pos on in fields, in Pack's layout: the inverse of Pack. pos is
    ''' left past the last field.
    ''' </summary>
    Private Sub Unpack(ByRef pos As Integer, ByVal widths() As Integer, ByVal scales() As Integer, ByVal ParamArray fields() As Control)

        Dim n As Integer

        For k As Integer = 0 To fields.Length - 1
            n = widths(k Mod widths.Length)
            If n = -4 Then
                Dim b(3) As Byte
                ' The four bytes are reversed back into the machine's order before being read as a
                ' single.
                Array.Copy(RefDLL.intP2, pos, b, 0, 4)
                Array.Reverse(b)
                fields(k).Text = BitConverter.ToSingle(b, 0)
                pos += 4
                Continue For
            End If
            ' Widths below 4 read signed, and 4 reads unsigned, matching what Pack writes for
            ' each.
            TmpDbl = RdVal(pos, n, n < 4)
            If TypeOf fields(k) Is ComboBox Then
                ' The reply byte is taken as a list index, so it must lie within the ComboBox's
                ' items.
                fields(k).Text = CType(fields(k), ComboBox).Items(TmpDbl)
            ElseIf scales(k Mod scales.Length) = 10 Then
                fields(k).Text = Format(TmpDbl / 10, "0.0")
            Else
                fields(k).Text = TmpDbl
            End If
            ' pos is ByRef, so the caller sees where the next block starts; Thresholds relies on
            ' this to read its groups one after another.
            pos += n
        Next

    End Sub

    Private Sub btn_TMP_CMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TMP_CMP.Click
        GetTemps(txtTEMP1, txtTEMP2, txtTEMP3)
    End Sub

    Private Sub btn_Pmon_CMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Pmon_CMP.Click
        ' Six two-byte signed values: the scales repeat as given, so txtDet11 and txtDet21 are raw
        ' and the other four are tenths; the reply alternates between the 1 and 2 fields.
        If SendCmd(&HD0) = True Then Unpack(0, {2}, {1, 1, 10, 10, 10, 10}, txtDet11, txtDet21, txtDet12, txtDet22, txtDet13, txtDet23)
    End Sub

    ''' <summary>
    ''' A Get and its Set (code + 1) on the same fields: setting sends the fields packed, else the
    ''' Get's reply is shown in them. p3 is the first argument of both.
    ''' </summary>
    Private Sub GetSet(ByVal setting As Boolean, ByVal code As Integer, ByVal p3 As UInteger, ByVal widths() As Integer, ByVal scales() As Integer, ByVal ParamArray fields() As Control)
        ' The Set code is always the Get code plus 1: GDACCORR to SDACCORR, GDACTABLE to
        ' SDACTABLE, GPACOMPTABLE to SPACOMPTABLE, GPAPOLYTABLE to SPAPOLYTABLE. Setting does not
        ' read the values back.
        If setting = True Then
            SendCmd(code + 1, p3, data:=Pack(widths, scales, fields))
        ElseIf SendCmd(code, p3) = True Then
            Unpack(0, widths, scales, fields)
        End If
    End Sub

    ''' <summary>
    ''' GDACCORR/SDACCORR and GDACTABLE/SDACTABLE serve both pages: the first argument is 0 for the
    ''' VVAs (Compensation) and 1 for the VGSs (Compensation VGS).
    ''' </summary>
    Private Sub VvaCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_VVA_CMP.Click, btn_sVVA_CMP.Click
        ' Each of the two entries is a one-byte list index and two signed two-byte values, 10
        ' bytes in all, sent with first argument 0.
        GetSet(sender Is btn_sVVA_CMP, &HE0, 0, {1, 2, 2}, {1}, cmbVVA1, txtVVA01, txtVVA11, cmbVVA2, txtVVA02, txtVVA12)
    End Sub

    Private Sub VvaTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVvaTbl.Click, btnsVvaTbl.Click
        ' Five rows of one byte and two two-byte values, 25 bytes, all raw since the scale is 1.
        GetSet(sender Is btnsVvaTbl, &HE3, 0, {1, 2, 2}, {1}, Ttbl00, Vtbl10, Vtbl20, Ttbl01, Vtbl11, Vtbl21, Ttbl02, Vtbl12, Vtbl22, Ttbl03, Vtbl13, Vtbl23, Ttbl04, Vtbl14, Vtbl24)
    End Sub

    Private Sub btn_VCAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_VCAP.Click
        ' Byte 0 signed and raw, bytes 1-2 signed in tenths.
        If SendCmd(&HE7) = True Then Unpack(0, {1, 2}, {1, 10}, txtVARCAP, txtVARCAPc)
    End Sub

    Private Sub btn_sVCAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sVCAP.Click
        ' Only txtVARCAP is sent, as the first argument; txtVARCAPc is not.
        SendCmd(&HE6, Arg(txtVARCAP.Text))
    End Sub

    Private Sub PowerOffsetTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPTbl.Click, btnsGPTbl.Click
        ' The table is chosen by the frequency's text as the first argument. Nine one-byte signed
        ' values; scales repeat as 1, 10, 10, so each T value is raw and each P value is in
        ' tenths, which keeps a P value within what one byte holds.
        GetSet(sender Is btnsGPTbl, &HD1, Arg(cmbFrq.Text), {1}, {1, 10, 10}, Ttbl0, Ptbl00, Ptbl10, Ttbl1, Ptbl01, Ptbl11, Ttbl2, Ptbl02, Ptbl12)
    End Sub

    Private Sub btn_FTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_FTable.Click
        ' Two unsigned bytes, chosen by the same frequency text as the first argument.
        If SendCmd(&HD3, Arg(cmbFrq.Text)) = True Then txtFrq.Text = RdVal(0, 2)
    End Sub

    Private Sub btn_sFTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sFTable.Click
        ' The entry's index goes as the first argument and the new frequency as the second, both
        ' through Arg.
        SendCmd(&HD4, Arg(cmbFrq.Text), Arg(txtFrq.Text))
    End Sub

    Private Sub Polynomial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoly.Click, btnsPoly.Click
        ' Twelve singles, 48 bytes, alternating between the a0x and a1x fields.
        GetSet(sender Is btnsPoly, &HD7, 0, {-4}, {1}, a00, a10, a01, a11, a02, a12, a03, a13, a04, a14, a05, a15)
    End Sub

    Private Sub btnRepeat3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeat3.Click
        btn_TMP_CMP_Click(sender, e)
        btn_Pmon_CMP_Click(sender, e)
        ' The Get button is passed as sender so setting is False; any sender other than the Set
        ' button would do the same.
        VvaCorr_Click(btn_VVA_CMP, e)
        VvaTable_Click(btnVvaTbl, e)
        btn_VCAP_Click(sender, e)
        PowerOffsetTable_Click(btnGPTbl, e)
        btn_FTable_Click(sender, e)
        Polynomial_Click(btnPoly, e)
    End Sub

    ''' <summary>
    ''' Gets (setting False) or sets the Threshold Parameter block, in GPARAMVAL's layout: Detect
    ''' and Cancel row by row, the second column, the sensors' offsets and gains (singles), then the
    ''' Temp sensor selection.
    ''' </summary>
    Private Sub Thresholds(ByVal setting As Boolean)

        Dim groups()() As Control = {
            New Control() {TH00, cTH00, TH01, cTH01, TH02, cTH02, TH03, cTH03},
            New Control() {TH04, cTH04, TH05, cTH05, TH06, cTH06, TH07, cTH07, TH08, cTH08, TH09, cTH09,
                           TH10, cTH10, TH11, cTH11, TH12, cTH12, TH13, cTH13, TH14, cTH14, TH15, cTH15},
            New Control() {TH25, TH17, TH18, TH19, TH20, TH21, TH22, TH23, TH24, TH16},
            New Control() {TH50, TH51, TH54, TH55, TH58, TH59},
            New Control() {cmbTMP_FAN, cmbTMP_PA, cmbTMP_VVA, cmbTMP_VGS}}
        ' Group 2 mixes widths: TH25 two bytes, TH17 one, TH18 two, TH19 to TH24 one each, TH16
        ' four; scales make the first three tenths and the rest raw.
        Dim widths()() As Integer = {({1}), ({2}), ({2, 1, 2, 1, 1, 1, 1, 1, 1, 4}), ({-4}), ({1})}
        Dim scales()() As Integer = {({1}), ({10}), ({10, 10, 10, 1, 1, 1, 1, 1, 1, 1}), ({1}), ({1})}
        Dim data As New List(Of Byte)
        ' The groups take 8, 48, 15, 24 and 4 bytes, so they start at bytes 0, 8, 56, 71 and 95,
        ' and the block is 99 bytes long.
        Dim pos As Integer = 0

        If setting = True Then
            For g As Integer = 0 To groups.Length - 1
                data.AddRange(Pack(widths(g), scales(g), groups(g)))
            Next
            ' Setting sends the whole block as one packet and does not read it back.
            SendCmd(&HDF, data:=data.ToArray())
        ElseIf SendCmd(&HDE) = True Then
            For g As Integer = 0 To groups.Length - 1
                ' pos moves on after each group, so the groups must be listed in the device's
                ' order.
                Unpack(pos, widths(g), scales(g), groups(g))
            Next
        End If

    End Sub

    Private Sub Thresholds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetThresh.Click, btnSetThresh.Click
        Thresholds(sender Is btnSetThresh)
    End Sub

    Private Sub btncGetProdId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncGetProdId.Click

        ReDim RefDLL.ptrP3(256)
        If SendCmd(&HFB, ptr3:=RefDLL.ptrP3) = False Then Exit Sub
        ' The text comes back zero-terminated in the buffer.
        buf = ""
        ' Reading stops at the first zero; a buffer with no zero gives all 257 characters, one per
        ' byte.
        For Each b As Byte In RefDLL.ptrP3
            If b = 0 Then Exit For
            buf = buf & Chr(b)
        Next
        txtcProd00.Text = buf
        ' The same GBUCINFO call fills the buffer and intP2, so the number comes from bytes 0-1 of
        ' the reply.
        txtcProd04.Text = RdVal(0, 2)

    End Sub

    Private Sub btncSetProdId_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncSetProdId.Click
        ' A fresh buffer has zeros past the text, where btncGetProdId_Click stops reading.
        ReDim RefDLL.ptrP3(256)
        RefDLL.Txt2Byte(Strings.Left(txtcProd00.Text, 256)).CopyTo(RefDLL.ptrP3, 0)
        ' The text goes as the buffer in place of the first argument, and the number as the second
        ' argument.
        SendCmd(&HFC, p4:=Arg(txtcProd04.Text), ptr3:=RefDLL.ptrP3)
    End Sub

    Private Sub btnGetVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetVersion.Click
        If SendCmd(&HFD) = False Then Exit Sub
        ' Reply layout: bytes 0-1 and 3-4 are versions, shown as major.minor; bytes 2 and 5 are
        ' shown raw.
        txtVer00.Text = VerText(0)
        txtVer10.Text = RefDLL.intP2(2)
        txtVer01.Text = VerText(3)
        txtVer11.Text = RefDLL.intP2(5)
    End Sub

    Private Sub btncBUCResart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncBUCResart.Click
        ' BUC_REBOOT takes no arguments; the result appears only in the frames.
        SendCmd(&HFA)
    End Sub

    Private Sub btnRepeat4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeat4.Click
        ' These run one after another, each with its own commands; a failure of one does not stop
        ' the others.
        Thresholds(False)
        btncGetProdId_Click(sender, e)
        btnGetVersion_Click(sender, e)
    End Sub

    Private Sub btn_IDS_CMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_IDS_CMP.Click
        ' Three temperatures and two currents in tenths, read with the same commands as the
        ' monitor page.
        GetTemps(txtTEMP12, txtTEMP22, txtTEMP32)
        GetIDS(txtIDS1, txtIDS2)
    End Sub

    Private Sub VgsCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_VGS_CMP.Click, btn_sVGS_CMP.Click
        ' The same commands as the VVA page, told apart only by first argument 1.
        GetSet(sender Is btn_sVGS_CMP, &HE0, 1, {1, 2, 2}, {1}, cmbVGS1, txtVGS01, txtVGS11, cmbVGS2, txtVGS02, txtVGS12)
    End Sub

    Private Sub VgsTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVgsTbl.Click, btnsVgsTbl.Click
        ' Same layout as the VVA table, 25 bytes, with first argument 1.
        GetSet(sender Is btnsVgsTbl, &HE3, 1, {1, 2, 2}, {1}, Ttbl10, Vtbl30, Vtbl40, Ttbl11, Vtbl31, Vtbl41, Ttbl12, Vtbl32, Vtbl42, Ttbl13, Vtbl33, Vtbl43, Ttbl14, Vtbl34, Vtbl44)
    End Sub

    ''' <summary>
    ''' Direct Command: a command button chooses its code (from its name, Sd_user_01h is 01h) and
    ''' sends it with the Parm row.
    ''' </summary>
    Private Sub Sd_Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Sd_user_01h.Click, Sd_user_02h.Click, Sd_user_04h.Click, Sd_user_06h.Click, Sd_user_07h.Click, Sd_user_08h.Click,
            Sd_user_0Ah.Click, Sd_user_0Bh.Click, Sd_user_0Ch.Click, Sd_user_0Dh.Click, Sd_user_0Fh.Click, Sd_user_10h.Click,
            Sd_user_12h.Click, Sd_user_13h.Click, Sd_user_14h.Click, Sd_user_15h.Click, Sd_user_16h.Click, Sd_user_7Eh.Click,
            Sd_srvc_D1h.Click, Sd_srvc_D2h.Click, Sd_srvc_D3h.Click, Sd_srvc_D4h.Click, Sd_srvc_D5h.Click, Sd_srvc_D6h.Click,
            Sd_srvc_D7h.Click, Sd_srvc_D8h.Click, Sd_srvc_D9h.Click, Sd_srvc_DAh.Click, Sd_srvc_DBh.Click, Sd_srvc_DCh.Click,
            Sd_srvc_DDh.Click, Sd_srvc_DEh.Click, Sd_srvc_DFh.Click, Sd_srvc_E0h.Click, Sd_srvc_E1h.Click, Sd_srvc_E2h.Click,
            Sd_srvc_E3h.Click, Sd_srvc_E4h.Click, Sd_srvc_FAh.Click, Sd_srvc_FBh.Click, Sd_srvc_FCh.Click, Sd_srvc_FEh.Click

        ' Both name prefixes, "Sd_user_" and "Sd_srvc_", are 8 characters long, so characters 9-10
        ' are the code: Sd_srvc_D1h gives "D1", which is &HD1. A button renamed away from this
        ' pattern sends a wrong code or throws.
        intCmd = CInt("&H" & Mid(sender.Name, 9, 2))
        btnSend_Click(sender, e)

    End Sub

    ''' <summary>
    ''' SEND: the chosen command with txtParm3..txtParm6 as its numeric arguments (blank = 0) and
    ''' the hex bytes in txtParm7..txtParm10 (separated by spaces) as its data; for GBUCINFO and
    ''' SBUCINFO the data bytes are the buffer of the third argument.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click

        Dim data As New List(Of Byte)

        ' 0 is the value before any command button was pressed; no entry in CmdName has code 0.
        If intCmd = 0 Then
            MsgBox("Choose a command first.;" + vbCrLf + vbCrLf + _
                       "コマンドを選択してください;")
            Exit Sub
        End If

        For Each t As TextBox In New TextBox() {txtParm7, txtParm8, txtParm9, txtParm10}
            ' Each text may hold several bytes separated by spaces; repeated spaces give empty
            ' items, which are skipped. "1FF" is read as 511 and masked to FF, and text that is
            ' not hex reads as 0.
            For Each h As String In Split(Trim(t.Text))
                If h <> "" Then data.Add(Val("&H" & h) And &HFF)
            Next
        Next

        ' GBUCINFO and SBUCINFO take a buffer as their third argument, so the data bytes fill it
        ' and txtParm3 is not sent.
        If intCmd = &HFB Or intCmd = &HFC Then
            ReDim RefDLL.ptrP3(256)
            ' Data longer than the 257-byte buffer makes CopyTo throw before anything is sent.
            data.CopyTo(RefDLL.ptrP3)
            SendCmd(intCmd, , Arg(txtParm4.Text), Arg(txtParm5.Text), Arg(txtParm6.Text), ptr3:=RefDLL.ptrP3)
        Else
            ' Without data bytes, Nothing is passed, so the request line has no data part and the
            ' data buffer stays zeroed.
            SendCmd(intCmd, Arg(txtParm3.Text), Arg(txtParm4.Text), Arg(txtParm5.Text), Arg(txtParm6.Text),
                    If(data.Count = 0, Nothing, data.ToArray()))
        End If

    End Sub

    ''' <summary>
    ''' USER, beside "User Command": back to the user commands alone (SCMDALLOW 0).
    ''' </summary>
    Private Sub btn_CmdUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CmdUser.Click
        ' First argument 0, with no data.
        SendCmd(&HFE, 0)
    End Sub

End Class
