' Exercises the password form opened from Label42 of the main window: its validation messages and
' the hex value it writes to Product_ID under the current user's registry key. Each test first
' removes or sets that value, because the form acts differently when a password is already stored.
Imports Microsoft.Win32

<Collection("Program")>
Public Class ChangePasswordTests
    Private Const Key As String = "Software\BrilaVia\Data Hiding"

    ''' <summary>
    ''' Nothing comes back when the value is absent, and ?. also covers a key that does not exist
    ''' yet.
    ''' </summary>
    Private Shared Function Stored() As String
        Return Registry.CurrentUser.OpenSubKey(Key)?.GetValue("Product_ID")
    End Function

    ' Opens the form from the main window's label, fills it and presses OK.
    Private Shared Function Submit(ByVal old As String, ByVal password As String, ByVal again As String) As List(Of String)
        Forms.Form1.Show()
        Click(Forms.Form1.Label42)
        Dim login = Forms.LoginForm1
        Assert.True(login.Visible)
        login.TextBox1.Text = old
        login.PasswordTextBox.Text = password
        login.TextBox2.Text = again
        Return Messages(Sub() Click(login.OK))
    End Function

    <Fact>
    Public Sub FirstPasswordIsCheckedAndStoredAsMD5()
        ' Passing False makes the delete succeed when the value is already gone, so the form
        ' starts with no stored password.
        Registry.CurrentUser.CreateSubKey(Key).DeleteValue("Product_ID", False)
        Assert.Equal({"Password length must be greater than 6 characters"}, Submit("", "short", "short"))
        Assert.Equal({"Passwords you typed are not matching :("}, Submit("", "secret12", "secret13"))
        Assert.Null(Stored())
        Forms.LoginForm1.Close()
        Click(Forms.Form1.Label42)
        ' With no stored password the old-password box is read-only.
        Assert.True(Forms.LoginForm1.TextBox1.ReadOnly)
        Assert.Equal({"Password has been set"}, Submit("", "secret12", "secret12"))
        ' The value kept is a 32-digit hex string, not the typed password.
        Assert.Equal("8b2fee48cd255fddee9a662b55da4fd4", Stored())
        Assert.False(Forms.LoginForm1.Visible)
    End Sub

    <Fact>
    Public Sub ChangeNeedsTheRightOldPassword()
        ' Seeds the value the previous test ends with, so "secret12" is accepted as the old
        ' password.
        Registry.CurrentUser.CreateSubKey(Key).SetValue("Product_ID", "8b2fee48cd255fddee9a662b55da4fd4")
        Assert.Equal({"You have entered wrong old password :("}, Submit("wrong-pass", "second-pass", "second-pass"))
        Assert.Equal({"Password length must be greater than 6 characters"}, Submit("secret12", "2short", "2short"))
        Assert.Equal({"Password has been set"}, Submit("secret12", "second-pass", "second-pass"))
        Assert.Equal("b46f28e9c04f37994174c23046ba1ca0", Stored())
    End Sub
End Class
