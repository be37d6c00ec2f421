''' <summary>
''' Sets or changes a password that is kept as an MD5 hex digest in a per-user registry value.
''' Loading the form shows the Windows user name and makes the old-password box read-only if no
''' digest exists yet. OK saves a first password directly, or saves a new one only after the old
''' password hashes to the stored digest. Either way, the new password must be longer than six
''' characters and match its confirmation.
''' </summary>
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim str As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BrilaVia\Data Hiding", "Product_ID", Nothing)
        ' GetValue yields Nothing when the key or value is missing, so both that case and an empty
        ' value mean no password has been set yet.
        If str = "" Or str = Nothing Then
            ' Longer than six means at least seven characters, so a six-character password is
            ' rejected.
            If Len(PasswordTextBox.Text) > 6 Then
                If PasswordTextBox.Text = TextBox2.Text Then
                    Dim hash As String = makeMD5Hash(PasswordTextBox.Text)
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BrilaVia\Data Hiding", "Product_ID", hash)
                    MsgBox("Password has been set")
                    Me.Close()
                Else
                    MsgBox("Passwords you typed are not matching :(")
                End If
            Else
                MsgBox("Password length must be greater than 6 characters")
            End If
        Else
            ' Both sides come from makeMD5Hash, so the lowercase hex strings are equal exactly
            ' when the two hashes match.
            If makeMD5Hash(TextBox1.Text) = str Then
                If Len(PasswordTextBox.Text) > 6 Then
                    If PasswordTextBox.Text = TextBox2.Text Then
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\BrilaVia\Data Hiding", "Product_ID", makeMD5Hash(PasswordTextBox.Text))
                        MsgBox("Password has been set")
                        Me.Close()
                    Else
                        MsgBox("Passwords you typed are not matching :(")
                    End If
                Else
                    MsgBox("Password length must be greater than 6 characters")
                End If
            Else
                MsgBox("You have entered wrong old password :(")
            End If
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ' Prepopulate the Username
    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsernameTextBox.Text = System.Environment.UserName
        Dim str As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\BrilaVia\Data Hiding", "Product_ID", Nothing)
        If str = "" Or str = Nothing Then
            TextBox1.ReadOnly = True
        End If
    End Sub


    Public Function makeMD5Hash(ByVal strToHash As String) As String
        Dim md5Obj As New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim bytesToHash() As Byte = System.Text.Encoding.ASCII.GetBytes(strToHash)
        bytesToHash = md5Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        For Each b As Byte In bytesToHash
            ' The x2 format pads each byte to two lowercase hex digits (for example, 10 becomes
            ' 0a), giving 32 characters for the 16-byte digest.
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function

End Class
