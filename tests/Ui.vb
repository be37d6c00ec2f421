' Test helpers: click controls as a user does, and read and close the message boxes that
' the program shows (under Mono each is a modal form).
Imports System.IO
Imports System.Reflection
Imports Mono.Unix
Imports Mono.Unix.Native

Module Ui
    Public ReadOnly Property Forms As Data_Hiding.My.MyProject.MyForms
        Get
            Return Data_Hiding.My.MyProject.Forms
        End Get
    End Property

    Sub Raise(ByVal control As Object, ByVal name As String)
        control.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    Sub Click(ByVal control As Object)
        Raise(control, "OnClick")
    End Sub

    ' Makes a folder of the test's own holding a.txt and the folder sub, points `temp` at a
    ' folder beside it, and puts the stand-in cmd.exe on PATH.
    Function NewFolder() As String
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/bin/Debug/net48"))
        Dim search As String = Environment.GetEnvironmentVariable("PATH")
        If Not search.StartsWith(stubs) Then Environment.SetEnvironmentVariable("PATH", stubs & ":" & search)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "datahiding-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        File.WriteAllText(Path.Combine(folder, "a.txt"), "secret")
        Directory.CreateDirectory(folder & ".temp")
        Environment.SetEnvironmentVariable("temp", folder & ".temp")
        Return folder
    End Function

    Function Mode(ByVal item As String) As FileAccessPermissions
        Return UnixFileSystemInfo.GetFileSystemEntry(item).FileAccessPermissions
    End Function

    ' The hidden and system flags that attrib keeps in user.DOSATTRIB, as "0x6" for both.
    Function DosAttributes(ByVal item As String) As String
        Dim value(15) As Byte
        Dim length As Long = Syscall.getxattr(item, "user.DOSATTRIB", value, 16UL)
        Return If(length > 0, Text.Encoding.ASCII.GetString(value, 0, length), "")
    End Function

    ' Runs action and returns the text of every message box it showed, closing each one.
    Function Messages(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                           seen.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function
End Module

' All tests share the program's forms, so they run one after another in one collection.
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramWindow)
End Class

' Disposes the main window after the last test, as closing the program does.
Public Class ProgramWindow
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1.Dispose()
    End Sub
End Class
