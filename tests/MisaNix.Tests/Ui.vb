Imports System.IO
Imports System.Reflection

' The forms share one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's windows: modal ones are answered from a Windows Forms timer.</summary>
Module Ui

    Public Const LicenseKey As String = "SOFTWARE\MisaNix\License"

    ''' <summary>Makes the License key as the installer would, with a ClientID when one is given.</summary>
    Public Sub MakeLicenseKey(Optional ByVal clientId As Object = Nothing)
        Dim k As RegistryKey = Registry.CurrentUser.CreateSubKey(LicenseKey)
        If clientId IsNot Nothing Then k.SetValue("ClientID", clientId)
        k.Close()
    End Sub

    Public Function StoredClientID() As Object
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey(LicenseKey)
            Return If(k Is Nothing, Nothing, k.GetValue("ClientID"))
        End Using
    End Function

    ''' <summary>Runs open, which shows a modal window; once a window that fits is up, check runs
    ''' on it and the window is closed if check left it open. Returns False when none came up.</summary>
    Public Function OnModal(ByVal open As Action, ByVal fits As Func(Of Form, Boolean), ByVal check As Action(Of Form)) As Boolean
        Dim seen As Boolean = False
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim window As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(fits)
                If window Is Nothing Then Return
                timer.Stop()
                seen = True
                Try
                    check(window)
                Catch ex As Exception
                    failure = ex
                End Try
                If window.Visible Then window.Close()
            End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException(failure.Message & vbLf & failure.StackTrace)
        Return seen
    End Function

    ''' <summary>The text of the message box that open shows, or Nothing when it shows none.</summary>
    Public Function MessageOf(ByVal open As Action) As String
        Dim text As String = Nothing
        OnModal(open, Function(f) f.GetType().Name = "MessageBoxForm",
                Sub(f) text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
        Return text
    End Function

    ''' <summary>Opens Register from Splash's "Try it FREE!!" button and runs check on it. Splash must
    ''' dispose the closed dialog: left to Mono's finalizer, it lays out Splash again with freed fonts
    ''' and ends the program.</summary>
    Public Sub InRegister(ByVal splash As Splash, ByVal check As Action(Of Register))
        Dim shown As Register = Nothing
        Assert.True(OnModal(Sub() splash.btnregisterdemo.PerformClick(), Function(f) TypeOf f Is Register,
                            Sub(f)
                                shown = DirectCast(f, Register)
                                check(shown)
                            End Sub))
        Assert.True(shown.IsDisposed)
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>The last call that the licence stand-in printed.</summary>
    Public Function LastServiceCall() As String
        Dim log As String = Environment.GetEnvironmentVariable("MISANIX_STUB_LOG")
        Using reader As New StreamReader(New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd().Trim().Split(ChrW(10)).Last()
        End Using
    End Function

End Module

''' <summary>Each test starts from no License key and removes the one it made.</summary>
Public MustInherit Class FormTests
    Implements IDisposable

    Protected splash As New Splash

    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree(LicenseKey, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        splash.Dispose()
        Registry.CurrentUser.DeleteSubKeyTree(LicenseKey, False)
    End Sub

    ''' <summary>Shows Splash as the start shows it, where no message is expected.</summary>
    Protected Sub Start()
        Assert.Null(MessageOf(AddressOf splash.Show))
        Pump()
    End Sub

End Class
