' Declares the entry points of a native command library, holds the module-level buffers and
' settings that calls into it use, and provides helpers that convert between strings, byte arrays,
' hex text and signed or unsigned numbers. Most entry points take two byte arrays, documented
' below as send and receive data, plus four unsigned integers, and they return a status byte that
' ErrChk can turn into a message. The buffers and integers are public module fields, so every
' caller shares one copy of each. Txt2Byte and Cparam build outgoing arrays from text, while
' Bparam, StoUS and UStoS format numbers for display or entry.
Option Compare Text
Option Explicit On

Module RefDLL
    ''' <summary>
    ''' Typed views of an outgoing frame (address, code, data, crc) and an incoming frame (address,
    ''' data, crc), shared module-wide like the raw buffers below.
    ''' </summary>
    Public ptrP1 As t_cmd_send
    Public ptrP2 As t_cmd_recv

    ''' <summary>
    ''' Declare without a charset modifier marshals String arguments as ANSI, so the first two
    ''' arguments reach the library as narrow strings. The four UInteger arguments have the same
    ''' types as cnfP3 to cnfP6.
    ''' </summary>
    Declare Function GENBUC_Config Lib "nisdGENBUCcmd.dll" (ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    ''' <summary>
    ''' Byte is blittable, so each Byte() argument is pinned and passed as a pointer to its first
    ''' element. Whatever the library writes into the array during the call is visible in the
    ''' managed array afterwards, even though it is declared ByVal.
    ''' </summary>
    Declare Function GENBUC_GSYSSTATUS Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPAONOFF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SBUCADR Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SCARFREQ Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SATTGAIN Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GATTGAIN Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_RFANSTATUS Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GFANSTATUS Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPSOUT_CH Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GTEMP_CH Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPAPWR Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GSYSALARM Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GBANDFILT Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SBANDFILT Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPLLREF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPLLREF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GLEDONOFF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SLEDONOFF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GEXTPSONOFF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SEXTPSONOFF Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SFANCTRLMODE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SFANCTRLDUTY Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_PROG_UPDATE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    ''' <summary>
    ''' Unlike its neighbours, this entry takes a String as its third argument, which is marshaled
    ''' as an ANSI string as with GENBUC_Config.
    ''' </summary>
    Declare Function GENBUC_SENDFILE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As String, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_STATUSFILE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_BUC_RST Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GBUCADR Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPARAWPOWER Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPACOMPTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPACOMPTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPAFREQTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPAFREQTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPATEMPTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPATEMPTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPAPOLYTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPAPOLYTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPARAWDATA Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GALARMLOG Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_RALARMLOG Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPAOVERDET Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPAOVERDET Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GPARAMVAL Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SPARAMVAL Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GDACCORR Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SDACCORR Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SDACDATA Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GDACTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SDACTABLE Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GIDSRAWDATA Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SIFEQCAP Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GIFEQCAP Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SEQDACVAL Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GEQDACVAL Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte

    Declare Function GENBUC_BUC_REBOOT Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    ''' <summary>
    ''' This pair takes a third byte array in place of the first UInteger, so callers need a buffer
    ''' such as ptrP3 for it.
    ''' </summary>
    Declare Function GENBUC_GBUCINFO Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As Byte(), ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SBUCINFO Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As Byte(), ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_GSOFTWAREVER_EX Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte
    Declare Function GENBUC_SCMDALLOW Lib "nisdGENBUCcmd.dll" (ByVal Parm1 As Byte(), ByVal Parm2 As Byte(), ByVal Param3 As UInteger, ByVal Param4 As UInteger, ByVal Param5 As UInteger, ByVal Param6 As UInteger) As Byte

    ''' <summary>
    ''' A VB array bound of 256 gives 257 elements, indices 0 to 256. Any length a caller passes
    ''' alongside this buffer must not exceed that size.
    ''' </summary>
    Public intP1(256) As Byte   ' Send Data
    Public intP2(256) As Byte   ' Recv Data
    ''' <summary>
    ''' Plain UInteger slots whose types match the third to sixth parameters of the entry points
    ''' above.
    ''' </summary>
    Public intP3 As UInteger
    Public intP4 As UInteger
    Public intP5 As UInteger
    Public intP6 As UInteger
    ''' <summary>
    ''' Extra 257-byte buffers, the same size as intP1 and intP2, available for entries such as
    ''' GENBUC_GBUCINFO that take a third array.
    ''' </summary>
    Public ptrP3(256) As Byte
    Public ptrP4(256) As Byte
    Public ptrP5(256) As Byte
    Public ptrP6(256) As Byte

    Public isServise As Boolean = False
    Public isDirect As Boolean = False

    ''' <summary>
    ''' One field per GENBUC_Config parameter, with the same order and types: two strings, then four
    ''' UIntegers. Zero and empty values are only the starting state.
    ''' </summary>
    Public cnfP1 As String = ""
    Public cnfP2 As String = ""
    Public cnfP3 As UInteger = 0
    Public cnfP4 As UInteger = 0
    Public cnfP5 As UInteger = 0
    Public cnfP6 As UInteger = 0

    ''' <summary>
    ''' Structure members declared with Dim are Public. The data array stays Nothing until someone
    ''' allocates it, so code that reads it must size it first.
    ''' </summary>
    Public Structure t_cmd_send
        Dim address As Byte
        Dim code As Byte
        Dim data() As Byte
        Dim crc As Byte
    End Structure

    ''' <summary>
    ''' The incoming frame has no code member, so only address, data and crc are carried back.
    ''' </summary>
    Public Structure t_cmd_recv
        Dim address As Byte
        Dim data() As Byte
        Dim crc As Byte
    End Structure

    ''' <summary>
    ''' Converts each character to one byte with Asc, in order. For example, "AB" gives {65, 66}. An
    ''' empty string skips the loop and returns the one-element array {0}, so a caller cannot tell
    ''' it apart from a failed conversion.
    ''' </summary>
    Public Function Txt2Byte(ByVal Contents As String) As Byte()

        Dim ary(0) As Byte
        Dim i As Integer = 0
        ary(0) = 0

        Try
            For i = 1 To Contents.Length
                ' Grows the array by one element per character while keeping the bytes already
                ' written, so the result length always equals the string length.
                ReDim Preserve ary(i - 1)
                ' Asc returns an Integer. A character whose value falls outside 0 to 255 overflows
                ' the Byte assignment and jumps to the Catch.
                ary(i - 1) = Asc(Mid(Contents, i, 1))
            Next
        Catch ex As Exception
            ' Any failure, including a Nothing argument throwing at Contents.Length, throws away
            ' the partial result and returns {0} instead of raising.
            ReDim ary(0) : ary(0) = 0
        End Try

        Return ary
    End Function
    ''' <summary>
    ''' Maps the library's status byte to text. Codes 1 to 4 have specific messages, and every other
    ''' value, including 0, falls to the generic message.
    ''' </summary>
    Public Function ErrChk(ByVal ret As Byte) As String

        Select Case ret
            Case 1
                ErrChk = "Response Timeout."
            Case 2
                ErrChk = "Over Run Error."
            Case 3
                ErrChk = "Frame Size Error."
            Case 4
                ErrChk = "Incorrect FCS."
            Case Else
                ErrChk = "Other Error In DLL."
        End Select
    End Function
    ''' <summary>
    ''' Produces the same bytes as Txt2Byte for ordinary text, and an empty string also gives {0}.
    ''' It has no Try, so a Nothing argument or a character that overflows a Byte raises to the
    ''' caller.
    ''' </summary>
    Public Function Cparam(ByVal d As String) As Byte()

        Dim ary(0) As Byte
        Dim i As Integer

        If d.Length > 0 Then
            For i = 0 To d.Length - 1
                ReDim Preserve ary(i)
                ary(i) = Asc(Mid(d, i + 1, 1))
            Next
        End If

        Return ary

    End Function
    ''' <summary>
    ''' Formats bytes as two-digit upper-case hex, each followed by one space. For example, {1,
    ''' &amp;HAB} gives "01 AB ". An empty array gives "".
    ''' </summary>
    Public Function Bparam(ByVal ary() As Byte) As String

        Bparam = ""
        Dim i As Integer = 0
        For Each d As Byte In ary
            ' The counter caps the output at the first seven bytes, so longer arrays are cut off
            ' without any marker.
            If i = 7 Then Exit For
            Bparam = Bparam & Format(d, "X2") & " "
            i += 1
        Next
    End Function
    ''' <summary>
    ''' Turns decimal text into hex text of the given byte width, wrapping negatives into unsigned
    ''' range. With bit_n = 1, "-1" becomes 255 and gives "FF". With bit_n = 2, "-1" becomes 65535
    ''' and gives "FFFF". Non-numeric text leaves r at 0 and gives "00".
    ''' </summary>
    Public Function StoUS(ByVal d As String, Optional ByVal bit_n As Long = 1) As String

        Dim r As Single = 0
        Dim n As UInt16 = 0
        ' The wrap modulus is 2 to the power 8 × bit_n, for example 256 for one byte and 65536 for
        ' two bytes.
        Dim bit_max As UInteger = 1 << (bit_n * 8)
        Try
            If IsNumeric(d) Then r = CSng(d)
            ' Adding the modulus once only maps values from −modulus up to −1. Anything more
            ' negative stays negative and fails when it is rounded into n.
            If r < 0 Then r = r + bit_max
            ' Math.Round rounds halves to even, so "2.5" gives 2. A result outside 0 to 65535
            ' overflows UInt16, and the Catch then leaves n at 0.
            n = Math.Round(r)
            ' Only width 2 gets four digits. Every other width, and every path that reaches the
            ' Catch, falls through to the two-digit format below.
            If bit_n = 2 Then Return Format(n, "X4")
        Catch ex As Exception
            ' The error is only shown in a message box. Execution then continues and returns "00",
            ' because n was never assigned.
            MsgBox(ex.Message)
        End Try
        ' X2 is a minimum width, so with bit_n = 1 a value such as 300 still prints as "12C".
        Return Format(n, "X2")
    End Function
    ''' <summary>
    ''' Reads the low bit_n bytes of d as a two's-complement signed value and returns it as decimal
    ''' text. With bit_n = 1, 255 gives "-1" and 100 gives "100". With bit_n = 2, 65535 gives "-1".
    ''' </summary>
    Public Function UStoS(ByVal d As UInt32, Optional ByVal bit_n As Long = 1) As String

        Dim n As Long
        ' This is the sign bit of the chosen width: 128 for one byte and 32768 for two bytes.
        Dim bit_msk As Integer = 1 << (bit_n * 8 - 1)
        ' If the sign bit is set, twice its value is subtracted, for example 255 − 256 = −1. Bits
        ' above the width are not masked, so with bit_n = 1 an input of 256 comes back unchanged
        ' as "256".
        n = d - ((d And bit_msk) << 1)
        ' Assigning the Long to the String return value converts it to plain decimal text, which
        ' relies on Option Strict being off.
        UStoS = n
    End Function

End Module
