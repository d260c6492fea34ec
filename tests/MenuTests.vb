Imports System.IO

''' <summary>The connection menu: start, each link, its messages, Service.ini and EXIT.</summary>
Public Class MenuTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartShowsVersionAndPreselectsTheLinkThatExists()
        Dim m = OpenMenu()
        ' The title must carry the major and minor numbers of the assembly version, e.g. version
        ' 1.2.x.x shows "Rev.1.2".
        Dim ver = GetType(frm_MENU).Assembly.GetName().Version
        Assert.Contains("Rev." & ver.Major & "." & ver.Minor, m.Text)
        ' The combo lists the serial port names in reverse order. When any exist, the first is
        ' selected and COM is chosen; with none, HOST is chosen.
        Dim ports = My.Computer.Ports.SerialPortNames.Reverse().ToList()
        Assert.Equal(ports, m.ComboBox1.Items.Cast(Of String)().ToList())
        If ports.Count > 0 Then
            Assert.Equal(ports(0), m.ComboBox1.Text)
            Assert.True(m.RadioButton1.Checked)
        Else
            Assert.True(m.RadioButton2.Checked)
        End If
    End Sub

    <Fact>
    Public Sub HostConnectsToLocalhostAndShowsTheMainWindow()
        Assert.True(Connect())
        ' HOST stores the address in cnfP1 and 0 in cnfP3.
        Assert.Equal("localhost", RefDLL.cnfP1)
        Assert.Equal(0UI, RefDLL.cnfP3)
        Assert.False(Menu().Visible)
    End Sub

    <Fact>
    Public Sub ComConnectsOverAnExistingPort()
        Dim m = OpenMenu()
        ' This test needs at least one serial port on the machine.
        Assert.NotEqual("", m.ComboBox1.Text)
        m.RadioButton1.Checked = True
        m.btn_Connect.PerformClick()
        Assert.True(Main().Visible)
        ' COM gives 1 in cnfP3, and COM with chkFlow checked gives 2.
        Assert.Equal(1UI, RefDLL.cnfP3)
        CloseAll()
        m = OpenMenu()
        m.chkFlow.Checked = True
        m.btn_Connect.PerformClick()
        Assert.True(Main().Visible)
        Assert.Equal(2UI, RefDLL.cnfP3)
    End Sub

    <Fact>
    Public Sub AnEmptyFieldIsRefused()
        Dim m = OpenMenu()
        m.RadioButton2.Checked = True
        m.TextBox1.Text = ""
        ' An empty host field with HOST chosen is refused with a message.
        Assert.StartsWith("Invarid destination address.", Answer("OK", AddressOf m.btn_Connect.PerformClick))
        m.RadioButton1.Checked = True
        m.ComboBox1.Text = ""
        Assert.StartsWith("Fill in COM number.", Answer("OK", AddressOf m.btn_Connect.PerformClick))
        ' Cancel stops too: nothing connects over the host field instead.
        m.TextBox1.Text = "localhost"
        Assert.StartsWith("Fill in COM number.", Answer("Cancel", AddressOf m.btn_Connect.PerformClick))
        Assert.False(Main().Visible)
    End Sub

    <Fact>
    Public Sub AnUnknownHostIsAConnectionError()
        Dim m = OpenMenu()
        m.RadioButton2.Checked = True
        m.TextBox1.Text = "no such host"
        ' A host name that cannot be resolved must give Connection Error and leave the menu shown.
        Assert.StartsWith("Connection Error.", Answer("OK", AddressOf m.btn_Connect.PerformClick))
        Assert.False(Main().Visible)
        Assert.True(m.Visible)
    End Sub

    <Fact>
    Public Sub ServiceIniSetsExtendMenuButNotServiceWithoutTheKey()
        Dim ini = Application.StartupPath & "/Service.ini"
        ' The first line is not the key and the second reads Extend Menu, so direct mode must be
        ' set and service mode not.
        File.WriteAllText(ini, "not the key" & vbCrLf & "Extend Menu")
        ' Finally removes Service.ini even when an assert fails, so later connections do not read
        ' it.
        Try
            Assert.True(Connect())
            Assert.True(RefDLL.isDirect)
            Assert.False(RefDLL.isServise)
        Finally
            File.Delete(ini)
        End Try
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        Dim m = OpenMenu()
        ' Button99 is the menu's EXIT: Cancel keeps the menu, and OK disposes it.
        Assert.StartsWith("The program will be shut down.", Answer("Cancel", AddressOf m.Button99.PerformClick))
        Assert.False(m.IsDisposed)
        Answer("OK", AddressOf m.Button99.PerformClick)
        Assert.True(m.IsDisposed)
    End Sub
End Class
