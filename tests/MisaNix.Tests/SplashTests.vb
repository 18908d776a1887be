Imports System.ComponentModel
Imports System.Reflection

''' <summary>The start and the key-code screen, with Splash shown as the start shows it.</summary>
Public Class SplashTests
    Inherits FormTests

    <Fact>
    Public Sub StartWithoutLicenseKeyShowsErrorAndClose()
        ' With no License key, Show reports the error and leaves only the Close button; the key
        ' panel stays hidden and the timer stays off.
        Assert.StartsWith("Error Loading...", MessageOf(AddressOf splash.Show))
        Assert.True(splash.btnclose.Visible)
        Assert.Equal("Close...", splash.lblmessage.Text)
        Assert.False(splash.Panel1.Visible)
        Assert.False(splash.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub StartWithoutClientIDShowsKeyPanel()
        MakeLicenseKey()
        Start()
        Assert.True(splash.Panel1.Visible)
        ' A key without a ClientID goes straight to the key panel, with the form sized to 240 to
        ' show it.
        Assert.Equal(240, splash.Height)
        Assert.False(splash.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub StartWithRefusedClientIDFallsBackToKeyPanel()
        MakeLicenseKey(42)
        Start()
        Assert.Equal("CheckClientID(ClientID=""42"")", LastServiceCall())
        Assert.True(splash.Panel1.Visible)
        Assert.False(splash.Panel2.Visible)
        Assert.False(splash.AllGood)
        Assert.Equal(42, StoredClientID())
    End Sub

    <Fact>
    Public Sub FullBoxMovesFocusOnAndColoursFollowFocus()
        MakeLicenseKey()
        Start()
        Dim boxes() As TextBox = {splash.txtcdkey1, splash.txtcdkey2, splash.txtcdkey3, splash.txtcdkey4, splash.txtcdkey5}
        boxes(0).Focus()
        Pump()
        Assert.Equal(Color.Beige, boxes(0).BackColor)
        ' Three characters keep the focus in the box, while the fourth moves it on; Pump is needed
        ' before the focus and colour checks because those changes arrive through events.
        For i As Integer = 0 To 3
            boxes(i).Text = "ABC"
            Assert.True(boxes(i).Focused)
            boxes(i).Text = "ABCD"
            Pump()
            Assert.True(boxes(i + 1).Focused)
            Assert.Equal(Color.White, boxes(i).BackColor)
            Assert.Equal(Color.Beige, boxes(i + 1).BackColor)
        Next
        ' The fourth character in the last box moves focus to Go rather than to another box.
        boxes(4).Text = "ABCD"
        Pump()
        Assert.True(splash.btngo.Focused)
    End Sub

    <Fact>
    Public Sub GoWithRejectedKeyAsksAgain()
        MakeLicenseKey()
        Start()
        splash.txtcdkey1.Text = "ABCD"
        splash.txtcdkey2.Text = "EFGH"
        splash.txtcdkey3.Text = "IJKL"
        splash.txtcdkey4.Text = "MNOP"
        splash.txtcdkey5.Text = "QRST"
        Assert.StartsWith("Please try the Keycode again.", MessageOf(AddressOf splash.btngo.PerformClick))
        Assert.Equal("ValidateCDKey(CDKey=""ABCD-EFGH-IJKL-MNOP-QRST"")", LastServiceCall())
        Pump()
        ' After a rejected key the form must be back in its input state: the key panel shown,
        ' focus in the first box, full opacity, the timer off and nothing stored.
        Assert.True(splash.Panel1.Visible)
        Assert.False(splash.Panel2.Visible)
        Assert.Same(splash.txtcdkey1, splash.ActiveControl)
        Assert.Equal(1.0, splash.Opacity)
        Assert.False(splash.Timer1.Enabled)
        Assert.Null(StoredClientID())
    End Sub

    <Fact>
    Public Sub TryItFreeOpensRegisterOwnedBySplash()
        MakeLicenseKey()
        Start()
        InRegister(splash, Sub(register) Assert.Same(splash, register.Owner))
    End Sub

    <Fact>
    Public Sub CancelXAndCloseCloseSplash()
        MakeLicenseKey()
        Start()
        splash.btncancel.PerformClick()
        Assert.True(splash.IsDisposed)

        ' Each close disposes the form, so a new Splash is needed for the next case;
        ' FormTests.Dispose disposes the last one.
        splash = New Splash
        Start()
        splash.btncloseit.PerformClick()
        Assert.True(splash.IsDisposed)

        ' With the key removed, Show takes the error path, where btnclose is the only way out.
        Registry.CurrentUser.DeleteSubKeyTree(LicenseKey, False)
        splash = New Splash
        MessageOf(AddressOf splash.Show)
        splash.btnclose.PerformClick()
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub TrayIconDoubleClickOpensTheWebSite()
        MakeLicenseKey()
        Start()
        ' Mono here finds no program to open a web address, so Process.Start's failure shows that
        ' the double-click reached it.
        Dim raise As MethodInfo = GetType(NotifyIcon).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' OnDoubleClick is protected, so it is raised through reflection. MethodInfo.Invoke wraps
        ' the handler's exception in a TargetInvocationException, which is why the checks look at
        ' InnerException.
        Dim failure As Exception = Record.Exception(Sub() raise.Invoke(splash.NotifyIcon1, {EventArgs.Empty}))
        Assert.IsType(Of Win32Exception)(failure.InnerException)
        ' Both frames in the trace show that the failing Process.Start came from the form's
        ' NotifyIcon1_DoubleClick handler.
        Assert.Contains("Process.Start", failure.InnerException.StackTrace)
        Assert.Contains("NotifyIcon1_DoubleClick", failure.InnerException.StackTrace)
    End Sub

End Class
