' Startup connection menu: on load it looks for serial ports and an available network to decide
' which transport radio buttons can be used. On Connect it fills RefDLL's shared parameter fields
' and calls RefDLL.GENBUC_Config. A return of 1 leads to reading Service.ini next to the
' executable, which may set RefDLL.isServise and RefDLL.isDirect, and then BMIP is shown while
' this form hides. selTcp, switched by the radio buttons' CheckedChanged handlers, decides whether
' the COM combo box or the host text box is checked for input. clrParm must run before the RefDLL
' fields are set, because it resets them.
Option Compare Text
Imports System
Imports System.Net.Sockets
Imports System.Net.NetworkInformation

Public Class frm_MENU


    Dim ver() As String = Split(Me.ProductVersion, ".")
    ''' <summary>
    ''' Starts True, but checking RadioButton1 on load (cases 1 and 3) sets it to False through the
    ''' CheckedChanged handler.
    ''' </summary>
    Dim selTcp As Boolean = True
    Dim ret As Byte = 0

    Private Sub frm_MENU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "DorreRio PelsaVik Control GUI" & Space(3) & "Rev." & ver(0) & "." & ver(1)


        ' IsExistPort adds 1 for serial ports and 2 for a network, so 3 means both are present and
        ' serial is chosen by default.
        Select Case IsExistPort()
            Case 0
                ' A plain MsgBox can only return Ok, so the program always ends here when nothing
                ' is found.
                If MsgBox("Neither of COM and HTTP is connected;" + vbCrLf + vbCrLf + _
                              "COM/HTTP ﾎﾟｰﾄが接続されてません;") = MsgBoxResult.Ok Then End
            Case 1
                RadioButton1.Checked = True
                RadioButton2.Enabled = False
            Case 2
                RadioButton1.Enabled = False
                RadioButton2.Checked = True
            Case 3
                RadioButton1.Checked = True

        End Select

    End Sub

    Private Sub frm_MENU_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btn_Connect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Connect.Click

        clrParm()

        RefDLL.intP4 = 1
        RefDLL.intP5 = 0

        If selTcp = False Then
            If ComboBox1.Text <> "" Then
                ' The serial mode code is 2 with the flow option checked and 1 without it, while
                ' TCP uses 0.
                If chkFlow.Checked = True Then
                    RefDLL.intP3 = 2
                Else
                    RefDLL.intP3 = 1
                End If
                RefDLL.intP6 = 3000
            Else
                MsgBox("Fill in COM number.;" + vbCrLf + vbCrLf + _
                              "COM番号がありません;", MsgBoxStyle.OkCancel)
                Exit Sub
            End If
        Else
            If selTcp = True Then
                If TextBox1.Text <> "" Then
                    RefDLL.intP3 = 0
                    RefDLL.intP6 = 3000
                Else
                    MsgBox("Invarid destination address.;" + vbCrLf + vbCrLf + _
                                  "無効なHOST名またはIPアドレスです;", MsgBoxStyle.OkCancel)
                    Exit Sub
                End If
            End If
        End If

        ' Both the host text and the COM text are passed whatever the mode; only cnfP3 tells them
        ' apart.
        RefDLL.cnfP1 = TextBox1.Text
        RefDLL.cnfP2 = ComboBox1.Text
        RefDLL.cnfP3 = RefDLL.intP3
        RefDLL.cnfP4 = RefDLL.intP4
        RefDLL.cnfP5 = RefDLL.intP5
        RefDLL.cnfP6 = RefDLL.intP6
        ret = RefDLL.GENBUC_Config(RefDLL.cnfP1, RefDLL.cnfP2, RefDLL.cnfP3,
                                   RefDLL.cnfP4, RefDLL.cnfP5, RefDLL.cnfP6)

        ' Only a return value of 1 goes on to the next window; any other value just shows the
        ' error and leaves this form open.
        If ret = &H1 Then

            If ChkOptionFile(False) = True Then RefDLL.isServise = True
            StartUpWindow()
        Else
            If MsgBox("Connection Error.;" + vbCrLf + vbCrLf + _
                              "接続エラーです;") = MsgBoxResult.Ok Then Exit Sub
        End If

    End Sub

    Private Sub StartUpWindow()

        Try
            ' If showing BMIP throws, Hide is never reached, so this menu stays visible behind the
            ' error message.
            BMIP.Select()
            BMIP.Show()
            Me.Hide()
        Catch ex As Exception
            MsgBox("Configuration error.;" + vbCrLf + vbCrLf + _
                      ex.Message + ";")
            Exit Try
        End Try

    End Sub


    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        If MsgBox("The program will be shut down.;" + vbCrLf + vbCrLf + _
                          "プログラムを終了します;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        If RadioButton1.Checked = True Then
            TextBox1.Enabled = False
            ComboBox1.Enabled = True
            selTcp = False
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        If RadioButton2.Checked = True Then
            ComboBox1.Enabled = False
            TextBox1.Enabled = True
            selTcp = True
        End If
    End Sub


    Private Function IsExistPort() As Byte
        Dim arr(0) As String
        Dim ind As Int32 = 0
        Dim comFlag As Byte = 0

        ' The array grows by one slot per port, so arr(0) stays Nothing when no port exists, and
        ' the check below relies on that.
        For Each item As String In My.Computer.Ports.SerialPortNames
            ReDim Preserve arr(ind)
            arr(ind) = item
            ind += 1
        Next

        Try

            If IsNothing(arr(0)) = False Then
                ' Reversing puts the last port found first, so it is the one selected; e.g. COM1,
                ' COM3 becomes COM3, COM1.
                Dim rev() As String = ReverseCOM(arr)
                For Each Str As String In rev
                    ComboBox1.Items.Add(Str)
                Next

                If ComboBox1.Items.Count > 0 Then
                    ComboBox1.SelectedIndex = 0
                    comFlag += 1
                End If

            End If

            If NetworkInterface.GetIsNetworkAvailable = True Then
                comFlag += 2
            End If

        Catch ex As Exception

            ' Any failure also clears the serial bit, so the load handler treats it as nothing
            ' connected and ends.
            comFlag = 0

        End Try

        Return comFlag

    End Function

    Private Function chkIPA() As Boolean

        Dim sepc1 As Byte = 0
        Dim sepc2 As Byte = 0
        Dim sepc3 As Byte = 0
        Dim sepc4 As Byte = 0
        Dim temp As Integer = 0
        Dim state As Boolean = False

        Dim ipa() As String = Strings.Split(TextBox1.Text, ".")

        If ipa.Length = 4 Then

            Try
                sepc1 = CByte(ipa(0))
                sepc2 = CByte(ipa(1))
                sepc3 = CByte(ipa(2))
                sepc4 = CByte(ipa(3))

                temp = sepc1 * sepc2 * sepc3 * sepc4
                If temp > 0 Then
                    state = True
                Else
                    Exit Function
                End If

            Catch ex As Exception

            End Try

        End If

        Return state

    End Function

    Private Function ChkOptionFile(Optional ByVal chk As Boolean = False) As Boolean
        Dim pathOpt As String = Application.StartupPath + "\Service.ini"
        Dim directFlag As Boolean = False
        Dim fileValue As String = ""
        Dim fileValueLines() As String
        Dim fileStateFlag As Boolean = False

        directFlag = FileIO.FileSystem.FileExists(pathOpt)
        If directFlag = True Then

            fileValue = My.Computer.FileSystem.ReadAllText(pathOpt)
            ' The second line is only read when the file splits into exactly two lines, so a
            ' trailing line break gives three parts and leaves isDirect unset.
            fileValueLines = Strings.Split(fileValue, vbCrLf)
            If fileValueLines.Length = 2 Then
                If fileValueLines(1) = "Extend Menu" Then RefDLL.isDirect = True
            End If

            ' Because of Option Compare Text, this match and the "Extend Menu" match ignore letter
            ' case. Only a first line equal to the fixed key makes the function return True.
            If fileValueLines(0) = "SERVICE_KEY_PLACEHOLDER" Then
                fileStateFlag = True
            Else
            End If

        Else
        End If

        Return fileStateFlag

    End Function

    Private Function chkServiceCommand() As Boolean

        Return True

    End Function

    Private Function clrParm() As Boolean

        'PARAMETER FOR GENBUC_Config
        ReDim RefDLL.intP1(256)
        ' ReDim with 256 gives indices 0 to 256, which is 257 elements.
        ReDim RefDLL.intP2(256)
        RefDLL.intP3 = 0
        RefDLL.intP4 = &H1
        RefDLL.intP5 = 0
        RefDLL.intP6 = 0

        Return True

    End Function

    Private Function ReverseCOM(ByVal str() As String) As String()
        Dim arrSize As Integer = str.Length - 1
        Dim tmp() As String
        ReDim tmp(arrSize)
        ' Element i takes the item at arrSize - i, so a one-item array comes back unchanged.
        For i As Integer = 0 To arrSize
            tmp(i) = str(arrSize - i)
        Next

        Return tmp
    End Function

End Class
