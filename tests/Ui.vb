''' <summary>
''' What the tests share: the program's own form instances (as frm_MENU and BMIP reach each other),
''' answering a message box as a user would, and connecting as the menu does.
''' </summary>
Module Ui

    Function Menu() As frm_MENU
        Return Global.ZennoZo.My.MyProject.Forms.frm_MENU
    End Function

    Function Main() As BMIP
        Return Global.ZennoZo.My.MyProject.Forms.BMIP
    End Function

    ''' <summary>
    ''' Runs act; a message box that it opens is answered with the button captioned button.
    ''' Returns the box's text, or Nothing when none came.
    ''' </summary>
    Function Answer(ByVal button As String, ByVal act As Action) As String
        Dim said As String = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Exit Sub
                t.Stop()
                said = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.Controls.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
            End Sub
        t.Start()
        act()
        t.Stop()
        t.Dispose()
        Return said
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a label.</summary>
    Sub ClickOn(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Opens the menu as the program starts it.</summary>
    Function OpenMenu() As frm_MENU
        Menu().Show()
        Application.DoEvents()
        Return Menu()
    End Function

    ''' <summary>Connects over HOST to host, as a user would; True when the main window shows.</summary>
    Function Connect(Optional ByVal host As String = "localhost") As Boolean
        OpenMenu()
        Menu().RadioButton2.Checked = True
        Menu().TextBox1.Text = host
        Menu().btn_Connect.PerformClick()
        Application.DoEvents()
        Return Main().Visible
    End Function

    ''' <summary>The last line of a frame (its text ends in a line break).</summary>
    Function LastLine(ByVal box As TextBox) As String
        Return box.Lines(box.Lines.Length - 2)
    End Function

    ''' <summary>Closes both windows, so the next test starts the program anew.</summary>
    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
        ' The disposed windows' finalizers run now, while no window draws: libgdiplus under Mono is
        ' not safe to call from the finalizer thread while the UI thread draws.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        RefDLL.isServise = False
        RefDLL.isDirect = False
    End Sub
End Module

''' <summary>
''' Each test of a page: the main window connected over HOST in the given modes, on page n; both
''' windows closed after it.
''' </summary>
Public MustInherit Class OnPage
    Implements IDisposable

    Protected ReadOnly w As BMIP

    Protected Sub New(ByVal n As Integer, Optional ByVal service As Boolean = False, Optional ByVal direct As Boolean = False)
        RefDLL.isServise = service
        RefDLL.isDirect = direct
        Connect()
        w = Main()
        w.MenuStrip1.Items("tsmPAGE" & n).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
