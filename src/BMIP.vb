Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BMIP
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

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
    ''' <summary>
    ''' SelectedIndexChanged fires when SelectedIndex is set in code as well as when the user picks
    ''' an item. A handler that sends something on that event therefore also runs during
    ''' programmatic setup.
    ''' </summary>
    Friend WithEvents selectFanMode As System.Windows.Forms.ComboBox
    Friend WithEvents btnSFan As System.Windows.Forms.Button
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each Dim here is a Private instance field shared by every method and event handler of the
    ''' form, including those in other partial files of BMIP, and it keeps its value between calls.
    ''' String comparisons written in this file ignore case because of Option Compare Text, and that
    ''' covers =, &lt;&gt;, Select Case, Like and InStr without a compare argument. Option Compare
    ''' is set per file, so the same comparison moved to another file of this class may become
    ''' case-sensitive. ver, and every other array field declared here without a size, is Nothing
    ''' until it is assigned or ReDimmed. Indexing it or reading its Length before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim ver() As String                     '#455 バージョン用　'2013/12/02
    ''' <summary>
    ''' lp is shared by the whole form. A method that loops on lp must not call another method that
    ''' also loops on lp, or the outer loop's position is overwritten when the call returns.
    ''' </summary>
    Dim lp As Integer
    ''' <summary>
    ''' buf holds whatever the last method left in it, since it is not cleared between calls. It is
    ''' Nothing on a new form, and concatenating onto Nothing with &amp; yields just the appended
    ''' text.
    ''' </summary>
    Dim buf As String
    ''' <summary>
    ''' ary keeps the array from its last assignment. After a Split, its upper bound follows the
    ''' number of separators, not a fixed count, so indexing past UBound(ary) throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Dim ary() As String

    ''' <summary>
    ''' ret, user, psctr, onsel, rptSel and rsp_dat are Byte, range 0 to 255. With integer overflow
    ''' checking on, as it is by default in VB, ret = 255 followed by ret += 1 throws
    ''' OverflowException instead of wrapping to 0. Assigning any negative value throws the same
    ''' way.
    ''' </summary>
    Dim ret As Byte
    Dim user As Byte
    ''' <summary>
    ''' intCmd and service are Integer. Values above 255 fit here, but copying one into a Byte field
    ''' throws, for example ret = intCmd when intCmd is 256.
    ''' </summary>
    Dim intCmd As Integer
    Dim service As Integer

    Dim psctr As Byte
    Dim onsel As Byte

    ''' <summary>
    ''' flg starts False on each new form and afterwards keeps whatever value the last method left.
    ''' </summary>
    Dim flg As Boolean

    ''' <summary>
    ''' rptSel starts at 0 on each new form, so a stored 0 cannot be told apart from a value never
    ''' set unless 0 is kept out of the values it is given.
    ''' </summary>
    Dim rptSel As Byte      ' #368 20130827

    ''' <summary>
    ''' Alm, Par and Rsp are Nothing until assigned, like the other array fields. Each Rsp element
    ''' is a Byte in the range 0 to 255.
    ''' </summary>
    Dim Alm() As String                 'ALM-code information 2013/03/11 #351
    Dim Par() As String                 'ALM-code information 2013/03/11 #351
    Dim Rsp() As Byte                   'ALM-code information 2013/03/11 #351

    ''' <summary>
    ''' CInt and CLng on a Double round halves to even: CInt(2.5) = 2 and CInt(3.5) = 4. Fix and Int
    ''' truncate instead, and they differ on negatives: Fix(-2.7) = -2, Int(-2.7) = -3.
    ''' </summary>
    Dim TmpDbl As Double
    ''' <summary>
    ''' TmpUSint holds 0 to 4,294,967,295. CUInt of a negative value throws OverflowException rather
    ''' than wrapping, and so does assigning a value above Integer.MaxValue from it to an Integer.
    ''' </summary>
    Dim TmpUSint As UInt32
    ''' <summary>
    ''' TmpSint is a 32-bit Integer, range -2,147,483,648 to 2,147,483,647. Multiplying two values
    ''' near 50,000 already overflows it: 50,000 × 50,000 = 2,500,000,000.
    ''' </summary>
    Dim TmpSint As Integer
    ''' <summary>
    ''' TmpUSch holds 0 to 255, so CByte(256) and CByte(-1) both throw OverflowException.
    ''' </summary>
    Dim TmpUSch As Byte
    ''' <summary>
    ''' TmpSch holds -128 to 127. CSByte(200) throws OverflowException, so reading a byte of 200 as
    ''' a signed value needs an explicit step, for example 200 - 256 = -56.
    ''' </summary>
    Dim TmpSch As SByte

    ''' <summary>
    ''' rsp_dat is a single Byte, range 0 to 255. It can hold only one byte at a time, and anything
    ''' wider has to be split across several values.
    ''' </summary>
    Dim rsp_dat As Byte

    ''' <summary>
    ''' FileInfo is Nothing until assigned. After a Split, its length depends on the input, so its
    ''' element count must be checked before fixed positions are read.
    ''' </summary>
    Dim FileInfo() As String                    ' #245
    ''' <summary>
    ''' Hdr1 lists nine column names and ends with a comma, so Split(Hdr1, ",") returns ten
    ''' elements, the last one empty. Code that counts columns this way gets one more than there are
    ''' names. The trailing comma also lets further fields be appended straight after the header
    ''' with no separator, so removing it changes both the joined line and the split count.
    ''' </summary>
    Const Hdr1 = "PA Status,PA Power,Temperature,Step Att,Band Filter,PLL Reference,LED Indicate,Ext.Mute Control,OFF Selector,"      ' #479 Ext.Mute Control 追記　2014/11/28 #479
    ''' <summary>
    ''' Hdr2 holds ten names and also ends with a comma, so a split on commas gives eleven elements.
    ''' A Const declared in a class with no access modifier is Private, so both headers are visible
    ''' only inside BMIP, though from every partial file of it.
    ''' </summary>
    Const Hdr2 = "Total,PA Status,Temperature,PLL Lock,PLL Reference,Power Supply,Over Current,FAN,FAN Life,Operation Time,"               ' #248 Operation 追記　2015/03/03 #248 ' 2015/04/23 #248修正
    ''' <summary>
    ''' AutoDuty is Nothing until assigned. Calling a String member such as Trim or Length on it
    ''' before then throws NullReferenceException, while VB's Len(AutoDuty) returns 0.
    ''' </summary>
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

        Dim items() As ToolStripMenuItem = {tsmPAGE1, tsmPAGE2, tsmPAGE3, tsmPAGE4, tsmPAGE5, tsmPAGE6}
        Dim pages() As GroupBox = {GroupBox1, GroupBox2, GroupBox3, GroupBox4, GroupBox5, GroupBox6}

        For i As Integer = 0 To 5
            pages(i).Visible = (items(i) Is sender)
            items(i).BackColor = IIf(items(i) Is sender, Color.GreenYellow, Color.LightGray)
        Next
        For Each c As Control In New Control() {lblParm3, lblParm4, lblParm5, lblParm6, lblParm7, lblParm8, lblParm9, lblParm10, _
                txtParm3, txtParm4, txtParm5, txtParm6, txtParm7, txtParm8, txtParm9, txtParm10, btnSend}
            c.Visible = (sender Is tsmPAGE5)
        Next

    End Sub

    Private Sub btn_EXIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EXIT.Click
        If MsgBox("The program will be shut down.;" + vbCrLf + vbCrLf + _
                          "プログラムを終了します;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then Me.Close()
    End Sub

    Private Sub btn_clrsd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clrsd.Click, btn_clrall.Click
        Sd_frame.Clear()
    End Sub

    Private Sub btn_clrrd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clrrd.Click, btn_clrall.Click
        Rd_frame.Clear()
    End Sub

End Class
