''' <summary>The free-trial sign-up dialog, opened from Splash as the program opens it.</summary>
Public Class RegisterTests
    Inherits FormTests

    ''' <summary>
    ''' Register is reached from the key panel, which Splash shows only when the License key exists
    ''' without a ClientID; Start also asserts that no message box came up.
    ''' </summary>
    Public Sub New()
        MakeLicenseKey()
        Start()
    End Sub

    ''' <summary>
    ''' The order here is the order of the fields, not of the provider numbers (email uses
    ''' ErrorProvider4, phone ErrorProvider3); the tests index this array with the same order as
    ''' their own field arrays.
    ''' </summary>
    Private Shared Function Marks(ByVal r As Register) As String()
        Return {r.ErrorProvider1.GetError(r.txtfirstname), r.ErrorProvider2.GetError(r.txtlastname),
                r.ErrorProvider4.GetError(r.txtemail), r.ErrorProvider3.GetError(r.txtphone),
                r.ErrorProvider5.GetError(r.txtpassword)}
    End Function

    <Fact>
    Public Sub GoMarksOnlyTheFirstEmptyFieldInOrder()
        InRegister(splash,
            Sub(r)
                Dim fields() As TextBox = {r.txtfirstname, r.txtlastname, r.txtemail, r.txtphone, r.txtpassword}
                Dim expected() As String = {"Name is required.", "Last Name is required.", "Email is required.", "Phone is required.", "Password is required."}
                ' Each round, fields 0 to i-1 already hold "x", so Go must mark only field i. For
                ' example, at i = 2 only email gets "Email is required." and phone and password
                ' stay unmarked; field i is then filled for the next round.
                For i As Integer = 0 To 4
                    r.btngo.PerformClick()
                    Assert.Equal(expected(i), Marks(r)(i))
                    For j As Integer = i + 1 To 4
                        Assert.Equal("", Marks(r)(j))
                    Next
                    fields(i).Text = "x"
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub LeavingAnEmptyFieldMarksIt()
        InRegister(splash,
            Sub(r)
                ' Pump lets the focus events run: entering turns the box Beige, and leaving it
                ' empty turns it White and sets its error. First name was never entered, so it
                ' stays unmarked.
                r.txtlastname.Focus()
                Pump()
                Assert.Equal(Color.Beige, r.txtlastname.BackColor)
                r.txtphone.Focus()
                Pump()
                Assert.Equal(Color.White, r.txtlastname.BackColor)
                Assert.Equal("Last Name is required.", r.ErrorProvider2.GetError(r.txtlastname))
                Assert.Equal("", r.ErrorProvider1.GetError(r.txtfirstname))
            End Sub)
    End Sub

    <Fact>
    Public Sub GoWithRefusedSignUpAsksAgain()
        InRegister(splash,
            Sub(r)
                r.txtfirstname.Text = "John"
                r.txtlastname.Text = "Smith"
                r.txtphone.Text = "5551234"
                r.txtemail.Text = "john@mail.example"
                r.txtpassword.Text = "secret"
                Assert.StartsWith("Please try again.", MessageOf(AddressOf r.btngo.PerformClick))
                Assert.Equal("AddCustomer(FName=""John"", LName=""Smith"", Email=""john@mail.example"", Password=""secret"", Phone=""5551234"")", LastServiceCall())
                Assert.True(r.Visible)
                Assert.Null(StoredClientID())
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelAndXCloseRegister()
        ' Each pass opens a fresh Register from the same Splash, and InRegister also asserts that
        ' the closed dialog was disposed.
        For Each button As Func(Of Register, Button) In {Function(r As Register) r.btncancel, Function(r As Register) r.btncloseit}
            Dim closed As Boolean = False
            InRegister(splash,
                Sub(r)
                    button(r).PerformClick()
                    Pump()
                    ' Visibility is read inside check because OnModal closes any window still
                    ' visible once check returns.
                    closed = Not r.Visible
                End Sub)
            Assert.True(closed)
        Next
    End Sub

End Class
