' Collects a new customer's name, phone, email and password, registers them through the Licensing
' web service, and passes the returned key back to the owning Splash form. On load, each text
' box's Enter and Leave events are wired to shared handlers that tint the focused box. Each box's
' Validating handler and btngo_Click mark empty fields through one ErrorProvider per field. On
' success btngo_Click stores the customer ID under the current user's registry, fetches a key for
' that ID, fills the owner's five key boxes and closes the form.
Imports Microsoft.Win32

Public Class Register

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Shared Leave handler. Sender is late-bound, so any control with a BackColor is reset to
    ''' white, and the empty Catch ignores a sender that lacks that property.
    ''' </summary>
    Private Sub LostTheFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            sender.backcolor = Color.White
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shared Enter handler that tints the focused box beige. Paired with LostTheFocus, only the
    ''' active field stands out.
    ''' </summary>
    Private Sub GotTheFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            sender.backcolor = Color.Beige
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Attaching the handlers here lets the two shared routines serve all five boxes.
    ''' </summary>
    Private Sub Register_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler txtfirstname.Enter, AddressOf GotTheFocus
        AddHandler txtlastname.Enter, AddressOf GotTheFocus
        AddHandler txtphone.Enter, AddressOf GotTheFocus
        AddHandler txtemail.Enter, AddressOf GotTheFocus
        AddHandler txtpassword.Enter, AddressOf GotTheFocus
        AddHandler txtfirstname.Leave, AddressOf LostTheFocus
        AddHandler txtlastname.Leave, AddressOf LostTheFocus
        AddHandler txtphone.Leave, AddressOf LostTheFocus
        AddHandler txtemail.Leave, AddressOf LostTheFocus
        AddHandler txtpassword.Leave, AddressOf LostTheFocus
    End Sub

    ''' <summary>
    ''' btncancel has CausesValidation False, so moving to it from an empty field does not run the
    ''' Validating handlers.
    ''' </summary>
    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fields are checked in the order first name, last name, email, phone, password. The first
    ''' empty one gets its error icon and the click ends, so only one missing field is flagged per
    ''' attempt.
    ''' </summary>
    Private Sub btngo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngo.Click
        Dim CustomerID As Integer
        Dim TryLicense As New localhost1.Licensing()

        Try


            Dim CDKeyReg As String


            '------ Add a customer
            If Me.txtfirstname.Text.Length = 0 Then
                Me.ErrorProvider1.SetError(txtfirstname, "Name is required.")
                Exit Sub
            End If
            If Me.txtlastname.Text.Length = 0 Then
                Me.ErrorProvider2.SetError(txtlastname, "Last Name is required.")
                Exit Sub
            End If
            If Me.txtemail.Text.Length = 0 Then
                Me.ErrorProvider4.SetError(txtemail, "Email is required.")
                Exit Sub
            End If
            If Me.txtphone.Text.Length = 0 Then
                Me.ErrorProvider3.SetError(txtphone, "Phone is required.")
                Exit Sub
            End If

            If Me.txtpassword.Text.Length = 0 Then
                Me.ErrorProvider5.SetError(txtpassword, "Password is required.")
                Exit Sub
            End If
            ' A returned ID of zero is treated as a failed registration.
            CustomerID = TryLicense.AddCustomer(Me.txtfirstname.Text, Me.txtlastname.Text, Me.txtemail.Text, Me.txtpassword.Text, Me.txtphone.Text)
            If CustomerID <> 0 Then
                Dim RegKey As Microsoft.Win32.RegistryKey
                RegKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\MisaNix\License", True)
                ' An Integer value is stored as a DWORD named ClientID.
                RegKey.SetValue("ClientID", CustomerID)

                CDKeyReg = TryLicense.CheckOutGetKey(CustomerID)

                ' Owner must be the Splash form that opened this dialog. If it is not, the cast or
                ' the member access throws, and the Catch shows the message.
                Dim myPrimaryForm As Splash = DirectCast(Owner, Splash)
                ' The key is read as five four-character groups starting at positions 1, 6, 11, 16
                ' and 21, skipping the character between groups. A key such as
                ' AAAA-BBBB-CCCC-DDDD-EEEE fills the boxes with AAAA through EEEE. For a shorter
                ' key, Mid yields an empty string for any group past its end.
                myPrimaryForm.txtcdkey1.Text = Mid(CDKeyReg, 1, 4)
                myPrimaryForm.txtcdkey2.Text = Mid(CDKeyReg, 6, 4)
                myPrimaryForm.txtcdkey3.Text = Mid(CDKeyReg, 11, 4)
                myPrimaryForm.txtcdkey4.Text = Mid(CDKeyReg, 16, 4)
                myPrimaryForm.txtcdkey5.Text = Mid(CDKeyReg, 21, 4)
                Me.Close()
            Else
                MsgBox("Please try again. If the problem persists please contact Northwind Messaging @ HTTP://www.northwindmessaging.example", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub btncloseit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloseit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box with validation enabled. The handler does not set e.Cancel,
    ''' so focus can still move away from an empty field.
    ''' </summary>
    Private Sub txtpassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtpassword.Validating
        If sender.Text.Length = 0 Then
            Me.ErrorProvider5.SetError(txtpassword, "Password is required.")
        Else
            Me.ErrorProvider5.Dispose()
        End If
    End Sub

    Private Sub txtphone_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtphone.Validating
        If sender.Text.Length = 0 Then
            Me.ErrorProvider3.SetError(txtphone, "Phone is required.")
        Else
            Me.ErrorProvider3.Dispose()
        End If
    End Sub

    Private Sub txtemail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtemail.Validating
        If sender.Text.Length = 0 Then
            Me.ErrorProvider4.SetError(txtemail, "Email is required.")
        Else
            Me.ErrorProvider4.Dispose()
        End If
    End Sub

    Private Sub txtlastname_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtlastname.Validating
        If sender.Text.Length = 0 Then
            Me.ErrorProvider2.SetError(txtlastname, "Last Name is required.")
        Else
            Me.ErrorProvider2.Dispose()
        End If
    End Sub

    Private Sub txtfirstname_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtfirstname.Validating
        If sender.Text.Length = 0 Then
            Me.ErrorProvider1.SetError(txtfirstname, "Name is required.")
        Else
            Me.ErrorProvider1.Dispose()
        End If
    End Sub

End Class
