' Shows a splash form that checks a licence before it fades away. On load it reads a ClientID from
' the current user's registry licence key. A zero value shows the keycode panel; a nonzero value
' is sent to the Licensing service and, if accepted, starts the timer that fades the form out.
' Entering a keycode joins the five four-character boxes, asks the service for a ClientID, stores
' it in the same registry value and starts the same fade. The two panels share the form, which is
' 240 high while the keycode panel shows and 168 otherwise.
Imports Microsoft.Win32

Public Class Splash

    ''' <summary>
    ''' Set True only on load, when the stored ClientID passes the service check.
    ''' </summary>
    Public AllGood As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick lowers opacity by 0.01, so at the 25 ms interval set elsewhere a fully opaque
        ' form takes about 100 ticks, roughly 2.5 seconds, to fade out.
        If Me.Opacity > 0.0 Then
            Me.Opacity -= 0.01
        Else
            ' Once fully transparent the form is hidden rather than closed, and the timer is not
            ' stopped here.
            MyBase.Hide()
        End If


    End Sub

    Private Sub Splash_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave

    End Sub

    Private Sub Splash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both panels start hidden at the short 168 height, and the registry check below decides
        ' which one appears.
        Panel1.Visible = False
        Panel2.Visible = False
        Me.Height = 168

        ' The five keycode boxes share one set of handlers for highlighting, unhighlighting and
        ' advancing focus.
        AddHandler txtcdkey1.Enter, AddressOf GotTheFocus
        AddHandler txtcdkey2.Enter, AddressOf GotTheFocus
        AddHandler txtcdkey3.Enter, AddressOf GotTheFocus
        AddHandler txtcdkey4.Enter, AddressOf GotTheFocus
        AddHandler txtcdkey5.Enter, AddressOf GotTheFocus

        AddHandler txtcdkey1.Leave, AddressOf LostTheFocus
        AddHandler txtcdkey2.Leave, AddressOf LostTheFocus
        AddHandler txtcdkey3.Leave, AddressOf LostTheFocus
        AddHandler txtcdkey4.Leave, AddressOf LostTheFocus
        AddHandler txtcdkey5.Leave, AddressOf LostTheFocus

        AddHandler txtcdkey1.TextChanged, AddressOf TabOver
        AddHandler txtcdkey2.TextChanged, AddressOf TabOver
        AddHandler txtcdkey3.TextChanged, AddressOf TabOver
        AddHandler txtcdkey4.TextChanged, AddressOf TabOver
        AddHandler txtcdkey5.TextChanged, AddressOf TabOver

        Try
            Dim k As RegistryKey
            k = Registry.CurrentUser.OpenSubKey("SOFTWARE\MisaNix\License", True)

            ' A stored ClientID of 0 means no licence has been recorded yet, so the taller form
            ' with the keycode panel is shown and the fade timer is held off.
            If k.GetValue("ClientID") = 0 Then
                Me.Height = 240
                Panel1.Visible = True
                Timer1.Enabled = False

                Exit Sub
            Else
                Panel2.Visible = True
                lblmessage.Text = "Loading........."
                Dim TryLicense As New localhost1.Licensing

                ' The stored ID is checked with the Licensing service, and the fade starts only
                ' when it is accepted.
                If TryLicense.CheckClientID(k.GetValue("ClientID")) Then
                    AllGood = True

                    Timer1.Interval = 25
                    Timer1.Start()
                Else
                    ' A rejected ID falls back to keycode entry, just as if no ID were stored.
                    Timer1.Stop()
                    Panel2.Visible = False
                    Me.Height = 240
                    Panel1.Visible = True

                    Exit Sub

                End If
                k = Nothing
            End If


        Catch ex As Exception
            ' Any exception from the registry lookup or the service call ends up here, leaving the
            ' form opaque with only the close option.
            Timer1.Stop()
            Me.Opacity = 1.0

            Panel2.Visible = True
            btnclose.Visible = True
            lblmessage.Text = "Close..."

            MsgBox("Error Loading... Please contact support@product-site.example", MsgBoxStyle.Information)
        End Try

    End Sub

    Private Sub GotTheFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The call is late-bound, so any control with a backcolor member is highlighted, and
            ' errors are ignored.
            sender.backcolor = Color.Beige
        Catch

        End Try
    End Sub
    Private Sub LostTheFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            sender.backcolor = Color.White
        Catch

        End Try

    End Sub
    Private Sub TabOver(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' When a box reaches four characters, focus moves on. For example, typing the fourth
            ' character in txtcdkey2 moves focus to txtcdkey3, and in txtcdkey5 it moves to btngo.
            If Len(sender.text) = 4 Then
                If sender.name = "txtcdkey5" Then
                    btngo.Focus()
                ElseIf sender.name = "txtcdkey1" Then
                    txtcdkey2.Focus()
                ElseIf sender.name = "txtcdkey2" Then
                    txtcdkey3.Focus()
                ElseIf sender.name = "txtcdkey3" Then
                    txtcdkey4.Focus()
                ElseIf sender.name = "txtcdkey4" Then
                    txtcdkey5.Focus()
                End If

            End If
        Catch

        End Try
    End Sub

    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        'Loading Screen and Try ClientKey
        Timer1.Enabled = True
        Timer1.Start()
        Panel1.Visible = False
        Panel2.Visible = True
        lblmessage.Text = "Verifying Keycode..."

        Dim TryLicense As New localhost1.Licensing

        ' The five boxes are joined with hyphens into one keycode, and the service returns the
        ' string "0" when it rejects it.
        Dim ClientID As String = TryLicense.ValidateCDKey(txtcdkey1.Text & "-" & txtcdkey2.Text & "-" & txtcdkey3.Text & "-" & txtcdkey4.Text & "-" & txtcdkey5.Text)

        If ClientID <> "0" Then
            Me.Height = 168
            'Save Client ID
            Dim k As RegistryKey
            k = Registry.CurrentUser.OpenSubKey("SOFTWARE\MisaNix\License", True)
            ' CInt requires the returned ID to be numeric, and storing it lets the next load take
            ' the stored-ID path.
            k.SetValue("ClientID", CInt(ClientID))

            Timer1.Interval = 25

            Timer1.Start()


            k = Nothing
        Else
            ' On rejection the form goes back to opaque keycode entry so the user can try again.
            Me.Opacity = 1.0
            Timer1.Stop()
            Panel1.Visible = True
            Panel2.Visible = False
            txtcdkey1.Focus()
            MsgBox("Please try the Keycode again. If the problem persists please contact support@product-site.example", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click


    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick

        Process.Start("http://www.product-site.example")

    End Sub

    Private Sub Splash_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

    End Sub

    Private Sub txtcdkey1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcdkey1.TextChanged

    End Sub

    Private Sub btncloseit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloseit.Click
        ' This button disposes the form, while btnclose and btncancel call Close.
        Me.Dispose()
    End Sub

    Private Sub btnregisterdemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnregisterdemo.Click
        ' Register Form

        Dim RegisterForm As New Register

        ' The dialog is modal, and the form is disposed once it returns.
        RegisterForm.ShowDialog(Me)
        RegisterForm.Dispose()

        RegisterForm = Nothing
    End Sub
End Class
