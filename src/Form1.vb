Imports System.Security.Cryptography


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The base disposal and the login form disposal sit in Finally, so they still run if
        ' disposing the component container throws.
        Try
            ' components stays Nothing when the designer added no non-visual components, so the
            ' check keeps Dispose from throwing in that case. Components are released only on an
            ' explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal releases the window handle and every child control on this form,
            ' including all the panels and dialogs declared below.
            MyBase.Dispose(disposing)
            ' Disposing the login form here ties its lifetime to this form, so it does not stay
            ' alive after this form is closed. My.Forms.LoginForm1 is the default instance. Reading
            ' it creates a new login form if none exists or the last one was disposed, so this line
            ' may build an instance only to dispose it. This runs on every Dispose call, including
            ' calls where disposing is False.
            My.Forms.LoginForm1.Dispose()
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents syshide_textbox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents syshide_textbox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents syshide_btn1 As System.Windows.Forms.Button
    Friend WithEvents syshide_textbox1 As System.Windows.Forms.TextBox
    Friend WithEvents arrowright As System.Windows.Forms.PictureBox
    Friend WithEvents arrowup As System.Windows.Forms.PictureBox
    Friend WithEvents datasecurity_help_Panel As System.Windows.Forms.Panel
    Friend WithEvents help_panel_text As System.Windows.Forms.Panel
    Friend WithEvents RichText_ADS As System.Windows.Forms.RichTextBox
    Friend WithEvents RichText_stegno As System.Windows.Forms.RichTextBox
    Friend WithEvents RichText_fileprmissions As System.Windows.Forms.RichTextBox
    Friend WithEvents RichText_syshide As System.Windows.Forms.RichTextBox
    Friend WithEvents Help As System.Windows.Forms.PictureBox
    Friend WithEvents help_Smile As System.Windows.Forms.PictureBox
    Friend WithEvents arrowdown As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Dim at class level makes these fields Private. Both start at 1 rather than the Integer
    ''' default of 0, so code that reads them before writing to them sees 1.
    ''' </summary>
    Dim rit As Integer = 1
    Dim up As Integer = 1
    ''' <summary>
    ''' extension1 starts as Nothing until something assigns it, so code reading it must allow for a
    ''' null string.
    ''' </summary>
    Dim extension1 As String
    ''' <summary>
    ''' These path fields are Public, so any code that holds this form, including the My.Forms
    ''' default instance, can read or overwrite them. Their values can change outside this class's
    ''' own handlers. Each one is Nothing until it is first assigned.
    ''' </summary>
    Public shiftdir1 As String
    Public shiftdir2 As String
    Public ads_file1 As String
    Public ads_file2 As String
    Public ads_file2b As String

End Class
