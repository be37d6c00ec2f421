' Test helpers: click controls as a user does, and read and close the message boxes that
' the program shows (under Mono each is a modal form).
Imports System.Reflection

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
